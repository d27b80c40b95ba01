' Stand-in for Microsoft.Reporting.WinForms (the report viewer, a renderer that is not here): the
' viewer keeps each parameter set on its LocalReport and shows them as "name: value" lines.
Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class ReportParameter
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As String

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Friend ReadOnly Parameters As New List(Of ReportParameter)
        Friend Event Changed()

        Public Sub SetParameters(ByVal parameter As ReportParameter)
            Parameters.RemoveAll(Function(p) p.Name = parameter.Name)
            Parameters.Add(parameter)
        End Sub

        Public Sub Refresh()
            RaiseEvent Changed()
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Public Property DisplayMode As DisplayMode
        Private ReadOnly Page As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill, .BackColor = Color.White}

        Public Sub New()
            Controls.Add(Page)
            AddHandler LocalReport.Changed, AddressOf RefreshReport
        End Sub

        ''' <summary>
        ''' Unlike the real viewer, which processes and draws the report definition, this never
        ''' reads ReportEmbeddedResource; it only refills the text box from the stored parameters.
        ''' </summary>
        Public Sub RefreshReport()
            Page.Lines = LocalReport.Parameters.Select(Function(p) p.Name & ": " & p.Value).ToArray()
        End Sub

        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
            DisplayMode = mode
            RefreshReport()
        End Sub
    End Class
End Namespace
