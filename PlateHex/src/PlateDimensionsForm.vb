''' <summary>
''' Sets its MDI parent to SoftwareMainForm on load, so it opens as a child window inside that form.
''' </summary>
Friend Class PlateDimensionsForm
    Private Sub PlateDimensionsForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = SoftwareMainForm
    End Sub
End Class
