Imports System.IO

''' <summary>
''' Opening the program and the jobs of a pair tab: add one, add a ladder, delete and export.
''' </summary>
Public Class PositionTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts from a freshly
    ''' opened form with its own driver.
    ''' </summary>
    Private ReadOnly app As New FormDriver()

    ''' <summary>
    ''' Runs after each test, so the driver from one test is released before the next one opens its
    ''' own.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        app.Dispose()
    End Sub

    ' USD/JPY price digits from hundreds to hundredths, then the size.
    Private Sub EnterUsdjpy(ByVal digits As String, ByVal size As String)
        ' Indexing takes one character per picker, so digits needs at least five characters; for
        ' example "09505" enters 0, 9, 5, 0, 5, which the list later shows as 95.05.
        app.Enter("ComboBox1", digits(0), "ComboBox2", digits(1), "ComboBox3", digits(2), "ComboBox4", digits(3), "ComboBox5", digits(4), "ComboBox6", size)
    End Sub

    <Fact>
    Public Sub Opening_CreatesTheAccountFileFillsThePickersAndCalculates()
        ' Nothing has been entered at this point, so these checks see only what the form sets up
        ' when the driver opens it.
        Assert.True(File.Exists(FormDriver.FilePath("mainfxaccount.txt")))
        Assert.Equal(10, app.Find(Of ComboBox)("ComboBox1").Items.Count)
        Assert.Equal(10, app.Find(Of ComboBox)("ComboBox6").Items.Count)
        ' An account without thresholds gets 100 and 80.
        Assert.Equal("100", app.Find(Of ComboBox)("ComboBox64").Text)
        Assert.Equal("80", app.Find(Of ComboBox)("ComboBox65").Text)
        Assert.Equal("0", app.Find(Of Label)("Label120").Text)
        Assert.Equal("＝ 編集中のメイン口座を保存 ＝", app.Menu("KouzaToolStripMenuItem").Text)
    End Sub

    <Fact>
    Public Sub AddOne_ListsThePositionAndTotalsIt()
        EnterUsdjpy("15025", "10000")
        ' Click returns Nothing when the form accepts the action, and the message text when it
        ' refuses.
        Assert.Null(app.Click("Button1"))
        ' A row is a space, a three-digit number, the price right-aligned to six characters, then
        ' × and the size.
        Assert.Equal({" 001 150.25×10000"}, app.Rows("ListBox1"))
        Assert.Equal("10000", app.Find(Of Label)("Label117").Text)
        Assert.Equal("150.25", app.Find(Of Label)("Label110").Text)
    End Sub

    <Theory>
    <InlineData("Button1", "ComboBox3", "", "ComboBox6", "10000", "ListBox1", "ポジション価格が設定されていません")>
    <InlineData("Button1", "ComboBox3", "5", "ComboBox6", "", "ListBox1", "通貨量が設定されていません")>
    <InlineData("Button1", "ComboBox3", "5", "ComboBox6", "600000", "ListBox1", "１千通貨～５０万通貨までとしてください")>
    <InlineData("Button28", "ComboBox52", "5", "ComboBox51", "5000", "ListBox7", "１万通貨～１００万通貨までとしてください")>
    Public Sub AddOne_RefusesMissingPriceOrSizeAndSizesOutOfThePairsRange(ByVal button As String, ByVal onesBox As String, ByVal ones As String, ByVal sizeBox As String, ByVal size As String, ByVal list As String, ByVal message As String)
        app.Enter(onesBox, ones, sizeBox, size)
        ' Only the two named boxes are set here, so every other picker keeps the value the form
        ' opened with.
        Assert.Equal(message, app.Click(button))
        Assert.Empty(app.Rows(list))
    End Sub

    <Fact>
    Public Sub AddLadder_AddsOnePositionPerStepDownFromThePrice()
        ' Three steps of 0.15 from 95.05: on a Double loop the last one fell short of the limit.
        EnterUsdjpy("09505", "20000")
        ' Step 15 stands for 0.15 and 3 is the count, giving 95.05, 94.90 and 94.75.
        app.Enter("ComboBox7", "15", "ComboBox8", "3")
        Assert.Null(app.Click("Button3"))
        Assert.Equal({" 001  95.05×20000", " 002  94.90×20000", " 003  94.75×20000"}, app.Rows("ListBox1"))
        ' The total is the sum of the sizes: 3 × 20000 = 60000.
        Assert.Equal("60000", app.Find(Of Label)("Label117").Text)
    End Sub

    <Theory>
    <InlineData("15025", "", "5", "値幅が設定されていません")>
    <InlineData("15025", "20", "1", "本数が設定されていません")>
    <InlineData("00100", "50", "3", "ポジション価格が０になってしまいます")>
    Public Sub AddLadder_RefusesAMissingStepOrCountAndALadderReachingZero(ByVal digits As String, ByVal stepBox As String, ByVal count As String, ByVal message As String)
        EnterUsdjpy(digits, "10000")
        app.Enter("ComboBox7", stepBox, "ComboBox8", count)
        ' For example, "00100" is 1.00, and three steps of 0.50 give 1.00, 0.50 and 0.00, so the
        ' ladder is refused; a count of 1 gets the same message as a missing count.
        Assert.Equal(message, app.Click("Button3"))
        Assert.Empty(app.Rows("ListBox1"))
    End Sub

    <Fact>
    Public Sub Delete_RemovesTheSelectedRowAndIgnoresNoSelection()
        EnterUsdjpy("15025", "10000")
        app.Click("Button1")
        EnterUsdjpy("14000", "20000")
        app.Click("Button1")
        app.Find(Of ListBox)("ListBox1").SelectedIndex = 0
        app.Click("Button2")
        ' The row that was 002 is now 001, so row numbers follow list position rather than staying
        ' with the position.
        Assert.Equal({" 001 140.00×20000"}, app.Rows("ListBox1"))
        Assert.Equal("20000", app.Find(Of Label)("Label117").Text)
        ' Removing row 0 leaves nothing selected, so a second click removes nothing.
        app.Click("Button2")
        Assert.Equal(1, app.Rows("ListBox1").Length)
    End Sub

    <Fact>
    Public Sub TextExport_WritesThePairsListToPositionTxt()
        EnterUsdjpy("15025", "10000")
        app.Click("Button1")
        EnterUsdjpy("14000", "20000")
        app.Click("Button1")
        app.Click("Button4")
        ' The file must hold exactly the list's rows, in the same order.
        Assert.Equal(app.Rows("ListBox1"), File.ReadAllLines(FormDriver.FilePath("position.txt")))
    End Sub
End Class
