' Handles the account menu commands and the files behind them, and turns one currency pair's combo
' boxes into shared entry values. Opening an account sets mainpath to that account's file and
' creates the file if needed. ReadFromCSV then fills hashtable and the goldendata1/goldendata2
' line arrays, and PickupFromTable maps those keys onto the swap, rate, stage and position fields
' before display and calculation. Saving first copies the screen into the fields with
' datakumikomi, and filesave then writes "key,value" lines that PickupFromTable reads back. The
' four getters all overwrite the same shared fields: position, currency, nehaba and honsuu.
Partial Public Class FXGoldNote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds position from five digit boxes: hundreds, tens, ones, tenths and hundredths. For
    ''' example, boxes 0, 9, 8, 5 and 0 give 0*100 + 9*10 + 8 + 5/10 + 0/100 = 98.5, and Val makes
    ''' an empty or non-numeric box count as 0.
    ''' </summary>
    Sub comboboxnzdjpyget()


        position = 0
        nehaba = 0
        honsuu = 0
        currency = 0


        '-------------コンボボックスから数値を取得--------------------------

        'nzdjpy
        position = Val(ComboBox32.Text) * 100 _
        + Val(ComboBox31.Text) * 10 _
        + Val(ComboBox28.Text) _
        + Val(ComboBox29.Text) / 10 _
        + Val(ComboBox30.Text) / 100

        currency = Val(ComboBox27.Text)
        ' Int rounds down, not toward zero, so "2.7" gives 2 and "-2.5" gives -3.
        nehaba = Int(Val(ComboBox26.Text))
        ' honsuu is one less than the entered count, so "5" gives 4 and an empty box gives -1.
        honsuu = Int(Val(ComboBox25.Text)) - 1

    End Sub


    ''' <summary>
    ''' Same digit layout and field meanings as the NZD/JPY getter, read from the GBP/JPY boxes.
    ''' </summary>
    Sub comboboxgbpjpyget()

        position = 0
        nehaba = 0
        honsuu = 0
        currency = 0


        '-------------コンボボックスから数値を取得--------------------------

        'gbpjpy
        position = Val(ComboBox40.Text) * 100 _
        + Val(ComboBox39.Text) * 10 _
        + Val(ComboBox36.Text) _
        + Val(ComboBox37.Text) / 10 _
        + Val(ComboBox38.Text) / 100

        currency = Val(ComboBox35.Text)
        nehaba = Int(Val(ComboBox34.Text))
        honsuu = Int(Val(ComboBox33.Text)) - 1
    End Sub

    ''' <summary>
    ''' Same digit layout as the other getters, read from the CAD/JPY boxes.
    ''' </summary>
    Sub comboboxcadjpyget()

        position = 0
        nehaba = 0
        honsuu = 0
        currency = 0


        '-------------コンボボックスから数値を取得--------------------------

        'cadjpy
        position = Val(ComboBox48.Text) * 100 _
        + Val(ComboBox47.Text) * 10 _
        + Val(ComboBox44.Text) _
        + Val(ComboBox45.Text) / 10 _
        + Val(ComboBox46.Text) / 100

        currency = Val(ComboBox43.Text)
        nehaba = Int(Val(ComboBox42.Text))
        honsuu = Int(Val(ComboBox41.Text)) - 1

    End Sub

    ''' <summary>
    ''' Same digit layout as the other getters, read from the ZAR/JPY boxes.
    ''' </summary>
    Sub comboboxzarjpyget()

        position = 0
        nehaba = 0
        honsuu = 0
        currency = 0


        '-------------コンボボックスから数値を取得--------------------------

        'zarjpy
        position = Val(ComboBox56.Text) * 100 _
        + Val(ComboBox55.Text) * 10 _
        + Val(ComboBox52.Text) _
        + Val(ComboBox53.Text) / 10 _
        + Val(ComboBox54.Text) / 100

        currency = Val(ComboBox51.Text)
        nehaba = Int(Val(ComboBox50.Text))
        honsuu = Int(Val(ComboBox49.Text)) - 1

    End Sub


    ''' <summary>
    ''' Both menu items write to whatever mainpath currently is, but only after a Yes answer; No
    ''' leaves the file as it was.
    ''' </summary>
    Private Sub 上書き保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上書き保存SToolStripMenuItem.Click, KouzaToolStripMenuItem.Click
        Dim ans As DialogResult
        ans = MessageBox.Show("データを保存しますか", "口座情報保存", MessageBoxButtons.YesNo)
        If ans = vbYes Then
            filesave()
        End If
    End Sub

    ''' <summary>
    ''' メイン口座・サブ口座１～４を開く: the chosen account's file becomes mainpath, is created if
    ''' missing, and is read into an emptied account. The menu text without 開く names the account.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click, ToolStripMenuItem12.Click, ToolStripMenuItem11.Click, ToolStripMenuItem10.Click, ToolStripMenuItem9.Click
        ' ToolStripMenuItem13 keeps the default goldenpath, and each other sender swaps in its
        ' sub-account path.
        Dim kouzapath As String = goldenpath
        If sender Is ToolStripMenuItem12 Then kouzapath = sabukouza1path
        If sender Is ToolStripMenuItem11 Then kouzapath = sabukouza2path
        If sender Is ToolStripMenuItem10 Then kouzapath = sabukouza3path
        If sender Is ToolStripMenuItem9 Then kouzapath = sabukouza4path

        Try        '    新規ファイルの作成
            ' OpenOrCreate makes an empty file when none exists, so the StreamReader in
            ' ReadFromCSV has a file to open; the stream is closed at once so that reader can use
            ' it.
            Dim fs As New System.IO.FileStream(kouzapath, System.IO.FileMode.OpenOrCreate)
            fs.Close()
        Catch ex As Exception
            MessageBox.Show("ファイルを作成できません", "注意",
                     MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Leaving here keeps the previous mainpath and the loaded data unchanged.
            Exit Sub
        End Try

        mainpath = kouzapath
        ' PickupFromTable appends each position at its pair's count plus one, so the clearing has
        ' to run before the load, or the new positions would follow the old ones.
        countclear()
        ReadFromCSV()
        PickupFromTable()

        ' sender is typed Object, so Text is looked up late-bound at run time.
        KouzaToolStripMenuItem.Text = "＝ 編集中の" & Replace(sender.Text, "開く", "") & "を保存 ＝"

        ' Runs after PickupFromTable so the calculation uses the newly loaded values.
        goldenCalculation()
    End Sub

    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The help path is wrapped in quotes so a startup folder containing spaces still reaches
    ''' explorer.exe as one argument.
    ''' </summary>
    Private Sub ヘルプHToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプHToolStripMenuItem.Click
        ' explorer.exe opens a document or an address in the default browser.
        Process.Start("explorer.exe", """" & System.Windows.Forms.Application.StartupPath & "\" & helpfilename & """")
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        ' Name and version come from the assembly's own metadata, not from a fixed string.
        Dim info As System.Reflection.AssemblyName = GetType(FXGoldNote).Assembly.GetName()
        MessageBox.Show(info.Name & "  バージョン " & info.Version.ToString(), "バージョン情報")
    End Sub

    ''' <summary>
    ''' The blog links on the FX tab and the menu item all open the address that the links show.
    ''' </summary>
    Private Sub 為替ブログへToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 為替ブログへToolStripMenuItem.Click, Label180.Click, Label181.Click, Label194.Click
        ' Whichever link or menu item was clicked, the address opened is always Label180's text.
        Process.Start("explorer.exe", Label180.Text)
    End Sub


    ''' <summary>
    ''' datakumikomi copies the form values into the fields before writing, so the file matches the
    ''' screen. The StreamWriter replaces the whole content of mainpath.
    ''' </summary>
    Private Sub filesave()


        'まずデータをすべてセットする。
        datakumikomi()

        'そしてデータを書き込む
        Using sw As System.IO.StreamWriter = New System.IO.StreamWriter(mainpath)

            'スワップレート
            sw.WriteLine("usdjpyswap," & usdjpyswap)
            ' Each line is a key, a comma and the value as Visual Basic converts it to text; the
            ' loader splits only at the first comma.
            sw.WriteLine("audjpyswap," & audjpyswap)
            sw.WriteLine("eurjpyswap," & eurjpyswap)
            sw.WriteLine("nzdjpyswap," & nzdjpyswap)
            sw.WriteLine("gbpjpyswap," & gbpjpyswap)
            sw.WriteLine("cadjpyswap," & cadjpyswap)
            sw.WriteLine("zarjpyswap," & zarjpyswap)

            'それぞれのポジションごとの約定レート
            sw.WriteLine("usdjpyyakutei," & usdjpyyakutei)
            sw.WriteLine("audjpyyakutei," & audjpyyakutei)
            sw.WriteLine("eurjpyyakutei," & eurjpyyakutei)
            sw.WriteLine("nzdjpyyakutei," & nzdjpyyakutei)
            sw.WriteLine("gbpjpyyakutei," & gbpjpyyakutei)
            sw.WriteLine("cadjpyyakutei," & cadjpyyakutei)
            sw.WriteLine("zarjpyyakutei," & zarjpyyakutei)

            'ステージ情報
            sw.WriteLine("stage1money," & stage1money)
            ' Stage amounts follow the swaps and entry rates, but the loader matches keys, not
            ' line order.
            sw.WriteLine("stage2money," & stage2money)
            sw.WriteLine("stage3money," & stage3money)

            '自動売買設定
            sw.WriteLine("hasanhyouji," & hasanhyouji)
            ' When both of these load as 0, PickupFromTable replaces them with 100 and 80.
            sw.WriteLine("kikenhyouji," & kikenhyouji)

            'それぞれのポジションごとの約定レート

            For l As Integer = 1 To usdjpycount
                ' Each position is saved as a fixed 12-character value: the rate as "000.00" and
                ' then the quantity as "000000". For example, 98.5 and 1200 give "098.50001200".
                ' The loader splits at character 6, so this layout holds only while the rate stays
                ' below 1000. A ZAR/JPY quantity of 1,000,000 takes 7 digits, and the loader reads
                ' the ZAR quantity as the rest of the line. The rate is also rounded to two
                ' decimals.
                posidata = Format(usdjpyA(l), "000.00") & Format(usdjpyB(l), "000000")
                sw.WriteLine("usdjpyposi," & posidata)
            Next

            For m As Integer = 1 To audjpycount
                ' The pairs are written in the order USD, AUD, EUR, GBP, NZD, CAD, ZAR. The loader
                ' appends each pair by key, so each pair's own position order is what gets kept.
                posidata = Format(audjpyA(m), "000.00") & Format(audjpyB(m), "000000")
                sw.WriteLine("audjpyposi," & posidata)
            Next

            For n As Integer = 1 To eurjpycount
                posidata = Format(eurjpyA(n), "000.00") & Format(eurjpyB(n), "000000")
                sw.WriteLine("eurjpyposi," & posidata)
            Next

            For o As Integer = 1 To gbpjpycount
                posidata = Format(gbpjpyA(o), "000.00") & Format(gbpjpyB(o), "000000")
                sw.WriteLine("gbpjpyposi," & posidata)
            Next

            For p As Integer = 1 To nzdjpycount
                posidata = Format(nzdjpyA(p), "000.00") & Format(nzdjpyB(p), "000000")
                sw.WriteLine("nzdjpyposi," & posidata)
            Next

            For q As Integer = 1 To cadjpycount
                posidata = Format(cadjpyA(q), "000.00") & Format(cadjpyB(q), "000000")
                sw.WriteLine("cadjpyposi," & posidata)
            Next

            For r As Integer = 1 To zarjpycount
                posidata = Format(zarjpyA(r), "000.00") & Format(zarjpyB(r), "000000")
                sw.WriteLine("zarjpyposi," & posidata)
            Next

            'レート
            sw.WriteLine("usdjpyRate," & usdjpyRate)
            ' The current rates are written last, after all position lines.
            sw.WriteLine("audjpyRate," & audjpyRate)
            sw.WriteLine("eurjpyRate," & eurjpyRate)
            sw.WriteLine("nzdjpyRate," & nzdjpyRate)
            sw.WriteLine("gbpjpyRate," & gbpjpyRate)
            sw.WriteLine("cadjpyRate," & cadjpyRate)
            sw.WriteLine("zarjpyRate," & zarjpyRate)

        End Using

    End Sub

    Private Sub ReadFromCSV()
        ' The delimiter is turned into a Char array because String.Split with a count takes a Char
        ' array.
        Dim deli As String = ","
        Dim cSplit() As Char = deli.ToCharArray()
        Dim tok() As String = Nothing

        Dim thisline As String

        ' linecount counts the lines read and is the upper bound of the loop in PickupFromTable.
        linecount = 0

        ' StreamReaderオブジェクトを生成してファイルからデータを読み取る
        Using sr As New System.IO.StreamReader(mainpath)

            ' The body runs before the first Peek check. On an empty file ReadLine returns
            ' Nothing, the If skips it, and linecount stays 0.
            Do
                ' １行読み取り
                thisline = sr.ReadLine

                ' ReadLine gives Nothing once the end is reached.
                If Not thisline Is Nothing Then
                    ' カンマで分割
                    tok = thisline.Split(cSplit, 2)
                    ' Hashtableに追加
                    hashtable.Item(tok(0)) = tok(1)
                    ' The goldendata arrays are filled from index 1, matching the 1-to-linecount
                    ' loop in PickupFromTable. Hashtable keeps only the last value per key, while
                    ' these arrays keep every line. That is why the repeated posi lines must be
                    ' read from the arrays.
                    linecount = linecount + 1
                    goldendata1(linecount) = tok(0)
                    goldendata2(linecount) = tok(1)


                End If

            Loop Until sr.Peek = -1

        End Using

    End Sub

    Private Sub PickupFromTable()


        ' Keys that match no Case are skipped. For the single-value keys, a later duplicate line
        ' overwrites an earlier one.
        For yyy As Integer = 1 To linecount


            Select Case goldendata1(yyy)

                Case "usdjpyswap"
                    ' Val reads the leading number of the text, so a blank or non-numeric value
                    ' loads as 0.
                    usdjpyswap = Val(goldendata2(yyy))

                Case "audjpyswap"
                    audjpyswap = Val(goldendata2(yyy))

                Case "nzdjpyswap"
                    nzdjpyswap = Val(goldendata2(yyy))

                Case "gbpjpyswap"
                    gbpjpyswap = Val(goldendata2(yyy))

                Case "zarjpyswap"
                    zarjpyswap = Val(goldendata2(yyy))

                Case "eurjpyswap"
                    eurjpyswap = Val(goldendata2(yyy))

                Case "cadjpyswap"
                    cadjpyswap = Val(goldendata2(yyy))



                Case "usdjpyyakutei"
                    usdjpyyakutei = Val(goldendata2(yyy))

                Case "audjpyyakutei"
                    audjpyyakutei = Val(goldendata2(yyy))

                Case "nzdjpyyakutei"
                    nzdjpyyakutei = Val(goldendata2(yyy))

                Case "gbpjpyyakutei"
                    gbpjpyyakutei = Val(goldendata2(yyy))

                Case "zarjpyyakutei"
                    zarjpyyakutei = Val(goldendata2(yyy))

                Case "eurjpyyakutei"
                    eurjpyyakutei = Val(goldendata2(yyy))

                Case "cadjpyyakutei"
                    cadjpyyakutei = Val(goldendata2(yyy))

                Case "stage1money"
                    stage1money = Val(goldendata2(yyy))

                Case "stage2money"
                    stage2money = Val(goldendata2(yyy))

                Case "stage3money"
                    stage3money = Val(goldendata2(yyy))

                Case "hasanhyouji"
                    hasanhyouji = Val(goldendata2(yyy))

                Case "kikenhyouji"
                    kikenhyouji = Val(goldendata2(yyy))

                Case "usdjpyposi"
                    ' The count is raised before storing, so positions sit at 1 to count, the same
                    ' range filesave loops over. For example, "098.50001200" splits into Mid 1–6 =
                    ' 98.5 and Mid 7–12 = 1200.
                    usdjpycount = usdjpycount + 1
                    usdjpyA(usdjpycount) = Val(Mid(goldendata2(yyy), 1, 6))
                    usdjpyB(usdjpycount) = Val(Mid(goldendata2(yyy), 7, 6))

                Case "audjpyposi"
                    audjpycount = audjpycount + 1
                    audjpyA(audjpycount) = Val(Mid(goldendata2(yyy), 1, 6))
                    audjpyB(audjpycount) = Val(Mid(goldendata2(yyy), 7, 6))

                Case "nzdjpyposi"
                    nzdjpycount = nzdjpycount + 1
                    nzdjpyA(nzdjpycount) = Val(Mid(goldendata2(yyy), 1, 6))
                    nzdjpyB(nzdjpycount) = Val(Mid(goldendata2(yyy), 7, 6))

                Case "gbpjpyposi"
                    gbpjpycount = gbpjpycount + 1
                    gbpjpyA(gbpjpycount) = Val(Mid(goldendata2(yyy), 1, 6))
                    gbpjpyB(gbpjpycount) = Val(Mid(goldendata2(yyy), 7, 6))

                Case "zarjpyposi"
                    zarjpycount = zarjpycount + 1
                    zarjpyA(zarjpycount) = Val(Mid(goldendata2(yyy), 1, 6))
                    ' With no length given, Mid takes everything from character 7. For example,
                    ' "012.341000000" gives 12.34 and 1000000 instead of stopping at 100000.
                    zarjpyB(zarjpycount) = Val(Mid(goldendata2(yyy), 7))

                Case "eurjpyposi"
                    eurjpycount = eurjpycount + 1
                    eurjpyA(eurjpycount) = Val(Mid(goldendata2(yyy), 1, 6))
                    eurjpyB(eurjpycount) = Val(Mid(goldendata2(yyy), 7, 6))

                Case "cadjpyposi"
                    cadjpycount = cadjpycount + 1
                    cadjpyA(cadjpycount) = Val(Mid(goldendata2(yyy), 1, 6))
                    cadjpyB(cadjpycount) = Val(Mid(goldendata2(yyy), 7, 6))

                Case "usdjpyRate"
                    usdjpyRate = Val(goldendata2(yyy))

                Case "audjpyRate"
                    audjpyRate = Val(goldendata2(yyy))

                Case "nzdjpyRate"
                    nzdjpyRate = Val(goldendata2(yyy))

                Case "gbpjpyRate"
                    gbpjpyRate = Val(goldendata2(yyy))

                Case "zarjpyRate"
                    zarjpyRate = Val(goldendata2(yyy))

                Case "eurjpyRate"
                    eurjpyRate = Val(goldendata2(yyy))

                Case "cadjpyRate"
                    cadjpyRate = Val(goldendata2(yyy))


            End Select


        Next

        ' A new empty account file has neither key, so both stay 0 and get 100 and 80. Any pair
        ' summing to 0, such as 50 and -50, is also replaced.
        If hasanhyouji + kikenhyouji = 0 Then
            hasanhyouji = 100
            kikenhyouji = 80
        End If

        ' Display runs only after every field and position array has been filled from the file.
        datahyouji()

    End Sub

End Class
