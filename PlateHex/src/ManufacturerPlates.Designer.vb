<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManufacturerPlates
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Set before the handle exists: under Mono, setting MdiParent in Load recreates the handle and the old window later crashes the program.
        Me.MdiParent = SoftwareMainForm
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ManufacturerPlates))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.PlateThicknessUnitComboBox = New System.Windows.Forms.ComboBox()
        Me.PlateThicknessLabel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.AreaUnitComboBox = New System.Windows.Forms.ComboBox()
        Me.AreaLabel = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LoadtoPlateButton = New System.Windows.Forms.Button()
        Me.LhLabel = New System.Windows.Forms.Label()
        Me.LvLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LengthUnitComboBox = New System.Windows.Forms.ComboBox()
        Me.ChannelSpUnitComboBox = New System.Windows.Forms.ComboBox()
        Me.DpUnitComboBox = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DpLabel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ChannelSpacingLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EnlargementLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ChevronAngleLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PlateTypeLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ManufacturerComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.Lv = New System.Windows.Forms.Label()
        Me.Dp = New System.Windows.Forms.Label()
        Me.B = New System.Windows.Forms.Label()
        Me.Lh = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DemoLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SplitContainer1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(919, 544)
        Me.Panel1.TabIndex = 1
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.RefreshButton)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CloseButton)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Lv)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Dp)
        Me.SplitContainer1.Panel2.Controls.Add(Me.B)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Lh)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(919, 544)
        Me.SplitContainer1.SplitterDistance = 679
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label13)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DemoLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PlateThicknessUnitComboBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PlateThicknessLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label11)
        Me.SplitContainer2.Panel1.Controls.Add(Me.AreaUnitComboBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.AreaLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label10)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LoadtoPlateButton)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LhLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LvLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label9)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LengthUnitComboBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ChannelSpUnitComboBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DpUnitComboBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label8)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DpLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ChannelSpacingLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.EnlargementLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ChevronAngleLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PlateTypeLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ManufacturerComboBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Size = New System.Drawing.Size(679, 544)
        Me.SplitContainer2.SplitterDistance = 317
        Me.SplitContainer2.TabIndex = 0
        '
        'PlateThicknessUnitComboBox
        '
        Me.PlateThicknessUnitComboBox.FormattingEnabled = True
        Me.PlateThicknessUnitComboBox.Items.AddRange(New Object() {"mm", "m", "ft", "inch"})
        Me.PlateThicknessUnitComboBox.Location = New System.Drawing.Point(329, 280)
        Me.PlateThicknessUnitComboBox.Name = "PlateThicknessUnitComboBox"
        Me.PlateThicknessUnitComboBox.Size = New System.Drawing.Size(51, 21)
        Me.PlateThicknessUnitComboBox.TabIndex = 29
        Me.PlateThicknessUnitComboBox.Text = "inch"
        '
        'PlateThicknessLabel
        '
        Me.PlateThicknessLabel.AutoSize = True
        Me.PlateThicknessLabel.Location = New System.Drawing.Point(248, 283)
        Me.PlateThicknessLabel.Name = "PlateThicknessLabel"
        Me.PlateThicknessLabel.Size = New System.Drawing.Size(10, 13)
        Me.PlateThicknessLabel.TabIndex = 28
        Me.PlateThicknessLabel.Text = "-"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 283)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 13)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Plate Thickness"
        '
        'AreaUnitComboBox
        '
        Me.AreaUnitComboBox.FormattingEnabled = True
        Me.AreaUnitComboBox.Items.AddRange(New Object() {"m2", "mm2", "inch2", "ft2"})
        Me.AreaUnitComboBox.Location = New System.Drawing.Point(329, 251)
        Me.AreaUnitComboBox.Name = "AreaUnitComboBox"
        Me.AreaUnitComboBox.Size = New System.Drawing.Size(51, 21)
        Me.AreaUnitComboBox.TabIndex = 26
        Me.AreaUnitComboBox.Text = "ft2"
        '
        'AreaLabel
        '
        Me.AreaLabel.AutoSize = True
        Me.AreaLabel.Location = New System.Drawing.Point(248, 254)
        Me.AreaLabel.Name = "AreaLabel"
        Me.AreaLabel.Size = New System.Drawing.Size(10, 13)
        Me.AreaLabel.TabIndex = 25
        Me.AreaLabel.Text = "-"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 254)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Plate Area"
        '
        'LoadtoPlateButton
        '
        Me.LoadtoPlateButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadtoPlateButton.Location = New System.Drawing.Point(614, 265)
        Me.LoadtoPlateButton.Name = "LoadtoPlateButton"
        Me.LoadtoPlateButton.Size = New System.Drawing.Size(62, 49)
        Me.LoadtoPlateButton.TabIndex = 21
        Me.LoadtoPlateButton.Text = "Load to software"
        Me.LoadtoPlateButton.UseVisualStyleBackColor = True
        '
        'LhLabel
        '
        Me.LhLabel.AutoSize = True
        Me.LhLabel.Location = New System.Drawing.Point(248, 165)
        Me.LhLabel.Name = "LhLabel"
        Me.LhLabel.Size = New System.Drawing.Size(10, 13)
        Me.LhLabel.TabIndex = 19
        Me.LhLabel.Text = "-"
        '
        'LvLabel
        '
        Me.LvLabel.AutoSize = True
        Me.LvLabel.Location = New System.Drawing.Point(248, 139)
        Me.LvLabel.Name = "LvLabel"
        Me.LvLabel.Size = New System.Drawing.Size(10, 13)
        Me.LvLabel.TabIndex = 18
        Me.LvLabel.Text = "-"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 165)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(221, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Horizontal distance between port centers (Lh)"
        '
        'LengthUnitComboBox
        '
        Me.LengthUnitComboBox.FormattingEnabled = True
        Me.LengthUnitComboBox.Items.AddRange(New Object() {"mm", "m", "ft", "inch"})
        Me.LengthUnitComboBox.Location = New System.Drawing.Point(329, 148)
        Me.LengthUnitComboBox.Name = "LengthUnitComboBox"
        Me.LengthUnitComboBox.Size = New System.Drawing.Size(51, 21)
        Me.LengthUnitComboBox.TabIndex = 16
        Me.LengthUnitComboBox.Text = "inch"
        '
        'ChannelSpUnitComboBox
        '
        Me.ChannelSpUnitComboBox.FormattingEnabled = True
        Me.ChannelSpUnitComboBox.Items.AddRange(New Object() {"mm", "m", "ft", "inch"})
        Me.ChannelSpUnitComboBox.Location = New System.Drawing.Point(329, 107)
        Me.ChannelSpUnitComboBox.Name = "ChannelSpUnitComboBox"
        Me.ChannelSpUnitComboBox.Size = New System.Drawing.Size(51, 21)
        Me.ChannelSpUnitComboBox.TabIndex = 15
        Me.ChannelSpUnitComboBox.Text = "inch"
        '
        'DpUnitComboBox
        '
        Me.DpUnitComboBox.FormattingEnabled = True
        Me.DpUnitComboBox.Items.AddRange(New Object() {"mm", "m", "ft", "inch"})
        Me.DpUnitComboBox.Location = New System.Drawing.Point(329, 190)
        Me.DpUnitComboBox.Name = "DpUnitComboBox"
        Me.DpUnitComboBox.Size = New System.Drawing.Size(51, 21)
        Me.DpUnitComboBox.TabIndex = 14
        Me.DpUnitComboBox.Text = "inch"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(209, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Vertical distance between port centers (Lv)"
        '
        'DpLabel
        '
        Me.DpLabel.AutoSize = True
        Me.DpLabel.Location = New System.Drawing.Point(248, 193)
        Me.DpLabel.Name = "DpLabel"
        Me.DpLabel.Size = New System.Drawing.Size(10, 13)
        Me.DpLabel.TabIndex = 12
        Me.DpLabel.Text = "-"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 193)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Port Diameter (Dp)"
        '
        'ChannelSpacingLabel
        '
        Me.ChannelSpacingLabel.AutoSize = True
        Me.ChannelSpacingLabel.Location = New System.Drawing.Point(248, 110)
        Me.ChannelSpacingLabel.Name = "ChannelSpacingLabel"
        Me.ChannelSpacingLabel.Size = New System.Drawing.Size(10, 13)
        Me.ChannelSpacingLabel.TabIndex = 10
        Me.ChannelSpacingLabel.Text = "-"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 110)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Channel Spacing"
        '
        'EnlargementLabel
        '
        Me.EnlargementLabel.AutoSize = True
        Me.EnlargementLabel.Location = New System.Drawing.Point(248, 83)
        Me.EnlargementLabel.Name = "EnlargementLabel"
        Me.EnlargementLabel.Size = New System.Drawing.Size(10, 13)
        Me.EnlargementLabel.TabIndex = 8
        Me.EnlargementLabel.Text = "-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(164, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Surface Area Enlargement Factor"
        '
        'ChevronAngleLabel
        '
        Me.ChevronAngleLabel.AutoSize = True
        Me.ChevronAngleLabel.Location = New System.Drawing.Point(248, 223)
        Me.ChevronAngleLabel.Name = "ChevronAngleLabel"
        Me.ChevronAngleLabel.Size = New System.Drawing.Size(10, 13)
        Me.ChevronAngleLabel.TabIndex = 6
        Me.ChevronAngleLabel.Text = "-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(326, 223)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Degrees"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 223)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Chevron Angle"
        '
        'PlateTypeLabel
        '
        Me.PlateTypeLabel.AutoSize = True
        Me.PlateTypeLabel.Location = New System.Drawing.Point(248, 51)
        Me.PlateTypeLabel.Name = "PlateTypeLabel"
        Me.PlateTypeLabel.Size = New System.Drawing.Size(10, 13)
        Me.PlateTypeLabel.TabIndex = 3
        Me.PlateTypeLabel.Text = "-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Plate Type"
        '
        'ManufacturerComboBox
        '
        Me.ManufacturerComboBox.FormattingEnabled = True
        Me.ManufacturerComboBox.Location = New System.Drawing.Point(226, 16)
        Me.ManufacturerComboBox.Name = "ManufacturerComboBox"
        Me.ManufacturerComboBox.Size = New System.Drawing.Size(129, 21)
        Me.ManufacturerComboBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Manufacturer"
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.DataGridView1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.BackColor = System.Drawing.Color.Black
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label12)
        Me.SplitContainer3.Size = New System.Drawing.Size(679, 223)
        Me.SplitContainer3.SplitterDistance = 173
        Me.SplitContainer3.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(679, 173)
        Me.DataGridView1.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(661, 42)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = resources.GetString("Label12.Text")
        '
        'RefreshButton
        '
        Me.RefreshButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshButton.Image = My.Resources.Resources.RefreshArrow_Blue
        Me.RefreshButton.Location = New System.Drawing.Point(8, 483)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(62, 49)
        Me.RefreshButton.TabIndex = 23
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Image = My.Resources.Resources.delete
        Me.CloseButton.Location = New System.Drawing.Point(143, 483)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(62, 49)
        Me.CloseButton.TabIndex = 22
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'Lv
        '
        Me.Lv.AutoSize = True
        Me.Lv.BackColor = System.Drawing.Color.White
        Me.Lv.ForeColor = System.Drawing.Color.Blue
        Me.Lv.Location = New System.Drawing.Point(180, 223)
        Me.Lv.Name = "Lv"
        Me.Lv.Size = New System.Drawing.Size(13, 13)
        Me.Lv.TabIndex = 5
        Me.Lv.Text = "0"
        Me.Lv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dp
        '
        Me.Dp.AutoSize = True
        Me.Dp.BackColor = System.Drawing.Color.White
        Me.Dp.ForeColor = System.Drawing.Color.Blue
        Me.Dp.Location = New System.Drawing.Point(140, 467)
        Me.Dp.Name = "Dp"
        Me.Dp.Size = New System.Drawing.Size(13, 13)
        Me.Dp.TabIndex = 4
        Me.Dp.Text = "0"
        Me.Dp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B
        '
        Me.B.AutoSize = True
        Me.B.BackColor = System.Drawing.Color.Transparent
        Me.B.ForeColor = System.Drawing.Color.Blue
        Me.B.Location = New System.Drawing.Point(79, 259)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(13, 13)
        Me.B.TabIndex = 3
        Me.B.Text = "0"
        Me.B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lh
        '
        Me.Lh.AutoSize = True
        Me.Lh.BackColor = System.Drawing.Color.White
        Me.Lh.ForeColor = System.Drawing.Color.Blue
        Me.Lh.Location = New System.Drawing.Point(79, 0)
        Me.Lh.Name = "Lh"
        Me.Lh.Size = New System.Drawing.Size(13, 13)
        Me.Lh.TabIndex = 2
        Me.Lh.Text = "0"
        Me.Lh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.plate_db
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(236, 544)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(424, 39)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(247, 26)
        Me.Label13.TabIndex = 135
        Me.Label13.Text = "The Manufacturers Plate Database is not included " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with this demo version. "
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.Red
        Me.DemoLabel.Location = New System.Drawing.Point(506, 9)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(123, 16)
        Me.DemoLabel.TabIndex = 134
        Me.DemoLabel.Text = "DEMO VERSION"
        '
        'ManufacturerPlates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(919, 544)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ManufacturerPlates"
        Me.Text = "Manufacturer Plates Database"
        Me.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ManufacturerComboBox As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents EnlargementLabel As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ChevronAngleLabel As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents PlateTypeLabel As Label
    Friend WithEvents LengthUnitComboBox As ComboBox
    Friend WithEvents ChannelSpUnitComboBox As ComboBox
    Friend WithEvents DpUnitComboBox As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents DpLabel As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents ChannelSpacingLabel As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents LhLabel As Label
    Friend WithEvents LvLabel As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents RefreshButton As Button
    Friend WithEvents CloseButton As Button
    Friend WithEvents LoadtoPlateButton As Button
    Friend WithEvents AreaUnitComboBox As ComboBox
    Friend WithEvents AreaLabel As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents PlateThicknessUnitComboBox As ComboBox
    Friend WithEvents PlateThicknessLabel As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Lh As Label
    Friend WithEvents Lv As Label
    Friend WithEvents Dp As Label
    Friend WithEvents B As Label
    Friend WithEvents SplitContainer3 As SplitContainer
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents DemoLabel As Label
End Class
