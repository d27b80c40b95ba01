<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
	Public WithEvents SIUnitsOption As System.Windows.Forms.RadioButton
	Public WithEvents USUnitsOption As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents CompanyText As System.Windows.Forms.TextBox
	Public WithEvents ProjectNoText As System.Windows.Forms.TextBox
	Public WithEvents ProjectDescText As System.Windows.Forms.TextBox
	Public WithEvents EngineerText As System.Windows.Forms.TextBox
	Public WithEvents CommentsText As System.Windows.Forms.TextBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents Image3 As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.SIUnitsOption = New System.Windows.Forms.RadioButton()
		Me.USUnitsOption = New System.Windows.Forms.RadioButton()
		Me.CompanyText = New System.Windows.Forms.TextBox()
		Me.ProjectNoText = New System.Windows.Forms.TextBox()
		Me.ProjectDescText = New System.Windows.Forms.TextBox()
		Me.EngineerText = New System.Windows.Forms.TextBox()
		Me.CommentsText = New System.Windows.Forms.TextBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me._Label3_1 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.ExamplesComboBox = New System.Windows.Forms.ComboBox()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.RevTextBox = New System.Windows.Forms.TextBox()
		Me.ItemTagTextBox = New System.Windows.Forms.TextBox()
		Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
		Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
		Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
		Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
		Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
		Me.Image3 = New System.Windows.Forms.PictureBox()
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.Frame1.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SplitContainer1.Panel1.SuspendLayout()
		Me.SplitContainer1.Panel2.SuspendLayout()
		Me.SplitContainer1.SuspendLayout()
		CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SplitContainer2.Panel1.SuspendLayout()
		Me.SplitContainer2.Panel2.SuspendLayout()
		Me.SplitContainer2.SuspendLayout()
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Image = CType(resources.GetObject("Command2.Image"), System.Drawing.Image)
		Me.Command2.Location = New System.Drawing.Point(306, 290)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(45, 45)
		Me.Command2.TabIndex = 5
		Me.Command2.Text = "Start"
		Me.ToolTip1.SetToolTip(Me.Command2, "Start")
		Me.Command2.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.DimGray
		Me.Frame1.Controls.Add(Me.SIUnitsOption)
		Me.Frame1.Controls.Add(Me.USUnitsOption)
		Me.Frame1.ForeColor = System.Drawing.Color.White
		Me.Frame1.Location = New System.Drawing.Point(6, 289)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(294, 45)
		Me.Frame1.TabIndex = 15
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Units of measurement"
		'
		'SIUnitsOption
		'
		Me.SIUnitsOption.BackColor = System.Drawing.Color.DimGray
		Me.SIUnitsOption.Checked = True
		Me.SIUnitsOption.Cursor = System.Windows.Forms.Cursors.Default
		Me.SIUnitsOption.ForeColor = System.Drawing.Color.White
		Me.SIUnitsOption.Location = New System.Drawing.Point(8, 16)
		Me.SIUnitsOption.Name = "SIUnitsOption"
		Me.SIUnitsOption.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SIUnitsOption.Size = New System.Drawing.Size(57, 17)
		Me.SIUnitsOption.TabIndex = 17
		Me.SIUnitsOption.TabStop = True
		Me.SIUnitsOption.Text = "SI units"
		Me.SIUnitsOption.UseVisualStyleBackColor = False
		'
		'USUnitsOption
		'
		Me.USUnitsOption.BackColor = System.Drawing.Color.DimGray
		Me.USUnitsOption.Cursor = System.Windows.Forms.Cursors.Default
		Me.USUnitsOption.ForeColor = System.Drawing.Color.White
		Me.USUnitsOption.Location = New System.Drawing.Point(109, 16)
		Me.USUnitsOption.Name = "USUnitsOption"
		Me.USUnitsOption.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.USUnitsOption.Size = New System.Drawing.Size(127, 17)
		Me.USUnitsOption.TabIndex = 16
		Me.USUnitsOption.TabStop = True
		Me.USUnitsOption.Text = "English (U.S.) units"
		Me.USUnitsOption.UseVisualStyleBackColor = False
		'
		'CompanyText
		'
		Me.CompanyText.AcceptsReturn = True
		Me.CompanyText.BackColor = System.Drawing.Color.Black
		Me.CompanyText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.CompanyText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CompanyText.ForeColor = System.Drawing.Color.White
		Me.CompanyText.Location = New System.Drawing.Point(115, 64)
		Me.CompanyText.MaxLength = 0
		Me.CompanyText.Name = "CompanyText"
		Me.CompanyText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CompanyText.Size = New System.Drawing.Size(236, 20)
		Me.CompanyText.TabIndex = 14
		'
		'ProjectNoText
		'
		Me.ProjectNoText.AcceptsReturn = True
		Me.ProjectNoText.BackColor = System.Drawing.Color.Black
		Me.ProjectNoText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ProjectNoText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ProjectNoText.ForeColor = System.Drawing.Color.White
		Me.ProjectNoText.Location = New System.Drawing.Point(115, 90)
		Me.ProjectNoText.MaxLength = 0
		Me.ProjectNoText.Name = "ProjectNoText"
		Me.ProjectNoText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ProjectNoText.Size = New System.Drawing.Size(236, 20)
		Me.ProjectNoText.TabIndex = 13
		'
		'ProjectDescText
		'
		Me.ProjectDescText.AcceptsReturn = True
		Me.ProjectDescText.BackColor = System.Drawing.Color.Black
		Me.ProjectDescText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ProjectDescText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ProjectDescText.ForeColor = System.Drawing.Color.White
		Me.ProjectDescText.Location = New System.Drawing.Point(115, 116)
		Me.ProjectDescText.MaxLength = 0
		Me.ProjectDescText.Name = "ProjectDescText"
		Me.ProjectDescText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ProjectDescText.Size = New System.Drawing.Size(236, 20)
		Me.ProjectDescText.TabIndex = 12
		'
		'EngineerText
		'
		Me.EngineerText.AcceptsReturn = True
		Me.EngineerText.BackColor = System.Drawing.Color.Black
		Me.EngineerText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.EngineerText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EngineerText.ForeColor = System.Drawing.Color.White
		Me.EngineerText.Location = New System.Drawing.Point(115, 144)
		Me.EngineerText.MaxLength = 0
		Me.EngineerText.Name = "EngineerText"
		Me.EngineerText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EngineerText.Size = New System.Drawing.Size(236, 20)
		Me.EngineerText.TabIndex = 11
		'
		'CommentsText
		'
		Me.CommentsText.AcceptsReturn = True
		Me.CommentsText.BackColor = System.Drawing.Color.Black
		Me.CommentsText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.CommentsText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CommentsText.ForeColor = System.Drawing.Color.White
		Me.CommentsText.Location = New System.Drawing.Point(115, 222)
		Me.CommentsText.MaxLength = 120
		Me.CommentsText.Multiline = True
		Me.CommentsText.Name = "CommentsText"
		Me.CommentsText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CommentsText.Size = New System.Drawing.Size(236, 36)
		Me.CommentsText.TabIndex = 10
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.DimGray
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.Color.White
		Me.Label5.Location = New System.Drawing.Point(7, 93)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(65, 17)
		Me.Label5.TabIndex = 25
		Me.Label5.Text = "Project No."
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.DimGray
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.Color.White
		Me.Label6.Location = New System.Drawing.Point(7, 118)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(125, 17)
		Me.Label6.TabIndex = 24
		Me.Label6.Text = "Project Description"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.DimGray
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.Color.White
		Me.Label7.Location = New System.Drawing.Point(7, 67)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(90, 17)
		Me.Label7.TabIndex = 23
		Me.Label7.Text = "Company"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.DimGray
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.Color.White
		Me.Label8.Location = New System.Drawing.Point(7, 146)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(65, 17)
		Me.Label8.TabIndex = 22
		Me.Label8.Text = "Engineer"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.DimGray
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.Color.White
		Me.Label9.Location = New System.Drawing.Point(7, 224)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(90, 17)
		Me.Label9.TabIndex = 21
		Me.Label9.Text = "Comments"
		'
		'_Label3_1
		'
		Me._Label3_1.BackColor = System.Drawing.Color.Black
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me._Label3_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.Color.White
		Me._Label3_1.Location = New System.Drawing.Point(3, 338)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(357, 45)
		Me._Label3_1.TabIndex = 19
		Me._Label3_1.Text = "Copyright © 2005-xxxx by John Doe " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MSc. BEng (Hons.) AMIChemE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contoso Design" & _
	" Tools"
		Me._Label3_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Gold
		Me.Label1.Location = New System.Drawing.Point(2, 284)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(130, 50)
		Me.Label1.TabIndex = 35
		Me.Label1.Text = "Demo Version" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "v0.0"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.DimGray
		Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Label2.Font = New System.Drawing.Font("Cambria", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.White
		Me.Label2.Location = New System.Drawing.Point(0, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(363, 54)
		Me.Label2.TabIndex = 36
		Me.Label2.Text = "Gasketed Plate Heat Exchanger Design" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(PHex)"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.Color.DimGray
		Me.GroupBox1.Controls.Add(Me.Label13)
		Me.GroupBox1.Controls.Add(Me.ExamplesComboBox)
		Me.GroupBox1.Controls.Add(Me.Label12)
		Me.GroupBox1.Controls.Add(Me.Command2)
		Me.GroupBox1.Controls.Add(Me._Label3_1)
		Me.GroupBox1.Controls.Add(Me.ProjectDescText)
		Me.GroupBox1.Controls.Add(Me.Label10)
		Me.GroupBox1.Controls.Add(Me.RevTextBox)
		Me.GroupBox1.Controls.Add(Me.ItemTagTextBox)
		Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
		Me.GroupBox1.Controls.Add(Me.Frame1)
		Me.GroupBox1.Controls.Add(Me.Label4)
		Me.GroupBox1.Controls.Add(Me.Label3)
		Me.GroupBox1.Controls.Add(Me.Label7)
		Me.GroupBox1.Controls.Add(Me.CompanyText)
		Me.GroupBox1.Controls.Add(Me.Label5)
		Me.GroupBox1.Controls.Add(Me.ProjectNoText)
		Me.GroupBox1.Controls.Add(Me.Label6)
		Me.GroupBox1.Controls.Add(Me.Label8)
		Me.GroupBox1.Controls.Add(Me.CommentsText)
		Me.GroupBox1.Controls.Add(Me.EngineerText)
		Me.GroupBox1.Controls.Add(Me.Label9)
		Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GroupBox1.ForeColor = System.Drawing.Color.White
		Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(363, 386)
		Me.GroupBox1.TabIndex = 37
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Project Details"
		'
		'Label13
		'
		Me.Label13.AutoSize = True
		Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.Color.Gold
		Me.Label13.Location = New System.Drawing.Point(4, 45)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(344, 13)
		Me.Label13.TabIndex = 34
		Me.Label13.Text = "The Demo version will only operate with a selected example from above"
		'
		'ExamplesComboBox
		'
		Me.ExamplesComboBox.BackColor = System.Drawing.Color.Gold
		Me.ExamplesComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ExamplesComboBox.FormattingEnabled = True
		Me.ExamplesComboBox.Items.AddRange(New Object() {"Example 1 - SI Units", "Example 2 - US Units"})
		Me.ExamplesComboBox.Location = New System.Drawing.Point(115, 19)
		Me.ExamplesComboBox.Name = "ExamplesComboBox"
		Me.ExamplesComboBox.Size = New System.Drawing.Size(236, 21)
		Me.ExamplesComboBox.TabIndex = 33
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.Gold
		Me.Label12.Location = New System.Drawing.Point(7, 23)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(80, 13)
		Me.Label12.TabIndex = 32
		Me.Label12.Text = "Select Example"
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.Location = New System.Drawing.Point(7, 270)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(30, 13)
		Me.Label10.TabIndex = 31
		Me.Label10.Text = "Date"
		'
		'RevTextBox
		'
		Me.RevTextBox.AcceptsReturn = True
		Me.RevTextBox.BackColor = System.Drawing.Color.Black
		Me.RevTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.RevTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RevTextBox.ForeColor = System.Drawing.Color.White
		Me.RevTextBox.Location = New System.Drawing.Point(115, 196)
		Me.RevTextBox.MaxLength = 0
		Me.RevTextBox.Name = "RevTextBox"
		Me.RevTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RevTextBox.Size = New System.Drawing.Size(236, 20)
		Me.RevTextBox.TabIndex = 30
		'
		'ItemTagTextBox
		'
		Me.ItemTagTextBox.AcceptsReturn = True
		Me.ItemTagTextBox.BackColor = System.Drawing.Color.Black
		Me.ItemTagTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ItemTagTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ItemTagTextBox.ForeColor = System.Drawing.Color.White
		Me.ItemTagTextBox.Location = New System.Drawing.Point(115, 170)
		Me.ItemTagTextBox.MaxLength = 0
		Me.ItemTagTextBox.Name = "ItemTagTextBox"
		Me.ItemTagTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ItemTagTextBox.Size = New System.Drawing.Size(236, 20)
		Me.ItemTagTextBox.TabIndex = 29
		'
		'DateTimePicker1
		'
		Me.DateTimePicker1.Location = New System.Drawing.Point(115, 264)
		Me.DateTimePicker1.Name = "DateTimePicker1"
		Me.DateTimePicker1.Size = New System.Drawing.Size(236, 20)
		Me.DateTimePicker1.TabIndex = 28
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(7, 198)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(48, 13)
		Me.Label4.TabIndex = 27
		Me.Label4.Text = "Revision"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(7, 172)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(71, 13)
		Me.Label3.TabIndex = 26
		Me.Label3.Text = "Item Tag/No."
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.Color.Gold
		Me.Label11.Location = New System.Drawing.Point(138, 321)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(42, 13)
		Me.Label11.TabIndex = 38
		Me.Label11.Text = "Rev --"
		'
		'LinkLabel2
		'
		Me.LinkLabel2.AutoSize = True
		Me.LinkLabel2.BackColor = System.Drawing.Color.Black
		Me.LinkLabel2.ForeColor = System.Drawing.Color.White
		Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LinkLabel2.Location = New System.Drawing.Point(38, 375)
		Me.LinkLabel2.Name = "LinkLabel2"
		Me.LinkLabel2.Size = New System.Drawing.Size(137, 13)
		Me.LinkLabel2.TabIndex = 37
		Me.LinkLabel2.TabStop = True
		Me.LinkLabel2.Text = "http://www.contoso-tools.example"
		'
		'LinkLabel1
		'
		Me.LinkLabel1.AutoSize = True
		Me.LinkLabel1.BackColor = System.Drawing.Color.Black
		Me.LinkLabel1.ForeColor = System.Drawing.Color.White
		Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LinkLabel1.Location = New System.Drawing.Point(37, 356)
		Me.LinkLabel1.Name = "LinkLabel1"
		Me.LinkLabel1.Size = New System.Drawing.Size(142, 13)
		Me.LinkLabel1.TabIndex = 36
		Me.LinkLabel1.TabStop = True
		Me.LinkLabel1.Text = "http://www.contoso-design.example"
		'
		'LinkLabel3
		'
		Me.LinkLabel3.AutoSize = True
		Me.LinkLabel3.BackColor = System.Drawing.Color.Black
		Me.LinkLabel3.ForeColor = System.Drawing.Color.White
		Me.LinkLabel3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LinkLabel3.Location = New System.Drawing.Point(11, 395)
		Me.LinkLabel3.Name = "LinkLabel3"
		Me.LinkLabel3.Size = New System.Drawing.Size(215, 13)
		Me.LinkLabel3.TabIndex = 39
		Me.LinkLabel3.TabStop = True
		Me.LinkLabel3.Text = "https://www.plate-design-tools.example"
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
		Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Black
		Me.SplitContainer1.Panel2.Controls.Add(Me.LinkLabel3)
		Me.SplitContainer1.Panel2.Controls.Add(Me.Label11)
		Me.SplitContainer1.Panel2.Controls.Add(Me.LinkLabel2)
		Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
		Me.SplitContainer1.Panel2.Controls.Add(Me.LinkLabel1)
		Me.SplitContainer1.Panel2.Controls.Add(Me.Image3)
		Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
		Me.SplitContainer1.Size = New System.Drawing.Size(605, 444)
		Me.SplitContainer1.SplitterDistance = 363
		Me.SplitContainer1.TabIndex = 40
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
		Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
		'
		'SplitContainer2.Panel2
		'
		Me.SplitContainer2.Panel2.Controls.Add(Me.GroupBox1)
		Me.SplitContainer2.Size = New System.Drawing.Size(363, 444)
		Me.SplitContainer2.SplitterDistance = 54
		Me.SplitContainer2.TabIndex = 0
		'
		'Image3
		'
		Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
		Me.Image3.Location = New System.Drawing.Point(194, 291)
		Me.Image3.Name = "Image3"
		Me.Image3.Size = New System.Drawing.Size(32, 32)
		Me.Image3.TabIndex = 30
		Me.Image3.TabStop = False
		'
		'PictureBox1
		'
		Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(238, 281)
		Me.PictureBox1.TabIndex = 33
		Me.PictureBox1.TabStop = False
		'
		'FormMain
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.DimGray
		Me.ClientSize = New System.Drawing.Size(605, 444)
		Me.Controls.Add(Me.SplitContainer1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 50)
		Me.MaximizeBox = False
		Me.Name = "FormMain"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Gasketed Plate Heat Exchanger Design - PHex vxxx"
		Me.Frame1.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.SplitContainer1.Panel1.ResumeLayout(False)
		Me.SplitContainer1.Panel2.ResumeLayout(False)
		Me.SplitContainer1.Panel2.PerformLayout()
		CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.SplitContainer1.ResumeLayout(False)
		Me.SplitContainer2.Panel1.ResumeLayout(False)
		Me.SplitContainer2.Panel2.ResumeLayout(False)
		CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.SplitContainer2.ResumeLayout(False)
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
	Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents RevTextBox As System.Windows.Forms.TextBox
	Public WithEvents ItemTagTextBox As System.Windows.Forms.TextBox
	Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
	Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
	Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
	Friend WithEvents ExamplesComboBox As System.Windows.Forms.ComboBox
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
#End Region 
End Class
