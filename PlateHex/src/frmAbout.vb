''' <summary>
''' On load, shows a fixed title, "Demo Version" followed by the assembly version, and the text of
''' FormMain's _Label3_1. OK closes the window.
''' </summary>
Friend Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TitleLabel.Text = "Gasketed Plate Heat Exchanger Design (PHex)"
        VersionLabel.Text = "Demo Version " & My.Application.Info.Version.ToString()
        CopyrightLabel.Text = FormMain._Label3_1.Text
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
