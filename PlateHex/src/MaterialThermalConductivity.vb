''' <summary>
''' Keeps four list boxes moving together as rows of one table. Picking an item in the first or
''' second box selects the same index in the others. The form opens as a child of SoftwareMainForm.
''' </summary>
Public Class MaterialThermalConductivity

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        On Error Resume Next
        ' -1 means nothing is selected, which SetSelected would reject, so the handler stops.
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        ListBox2.SetSelected(ListBox1.SelectedIndex, True)
        ListBox3.SetSelected(ListBox1.SelectedIndex, True)
        ListBox4.SetSelected(ListBox1.SelectedIndex, True)

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        On Error Resume Next
        ' Setting ListBox1's index also fires its own handler, which reselects the other boxes.
        ListBox1.SelectedIndex = ListBox2.SelectedIndex
        ListBox3.SelectedIndex = ListBox2.SelectedIndex
        ListBox4.SelectedIndex = ListBox2.SelectedIndex
    End Sub

    Private Sub MaterialThermalConductivity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
    End Sub
End Class
