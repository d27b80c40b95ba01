Imports hexlib.GeneralFuncs

''' <summary>hexlib's grid and file helpers.</summary>
Public Class GeneralTests
    ''' <summary>
    ''' The work folder under the temp path is deleted and made again for each test, so files from
    ''' earlier runs cannot change the counts.
    ''' </summary>
    Private ReadOnly Helpers As New general
    Private ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "platehex-general")

    Public Sub New()
        If Directory.Exists(Work) Then Directory.Delete(Work, True)
        Directory.CreateDirectory(Work)
    End Sub

    ''' <summary>
    ''' The header "Case, A" and the value "Contoso, Ltd" contain commas, to test how each helper
    ''' handles the delimiter.
    ''' </summary>
    Private Shared Function CaseGrid() As DataGridView
        Dim grid As New DataGridView With {.AllowUserToAddRows = False}
        grid.Columns.Add("Column1", "Description")
        grid.Columns.Add("Column2", "Case, A")
        grid.Rows.Add("Company: ", "Contoso, Ltd")
        grid.Rows.Add("Engineer: ", "J. Smith")
        Return grid
    End Function

    <Fact>
    Public Sub CsvExportWritesHeadersAndDropsTheDelimiter()
        Dim file As String = Path.Combine(Work, "cases.csv")
        Ui.Run(Sub() Helpers.subExportDGVToCSV(file, CaseGrid(), True, ","))
        Assert.Equal({"Description,Case A", "Company: ,Contoso Ltd", "Engineer: ,J. Smith"}, IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub SavedGridLoadsBackRowForRow()
        Dim file As String = Path.Combine(Work, "grid.txt")
        Ui.Run(Sub()
                   Dim saved As DataGridView = CaseGrid()
                   Helpers.SaveGridData(saved, file)
                   Dim loaded As DataGridView = CaseGrid()
                   Helpers.LoadGridData(loaded, file)
                   Assert.Equal(2, loaded.Rows.Count)
                   Assert.Equal("Contoso, Ltd", loaded.Rows(0).Cells(1).Value)
                   Assert.Equal("J. Smith", loaded.Rows(1).Cells(1).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub CsvImportSkipsTheHeaderLine()
        Dim file As String = Path.Combine(Work, "in.csv")
        IO.File.WriteAllLines(file, {"Description,Case A", "Company: ,Contoso", "Engineer: ,J. Smith"})
        Ui.Run(Sub()
                   Dim grid As DataGridView = CaseGrid()
                   grid.Rows.Clear()
                   Helpers.ImportCsvToDataGrid(grid, file)
                   Assert.Equal(2, grid.Rows.Count)
                   Assert.Equal("Contoso", grid.Rows(0).Cells(1).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub GuidIsTakenOffBetweenTheUnderscores()
        ' Only the text between the two underscores is kept: "3f2a_Case A_phex" gives "Case A".
        Assert.Equal("Case A", Helpers.RemoveGUID_FromString("3f2a_Case A_phex"))
    End Sub

    <Fact>
    Public Sub FilesAreCountedByPatternAndAMissingFolderHoldsNone()
        IO.File.WriteAllText(Path.Combine(Work, "a.csv"), "")
        IO.File.WriteAllText(Path.Combine(Work, "b.csv"), "")
        IO.File.WriteAllText(Path.Combine(Work, "c.txt"), "")
        Assert.Equal(2, Helpers.CountFilesInFolder(Work, "*.csv"))
        Assert.Equal(0, Helpers.CountFilesInFolder(Path.Combine(Work, "missing"), "*.csv"))
    End Sub
End Class
