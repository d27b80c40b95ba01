<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Calc2Form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents BackButton As System.Windows.Forms.Button
    Public WithEvents NextButton As System.Windows.Forms.Button
    Public WithEvents hNuNoLabel As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents hHeCoeUnitLabel As System.Windows.Forms.Label
    Public WithEvents hHtCoeLabel As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents cHtCoeUnitLabel As System.Windows.Forms.Label
    Public WithEvents cHtCoeLabel As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents cNuNoLabel As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents Calc6Button As System.Windows.Forms.Button
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents cVelThroghPortUnitLabel As System.Windows.Forms.Label
    Public WithEvents cVelThroughChLabel As System.Windows.Forms.Label
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents cVelThroughPortUnitLabel As System.Windows.Forms.Label
    Public WithEvents cVelThoughPortLabel As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents cReNoLabel As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents cMassVelUnitLabel As System.Windows.Forms.Label
    Public WithEvents cMassPortVelLabel As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents cMassFlowPerChUnitLabel As System.Windows.Forms.Label
    Public WithEvents cMassFlowPerCh As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Label63 As System.Windows.Forms.Label
    Public WithEvents hVelThroughChLabel As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents hVelThroghPortUnitLabel As System.Windows.Forms.Label
    Public WithEvents hVelThroughPortLabel As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents hReNoLabel As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents hPortMassVelLabel As System.Windows.Forms.Label
    Public WithEvents hPortMassVelUnitLabel As System.Windows.Forms.Label
    Public WithEvents hMassFlowPerChUnitLabel As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents hMassFlowPerChLabel As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Calc5Button As System.Windows.Forms.Button
    Public WithEvents TotEffectiveAreaUnitLabel As System.Windows.Forms.Label
    Public WithEvents TotEffectiveAreaLabel As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents ChFlowAreaUnitLabel As System.Windows.Forms.Label
    Public WithEvents ChFlowAreaLabel As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents ChEquivDiaUnitLabel As System.Windows.Forms.Label
    Public WithEvents ChEquivDiaLabel As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents CompPackLenUnitLabel As System.Windows.Forms.Label
    Public WithEvents CompPlatePackLenLabel As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents PlatePitchUnitLabel As System.Windows.Forms.Label
    Public WithEvents PlatePitchLabel As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents NoChPerPassLabel As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents NoPlatesLabel As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Set before the handle exists: under Mono, setting MdiParent in Load recreates the handle and the old window later crashes the program.
        Me.MdiParent = SoftwareMainForm
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calc2Form))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.CalcEnlargmentFactorLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SinglePlateHtAreaUnitLabel = New System.Windows.Forms.Label()
        Me.SinglePlateHtAreaLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Calc5Button = New System.Windows.Forms.Button()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.hVelThroughChLabel = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.hVelThroghPortUnitLabel = New System.Windows.Forms.Label()
        Me.hVelThroughPortLabel = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.hReNoLabel = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.hPortMassVelLabel = New System.Windows.Forms.Label()
        Me.hPortMassVelUnitLabel = New System.Windows.Forms.Label()
        Me.hMassFlowPerChUnitLabel = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.hMassFlowPerChLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chSpacingUnitLabel = New System.Windows.Forms.Label()
        Me.ChSpacingLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TotEffectiveAreaUnitLabel = New System.Windows.Forms.Label()
        Me.TotEffectiveAreaLabel = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ChFlowAreaUnitLabel = New System.Windows.Forms.Label()
        Me.ChFlowAreaLabel = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ChEquivDiaUnitLabel = New System.Windows.Forms.Label()
        Me.ChEquivDiaLabel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CompPackLenUnitLabel = New System.Windows.Forms.Label()
        Me.CompPlatePackLenLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PlatePitchUnitLabel = New System.Windows.Forms.Label()
        Me.PlatePitchLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NoChPerPassLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NoPlatesLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.cVelThroghPortUnitLabel = New System.Windows.Forms.Label()
        Me.cVelThroughChLabel = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.cVelThroughPortUnitLabel = New System.Windows.Forms.Label()
        Me.cVelThoughPortLabel = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.cReNoLabel = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cMassVelUnitLabel = New System.Windows.Forms.Label()
        Me.cMassPortVelLabel = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cMassFlowPerChUnitLabel = New System.Windows.Forms.Label()
        Me.cMassFlowPerCh = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Calc6Button = New System.Windows.Forms.Button()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.ColdCorrLabel = New System.Windows.Forms.Label()
        Me.cHtCoeUnitLabel = New System.Windows.Forms.Label()
        Me.cHtCoeLabel = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cNuNoLabel = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me.HotCorrLabel = New System.Windows.Forms.Label()
        Me.hNuNoLabel = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.hHeCoeUnitLabel = New System.Windows.Forms.Label()
        Me.hHtCoeLabel = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.CalcEnlargmentFactorLabel)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.SinglePlateHtAreaUnitLabel)
        Me.Frame1.Controls.Add(Me.SinglePlateHtAreaLabel)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Calc5Button)
        Me.Frame1.Controls.Add(Me.Frame2)
        Me.Frame1.Controls.Add(Me.chSpacingUnitLabel)
        Me.Frame1.Controls.Add(Me.ChSpacingLabel)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.TotEffectiveAreaUnitLabel)
        Me.Frame1.Controls.Add(Me.TotEffectiveAreaLabel)
        Me.Frame1.Controls.Add(Me.Label54)
        Me.Frame1.Controls.Add(Me.ChFlowAreaUnitLabel)
        Me.Frame1.Controls.Add(Me.ChFlowAreaLabel)
        Me.Frame1.Controls.Add(Me.Label28)
        Me.Frame1.Controls.Add(Me.ChEquivDiaUnitLabel)
        Me.Frame1.Controls.Add(Me.ChEquivDiaLabel)
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Controls.Add(Me.CompPackLenUnitLabel)
        Me.Frame1.Controls.Add(Me.CompPlatePackLenLabel)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Controls.Add(Me.PlatePitchUnitLabel)
        Me.Frame1.Controls.Add(Me.PlatePitchLabel)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.NoChPerPassLabel)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.NoPlatesLabel)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.Frame3)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(5, 7)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(665, 356)
        Me.Frame1.TabIndex = 2
        Me.Frame1.TabStop = False
        '
        'CalcEnlargmentFactorLabel
        '
        Me.CalcEnlargmentFactorLabel.AutoSize = True
        Me.CalcEnlargmentFactorLabel.BackColor = System.Drawing.Color.Transparent
        Me.CalcEnlargmentFactorLabel.ForeColor = System.Drawing.Color.Black
        Me.CalcEnlargmentFactorLabel.Location = New System.Drawing.Point(550, 105)
        Me.CalcEnlargmentFactorLabel.Name = "CalcEnlargmentFactorLabel"
        Me.CalcEnlargmentFactorLabel.Size = New System.Drawing.Size(13, 13)
        Me.CalcEnlargmentFactorLabel.TabIndex = 74
        Me.CalcEnlargmentFactorLabel.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(380, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(161, 13)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Calculated Enlargement Factor ="
        '
        'SinglePlateHtAreaUnitLabel
        '
        Me.SinglePlateHtAreaUnitLabel.AutoSize = True
        Me.SinglePlateHtAreaUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.SinglePlateHtAreaUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.SinglePlateHtAreaUnitLabel.Location = New System.Drawing.Point(320, 146)
        Me.SinglePlateHtAreaUnitLabel.Name = "SinglePlateHtAreaUnitLabel"
        Me.SinglePlateHtAreaUnitLabel.Size = New System.Drawing.Size(21, 13)
        Me.SinglePlateHtAreaUnitLabel.TabIndex = 72
        Me.SinglePlateHtAreaUnitLabel.Text = "m2"
        '
        'SinglePlateHtAreaLabel
        '
        Me.SinglePlateHtAreaLabel.AutoSize = True
        Me.SinglePlateHtAreaLabel.BackColor = System.Drawing.Color.Transparent
        Me.SinglePlateHtAreaLabel.ForeColor = System.Drawing.Color.Black
        Me.SinglePlateHtAreaLabel.Location = New System.Drawing.Point(216, 146)
        Me.SinglePlateHtAreaLabel.Name = "SinglePlateHtAreaLabel"
        Me.SinglePlateHtAreaLabel.Size = New System.Drawing.Size(13, 13)
        Me.SinglePlateHtAreaLabel.TabIndex = 71
        Me.SinglePlateHtAreaLabel.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(11, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(162, 13)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Single Plate Heat Tansfer Area ="
        '
        'Calc5Button
        '
        Me.Calc5Button.BackColor = System.Drawing.SystemColors.Control
        Me.Calc5Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Calc5Button.ForeColor = System.Drawing.Color.Black
        Me.Calc5Button.Location = New System.Drawing.Point(564, 158)
        Me.Calc5Button.Name = "Calc5Button"
        Me.Calc5Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Calc5Button.Size = New System.Drawing.Size(94, 28)
        Me.Calc5Button.TabIndex = 10
        Me.Calc5Button.Text = "5: Calculate"
        Me.Calc5Button.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.White
        Me.Frame2.Controls.Add(Me.Label63)
        Me.Frame2.Controls.Add(Me.hVelThroughChLabel)
        Me.Frame2.Controls.Add(Me.Label59)
        Me.Frame2.Controls.Add(Me.hVelThroghPortUnitLabel)
        Me.Frame2.Controls.Add(Me.hVelThroughPortLabel)
        Me.Frame2.Controls.Add(Me.Label45)
        Me.Frame2.Controls.Add(Me.hReNoLabel)
        Me.Frame2.Controls.Add(Me.Label31)
        Me.Frame2.Controls.Add(Me.Label16)
        Me.Frame2.Controls.Add(Me.hPortMassVelLabel)
        Me.Frame2.Controls.Add(Me.hPortMassVelUnitLabel)
        Me.Frame2.Controls.Add(Me.hMassFlowPerChUnitLabel)
        Me.Frame2.Controls.Add(Me.Label19)
        Me.Frame2.Controls.Add(Me.hMassFlowPerChLabel)
        Me.Frame2.Controls.Add(Me.Label14)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(3, 199)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(325, 154)
        Me.Frame2.TabIndex = 17
        Me.Frame2.TabStop = False
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.ForeColor = System.Drawing.Color.Red
        Me.Label63.Location = New System.Drawing.Point(254, 108)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(49, 17)
        Me.Label63.TabIndex = 71
        Me.Label63.Text = "m/s"
        '
        'hVelThroughChLabel
        '
        Me.hVelThroughChLabel.BackColor = System.Drawing.Color.Transparent
        Me.hVelThroughChLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.hVelThroughChLabel.ForeColor = System.Drawing.Color.Red
        Me.hVelThroughChLabel.Location = New System.Drawing.Point(148, 108)
        Me.hVelThroughChLabel.Name = "hVelThroughChLabel"
        Me.hVelThroughChLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hVelThroughChLabel.Size = New System.Drawing.Size(94, 17)
        Me.hVelThroughChLabel.TabIndex = 69
        Me.hVelThroughChLabel.Text = "0"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.ForeColor = System.Drawing.Color.Red
        Me.Label59.Location = New System.Drawing.Point(8, 108)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(134, 13)
        Me.Label59.TabIndex = 67
        Me.Label59.Text = "Velocity through Channel ="
        '
        'hVelThroghPortUnitLabel
        '
        Me.hVelThroghPortUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.hVelThroghPortUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.hVelThroghPortUnitLabel.ForeColor = System.Drawing.Color.Red
        Me.hVelThroghPortUnitLabel.Location = New System.Drawing.Point(254, 84)
        Me.hVelThroghPortUnitLabel.Name = "hVelThroghPortUnitLabel"
        Me.hVelThroghPortUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hVelThroghPortUnitLabel.Size = New System.Drawing.Size(41, 17)
        Me.hVelThroghPortUnitLabel.TabIndex = 58
        Me.hVelThroghPortUnitLabel.Text = "m/s"
        '
        'hVelThroughPortLabel
        '
        Me.hVelThroughPortLabel.BackColor = System.Drawing.Color.Transparent
        Me.hVelThroughPortLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.hVelThroughPortLabel.ForeColor = System.Drawing.Color.Red
        Me.hVelThroughPortLabel.Location = New System.Drawing.Point(148, 84)
        Me.hVelThroughPortLabel.Name = "hVelThroughPortLabel"
        Me.hVelThroughPortLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hVelThroughPortLabel.Size = New System.Drawing.Size(94, 17)
        Me.hVelThroughPortLabel.TabIndex = 56
        Me.hVelThroughPortLabel.Text = "0"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(8, 84)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(114, 13)
        Me.Label45.TabIndex = 54
        Me.Label45.Text = "Velocity through Port ="
        '
        'hReNoLabel
        '
        Me.hReNoLabel.BackColor = System.Drawing.Color.Transparent
        Me.hReNoLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.hReNoLabel.ForeColor = System.Drawing.Color.Red
        Me.hReNoLabel.Location = New System.Drawing.Point(148, 130)
        Me.hReNoLabel.Name = "hReNoLabel"
        Me.hReNoLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hReNoLabel.Size = New System.Drawing.Size(105, 17)
        Me.hReNoLabel.TabIndex = 37
        Me.hReNoLabel.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(8, 130)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(103, 13)
        Me.Label31.TabIndex = 36
        Me.Label31.Text = "Reynolds Number = "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(8, 63)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(103, 13)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Port Mass Velocity ="
        '
        'hPortMassVelLabel
        '
        Me.hPortMassVelLabel.BackColor = System.Drawing.Color.Transparent
        Me.hPortMassVelLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.hPortMassVelLabel.ForeColor = System.Drawing.Color.Red
        Me.hPortMassVelLabel.Location = New System.Drawing.Point(148, 63)
        Me.hPortMassVelLabel.Name = "hPortMassVelLabel"
        Me.hPortMassVelLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hPortMassVelLabel.Size = New System.Drawing.Size(94, 17)
        Me.hPortMassVelLabel.TabIndex = 34
        Me.hPortMassVelLabel.Text = "0"
        '
        'hPortMassVelUnitLabel
        '
        Me.hPortMassVelUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.hPortMassVelUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.hPortMassVelUnitLabel.ForeColor = System.Drawing.Color.Red
        Me.hPortMassVelUnitLabel.Location = New System.Drawing.Point(254, 63)
        Me.hPortMassVelUnitLabel.Name = "hPortMassVelUnitLabel"
        Me.hPortMassVelUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hPortMassVelUnitLabel.Size = New System.Drawing.Size(57, 17)
        Me.hPortMassVelUnitLabel.TabIndex = 33
        Me.hPortMassVelUnitLabel.Text = "kg/m2s"
        '
        'hMassFlowPerChUnitLabel
        '
        Me.hMassFlowPerChUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.hMassFlowPerChUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.hMassFlowPerChUnitLabel.ForeColor = System.Drawing.Color.Red
        Me.hMassFlowPerChUnitLabel.Location = New System.Drawing.Point(254, 40)
        Me.hMassFlowPerChUnitLabel.Name = "hMassFlowPerChUnitLabel"
        Me.hMassFlowPerChUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hMassFlowPerChUnitLabel.Size = New System.Drawing.Size(49, 17)
        Me.hMassFlowPerChUnitLabel.TabIndex = 32
        Me.hMassFlowPerChUnitLabel.Text = "kg/s"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(8, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(123, 13)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Mass flow per Channel ="
        '
        'hMassFlowPerChLabel
        '
        Me.hMassFlowPerChLabel.BackColor = System.Drawing.Color.Transparent
        Me.hMassFlowPerChLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.hMassFlowPerChLabel.ForeColor = System.Drawing.Color.Red
        Me.hMassFlowPerChLabel.Location = New System.Drawing.Point(148, 40)
        Me.hMassFlowPerChLabel.Name = "hMassFlowPerChLabel"
        Me.hMassFlowPerChLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hMassFlowPerChLabel.Size = New System.Drawing.Size(94, 17)
        Me.hMassFlowPerChLabel.TabIndex = 30
        Me.hMassFlowPerChLabel.Text = "0"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(8, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(302, 17)
        Me.Label14.TabIndex = 19
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chSpacingUnitLabel
        '
        Me.chSpacingUnitLabel.AutoSize = True
        Me.chSpacingUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.chSpacingUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.chSpacingUnitLabel.Location = New System.Drawing.Point(320, 119)
        Me.chSpacingUnitLabel.Name = "chSpacingUnitLabel"
        Me.chSpacingUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.chSpacingUnitLabel.TabIndex = 69
        Me.chSpacingUnitLabel.Text = "mm"
        '
        'ChSpacingLabel
        '
        Me.ChSpacingLabel.AutoSize = True
        Me.ChSpacingLabel.BackColor = System.Drawing.Color.Transparent
        Me.ChSpacingLabel.ForeColor = System.Drawing.Color.Black
        Me.ChSpacingLabel.Location = New System.Drawing.Point(216, 119)
        Me.ChSpacingLabel.Name = "ChSpacingLabel"
        Me.ChSpacingLabel.Size = New System.Drawing.Size(13, 13)
        Me.ChSpacingLabel.TabIndex = 68
        Me.ChSpacingLabel.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(11, 119)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Channel Spacing ="
        '
        'TotEffectiveAreaUnitLabel
        '
        Me.TotEffectiveAreaUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotEffectiveAreaUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TotEffectiveAreaUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.TotEffectiveAreaUnitLabel.Location = New System.Drawing.Point(320, 173)
        Me.TotEffectiveAreaUnitLabel.Name = "TotEffectiveAreaUnitLabel"
        Me.TotEffectiveAreaUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TotEffectiveAreaUnitLabel.Size = New System.Drawing.Size(33, 17)
        Me.TotEffectiveAreaUnitLabel.TabIndex = 63
        Me.TotEffectiveAreaUnitLabel.Text = "m2"
        '
        'TotEffectiveAreaLabel
        '
        Me.TotEffectiveAreaLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotEffectiveAreaLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TotEffectiveAreaLabel.ForeColor = System.Drawing.Color.Black
        Me.TotEffectiveAreaLabel.Location = New System.Drawing.Point(216, 173)
        Me.TotEffectiveAreaLabel.Name = "TotEffectiveAreaLabel"
        Me.TotEffectiveAreaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TotEffectiveAreaLabel.Size = New System.Drawing.Size(97, 17)
        Me.TotEffectiveAreaLabel.TabIndex = 62
        Me.TotEffectiveAreaLabel.Text = "0"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(11, 173)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(110, 13)
        Me.Label54.TabIndex = 61
        Me.Label54.Text = "Total Effective Area ="
        '
        'ChFlowAreaUnitLabel
        '
        Me.ChFlowAreaUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.ChFlowAreaUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChFlowAreaUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.ChFlowAreaUnitLabel.Location = New System.Drawing.Point(320, 89)
        Me.ChFlowAreaUnitLabel.Name = "ChFlowAreaUnitLabel"
        Me.ChFlowAreaUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChFlowAreaUnitLabel.Size = New System.Drawing.Size(25, 17)
        Me.ChFlowAreaUnitLabel.TabIndex = 29
        Me.ChFlowAreaUnitLabel.Text = "m2"
        '
        'ChFlowAreaLabel
        '
        Me.ChFlowAreaLabel.BackColor = System.Drawing.Color.Transparent
        Me.ChFlowAreaLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChFlowAreaLabel.ForeColor = System.Drawing.Color.Black
        Me.ChFlowAreaLabel.Location = New System.Drawing.Point(216, 89)
        Me.ChFlowAreaLabel.Name = "ChFlowAreaLabel"
        Me.ChFlowAreaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChFlowAreaLabel.Size = New System.Drawing.Size(97, 17)
        Me.ChFlowAreaLabel.TabIndex = 28
        Me.ChFlowAreaLabel.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(11, 89)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(107, 13)
        Me.Label28.TabIndex = 27
        Me.Label28.Text = "Channel Flow area = "
        '
        'ChEquivDiaUnitLabel
        '
        Me.ChEquivDiaUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.ChEquivDiaUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChEquivDiaUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.ChEquivDiaUnitLabel.Location = New System.Drawing.Point(320, 62)
        Me.ChEquivDiaUnitLabel.Name = "ChEquivDiaUnitLabel"
        Me.ChEquivDiaUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChEquivDiaUnitLabel.Size = New System.Drawing.Size(43, 17)
        Me.ChEquivDiaUnitLabel.TabIndex = 16
        Me.ChEquivDiaUnitLabel.Text = "mm"
        '
        'ChEquivDiaLabel
        '
        Me.ChEquivDiaLabel.BackColor = System.Drawing.Color.Transparent
        Me.ChEquivDiaLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChEquivDiaLabel.ForeColor = System.Drawing.Color.Black
        Me.ChEquivDiaLabel.Location = New System.Drawing.Point(216, 62)
        Me.ChEquivDiaLabel.Name = "ChEquivDiaLabel"
        Me.ChEquivDiaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChEquivDiaLabel.Size = New System.Drawing.Size(97, 17)
        Me.ChEquivDiaLabel.TabIndex = 15
        Me.ChEquivDiaLabel.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(11, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(153, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Channel Equivalent Diameter ="
        '
        'CompPackLenUnitLabel
        '
        Me.CompPackLenUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.CompPackLenUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CompPackLenUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.CompPackLenUnitLabel.Location = New System.Drawing.Point(320, 33)
        Me.CompPackLenUnitLabel.Name = "CompPackLenUnitLabel"
        Me.CompPackLenUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompPackLenUnitLabel.Size = New System.Drawing.Size(33, 17)
        Me.CompPackLenUnitLabel.TabIndex = 13
        Me.CompPackLenUnitLabel.Text = "mm"
        '
        'CompPlatePackLenLabel
        '
        Me.CompPlatePackLenLabel.BackColor = System.Drawing.Color.Transparent
        Me.CompPlatePackLenLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CompPlatePackLenLabel.ForeColor = System.Drawing.Color.Black
        Me.CompPlatePackLenLabel.Location = New System.Drawing.Point(216, 33)
        Me.CompPlatePackLenLabel.Name = "CompPlatePackLenLabel"
        Me.CompPlatePackLenLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompPlatePackLenLabel.Size = New System.Drawing.Size(97, 17)
        Me.CompPlatePackLenLabel.TabIndex = 12
        Me.CompPlatePackLenLabel.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(11, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(165, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Compressed Plate Pack Length ="
        '
        'PlatePitchUnitLabel
        '
        Me.PlatePitchUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.PlatePitchUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PlatePitchUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.PlatePitchUnitLabel.Location = New System.Drawing.Point(320, 9)
        Me.PlatePitchUnitLabel.Name = "PlatePitchUnitLabel"
        Me.PlatePitchUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlatePitchUnitLabel.Size = New System.Drawing.Size(33, 17)
        Me.PlatePitchUnitLabel.TabIndex = 9
        Me.PlatePitchUnitLabel.Text = "mm"
        '
        'PlatePitchLabel
        '
        Me.PlatePitchLabel.BackColor = System.Drawing.Color.Transparent
        Me.PlatePitchLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PlatePitchLabel.ForeColor = System.Drawing.Color.Black
        Me.PlatePitchLabel.Location = New System.Drawing.Point(216, 9)
        Me.PlatePitchLabel.Name = "PlatePitchLabel"
        Me.PlatePitchLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlatePitchLabel.Size = New System.Drawing.Size(97, 17)
        Me.PlatePitchLabel.TabIndex = 8
        Me.PlatePitchLabel.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(11, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Plate Pitch ="
        '
        'NoChPerPassLabel
        '
        Me.NoChPerPassLabel.BackColor = System.Drawing.Color.Transparent
        Me.NoChPerPassLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.NoChPerPassLabel.ForeColor = System.Drawing.Color.Black
        Me.NoChPerPassLabel.Location = New System.Drawing.Point(550, 76)
        Me.NoChPerPassLabel.Name = "NoChPerPassLabel"
        Me.NoChPerPassLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NoChPerPassLabel.Size = New System.Drawing.Size(97, 17)
        Me.NoChPerPassLabel.TabIndex = 6
        Me.NoChPerPassLabel.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(380, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(157, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Number of Channels Per Pass ="
        '
        'NoPlatesLabel
        '
        Me.NoPlatesLabel.BackColor = System.Drawing.Color.Transparent
        Me.NoPlatesLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.NoPlatesLabel.ForeColor = System.Drawing.Color.Black
        Me.NoPlatesLabel.Location = New System.Drawing.Point(550, 50)
        Me.NoPlatesLabel.Name = "NoPlatesLabel"
        Me.NoPlatesLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NoPlatesLabel.Size = New System.Drawing.Size(72, 17)
        Me.NoPlatesLabel.TabIndex = 4
        Me.NoPlatesLabel.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(380, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Number of Plates ="
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.White
        Me.Frame3.Controls.Add(Me.cVelThroghPortUnitLabel)
        Me.Frame3.Controls.Add(Me.cVelThroughChLabel)
        Me.Frame3.Controls.Add(Me.Label60)
        Me.Frame3.Controls.Add(Me.cVelThroughPortUnitLabel)
        Me.Frame3.Controls.Add(Me.cVelThoughPortLabel)
        Me.Frame3.Controls.Add(Me.Label46)
        Me.Frame3.Controls.Add(Me.cReNoLabel)
        Me.Frame3.Controls.Add(Me.Label33)
        Me.Frame3.Controls.Add(Me.cMassVelUnitLabel)
        Me.Frame3.Controls.Add(Me.cMassPortVelLabel)
        Me.Frame3.Controls.Add(Me.Label25)
        Me.Frame3.Controls.Add(Me.cMassFlowPerChUnitLabel)
        Me.Frame3.Controls.Add(Me.cMassFlowPerCh)
        Me.Frame3.Controls.Add(Me.Label22)
        Me.Frame3.Controls.Add(Me.Label15)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(334, 199)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(325, 154)
        Me.Frame3.TabIndex = 18
        Me.Frame3.TabStop = False
        '
        'cVelThroghPortUnitLabel
        '
        Me.cVelThroghPortUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.cVelThroghPortUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cVelThroghPortUnitLabel.ForeColor = System.Drawing.Color.Blue
        Me.cVelThroghPortUnitLabel.Location = New System.Drawing.Point(247, 108)
        Me.cVelThroghPortUnitLabel.Name = "cVelThroghPortUnitLabel"
        Me.cVelThroghPortUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cVelThroghPortUnitLabel.Size = New System.Drawing.Size(49, 17)
        Me.cVelThroghPortUnitLabel.TabIndex = 72
        Me.cVelThroghPortUnitLabel.Text = "m/s"
        '
        'cVelThroughChLabel
        '
        Me.cVelThroughChLabel.BackColor = System.Drawing.Color.Transparent
        Me.cVelThroughChLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cVelThroughChLabel.ForeColor = System.Drawing.Color.Blue
        Me.cVelThroughChLabel.Location = New System.Drawing.Point(148, 108)
        Me.cVelThroughChLabel.Name = "cVelThroughChLabel"
        Me.cVelThroughChLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cVelThroughChLabel.Size = New System.Drawing.Size(81, 17)
        Me.cVelThroughChLabel.TabIndex = 70
        Me.cVelThroughChLabel.Text = "0"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(8, 108)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(134, 13)
        Me.Label60.TabIndex = 68
        Me.Label60.Text = "Velocity through Channel ="
        '
        'cVelThroughPortUnitLabel
        '
        Me.cVelThroughPortUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.cVelThroughPortUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cVelThroughPortUnitLabel.ForeColor = System.Drawing.Color.Blue
        Me.cVelThroughPortUnitLabel.Location = New System.Drawing.Point(247, 84)
        Me.cVelThroughPortUnitLabel.Name = "cVelThroughPortUnitLabel"
        Me.cVelThroughPortUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cVelThroughPortUnitLabel.Size = New System.Drawing.Size(49, 17)
        Me.cVelThroughPortUnitLabel.TabIndex = 59
        Me.cVelThroughPortUnitLabel.Text = "m/s"
        '
        'cVelThoughPortLabel
        '
        Me.cVelThoughPortLabel.BackColor = System.Drawing.Color.Transparent
        Me.cVelThoughPortLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cVelThoughPortLabel.ForeColor = System.Drawing.Color.Blue
        Me.cVelThoughPortLabel.Location = New System.Drawing.Point(148, 84)
        Me.cVelThoughPortLabel.Name = "cVelThoughPortLabel"
        Me.cVelThoughPortLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cVelThoughPortLabel.Size = New System.Drawing.Size(81, 17)
        Me.cVelThoughPortLabel.TabIndex = 57
        Me.cVelThoughPortLabel.Text = "0"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(9, 84)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(114, 13)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = "Velocity through Port ="
        '
        'cReNoLabel
        '
        Me.cReNoLabel.BackColor = System.Drawing.Color.Transparent
        Me.cReNoLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cReNoLabel.ForeColor = System.Drawing.Color.Blue
        Me.cReNoLabel.Location = New System.Drawing.Point(148, 130)
        Me.cReNoLabel.Name = "cReNoLabel"
        Me.cReNoLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cReNoLabel.Size = New System.Drawing.Size(102, 17)
        Me.cReNoLabel.TabIndex = 39
        Me.cReNoLabel.Text = "0"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(8, 130)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(100, 13)
        Me.Label33.TabIndex = 38
        Me.Label33.Text = "Reynolds Number ="
        '
        'cMassVelUnitLabel
        '
        Me.cMassVelUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.cMassVelUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cMassVelUnitLabel.ForeColor = System.Drawing.Color.Blue
        Me.cMassVelUnitLabel.Location = New System.Drawing.Point(247, 63)
        Me.cMassVelUnitLabel.Name = "cMassVelUnitLabel"
        Me.cMassVelUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cMassVelUnitLabel.Size = New System.Drawing.Size(57, 17)
        Me.cMassVelUnitLabel.TabIndex = 26
        Me.cMassVelUnitLabel.Text = "kg/m2s"
        '
        'cMassPortVelLabel
        '
        Me.cMassPortVelLabel.BackColor = System.Drawing.Color.Transparent
        Me.cMassPortVelLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cMassPortVelLabel.ForeColor = System.Drawing.Color.Blue
        Me.cMassPortVelLabel.Location = New System.Drawing.Point(148, 63)
        Me.cMassPortVelLabel.Name = "cMassPortVelLabel"
        Me.cMassPortVelLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cMassPortVelLabel.Size = New System.Drawing.Size(81, 17)
        Me.cMassPortVelLabel.TabIndex = 25
        Me.cMassPortVelLabel.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(9, 63)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(103, 13)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "Port Mass Velocity ="
        '
        'cMassFlowPerChUnitLabel
        '
        Me.cMassFlowPerChUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.cMassFlowPerChUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cMassFlowPerChUnitLabel.ForeColor = System.Drawing.Color.Blue
        Me.cMassFlowPerChUnitLabel.Location = New System.Drawing.Point(247, 40)
        Me.cMassFlowPerChUnitLabel.Name = "cMassFlowPerChUnitLabel"
        Me.cMassFlowPerChUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cMassFlowPerChUnitLabel.Size = New System.Drawing.Size(49, 17)
        Me.cMassFlowPerChUnitLabel.TabIndex = 23
        Me.cMassFlowPerChUnitLabel.Text = "kg/s"
        '
        'cMassFlowPerCh
        '
        Me.cMassFlowPerCh.BackColor = System.Drawing.Color.Transparent
        Me.cMassFlowPerCh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cMassFlowPerCh.ForeColor = System.Drawing.Color.Blue
        Me.cMassFlowPerCh.Location = New System.Drawing.Point(149, 40)
        Me.cMassFlowPerCh.Name = "cMassFlowPerCh"
        Me.cMassFlowPerCh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cMassFlowPerCh.Size = New System.Drawing.Size(80, 17)
        Me.cMassFlowPerCh.TabIndex = 22
        Me.cMassFlowPerCh.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(9, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(123, 13)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Mass flow per Channel ="
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(11, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(299, 17)
        Me.Label15.TabIndex = 20
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BackButton
        '
        Me.BackButton.BackColor = System.Drawing.SystemColors.Control
        Me.BackButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.BackButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BackButton.Location = New System.Drawing.Point(7, 118)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BackButton.Size = New System.Drawing.Size(95, 28)
        Me.BackButton.TabIndex = 65
        Me.BackButton.Text = "Back"
        Me.BackButton.UseVisualStyleBackColor = False
        '
        'NextButton
        '
        Me.NextButton.BackColor = System.Drawing.SystemColors.Control
        Me.NextButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.NextButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NextButton.Location = New System.Drawing.Point(279, 118)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NextButton.Size = New System.Drawing.Size(95, 28)
        Me.NextButton.TabIndex = 60
        Me.NextButton.Text = "Next"
        Me.NextButton.UseVisualStyleBackColor = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.White
        Me.Frame4.Controls.Add(Me.Label57)
        Me.Frame4.Controls.Add(Me.Calc6Button)
        Me.Frame4.Controls.Add(Me.Label58)
        Me.Frame4.Controls.Add(Me.Frame5)
        Me.Frame4.Controls.Add(Me.Frame6)
        Me.Frame4.Controls.Add(Me.BackButton)
        Me.Frame4.Controls.Add(Me.NextButton)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(5, 369)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(665, 150)
        Me.Frame4.TabIndex = 40
        Me.Frame4.TabStop = False
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(463, 126)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(41, 17)
        Me.Label57.TabIndex = 64
        Me.Label57.Text = "0"
        Me.Label57.Visible = False
        '
        'Calc6Button
        '
        Me.Calc6Button.BackColor = System.Drawing.SystemColors.Control
        Me.Calc6Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Calc6Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Calc6Button.Location = New System.Drawing.Point(564, 118)
        Me.Calc6Button.Name = "Calc6Button"
        Me.Calc6Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Calc6Button.Size = New System.Drawing.Size(95, 28)
        Me.Calc6Button.TabIndex = 41
        Me.Calc6Button.Text = "6: Calculate"
        Me.Calc6Button.UseVisualStyleBackColor = False
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(424, 126)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(33, 17)
        Me.Label58.TabIndex = 66
        Me.Label58.Text = "0"
        Me.Label58.Visible = False
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.White
        Me.Frame5.Controls.Add(Me.ColdCorrLabel)
        Me.Frame5.Controls.Add(Me.cHtCoeUnitLabel)
        Me.Frame5.Controls.Add(Me.cHtCoeLabel)
        Me.Frame5.Controls.Add(Me.Label40)
        Me.Frame5.Controls.Add(Me.cNuNoLabel)
        Me.Frame5.Controls.Add(Me.Label36)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(334, 13)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(325, 99)
        Me.Frame5.TabIndex = 42
        Me.Frame5.TabStop = False
        '
        'ColdCorrLabel
        '
        Me.ColdCorrLabel.ForeColor = System.Drawing.Color.Blue
        Me.ColdCorrLabel.Location = New System.Drawing.Point(12, 21)
        Me.ColdCorrLabel.Name = "ColdCorrLabel"
        Me.ColdCorrLabel.Size = New System.Drawing.Size(298, 18)
        Me.ColdCorrLabel.TabIndex = 55
        Me.ColdCorrLabel.Text = "-"
        Me.ColdCorrLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cHtCoeUnitLabel
        '
        Me.cHtCoeUnitLabel.BackColor = System.Drawing.Color.White
        Me.cHtCoeUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cHtCoeUnitLabel.ForeColor = System.Drawing.Color.Blue
        Me.cHtCoeUnitLabel.Location = New System.Drawing.Point(246, 75)
        Me.cHtCoeUnitLabel.Name = "cHtCoeUnitLabel"
        Me.cHtCoeUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cHtCoeUnitLabel.Size = New System.Drawing.Size(64, 17)
        Me.cHtCoeUnitLabel.TabIndex = 47
        Me.cHtCoeUnitLabel.Text = "W/m2'K"
        '
        'cHtCoeLabel
        '
        Me.cHtCoeLabel.BackColor = System.Drawing.Color.White
        Me.cHtCoeLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cHtCoeLabel.ForeColor = System.Drawing.Color.Blue
        Me.cHtCoeLabel.Location = New System.Drawing.Point(149, 75)
        Me.cHtCoeLabel.Name = "cHtCoeLabel"
        Me.cHtCoeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cHtCoeLabel.Size = New System.Drawing.Size(78, 17)
        Me.cHtCoeLabel.TabIndex = 46
        Me.cHtCoeLabel.Text = "0"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Location = New System.Drawing.Point(9, 75)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(134, 13)
        Me.Label40.TabIndex = 45
        Me.Label40.Text = "Heat Transfer Coefficient ="
        '
        'cNuNoLabel
        '
        Me.cNuNoLabel.BackColor = System.Drawing.Color.White
        Me.cNuNoLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cNuNoLabel.ForeColor = System.Drawing.Color.Blue
        Me.cNuNoLabel.Location = New System.Drawing.Point(149, 48)
        Me.cNuNoLabel.Name = "cNuNoLabel"
        Me.cNuNoLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cNuNoLabel.Size = New System.Drawing.Size(78, 17)
        Me.cNuNoLabel.TabIndex = 44
        Me.cNuNoLabel.Text = "0"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(8, 48)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(94, 13)
        Me.Label36.TabIndex = 43
        Me.Label36.Text = "Nusselt Number = "
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.Color.White
        Me.Frame6.Controls.Add(Me.HotCorrLabel)
        Me.Frame6.Controls.Add(Me.hNuNoLabel)
        Me.Frame6.Controls.Add(Me.Label35)
        Me.Frame6.Controls.Add(Me.hHeCoeUnitLabel)
        Me.Frame6.Controls.Add(Me.hHtCoeLabel)
        Me.Frame6.Controls.Add(Me.Label39)
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(7, 13)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(321, 99)
        Me.Frame6.TabIndex = 48
        Me.Frame6.TabStop = False
        '
        'HotCorrLabel
        '
        Me.HotCorrLabel.ForeColor = System.Drawing.Color.Red
        Me.HotCorrLabel.Location = New System.Drawing.Point(9, 21)
        Me.HotCorrLabel.Name = "HotCorrLabel"
        Me.HotCorrLabel.Size = New System.Drawing.Size(297, 18)
        Me.HotCorrLabel.TabIndex = 54
        Me.HotCorrLabel.Text = "-"
        Me.HotCorrLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'hNuNoLabel
        '
        Me.hNuNoLabel.BackColor = System.Drawing.Color.White
        Me.hNuNoLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.hNuNoLabel.ForeColor = System.Drawing.Color.Red
        Me.hNuNoLabel.Location = New System.Drawing.Point(153, 48)
        Me.hNuNoLabel.Name = "hNuNoLabel"
        Me.hNuNoLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hNuNoLabel.Size = New System.Drawing.Size(85, 17)
        Me.hNuNoLabel.TabIndex = 53
        Me.hNuNoLabel.Text = "0"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.Color.Red
        Me.Label35.Location = New System.Drawing.Point(4, 48)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(91, 13)
        Me.Label35.TabIndex = 52
        Me.Label35.Text = "Nusselt Number ="
        '
        'hHeCoeUnitLabel
        '
        Me.hHeCoeUnitLabel.BackColor = System.Drawing.Color.White
        Me.hHeCoeUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.hHeCoeUnitLabel.ForeColor = System.Drawing.Color.Red
        Me.hHeCoeUnitLabel.Location = New System.Drawing.Point(244, 75)
        Me.hHeCoeUnitLabel.Name = "hHeCoeUnitLabel"
        Me.hHeCoeUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hHeCoeUnitLabel.Size = New System.Drawing.Size(62, 17)
        Me.hHeCoeUnitLabel.TabIndex = 51
        Me.hHeCoeUnitLabel.Text = "W/m2'K"
        '
        'hHtCoeLabel
        '
        Me.hHtCoeLabel.BackColor = System.Drawing.Color.White
        Me.hHtCoeLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.hHtCoeLabel.ForeColor = System.Drawing.Color.Red
        Me.hHtCoeLabel.Location = New System.Drawing.Point(153, 75)
        Me.hHtCoeLabel.Name = "hHtCoeLabel"
        Me.hHtCoeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hHtCoeLabel.Size = New System.Drawing.Size(85, 17)
        Me.hHtCoeLabel.TabIndex = 50
        Me.hHtCoeLabel.Text = "0"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(4, 75)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(134, 13)
        Me.Label39.TabIndex = 49
        Me.Label39.Text = "Heat Transfer Coefficient ="
        '
        'Calc2Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(675, 571)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 49)
        Me.MaximizeBox = False
        Me.Name = "Calc2Form"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gasketed Plate Heat Exchanger Design"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chSpacingUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ChSpacingLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SinglePlateHtAreaLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SinglePlateHtAreaUnitLabel As System.Windows.Forms.Label
    Friend WithEvents CalcEnlargmentFactorLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents HotCorrLabel As System.Windows.Forms.Label
    Friend WithEvents ColdCorrLabel As System.Windows.Forms.Label
End Class
