Option Strict Off
Option Explicit On
''' <summary>
''' Step 7 of the design wizard: pressure drops, overall coefficients, duties and area. As on the
''' other calculation screens, the calculate button only moves the highlight; the results are the
''' loaded example's.
''' </summary>
Friend Class Calc3Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' If the recoloring throws, the Catch puts the highlight back on step 7 and leaves Next plain,
    ''' so the user is still pointed at the unfinished step.
    ''' </summary>
    Private Sub Calc7Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Calc7Button.Click
        Try
            ' Moves the highlight from step 7 to Next.
            Calc7Button.BackColor = System.Drawing.Color.WhiteSmoke
            Calc7Button.ForeColor = System.Drawing.Color.Black
            NextButton.BackColor = System.Drawing.Color.Black
            NextButton.ForeColor = System.Drawing.Color.White

        Catch ex As Exception
            NextButton.BackColor = System.Drawing.Color.WhiteSmoke
            NextButton.ForeColor = System.Drawing.Color.Black
            Calc7Button.BackColor = System.Drawing.Color.Blue
            Calc7Button.ForeColor = System.Drawing.Color.White
            MsgBox("An error has occurred " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub NextButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NextButton.Click
        ' With Resume Next, a failure to show SummaryForm is skipped and the form is still hidden
        ' below.
        On Error Resume Next
        SummaryForm.Show()
        SummaryForm.BringToFront()
        NextButton.BackColor = System.Drawing.Color.WhiteSmoke
        NextButton.ForeColor = System.Drawing.Color.Black
        ' Hidden rather than closed, so Calc2Form's Next can show this same instance again with
        ' its values intact.
        Visible = False
    End Sub

    Private Sub BackButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BackButton.Click
        On Error Resume Next
        ' Calc2Form was only hidden by its own Next, so making it visible restores it as the user
        ' left it.
        Visible = False
        Calc2Form.Visible = True
        Calc2Form.BringToFront()
    End Sub

    Private Sub Calc3Form_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Errors, such as a missing saved example file, are skipped so the unit labels below are
        ' still set.
        On Error Resume Next
        If FormMain.ExamplesComboBox.Text = "Example 1 - SI Units" Then
            ' Load_form_DeSerialize adds "6" for Calc3Form, so this reads SIUNITS-EX16.phex from
            ' the saved\SIUNITS-EX1 folder under the startup path; the US example likewise reads
            ' USUNITS-EX16.phex.
            Load_form_DeSerialize(Me, Application.StartupPath & "\saved\SIUNITS-EX1", "SIUNITS-EX1")
        ElseIf FormMain.ExamplesComboBox.Text = "Example 2 - US Units" Then
            Load_form_DeSerialize(Me, Application.StartupPath & "\saved\USUNITS-EX1", "USUNITS-EX1")
        End If

        ' The SI texts are the defaults, and only a checked US option replaces them. So unlike
        ' Calc2Form, SI labels are written even when neither option is checked. With
        ' TemperatureUnit still Nothing, UUnitText is just "W/m2".
        Dim PressureUnitText As String = "kPa", UUnitText As String = "W/m2" & TemperatureUnit
        Dim DutyUnitText As String = "kW", AreaUnitText As String = "m2"
        If FormMain.USUnitsOption.Checked = True Then
            PressureUnitText = "psi" : UUnitText = "Btu/hr ft2'F" : DutyUnitText = "Btu/hr" : AreaUnitText = "ft2"
        End If
        For Each UnitLabel As Label In {Label28, Label27, Label29, Label31, Label30, Label32}
            UnitLabel.Text = PressureUnitText
        Next
        For Each UnitLabel As Label In {Label3, Label4, Label42, Label45}
            UnitLabel.Text = UUnitText
        Next
        Label11.Text = DutyUnitText
        Label12.Text = DutyUnitText
        AreaUnitLabel.Text = AreaUnitText

        ' Demo rule, as on the other calculation screens: an example whose units were switched is
        ' closed and the project fields are blanked.
        If (USUnits = True And FormMain.ExamplesComboBox.Text = "Example 1 - SI Units") Or (SIUnits = True And FormMain.ExamplesComboBox.Text = "Example 2 - US Units") Then
            MsgBox("Units of measurement has been changed, the software will now close this example!", MsgBoxStyle.Information, "Demo version")
            ' This form is itself among those closed. CloseWhenIdle defers the Dispose until this
            ' Load has returned.
            For i As Integer = Application.OpenForms.Count - 1 To 1 Step -1
                If Application.OpenForms(i).Name <> "FormMain" And Application.OpenForms(i).Name <> "SoftwareMainForm" Then
                    CloseWhenIdle(Application.OpenForms(i))
                End If
            Next
            If FormMain.Visible = False Then
                FormMain.Visible = True
                FormMain.BringToFront()
            End If

            EnergyBalanced = False
            ' These are the same header fields that CreateNewCase clears when a new project
            ' starts.
            For Each ProjectField As TextBox In {FormMain.CompanyText, FormMain.ProjectNoText, FormMain.ProjectDescText, FormMain.EngineerText, FormMain.ItemTagTextBox, FormMain.RevTextBox, FormMain.CommentsText}
                ProjectField.Text = Nothing
            Next
        End If
    End Sub
End Class
