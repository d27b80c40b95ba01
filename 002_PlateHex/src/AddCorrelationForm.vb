Friend Class AddCorrelationForm
End Class
