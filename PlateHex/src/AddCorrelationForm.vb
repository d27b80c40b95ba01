''' <summary>
''' Adds a user Nusselt correlation, Nu = C * Re^n * Pr^m * (Mu)^k, to nudata.csv for Spec2Form.
''' </summary>
Friend Class AddCorrelationForm

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If NameTextBox.Text = "" Then
            MsgBox("Please Enter the correlation name", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' One line per correlation in the columns of Spec2Form's grid, name,C,n,m,k,comment, which
        ' Get_CSV_Values also reads. A comma would split a field, so commas are left out.
        Dim Fields = From Field In {NameTextBox, CTextBox, nTextBox, mTextBox, kTextBox, CommentTextBox} Select Field.Text.Replace(",", "")
        System.IO.File.AppendAllText(Application.StartupPath & "\nudata.csv", String.Join(",", Fields) & Environment.NewLine)
        MsgBox(NameTextBox.Text & " has been saved!", MsgBoxStyle.Information)
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
