Imports PlateHex

''' <summary>Design cases: SimsForm saves, lists, loads and deletes them; MultiCaseDisplayForm
''' compares them.</summary>
Public Class CasesTests
    ''' <summary>
    ''' Each case lives in its own subfolder of Sims, named after the case, as the asserted paths
    ''' below show.
    ''' </summary>
    Private ReadOnly Sims As String = Path.Combine(Program.Folder, "Sims")

    ''' <summary>
    ''' Every case folder is deleted before Program.Start, because Start keeps a lone leftover
    ''' folder (see StartClearsOldCaseFoldersOnlyWhenThereAreSeveral), so each test begins with an
    ''' empty case list. RunToSummary then brings the app to the summary screen, which AddCase
    ''' needs. Directory.GetDirectories throws if Sims does not exist, so the folder must already be
    ''' there.
    ''' </summary>
    Public Sub New()
        For Each folder As String In Directory.GetDirectories(Sims)
            Directory.Delete(folder, True)
        Next
        Program.Start()
        RunToSummary()
    End Sub

    ''' <summary>Adds the current design as a case, from SummaryForm's button as the user does.</summary>
    Private Sub AddCase(ByVal name As String)
        ' The SummaryForm button opens SimsForm, the name is typed, and SimsForm's own add button
        ' saves the case, so the whole user path is exercised.
        Ui.Run(Sub()
                   Ui.Click(Forms.SummaryForm.AddtoCasesButton)
                   Forms.SimsForm.CaseNameTextBox.Text = name
                   Ui.Click(Forms.SimsForm.AddtoCasesButton)
               End Sub)
    End Sub

    ''' <summary>
    ''' Column 0 of the comparison grid holds the descriptions, and each added case gets its own
    ''' column after it.
    ''' </summary>
    Private Shared Function Grid() As DataGridView
        Return Forms.MultiCaseDisplayForm.DataGridView1
    End Function

    <Fact>
    Public Sub AddedCasesAreSavedListedAndComparedSideBySide()
        AddCase("Case A")
        Ui.Run(Sub()
                   ' Changing the hot-side name and clicking SummaryForm.Button4 before the second
                   ' add makes row 6 differ between the cases, which the grid must mark LightPink.
                   Forms.SpecForm.ComponentHText.Text = "Glycol"
                   Ui.Click(Forms.SummaryForm.Button4)
               End Sub)
        AddCase("Case B")
        Ui.Run(Sub()
                   ' The saved file sits inside the case folder and is named from the case name.
                   Assert.True(File.Exists(Path.Combine(Sims, "Case B", "Case B3.phex")))
                   ' The names are sorted before comparing because the order of the folders in the
                   ' list is not asserted.
                   Assert.Equal({"Case A", "Case B"}, Forms.SimsForm.CasesListBox.Items.Cast(Of String)().OrderBy(Function(n) n))
                   Assert.True(Forms.MultiCaseDisplayForm.Visible)
                   ' 53 rows is the summary layout that GridRowsFollowTheSummaryLayout checks on
                   ' its own.
                   Assert.Equal(53, Grid().Rows.Count)
                   Assert.Equal("Case B", Grid().Columns(2).HeaderText)
                   Assert.Equal("Water", Grid().Rows(6).Cells(1).Value)
                   Assert.Equal("Glycol", Grid().Rows(6).Cells(2).Value)
                   Assert.Equal(Color.LightPink, Grid().Rows(6).DefaultCellStyle.BackColor)
                   ' The name box is expected to be emptied after a successful save.
                   Assert.Equal("", Forms.SimsForm.CaseNameTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AddWithoutANameAsksForOne()
        ' An empty name must give exactly one message and leave Sims with no folder.
        AddCase("")
        Ui.Run(Sub()
                   Assert.Equal("Please Enter case name", Ui.Messages.Single())
                   Assert.Empty(Directory.GetDirectories(Sims))
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectingACaseLoadsItIntoTheInputScreens()
        AddCase("Case A")
        ' The inputs and the global TemperatureUnit are changed after saving, so that selecting
        ' the case shows each saved value being restored: Water, 1 and 'C.
        Ui.Run(Sub()
                   Forms.SpecForm.ComponentHText.Text = "Glycol"
                   Forms.Spec2Form.LvText.Text = "2"
                   TemperatureUnit = "'K"
                   Forms.SimsForm.CasesListBox.SelectedIndex = 0
                   Assert.Equal("Water", Forms.SpecForm.ComponentHText.Text)
                   Assert.Equal("1", Forms.Spec2Form.LvText.Text)
                   Assert.Equal("'C", TemperatureUnit)
                   Assert.Equal("Case A inputs have been loaded successfully to input screen", Forms.SimsForm.msgLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RefreshListsTheCaseFolders()
        ' A folder with no saved file inside is still listed by Refresh; selecting it reports the
        ' failure in msgLabel instead of throwing.
        Directory.CreateDirectory(Path.Combine(Sims, "Copied case"))
        Ui.Run(Sub()
                   Forms.SimsForm.Show()
                   Ui.Click(Forms.SimsForm.RefreshButton)
                   Assert.Equal("Copied case", Forms.SimsForm.CasesListBox.Items.Cast(Of String)().Single())
                   Forms.SimsForm.CasesListBox.SelectedIndex = 0
                   Assert.StartsWith("Copied case inputs could not be loaded", Forms.SimsForm.msgLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedCaseAndItsColumn()
        AddCase("Case A")
        AddCase("Case B")
        ' The answer is set before Ui.Run, so any confirmation the delete shows returns Yes.
        Ui.Answer = DialogResult.Yes
        Ui.Run(Sub()
                   Dim list As ListBox = Forms.SimsForm.CasesListBox
                   list.SelectedIndex = list.Items.IndexOf("Case A")
                   Ui.Click(Forms.SimsForm.DeleteSelectedButton)
                   Assert.False(Directory.Exists(Path.Combine(Sims, "Case A")))
                   Assert.Equal({"Case B"}, list.Items.Cast(Of String)())
                   Assert.Equal({"Description", "Case B"}, Grid().Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))
                   ' Deleting a case that was only found by Refresh and never added to the grid
                   ' must leave the grid columns unchanged.
                   Directory.CreateDirectory(Path.Combine(Sims, "Old case"))
                   Ui.Click(Forms.SimsForm.RefreshButton)
                   list.SelectedIndex = list.Items.IndexOf("Old case")
                   Ui.Click(Forms.SimsForm.DeleteSelectedButton)
                   Assert.Equal({"Description", "Case B"}, Grid().Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingWithYesDeletesEveryCase()
        AddCase("Case A")
        Ui.Answer = DialogResult.Yes
        Ui.Run(Sub()
                   ' The form is kept in a local so IsDisposed is checked on the same instance
                   ' that was closed.
                   Dim list As SimsForm = Forms.SimsForm
                   Ui.Click(list.CloseButton)
                   Assert.Empty(Directory.GetDirectories(Sims))
                   Assert.True(list.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyPutsTheGridOnTheClipboard()
        AddCase("Case A")
        Ui.Run(Sub()
                   Ui.Click(Forms.MultiCaseDisplayForm.CopyButton)
                   Dim lines As String() = Clipboard.GetText().Split({Environment.NewLine}, StringSplitOptions.None)
                   Assert.Equal("Description" & vbTab & "Case A", lines(0))
                   Assert.Equal("Company: " & vbTab & "Contoso Process Engineering", lines(1))
                   Assert.Equal("Copied to Clipboard!", Ui.Messages.Single())
               End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesTheGridToACsvFileOnTheDesktop()
        AddCase("Case A")
        Dim desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Ui.Run(Sub() Ui.Click(Forms.MultiCaseDisplayForm.ExporttoCSVButton))
        ' The message names the written file after its prefix; Finally removes that file from the
        ' real desktop even when an assertion fails. 54 lines are the header plus the 53 summary
        ' rows.
        Dim written As String = Ui.Messages.Single().Substring("Exported to: ".Length)
        Try
            Assert.Equal(desktop, Path.GetDirectoryName(written))
            Dim lines As String() = File.ReadAllLines(written)
            Assert.Equal("Description,Case A", lines(0))
            Assert.Equal("Project Description: ,Hot water cooler water/water", lines(3))
            Assert.Equal(54, lines.Length)
        Finally
            File.Delete(written)
        End Try
    End Sub

    <Fact>
    Public Sub DeleteFromTheComparisonRemovesTheCase()
        AddCase("Case A")
        Ui.Answer = DialogResult.Yes
        Ui.Run(Sub()
                   Dim display As MultiCaseDisplayForm = Forms.MultiCaseDisplayForm
                   ' Deleting from the comparison must also clear SimsForm's list and the folder,
                   ' leaving only the Description column.
                   display.CasesComboBox.SelectedIndex = 0
                   Ui.Click(display.DeleteCaseButton)
                   Assert.Equal(1, Grid().Columns.Count)
                   Assert.Empty(display.CasesComboBox.Items)
                   Assert.Empty(Forms.SimsForm.CasesListBox.Items)
                   Assert.False(Directory.Exists(Path.Combine(Sims, "Case A")))
               End Sub)
    End Sub

    <Fact>
    Public Sub StartClearsOldCaseFoldersOnlyWhenThereAreSeveral()
        ' The constructor has already run Start once; a single folder survives a second Start, but
        ' two or more are all cleared.
        Directory.CreateDirectory(Path.Combine(Sims, "Old"))
        Program.Start()
        Assert.True(Directory.Exists(Path.Combine(Sims, "Old")))
        Directory.CreateDirectory(Path.Combine(Sims, "Older"))
        Program.Start()
        Assert.Empty(Directory.GetDirectories(Sims))
    End Sub

    <Fact>
    Public Sub GridRowsFollowTheSummaryLayout()
        Ui.Run(Sub()
                   ' AllowUserToAddRows is off so the blank new-row is not counted among the 53.
                   ' The label "Total Pressure Drop: " appears at both row 16 and row 28, so the
                   ' rows are found by index, not by label.
                   Dim rows As New DataGridView With {.AllowUserToAddRows = False}
                   rows.Columns.Add("Column1", "Description")
                   AddCaseToGrid(rows, "Case A")
                   Assert.Equal(53, rows.Rows.Count)
                   Assert.Equal("Total Pressure Drop: ", rows.Rows(16).Cells(0).Value)
                   Assert.Equal("19.80 kPa", rows.Rows(16).Cells(1).Value)
                   Assert.Equal("Total Pressure Drop: ", rows.Rows(28).Cells(0).Value)
                   Assert.Equal("51.34 kPa", rows.Rows(28).Cells(1).Value)
                   Assert.Equal("36.99 'C", rows.Rows(35).Cells(1).Value)
                   Assert.Equal("0.935 m", rows.Rows(46).Cells(1).Value)
               End Sub)
    End Sub
End Class
