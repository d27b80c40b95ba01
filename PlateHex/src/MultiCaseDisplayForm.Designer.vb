<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MultiCaseDisplayForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MultiCaseDisplayForm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CasesComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CopyButton = New System.Windows.Forms.Button()
        Me.DeleteCaseButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ExporttoCSVButton = New System.Windows.Forms.Button()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainer1.Panel2.Controls.Add(Me.ExporttoCSVButton)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CopyButton)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DeleteCaseButton)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CasesComboBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CloseButton)
        Me.SplitContainer1.Size = New System.Drawing.Size(625, 450)
        Me.SplitContainer1.SplitterDistance = 384
        Me.SplitContainer1.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(625, 384)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = "Description"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'CasesComboBox
        '
        Me.CasesComboBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CasesComboBox.FormattingEnabled = True
        Me.CasesComboBox.Location = New System.Drawing.Point(15, 30)
        Me.CasesComboBox.Name = "CasesComboBox"
        Me.CasesComboBox.Size = New System.Drawing.Size(163, 21)
        Me.CasesComboBox.TabIndex = 137
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 136
        Me.Label1.Text = "Select Case to Delete"
        '
        'CopyButton
        '
        Me.CopyButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CopyButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CopyButton.Image = My.Resources.Resources.page_copy1
        Me.CopyButton.Location = New System.Drawing.Point(385, 15)
        Me.CopyButton.Name = "CopyButton"
        Me.CopyButton.Size = New System.Drawing.Size(45, 36)
        Me.CopyButton.TabIndex = 139
        Me.ToolTip1.SetToolTip(Me.CopyButton, "Copy")
        Me.CopyButton.UseVisualStyleBackColor = True
        '
        'DeleteCaseButton
        '
        Me.DeleteCaseButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DeleteCaseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteCaseButton.Image = My.Resources.Resources.delete1
        Me.DeleteCaseButton.Location = New System.Drawing.Point(184, 30)
        Me.DeleteCaseButton.Name = "DeleteCaseButton"
        Me.DeleteCaseButton.Size = New System.Drawing.Size(23, 21)
        Me.DeleteCaseButton.TabIndex = 138
        Me.ToolTip1.SetToolTip(Me.DeleteCaseButton, "Delete case")
        Me.DeleteCaseButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Image = My.Resources.Resources.delete
        Me.CloseButton.Location = New System.Drawing.Point(568, 14)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(45, 36)
        Me.CloseButton.TabIndex = 135
        Me.ToolTip1.SetToolTip(Me.CloseButton, "Close")
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'ExporttoCSVButton
        '
        Me.ExporttoCSVButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ExporttoCSVButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExporttoCSVButton.Image = My.Resources.Resources.export_csv
        Me.ExporttoCSVButton.Location = New System.Drawing.Point(323, 15)
        Me.ExporttoCSVButton.Name = "ExporttoCSVButton"
        Me.ExporttoCSVButton.Size = New System.Drawing.Size(45, 36)
        Me.ExporttoCSVButton.TabIndex = 140
        Me.ToolTip1.SetToolTip(Me.ExporttoCSVButton, "Export to .CSV file")
        Me.ExporttoCSVButton.UseVisualStyleBackColor = True
        '
        'MultiCaseDisplayForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 450)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MultiCaseDisplayForm"
        Me.Text = "Multi Case Results Display"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents CloseButton As Button
    Friend WithEvents CasesComboBox As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents DeleteCaseButton As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents CopyButton As Button
    Friend WithEvents ExporttoCSVButton As Button
End Class
