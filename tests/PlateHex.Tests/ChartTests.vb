Imports hexlib.TemperatureCross

''' <summary>The temperature-cross chart, from Calc1Form's button and through hexlib's own calls.</summary>
Public Class ChartTests
    ''' <summary>
    ''' Only the prefix is fixed; the crossing point follows it, so the tests match with StartsWith.
    ''' </summary>
    Private Const CrossWarning As String = "WARNING: Possible Temperature cross detected. Lines will intersect at "

    ''' <summary>
    ''' Each plot is expected to open its own ChartForm, and the newest one comes last in OpenForms.
    ''' </summary>
    Private Shared Function LastChart() As ChartForm
        Return Application.OpenForms.OfType(Of ChartForm)().Last()
    End Function

    <Fact>
    Public Sub ChartButtonPlotsBothStreamsAndWarnsOnlyOfACross()
        Program.Start()
        RunToCalculations()
        Ui.Run(Sub()
                   ' The first click, with the calculated inputs, must plot the falling 90 to 50
                   ' and 45 to 20 profiles without any message. Setting TC2Text to 95 is then
                   ' enough to make the second click warn of a cross.
                   Ui.Click(Forms.Calc1Form.ChartButton)
                   Dim chart = LastChart().Chart1
                   Assert.Equal("Counter Current Flow", chart.Titles(0).Text)
                   Assert.Equal("Water (Hot Side Profile)", chart.Series(0).Name)
                   Assert.Equal({90.0, 50.0}, chart.Series(0).Points.Select(Function(p) p.YValues(0)))
                   Assert.Equal({45.0, 20.0}, chart.Series(1).Points.Select(Function(p) p.YValues(0)))
                   Assert.Empty(Ui.Messages)
                   Forms.SpecForm.TC2Text.Text = "95"
                   Ui.Click(Forms.Calc1Form.ChartButton)
                   Assert.StartsWith(CrossWarning, Ui.Messages.Single())
               End Sub)
    End Sub

    <Fact>
    Public Sub AHotSideANamesTheSeriesThatCarriesIt()
        Ui.Run(Sub()
                   ' Here the first stream (90 to 50) is the hot one, yet it lands in series 1,
                   ' drawn red with its points reversed, while the second stream fills series 0.
                   Call New TemperatureCrossPlotter().PlotTemperatureCross(False, True, 90, 50, 20, 45, "Oil", "Water", "'C")
                   Dim chart = LastChart().Chart1
                   Assert.Equal("Oil (Hot Side Profile)", chart.Series(1).Name)
                   Assert.Equal({50.0, 90.0}, chart.Series(1).Points.Select(Function(p) p.YValues(0)))
                   Assert.Equal(Color.Red, chart.Series(1).Color)
                   Assert.Equal("Water (Cold Side Profile)", chart.Series(0).Name)
               End Sub)
    End Sub

    ''' <summary>
    ''' The hot side is the stream whose temperature does not rise while the other one does: 60 to
    ''' 60 against 20 to 45 makes A hot. When both rise, as 20 to 45 and 30 to 60 do, both names
    ''' come back "-".
    ''' </summary>
    <Theory>
    <InlineData(90, 50, 20, 45, "A", "B")>
    <InlineData(20, 45, 90, 50, "B", "A")>
    <InlineData(60, 60, 20, 45, "A", "B")>
    <InlineData(20, 45, 60, 60, "B", "A")>
    <InlineData(20, 45, 30, 60, "-", "-")>
    Public Sub HotSideIsTheFallingStream(ByVal a1 As Double, ByVal a2 As Double, ByVal b1 As Double, ByVal b2 As Double, ByVal hot As String, ByVal cold As String)
        ' Both names start empty so that each assertion shows what Detect_Hot_Cold_Sides wrote
        ' into them.
        Dim hotName As String = "", coldName As String = ""
        Call New TemperatureCrossPlotter().Detect_Hot_Cold_Sides(a1, a2, b1, b2, "A", "B", hotName, coldName)
        Assert.Equal(hot, hotName)
        Assert.Equal(cold, coldName)
    End Sub

    <Fact>
    Public Sub PlotLogsInputErrorsAndTheCrossOfTheChosenArrangement()
        ' Each assertion reads item 0, so the newest line is expected at the top of the log. Two
        ' false flags and a cold exit of 0 each give an input error. The same temperatures warn of
        ' a cross under the True/False arrangement but not under False/True.
        Ui.Run(Sub()
                   Dim plotter As New TemperatureCrossPlotter
                   Dim log As New ListBox
                   plotter.PlotTemperatureCross(False, False, 20, 60, 90, 50, "Cold", "Hot", "'C", log)
                   Assert.Equal("INPUT ERROR - Please define flow arrangment before plotting a temperature profile", log.Items(0))
                   plotter.PlotTemperatureCross(True, False, 20, 0, 90, 50, "Cold", "Hot", "'C", log)
                   Assert.Equal("INPUT ERROR - Cold exit Temperature must be identified before plotting a temperature profile", log.Items(0))
                   plotter.PlotTemperatureCross(True, False, 20, 60, 90, 50, "Cold", "Hot", "'C", log)
                   Assert.StartsWith(CrossWarning, CStr(log.Items(0)))
                   plotter.PlotTemperatureCross(False, True, 20, 60, 90, 50, "Cold", "Hot", "'C", log)
                   Assert.DoesNotContain(log.Items.Cast(Of String)(), Function(line) line.StartsWith(CrossWarning))
               End Sub)
    End Sub
End Class
