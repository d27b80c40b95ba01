''' <summary>
''' Formats numbers for display: values of one or more get N_decimal places, smaller values get
''' scientific notation; the module also holds shared flags.
''' </summary>
Module FuncsModule
    Public T_LatentHeat As Boolean = False
    Public S_LatentHeat As Boolean = False
    Public N_decimal As Integer = 3


    Function FormatMyNumber(ByVal No As Object, Optional ByVal n_dec As Integer = 4) As String
        If No > 1 Then
            Return FormatNumber(No, N_decimal)
        ElseIf No < 1 Then
            Return Format(No, "Scientific")
        Else
            Return FormatNumber(No, N_decimal)
        End If
    End Function


End Module
