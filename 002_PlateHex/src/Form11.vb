Friend Class Form11
    Private Sub Form11_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Opens inside SoftwareMainForm; the fixed border keeps the picture unscaled.
        Me.MdiParent = SoftwareMainForm
    End Sub
End Class
