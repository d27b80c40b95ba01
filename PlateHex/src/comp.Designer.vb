<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class comp
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Set before the handle exists: under Mono, setting MdiParent in Load recreates the handle and the old window later crashes the program.
        Me.MdiParent = SoftwareMainForm
    End Sub

    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Combo1 As System.Windows.Forms.ComboBox
    Public WithEvents _lblLabels_1 As System.Windows.Forms.Label
    Public WithEvents _txtFields_1 As System.Windows.Forms.TextBox
    Public WithEvents _lblLabels_2 As System.Windows.Forms.Label
    Public WithEvents _txtFields_2 As System.Windows.Forms.TextBox
    Public WithEvents _lblLabels_3 As System.Windows.Forms.Label
    Public WithEvents _txtFields_3 As System.Windows.Forms.TextBox
    Public WithEvents _lblLabels_4 As System.Windows.Forms.Label
    Public WithEvents _txtFields_4 As System.Windows.Forms.TextBox
    Public WithEvents _lblLabels_5 As System.Windows.Forms.Label
    Public WithEvents _txtFields_5 As System.Windows.Forms.TextBox
    Public WithEvents _lblLabels_6 As System.Windows.Forms.Label
    Public WithEvents _txtFields_6 As System.Windows.Forms.TextBox
    Public WithEvents _lblLabels_7 As System.Windows.Forms.Label
    Public WithEvents _txtFields_7 As System.Windows.Forms.TextBox
    Public WithEvents _lblLabels_8 As System.Windows.Forms.Label
    Public WithEvents _txtFields_8 As System.Windows.Forms.TextBox
    Public WithEvents _lblLabels_9 As System.Windows.Forms.Label
    Public WithEvents _txtFields_9 As System.Windows.Forms.TextBox
    Public WithEvents _lblLabels_10 As System.Windows.Forms.Label
    Public WithEvents _txtFields_10 As System.Windows.Forms.TextBox
    Public WithEvents _lblLabels_11 As System.Windows.Forms.Label
    Public WithEvents _txtFields_11 As System.Windows.Forms.TextBox
    Public WithEvents cmdAdd As System.Windows.Forms.Button
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents FluidsListBox As System.Windows.Forms.ListBox
    Public WithEvents List1 As System.Windows.Forms.ListBox
    Public WithEvents List2 As System.Windows.Forms.ListBox
    Public WithEvents List3 As System.Windows.Forms.ListBox
    Public WithEvents List4 As System.Windows.Forms.ListBox
    Public WithEvents List5 As System.Windows.Forms.ListBox
    Public WithEvents List6 As System.Windows.Forms.ListBox
    Public WithEvents List7 As System.Windows.Forms.ListBox
    Public WithEvents List8 As System.Windows.Forms.ListBox
    Public WithEvents List9 As System.Windows.Forms.ListBox
    Public WithEvents List10 As System.Windows.Forms.ListBox
    Public WithEvents List11 As System.Windows.Forms.ListBox
    Public WithEvents LoadHotButton As System.Windows.Forms.Button
    Public WithEvents LoadColdButton As System.Windows.Forms.Button
    Public WithEvents cmdDelete As System.Windows.Forms.Button
    Public WithEvents cmdClose As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me._lblLabels_1 = New System.Windows.Forms.Label()
        Me._txtFields_1 = New System.Windows.Forms.TextBox()
        Me._lblLabels_2 = New System.Windows.Forms.Label()
        Me._txtFields_2 = New System.Windows.Forms.TextBox()
        Me._lblLabels_3 = New System.Windows.Forms.Label()
        Me._txtFields_3 = New System.Windows.Forms.TextBox()
        Me._lblLabels_4 = New System.Windows.Forms.Label()
        Me._txtFields_4 = New System.Windows.Forms.TextBox()
        Me._lblLabels_5 = New System.Windows.Forms.Label()
        Me._txtFields_5 = New System.Windows.Forms.TextBox()
        Me._lblLabels_6 = New System.Windows.Forms.Label()
        Me._txtFields_6 = New System.Windows.Forms.TextBox()
        Me._lblLabels_7 = New System.Windows.Forms.Label()
        Me._txtFields_7 = New System.Windows.Forms.TextBox()
        Me._lblLabels_8 = New System.Windows.Forms.Label()
        Me._txtFields_8 = New System.Windows.Forms.TextBox()
        Me._lblLabels_9 = New System.Windows.Forms.Label()
        Me._txtFields_9 = New System.Windows.Forms.TextBox()
        Me._lblLabels_10 = New System.Windows.Forms.Label()
        Me._txtFields_10 = New System.Windows.Forms.TextBox()
        Me._lblLabels_11 = New System.Windows.Forms.Label()
        Me._txtFields_11 = New System.Windows.Forms.TextBox()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.FluidsListBox = New System.Windows.Forms.ListBox()
        Me.List1 = New System.Windows.Forms.ListBox()
        Me.List2 = New System.Windows.Forms.ListBox()
        Me.List3 = New System.Windows.Forms.ListBox()
        Me.List4 = New System.Windows.Forms.ListBox()
        Me.List5 = New System.Windows.Forms.ListBox()
        Me.List6 = New System.Windows.Forms.ListBox()
        Me.List7 = New System.Windows.Forms.ListBox()
        Me.List8 = New System.Windows.Forms.ListBox()
        Me.List9 = New System.Windows.Forms.ListBox()
        Me.List10 = New System.Windows.Forms.ListBox()
        Me.List11 = New System.Windows.Forms.ListBox()
        Me.LoadHotButton = New System.Windows.Forms.Button()
        Me.LoadColdButton = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label12, Me.Combo1, Me._lblLabels_1, Me._txtFields_1, Me._lblLabels_2, Me._txtFields_2, Me._lblLabels_3, Me._txtFields_3, Me._lblLabels_4, Me._txtFields_4, Me._lblLabels_5, Me._txtFields_5, Me._lblLabels_6, Me._txtFields_6, Me._lblLabels_7, Me._txtFields_7, Me._lblLabels_8, Me._txtFields_8, Me._lblLabels_9, Me._txtFields_9, Me._lblLabels_10, Me._txtFields_10, Me._lblLabels_11, Me._txtFields_11, Me.cmdAdd})
        Me.Frame1.Location = New System.Drawing.Point(8, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(330, 360)
        Me.Frame1.TabIndex = 0
        Me.Frame1.Text = "Add to Database"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Unit of Measurements:"
        '
        'Combo1
        '
        Me.Combo1.Location = New System.Drawing.Point(170, 22)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(150, 21)
        Me.Combo1.TabIndex = 2
        Me.Combo1.Items.AddRange(New Object() {"SI units", "English (U.S.) units"})
        '
        '_lblLabels_1
        '
        Me._lblLabels_1.AutoSize = True
        Me._lblLabels_1.Location = New System.Drawing.Point(10, 55)
        Me._lblLabels_1.Name = "_lblLabels_1"
        Me._lblLabels_1.TabIndex = 3
        Me._lblLabels_1.Text = "Name@Temperature:"
        '
        '_txtFields_1
        '
        Me._txtFields_1.Location = New System.Drawing.Point(170, 52)
        Me._txtFields_1.Name = "_txtFields_1"
        Me._txtFields_1.Size = New System.Drawing.Size(150, 20)
        Me._txtFields_1.TabIndex = 4
        '
        '_lblLabels_2
        '
        Me._lblLabels_2.AutoSize = True
        Me._lblLabels_2.Location = New System.Drawing.Point(10, 81)
        Me._lblLabels_2.Name = "_lblLabels_2"
        Me._lblLabels_2.TabIndex = 5
        Me._lblLabels_2.Text = "Inlet Temperature:"
        '
        '_txtFields_2
        '
        Me._txtFields_2.Location = New System.Drawing.Point(170, 78)
        Me._txtFields_2.Name = "_txtFields_2"
        Me._txtFields_2.Size = New System.Drawing.Size(150, 20)
        Me._txtFields_2.TabIndex = 6
        '
        '_lblLabels_3
        '
        Me._lblLabels_3.AutoSize = True
        Me._lblLabels_3.Location = New System.Drawing.Point(10, 107)
        Me._lblLabels_3.Name = "_lblLabels_3"
        Me._lblLabels_3.TabIndex = 7
        Me._lblLabels_3.Text = "Outlet Temperature:"
        '
        '_txtFields_3
        '
        Me._txtFields_3.Location = New System.Drawing.Point(170, 104)
        Me._txtFields_3.Name = "_txtFields_3"
        Me._txtFields_3.Size = New System.Drawing.Size(150, 20)
        Me._txtFields_3.TabIndex = 8
        '
        '_lblLabels_4
        '
        Me._lblLabels_4.AutoSize = True
        Me._lblLabels_4.Location = New System.Drawing.Point(10, 133)
        Me._lblLabels_4.Name = "_lblLabels_4"
        Me._lblLabels_4.TabIndex = 9
        Me._lblLabels_4.Text = "Specific Heat Capacity:"
        '
        '_txtFields_4
        '
        Me._txtFields_4.Location = New System.Drawing.Point(170, 130)
        Me._txtFields_4.Name = "_txtFields_4"
        Me._txtFields_4.Size = New System.Drawing.Size(150, 20)
        Me._txtFields_4.TabIndex = 10
        '
        '_lblLabels_5
        '
        Me._lblLabels_5.AutoSize = True
        Me._lblLabels_5.Location = New System.Drawing.Point(10, 159)
        Me._lblLabels_5.Name = "_lblLabels_5"
        Me._lblLabels_5.TabIndex = 11
        Me._lblLabels_5.Text = "Thermal Conductivity:"
        '
        '_txtFields_5
        '
        Me._txtFields_5.Location = New System.Drawing.Point(170, 156)
        Me._txtFields_5.Name = "_txtFields_5"
        Me._txtFields_5.Size = New System.Drawing.Size(150, 20)
        Me._txtFields_5.TabIndex = 12
        '
        '_lblLabels_6
        '
        Me._lblLabels_6.AutoSize = True
        Me._lblLabels_6.Location = New System.Drawing.Point(10, 185)
        Me._lblLabels_6.Name = "_lblLabels_6"
        Me._lblLabels_6.TabIndex = 13
        Me._lblLabels_6.Text = "Viscosity:"
        '
        '_txtFields_6
        '
        Me._txtFields_6.Location = New System.Drawing.Point(170, 182)
        Me._txtFields_6.Name = "_txtFields_6"
        Me._txtFields_6.Size = New System.Drawing.Size(150, 20)
        Me._txtFields_6.TabIndex = 14
        '
        '_lblLabels_7
        '
        Me._lblLabels_7.AutoSize = True
        Me._lblLabels_7.Location = New System.Drawing.Point(10, 211)
        Me._lblLabels_7.Name = "_lblLabels_7"
        Me._lblLabels_7.TabIndex = 15
        Me._lblLabels_7.Text = "Density:"
        '
        '_txtFields_7
        '
        Me._txtFields_7.Location = New System.Drawing.Point(170, 208)
        Me._txtFields_7.Name = "_txtFields_7"
        Me._txtFields_7.Size = New System.Drawing.Size(150, 20)
        Me._txtFields_7.TabIndex = 16
        '
        '_lblLabels_8
        '
        Me._lblLabels_8.AutoSize = True
        Me._lblLabels_8.Location = New System.Drawing.Point(10, 237)
        Me._lblLabels_8.Name = "_lblLabels_8"
        Me._lblLabels_8.TabIndex = 17
        Me._lblLabels_8.Text = "Prandtl Number:"
        '
        '_txtFields_8
        '
        Me._txtFields_8.Location = New System.Drawing.Point(170, 234)
        Me._txtFields_8.Name = "_txtFields_8"
        Me._txtFields_8.Size = New System.Drawing.Size(150, 20)
        Me._txtFields_8.TabIndex = 18
        '
        '_lblLabels_9
        '
        Me._lblLabels_9.AutoSize = True
        Me._lblLabels_9.Location = New System.Drawing.Point(10, 263)
        Me._lblLabels_9.Name = "_lblLabels_9"
        Me._lblLabels_9.TabIndex = 19
        Me._lblLabels_9.Text = "Fouling Factor:"
        '
        '_txtFields_9
        '
        Me._txtFields_9.Location = New System.Drawing.Point(170, 260)
        Me._txtFields_9.Name = "_txtFields_9"
        Me._txtFields_9.Size = New System.Drawing.Size(150, 20)
        Me._txtFields_9.TabIndex = 20
        '
        '_lblLabels_10
        '
        Me._lblLabels_10.AutoSize = True
        Me._lblLabels_10.Location = New System.Drawing.Point(10, 289)
        Me._lblLabels_10.Name = "_lblLabels_10"
        Me._lblLabels_10.TabIndex = 21
        Me._lblLabels_10.Text = "Maximum Pressure Drop:"
        '
        '_txtFields_10
        '
        Me._txtFields_10.Location = New System.Drawing.Point(170, 286)
        Me._txtFields_10.Name = "_txtFields_10"
        Me._txtFields_10.Size = New System.Drawing.Size(150, 20)
        Me._txtFields_10.TabIndex = 22
        '
        '_lblLabels_11
        '
        Me._lblLabels_11.AutoSize = True
        Me._lblLabels_11.Location = New System.Drawing.Point(10, 315)
        Me._lblLabels_11.Name = "_lblLabels_11"
        Me._lblLabels_11.TabIndex = 23
        Me._lblLabels_11.Text = "Viscosity at Wall:"
        '
        '_txtFields_11
        '
        Me._txtFields_11.Location = New System.Drawing.Point(170, 312)
        Me._txtFields_11.Name = "_txtFields_11"
        Me._txtFields_11.Size = New System.Drawing.Size(150, 20)
        Me._txtFields_11.TabIndex = 24
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(170, 330)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(150, 24)
        Me.cmdAdd.TabIndex = 25
        Me.cmdAdd.Text = "&Add"
        '
        'Frame2
        '
        Me.Frame2.Controls.AddRange(New System.Windows.Forms.Control() {Me.FluidsListBox, Me.List1, Me.List2, Me.List3, Me.List4, Me.List5, Me.List6, Me.List7, Me.List8, Me.List9, Me.List10, Me.List11, Me.LoadHotButton, Me.LoadColdButton, Me.cmdDelete})
        Me.Frame2.Location = New System.Drawing.Point(344, 8)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(250, 360)
        Me.Frame2.TabIndex = 26
        Me.Frame2.Text = "Stored Fluids"
        '
        'FluidsListBox
        '
        Me.FluidsListBox.Location = New System.Drawing.Point(10, 22)
        Me.FluidsListBox.Name = "FluidsListBox"
        Me.FluidsListBox.Size = New System.Drawing.Size(230, 238)
        Me.FluidsListBox.TabIndex = 27
        '
        'List1
        '
        Me.List1.Location = New System.Drawing.Point(10, 22)
        Me.List1.Name = "List1"
        Me.List1.Size = New System.Drawing.Size(20, 20)
        Me.List1.TabIndex = 28
        Me.List1.Visible = False
        '
        'List2
        '
        Me.List2.Location = New System.Drawing.Point(10, 22)
        Me.List2.Name = "List2"
        Me.List2.Size = New System.Drawing.Size(20, 20)
        Me.List2.TabIndex = 29
        Me.List2.Visible = False
        '
        'List3
        '
        Me.List3.Location = New System.Drawing.Point(10, 22)
        Me.List3.Name = "List3"
        Me.List3.Size = New System.Drawing.Size(20, 20)
        Me.List3.TabIndex = 30
        Me.List3.Visible = False
        '
        'List4
        '
        Me.List4.Location = New System.Drawing.Point(10, 22)
        Me.List4.Name = "List4"
        Me.List4.Size = New System.Drawing.Size(20, 20)
        Me.List4.TabIndex = 31
        Me.List4.Visible = False
        '
        'List5
        '
        Me.List5.Location = New System.Drawing.Point(10, 22)
        Me.List5.Name = "List5"
        Me.List5.Size = New System.Drawing.Size(20, 20)
        Me.List5.TabIndex = 32
        Me.List5.Visible = False
        '
        'List6
        '
        Me.List6.Location = New System.Drawing.Point(10, 22)
        Me.List6.Name = "List6"
        Me.List6.Size = New System.Drawing.Size(20, 20)
        Me.List6.TabIndex = 33
        Me.List6.Visible = False
        '
        'List7
        '
        Me.List7.Location = New System.Drawing.Point(10, 22)
        Me.List7.Name = "List7"
        Me.List7.Size = New System.Drawing.Size(20, 20)
        Me.List7.TabIndex = 34
        Me.List7.Visible = False
        '
        'List8
        '
        Me.List8.Location = New System.Drawing.Point(10, 22)
        Me.List8.Name = "List8"
        Me.List8.Size = New System.Drawing.Size(20, 20)
        Me.List8.TabIndex = 35
        Me.List8.Visible = False
        '
        'List9
        '
        Me.List9.Location = New System.Drawing.Point(10, 22)
        Me.List9.Name = "List9"
        Me.List9.Size = New System.Drawing.Size(20, 20)
        Me.List9.TabIndex = 36
        Me.List9.Visible = False
        '
        'List10
        '
        Me.List10.Location = New System.Drawing.Point(10, 22)
        Me.List10.Name = "List10"
        Me.List10.Size = New System.Drawing.Size(20, 20)
        Me.List10.TabIndex = 37
        Me.List10.Visible = False
        '
        'List11
        '
        Me.List11.Location = New System.Drawing.Point(10, 22)
        Me.List11.Name = "List11"
        Me.List11.Size = New System.Drawing.Size(20, 20)
        Me.List11.TabIndex = 38
        Me.List11.Visible = False
        '
        'LoadHotButton
        '
        Me.LoadHotButton.Location = New System.Drawing.Point(10, 266)
        Me.LoadHotButton.Name = "LoadHotButton"
        Me.LoadHotButton.Size = New System.Drawing.Size(112, 24)
        Me.LoadHotButton.TabIndex = 39
        Me.LoadHotButton.Text = "Load to Hot Side"
        '
        'LoadColdButton
        '
        Me.LoadColdButton.Location = New System.Drawing.Point(128, 266)
        Me.LoadColdButton.Name = "LoadColdButton"
        Me.LoadColdButton.Size = New System.Drawing.Size(112, 24)
        Me.LoadColdButton.TabIndex = 40
        Me.LoadColdButton.Text = "Load to Cold Side"
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(10, 298)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(230, 24)
        Me.cmdDelete.TabIndex = 41
        Me.cmdDelete.Text = "&Delete"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(500, 376)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(94, 24)
        Me.cmdClose.TabIndex = 42
        Me.cmdClose.Text = "&Close"
        '
        'comp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 408)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Frame1, Me.Frame2, Me.cmdClose})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "comp"
        Me.Text = "Fluids User Database"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
