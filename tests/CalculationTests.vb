''' <summary>
''' The right-hand tabs: margin and leverage, swap income, stress thresholds and the rates
''' simulation, all on one USD/JPY position of 10,000 at 100.00 (1,000,000 yen).
''' </summary>
Public Class CalculationTests
    Implements IDisposable

    Private ReadOnly app As New FormDriver()

    Public Sub New()
        app.Enter("ComboBox1", "1", "ComboBox2", "0", "ComboBox3", "0", "ComboBox6", "10000")
        app.Click("Button1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        app.Dispose()
    End Sub

    Private Function Text(ByVal name As String) As String
        Return app.Find(Of Control)(name).Text
    End Function

    <Fact>
    Public Sub MarginEntry_TotalsTheStagesAndGivesLeveragePerStageAndProfitPercentage()
        app.Enter("TextBox1", "100", "TextBox2", "50", "TextBox3", "50")
        Assert.Null(app.Click("Button29"))
        Assert.Equal("200 万円", Text("TextBox11"))
        Assert.Equal({"1.00", "0.67", "0.50"}, {Text("Label82"), Text("Label81"), Text("Label83")})
        ' No current rate is entered, so the position counts as a loss of all 1,000,000 yen.
        Assert.Equal("-50.00", Text("Label162"))
        Assert.Equal(Color.Red, app.Find(Of Label)("Label162").ForeColor)
    End Sub

    <Fact>
    Public Sub MarginEntry_WarnsAboveOneHundredMillionYenAndStillCalculates()
        app.Enter("TextBox1", "10001")
        Assert.Equal("入力単位は万単位です。間違いはありませんでしょうか", app.Click("Button29"))
        Assert.Equal("10001 万円", Text("TextBox11"))
    End Sub

    <Fact>
    Public Sub SwapEntry_GivesDailyMonthlyAndYearlySwap()
        app.Enter("TextBox4", "100", "ComboBox57", "100000")
        app.Click("Button30")
        Assert.Equal({"1,000", "30,000", "365,000"}, {Text("Label75"), Text("Label76"), Text("Label77")})
    End Sub

    <Fact>
    Public Sub StressSettings_ColourTheScenariosByTheNewThresholdsAndAreSaved()
        ' At the lowest rates the position loses 202,500 yen, 20.25% of 100 万円.
        app.Enter("TextBox1", "100")
        app.Click("Button29")
        Assert.Equal(Color.PaleTurquoise, app.Find(Of Label)("Label135").BackColor)
        app.Enter("ComboBox64", "50", "ComboBox65", "20")
        app.Click("Button31")
        Assert.Equal(Color.Gold, app.Find(Of Label)("Label135").BackColor)
        app.Enter("ComboBox64", "20")
        app.Click("Button31")
        Assert.Equal(Color.Red, app.Find(Of Label)("Label135").BackColor)
        ' A threshold entered without 設定 is saved as entered too.
        app.Enter("ComboBox65", "15")
        app.ClickMenu("上書き保存SToolStripMenuItem", DialogResult.Yes)
        Assert.Contains("hasanhyouji,20", IO.File.ReadAllLines(FormDriver.FilePath("mainfxaccount.txt")))
        Assert.Contains("kikenhyouji,15", IO.File.ReadAllLines(FormDriver.FilePath("mainfxaccount.txt")))
    End Sub

    <Fact>
    Public Sub Simulation_GivesTheProfitAtTheEnteredRates()
        app.Enter("ComboBox72", "110")
        app.Click("Button32")
        Assert.Equal("100000", Text("Label155"))
        Assert.Equal("100,000", Text("Label165"))
    End Sub
End Class
