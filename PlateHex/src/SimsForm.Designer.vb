<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SimsForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SimsForm))
        Me.CasesListBox = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CaseNameTextBox = New System.Windows.Forms.TextBox()
        Me.AddtoCasesButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DeleteSelectedButton = New System.Windows.Forms.Button()
        Me.msgLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'CasesListBox
        '
        Me.CasesListBox.FormattingEnabled = True
        Me.CasesListBox.Location = New System.Drawing.Point(12, 48)
        Me.CasesListBox.Name = "CasesListBox"
        Me.CasesListBox.Size = New System.Drawing.Size(364, 173)
        Me.CasesListBox.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Case name"
        '
        'CaseNameTextBox
        '
        Me.CaseNameTextBox.Location = New System.Drawing.Point(92, 15)
        Me.CaseNameTextBox.Name = "CaseNameTextBox"
        Me.CaseNameTextBox.Size = New System.Drawing.Size(180, 20)
        Me.CaseNameTextBox.TabIndex = 2
        '
        'AddtoCasesButton
        '
        Me.AddtoCasesButton.BackColor = System.Drawing.Color.White
        Me.AddtoCasesButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddtoCasesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddtoCasesButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddtoCasesButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AddtoCasesButton.Image = My.Resources.Resources.add
        Me.AddtoCasesButton.Location = New System.Drawing.Point(280, 6)
        Me.AddtoCasesButton.Name = "AddtoCasesButton"
        Me.AddtoCasesButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddtoCasesButton.Size = New System.Drawing.Size(45, 36)
        Me.AddtoCasesButton.TabIndex = 138
        Me.AddtoCasesButton.UseVisualStyleBackColor = False
        '
        'CloseButton
        '
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Image = My.Resources.Resources.delete
        Me.CloseButton.Location = New System.Drawing.Point(331, 229)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(45, 36)
        Me.CloseButton.TabIndex = 139
        Me.ToolTip1.SetToolTip(Me.CloseButton, "Close")
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'RefreshButton
        '
        Me.RefreshButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshButton.Image = My.Resources.Resources.RefreshArrow_Blue
        Me.RefreshButton.Location = New System.Drawing.Point(12, 229)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(45, 36)
        Me.RefreshButton.TabIndex = 140
        Me.ToolTip1.SetToolTip(Me.RefreshButton, "Refresh list")
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'DeleteSelectedButton
        '
        Me.DeleteSelectedButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteSelectedButton.Image = My.Resources.Resources.delete1
        Me.DeleteSelectedButton.Location = New System.Drawing.Point(331, 6)
        Me.DeleteSelectedButton.Name = "DeleteSelectedButton"
        Me.DeleteSelectedButton.Size = New System.Drawing.Size(45, 36)
        Me.DeleteSelectedButton.TabIndex = 142
        Me.ToolTip1.SetToolTip(Me.DeleteSelectedButton, "Delete selected")
        Me.DeleteSelectedButton.UseVisualStyleBackColor = True
        '
        'msgLabel
        '
        Me.msgLabel.ForeColor = System.Drawing.Color.OliveDrab
        Me.msgLabel.Location = New System.Drawing.Point(99, 229)
        Me.msgLabel.Name = "msgLabel"
        Me.msgLabel.Size = New System.Drawing.Size(201, 34)
        Me.msgLabel.TabIndex = 141
        '
        'SimsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(388, 270)
        Me.Controls.Add(Me.DeleteSelectedButton)
        Me.Controls.Add(Me.msgLabel)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.AddtoCasesButton)
        Me.Controls.Add(Me.CaseNameTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CasesListBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SimsForm"
        Me.Text = "Case list"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CasesListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CaseNameTextBox As System.Windows.Forms.TextBox
    Public WithEvents AddtoCasesButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents msgLabel As System.Windows.Forms.Label
    Friend WithEvents DeleteSelectedButton As System.Windows.Forms.Button
End Class
