<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MeasurementUnit
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Set before the handle exists: under Mono, setting MdiParent in Load recreates the handle and the old window later crashes the program.
        Me.MdiParent = SoftwareMainForm
    End Sub

    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents FieldListBox As System.Windows.Forms.ListBox
    Public WithEvents SIListBox As System.Windows.Forms.ListBox
    Public WithEvents USListBox As System.Windows.Forms.ListBox
    Public WithEvents CloseButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FieldListBox = New System.Windows.Forms.ListBox()
        Me.SIListBox = New System.Windows.Forms.ListBox()
        Me.USListBox = New System.Windows.Forms.ListBox()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Plate field"
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(200, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "SI units"
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(290, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "English (U.S.) units"
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        '
        'FieldListBox
        '
        Me.FieldListBox.Location = New System.Drawing.Point(10, 30)
        Me.FieldListBox.Name = "FieldListBox"
        Me.FieldListBox.Size = New System.Drawing.Size(180, 110)
        Me.FieldListBox.TabIndex = 3
        Me.FieldListBox.Items.AddRange(New Object() {"Total Effective Area", "Vertical Port Length", "Horizontal Port Width", "Port Diameter", "Plate Thickness", "Channel Spacing", "Thermal Conductivity", "Compressed Plate Pack Length"})
        '
        'SIListBox
        '
        Me.SIListBox.Location = New System.Drawing.Point(200, 30)
        Me.SIListBox.Name = "SIListBox"
        Me.SIListBox.Size = New System.Drawing.Size(80, 110)
        Me.SIListBox.TabIndex = 4
        Me.SIListBox.Items.AddRange(New Object() {"m2", "m", "m", "mm", "mm", "mm", "W/m2'K", "mm"})
        '
        'USListBox
        '
        Me.USListBox.Location = New System.Drawing.Point(290, 30)
        Me.USListBox.Name = "USListBox"
        Me.USListBox.Size = New System.Drawing.Size(110, 110)
        Me.USListBox.TabIndex = 5
        Me.USListBox.Items.AddRange(New Object() {"ft2", "in", "in", "in", "in", "in", "Btu/hr ft'F", "in"})
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(306, 148)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(94, 24)
        Me.CloseButton.TabIndex = 6
        Me.CloseButton.Text = "Close"
        '
        'MeasurementUnit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(410, 180)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label2, Me.Label3, Me.FieldListBox, Me.SIListBox, Me.USListBox, Me.CloseButton})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MeasurementUnit"
        Me.Text = "Units of Measurement"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
