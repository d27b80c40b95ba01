Option Strict Off
Option Explicit On
Imports System.IO
Imports Microsoft.VisualBasic.ControlChars
Imports FSerializor

Public Class SimsForm
    Private Sub SimsForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
    End Sub
    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Dim resp As MsgBoxResult = MsgBox("Do you want to close this window and delete all cases in the list box?", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "Cases List")
        If resp = MsgBoxResult.Yes Then
            Dim CSelection As String
            CSelection = CasesListBox.SelectedItem
            Dim CaseFolder As String
            For Each CaseFolder In Directory.GetDirectories(Application.StartupPath & "\Sims\")
                ' The recursive delete removes every case folder with its contents. Files placed
                ' directly in Sims are kept.
                Directory.Delete(CaseFolder, True)
            Next
            Close()
        Else
        End If
    End Sub
    Private Sub AddtoCasesButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddtoCasesButton.Click
        Try
            If CaseNameTextBox.Text = Nothing Or CaseNameTextBox.Text = "" Then
                MsgBox("Please Enter case name", MsgBoxStyle.Critical, "Case name required")
                Exit Sub
            End If
            Dim SimsPath As String
            SimsPath = Application.StartupPath & "\Sims\"
            ' Each case is a folder under Sims named after the case. All three forms save into
            ' that same folder under the same name, and loading reads them back in the same order.
            ' The case goes into the grid only once it is saved.
            Save_form_Serialize(FormMain, SimsPath & CaseNameTextBox.Text, CaseNameTextBox.Text)
            Save_form_Serialize(SpecForm, SimsPath & CaseNameTextBox.Text, CaseNameTextBox.Text)
            Save_form_Serialize(Spec2Form, SimsPath & CaseNameTextBox.Text, CaseNameTextBox.Text)
            AddCaseToGrid(MultiCaseDisplayForm.DataGridView1, CaseNameTextBox.Text)
            FormatDataGridView(MultiCaseDisplayForm.DataGridView1)
            MultiCaseDisplayForm.CasesComboBox.Items.Add(CaseNameTextBox.Text)
            CasesListBox.Items.Clear()
            Dim CaseFolder As String
            ' The list is rebuilt from the folders on disk, so it shows every saved case in the
            ' order GetDirectories returns them.
            For Each CaseFolder In Directory.GetDirectories(Application.StartupPath & "\Sims\")

                Dim FolderInfo As New IO.DirectoryInfo(CaseFolder)
                Me.CasesListBox.Items.Add(FolderInfo.Name)
            Next
            CaseNameTextBox.Clear()
        Catch ex As Exception
            MsgBox(CaseNameTextBox.Text & " could not be saved: " & ex.Message, MsgBoxStyle.Critical, "Cases List")
        End Try
    End Sub
    Private Sub RefreshButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshButton.Click

        CasesListBox.Items.Clear()
        msgLabel.Text = ""
        Dim CaseFolder As String
        For Each CaseFolder In Directory.GetDirectories(Application.StartupPath & "\Sims\")

            Dim FolderInfo As New IO.DirectoryInfo(CaseFolder)
            Me.CasesListBox.Items.Add(FolderInfo.Name)
        Next
    End Sub

    Private Sub CasesListBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CasesListBox.SelectedIndexChanged
        On Error Resume Next

        If CasesListBox.SelectedIndex >= 0 Then
            CaseNameTextBox.Text = CasesListBox.Text
            Dim SimsPath As String
            SimsPath = Application.StartupPath & "\Sims\"
            Load_form_DeSerialize(FormMain, SimsPath & CasesListBox.Text, CaseNameTextBox.Text)
            Load_form_DeSerialize(SpecForm, SimsPath & CasesListBox.Text, CaseNameTextBox.Text)
            Load_form_DeSerialize(Spec2Form, SimsPath & CasesListBox.Text, CaseNameTextBox.Text)

            ' The temperature unit globals are restored from the loaded label. Any other label
            ' text leaves them at their previous values.
            If SpecForm.TempLabel.Text = "'C" Then
                UnitIsKelvin = False
                UnitIsCel = True
                TemperatureUnit = "'C"
            ElseIf SpecForm.TempLabel.Text = "'K" Then
                UnitIsKelvin = True
                UnitIsCel = False
                TemperatureUnit = "'K"
            ElseIf SpecForm.TempLabel.Text = "'F" Then
                UnitIsKelvin = False
                UnitIsCel = False
                TemperatureUnit = "'F"
            End If
            msgLabel.Visible = True
            ' A case file that is missing or cannot be read is reported instead of a success.
            If Err.Number = 0 Then
                msgLabel.Text = CasesListBox.Text & " inputs have been loaded successfully to input screen"
            Else
                msgLabel.Text = CasesListBox.Text & " inputs could not be loaded: " & Err.Description
            End If
        Else

        End If

    End Sub

    Private Sub DeleteSelectedButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteSelectedButton.Click
        On Error Resume Next
        If CasesListBox.SelectedIndex < 0 Then Exit Sub
        Dim resp As MsgBoxResult = MsgBox("Do you want to delete " & CasesListBox.Text & " from your case list?", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "Cases List")
        If resp = MsgBoxResult.Yes Then
            Dim CSelection As String
            ' The name is kept here because the list text changes once the item is removed.
            CSelection = CasesListBox.Text

            Dim UFolder As String = Application.StartupPath & "\Sims\" & CSelection
            If Directory.Exists(UFolder) Then
                ' The folder goes with everything in it, subfolders too. Errors are swallowed by
                ' On Error Resume Next.
                System.IO.Directory.Delete(UFolder, True)
            End If

            If MultiCaseDisplayForm.Visible = True Then
                MultiCaseDisplayForm.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullColumnSelect
                ' The case's column is the one headed with its name; the list follows the order
                ' of the Sims folders, which need not be the order the cases were added in. A case
                ' with no column removes none (RemoveAt(-1) fails and is skipped).
                Dim ix As Integer = -1
                For Each CaseColumn As DataGridViewColumn In MultiCaseDisplayForm.DataGridView1.Columns
                    If CaseColumn.HeaderText = CSelection Then ix = CaseColumn.Index
                Next
                MultiCaseDisplayForm.DataGridView1.Columns.RemoveAt(ix)
                ' Mono's DataGridView does not repaint after a column is removed.
                MultiCaseDisplayForm.DataGridView1.Refresh()
                MultiCaseDisplayForm.CasesComboBox.Items.Remove(CSelection)
                MultiCaseDisplayForm.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            End If

            ' The list item is removed last because the column index above is read from
            ' SelectedIndex. Removing the item first would change that index.
            CasesListBox.Items.RemoveAt(CasesListBox.SelectedIndex)
        Else
        End If
    End Sub
End Class
