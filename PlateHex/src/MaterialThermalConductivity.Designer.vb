<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MaterialThermalConductivity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MaterialThermalConductivity))
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(148, 322)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(51, 25)
        Me.CloseButton.TabIndex = 19
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Items.AddRange(New Object() {"111", "202", "100", "99", "45", "43", "386", "71", "29", "42", "38", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo"})
        Me.ListBox4.Location = New System.Drawing.Point(307, 39)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(51, 277)
        Me.ListBox4.TabIndex = 18
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Items.AddRange(New Object() {"64", "117", "58", "57", "26", "25", "223", "41", "17", "24", "22", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo"})
        Me.ListBox3.Location = New System.Drawing.Point(250, 39)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(51, 277)
        Me.ListBox3.TabIndex = 17
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Items.AddRange(New Object() {"71 Cu / 28 Zn / 1 Sn", "-", "76 Cu / 22 Zn / 2 Al", "70 Cu / 30 Zn", "-", "0.5 Mo", "-", "90 Cu / 10 Ni", "70 Cu / 30 Ni", "1 Cr / 0.5 Mo", "2.25 Cr / 0.5 Mo", "5 Cr / 0.5 Mo", "12 Cr / 1 Mo", "-", "-", "67 Ni / 30 Cu / 1.4 Fe", "-", "85 Cu / 15 Zn", "17 Cr / 12 Ni / 2 Mo", "18 Cr / 8 Ni", "-"})
        Me.ListBox2.Location = New System.Drawing.Point(128, 39)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(116, 277)
        Me.ListBox2.TabIndex = 16
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"Admiralty" & Global.Microsoft.VisualBasic.ChrW(9), "Aluminum" & Global.Microsoft.VisualBasic.ChrW(9), "Aluminum Brass" & Global.Microsoft.VisualBasic.ChrW(9), "Brass" & Global.Microsoft.VisualBasic.ChrW(9), "Carbon Steel" & Global.Microsoft.VisualBasic.ChrW(9), "Carbon-Moly Steel" & Global.Microsoft.VisualBasic.ChrW(9), "Copper" & Global.Microsoft.VisualBasic.ChrW(9), "Cupro-Nickel" & Global.Microsoft.VisualBasic.ChrW(9), "Cupro-Nickel" & Global.Microsoft.VisualBasic.ChrW(9), "Chrome-Moly Steel" & Global.Microsoft.VisualBasic.ChrW(9), "Chrome-Moly Steel" & Global.Microsoft.VisualBasic.ChrW(9), "Chrome-Moly Steel" & Global.Microsoft.VisualBasic.ChrW(9), "Chrome-Moly Steel" & Global.Microsoft.VisualBasic.ChrW(9), "Inconel" & Global.Microsoft.VisualBasic.ChrW(9), "Lead" & Global.Microsoft.VisualBasic.ChrW(9), "Monel" & Global.Microsoft.VisualBasic.ChrW(9), "Nickel" & Global.Microsoft.VisualBasic.ChrW(9), "Red Brass" & Global.Microsoft.VisualBasic.ChrW(9), "Stainless Steel (316) " & Global.Microsoft.VisualBasic.ChrW(9), "Stainless Steel (304)" & Global.Microsoft.VisualBasic.ChrW(9), "Titanium"})
        Me.ListBox1.Location = New System.Drawing.Point(12, 39)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(110, 277)
        Me.ListBox1.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(307, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "W/m 'K"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(247, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Btu/ft h 'F"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(247, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Thermal Conductivity"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(145, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Composition"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Material"
        '
        'MaterialThermalConductivity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 358)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MaterialThermalConductivity"
        Me.Text = "Material Thermal Conductivity"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
