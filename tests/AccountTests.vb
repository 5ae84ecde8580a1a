Imports System.IO

''' <summary>
''' The account files and the menus: save and read back, main and sub accounts, exit and help.
''' </summary>
Public Class AccountTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test gets a fresh form on freshly
    ''' deleted account files.
    ''' </summary>
    Private ReadOnly app As New FormDriver()

    ''' <summary>
    ''' Answering No to the closing save prompt means Dispose itself never writes a file, and it
    ''' then removes the account files.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        app.Dispose()
    End Sub

    ''' <summary>
    ''' Only the hundreds digit varies, so "1" gives a USD/JPY row of 100.00 × 10000, and "2" gives
    ''' 200.00.
    ''' </summary>
    Private Sub AddUsdjpy(ByVal hundreds As String)
        app.Enter("ComboBox1", hundreds, "ComboBox2", "0", "ComboBox3", "0", "ComboBox6", "10000")
        app.Click("Button1")
    End Sub

    Private Function Lines(ByVal name As String) As String()
        Return File.ReadAllLines(FormDriver.FilePath(name))
    End Function

    <Fact>
    Public Sub SavedAccount_IsReadBackAtTheNextStart()
        AddUsdjpy("1")
        ' A ZAR/JPY size of 1,000,000 is saved with seven digits.
        app.Enter("ComboBox56", "0", "ComboBox55", "0", "ComboBox52", "8", "ComboBox53", "4", "ComboBox54", "5", "ComboBox51", "1000000")
        ' The ZAR row is 8.45 × 1000000; reading back all seven digits depends on the loader
        ' taking the ZAR quantity to the end of the line.
        app.Click("Button28")
        app.Enter("TextBox1", "100", "TextBox4", "50")
        Assert.Equal("データを保存しますか", app.ClickMenu("上書き保存SToolStripMenuItem", DialogResult.Yes))
        ' Answering No at close leaves only the menu save on disk for the second form to load.
        FormDriver.Answer(Sub() app.Form.Close(), DialogResult.No)

        ' keepFiles skips the deletion, so this form's Load reads what the first form saved.
        Using saved As New FormDriver(keepFiles:=True)
            Assert.Equal({" 001 100.00×10000"}, saved.Rows("ListBox1"))
            Assert.Equal({" 001   8.45×1000000"}, saved.Rows("ListBox7"))
            Assert.Equal("100", saved.Find(Of TextBox)("TextBox1").Text)
            Assert.Equal("50", saved.Find(Of TextBox)("TextBox4").Text)
        End Using
    End Sub

    <Fact>
    Public Sub KouzaItem_SavesTheAccountOnlyWhenAnsweredYes()
        AddUsdjpy("1")
        Assert.Equal("データを保存しますか", app.ClickMenu("KouzaToolStripMenuItem", DialogResult.No))
        ' The file exists but has no lines, so answering No wrote nothing.
        Assert.Empty(Lines("mainfxaccount.txt"))
        app.ClickMenu("KouzaToolStripMenuItem", DialogResult.Yes)
        ' Formats "000.00" and "000000" turn 100 and 10000 into "100.00010000".
        Assert.Contains("usdjpyposi,100.00010000", Lines("mainfxaccount.txt"))
    End Sub

    <Fact>
    Public Sub OpeningASubAccountAndBack_KeepsEachAccountInItsOwnFile()
        AddUsdjpy("1")
        app.Enter("TextBox1", "100", "ComboBox64", "10", "ComboBox65", "5")
        app.Click("Button31")
        Assert.Equal("1.000", app.Find(Of Label)("Label148").Text)
        Assert.Equal(Color.Red, app.Find(Of Label)("Label191").BackColor)
        app.ClickMenu("KouzaToolStripMenuItem", DialogResult.Yes)

        ' The sub account starts empty: no rows, no leverage, no alert.
        app.ClickMenu("ToolStripMenuItem12")
        ' The save item's label is the clicked menu text with 開く removed.
        Assert.Equal("＝ 編集中のサブ口座１を保存 ＝", app.Menu("KouzaToolStripMenuItem").Text)
        Assert.Empty(app.Rows("ListBox1"))
        Assert.Equal("", app.Find(Of Label)("Label117").Text)
        Assert.Equal("", app.Find(Of Label)("Label148").Text)
        Assert.Equal(Color.PaleTurquoise, app.Find(Of Label)("Label191").BackColor)
        AddUsdjpy("2")
        app.ClickMenu("KouzaToolStripMenuItem", DialogResult.Yes)
        Assert.Contains("usdjpyposi,200.00010000", Lines("subfx1account.txt"))

        ' ToolStripMenuItem13 keeps the default main path, so the main file is read again into an
        ' emptied account.
        app.ClickMenu("ToolStripMenuItem13")
        Assert.Equal("＝ 編集中のメイン口座を保存 ＝", app.Menu("KouzaToolStripMenuItem").Text)
        Assert.Equal({" 001 100.00×10000"}, app.Rows("ListBox1"))
        ' The sub account's position went only to its own file.
        Assert.DoesNotContain("usdjpyposi,200.00010000", Lines("mainfxaccount.txt"))
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheFormAfterAskingToSave()
        Assert.Equal("データを保存しますか", app.ClickMenu("終了XToolStripMenuItem", DialogResult.No))
        Assert.True(app.Form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Help_ShipsItsPageBesideTheProgramAndOpensIt()
        ' The CodeBase URI becomes a local path, so the help page is looked for beside the loaded
        ' program.
        Dim page As String = Path.Combine(Path.GetDirectoryName(New Uri(GetType(FXGoldNote).Assembly.CodeBase).LocalPath), "FXGoldNote.html")
        Assert.Contains("<title>FXGoldNote ヘルプ</title>", File.ReadAllText(page))
        ' Nothing returned means the help item showed no message box.
        Assert.Null(app.ClickMenu("ヘルプHToolStripMenuItem"))
    End Sub

    <Fact>
    Public Sub VersionInfo_ShowsTheProgramsNameAndVersion()
        Assert.Equal("FXGoldNote  バージョン 1.0.0.0", app.ClickMenu("バージョン情報ToolStripMenuItem"))
    End Sub
End Class
