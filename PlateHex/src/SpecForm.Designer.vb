<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class SpecForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' Set before the handle exists: under Mono, setting MdiParent in Load recreates the handle and the old window later crashes the program.
		Me.MdiParent = SoftwareMainForm
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents NextButton As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents CalcCPrCheck As System.Windows.Forms.CheckBox
    Public WithEvents Text17 As System.Windows.Forms.TextBox
    Public WithEvents IgnoreCviscCheck As System.Windows.Forms.CheckBox
    Public WithEvents PCMaxText As System.Windows.Forms.TextBox
    Public WithEvents FoulCText As System.Windows.Forms.TextBox
    Public WithEvents PrCText As System.Windows.Forms.TextBox
    Public WithEvents DenCText As System.Windows.Forms.TextBox
    Public WithEvents ViscCText As System.Windows.Forms.TextBox
    Public WithEvents KCText As System.Windows.Forms.TextBox
    Public WithEvents CpCText As System.Windows.Forms.TextBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents CFoulingUnitLabel As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents CalcHPrCheck As System.Windows.Forms.CheckBox
    Public WithEvents Text15 As System.Windows.Forms.TextBox
    Public WithEvents IgnoreHviscCheck As System.Windows.Forms.CheckBox
    Public WithEvents PHMaxText As System.Windows.Forms.TextBox
    Public WithEvents FoulHText As System.Windows.Forms.TextBox
    Public WithEvents PrHText As System.Windows.Forms.TextBox
    Public WithEvents DenHText As System.Windows.Forms.TextBox
    Public WithEvents ViscHText As System.Windows.Forms.TextBox
    Public WithEvents KHText As System.Windows.Forms.TextBox
    Public WithEvents CpHText As System.Windows.Forms.TextBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents HFoulingUnitLabel As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents CalcCMassFlowCheck As System.Windows.Forms.CheckBox
    Public WithEvents CalcCT2Check As System.Windows.Forms.CheckBox
    Public WithEvents CalcCT1Check As System.Windows.Forms.CheckBox
    Public WithEvents MassFlowCText As System.Windows.Forms.TextBox
    Public WithEvents TC2Text As System.Windows.Forms.TextBox
    Public WithEvents TC1Text As System.Windows.Forms.TextBox
    Public WithEvents ComponentCText As System.Windows.Forms.TextBox
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents CalcHMassFlowCheck As System.Windows.Forms.CheckBox
    Public WithEvents CalcHT2Check As System.Windows.Forms.CheckBox
    Public WithEvents CalcHT1Check As System.Windows.Forms.CheckBox
    Public WithEvents MassFlowHText As System.Windows.Forms.TextBox
    Public WithEvents TH2Text As System.Windows.Forms.TextBox
    Public WithEvents TH1Text As System.Windows.Forms.TextBox
    Public WithEvents ComponentHText As System.Windows.Forms.TextBox
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SpecForm))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.CalcCPrCheck = New System.Windows.Forms.CheckBox()
Me.CalcHPrCheck = New System.Windows.Forms.CheckBox()
Me.Command4 = New System.Windows.Forms.Button()
Me.hFoulingButton = New System.Windows.Forms.Button()
Me.CFoulingButton = New System.Windows.Forms.Button()
Me.AddColdtoDBButton = New System.Windows.Forms.Button()
Me.AddHottoDBButton = New System.Windows.Forms.Button()
Me.UnitConverterLabel = New System.Windows.Forms.Label()
Me.Command3 = New System.Windows.Forms.Button()
Me.NextButton = New System.Windows.Forms.Button()
Me.Command1 = New System.Windows.Forms.Button()
Me.Frame4 = New System.Windows.Forms.GroupBox()
Me.Frame6 = New System.Windows.Forms.GroupBox()
Me.Text17 = New System.Windows.Forms.TextBox()
Me.IgnoreCviscCheck = New System.Windows.Forms.CheckBox()
Me.PCMaxText = New System.Windows.Forms.TextBox()
Me.FoulCText = New System.Windows.Forms.TextBox()
Me.PrCText = New System.Windows.Forms.TextBox()
Me.DenCText = New System.Windows.Forms.TextBox()
Me.ViscCText = New System.Windows.Forms.TextBox()
Me.KCText = New System.Windows.Forms.TextBox()
Me.CpCText = New System.Windows.Forms.TextBox()
Me.Label27 = New System.Windows.Forms.Label()
Me.Label28 = New System.Windows.Forms.Label()
Me.Label20 = New System.Windows.Forms.Label()
Me.CFoulingUnitLabel = New System.Windows.Forms.Label()
Me.Label44 = New System.Windows.Forms.Label()
Me.Label43 = New System.Windows.Forms.Label()
Me.Label42 = New System.Windows.Forms.Label()
Me.Label41 = New System.Windows.Forms.Label()
Me.Label26 = New System.Windows.Forms.Label()
Me.Label25 = New System.Windows.Forms.Label()
Me.Label24 = New System.Windows.Forms.Label()
Me.Label23 = New System.Windows.Forms.Label()
Me.Label22 = New System.Windows.Forms.Label()
Me.Label21 = New System.Windows.Forms.Label()
Me.Frame5 = New System.Windows.Forms.GroupBox()
Me.Text15 = New System.Windows.Forms.TextBox()
Me.IgnoreHviscCheck = New System.Windows.Forms.CheckBox()
Me.PHMaxText = New System.Windows.Forms.TextBox()
Me.FoulHText = New System.Windows.Forms.TextBox()
Me.PrHText = New System.Windows.Forms.TextBox()
Me.DenHText = New System.Windows.Forms.TextBox()
Me.ViscHText = New System.Windows.Forms.TextBox()
Me.KHText = New System.Windows.Forms.TextBox()
Me.CpHText = New System.Windows.Forms.TextBox()
Me.Label19 = New System.Windows.Forms.Label()
Me.Label54 = New System.Windows.Forms.Label()
Me.Label52 = New System.Windows.Forms.Label()
Me.HFoulingUnitLabel = New System.Windows.Forms.Label()
Me.Label36 = New System.Windows.Forms.Label()
Me.Label35 = New System.Windows.Forms.Label()
Me.Label34 = New System.Windows.Forms.Label()
Me.Label33 = New System.Windows.Forms.Label()
Me.Label18 = New System.Windows.Forms.Label()
Me.Label17 = New System.Windows.Forms.Label()
Me.Label16 = New System.Windows.Forms.Label()
Me.Label15 = New System.Windows.Forms.Label()
Me.Label14 = New System.Windows.Forms.Label()
Me.Label13 = New System.Windows.Forms.Label()
Me.Frame1 = New System.Windows.Forms.GroupBox()
Me.Frame3 = New System.Windows.Forms.GroupBox()
Me.CalcCMassFlowCheck = New System.Windows.Forms.CheckBox()
Me.CalcCT2Check = New System.Windows.Forms.CheckBox()
Me.CalcCT1Check = New System.Windows.Forms.CheckBox()
Me.MassFlowCText = New System.Windows.Forms.TextBox()
Me.TC2Text = New System.Windows.Forms.TextBox()
Me.TC1Text = New System.Windows.Forms.TextBox()
Me.ComponentCText = New System.Windows.Forms.TextBox()
Me.Label32 = New System.Windows.Forms.Label()
Me.Label12 = New System.Windows.Forms.Label()
Me.Label11 = New System.Windows.Forms.Label()
Me.Label8 = New System.Windows.Forms.Label()
Me.Label7 = New System.Windows.Forms.Label()
Me.Label4 = New System.Windows.Forms.Label()
Me.Label2 = New System.Windows.Forms.Label()
Me.Frame2 = New System.Windows.Forms.GroupBox()
Me.TempLabel = New System.Windows.Forms.TextBox()
Me.CalcHMassFlowCheck = New System.Windows.Forms.CheckBox()
Me.CalcHT2Check = New System.Windows.Forms.CheckBox()
Me.CalcHT1Check = New System.Windows.Forms.CheckBox()
Me.MassFlowHText = New System.Windows.Forms.TextBox()
Me.TH2Text = New System.Windows.Forms.TextBox()
Me.TH1Text = New System.Windows.Forms.TextBox()
Me.ComponentHText = New System.Windows.Forms.TextBox()
Me.Label31 = New System.Windows.Forms.Label()
Me.Label10 = New System.Windows.Forms.Label()
Me.Label9 = New System.Windows.Forms.Label()
Me.Label6 = New System.Windows.Forms.Label()
Me.Label5 = New System.Windows.Forms.Label()
Me.Label1 = New System.Windows.Forms.Label()
Me.CalculateButton = New System.Windows.Forms.Button()
Me.GroupBox1 = New System.Windows.Forms.GroupBox()
Me.DutyUnitLabel = New System.Windows.Forms.Label()
Me.EnterQTextBox = New System.Windows.Forms.TextBox()
Me.EnterQRadioButton = New System.Windows.Forms.RadioButton()
Me.CalculateQRadioButton = New System.Windows.Forms.RadioButton()
Me.Label3 = New System.Windows.Forms.Label()
Me.Frame4.SuspendLayout()
Me.Frame6.SuspendLayout()
Me.Frame5.SuspendLayout()
Me.Frame1.SuspendLayout()
Me.Frame3.SuspendLayout()
Me.Frame2.SuspendLayout()
Me.GroupBox1.SuspendLayout()
Me.SuspendLayout()
'
'CalcCPrCheck
'
Me.CalcCPrCheck.AutoCheck = False
Me.CalcCPrCheck.BackColor = System.Drawing.Color.White
Me.CalcCPrCheck.Cursor = System.Windows.Forms.Cursors.Default
Me.CalcCPrCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.CalcCPrCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
Me.CalcCPrCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.CalcCPrCheck.Location = New System.Drawing.Point(214, 103)
Me.CalcCPrCheck.Name = "CalcCPrCheck"
Me.CalcCPrCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CalcCPrCheck.Size = New System.Drawing.Size(81, 19)
Me.CalcCPrCheck.TabIndex = 87
Me.CalcCPrCheck.Text = "Calculate"
Me.ToolTip1.SetToolTip(Me.CalcCPrCheck, "Check to Calculate")
Me.CalcCPrCheck.UseVisualStyleBackColor = False
'
'CalcHPrCheck
'
Me.CalcHPrCheck.AutoCheck = False
Me.CalcHPrCheck.BackColor = System.Drawing.Color.White
Me.CalcHPrCheck.Cursor = System.Windows.Forms.Cursors.Default
Me.CalcHPrCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.CalcHPrCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
Me.CalcHPrCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.CalcHPrCheck.Location = New System.Drawing.Point(208, 108)
Me.CalcHPrCheck.Name = "CalcHPrCheck"
Me.CalcHPrCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CalcHPrCheck.Size = New System.Drawing.Size(79, 17)
Me.CalcHPrCheck.TabIndex = 86
Me.CalcHPrCheck.Text = "Calculate"
Me.ToolTip1.SetToolTip(Me.CalcHPrCheck, "Check to Calculate")
Me.CalcHPrCheck.UseVisualStyleBackColor = False
'
'Command4
'
Me.Command4.BackColor = System.Drawing.SystemColors.Control
Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Command4.Location = New System.Drawing.Point(318, 72)
Me.Command4.Name = "Command4"
Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Command4.Size = New System.Drawing.Size(32, 29)
Me.Command4.TabIndex = 85
Me.Command4.Text = "T"
Me.ToolTip1.SetToolTip(Me.Command4, "Change Temperature unit")
Me.Command4.UseVisualStyleBackColor = False
Me.Command4.Visible = False
'
'hFoulingButton
'
Me.hFoulingButton.BackColor = System.Drawing.Color.Black
Me.hFoulingButton.ForeColor = System.Drawing.Color.White
Me.hFoulingButton.Location = New System.Drawing.Point(276, 127)
Me.hFoulingButton.Name = "hFoulingButton"
Me.hFoulingButton.Size = New System.Drawing.Size(21, 20)
Me.hFoulingButton.TabIndex = 87
Me.hFoulingButton.Text = "F"
Me.ToolTip1.SetToolTip(Me.hFoulingButton, "Open Fouling Factors Database")
Me.hFoulingButton.UseVisualStyleBackColor = False
'
'CFoulingButton
'
Me.CFoulingButton.BackColor = System.Drawing.Color.Black
Me.CFoulingButton.ForeColor = System.Drawing.Color.White
Me.CFoulingButton.Location = New System.Drawing.Point(277, 125)
Me.CFoulingButton.Name = "CFoulingButton"
Me.CFoulingButton.Size = New System.Drawing.Size(21, 20)
Me.CFoulingButton.TabIndex = 60
Me.CFoulingButton.Text = "F"
Me.ToolTip1.SetToolTip(Me.CFoulingButton, "Open Fouling Factors Database")
Me.CFoulingButton.UseVisualStyleBackColor = False
'
'AddColdtoDBButton
'
Me.AddColdtoDBButton.BackColor = System.Drawing.Color.Blue
Me.AddColdtoDBButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
Me.AddColdtoDBButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.AddColdtoDBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.AddColdtoDBButton.ForeColor = System.Drawing.Color.White
Me.AddColdtoDBButton.Location = New System.Drawing.Point(268, 0)
Me.AddColdtoDBButton.Name = "AddColdtoDBButton"
Me.AddColdtoDBButton.Size = New System.Drawing.Size(36, 34)
Me.AddColdtoDBButton.TabIndex = 88
Me.AddColdtoDBButton.Text = "+"
Me.ToolTip1.SetToolTip(Me.AddColdtoDBButton, "Load to User Database")
Me.AddColdtoDBButton.UseVisualStyleBackColor = False
'
'AddHottoDBButton
'
Me.AddHottoDBButton.BackColor = System.Drawing.Color.Red
Me.AddHottoDBButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
Me.AddHottoDBButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.AddHottoDBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.AddHottoDBButton.ForeColor = System.Drawing.Color.White
Me.AddHottoDBButton.Location = New System.Drawing.Point(268, 0)
Me.AddHottoDBButton.Name = "AddHottoDBButton"
Me.AddHottoDBButton.Size = New System.Drawing.Size(36, 34)
Me.AddHottoDBButton.TabIndex = 89
Me.AddHottoDBButton.Text = "+"
Me.ToolTip1.SetToolTip(Me.AddHottoDBButton, "Load to User Database")
Me.AddHottoDBButton.UseVisualStyleBackColor = False
'
'UnitConverterLabel
'
Me.UnitConverterLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.UnitConverterLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.UnitConverterLabel.Image = CType(resources.GetObject("UnitConverterLabel.Image"), System.Drawing.Image)
Me.UnitConverterLabel.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
Me.UnitConverterLabel.Location = New System.Drawing.Point(316, 79)
Me.UnitConverterLabel.Name = "UnitConverterLabel"
Me.UnitConverterLabel.Size = New System.Drawing.Size(34, 37)
Me.UnitConverterLabel.TabIndex = 86
Me.UnitConverterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
Me.ToolTip1.SetToolTip(Me.UnitConverterLabel, "Open Unit Converter")
'
'Command3
'
Me.Command3.BackColor = System.Drawing.SystemColors.Control
Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Command3.Location = New System.Drawing.Point(529, 460)
Me.Command3.Name = "Command3"
Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Command3.Size = New System.Drawing.Size(65, 25)
Me.Command3.TabIndex = 84
Me.Command3.Text = "Back"
Me.Command3.UseVisualStyleBackColor = False
'
'NextButton
'
Me.NextButton.BackColor = System.Drawing.SystemColors.Control
Me.NextButton.Cursor = System.Windows.Forms.Cursors.Default
Me.NextButton.ForeColor = System.Drawing.SystemColors.ControlText
Me.NextButton.Location = New System.Drawing.Point(605, 460)
Me.NextButton.Name = "NextButton"
Me.NextButton.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.NextButton.Size = New System.Drawing.Size(65, 25)
Me.NextButton.TabIndex = 59
Me.NextButton.Text = "Next"
Me.NextButton.UseVisualStyleBackColor = False
'
'Command1
'
Me.Command1.BackColor = System.Drawing.SystemColors.Control
Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Command1.Location = New System.Drawing.Point(399, 460)
Me.Command1.Name = "Command1"
Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Command1.Size = New System.Drawing.Size(65, 25)
Me.Command1.TabIndex = 58
Me.Command1.Text = "Clear"
Me.Command1.UseVisualStyleBackColor = False
'
'Frame4
'
Me.Frame4.BackColor = System.Drawing.Color.White
Me.Frame4.Controls.Add(Me.UnitConverterLabel)
Me.Frame4.Controls.Add(Me.Frame6)
Me.Frame4.Controls.Add(Me.Frame5)
Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Frame4.Location = New System.Drawing.Point(8, 194)
Me.Frame4.Name = "Frame4"
Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Frame4.Size = New System.Drawing.Size(671, 216)
Me.Frame4.TabIndex = 23
Me.Frame4.TabStop = False
Me.Frame4.Text = "Physical Properties"
'
'Frame6
'
Me.Frame6.BackColor = System.Drawing.Color.White
Me.Frame6.Controls.Add(Me.AddColdtoDBButton)
Me.Frame6.Controls.Add(Me.CFoulingButton)
Me.Frame6.Controls.Add(Me.CalcCPrCheck)
Me.Frame6.Controls.Add(Me.Text17)
Me.Frame6.Controls.Add(Me.IgnoreCviscCheck)
Me.Frame6.Controls.Add(Me.PCMaxText)
Me.Frame6.Controls.Add(Me.FoulCText)
Me.Frame6.Controls.Add(Me.PrCText)
Me.Frame6.Controls.Add(Me.DenCText)
Me.Frame6.Controls.Add(Me.ViscCText)
Me.Frame6.Controls.Add(Me.KCText)
Me.Frame6.Controls.Add(Me.CpCText)
Me.Frame6.Controls.Add(Me.Label27)
Me.Frame6.Controls.Add(Me.Label28)
Me.Frame6.Controls.Add(Me.Label20)
Me.Frame6.Controls.Add(Me.CFoulingUnitLabel)
Me.Frame6.Controls.Add(Me.Label44)
Me.Frame6.Controls.Add(Me.Label43)
Me.Frame6.Controls.Add(Me.Label42)
Me.Frame6.Controls.Add(Me.Label41)
Me.Frame6.Controls.Add(Me.Label26)
Me.Frame6.Controls.Add(Me.Label25)
Me.Frame6.Controls.Add(Me.Label24)
Me.Frame6.Controls.Add(Me.Label23)
Me.Frame6.Controls.Add(Me.Label22)
Me.Frame6.Controls.Add(Me.Label21)
Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
Me.Frame6.Location = New System.Drawing.Point(355, 16)
Me.Frame6.Name = "Frame6"
Me.Frame6.Padding = New System.Windows.Forms.Padding(0)
Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Frame6.Size = New System.Drawing.Size(304, 196)
Me.Frame6.TabIndex = 25
Me.Frame6.TabStop = False
'
'Text17
'
Me.Text17.AcceptsReturn = True
Me.Text17.BackColor = System.Drawing.SystemColors.Window
Me.Text17.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Text17.Enabled = False
Me.Text17.ForeColor = System.Drawing.SystemColors.WindowText
Me.Text17.Location = New System.Drawing.Point(149, 171)
Me.Text17.MaxLength = 0
Me.Text17.Name = "Text17"
Me.Text17.ReadOnly = True
Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Text17.Size = New System.Drawing.Size(55, 20)
Me.Text17.TabIndex = 82
Me.Text17.Text = "0"
Me.Text17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'IgnoreCviscCheck
'
Me.IgnoreCviscCheck.AutoCheck = False
Me.IgnoreCviscCheck.BackColor = System.Drawing.Color.White
Me.IgnoreCviscCheck.Checked = True
Me.IgnoreCviscCheck.CheckState = System.Windows.Forms.CheckState.Checked
Me.IgnoreCviscCheck.Cursor = System.Windows.Forms.Cursors.Default
Me.IgnoreCviscCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.IgnoreCviscCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.IgnoreCviscCheck.Location = New System.Drawing.Point(10, 172)
Me.IgnoreCviscCheck.Name = "IgnoreCviscCheck"
Me.IgnoreCviscCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.IgnoreCviscCheck.Size = New System.Drawing.Size(141, 17)
Me.IgnoreCviscCheck.TabIndex = 81
Me.IgnoreCviscCheck.Text = "Ignore Viscosity at wall"
Me.IgnoreCviscCheck.UseVisualStyleBackColor = False
'
'PCMaxText
'
Me.PCMaxText.AcceptsReturn = True
Me.PCMaxText.BackColor = System.Drawing.SystemColors.Window
Me.PCMaxText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.PCMaxText.ForeColor = System.Drawing.SystemColors.WindowText
Me.PCMaxText.Location = New System.Drawing.Point(149, 149)
Me.PCMaxText.MaxLength = 0
Me.PCMaxText.Name = "PCMaxText"
Me.PCMaxText.ReadOnly = True
Me.PCMaxText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.PCMaxText.Size = New System.Drawing.Size(55, 20)
Me.PCMaxText.TabIndex = 77
Me.PCMaxText.Text = "0"
Me.PCMaxText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'FoulCText
'
Me.FoulCText.AcceptsReturn = True
Me.FoulCText.BackColor = System.Drawing.SystemColors.Window
Me.FoulCText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.FoulCText.ForeColor = System.Drawing.SystemColors.WindowText
Me.FoulCText.Location = New System.Drawing.Point(149, 126)
Me.FoulCText.MaxLength = 0
Me.FoulCText.Name = "FoulCText"
Me.FoulCText.ReadOnly = True
Me.FoulCText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.FoulCText.Size = New System.Drawing.Size(55, 20)
Me.FoulCText.TabIndex = 57
Me.FoulCText.Text = "0"
Me.FoulCText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'PrCText
'
Me.PrCText.AcceptsReturn = True
Me.PrCText.BackColor = System.Drawing.SystemColors.Window
Me.PrCText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.PrCText.ForeColor = System.Drawing.SystemColors.WindowText
Me.PrCText.Location = New System.Drawing.Point(149, 103)
Me.PrCText.MaxLength = 0
Me.PrCText.Name = "PrCText"
Me.PrCText.ReadOnly = True
Me.PrCText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.PrCText.Size = New System.Drawing.Size(55, 20)
Me.PrCText.TabIndex = 56
Me.PrCText.Text = "0"
Me.PrCText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'DenCText
'
Me.DenCText.AcceptsReturn = True
Me.DenCText.BackColor = System.Drawing.SystemColors.Window
Me.DenCText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.DenCText.ForeColor = System.Drawing.SystemColors.WindowText
Me.DenCText.Location = New System.Drawing.Point(149, 80)
Me.DenCText.MaxLength = 0
Me.DenCText.Name = "DenCText"
Me.DenCText.ReadOnly = True
Me.DenCText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.DenCText.Size = New System.Drawing.Size(55, 20)
Me.DenCText.TabIndex = 55
Me.DenCText.Text = "0"
Me.DenCText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'ViscCText
'
Me.ViscCText.AcceptsReturn = True
Me.ViscCText.BackColor = System.Drawing.SystemColors.Window
Me.ViscCText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.ViscCText.ForeColor = System.Drawing.SystemColors.WindowText
Me.ViscCText.Location = New System.Drawing.Point(149, 57)
Me.ViscCText.MaxLength = 0
Me.ViscCText.Name = "ViscCText"
Me.ViscCText.ReadOnly = True
Me.ViscCText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ViscCText.Size = New System.Drawing.Size(55, 20)
Me.ViscCText.TabIndex = 54
Me.ViscCText.Text = "0"
Me.ViscCText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'KCText
'
Me.KCText.AcceptsReturn = True
Me.KCText.BackColor = System.Drawing.SystemColors.Window
Me.KCText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.KCText.ForeColor = System.Drawing.SystemColors.WindowText
Me.KCText.Location = New System.Drawing.Point(149, 34)
Me.KCText.MaxLength = 0
Me.KCText.Name = "KCText"
Me.KCText.ReadOnly = True
Me.KCText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.KCText.Size = New System.Drawing.Size(55, 20)
Me.KCText.TabIndex = 53
Me.KCText.Text = "0"
Me.KCText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'CpCText
'
Me.CpCText.AcceptsReturn = True
Me.CpCText.BackColor = System.Drawing.SystemColors.Window
Me.CpCText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.CpCText.ForeColor = System.Drawing.SystemColors.WindowText
Me.CpCText.Location = New System.Drawing.Point(149, 11)
Me.CpCText.MaxLength = 0
Me.CpCText.Name = "CpCText"
Me.CpCText.ReadOnly = True
Me.CpCText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CpCText.Size = New System.Drawing.Size(55, 20)
Me.CpCText.TabIndex = 52
Me.CpCText.Text = "0"
Me.CpCText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'Label27
'
Me.Label27.BackColor = System.Drawing.Color.White
Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label27.Location = New System.Drawing.Point(210, 174)
Me.Label27.Name = "Label27"
Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label27.Size = New System.Drawing.Size(57, 17)
Me.Label27.TabIndex = 83
Me.Label27.Text = "kg/m s"
'
'Label28
'
Me.Label28.BackColor = System.Drawing.Color.White
Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label28.Location = New System.Drawing.Point(211, 152)
Me.Label28.Name = "Label28"
Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label28.Size = New System.Drawing.Size(41, 17)
Me.Label28.TabIndex = 76
Me.Label28.Text = "kPa"
'
'Label20
'
Me.Label20.BackColor = System.Drawing.Color.White
Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label20.Location = New System.Drawing.Point(8, 152)
Me.Label20.Name = "Label20"
Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label20.Size = New System.Drawing.Size(130, 17)
Me.Label20.TabIndex = 75
Me.Label20.Text = "Maximum Pressure Drop"
'
'CFoulingUnitLabel
'
Me.CFoulingUnitLabel.BackColor = System.Drawing.Color.White
Me.CFoulingUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
Me.CFoulingUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
Me.CFoulingUnitLabel.Location = New System.Drawing.Point(211, 129)
Me.CFoulingUnitLabel.Name = "CFoulingUnitLabel"
Me.CFoulingUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CFoulingUnitLabel.Size = New System.Drawing.Size(84, 17)
Me.CFoulingUnitLabel.TabIndex = 69
Me.CFoulingUnitLabel.Text = "m2'K/W"
'
'Label44
'
Me.Label44.BackColor = System.Drawing.Color.White
Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label44.Location = New System.Drawing.Point(211, 83)
Me.Label44.Name = "Label44"
Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label44.Size = New System.Drawing.Size(49, 17)
Me.Label44.TabIndex = 68
Me.Label44.Text = "kg/m3"
'
'Label43
'
Me.Label43.BackColor = System.Drawing.Color.White
Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label43.Location = New System.Drawing.Point(210, 60)
Me.Label43.Name = "Label43"
Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label43.Size = New System.Drawing.Size(49, 17)
Me.Label43.TabIndex = 67
Me.Label43.Text = "kg/m s"
'
'Label42
'
Me.Label42.BackColor = System.Drawing.Color.White
Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label42.Location = New System.Drawing.Point(210, 37)
Me.Label42.Name = "Label42"
Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label42.Size = New System.Drawing.Size(85, 17)
Me.Label42.TabIndex = 66
Me.Label42.Text = "W/m'K"
'
'Label41
'
Me.Label41.BackColor = System.Drawing.Color.White
Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label41.Location = New System.Drawing.Point(210, 14)
Me.Label41.Name = "Label41"
Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label41.Size = New System.Drawing.Size(49, 17)
Me.Label41.TabIndex = 65
Me.Label41.Text = "J/kg'K"
'
'Label26
'
Me.Label26.BackColor = System.Drawing.Color.White
Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label26.Location = New System.Drawing.Point(8, 129)
Me.Label26.Name = "Label26"
Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label26.Size = New System.Drawing.Size(127, 17)
Me.Label26.TabIndex = 43
Me.Label26.Text = "Fouling Factor"
'
'Label25
'
Me.Label25.BackColor = System.Drawing.Color.White
Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label25.Location = New System.Drawing.Point(8, 106)
Me.Label25.Name = "Label25"
Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label25.Size = New System.Drawing.Size(110, 17)
Me.Label25.TabIndex = 42
Me.Label25.Text = "Prandtl Number"
'
'Label24
'
Me.Label24.BackColor = System.Drawing.Color.White
Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label24.Location = New System.Drawing.Point(8, 83)
Me.Label24.Name = "Label24"
Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label24.Size = New System.Drawing.Size(110, 17)
Me.Label24.TabIndex = 41
Me.Label24.Text = "Density"
'
'Label23
'
Me.Label23.BackColor = System.Drawing.Color.White
Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label23.Location = New System.Drawing.Point(8, 60)
Me.Label23.Name = "Label23"
Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label23.Size = New System.Drawing.Size(93, 17)
Me.Label23.TabIndex = 40
Me.Label23.Text = "Viscosity"
'
'Label22
'
Me.Label22.BackColor = System.Drawing.Color.White
Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label22.Location = New System.Drawing.Point(8, 37)
Me.Label22.Name = "Label22"
Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label22.Size = New System.Drawing.Size(127, 17)
Me.Label22.TabIndex = 39
Me.Label22.Text = "Thermal Conductivity"
'
'Label21
'
Me.Label21.BackColor = System.Drawing.Color.White
Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label21.Location = New System.Drawing.Point(8, 14)
Me.Label21.Name = "Label21"
Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label21.Size = New System.Drawing.Size(130, 17)
Me.Label21.TabIndex = 38
Me.Label21.Text = "Specific Heat Capacity"
'
'Frame5
'
Me.Frame5.BackColor = System.Drawing.Color.White
Me.Frame5.Controls.Add(Me.AddHottoDBButton)
Me.Frame5.Controls.Add(Me.hFoulingButton)
Me.Frame5.Controls.Add(Me.CalcHPrCheck)
Me.Frame5.Controls.Add(Me.Text15)
Me.Frame5.Controls.Add(Me.IgnoreHviscCheck)
Me.Frame5.Controls.Add(Me.PHMaxText)
Me.Frame5.Controls.Add(Me.FoulHText)
Me.Frame5.Controls.Add(Me.PrHText)
Me.Frame5.Controls.Add(Me.DenHText)
Me.Frame5.Controls.Add(Me.ViscHText)
Me.Frame5.Controls.Add(Me.KHText)
Me.Frame5.Controls.Add(Me.CpHText)
Me.Frame5.Controls.Add(Me.Label19)
Me.Frame5.Controls.Add(Me.Label54)
Me.Frame5.Controls.Add(Me.Label52)
Me.Frame5.Controls.Add(Me.HFoulingUnitLabel)
Me.Frame5.Controls.Add(Me.Label36)
Me.Frame5.Controls.Add(Me.Label35)
Me.Frame5.Controls.Add(Me.Label34)
Me.Frame5.Controls.Add(Me.Label33)
Me.Frame5.Controls.Add(Me.Label18)
Me.Frame5.Controls.Add(Me.Label17)
Me.Frame5.Controls.Add(Me.Label16)
Me.Frame5.Controls.Add(Me.Label15)
Me.Frame5.Controls.Add(Me.Label14)
Me.Frame5.Controls.Add(Me.Label13)
Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
Me.Frame5.Location = New System.Drawing.Point(9, 14)
Me.Frame5.Name = "Frame5"
Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Frame5.Size = New System.Drawing.Size(304, 196)
Me.Frame5.TabIndex = 24
Me.Frame5.TabStop = False
'
'Text15
'
Me.Text15.AcceptsReturn = True
Me.Text15.BackColor = System.Drawing.SystemColors.Window
Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Text15.Enabled = False
Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
Me.Text15.Location = New System.Drawing.Point(147, 173)
Me.Text15.MaxLength = 0
Me.Text15.Name = "Text15"
Me.Text15.ReadOnly = True
Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Text15.Size = New System.Drawing.Size(55, 20)
Me.Text15.TabIndex = 79
Me.Text15.Text = "0"
Me.Text15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'IgnoreHviscCheck
'
Me.IgnoreHviscCheck.AutoCheck = False
Me.IgnoreHviscCheck.BackColor = System.Drawing.Color.White
Me.IgnoreHviscCheck.Checked = True
Me.IgnoreHviscCheck.CheckState = System.Windows.Forms.CheckState.Checked
Me.IgnoreHviscCheck.Cursor = System.Windows.Forms.Cursors.Default
Me.IgnoreHviscCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.IgnoreHviscCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.IgnoreHviscCheck.Location = New System.Drawing.Point(9, 173)
Me.IgnoreHviscCheck.Name = "IgnoreHviscCheck"
Me.IgnoreHviscCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.IgnoreHviscCheck.Size = New System.Drawing.Size(144, 17)
Me.IgnoreHviscCheck.TabIndex = 78
Me.IgnoreHviscCheck.Text = "Ignore Viscosity at wall"
Me.IgnoreHviscCheck.UseVisualStyleBackColor = False
'
'PHMaxText
'
Me.PHMaxText.AcceptsReturn = True
Me.PHMaxText.BackColor = System.Drawing.SystemColors.Window
Me.PHMaxText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.PHMaxText.ForeColor = System.Drawing.SystemColors.WindowText
Me.PHMaxText.Location = New System.Drawing.Point(147, 151)
Me.PHMaxText.MaxLength = 0
Me.PHMaxText.Name = "PHMaxText"
Me.PHMaxText.ReadOnly = True
Me.PHMaxText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.PHMaxText.Size = New System.Drawing.Size(55, 20)
Me.PHMaxText.TabIndex = 72
Me.PHMaxText.Text = "0"
Me.PHMaxText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'FoulHText
'
Me.FoulHText.AcceptsReturn = True
Me.FoulHText.BackColor = System.Drawing.SystemColors.Window
Me.FoulHText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.FoulHText.ForeColor = System.Drawing.SystemColors.WindowText
Me.FoulHText.Location = New System.Drawing.Point(147, 128)
Me.FoulHText.MaxLength = 0
Me.FoulHText.Name = "FoulHText"
Me.FoulHText.ReadOnly = True
Me.FoulHText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.FoulHText.Size = New System.Drawing.Size(55, 20)
Me.FoulHText.TabIndex = 49
Me.FoulHText.Text = "0"
Me.FoulHText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'PrHText
'
Me.PrHText.AcceptsReturn = True
Me.PrHText.BackColor = System.Drawing.SystemColors.Window
Me.PrHText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.PrHText.ForeColor = System.Drawing.SystemColors.WindowText
Me.PrHText.Location = New System.Drawing.Point(147, 105)
Me.PrHText.MaxLength = 0
Me.PrHText.Name = "PrHText"
Me.PrHText.ReadOnly = True
Me.PrHText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.PrHText.Size = New System.Drawing.Size(55, 20)
Me.PrHText.TabIndex = 48
Me.PrHText.Text = "0"
Me.PrHText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'DenHText
'
Me.DenHText.AcceptsReturn = True
Me.DenHText.BackColor = System.Drawing.SystemColors.Window
Me.DenHText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.DenHText.ForeColor = System.Drawing.SystemColors.WindowText
Me.DenHText.Location = New System.Drawing.Point(147, 82)
Me.DenHText.MaxLength = 0
Me.DenHText.Name = "DenHText"
Me.DenHText.ReadOnly = True
Me.DenHText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.DenHText.Size = New System.Drawing.Size(55, 20)
Me.DenHText.TabIndex = 47
Me.DenHText.Text = "0"
Me.DenHText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'ViscHText
'
Me.ViscHText.AcceptsReturn = True
Me.ViscHText.BackColor = System.Drawing.SystemColors.Window
Me.ViscHText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.ViscHText.ForeColor = System.Drawing.SystemColors.WindowText
Me.ViscHText.Location = New System.Drawing.Point(147, 59)
Me.ViscHText.MaxLength = 0
Me.ViscHText.Name = "ViscHText"
Me.ViscHText.ReadOnly = True
Me.ViscHText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ViscHText.Size = New System.Drawing.Size(55, 20)
Me.ViscHText.TabIndex = 46
Me.ViscHText.Text = "0"
Me.ViscHText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'KHText
'
Me.KHText.AcceptsReturn = True
Me.KHText.BackColor = System.Drawing.SystemColors.Window
Me.KHText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.KHText.ForeColor = System.Drawing.SystemColors.WindowText
Me.KHText.Location = New System.Drawing.Point(147, 36)
Me.KHText.MaxLength = 0
Me.KHText.Name = "KHText"
Me.KHText.ReadOnly = True
Me.KHText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.KHText.Size = New System.Drawing.Size(55, 20)
Me.KHText.TabIndex = 45
Me.KHText.Text = "0"
Me.KHText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'CpHText
'
Me.CpHText.AcceptsReturn = True
Me.CpHText.BackColor = System.Drawing.SystemColors.Window
Me.CpHText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.CpHText.ForeColor = System.Drawing.SystemColors.WindowText
Me.CpHText.Location = New System.Drawing.Point(147, 13)
Me.CpHText.MaxLength = 0
Me.CpHText.Name = "CpHText"
Me.CpHText.ReadOnly = True
Me.CpHText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CpHText.Size = New System.Drawing.Size(55, 20)
Me.CpHText.TabIndex = 44
Me.CpHText.Text = "0"
Me.CpHText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'Label19
'
Me.Label19.BackColor = System.Drawing.Color.White
Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label19.Location = New System.Drawing.Point(208, 176)
Me.Label19.Name = "Label19"
Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label19.Size = New System.Drawing.Size(66, 17)
Me.Label19.TabIndex = 80
Me.Label19.Text = "kg/m s"
'
'Label54
'
Me.Label54.BackColor = System.Drawing.Color.White
Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label54.Location = New System.Drawing.Point(208, 154)
Me.Label54.Name = "Label54"
Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label54.Size = New System.Drawing.Size(41, 17)
Me.Label54.TabIndex = 74
Me.Label54.Text = "kPa"
'
'Label52
'
Me.Label52.BackColor = System.Drawing.Color.White
Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label52.Location = New System.Drawing.Point(6, 154)
Me.Label52.Name = "Label52"
Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label52.Size = New System.Drawing.Size(138, 17)
Me.Label52.TabIndex = 73
Me.Label52.Text = "Maximum Pressure Drop"
'
'HFoulingUnitLabel
'
Me.HFoulingUnitLabel.BackColor = System.Drawing.Color.White
Me.HFoulingUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
Me.HFoulingUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
Me.HFoulingUnitLabel.Location = New System.Drawing.Point(209, 131)
Me.HFoulingUnitLabel.Name = "HFoulingUnitLabel"
Me.HFoulingUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.HFoulingUnitLabel.Size = New System.Drawing.Size(92, 17)
Me.HFoulingUnitLabel.TabIndex = 64
Me.HFoulingUnitLabel.Text = "m2'K/W"
'
'Label36
'
Me.Label36.BackColor = System.Drawing.Color.White
Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label36.Location = New System.Drawing.Point(209, 85)
Me.Label36.Name = "Label36"
Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label36.Size = New System.Drawing.Size(49, 17)
Me.Label36.TabIndex = 63
Me.Label36.Text = "kg/m3"
'
'Label35
'
Me.Label35.BackColor = System.Drawing.Color.White
Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label35.Location = New System.Drawing.Point(208, 62)
Me.Label35.Name = "Label35"
Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label35.Size = New System.Drawing.Size(49, 17)
Me.Label35.TabIndex = 62
Me.Label35.Text = "kg/m s"
'
'Label34
'
Me.Label34.BackColor = System.Drawing.Color.White
Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label34.Location = New System.Drawing.Point(209, 39)
Me.Label34.Name = "Label34"
Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label34.Size = New System.Drawing.Size(79, 17)
Me.Label34.TabIndex = 61
Me.Label34.Text = "W/m'K"
'
'Label33
'
Me.Label33.BackColor = System.Drawing.Color.White
Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label33.Location = New System.Drawing.Point(208, 16)
Me.Label33.Name = "Label33"
Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label33.Size = New System.Drawing.Size(49, 17)
Me.Label33.TabIndex = 60
Me.Label33.Text = "J/kg'K"
'
'Label18
'
Me.Label18.BackColor = System.Drawing.Color.White
Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label18.Location = New System.Drawing.Point(6, 131)
Me.Label18.Name = "Label18"
Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label18.Size = New System.Drawing.Size(113, 17)
Me.Label18.TabIndex = 31
Me.Label18.Text = "Fouling Factor"
'
'Label17
'
Me.Label17.BackColor = System.Drawing.Color.White
Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label17.Location = New System.Drawing.Point(6, 108)
Me.Label17.Name = "Label17"
Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label17.Size = New System.Drawing.Size(130, 17)
Me.Label17.TabIndex = 30
Me.Label17.Text = "Prandtl Number"
'
'Label16
'
Me.Label16.BackColor = System.Drawing.Color.White
Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label16.Location = New System.Drawing.Point(6, 85)
Me.Label16.Name = "Label16"
Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label16.Size = New System.Drawing.Size(104, 17)
Me.Label16.TabIndex = 29
Me.Label16.Text = "Density"
'
'Label15
'
Me.Label15.BackColor = System.Drawing.Color.White
Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label15.Location = New System.Drawing.Point(6, 62)
Me.Label15.Name = "Label15"
Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label15.Size = New System.Drawing.Size(81, 17)
Me.Label15.TabIndex = 28
Me.Label15.Text = "Viscosity"
'
'Label14
'
Me.Label14.BackColor = System.Drawing.Color.White
Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label14.Location = New System.Drawing.Point(6, 39)
Me.Label14.Name = "Label14"
Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label14.Size = New System.Drawing.Size(130, 17)
Me.Label14.TabIndex = 27
Me.Label14.Text = "Thermal Conductivity"
'
'Label13
'
Me.Label13.BackColor = System.Drawing.Color.White
Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label13.Location = New System.Drawing.Point(6, 16)
Me.Label13.Name = "Label13"
Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label13.Size = New System.Drawing.Size(138, 17)
Me.Label13.TabIndex = 26
Me.Label13.Text = "Specific Heat Capacity"
'
'Frame1
'
Me.Frame1.BackColor = System.Drawing.Color.White
Me.Frame1.Controls.Add(Me.Command4)
Me.Frame1.Controls.Add(Me.Frame3)
Me.Frame1.Controls.Add(Me.Frame2)
Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Frame1.Location = New System.Drawing.Point(8, 33)
Me.Frame1.Name = "Frame1"
Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Frame1.Size = New System.Drawing.Size(670, 155)
Me.Frame1.TabIndex = 0
Me.Frame1.TabStop = False
Me.Frame1.Text = "Specification"
'
'Frame3
'
Me.Frame3.BackColor = System.Drawing.Color.White
Me.Frame3.Controls.Add(Me.CalcCMassFlowCheck)
Me.Frame3.Controls.Add(Me.CalcCT2Check)
Me.Frame3.Controls.Add(Me.CalcCT1Check)
Me.Frame3.Controls.Add(Me.MassFlowCText)
Me.Frame3.Controls.Add(Me.TC2Text)
Me.Frame3.Controls.Add(Me.TC1Text)
Me.Frame3.Controls.Add(Me.ComponentCText)
Me.Frame3.Controls.Add(Me.Label32)
Me.Frame3.Controls.Add(Me.Label12)
Me.Frame3.Controls.Add(Me.Label11)
Me.Frame3.Controls.Add(Me.Label8)
Me.Frame3.Controls.Add(Me.Label7)
Me.Frame3.Controls.Add(Me.Label4)
Me.Frame3.Controls.Add(Me.Label2)
Me.Frame3.ForeColor = System.Drawing.Color.Blue
Me.Frame3.Location = New System.Drawing.Point(354, 16)
Me.Frame3.Name = "Frame3"
Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Frame3.Size = New System.Drawing.Size(304, 132)
Me.Frame3.TabIndex = 2
Me.Frame3.TabStop = False
Me.Frame3.Text = "Cold Side"
'
'CalcCMassFlowCheck
'
Me.CalcCMassFlowCheck.AutoCheck = False
Me.CalcCMassFlowCheck.BackColor = System.Drawing.Color.White
Me.CalcCMassFlowCheck.Cursor = System.Windows.Forms.Cursors.Default
Me.CalcCMassFlowCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.CalcCMassFlowCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.CalcCMassFlowCheck.Location = New System.Drawing.Point(227, 94)
Me.CalcCMassFlowCheck.Name = "CalcCMassFlowCheck"
Me.CalcCMassFlowCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CalcCMassFlowCheck.Size = New System.Drawing.Size(73, 25)
Me.CalcCMassFlowCheck.TabIndex = 37
Me.CalcCMassFlowCheck.Text = "Calculate"
Me.CalcCMassFlowCheck.UseVisualStyleBackColor = False
'
'CalcCT2Check
'
Me.CalcCT2Check.AutoCheck = False
Me.CalcCT2Check.BackColor = System.Drawing.Color.White
Me.CalcCT2Check.Cursor = System.Windows.Forms.Cursors.Default
Me.CalcCT2Check.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.CalcCT2Check.ForeColor = System.Drawing.SystemColors.WindowText
Me.CalcCT2Check.Location = New System.Drawing.Point(228, 71)
Me.CalcCT2Check.Name = "CalcCT2Check"
Me.CalcCT2Check.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CalcCT2Check.Size = New System.Drawing.Size(71, 25)
Me.CalcCT2Check.TabIndex = 35
Me.CalcCT2Check.Text = "Calculate"
Me.CalcCT2Check.UseVisualStyleBackColor = False
'
'CalcCT1Check
'
Me.CalcCT1Check.AutoCheck = False
Me.CalcCT1Check.BackColor = System.Drawing.Color.White
Me.CalcCT1Check.Cursor = System.Windows.Forms.Cursors.Default
Me.CalcCT1Check.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.CalcCT1Check.ForeColor = System.Drawing.SystemColors.WindowText
Me.CalcCT1Check.Location = New System.Drawing.Point(112, 72)
Me.CalcCT1Check.Name = "CalcCT1Check"
Me.CalcCT1Check.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CalcCT1Check.Size = New System.Drawing.Size(86, 23)
Me.CalcCT1Check.TabIndex = 34
Me.CalcCT1Check.Text = "Calculate"
Me.CalcCT1Check.UseVisualStyleBackColor = False
'
'MassFlowCText
'
Me.MassFlowCText.AcceptsReturn = True
Me.MassFlowCText.BackColor = System.Drawing.SystemColors.Window
Me.MassFlowCText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.MassFlowCText.ForeColor = System.Drawing.SystemColors.WindowText
Me.MassFlowCText.Location = New System.Drawing.Point(112, 98)
Me.MassFlowCText.MaxLength = 0
Me.MassFlowCText.Name = "MassFlowCText"
Me.MassFlowCText.ReadOnly = True
Me.MassFlowCText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.MassFlowCText.Size = New System.Drawing.Size(57, 20)
Me.MassFlowCText.TabIndex = 22
Me.MassFlowCText.Text = "0"
Me.MassFlowCText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'TC2Text
'
Me.TC2Text.AcceptsReturn = True
Me.TC2Text.BackColor = System.Drawing.SystemColors.Window
Me.TC2Text.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TC2Text.ForeColor = System.Drawing.SystemColors.WindowText
Me.TC2Text.Location = New System.Drawing.Point(228, 48)
Me.TC2Text.MaxLength = 0
Me.TC2Text.Name = "TC2Text"
Me.TC2Text.ReadOnly = True
Me.TC2Text.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TC2Text.Size = New System.Drawing.Size(40, 20)
Me.TC2Text.TabIndex = 16
Me.TC2Text.Text = "0"
Me.TC2Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'TC1Text
'
Me.TC1Text.AcceptsReturn = True
Me.TC1Text.BackColor = System.Drawing.SystemColors.Window
Me.TC1Text.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TC1Text.ForeColor = System.Drawing.SystemColors.WindowText
Me.TC1Text.Location = New System.Drawing.Point(112, 48)
Me.TC1Text.MaxLength = 0
Me.TC1Text.Name = "TC1Text"
Me.TC1Text.ReadOnly = True
Me.TC1Text.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TC1Text.Size = New System.Drawing.Size(40, 20)
Me.TC1Text.TabIndex = 14
Me.TC1Text.Text = "0"
Me.TC1Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'ComponentCText
'
Me.ComponentCText.AcceptsReturn = True
Me.ComponentCText.BackColor = System.Drawing.SystemColors.Window
Me.ComponentCText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.ComponentCText.ForeColor = System.Drawing.SystemColors.WindowText
Me.ComponentCText.Location = New System.Drawing.Point(112, 22)
Me.ComponentCText.MaxLength = 0
Me.ComponentCText.Name = "ComponentCText"
Me.ComponentCText.ReadOnly = True
Me.ComponentCText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ComponentCText.Size = New System.Drawing.Size(160, 20)
Me.ComponentCText.TabIndex = 5
Me.ComponentCText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'Label32
'
Me.Label32.BackColor = System.Drawing.Color.White
Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label32.Location = New System.Drawing.Point(266, 51)
Me.Label32.Name = "Label32"
Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label32.Size = New System.Drawing.Size(32, 17)
Me.Label32.TabIndex = 51
Me.Label32.Text = "'K"
'
'Label12
'
Me.Label12.BackColor = System.Drawing.Color.White
Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label12.Location = New System.Drawing.Point(173, 100)
Me.Label12.Name = "Label12"
Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label12.Size = New System.Drawing.Size(46, 17)
Me.Label12.TabIndex = 21
Me.Label12.Text = "kg/hr"
'
'Label11
'
Me.Label11.BackColor = System.Drawing.Color.White
Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label11.Location = New System.Drawing.Point(8, 100)
Me.Label11.Name = "Label11"
Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label11.Size = New System.Drawing.Size(73, 17)
Me.Label11.TabIndex = 20
Me.Label11.Text = "Flow rate"
'
'Label8
'
Me.Label8.BackColor = System.Drawing.Color.White
Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label8.Location = New System.Drawing.Point(189, 51)
Me.Label8.Name = "Label8"
Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label8.Size = New System.Drawing.Size(25, 17)
Me.Label8.TabIndex = 15
Me.Label8.Text = "To"
'
'Label7
'
Me.Label7.BackColor = System.Drawing.Color.White
Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label7.Location = New System.Drawing.Point(8, 51)
Me.Label7.Name = "Label7"
Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label7.Size = New System.Drawing.Size(111, 17)
Me.Label7.TabIndex = 13
Me.Label7.Text = "Temperature - From"
'
'Label4
'
Me.Label4.BackColor = System.Drawing.Color.White
Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label4.Location = New System.Drawing.Point(158, 51)
Me.Label4.Name = "Label4"
Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label4.Size = New System.Drawing.Size(25, 17)
Me.Label4.TabIndex = 8
Me.Label4.Text = "'K"
'
'Label2
'
Me.Label2.BackColor = System.Drawing.Color.White
Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label2.Location = New System.Drawing.Point(8, 24)
Me.Label2.Name = "Label2"
Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label2.Size = New System.Drawing.Size(98, 17)
Me.Label2.TabIndex = 6
Me.Label2.Text = "Component Name"
'
'Frame2
'
Me.Frame2.BackColor = System.Drawing.Color.White
Me.Frame2.Controls.Add(Me.TempLabel)
Me.Frame2.Controls.Add(Me.CalcHMassFlowCheck)
Me.Frame2.Controls.Add(Me.CalcHT2Check)
Me.Frame2.Controls.Add(Me.CalcHT1Check)
Me.Frame2.Controls.Add(Me.MassFlowHText)
Me.Frame2.Controls.Add(Me.TH2Text)
Me.Frame2.Controls.Add(Me.TH1Text)
Me.Frame2.Controls.Add(Me.ComponentHText)
Me.Frame2.Controls.Add(Me.Label31)
Me.Frame2.Controls.Add(Me.Label10)
Me.Frame2.Controls.Add(Me.Label9)
Me.Frame2.Controls.Add(Me.Label6)
Me.Frame2.Controls.Add(Me.Label5)
Me.Frame2.Controls.Add(Me.Label1)
Me.Frame2.ForeColor = System.Drawing.Color.Red
Me.Frame2.Location = New System.Drawing.Point(8, 16)
Me.Frame2.Name = "Frame2"
Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Frame2.Size = New System.Drawing.Size(304, 132)
Me.Frame2.TabIndex = 1
Me.Frame2.TabStop = False
Me.Frame2.Text = "Hot Side"
'
'TempLabel
'
Me.TempLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
Me.TempLabel.Location = New System.Drawing.Point(156, 51)
Me.TempLabel.Name = "TempLabel"
Me.TempLabel.Size = New System.Drawing.Size(20, 13)
Me.TempLabel.TabIndex = 86
Me.TempLabel.Text = "'K"
Me.TempLabel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'CalcHMassFlowCheck
'
Me.CalcHMassFlowCheck.AutoCheck = False
Me.CalcHMassFlowCheck.BackColor = System.Drawing.Color.Transparent
Me.CalcHMassFlowCheck.Cursor = System.Windows.Forms.Cursors.Default
Me.CalcHMassFlowCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.CalcHMassFlowCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.CalcHMassFlowCheck.Location = New System.Drawing.Point(224, 99)
Me.CalcHMassFlowCheck.Name = "CalcHMassFlowCheck"
Me.CalcHMassFlowCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CalcHMassFlowCheck.Size = New System.Drawing.Size(73, 19)
Me.CalcHMassFlowCheck.TabIndex = 36
Me.CalcHMassFlowCheck.Text = "Calculate"
Me.CalcHMassFlowCheck.UseVisualStyleBackColor = False
'
'CalcHT2Check
'
Me.CalcHT2Check.AutoCheck = False
Me.CalcHT2Check.BackColor = System.Drawing.Color.Transparent
Me.CalcHT2Check.Cursor = System.Windows.Forms.Cursors.Default
Me.CalcHT2Check.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.CalcHT2Check.ForeColor = System.Drawing.SystemColors.WindowText
Me.CalcHT2Check.Location = New System.Drawing.Point(224, 73)
Me.CalcHT2Check.Name = "CalcHT2Check"
Me.CalcHT2Check.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CalcHT2Check.Size = New System.Drawing.Size(71, 21)
Me.CalcHT2Check.TabIndex = 33
Me.CalcHT2Check.Text = "Calculate"
Me.CalcHT2Check.UseVisualStyleBackColor = False
'
'CalcHT1Check
'
Me.CalcHT1Check.AutoCheck = False
Me.CalcHT1Check.BackColor = System.Drawing.Color.Transparent
Me.CalcHT1Check.Cursor = System.Windows.Forms.Cursors.Default
Me.CalcHT1Check.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.CalcHT1Check.ForeColor = System.Drawing.SystemColors.WindowText
Me.CalcHT1Check.Location = New System.Drawing.Point(112, 70)
Me.CalcHT1Check.Name = "CalcHT1Check"
Me.CalcHT1Check.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CalcHT1Check.Size = New System.Drawing.Size(74, 27)
Me.CalcHT1Check.TabIndex = 32
Me.CalcHT1Check.Text = "Calculate"
Me.CalcHT1Check.UseVisualStyleBackColor = False
'
'MassFlowHText
'
Me.MassFlowHText.AcceptsReturn = True
Me.MassFlowHText.BackColor = System.Drawing.SystemColors.Window
Me.MassFlowHText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.MassFlowHText.ForeColor = System.Drawing.SystemColors.WindowText
Me.MassFlowHText.Location = New System.Drawing.Point(112, 101)
Me.MassFlowHText.MaxLength = 0
Me.MassFlowHText.Name = "MassFlowHText"
Me.MassFlowHText.ReadOnly = True
Me.MassFlowHText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.MassFlowHText.Size = New System.Drawing.Size(57, 20)
Me.MassFlowHText.TabIndex = 19
Me.MassFlowHText.Text = "0"
Me.MassFlowHText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'TH2Text
'
Me.TH2Text.AcceptsReturn = True
Me.TH2Text.BackColor = System.Drawing.SystemColors.Window
Me.TH2Text.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TH2Text.ForeColor = System.Drawing.SystemColors.WindowText
Me.TH2Text.Location = New System.Drawing.Point(224, 48)
Me.TH2Text.MaxLength = 0
Me.TH2Text.Name = "TH2Text"
Me.TH2Text.ReadOnly = True
Me.TH2Text.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TH2Text.Size = New System.Drawing.Size(40, 20)
Me.TH2Text.TabIndex = 12
Me.TH2Text.Text = "0"
Me.TH2Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'TH1Text
'
Me.TH1Text.AcceptsReturn = True
Me.TH1Text.BackColor = System.Drawing.SystemColors.Window
Me.TH1Text.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TH1Text.ForeColor = System.Drawing.SystemColors.WindowText
Me.TH1Text.Location = New System.Drawing.Point(111, 48)
Me.TH1Text.MaxLength = 0
Me.TH1Text.Name = "TH1Text"
Me.TH1Text.ReadOnly = True
Me.TH1Text.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TH1Text.Size = New System.Drawing.Size(40, 20)
Me.TH1Text.TabIndex = 10
Me.TH1Text.Text = "0"
Me.TH1Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'ComponentHText
'
Me.ComponentHText.AcceptsReturn = True
Me.ComponentHText.BackColor = System.Drawing.SystemColors.Window
Me.ComponentHText.Cursor = System.Windows.Forms.Cursors.IBeam
Me.ComponentHText.ForeColor = System.Drawing.SystemColors.WindowText
Me.ComponentHText.Location = New System.Drawing.Point(111, 22)
Me.ComponentHText.MaxLength = 0
Me.ComponentHText.Name = "ComponentHText"
Me.ComponentHText.ReadOnly = True
Me.ComponentHText.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ComponentHText.Size = New System.Drawing.Size(160, 20)
Me.ComponentHText.TabIndex = 3
Me.ComponentHText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'Label31
'
Me.Label31.BackColor = System.Drawing.Color.Transparent
Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label31.Location = New System.Drawing.Point(266, 51)
Me.Label31.Name = "Label31"
Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label31.Size = New System.Drawing.Size(32, 17)
Me.Label31.TabIndex = 50
Me.Label31.Text = "'K"
'
'Label10
'
Me.Label10.BackColor = System.Drawing.Color.Transparent
Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label10.Location = New System.Drawing.Point(175, 103)
Me.Label10.Name = "Label10"
Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label10.Size = New System.Drawing.Size(43, 17)
Me.Label10.TabIndex = 18
Me.Label10.Text = "kg/hr"
'
'Label9
'
Me.Label9.BackColor = System.Drawing.Color.Transparent
Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label9.Location = New System.Drawing.Point(8, 103)
Me.Label9.Name = "Label9"
Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label9.Size = New System.Drawing.Size(81, 17)
Me.Label9.TabIndex = 17
Me.Label9.Text = "Flow rate"
'
'Label6
'
Me.Label6.BackColor = System.Drawing.Color.White
Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label6.Location = New System.Drawing.Point(182, 51)
Me.Label6.Name = "Label6"
Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label6.Size = New System.Drawing.Size(21, 17)
Me.Label6.TabIndex = 11
Me.Label6.Text = "To"
'
'Label5
'
Me.Label5.BackColor = System.Drawing.Color.Transparent
Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label5.Location = New System.Drawing.Point(8, 51)
Me.Label5.Name = "Label5"
Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label5.Size = New System.Drawing.Size(111, 17)
Me.Label5.TabIndex = 9
Me.Label5.Text = "Temperature - From"
'
'Label1
'
Me.Label1.BackColor = System.Drawing.Color.Transparent
Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label1.Location = New System.Drawing.Point(8, 24)
Me.Label1.Name = "Label1"
Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label1.Size = New System.Drawing.Size(104, 17)
Me.Label1.TabIndex = 4
Me.Label1.Text = "Component Name"
'
'CalculateButton
'
Me.CalculateButton.Location = New System.Drawing.Point(529, 416)
Me.CalculateButton.Name = "CalculateButton"
Me.CalculateButton.Size = New System.Drawing.Size(141, 25)
Me.CalculateButton.TabIndex = 92
Me.CalculateButton.Text = "Calculate Temperature"
Me.CalculateButton.UseVisualStyleBackColor = True
Me.CalculateButton.Visible = False
'
'GroupBox1
'
Me.GroupBox1.BackColor = System.Drawing.Color.White
Me.GroupBox1.Controls.Add(Me.DutyUnitLabel)
Me.GroupBox1.Controls.Add(Me.EnterQTextBox)
Me.GroupBox1.Controls.Add(Me.EnterQRadioButton)
Me.GroupBox1.Controls.Add(Me.CalculateQRadioButton)
Me.GroupBox1.Location = New System.Drawing.Point(8, 416)
Me.GroupBox1.Name = "GroupBox1"
Me.GroupBox1.Size = New System.Drawing.Size(385, 69)
Me.GroupBox1.TabIndex = 93
Me.GroupBox1.TabStop = False
Me.GroupBox1.Text = "Heat Load (Q)"
'
'DutyUnitLabel
'
Me.DutyUnitLabel.AutoSize = True
Me.DutyUnitLabel.Location = New System.Drawing.Point(331, 36)
Me.DutyUnitLabel.Name = "DutyUnitLabel"
Me.DutyUnitLabel.Size = New System.Drawing.Size(24, 13)
Me.DutyUnitLabel.TabIndex = 3
Me.DutyUnitLabel.Text = "kW"
Me.DutyUnitLabel.Visible = False
'
'EnterQTextBox
'
Me.EnterQTextBox.Location = New System.Drawing.Point(246, 33)
Me.EnterQTextBox.Name = "EnterQTextBox"
Me.EnterQTextBox.Size = New System.Drawing.Size(79, 20)
Me.EnterQTextBox.TabIndex = 2
Me.EnterQTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
Me.EnterQTextBox.Visible = False
'
'EnterQRadioButton
'
Me.EnterQRadioButton.AutoCheck = False
Me.EnterQRadioButton.AutoSize = True
Me.EnterQRadioButton.Location = New System.Drawing.Point(180, 34)
Me.EnterQRadioButton.Name = "EnterQRadioButton"
Me.EnterQRadioButton.Size = New System.Drawing.Size(60, 17)
Me.EnterQRadioButton.TabIndex = 1
Me.EnterQRadioButton.Text = "Specify"
Me.EnterQRadioButton.UseVisualStyleBackColor = True
'
'CalculateQRadioButton
'
Me.CalculateQRadioButton.AutoCheck = False
Me.CalculateQRadioButton.AutoSize = True
Me.CalculateQRadioButton.Checked = True
Me.CalculateQRadioButton.Location = New System.Drawing.Point(18, 34)
Me.CalculateQRadioButton.Name = "CalculateQRadioButton"
Me.CalculateQRadioButton.Size = New System.Drawing.Size(69, 17)
Me.CalculateQRadioButton.TabIndex = 0
Me.CalculateQRadioButton.TabStop = True
Me.CalculateQRadioButton.Text = "Calculate"
Me.CalculateQRadioButton.UseVisualStyleBackColor = True
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.BackColor = System.Drawing.Color.White
Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label3.Location = New System.Drawing.Point(23, 9)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(635, 15)
Me.Label3.TabIndex = 94
Me.Label3.Text = "Demo version will only operate with the preselected examples available in the mai" &
    "n screen. Inputs can't be changed"
'
'SpecForm
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.White
Me.ClientSize = New System.Drawing.Size(682, 491)
Me.Controls.Add(Me.Label3)
Me.Controls.Add(Me.GroupBox1)
Me.Controls.Add(Me.CalculateButton)
Me.Controls.Add(Me.Command3)
Me.Controls.Add(Me.NextButton)
Me.Controls.Add(Me.Command1)
Me.Controls.Add(Me.Frame4)
Me.Controls.Add(Me.Frame1)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.Location = New System.Drawing.Point(4, 50)
Me.MaximizeBox = False
Me.Name = "SpecForm"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "Gasketed Plate Heat Exchanger Design"
Me.Frame4.ResumeLayout(False)
Me.Frame6.ResumeLayout(False)
Me.Frame6.PerformLayout()
Me.Frame5.ResumeLayout(False)
Me.Frame5.PerformLayout()
Me.Frame1.ResumeLayout(False)
Me.Frame3.ResumeLayout(False)
Me.Frame3.PerformLayout()
Me.Frame2.ResumeLayout(False)
Me.Frame2.PerformLayout()
Me.GroupBox1.ResumeLayout(False)
Me.GroupBox1.PerformLayout()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
#End Region
    Friend WithEvents CFoulingButton As Button
    Friend WithEvents hFoulingButton As Button
    Friend WithEvents CalculateButton As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents EnterQTextBox As TextBox
    Friend WithEvents EnterQRadioButton As RadioButton
    Friend WithEvents CalculateQRadioButton As RadioButton
    Friend WithEvents DutyUnitLabel As Label
    Friend WithEvents AddColdtoDBButton As Button
    Friend WithEvents AddHottoDBButton As Button
    Friend WithEvents UnitConverterLabel As Label
    Friend WithEvents TempLabel As TextBox
    Friend WithEvents Label3 As Label
End Class
