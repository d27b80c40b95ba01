Friend Class exportxls
End Class
