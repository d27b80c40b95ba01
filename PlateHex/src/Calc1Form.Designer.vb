<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calc1Form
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
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    Public WithEvents BackButton As System.Windows.Forms.Button
    Public WithEvents NextButton As System.Windows.Forms.Button
    Public WithEvents Calc4Button As System.Windows.Forms.Button
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents AreaLabel As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents Calc3Button As System.Windows.Forms.Button
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents CounterCurrentOption As System.Windows.Forms.RadioButton
    Public WithEvents CoCurrentOption As System.Windows.Forms.RadioButton
    Public WithEvents Calc2Button As System.Windows.Forms.Button
    Public WithEvents LMTDLabel As System.Windows.Forms.Label
    Public WithEvents Label82 As System.Windows.Forms.Label
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents TcoldAverLabel As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents ThotAverLabel As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents CalcFlowButton As System.Windows.Forms.Button
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Calc1Button As System.Windows.Forms.Button
    Public WithEvents DutyUnitLabel As System.Windows.Forms.Label
    Public WithEvents DutyLabel As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calc1Form))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ChartButton = New System.Windows.Forms.Button()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.BackButton = New System.Windows.Forms.Button()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Calc4Button = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.AreaLabel = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Calc3Button = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.CounterCurrentOption = New System.Windows.Forms.RadioButton()
        Me.CoCurrentOption = New System.Windows.Forms.RadioButton()
        Me.Calc2Button = New System.Windows.Forms.Button()
        Me.LMTDLabel = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TcoldAverLabel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ThotAverLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.CalcFlowButton = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Calc1Button = New System.Windows.Forms.Button()
        Me.DutyUnitLabel = New System.Windows.Forms.Label()
        Me.DutyLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChartButton
        '
        Me.ChartButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChartButton.Image = My.Resources.Resources.chart_curve
        Me.ChartButton.Location = New System.Drawing.Point(184, 427)
        Me.ChartButton.Name = "ChartButton"
        Me.ChartButton.Size = New System.Drawing.Size(39, 36)
        Me.ChartButton.TabIndex = 95
        Me.ToolTip1.SetToolTip(Me.ChartButton, "Plot temperature profile")
        Me.ChartButton.UseVisualStyleBackColor = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'BackButton
        '
        Me.BackButton.BackColor = System.Drawing.SystemColors.Control
        Me.BackButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.BackButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BackButton.Location = New System.Drawing.Point(8, 435)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BackButton.Size = New System.Drawing.Size(95, 28)
        Me.BackButton.TabIndex = 40
        Me.BackButton.Text = "Back"
        Me.BackButton.UseVisualStyleBackColor = False
        '
        'NextButton
        '
        Me.NextButton.BackColor = System.Drawing.SystemColors.Control
        Me.NextButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.NextButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NextButton.Location = New System.Drawing.Point(326, 435)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NextButton.Size = New System.Drawing.Size(95, 28)
        Me.NextButton.TabIndex = 39
        Me.NextButton.Text = "Next"
        Me.NextButton.UseVisualStyleBackColor = False
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame5.Controls.Add(Me.Label2)
        Me.Frame5.Controls.Add(Me.Calc4Button)
        Me.Frame5.Controls.Add(Me.Text1)
        Me.Frame5.Controls.Add(Me.Label21)
        Me.Frame5.Controls.Add(Me.AreaLabel)
        Me.Frame5.Controls.Add(Me.Label19)
        Me.Frame5.Controls.Add(Me.Label18)
        Me.Frame5.Controls.Add(Me.Label17)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(8, 326)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(424, 99)
        Me.Frame5.TabIndex = 31
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Surface Area "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(238, 13)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Initial Area Based on Assumed Uo - Fouled Value"
        '
        'Calc4Button
        '
        Me.Calc4Button.BackColor = System.Drawing.SystemColors.Control
        Me.Calc4Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Calc4Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Calc4Button.Location = New System.Drawing.Point(318, 46)
        Me.Calc4Button.Name = "Calc4Button"
        Me.Calc4Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Calc4Button.Size = New System.Drawing.Size(95, 28)
        Me.Calc4Button.TabIndex = 38
        Me.Calc4Button.Text = "4: Calculate"
        Me.Calc4Button.UseVisualStyleBackColor = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(318, 13)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(33, 20)
        Me.Text1.TabIndex = 33
        Me.Text1.Text = "1"
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(184, 57)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(49, 17)
        Me.Label21.TabIndex = 37
        '
        'AreaLabel
        '
        Me.AreaLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AreaLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AreaLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AreaLabel.Location = New System.Drawing.Point(94, 57)
        Me.AreaLabel.Name = "AreaLabel"
        Me.AreaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AreaLabel.Size = New System.Drawing.Size(81, 17)
        Me.AreaLabel.TabIndex = 36
        Me.AreaLabel.Text = "0"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(8, 57)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(56, 17)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Area "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(9, 36)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(303, 14)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Obtained from literature sources usually range between 0.8 -  1.0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(9, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(230, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Enter Log Mean Temperature Correction Factor"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame4.Controls.Add(Me.Calc3Button)
        Me.Frame4.Controls.Add(Me.Label16)
        Me.Frame4.Controls.Add(Me.Label15)
        Me.Frame4.Controls.Add(Me.Label14)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(8, 266)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(424, 57)
        Me.Frame4.TabIndex = 24
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Number of Transfer Units"
        '
        'Calc3Button
        '
        Me.Calc3Button.BackColor = System.Drawing.SystemColors.Control
        Me.Calc3Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Calc3Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Calc3Button.Location = New System.Drawing.Point(318, 16)
        Me.Calc3Button.Name = "Calc3Button"
        Me.Calc3Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Calc3Button.Size = New System.Drawing.Size(95, 28)
        Me.Calc3Button.TabIndex = 28
        Me.Calc3Button.Text = "3: Calculate"
        Me.Calc3Button.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(79, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(89, 17)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(8, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(207, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Based on maximum temperature difference"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(8, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(33, 17)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "NTU"
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame8.Controls.Add(Me.CounterCurrentOption)
        Me.Frame8.Controls.Add(Me.CoCurrentOption)
        Me.Frame8.Controls.Add(Me.Calc2Button)
        Me.Frame8.Controls.Add(Me.LMTDLabel)
        Me.Frame8.Controls.Add(Me.Label82)
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(8, 182)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(424, 81)
        Me.Frame8.TabIndex = 18
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Log Mean Temperature Difference"
        '
        'CounterCurrentOption
        '
        Me.CounterCurrentOption.AutoCheck = False
        Me.CounterCurrentOption.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CounterCurrentOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.CounterCurrentOption.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CounterCurrentOption.Location = New System.Drawing.Point(8, 24)
        Me.CounterCurrentOption.Name = "CounterCurrentOption"
        Me.CounterCurrentOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CounterCurrentOption.Size = New System.Drawing.Size(137, 17)
        Me.CounterCurrentOption.TabIndex = 21
        Me.CounterCurrentOption.TabStop = True
        Me.CounterCurrentOption.Text = "Counter Current Flow"
        Me.CounterCurrentOption.UseVisualStyleBackColor = False
        '
        'CoCurrentOption
        '
        Me.CoCurrentOption.AutoCheck = False
        Me.CoCurrentOption.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CoCurrentOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoCurrentOption.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CoCurrentOption.Location = New System.Drawing.Point(208, 24)
        Me.CoCurrentOption.Name = "CoCurrentOption"
        Me.CoCurrentOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CoCurrentOption.Size = New System.Drawing.Size(113, 17)
        Me.CoCurrentOption.TabIndex = 20
        Me.CoCurrentOption.TabStop = True
        Me.CoCurrentOption.Text = "Co-Current Flow"
        Me.CoCurrentOption.UseVisualStyleBackColor = False
        '
        'Calc2Button
        '
        Me.Calc2Button.BackColor = System.Drawing.SystemColors.Control
        Me.Calc2Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Calc2Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Calc2Button.Location = New System.Drawing.Point(319, 43)
        Me.Calc2Button.Name = "Calc2Button"
        Me.Calc2Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Calc2Button.Size = New System.Drawing.Size(95, 28)
        Me.Calc2Button.TabIndex = 19
        Me.Calc2Button.Text = "2: Calculate"
        Me.Calc2Button.UseVisualStyleBackColor = False
        '
        'LMTDLabel
        '
        Me.LMTDLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LMTDLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LMTDLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LMTDLabel.Location = New System.Drawing.Point(79, 54)
        Me.LMTDLabel.Name = "LMTDLabel"
        Me.LMTDLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LMTDLabel.Size = New System.Drawing.Size(78, 17)
        Me.LMTDLabel.TabIndex = 23
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(163, 54)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(46, 17)
        Me.Label82.TabIndex = 22
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame3.Controls.Add(Me.Label13)
        Me.Frame3.Controls.Add(Me.TcoldAverLabel)
        Me.Frame3.Controls.Add(Me.Label11)
        Me.Frame3.Controls.Add(Me.ThotAverLabel)
        Me.Frame3.Controls.Add(Me.Label9)
        Me.Frame3.Controls.Add(Me.Label8)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(8, 10)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(424, 41)
        Me.Frame3.TabIndex = 11
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Average Temperatures"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(303, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(33, 17)
        Me.Label13.TabIndex = 17
        '
        'TcoldAverLabel
        '
        Me.TcoldAverLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TcoldAverLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TcoldAverLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TcoldAverLabel.Location = New System.Drawing.Point(255, 16)
        Me.TcoldAverLabel.Name = "TcoldAverLabel"
        Me.TcoldAverLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TcoldAverLabel.Size = New System.Drawing.Size(41, 17)
        Me.TcoldAverLabel.TabIndex = 16
        Me.TcoldAverLabel.Text = "0"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(113, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(33, 17)
        Me.Label11.TabIndex = 15
        '
        'ThotAverLabel
        '
        Me.ThotAverLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ThotAverLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ThotAverLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ThotAverLabel.Location = New System.Drawing.Point(65, 16)
        Me.ThotAverLabel.Name = "ThotAverLabel"
        Me.ThotAverLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThotAverLabel.Size = New System.Drawing.Size(41, 17)
        Me.ThotAverLabel.TabIndex = 14
        Me.ThotAverLabel.Text = "0"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(184, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(65, 17)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Cold Side"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(49, 17)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Hot Side"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame2.Controls.Add(Me.CalcFlowButton)
        Me.Frame2.Controls.Add(Me.Label7)
        Me.Frame2.Controls.Add(Me.Label6)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 138)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(424, 41)
        Me.Frame2.TabIndex = 5
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Unknown Flow rate"
        Me.Frame2.Visible = False
        '
        'CalcFlowButton
        '
        Me.CalcFlowButton.BackColor = System.Drawing.SystemColors.Control
        Me.CalcFlowButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CalcFlowButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CalcFlowButton.Location = New System.Drawing.Point(318, 8)
        Me.CalcFlowButton.Name = "CalcFlowButton"
        Me.CalcFlowButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CalcFlowButton.Size = New System.Drawing.Size(95, 28)
        Me.CalcFlowButton.TabIndex = 6
        Me.CalcFlowButton.Text = "1: Calculate"
        Me.CalcFlowButton.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(152, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(97, 17)
        Me.Label7.TabIndex = 10
        Me.Label7.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(255, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(57, 17)
        Me.Label6.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(128, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(97, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(130, 17)
        Me.Label4.TabIndex = 7
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Calc1Button)
        Me.Frame1.Controls.Add(Me.DutyUnitLabel)
        Me.Frame1.Controls.Add(Me.DutyLabel)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 53)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(424, 81)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Heat Load"
        '
        'Calc1Button
        '
        Me.Calc1Button.BackColor = System.Drawing.SystemColors.Control
        Me.Calc1Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Calc1Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Calc1Button.Location = New System.Drawing.Point(319, 47)
        Me.Calc1Button.Name = "Calc1Button"
        Me.Calc1Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Calc1Button.Size = New System.Drawing.Size(95, 28)
        Me.Calc1Button.TabIndex = 4
        Me.Calc1Button.Text = "1: Calculate"
        Me.Calc1Button.UseVisualStyleBackColor = False
        '
        'DutyUnitLabel
        '
        Me.DutyUnitLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DutyUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DutyUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DutyUnitLabel.Location = New System.Drawing.Point(168, 32)
        Me.DutyUnitLabel.Name = "DutyUnitLabel"
        Me.DutyUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DutyUnitLabel.Size = New System.Drawing.Size(97, 17)
        Me.DutyUnitLabel.TabIndex = 3
        '
        'DutyLabel
        '
        Me.DutyLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DutyLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DutyLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DutyLabel.Location = New System.Drawing.Point(48, 32)
        Me.DutyLabel.Name = "DutyLabel"
        Me.DutyLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DutyLabel.Size = New System.Drawing.Size(113, 17)
        Me.DutyLabel.TabIndex = 2
        Me.DutyLabel.Text = "0"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(25, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Q = "
        '
        'Calc1Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(436, 466)
        Me.Controls.Add(Me.ChartButton)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame8)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 50)
        Me.MaximizeBox = False
        Me.Name = "Calc1Form"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gasketed Plate Heat  Exchanger Design"
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ChartButton As System.Windows.Forms.Button
#End Region 
End Class
