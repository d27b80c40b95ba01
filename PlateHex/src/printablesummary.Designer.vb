<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class printablesummary
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Set before the handle exists: under Mono, setting MdiParent in Load recreates the handle and the old window later crashes the program.
        Me.MdiParent = SoftwareMainForm
    End Sub

    Public WithEvents ListBox1 As System.Windows.Forms.ListBox
    Public WithEvents CloseButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(480, 420)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.HorizontalScrollbar = True
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(394, 434)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(94, 24)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "Close"
        '
        'printablesummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 466)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ListBox1, Me.CloseButton})
        Me.Name = "printablesummary"
        Me.Text = "Printable Summary"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
