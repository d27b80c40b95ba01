Public Class dbpath
    Private Sub dbpath_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' If dblocation.txt is missing or unreadable, the box stays empty and the form still
        ' opens.
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        Dim reader As New System.IO.StreamReader(Application.StartupPath & "\dblocation.txt")
        ' Only the first line comes back, though saving writes the whole multiline box.
        Me.PathTextBox.Text = reader.ReadLine
        reader.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        OpenFileDialog1.Filter = "exe File (*.exe)|*.exe|All Files (*.*)|*.*"
        OpenFileDialog1.InitialDirectory = Application.StartupPath
        ' Only a file picked with OK replaces the path; Cancel keeps the box as it was.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            PathTextBox.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        Dim writer As New System.IO.StreamWriter(Application.StartupPath & "\dblocation.txt")
        writer.WriteLine(Me.PathTextBox.Text)
        writer.Close()
        ' A write that failed leaves its error in Err, and is reported instead.
        If Err.Number = 0 Then MsgBox("Saved!", vbInformation) Else MsgBox("Could not be saved: " & Err.Description, MsgBoxStyle.Critical)
    End Sub

    Private Sub CloseButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
