''' <summary>
''' Runs a save and load dialog that is shown inside SoftwareMainForm, and its save, load and delete
''' buttons only show a demo-limitation message. Two radio buttons choose between a list of folders
''' under the application's saved directory and any location. Choosing the folder list enables that
''' list and the delete button and unticks the older-file box, while ticking that box switches to
''' any location. Picking a list entry fills the file name and a path built from the start-up
''' folder. Load first closes a set of other forms before showing its message.
''' </summary>
Friend Class FormSave

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        On Error Resume Next
        MsgBox("This feature is not available in Demo mode", MsgBoxStyle.Information, "Demo version limitations")
    End Sub

    Private Sub LoadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButton.Click
        On Error Resume Next
        ' With On Error Resume Next, a form that fails to close does not stop the rest from being
        ' tried, and the message still appears.
        Calc1Form.Close()
        Calc2Form.Close()
        Calc3Form.Close()
        comp.Close()
        dbpath.Close()
        PlateDimensionsForm.Close()
        exportxls.Close()
        frmAbout.Close()
        import_export.Close()
        importxls.Close()
        MaterialThermalConductivity.Close()
        MeasurementUnit.Close()
        SpecForm.Close()
        Spec2Form.Close()
        plts.Close()
        SummaryForm.Close()
        UdDatabase.Close()
        xml_importer.Close()
        MsgBox("This feature is not available in Demo mode", MsgBoxStyle.Information, "Demo version limitations")
    End Sub

    Private Sub FormSave_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        ' The list is emptied on every load and this handler does not refill it.
        DefaultFolderListBox.Items.Clear()

    End Sub

    Private Sub AnyLocationRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles AnyLocationRadioButton.CheckedChanged
        Try


            ' Only the newly checked button acts, because an unchecked button's event falls
            ' through and its partner's handler sets the controls.
            If AnyLocationRadioButton.Checked = True Then
                DefaultFolderListBox.Enabled = False
                PathTextBox.Clear()
                DeleteProjectButton.Enabled = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DefaultfolderRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles DefaultfolderRadioButton.CheckedChanged
        Try


            If DefaultfolderRadioButton.Checked = True Then
                DefaultFolderListBox.Enabled = True
                ' The box is unticked because ticking it would switch back to any location.
                OlderFileCheckBox.Checked = False
                DeleteProjectButton.Enabled = True

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DefaultFolderListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DefaultFolderListBox.SelectedIndexChanged
        On Error Resume Next
        FileNameTextBox.Text = DefaultFolderListBox.Text
        ' For an entry Job1 this gives the start-up path followed by \saved\Job1\ with a trailing
        ' backslash.
        PathTextBox.Text = Application.StartupPath + "\saved\" + DefaultFolderListBox.Text + "\"
    End Sub

    Private Sub OlderFileCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles OlderFileCheckBox.CheckedChanged
        On Error Resume Next
        ' Ticking the box sets Specific location; unticking it (as the default-folder option does)
        ' leaves the location choice alone.
        If OlderFileCheckBox.Checked Then AnyLocationRadioButton.Checked = True
    End Sub

    Private Sub DeleteProjectButton_Click(sender As Object, e As EventArgs) Handles DeleteProjectButton.Click
        Try
            MsgBox("This feature is not available in Demo mode", MsgBoxStyle.Information, "Demo version limitations")
        Catch ex As Exception

        End Try
    End Sub

End Class
