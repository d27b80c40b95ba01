''' <summary>
''' Acknowledgements window that opens inside the main MDI window; its button hides the form instead
''' of closing it.
''' </summary>
Friend Class AcknowledgementsForm
    Inherits System.Windows.Forms.Form
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error Resume Next
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Setting MdiParent on load keeps the window contained within SoftwareMainForm.
    ''' </summary>
    Private Sub AcknowledgementsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = SoftwareMainForm
    End Sub
End Class
