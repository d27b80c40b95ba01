''' <summary>
''' Printable summary: the summary as a list of lines.
''' </summary>
Friend Class printablesummary

    Private Sub printablesummary_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' PrintableSummarylist only adds lines, so the list is emptied first each time the window
        ' opens.
        If Not Visible Then Exit Sub
        ListBox1.Items.Clear()
        PrintableSummarylist(ListBox1)
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
