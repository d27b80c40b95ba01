Friend Class printablesummary
End Class
