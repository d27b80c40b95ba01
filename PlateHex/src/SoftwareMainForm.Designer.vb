<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SoftwareMainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public WithEvents MainMenuStrip1 As System.Windows.Forms.MenuStrip
    Public WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents NewProjectMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ProjectMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ExcelMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ToolsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents SettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents DatabaseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents PlateDimensionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents AcknowledgementsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents AboutMenuItem As System.Windows.Forms.ToolStripMenuItem

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem("&File")
        Me.NewProjectMenuItem = New System.Windows.Forms.ToolStripMenuItem("&New Project")
        Me.ProjectMenuItem = New System.Windows.Forms.ToolStripMenuItem("&Save/Load Project")
        Me.ExcelMenuItem = New System.Windows.Forms.ToolStripMenuItem("Microsoft &Excel Import/Export")
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem("E&xit")
        Me.ToolsMenuItem = New System.Windows.Forms.ToolStripMenuItem("&Tools")
        Me.SettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem("&Settings")
        Me.DatabaseMenuItem = New System.Windows.Forms.ToolStripMenuItem("&Database Location")
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem("&Help")
        Me.PlateDimensionsMenuItem = New System.Windows.Forms.ToolStripMenuItem("&Plate Dimensions")
        Me.AcknowledgementsMenuItem = New System.Windows.Forms.ToolStripMenuItem("A&cknowledgements")
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem("&About")
        Me.MainMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenuStrip1
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewProjectMenuItem, Me.ProjectMenuItem, Me.ExcelMenuItem, Me.ExitMenuItem})
        Me.ToolsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsMenuItem, Me.DatabaseMenuItem})
        Me.HelpMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlateDimensionsMenuItem, Me.AcknowledgementsMenuItem, Me.AboutMenuItem})
        Me.MainMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.ToolsMenuItem, Me.HelpMenuItem})
        Me.MainMenuStrip1.Name = "MainMenuStrip1"
        '
        'SoftwareMainForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 800)
        Me.Controls.Add(Me.MainMenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MainMenuStrip1
        Me.Name = "SoftwareMainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Text = "Gasketed Plate Heat Exchanger Design (PHex) - Demo Version"
        Me.MainMenuStrip1.ResumeLayout(False)
        Me.MainMenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
