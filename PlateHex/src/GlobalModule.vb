' Holds application-wide state that the forms share: unit-system flags, unit label strings, end
' temperatures, mass flows, mode flags and autosave settings. setunits turns the SIUnits/USUnits
' and Celsius/Kelvin flags into the label strings, so the flags must be set before it is called.
' CreateNewCase asks for confirmation, queues the secondary forms for disposal through
' CloseWhenIdle and blanks the project header on FormMain. CheckForErrors reads SpecForm and
' Spec2Form, lists each problem in WarningsForm and returns whether any was found. Get_CSV_Values
' pulls four coefficient strings for a named correlation from a comma-separated file.
Imports System.IO
Module GlobalModule
    Public Calculate_cT1 As Boolean = False
    Public Calculate_cT2 As Boolean = False
    Public Calculate_hT1 As Boolean = False
    Public Calculate_hT2 As Boolean = False
    Public MassFlowH As Double = 0
    Public MassFlowC As Double = 0
    ''' <summary>
    ''' Read here only by setunits; neither is initialised, so both start False and setunits leaves
    ''' every label untouched until one is set.
    ''' </summary>
    Public SIUnits As Boolean
    Public USUnits As Boolean
    ''' <summary>
    ''' Consulted only in the SI branch of setunits; the US branch always uses Fahrenheit.
    ''' </summary>
    Public UnitIsKelvin As Boolean = False
    Public UnitIsCel As Boolean = False
    ''' <summary>
    ''' Display labels written by setunits; each stays Nothing until setunits has run with a unit
    ''' system selected.
    ''' </summary>
    Public MassFlowUnit As String = Nothing
    Public VelocityUnit As String = Nothing
    Public TemperatureUnit As String = Nothing
    Public CpUnit As String = Nothing
    Public KUnit As String = Nothing
    Public ViscUnit As String = Nothing
    Public DenUnit As String = Nothing
    Public FoulingUnit As String = Nothing
    Public PressureUnit As String = Nothing
    Public AreaUnit As String = Nothing
    Public LengthUnit As String = Nothing
    Public DiameterUnit As String = Nothing
    Public UUnit As String = Nothing
    Public DutyUnit As String = Nothing


    Public TH1 As Double = 0
    Public TH2 As Double = 0
    Public TC1 As Double = 0
    Public TC2 As Double = 0

    Public EnergyBalanced As Boolean = False
    Public UsingChSpacing As Boolean
    Public UsingCompPackLen As Boolean
    Public EnteringQ As Boolean

    Public AutoSave As Boolean = False
    Public AutoSaveFileName As String = Nothing
    Public AutoSaveLocation As String = Nothing

    Public unitsetting As String
    Public FileIsLoading As Boolean = False

    ''' <summary>
    ''' Two independent blocks: if both SIUnits and USUnits are True, the US block runs second and
    ''' its labels overwrite the SI ones. The result is the changed module fields; the return value
    ''' is always Nothing.
    ''' </summary>
    Public Function setunits() As String
        'Set Units
        If SIUnits = True Then
            MassFlowUnit = "kg/hr"
            VelocityUnit = "m/s"
            ' If both temperature flags are True, Kelvin wins because it is assigned last. If
            ' neither is, TemperatureUnit keeps whatever it held before, which is Nothing on first
            ' use.
            If UnitIsCel = True Then TemperatureUnit = "'C"
            If UnitIsKelvin = True Then TemperatureUnit = "'K"
            ' CpUnit, FoulingUnit and UUnit are built from TemperatureUnit, so they must follow
            ' the two lines above; with Celsius, CpUnit becomes "J/kg'C" and UUnit "W/m2'C".
            CpUnit = "J/kg" & TemperatureUnit
            KUnit = "W/m'K"
            ViscUnit = "kg/m s"
            DenUnit = "kg/m3"
            FoulingUnit = "m2" & TemperatureUnit & "/W"
            PressureUnit = "kPa"
            AreaUnit = "m2"
            LengthUnit = "m"
            DiameterUnit = "mm"
            UUnit = "W/m2" & TemperatureUnit
            DutyUnit = "kW"
        End If

        If USUnits = True Then
            MassFlowUnit = "lb/hr"
            VelocityUnit = "ft/s"
            TemperatureUnit = "'F"
            CpUnit = "Btu/lb'F"
            KUnit = "Btu/ft hr'F"
            ViscUnit = "lb/ft hr"
            DenUnit = "lb/ft3"
            FoulingUnit = "hr ft2'F/Btu"
            PressureUnit = "psi"
            AreaUnit = "ft2"
            LengthUnit = "in"
            DiameterUnit = "in"
            UUnit = "Btu/hr ft2'F"
            DutyUnit = "Btu/hr"
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Declared without a return type, so it returns Object, and it always returns Nothing. Nothing
    ''' changes unless the user answers Yes.
    ''' </summary>
    Public Function CreateNewCase()

        Try

            Dim result As MsgBoxResult
            result = MsgBox("Are you sure you want to start a new project?", vbQuestion + vbYesNo, "New Project")

            If result = MsgBoxResult.Yes Then

                'Close Other Forms
                Dim i As Integer

                ' Walks the open forms from the last down to index 1, so the form at index 0 is
                ' never considered. CloseWhenIdle only queues disposal, so the collection does not
                ' shrink while the loop still indexes it.
                For i = Application.OpenForms.Count - 1 To 1 Step -1
                    Dim form As System.Windows.Forms.Form = Application.OpenForms(i)
                    ' Every examined form except FormMain and SoftwareMainForm is queued for
                    ' disposal; And evaluates both name tests.
                    Dim ShouldClose As Boolean = Application.OpenForms(i).Name <> "FormMain" And Application.OpenForms.Item(i).Name <> "SoftwareMainForm"
                    If ShouldClose Then
                        CloseWhenIdle(form)
                    End If
                Next

                ' A hidden FormMain is made visible and raised before its fields are blanked.
                If FormMain.Visible = False Then
                    FormMain.Visible = True
                    FormMain.BringToFront()
                End If

                ' Cleared so that code reading EnergyBalanced treats the new case as not yet
                ' balanced.
                EnergyBalanced = False

                ' Only these seven header fields are cleared; other inputs on FormMain and the
                ' module's other globals keep their values.
                FormMain.CompanyText.Text = Nothing
                FormMain.ProjectNoText.Text = Nothing
                FormMain.ProjectDescText.Text = Nothing
                FormMain.EngineerText.Text = Nothing
                FormMain.ItemTagTextBox.Text = Nothing
                FormMain.RevTextBox.Text = Nothing
                FormMain.CommentsText.Text = Nothing


            End If

        Catch ex As Exception

        End Try
        ' Any exception above, from closing forms or clearing fields, is caught and discarded, so
        ' the caller cannot tell whether the reset finished.
        Return Nothing
    End Function
    ''' <summary>
    ''' Closes a form as soon as the event in hand is over. Under Mono, a form closed from inside its
    ''' own Load (as the demo rule's close-all loops do) crashes the program once its Load returns.
    ''' Dispose, not Close: Mono ignores Close on a form disabled by a modal window that is up.
    ''' </summary>
    Public Sub CloseWhenIdle(ByVal fm As Form)
        ' BeginInvoke posts the lambda to the form's message loop and returns at once. The
        ' IsDisposed test makes a second queued call for the same form do nothing.
        fm.BeginInvoke(New MethodInvoker(Sub() If Not fm.IsDisposed Then fm.Dispose()))
    End Sub
    Public Function CheckForErrors() As Boolean
        ' With On Error Resume Next any failing statement is skipped and execution carries on. For
        ' example, an empty or non-numeric mass flow makes the Double conversion below fail, MFH
        ' keeps 0, and the missing-flow warning fires.
        On Error Resume Next

        Dim ErrorsPresent As Boolean = False

        ' Cleared first so the list and the count reflect only this run.
        WarningsForm.ListBox1.Items.Clear()
        WarningsForm.CountsLabel.Text = ""

        Dim CPH As String = SpecForm.CpHText.Text
        Dim KH As String = SpecForm.KHText.Text
        Dim ViscH As String = SpecForm.ViscHText.Text
        Dim DenH As String = SpecForm.DenHText.Text
        Dim PrH As String = SpecForm.PrHText.Text
        Dim FoulH As String = SpecForm.FoulHText.Text
        Dim PHMax As String = SpecForm.PHMaxText.Text
        Dim IgnoreHvisc As Boolean
        If SpecForm.IgnoreHviscCheck.Checked Then IgnoreHvisc = True Else IgnoreHvisc = False

        Dim CPC As String = SpecForm.CpCText.Text
        Dim KC As String = SpecForm.KCText.Text
        Dim ViscC As String = SpecForm.ViscCText.Text
        Dim DenC As String = SpecForm.DenCText.Text
        Dim PrC As String = SpecForm.PrCText.Text
        Dim FoulC As String = SpecForm.FoulCText.Text
        Dim PCMax As String = SpecForm.PCMaxText.Text
        Dim IgnoreCvisc As Boolean
        If SpecForm.IgnoreCviscCheck.Checked Then IgnoreCvisc = True Else IgnoreCvisc = False

        ' Unlike the text fields above, these are converted to Double at once, so the zero test
        ' below compares numbers: "0.0" and "0" both count as zero here.
        Dim MFH As Double = SpecForm.MassFlowHText.Text
        Dim MFC As Double = SpecForm.MassFlowCText.Text

        ' These checks flag a field whose text is "0" or empty.
        If CPH = "0" Or CPH = Nothing Then WarningsForm.ListBox1.Items.Add("Hot Side Specific heat capacity is missing - Please Correct") : ErrorsPresent = True
        ' The text tests are exact string comparisons, so "0.0" or " 0" passes as present.
        If CPC = "0" Or CPC = Nothing Then WarningsForm.ListBox1.Items.Add("Cold Side Specific heat capacity is missing - Please Correct") : ErrorsPresent = True
        If KH = "0" Or KH = Nothing Then WarningsForm.ListBox1.Items.Add("Hot Side Thermal Conductivity is missing - Please Correct") : ErrorsPresent = True
        If KC = "0" Or KC = Nothing Then WarningsForm.ListBox1.Items.Add("Cold Side Thermal Conductivity is missing - Please Correct") : ErrorsPresent = True
        If ViscH = "0" Or ViscH = Nothing Then WarningsForm.ListBox1.Items.Add("Hot Side Viscosity is missing - Please Correct") : ErrorsPresent = True
        If ViscC = "0" Or ViscC = Nothing Then WarningsForm.ListBox1.Items.Add("Cold Side Viscosity is missing - Please Correct") : ErrorsPresent = True
        If DenH = "0" Or DenH = Nothing Then WarningsForm.ListBox1.Items.Add("Hot Side Density is missing - Please Correct") : ErrorsPresent = True
        If DenC = "0" Or DenC = Nothing Then WarningsForm.ListBox1.Items.Add("Cold Side Density is missing - Please Correct") : ErrorsPresent = True
        If PrH = "0" Or PrH = Nothing Then WarningsForm.ListBox1.Items.Add("Hot Side Prandtl Number is missing or has not been calculated - Please Correct") : ErrorsPresent = True
        If PrC = "0" Or PrC = Nothing Then WarningsForm.ListBox1.Items.Add("Cold Side Prandtl Number is missing or has not been calculated - Please Correct") : ErrorsPresent = True
        If FoulH = "0" Or FoulH = Nothing Then WarningsForm.ListBox1.Items.Add("Hot Side Fouling Factor is missing - Please Correct") : ErrorsPresent = True
        If FoulC = "0" Or FoulC = Nothing Then WarningsForm.ListBox1.Items.Add("Cold Side Fouling Factor is missing - Please Correct") : ErrorsPresent = True
        If PHMax = "0" Or PHMax = Nothing Then WarningsForm.ListBox1.Items.Add("Hot Side Maximum Pressure drop has not been specified") : ErrorsPresent = True
        If PCMax = "0" Or PCMax = Nothing Then WarningsForm.ListBox1.Items.Add("Cold Side Maximum Pressure drop has not been specified") : ErrorsPresent = True

        ' Nested If: the warning needs both a zero flow and the matching calculate box unchecked.
        If MFH = "0" Then If SpecForm.CalcHMassFlowCheck.Checked = False Then WarningsForm.ListBox1.Items.Add("Hot Side Mass Flow rate is missing - Please specify or Check calculate check box") : ErrorsPresent = True
        If MFC = "0" Then If SpecForm.CalcCMassFlowCheck.Checked = False Then WarningsForm.ListBox1.Items.Add("Cold Side Mass Flow rate is missing - Please specify or Check calculate check box") : ErrorsPresent = True

        ' Wall viscosity is flagged only for an exact "0", so an empty box passes; a checked
        ' ignore box skips the test entirely.
        If IgnoreHvisc = False Then If SpecForm.Text15.Text = "0" Then WarningsForm.ListBox1.Items.Add("Hot Side Viscosity at wall is missing - Please specify or Check the check box to ignore it") : ErrorsPresent = True
        If IgnoreCvisc = False Then If SpecForm.Text17.Text = "0" Then WarningsForm.ListBox1.Items.Add("Cold Side Viscosity at wall is missing - Please specify or Check the check box to ignore it") : ErrorsPresent = True

        Dim Aeff As String = Spec2Form.AreaEffText.Text
        Dim N As String = Spec2Form.NoPlatesText.Text
        Dim Lv As String = Spec2Form.LvText.Text
        Dim Lh As String = Spec2Form.LhText.Text
        Dim Dp As String = Spec2Form.DpText.Text
        Dim ThP As String = Spec2Form.PlateThicknessText.Text
        Dim ChSpacing As String = Spec2Form.ChSpacingText.Text
        Dim CompPackLength As String = Spec2Form.CompPackLenTextBox.Text
        Dim Kp As String = Spec2Form.PlateKText.Text
        Dim NoPass As String = Spec2Form.NoPassesText.Text
        Dim ChevronAngle As String = Spec2Form.EnterAngleTextBox.Text
        Dim EnlargementFactor As String = Spec2Form.EnlargmentText.Text

        Dim Platetype As String = Spec2Form.PlateMaterialCombo.Text
        Dim Gaskettype As String = Spec2Form.GasketMaterialCombo.Text
        Dim ConnectionType As String = Spec2Form.ConnectionTypeCombo.Text
        Dim Frame As String = Spec2Form.FrameCombo.Text
        Dim Ude As String = Spec2Form.UdAssumedText.Text
        Dim Uce As String = Spec2Form.UcAssumedText.Text

        ' Flagged only when both texts are exactly "0"; empty boxes are caught by the AreaCheck
        ' and PlatesCheck tests further down.
        If Aeff = "0" And N = "0" Then WarningsForm.ListBox1.Items.Add("Both Total Effective Area and Number of plates are undefined - one of both variable need to be specified - Data input 1") : ErrorsPresent = True
        If Lv = "0" Or Lv = Nothing Then WarningsForm.ListBox1.Items.Add("Please specify the Vertical Port Length Lv - Data input 1") : ErrorsPresent = True
        If Lh = "0" Or Lh = Nothing Then WarningsForm.ListBox1.Items.Add("Please specify the Horizontal Port Width Lh - Data input 1") : ErrorsPresent = True
        If ThP = "0" Or ThP = Nothing Then WarningsForm.ListBox1.Items.Add("Please specify the Plate Thickness - Data input 1") : ErrorsPresent = True
        ' The same both-"0" rule applies to channel spacing and compressed pack length; one
        ' non-zero value is enough.
        If ChSpacing = "0" And CompPackLength = "0" Then WarningsForm.ListBox1.Items.Add("Both Channel Spacing and Compressed plate pack length are undefined - one of both variable need to be specified - Data input 1") : ErrorsPresent = True
        If Kp = "0" Or Kp = Nothing Then WarningsForm.ListBox1.Items.Add("Please specify the Plate material thermal conductivity - Data input 1") : ErrorsPresent = True
        If NoPass = "0" Or NoPass = Nothing Then WarningsForm.ListBox1.Items.Add("Please specify the Number of passes - Data input 1") : ErrorsPresent = True
        ' The chevron angle and the combo selections below are flagged only when their text is
        ' empty.
        If ChevronAngle = "" Or Nothing Then WarningsForm.ListBox1.Items.Add("Please select a Chevron angle - Data input 1") : ErrorsPresent = True
        If EnlargementFactor = "0" Or EnlargementFactor = Nothing Then WarningsForm.ListBox1.Items.Add("Please specify the Enlargement factor - Data input 1") : ErrorsPresent = True

        If Platetype = "" Then WarningsForm.ListBox1.Items.Add("Please select the Plate material - Data input 2") : ErrorsPresent = True
        If Gaskettype = "" Or Nothing Then WarningsForm.ListBox1.Items.Add("Please select the Gasket Material - Data input 2") : ErrorsPresent = True
        If ConnectionType = "" Or Nothing Then WarningsForm.ListBox1.Items.Add("Please select the Connections Type - Data input 2") : ErrorsPresent = True
        If Frame = "" Or Nothing Then WarningsForm.ListBox1.Items.Add("Please select a Frame - Data input 2") : ErrorsPresent = True

        ' Both assumed coefficients share one message, so if both are missing the list shows it
        ' twice and the count is two.
        If Ude = "0" Or Ude = Nothing Then WarningsForm.ListBox1.Items.Add("Please specify the Assumed overall heat transfer coefficient - Data input 3") : ErrorsPresent = True
        If Uce = "0" Or Uce = Nothing Then WarningsForm.ListBox1.Items.Add("Please specify the Assumed overall heat transfer coefficient - Data input 3") : ErrorsPresent = True

        ' With the first correlation option, blank hot and cold correlations are filled with a
        ' default instead of being flagged, so this check also edits Spec2Form.
        If Spec2Form.Corr1RadioButton.Checked = True Then
            If Spec2Form.HotCorrComboBox.Text = "" Then Spec2Form.HotCorrComboBox.Text = "1. Kumar"
            If Spec2Form.ColdCorrComboBox.Text = "" Then Spec2Form.ColdCorrComboBox.Text = "1. Kumar"
        End If

        ' User correlations must be chosen from their combos; nothing is defaulted here.
        If Spec2Form.Corr2RadioButton.Checked = True Then
            If Spec2Form.UserCorrHComboBox.Text = "" Then WarningsForm.ListBox1.Items.Add("Please select Hot Side user correlation - Data input 4 (User Correlations)") : ErrorsPresent = True
            If Spec2Form.UserCorrCComboBox.Text = "" Then WarningsForm.ListBox1.Items.Add("Please select Cold Side user correlation - Data input 4 (User Correlations)") : ErrorsPresent = True
        End If

        If Spec2Form.Corr3RadioButton.Checked = True Then
            If Spec2Form.NuTextBox.Text = "" Or Nothing Then WarningsForm.ListBox1.Items.Add("Please Enter Hot Side Nusselt Number - Data input 4 (Specify Nusselt)") : ErrorsPresent = True
            If Spec2Form.Nu_cTextBox.Text = "" Or Nothing Then WarningsForm.ListBox1.Items.Add("Please Enter Cold Side Nusselt Number - Data input 4 (Specify Nusselt)") : ErrorsPresent = True
        End If


        ' Runs after the correlation tests above, so when no option was selected none of those
        ' tests applied on this call. The first option and its defaults take effect on the next
        ' call.
        If Spec2Form.Corr1RadioButton.Checked = False And Spec2Form.Corr2RadioButton.Checked = False And Spec2Form.Corr3RadioButton.Checked = False Then Spec2Form.Corr1RadioButton.Checked = True

        ' When AreaCheck is clear the area must be typed in, and an empty box is flagged here.
        If Spec2Form.AreaCheck.Checked = False Then
            If Spec2Form.AreaEffText.Text = Nothing Then WarningsForm.ListBox1.Items.Add("Please Enter Total Effective Area - Data input 1 (Geometry)") : ErrorsPresent = True
        End If


        If Spec2Form.PlatesCheck.Checked = False Then
            If Spec2Form.NoPlatesText.Text = Nothing Then WarningsForm.ListBox1.Items.Add("Please Enter Number of Plates - Data input 1 (Geometry)") : ErrorsPresent = True
        End If

        ' ErrorsPresent becomes True only through a flagged line. The warnings window is shown with
        ' a message count only when something was flagged, and hidden otherwise.
        If ErrorsPresent = True Then
            WarningsForm.Visible = True
            ' The Integer item count is converted to the label's text.
            WarningsForm.CountsLabel.Text = WarningsForm.ListBox1.Items.Count
        Else
            WarningsForm.Visible = False
        End If

        Return ErrorsPresent
    End Function
    ''' <summary>
    ''' Results come back as text through the ByRef arguments. If the file is missing or no line
    ''' matches, C, n, m and k keep the caller's values; the return value is always Nothing.
    ''' </summary>
    Public Function Get_CSV_Values(ByVal file_name As String, ByVal Corr_name As String, ByRef C As String, ByRef n As String, ByRef m As String, ByRef k As String) As String

        If File.Exists(file_name) Then

            Dim values() As String
            ' ReadAllLines reads the whole file into memory before the loop starts.
            For Each line In System.IO.File.ReadAllLines(file_name)
                ' Only a line whose name field is Corr_name matches, not one that merely starts with
                ' it. The loop does not stop at a match, so of lines with the same name the last
                ' wins. A matching line with fewer than five fields throws.
                If line.StartsWith(Corr_name & ",") Then
                    ' Split breaks on every comma with no quoting, and fields past the fifth are
                    ' ignored. For example, "A1,0.5,0.3,0.2,0.1" with Corr_name "A1" gives
                    ' C="0.5", n="0.3", m="0.2" and k="0.1".
                    values = line.Split(",")
                    C = values(1)
                    n = values(2)
                    m = values(3)
                    k = values(4)
                End If
            Next
        End If

        Return Nothing
    End Function

End Module
