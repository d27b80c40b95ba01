<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plts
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
	Public WithEvents cmdDelete As System.Windows.Forms.Button
	Public WithEvents List12 As System.Windows.Forms.ListBox
	Public WithEvents List11 As System.Windows.Forms.ListBox
	Public WithEvents List10 As System.Windows.Forms.ListBox
	Public WithEvents List9 As System.Windows.Forms.ListBox
	Public WithEvents List8 As System.Windows.Forms.ListBox
	Public WithEvents List7 As System.Windows.Forms.ListBox
	Public WithEvents List6 As System.Windows.Forms.ListBox
	Public WithEvents List5 As System.Windows.Forms.ListBox
	Public WithEvents List4 As System.Windows.Forms.ListBox
	Public WithEvents Combo1 As System.Windows.Forms.ComboBox
	Public WithEvents List3 As System.Windows.Forms.ListBox
	Public WithEvents List2 As System.Windows.Forms.ListBox
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents cmdAdd As System.Windows.Forms.Button
	Public WithEvents UnitofMeasurementsCombo As System.Windows.Forms.ComboBox
	Public WithEvents IDText As System.Windows.Forms.TextBox
	Public WithEvents _txtFields_11 As System.Windows.Forms.TextBox
	Public WithEvents _txtFields_10 As System.Windows.Forms.TextBox
	Public WithEvents _txtFields_9 As System.Windows.Forms.TextBox
	Public WithEvents _txtFields_8 As System.Windows.Forms.TextBox
	Public WithEvents _txtFields_7 As System.Windows.Forms.TextBox
	Public WithEvents _txtFields_6 As System.Windows.Forms.TextBox
	Public WithEvents _txtFields_5 As System.Windows.Forms.TextBox
	Public WithEvents _txtFields_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtFields_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtFields_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtFields_1 As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_12 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_11 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_10 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_9 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_8 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_7 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_6 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_5 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_4 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_3 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_2 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdClose As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents StatusBar1 As System.Windows.Forms.StatusBar
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plts))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.List5 = New System.Windows.Forms.ListBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.List14 = New System.Windows.Forms.ListBox()
        Me.ManufacturerListBox = New System.Windows.Forms.ListBox()
        Me.List13 = New System.Windows.Forms.ListBox()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.List12 = New System.Windows.Forms.ListBox()
        Me.List11 = New System.Windows.Forms.ListBox()
        Me.List10 = New System.Windows.Forms.ListBox()
        Me.List9 = New System.Windows.Forms.ListBox()
        Me.List8 = New System.Windows.Forms.ListBox()
        Me.List7 = New System.Windows.Forms.ListBox()
        Me.List6 = New System.Windows.Forms.ListBox()
        Me.List4 = New System.Windows.Forms.ListBox()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.List3 = New System.Windows.Forms.ListBox()
        Me.List2 = New System.Windows.Forms.ListBox()
        Me.List1 = New System.Windows.Forms.ListBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.FrameCombo = New System.Windows.Forms.ComboBox()
        Me.ConnectionTypeCombo = New System.Windows.Forms.ComboBox()
        Me.GasketMaterialCombo = New System.Windows.Forms.ComboBox()
        Me.PlateMaterialCombo = New System.Windows.Forms.ComboBox()
        Me.ChevronAngleCombo = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ManufacturerTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me._txtFields_12 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UnitofMeasurementsCombo = New System.Windows.Forms.ComboBox()
        Me.IDText = New System.Windows.Forms.TextBox()
        Me._txtFields_11 = New System.Windows.Forms.TextBox()
        Me._txtFields_10 = New System.Windows.Forms.TextBox()
        Me._txtFields_9 = New System.Windows.Forms.TextBox()
        Me._txtFields_8 = New System.Windows.Forms.TextBox()
        Me._txtFields_7 = New System.Windows.Forms.TextBox()
        Me._txtFields_6 = New System.Windows.Forms.TextBox()
        Me._txtFields_5 = New System.Windows.Forms.TextBox()
        Me._txtFields_4 = New System.Windows.Forms.TextBox()
        Me._txtFields_3 = New System.Windows.Forms.TextBox()
        Me._txtFields_2 = New System.Windows.Forms.TextBox()
        Me._txtFields_1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._lblLabels_12 = New System.Windows.Forms.Label()
        Me._lblLabels_11 = New System.Windows.Forms.Label()
        Me._lblLabels_10 = New System.Windows.Forms.Label()
        Me._lblLabels_9 = New System.Windows.Forms.Label()
        Me._lblLabels_8 = New System.Windows.Forms.Label()
        Me._lblLabels_7 = New System.Windows.Forms.Label()
        Me._lblLabels_6 = New System.Windows.Forms.Label()
        Me._lblLabels_5 = New System.Windows.Forms.Label()
        Me._lblLabels_4 = New System.Windows.Forms.Label()
        Me._lblLabels_3 = New System.Windows.Forms.Label()
        Me._lblLabels_2 = New System.Windows.Forms.Label()
        Me._lblLabels_1 = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Label20)
        Me.Frame2.Controls.Add(Me.List5)
        Me.Frame2.Controls.Add(Me.Label14)
        Me.Frame2.Controls.Add(Me.Command1)
        Me.Frame2.Controls.Add(Me.Label15)
        Me.Frame2.Controls.Add(Me.Label16)
        Me.Frame2.Controls.Add(Me.Label17)
        Me.Frame2.Controls.Add(Me.Label18)
        Me.Frame2.Controls.Add(Me.Label19)
        Me.Frame2.Controls.Add(Me.Label7)
        Me.Frame2.Controls.Add(Me.Label8)
        Me.Frame2.Controls.Add(Me.Label9)
        Me.Frame2.Controls.Add(Me.Label10)
        Me.Frame2.Controls.Add(Me.Label11)
        Me.Frame2.Controls.Add(Me.Label12)
        Me.Frame2.Controls.Add(Me.Label13)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Controls.Add(Me.Label6)
        Me.Frame2.Controls.Add(Me.List14)
        Me.Frame2.Controls.Add(Me.ManufacturerListBox)
        Me.Frame2.Controls.Add(Me.List13)
        Me.Frame2.Controls.Add(Me.cmdDelete)
        Me.Frame2.Controls.Add(Me.List12)
        Me.Frame2.Controls.Add(Me.List11)
        Me.Frame2.Controls.Add(Me.List10)
        Me.Frame2.Controls.Add(Me.List9)
        Me.Frame2.Controls.Add(Me.List8)
        Me.Frame2.Controls.Add(Me.List7)
        Me.Frame2.Controls.Add(Me.List6)
        Me.Frame2.Controls.Add(Me.List4)
        Me.Frame2.Controls.Add(Me.Combo1)
        Me.Frame2.Controls.Add(Me.List3)
        Me.Frame2.Controls.Add(Me.List2)
        Me.Frame2.Controls.Add(Me.List1)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(6, 6)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(546, 361)
        Me.Frame2.TabIndex = 27
        Me.Frame2.TabStop = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(244, 157)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(112, 15)
        Me.Label20.TabIndex = 78
        Me.Label20.Text = "Thermal Conductivity:"
        '
        'List5
        '
        Me.List5.BackColor = System.Drawing.SystemColors.Window
        Me.List5.Cursor = System.Windows.Forms.Cursors.Default
        Me.List5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List5.Location = New System.Drawing.Point(6, 175)
        Me.List5.Name = "List5"
        Me.List5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List5.Size = New System.Drawing.Size(113, 17)
        Me.List5.TabIndex = 36
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(3, 304)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(113, 14)
        Me.Label14.TabIndex = 77
        Me.Label14.Text = "Channel Spacing:"
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(391, 294)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(72, 44)
        Me.Command1.TabIndex = 1
        Me.Command1.Text = "Load Plate Information"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(364, 230)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(113, 15)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "Plate Thickness:"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(244, 230)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(89, 13)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "Port Diameter:"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(3, 230)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(113, 15)
        Me.Label17.TabIndex = 74
        Me.Label17.Text = "Horizontal Port Width:"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(125, 230)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(111, 13)
        Me.Label18.TabIndex = 73
        Me.Label18.Text = "Vertical Port Length:"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(125, 157)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(112, 15)
        Me.Label19.TabIndex = 72
        Me.Label19.Text = "Total Effective Area:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Manufacturer"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(3, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(70, 17)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "ID"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(3, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(203, 17)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "Unit of Measurements:"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(3, 157)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(44, 15)
        Me.Label10.TabIndex = 68
        Me.Label10.Text = "Frame:"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(364, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(113, 13)
        Me.Label11.TabIndex = 67
        Me.Label11.Text = "Connections Type:"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(244, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(89, 13)
        Me.Label12.TabIndex = 66
        Me.Label12.Text = "Gasket Material:"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(125, 91)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(113, 13)
        Me.Label13.TabIndex = 65
        Me.Label13.Text = "Plate Material:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(125, 304)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "Chevron Angle, Beta"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(364, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 13)
        Me.Label6.TabIndex = 64
        Me.Label6.Text = "Compressed Plate Pack Length:"
        '
        'List14
        '
        Me.List14.FormattingEnabled = True
        Me.List14.Location = New System.Drawing.Point(124, 321)
        Me.List14.Name = "List14"
        Me.List14.Size = New System.Drawing.Size(112, 17)
        Me.List14.TabIndex = 48
        '
        'ManufacturerListBox
        '
        Me.ManufacturerListBox.FormattingEnabled = True
        Me.ManufacturerListBox.Location = New System.Drawing.Point(6, 107)
        Me.ManufacturerListBox.Name = "ManufacturerListBox"
        Me.ManufacturerListBox.Size = New System.Drawing.Size(113, 17)
        Me.ManufacturerListBox.TabIndex = 47
        '
        'List13
        '
        Me.List13.FormattingEnabled = True
        Me.List13.Location = New System.Drawing.Point(362, 175)
        Me.List13.Name = "List13"
        Me.List13.Size = New System.Drawing.Size(114, 17)
        Me.List13.TabIndex = 46
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelete.Image = My.Resources.Resources.delete1
        Me.cmdDelete.Location = New System.Drawing.Point(469, 294)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelete.Size = New System.Drawing.Size(72, 44)
        Me.cmdDelete.TabIndex = 45
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'List12
        '
        Me.List12.BackColor = System.Drawing.SystemColors.Window
        Me.List12.Cursor = System.Windows.Forms.Cursors.Default
        Me.List12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List12.Location = New System.Drawing.Point(243, 175)
        Me.List12.Name = "List12"
        Me.List12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List12.Size = New System.Drawing.Size(113, 17)
        Me.List12.TabIndex = 43
        '
        'List11
        '
        Me.List11.BackColor = System.Drawing.SystemColors.Window
        Me.List11.Cursor = System.Windows.Forms.Cursors.Default
        Me.List11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List11.Location = New System.Drawing.Point(6, 321)
        Me.List11.Name = "List11"
        Me.List11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List11.Size = New System.Drawing.Size(113, 17)
        Me.List11.TabIndex = 42
        '
        'List10
        '
        Me.List10.BackColor = System.Drawing.SystemColors.Window
        Me.List10.Cursor = System.Windows.Forms.Cursors.Default
        Me.List10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List10.Location = New System.Drawing.Point(362, 248)
        Me.List10.Name = "List10"
        Me.List10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List10.Size = New System.Drawing.Size(113, 17)
        Me.List10.TabIndex = 41
        '
        'List9
        '
        Me.List9.BackColor = System.Drawing.SystemColors.Window
        Me.List9.Cursor = System.Windows.Forms.Cursors.Default
        Me.List9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List9.Location = New System.Drawing.Point(243, 248)
        Me.List9.Name = "List9"
        Me.List9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List9.Size = New System.Drawing.Size(113, 17)
        Me.List9.TabIndex = 40
        '
        'List8
        '
        Me.List8.BackColor = System.Drawing.SystemColors.Window
        Me.List8.Cursor = System.Windows.Forms.Cursors.Default
        Me.List8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List8.Location = New System.Drawing.Point(6, 248)
        Me.List8.Name = "List8"
        Me.List8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List8.Size = New System.Drawing.Size(113, 17)
        Me.List8.TabIndex = 39
        '
        'List7
        '
        Me.List7.BackColor = System.Drawing.SystemColors.Window
        Me.List7.Cursor = System.Windows.Forms.Cursors.Default
        Me.List7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List7.Location = New System.Drawing.Point(124, 248)
        Me.List7.Name = "List7"
        Me.List7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List7.Size = New System.Drawing.Size(113, 17)
        Me.List7.TabIndex = 38
        '
        'List6
        '
        Me.List6.BackColor = System.Drawing.SystemColors.Window
        Me.List6.Cursor = System.Windows.Forms.Cursors.Default
        Me.List6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List6.Location = New System.Drawing.Point(124, 175)
        Me.List6.Name = "List6"
        Me.List6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List6.Size = New System.Drawing.Size(113, 17)
        Me.List6.TabIndex = 37
        '
        'List4
        '
        Me.List4.BackColor = System.Drawing.SystemColors.Window
        Me.List4.Cursor = System.Windows.Forms.Cursors.Default
        Me.List4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List4.Location = New System.Drawing.Point(362, 107)
        Me.List4.Name = "List4"
        Me.List4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List4.Size = New System.Drawing.Size(113, 17)
        Me.List4.TabIndex = 35
        '
        'Combo1
        '
        Me.Combo1.BackColor = System.Drawing.SystemColors.Window
        Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.Location = New System.Drawing.Point(92, 15)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo1.Size = New System.Drawing.Size(161, 21)
        Me.Combo1.TabIndex = 33
        '
        'List3
        '
        Me.List3.BackColor = System.Drawing.SystemColors.Window
        Me.List3.Cursor = System.Windows.Forms.Cursors.Default
        Me.List3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List3.Location = New System.Drawing.Point(243, 107)
        Me.List3.Name = "List3"
        Me.List3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List3.Size = New System.Drawing.Size(113, 17)
        Me.List3.TabIndex = 32
        '
        'List2
        '
        Me.List2.BackColor = System.Drawing.SystemColors.Window
        Me.List2.Cursor = System.Windows.Forms.Cursors.Default
        Me.List2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List2.Location = New System.Drawing.Point(124, 107)
        Me.List2.Name = "List2"
        Me.List2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List2.Size = New System.Drawing.Size(113, 17)
        Me.List2.TabIndex = 31
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.SystemColors.Window
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.Location = New System.Drawing.Point(212, 56)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Size = New System.Drawing.Size(144, 17)
        Me.List1.TabIndex = 30
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.FrameCombo)
        Me.Frame1.Controls.Add(Me.ConnectionTypeCombo)
        Me.Frame1.Controls.Add(Me.GasketMaterialCombo)
        Me.Frame1.Controls.Add(Me.PlateMaterialCombo)
        Me.Frame1.Controls.Add(Me.ChevronAngleCombo)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.ManufacturerTextBox)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me._txtFields_12)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.cmdAdd)
        Me.Frame1.Controls.Add(Me.UnitofMeasurementsCombo)
        Me.Frame1.Controls.Add(Me.IDText)
        Me.Frame1.Controls.Add(Me._txtFields_11)
        Me.Frame1.Controls.Add(Me._txtFields_10)
        Me.Frame1.Controls.Add(Me._txtFields_9)
        Me.Frame1.Controls.Add(Me._txtFields_8)
        Me.Frame1.Controls.Add(Me._txtFields_7)
        Me.Frame1.Controls.Add(Me._txtFields_6)
        Me.Frame1.Controls.Add(Me._txtFields_5)
        Me.Frame1.Controls.Add(Me._txtFields_4)
        Me.Frame1.Controls.Add(Me._txtFields_3)
        Me.Frame1.Controls.Add(Me._txtFields_2)
        Me.Frame1.Controls.Add(Me._txtFields_1)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me._lblLabels_12)
        Me.Frame1.Controls.Add(Me._lblLabels_11)
        Me.Frame1.Controls.Add(Me._lblLabels_10)
        Me.Frame1.Controls.Add(Me._lblLabels_9)
        Me.Frame1.Controls.Add(Me._lblLabels_8)
        Me.Frame1.Controls.Add(Me._lblLabels_7)
        Me.Frame1.Controls.Add(Me._lblLabels_6)
        Me.Frame1.Controls.Add(Me._lblLabels_5)
        Me.Frame1.Controls.Add(Me._lblLabels_4)
        Me.Frame1.Controls.Add(Me._lblLabels_3)
        Me.Frame1.Controls.Add(Me._lblLabels_2)
        Me.Frame1.Controls.Add(Me._lblLabels_1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(6, 12)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(548, 338)
        Me.Frame1.TabIndex = 3
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Add to Database"
        '
        'FrameCombo
        '
        Me.FrameCombo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FrameCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameCombo.ForeColor = System.Drawing.Color.Black
        Me.FrameCombo.Items.AddRange(New Object() {"Painted Carbon Steel", "304 Stainless Steel", "316 Stainless Steel", "Mild Steel", "Epoxy Painted", "Other"})
        Me.FrameCombo.Location = New System.Drawing.Point(128, 258)
        Me.FrameCombo.Name = "FrameCombo"
        Me.FrameCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCombo.Size = New System.Drawing.Size(145, 21)
        Me.FrameCombo.TabIndex = 66
        '
        'ConnectionTypeCombo
        '
        Me.ConnectionTypeCombo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ConnectionTypeCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ConnectionTypeCombo.ForeColor = System.Drawing.Color.Black
        Me.ConnectionTypeCombo.Items.AddRange(New Object() {"Studded", "Flanged", "Tri-Clamp", "Threaded-NPT", "Other"})
        Me.ConnectionTypeCombo.Location = New System.Drawing.Point(128, 205)
        Me.ConnectionTypeCombo.Name = "ConnectionTypeCombo"
        Me.ConnectionTypeCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ConnectionTypeCombo.Size = New System.Drawing.Size(145, 21)
        Me.ConnectionTypeCombo.TabIndex = 65
        '
        'GasketMaterialCombo
        '
        Me.GasketMaterialCombo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GasketMaterialCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.GasketMaterialCombo.ForeColor = System.Drawing.Color.Black
        Me.GasketMaterialCombo.Items.AddRange(New Object() {"Nitrile", "EPDM", "NBR", "Viton", "Incoloy", "Silicon", "Butyl", "Non Asbestos", "Other"})
        Me.GasketMaterialCombo.Location = New System.Drawing.Point(128, 152)
        Me.GasketMaterialCombo.Name = "GasketMaterialCombo"
        Me.GasketMaterialCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GasketMaterialCombo.Size = New System.Drawing.Size(145, 21)
        Me.GasketMaterialCombo.TabIndex = 64
        '
        'PlateMaterialCombo
        '
        Me.PlateMaterialCombo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PlateMaterialCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PlateMaterialCombo.ForeColor = System.Drawing.Color.Black
        Me.PlateMaterialCombo.Items.AddRange(New Object() {"AISI 304 SS", "AISI 316 SS", "SMO-254", "Titanium", "Titanium-Palladium", "Hastelloy C-276", "Inconel", "Incoloy 825", "Nickel", "Monel", "Tantalum", "Other"})
        Me.PlateMaterialCombo.Location = New System.Drawing.Point(128, 99)
        Me.PlateMaterialCombo.Name = "PlateMaterialCombo"
        Me.PlateMaterialCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlateMaterialCombo.Size = New System.Drawing.Size(145, 21)
        Me.PlateMaterialCombo.TabIndex = 63
        '
        'ChevronAngleCombo
        '
        Me.ChevronAngleCombo.FormattingEnabled = True
        Me.ChevronAngleCombo.Items.AddRange(New Object() {"25", "30", "35", "40", "45", "50", "55", "60", "65"})
        Me.ChevronAngleCombo.Location = New System.Drawing.Point(458, 259)
        Me.ChevronAngleCombo.Name = "ChevronAngleCombo"
        Me.ChevronAngleCombo.Size = New System.Drawing.Size(56, 21)
        Me.ChevronAngleCombo.TabIndex = 48
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(294, 262)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Chevron Angle, Beta"
        '
        'ManufacturerTextBox
        '
        Me.ManufacturerTextBox.Location = New System.Drawing.Point(128, 48)
        Me.ManufacturerTextBox.Name = "ManufacturerTextBox"
        Me.ManufacturerTextBox.Size = New System.Drawing.Size(145, 20)
        Me.ManufacturerTextBox.TabIndex = 47
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Manufacturer"
        '
        '_txtFields_12
        '
        Me._txtFields_12.Location = New System.Drawing.Point(458, 232)
        Me._txtFields_12.Name = "_txtFields_12"
        Me._txtFields_12.Size = New System.Drawing.Size(80, 20)
        Me._txtFields_12.TabIndex = 62
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(294, 235)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 13)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Compressed Plate Pack Length:"
        '
        'UnitofMeasurementsCombo
        '
        Me.UnitofMeasurementsCombo.BackColor = System.Drawing.SystemColors.Window
        Me.UnitofMeasurementsCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnitofMeasurementsCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitofMeasurementsCombo.Location = New System.Drawing.Point(128, 74)
        Me.UnitofMeasurementsCombo.Name = "UnitofMeasurementsCombo"
        Me.UnitofMeasurementsCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitofMeasurementsCombo.Size = New System.Drawing.Size(145, 21)
        Me.UnitofMeasurementsCombo.TabIndex = 34
        '
        'IDText
        '
        Me.IDText.AcceptsReturn = True
        Me.IDText.BackColor = System.Drawing.SystemColors.Window
        Me.IDText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IDText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IDText.Location = New System.Drawing.Point(128, 21)
        Me.IDText.MaxLength = 0
        Me.IDText.Name = "IDText"
        Me.IDText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IDText.Size = New System.Drawing.Size(145, 20)
        Me.IDText.TabIndex = 29
        '
        '_txtFields_11
        '
        Me._txtFields_11.AcceptsReturn = True
        Me._txtFields_11.BackColor = System.Drawing.SystemColors.Window
        Me._txtFields_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFields_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtFields_11.Location = New System.Drawing.Point(458, 191)
        Me._txtFields_11.MaxLength = 0
        Me._txtFields_11.Name = "_txtFields_11"
        Me._txtFields_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFields_11.Size = New System.Drawing.Size(81, 20)
        Me._txtFields_11.TabIndex = 14
        '
        '_txtFields_10
        '
        Me._txtFields_10.AcceptsReturn = True
        Me._txtFields_10.BackColor = System.Drawing.SystemColors.Window
        Me._txtFields_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFields_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtFields_10.Location = New System.Drawing.Point(458, 165)
        Me._txtFields_10.MaxLength = 0
        Me._txtFields_10.Name = "_txtFields_10"
        Me._txtFields_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFields_10.Size = New System.Drawing.Size(81, 20)
        Me._txtFields_10.TabIndex = 13
        '
        '_txtFields_9
        '
        Me._txtFields_9.AcceptsReturn = True
        Me._txtFields_9.BackColor = System.Drawing.SystemColors.Window
        Me._txtFields_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFields_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtFields_9.Location = New System.Drawing.Point(458, 141)
        Me._txtFields_9.MaxLength = 0
        Me._txtFields_9.Name = "_txtFields_9"
        Me._txtFields_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFields_9.Size = New System.Drawing.Size(81, 20)
        Me._txtFields_9.TabIndex = 12
        '
        '_txtFields_8
        '
        Me._txtFields_8.AcceptsReturn = True
        Me._txtFields_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtFields_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFields_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtFields_8.Location = New System.Drawing.Point(458, 117)
        Me._txtFields_8.MaxLength = 0
        Me._txtFields_8.Name = "_txtFields_8"
        Me._txtFields_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFields_8.Size = New System.Drawing.Size(81, 20)
        Me._txtFields_8.TabIndex = 11
        '
        '_txtFields_7
        '
        Me._txtFields_7.AcceptsReturn = True
        Me._txtFields_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtFields_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFields_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtFields_7.Location = New System.Drawing.Point(458, 93)
        Me._txtFields_7.MaxLength = 0
        Me._txtFields_7.Name = "_txtFields_7"
        Me._txtFields_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFields_7.Size = New System.Drawing.Size(81, 20)
        Me._txtFields_7.TabIndex = 10
        '
        '_txtFields_6
        '
        Me._txtFields_6.AcceptsReturn = True
        Me._txtFields_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtFields_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFields_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtFields_6.Location = New System.Drawing.Point(458, 69)
        Me._txtFields_6.MaxLength = 0
        Me._txtFields_6.Name = "_txtFields_6"
        Me._txtFields_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFields_6.Size = New System.Drawing.Size(81, 20)
        Me._txtFields_6.TabIndex = 9
        '
        '_txtFields_5
        '
        Me._txtFields_5.AcceptsReturn = True
        Me._txtFields_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtFields_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFields_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtFields_5.Location = New System.Drawing.Point(458, 45)
        Me._txtFields_5.MaxLength = 0
        Me._txtFields_5.Name = "_txtFields_5"
        Me._txtFields_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFields_5.Size = New System.Drawing.Size(81, 20)
        Me._txtFields_5.TabIndex = 8
        '
        '_txtFields_4
        '
        Me._txtFields_4.AcceptsReturn = True
        Me._txtFields_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtFields_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFields_4.Enabled = False
        Me._txtFields_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtFields_4.Location = New System.Drawing.Point(128, 285)
        Me._txtFields_4.MaxLength = 0
        Me._txtFields_4.Name = "_txtFields_4"
        Me._txtFields_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFields_4.Size = New System.Drawing.Size(145, 20)
        Me._txtFields_4.TabIndex = 7
        '
        '_txtFields_3
        '
        Me._txtFields_3.AcceptsReturn = True
        Me._txtFields_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtFields_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFields_3.Enabled = False
        Me._txtFields_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtFields_3.Location = New System.Drawing.Point(128, 232)
        Me._txtFields_3.MaxLength = 0
        Me._txtFields_3.Name = "_txtFields_3"
        Me._txtFields_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFields_3.Size = New System.Drawing.Size(145, 20)
        Me._txtFields_3.TabIndex = 6
        '
        '_txtFields_2
        '
        Me._txtFields_2.AcceptsReturn = True
        Me._txtFields_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtFields_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFields_2.Enabled = False
        Me._txtFields_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtFields_2.Location = New System.Drawing.Point(128, 179)
        Me._txtFields_2.MaxLength = 0
        Me._txtFields_2.Name = "_txtFields_2"
        Me._txtFields_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFields_2.Size = New System.Drawing.Size(145, 20)
        Me._txtFields_2.TabIndex = 5
        '
        '_txtFields_1
        '
        Me._txtFields_1.AcceptsReturn = True
        Me._txtFields_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtFields_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFields_1.Enabled = False
        Me._txtFields_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtFields_1.Location = New System.Drawing.Point(128, 126)
        Me._txtFields_1.MaxLength = 0
        Me._txtFields_1.Name = "_txtFields_1"
        Me._txtFields_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFields_1.Size = New System.Drawing.Size(145, 20)
        Me._txtFields_1.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(105, 17)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "ID"
        '
        '_lblLabels_12
        '
        Me._lblLabels_12.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_12.Location = New System.Drawing.Point(8, 75)
        Me._lblLabels_12.Name = "_lblLabels_12"
        Me._lblLabels_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_12.Size = New System.Drawing.Size(124, 17)
        Me._lblLabels_12.TabIndex = 26
        Me._lblLabels_12.Text = "Unit of Measurements:"
        '
        '_lblLabels_11
        '
        Me._lblLabels_11.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_11.Location = New System.Drawing.Point(294, 194)
        Me._lblLabels_11.Name = "_lblLabels_11"
        Me._lblLabels_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_11.Size = New System.Drawing.Size(113, 14)
        Me._lblLabels_11.TabIndex = 25
        Me._lblLabels_11.Text = "Thermal Conductivity:"
        '
        '_lblLabels_10
        '
        Me._lblLabels_10.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_10.Location = New System.Drawing.Point(294, 168)
        Me._lblLabels_10.Name = "_lblLabels_10"
        Me._lblLabels_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_10.Size = New System.Drawing.Size(113, 20)
        Me._lblLabels_10.TabIndex = 24
        Me._lblLabels_10.Text = "Channel Spacing:"
        '
        '_lblLabels_9
        '
        Me._lblLabels_9.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_9.Location = New System.Drawing.Point(294, 144)
        Me._lblLabels_9.Name = "_lblLabels_9"
        Me._lblLabels_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_9.Size = New System.Drawing.Size(113, 20)
        Me._lblLabels_9.TabIndex = 23
        Me._lblLabels_9.Text = "Plate Thickness:"
        '
        '_lblLabels_8
        '
        Me._lblLabels_8.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_8.Location = New System.Drawing.Point(294, 120)
        Me._lblLabels_8.Name = "_lblLabels_8"
        Me._lblLabels_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_8.Size = New System.Drawing.Size(113, 20)
        Me._lblLabels_8.TabIndex = 22
        Me._lblLabels_8.Text = "Port Diameter:"
        '
        '_lblLabels_7
        '
        Me._lblLabels_7.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_7.Location = New System.Drawing.Point(294, 96)
        Me._lblLabels_7.Name = "_lblLabels_7"
        Me._lblLabels_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_7.Size = New System.Drawing.Size(124, 20)
        Me._lblLabels_7.TabIndex = 21
        Me._lblLabels_7.Text = "Horizontal Port Width:"
        '
        '_lblLabels_6
        '
        Me._lblLabels_6.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_6.Location = New System.Drawing.Point(294, 72)
        Me._lblLabels_6.Name = "_lblLabels_6"
        Me._lblLabels_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_6.Size = New System.Drawing.Size(124, 20)
        Me._lblLabels_6.TabIndex = 20
        Me._lblLabels_6.Text = "Vertical Port Length:"
        '
        '_lblLabels_5
        '
        Me._lblLabels_5.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_5.Location = New System.Drawing.Point(294, 48)
        Me._lblLabels_5.Name = "_lblLabels_5"
        Me._lblLabels_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_5.Size = New System.Drawing.Size(124, 17)
        Me._lblLabels_5.TabIndex = 19
        Me._lblLabels_5.Text = "Total Effective Area:"
        '
        '_lblLabels_4
        '
        Me._lblLabels_4.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_4.Location = New System.Drawing.Point(8, 261)
        Me._lblLabels_4.Name = "_lblLabels_4"
        Me._lblLabels_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_4.Size = New System.Drawing.Size(113, 17)
        Me._lblLabels_4.TabIndex = 18
        Me._lblLabels_4.Text = "Frame:"
        '
        '_lblLabels_3
        '
        Me._lblLabels_3.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_3.Location = New System.Drawing.Point(8, 208)
        Me._lblLabels_3.Name = "_lblLabels_3"
        Me._lblLabels_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_3.Size = New System.Drawing.Size(113, 17)
        Me._lblLabels_3.TabIndex = 17
        Me._lblLabels_3.Text = "Connections Type:"
        '
        '_lblLabels_2
        '
        Me._lblLabels_2.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_2.Location = New System.Drawing.Point(8, 156)
        Me._lblLabels_2.Name = "_lblLabels_2"
        Me._lblLabels_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_2.Size = New System.Drawing.Size(113, 17)
        Me._lblLabels_2.TabIndex = 16
        Me._lblLabels_2.Text = "Gasket Material:"
        '
        '_lblLabels_1
        '
        Me._lblLabels_1.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_1.Location = New System.Drawing.Point(8, 99)
        Me._lblLabels_1.Name = "_lblLabels_1"
        Me._lblLabels_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_1.Size = New System.Drawing.Size(113, 17)
        Me._lblLabels_1.TabIndex = 15
        Me._lblLabels_1.Text = "Plate Material:"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Location = New System.Drawing.Point(453, 402)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(63, 44)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(5, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(568, 384)
        Me.TabControl1.TabIndex = 62
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.Frame1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(560, 358)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Add"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Frame2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(560, 358)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "View"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAdd.Image = My.Resources.Resources.add
        Me.cmdAdd.Location = New System.Drawing.Point(482, 294)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAdd.Size = New System.Drawing.Size(63, 41)
        Me.cmdAdd.TabIndex = 44
        Me.cmdAdd.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.Image = My.Resources.Resources.unitsimage
        Me.Button1.Location = New System.Drawing.Point(384, 402)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(63, 44)
        Me.Button1.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.Button1, "Units of Measurement")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(532, 407)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 47
        Me.Image1.TabStop = False
        '
        'plts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(576, 466)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(73, 22)
        Me.MaximizeBox = False
        Me.Name = "plts"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Plates User Database"
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents List13 As System.Windows.Forms.ListBox
    Friend WithEvents ManufacturerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents _txtFields_12 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ManufacturerListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents List14 As System.Windows.Forms.ListBox
    Friend WithEvents ChevronAngleCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents PlateMaterialCombo As System.Windows.Forms.ComboBox
    Public WithEvents GasketMaterialCombo As System.Windows.Forms.ComboBox
    Public WithEvents ConnectionTypeCombo As System.Windows.Forms.ComboBox
    Public WithEvents FrameCombo As System.Windows.Forms.ComboBox
#End Region
End Class
