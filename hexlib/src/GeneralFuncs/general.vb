' Helpers for Windows Forms code that manage folders and files, pick a pastel colour, format
' numbers and IDs, and move DataGridView contents to and from text files and the clipboard.
' SaveGridData and LoadGridData form a pair: one writes rows as tab-separated lines and the other
' splits them back into rows. The export and import routines work on comma-separated text instead.
' Errors either go to a message box, are swallowed, or propagate, depending on the method.
Imports System.IO
Imports System.Text

Namespace GeneralFuncs
Public Class general


    Public Function DeleteFilesInsideFolder(ByVal target_folder_path As String)
        Dim MyFiles() As String
        ' Only files directly inside the folder are listed, so subfolders and their contents stay.
        ' A missing folder throws here, outside the Try.
        MyFiles = Directory.GetFiles(target_folder_path)
        For Each Cfile As String In MyFiles
            Try
                ' A file that cannot be deleted is skipped silently, and the loop moves on to the
                ' rest.
                File.Delete(Cfile)
            Catch ex As Exception
            End Try
        Next
        Return Nothing
    End Function

    Public Function CreateNewFolder(ByVal target_folder_path_and_Name As String)
        Try
            If Not Directory.Exists(target_folder_path_and_Name) Then
                ' CreateDirectory also creates any missing parent folders on the path.
                Directory.CreateDirectory(target_folder_path_and_Name)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Folder Creation Error")
        End Try

        Return Nothing
    End Function


    Public Function CountFilesInFolder(ByVal target_folder_path As String, ByVal file_extension As String)
        Dim fun_result = Nothing
        Try
            Dim file_count = 0
            If Directory.Exists(target_folder_path) Then
                ' file_extension is a search pattern such as "*.txt". A missing folder leaves the
                ' count at 0.
                file_count = Directory.GetFiles(target_folder_path, file_extension).Count
            End If
            fun_result = file_count
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
        ' Returns Nothing rather than a count when listing the files raised an error.
        Return fun_result
    End Function


    ' One generator for all calls: a new one per call is seeded from the clock, and calls in quick
    ' succession would all pick the same colour.
    Private Shared ReadOnly r As New Random

    Public Function randomcolor() As Color
        Dim colors As New List(Of Color)
        colors.Add(Color.AliceBlue)
        colors.Add(Color.AntiqueWhite)
        colors.Add(Color.WhiteSmoke)
        colors.Add(Color.Lavender)
        colors.Add(Color.Beige)
        colors.Add(Color.Bisque)
        ' WhiteSmoke is listed twice, so it comes up with probability 2/7 and each other colour
        ' with 1/7.
        colors.Add(Color.WhiteSmoke)

        Return colors(r.Next(0, colors.Count))
    End Function

    Function subExportDGVToCSV(ByVal strExportFileName As String, ByVal DataGridView As DataGridView, Optional ByVal blnWriteColumnHeaderNames As Boolean = False, Optional ByVal strDelimiterType As String = ",") As Object
        Dim writer As StreamWriter
        Dim col As Integer
        Dim row As Integer
        Dim colMax As Integer
        Dim strLine As String

        writer = File.CreateText(strExportFileName)

        colMax = DataGridView.Columns.Count - 1
        strLine = ""

        'Optionally, use the first line of the CSV file for the column header names.

        If blnWriteColumnHeaderNames Then
            For col = 0 To colMax
                ' The delimiter is stripped from header text, and IIf adds it after every column
                ' but the last.
                strLine = strLine & Replace(DataGridView.Columns(col).HeaderText, strDelimiterType, "") & IIf(col < colMax, strDelimiterType, "")
            Next
            ' The header line is written outside the Try, so a failure here leaves the writer
            ' open.
            writer.WriteLine(strLine)
        End If

        'Write out all the records row by row

        ' The file is closed even when a cell's value cannot be written as text.
        Try
            For row = 0 To DataGridView.Rows.Count - 1
                strLine = ""
                For col = 0 To colMax
                    ' Cell values lose any delimiter characters rather than being quoted. For
                    ' example, cells "a", "b,c" and "d" become the line a,bc,d.
                    strLine = strLine & Replace(DataGridView.Rows(row).Cells(col).Value, strDelimiterType, "") & IIf(col < colMax, strDelimiterType, "")
                Next col
                writer.WriteLine(strLine)
            Next
        Finally
            writer.Close()
        End Try
        MsgBox("Exported to: " & strExportFileName, MsgBoxStyle.Information)
        Return Nothing
    End Function

    Function SaveGridData(ByRef ThisGrid As DataGridView, ByVal Filename As String) As Object
        ThisGrid.MultiSelect = True 'select all cells
        ' Header text is left out, so the saved text holds only cell values, one tab-separated
        ' line per row.
        ThisGrid.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        ThisGrid.SelectAll() 'select all rows
        ' TrimEnd drops the final line break, so LoadGridData does not add an empty trailing row.
        IO.File.WriteAllText(Filename, ThisGrid.GetClipboardContent().GetText().TrimEnd()) ' remove trailing whitespace
        ' MultiSelect and ClipboardCopyMode keep the values set above after the call.
        ThisGrid.ClearSelection()
        Return Nothing
    End Function

    Function LoadGridData(ByRef ThisGrid As DataGridView, ByVal Filename As String) As Object
        ThisGrid.Rows.Clear()
        For Each row As String In My.Computer.FileSystem.ReadAllText(Filename).Split({Environment.NewLine}, StringSplitOptions.None)
            ' Each line becomes one row split on tabs. An empty file still yields one line and
            ' adds one row with a single empty cell.
            ThisGrid.Rows.Add(Split(row, vbTab))
        Next
        Return Nothing
    End Function

    Function ImportCsvToDataGrid(ByVal dg As DataGridView, ByVal Fname As String) As Object
        ' The text is read as ASCII, so non-ASCII bytes do not come through as the original
        ' characters.
        Dim reader As StreamReader = New StreamReader(Fname, System.Text.Encoding.ASCII)
        Dim s As String = ""
        Dim linecount As Integer = 0


        ' The file is closed even when a line does not fit the grid.
        Try
            Do While reader.Peek <> -1
                If linecount > 0 Then
                    s = reader.ReadLine
                    ' The first line, taken as a header, is read and discarded. Later lines are
                    ' split on every comma, with no handling of quoted fields.
                    Dim arrWords() As String = Split(s, ",")
                    dg.Rows.Add(arrWords)
                Else
                    s = reader.ReadLine
                End If
                linecount += 1
            Loop
        Finally
            reader.Close()
        End Try

        Return Nothing
    End Function

    Function CopyDataGridViewToClipboard(ByRef dgv As DataGridView) As Object
        Dim s As String = ""
        Dim col As DataGridViewColumn = NextVisibleColumn(dgv, Nothing)
        Do
            ' The grid needs at least one visible column. Otherwise col is Nothing here and
            ' reading HeaderText throws.
            s &= col.HeaderText & vbTab
            col = NextVisibleColumn(dgv, col)
        Loop While col IsNot Nothing
        ' Drops the tab after the last header.
        s = s.Substring(0, s.Length - 1)
        s &= Environment.NewLine

        For Each row As DataGridViewRow In dgv.Rows
            col = NextVisibleColumn(dgv, Nothing)

            Do
                ' Empty cells still get their tab, so columns stay aligned.
                If (row.Cells(col.Index).Value IsNot Nothing) Then
                    s &= row.Cells(col.Index).Value.ToString
                End If
                s &= vbTab
                col = NextVisibleColumn(dgv, col)
                If col Is Nothing Then
                    Exit Do
                End If
            Loop
            s = s.Substring(0, s.Length - 1)
            s &= Environment.NewLine
        Next
        Dim da As DataObject = New DataObject
        da.SetText(s)
        ' Passing True keeps the text on the clipboard after the application exits.
        Clipboard.SetDataObject(da, True)
        MsgBox("Copied to Clipboard!", vbInformation, "Copy")

        Return Nothing
    End Function

    ''' <summary>
    ''' The visible column after previous in display order, or the first one when previous is
    ''' Nothing. Under Mono, Columns.GetFirstColumn and GetNextColumn always return Nothing.
    ''' </summary>
    Private Function NextVisibleColumn(ByVal dgv As DataGridView, ByVal previous As DataGridViewColumn) As DataGridViewColumn
        ' Each call scans every column, so walking n visible columns costs about n² comparisons.
        Return dgv.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible AndAlso (previous Is Nothing OrElse c.DisplayIndex > previous.DisplayIndex)).OrderBy(Function(c) c.DisplayIndex).FirstOrDefault()
    End Function

    Public Function FormatMyNumber(No As Object, Optional ByVal n_dec As Integer = 3) As String

        ' Values above 1 and exactly 1 use fixed decimals, for example 1234.5678 gives "1,234.568"
        ' with three decimals in en-US. Anything below 1, including 0 and negatives, gets
        ' scientific form, for example 0.5 gives "5.00E-01".
        If No > 1 Then
            Return FormatNumber(No, n_dec)
        ElseIf No < 1 Then
            Return Format(No, "Scientific")
        Else
            Return FormatNumber(No, n_dec)
        End If

    End Function

    Public Function GenerateUniqueID()
        ' Format "N" gives 32 hex digits with no hyphens.
        Return System.Guid.NewGuid().ToString("N")
    End Function

    Public Function RemoveGUID_FromString(ByVal str As String)
        ' Returns the text between the first and second underscore, for example "ab_cd_ef" gives
        ' "cd". A string with no underscore has no element 1, and the indexing throws.
        Return str.Split(New Char() {"_"c})(1)

    End Function

End Class

End Namespace
