Imports PlateHex

''' <summary>The design wizard, from FormMain to the calculation screens, on the shipped examples.</summary>
Public Class WizardTests
    ''' <summary>
    ''' Shown when the units change while an example is loaded; checked with Contains because other
    ''' boxes can appear in the same run.
    ''' </summary>
    Private Const DemoClose As String = "Units of measurement has been changed, the software will now close this example!"

    ''' <summary>
    ''' Every test begins from a fresh program with the start-up example loaded and the shared flags
    ''' reset.
    ''' </summary>
    Public Sub New()
        Program.Start()
    End Sub

    ''' <summary>
    ''' The start-up example fills FormMain, SpecForm and Spec2Form at once. The US example gives
    ''' the same values in US units: 194 'F equals 90 'C, and 39.37 in equals 1 m.
    ''' </summary>
    <Fact>
    Public Sub PickingAnExampleFillsTheInputScreens()
        Ui.Run(Sub()
                   Assert.Equal("Contoso Process Engineering", Forms.FormMain.CompanyText.Text)
                   Assert.Equal("90", Forms.SpecForm.TH1Text.Text)
                   Assert.Equal("1", Forms.Spec2Form.LvText.Text)
               End Sub)
        PickExample("Example 2 - US Units")
        Ui.Run(Sub()
                   Assert.Equal("Worked example in US units", Forms.FormMain.CommentsText.Text)
                   Assert.Equal("194", Forms.SpecForm.TH1Text.Text)
                   Assert.Equal("39.37", Forms.Spec2Form.LvText.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' With the US example loaded, choosing US units before Start matches the example, so no close
    ''' message appears. Every caption switches to 'F, lb/hr and ft2, and the shared DutyUnit
    ''' becomes Btu/hr.
    ''' </summary>
    <Fact>
    Public Sub UnitsAndStartSetTheCaptionsAndOpenSpecForm()
        PickExample("Example 2 - US Units")
        Ui.Run(Sub()
                   Ui.Click(Forms.FormMain.USUnitsOption)
                   Ui.Click(Forms.FormMain.Command2)
                   Assert.True(Forms.SpecForm.Visible)
                   Assert.Equal("'F", Forms.SpecForm.TempLabel.Text)
                   Assert.Equal("lb/hr", Forms.SpecForm.Label10.Text)
                   Assert.Equal("ft2", Forms.Spec2Form.AreaUnitLabel.Text)
                   Assert.Equal("Btu/hr", DutyUnit)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    ''' <summary>
    ''' Switching to US units while the metric start-up example is loaded closes it whichever way
    ''' the new-project question is answered. It also clears the header and disposes SpecForm.
    ''' </summary>
    <Theory>
    <InlineData(DialogResult.Yes)>
    <InlineData(DialogResult.No)>
    Public Sub SwitchingUnitsClosesTheLoadedExample(ByVal newProject As DialogResult)
        Ui.Answer = newProject
        ' SpecForm is captured before the switch so the second Run checks the disposed instance,
        ' not a fresh default one.
        Dim spec As SpecForm = Nothing
        Ui.Run(Sub()
                   spec = Forms.SpecForm
                   Ui.Click(Forms.FormMain.USUnitsOption)
                   Ui.Click(Forms.FormMain.Command2)
                   Assert.Contains(DemoClose, Ui.Messages)
                   Assert.Equal("", Forms.FormMain.CompanyText.Text)
               End Sub)
        Ui.Run(Sub()
                   Assert.True(spec.IsDisposed)
               End Sub)
    End Sub

    ''' <summary>
    ''' The box is unchecked first so that checking it raises the change. Pr = Cp·μ/k = 4000 × 0.001
    ''' / 0.5 = 8, shown with four decimals.
    ''' </summary>
    <Fact>
    Public Sub PrandtlEstimateIsCpTimesViscosityOverConductivity()
        Ui.Run(Sub()
                   Ui.Click(Forms.FormMain.Command2)
                   Dim spec As SpecForm = Forms.SpecForm
                   spec.CalcHPrCheck.Checked = False
                   spec.CpHText.Text = "4000" : spec.ViscHText.Text = "0.001" : spec.KHText.Text = "0.5"
                   spec.CalcHPrCheck.Checked = True
                   Assert.Equal(FormatNumber(8, 4), spec.PrHText.Text)
               End Sub)
    End Sub

    <Theory>
    <InlineData("CpHText", "Please enter Specific Heat capacity before estimation")>
    <InlineData("ViscHText", "Please enter viscosity before estimation")>
    <InlineData("KHText", "Please enter thermal conductivity before estimation")>
    Public Sub PrandtlEstimateAsksForEachMissingProperty(ByVal field As String, ByVal message As String)
        ' Blanking one input makes the estimate refuse with one message naming that input, untick
        ' itself, and leave Pr at 0 to four decimals.
        Ui.Run(Sub()
                   Ui.Click(Forms.FormMain.Command2)
                   Dim spec As SpecForm = Forms.SpecForm
                   spec.CalcHPrCheck.Checked = False
                   spec.Controls.Find(field, True)(0).Text = ""
                   spec.CalcHPrCheck.Checked = True
                   Assert.Equal(message, Ui.Messages.Single())
                   Assert.False(spec.CalcHPrCheck.Checked)
                   Assert.Equal(FormatNumber(0, 4), spec.PrHText.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Ignoring the wall viscosity disables its box and overwrites any typed value with 0;
    ''' unchecking it first shows the box is enabled.
    ''' </summary>
    <Fact>
    Public Sub IgnoringWallViscosityHoldsItAtZero()
        Ui.Run(Sub()
                   Dim spec As SpecForm = Forms.SpecForm
                   spec.IgnoreHviscCheck.Checked = False
                   Assert.True(spec.Text15.Enabled)
                   spec.Text15.Text = "0.0005"
                   spec.IgnoreHviscCheck.Checked = True
                   Assert.False(spec.Text15.Enabled)
                   Assert.Equal("0", spec.Text15.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' The hot and cold calculate boxes work as a pair. Ticking one unticks the other, sets its own
    ''' flow box to 0 and disables it, and re-enables the other side's flow box.
    ''' </summary>
    <Fact>
    Public Sub OnlyOneMassFlowIsCalculated()
        Ui.Run(Sub()
                   Dim spec As SpecForm = Forms.SpecForm
                   spec.CalcHMassFlowCheck.Checked = True
                   Assert.Equal("0", spec.MassFlowHText.Text)
                   Assert.False(spec.MassFlowHText.Enabled)
                   spec.CalcCMassFlowCheck.Checked = True
                   Assert.False(spec.CalcHMassFlowCheck.Checked)
                   Assert.True(spec.CalcCMassFlowCheck.Checked)
                   Assert.True(spec.MassFlowHText.Enabled)
                   Assert.Equal("0", spec.MassFlowCText.Text)
                   spec.CalcHMassFlowCheck.Checked = True
                   Assert.True(spec.CalcHMassFlowCheck.Checked)
                   Assert.False(spec.CalcCMassFlowCheck.Checked)
               End Sub)
    End Sub

    ''' <summary>From FormMain's Start, the heat load Q given as q, with the cold flow to be
    ''' calculated (else Next switches Q back to calculated).</summary>
    Private Shared Sub SpecifyHeatLoad(ByVal q As String)
        ' The cold flow is set to calculate before Q is switched to entered. The enter option is
        ' set after calculate is cleared, so the radio pair ends on entering Q.
        Ui.Run(Sub()
                   Ui.Click(Forms.FormMain.Command2)
                   Forms.SpecForm.CalcCMassFlowCheck.Checked = True
                   Forms.SpecForm.CalculateQRadioButton.Checked = False
                   Forms.SpecForm.EnterQRadioButton.Checked = True
                   Forms.SpecForm.EnterQTextBox.Text = q
               End Sub)
    End Sub

    ''' <summary>
    ''' A given Q of 450 kW reaches Calc1Form unchanged. Choosing calculate again hides the box and
    ''' clears the shared EnteringQ flag.
    ''' </summary>
    <Fact>
    Public Sub SpecifiedHeatLoadIsShownOnCalc1Form()
        SpecifyHeatLoad("450")
        Ui.Run(Sub()
                   Assert.True(Forms.SpecForm.EnterQTextBox.Visible)
                   Assert.Equal("kW", Forms.SpecForm.DutyUnitLabel.Text)
               End Sub)
        RunToCalculations()
        Ui.Run(Sub()
                   Assert.Equal("450", Forms.Calc1Form.DutyLabel.Text)
                   Forms.SpecForm.CalculateQRadioButton.Checked = True
                   Assert.False(Forms.SpecForm.EnterQTextBox.Visible)
                   Assert.False(EnteringQ)
               End Sub)
    End Sub

    ''' <summary>
    ''' With a blank Q the wizard still reaches Calc1Form, where the first step button is visible
    ''' and blue, the colour that marks the step to run.
    ''' </summary>
    <Fact>
    Public Sub BlankHeatLoadLeavesTheFirstStepToRun()
        SpecifyHeatLoad("")
        RunToCalculations()
        Ui.Run(Sub()
                   Assert.True(Forms.Calc1Form.Calc1Button.Visible)
                   Assert.Equal(Color.Blue, Forms.Calc1Form.Calc1Button.BackColor)
               End Sub)
    End Sub

    ''' <summary>
    ''' Command4 toggles the temperature unit on every screen at once, including calculation screens
    ''' not yet shown. A second click returns to 'C and resets the shared TemperatureUnit.
    ''' </summary>
    <Fact>
    Public Sub TemperatureButtonSwitchesCelsiusAndKelvinOnEveryScreen()
        Ui.Run(Sub()
                   Ui.Click(Forms.FormMain.Command2)
                   Ui.Click(Forms.SpecForm.Command4)
                   Assert.Equal("'K", Forms.SpecForm.TempLabel.Text)
                   Assert.Equal("W/m2'K", Forms.Spec2Form.Label17.Text)
                   Assert.Equal("'K", Forms.Calc1Form.Label82.Text)
                   Assert.Equal("W/m2'K", Forms.Calc3Form.Label4.Text)
                   Ui.Click(Forms.SpecForm.Command4)
                   Assert.Equal("W/m2'C", Forms.Calc3Form.Label4.Text)
                   Assert.Equal("'C", TemperatureUnit)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheFluidInputs()
        Ui.Run(Sub()
                   Dim spec As SpecForm = Forms.SpecForm
                   ' Command1 blanks text inputs, sets numeric ones to 0, and unticks
                   ' ignore-viscosity on the cold side so Text17 is editable again.
                   Ui.Click(spec.Command1)
                   Assert.Equal("", spec.ComponentHText.Text)
                   Assert.Equal("0", spec.TC2Text.Text)
                   Assert.Equal("0", spec.PrHText.Text)
                   Assert.False(spec.IgnoreCviscCheck.Checked)
                   Assert.True(spec.Text17.Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' Command3 goes back, hiding SpecForm and showing FormMain; Next hides SpecForm and shows
    ''' Spec2Form.
    ''' </summary>
    <Fact>
    Public Sub SpecFormBackAndNext()
        Ui.Run(Sub()
                   Ui.Click(Forms.FormMain.Command2)
                   Ui.Click(Forms.SpecForm.Command3)
                   Assert.False(Forms.SpecForm.Visible)
                   Assert.True(Forms.FormMain.Visible)
                   Ui.Click(Forms.FormMain.Command2)
                   Ui.Click(Forms.SpecForm.NextButton)
                   Assert.True(Forms.Spec2Form.Visible)
                   Assert.False(Forms.SpecForm.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' Next and Command3 move one tab at a time: two Nexts reach index 2 and two backs return to 0.
    ''' Back from the first tab returns to SpecForm.
    ''' </summary>
    <Fact>
    Public Sub Spec2FormTabsFollowNextAndBack()
        Ui.Run(Sub()
                   Ui.Click(Forms.FormMain.Command2)
                   Ui.Click(Forms.SpecForm.NextButton)
                   Dim plate As Spec2Form = Forms.Spec2Form
                   Ui.Click(plate.NextButton)
                   Ui.Click(plate.NextButton)
                   Assert.Equal(2, plate.TabControl1.SelectedIndex)
                   Ui.Click(plate.Command3)
                   Ui.Click(plate.Command3)
                   Assert.Equal(0, plate.TabControl1.SelectedIndex)
                   Ui.Click(plate.Command3)
                   Assert.True(Forms.SpecForm.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' Clear sets Lv to 0 and empties the plate material, but sets the pass count to 1.
    ''' </summary>
    <Fact>
    Public Sub Spec2FormClearResetsThePlate()
        Ui.Run(Sub()
                   Dim plate As Spec2Form = Forms.Spec2Form
                   Ui.Click(plate.Command1)
                   Assert.Equal("0", plate.LvText.Text)
                   Assert.Equal("1", plate.NoPassesText.Text)
                   Assert.Equal("", plate.PlateMaterialCombo.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Only one of area and plate count is calculated at a time. Ticking one unticks the other,
    ''' disables its own input and re-enables the other's.
    ''' </summary>
    <Fact>
    Public Sub AreaAndPlateCountAreCalculatedOneAtATime()
        Ui.Run(Sub()
                   Dim plate As Spec2Form = Forms.Spec2Form
                   plate.AreaCheck.Checked = True
                   Assert.False(plate.AreaEffText.Enabled)
                   plate.PlatesCheck.Checked = True
                   Assert.True(plate.PlatesCheck.Checked)
                   Assert.False(plate.AreaCheck.Checked)
                   Assert.True(plate.AreaEffText.Enabled)
                   Assert.False(plate.NoPlatesText.Enabled)
                   plate.AreaCheck.Checked = True
                   Assert.True(plate.AreaCheck.Checked)
                   Assert.False(plate.PlatesCheck.Checked)
               End Sub)
    End Sub

    ''' <summary>
    ''' Choosing Other for the gasket shows a free-text box, and choosing a listed gasket hides it
    ''' again. A listed angle is copied into the angle box, and Other enables that box for typing.
    ''' </summary>
    <Fact>
    Public Sub OtherShowsItsTextBoxAndAnAngleIsCopied()
        Ui.Run(Sub()
                   Ui.Click(Forms.FormMain.Command2)
                   Ui.Click(Forms.SpecForm.NextButton)
                   Dim plate As Spec2Form = Forms.Spec2Form
                   Ui.Click(plate.NextButton)
                   plate.GasketMaterialCombo.Text = "Other"
                   Assert.True(plate.GasketMaterialText.Visible)
                   plate.GasketMaterialCombo.Text = "Viton"
                   Assert.False(plate.GasketMaterialText.Visible)
                   plate.AngleCombo.Text = "60"
                   Assert.Equal("60", plate.EnterAngleTextBox.Text)
                   plate.AngleCombo.Text = "Other"
                   Assert.True(plate.EnterAngleTextBox.Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each correlation mode enables its own inputs and disables those of the other modes. The
    ''' Nusselt mode also moves TabControl2 to index 2, and naming correlation 8 shows its Reynolds
    ''' limits in Corr1Label.
    ''' </summary>
    <Fact>
    Public Sub CorrelationModesEnableTheirInputs()
        Ui.Run(Sub()
                   Dim plate As Spec2Form = Forms.Spec2Form
                   Ui.Click(plate.Corr2RadioButton)
                   Assert.True(plate.UserCorrHComboBox.Enabled)
                   Assert.False(plate.HotCorrComboBox.Enabled)
                   Ui.Click(plate.Corr3RadioButton)
                   Assert.Equal(2, plate.TabControl2.SelectedIndex)
                   Assert.True(plate.NuTextBox.Enabled)
                   Assert.False(plate.UserCorrHComboBox.Enabled)
                   plate.Corr1DataGridView.Text = "8. Okada"
                   Assert.Contains("Reynolds Number Limits: 700 < Re < 25000", plate.Corr1Label.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' With the start-up example, reaching Calc1Form shows average temperatures of 70.00 hot and
    ''' 32.50 cold, and the warnings window stays hidden.
    ''' </summary>
    <Fact>
    Public Sub LastTabShowsAveragesOnCalc1FormWithoutWarnings()
        RunToCalculations()
        Ui.Run(Sub()
                   Assert.True(Forms.Calc1Form.Visible)
                   Assert.Equal("70.00", Forms.Calc1Form.ThotAverLabel.Text)
                   Assert.Equal("32.50", Forms.Calc1Form.TcoldAverLabel.Text)
                   Assert.False(Forms.WarningsForm.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub InputCheckListsClearedValuesWithTheCount()
        ' After SpecForm is cleared, going on opens the warnings window with a missing cold
        ' density among its items. CountsLabel matches the item count, and after Button1 the count
        ' is unchanged.
        Ui.Run(Sub() Ui.Click(Forms.SpecForm.Command1))
        RunToCalculations()
        Ui.Run(Sub()
                   Dim warnings As WarningsForm = Forms.WarningsForm
                   Assert.True(warnings.Visible)
                   Assert.Contains("Cold Side Density is missing - Please Correct", warnings.ListBox1.Items.Cast(Of String)())
                   Dim count As Integer = warnings.ListBox1.Items.Count
                   Assert.Equal(count.ToString(), warnings.CountsLabel.Text)
                   Ui.Click(warnings.Button1)
                   Assert.Equal(count, warnings.ListBox1.Items.Count)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each row sets one or two inputs to missing and names the warning that must follow; a blank
    ''' second name is skipped.
    ''' </summary>
    <Theory>
    <InlineData("MassFlowHText", "", "Hot Side Mass Flow rate is missing - Please specify or Check calculate check box")>
    <InlineData("IgnoreHviscCheck", "", "Hot Side Viscosity at wall is missing - Please specify or Check the check box to ignore it")>
    <InlineData("NoPlatesText", "AreaEffText", "Both Total Effective Area and Number of plates are undefined - one of both variable need to be specified - Data input 1")>
    <InlineData("Corr2RadioButton", "", "Please select Cold Side user correlation - Data input 4 (User Correlations)")>
    <InlineData("Corr3RadioButton", "", "Please Enter Cold Side Nusselt Number - Data input 4 (Specify Nusselt)")>
    Public Sub InputCheckFlagsEachMissingInput(ByVal first As String, ByVal second As String, ByVal message As String)
        Ui.Run(Sub()
                   For Each name As String In {first, second}
                       If name = "" Then Continue For
                       ' Searches SpecForm, then Spec2Form, by name, so a row can name a control
                       ' on either screen.
                       Dim input As Control = Forms.SpecForm.Controls.Find(name, True).Concat(Forms.Spec2Form.Controls.Find(name, True)).First()
                       ' TextBoxes get 0 and CheckBoxes are unticked; anything else, here the
                       ' correlation radio buttons, is clicked.
                       If TypeOf input Is TextBox Then
                           input.Text = "0"
                       ElseIf TypeOf input Is CheckBox Then
                           DirectCast(input, CheckBox).Checked = False
                       Else
                           Ui.Click(input)
                       End If
                   Next
                   ' CheckForErrors is called directly, so the warnings list is checked without
                   ' going through Next.
                   CheckForErrors()
                   Assert.Contains(message, Forms.WarningsForm.ListBox1.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Public Sub CalculationScreensMoveTheHighlightAndShowTheExample()
        RunToCalculations()
        Ui.Run(Sub()
                   Dim first As Calc1Form = Forms.Calc1Form
                   ' Runs the four steps in turn; afterwards Next is black. The flow step sets the
                   ' shared MassFlowC to 16000 from the example.
                   For Each stepButton As Button In {first.Calc1Button, first.Calc2Button, first.Calc3Button, first.Calc4Button}
                       Ui.Click(stepButton)
                   Next
                   Assert.Equal(Color.Black, first.NextButton.BackColor)
                   Assert.Equal("kW", first.DutyUnitLabel.Text)
                   Ui.Click(first.CalcFlowButton)
                   Assert.Equal(16000.0, MassFlowC)
                   Ui.Click(first.NextButton)
                   Dim second As Calc2Form = Forms.Calc2Form
                   ' Calc2Form shows a Reynolds number of 5664. Calc3Form opens with step 7 blue
                   ' and a total pressure drop of 51.34 kPa.
                   Assert.Equal("5664", second.hReNoLabel.Text)
                   Assert.Equal("W/m2'C", second.hHeCoeUnitLabel.Text)
                   Ui.Click(second.NextButton)
                   Dim third As Calc3Form = Forms.Calc3Form
                   Assert.Equal(Color.Blue, third.Calc7Button.BackColor)
                   Assert.Equal("51.34", third.CTotPDLabel.Text)
                   Assert.Equal("kPa", third.Label32.Text)
                   ' Back from Calc3Form shows Calc2Form again. Going forward and running step 7
                   ' lets Next open SummaryForm.
                   Ui.Click(third.BackButton)
                   Assert.True(second.Visible)
                   Ui.Click(second.NextButton)
                   Ui.Click(third.Calc7Button)
                   Ui.Click(third.NextButton)
                   Assert.True(Forms.SummaryForm.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub NextStopsOnAFlowRateThatIsNotANumber()
        RunToCalculations()
        Ui.Run(Sub()
                   ' A flow that is not a number makes Next show one error message and stay on
                   ' Calc1Form instead of opening Calc2Form.
                   Forms.SpecForm.MassFlowHText.Text = "ten"
                   Ui.Click(Forms.Calc1Form.NextButton)
                   Assert.StartsWith("An error has occurred", Ui.Messages.Single())
                   Assert.True(Forms.Calc1Form.Visible)
                   Assert.False(Forms.Calc2Form.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub UsExampleShowsUsUnitsOnTheCalculationScreens()
        ' With the US example in US units, every calculation screen uses US captions: Btu/hr,
        ' 158.00 'F (70 'C), Btu/hr ft2'F and psi. No message box appears.
        PickExample("Example 2 - US Units")
        Ui.Run(Sub() Ui.Click(Forms.FormMain.USUnitsOption))
        RunToCalculations()
        Ui.Run(Sub()
                   Assert.Equal("Btu/hr", Forms.Calc1Form.DutyUnitLabel.Text)
                   Assert.Equal("158.00", Forms.Calc1Form.ThotAverLabel.Text)
                   Ui.Click(Forms.Calc1Form.NextButton)
                   Assert.Equal("Btu/hr ft2'F", Forms.Calc2Form.hHeCoeUnitLabel.Text)
                   Ui.Click(Forms.Calc2Form.NextButton)
                   Assert.Equal("psi", Forms.Calc3Form.Label29.Text)
                   Assert.Equal("Btu/hr", Forms.Calc3Form.Label11.Text)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub
End Class
