Partial Class Spec2Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Spec2Form))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.hFoulingButton = New System.Windows.Forms.Button()
        Me.UdButton = New System.Windows.Forms.Button()
        Me.AddPlatetoDBButton = New System.Windows.Forms.Button()
        Me.UserNuLabelButton = New System.Windows.Forms.Label()
        Me.ManufacturerDBButton = New System.Windows.Forms.Button()
        Me.refreshPictureBox = New System.Windows.Forms.PictureBox()
        Me.UnitConverterLabel = New System.Windows.Forms.Label()
        Me.ReButton = New System.Windows.Forms.Button()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.EnterAngleTextBox = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.EnlargmentText = New System.Windows.Forms.TextBox()
        Me.AngleCombo = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.limitationTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.UcAssumedText = New System.Windows.Forms.TextBox()
        Me.UdAssumedText = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.PlateTypeTextBox = New System.Windows.Forms.TextBox()
        Me.ManufacturerTextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.FrameText = New System.Windows.Forms.TextBox()
        Me.FrameCombo = New System.Windows.Forms.ComboBox()
        Me.ConnectionTypeText = New System.Windows.Forms.TextBox()
        Me.ConnectionTypeCombo = New System.Windows.Forms.ComboBox()
        Me.GasketMaterialText = New System.Windows.Forms.TextBox()
        Me.PlateMaterialText = New System.Windows.Forms.TextBox()
        Me.GasketMaterialCombo = New System.Windows.Forms.ComboBox()
        Me.PlateMaterialCombo = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.ChSpacingGuidelineLabel = New System.Windows.Forms.Label()
        Me.UseCompPackLenRadioButton = New System.Windows.Forms.RadioButton()
        Me.UseChSpacingRadioButton = New System.Windows.Forms.RadioButton()
        Me.CompPackLenUnitLabel = New System.Windows.Forms.Label()
        Me.CompPackLenTextBox = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.DpText = New System.Windows.Forms.TextBox()
        Me.NoPlatesText = New System.Windows.Forms.TextBox()
        Me.PlatesCheck = New System.Windows.Forms.CheckBox()
        Me.AreaCheck = New System.Windows.Forms.CheckBox()
        Me.NoPassesText = New System.Windows.Forms.TextBox()
        Me.ChSpacingText = New System.Windows.Forms.TextBox()
        Me.PlateKText = New System.Windows.Forms.TextBox()
        Me.PlateThicknessText = New System.Windows.Forms.TextBox()
        Me.LhText = New System.Windows.Forms.TextBox()
        Me.LvText = New System.Windows.Forms.TextBox()
        Me.AreaEffText = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PortDiaUnitLabel = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ChSpacingUnitLabel = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PlateMatThermalConductivityUnitLabel = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PlateThicknessUnitLabel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.HozPortWidthUnitLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.VertPortLenUnitLabel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AreaUnitLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.UseDefaultCorrCheckBox = New System.Windows.Forms.CheckBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HotCorrComboBox = New System.Windows.Forms.ComboBox()
        Me.ColdCorrComboBox = New System.Windows.Forms.ComboBox()
        Me.ColdSideDataLabel = New System.Windows.Forms.Label()
        Me.HotSideDataLabel = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Corr1Label = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Corr1DataGridView = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ColdSideDataLabel2 = New System.Windows.Forms.Label()
        Me.HotSideDataLabel2 = New System.Windows.Forms.Label()
        Me.UserCorrHComboBox = New System.Windows.Forms.ComboBox()
        Me.UserCorrCComboBox = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Corr2DataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Nu_cTextBox = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.NuTextBox = New System.Windows.Forms.TextBox()
        Me.Corr1RadioButton = New System.Windows.Forms.RadioButton()
        Me.Corr2RadioButton = New System.Windows.Forms.RadioButton()
        Me.Corr3RadioButton = New System.Windows.Forms.RadioButton()
        Me.PlateImage = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        CType(Me.refreshPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.Corr2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.PlateImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'hFoulingButton
        '
        Me.hFoulingButton.BackColor = System.Drawing.Color.Black
        Me.hFoulingButton.Font = New System.Drawing.Font("Monotype Corsiva", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hFoulingButton.ForeColor = System.Drawing.Color.White
        Me.hFoulingButton.Location = New System.Drawing.Point(384, 248)
        Me.hFoulingButton.Name = "hFoulingButton"
        Me.hFoulingButton.Size = New System.Drawing.Size(31, 24)
        Me.hFoulingButton.TabIndex = 88
        Me.hFoulingButton.Text = "K"
        Me.ToolTip1.SetToolTip(Me.hFoulingButton, "Open Thermal Conductivity Database")
        Me.hFoulingButton.UseVisualStyleBackColor = False
        '
        'UdButton
        '
        Me.UdButton.BackColor = System.Drawing.Color.Black
        Me.UdButton.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UdButton.ForeColor = System.Drawing.Color.White
        Me.UdButton.Location = New System.Drawing.Point(257, 45)
        Me.UdButton.Name = "UdButton"
        Me.UdButton.Size = New System.Drawing.Size(31, 24)
        Me.UdButton.TabIndex = 89
        Me.UdButton.Text = "Ud"
        Me.ToolTip1.SetToolTip(Me.UdButton, "Open Heat transfer coefficients database")
        Me.UdButton.UseVisualStyleBackColor = False
        '
        'AddPlatetoDBButton
        '
        Me.AddPlatetoDBButton.BackColor = System.Drawing.Color.Indigo
        Me.AddPlatetoDBButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.AddPlatetoDBButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddPlatetoDBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddPlatetoDBButton.ForeColor = System.Drawing.Color.White
        Me.AddPlatetoDBButton.Location = New System.Drawing.Point(499, 507)
        Me.AddPlatetoDBButton.Name = "AddPlatetoDBButton"
        Me.AddPlatetoDBButton.Size = New System.Drawing.Size(36, 33)
        Me.AddPlatetoDBButton.TabIndex = 89
        Me.AddPlatetoDBButton.Text = "+"
        Me.ToolTip1.SetToolTip(Me.AddPlatetoDBButton, "Load to User Database")
        Me.AddPlatetoDBButton.UseVisualStyleBackColor = False
        '
        'UserNuLabelButton
        '
        Me.UserNuLabelButton.AutoSize = True
        Me.UserNuLabelButton.BackColor = System.Drawing.Color.Purple
        Me.UserNuLabelButton.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserNuLabelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UserNuLabelButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNuLabelButton.ForeColor = System.Drawing.Color.White
        Me.UserNuLabelButton.Location = New System.Drawing.Point(432, 3)
        Me.UserNuLabelButton.Name = "UserNuLabelButton"
        Me.UserNuLabelButton.Size = New System.Drawing.Size(23, 15)
        Me.UserNuLabelButton.TabIndex = 7
        Me.UserNuLabelButton.Text = "Nu"
        Me.UserNuLabelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.UserNuLabelButton, "Open User correlations database")
        '
        'ManufacturerDBButton
        '
        Me.ManufacturerDBButton.BackColor = System.Drawing.SystemColors.Control
        Me.ManufacturerDBButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManufacturerDBButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ManufacturerDBButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManufacturerDBButton.Image = My.Resources.Resources.plates_diagonal_0001
        Me.ManufacturerDBButton.Location = New System.Drawing.Point(412, 8)
        Me.ManufacturerDBButton.Name = "ManufacturerDBButton"
        Me.ManufacturerDBButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManufacturerDBButton.Size = New System.Drawing.Size(47, 52)
        Me.ManufacturerDBButton.TabIndex = 95
        Me.ManufacturerDBButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.ManufacturerDBButton, "Manufacturers Plates Database")
        Me.ManufacturerDBButton.UseVisualStyleBackColor = False
        '
        'refreshPictureBox
        '
        Me.refreshPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.refreshPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.refreshPictureBox.Image = My.Resources.Resources.RefreshArrow_Blue
        Me.refreshPictureBox.Location = New System.Drawing.Point(432, 184)
        Me.refreshPictureBox.Name = "refreshPictureBox"
        Me.refreshPictureBox.Size = New System.Drawing.Size(23, 18)
        Me.refreshPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.refreshPictureBox.TabIndex = 8
        Me.refreshPictureBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.refreshPictureBox, "Refresh User Correlations Grid")
        '
        'UnitConverterLabel
        '
        Me.UnitConverterLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitConverterLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnitConverterLabel.Image = CType(resources.GetObject("UnitConverterLabel.Image"), System.Drawing.Image)
        Me.UnitConverterLabel.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UnitConverterLabel.Location = New System.Drawing.Point(233, 504)
        Me.UnitConverterLabel.Name = "UnitConverterLabel"
        Me.UnitConverterLabel.Size = New System.Drawing.Size(34, 37)
        Me.UnitConverterLabel.TabIndex = 90
        Me.UnitConverterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.UnitConverterLabel, "Open Unit Converter")
        '
        'ReButton
        '
        Me.ReButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReButton.Image = My.Resources.Resources.RefreshArrow_Blue
        Me.ReButton.Location = New System.Drawing.Point(410, 332)
        Me.ReButton.Name = "ReButton"
        Me.ReButton.Size = New System.Drawing.Size(36, 28)
        Me.ReButton.TabIndex = 17
        Me.ReButton.Text = "Re"
        Me.ToolTip1.SetToolTip(Me.ReButton, "Refresh Reynolds number calculation")
        Me.ReButton.UseVisualStyleBackColor = True
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(86, 507)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(65, 25)
        Me.Command3.TabIndex = 59
        Me.Command3.Text = "Back"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame4.Controls.Add(Me.EnterAngleTextBox)
        Me.Frame4.Controls.Add(Me.Label29)
        Me.Frame4.Controls.Add(Me.EnlargmentText)
        Me.Frame4.Controls.Add(Me.AngleCombo)
        Me.Frame4.Controls.Add(Me.Label20)
        Me.Frame4.Controls.Add(Me.Label19)
        Me.Frame4.Controls.Add(Me.Label18)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(6, 346)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(467, 79)
        Me.Frame4.TabIndex = 38
        Me.Frame4.TabStop = False
        '
        'EnterAngleTextBox
        '
        Me.EnterAngleTextBox.AcceptsReturn = True
        Me.EnterAngleTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.EnterAngleTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnterAngleTextBox.Enabled = False
        Me.EnterAngleTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnterAngleTextBox.Location = New System.Drawing.Point(86, 32)
        Me.EnterAngleTextBox.MaxLength = 0
        Me.EnterAngleTextBox.Name = "EnterAngleTextBox"
        Me.EnterAngleTextBox.ReadOnly = True
        Me.EnterAngleTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnterAngleTextBox.Size = New System.Drawing.Size(69, 20)
        Me.EnterAngleTextBox.TabIndex = 48
        Me.EnterAngleTextBox.Text = "0"
        Me.EnterAngleTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(306, 35)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(140, 13)
        Me.Label29.TabIndex = 44
        Me.Label29.Text = "(Varies between 1.15 - 1.25)"
        '
        'EnlargmentText
        '
        Me.EnlargmentText.AcceptsReturn = True
        Me.EnlargmentText.BackColor = System.Drawing.SystemColors.Window
        Me.EnlargmentText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnlargmentText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnlargmentText.Location = New System.Drawing.Point(402, 10)
        Me.EnlargmentText.MaxLength = 0
        Me.EnlargmentText.Name = "EnlargmentText"
        Me.EnlargmentText.ReadOnly = True
        Me.EnlargmentText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnlargmentText.Size = New System.Drawing.Size(57, 20)
        Me.EnlargmentText.TabIndex = 43
        Me.EnlargmentText.Text = "0"
        Me.EnlargmentText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AngleCombo
        '
        Me.AngleCombo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AngleCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.AngleCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AngleCombo.ForeColor = System.Drawing.Color.Black
        Me.AngleCombo.Items.AddRange(New Object() {"25", "30", "35", "40", "45", "50", "55", "60", "65", "Other"})
        Me.AngleCombo.Location = New System.Drawing.Point(11, 32)
        Me.AngleCombo.Name = "AngleCombo"
        Me.AngleCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AngleCombo.Size = New System.Drawing.Size(69, 21)
        Me.AngleCombo.TabIndex = 40
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(291, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(105, 17)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "Enlargement Factor"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(161, 35)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(48, 17)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Degrees"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(8, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(105, 13)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "Chevron Angle, Beta"
        '
        'NextButton
        '
        Me.NextButton.BackColor = System.Drawing.SystemColors.Control
        Me.NextButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.NextButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NextButton.Location = New System.Drawing.Point(416, 507)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NextButton.Size = New System.Drawing.Size(65, 25)
        Me.NextButton.TabIndex = 37
        Me.NextButton.Text = "Next"
        Me.NextButton.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(8, 507)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(65, 25)
        Me.Command1.TabIndex = 36
        Me.Command1.Text = "Clear"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame3.Controls.Add(Me.Label10)
        Me.Frame3.Controls.Add(Me.limitationTextBox)
        Me.Frame3.Controls.Add(Me.Label8)
        Me.Frame3.Controls.Add(Me.Label6)
        Me.Frame3.Controls.Add(Me.UdButton)
        Me.Frame3.Controls.Add(Me.UcAssumedText)
        Me.Frame3.Controls.Add(Me.UdAssumedText)
        Me.Frame3.Controls.Add(Me.Label24)
        Me.Frame3.Controls.Add(Me.Label23)
        Me.Frame3.Controls.Add(Me.Label17)
        Me.Frame3.Controls.Add(Me.Label16)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(6, 6)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(467, 448)
        Me.Frame3.TabIndex = 32
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Overall Heat Transfer Coefficient - Assumed"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(408, 207)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 13)
        Me.Label10.TabIndex = 93
        Me.Label10.Text = "%"
        '
        'limitationTextBox
        '
        Me.limitationTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.limitationTextBox.Location = New System.Drawing.Point(370, 204)
        Me.limitationTextBox.Name = "limitationTextBox"
        Me.limitationTextBox.ReadOnly = True
        Me.limitationTextBox.Size = New System.Drawing.Size(32, 20)
        Me.limitationTextBox.TabIndex = 92
        Me.limitationTextBox.Text = "30"
        Me.limitationTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 207)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(341, 13)
        Me.Label8.TabIndex = 91
        Me.Label8.Text = "Accepted difference between Calculated and Assumed Values is set to"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(409, 52)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'UcAssumedText
        '
        Me.UcAssumedText.AcceptsReturn = True
        Me.UcAssumedText.BackColor = System.Drawing.SystemColors.Window
        Me.UcAssumedText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UcAssumedText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UcAssumedText.Location = New System.Drawing.Point(96, 62)
        Me.UcAssumedText.MaxLength = 0
        Me.UcAssumedText.Name = "UcAssumedText"
        Me.UcAssumedText.ReadOnly = True
        Me.UcAssumedText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UcAssumedText.Size = New System.Drawing.Size(65, 20)
        Me.UcAssumedText.TabIndex = 49
        Me.UcAssumedText.Text = "0"
        Me.UcAssumedText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UdAssumedText
        '
        Me.UdAssumedText.AcceptsReturn = True
        Me.UdAssumedText.BackColor = System.Drawing.SystemColors.Window
        Me.UdAssumedText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UdAssumedText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UdAssumedText.Location = New System.Drawing.Point(96, 30)
        Me.UdAssumedText.MaxLength = 0
        Me.UdAssumedText.Name = "UdAssumedText"
        Me.UdAssumedText.ReadOnly = True
        Me.UdAssumedText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UdAssumedText.Size = New System.Drawing.Size(65, 20)
        Me.UdAssumedText.TabIndex = 33
        Me.UdAssumedText.Text = "0"
        Me.UdAssumedText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(167, 65)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(71, 17)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "W/m2 'K"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(8, 65)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(73, 17)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "Uo - Clean"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(167, 33)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(71, 17)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "W/m2 'K"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(8, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(73, 17)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Uo - Fouled"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame2.Controls.Add(Me.PlateTypeTextBox)
        Me.Frame2.Controls.Add(Me.ManufacturerTextBox)
        Me.Frame2.Controls.Add(Me.Label14)
        Me.Frame2.Controls.Add(Me.Label12)
        Me.Frame2.Controls.Add(Me.FrameText)
        Me.Frame2.Controls.Add(Me.FrameCombo)
        Me.Frame2.Controls.Add(Me.ConnectionTypeText)
        Me.Frame2.Controls.Add(Me.ConnectionTypeCombo)
        Me.Frame2.Controls.Add(Me.GasketMaterialText)
        Me.Frame2.Controls.Add(Me.PlateMaterialText)
        Me.Frame2.Controls.Add(Me.GasketMaterialCombo)
        Me.Frame2.Controls.Add(Me.PlateMaterialCombo)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.Controls.Add(Me.Label2)
        Me.Frame2.Controls.Add(Me.Label1)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(6, 6)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(469, 448)
        Me.Frame2.TabIndex = 1
        Me.Frame2.TabStop = False
        '
        'PlateTypeTextBox
        '
        Me.PlateTypeTextBox.Location = New System.Drawing.Point(129, 51)
        Me.PlateTypeTextBox.Name = "PlateTypeTextBox"
        Me.PlateTypeTextBox.ReadOnly = True
        Me.PlateTypeTextBox.Size = New System.Drawing.Size(207, 20)
        Me.PlateTypeTextBox.TabIndex = 17
        '
        'ManufacturerTextBox
        '
        Me.ManufacturerTextBox.Location = New System.Drawing.Point(129, 19)
        Me.ManufacturerTextBox.Name = "ManufacturerTextBox"
        Me.ManufacturerTextBox.ReadOnly = True
        Me.ManufacturerTextBox.Size = New System.Drawing.Size(207, 20)
        Me.ManufacturerTextBox.TabIndex = 16
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(18, 54)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Plate Type"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Plate Manufacturer"
        '
        'FrameText
        '
        Me.FrameText.AcceptsReturn = True
        Me.FrameText.BackColor = System.Drawing.SystemColors.Window
        Me.FrameText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FrameText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FrameText.Location = New System.Drawing.Point(129, 300)
        Me.FrameText.MaxLength = 0
        Me.FrameText.Name = "FrameText"
        Me.FrameText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameText.Size = New System.Drawing.Size(207, 20)
        Me.FrameText.TabIndex = 13
        Me.FrameText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FrameText.Visible = False
        '
        'FrameCombo
        '
        Me.FrameCombo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FrameCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FrameCombo.ForeColor = System.Drawing.Color.Black
        Me.FrameCombo.Items.AddRange(New Object() {"Painted Carbon Steel", "304 Stainless Steel", "316 Stainless Steel", "Mild Steel", "Epoxy Painted", "Other"})
        Me.FrameCombo.Location = New System.Drawing.Point(129, 273)
        Me.FrameCombo.Name = "FrameCombo"
        Me.FrameCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCombo.Size = New System.Drawing.Size(207, 21)
        Me.FrameCombo.TabIndex = 12
        '
        'ConnectionTypeText
        '
        Me.ConnectionTypeText.AcceptsReturn = True
        Me.ConnectionTypeText.BackColor = System.Drawing.SystemColors.Window
        Me.ConnectionTypeText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ConnectionTypeText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ConnectionTypeText.Location = New System.Drawing.Point(129, 233)
        Me.ConnectionTypeText.MaxLength = 0
        Me.ConnectionTypeText.Name = "ConnectionTypeText"
        Me.ConnectionTypeText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ConnectionTypeText.Size = New System.Drawing.Size(207, 20)
        Me.ConnectionTypeText.TabIndex = 10
        Me.ConnectionTypeText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ConnectionTypeText.Visible = False
        '
        'ConnectionTypeCombo
        '
        Me.ConnectionTypeCombo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ConnectionTypeCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ConnectionTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConnectionTypeCombo.ForeColor = System.Drawing.Color.Black
        Me.ConnectionTypeCombo.Items.AddRange(New Object() {"Studded", "Flanged", "Tri-Clamp", "Threaded-NPT", "Other"})
        Me.ConnectionTypeCombo.Location = New System.Drawing.Point(129, 206)
        Me.ConnectionTypeCombo.Name = "ConnectionTypeCombo"
        Me.ConnectionTypeCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ConnectionTypeCombo.Size = New System.Drawing.Size(207, 21)
        Me.ConnectionTypeCombo.TabIndex = 9
        '
        'GasketMaterialText
        '
        Me.GasketMaterialText.AcceptsReturn = True
        Me.GasketMaterialText.BackColor = System.Drawing.SystemColors.Window
        Me.GasketMaterialText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GasketMaterialText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GasketMaterialText.Location = New System.Drawing.Point(129, 172)
        Me.GasketMaterialText.MaxLength = 0
        Me.GasketMaterialText.Name = "GasketMaterialText"
        Me.GasketMaterialText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GasketMaterialText.Size = New System.Drawing.Size(207, 20)
        Me.GasketMaterialText.TabIndex = 8
        Me.GasketMaterialText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GasketMaterialText.Visible = False
        '
        'PlateMaterialText
        '
        Me.PlateMaterialText.AcceptsReturn = True
        Me.PlateMaterialText.BackColor = System.Drawing.SystemColors.Window
        Me.PlateMaterialText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PlateMaterialText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PlateMaterialText.Location = New System.Drawing.Point(129, 112)
        Me.PlateMaterialText.MaxLength = 0
        Me.PlateMaterialText.Name = "PlateMaterialText"
        Me.PlateMaterialText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlateMaterialText.Size = New System.Drawing.Size(207, 20)
        Me.PlateMaterialText.TabIndex = 7
        Me.PlateMaterialText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PlateMaterialText.Visible = False
        '
        'GasketMaterialCombo
        '
        Me.GasketMaterialCombo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GasketMaterialCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.GasketMaterialCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GasketMaterialCombo.ForeColor = System.Drawing.Color.Black
        Me.GasketMaterialCombo.Items.AddRange(New Object() {"Nitrile", "EPDM", "NBR", "Viton", "Incoloy", "Silicon", "Butyl", "Non Asbestos", "Other"})
        Me.GasketMaterialCombo.Location = New System.Drawing.Point(129, 145)
        Me.GasketMaterialCombo.Name = "GasketMaterialCombo"
        Me.GasketMaterialCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GasketMaterialCombo.Size = New System.Drawing.Size(207, 21)
        Me.GasketMaterialCombo.TabIndex = 5
        '
        'PlateMaterialCombo
        '
        Me.PlateMaterialCombo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PlateMaterialCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PlateMaterialCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PlateMaterialCombo.ForeColor = System.Drawing.Color.Black
        Me.PlateMaterialCombo.Items.AddRange(New Object() {"AISI 304 SS", "AISI 316 SS", "SMO-254", "Titanium", "Titanium-Palladium", "Hastelloy C-276", "Inconel", "Incoloy 825", "Nickel", "Monel", "Tantalum", "Other"})
        Me.PlateMaterialCombo.Location = New System.Drawing.Point(129, 85)
        Me.PlateMaterialCombo.Name = "PlateMaterialCombo"
        Me.PlateMaterialCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlateMaterialCombo.Size = New System.Drawing.Size(207, 21)
        Me.PlateMaterialCombo.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(18, 276)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(105, 18)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Frame"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(18, 209)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(105, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Connections type"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(18, 149)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(95, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Gasket Material"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(18, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(81, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Plate Material"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame1.Controls.Add(Me.ManufacturerDBButton)
        Me.Frame1.Controls.Add(Me.ChSpacingGuidelineLabel)
        Me.Frame1.Controls.Add(Me.UseCompPackLenRadioButton)
        Me.Frame1.Controls.Add(Me.UseChSpacingRadioButton)
        Me.Frame1.Controls.Add(Me.CompPackLenUnitLabel)
        Me.Frame1.Controls.Add(Me.CompPackLenTextBox)
        Me.Frame1.Controls.Add(Me.Label30)
        Me.Frame1.Controls.Add(Me.hFoulingButton)
        Me.Frame1.Controls.Add(Me.DpText)
        Me.Frame1.Controls.Add(Me.NoPlatesText)
        Me.Frame1.Controls.Add(Me.PlatesCheck)
        Me.Frame1.Controls.Add(Me.AreaCheck)
        Me.Frame1.Controls.Add(Me.NoPassesText)
        Me.Frame1.Controls.Add(Me.ChSpacingText)
        Me.Frame1.Controls.Add(Me.PlateKText)
        Me.Frame1.Controls.Add(Me.PlateThicknessText)
        Me.Frame1.Controls.Add(Me.LhText)
        Me.Frame1.Controls.Add(Me.LvText)
        Me.Frame1.Controls.Add(Me.AreaEffText)
        Me.Frame1.Controls.Add(Me.Label28)
        Me.Frame1.Controls.Add(Me.PortDiaUnitLabel)
        Me.Frame1.Controls.Add(Me.Label26)
        Me.Frame1.Controls.Add(Me.Label25)
        Me.Frame1.Controls.Add(Me.ChSpacingUnitLabel)
        Me.Frame1.Controls.Add(Me.Label21)
        Me.Frame1.Controls.Add(Me.Label15)
        Me.Frame1.Controls.Add(Me.PlateMatThermalConductivityUnitLabel)
        Me.Frame1.Controls.Add(Me.Label13)
        Me.Frame1.Controls.Add(Me.PlateThicknessUnitLabel)
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Controls.Add(Me.HozPortWidthUnitLabel)
        Me.Frame1.Controls.Add(Me.Label9)
        Me.Frame1.Controls.Add(Me.VertPortLenUnitLabel)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.AreaUnitLabel)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(6, 6)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(467, 334)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Geometry"
        '
        'ChSpacingGuidelineLabel
        '
        Me.ChSpacingGuidelineLabel.Location = New System.Drawing.Point(341, 199)
        Me.ChSpacingGuidelineLabel.Name = "ChSpacingGuidelineLabel"
        Me.ChSpacingGuidelineLabel.Size = New System.Drawing.Size(96, 31)
        Me.ChSpacingGuidelineLabel.TabIndex = 94
        Me.ChSpacingGuidelineLabel.Text = "-"
        '
        'UseCompPackLenRadioButton
        '
        Me.UseCompPackLenRadioButton.AutoCheck = False
        Me.UseCompPackLenRadioButton.AutoSize = True
        Me.UseCompPackLenRadioButton.Location = New System.Drawing.Point(209, 223)
        Me.UseCompPackLenRadioButton.Name = "UseCompPackLenRadioButton"
        Me.UseCompPackLenRadioButton.Size = New System.Drawing.Size(44, 17)
        Me.UseCompPackLenRadioButton.TabIndex = 93
        Me.UseCompPackLenRadioButton.Text = "Use"
        Me.UseCompPackLenRadioButton.UseVisualStyleBackColor = True
        '
        'UseChSpacingRadioButton
        '
        Me.UseChSpacingRadioButton.AutoCheck = False
        Me.UseChSpacingRadioButton.AutoSize = True
        Me.UseChSpacingRadioButton.Checked = True
        Me.UseChSpacingRadioButton.Location = New System.Drawing.Point(209, 197)
        Me.UseChSpacingRadioButton.Name = "UseChSpacingRadioButton"
        Me.UseChSpacingRadioButton.Size = New System.Drawing.Size(44, 17)
        Me.UseChSpacingRadioButton.TabIndex = 92
        Me.UseChSpacingRadioButton.TabStop = True
        Me.UseChSpacingRadioButton.Text = "Use"
        Me.UseChSpacingRadioButton.UseVisualStyleBackColor = True
        '
        'CompPackLenUnitLabel
        '
        Me.CompPackLenUnitLabel.AutoSize = True
        Me.CompPackLenUnitLabel.Location = New System.Drawing.Point(307, 225)
        Me.CompPackLenUnitLabel.Name = "CompPackLenUnitLabel"
        Me.CompPackLenUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.CompPackLenUnitLabel.TabIndex = 91
        Me.CompPackLenUnitLabel.Text = "mm"
        '
        'CompPackLenTextBox
        '
        Me.CompPackLenTextBox.Location = New System.Drawing.Point(259, 222)
        Me.CompPackLenTextBox.Name = "CompPackLenTextBox"
        Me.CompPackLenTextBox.ReadOnly = True
        Me.CompPackLenTextBox.Size = New System.Drawing.Size(41, 20)
        Me.CompPackLenTextBox.TabIndex = 90
        Me.CompPackLenTextBox.Text = "0"
        Me.CompPackLenTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(8, 225)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(150, 13)
        Me.Label30.TabIndex = 89
        Me.Label30.Text = "Compressed plate pack length"
        '
        'DpText
        '
        Me.DpText.AcceptsReturn = True
        Me.DpText.BackColor = System.Drawing.SystemColors.Window
        Me.DpText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DpText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DpText.Location = New System.Drawing.Point(259, 144)
        Me.DpText.MaxLength = 0
        Me.DpText.Name = "DpText"
        Me.DpText.ReadOnly = True
        Me.DpText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DpText.Size = New System.Drawing.Size(41, 20)
        Me.DpText.TabIndex = 56
        Me.DpText.Text = "0"
        Me.DpText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NoPlatesText
        '
        Me.NoPlatesText.AcceptsReturn = True
        Me.NoPlatesText.BackColor = System.Drawing.SystemColors.Window
        Me.NoPlatesText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoPlatesText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NoPlatesText.Location = New System.Drawing.Point(259, 37)
        Me.NoPlatesText.MaxLength = 0
        Me.NoPlatesText.Name = "NoPlatesText"
        Me.NoPlatesText.ReadOnly = True
        Me.NoPlatesText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NoPlatesText.Size = New System.Drawing.Size(41, 20)
        Me.NoPlatesText.TabIndex = 54
        Me.NoPlatesText.Text = "0"
        Me.NoPlatesText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PlatesCheck
        '
        Me.PlatesCheck.AutoCheck = False
        Me.PlatesCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlatesCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.PlatesCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlatesCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PlatesCheck.Location = New System.Drawing.Point(113, 40)
        Me.PlatesCheck.Name = "PlatesCheck"
        Me.PlatesCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlatesCheck.Size = New System.Drawing.Size(113, 17)
        Me.PlatesCheck.TabIndex = 53
        Me.PlatesCheck.Text = "Check to calculate"
        Me.PlatesCheck.UseVisualStyleBackColor = False
        '
        'AreaCheck
        '
        Me.AreaCheck.AutoCheck = False
        Me.AreaCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AreaCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.AreaCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AreaCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AreaCheck.Location = New System.Drawing.Point(113, 17)
        Me.AreaCheck.Name = "AreaCheck"
        Me.AreaCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AreaCheck.Size = New System.Drawing.Size(113, 17)
        Me.AreaCheck.TabIndex = 52
        Me.AreaCheck.Text = "Check to calculate"
        Me.AreaCheck.UseVisualStyleBackColor = False
        '
        'NoPassesText
        '
        Me.NoPassesText.AcceptsReturn = True
        Me.NoPassesText.BackColor = System.Drawing.SystemColors.Window
        Me.NoPassesText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoPassesText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NoPassesText.Location = New System.Drawing.Point(259, 274)
        Me.NoPassesText.MaxLength = 0
        Me.NoPassesText.Name = "NoPassesText"
        Me.NoPassesText.ReadOnly = True
        Me.NoPassesText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NoPassesText.Size = New System.Drawing.Size(41, 20)
        Me.NoPassesText.TabIndex = 47
        Me.NoPassesText.Text = "1"
        Me.NoPassesText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChSpacingText
        '
        Me.ChSpacingText.AcceptsReturn = True
        Me.ChSpacingText.BackColor = System.Drawing.SystemColors.Window
        Me.ChSpacingText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ChSpacingText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ChSpacingText.Location = New System.Drawing.Point(259, 196)
        Me.ChSpacingText.MaxLength = 0
        Me.ChSpacingText.Name = "ChSpacingText"
        Me.ChSpacingText.ReadOnly = True
        Me.ChSpacingText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChSpacingText.Size = New System.Drawing.Size(41, 20)
        Me.ChSpacingText.TabIndex = 45
        Me.ChSpacingText.Text = "0"
        Me.ChSpacingText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PlateKText
        '
        Me.PlateKText.AcceptsReturn = True
        Me.PlateKText.BackColor = System.Drawing.SystemColors.Window
        Me.PlateKText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PlateKText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PlateKText.Location = New System.Drawing.Point(259, 248)
        Me.PlateKText.MaxLength = 0
        Me.PlateKText.Name = "PlateKText"
        Me.PlateKText.ReadOnly = True
        Me.PlateKText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlateKText.Size = New System.Drawing.Size(41, 20)
        Me.PlateKText.TabIndex = 27
        Me.PlateKText.Text = "0"
        Me.PlateKText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PlateThicknessText
        '
        Me.PlateThicknessText.AcceptsReturn = True
        Me.PlateThicknessText.BackColor = System.Drawing.SystemColors.Window
        Me.PlateThicknessText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PlateThicknessText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PlateThicknessText.Location = New System.Drawing.Point(259, 170)
        Me.PlateThicknessText.MaxLength = 0
        Me.PlateThicknessText.Name = "PlateThicknessText"
        Me.PlateThicknessText.ReadOnly = True
        Me.PlateThicknessText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlateThicknessText.Size = New System.Drawing.Size(41, 20)
        Me.PlateThicknessText.TabIndex = 24
        Me.PlateThicknessText.Text = "0"
        Me.PlateThicknessText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LhText
        '
        Me.LhText.AcceptsReturn = True
        Me.LhText.BackColor = System.Drawing.SystemColors.Window
        Me.LhText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LhText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LhText.Location = New System.Drawing.Point(259, 118)
        Me.LhText.MaxLength = 0
        Me.LhText.Name = "LhText"
        Me.LhText.ReadOnly = True
        Me.LhText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LhText.Size = New System.Drawing.Size(41, 20)
        Me.LhText.TabIndex = 22
        Me.LhText.Text = "0"
        Me.LhText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LvText
        '
        Me.LvText.AcceptsReturn = True
        Me.LvText.BackColor = System.Drawing.SystemColors.Window
        Me.LvText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LvText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LvText.Location = New System.Drawing.Point(259, 92)
        Me.LvText.MaxLength = 0
        Me.LvText.Name = "LvText"
        Me.LvText.ReadOnly = True
        Me.LvText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LvText.Size = New System.Drawing.Size(41, 20)
        Me.LvText.TabIndex = 18
        Me.LvText.Text = "0"
        Me.LvText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AreaEffText
        '
        Me.AreaEffText.AcceptsReturn = True
        Me.AreaEffText.BackColor = System.Drawing.SystemColors.Window
        Me.AreaEffText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AreaEffText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AreaEffText.Location = New System.Drawing.Point(259, 14)
        Me.AreaEffText.MaxLength = 0
        Me.AreaEffText.Name = "AreaEffText"
        Me.AreaEffText.ReadOnly = True
        Me.AreaEffText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AreaEffText.Size = New System.Drawing.Size(41, 20)
        Me.AreaEffText.TabIndex = 15
        Me.AreaEffText.Text = "0"
        Me.AreaEffText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(9, 62)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(265, 26)
        Me.Label28.TabIndex = 58
        Me.Label28.Text = "ONE VARIABLE OF THE ABOVE TWO MUST BE DEFINED TO ALLOW THE SOFTWARE TO CALCULATE T" &
    "HE OTHER"
        '
        'PortDiaUnitLabel
        '
        Me.PortDiaUnitLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PortDiaUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PortDiaUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PortDiaUnitLabel.Location = New System.Drawing.Point(306, 147)
        Me.PortDiaUnitLabel.Name = "PortDiaUnitLabel"
        Me.PortDiaUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PortDiaUnitLabel.Size = New System.Drawing.Size(25, 17)
        Me.PortDiaUnitLabel.TabIndex = 57
        Me.PortDiaUnitLabel.Text = "mm"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(8, 147)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(101, 17)
        Me.Label26.TabIndex = 55
        Me.Label26.Text = "Port Diameter (Dp)"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(8, 42)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(110, 17)
        Me.Label25.TabIndex = 51
        Me.Label25.Text = "Number of Plates"
        '
        'ChSpacingUnitLabel
        '
        Me.ChSpacingUnitLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ChSpacingUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChSpacingUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChSpacingUnitLabel.Location = New System.Drawing.Point(306, 199)
        Me.ChSpacingUnitLabel.Name = "ChSpacingUnitLabel"
        Me.ChSpacingUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChSpacingUnitLabel.Size = New System.Drawing.Size(41, 17)
        Me.ChSpacingUnitLabel.TabIndex = 46
        Me.ChSpacingUnitLabel.Text = "mm"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(8, 199)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(101, 17)
        Me.Label21.TabIndex = 44
        Me.Label21.Text = "Channel Spacing"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(8, 277)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(129, 17)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Number of Passes"
        '
        'PlateMatThermalConductivityUnitLabel
        '
        Me.PlateMatThermalConductivityUnitLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateMatThermalConductivityUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PlateMatThermalConductivityUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PlateMatThermalConductivityUnitLabel.Location = New System.Drawing.Point(306, 251)
        Me.PlateMatThermalConductivityUnitLabel.Name = "PlateMatThermalConductivityUnitLabel"
        Me.PlateMatThermalConductivityUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlateMatThermalConductivityUnitLabel.Size = New System.Drawing.Size(65, 17)
        Me.PlateMatThermalConductivityUnitLabel.TabIndex = 28
        Me.PlateMatThermalConductivityUnitLabel.Text = "W/m 'K"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(8, 251)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(188, 17)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Plate Material Thermal Conductivity"
        '
        'PlateThicknessUnitLabel
        '
        Me.PlateThicknessUnitLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateThicknessUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PlateThicknessUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PlateThicknessUnitLabel.Location = New System.Drawing.Point(307, 173)
        Me.PlateThicknessUnitLabel.Name = "PlateThicknessUnitLabel"
        Me.PlateThicknessUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlateThicknessUnitLabel.Size = New System.Drawing.Size(33, 17)
        Me.PlateThicknessUnitLabel.TabIndex = 25
        Me.PlateThicknessUnitLabel.Text = "mm"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(8, 173)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(89, 17)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Plate Thickness"
        '
        'HozPortWidthUnitLabel
        '
        Me.HozPortWidthUnitLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HozPortWidthUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.HozPortWidthUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HozPortWidthUnitLabel.Location = New System.Drawing.Point(306, 121)
        Me.HozPortWidthUnitLabel.Name = "HozPortWidthUnitLabel"
        Me.HozPortWidthUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HozPortWidthUnitLabel.Size = New System.Drawing.Size(34, 17)
        Me.HozPortWidthUnitLabel.TabIndex = 21
        Me.HozPortWidthUnitLabel.Text = "m"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(8, 121)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(141, 17)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Horizontal Port Width (Lh)"
        '
        'VertPortLenUnitLabel
        '
        Me.VertPortLenUnitLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VertPortLenUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.VertPortLenUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VertPortLenUnitLabel.Location = New System.Drawing.Point(306, 95)
        Me.VertPortLenUnitLabel.Name = "VertPortLenUnitLabel"
        Me.VertPortLenUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VertPortLenUnitLabel.Size = New System.Drawing.Size(23, 17)
        Me.VertPortLenUnitLabel.TabIndex = 19
        Me.VertPortLenUnitLabel.Text = "m"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(141, 17)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Vertical Port Length (Lv)"
        '
        'AreaUnitLabel
        '
        Me.AreaUnitLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AreaUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AreaUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AreaUnitLabel.Location = New System.Drawing.Point(306, 17)
        Me.AreaUnitLabel.Name = "AreaUnitLabel"
        Me.AreaUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AreaUnitLabel.Size = New System.Drawing.Size(33, 17)
        Me.AreaUnitLabel.TabIndex = 16
        Me.AreaUnitLabel.Text = "m2"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(110, 17)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Total Effective Area"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(4, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(489, 489)
        Me.TabControl1.TabIndex = 66
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Frame1)
        Me.TabPage1.Controls.Add(Me.Frame4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(481, 460)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Data input 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Frame2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(481, 460)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Data input 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Frame3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(481, 460)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Data input 3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.UseDefaultCorrCheckBox)
        Me.TabPage4.Controls.Add(Me.TabControl2)
        Me.TabPage4.Controls.Add(Me.Corr1RadioButton)
        Me.TabPage4.Controls.Add(Me.Corr2RadioButton)
        Me.TabPage4.Controls.Add(Me.Corr3RadioButton)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(481, 460)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Data input 4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'UseDefaultCorrCheckBox
        '
        Me.UseDefaultCorrCheckBox.AutoCheck = False
        Me.UseDefaultCorrCheckBox.AutoSize = True
        Me.UseDefaultCorrCheckBox.Checked = True
        Me.UseDefaultCorrCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.UseDefaultCorrCheckBox.Location = New System.Drawing.Point(30, 29)
        Me.UseDefaultCorrCheckBox.Name = "UseDefaultCorrCheckBox"
        Me.UseDefaultCorrCheckBox.Size = New System.Drawing.Size(361, 17)
        Me.UseDefaultCorrCheckBox.TabIndex = 3
        Me.UseDefaultCorrCheckBox.Text = "Use software default correlation if selected correlation is not within limits"
        Me.UseDefaultCorrCheckBox.UseVisualStyleBackColor = True
        Me.UseDefaultCorrCheckBox.Visible = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Location = New System.Drawing.Point(6, 50)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(472, 404)
        Me.TabControl2.TabIndex = 1
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(464, 378)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Software Correlations"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ReButton)
        Me.GroupBox1.Controls.Add(Me.HotCorrComboBox)
        Me.GroupBox1.Controls.Add(Me.ColdCorrComboBox)
        Me.GroupBox1.Controls.Add(Me.ColdSideDataLabel)
        Me.GroupBox1.Controls.Add(Me.HotSideDataLabel)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Corr1Label)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Corr1DataGridView)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(452, 366)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Nusselt Number Correlation Selection"
        '
        'HotCorrComboBox
        '
        Me.HotCorrComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HotCorrComboBox.Enabled = False
        Me.HotCorrComboBox.ForeColor = System.Drawing.Color.Red
        Me.HotCorrComboBox.FormattingEnabled = True
        Me.HotCorrComboBox.Items.AddRange(New Object() {"1. Kumar", "2. Muley and Manglik", "3. Muley and Manglik", "4. Muley and Manglik", "5. Talik et al", "6. Chrisholm and Wanniarachchi", "7. Maslov and Kovalenko", "8. Okada", "9. Thonon", "10. Focke", "11. Sparrow", "12. Wang and Sunden"})
        Me.HotCorrComboBox.Location = New System.Drawing.Point(6, 220)
        Me.HotCorrComboBox.Name = "HotCorrComboBox"
        Me.HotCorrComboBox.Size = New System.Drawing.Size(214, 21)
        Me.HotCorrComboBox.TabIndex = 16
        '
        'ColdCorrComboBox
        '
        Me.ColdCorrComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ColdCorrComboBox.Enabled = False
        Me.ColdCorrComboBox.ForeColor = System.Drawing.Color.Blue
        Me.ColdCorrComboBox.FormattingEnabled = True
        Me.ColdCorrComboBox.Items.AddRange(New Object() {"1. Kumar", "2. Muley and Manglik", "3. Muley and Manglik", "4. Muley and Manglik", "5. Talik et al", "6. Chrisholm and Wanniarachchi", "7. Maslov and Kovalenko", "8. Okada", "9. Thonon", "10. Focke", "11. Sparrow", "12. Wang and Sunden"})
        Me.ColdCorrComboBox.Location = New System.Drawing.Point(232, 220)
        Me.ColdCorrComboBox.Name = "ColdCorrComboBox"
        Me.ColdCorrComboBox.Size = New System.Drawing.Size(214, 21)
        Me.ColdCorrComboBox.TabIndex = 15
        '
        'ColdSideDataLabel
        '
        Me.ColdSideDataLabel.AutoSize = True
        Me.ColdSideDataLabel.ForeColor = System.Drawing.Color.Blue
        Me.ColdSideDataLabel.Location = New System.Drawing.Point(233, 251)
        Me.ColdSideDataLabel.Name = "ColdSideDataLabel"
        Me.ColdSideDataLabel.Size = New System.Drawing.Size(10, 13)
        Me.ColdSideDataLabel.TabIndex = 12
        Me.ColdSideDataLabel.Text = "-"
        '
        'HotSideDataLabel
        '
        Me.HotSideDataLabel.AutoSize = True
        Me.HotSideDataLabel.ForeColor = System.Drawing.Color.Red
        Me.HotSideDataLabel.Location = New System.Drawing.Point(6, 251)
        Me.HotSideDataLabel.Name = "HotSideDataLabel"
        Me.HotSideDataLabel.Size = New System.Drawing.Size(10, 13)
        Me.HotSideDataLabel.TabIndex = 11
        Me.HotSideDataLabel.Text = "-"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(11, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(108, 13)
        Me.Label33.TabIndex = 11
        Me.Label33.Text = "Available Correlations"
        '
        'Corr1Label
        '
        Me.Corr1Label.Location = New System.Drawing.Point(6, 46)
        Me.Corr1Label.Multiline = True
        Me.Corr1Label.Name = "Corr1Label"
        Me.Corr1Label.ReadOnly = True
        Me.Corr1Label.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Corr1Label.Size = New System.Drawing.Size(440, 143)
        Me.Corr1Label.TabIndex = 10
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(3, 199)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(134, 13)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "Select Hot Side Correlation"
        '
        'Corr1DataGridView
        '
        Me.Corr1DataGridView.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Corr1DataGridView.Enabled = False
        Me.Corr1DataGridView.FormattingEnabled = True
        Me.Corr1DataGridView.Items.AddRange(New Object() {"1. Kumar", "2. Muley and Manglik", "3. Muley and Manglik", "4. Muley and Manglik", "5. Talik et al", "6. Chrisholm and Wanniarachchi", "7. Maslov and Kovalenko", "8. Okada", "9. Thonon", "10. Focke", "11. Sparrow", "12. Wang and Sunden"})
        Me.Corr1DataGridView.Location = New System.Drawing.Point(232, 19)
        Me.Corr1DataGridView.Name = "Corr1DataGridView"
        Me.Corr1DataGridView.Size = New System.Drawing.Size(214, 21)
        Me.Corr1DataGridView.TabIndex = 9
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(229, 199)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(138, 13)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "Select Cold Side Correlation"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label36)
        Me.TabPage6.Controls.Add(Me.ColdSideDataLabel2)
        Me.TabPage6.Controls.Add(Me.HotSideDataLabel2)
        Me.TabPage6.Controls.Add(Me.UserCorrHComboBox)
        Me.TabPage6.Controls.Add(Me.UserCorrCComboBox)
        Me.TabPage6.Controls.Add(Me.Label34)
        Me.TabPage6.Controls.Add(Me.Label35)
        Me.TabPage6.Controls.Add(Me.Corr2DataGridView)
        Me.TabPage6.Controls.Add(Me.UserNuLabelButton)
        Me.TabPage6.Controls.Add(Me.refreshPictureBox)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(464, 378)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "User Correlations"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(339, 4)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(88, 13)
        Me.Label36.TabIndex = 23
        Me.Label36.Text = "Add a Correlation"
        '
        'ColdSideDataLabel2
        '
        Me.ColdSideDataLabel2.AutoSize = True
        Me.ColdSideDataLabel2.ForeColor = System.Drawing.Color.Blue
        Me.ColdSideDataLabel2.Location = New System.Drawing.Point(239, 252)
        Me.ColdSideDataLabel2.Name = "ColdSideDataLabel2"
        Me.ColdSideDataLabel2.Size = New System.Drawing.Size(10, 13)
        Me.ColdSideDataLabel2.TabIndex = 22
        Me.ColdSideDataLabel2.Text = "-"
        '
        'HotSideDataLabel2
        '
        Me.HotSideDataLabel2.AutoSize = True
        Me.HotSideDataLabel2.ForeColor = System.Drawing.Color.Red
        Me.HotSideDataLabel2.Location = New System.Drawing.Point(12, 252)
        Me.HotSideDataLabel2.Name = "HotSideDataLabel2"
        Me.HotSideDataLabel2.Size = New System.Drawing.Size(10, 13)
        Me.HotSideDataLabel2.TabIndex = 21
        Me.HotSideDataLabel2.Text = "-"
        '
        'UserCorrHComboBox
        '
        Me.UserCorrHComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserCorrHComboBox.Enabled = False
        Me.UserCorrHComboBox.ForeColor = System.Drawing.Color.Red
        Me.UserCorrHComboBox.FormattingEnabled = True
        Me.UserCorrHComboBox.Location = New System.Drawing.Point(6, 210)
        Me.UserCorrHComboBox.Name = "UserCorrHComboBox"
        Me.UserCorrHComboBox.Size = New System.Drawing.Size(214, 21)
        Me.UserCorrHComboBox.TabIndex = 20
        '
        'UserCorrCComboBox
        '
        Me.UserCorrCComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserCorrCComboBox.Enabled = False
        Me.UserCorrCComboBox.ForeColor = System.Drawing.Color.Blue
        Me.UserCorrCComboBox.FormattingEnabled = True
        Me.UserCorrCComboBox.Location = New System.Drawing.Point(232, 210)
        Me.UserCorrCComboBox.Name = "UserCorrCComboBox"
        Me.UserCorrCComboBox.Size = New System.Drawing.Size(214, 21)
        Me.UserCorrCComboBox.TabIndex = 19
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Red
        Me.Label34.Location = New System.Drawing.Point(3, 189)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(134, 13)
        Me.Label34.TabIndex = 17
        Me.Label34.Text = "Select Hot Side Correlation"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(229, 189)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(138, 13)
        Me.Label35.TabIndex = 18
        Me.Label35.Text = "Select Cold Side Correlation"
        '
        'Corr2DataGridView
        '
        Me.Corr2DataGridView.AllowUserToAddRows = False
        Me.Corr2DataGridView.AllowUserToDeleteRows = False
        Me.Corr2DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Corr2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Corr2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.Corr2DataGridView.Enabled = False
        Me.Corr2DataGridView.Location = New System.Drawing.Point(6, 25)
        Me.Corr2DataGridView.Name = "Corr2DataGridView"
        Me.Corr2DataGridView.ReadOnly = True
        Me.Corr2DataGridView.Size = New System.Drawing.Size(449, 153)
        Me.Corr2DataGridView.TabIndex = 4
        '
        'Column1
        '
        Me.Column1.HeaderText = "Name"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "C"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "n"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = "m"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = "k"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "Correlation"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label32)
        Me.TabPage7.Controls.Add(Me.Nu_cTextBox)
        Me.TabPage7.Controls.Add(Me.Label31)
        Me.TabPage7.Controls.Add(Me.NuTextBox)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(464, 378)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "Specify Nusselt"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(6, 62)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(158, 13)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "Enter Cold Side Nusselt Number"
        '
        'Nu_cTextBox
        '
        Me.Nu_cTextBox.Enabled = False
        Me.Nu_cTextBox.ForeColor = System.Drawing.Color.Blue
        Me.Nu_cTextBox.Location = New System.Drawing.Point(352, 59)
        Me.Nu_cTextBox.Name = "Nu_cTextBox"
        Me.Nu_cTextBox.Size = New System.Drawing.Size(67, 20)
        Me.Nu_cTextBox.TabIndex = 15
        Me.Nu_cTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(6, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(154, 13)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "Enter Hot Side Nusselt Number"
        '
        'NuTextBox
        '
        Me.NuTextBox.Enabled = False
        Me.NuTextBox.ForeColor = System.Drawing.Color.Red
        Me.NuTextBox.Location = New System.Drawing.Point(352, 19)
        Me.NuTextBox.Name = "NuTextBox"
        Me.NuTextBox.Size = New System.Drawing.Size(67, 20)
        Me.NuTextBox.TabIndex = 5
        Me.NuTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corr1RadioButton
        '
        Me.Corr1RadioButton.AutoSize = True
        Me.Corr1RadioButton.Checked = True
        Me.Corr1RadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corr1RadioButton.Location = New System.Drawing.Point(6, 6)
        Me.Corr1RadioButton.Name = "Corr1RadioButton"
        Me.Corr1RadioButton.Size = New System.Drawing.Size(125, 17)
        Me.Corr1RadioButton.TabIndex = 0
        Me.Corr1RadioButton.TabStop = True
        Me.Corr1RadioButton.Text = "Software Correlations"
        Me.Corr1RadioButton.UseVisualStyleBackColor = True
        '
        'Corr2RadioButton
        '
        Me.Corr2RadioButton.AutoSize = True
        Me.Corr2RadioButton.Location = New System.Drawing.Point(177, 6)
        Me.Corr2RadioButton.Name = "Corr2RadioButton"
        Me.Corr2RadioButton.Size = New System.Drawing.Size(105, 17)
        Me.Corr2RadioButton.TabIndex = 1
        Me.Corr2RadioButton.TabStop = True
        Me.Corr2RadioButton.Text = "User Correlations"
        Me.Corr2RadioButton.UseVisualStyleBackColor = True
        '
        'Corr3RadioButton
        '
        Me.Corr3RadioButton.AutoSize = True
        Me.Corr3RadioButton.Location = New System.Drawing.Point(340, 6)
        Me.Corr3RadioButton.Name = "Corr3RadioButton"
        Me.Corr3RadioButton.Size = New System.Drawing.Size(128, 17)
        Me.Corr3RadioButton.TabIndex = 2
        Me.Corr3RadioButton.TabStop = True
        Me.Corr3RadioButton.Text = "Enter Nusselt Number"
        Me.Corr3RadioButton.UseVisualStyleBackColor = True
        '
        'PlateImage
        '
        Me.PlateImage.BackColor = System.Drawing.Color.White
        Me.PlateImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.PlateImage.Image = My.Resources.Resources.platedim
        Me.PlateImage.Location = New System.Drawing.Point(499, 3)
        Me.PlateImage.Name = "PlateImage"
        Me.PlateImage.Size = New System.Drawing.Size(321, 537)
        Me.PlateImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PlateImage.TabIndex = 65
        Me.PlateImage.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(41, 543)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(635, 15)
        Me.Label37.TabIndex = 95
        Me.Label37.Text = "Demo version will only operate with the preselected examples available in the main" &
    " screen. Inputs can't be changed"
        '
        'Spec2Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(823, 561)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.UnitConverterLabel)
        Me.Controls.Add(Me.AddPlatetoDBButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PlateImage)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.Command1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 50)
        Me.MaximizeBox = False
        Me.Name = "Spec2Form"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gasketed Plate Heat Exchanger Design"
        CType(Me.refreshPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.Corr2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.PlateImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
