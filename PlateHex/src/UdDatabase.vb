''' <summary>
''' MDI child of SoftwareMainForm that keeps four list boxes on the same row: picking an entry in
''' ListBox1 or ListBox2 selects that index in all of them.
''' </summary>
Public Class UdDatabase
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        On Error Resume Next

        ' Index -1 means no selection, so there is no row to mirror.
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        ListBox2.SetSelected(ListBox1.SelectedIndex, True)
        ListBox3.SetSelected(ListBox1.SelectedIndex, True)
        ListBox4.SetSelected(ListBox1.SelectedIndex, True)
    End Sub

    Private Sub UdDatabase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        On Error Resume Next
        ' Setting ListBox1 runs its handler, which then selects this index in ListBox3 and
        ' ListBox4.
        ListBox1.SelectedIndex = ListBox2.SelectedIndex
    End Sub
End Class
