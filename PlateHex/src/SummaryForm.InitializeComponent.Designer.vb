Partial Class SummaryForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
		' Set before the handle exists: under Mono, setting MdiParent in Load recreates the handle and the old window later crashes the program.
		Me.MdiParent = SoftwareMainForm
	End Sub

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SummaryForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NotesText = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.DatasheetButton = New System.Windows.Forms.Button
        Me.ExcelButton = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.AddtoCasesButton = New System.Windows.Forms.Button
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PassesLabel = New System.Windows.Forms.Label
        Me.Passes_Label = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.AreaSurLabel = New System.Windows.Forms.Label
        Me.AreaEffLabel = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.CompPackLenLabel = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.PlatePtLabel = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.ChPerPassLabel = New System.Windows.Forms.Label
        Me.AngleLabel = New System.Windows.Forms.Label
        Me.NoPlatesLabel = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.HtDutyLabel = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.UdLabel = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.UcLabel = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.PDropCLabel = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.HtCLabel = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.VelPortCLabel = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.PDropHLabel = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.HtHLabel = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.VelPortHLabel = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.LwLabel = New System.Windows.Forms.Label
        Me.LhLabel = New System.Windows.Forms.Label
        Me.DpLabel = New System.Windows.Forms.Label
        Me.LvLabel = New System.Windows.Forms.Label
        Me.LpLabel = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me._Label10_1 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label5_1 = New System.Windows.Forms.Label
        Me._Label8_2 = New System.Windows.Forms.Label
        Me._Label11_1 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me._Label39_0 = New System.Windows.Forms.Label
        Me._Label35_0 = New System.Windows.Forms.Label
        Me._Label16_0 = New System.Windows.Forms.Label
        Me._Label45_0 = New System.Windows.Forms.Label
        Me._Label17_0 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label7_1 = New System.Windows.Forms.Label
        Me._Label8_1 = New System.Windows.Forms.Label
        Me._Label12_0 = New System.Windows.Forms.Label
        Me._Label11_0 = New System.Windows.Forms.Label
        Me._Label10_0 = New System.Windows.Forms.Label
        Me._Label9_0 = New System.Windows.Forms.Label
        Me._Label7_0 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Dp_Label = New System.Windows.Forms.Label
        Me.Lh_Label = New System.Windows.Forms.Label
        Me.Lw_Label = New System.Windows.Forms.Label
        Me.Lv_Label = New System.Windows.Forms.Label
        Me.Lp_Label1 = New System.Windows.Forms.Label
        Me.Plate_Image1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MassFCUnitLabel = New System.Windows.Forms.Label
        Me.MassFCLabel = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.MassFHUnitLabel = New System.Windows.Forms.Label
        Me.MassFHLabel = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ChannelSpacingUnitLabel = New System.Windows.Forms.Label
        Me.ChannelSpacingLabel = New System.Windows.Forms.Label
        Me.PlateThicknessUnitLabel = New System.Windows.Forms.Label
        Me.PlateThicknessLabel = New System.Windows.Forms.Label
        Me.LMTDUnitLabel = New System.Windows.Forms.Label
        Me.LMTDLabel = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.SafetyFactorLabel = New System.Windows.Forms.Label
        Me.OverDesignLabel = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        CType(Me.Plate_Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'NotesText
        '
        Me.NotesText.AcceptsReturn = True
        Me.NotesText.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NotesText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NotesText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NotesText.Location = New System.Drawing.Point(645, 243)
        Me.NotesText.MaxLength = 1000
        Me.NotesText.Multiline = True
        Me.NotesText.Name = "NotesText"
        Me.NotesText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NotesText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.NotesText.Size = New System.Drawing.Size(178, 250)
        Me.NotesText.TabIndex = 118
        Me.NotesText.Text = "Click to add Notes/Holds"
        Me.ToolTip1.SetToolTip(Me.NotesText, "Click to Edit")
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(297, 6)
        Me.Text2.MaxLength = 45
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(526, 20)
        Me.Text2.TabIndex = 117
        Me.Text2.Text = "Summary of proposed design"
        Me.ToolTip1.SetToolTip(Me.Text2, "Click to Edit")
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(7, 6)
        Me.Text1.MaxLength = 180
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(284, 76)
        Me.Text1.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.Text1, "Click to Edit")
        '
        'DatasheetButton
        '
        Me.DatasheetButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DatasheetButton.Image = My.Resources.Resources.Summary
        Me.DatasheetButton.Location = New System.Drawing.Point(80, 566)
        Me.DatasheetButton.Name = "DatasheetButton"
        Me.DatasheetButton.Size = New System.Drawing.Size(45, 36)
        Me.DatasheetButton.TabIndex = 131
        Me.DatasheetButton.Text = " "
        Me.ToolTip1.SetToolTip(Me.DatasheetButton, "Export to Ms Excel Engineering Datasheet")
        Me.DatasheetButton.UseVisualStyleBackColor = True
        '
        'ExcelButton
        '
        Me.ExcelButton.BackColor = System.Drawing.Color.White
        Me.ExcelButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExcelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExcelButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExcelButton.Image = CType(resources.GetObject("ExcelButton.Image"), System.Drawing.Image)
        Me.ExcelButton.Location = New System.Drawing.Point(146, 566)
        Me.ExcelButton.Name = "ExcelButton"
        Me.ExcelButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExcelButton.Size = New System.Drawing.Size(45, 36)
        Me.ExcelButton.TabIndex = 130
        Me.ExcelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.ExcelButton, "Export to Ms Excel")
        Me.ExcelButton.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = My.Resources.Resources.Camera
        Me.Button1.Location = New System.Drawing.Point(283, 566)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(45, 36)
        Me.Button1.TabIndex = 132
        Me.ToolTip1.SetToolTip(Me.Button1, "Capture Screen Shot to Clipboard")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = My.Resources.Resources.Printer
        Me.Button2.Location = New System.Drawing.Point(16, 566)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(45, 36)
        Me.Button2.TabIndex = 133
        Me.ToolTip1.SetToolTip(Me.Button2, "Printable version")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Image = My.Resources.Resources.delete
        Me.Button3.Location = New System.Drawing.Point(775, 566)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(45, 36)
        Me.Button3.TabIndex = 134
        Me.ToolTip1.SetToolTip(Me.Button3, "Close")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Image = My.Resources.Resources.RefreshArrow_Blue
        Me.Button4.Location = New System.Drawing.Point(217, 566)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(45, 36)
        Me.Button4.TabIndex = 135
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button4, "Reload")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'AddtoCasesButton
        '
        Me.AddtoCasesButton.BackColor = System.Drawing.Color.White
        Me.AddtoCasesButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddtoCasesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddtoCasesButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddtoCasesButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AddtoCasesButton.Image = My.Resources.Resources.add
        Me.AddtoCasesButton.Location = New System.Drawing.Point(358, 566)
        Me.AddtoCasesButton.Name = "AddtoCasesButton"
        Me.AddtoCasesButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddtoCasesButton.Size = New System.Drawing.Size(45, 36)
        Me.AddtoCasesButton.TabIndex = 137
        Me.AddtoCasesButton.Text = "C"
        Me.ToolTip1.SetToolTip(Me.AddtoCasesButton, "Add to Case list")
        Me.AddtoCasesButton.UseVisualStyleBackColor = False
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'PassesLabel
        '
        Me.PassesLabel.BackColor = System.Drawing.Color.Transparent
        Me.PassesLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PassesLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PassesLabel.Location = New System.Drawing.Point(222, 56)
        Me.PassesLabel.Name = "PassesLabel"
        Me.PassesLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PassesLabel.Size = New System.Drawing.Size(33, 17)
        Me.PassesLabel.TabIndex = 116
        Me.PassesLabel.Text = "-"
        '
        'Passes_Label
        '
        Me.Passes_Label.BackColor = System.Drawing.Color.Transparent
        Me.Passes_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Passes_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Passes_Label.Location = New System.Drawing.Point(150, 56)
        Me.Passes_Label.Name = "Passes_Label"
        Me.Passes_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Passes_Label.Size = New System.Drawing.Size(66, 17)
        Me.Passes_Label.TabIndex = 115
        Me.Passes_Label.Text = "Passes ="
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(107, 36)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label100.Size = New System.Drawing.Size(25, 17)
        Me.Label100.TabIndex = 114
        Me.Label100.Text = "-"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(107, 14)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(25, 17)
        Me.Label99.TabIndex = 113
        Me.Label99.Text = "-"
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(252, 36)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(25, 17)
        Me.Label98.TabIndex = 112
        Me.Label98.Text = "-"
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(107, 56)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(25, 17)
        Me.Label97.TabIndex = 111
        Me.Label97.Text = "-"
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(252, 14)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(25, 17)
        Me.Label96.TabIndex = 110
        Me.Label96.Text = "-"
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(100, 298)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(57, 17)
        Me.Label95.TabIndex = 109
        Me.Label95.Text = "-"
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(100, 279)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(57, 17)
        Me.Label94.TabIndex = 108
        Me.Label94.Text = "-"
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(100, 223)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label93.Size = New System.Drawing.Size(57, 17)
        Me.Label93.TabIndex = 107
        Me.Label93.Text = "-"
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(100, 206)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(57, 17)
        Me.Label92.TabIndex = 106
        Me.Label92.Text = "-"
        '
        'AreaSurLabel
        '
        Me.AreaSurLabel.BackColor = System.Drawing.Color.Transparent
        Me.AreaSurLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AreaSurLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AreaSurLabel.Location = New System.Drawing.Point(6, 298)
        Me.AreaSurLabel.Name = "AreaSurLabel"
        Me.AreaSurLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AreaSurLabel.Size = New System.Drawing.Size(88, 17)
        Me.AreaSurLabel.TabIndex = 105
        Me.AreaSurLabel.Text = "-"
        '
        'AreaEffLabel
        '
        Me.AreaEffLabel.BackColor = System.Drawing.Color.Transparent
        Me.AreaEffLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AreaEffLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AreaEffLabel.Location = New System.Drawing.Point(6, 279)
        Me.AreaEffLabel.Name = "AreaEffLabel"
        Me.AreaEffLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AreaEffLabel.Size = New System.Drawing.Size(88, 17)
        Me.AreaEffLabel.TabIndex = 104
        Me.AreaEffLabel.Text = "-"
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(6, 223)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(83, 17)
        Me.Label89.TabIndex = 103
        Me.Label89.Text = "-"
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(7, 206)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(87, 17)
        Me.Label88.TabIndex = 102
        Me.Label88.Text = "-"
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(100, 187)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label87.Size = New System.Drawing.Size(57, 17)
        Me.Label87.TabIndex = 101
        Me.Label87.Text = "-"
        '
        'CompPackLenLabel
        '
        Me.CompPackLenLabel.BackColor = System.Drawing.Color.Transparent
        Me.CompPackLenLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CompPackLenLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CompPackLenLabel.Location = New System.Drawing.Point(7, 187)
        Me.CompPackLenLabel.Name = "CompPackLenLabel"
        Me.CompPackLenLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompPackLenLabel.Size = New System.Drawing.Size(82, 17)
        Me.CompPackLenLabel.TabIndex = 100
        Me.CompPackLenLabel.Text = "-"
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(100, 171)
        Me.Label85.Name = "Label85"
        Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label85.Size = New System.Drawing.Size(57, 17)
        Me.Label85.TabIndex = 99
        Me.Label85.Text = "-"
        '
        'PlatePtLabel
        '
        Me.PlatePtLabel.BackColor = System.Drawing.Color.Transparent
        Me.PlatePtLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PlatePtLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PlatePtLabel.Location = New System.Drawing.Point(7, 171)
        Me.PlatePtLabel.Name = "PlatePtLabel"
        Me.PlatePtLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlatePtLabel.Size = New System.Drawing.Size(87, 17)
        Me.PlatePtLabel.TabIndex = 98
        Me.PlatePtLabel.Text = "-"
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(100, 139)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(58, 17)
        Me.Label83.TabIndex = 97
        Me.Label83.Text = "Degrees"
        '
        'ChPerPassLabel
        '
        Me.ChPerPassLabel.BackColor = System.Drawing.Color.Transparent
        Me.ChPerPassLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChPerPassLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChPerPassLabel.Location = New System.Drawing.Point(7, 155)
        Me.ChPerPassLabel.Name = "ChPerPassLabel"
        Me.ChPerPassLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChPerPassLabel.Size = New System.Drawing.Size(73, 17)
        Me.ChPerPassLabel.TabIndex = 96
        Me.ChPerPassLabel.Text = "-"
        '
        'AngleLabel
        '
        Me.AngleLabel.BackColor = System.Drawing.Color.Transparent
        Me.AngleLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AngleLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AngleLabel.Location = New System.Drawing.Point(7, 139)
        Me.AngleLabel.Name = "AngleLabel"
        Me.AngleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AngleLabel.Size = New System.Drawing.Size(48, 17)
        Me.AngleLabel.TabIndex = 95
        Me.AngleLabel.Text = "-"
        '
        'NoPlatesLabel
        '
        Me.NoPlatesLabel.BackColor = System.Drawing.Color.Transparent
        Me.NoPlatesLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.NoPlatesLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NoPlatesLabel.Location = New System.Drawing.Point(7, 123)
        Me.NoPlatesLabel.Name = "NoPlatesLabel"
        Me.NoPlatesLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NoPlatesLabel.Size = New System.Drawing.Size(73, 17)
        Me.NoPlatesLabel.TabIndex = 94
        Me.NoPlatesLabel.Text = "-"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(100, 103)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(57, 17)
        Me.Label77.TabIndex = 93
        Me.Label77.Text = "-"
        '
        'HtDutyLabel
        '
        Me.HtDutyLabel.BackColor = System.Drawing.Color.Transparent
        Me.HtDutyLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.HtDutyLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HtDutyLabel.Location = New System.Drawing.Point(7, 103)
        Me.HtDutyLabel.Name = "HtDutyLabel"
        Me.HtDutyLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HtDutyLabel.Size = New System.Drawing.Size(87, 17)
        Me.HtDutyLabel.TabIndex = 92
        Me.HtDutyLabel.Text = "-"
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(100, 85)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(57, 17)
        Me.Label75.TabIndex = 91
        Me.Label75.Text = "-"
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(7, 85)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(87, 17)
        Me.Label74.TabIndex = 90
        Me.Label74.Text = "-"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(100, 69)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(57, 17)
        Me.Label73.TabIndex = 89
        Me.Label73.Text = "-"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(7, 69)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(87, 17)
        Me.Label72.TabIndex = 88
        Me.Label72.Text = "-"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(100, 50)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(65, 17)
        Me.Label71.TabIndex = 87
        Me.Label71.Text = "-"
        '
        'UdLabel
        '
        Me.UdLabel.BackColor = System.Drawing.Color.Transparent
        Me.UdLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.UdLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UdLabel.Location = New System.Drawing.Point(7, 50)
        Me.UdLabel.Name = "UdLabel"
        Me.UdLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UdLabel.Size = New System.Drawing.Size(87, 17)
        Me.UdLabel.TabIndex = 86
        Me.UdLabel.Text = "-"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(100, 34)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(65, 17)
        Me.Label69.TabIndex = 85
        Me.Label69.Text = "-"
        '
        'UcLabel
        '
        Me.UcLabel.BackColor = System.Drawing.Color.Transparent
        Me.UcLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.UcLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UcLabel.Location = New System.Drawing.Point(7, 34)
        Me.UcLabel.Name = "UcLabel"
        Me.UcLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UcLabel.Size = New System.Drawing.Size(87, 17)
        Me.UcLabel.TabIndex = 84
        Me.UcLabel.Text = "-"
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(96, 158)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(57, 17)
        Me.Label67.TabIndex = 83
        Me.Label67.Text = "-"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(97, 141)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(57, 17)
        Me.Label66.TabIndex = 82
        Me.Label66.Text = "-"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(97, 124)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(57, 17)
        Me.Label65.TabIndex = 81
        Me.Label65.Text = "-"
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(96, 107)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(78, 17)
        Me.Label64.TabIndex = 80
        Me.Label64.Text = "-"
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(97, 71)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(57, 17)
        Me.Label62.TabIndex = 79
        Me.Label62.Text = "-"
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(96, 52)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(57, 17)
        Me.Label61.TabIndex = 78
        Me.Label61.Text = "-"
        '
        'PDropCLabel
        '
        Me.PDropCLabel.BackColor = System.Drawing.Color.Transparent
        Me.PDropCLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PDropCLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PDropCLabel.Location = New System.Drawing.Point(7, 158)
        Me.PDropCLabel.Name = "PDropCLabel"
        Me.PDropCLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PDropCLabel.Size = New System.Drawing.Size(76, 17)
        Me.PDropCLabel.TabIndex = 77
        Me.PDropCLabel.Text = "-"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(7, 141)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(76, 17)
        Me.Label59.TabIndex = 76
        Me.Label59.Text = "-"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(7, 124)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(76, 17)
        Me.Label58.TabIndex = 75
        Me.Label58.Text = "-"
        '
        'HtCLabel
        '
        Me.HtCLabel.BackColor = System.Drawing.Color.Transparent
        Me.HtCLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.HtCLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HtCLabel.Location = New System.Drawing.Point(6, 107)
        Me.HtCLabel.Name = "HtCLabel"
        Me.HtCLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HtCLabel.Size = New System.Drawing.Size(77, 17)
        Me.HtCLabel.TabIndex = 74
        Me.HtCLabel.Text = "-"
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(7, 88)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(76, 17)
        Me.Label56.TabIndex = 73
        Me.Label56.Text = "-"
        '
        'VelPortCLabel
        '
        Me.VelPortCLabel.BackColor = System.Drawing.Color.Transparent
        Me.VelPortCLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.VelPortCLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VelPortCLabel.Location = New System.Drawing.Point(7, 71)
        Me.VelPortCLabel.Name = "VelPortCLabel"
        Me.VelPortCLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VelPortCLabel.Size = New System.Drawing.Size(76, 17)
        Me.VelPortCLabel.TabIndex = 72
        Me.VelPortCLabel.Text = "-"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(7, 52)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(76, 17)
        Me.Label53.TabIndex = 71
        Me.Label53.Text = "-"
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(157, 35)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(17, 17)
        Me.Label52.TabIndex = 70
        Me.Label52.Text = "-"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(100, 33)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(51, 17)
        Me.Label48.TabIndex = 69
        Me.Label48.Text = "-"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(66, 33)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(17, 17)
        Me.Label47.TabIndex = 68
        Me.Label47.Text = "-"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(6, 33)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(54, 17)
        Me.Label46.TabIndex = 67
        Me.Label46.Text = "-"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(6, 15)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(161, 17)
        Me.Label44.TabIndex = 66
        Me.Label44.Text = "-"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(95, 158)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(57, 17)
        Me.Label43.TabIndex = 65
        Me.Label43.Text = "-"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(95, 141)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(57, 17)
        Me.Label42.TabIndex = 64
        Me.Label42.Text = "-"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(95, 124)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(57, 17)
        Me.Label41.TabIndex = 63
        Me.Label41.Text = "-"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(95, 107)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(79, 17)
        Me.Label40.TabIndex = 62
        Me.Label40.Text = "-"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(95, 71)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(57, 17)
        Me.Label37.TabIndex = 61
        Me.Label37.Text = "-"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(95, 52)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(57, 17)
        Me.Label36.TabIndex = 60
        Me.Label36.Text = "-"
        '
        'PDropHLabel
        '
        Me.PDropHLabel.BackColor = System.Drawing.Color.Transparent
        Me.PDropHLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PDropHLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PDropHLabel.Location = New System.Drawing.Point(6, 158)
        Me.PDropHLabel.Name = "PDropHLabel"
        Me.PDropHLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PDropHLabel.Size = New System.Drawing.Size(74, 17)
        Me.PDropHLabel.TabIndex = 59
        Me.PDropHLabel.Text = "-"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(6, 141)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(74, 17)
        Me.Label33.TabIndex = 58
        Me.Label33.Text = "-"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(6, 124)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(74, 17)
        Me.Label32.TabIndex = 57
        Me.Label32.Text = "-"
        '
        'HtHLabel
        '
        Me.HtHLabel.BackColor = System.Drawing.Color.Transparent
        Me.HtHLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.HtHLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HtHLabel.Location = New System.Drawing.Point(6, 107)
        Me.HtHLabel.Name = "HtHLabel"
        Me.HtHLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HtHLabel.Size = New System.Drawing.Size(83, 17)
        Me.HtHLabel.TabIndex = 56
        Me.HtHLabel.Text = "-"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(6, 88)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(49, 17)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "-"
        '
        'VelPortHLabel
        '
        Me.VelPortHLabel.BackColor = System.Drawing.Color.Transparent
        Me.VelPortHLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.VelPortHLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VelPortHLabel.Location = New System.Drawing.Point(6, 71)
        Me.VelPortHLabel.Name = "VelPortHLabel"
        Me.VelPortHLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VelPortHLabel.Size = New System.Drawing.Size(74, 17)
        Me.VelPortHLabel.TabIndex = 54
        Me.VelPortHLabel.Text = "-"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(6, 52)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(74, 17)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "-"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(157, 35)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(17, 17)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "-"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(60, 35)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(22, 17)
        Me.Label25.TabIndex = 51
        Me.Label25.Text = "-"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(102, 35)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(50, 17)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "-"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(7, 35)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(49, 17)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "-"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(6, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(169, 17)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "-"
        '
        'LwLabel
        '
        Me.LwLabel.BackColor = System.Drawing.Color.Transparent
        Me.LwLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LwLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LwLabel.Location = New System.Drawing.Point(52, 36)
        Me.LwLabel.Name = "LwLabel"
        Me.LwLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LwLabel.Size = New System.Drawing.Size(49, 17)
        Me.LwLabel.TabIndex = 47
        Me.LwLabel.Text = "-"
        '
        'LhLabel
        '
        Me.LhLabel.BackColor = System.Drawing.Color.Transparent
        Me.LhLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LhLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LhLabel.Location = New System.Drawing.Point(52, 14)
        Me.LhLabel.Name = "LhLabel"
        Me.LhLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LhLabel.Size = New System.Drawing.Size(49, 17)
        Me.LhLabel.TabIndex = 46
        Me.LhLabel.Text = "-"
        '
        'DpLabel
        '
        Me.DpLabel.BackColor = System.Drawing.Color.Transparent
        Me.DpLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DpLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DpLabel.Location = New System.Drawing.Point(197, 36)
        Me.DpLabel.Name = "DpLabel"
        Me.DpLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DpLabel.Size = New System.Drawing.Size(49, 17)
        Me.DpLabel.TabIndex = 45
        Me.DpLabel.Text = "-"
        '
        'LvLabel
        '
        Me.LvLabel.BackColor = System.Drawing.Color.Transparent
        Me.LvLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LvLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LvLabel.Location = New System.Drawing.Point(52, 56)
        Me.LvLabel.Name = "LvLabel"
        Me.LvLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LvLabel.Size = New System.Drawing.Size(49, 17)
        Me.LvLabel.TabIndex = 44
        Me.LvLabel.Text = "-"
        '
        'LpLabel
        '
        Me.LpLabel.BackColor = System.Drawing.Color.Transparent
        Me.LpLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LpLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LpLabel.Location = New System.Drawing.Point(198, 14)
        Me.LpLabel.Name = "LpLabel"
        Me.LpLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LpLabel.Size = New System.Drawing.Size(49, 17)
        Me.LpLabel.TabIndex = 43
        Me.LpLabel.Text = "-"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 309)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(58, 13)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "Heat Duty:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 505)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Surface Area:"
        '
        '_Label10_1
        '
        Me._Label10_1.BackColor = System.Drawing.Color.Transparent
        Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label10_1.Location = New System.Drawing.Point(84, 33)
        Me._Label10_1.Name = "_Label10_1"
        Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_1.Size = New System.Drawing.Size(13, 17)
        Me._Label10_1.TabIndex = 31
        Me._Label10_1.Text = "/"
        '
        '_Label1_2
        '
        Me._Label1_2.AutoSize = True
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(6, 329)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(91, 13)
        Me._Label1_2.TabIndex = 29
        Me._Label1_2.Text = "Number of Plates:"
        '
        '_Label3_1
        '
        Me._Label3_1.AutoSize = True
        Me._Label3_1.BackColor = System.Drawing.Color.Transparent
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_1.Location = New System.Drawing.Point(6, 361)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(111, 13)
        Me._Label3_1.TabIndex = 28
        Me._Label3_1.Text = "No of Channels/Pass:"
        '
        '_Label5_1
        '
        Me._Label5_1.AutoSize = True
        Me._Label5_1.BackColor = System.Drawing.Color.Transparent
        Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_1.Location = New System.Drawing.Point(6, 377)
        Me._Label5_1.Name = "_Label5_1"
        Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_1.Size = New System.Drawing.Size(61, 13)
        Me._Label5_1.TabIndex = 27
        Me._Label5_1.Text = "Plate Pitch:"
        '
        '_Label8_2
        '
        Me._Label8_2.AutoSize = True
        Me._Label8_2.BackColor = System.Drawing.Color.Transparent
        Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label8_2.Location = New System.Drawing.Point(6, 393)
        Me._Label8_2.Name = "_Label8_2"
        Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_2.Size = New System.Drawing.Size(131, 13)
        Me._Label8_2.TabIndex = 26
        Me._Label8_2.Text = "Comp. Plate Pack Length:"
        '
        '_Label11_1
        '
        Me._Label11_1.AutoSize = True
        Me._Label11_1.BackColor = System.Drawing.Color.Transparent
        Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label11_1.Location = New System.Drawing.Point(6, 413)
        Me._Label11_1.Name = "_Label11_1"
        Me._Label11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_1.Size = New System.Drawing.Size(147, 13)
        Me._Label11_1.TabIndex = 25
        Me._Label11_1.Text = "Channel Equivalent Diameter:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(6, 430)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(101, 13)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "Channel Flow area: "
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(6, 486)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(104, 13)
        Me.Label54.TabIndex = 23
        Me.Label54.Text = "Total Effective Area:"
        '
        '_Label39_0
        '
        Me._Label39_0.AutoSize = True
        Me._Label39_0.BackColor = System.Drawing.Color.Transparent
        Me._Label39_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label39_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label39_0.Location = New System.Drawing.Point(6, 107)
        Me._Label39_0.Name = "_Label39_0"
        Me._Label39_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label39_0.Size = New System.Drawing.Size(128, 13)
        Me._Label39_0.TabIndex = 22
        Me._Label39_0.Text = "Heat Transfer Coefficient:"
        '
        '_Label35_0
        '
        Me._Label35_0.AutoSize = True
        Me._Label35_0.BackColor = System.Drawing.Color.Transparent
        Me._Label35_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label35_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label35_0.Location = New System.Drawing.Point(6, 88)
        Me._Label35_0.Name = "_Label35_0"
        Me._Label35_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label35_0.Size = New System.Drawing.Size(85, 13)
        Me._Label35_0.TabIndex = 21
        Me._Label35_0.Text = "Nusselt Number:"
        '
        '_Label16_0
        '
        Me._Label16_0.AutoSize = True
        Me._Label16_0.BackColor = System.Drawing.Color.Transparent
        Me._Label16_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label16_0.Location = New System.Drawing.Point(6, 52)
        Me._Label16_0.Name = "_Label16_0"
        Me._Label16_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_0.Size = New System.Drawing.Size(97, 13)
        Me._Label16_0.TabIndex = 20
        Me._Label16_0.Text = "Port Mass Velocity:"
        '
        '_Label45_0
        '
        Me._Label45_0.AutoSize = True
        Me._Label45_0.BackColor = System.Drawing.Color.Transparent
        Me._Label45_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label45_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label45_0.Location = New System.Drawing.Point(6, 71)
        Me._Label45_0.Name = "_Label45_0"
        Me._Label45_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label45_0.Size = New System.Drawing.Size(108, 13)
        Me._Label45_0.TabIndex = 19
        Me._Label45_0.Text = "Velocity through Port:"
        '
        '_Label17_0
        '
        Me._Label17_0.AutoSize = True
        Me._Label17_0.BackColor = System.Drawing.Color.Transparent
        Me._Label17_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label17_0.Location = New System.Drawing.Point(6, 158)
        Me._Label17_0.Name = "_Label17_0"
        Me._Label17_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_0.Size = New System.Drawing.Size(104, 13)
        Me._Label17_0.TabIndex = 18
        Me._Label17_0.Text = "Total Pressure Drop:"
        '
        '_Label1_1
        '
        Me._Label1_1.AutoSize = True
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(6, 240)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(60, 13)
        Me._Label1_1.TabIndex = 17
        Me._Label1_1.Text = "Uo - Clean:"
        '
        '_Label2_1
        '
        Me._Label2_1.AutoSize = True
        Me._Label2_1.BackColor = System.Drawing.Color.Transparent
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_1.Location = New System.Drawing.Point(6, 256)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(65, 13)
        Me._Label2_1.TabIndex = 16
        Me._Label2_1.Text = "Uo - Fouled:"
        '
        '_Label7_1
        '
        Me._Label7_1.AutoSize = True
        Me._Label7_1.BackColor = System.Drawing.Color.Transparent
        Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label7_1.Location = New System.Drawing.Point(6, 275)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_1.Size = New System.Drawing.Size(88, 13)
        Me._Label7_1.TabIndex = 15
        Me._Label7_1.Text = "Clean Heat Duty:"
        '
        '_Label8_1
        '
        Me._Label8_1.AutoSize = True
        Me._Label8_1.BackColor = System.Drawing.Color.Transparent
        Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label8_1.Location = New System.Drawing.Point(6, 291)
        Me._Label8_1.Name = "_Label8_1"
        Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_1.Size = New System.Drawing.Size(93, 13)
        Me._Label8_1.TabIndex = 14
        Me._Label8_1.Text = "Fouled Heat Duty:"
        '
        '_Label12_0
        '
        Me._Label12_0.AutoSize = True
        Me._Label12_0.BackColor = System.Drawing.Color.Transparent
        Me._Label12_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label12_0.Location = New System.Drawing.Point(6, 141)
        Me._Label12_0.Name = "_Label12_0"
        Me._Label12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_0.Size = New System.Drawing.Size(119, 13)
        Me._Label12_0.TabIndex = 13
        Me._Label12_0.Text = "Channel Pressure Drop:"
        '
        '_Label11_0
        '
        Me._Label11_0.AutoSize = True
        Me._Label11_0.BackColor = System.Drawing.Color.Transparent
        Me._Label11_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label11_0.Location = New System.Drawing.Point(6, 124)
        Me._Label11_0.Name = "_Label11_0"
        Me._Label11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_0.Size = New System.Drawing.Size(99, 13)
        Me._Label11_0.TabIndex = 12
        Me._Label11_0.Text = "Port Pressure Drop:"
        '
        '_Label10_0
        '
        Me._Label10_0.BackColor = System.Drawing.Color.Transparent
        Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label10_0.Location = New System.Drawing.Point(88, 35)
        Me._Label10_0.Name = "_Label10_0"
        Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_0.Size = New System.Drawing.Size(10, 17)
        Me._Label10_0.TabIndex = 11
        Me._Label10_0.Text = "/"
        '
        '_Label9_0
        '
        Me._Label9_0.AutoSize = True
        Me._Label9_0.BackColor = System.Drawing.Color.Transparent
        Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label9_0.Location = New System.Drawing.Point(6, 35)
        Me._Label9_0.Name = "_Label9_0"
        Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_0.Size = New System.Drawing.Size(51, 13)
        Me._Label9_0.TabIndex = 10
        Me._Label9_0.Text = "From/To:"
        '
        '_Label7_0
        '
        Me._Label7_0.AutoSize = True
        Me._Label7_0.BackColor = System.Drawing.Color.Transparent
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label7_0.Location = New System.Drawing.Point(6, 16)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(38, 13)
        Me._Label7_0.TabIndex = 8
        Me._Label7_0.Text = "Name:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 345)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Chevron Angle:"
        '
        'Dp_Label
        '
        Me.Dp_Label.BackColor = System.Drawing.Color.Transparent
        Me.Dp_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dp_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dp_Label.Location = New System.Drawing.Point(151, 36)
        Me.Dp_Label.Name = "Dp_Label"
        Me.Dp_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Dp_Label.Size = New System.Drawing.Size(41, 17)
        Me.Dp_Label.TabIndex = 6
        Me.Dp_Label.Text = "Dp ="
        '
        'Lh_Label
        '
        Me.Lh_Label.BackColor = System.Drawing.Color.Transparent
        Me.Lh_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lh_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lh_Label.Location = New System.Drawing.Point(6, 14)
        Me.Lh_Label.Name = "Lh_Label"
        Me.Lh_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lh_Label.Size = New System.Drawing.Size(41, 17)
        Me.Lh_Label.TabIndex = 5
        Me.Lh_Label.Text = "Lh ="
        '
        'Lw_Label
        '
        Me.Lw_Label.BackColor = System.Drawing.Color.Transparent
        Me.Lw_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lw_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lw_Label.Location = New System.Drawing.Point(6, 36)
        Me.Lw_Label.Name = "Lw_Label"
        Me.Lw_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lw_Label.Size = New System.Drawing.Size(41, 17)
        Me.Lw_Label.TabIndex = 4
        Me.Lw_Label.Text = "Lw ="
        '
        'Lv_Label
        '
        Me.Lv_Label.BackColor = System.Drawing.Color.Transparent
        Me.Lv_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lv_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lv_Label.Location = New System.Drawing.Point(6, 56)
        Me.Lv_Label.Name = "Lv_Label"
        Me.Lv_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lv_Label.Size = New System.Drawing.Size(41, 17)
        Me.Lv_Label.TabIndex = 3
        Me.Lv_Label.Text = "Lv ="
        '
        'Lp_Label1
        '
        Me.Lp_Label1.BackColor = System.Drawing.Color.Transparent
        Me.Lp_Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lp_Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lp_Label1.Location = New System.Drawing.Point(151, 14)
        Me.Lp_Label1.Name = "Lp_Label1"
        Me.Lp_Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lp_Label1.Size = New System.Drawing.Size(33, 17)
        Me.Lp_Label1.TabIndex = 2
        Me.Lp_Label1.Text = "Lp ="
        '
        'Plate_Image1
        '
        Me.Plate_Image1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Plate_Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Plate_Image1.Image = My.Resources.Resources.plate_small
        Me.Plate_Image1.Location = New System.Drawing.Point(49, 90)
        Me.Plate_Image1.Name = "Plate_Image1"
        Me.Plate_Image1.Size = New System.Drawing.Size(193, 388)
        Me.Plate_Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Plate_Image1.TabIndex = 122
        Me.Plate_Image1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MassFCUnitLabel)
        Me.GroupBox1.Controls.Add(Me.MassFCLabel)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me._Label10_1)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.VelPortCLabel)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.HtCLabel)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.PDropCLabel)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Location = New System.Drawing.Point(642, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 205)
        Me.GroupBox1.TabIndex = 125
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cold Side"
        '
        'MassFCUnitLabel
        '
        Me.MassFCUnitLabel.AutoSize = True
        Me.MassFCUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.MassFCUnitLabel.Location = New System.Drawing.Point(96, 177)
        Me.MassFCUnitLabel.Name = "MassFCUnitLabel"
        Me.MassFCUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.MassFCUnitLabel.TabIndex = 85
        Me.MassFCUnitLabel.Text = "-"
        '
        'MassFCLabel
        '
        Me.MassFCLabel.AutoSize = True
        Me.MassFCLabel.Location = New System.Drawing.Point(6, 177)
        Me.MassFCLabel.Name = "MassFCLabel"
        Me.MassFCLabel.Size = New System.Drawing.Size(10, 13)
        Me.MassFCLabel.TabIndex = 84
        Me.MassFCLabel.Text = "-"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.MassFHUnitLabel)
        Me.GroupBox2.Controls.Add(Me.MassFHLabel)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me._Label10_0)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.VelPortHLabel)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.HtHLabel)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.PDropHLabel)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Location = New System.Drawing.Point(458, 32)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(180, 205)
        Me.GroupBox2.TabIndex = 126
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Hot Side"
        '
        'MassFHUnitLabel
        '
        Me.MassFHUnitLabel.AutoSize = True
        Me.MassFHUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.MassFHUnitLabel.Location = New System.Drawing.Point(95, 177)
        Me.MassFHUnitLabel.Name = "MassFHUnitLabel"
        Me.MassFHUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.MassFHUnitLabel.TabIndex = 67
        Me.MassFHUnitLabel.Text = "-"
        '
        'MassFHLabel
        '
        Me.MassFHLabel.AutoSize = True
        Me.MassFHLabel.BackColor = System.Drawing.Color.Transparent
        Me.MassFHLabel.Location = New System.Drawing.Point(6, 177)
        Me.MassFHLabel.Name = "MassFHLabel"
        Me.MassFHLabel.Size = New System.Drawing.Size(10, 13)
        Me.MassFHLabel.TabIndex = 66
        Me.MassFHLabel.Text = "-"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me._Label7_0)
        Me.GroupBox3.Controls.Add(Me._Label9_0)
        Me.GroupBox3.Controls.Add(Me._Label16_0)
        Me.GroupBox3.Controls.Add(Me._Label45_0)
        Me.GroupBox3.Controls.Add(Me._Label35_0)
        Me.GroupBox3.Controls.Add(Me._Label39_0)
        Me.GroupBox3.Controls.Add(Me._Label11_0)
        Me.GroupBox3.Controls.Add(Me._Label12_0)
        Me.GroupBox3.Controls.Add(Me._Label17_0)
        Me.GroupBox3.Controls.Add(Me._Label1_1)
        Me.GroupBox3.Controls.Add(Me._Label2_1)
        Me.GroupBox3.Controls.Add(Me._Label7_1)
        Me.GroupBox3.Controls.Add(Me._Label8_1)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me._Label1_2)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me._Label8_2)
        Me.GroupBox3.Controls.Add(Me._Label5_1)
        Me.GroupBox3.Controls.Add(Me._Label3_1)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me._Label11_1)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Location = New System.Drawing.Point(296, 32)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(156, 528)
        Me.GroupBox3.TabIndex = 127
        Me.GroupBox3.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(6, 466)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(91, 13)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "Channel Spacing:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(6, 448)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 13)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Plate Thickness:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 222)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 13)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "LMTD (Corrected)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 177)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Mass Flow rate:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ChannelSpacingUnitLabel)
        Me.GroupBox4.Controls.Add(Me.ChannelSpacingLabel)
        Me.GroupBox4.Controls.Add(Me.PlateThicknessUnitLabel)
        Me.GroupBox4.Controls.Add(Me.PlateThicknessLabel)
        Me.GroupBox4.Controls.Add(Me.LMTDUnitLabel)
        Me.GroupBox4.Controls.Add(Me.LMTDLabel)
        Me.GroupBox4.Controls.Add(Me.UcLabel)
        Me.GroupBox4.Controls.Add(Me.Label69)
        Me.GroupBox4.Controls.Add(Me.UdLabel)
        Me.GroupBox4.Controls.Add(Me.Label71)
        Me.GroupBox4.Controls.Add(Me.Label72)
        Me.GroupBox4.Controls.Add(Me.Label73)
        Me.GroupBox4.Controls.Add(Me.Label74)
        Me.GroupBox4.Controls.Add(Me.Label75)
        Me.GroupBox4.Controls.Add(Me.HtDutyLabel)
        Me.GroupBox4.Controls.Add(Me.Label77)
        Me.GroupBox4.Controls.Add(Me.Label95)
        Me.GroupBox4.Controls.Add(Me.NoPlatesLabel)
        Me.GroupBox4.Controls.Add(Me.AreaSurLabel)
        Me.GroupBox4.Controls.Add(Me.Label94)
        Me.GroupBox4.Controls.Add(Me.AngleLabel)
        Me.GroupBox4.Controls.Add(Me.Label83)
        Me.GroupBox4.Controls.Add(Me.AreaEffLabel)
        Me.GroupBox4.Controls.Add(Me.ChPerPassLabel)
        Me.GroupBox4.Controls.Add(Me.PlatePtLabel)
        Me.GroupBox4.Controls.Add(Me.Label85)
        Me.GroupBox4.Controls.Add(Me.Label93)
        Me.GroupBox4.Controls.Add(Me.CompPackLenLabel)
        Me.GroupBox4.Controls.Add(Me.Label92)
        Me.GroupBox4.Controls.Add(Me.Label87)
        Me.GroupBox4.Controls.Add(Me.Label89)
        Me.GroupBox4.Controls.Add(Me.Label88)
        Me.GroupBox4.Location = New System.Drawing.Point(458, 238)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(180, 321)
        Me.GroupBox4.TabIndex = 128
        Me.GroupBox4.TabStop = False
        '
        'ChannelSpacingUnitLabel
        '
        Me.ChannelSpacingUnitLabel.AutoSize = True
        Me.ChannelSpacingUnitLabel.Location = New System.Drawing.Point(100, 259)
        Me.ChannelSpacingUnitLabel.Name = "ChannelSpacingUnitLabel"
        Me.ChannelSpacingUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ChannelSpacingUnitLabel.TabIndex = 111
        Me.ChannelSpacingUnitLabel.Text = "-"
        '
        'ChannelSpacingLabel
        '
        Me.ChannelSpacingLabel.AutoSize = True
        Me.ChannelSpacingLabel.Location = New System.Drawing.Point(7, 259)
        Me.ChannelSpacingLabel.Name = "ChannelSpacingLabel"
        Me.ChannelSpacingLabel.Size = New System.Drawing.Size(10, 13)
        Me.ChannelSpacingLabel.TabIndex = 110
        Me.ChannelSpacingLabel.Text = "-"
        '
        'PlateThicknessUnitLabel
        '
        Me.PlateThicknessUnitLabel.AutoSize = True
        Me.PlateThicknessUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.PlateThicknessUnitLabel.Location = New System.Drawing.Point(100, 241)
        Me.PlateThicknessUnitLabel.Name = "PlateThicknessUnitLabel"
        Me.PlateThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.PlateThicknessUnitLabel.TabIndex = 109
        Me.PlateThicknessUnitLabel.Text = "-"
        '
        'PlateThicknessLabel
        '
        Me.PlateThicknessLabel.AutoSize = True
        Me.PlateThicknessLabel.BackColor = System.Drawing.Color.Transparent
        Me.PlateThicknessLabel.Location = New System.Drawing.Point(6, 241)
        Me.PlateThicknessLabel.Name = "PlateThicknessLabel"
        Me.PlateThicknessLabel.Size = New System.Drawing.Size(10, 13)
        Me.PlateThicknessLabel.TabIndex = 108
        Me.PlateThicknessLabel.Text = "-"
        '
        'LMTDUnitLabel
        '
        Me.LMTDUnitLabel.AutoSize = True
        Me.LMTDUnitLabel.Location = New System.Drawing.Point(100, 16)
        Me.LMTDUnitLabel.Name = "LMTDUnitLabel"
        Me.LMTDUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.LMTDUnitLabel.TabIndex = 95
        Me.LMTDUnitLabel.Text = "-"
        '
        'LMTDLabel
        '
        Me.LMTDLabel.AutoSize = True
        Me.LMTDLabel.Location = New System.Drawing.Point(6, 16)
        Me.LMTDLabel.Name = "LMTDLabel"
        Me.LMTDLabel.Size = New System.Drawing.Size(10, 13)
        Me.LMTDLabel.TabIndex = 94
        Me.LMTDLabel.Text = "-"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Lh_Label)
        Me.GroupBox5.Controls.Add(Me.LhLabel)
        Me.GroupBox5.Controls.Add(Me.Label99)
        Me.GroupBox5.Controls.Add(Me.Lw_Label)
        Me.GroupBox5.Controls.Add(Me.LwLabel)
        Me.GroupBox5.Controls.Add(Me.Label100)
        Me.GroupBox5.Controls.Add(Me.Passes_Label)
        Me.GroupBox5.Controls.Add(Me.PassesLabel)
        Me.GroupBox5.Controls.Add(Me.Lp_Label1)
        Me.GroupBox5.Controls.Add(Me.LpLabel)
        Me.GroupBox5.Controls.Add(Me.Label98)
        Me.GroupBox5.Controls.Add(Me.Label96)
        Me.GroupBox5.Controls.Add(Me.DpLabel)
        Me.GroupBox5.Controls.Add(Me.Label97)
        Me.GroupBox5.Controls.Add(Me.Dp_Label)
        Me.GroupBox5.Controls.Add(Me.Lv_Label)
        Me.GroupBox5.Controls.Add(Me.LvLabel)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 479)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(283, 81)
        Me.GroupBox5.TabIndex = 129
        Me.GroupBox5.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.SafetyFactorLabel)
        Me.GroupBox6.Controls.Add(Me.OverDesignLabel)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Location = New System.Drawing.Point(645, 493)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(178, 67)
        Me.GroupBox6.TabIndex = 136
        Me.GroupBox6.TabStop = False
        '
        'SafetyFactorLabel
        '
        Me.SafetyFactorLabel.AutoSize = True
        Me.SafetyFactorLabel.Location = New System.Drawing.Point(100, 40)
        Me.SafetyFactorLabel.Name = "SafetyFactorLabel"
        Me.SafetyFactorLabel.Size = New System.Drawing.Size(10, 13)
        Me.SafetyFactorLabel.TabIndex = 3
        Me.SafetyFactorLabel.Text = "-"
        '
        'OverDesignLabel
        '
        Me.OverDesignLabel.AutoSize = True
        Me.OverDesignLabel.Location = New System.Drawing.Point(100, 16)
        Me.OverDesignLabel.Name = "OverDesignLabel"
        Me.OverDesignLabel.Size = New System.Drawing.Size(15, 13)
        Me.OverDesignLabel.TabIndex = 2
        Me.OverDesignLabel.Text = "%"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(7, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(73, 13)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Safety Factor:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(7, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Over Design:"
        '
        'SummaryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(829, 605)
        Me.Controls.Add(Me.AddtoCasesButton)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DatasheetButton)
        Me.Controls.Add(Me.ExcelButton)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.NotesText)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Plate_Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 50)
        Me.MaximizeBox = False
        Me.Name = "SummaryForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gasketed Plate Heat Exchanger Design - PHex"
        CType(Me.Plate_Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
#End Region 
End Class
