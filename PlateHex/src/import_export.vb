''' <summary>
''' An MDI child of SoftwareMainForm that launches other forms: Command2 shows importxls, Command3
''' shows exportxls, and Command1 hides this form rather than closing it.
''' </summary>
Friend Class import_export
    Inherits System.Windows.Forms.Form
	
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error Resume Next
        Me.Visible = False
	End Sub
	
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        On Error Resume Next
        importxls.Visible = True
    End Sub

    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        On Error Resume Next
        exportxls.Visible = True
    End Sub
	
    Private Sub Import_export_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' This is set on load, so the form opens inside SoftwareMainForm; On Error Resume Next
        ' makes any failure here silent.
        Me.MdiParent = SoftwareMainForm
    End Sub
End Class
