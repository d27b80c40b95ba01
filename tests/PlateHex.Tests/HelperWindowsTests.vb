Imports PlateHex

''' <summary>The unit converter, the plate and material tables, settings and the help windows.</summary>
Public Class HelperWindowsTests
    ''' <summary>
    ''' Each test starts with no saved settings file and no stored database path, so Program.Start
    ''' opens in the default units; File.Delete raises no error when the file is not there.
    ''' </summary>
    Public Sub New()
        File.Delete(Path.Combine(Program.Folder, "set.dat"))
        File.Delete(Path.Combine(Program.Folder, "dblocation.txt"))
        Program.Start()
    End Sub

    <Fact>
    Public Sub ConverterTurnsOneFootIntoMetres()
        ' The converter opened from SpecForm's label must be visible. The expected 0.3048 (1 ft =
        ' 0.3048 m), shown to four places in the current culture, implies the value box opens
        ' holding 1.
        Ui.Run(Sub()
                   Ui.Click(Forms.SpecForm.UnitConverterLabel)
                   Dim converter As UnitConverter = Forms.UnitConverter
                   Assert.True(converter.Visible)
                   converter.FromComboBox.Text = "ft"
                   converter.ToComboBox.Text = "m"
                   Ui.Click(converter.ConvertButton)
                   Assert.Equal(FormatNumber(0.3048, 4), converter.ResultLabel.Text)
                   ' A value that is not a number must give exactly one message box and no
                   ' exception.
                   converter.ValueTextBox.Text = "one"
                   Ui.Click(converter.ConvertButton)
                   Assert.Equal("Please enter a number to convert", Ui.Messages.Single())
               End Sub)
    End Sub

    ''' <summary>
    ''' Each row converts one value and checks the shown text. Gauge to absolute adds atmospheric
    ''' pressure, so 0 kPag is 101.325 kPaa. 36 kg/m2.h divided by 3600 s is 0.01 kg/m2.s. One short
    ''' ton is 2000 lb, and one day is 1440 min. Mixed shows 0.01 in E notation but 2000 in fixed
    ''' form with four places.
    ''' </summary>
    <Theory>
    <InlineData("Pressure", "kPag", "kPaa", "0", "Fixed", "101.3250")>
    <InlineData("Mass Flux", "kg/m2.h", "kg/m2.s", "36", "Mixed", "1.00E-02")>
    <InlineData("Mass", "ton", "lb", "1", "Mixed", "2,000.0000")>
    <InlineData("Time", "d", "min", "1", "Scientific", "1.44E+03")>
    Public Sub ConverterScalesOffsetsAndFormats(ByVal quantity As String, ByVal source As String, ByVal target As String, ByVal value As String, ByVal style As String, ByVal shown As String)
        Ui.Run(Sub()
                   Dim converter As UnitConverter = Forms.UnitConverter
                   ' Shown directly rather than from SpecForm, so each row works on the default
                   ' instance this call creates.
                   converter.Show()
                   converter.QuantityComboBox.Text = quantity
                   converter.FromComboBox.Text = source
                   converter.ToComboBox.Text = target
                   converter.ValueTextBox.Text = value
                   ' The format radio button is found by name anywhere in the control tree, e.g.
                   ' "Mixed" finds MixedRadioButton.
                   Ui.Click(converter.Controls.Find(style & "RadioButton", True)(0))
                   Ui.Click(converter.ConvertButton)
                   ' Expected text is written with commas and mapped to the culture's group
                   ' separator, so 2,000.0000 also matches where digits are grouped with dots or
                   ' spaces.
                   Assert.Equal(shown.Replace(",", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator), converter.ResultLabel.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Prefixes are case-sensitive: k gives 1000 and u gives 1E-6, while K is unknown and returns 0
    ''' rather than raising, so callers must treat 0 as not found.
    ''' </summary>
    <Fact>
    Public Sub PrefixMultipliersAndUnknownPrefixes()
        Assert.Equal(1000.0, Get_Pref_Unit_Multiplier("k"))
        Assert.Equal(0.000001, Get_Pref_Unit_Multiplier("u"))
        Assert.Equal(0.0, Get_Pref_Unit_Multiplier("K"))
    End Sub

    ''' <summary>
    ''' Four makers are listed. Column headings carry the length unit in brackets and follow the
    ''' unit combo at once, from inch to mm, and the grid is still empty after the unit change.
    ''' </summary>
    <Fact>
    Public Sub ManufacturerPlatesListsMakersWithUnitHeadings()
        Ui.Run(Sub()
                   Ui.Click(Forms.Spec2Form.ManufacturerDBButton)
                   Dim makers As ManufacturerPlates = Forms.ManufacturerPlates
                   Assert.Equal(4, makers.ManufacturerComboBox.Items.Count)
                   Assert.Equal("Lv (inch)", makers.DataGridView1.Columns(6).HeaderText)
                   makers.LengthUnitComboBox.Text = "mm"
                   Assert.Equal("Lh (mm)", makers.DataGridView1.Columns(7).HeaderText)
                   Assert.Equal(0, makers.DataGridView1.Rows.Count)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each window's four lists behave as parallel columns of one table: setting an index in any
    ''' one list, the first here and the second below, moves the other three to the same index.
    ''' </summary>
    <Fact>
    Public Sub MaterialAndUdTablesSelectTheSameRowInEveryList()
        Ui.Run(Sub()
                   Ui.Click(Forms.Spec2Form.hFoulingButton)
                   Dim materials As MaterialThermalConductivity = Forms.MaterialThermalConductivity
                   materials.ListBox1.SelectedIndex = 3
                   Assert.Equal({3, 3, 3}, {materials.ListBox2.SelectedIndex, materials.ListBox3.SelectedIndex, materials.ListBox4.SelectedIndex})
                   Ui.Click(Forms.Spec2Form.UdButton)
                   Dim ud As UdDatabase = Forms.UdDatabase
                   ud.ListBox2.SelectedIndex = 5
                   Assert.Equal({5, 5, 5}, {ud.ListBox1.SelectedIndex, ud.ListBox3.SelectedIndex, ud.ListBox4.SelectedIndex})
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedSettingsOpenFormMainInThoseUnits()
        ' Settings survive a restart through set.dat; the Finally deletes it even on failure, so
        ' later tests in the same process do not open in US units.
        Try
            Ui.Run(Sub()
                       Ui.Click(Forms.SoftwareMainForm.SettingsMenuItem)
                       Ui.Click(Forms.SettingsForm.USUnitsRadioButton)
                       Forms.SettingsForm.PathTextBox.Text = "/opt/properties/db.exe"
                       Ui.Click(Forms.SettingsForm.Button1)
                       Ui.Click(Forms.SettingsForm.SaveButton)
                       Assert.Equal("Settings Saved!", Ui.Messages.Single())
                   End Sub)
            ' Restarting disposes and rebuilds every form, so the checks below can only pass if
            ' the units and path were read back from disk.
            Program.Start()
            Ui.Run(Sub()
                       Assert.True(Forms.FormMain.USUnitsOption.Checked)
                       Assert.True(USUnits)
                       ' The database window shows the saved path. After it is changed and both
                       ' buttons are pressed, the first line of dblocation.txt must hold the new
                       ' path, read once the UI work has finished.
                       Ui.Click(Forms.SoftwareMainForm.DatabaseMenuItem)
                       Assert.Equal("/opt/properties/db.exe", Forms.dbpath.PathTextBox.Text)
                       Forms.dbpath.PathTextBox.Text = "/opt/properties/new.exe"
                       Ui.Click(Forms.dbpath.Button1)
                       Ui.Click(Forms.dbpath.Button2)
                   End Sub)
            Assert.Equal("/opt/properties/new.exe", File.ReadAllLines(Path.Combine(Program.Folder, "dblocation.txt"))(0))
        Finally
            File.Delete(Path.Combine(Program.Folder, "set.dat"))
        End Try
    End Sub

    ''' <summary>
    ''' Save and Load each show the demo message once, in that order. The folder choice still works,
    ''' and after both clicks the older-file box is unchecked.
    ''' </summary>
    <Fact>
    Public Sub ProjectSaveAndLoadAreNotAvailableInTheDemo()
        Ui.Run(Sub()
                   Ui.Click(Forms.SoftwareMainForm.ProjectMenuItem)
                   Ui.Click(Forms.FormSave.SaveButton)
                   Ui.Click(Forms.FormSave.LoadButton)
                   Assert.Equal({"This feature is not available in Demo mode", "This feature is not available in Demo mode"}, Ui.Messages)
                   Ui.Click(Forms.FormSave.OlderFileCheckBox)
                   Ui.Click(Forms.FormSave.DefaultfolderRadioButton)
                   Assert.True(Forms.FormSave.DefaultfolderRadioButton.Checked)
                   Assert.False(Forms.FormSave.OlderFileCheckBox.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpWindowsOpenInsideTheMainForm()
        Ui.Run(Sub()
                   For Each item As ToolStripMenuItem In {Forms.SoftwareMainForm.PlateDimensionsMenuItem, Forms.SoftwareMainForm.AcknowledgementsMenuItem, Forms.SoftwareMainForm.AboutMenuItem}
                       Ui.Click(item)
                   Next
                   Assert.True(Forms.PlateDimensionsForm.Visible And Forms.AcknowledgementsForm.Visible)
                   Assert.Same(Forms.SoftwareMainForm, Forms.frmAbout.MdiParent)
                   Assert.Equal("Demo Version " & Forms.FormMain.GetType().Assembly.GetName().Version.ToString(), Forms.frmAbout.VersionLabel.Text)
                   Assert.StartsWith("Copyright © 2005-" & Today.Year, Forms.frmAbout.CopyrightLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub NewProjectClearsTheProjectHeader()
        ' Set before Run so the confirmation box is answered Yes when the timer closes it.
        Ui.Answer = DialogResult.Yes
        ' Held here so the disposed instance itself is checked; reading the My.Forms default
        ' instance again after disposal would create a new one.
        Dim help As AcknowledgementsForm = Nothing
        Ui.Run(Sub()
                   help = Forms.AcknowledgementsForm
                   help.Show()
                   Ui.Click(Forms.SoftwareMainForm.NewProjectMenuItem)
                   Assert.Equal("", Forms.FormMain.CompanyText.Text)
                   Assert.Equal("Are you sure you want to start a new project?", Ui.Messages.Single())
               End Sub)
        ' Starting a new project must dispose open helper windows as well as clearing the header.
        Assert.True(help.IsDisposed)
    End Sub
End Class
