' Runs one stage of a multi-step calculation sequence in which buttons Calc1 through Calc4 are
' pressed in turn: each click greys itself and the button before it and highlights the next one,
' until the Next button lights up. Values are read as text from SpecForm and stored in shared
' variables such as MassFlowC, TH1 and TC1. Next saves those values, opens Calc2Form and hides
' this form, while Back returns to Spec2Form. On load the form becomes a child of SoftwareMainForm
' and sets its unit labels from FormMain's unit options. It may also restore a saved example, and
' it tears that example down when the example does not match the active unit system.
Option Strict Off
Option Explicit On
Friend Class Calc1Form
	Inherits System.Windows.Forms.Form
	
	Private Sub Calc1Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Calc1Button.Click
		
		' Moves the highlight from Calc1 to Calc2 and also greys SpecForm's Next button. On
		' failure the catch puts the highlight back on Calc1 so the step can be pressed again.
		Try
			Calc2Button.BackColor = System.Drawing.Color.Blue
			Calc2Button.ForeColor = System.Drawing.Color.White
			
			Calc1Button.BackColor = System.Drawing.Color.WhiteSmoke
			Calc1Button.ForeColor = System.Drawing.Color.Black
			
			SpecForm.NextButton.BackColor = System.Drawing.Color.WhiteSmoke
			SpecForm.NextButton.ForeColor = System.Drawing.Color.Black
			
		Catch ex As Exception
			Calc1Button.BackColor = System.Drawing.Color.Blue
			Calc1Button.ForeColor = System.Drawing.Color.White

			Calc2Button.BackColor = System.Drawing.Color.WhiteSmoke
			Calc2Button.ForeColor = System.Drawing.Color.Black
			
			MsgBox("An error has occurred " & ex.Message, MsgBoxStyle.Critical)
		End Try
        
    End Sub

    Private Sub CalcFlowButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CalcFlowButton.Click

        Dim MassFlowHValue As Double, MassFlowCValue As Double

        Try
            ' Both texts are converted to Double before either shared value is assigned. With
            ' Option Strict Off, a non-numeric or empty entry raises here, so MassFlowC and
            ' MassFlowH keep their previous values.
            MassFlowHValue = SpecForm.MassFlowHText.Text
            MassFlowCValue = SpecForm.MassFlowCText.Text

            MassFlowC = SpecForm.MassFlowCText.Text
            MassFlowH = SpecForm.MassFlowHText.Text

        Catch ex As Exception
            MsgBox("An error has occurred " & ex.Message, MsgBoxStyle.Critical)
        End Try

	End Sub
	
	
	Private Sub Calc2Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Calc2Button.Click
		
		' This step also resets Calc1, so afterwards only Calc3 is highlighted. The catch
		' highlights Calc2 again and greys Calc3.
		Try
			' change background colour for button

			Calc1Button.BackColor = System.Drawing.Color.WhiteSmoke
			Calc1Button.ForeColor = System.Drawing.Color.Black
			
			Calc2Button.BackColor = System.Drawing.Color.WhiteSmoke
			Calc2Button.ForeColor = System.Drawing.Color.Black
			
			Calc3Button.BackColor = System.Drawing.Color.Blue
			Calc3Button.ForeColor = System.Drawing.Color.White
			
		Catch ex As Exception
			' revert back to original settings
			
			Calc3Button.BackColor = System.Drawing.Color.WhiteSmoke
			Calc3Button.ForeColor = System.Drawing.Color.Black
			
			Calc2Button.BackColor = System.Drawing.Color.Blue
			Calc2Button.ForeColor = System.Drawing.Color.White

			MsgBox("An error has occurred " & ex.Message, MsgBoxStyle.Critical)
		End Try
        
    End Sub

    Private Sub Calc3Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Calc3Button.Click
		
		Try
			' Moves the highlight from Calc3 to Calc4, and the catch reverses that on failure.
			Calc2Button.BackColor = System.Drawing.Color.WhiteSmoke
			Calc2Button.ForeColor = System.Drawing.Color.Black
			
			Calc3Button.BackColor = System.Drawing.Color.WhiteSmoke
			Calc3Button.ForeColor = System.Drawing.Color.Black
			
			Calc4Button.BackColor = System.Drawing.Color.Blue
			Calc4Button.ForeColor = System.Drawing.Color.White
			
		Catch ex As Exception
			Calc3Button.BackColor = System.Drawing.Color.Blue
			Calc3Button.ForeColor = System.Drawing.Color.White
			
			Calc4Button.BackColor = System.Drawing.Color.WhiteSmoke
			Calc4Button.ForeColor = System.Drawing.Color.Black
			
			MsgBox("An error has occurred " & ex.Message, MsgBoxStyle.Critical)
		End Try
        
    End Sub

    Private Sub Calc4Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Calc4Button.Click

        Try
            Calc3Button.BackColor = System.Drawing.Color.WhiteSmoke
            Calc3Button.ForeColor = System.Drawing.Color.Black

            Calc4Button.BackColor = System.Drawing.Color.WhiteSmoke
            Calc4Button.ForeColor = System.Drawing.Color.Black

            ' The last step marks Next in black rather than blue. On failure the highlight returns
            ' to Calc4 and Next is greyed.
            NextButton.BackColor = System.Drawing.Color.Black
            NextButton.ForeColor = System.Drawing.Color.White

        Catch ex As Exception
            Calc4Button.BackColor = System.Drawing.Color.Blue
            Calc4Button.ForeColor = System.Drawing.Color.White

            NextButton.BackColor = System.Drawing.Color.WhiteSmoke
            NextButton.ForeColor = System.Drawing.Color.Black

            MsgBox("An error has occurred " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
	
	
	Private Sub BackButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BackButton.Click
        
		' Errors are ignored, so this form stays hidden even if showing Spec2Form fails.
		On Error Resume Next

		Me.Visible = False
		Spec2Form.Visible = True
		Spec2Form.BringToFront()

    End Sub
	
	
	Private Sub NextButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NextButton.Click
		
		On Error Resume Next

        'Save current variables
		MassFlowC = SpecForm.MassFlowCText.Text
        ' Under On Error Resume Next a failed assignment does not stop the ones after it. When the
        ' check below exits, the later values may already have been saved.
        MassFlowH = SpecForm.MassFlowHText.Text
		TH1 = SpecForm.TH1Text.Text
		TH2 = SpecForm.TH2Text.Text
		TC1 = SpecForm.TC1Text.Text
		TC2 = SpecForm.TC2Text.Text
		' A flow rate or temperature that is not a number stops here, as the flow step does.
		If Err.Number <> 0 Then
			MsgBox("An error has occurred " & Err.Description, MsgBoxStyle.Critical)
			Exit Sub
		End If

		' Calc2Form is shown and its Calc5Button highlighted in blue to mark where the sequence
		' continues, and only then is this form hidden.
		Calc2Form.Show()
		Calc2Form.BringToFront()
		
		Calc2Form.Calc5Button.BackColor = System.Drawing.Color.Blue
		Calc2Form.Calc5Button.ForeColor = System.Drawing.Color.White
		
		NextButton.BackColor = System.Drawing.Color.WhiteSmoke
		NextButton.ForeColor = System.Drawing.Color.Black
		
		Me.Visible = False
			
	End Sub

    Private Sub Calc1Form_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        
        On Error Resume Next

        ' Setting MdiParent first keeps the form inside SoftwareMainForm's window.
        Me.MdiParent = SoftwareMainForm
			
        ' Disable or enable ccontrol base on calculate flow rate check
		
        If SpecForm.CalcHMassFlowCheck.CheckState = System.Windows.Forms.CheckState.Checked Or SpecForm.CalcCMassFlowCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
			Frame2.Visible = True
		Else
			Frame2.Visible = False
		End If

        'Label for average temperature ranges. Display proper temperature unit

        Label11.Text = SpecForm.TempLabel.Text
		' Label13 is filled before the unit block, because the SI branch copies its text into
		' Label82.
		Label13.Text = SpecForm.TempLabel.Text

		'Label for units
		If FormMain.USUnitsOption.Checked = True Then
			' If neither unit option is checked, these three labels keep their designer text.
			DutyUnitLabel.Text = "Btu/hr"
			Label82.Text = "'F"
			Label21.Text = "ft2"

		End If

        If FormMain.SIUnitsOption.Checked = True Then
            DutyUnitLabel.Text = "kW"
            ' In SI the temperature-difference label reuses the temperature unit shown on
            ' SpecForm, whereas US writes its own fixed text.
            Label82.Text = Label13.Text
            Label21.Text = "m2"
        End If

        If FormMain.ExamplesComboBox.Text = "Example 1 - SI Units" Then
            ' Restores this form's controls from a saved file under the application's saved
            ' folder. Any other combo text loads nothing.
            Load_form_DeSerialize(Me, Application.StartupPath & "\saved\SIUNITS-EX1", "SIUNITS-EX1")
        ElseIf FormMain.ExamplesComboBox.Text = "Example 2 - US Units" Then
            Load_form_DeSerialize(Me, Application.StartupPath & "\saved\USUNITS-EX1", "USUNITS-EX1")
        End If

        ' Each example belongs to one unit system. When the active unit flag is the other system,
        ' the example is shut down instead of being used.
        If USUnits = True And FormMain.ExamplesComboBox.Text = "Example 1 - SI Units" Then
            MsgBox("Units of measurement has been changed, the software will now close this example!", MsgBoxStyle.Information, "Demo version")
            ' The loop runs from the last open form down to index 1, so the form at index 0 is
            ' never passed to CloseWhenIdle. FormMain and SoftwareMainForm are skipped by name.
            For i2 As Integer = Application.OpenForms.Count - 1 To 1 Step -1
                Dim f As Form = Application.OpenForms(i2)
                If Application.OpenForms(i2).Name <> "FormMain" And Application.OpenForms(i2).Name <> "SoftwareMainForm" Then
                    CloseWhenIdle(f)
                End If
            Next i2

            If FormMain.Visible = False Then
                FormMain.Visible = True
                FormMain.BringToFront()
            End If

            ' Clearing EnergyBalanced and the project fields leaves FormMain empty, ready for a
            ' new job.
            EnergyBalanced = False

            'Rest controls
            FormMain.CompanyText.Text = Nothing
            FormMain.ProjectNoText.Text = Nothing
            FormMain.ProjectDescText.Text = Nothing
            FormMain.EngineerText.Text = Nothing
            FormMain.ItemTagTextBox.Text = Nothing
            FormMain.RevTextBox.Text = Nothing
            FormMain.CommentsText.Text = Nothing
        End If

        ' Same teardown as above, for the opposite mismatch: US example under SI units.
        If SIUnits = True And FormMain.ExamplesComboBox.Text = "Example 2 - US Units" Then
            MsgBox("Units of measurement has been changed, the software will now close this example!", MsgBoxStyle.Information, "Demo version")
            For i2 As Integer = Application.OpenForms.Count - 1 To 1 Step -1
                Dim f As Form = Application.OpenForms(i2)
                If Application.OpenForms(i2).Name <> "FormMain" And Application.OpenForms(i2).Name <> "SoftwareMainForm" Then
                    CloseWhenIdle(f)
                End If
            Next i2

            If FormMain.Visible = False Then
                FormMain.Visible = True
                FormMain.BringToFront()
            End If

            EnergyBalanced = False

            'Rest controls
            FormMain.CompanyText.Text = Nothing
            FormMain.ProjectNoText.Text = Nothing
            FormMain.ProjectDescText.Text = Nothing
            FormMain.EngineerText.Text = Nothing
            FormMain.ItemTagTextBox.Text = Nothing
            FormMain.RevTextBox.Text = Nothing
            FormMain.CommentsText.Text = Nothing
        End If
    End Sub

   

    ''' <summary>
    ''' These locals shadow the shared TC1, TC2, TH1 and TH2, which this handler leaves unchanged.
    ''' If the call fails, On Error Resume Next hides the failure, and then no chart appears and no
    ''' message is shown.
    ''' </summary>
    Private Sub ChartButton_Click(sender As System.Object, e As System.EventArgs) Handles ChartButton.Click

        On Error Resume Next

        Dim CoCurrent As Boolean
        Dim CounterCurrent As Boolean
        ' With neither option checked, both flags stay False.
        CoCurrent = False : CounterCurrent = False
        If CoCurrentOption.Checked = True Then CoCurrent = True : CounterCurrent = False
        ' This test runs last, so counter-current wins if both options read as checked.
        If CounterCurrentOption.Checked = True Then CoCurrent = False : CounterCurrent = True

        ' transfer variables to hexlib
        Dim TC1 As Double, TC2 As Double, TH1 As Double, TH2 As Double, ComponentC As String, ComponentH As String
        ' Each local starts at 0. Under Resume Next, a text that fails to convert leaves its local
        ' at 0, and the plot still runs with that value.
        TC1 = SpecForm.TC1Text.Text : TC2 = SpecForm.TC2Text.Text : TH1 = SpecForm.TH1Text.Text : TH2 = SpecForm.TH2Text.Text
        ComponentC = SpecForm.ComponentCText.Text
        ComponentH = SpecForm.ComponentHText.Text

        Dim Plotter As New hexlib.TemperatureCross.TemperatureCrossPlotter
        ' TemperatureUnit comes from shared state rather than from this form's controls.
        Plotter.PlotTemperatureCross(CoCurrent, CounterCurrent, TC1, TC2, TH1, TH2, ComponentC, ComponentH, TemperatureUnit)

    End Sub

End Class
