<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class importxls
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Set before the handle exists: under Mono, setting MdiParent in Load recreates the handle and the old window later crashes the program.
        Me.MdiParent = SoftwareMainForm
    End Sub

    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents PathTextBox As System.Windows.Forms.TextBox
    Public WithEvents ImportButton As System.Windows.Forms.Button
    Public WithEvents CloseButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PathTextBox = New System.Windows.Forms.TextBox()
        Me.ImportButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Workbook to read:"
        '
        'PathTextBox
        '
        Me.PathTextBox.Location = New System.Drawing.Point(10, 30)
        Me.PathTextBox.Name = "PathTextBox"
        Me.PathTextBox.Size = New System.Drawing.Size(330, 20)
        Me.PathTextBox.TabIndex = 1
        '
        'ImportButton
        '
        Me.ImportButton.Location = New System.Drawing.Point(146, 60)
        Me.ImportButton.Name = "ImportButton"
        Me.ImportButton.Size = New System.Drawing.Size(94, 24)
        Me.ImportButton.TabIndex = 2
        Me.ImportButton.Text = "Import"
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(246, 60)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(94, 24)
        Me.CloseButton.TabIndex = 3
        Me.CloseButton.Text = "Close"
        '
        'importxls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 94)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.PathTextBox, Me.ImportButton, Me.CloseButton})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "importxls"
        Me.Text = "Microsoft Excel Import"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
