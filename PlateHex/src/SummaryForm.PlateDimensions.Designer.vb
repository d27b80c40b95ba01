Partial Class SummaryForm
    Inherits System.Windows.Forms.Form

    Public WithEvents _Label8_2 As Label
    Public WithEvents _Label11_1 As Label
    Public WithEvents Label28 As Label
    Public WithEvents Label54 As Label
    Public WithEvents _Label39_0 As Label
    Public WithEvents _Label35_0 As Label
    Public WithEvents _Label16_0 As Label
    Public WithEvents _Label45_0 As Label
    Public WithEvents _Label17_0 As Label
    Public WithEvents _Label1_1 As Label
    Public WithEvents _Label2_1 As Label
    Public WithEvents _Label7_1 As Label
    Public WithEvents _Label8_1 As Label
    Public WithEvents _Label12_0 As Label
    Public WithEvents _Label11_0 As Label
    Public WithEvents _Label10_0 As Label
    Public WithEvents _Label9_0 As Label
    Public WithEvents _Label7_0 As Label
    Public WithEvents Label6 As Label
    Public WithEvents Dp_Label As Label
    Public WithEvents Lh_Label As Label
    Public WithEvents Lw_Label As Label
    Public WithEvents Lv_Label As Label
    Public WithEvents Lp_Label1 As Label
    Public WithEvents Plate_Image1 As PictureBox
End Class
