Friend Class importxls
End Class
