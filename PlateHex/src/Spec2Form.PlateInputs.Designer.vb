Partial Friend Class Spec2Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        ' Set before the handle exists: under Mono, setting MdiParent in Load recreates the handle and the old window later crashes the program.
        Me.MdiParent = SoftwareMainForm
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents EnlargmentText As System.Windows.Forms.TextBox
    Public WithEvents AngleCombo As System.Windows.Forms.ComboBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents NextButton As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents UcAssumedText As System.Windows.Forms.TextBox
    Public WithEvents UdAssumedText As System.Windows.Forms.TextBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents FrameText As System.Windows.Forms.TextBox
    Public WithEvents FrameCombo As System.Windows.Forms.ComboBox
    Public WithEvents ConnectionTypeText As System.Windows.Forms.TextBox
    Public WithEvents ConnectionTypeCombo As System.Windows.Forms.ComboBox
    Public WithEvents GasketMaterialText As System.Windows.Forms.TextBox
    Public WithEvents PlateMaterialText As System.Windows.Forms.TextBox
    Public WithEvents GasketMaterialCombo As System.Windows.Forms.ComboBox
    Public WithEvents PlateMaterialCombo As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents DpText As System.Windows.Forms.TextBox
    Public WithEvents NoPlatesText As System.Windows.Forms.TextBox
    Public WithEvents PlatesCheck As System.Windows.Forms.CheckBox
    Public WithEvents AreaCheck As System.Windows.Forms.CheckBox
    Public WithEvents NoPassesText As System.Windows.Forms.TextBox
    Public WithEvents ChSpacingText As System.Windows.Forms.TextBox
    Public WithEvents PlateKText As System.Windows.Forms.TextBox
    Public WithEvents PlateThicknessText As System.Windows.Forms.TextBox
    Public WithEvents LhText As System.Windows.Forms.TextBox
    Public WithEvents LvText As System.Windows.Forms.TextBox
    Public WithEvents AreaEffText As System.Windows.Forms.TextBox
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents PortDiaUnitLabel As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents ChSpacingUnitLabel As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents PlateMatThermalConductivityUnitLabel As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents PlateThicknessUnitLabel As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents HozPortWidthUnitLabel As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents VertPortLenUnitLabel As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents AreaUnitLabel As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
End Class
