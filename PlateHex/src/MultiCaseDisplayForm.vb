' Shows several cases' results in a grid, one column per case, and lets the user delete a case,
' copy the grid or export it as CSV. Deleting removes the case's folder under the startup Sims
' folder, its grid column, and its name from the combo box and from SimsForm's open list. Each
' handler uses On Error Resume Next, so a failing step is skipped and later steps still run.
Imports hexlib

Public Class MultiCaseDisplayForm
    Private Sub MultiCaseDisplayForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        On Error Resume Next
        Me.MdiParent = My.Forms.SoftwareMainForm

    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub

    Private Sub DeleteCaseButton_Click(sender As Object, e As EventArgs) Handles DeleteCaseButton.Click
        On Error Resume Next
        If CasesComboBox.SelectedIndex >= 0 AndAlso MsgBox("Do you want to delete " & CasesComboBox.Text & " from your case list?", vbOKCancel + vbQuestion + vbAbortRetryIgnore, "Cases List") = vbYes Then
            ' The name is read before the combo entry is removed; it names both the folder and the
            ' list entries.
            Dim cnameStr As String = CType(CasesComboBox.SelectedItem, String)
            Dim SimsPath As String = Application.StartupPath + "\Sims\"

            ' The case folder is deleted with everything in it.
            IO.Directory.Delete(SimsPath & cnameStr, True)

            ' Column selection is set only while the column is removed; row selection is restored
            ' afterwards.
            DataGridView1.SelectionMode = DataGridViewSelectionMode.FullColumnSelect
            ' The grid column is the combo index plus one, so the first case (index 0) removes
            ' column 1, and column 0 is never removed here.
            Dim caseInt As Integer = CasesComboBox.SelectedIndex
            caseInt = caseInt + 1
            DataGridView1.Columns.RemoveAt(caseInt)
            ' Mono's DataGridView does not repaint after a column is removed.
            DataGridView1.Refresh()
            ' SimsForm's list is changed only when that form is visible.
            If My.Forms.SimsForm.Visible Then My.Forms.SimsForm.CasesListBox.Items.Remove(cnameStr)
            CasesComboBox.Items.Remove(cnameStr)
            DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End If
    End Sub

    Private Sub CopyButton_Click(sender As Object, e As EventArgs) Handles CopyButton.Click
        On Error Resume Next
        Dim gen As New GeneralFuncs.general
        gen.CopyDataGridViewToClipboard(DataGridView1)
    End Sub

    Private Sub ExporttoCSVButton_Click(sender As Object, e As EventArgs) Handles ExporttoCSVButton.Click
        On Error Resume Next

        Dim gen As New GeneralFuncs.general
        Dim rndnumber As New Random(DateTime.Now.Millisecond)

        Dim caseDesktopFolderStr As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        ' Under Mono the desktop folder Environment names need not exist yet.
        gen.CreateNewFolder(caseDesktopFolderStr)

        ' Next(1, 999) gives a suffix from 1 to 998.
        Dim filenameStr As String = "PHex Summary of multi case results - " & rndnumber.Next(1, 999)

        gen.subExportDGVToCSV(caseDesktopFolderStr & "\" & filenameStr & ".csv", DataGridView1, True, ",")
        ' A failed export is reported, not skipped.
        If Err.Number <> 0 Then MsgBox("An error has occurred " & Err.Description, MsgBoxStyle.Critical)
    End Sub
End Class
