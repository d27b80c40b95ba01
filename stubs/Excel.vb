' Stand-in for Microsoft.Office.Interop.Excel: Excel is a host program that is not here. It keeps
' the cell values a workbook is given; SaveAs writes them to the file, one "Sheet!Cell=value" line
' per cell, and Workbooks.Open reads such a file back.
Imports System.IO

Namespace Microsoft.Office.Interop.Excel

    Public Class [Global]
    End Class

    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks

        ''' <summary>
        ''' Does nothing here, whereas Excel's Quit closes the Excel application.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Add() As Workbook
            Dim book As New Workbook
            book.Worksheets.Add("Sheet1")
            Return book
        End Function

        ''' <summary>
        ''' Reads only the Sheet!Cell=value text that SaveAs writes and throws IOException for
        ''' anything else, whereas Excel opens its own workbook formats.
        ''' </summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Dim book As New Workbook
            For Each line As String In File.ReadAllLines(Filename)
                Dim bang As Integer = line.IndexOf("!"c), cut As Integer = line.IndexOf("="c)
                If bang < 1 OrElse cut < bang Then Throw New IOException(Filename & " is not a workbook")
                book.Worksheets.Add(line.Substring(0, bang)).Range(line.Substring(bang + 1, cut - bang - 1)).Value = CellText.Decode(line.Substring(cut + 1))
            Next
            Return book
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Worksheets As New Sheets

        Public Sub SaveAs(ByVal Filename As String)
            Dim lines As New List(Of String)
            For Each sheet As Worksheet In Worksheets.All
                For Each cell As KeyValuePair(Of String, Object) In sheet.Cells
                    lines.Add(sheet.Name & "!" & cell.Key & "=" & CellText.Encode(CStr(cell.Value)))
                Next
            Next
            File.WriteAllLines(Filename, lines)
        End Sub

        ''' <summary>
        ''' Does nothing here, whereas Excel's Close closes the workbook.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class Sheets
        Friend ReadOnly All As New List(Of Worksheet)

        Default Public ReadOnly Property Item(ByVal Index As String) As Worksheet
            Get
                Return All.First(Function(sheet) sheet.Name = Index)
            End Get
        End Property

        Friend Function Add(ByVal name As String) As Worksheet
            Dim sheet As Worksheet = All.FirstOrDefault(Function(s) s.Name = name)
            If sheet Is Nothing Then
                sheet = New Worksheet With {.Name = name}
                All.Add(sheet)
            End If
            Return sheet
        End Function
    End Class

    Public Class Worksheet
        Public Property Name As String
        Friend ReadOnly Cells As New Dictionary(Of String, Object)

        Public Function Range(ByVal Cell1 As String) As Range
            Return New Range(Me, Cell1.ToUpperInvariant())
        End Function
    End Class

    Public Class Range
        Private ReadOnly sheet As Worksheet
        Private ReadOnly address As String

        Friend Sub New(ByVal owner As Worksheet, ByVal cell As String)
            sheet = owner
            address = cell
        End Sub

        Public Property Value As Object
            Get
                Dim stored As Object = Nothing
                sheet.Cells.TryGetValue(address, stored)
                Return stored
            End Get
            Set(ByVal newValue As Object)
                sheet.Cells(address) = newValue
            End Set
        End Property
    End Class
End Namespace
