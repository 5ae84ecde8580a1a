Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the real form as the program does (shown, so its Load handler runs), finds its controls by
''' name and answers the message boxes it shows. The account files beside the program are removed
''' before and after each test.
''' </summary>
Public Class FormDriver
    Implements IDisposable

    Public ReadOnly Form As FXGoldNote

    ''' <summary>keepFiles opens the program again on the files that an earlier form saved.</summary>
    Public Sub New(Optional ByVal keepFiles As Boolean = False)
        If Not keepFiles Then DeleteFiles()
        Form = New FXGoldNote()
        Form.Show()
    End Sub

    Public Shared Function FilePath(ByVal name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function

    Public Function Find(Of T As Control)(ByVal name As String) As T
        Return CType(Form.Controls.Find(name, True)(0), T)
    End Function

    Public Function Menu(ByVal name As String) As ToolStripItem
        Return FindItem(Find(Of MenuStrip)("MenuStrip1").Items, name)
    End Function

    ' Mono's Items.Find does not look into drop-downs, so the menu is searched here.
    Private Shared Function FindItem(ByVal items As ToolStripItemCollection, ByVal name As String) As ToolStripItem
        For Each item As ToolStripItem In items
            If item.Name = name Then Return item
            If TypeOf item Is ToolStripMenuItem Then
                Dim found As ToolStripItem = FindItem(CType(item, ToolStripMenuItem).DropDownItems, name)
                If found IsNot Nothing Then Return found
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>Sets each named control's text, in pairs of name and text.</summary>
    Public Sub Enter(ByVal ParamArray nameAndText() As String)
        For i As Integer = 0 To nameAndText.Length - 1 Step 2
            Find(Of Control)(nameAndText(i)).Text = nameAndText(i + 1)
        Next
    End Sub

    ''' <summary>Shows the button's tab, as a user would, then clicks it.</summary>
    Public Function Click(ByVal button As String, Optional ByVal reply As DialogResult = DialogResult.OK) As String
        Dim target As Button = Find(Of Button)(button)
        Dim page As Control = target.Parent
        While page IsNot Nothing
            If TypeOf page Is TabPage Then CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
            page = page.Parent
        End While
        Return Answer(Sub() target.PerformClick(), reply)
    End Function

    Public Function ClickMenu(ByVal item As String, Optional ByVal reply As DialogResult = DialogResult.OK) As String
        Return Answer(Sub() Menu(item).PerformClick(), reply)
    End Function

    Public Function Rows(ByVal list As String) As String()
        Return Find(Of ListBox)(list).Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Runs the action and answers the first message box that it shows. Returns that box's text, or
    ''' Nothing when none was shown.
    ''' </summary>
    Public Shared Function Answer(ByVal action As Action, ByVal result As DialogResult) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If Not TypeOf box Is FXGoldNote Then
                        timer.Stop()
                        ' Mono's message box form keeps its text in this field.
                        text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                        box.DialogResult = result
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return text
    End Function

    Private Shared Sub DeleteFiles()
        For Each name As String In {"mainfxaccount.txt", "subfx1account.txt", "subfx2account.txt", "subfx3account.txt", "subfx4account.txt", "position.txt"}
            File.Delete(FilePath(name))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Form.IsDisposed Then Answer(Sub() Form.Close(), DialogResult.No)
        DeleteFiles()
    End Sub
End Class
