''' <summary>
''' Microsoft Excel import: puts the project header of a workbook written by the export back into
''' FormMain.
''' </summary>
Friend Class importxls

    ''' <summary>
    ''' Opens the workbook at PathTextBox's path and reads the four header cells of Sheet1. Only
    ''' when all four carry their captions are the values written into FormMain. Any failure,
    ''' including a wrong caption, shows one Import Error message and leaves FormMain unchanged.
    ''' </summary>
    Private Sub ImportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportButton.Click
        Try
            Dim xlApp As New Microsoft.Office.Interop.Excel.Application
            Dim xlSheet As Microsoft.Office.Interop.Excel.Worksheet = xlApp.Workbooks.Open(PathTextBox.Text).Worksheets("Sheet1")

            ' summaryexp.export wrote each header field after its caption in B3 to B6.
            Dim Header() As String = {HeaderValue(xlSheet, "B3", "Company: "), HeaderValue(xlSheet, "B4", "Project Number: "),
                                      HeaderValue(xlSheet, "B5", "Project Description: "), HeaderValue(xlSheet, "B6", "Engineer: ")}
            ' All four values are already copied into Header, so Excel can be quit before FormMain
            ' is touched.
            xlApp.Quit()

            FormMain.CompanyText.Text = Header(0)
            FormMain.ProjectNoText.Text = Header(1)
            FormMain.ProjectDescText.Text = Header(2)
            FormMain.EngineerText.Text = Header(3)
            MsgBox(PathTextBox.Text & " has been imported!", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Import Error")
        End Try
    End Sub

    ''' <summary>
    ''' Strips the caption, so a B6 holding "Engineer: X" gives "X". An empty cell, or text that
    ''' starts with another caption, throws, and ImportButton_Click reports that.
    ''' </summary>
    Private Function HeaderValue(ByVal xlSheet As Microsoft.Office.Interop.Excel.Worksheet, ByVal Cell As String, ByVal Caption As String) As String
        Dim Value As String = xlSheet.Range(Cell).Value
        If Value Is Nothing OrElse Not Value.StartsWith(Caption) Then
            Throw New System.IO.InvalidDataException(PathTextBox.Text & " holds no exported project header.")
        End If
        Return Value.Substring(Caption.Length)
    End Function

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
