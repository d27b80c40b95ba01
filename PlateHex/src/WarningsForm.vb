' Button2 closes this form, and Button1 runs CheckForErrors and shows any raised error in a
' message box; on load the form makes itself an MDI child of SoftwareMainForm.
Option Strict Off
Option Explicit On
Public Class WarningsForm

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            Me.Close()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An error from CheckForErrors is shown, and the list may then be partial.
        On Error GoTo Elabora
        CheckForErrors()

        Exit Sub
Elabora:
        MsgBox("An error has occurred " & Err.Description, MsgBoxStyle.Critical)

    End Sub

    Private Sub WarningsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If setting MdiParent fails, the error is swallowed and the form stays a standalone
        ' window.
        On Error GoTo Elabora
        Me.MdiParent = SoftwareMainForm
        Exit Sub
Elabora:

    End Sub
End Class
