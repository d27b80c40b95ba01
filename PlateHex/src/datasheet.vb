''' <summary>
''' On load, becomes an MDI child of SoftwareMainForm, calls summaryexp.NewEngineeringDatasheet, and
''' only then refreshes ReportViewer1's report and display.
''' </summary>
Public Class datasheet


    Private Sub datasheet_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = SoftwareMainForm
        summaryexp.NewEngineeringDatasheet()
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Refresh()
        Me.ReportViewer1.LocalReport.Refresh()
    End Sub

End Class
