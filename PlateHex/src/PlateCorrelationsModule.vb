''' <summary>
''' Looks up descriptive text for a named Nusselt-number correlation for chevron plates and turns it
''' into a multi-line summary. Get_Correlation_info passes the key through a run of separate Select
''' Case blocks. The one block that matches overwrites the public module fields, and the closing
''' Return builds the text from those fields alone. The fields are public and module-level, so they
''' keep their values between calls and other code can read them, but only after a call for the
''' wanted key.
''' </summary>
Module PlateCorrelationsModule
    ''' <summary>
    ''' The seven Correlation_ fields hold only display text and one flag. Get_Correlation_info
    ''' writes them, so at any moment they describe whichever key last matched.
    ''' </summary>
    Public Correlation_Name As String
    Public Correlation_Correlation As String
    Public Correlation_Beta As String
    Public Correlation_Re_Limit As String
    Public Correlation_Pr_Limit As String
    Public Correlation_Comment As String
    ''' <summary>
    ''' This flag drives the "Yes"/"No" in the summary. It is True for Kumar, the three Muley and
    ''' Manglik keys and Wang and Sunden, and False for the other seven keys.
    ''' </summary>
    Public Correlation_has_ViscosityEffect As Boolean
    Public FanningFrictionFactor_h As Double
    Public FanningFrictionFactor_c As Double
    ''' <summary>
    ''' Takes a lookup key, sets the fields for that key and returns the summary. The result is text
    ''' only: no coefficient or Nusselt number is computed here.
    ''' </summary>
    Public Function Get_Correlation_info(ByVal CorrelationName As String) As String

        ' Each block tests the key on its own, and since every Case label is distinct, at most one
        ' block writes the fields. A key that matches no block leaves the fields as the last
        ' matching call set them, so the summary repeats that earlier correlation.
        Select Case CorrelationName
            Case "Kumar"
                Correlation_Name = "Kumar"
                Correlation_Correlation = "Nu = C * Re^n * Pr^0.33 * (Mu)^0.17"
                Correlation_Beta = "<= 30, 45, 50, 60, >= 65"
                Correlation_Re_Limit = "10 => Re > 500"
                Correlation_Pr_Limit = "N/A"
                Correlation_Comment = "Mu = Viscosity parameter"
                Correlation_has_ViscosityEffect = True
        End Select
        Select Case CorrelationName
            Case "Muley and Manglik 1"
                ' The lookup key and the stored display name differ. All three "Muley and Manglik"
                ' keys store the same name and formula, and only Beta, the Reynolds limits and the
                ' comment tell them apart.
                Correlation_Name = "Muley and Manglik"
                Correlation_Correlation = "Nu = C * Re^n * Pr^0.33 * (Mu)^0.14"
                Correlation_Beta = ">= 30, <= 60"
                Correlation_Re_Limit = "400 => Re >= 1000"
                Correlation_Pr_Limit = "N/A"
                ' A vbCrLf inside a field value splits that section of the summary across lines,
                ' so here Comments takes two lines. The Reynolds limits for the second and third
                ' Muley and Manglik keys, Talik, and Maslov and Kovalenko use the same device.
                Correlation_Comment = "Mu = Viscosity parameter" & vbCrLf & "1 <= Enlargement factor <= 1.5 (For Re >= 1000)"
                Correlation_has_ViscosityEffect = True
        End Select
        Select Case CorrelationName
            Case "Muley and Manglik 2"
                Correlation_Name = "Muley and Manglik"
                Correlation_Correlation = "Nu = C * Re^n * Pr^0.33 * (Mu)^0.14"
                Correlation_Beta = "30 Degrees"
                Correlation_Re_Limit = "20 =< Re <= 210" & vbCrLf & "Re >= 800"
                Correlation_Pr_Limit = "N/A"
                Correlation_Comment = "Mu = Viscosity parameter"
                Correlation_has_ViscosityEffect = True
        End Select
        Select Case CorrelationName
            Case "Muley and Manglik 3"
                Correlation_Name = "Muley and Manglik"
                Correlation_Correlation = "Nu = C * Re^n * Pr^0.33 * (Mu)^0.14"
                Correlation_Beta = "30 and 60 Degrees"
                Correlation_Re_Limit = "20 =< Re <= 400" & vbCrLf & "Re >= 1000"
                Correlation_Pr_Limit = "N/A"
                Correlation_Comment = "Mixed Chevron plates (Average Beta = 45 degrees)" & vbCrLf & "Mu = Viscosity parameter"
                Correlation_has_ViscosityEffect = True
        End Select
        Select Case CorrelationName
            Case "Talik"
                Correlation_Name = "Talik et al."
                Correlation_Correlation = "Nu = C * Re^n * Pr^0.4"
                Correlation_Beta = "30 Degrees"
                Correlation_Re_Limit = "10 < Re < 720" & vbCrLf & "1450 < Re < 11460"
                ' Talik is the only key whose Prandtl limit is not "N/A", so it is the only one
                ' that yields a "Prandtl Number Limits" line in the summary.
                Correlation_Pr_Limit = "70 < Pr < 450" & vbCrLf & "2.5 < Pr < 5"
                Correlation_Comment = "N/A"
                Correlation_has_ViscosityEffect = False
        End Select
        Select Case CorrelationName
            Case "Chrisholm and Wanniarachchi"
                Correlation_Name = "Chrisholm and Wanniarachchi"
                ' Unlike the other entries, this formula fixes the Reynolds exponent at 0.59 and
                ' applies n to the F term instead.
                Correlation_Correlation = "Nu = C * Re^0.59 * Pr^0.4 * Q^0.41 * F^n"
                Correlation_Beta = "30 to 80 Degrees"
                Correlation_Re_Limit = "1000 < Re < 4000"
                Correlation_Pr_Limit = "N/A"
                Correlation_Comment = "N/A"
                Correlation_has_ViscosityEffect = False
        End Select
        Select Case CorrelationName
            Case "Maslov and Kovalenko"
                Correlation_Name = "Maslov and Kovalenko"
                Correlation_Correlation = "Nu = C * Re^n * Pr^0.33"
                Correlation_Beta = "60 Degrees"
                Correlation_Re_Limit = "0.1 < Re < 15" & vbCrLf & "50 < Re < 20000"
                Correlation_Pr_Limit = "N/A"
                Correlation_Comment = "N/A"
                Correlation_has_ViscosityEffect = False
        End Select
        Select Case CorrelationName
            Case "Okada"
                Correlation_Name = "Okada"
                Correlation_Correlation = "Nu = C * Re^n * Pr^0.4"
                Correlation_Beta = "30, 45, 60 and 75 Degrees"
                Correlation_Re_Limit = "700 < Re < 25000"
                Correlation_Pr_Limit = "N/A"
                Correlation_Comment = "N/A"
                Correlation_has_ViscosityEffect = False
        End Select
        Select Case CorrelationName
            Case "Thonon"
                Correlation_Name = "Thonon"
                Correlation_Correlation = "Nu = C * Re^n * Pr^0.33"
                Correlation_Beta = "30, 45 and 60 Degrees"
                Correlation_Re_Limit = "50 <= Re <= 15000"
                Correlation_Pr_Limit = "N/A"
                Correlation_Comment = "N/A"
                Correlation_has_ViscosityEffect = False
        End Select
        Select Case CorrelationName
            Case "Focke"
                Correlation_Name = "Focke"
                Correlation_Correlation = "Nu = C * Re^n * Pr^0.5"
                Correlation_Beta = "30, 45 and 60 Degrees"
                Correlation_Re_Limit = "45 < Re <= 42000"
                Correlation_Pr_Limit = "N/A"
                Correlation_Comment = "N/A"
                Correlation_has_ViscosityEffect = False
        End Select
        Select Case CorrelationName
            Case "Sparrow"
                Correlation_Name = "Sparrow"
                Correlation_Correlation = "Nu = C * Re^n * Pr^0.3"
                Correlation_Beta = "60 Degrees"
                Correlation_Re_Limit = "2000 < Re < 30000"
                Correlation_Pr_Limit = "N/A"
                Correlation_Comment = "N/A"
                Correlation_has_ViscosityEffect = False
        End Select

        Select Case CorrelationName
            Case "Wang and Sunden"
                Correlation_Name = "Wang and Sunden"
                ' This is the only formula whose Reynolds term is not a plain Re^n. Beta appears
                ' inside sin(Beta) as text only, and nothing in this module evaluates it.
                Correlation_Correlation = "Nu = C * (n * Re^2 * sin(Beta))^0.374 * Pr^0.3 * (Mu)^0.17"
                Correlation_Beta = ">= 10 and <= 80 Degrees"
                Correlation_Re_Limit = "0 < Re >= 2000"
                Correlation_Pr_Limit = "N/A"
                Correlation_Comment = "N/A"
                Correlation_has_ViscosityEffect = True
        End Select
        ' The Prandtl line is dropped when the limit is "N/A", but its vbCrLf is still added. For
        ' "Okada" the text reads "...Uses Viscosity Parameter: No", then an empty line, then
        ' "Comments: N/A". For "Talik" the empty line is replaced by "Prandtl Number Limits: 70 <
        ' Pr < 450", with "2.5 < Pr < 5" on the next line.
        ' With an unknown key before any successful call, every string field is Nothing and the
        ' flag is False. The summary then has labels with empty values and "No" for viscosity.
        Return "Format: " & Correlation_Correlation & vbCrLf _
            & "Beta Availability: " & Correlation_Beta & vbCrLf _
            & "Reynolds Number Limits: " & Correlation_Re_Limit & vbCrLf _
            & "Uses Viscosity Parameter: " & If(Correlation_has_ViscosityEffect = True, "Yes", "No") & vbCrLf _
            & If(Correlation_Pr_Limit = "N/A", "", "Prandtl Number Limits: " & Correlation_Pr_Limit) & vbCrLf _
            & "Comments: " & Correlation_Comment

    End Function
End Module
