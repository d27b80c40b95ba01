<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormSave
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public C1Open As System.Windows.Forms.OpenFileDialog
    Public C1Save As System.Windows.Forms.SaveFileDialog
    Public WithEvents _Image1_1 As System.Windows.Forms.PictureBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSave))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.C1Open = New System.Windows.Forms.OpenFileDialog()
        Me.C1Save = New System.Windows.Forms.SaveFileDialog()
        Me._Image1_1 = New System.Windows.Forms.PictureBox()
        Me.WaitLabel = New System.Windows.Forms.Label()
        Me.PathTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FileNameTextBox = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OlderFileCheckBox = New System.Windows.Forms.CheckBox()
        Me.AnyLocationRadioButton = New System.Windows.Forms.RadioButton()
        Me.DefaultfolderRadioButton = New System.Windows.Forms.RadioButton()
        Me.DefaultFolderListBox = New System.Windows.Forms.ListBox()
        Me.DeleteProjectButton = New System.Windows.Forms.Button()
        CType(Me._Image1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(506, 166)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(46, 40)
        Me.CloseButton.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.CloseButton, "Close")
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Enabled = False
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveButton.Image = My.Resources.Resources.base_floppydisk_32
        Me.SaveButton.Location = New System.Drawing.Point(504, 12)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(46, 40)
        Me.SaveButton.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.SaveButton, "Save File")
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'LoadButton
        '
        Me.LoadButton.Enabled = False
        Me.LoadButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadButton.Image = My.Resources.Resources.FolderOpen_32x42_72
        Me.LoadButton.Location = New System.Drawing.Point(504, 65)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(46, 40)
        Me.LoadButton.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.LoadButton, "Load File")
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        '_Image1_1
        '
        Me._Image1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_1.Image = CType(resources.GetObject("_Image1_1.Image"), System.Drawing.Image)
        Me._Image1_1.Location = New System.Drawing.Point(12, 169)
        Me._Image1_1.Name = "_Image1_1"
        Me._Image1_1.Size = New System.Drawing.Size(32, 32)
        Me._Image1_1.TabIndex = 9
        Me._Image1_1.TabStop = False
        '
        'WaitLabel
        '
        Me.WaitLabel.AutoSize = True
        Me.WaitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WaitLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WaitLabel.Location = New System.Drawing.Point(118, 47)
        Me.WaitLabel.Name = "WaitLabel"
        Me.WaitLabel.Size = New System.Drawing.Size(109, 20)
        Me.WaitLabel.TabIndex = 17
        Me.WaitLabel.Text = "Please Wait!"
        Me.WaitLabel.Visible = False
        '
        'PathTextBox
        '
        Me.PathTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathTextBox.Enabled = False
        Me.PathTextBox.Location = New System.Drawing.Point(88, 111)
        Me.PathTextBox.Multiline = True
        Me.PathTextBox.Name = "PathTextBox"
        Me.PathTextBox.Size = New System.Drawing.Size(190, 95)
        Me.PathTextBox.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Location"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(12, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "File name"
        '
        'FileNameTextBox
        '
        Me.FileNameTextBox.Location = New System.Drawing.Point(88, 24)
        Me.FileNameTextBox.Name = "FileNameTextBox"
        Me.FileNameTextBox.Size = New System.Drawing.Size(190, 20)
        Me.FileNameTextBox.TabIndex = 10
        '
        'OlderFileCheckBox
        '
        Me.OlderFileCheckBox.AutoSize = True
        Me.OlderFileCheckBox.ForeColor = System.Drawing.Color.Yellow
        Me.OlderFileCheckBox.Location = New System.Drawing.Point(315, 19)
        Me.OlderFileCheckBox.Name = "OlderFileCheckBox"
        Me.OlderFileCheckBox.Size = New System.Drawing.Size(160, 30)
        Me.OlderFileCheckBox.TabIndex = 18
        Me.OlderFileCheckBox.Text = "Check if loading a file from " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "older version of this software"
        Me.OlderFileCheckBox.UseVisualStyleBackColor = True
        '
        'AnyLocationRadioButton
        '
        Me.AnyLocationRadioButton.AutoSize = True
        Me.AnyLocationRadioButton.Checked = True
        Me.AnyLocationRadioButton.ForeColor = System.Drawing.Color.White
        Me.AnyLocationRadioButton.Location = New System.Drawing.Point(12, 88)
        Me.AnyLocationRadioButton.Name = "AnyLocationRadioButton"
        Me.AnyLocationRadioButton.Size = New System.Drawing.Size(103, 17)
        Me.AnyLocationRadioButton.TabIndex = 19
        Me.AnyLocationRadioButton.TabStop = True
        Me.AnyLocationRadioButton.Text = "Specific location"
        Me.AnyLocationRadioButton.UseVisualStyleBackColor = True
        '
        'DefaultfolderRadioButton
        '
        Me.DefaultfolderRadioButton.AutoSize = True
        Me.DefaultfolderRadioButton.ForeColor = System.Drawing.Color.White
        Me.DefaultfolderRadioButton.Location = New System.Drawing.Point(302, 88)
        Me.DefaultfolderRadioButton.Name = "DefaultfolderRadioButton"
        Me.DefaultfolderRadioButton.Size = New System.Drawing.Size(140, 17)
        Me.DefaultfolderRadioButton.TabIndex = 20
        Me.DefaultfolderRadioButton.Text = "Default installation folder"
        Me.DefaultfolderRadioButton.UseVisualStyleBackColor = True
        '
        'DefaultFolderListBox
        '
        Me.DefaultFolderListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DefaultFolderListBox.Enabled = False
        Me.DefaultFolderListBox.FormattingEnabled = True
        Me.DefaultFolderListBox.HorizontalScrollbar = True
        Me.DefaultFolderListBox.Location = New System.Drawing.Point(302, 111)
        Me.DefaultFolderListBox.Name = "DefaultFolderListBox"
        Me.DefaultFolderListBox.Size = New System.Drawing.Size(178, 93)
        Me.DefaultFolderListBox.TabIndex = 21
        '
        'DeleteProjectButton
        '
        Me.DeleteProjectButton.BackColor = System.Drawing.Color.White
        Me.DeleteProjectButton.Enabled = False
        Me.DeleteProjectButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteProjectButton.Image = CType(resources.GetObject("DeleteProjectButton.Image"), System.Drawing.Image)
        Me.DeleteProjectButton.Location = New System.Drawing.Point(504, 114)
        Me.DeleteProjectButton.Name = "DeleteProjectButton"
        Me.DeleteProjectButton.Size = New System.Drawing.Size(48, 39)
        Me.DeleteProjectButton.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.DeleteProjectButton, "Delete Project")
        Me.DeleteProjectButton.UseVisualStyleBackColor = False
        '
        'FormSave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(562, 212)
        Me.Controls.Add(Me.DeleteProjectButton)
        Me.Controls.Add(Me.DefaultFolderListBox)
        Me.Controls.Add(Me.DefaultfolderRadioButton)
        Me.Controls.Add(Me.AnyLocationRadioButton)
        Me.Controls.Add(Me.OlderFileCheckBox)
        Me.Controls.Add(Me.WaitLabel)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.LoadButton)
        Me.Controls.Add(Me.PathTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.FileNameTextBox)
        Me.Controls.Add(Me._Image1_1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSave"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Save/Open"
        CType(Me._Image1_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WaitLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents LoadButton As System.Windows.Forms.Button
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FileNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents OlderFileCheckBox As CheckBox
    Friend WithEvents AnyLocationRadioButton As RadioButton
    Friend WithEvents DefaultfolderRadioButton As RadioButton
    Friend WithEvents DefaultFolderListBox As ListBox
    Friend WithEvents DeleteProjectButton As Button
End Class
