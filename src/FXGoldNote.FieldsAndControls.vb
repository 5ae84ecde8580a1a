' Copies a set of shared fields (swap, yakutei and rate values for seven currency pairs, three
' stage amounts, and hasanhyouji and kikenhyouji) into the form's text boxes and combo boxes, and
' reads them back. datahyouji fills the controls from the fields and then runs the seven listbox
' actions. datakumikomi goes the other way, parsing each control's text back into the same field.
' Three buttons share one click handler that runs goldenCalculation.
Partial Public Class FXGoldNote
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox66 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox67 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox68 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox69 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox70 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox71 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox72 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Fills every control from its field, so the fields must already hold the values to show; the
    ''' listbox actions run last, after all controls are filled.
    ''' </summary>
    Private Sub datahyouji()

        TextBox4.Text = CStr(usdjpyswap)
        TextBox5.Text = CStr(audjpyswap)
        TextBox6.Text = CStr(eurjpyswap)
        TextBox7.Text = CStr(nzdjpyswap)
        TextBox8.Text = CStr(gbpjpyswap)
        TextBox9.Text = CStr(cadjpyswap)
        TextBox10.Text = CStr(zarjpyswap)

        ComboBox57.Text = CStr(usdjpyyakutei)
        ComboBox58.Text = CStr(audjpyyakutei)
        ComboBox59.Text = CStr(eurjpyyakutei)
        ComboBox60.Text = CStr(nzdjpyyakutei)
        ComboBox61.Text = CStr(gbpjpyyakutei)
        ComboBox62.Text = CStr(cadjpyyakutei)
        ComboBox63.Text = CStr(zarjpyyakutei)
        ComboBox64.Text = CStr(hasanhyouji)
        ComboBox65.Text = CStr(kikenhyouji)

        TextBox1.Text = CStr(stage1money)
        TextBox2.Text = CStr(stage2money)
        TextBox3.Text = CStr(stage3money)

        ' Shows the total of the three stage amounts with a unit suffix, e.g. 100, 50 and 30
        ' display as "180 万円".
        TextBox11.Text = CStr(stage1money + stage2money + stage3money) & " 万円"

        ' The rate combo boxes run in reverse order, with 72 for usdjpy down to 66 for zarjpy;
        ' datakumikomi reads them back with the same mapping.
        ComboBox72.Text = CStr(usdjpyRate)
        ComboBox71.Text = CStr(audjpyRate)
        ComboBox70.Text = CStr(eurjpyRate)
        ComboBox69.Text = CStr(nzdjpyRate)
        ComboBox68.Text = CStr(gbpjpyRate)
        ComboBox67.Text = CStr(cadjpyRate)
        ComboBox66.Text = CStr(zarjpyRate)

        listbox1action()
        listbox2action()
        listbox3action()
        listbox4action()
        listbox5action()
        listbox6action()
        listbox7action()

    End Sub
    ''' <summary>
    ''' Val parses the leading number and ignores the rest, so "12abc" becomes 12 and empty text
    ''' becomes 0 rather than raising an error.
    ''' </summary>
    Private Sub datakumikomi()

        ' CInt rounds any fraction to the nearest even integer, so 2.5 is stored as 2.
        usdjpyswap = CInt(Val(TextBox4.Text))
        audjpyswap = CInt(Val(TextBox5.Text))
        eurjpyswap = CInt(Val(TextBox6.Text))
        nzdjpyswap = CInt(Val(TextBox7.Text))
        gbpjpyswap = CInt(Val(TextBox8.Text))
        cadjpyswap = CInt(Val(TextBox9.Text))
        zarjpyswap = CInt(Val(TextBox10.Text))

        usdjpyyakutei = CInt(Val(ComboBox57.Text))
        audjpyyakutei = CInt(Val(ComboBox58.Text))
        eurjpyyakutei = CInt(Val(ComboBox59.Text))
        nzdjpyyakutei = CInt(Val(ComboBox60.Text))
        gbpjpyyakutei = CInt(Val(ComboBox61.Text))
        cadjpyyakutei = CInt(Val(ComboBox62.Text))
        zarjpyyakutei = CInt(Val(ComboBox63.Text))
        hasanhyouji = CInt(Val(ComboBox64.Text))
        kikenhyouji = CInt(Val(ComboBox65.Text))

        stage1money = CInt(Val(TextBox1.Text))
        stage2money = CInt(Val(TextBox2.Text))
        stage3money = CInt(Val(TextBox3.Text))

        usdjpyRate = CSng(Val(ComboBox72.Text))
        audjpyRate = CSng(Val(ComboBox71.Text))
        eurjpyRate = CSng(Val(ComboBox70.Text))
        nzdjpyRate = CSng(Val(ComboBox69.Text))
        gbpjpyRate = CSng(Val(ComboBox68.Text))
        cadjpyRate = CSng(Val(ComboBox67.Text))
        zarjpyRate = CSng(Val(ComboBox66.Text))

    End Sub
    ''' <summary>
    ''' One handler serves Button30, Button31 and Button32.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click, Button31.Click, Button32.Click
        goldenCalculation()
    End Sub
End Class
