' Stand-in for the FSerializor library (FormSerialisorWithLabels), which cannot be had here. It
' writes the value of every named text box, combo box, check box, radio button, date picker and
' label on a form, inside its containers too, one "Name=value" line each, and sets them back.
Imports System.IO

Namespace FSerializor

    Public Class FormSerialisorWithLabels

        Public Shared Sub Serialise(ByVal form As Control, ByVal path As String)
            Dim lines As New List(Of String)
            Collect(form, lines)
            File.WriteAllLines(path, lines)
        End Sub

        Public Shared Sub Deserialise(ByVal form As Control, ByVal path As String)
            For Each line As String In File.ReadAllLines(path)
                Dim cut As Integer = line.IndexOf("="c)
                If cut < 1 Then Continue For
                Dim found As Control() = form.Controls.Find(line.Substring(0, cut), True)
                If found.Length > 0 Then SetValue(found(0), CellText.Decode(line.Substring(cut + 1)))
            Next
        End Sub

        Private Shared Sub Collect(ByVal parent As Control, ByVal lines As List(Of String))
            For Each child As Control In parent.Controls
                Dim value As String = GetValue(child)
                If value IsNot Nothing AndAlso child.Name <> "" Then lines.Add(child.Name & "=" & CellText.Encode(value))
                Collect(child, lines)
            Next
        End Sub

        Private Shared Function GetValue(ByVal item As Control) As String
            If TypeOf item Is CheckBox Then Return CType(item, CheckBox).Checked.ToString()
            If TypeOf item Is RadioButton Then Return CType(item, RadioButton).Checked.ToString()
            If TypeOf item Is DateTimePicker Then Return CType(item, DateTimePicker).Value.ToString("s")
            If TypeOf item Is TextBoxBase OrElse TypeOf item Is ComboBox OrElse TypeOf item Is Label Then Return item.Text
            Return Nothing
        End Function

        Private Shared Sub SetValue(ByVal item As Control, ByVal value As String)
            If TypeOf item Is CheckBox Then
                CType(item, CheckBox).Checked = Boolean.Parse(value)
            ElseIf TypeOf item Is RadioButton Then
                CType(item, RadioButton).Checked = Boolean.Parse(value)
            ElseIf TypeOf item Is DateTimePicker Then
                CType(item, DateTimePicker).Value = Date.Parse(value, Globalization.CultureInfo.InvariantCulture)
            ElseIf GetValue(item) IsNot Nothing Then
                item.Text = value
            End If
        End Sub
    End Class
End Namespace

''' <summary>
''' Keeps a value on one line of a stand-in's file: backslash, carriage return and line feed are
''' written as \\, \r and \n.
''' </summary>
Friend Module CellText
    Public Function Encode(ByVal value As String) As String
        Return value.Replace("\", "\\").Replace(vbCr, "\r").Replace(vbLf, "\n")
    End Function

    Public Function Decode(ByVal value As String) As String
        Dim text As New Text.StringBuilder
        Dim i As Integer = 0
        While i < value.Length
            If value(i) = "\"c AndAlso i + 1 < value.Length Then
                i += 1
                text.Append(If(value(i) = "r"c, vbCr, If(value(i) = "n"c, vbLf, value(i).ToString())))
            Else
                text.Append(value(i))
            End If
            i += 1
        End While
        Return text.ToString()
    End Function
End Module
