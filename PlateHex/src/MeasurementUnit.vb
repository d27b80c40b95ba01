''' <summary>
''' The unit each plate field takes in SI and in US units, as FormMain sets their captions.
''' </summary>
Friend Class MeasurementUnit

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
