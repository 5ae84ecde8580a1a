' Loads account data when the form opens, fills the form's selection and list controls, and lets
' the user add or remove positions for seven yen currency pairs. Each pair keeps its positions in
' two parallel arrays, one for price and one for amount, indexed from 1 up to a per-pair count.
' Every add or delete handler edits those arrays, then calls the pair's list routine and
' goldenCalculation so the display follows the shared state. The add handlers first call a
' combobox reader and then validate the shared position and currency values that call leaves
' behind. countclear resets all this shared state and the result labels, and closing the form
' offers to save through filesave.
Imports System.IO

Partial Public Class FXGoldNote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label191 and ListBox13 are used below: countclear gives Label191 the same PaleTurquoise
    ''' background as the other highlighted labels, and the load handler fills ListBox13 with a
    ''' fixed seven-line list.
    ''' </summary>
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents ListBox13 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox


    ''' <summary>
    ''' Runs after the form has closed, whatever caused the close; only a Yes answer calls filesave,
    ''' and otherwise this handler writes nothing.
    ''' </summary>
    Private Sub FXGoldNote_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim result As DialogResult = MessageBox.Show("データを保存しますか", "口座情報保存", MessageBoxButtons.YesNo)

        If result = DialogResult.Yes Then filesave()


    End Sub



    ''' <summary>
    ''' Order matters here: mainpath is taken from goldenpath, the file is made to exist, then
    ''' ReadFromCSV and PickupFromTable run, and only after that are the controls filled and
    ''' goldenCalculation run.
    ''' </summary>
    Private Sub GoldenTrap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        mainpath = goldenpath

        Try        '    新規ファイルの作成
            ' OpenOrCreate creates an empty file when none exists at mainpath, so the path exists
            ' before ReadFromCSV runs; the stream is closed at once because it is only opened to
            ' make sure the file is there.
            Dim fs As New FileStream(mainpath, FileMode.OpenOrCreate)
            fs.Close()
        Catch ex As Exception
            MessageBox.Show("ファイルを作成できません", "注意",
                     MessageBoxButtons.OK, MessageBoxIcon.Warning)

            ' If the file cannot be opened or created, the form is closed and the load returns
            ' before any data is read or any control is filled.
            Me.Close()
            Exit Sub
        End Try
        ReadFromCSV()
        PickupFromTable()

        KouzaToolStripMenuItem.Text = "＝ 編集中のメイン口座を保存 ＝"

        Dim I As Integer
        Dim J As Integer
        Dim K As Integer
        Dim L As Integer
        Dim M As Integer
        Dim N As Integer
        ' Ten digit choices, 0 to 9, are added to each of these combo boxes, so in each one an
        ' item's index equals its value.
        For I = 0 To 9
            ComboBox1.Items.Add(I)
            ComboBox2.Items.Add(I)
            ComboBox3.Items.Add(I)
            ComboBox4.Items.Add(I)
            ComboBox5.Items.Add(I)
            ComboBox10.Items.Add(I)
            ComboBox11.Items.Add(I)
            ComboBox12.Items.Add(I)
            ComboBox13.Items.Add(I)
            ComboBox14.Items.Add(I)
            ComboBox20.Items.Add(I)
            ComboBox21.Items.Add(I)
            ComboBox22.Items.Add(I)
            ComboBox23.Items.Add(I)
            ComboBox24.Items.Add(I)
            ComboBox28.Items.Add(I)
            ComboBox29.Items.Add(I)
            ComboBox30.Items.Add(I)
            ComboBox31.Items.Add(I)
            ComboBox32.Items.Add(I)
            ComboBox36.Items.Add(I)
            ComboBox37.Items.Add(I)
            ComboBox38.Items.Add(I)
            ComboBox39.Items.Add(I)
            ComboBox40.Items.Add(I)
            ComboBox44.Items.Add(I)
            ComboBox45.Items.Add(I)
            ComboBox46.Items.Add(I)
            ComboBox47.Items.Add(I)
            ComboBox48.Items.Add(I)
            ComboBox52.Items.Add(I)
            ComboBox53.Items.Add(I)
            ComboBox54.Items.Add(I)
            ComboBox55.Items.Add(I)
            ComboBox56.Items.Add(I)
        Next I

        ' Ten items from 10,000 to 100,000 in steps of 10,000.
        For J = 10000 To 100000 Step 10000
            ComboBox6.Items.Add(J)
            ComboBox9.Items.Add(J)
            ComboBox19.Items.Add(J)
            ComboBox27.Items.Add(J)
            ComboBox35.Items.Add(J)
            ComboBox43.Items.Add(J)
            ComboBox51.Items.Add(J)
        Next J

        ' Twenty items: 5, 10, 15 and so on up to 100.
        For K = 5 To 100 Step 5
            ComboBox7.Items.Add(K)
            ComboBox16.Items.Add(K)
            ComboBox18.Items.Add(K)
            ComboBox26.Items.Add(K)
            ComboBox34.Items.Add(K)
            ComboBox42.Items.Add(K)
            ComboBox50.Items.Add(K)
        Next K

        ' Nineteen items from 2 to 20.
        For L = 2 To 20
            ComboBox8.Items.Add(L)
            ComboBox15.Items.Add(L)
            ComboBox17.Items.Add(L)
            ComboBox25.Items.Add(L)
            ComboBox33.Items.Add(L)
            ComboBox41.Items.Add(L)
            ComboBox49.Items.Add(L)
        Next L

        ' 101 items from 0 to 1,000,000 in steps of 10,000, the first item being 0.
        For M = 0 To 1000000 Step 10000

            ComboBox57.Items.Add(M)
            ComboBox58.Items.Add(M)
            ComboBox59.Items.Add(M)
            ComboBox60.Items.Add(M)
            ComboBox61.Items.Add(M)
            ComboBox62.Items.Add(M)
            ComboBox63.Items.Add(M)
        Next M

        ' The remaining combo boxes are filled in descending order, so their first item is the
        ' largest value. For example, 100 down to 1 gives ComboBox64 and ComboBox65 100 items
        ' each, and 140 down to 40 gives ComboBox72 101 items.
        For N = 100 To 1 Step -1
            ComboBox64.Items.Add(N)
            ComboBox65.Items.Add(N)

        Next N
        For N = 140 To 40 Step -1
            ComboBox72.Items.Add(N)
        Next N
        For N = 110 To 30 Step (-1)
            ComboBox71.Items.Add(N)
        Next N
        For N = 180 To 80 Step (-1)
            ComboBox70.Items.Add(N)
        Next N

        For N = 100 To 20 Step (-1)
            ComboBox69.Items.Add(N)
        Next N

        For N = 240 To 100 Step (-1)
            ComboBox68.Items.Add(N)
        Next N

        For N = 130 To 40 Step (-1)
            ComboBox67.Items.Add(N)
        Next N

        For N = 28 To 1 Step (-1)
            ComboBox66.Items.Add(N)
        Next N

        ' Each of these list boxes gets seven fixed text lines in the same pair order: USD, AUD,
        ' EUR, NZD, GBP, CAD, ZAR. Spaces pad the numbers so they line up, and the lines are added
        ' as plain strings.
        ListBox8.Items.Add("USD/JPY 107.82")
        ListBox8.Items.Add("AUD/JPY  55.52")
        ListBox8.Items.Add("EUR/JPY  91.34")
        ListBox8.Items.Add("NZD/JPY  41.97")
        ListBox8.Items.Add("GBP/JPY 154.94")
        ListBox8.Items.Add("CAD/JPY  71.12")
        ListBox8.Items.Add("ZAR/JPY  14.32")


        ListBox9.Items.Add("USD/JPY 107.60")
        ListBox9.Items.Add("AUD/JPY  55.83")
        ListBox9.Items.Add("EUR/JPY  88.94")
        ListBox9.Items.Add("NZD/JPY  43.24")
        ListBox9.Items.Add("GBP/JPY 154.32")
        ListBox9.Items.Add("CAD/JPY  71.34")
        ListBox9.Items.Add("ZAR/JPY  14.12")

        ListBox10.Items.Add("USD/JPY  90.92")
        ListBox10.Items.Add("AUD/JPY  55.05")
        ListBox10.Items.Add("EUR/JPY 113.79")
        ListBox10.Items.Add("NZD/JPY  50.09")
        ListBox10.Items.Add("GBP/JPY 139.06")
        ListBox10.Items.Add("CAD/JPY  71.00")
        ListBox10.Items.Add("ZAR/JPY   7.71")

        ListBox11.Items.Add("USD/JPY  79.75")
        ListBox11.Items.Add("AUD/JPY  59.88")
        ListBox11.Items.Add("EUR/JPY 109.79")
        ListBox11.Items.Add("NZD/JPY  54.18")
        ListBox11.Items.Add("GBP/JPY 129.37")
        ListBox11.Items.Add("CAD/JPY  58.24")
        ListBox11.Items.Add("ZAR/JPY  22.51")

        ListBox13.Items.Add("USD/JPY  87.97")
        ListBox13.Items.Add("AUD/JPY  56.48")
        ListBox13.Items.Add("EUR/JPY 112.47")
        ListBox13.Items.Add("NZD/JPY  46.71")
        ListBox13.Items.Add("GBP/JPY 118.78")
        ListBox13.Items.Add("CAD/JPY  70.66")
        ListBox13.Items.Add("ZAR/JPY   8.67")

        ListBox12.Items.Add("USD/JPY  79.75")
        ListBox12.Items.Add("AUD/JPY  55.05")
        ListBox12.Items.Add("EUR/JPY  88.94")
        ListBox12.Items.Add("NZD/JPY  41.97")
        ListBox12.Items.Add("GBP/JPY 118.78")
        ListBox12.Items.Add("CAD/JPY  58.24")
        ListBox12.Items.Add("ZAR/JPY   7.71")

        ' Runs once the file data has been read and every control is filled, so the first
        ' calculation works on the loaded positions.
        goldenCalculation()

    End Sub

    ''' <summary>
    ''' Returns the form to an empty account. All seven pair counts go to zero, so each add handler
    ''' next stores into slot 1 again. The working values, swap and yakutei totals, stage amounts,
    ''' display flags, result labels, highlight colours and rates are also reset.
    ''' </summary>
    Sub countclear()
        usdjpycount = 0
        audjpycount = 0
        nzdjpycount = 0
        gbpjpycount = 0
        zarjpycount = 0
        cadjpycount = 0
        eurjpycount = 0
        position = 0
        nehaba = 0
        honsuu = 0
        currency = 0
        tempA = 0
        tempB = 0
        deleteindex = 0

' rirekiクリア
        Dim I As Integer
        ' Slots 0 through 1000 of all fourteen position arrays are zeroed, so each array must have
        ' at least 1001 elements; clearing the slots as well as the counts leaves no old price or
        ' amount in any slot.
        For I = 0 To 1000
            usdjpyA(I) = 0
            usdjpyB(I) = 0
            audjpyA(I) = 0
            audjpyB(I) = 0
            gbpjpyA(I) = 0
            gbpjpyB(I) = 0
            cadjpyA(I) = 0
            cadjpyB(I) = 0
            nzdjpyA(I) = 0
            nzdjpyB(I) = 0
            eurjpyA(I) = 0
            eurjpyB(I) = 0
            zarjpyA(I) = 0
            zarjpyB(I) = 0
        Next I

        usdjpyswap = 0
        audjpyswap = 0
        eurjpyswap = 0
        nzdjpyswap = 0
        gbpjpyswap = 0
        cadjpyswap = 0
        zarjpyswap = 0

        usdjpyyakutei = 0
        audjpyyakutei = 0
        eurjpyyakutei = 0
        nzdjpyyakutei = 0
        gbpjpyyakutei = 0
        cadjpyyakutei = 0
        zarjpyyakutei = 0

        stage1money = 0

        stage2money = 0
        stage3money = 0

        hasanhyouji = 0
        kikenhyouji = 0

        Label82.Text = ""
        Label81.Text = ""
        Label83.Text = ""

        Label104.Text = ""
        Label105.Text = ""
        Label106.Text = ""
        Label107.Text = ""
        Label108.Text = ""
        Label109.Text = ""
        Label110.Text = ""
        Label111.Text = ""
        Label112.Text = ""
        Label113.Text = ""
        Label114.Text = ""
        Label115.Text = ""
        Label116.Text = ""
        Label117.Text = ""

        Label142.Text = ""
        Label143.Text = ""
        Label144.Text = ""
        Label145.Text = ""
        Label146.Text = ""

        Label148.Text = ""
        Label149.Text = ""
        Label150.Text = ""

        Label75.Text = ""
        Label76.Text = ""
        Label77.Text = ""

        ' These six labels go back to PaleTurquoise, and any colour other code gave them is
        ' discarded.
        Label135.BackColor = Color.PaleTurquoise
        Label126.BackColor = Color.PaleTurquoise
        Label127.BackColor = Color.PaleTurquoise
        Label128.BackColor = Color.PaleTurquoise
        Label129.BackColor = Color.PaleTurquoise
        Label191.BackColor = Color.PaleTurquoise

        usdjpyRate = 0
        audjpyRate = 0
        eurjpyRate = 0
        nzdjpyRate = 0
        gbpjpyRate = 0
        cadjpyRate = 0
        zarjpyRate = 0

    End Sub

    ''' <summary>
    ''' Adds one USD/JPY position. comboboxusdjpyget runs first, and the checks that follow read the
    ''' shared position and currency, so they depend on the values that call leaves there.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        comboboxusdjpyget()

        ' The checks run in a fixed order and stop at the first failure: an unset price, then an
        ' unset amount, then an amount outside 1,000 to 500,000. For example, currency 500 passes
        ' the zero check but is rejected by the range check, and nothing is stored.
        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        ElseIf currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        ElseIf currency < 1000 Or currency > 500000 Then
            MessageBox.Show("１千通貨～５０万通貨までとしてください")
            Exit Sub
        End If

        ' The count is raised before the store, so entries live in slots 1 to count and slot 0
        ' stays unused. With count 2, the new entry goes to slot 3, and list row i corresponds to
        ' slot i + 1.
        usdjpycount = usdjpycount + 1
        usdjpyA(usdjpycount) = position
        usdjpyB(usdjpycount) = currency

        ' The selected row is captured before listbox1action and written back after it, so the
        ' same row index is selected again once that call returns.
        selectindex = ListBox1.SelectedIndex

        listbox1action()

        ListBox1.SelectedIndex = selectindex
        goldenCalculation()


    End Sub

    ''' <summary>
    ''' Same add flow as USD/JPY, for AUD/JPY with its own arrays, its own count and ListBox2, and
    ''' the same 1,000 to 500,000 amount range.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        comboboxaudjpyget()

        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        ElseIf currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        ElseIf currency < 1000 Or currency > 500000 Then
            MessageBox.Show("１千通貨～５０万通貨までとしてください")
            Exit Sub
        End If

        audjpycount = audjpycount + 1
        audjpyA(audjpycount) = position
        audjpyB(audjpycount) = currency
        selectindex = ListBox2.SelectedIndex

        listbox2action()

        ListBox2.SelectedIndex = selectindex
        goldenCalculation()


    End Sub

    ''' <summary>
    ''' Same add flow for EUR/JPY, using eurjpyA, eurjpyB, eurjpycount and ListBox3.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        comboboxeurjpyget()

        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        ElseIf currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        ElseIf currency < 1000 Or currency > 500000 Then
            MessageBox.Show("１千通貨～５０万通貨までとしてください")
            Exit Sub
        End If

        eurjpycount = eurjpycount + 1
        eurjpyA(eurjpycount) = position
        eurjpyB(eurjpycount) = currency
        selectindex = ListBox3.SelectedIndex

        listbox3action()

        ListBox3.SelectedIndex = selectindex
        goldenCalculation()


    End Sub

    ''' <summary>
    ''' Same add flow for NZD/JPY, using the nzdjpy arrays and count and ListBox4.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

        comboboxnzdjpyget()

        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        ElseIf currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        ElseIf currency < 1000 Or currency > 500000 Then
            MessageBox.Show("１千通貨～５０万通貨までとしてください")
            Exit Sub
        End If

        nzdjpycount = nzdjpycount + 1
        nzdjpyA(nzdjpycount) = position
        nzdjpyB(nzdjpycount) = currency
        selectindex = ListBox4.SelectedIndex

        listbox4action()

        ListBox4.SelectedIndex = selectindex
        goldenCalculation()


    End Sub

    ''' <summary>
    ''' Same add flow for GBP/JPY, using the gbpjpy arrays and count and ListBox5.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click

        comboboxgbpjpyget()

        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        ElseIf currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        ElseIf currency < 1000 Or currency > 500000 Then
            MessageBox.Show("１千通貨～５０万通貨までとしてください")
            Exit Sub
        End If

        gbpjpycount = gbpjpycount + 1
        gbpjpyA(gbpjpycount) = position
        gbpjpyB(gbpjpycount) = currency
        selectindex = ListBox5.SelectedIndex

        listbox5action()

        ListBox5.SelectedIndex = selectindex
        goldenCalculation()


    End Sub

    ''' <summary>
    ''' Same add flow for CAD/JPY, using the cadjpy arrays and count and ListBox6.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click

        comboboxcadjpyget()

        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        ElseIf currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        ElseIf currency < 1000 Or currency > 500000 Then
            MessageBox.Show("１千通貨～５０万通貨までとしてください")
            Exit Sub
        End If

        cadjpycount = cadjpycount + 1
        cadjpyA(cadjpycount) = position
        cadjpyB(cadjpycount) = currency
        selectindex = ListBox6.SelectedIndex

        listbox6action()

        ListBox6.SelectedIndex = selectindex
        goldenCalculation()

    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click

        comboboxzarjpyget()

        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        ElseIf currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        ElseIf currency < 10000 Or currency >= 1000001 Then
            MessageBox.Show("１万通貨～１００万通貨までとしてください")
            Exit Sub
        End If

        zarjpycount = zarjpycount + 1
        zarjpyA(zarjpycount) = position
        zarjpyB(zarjpycount) = currency
        selectindex = ListBox7.SelectedIndex

        listbox7action()
        ListBox7.SelectedIndex = selectindex
        goldenCalculation()


    End Sub

    ''' <summary>
    ''' Deletes the selected USD/JPY row by moving the last entry into its slot instead of shifting
    ''' the rest, so the order of entries changes. With count 4 and row 1 selected, slot 2 takes
    ''' slot 4's price and amount, slot 4 is zeroed, and the count becomes 3.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        deleteindex = 0
        deleteindex = ListBox1.SelectedIndex

        ' With no row selected, SelectedIndex is -1 and the handler returns without touching the
        ' arrays or the count.
        If deleteindex < 0 Then
            Exit Sub
        End If

        ' Row index plus one gives the array slot, matching the add handlers, which store from
        ' slot 1. When the last row itself is deleted, it is copied onto itself and then zeroed.
        usdjpyA(deleteindex + 1) = usdjpyA(usdjpycount)
        usdjpyB(deleteindex + 1) = usdjpyB(usdjpycount)

        usdjpyA(usdjpycount) = 0
        usdjpyB(usdjpycount) = 0
        usdjpycount = usdjpycount - 1

        selectindex = ListBox1.SelectedIndex
        listbox1action()

        ' The selection moves up one row after the delete; deleting row 0 sets -1, which leaves no
        ' row selected.
        ListBox1.SelectedIndex = selectindex - 1

        goldenCalculation()


    End Sub

    ''' <summary>
    ''' Same swap-with-last delete for AUD/JPY on ListBox2, with the same slot mapping and selection
    ''' step.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        deleteindex = 0
        deleteindex = ListBox2.SelectedIndex

        If deleteindex < 0 Then
            Exit Sub

        End If

        audjpyA(deleteindex + 1) = audjpyA(audjpycount)
        audjpyB(deleteindex + 1) = audjpyB(audjpycount)

        audjpyA(audjpycount) = 0
        audjpyB(audjpycount) = 0
        audjpycount = audjpycount - 1

        selectindex = ListBox2.SelectedIndex
        listbox2action()
        ListBox2.SelectedIndex = selectindex - 1
        goldenCalculation()

    End Sub

    ''' <summary>
    ''' Same swap-with-last delete for EUR/JPY on ListBox3.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        deleteindex = 0
        deleteindex = ListBox3.SelectedIndex

        If deleteindex < 0 Then
            Exit Sub
        End If


        eurjpyA(deleteindex + 1) = eurjpyA(eurjpycount)
        eurjpyB(deleteindex + 1) = eurjpyB(eurjpycount)

        eurjpyA(eurjpycount) = 0
        eurjpyB(eurjpycount) = 0
        eurjpycount = eurjpycount - 1

        selectindex = ListBox3.SelectedIndex
        listbox3action()
        ListBox3.SelectedIndex = selectindex - 1

        goldenCalculation()


    End Sub

    ''' <summary>
    ''' Same swap-with-last delete for NZD/JPY on ListBox4.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        deleteindex = 0
        deleteindex = ListBox4.SelectedIndex

        If deleteindex < 0 Then
            Exit Sub
        End If

        nzdjpyA(deleteindex + 1) = nzdjpyA(nzdjpycount)
        nzdjpyB(deleteindex + 1) = nzdjpyB(nzdjpycount)

        nzdjpyA(nzdjpycount) = 0
        nzdjpyB(nzdjpycount) = 0
        nzdjpycount = nzdjpycount - 1

        selectindex = ListBox4.SelectedIndex
        listbox4action()
        ListBox4.SelectedIndex = selectindex - 1
        goldenCalculation()

    End Sub

    ''' <summary>
    ''' Same swap-with-last delete for GBP/JPY on ListBox5.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click

        deleteindex = 0
        deleteindex = ListBox5.SelectedIndex
        If deleteindex < 0 Then
            Exit Sub
        End If

        gbpjpyA(deleteindex + 1) = gbpjpyA(gbpjpycount)
        gbpjpyB(deleteindex + 1) = gbpjpyB(gbpjpycount)

        gbpjpyA(gbpjpycount) = 0
        gbpjpyB(gbpjpycount) = 0
        gbpjpycount = gbpjpycount - 1

        selectindex = ListBox5.SelectedIndex
        listbox5action()
        ListBox5.SelectedIndex = selectindex - 1

        goldenCalculation()

    End Sub

    ''' <summary>
    ''' Same swap-with-last delete for CAD/JPY on ListBox6.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click

        deleteindex = 0
        deleteindex = ListBox6.SelectedIndex
        If deleteindex < 0 Then
            Exit Sub
        End If

        cadjpyA(deleteindex + 1) = cadjpyA(cadjpycount)
        cadjpyB(deleteindex + 1) = cadjpyB(cadjpycount)

        cadjpyA(cadjpycount) = 0
        cadjpyB(cadjpycount) = 0
        cadjpycount = cadjpycount - 1

        selectindex = ListBox6.SelectedIndex
        listbox6action()
        ListBox6.SelectedIndex = selectindex - 1

        goldenCalculation()


    End Sub

    ''' <summary>
    ''' Same swap-with-last delete for ZAR/JPY on ListBox7; goldenCalculation then runs on the
    ''' shortened arrays.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click

        deleteindex = 0
        deleteindex = ListBox7.SelectedIndex
        If deleteindex < 0 Then
            Exit Sub
        End If

        zarjpyA(deleteindex + 1) = zarjpyA(zarjpycount)
        zarjpyB(deleteindex + 1) = zarjpyB(zarjpycount)

        zarjpyA(zarjpycount) = 0
        zarjpyB(zarjpycount) = 0
        zarjpycount = zarjpycount - 1

        selectindex = ListBox7.SelectedIndex
        listbox7action()
        ListBox7.SelectedIndex = selectindex - 1

        goldenCalculation()

    End Sub
End Class
