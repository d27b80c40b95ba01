' Builds a summary window by copying already computed inputs and results from the specification
' and calculation forms into its own labels when it loads. The load handler reads those forms
' through their default instances, so it shows whatever they hold at that moment, and it also
' derives two port-centre distances from the port dimensions. The buttons hand off to other
' windows for the datasheet, spreadsheet export and printable summary, or capture a screenshot to
' the clipboard. Most handlers run under On Error Resume Next, so a failing statement is skipped
' and the rest continue.
Imports Microsoft.Office.Interop

Partial Friend Class SummaryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clause on ExcelButton_Click can bind to it.
    ''' </summary>
    Public WithEvents ExcelButton As System.Windows.Forms.Button
    Public WithEvents AddtoCasesButton As System.Windows.Forms.Button

    Private Sub SummaryForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Any copy that throws is skipped and loading continues with the next line, leaving that
        ' label unchanged.
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        ' The five unit labels are blanked first; Label97, Label98 and Label99 are set from
        ' Spec2Form below, while Label96 and Label100 are set only if the port length unit is m or
        ' in.
        Label96.Text = ""
        Label97.Text = ""
        Label98.Text = ""
        Label99.Text = ""
        Label100.Text = ""
        Label22.Text = SpecForm.ComponentHText.Text
        Label44.Text = SpecForm.ComponentCText.Text
        ' The "Standard" named format adds thousands separators and two decimals, so 1234.5 shows
        ' as 1,234.50 under an en-US culture.
        Label23.Text = Format(SpecForm.TH1Text.Text, "Standard")
        Label24.Text = Format(SpecForm.TH2Text.Text, "Standard")
        ' The one temperature unit label is reused for all four temperature positions.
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
        ' The "Scientific" named format gives mantissa and exponent, so 12345 shows as 1.23E+04.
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
        LMTDLabel.Text = Calc1Form.LMTDLabel.Text
        ' These units and mass flows come from shared values, not from form labels.
        LMTDUnitLabel.Text = TemperatureUnit
        PlateThicknessLabel.Text = Spec2Form.PlateThicknessText.Text
        PlateThicknessUnitLabel.Text = DiameterUnit
        MassFCLabel.Text = MassFlowC
        MassFCUnitLabel.Text = MassFlowUnit
        MassFHLabel.Text = MassFlowH
        MassFHUnitLabel.Text = MassFlowUnit
        ChannelSpacingLabel.Text = Spec2Form.ChSpacingText.Text
        ChannelSpacingUnitLabel.Text = DiameterUnit
        SafetyFactorLabel.Text = Calc3Form.CalcSafteyFactorValueLabel.Text
        OverDesignLabel.Text = Calc3Form.PercentageOverdesignLabel.Text

        '------Calculate Distance between Lp & Lw----------

        Dim LVY, LHX, DpZ As Double
        ' Label text is converted implicitly to Double; if a conversion fails, the error is
        ' skipped and the variable keeps 0.
        LVY = Spec2Form.LvText.Text
        LHX = Spec2Form.LhText.Text
        DpZ = Spec2Form.DpText.Text

        ' For metre port lengths, Dp is divided by 1000 before use, so Lv = 0.5 and Dp = 100 give
        ' Lp = 0.4, and Lh = 0.3 gives Lw = 0.4.
        If Spec2Form.VertPortLenUnitLabel.Text = "m" Then
            LpLabel.Text = LVY - (DpZ / 1000) ' distance between centreline of 1st and last channels
            Label96.Text = "m"
            LwLabel.Text = LHX + (DpZ / 1000) ' distance between centreline of 1st and last channels
            Label100.Text = "m"
        End If


        ' For inch port lengths, Dp is used unscaled, so Lv = 20 and Dp = 4 give Lp = 16, and Lw
        ' is Lh + 4; any other unit leaves both distances and their units blank.
        If Spec2Form.VertPortLenUnitLabel.Text = "in" Then
            LpLabel.Text = LVY - DpZ ' distance between centreline of 1st and last channels
            Label96.Text = "in"
            LwLabel.Text = LHX + DpZ ' distance between centreline of 1st and last channels
            Label100.Text = "in"
        End If

        ' Builds a header block from FormMain with company, engineer, project number and
        ' description, and comments, each on its own line.
        Text1.Text = FormMain.CompanyText.Text & _
            vbCrLf & "By " & FormMain.EngineerText.Text & _
            vbCrLf & FormMain.ProjectNoText.Text & " - " & FormMain.ProjectDescText.Text & _
            vbCrLf & FormMain.CommentsText.Text


        '--------------end calculate DistPoints----------------

    End Sub


    Private Sub ToMsExcelEngineeringDatasheetToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        On Error Resume Next

        ' Errors raised during the export are skipped.
        summaryexp.ExporttoDatasheet()

    End Sub


    Private Sub DatasheetButton_Click(sender As System.Object, e As System.EventArgs) Handles DatasheetButton.Click
        On Error Resume Next
        ' BringToFront is needed because the datasheet may already be visible behind other child
        ' windows.
        datasheet.Visible = True
        datasheet.BringToFront()
    End Sub

    Private Sub ExcelButton_Click(sender As System.Object, e As System.EventArgs) Handles ExcelButton.Click
        On Error Resume Next
        ' The export window is only made visible, not brought to the front.
        exportxls.Visible = True
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' The returned image is discarded; the message relies on the capture already being on the
        ' clipboard.
        GetScreenSnapshot()
        MsgBox("Screen shot has captured to clipboard, you can paste the image in any document", MsgBoxStyle.Information)

    End Sub

    Public Function GetScreenSnapshot() As Image
        ' The parameterless overload captures only the active window.
        Return GetScreenSnapshot(True)
    End Function
    ''' <summary>
    ''' Captures a screen shot of the active window, and copies it to the clipboard
    ''' </summary>
    Public Function GetScreenSnapshot(ByVal activeWindowOnly As Boolean) As Image

        ' Send a "Print Screen" to capture the screen (and send to the Clipboard)
        If activeWindowOnly Then
            ' In SendKeys syntax % is Alt, so this sends Alt+Print Screen, which captures just the
            ' focused window.
            SendKeys.SendWait("%{PRTSC}") ' Note: commonly requires Application.DoEvents() before proceeding...
        Else
            ' The repeat count sends Print Screen twice, capturing the whole screen.
            SendKeys.SendWait("{PRTSC 2}")
        End If

        ' Save the screen capture (in the clipboard) to an Image object 
        ' Under Mono the clipboard can be empty here, and GetDataObject then gives Nothing.
        Return Clipboard.GetDataObject()?.GetData(DataFormats.Bitmap)

    End Function


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        ' Shows the printable summary and brings it in front of other windows.
        printablesummary.Visible = True
        printablesummary.BringToFront()

    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Closing releases this form; reopening runs the load handler again, which recopies the
        ' current values from the source forms.
        Me.Close()
    End Sub
End Class
