Partial Class Spec2Form
    Inherits System.Windows.Forms.Form

    Public WithEvents PlateImage As System.Windows.Forms.PictureBox
    Public WithEvents EnterAngleTextBox As System.Windows.Forms.TextBox
    Public WithEvents ManufacturerDBButton As System.Windows.Forms.Button
End Class
