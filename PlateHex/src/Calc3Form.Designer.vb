<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calc3Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Set before the handle exists: under Mono, setting MdiParent in Load recreates the handle and the old window later crashes the program.
        Me.MdiParent = SoftwareMainForm
    End Sub

    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents HotCaption As System.Windows.Forms.Label
    Public WithEvents ColdCaption As System.Windows.Forms.Label
    Public WithEvents PortPDCaption As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents ChannelPDCaption As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents TotalPDCaption As System.Windows.Forms.Label
    Public WithEvents HTotPDLabel As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents CTotPDLabel As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents UcCaption As System.Windows.Forms.Label
    Public WithEvents Uc_CalculatedLabel As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents UdCaption As System.Windows.Forms.Label
    Public WithEvents Ud_CalculatedLabel As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents UcAssumedCaption As System.Windows.Forms.Label
    Public WithEvents UcAssumedLabel As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents UdAssumedCaption As System.Windows.Forms.Label
    Public WithEvents UdAssumedLabel As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents DutyCleanCaption As System.Windows.Forms.Label
    Public WithEvents Duty_CleanLabel As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents DutyFouledCaption As System.Windows.Forms.Label
    Public WithEvents Duty_fouledLabel As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents AreaCaption As System.Windows.Forms.Label
    Public WithEvents Area_RecalcLabel As System.Windows.Forms.Label
    Public WithEvents AreaUnitLabel As System.Windows.Forms.Label
    Public WithEvents SafetyFactorCaption As System.Windows.Forms.Label
    Public WithEvents CalcSafteyFactorValueLabel As System.Windows.Forms.Label
    Public WithEvents OverdesignCaption As System.Windows.Forms.Label
    Public WithEvents PercentageOverdesignLabel As System.Windows.Forms.Label
    Public WithEvents PercentLabel As System.Windows.Forms.Label
    Public WithEvents Calc7Button As System.Windows.Forms.Button
    Public WithEvents BackButton As System.Windows.Forms.Button
    Public WithEvents NextButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.HotCaption = New System.Windows.Forms.Label()
        Me.ColdCaption = New System.Windows.Forms.Label()
        Me.PortPDCaption = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ChannelPDCaption = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TotalPDCaption = New System.Windows.Forms.Label()
        Me.HTotPDLabel = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CTotPDLabel = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.UcCaption = New System.Windows.Forms.Label()
        Me.Uc_CalculatedLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UdCaption = New System.Windows.Forms.Label()
        Me.Ud_CalculatedLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.UcAssumedCaption = New System.Windows.Forms.Label()
        Me.UcAssumedLabel = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.UdAssumedCaption = New System.Windows.Forms.Label()
        Me.UdAssumedLabel = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.DutyCleanCaption = New System.Windows.Forms.Label()
        Me.Duty_CleanLabel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DutyFouledCaption = New System.Windows.Forms.Label()
        Me.Duty_fouledLabel = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AreaCaption = New System.Windows.Forms.Label()
        Me.Area_RecalcLabel = New System.Windows.Forms.Label()
        Me.AreaUnitLabel = New System.Windows.Forms.Label()
        Me.SafetyFactorCaption = New System.Windows.Forms.Label()
        Me.CalcSafteyFactorValueLabel = New System.Windows.Forms.Label()
        Me.OverdesignCaption = New System.Windows.Forms.Label()
        Me.PercentageOverdesignLabel = New System.Windows.Forms.Label()
        Me.PercentLabel = New System.Windows.Forms.Label()
        Me.Calc7Button = New System.Windows.Forms.Button()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.Controls.AddRange(New System.Windows.Forms.Control() {Me.HotCaption, Me.ColdCaption, Me.PortPDCaption, Me.Label23, Me.Label28, Me.Label24, Me.Label31, Me.ChannelPDCaption, Me.Label21, Me.Label27, Me.Label22, Me.Label30, Me.TotalPDCaption, Me.HTotPDLabel, Me.Label29, Me.CTotPDLabel, Me.Label32})
        Me.Frame1.Location = New System.Drawing.Point(8, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(420, 130)
        Me.Frame1.TabIndex = 0
        Me.Frame1.Text = "Pressure Drop"
        '
        'HotCaption
        '
        Me.HotCaption.AutoSize = True
        Me.HotCaption.Location = New System.Drawing.Point(150, 20)
        Me.HotCaption.Name = "HotCaption"
        Me.HotCaption.TabIndex = 1
        Me.HotCaption.Text = "Hot Side"
        '
        'ColdCaption
        '
        Me.ColdCaption.AutoSize = True
        Me.ColdCaption.Location = New System.Drawing.Point(290, 20)
        Me.ColdCaption.Name = "ColdCaption"
        Me.ColdCaption.TabIndex = 2
        Me.ColdCaption.Text = "Cold Side"
        '
        'PortPDCaption
        '
        Me.PortPDCaption.AutoSize = True
        Me.PortPDCaption.Location = New System.Drawing.Point(10, 47)
        Me.PortPDCaption.Name = "PortPDCaption"
        Me.PortPDCaption.TabIndex = 3
        Me.PortPDCaption.Text = "Port:"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(110, 44)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 20)
        Me.Label23.TabIndex = 4
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.BackColor = System.Drawing.Color.White
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(204, 47)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "kPa"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(250, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 20)
        Me.Label24.TabIndex = 6
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.BackColor = System.Drawing.Color.White
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(344, 47)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "kPa"
        '
        'ChannelPDCaption
        '
        Me.ChannelPDCaption.AutoSize = True
        Me.ChannelPDCaption.Location = New System.Drawing.Point(10, 73)
        Me.ChannelPDCaption.Name = "ChannelPDCaption"
        Me.ChannelPDCaption.TabIndex = 8
        Me.ChannelPDCaption.Text = "Channel:"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(110, 70)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(90, 20)
        Me.Label21.TabIndex = 9
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.BackColor = System.Drawing.Color.White
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(204, 73)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "kPa"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(250, 70)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 20)
        Me.Label22.TabIndex = 11
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.BackColor = System.Drawing.Color.White
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(344, 73)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 12
        Me.Label30.Text = "kPa"
        '
        'TotalPDCaption
        '
        Me.TotalPDCaption.AutoSize = True
        Me.TotalPDCaption.Location = New System.Drawing.Point(10, 99)
        Me.TotalPDCaption.Name = "TotalPDCaption"
        Me.TotalPDCaption.TabIndex = 13
        Me.TotalPDCaption.Text = "Total:"
        '
        'HTotPDLabel
        '
        Me.HTotPDLabel.Location = New System.Drawing.Point(110, 96)
        Me.HTotPDLabel.Name = "HTotPDLabel"
        Me.HTotPDLabel.Size = New System.Drawing.Size(90, 20)
        Me.HTotPDLabel.TabIndex = 14
        Me.HTotPDLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HTotPDLabel.BackColor = System.Drawing.Color.White
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(204, 99)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 15
        Me.Label29.Text = "kPa"
        '
        'CTotPDLabel
        '
        Me.CTotPDLabel.Location = New System.Drawing.Point(250, 96)
        Me.CTotPDLabel.Name = "CTotPDLabel"
        Me.CTotPDLabel.Size = New System.Drawing.Size(90, 20)
        Me.CTotPDLabel.TabIndex = 16
        Me.CTotPDLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CTotPDLabel.BackColor = System.Drawing.Color.White
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(344, 99)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "kPa"
        '
        'Frame2
        '
        Me.Frame2.Controls.AddRange(New System.Windows.Forms.Control() {Me.UcCaption, Me.Uc_CalculatedLabel, Me.Label3, Me.UdCaption, Me.Ud_CalculatedLabel, Me.Label4, Me.UcAssumedCaption, Me.UcAssumedLabel, Me.Label42, Me.UdAssumedCaption, Me.UdAssumedLabel, Me.Label45})
        Me.Frame2.Location = New System.Drawing.Point(8, 144)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(420, 130)
        Me.Frame2.TabIndex = 18
        Me.Frame2.Text = "Overall Heat Transfer Coefficient"
        '
        'UcCaption
        '
        Me.UcCaption.AutoSize = True
        Me.UcCaption.Location = New System.Drawing.Point(10, 25)
        Me.UcCaption.Name = "UcCaption"
        Me.UcCaption.TabIndex = 19
        Me.UcCaption.Text = "Uc - Clean (calculated):"
        '
        'Uc_CalculatedLabel
        '
        Me.Uc_CalculatedLabel.Location = New System.Drawing.Point(170, 22)
        Me.Uc_CalculatedLabel.Name = "Uc_CalculatedLabel"
        Me.Uc_CalculatedLabel.Size = New System.Drawing.Size(100, 20)
        Me.Uc_CalculatedLabel.TabIndex = 20
        Me.Uc_CalculatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Uc_CalculatedLabel.BackColor = System.Drawing.Color.White
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(274, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "W/m2'K"
        '
        'UdCaption
        '
        Me.UdCaption.AutoSize = True
        Me.UdCaption.Location = New System.Drawing.Point(10, 51)
        Me.UdCaption.Name = "UdCaption"
        Me.UdCaption.TabIndex = 22
        Me.UdCaption.Text = "Ud - Fouled (calculated):"
        '
        'Ud_CalculatedLabel
        '
        Me.Ud_CalculatedLabel.Location = New System.Drawing.Point(170, 48)
        Me.Ud_CalculatedLabel.Name = "Ud_CalculatedLabel"
        Me.Ud_CalculatedLabel.Size = New System.Drawing.Size(100, 20)
        Me.Ud_CalculatedLabel.TabIndex = 23
        Me.Ud_CalculatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ud_CalculatedLabel.BackColor = System.Drawing.Color.White
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(274, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "W/m2'K"
        '
        'UcAssumedCaption
        '
        Me.UcAssumedCaption.AutoSize = True
        Me.UcAssumedCaption.Location = New System.Drawing.Point(10, 77)
        Me.UcAssumedCaption.Name = "UcAssumedCaption"
        Me.UcAssumedCaption.TabIndex = 25
        Me.UcAssumedCaption.Text = "Uc - Clean (assumed):"
        '
        'UcAssumedLabel
        '
        Me.UcAssumedLabel.Location = New System.Drawing.Point(170, 74)
        Me.UcAssumedLabel.Name = "UcAssumedLabel"
        Me.UcAssumedLabel.Size = New System.Drawing.Size(100, 20)
        Me.UcAssumedLabel.TabIndex = 26
        Me.UcAssumedLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UcAssumedLabel.BackColor = System.Drawing.Color.White
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(274, 77)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 27
        Me.Label42.Text = "W/m2'K"
        '
        'UdAssumedCaption
        '
        Me.UdAssumedCaption.AutoSize = True
        Me.UdAssumedCaption.Location = New System.Drawing.Point(10, 103)
        Me.UdAssumedCaption.Name = "UdAssumedCaption"
        Me.UdAssumedCaption.TabIndex = 28
        Me.UdAssumedCaption.Text = "Ud - Fouled (assumed):"
        '
        'UdAssumedLabel
        '
        Me.UdAssumedLabel.Location = New System.Drawing.Point(170, 100)
        Me.UdAssumedLabel.Name = "UdAssumedLabel"
        Me.UdAssumedLabel.Size = New System.Drawing.Size(100, 20)
        Me.UdAssumedLabel.TabIndex = 29
        Me.UdAssumedLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UdAssumedLabel.BackColor = System.Drawing.Color.White
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(274, 103)
        Me.Label45.Name = "Label45"
        Me.Label45.TabIndex = 30
        Me.Label45.Text = "W/m2'K"
        '
        'Frame3
        '
        Me.Frame3.Controls.AddRange(New System.Windows.Forms.Control() {Me.DutyCleanCaption, Me.Duty_CleanLabel, Me.Label11, Me.DutyFouledCaption, Me.Duty_fouledLabel, Me.Label12, Me.AreaCaption, Me.Area_RecalcLabel, Me.AreaUnitLabel, Me.SafetyFactorCaption, Me.CalcSafteyFactorValueLabel, Me.OverdesignCaption, Me.PercentageOverdesignLabel, Me.PercentLabel})
        Me.Frame3.Location = New System.Drawing.Point(8, 280)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(420, 156)
        Me.Frame3.TabIndex = 31
        Me.Frame3.Text = "Heat Duty and Area"
        '
        'DutyCleanCaption
        '
        Me.DutyCleanCaption.AutoSize = True
        Me.DutyCleanCaption.Location = New System.Drawing.Point(10, 25)
        Me.DutyCleanCaption.Name = "DutyCleanCaption"
        Me.DutyCleanCaption.TabIndex = 32
        Me.DutyCleanCaption.Text = "Clean Heat Duty (based on Uc):"
        '
        'Duty_CleanLabel
        '
        Me.Duty_CleanLabel.Location = New System.Drawing.Point(230, 22)
        Me.Duty_CleanLabel.Name = "Duty_CleanLabel"
        Me.Duty_CleanLabel.Size = New System.Drawing.Size(100, 20)
        Me.Duty_CleanLabel.TabIndex = 33
        Me.Duty_CleanLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Duty_CleanLabel.BackColor = System.Drawing.Color.White
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(334, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "kW"
        '
        'DutyFouledCaption
        '
        Me.DutyFouledCaption.AutoSize = True
        Me.DutyFouledCaption.Location = New System.Drawing.Point(10, 51)
        Me.DutyFouledCaption.Name = "DutyFouledCaption"
        Me.DutyFouledCaption.TabIndex = 35
        Me.DutyFouledCaption.Text = "Fouled Heat Duty (based on Ud):"
        '
        'Duty_fouledLabel
        '
        Me.Duty_fouledLabel.Location = New System.Drawing.Point(230, 48)
        Me.Duty_fouledLabel.Name = "Duty_fouledLabel"
        Me.Duty_fouledLabel.Size = New System.Drawing.Size(100, 20)
        Me.Duty_fouledLabel.TabIndex = 36
        Me.Duty_fouledLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Duty_fouledLabel.BackColor = System.Drawing.Color.White
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(334, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "kW"
        '
        'AreaCaption
        '
        Me.AreaCaption.AutoSize = True
        Me.AreaCaption.Location = New System.Drawing.Point(10, 77)
        Me.AreaCaption.Name = "AreaCaption"
        Me.AreaCaption.TabIndex = 38
        Me.AreaCaption.Text = "Required Area (based on Ud):"
        '
        'Area_RecalcLabel
        '
        Me.Area_RecalcLabel.Location = New System.Drawing.Point(230, 74)
        Me.Area_RecalcLabel.Name = "Area_RecalcLabel"
        Me.Area_RecalcLabel.Size = New System.Drawing.Size(100, 20)
        Me.Area_RecalcLabel.TabIndex = 39
        Me.Area_RecalcLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Area_RecalcLabel.BackColor = System.Drawing.Color.White
        '
        'AreaUnitLabel
        '
        Me.AreaUnitLabel.AutoSize = True
        Me.AreaUnitLabel.Location = New System.Drawing.Point(334, 77)
        Me.AreaUnitLabel.Name = "AreaUnitLabel"
        Me.AreaUnitLabel.TabIndex = 40
        Me.AreaUnitLabel.Text = "m2"
        '
        'SafetyFactorCaption
        '
        Me.SafetyFactorCaption.AutoSize = True
        Me.SafetyFactorCaption.Location = New System.Drawing.Point(10, 103)
        Me.SafetyFactorCaption.Name = "SafetyFactorCaption"
        Me.SafetyFactorCaption.TabIndex = 41
        Me.SafetyFactorCaption.Text = "Safety Factor (effective / required area):"
        '
        'CalcSafteyFactorValueLabel
        '
        Me.CalcSafteyFactorValueLabel.Location = New System.Drawing.Point(230, 100)
        Me.CalcSafteyFactorValueLabel.Name = "CalcSafteyFactorValueLabel"
        Me.CalcSafteyFactorValueLabel.Size = New System.Drawing.Size(100, 20)
        Me.CalcSafteyFactorValueLabel.TabIndex = 42
        Me.CalcSafteyFactorValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CalcSafteyFactorValueLabel.BackColor = System.Drawing.Color.White
        '
        'OverdesignCaption
        '
        Me.OverdesignCaption.AutoSize = True
        Me.OverdesignCaption.Location = New System.Drawing.Point(10, 129)
        Me.OverdesignCaption.Name = "OverdesignCaption"
        Me.OverdesignCaption.TabIndex = 43
        Me.OverdesignCaption.Text = "Over-design:"
        '
        'PercentageOverdesignLabel
        '
        Me.PercentageOverdesignLabel.Location = New System.Drawing.Point(230, 126)
        Me.PercentageOverdesignLabel.Name = "PercentageOverdesignLabel"
        Me.PercentageOverdesignLabel.Size = New System.Drawing.Size(100, 20)
        Me.PercentageOverdesignLabel.TabIndex = 44
        Me.PercentageOverdesignLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PercentageOverdesignLabel.BackColor = System.Drawing.Color.White
        '
        'PercentLabel
        '
        Me.PercentLabel.AutoSize = True
        Me.PercentLabel.Location = New System.Drawing.Point(334, 129)
        Me.PercentLabel.Name = "PercentLabel"
        Me.PercentLabel.TabIndex = 45
        Me.PercentLabel.Text = "%"
        '
        'Calc7Button
        '
        Me.Calc7Button.Location = New System.Drawing.Point(334, 444)
        Me.Calc7Button.Name = "Calc7Button"
        Me.Calc7Button.Size = New System.Drawing.Size(94, 28)
        Me.Calc7Button.TabIndex = 46
        Me.Calc7Button.Text = "7: Calculate"
        Me.Calc7Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Calc7Button.UseVisualStyleBackColor = False
        '
        'BackButton
        '
        Me.BackButton.Location = New System.Drawing.Point(8, 480)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(94, 28)
        Me.BackButton.TabIndex = 47
        Me.BackButton.Text = "Back"
        Me.BackButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackButton.UseVisualStyleBackColor = False
        '
        'NextButton
        '
        Me.NextButton.Location = New System.Drawing.Point(334, 480)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(94, 28)
        Me.NextButton.TabIndex = 48
        Me.NextButton.Text = "Next"
        Me.NextButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NextButton.UseVisualStyleBackColor = False
        '
        'Calc3Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(436, 516)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Frame1, Me.Frame2, Me.Frame3, Me.Calc7Button, Me.BackButton, Me.NextButton})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Calc3Form"
        Me.Text = "Gasketed Plate Heat Exchanger Design"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
