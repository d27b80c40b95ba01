' Drives the start form of a plate heat exchanger design tool: it picks SI or US units, writes the
' matching unit captions onto SpecForm and Spec2Form, and loads bundled example cases into all
' three forms. On load it restores the unit system and temperature scale from a two-line settings
' file and falls back to SI. It then clears the simulation folder when that folder holds several
' subfolders, and selects the first example. The unit choice lives in shared flags (SIUnits,
' USUnits, UnitIsKelvin, UnitIsCel, TemperatureUnit), which the option handlers, Command2_Click
' and setunits() all read and write. Every handler runs under On Error Resume Next, so a failing
' statement is skipped and the rest still runs.
Option Strict Off
Option Explicit On
Imports System.IO
Imports System.Diagnostics
Imports System.Windows.Forms

''' <summary>
''' Start form shown inside the main MDI window; it holds the unit option buttons, the examples list
''' and the button that opens the specification form.
''' </summary>
Friend Class FormMain
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Show-window modes accepted by the nShowCmd argument of ShellExecute.
    ''' </summary>
    Private Const SW_SHOWNORMAL As Integer = 1
    Private Const SW_SHOWMINIMIZED As Integer = 2
    Private Const SW_SHOWMAXIMIZED As Integer = 3
    ''' <summary>
    ''' Win32 ShellExecute through its ANSI entry point, with the window handle passed as a 32-bit
    ''' Integer.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

''' <summary>
''' Sets every unit caption for the chosen system, opens SpecForm, then starts a new case if the
''' selected example was built for the other unit system.
''' </summary>
Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        On Error Resume Next
        ' The warning does not return, so execution goes on with neither branch taken and still
        ' reaches setunits() and the example check.
        If SIUnits = False And USUnits = False Then
            MsgBox("Please select units of measurement", MsgBoxStyle.Critical)
        End If
		If SIUnits = True Then
			' Under SI the temperature scale follows TemperatureUnit: "'K" gives Kelvin captions
			' and any other value, including an empty one, gives Celsius.
			If TemperatureUnit = "'K" Then
                SpecForm.TempLabel.Text = "'K"
                SpecForm.Label4.Text = "'K"
                SpecForm.Label31.Text = "'K"
                SpecForm.Label32.Text = "'K"
                SpecForm.Label33.Text = "J/kg'K"
                SpecForm.Label41.Text = "J/kg'K"
                SpecForm.Label34.Text = "W/m'K"
                SpecForm.Label42.Text = "W/m'K"
                Spec2Form.Label17.Text = "W/m2'K"
                Spec2Form.Label24.Text = "W/m2'K"
                SpecForm.HFoulingUnitLabel.Text = "m2'K/W"
                SpecForm.CFoulingUnitLabel.Text = "m2'K/W"
                UnitIsCel = False
                UnitIsKelvin = True
            Else
                SpecForm.TempLabel.Text = "'C"
                SpecForm.Label4.Text = "'C"
                SpecForm.Label31.Text = "'C"
                SpecForm.Label32.Text = "'C"
                SpecForm.Label33.Text = "J/kg'C"
                SpecForm.Label41.Text = "J/kg'C"
                SpecForm.Label34.Text = "W/m'C"
                SpecForm.Label42.Text = "W/m'C"
                Spec2Form.Label17.Text = "W/m2'C"
                Spec2Form.Label24.Text = "W/m2'C"
                SpecForm.HFoulingUnitLabel.Text = "m2'C/W"
                SpecForm.CFoulingUnitLabel.Text = "m2'C/W"
                UnitIsCel = True
                UnitIsKelvin = False
		End If
        ' These flow, viscosity, density, pressure and geometry captions do not depend on the
        ' temperature scale, so they are set once for both SI cases.
        SpecForm.Label10.Text = "kg/hr"
        SpecForm.Label12.Text = "kg/hr"
        SpecForm.Label35.Text = "kg/m s"
        SpecForm.Label43.Text = "kg/m s"
        SpecForm.Label36.Text = "kg/m3"
        SpecForm.Label44.Text = "kg/m3"
        SpecForm.Label54.Text = "kPa"
        SpecForm.Label28.Text = "kPa"
        SpecForm.Label19.Text = "kg/m s"
        SpecForm.Label27.Text = "kg/m s"
        Spec2Form.AreaUnitLabel.Text = "m2"
        Spec2Form.VertPortLenUnitLabel.Text = "m"
        Spec2Form.HozPortWidthUnitLabel.Text = "m"
        Spec2Form.PlateThicknessUnitLabel.Text = "mm"
        Spec2Form.PlateMatThermalConductivityUnitLabel.Text = "W/m'K"
        Spec2Form.ChSpacingUnitLabel.Text = "mm"
        Spec2Form.PortDiaUnitLabel.Text = "mm"
        Spec2Form.CompPackLenUnitLabel.Text = "mm"
        SpecForm.Visible = True
        ' Command4 is shown only under SI; the US branch hides it.
        SpecForm.Command4.Visible = True
        Spec2Form.ChSpacingGuidelineLabel.Text = "Normally between 1.5 mm - 5 mm"
        SpecForm.DutyUnitLabel.Text = "kW"
	End If
	
	If USUnits = True Then
        SpecForm.TempLabel.Text = "'F"
        SpecForm.Label4.Text = "'F"
        SpecForm.Label31.Text = "'F"
        SpecForm.Label32.Text = "'F"
        SpecForm.Label10.Text = "lb/hr"
        SpecForm.Label12.Text = "lb/hr"
        SpecForm.Label33.Text = "Btu/lb'F"
        SpecForm.Label41.Text = "Btu/lb'F"
        SpecForm.Label34.Text = "Btu/ft hr'F"
        SpecForm.Label42.Text = "Btu/ft hr'F"
        SpecForm.Label35.Text = "lb/ft hr"
        SpecForm.Label43.Text = "lb/ft hr"
        SpecForm.Label36.Text = "lb/ft3"
        SpecForm.Label44.Text = "lb/ft3"
        SpecForm.HFoulingUnitLabel.Text = "hr ft2'F/Btu"
        SpecForm.CFoulingUnitLabel.Text = "hr ft2'F/Btu"
        SpecForm.Label54.Text = "psi"
        SpecForm.Label28.Text = "psi"
        SpecForm.Label19.Text = "lb/ft hr"
        SpecForm.Label27.Text = "lb/ft hr"
        Spec2Form.AreaUnitLabel.Text = "ft2"
        Spec2Form.VertPortLenUnitLabel.Text = "in"
        Spec2Form.HozPortWidthUnitLabel.Text = "in"
        Spec2Form.PlateThicknessUnitLabel.Text = "in"
        Spec2Form.PlateMatThermalConductivityUnitLabel.Text = "Btu/hr ft'F"
        Spec2Form.Label17.Text = "Btu/hr ft2'F"
        Spec2Form.Label24.Text = "Btu/hr ft2'F"
        Spec2Form.ChSpacingUnitLabel.Text = "in"
        Spec2Form.PortDiaUnitLabel.Text = "in"
        Spec2Form.CompPackLenUnitLabel.Text = "in"
        Spec2Form.ChSpacingGuidelineLabel.Text = "Normally between 0.06 in - 0.2 in"
        SpecForm.Visible = True
        SpecForm.Command4.Visible = False
        UnitIsCel = False
        UnitIsKelvin = False
        SpecForm.DutyUnitLabel.Text = "Btu/hr"
	End If
    ' setunits() runs after the captions and flags are set, so it sees the final UnitIsKelvin and
    ' UnitIsCel values.
    setunits()
    SpecForm.NextButton.BackColor = Color.Black
    SpecForm.NextButton.ForeColor = Color.White

    ' Example 1 holds SI data and Example 2 holds US data, so a mismatch such as US units with
    ' "Example 1 - SI Units" selected discards the loaded example through CreateNewCase().
    If USUnits = True And ExamplesComboBox.Text = "Example 1 - SI Units" Then
        CreateNewCase()
    End If

    If SIUnits = True And ExamplesComboBox.Text = "Example 2 - US Units" Then
        CreateNewCase()
    End If
End Sub

''' <summary>
''' CheckedChanged fires on both checking and unchecking, and this handler makes SI active in either
''' case; it always applies Kelvin captions, unlike Command2_Click, which consults TemperatureUnit.
''' </summary>
Private Sub SIUnitsOption_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SIUnitsOption.CheckedChanged
    On Error Resume Next
    SIUnits = True
    USUnits = False
    ' Here setunits() is called before the captions and UnitIsKelvin change, the reverse of the
    ' order in Command2_Click.
    setunits()
    ' Compact-pack length, channel spacing guideline, duty and Command4 are not touched here; only
    ' Command2_Click sets them.
    If SIUnits = True Then
        SpecForm.TempLabel.Text = "'K"
        SpecForm.Label4.Text = "'K"
        SpecForm.Label31.Text = "'K"
        SpecForm.Label32.Text = "'K"
        SpecForm.Label10.Text = "kg/hr"
        SpecForm.Label12.Text = "kg/hr"
        SpecForm.Label33.Text = "J/kg'K"
        SpecForm.Label41.Text = "J/kg'K"
        SpecForm.Label34.Text = "W/m'K"
        SpecForm.Label42.Text = "W/m'K"
        SpecForm.Label35.Text = "kg/m s"
        SpecForm.Label43.Text = "kg/m s"
        SpecForm.Label36.Text = "kg/m3"
        SpecForm.Label44.Text = "kg/m3"
        SpecForm.HFoulingUnitLabel.Text = "m2'K/W"
        SpecForm.CFoulingUnitLabel.Text = "m2'K/W"
        SpecForm.Label54.Text = "kPa"
        SpecForm.Label28.Text = "kPa"
        SpecForm.Label19.Text = "kg/m s"
        SpecForm.Label27.Text = "kg/m s"
        Spec2Form.AreaUnitLabel.Text = "m2"
        Spec2Form.VertPortLenUnitLabel.Text = "m"
        Spec2Form.HozPortWidthUnitLabel.Text = "m"
        Spec2Form.PlateThicknessUnitLabel.Text = "mm"
        Spec2Form.PlateMatThermalConductivityUnitLabel.Text = "W/m'K"
        Spec2Form.Label17.Text = "W/m2'K"
        Spec2Form.Label24.Text = "W/m2'K"
        Spec2Form.ChSpacingUnitLabel.Text = "mm"
        Spec2Form.PortDiaUnitLabel.Text = "mm"
        UnitIsCel = False
        UnitIsKelvin = True
    End If
End Sub

''' <summary>
''' Same pattern as the SI handler: it runs on any check-state change, makes US active and writes
''' the Fahrenheit and imperial captions.
''' </summary>
Private Sub USUnitsOption_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles USUnitsOption.CheckedChanged
    On Error Resume Next
    SIUnits = False
    USUnits = True
    setunits()
    If USUnits = True Then
        SpecForm.TempLabel.Text = "'F"
        SpecForm.Label4.Text = "'F"
        SpecForm.Label31.Text = "'F"
        SpecForm.Label32.Text = "'F"
        SpecForm.Label10.Text = "lb/hr"
        SpecForm.Label12.Text = "lb/hr"
        SpecForm.Label33.Text = "Btu/lb'F"
        SpecForm.Label41.Text = "Btu/lb'F"
        SpecForm.Label34.Text = "Btu/ft hr'F"
        SpecForm.Label42.Text = "Btu/ft hr'F"
        SpecForm.Label35.Text = "lb/ft hr"
        SpecForm.Label43.Text = "lb/ft hr"
        SpecForm.Label36.Text = "lb/ft3"
        SpecForm.Label44.Text = "lb/ft3"
        SpecForm.HFoulingUnitLabel.Text = "hr ft2'F/Btu"
        SpecForm.CFoulingUnitLabel.Text = "hr ft2'F/Btu"
        SpecForm.Label54.Text = "psi"
        SpecForm.Label28.Text = "psi"
        SpecForm.Label19.Text = "lb/ft hr"
        SpecForm.Label27.Text = "lb/ft hr"
        Spec2Form.AreaUnitLabel.Text = "ft2"
        Spec2Form.VertPortLenUnitLabel.Text = "in"
        Spec2Form.HozPortWidthUnitLabel.Text = "in"
        Spec2Form.PlateThicknessUnitLabel.Text = "in"
        Spec2Form.PlateMatThermalConductivityUnitLabel.Text = "Btu/hr ft'F"
        Spec2Form.Label17.Text = "Btu/hr ft2'F"
        Spec2Form.Label24.Text = "Btu/hr ft2'F"
        Spec2Form.ChSpacingUnitLabel.Text = "in"
        Spec2Form.PortDiaUnitLabel.Text = "in"
        ' US units clear both Kelvin and Celsius flags, so Fahrenheit is the state in which both
        ' are False.
        UnitIsCel = False
        UnitIsKelvin = False
    End If
End Sub

    ''' <summary>
    ''' Opens the link in the default browser; any failure to start it is ignored.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        On Error Resume Next
        Process.Start("http://www.contoso-tools.example")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        Process.Start("http://www.contoso-design.example")
    End Sub

    ''' <summary>
    ''' Restores saved unit settings, fills the version and title text, tidies the simulation folder
    ''' and selects the first example.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        ' set.dat holds the unit system ("SI" or "US") on its first line and the temperature unit
        ' ("'K", "'C" or "'F") on its second.
        If File.Exists(Application.StartupPath & "\set.dat") Then
            Dim f As StreamReader
            f = File.OpenText(Application.StartupPath & "\set.dat")
            unitsetting = f.ReadLine

            If unitsetting = "SI" Then
                SIUnits = True
                ' If this changes the check state, setting Checked raises the option handler,
                ' which writes the unit flags and captions while the file is still open.
                SIUnitsOption.Checked = True
            End If
            If unitsetting = "US" Then
                USUnits = True
                USUnitsOption.Checked = True
            End If

            ' The temperature line is read after the option handler may have run, so it wins: with
            ' "SI" then "'C", the handler sets UnitIsKelvin True and the branch below resets it to
            ' Celsius.
            TemperatureUnit = f.ReadLine

            If TemperatureUnit = "'K" Then
                UnitIsKelvin = True
                UnitIsCel = False
            ElseIf TemperatureUnit = "'C" Then
                UnitIsKelvin = False
                UnitIsCel = True
            ElseIf TemperatureUnit = "'F" Then
                UnitIsKelvin = False
                UnitIsCel = False
            End If


            f.Close()
        End If

        Dim ver As String
        ver = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
        Label1.Text = "Demo Version v " & ver
        ' Build and Revision are joined with no separator, so build 3 with revision 12 shows "Rev:
        ' 312", while the title below separates them with dots.
        Label11.Text = "Rev: " & My.Application.Info.Version.Build & My.Application.Info.Version.Revision
        Dim currentyear As String
        currentyear = Today.Year.ToString
        _Label3_1.Text = "Copyright © 2005-" & currentyear & " by John Doe" + ControlChars.NewLine & "MSc. BEng (Hons.) AMIChemE" + ControlChars.NewLine & "Contoso Design Tools"
        Me.Text = "Gasketed Plate Heat Exchanger Design (PHex) - Demo Version " & ver & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision

        ' If set.dat is missing or its first line is neither "SI" nor "US", SI becomes the
        ' default, though no option button is checked here.
        If SIUnits = False And USUnits = False Then
            SIUnits = True
            USUnits = False
        End If

        Dim direct As String = vbNullString
        Dim arr As Collections.ObjectModel.ReadOnlyCollection(Of String)
        arr = My.Computer.FileSystem.GetDirectories(Application.StartupPath & "\Sims\")
        ' Subfolders of Sims are deleted recursively only when there are two or more; zero or one
        ' subfolder is left in place.
        If arr.Count > 1 Then
            For Each direct In Directory.GetDirectories(Application.StartupPath & "\Sims\")
                Directory.Delete(direct, True)
            Next direct
        End If

        ' Selecting the SI example by its item text makes it the starting case.
        ExamplesComboBox.Text = "Example 1 - SI Units"
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        On Error Resume Next
        Process.Start("https://www.plate-design-tools.example")
    End Sub

    ''' <summary>
    ''' Loads the chosen example into this form and both specification forms from one saved file
    ''' under the saved folder.
    ''' </summary>
    Private Sub ExamplesComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ExamplesComboBox.SelectedIndexChanged
        On Error Resume Next
        If ExamplesComboBox.Text = "Example 1 - SI Units" Then
            ' FileIsLoading stays True across all three loads and is cleared afterwards, so code
            ' reading it can tell the controls are being restored from a file and not edited.
            FileIsLoading = True
            Load_form_DeSerialize(Me, Application.StartupPath & "\saved\SIUNITS-EX1", "SIUNITS-EX1")
            Load_form_DeSerialize(SpecForm, Application.StartupPath & "\saved\SIUNITS-EX1", "SIUNITS-EX1")
            Load_form_DeSerialize(Spec2Form, Application.StartupPath & "\saved\SIUNITS-EX1", "SIUNITS-EX1")
            FileIsLoading = False
        ElseIf ExamplesComboBox.Text = "Example 2 - US Units" Then
            FileIsLoading = True
            ' The US example is stored under the name USUNITS-EX1 even though the list shows it as
            ' Example 2.
            Load_form_DeSerialize(Me, Application.StartupPath & "\saved\USUNITS-EX1", "USUNITS-EX1")
            Load_form_DeSerialize(SpecForm, Application.StartupPath & "\saved\USUNITS-EX1", "USUNITS-EX1")
            Load_form_DeSerialize(Spec2Form, Application.StartupPath & "\saved\USUNITS-EX1", "USUNITS-EX1")
            FileIsLoading = False
        Else
            'Do nothing
        End If

        Dim ver As String
        ver = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
        Label1.Text = "Demo Version v " & ver
        Label11.Text = "Rev: " & My.Application.Info.Version.Build & My.Application.Info.Version.Revision
        Dim currentyear As String
        currentyear = Today.Year.ToString
        _Label3_1.Text = "Copyright © 2005-" & currentyear & " by John Doe" + ControlChars.NewLine & "MSc. BEng (Hons.) AMIChemE" + ControlChars.NewLine & "Contoso Design Tools"
        Me.Text = "Gasketed Plate Heat Exchanger Design (PHex) - Demo Version " & ver & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision

    End Sub
End Class
