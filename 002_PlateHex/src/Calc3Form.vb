Friend Class Calc3Form
End Class
