''' <summary>
''' Microsoft Excel export: writes the summary to the workbook named in Text25.
''' </summary>
Friend Class exportxls

    Private Sub ExportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportButton.Click
        summaryexp.export()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
