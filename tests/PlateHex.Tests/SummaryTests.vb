Imports PlateHex
Imports Microsoft.Office.Interop

''' <summary>SummaryForm and its outputs: datasheet, Excel export and import, printable summary,
''' screenshot.</summary>
Public Class SummaryTests
    ''' <summary>
    ''' Kept in the startup folder; the constructor deletes it, so no test sees another test's
    ''' export and the missing-file case holds.
    ''' </summary>
    Private ReadOnly Workbook As String = Path.Combine(Program.Folder, "summary-test.xls")

    Public Sub New()
        Program.Start()
        File.Delete(Workbook)
    End Sub

    ''' <summary>
    ''' Exports through the Excel button and the export window's path box, then opens the file with
    ''' Excel interop, which needs Excel installed. Cells are read from Sheet1.
    ''' </summary>
    Private Function Export() As Excel.Worksheet
        Ui.Run(Sub()
                   Ui.Click(Forms.SummaryForm.ExcelButton)
                   Forms.exportxls.Text25.Text = Workbook
                   Ui.Click(Forms.exportxls.ExportButton)
               End Sub)
        Return New Excel.Application().Workbooks.Open(Workbook).Worksheets("Sheet1")
    End Function

    <Fact>
    Public Sub SummaryCollectsTheDesignRefreshesAndCloses()
        RunToSummary()
        Ui.Run(Sub()
                   Dim summary As SummaryForm = Forms.SummaryForm
                   Assert.Same(Forms.SoftwareMainForm, summary.MdiParent)
                   ' Values come from the example loaded at start: cold-side pressure drop 51.34,
                   ' Uc in the culture's Standard format, and Lp 0.935.
                   Assert.Equal("51.34", summary.PDropCLabel.Text)
                   Assert.Equal(Format(6417.1, "Standard"), summary.UcLabel.Text)
                   Assert.Equal("0.935", summary.LpLabel.Text)
                   ' SpecForm is changed after the summary opened; after Button4 the summary must
                   ' show the new name, so it reads SpecForm when refreshed.
                   Forms.SpecForm.ComponentHText.Text = "Hot water"
                   Ui.Click(summary.Button4)
                   Assert.Equal("Hot water", summary.Label22.Text)
                   ' Button3 closes by disposing, so the next use of Forms.SummaryForm builds a
                   ' new default instance.
                   Ui.Click(summary.Button3)
                   Assert.True(summary.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub DatasheetReportCarriesTheSummaryValues()
        RunToSummary()
        Ui.Run(Sub()
                   Ui.Click(Forms.SummaryForm.DatasheetButton)
                   Assert.Same(Forms.SoftwareMainForm, Forms.datasheet.MdiParent)
                   ' The report viewer's first child is a TextBox whose lines are "key: value"
                   ' pairs; flow and plate count use the culture's number format.
                   Dim report As String() = CType(Forms.datasheet.ReportViewer1.Controls(0), TextBox).Lines
                   Assert.Contains("mycompany: Contoso Process Engineering", report)
                   Assert.Contains("hmassflow: " & FormatNumber(10000, 2) & " kg/hr", report)
                   Assert.Contains("cpressurecalc: 51.34 kPa", report)
                   Assert.Contains("noofplates: " & FormatNumber(11, 1), report)
               End Sub)
        ' Repeated in US units, where 13.78 in and 39.37 in correspond to 0.35 m and 1 m (1 in =
        ' 0.0254 m).
        PickExample("Example 2 - US Units")
        Ui.Run(Sub() Ui.Click(Forms.FormMain.USUnitsOption))
        RunToSummary()
        Ui.Run(Sub()
                   Ui.Click(Forms.SummaryForm.DatasheetButton)
                   Dim report As String() = CType(Forms.datasheet.ReportViewer1.Controls(0), TextBox).Lines
                   Assert.Contains("width: 13.78 in", report)
                   Assert.Contains("portlength: 39.37 in", report)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesTheSummaryCells()
        RunToSummary()
        Dim sheet As Excel.Worksheet = Export()
        ' Each cell holds its label and value as one string. Fouled Uo (4240.3) sits apart from
        ' the clean value on the summary, and B44 keeps its placeholder text.
        Assert.Equal("Company: Contoso Process Engineering", sheet.Range("B3").Value)
        Assert.Equal("Hot side: Water", sheet.Range("B10").Value)
        Assert.Equal("Total Pressure Drop: 51.34 kPa", sheet.Range("E19").Value)
        Assert.Equal("Uo - Fouled: " & Format(4240.3, "Standard") & " W/m2'C", sheet.Range("B22").Value)
        Assert.Equal("Lp: 0.935 m", sheet.Range("B38").Value)
        Assert.Equal("Click to add Notes/Holds", sheet.Range("B44").Value)
    End Sub

    <Fact>
    Public Sub ExportWizardOpensTheExport()
        Ui.Run(Sub()
                   ' The wizard's export command opens the export window as an MDI child of the
                   ' main form.
                   Forms.import_export.Show()
                   Ui.Click(Forms.import_export.Command3)
                   Assert.True(Forms.exportxls.Visible)
                   Assert.Same(Forms.SoftwareMainForm, Forms.exportxls.MdiParent)
               End Sub)
    End Sub

    <Fact>
    Public Sub ImportPutsTheExportedHeaderBackIntoFormMain()
        RunToSummary()
        Export()
        Ui.Run(Sub()
                   ' The header fields are emptied first, so the values seen after import can only
                   ' have come from the workbook exported just before.
                   Forms.FormMain.CompanyText.Text = ""
                   Forms.FormMain.EngineerText.Text = ""
                   Forms.import_export.Show()
                   Ui.Click(Forms.import_export.Command2)
                   Forms.importxls.PathTextBox.Text = Workbook
                   Ui.Click(Forms.importxls.ImportButton)
                   Assert.Equal("Contoso Process Engineering", Forms.FormMain.CompanyText.Text)
                   Assert.Equal("J. Smith", Forms.FormMain.EngineerText.Text)
                   Assert.Equal("Hot water cooler, water/water", Forms.FormMain.ProjectDescText.Text)
               End Sub)
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("Company=Contoso")>
    <InlineData("Sheet1!B3=Someone else's sheet")>
    Public Sub ImportOfAMissingOrForeignFileOnlyTellsTheUser(ByVal content As String)
        ' With an empty row nothing is written, so the file is missing; the other rows are plain
        ' text, not a workbook. Each case must give exactly one message and leave the header as
        ' loaded at start.
        If content <> "" Then File.WriteAllText(Workbook, content)
        Ui.Run(Sub()
                   Forms.importxls.PathTextBox.Text = Workbook
                   Ui.Click(Forms.importxls.ImportButton)
                   Assert.Single(Ui.Messages)
                   Assert.Equal("Contoso Process Engineering", Forms.FormMain.CompanyText.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintableSummaryListsTheSummaryOnce()
        RunToSummary()
        Ui.Run(Sub()
                   ' Opening twice, with Close in between, must give identical lines, so the list
                   ' is rebuilt rather than added to.
                   Ui.Click(Forms.SummaryForm.Button2)
                   Dim lines As List(Of String) = Forms.printablesummary.ListBox1.Items.Cast(Of String)().ToList()
                   Assert.Equal("Summary of proposed design", lines(0))
                   Assert.Contains("LMTD - Corrected: 36.99 'C", lines)
                   Assert.Contains("Total Pressure Drop: 51.34 kPa", lines)
                   Ui.Click(Forms.printablesummary.CloseButton)
                   Ui.Click(Forms.SummaryForm.Button2)
                   Assert.Equal(lines, Forms.printablesummary.ListBox1.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Public Sub ScreenshotButtonShowsItsMessage()
        RunToSummary()
        Ui.Run(Sub()
                   ' Only the message is checked here, not what lands on the clipboard.
                   Ui.Click(Forms.SummaryForm.Button1)
                   Assert.Equal("Screen shot has captured to clipboard, you can paste the image in any document", Ui.Messages.Single())
               End Sub)
    End Sub
End Class
