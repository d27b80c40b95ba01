' Saves a form's state to a .phex file and loads it back through FormSerialisorWithLabels. Both
' methods build the same path: the folder, then the project name, then a digit chosen by the
' form's name. A form saved under one name is therefore read back from the same file. Saving
' creates the folder first if it is absent, but loading opens the built path as it is. Both
' methods always return Nothing.
Imports FSerializor
Imports System.IO



Module GeneralModule
    Public Function Save_form_Serialize(ByVal fm As Form, ByVal location As String, ByVal ProjectName As String) As String
        If Directory.Exists(location) = False Then
            Directory.CreateDirectory(location)
        End If

        Dim fname As String = ProjectName
        ' FormMain maps to 1, and so on up to Calc3Form at 6; any other form name gets the bare
        ' project name. Integer 1 here and string "1" in the loader concatenate to the same text,
        ' e.g. "Pump1.phex".
        If fm.Name = "FormMain" Then
            fname = ProjectName & 1
        ElseIf fm.Name = "SpecForm" Then
            fname = ProjectName & 2
        ElseIf fm.Name = "Spec2Form" Then
            fname = ProjectName & 3
        ElseIf fm.Name = "Calc1Form" Then
            fname = ProjectName & 4
        ElseIf fm.Name = "Calc2Form" Then
            fname = ProjectName & 5
        ElseIf fm.Name = "Calc3Form" Then
            fname = ProjectName & 6
        End If

        FormSerialisorWithLabels.Serialise(fm, location & "\" & fname & ".phex")

        Return Nothing
    End Function

    Public Function Load_form_DeSerialize(ByVal fm As Form, ByVal location As String, ByVal ProjectName As String) As String
        Dim fname As String = ProjectName
        If fm.Name = "FormMain" Then
            fname = ProjectName & "1"
        ElseIf fm.Name = "SpecForm" Then
            fname = ProjectName & "2"
        ElseIf fm.Name = "Spec2Form" Then
            fname = ProjectName & "3"
        ElseIf fm.Name = "Calc1Form" Then
            fname = ProjectName & "4"
        ElseIf fm.Name = "Calc2Form" Then
            fname = ProjectName & "5"
        ElseIf fm.Name = "Calc3Form" Then
            fname = ProjectName & "6"
        End If
        ' Must match the name built by Save_form_Serialize, or the load reads a different file.
        Dim fullname As String = location & "\" & fname & ".phex"
        FormSerialisorWithLabels.Deserialise(fm, fullname)

        Return Nothing
    End Function


End Module
