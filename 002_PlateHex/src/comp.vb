Friend Class comp
End Class
