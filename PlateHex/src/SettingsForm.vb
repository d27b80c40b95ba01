' Loads and saves the program's default unit system, temperature unit and the path of a database
' executable, kept as lines in two text files beside the application. On load, set.dat fills
' UnitSetting, TemperatureUnit and the Kelvin/Celsius flags and checks the matching unit radio
' button, and dblocation.txt fills the path box. The browse button and two preset radio buttons
' change the path, and the presets also write dblocation.txt at once. Save rewrites both files
' from the form's current state.
Imports System.IO
Public Class SettingsForm

    Private Sub SettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error Resume Next
        Dim fs As StreamReader
        ' Makes the settings window open inside the main MDI window.
        Me.MdiParent = SoftwareMainForm

        If File.Exists(Application.StartupPath & "\set.dat") Then

            fs = File.OpenText(Application.StartupPath & "\set.dat")
            ' set.dat holds the unit system on its first line and the temperature unit on its
            ' second, the same order SaveButton_Click writes them; a value other than "SI" or "US"
            ' checks neither button.
            UnitSetting = fs.ReadLine()

            If UnitSetting = "SI" Then
                SIUnitsRadioButton.Checked = True
            End If

            If UnitSetting = "US" Then
                USUnitsRadioButton.Checked = True
            End If

            TemperatureUnit = fs.ReadLine()

            ' Fahrenheit is the case where both flags are False; an unrecognised second line
            ' leaves the flags as they were.
            If TemperatureUnit = "'K" Then
                UnitIsKelvin = True
                UnitIsCel = False
            ElseIf TemperatureUnit = "'C" Then
                UnitIsKelvin = False
                UnitIsCel = True
            ElseIf TemperatureUnit = "'F" Then
                UnitIsKelvin = False
                UnitIsCel = False
            End If
            fs.Close()
        End If

        If File.Exists(Application.StartupPath & "\dblocation.txt") Then

            fs = New StreamReader(Application.StartupPath & "\dblocation.txt")
            PathTextBox.Text = fs.ReadLine()
            fs.Close()

        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        On Error Resume Next
        OpenFileDialog1.Filter = "Executable EXE File (*.EXE)|*.EXE|All Files (*.*)|*.*"
        OpenFileDialog1.InitialDirectory = Application.StartupPath
        ' Only a file picked with OK replaces the path; Cancel keeps the box as it was.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then PathTextBox.Text = OpenFileDialog1.FileName

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Try
            ' Picking this preset saves the path straight away, without waiting for Save; a write
            ' failure is ignored and leaves the box changed.
            PathTextBox.Text = "C:\Program Files\garretor\DB\Property database.exe"
            Dim writer As StreamWriter
            writer = New StreamWriter(Application.StartupPath & "\dblocation.txt")
            writer.WriteLine(PathTextBox.Text)
            writer.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Try
            ' Same as the other preset, for the Program Files (x86) folder.
            PathTextBox.Text = "C:\Program Files (x86)\garretor\DB\Property database.exe"
            Dim writer As StreamWriter
            writer = New StreamWriter(Application.StartupPath & "\dblocation.txt")
            writer.WriteLine(PathTextBox.Text)
            writer.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()

    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        ' A file that cannot be written (a read-only folder, a locked file) is reported, not thrown.
        On Error GoTo SaveFailed
        Dim writer As StreamWriter

        ' With no unit chosen nothing is saved, and set.dat keeps what it holds.
        If SIUnitsRadioButton.Checked = False And USUnitsRadioButton.Checked = False Then
            MsgBox("Please select unit to set as default", MsgBoxStyle.Information, "Select Unit")
            Exit Sub
        End If

        writer = File.CreateText(Application.StartupPath & "\set.dat")
        With writer
            If SIUnitsRadioButton.Checked Then
                UnitSetting = "SI"
            End If

            If USUnitsRadioButton.Checked Then
                UnitSetting = "US"
            End If


            .WriteLine(UnitSetting)
            ' TemperatureUnit is not chosen on this form, so whatever was loaded or set elsewhere
            ' is written back unchanged.
            .WriteLine(TemperatureUnit)
        End With

        writer.Close()

        Dim writer2 As StreamWriter
        ' The path box is saved as typed, even if empty, replacing any path a preset wrote.
        writer2 = New StreamWriter(Application.StartupPath & "\dblocation.txt")
        writer2.WriteLine(PathTextBox.Text)
        writer2.Close()

        MsgBox("Settings Saved!", MsgBoxStyle.Information, "Software settings")
        Exit Sub
SaveFailed:
        MsgBox("Settings could not be saved: " & Err.Description, MsgBoxStyle.Critical, "Software settings")
    End Sub

End Class
