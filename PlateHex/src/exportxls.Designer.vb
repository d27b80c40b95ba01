<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class exportxls
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Set before the handle exists: under Mono, setting MdiParent in Load recreates the handle and the old window later crashes the program.
        Me.MdiParent = SoftwareMainForm
    End Sub

    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Text25 As System.Windows.Forms.TextBox
    Public WithEvents ExportButton As System.Windows.Forms.Button
    Public WithEvents CloseButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Text25 = New System.Windows.Forms.TextBox()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Workbook to write:"
        '
        'Text25
        '
        Me.Text25.Location = New System.Drawing.Point(10, 30)
        Me.Text25.Name = "Text25"
        Me.Text25.Size = New System.Drawing.Size(330, 20)
        Me.Text25.TabIndex = 1
        '
        'ExportButton
        '
        Me.ExportButton.Location = New System.Drawing.Point(146, 60)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(94, 24)
        Me.ExportButton.TabIndex = 2
        Me.ExportButton.Text = "Export"
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(246, 60)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(94, 24)
        Me.CloseButton.TabIndex = 3
        Me.CloseButton.Text = "Close"
        '
        'exportxls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 94)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Text25, Me.ExportButton, Me.CloseButton})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "exportxls"
        Me.Text = "Microsoft Excel Export"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
