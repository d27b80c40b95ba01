Friend Class MeasurementUnit
End Class
