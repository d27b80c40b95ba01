<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnitConverter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Set before the handle exists: under Mono, setting MdiParent in Load recreates the handle and the old window later crashes the program.
        Me.MdiParent = SoftwareMainForm
    End Sub

    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents QuantityComboBox As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents ValueTextBox As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents FromComboBox As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents ToComboBox As System.Windows.Forms.ComboBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents ResultLabel As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents MixedRadioButton As System.Windows.Forms.RadioButton
    Public WithEvents ScientificRadioButton As System.Windows.Forms.RadioButton
    Public WithEvents FixedRadioButton As System.Windows.Forms.RadioButton
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents DecimalComboBox As System.Windows.Forms.ComboBox
    Public WithEvents ConvertButton As System.Windows.Forms.Button
    Public WithEvents CloseButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.QuantityComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ValueTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FromComboBox = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToComboBox = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ResultLabel = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.MixedRadioButton = New System.Windows.Forms.RadioButton()
        Me.ScientificRadioButton = New System.Windows.Forms.RadioButton()
        Me.FixedRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DecimalComboBox = New System.Windows.Forms.ComboBox()
        Me.ConvertButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Quantity:"
        '
        'QuantityComboBox
        '
        Me.QuantityComboBox.Location = New System.Drawing.Point(100, 12)
        Me.QuantityComboBox.Name = "QuantityComboBox"
        Me.QuantityComboBox.Size = New System.Drawing.Size(180, 21)
        Me.QuantityComboBox.TabIndex = 1
        Me.QuantityComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Value:"
        '
        'ValueTextBox
        '
        Me.ValueTextBox.Location = New System.Drawing.Point(100, 42)
        Me.ValueTextBox.Name = "ValueTextBox"
        Me.ValueTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ValueTextBox.TabIndex = 3
        Me.ValueTextBox.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "From:"
        '
        'FromComboBox
        '
        Me.FromComboBox.Location = New System.Drawing.Point(100, 72)
        Me.FromComboBox.Name = "FromComboBox"
        Me.FromComboBox.Size = New System.Drawing.Size(180, 21)
        Me.FromComboBox.TabIndex = 5
        Me.FromComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "To:"
        '
        'ToComboBox
        '
        Me.ToComboBox.Location = New System.Drawing.Point(100, 102)
        Me.ToComboBox.Name = "ToComboBox"
        Me.ToComboBox.Size = New System.Drawing.Size(180, 21)
        Me.ToComboBox.TabIndex = 7
        Me.ToComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Result:"
        '
        'ResultLabel
        '
        Me.ResultLabel.Location = New System.Drawing.Point(100, 132)
        Me.ResultLabel.Name = "ResultLabel"
        Me.ResultLabel.Size = New System.Drawing.Size(180, 20)
        Me.ResultLabel.TabIndex = 9
        Me.ResultLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel.BackColor = System.Drawing.Color.White
        '
        'Frame1
        '
        Me.Frame1.Controls.AddRange(New System.Windows.Forms.Control() {Me.MixedRadioButton, Me.ScientificRadioButton, Me.FixedRadioButton, Me.Label6, Me.DecimalComboBox})
        Me.Frame1.Location = New System.Drawing.Point(10, 160)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(270, 80)
        Me.Frame1.TabIndex = 10
        Me.Frame1.Text = "Number Format"
        '
        'MixedRadioButton
        '
        Me.MixedRadioButton.Location = New System.Drawing.Point(10, 20)
        Me.MixedRadioButton.Name = "MixedRadioButton"
        Me.MixedRadioButton.Size = New System.Drawing.Size(70, 20)
        Me.MixedRadioButton.TabIndex = 11
        Me.MixedRadioButton.Text = "Mixed"
        '
        'ScientificRadioButton
        '
        Me.ScientificRadioButton.Location = New System.Drawing.Point(85, 20)
        Me.ScientificRadioButton.Name = "ScientificRadioButton"
        Me.ScientificRadioButton.Size = New System.Drawing.Size(80, 20)
        Me.ScientificRadioButton.TabIndex = 12
        Me.ScientificRadioButton.Text = "Scientific"
        '
        'FixedRadioButton
        '
        Me.FixedRadioButton.Location = New System.Drawing.Point(170, 20)
        Me.FixedRadioButton.Name = "FixedRadioButton"
        Me.FixedRadioButton.Size = New System.Drawing.Size(60, 20)
        Me.FixedRadioButton.TabIndex = 13
        Me.FixedRadioButton.Text = "Fixed"
        Me.FixedRadioButton.Checked = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Decimal places:"
        '
        'DecimalComboBox
        '
        Me.DecimalComboBox.Location = New System.Drawing.Point(170, 50)
        Me.DecimalComboBox.Name = "DecimalComboBox"
        Me.DecimalComboBox.Size = New System.Drawing.Size(60, 21)
        Me.DecimalComboBox.TabIndex = 15
        Me.DecimalComboBox.Text = "4"
        Me.DecimalComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        '
        'ConvertButton
        '
        Me.ConvertButton.Location = New System.Drawing.Point(10, 250)
        Me.ConvertButton.Name = "ConvertButton"
        Me.ConvertButton.Size = New System.Drawing.Size(94, 24)
        Me.ConvertButton.TabIndex = 16
        Me.ConvertButton.Text = "Convert"
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(186, 250)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(94, 24)
        Me.CloseButton.TabIndex = 17
        Me.CloseButton.Text = "Close"
        '
        'UnitConverter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(290, 284)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.QuantityComboBox, Me.Label2, Me.ValueTextBox, Me.Label3, Me.FromComboBox, Me.Label4, Me.ToComboBox, Me.Label5, Me.ResultLabel, Me.Frame1, Me.ConvertButton, Me.CloseButton})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "UnitConverter"
        Me.Text = "Unit Converter"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
