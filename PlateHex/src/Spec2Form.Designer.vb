<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Spec2Form
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip

    Friend WithEvents hFoulingButton As System.Windows.Forms.Button
    Friend WithEvents UdButton As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents UseCompPackLenRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents UseChSpacingRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents CompPackLenUnitLabel As System.Windows.Forms.Label
    Friend WithEvents CompPackLenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ChSpacingGuidelineLabel As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents limitationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AddPlatetoDBButton As System.Windows.Forms.Button
    Friend WithEvents PlateTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ManufacturerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Corr2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Corr3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Corr2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Corr1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents UserNuLabelButton As System.Windows.Forms.Label
    Friend WithEvents refreshPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Corr1DataGridView As System.Windows.Forms.ComboBox
    Friend WithEvents Corr1Label As System.Windows.Forms.TextBox
    Friend WithEvents ColdSideDataLabel As System.Windows.Forms.Label
    Friend WithEvents HotSideDataLabel As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Nu_cTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents HotCorrComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ColdCorrComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ColdSideDataLabel2 As System.Windows.Forms.Label
    Friend WithEvents HotSideDataLabel2 As System.Windows.Forms.Label
    Friend WithEvents UserCorrHComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserCorrCComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents UseDefaultCorrCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents UnitConverterLabel As System.Windows.Forms.Label
    Friend WithEvents ReButton As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
#End Region
End Class
