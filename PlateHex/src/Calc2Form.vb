''' <summary>
''' Calculation screen that passes a highlight from Calc5Button to Calc6Button to NextButton,
''' marking which action comes next; NextButton hands control to Calc3Form and BackButton returns to
''' Calc1Form. On load it becomes an MDI child of SoftwareMainForm, calls Load_form_DeSerialize for
''' the selected example, sets unit labels for US or SI units, and copies component names from
''' SpecForm. If the active unit system does not match the loaded example, it closes the other forms
''' and clears the project fields on FormMain.
''' </summary>
Friend Class Calc2Form
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The highlight moves from this button to Calc6Button. If recolouring throws, the catch sets
    ''' Calc6Button back to grey so the next step is not offered, then reports the error.
    ''' </summary>
    Private Sub Calc5Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Calc5Button.Click
        Try
            Calc6Button.BackColor = System.Drawing.Color.Blue
            Calc6Button.ForeColor = System.Drawing.Color.White
            Calc5Button.BackColor = System.Drawing.Color.WhiteSmoke
            Calc5Button.ForeColor = System.Drawing.Color.Black

        Catch ex As Exception
            Calc6Button.BackColor = System.Drawing.Color.WhiteSmoke
            Calc6Button.ForeColor = System.Drawing.Color.Black

            MsgBox("An error has occurred " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' The highlight moves from Calc6Button to NextButton, which uses black rather than blue. On
    ''' failure, Calc6Button is set blue again so this step can be retried.
    ''' </summary>
    Private Sub Calc6Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Calc6Button.Click
        Try
            Calc6Button.BackColor = System.Drawing.Color.WhiteSmoke
            Calc6Button.ForeColor = System.Drawing.Color.Black
            NextButton.BackColor = System.Drawing.Color.Black
            NextButton.ForeColor = System.Drawing.Color.White


        Catch ex As Exception
            NextButton.BackColor = System.Drawing.Color.WhiteSmoke
            NextButton.ForeColor = System.Drawing.Color.Black
            Calc6Button.BackColor = System.Drawing.Color.Blue
            Calc6Button.ForeColor = System.Drawing.Color.White
            MsgBox("An error has occurred " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub NextButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NextButton.Click
        ' With On Error Resume Next, a failing statement is skipped and the rest still run, so
        ' this form is hidden even if Calc3Form cannot be shown.
        On Error Resume Next
        Calc3Form.Show()

        Calc3Form.BringToFront()
        ' Marks Calc7Button as the first action waiting on Calc3Form.
        Calc3Form.Calc7Button.BackColor = System.Drawing.Color.Blue
        Calc3Form.Calc7Button.ForeColor = System.Drawing.Color.White
        NextButton.BackColor = System.Drawing.Color.WhiteSmoke
        NextButton.ForeColor = System.Drawing.Color.Black
        ' The form is hidden rather than closed, so the instance and its control values stay in
        ' place when BackButton on another form shows it again.
        Visible = False
    End Sub
    Private Sub BackButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BackButton.Click
        On Error Resume Next
        Visible = False
        Calc1Form.Visible = True
        Calc1Form.BringToFront()
    End Sub
    Private Sub Calc2Form_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Makes this form a child shown inside SoftwareMainForm's MDI area.
        MdiParent = SoftwareMainForm

        ' Exact text match on the example name; any other selection loads nothing, and the fields
        ' keep their current values.
        If FormMain.ExamplesComboBox.Text = "Example 1 - SI Units" Then
            Load_form_DeSerialize(Me, Application.StartupPath & "\saved\SIUNITS-EX1", "SIUNITS-EX1")

        ElseIf FormMain.ExamplesComboBox.Text = "Example 2 - US Units" Then
            Load_form_DeSerialize(Me, Application.StartupPath & "\saved\USUNITS-EX1", "USUNITS-EX1")

        End If
        ' US units
        If FormMain.USUnitsOption.Checked = True Then

            PlatePitchUnitLabel.Text = "in"
            CompPackLenUnitLabel.Text = "in"
            ChEquivDiaUnitLabel.Text = "in"
            ChFlowAreaUnitLabel.Text = "ft2"
            hMassFlowPerChUnitLabel.Text = "lb/s"
            cMassFlowPerChUnitLabel.Text = "lb/s"
            hPortMassVelUnitLabel.Text = "lb/ft2s"
            cMassVelUnitLabel.Text = "lb/ft2s"
            hHeCoeUnitLabel.Text = "Btu/hr ft2'F"
            cHtCoeUnitLabel.Text = "Btu/hr ft2'F"
            hVelThroghPortUnitLabel.Text = "ft/s"
            cVelThroughPortUnitLabel.Text = "ft/s"
            TotEffectiveAreaUnitLabel.Text = "ft2"
            Label63.Text = "ft/s"
            cVelThroghPortUnitLabel.Text = "ft/s"
            chSpacingUnitLabel.Text = "in"
            SinglePlateHtAreaUnitLabel.Text = "ft2"

        End If
        ' si units
        If FormMain.SIUnitsOption.Checked = True Then

            PlatePitchUnitLabel.Text = "mm"
            CompPackLenUnitLabel.Text = "mm"
            ChEquivDiaUnitLabel.Text = "mm"
            ChFlowAreaUnitLabel.Text = "m2"
            hMassFlowPerChUnitLabel.Text = "kg/s"
            cMassFlowPerChUnitLabel.Text = "kg/s"
            hPortMassVelUnitLabel.Text = "kg/m2s"
            cMassVelUnitLabel.Text = "kg/m2s"
            ' In SI the heat-transfer coefficient unit takes the current TemperatureUnit suffix,
            ' while the US branch fixes it to 'F.
            hHeCoeUnitLabel.Text = "W/m2" & TemperatureUnit
            cHtCoeUnitLabel.Text = "W/m2" & TemperatureUnit
            hVelThroghPortUnitLabel.Text = "m/s"
            cVelThroughPortUnitLabel.Text = "m/s"
            TotEffectiveAreaUnitLabel.Text = "m2"
            Label63.Text = "m/s"
            cVelThroghPortUnitLabel.Text = "m/s"
            chSpacingUnitLabel.Text = "mm"
            SinglePlateHtAreaUnitLabel.Text = "m2"
        End If

        ' Label14 and Label15 repeat the component names entered on SpecForm.
        Label14.Text = SpecForm.ComponentHText.Text
        Label15.Text = SpecForm.ComponentCText.Text

        ' The SI example was opened while US units are active, so the example is abandoned.
        If USUnits = True And FormMain.ExamplesComboBox.Text = "Example 1 - SI Units" Then
            MsgBox("Units of measurement has been changed, the software will now close this example!", MsgBoxStyle.Information, "Demo version")


            Dim i As Integer
            Dim AppForm As Form
            ' The loop counts down from the last open form and stops at index 1, so index 0 is
            ' never visited. Counting backward keeps the indices still to be visited valid if
            ' forms drop out of the collection.
            For i = Application.OpenForms.Count - 1 To 1 Step -1
                AppForm = Application.OpenForms.Item(i)
                ' Only forms named FormMain or SoftwareMainForm are kept; every other form is
                ' passed to CloseWhenIdle.
                If Not Application.OpenForms.Item(i).Name = "FormMain" And Not Application.OpenForms.Item(i).Name = "SoftwareMainForm" Then
                    CloseWhenIdle(AppForm)

                End If

            Next
            ' Brings FormMain back so the user still has a screen after the example forms go.
            If FormMain.Visible = False Then
                FormMain.Visible = True
                FormMain.BringToFront()
            End If


            ' Clears the energy-balance flag and blanks the project header fields, so nothing from
            ' the abandoned example carries over.
            EnergyBalanced = False
            FormMain.CompanyText.Text = Nothing
            FormMain.ProjectNoText.Text = Nothing
            FormMain.ProjectDescText.Text = Nothing
            FormMain.EngineerText.Text = Nothing
            FormMain.ItemTagTextBox.Text = Nothing
            FormMain.RevTextBox.Text = Nothing
            FormMain.CommentsText.Text = Nothing

        End If
        ' Mirror of the case above: the US example was opened while SI units are active, and the
        ' same shutdown and reset follow.
        If SIUnits = True And FormMain.ExamplesComboBox.Text = "Example 2 - US Units" Then
            MsgBox("Units of measurement has been changed, the software will now close this example!", MsgBoxStyle.Information, "Demo version")


            Dim i As Integer
            Dim AppForm As Form
            For i = Application.OpenForms.Count - 1 To 1 Step -1
                AppForm = Application.OpenForms.Item(i)
                If Not Application.OpenForms.Item(i).Name = "FormMain" And Not Application.OpenForms.Item(i).Name = "SoftwareMainForm" Then
                    CloseWhenIdle(AppForm)

                End If

            Next
            If FormMain.Visible = False Then
                FormMain.Visible = True
                FormMain.BringToFront()
            End If


            EnergyBalanced = False
            FormMain.CompanyText.Text = Nothing
            FormMain.ProjectNoText.Text = Nothing
            FormMain.ProjectDescText.Text = Nothing
            FormMain.EngineerText.Text = Nothing
            FormMain.ItemTagTextBox.Text = Nothing
            FormMain.RevTextBox.Text = Nothing
            FormMain.CommentsText.Text = Nothing

        End If
    End Sub


End Class
