' Drives the input screen for the hot and cold fluid streams. It lets the user clear the inputs,
' choose which temperatures, flow rates and Prandtl numbers are calculated rather than typed, and
' move on to Spec2Form. Each "calculate" checkbox sets its text box to "0", locks it, paints it
' lime and sets a module-level flag such as Calculate_hT1. While any of the four temperature boxes
' is ticked, Next is hidden and Calculate is shown. The unit toggle rewrites unit labels here, on
' Spec2Form and on the Calc forms, flips UnitIsCel/UnitIsKelvin, and then calls setunits. Load
' closes the chosen example when the unit system no longer matches it, and the add buttons copy
' one stream's fields into comp.
Partial Friend Class SpecForm

    'Clear Button
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Any assignment that raises an error is skipped, so the rest of the reset still runs.
        On Error Resume Next
        ' Unticking these boxes runs their handlers, which unlock the fields they hold; the
        ' Prandtl boxes are unticked first because their handlers write the Prandtl fields.
        CalcHPrCheck.Checked = False
        CalcCPrCheck.Checked = False
        IgnoreHviscCheck.Checked = False
        IgnoreCviscCheck.Checked = False
        ' Each mass-flow handler changes the other box only when its own box becomes ticked, so
        ' unticking both here leaves both clear and both flow fields enabled and white.
        CalcHMassFlowCheck.Checked = False
        CalcCMassFlowCheck.Checked = False
        ' Names are blanked, but the numeric fields below get "0" rather than "", because CDbl in
        ' the Prandtl handlers raises an error on empty text.
        ComponentHText.Text = ""
        ComponentCText.Text = ""
        ' The four temperature "calculate" boxes are not unticked here, so a temperature field
        ' that they locked stays disabled and lime while its text is reset to "0".
        For Each FluidField As TextBox In {TH1Text, TH2Text, MassFlowHText, CpHText, KHText, ViscHText, DenHText, PrHText, FoulHText, PHMaxText, Text15,
                                           TC1Text, TC2Text, MassFlowCText, CpCText, KCText, ViscCText, DenCText, PrCText, FoulCText, PCMaxText, Text17}
            FluidField.Text = "0"
        Next
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Hands over to Spec2Form, after first forcing a recalculated heat load whenever the energy
    ''' balance would otherwise go unchecked.
    ''' </summary>
    Private Sub NextButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NextButton.Click
        'Display next screen

        If Not GlobalModule.EnergyBalanced Then
            ' The prompt appears only when the balance is not yet confirmed, no temperature and no
            ' mass flow is to be calculated, and the user chose to enter the duty. In that case
            ' the entered duty is discarded.
            If CalcHT1Check.Checked = False And CalcHT2Check.Checked = False And CalcCT1Check.Checked = False And CalcCT2Check.Checked = False Then
                If GlobalModule.EnteringQ Then
                    If CalcHMassFlowCheck.Checked = False Then
                        If CalcCMassFlowCheck.Checked = False Then
                            MsgBox("In order for the software to check your energy balance please the software will re-calculate the heat load", MsgBoxStyle.Information, "Heat Load")
                            GlobalModule.EnteringQ = False
                            ' Ticking the radio button runs CalculateQRadioButton_CheckedChanged,
                            ' which also zeroes and hides EnterQTextBox and its unit label.
                            CalculateQRadioButton.Checked = True
                        End If
                    End If
                End If
            End If
        End If

        ' The form navigates only when no temperature is marked for calculation; otherwise the
        ' click does nothing. This guard matters because the checkbox handlers show Next again as
        ' soon as any one box is unticked.
        If CalcHT1Check.Checked = False And CalcHT2Check.Checked = False And CalcCT1Check.Checked = False And CalcCT2Check.Checked = False Then
            Spec2Form.Visible = True
            ' Highlights the Next button on the form being shown and returns this form's Next to
            ' its neutral colours.
            Spec2Form.NextButton.BackColor = System.Drawing.Color.Black
            Spec2Form.NextButton.ForeColor = System.Drawing.Color.White
            Me.NextButton.BackColor = System.Drawing.Color.WhiteSmoke
            Me.NextButton.ForeColor = System.Drawing.Color.Black

            Me.Visible = False

            Me.Refresh()
            Spec2Form.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Hides this form rather than closing it, so all entries remain when it is shown again.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        On Error Resume Next
        Me.Visible = False
        FormMain.Visible = True

    End Sub

    ''' <summary>
    ''' Toggles the temperature unit between Celsius and Kelvin.
    ''' </summary>
    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        On Error Resume Next
        'Change temperature unit to K if unit is °C and vice-versa

        If Label31.Text = "'K" Then
            TempLabel.Text = "'C"
            Label4.Text = "'C"
            Label31.Text = "'C"
            Label32.Text = "'C"
            Label33.Text = "J/kg'C"
            Label41.Text = "J/kg'C"
            ' The thermal-conductivity labels read W/m'K in both branches; only the temperature,
            ' heat-capacity, fouling and coefficient labels switch.
            Label34.Text = "W/m'K"
            Label42.Text = "W/m'K"
            HFoulingUnitLabel.Text = "m2'C/W"
            CFoulingUnitLabel.Text = "m2'C/W"
            Spec2Form.PlateMatThermalConductivityUnitLabel.Text = "W/m'K"
            Spec2Form.Label17.Text = "W/m2'C"
            Spec2Form.Label24.Text = "W/m2'C"
            Calc1Form.Label82.Text = "'C"
            Calc2Form.hHeCoeUnitLabel.Text = "W/m2'C"
            Calc2Form.cHtCoeUnitLabel.Text = "W/m2'C"
            Calc3Form.Label3.Text = "W/m2'C"
            Calc3Form.Label4.Text = "W/m2'C"
            Calc3Form.Label42.Text = "W/m2'C"
            Calc3Form.Label45.Text = "W/m2'C"
            ' The two flags are always set as a pair, so after a toggle exactly one of them is
            ' true. For example, with Label31 at "'C" the second branch runs and leaves
            ' UnitIsKelvin True.
            UnitIsCel = True
            UnitIsKelvin = False
        ElseIf Label31.Text = "'C" Then
            TempLabel.Text = "'K"
            Label4.Text = "'K"
            Label31.Text = "'K"
            Label32.Text = "'K"
            Label33.Text = "J/kg'K"
            Label41.Text = "J/kg'K"
            Label34.Text = "W/m'K"
            Label42.Text = "W/m'K"
            HFoulingUnitLabel.Text = "m2'K/W"
            CFoulingUnitLabel.Text = "m2'K/W"
            Spec2Form.PlateMatThermalConductivityUnitLabel.Text = "W/m'K"
            Spec2Form.Label17.Text = "W/m2'K"
            Spec2Form.Label24.Text = "W/m2'K"
            Calc1Form.Label82.Text = "'K"
            Calc2Form.hHeCoeUnitLabel.Text = "W/m2'K"
            Calc2Form.cHtCoeUnitLabel.Text = "W/m2'K"
            Calc3Form.Label3.Text = "W/m2'K"
            Calc3Form.Label4.Text = "W/m2'K"
            Calc3Form.Label42.Text = "W/m2'K"
            Calc3Form.Label45.Text = "W/m2'K"
            UnitIsCel = False
            UnitIsKelvin = True
        End If
        ' Runs after the labels and the UnitIsCel/UnitIsKelvin flags have been switched.
        setunits()
    End Sub
	
    ''' <summary>
    ''' Attaches the form to the MDI parent and closes the loaded example if its unit system no
    ''' longer matches the current units.
    ''' </summary>
    Private Sub SpecForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        Me.Refresh()

        'check units of measurements
        If USUnits = True Then
            If FormMain.ExamplesComboBox.Text = "Example 1 - SI Units" Then

                MsgBox("Units of measurement has been changed, the software will now close this example!", MsgBoxStyle.Information, "Demo version")
                Dim f As Integer
                ' Counts down from the last open form, so removing forms during the loop cannot
                ' shift indices that are still to be visited. Index 0 is never visited.
                For f = Application.OpenForms.Count - 1 To 1 Step -1
                    Dim frm As Form = Application.OpenForms(f)
                    ' FormMain and SoftwareMainForm are matched by Name and kept; every other
                    ' visited form is passed to CloseWhenIdle.
                    If Application.OpenForms(f).Name <> "FormMain" And Application.OpenForms(f).Name <> "SoftwareMainForm" Then CloseWhenIdle(frm)
                Next f

                If Not FormMain.Visible Then
                    FormMain.Visible = True
                    FormMain.BringToFront()
                End If

                ' Clearing EnergyBalanced means the next NextButton click goes through the balance
                ' check again.
                EnergyBalanced = False
                FormMain.CompanyText.Text = Nothing
                FormMain.ProjectNoText.Text = Nothing
                FormMain.ProjectDescText.Text = Nothing
                FormMain.EngineerText.Text = Nothing
                FormMain.ItemTagTextBox.Text = Nothing
                FormMain.RevTextBox.Text = Nothing
                FormMain.CommentsText.Text = Nothing

            End If
        End If

        ' The mirror case: SI units with the US example selected.
        If SIUnits = True Then
            If FormMain.ExamplesComboBox.Text = "Example 2 - US Units" Then

                MsgBox("Units of measurement has been changed, the software will now close this example!", MsgBoxStyle.Information, "Demo version")
                Dim f As Integer
                For f = Application.OpenForms.Count - 1 To 1 Step -1
                    Dim frm As Form = Application.OpenForms(f)
                    If Application.OpenForms(f).Name <> "FormMain" And Application.OpenForms(f).Name <> "SoftwareMainForm" Then CloseWhenIdle(frm)
                Next f


                If Not FormMain.Visible Then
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
        End If

    End Sub
	
    ''' <summary>
    ''' Locks TH1 for calculation when ticked. When unticked, it unlocks TH1 and keeps Calculate
    ''' visible only if another temperature box is still ticked.
    ''' </summary>
    Private Sub CalcHT1Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalcHT1Check.CheckedChanged
        On Error Resume Next
        'TH1 is checked and therefore not available for inputs


        If CalcHT1Check.Checked Then
            ' The integer 0 is converted implicitly to the text "0".
            TH1Text.Text = 0
            TH1Text.Enabled = False
            TH1Text.BackColor = Color.Lime

            ' Module-level flag recording that the hot inlet temperature is to be calculated.
            Calculate_hT1 = True
            NextButton.Visible = False
            CalculateButton.Visible = True
            NextButton.BackColor = Color.WhiteSmoke
            NextButton.ForeColor = Color.Black
        Else
            TH1Text.Enabled = True
            TH1Text.BackColor = Color.White
            Calculate_hT1 = False
            NextButton.Visible = True

            ' Example: with TH1 and TC2 both ticked, unticking TH1 leaves Calculate visible
            ' because TC2 is still ticked. Next is shown anyway, but NextButton_Click refuses to
            ' navigate while TC2 stays ticked.
            If CalcHT2Check.Checked Or CalcCT1Check.Checked Or CalcCT2Check.Checked Then
                CalculateButton.Visible = True
            Else
                CalculateButton.Visible = False
            End If

            NextButton.BackColor = Color.Blue
            NextButton.ForeColor = Color.White
        End If
    End Sub
	
    ''' <summary>
    ''' Same pattern as CalcHT1Check_CheckedChanged, for the hot outlet temperature and
    ''' Calculate_hT2.
    ''' </summary>
    Private Sub CalcHT2Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalcHT2Check.CheckedChanged
        'TH2 is checked and therefore not available for inputs
        If CalcHT2Check.Checked Then
            TH2Text.Text = 0
            TH2Text.Enabled = False
            TH2Text.BackColor = Color.Lime
            Calculate_hT2 = True
            NextButton.Visible = False
            CalculateButton.Visible = True
            NextButton.BackColor = Color.WhiteSmoke
            NextButton.ForeColor = Color.Black
        Else
            TH2Text.Enabled = True
            TH2Text.BackColor = Color.White
            Calculate_hT2 = False
            NextButton.Visible = True
            NextButton.BackColor = Color.Blue
            NextButton.ForeColor = Color.White
            ' The other three temperature boxes decide whether Calculate stays visible.
            If CalcHT1Check.Checked Or CalcCT1Check.Checked Or CalcCT2Check.Checked Then
                CalculateButton.Visible = True
            Else
                CalculateButton.Visible = False
            End If
        End If
    End Sub
	
    ''' <summary>
    ''' Same pattern for the cold inlet temperature and Calculate_cT1.
    ''' </summary>
    Private Sub CalcCT1Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalcCT1Check.CheckedChanged
        'TC1 is checked and therefore not available for inputs
        If CalcCT1Check.Checked Then
            TC1Text.Text = 0
            TC1Text.Enabled = False
            TC1Text.BackColor = Color.Lime

            Calculate_cT1 = True
            NextButton.Visible = False
            CalculateButton.Visible = True
            NextButton.BackColor = Color.WhiteSmoke
            NextButton.ForeColor = Color.Black
        Else
            TC1Text.Enabled = True
            TC1Text.BackColor = Color.White
            Calculate_cT1 = False
            NextButton.Visible = True
            NextButton.BackColor = Color.Blue
            NextButton.ForeColor = Color.White
            If CalcHT2Check.Checked Or CalcHT1Check.Checked Or CalcCT2Check.Checked Then
                CalculateButton.Visible = True
            Else
                CalculateButton.Visible = False
            End If
        End If
    End Sub
	
    ''' <summary>
    ''' Same pattern for the cold outlet temperature and Calculate_cT2.
    ''' </summary>
    Private Sub CalcCT2Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalcCT2Check.CheckedChanged
        'TC2 is checked and therefore not available for inputs
        If CalcCT2Check.Checked Then
            TC2Text.Text = 0
            TC2Text.Enabled = False
            TC2Text.BackColor = Color.Lime
            Calculate_cT2 = True
            NextButton.Visible = False
            CalculateButton.Visible = True
            NextButton.BackColor = Color.WhiteSmoke
            NextButton.ForeColor = Color.Black
        Else
            TC2Text.Enabled = True
            TC2Text.BackColor = Color.White
            Calculate_cT2 = False
            NextButton.Visible = True
            NextButton.BackColor = Color.Blue
            NextButton.ForeColor = Color.White
            If CalcHT2Check.Checked Or CalcCT1Check.Checked Or CalcHT1Check.Checked Then
                CalculateButton.Visible = True
            Else
                CalculateButton.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only shows a notice; the Catch branch reports any error from MsgBox itself.
    ''' </summary>
    Private Sub hFoulingButton_Click(sender As Object, e As EventArgs) Handles hFoulingButton.Click
        Try
            MsgBox("The Fouling Factors tables are only avialable in the Full version", MsgBoxStyle.Information, "Demo version limitation")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
        End Try

    End Sub
	
    ''' <summary>
    ''' Same notice for the cold stream's fouling button.
    ''' </summary>
    Private Sub CFoulingButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CFoulingButton.Click
        Try

            MsgBox("The Fouling Factors tables are only avialable in the Full version", MsgBoxStyle.Information, "Demo version limitation")

            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
        End Try


    End Sub
	
    ''' <summary>
    ''' Fills the hot Prandtl number from the hot stream's heat capacity, viscosity and conductivity
    ''' when ticked, and writes zero when unticked.
    ''' </summary>
    Private Sub CalcHPrCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalcHPrCheck.CheckedChanged
        On Error Resume Next
        ' While a file is loading, the box state and PrHText are left exactly as loaded rather
        ' than recomputed or zeroed.
        If FileIsLoading Then Exit Sub

        ' Declared as Object, so the comparisons and arithmetic below are late-bound over the
        ' Double values CDbl returns.
        Dim Cp As Object
        Dim visc As Object
        Dim k As Object

        If CalcHPrCheck.Checked = True Then
            Cp = CDbl(CpHText.Text)
            visc = CDbl(ViscHText.Text)
            k = CDbl(KHText.Text)

            ' Each zero input shows a message and unticks the box. Unticking re-enters this
            ' handler through the Else branch, which writes zero to PrHText before this call
            ' exits.
            If Cp = 0 Then
                MsgBox("Please enter Specific Heat capacity before estimation", MsgBoxStyle.Critical, Nothing)
                CalcHPrCheck.Checked = False
                Exit Sub
            End If

            If visc = 0 Then
                MsgBox("Please enter viscosity before estimation", MsgBoxStyle.Critical, Nothing)
                CalcHPrCheck.Checked = False
                Exit Sub
            End If

            If k = 0 Then
                MsgBox("Please enter thermal conductivity before estimation", MsgBoxStyle.Critical, Nothing)
                CalcHPrCheck.Checked = False
                Exit Sub
            End If

            ' Pr = Cp·μ/k rounded to 4 decimals. For example, Cp 4180, viscosity 0.001 and k 0.6
            ' give 4.18/0.6 = 6.9667.
            PrHText.Text = FormatNumber(Cp * visc / k, 4)

        Else

            ' Also reached when one of the zero checks above unticks the box.
            PrHText.Text = FormatNumber(0, 4)

        End If
    End Sub
	
    ''' <summary>
    ''' Cold-stream counterpart of CalcHPrCheck_CheckedChanged, reading CpCText, ViscCText and
    ''' KCText into PrCText.
    ''' </summary>
    Private Sub CalcCPrCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalcCPrCheck.CheckedChanged
        On Error Resume Next
        If FileIsLoading Then Exit Sub

        Dim Cp As Object
        Dim visc As Object
        Dim k As Object

        If CalcCPrCheck.Checked = True Then
            Cp = CDbl(CpCText.Text)
            visc = CDbl(ViscCText.Text)
            k = CDbl(KCText.Text)

            If Cp = 0 Then
                MsgBox("Please enter Specific Heat capacity before estimation", MsgBoxStyle.Critical, Nothing)
                CalcCPrCheck.Checked = False
                Exit Sub
            End If

            If visc = 0 Then
                MsgBox("Please enter viscosity before estimation", MsgBoxStyle.Critical, Nothing)
                CalcCPrCheck.Checked = False
                Exit Sub
            End If

            If k = 0 Then
                MsgBox("Please enter thermal conductivity before estimation", MsgBoxStyle.Critical, Nothing)
                CalcCPrCheck.Checked = False
                Exit Sub
            End If

            ' Same formula as the hot stream: Cp·μ/k to 4 decimals.
            PrCText.Text = FormatNumber(Cp * visc / k, 4)

        Else

            PrCText.Text = FormatNumber(0, 4)

        End If

    End Sub
	
    ''' <summary>
    ''' Locks the hot plate-temperature field at 0 while the viscosity correction is ignored.
    ''' </summary>
    Private Sub IgnoreHviscCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IgnoreHviscCheck.CheckedChanged
        On Error Resume Next
        'if we are ignoring viscosity, the plate temperature is 0 and is not available for inputs
        If IgnoreHviscCheck.Checked Then
            Text15.Enabled = False 'plate temperature
            Text15.Text = 0
        End If

        If IgnoreHviscCheck.Checked = False Then
            ' Unticking re-enables the field but leaves the 0 that was written when the box was
            ' ticked.
            Text15.Enabled = True
        End If
    End Sub
	
    ''' <summary>
    ''' Cold-stream counterpart, acting on Text17.
    ''' </summary>
    Private Sub IgnoreCviscCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IgnoreCviscCheck.CheckedChanged
        On Error Resume Next
        'if we are ignoring viscosity, the plate temperature is 0 and is not available for inputs
        If IgnoreCviscCheck.Checked Then
            Text17.Enabled = False 'plate temperature
            Text17.Text = 0
        End If

        If IgnoreCviscCheck.Checked = False Then
            Text17.Enabled = True
        End If
    End Sub
	
    ''' <summary>
    ''' Only one stream's flow rate can be calculated, so checking one clears the other. Setting an
    ''' already-false box raises no event, so the two handlers do not loop; unchecking leaves the
    ''' other box alone, so that a check handed over stays.
    ''' </summary>
    Private Sub CalcHMassFlowCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalcHMassFlowCheck.CheckedChanged
        ' A failing assignment is skipped and the remaining ones still run.
        On Error Resume Next
        If CalcHMassFlowCheck.Checked Then
            MassFlowHText.BackColor = Color.Lime 'set colour to green to indicate that it is calculated
            MassFlowHText.Enabled = False
            ' Unticking the cold box runs its handler, which unlocks and whitens MassFlowCText but
            ' leaves its text as it was.
            CalcCMassFlowCheck.Checked = False
            MassFlowHText.Text = 0
        Else
            MassFlowHText.BackColor = Color.White
            MassFlowHText.Enabled = True
        End If
    End Sub
	
    ''' <summary>
    ''' Mirror of the hot handler, for the cold stream's mass flow.
    ''' </summary>
    Private Sub CalcCMassFlowCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalcCMassFlowCheck.CheckedChanged
        On Error Resume Next
        If CalcCMassFlowCheck.Checked Then
            MassFlowCText.BackColor = Color.Lime 'set colour to green to indicate that it is calculated
            MassFlowCText.Enabled = False
            CalcHMassFlowCheck.Checked = False
            MassFlowCText.Text = 0
        Else
            MassFlowCText.BackColor = Color.White
            MassFlowCText.Enabled = True
        End If
    End Sub
	
    Private Sub CalculateButton_Click(sender As Object, e As EventArgs) Handles CalculateButton.Click
    End Sub

    ''' <summary>
    ''' Each radio handler acts only when its own button becomes checked, so the button that is
    ''' losing its check does nothing.
    ''' </summary>
    Private Sub CalculateQRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles CalculateQRadioButton.CheckedChanged
        If CalculateQRadioButton.Checked Then
            EnteringQ = False
            ' The entered duty is reset to 0 before the box is hidden, so a hidden value is not
            ' carried along.
            EnterQTextBox.Text = 0
            EnterQTextBox.Visible = False
            DutyUnitLabel.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Shows the duty entry box, starting it at 0.
    ''' </summary>
    Private Sub EnterQRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles EnterQRadioButton.CheckedChanged
        If EnterQRadioButton.Checked Then
            EnteringQ = True
            EnterQTextBox.Visible = True
            DutyUnitLabel.Visible = True
            EnterQTextBox.Text = 0
            ' The unit label shows the module-level DutyUnit string.
            DutyUnitLabel.Text = DutyUnit
        End If

    End Sub
	
    ''' <summary>
    ''' Opens comp and fills its fields from the cold stream so the user can save that stream as a
    ''' component.
    ''' </summary>
    Private Sub AddColdtoDBButton_Click(sender As Object, e As EventArgs) Handles AddColdtoDBButton.Click
        On Error Resume Next
        comp.Visible = True

        ' If neither unit flag is set, Combo1 keeps whatever text it already had.
        If SIUnits Then comp.Combo1.Text = "SI units"
        If USUnits Then comp.Combo1.Text = "English (U.S.) units"

        ' The record name joins the component name, "@", the inlet temperature and
        ' TemperatureUnit. For example, "Water" and "25" give "Water@25" followed by the unit
        ' text.
        comp._txtFields_1.Text = ComponentCText.Text & "@" & TC1Text.Text & TemperatureUnit
        comp._txtFields_2.Text = TC1Text.Text
        comp._txtFields_3.Text = TC2Text.Text
        comp._txtFields_4.Text = CpCText.Text
        comp._txtFields_5.Text = KCText.Text
        comp._txtFields_6.Text = ViscCText.Text
        comp._txtFields_7.Text = DenCText.Text
        comp._txtFields_8.Text = PrCText.Text
        comp._txtFields_9.Text = FoulCText.Text
        comp._txtFields_10.Text = PCMaxText.Text
        ' Text17 is the cold stream's plate-temperature field.
        comp._txtFields_11.Text = Text17.Text


        ' Only fills the fields; the record is stored when the user presses the add button on
        ' comp.
        MsgBox("Click on the add button to store this information", MsgBoxStyle.Information, "Add Cold Fluid")
    End Sub

    ''' <summary>
    ''' Hot-stream counterpart of AddColdtoDBButton_Click.
    ''' </summary>
    Private Sub AddHottoDBButton_Click(sender As Object, e As EventArgs) Handles AddHottoDBButton.Click
        On Error Resume Next
        comp.Visible = True

        If SIUnits Then comp.Combo1.Text = "SI units"
        If USUnits Then comp.Combo1.Text = "English (U.S.) units"

        comp._txtFields_1.Text = ComponentHText.Text & "@" & TH1Text.Text & TemperatureUnit
        comp._txtFields_2.Text = TH1Text.Text
        comp._txtFields_3.Text = TH2Text.Text
        comp._txtFields_4.Text = CpHText.Text
        comp._txtFields_5.Text = KHText.Text
        comp._txtFields_6.Text = ViscHText.Text
        comp._txtFields_7.Text = DenHText.Text
        comp._txtFields_8.Text = PrHText.Text
        comp._txtFields_9.Text = FoulHText.Text
        comp._txtFields_10.Text = PHMaxText.Text
        ' Text15 is the hot stream's plate-temperature field.
        comp._txtFields_11.Text = Text15.Text


        MsgBox("Click on the add button to store this information", MsgBoxStyle.Information, "Add Hot Fluid")
    End Sub

    Private Sub UnitConverterLabel_Click(sender As Object, e As EventArgs) Handles UnitConverterLabel.Click
        On Error Resume Next
        'open unit converter
        UnitConverter.Show()
        UnitConverter.BringToFront()

    End Sub
End Class
