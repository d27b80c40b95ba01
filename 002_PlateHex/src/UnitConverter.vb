Friend Class UnitConverter
End Class
