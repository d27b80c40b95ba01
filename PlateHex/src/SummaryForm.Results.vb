' Builds a printable results summary by copying already-calculated text from the other forms
' (SpecForm, Spec2Form, Calc1Form, Calc2Form, Calc3Form and FormMain) into this form's labels when
' Button4 is clicked. The click reads each source control's text as it stands, so those forms must
' already hold their results first; nothing is recalculated except the port centre distances Lp
' and Lw. Shared module-level values (TemperatureUnit, DiameterUnit, MassFlowUnit, MassFlowC,
' MassFlowH) supply some units and flows. A second button shows SimsForm.
Option Explicit On
Option Strict On

Partial Friend Class SummaryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives the multi-line header built from FormMain's project fields at the end of
    ''' Button4_Click.
    ''' </summary>
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents PassesLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Label96 to Label100 hold unit text: Label96 for Lp, Label97 for Lv, Label98 for Dp, Label99
    ''' for Lh and Label100 for Lw; Button4_Click blanks them before refilling.
    ''' </summary>
    Public WithEvents Label100 As System.Windows.Forms.Label
    Public WithEvents Label99 As System.Windows.Forms.Label
    Public WithEvents Label98 As System.Windows.Forms.Label
    Public WithEvents Label97 As System.Windows.Forms.Label
    Public WithEvents Label96 As System.Windows.Forms.Label
    Public WithEvents Label95 As System.Windows.Forms.Label
    Public WithEvents Label94 As System.Windows.Forms.Label
    Public WithEvents Label93 As System.Windows.Forms.Label
    Public WithEvents Label92 As System.Windows.Forms.Label
    Public WithEvents AreaSurLabel As System.Windows.Forms.Label
    Public WithEvents AreaEffLabel As System.Windows.Forms.Label
    Public WithEvents Label89 As System.Windows.Forms.Label
    Public WithEvents Label88 As System.Windows.Forms.Label
    Public WithEvents Label87 As System.Windows.Forms.Label
    Public WithEvents CompPackLenLabel As System.Windows.Forms.Label
    Public WithEvents Label85 As System.Windows.Forms.Label
    Public WithEvents PlatePtLabel As System.Windows.Forms.Label
    Public WithEvents ChPerPassLabel As System.Windows.Forms.Label
    Public WithEvents AngleLabel As System.Windows.Forms.Label
    Public WithEvents NoPlatesLabel As System.Windows.Forms.Label
    Public WithEvents Label77 As System.Windows.Forms.Label
    Public WithEvents HtDutyLabel As System.Windows.Forms.Label
    Public WithEvents Label75 As System.Windows.Forms.Label
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label73 As System.Windows.Forms.Label
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents Label71 As System.Windows.Forms.Label
    Public WithEvents UdLabel As System.Windows.Forms.Label
    Public WithEvents Label69 As System.Windows.Forms.Label
    Public WithEvents UcLabel As System.Windows.Forms.Label
    Public WithEvents Label67 As System.Windows.Forms.Label
    Public WithEvents Label66 As System.Windows.Forms.Label
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label
    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents PDropCLabel As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents HtCLabel As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents VelPortCLabel As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents PDropHLabel As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents HtHLabel As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents VelPortHLabel As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents LwLabel As System.Windows.Forms.Label
    Public WithEvents LhLabel As System.Windows.Forms.Label
    Public WithEvents DpLabel As System.Windows.Forms.Label
    Public WithEvents LvLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' LpLabel and LwLabel are the only values on this form that are worked out here rather than
    ''' copied from another form.
    ''' </summary>
    Public WithEvents LpLabel As System.Windows.Forms.Label

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Used for placing text from other forms into labels = prevents need for recalculation
        On Error Resume Next

        ' Blanking the unit labels first means that if the port length unit is neither "m" nor
        ' "in", the Lp and Lw units stay empty rather than showing a stale unit from an earlier
        ' click.
        Label96.Text = ""
        Label97.Text = ""
        Label98.Text = ""
        Label99.Text = ""
        Label100.Text = ""
        Label22.Text = SpecForm.ComponentHText.Text
        Label44.Text = SpecForm.ComponentCText.Text
        Label23.Text = Format(SpecForm.TH1Text.Text, "Standard")
        Label24.Text = Format(SpecForm.TH2Text.Text, "Standard")
        ' The same SpecForm.TempLabel text is repeated into four labels, so a change to that one
        ' source updates all four on the next click.
        Label25.Text = SpecForm.TempLabel.Text
        Label26.Text = SpecForm.TempLabel.Text
        Label47.Text = SpecForm.TempLabel.Text
        Label52.Text = SpecForm.TempLabel.Text
        Label46.Text = Format(SpecForm.TC1Text.Text, "Standard")
        Label48.Text = Format(SpecForm.TC2Text.Text, "Standard")
        Label27.Text = Calc2Form.hPortMassVelLabel.Text
        Label36.Text = Calc2Form.hPortMassVelUnitLabel.Text
        Label53.Text = Calc2Form.cMassPortVelLabel.Text
        Label61.Text = Calc2Form.cMassVelUnitLabel.Text
        VelPortHLabel.Text = Calc2Form.hVelThroughPortLabel.Text
        Label37.Text = Calc2Form.hVelThroghPortUnitLabel.Text
        VelPortCLabel.Text = Calc2Form.cVelThoughPortLabel.Text
        Label62.Text = Calc2Form.cVelThroughPortUnitLabel.Text
        Label30.Text = Calc2Form.hNuNoLabel.Text
        Label56.Text = Calc2Form.cNuNoLabel.Text
        HtHLabel.Text = Calc2Form.hHtCoeLabel.Text
        Label40.Text = Calc2Form.hHeCoeUnitLabel.Text
        HtCLabel.Text = Calc2Form.cHtCoeLabel.Text
        Label64.Text = Calc2Form.cHtCoeUnitLabel.Text

        ' Calc3Form's numbered labels are paired with labels here only by these assignments, so
        ' renaming or moving a label on either form needs the matching change in this list.
        Label32.Text = Calc3Form.Label23.Text
        Label41.Text = Calc3Form.Label28.Text
        Label58.Text = Calc3Form.Label24.Text
        Label65.Text = Calc3Form.Label31.Text
        Label33.Text = Calc3Form.Label21.Text
        Label42.Text = Calc3Form.Label27.Text
        Label59.Text = Calc3Form.Label22.Text
        Label66.Text = Calc3Form.Label30.Text
        PDropHLabel.Text = Calc3Form.HTotPDLabel.Text
        Label43.Text = Calc3Form.Label29.Text
        PDropCLabel.Text = Calc3Form.CTotPDLabel.Text
        Label67.Text = Calc3Form.Label32.Text
        UcLabel.Text = Format(Calc3Form.Uc_CalculatedLabel.Text, "Standard")
        Label69.Text = Calc3Form.Label3.Text
        UdLabel.Text = Format(Calc3Form.Ud_CalculatedLabel.Text, "Standard")
        Label71.Text = Calc3Form.Label4.Text
        ' The duties are shown with the named "Scientific" format, while Uc and Ud above use
        ' "Standard"; the unit labels beside them are copied unformatted.
        Label72.Text = Format(Calc3Form.Duty_CleanLabel.Text, "Scientific")
        Label73.Text = Calc3Form.Label11.Text
        Label74.Text = Format(Calc3Form.Duty_fouledLabel.Text, "Scientific")
        Label75.Text = Calc3Form.Label12.Text
        HtDutyLabel.Text = Format(Calc1Form.DutyLabel.Text, "Scientific")
        Label77.Text = Calc1Form.DutyUnitLabel.Text
        NoPlatesLabel.Text = Calc2Form.NoPlatesLabel.Text
        AngleLabel.Text = Spec2Form.AngleCombo.Text
        ChPerPassLabel.Text = Calc2Form.NoChPerPassLabel.Text
        PlatePtLabel.Text = Format(Calc2Form.PlatePitchLabel.Text, "Scientific")
        Label85.Text = Calc2Form.PlatePitchUnitLabel.Text
        CompPackLenLabel.Text = Calc2Form.CompPlatePackLenLabel.Text
        Label87.Text = Calc2Form.CompPackLenUnitLabel.Text
        Label88.Text = Calc2Form.ChEquivDiaLabel.Text
        Label92.Text = Calc2Form.ChEquivDiaUnitLabel.Text
        Label89.Text = Calc2Form.ChFlowAreaLabel.Text
        Label93.Text = Calc2Form.ChFlowAreaUnitLabel.Text
        AreaEffLabel.Text = Calc2Form.TotEffectiveAreaLabel.Text
        Label94.Text = Calc2Form.TotEffectiveAreaUnitLabel.Text
        AreaSurLabel.Text = Calc3Form.Area_RecalcLabel.Text
        Label95.Text = Calc1Form.Label21.Text
        PassesLabel.Text = Spec2Form.NoPassesText.Text
        DpLabel.Text = Spec2Form.DpText.Text
        Label98.Text = Spec2Form.PortDiaUnitLabel.Text
        LvLabel.Text = Spec2Form.LvText.Text
        Label97.Text = Spec2Form.VertPortLenUnitLabel.Text
        LhLabel.Text = Spec2Form.LhText.Text
        Label99.Text = Spec2Form.HozPortWidthUnitLabel.Text
        ' These values come from shared module-level variables rather than form controls; the mass
        ' flows are numbers turned to text with CStr, so they carry no fixed decimal formatting.
        LMTDLabel.Text = Calc1Form.LMTDLabel.Text
        LMTDUnitLabel.Text = TemperatureUnit
        PlateThicknessLabel.Text = Spec2Form.PlateThicknessText.Text
        PlateThicknessUnitLabel.Text = DiameterUnit
        MassFCLabel.Text = CStr(MassFlowC)
        MassFCUnitLabel.Text = MassFlowUnit
        MassFHLabel.Text = CStr(MassFlowH)
        MassFHUnitLabel.Text = MassFlowUnit
        ChannelSpacingLabel.Text = Spec2Form.ChSpacingText.Text
        ChannelSpacingUnitLabel.Text = DiameterUnit

        ' Under On Error Resume Next, a blank or non-numeric text box makes CDbl fail and the
        ' variable keeps its default of 0, so the distances below are still computed from that
        ' zero.
        Dim LV As Double = CDbl(Spec2Form.LvText.Text)
        Dim LH As Double = CDbl(Spec2Form.LhText.Text)
        Dim Dp As Double = CDbl(Spec2Form.DpText.Text)
        ' Lp measured from centre to centre of ports
        If Spec2Form.VertPortLenUnitLabel.Text = "m" Then
            ' In metre mode Dp is divided by 1000, so it is taken as millimetres while Lv and Lh
            ' are in metres; for example Lv = 0.8 and Dp = 100 give Lp = 0.8 - 0.1 = 0.7 m, and Lh
            ' = 0.3 gives Lw = 0.4 m.
            LpLabel.Text = CStr(LV - (Dp / 1000)) 'Centre to centre of ports
            Label96.Text = "m"
            LwLabel.Text = CStr(LH + (Dp / 1000)) 'Centre to centre of ports
            Label100.Text = "m"
        End If
        ' In inch mode all three lengths share one unit, so no scaling is applied; any other unit
        ' text matches neither branch and leaves LpLabel and LwLabel with whatever text they had
        ' before.
        If Spec2Form.VertPortLenUnitLabel.Text = "in" Then
            LpLabel.Text = CStr(LV - Dp) 'Centre to centre of ports
            Label96.Text = "in"
            LwLabel.Text = CStr(LH + Dp) 'Centre to centre of ports
            Label100.Text = "in"
        End If

        ' The header is rebuilt from FormMain's current text on every click, with vbCrLf
        ' separating company, engineer, project and comments so the text box shows them on
        ' separate lines.
        Text1.Text = FormMain.CompanyText.Text & vbCrLf & "By " & FormMain.EngineerText.Text & vbCrLf _
                  & FormMain.ProjectNoText.Text & " - " & FormMain.ProjectDescText.Text & vbCrLf & FormMain.CommentsText.Text
    End Sub

    ''' <summary>
    ''' Shows the form holding saved cases without creating a new one, so whatever that form already
    ''' holds is kept.
    ''' </summary>
    Private Sub AddtoCasesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddtoCasesButton.Click
        'To open the SimsForm
        On Error Resume Next
        ' An already visible SimsForm is only brought forward; setting Visible again would not
        ' raise it above this form.
        If SimsForm.Visible = True Then
            SimsForm.BringToFront()
        Else
            SimsForm.Visible = True
        End If
    End Sub
End Class
