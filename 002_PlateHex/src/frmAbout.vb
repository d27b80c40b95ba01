Friend Class frmAbout
End Class
