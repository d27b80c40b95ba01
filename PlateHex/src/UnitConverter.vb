Option Strict Off
Option Explicit On
''' <summary>
''' Converts a value between the units UnitsModule lists for one quantity. The result is shown
''' through FormatCNumber, in the number format chosen on this form.
''' </summary>
Friend Class UnitConverter

    ''' <summary>
    ''' A unit and what one of it is in its quantity's SI unit: SI value = value * Factor + Offset.
    ''' The offset turns a gauge pressure into an absolute one.
    ''' </summary>
    Private Structure UnitScale
        Public Name As String
        Public Factor As Double
        Public Offset As Double

        Public Sub New(ByVal UnitName As String, ByVal UnitFactor As Double, Optional ByVal UnitOffset As Double = 0)
            Name = UnitName
            Factor = UnitFactor
            Offset = UnitOffset
        End Sub
    End Structure

    ''' <summary>
    ''' Lists the units for a quantity name as QuantityComboBox shows it, with the quantity's SI
    ''' unit at factor 1. The array order is the combo order, and ConvertButton_Click rebuilds the
    ''' same array and indexes it by SelectedIndex, so the order must not change between the two
    ''' calls. An unknown name gives an empty array.
    ''' </summary>
    Private Function UnitsOf(ByVal Quantity As String) As UnitScale()
        ' Exact unit definitions: 1 lb = 0.45359237 kg, 1 ft = 0.3048 m and 1 atm = 101325 Pa; Psi
        ' is pascals per pound-force per square inch.
        Const Pound As Double = 0.45359237, Foot As Double = 0.3048, Atmosphere As Double = 101325, Psi As Double = 6894.757293168
        Select Case Quantity
            Case "Mass"
                ' Gram and milligram are fractions of a kilogram, so they take the milli and micro
                ' multipliers. The ton is 2000 pounds, which is 907.18474 kg.
                Return {New UnitScale(Mass_Unit_kg, 1), New UnitScale(Mass_Unit_g, Get_Pref_Unit_Multiplier(Unit_Pref_milli)),
                        New UnitScale(Mass_Unit_mg, Get_Pref_Unit_Multiplier(Unit_Pref_micro)), New UnitScale(Mass_Unit_lb, Pound),
                        New UnitScale(Mass_Unit_ton, 2000 * Pound)}
            Case "Length"
                Return {New UnitScale(Length_Unit_m, 1), New UnitScale(Length_Unit_cm, Get_Pref_Unit_Multiplier(Unit_Pref_Centi)),
                        New UnitScale(Length_Unit_mm, Get_Pref_Unit_Multiplier(Unit_Pref_milli)), New UnitScale(Length_Unit_ft, Foot),
                        New UnitScale(Length_Unit_in, Foot / 12), New UnitScale(Length_Unit_mile, 5280 * Foot),
                        New UnitScale(Length_Unit_km, Get_Pref_Unit_Multiplier(Unit_Pref_kilo))}
            Case "Time"
                Return {New UnitScale(Time_Unit_s, 1), New UnitScale(Time_Unit_min, 60), New UnitScale(Time_Unit_h, 3600), New UnitScale(Time_Unit_d, 86400)}
            Case "Pressure"
                ' Pressures go to pascals, and each gauge unit carries Atmosphere as its offset,
                ' so 0 Pag is 101325 Pa, which is 1 atm.
                Return {New UnitScale(Pressure_Unit_kPaa, Get_Pref_Unit_Multiplier(Unit_Pref_kilo)),
                        New UnitScale(PressureUnit_kPag, Get_Pref_Unit_Multiplier(Unit_Pref_kilo), Atmosphere), New UnitScale(PressureUnit_Paa, 1),
                        New UnitScale(PressureUnit_MPaa, Get_Pref_Unit_Multiplier(Unit_Pref_Mega)), New UnitScale(PressureUnit_atm, Atmosphere),
                        New UnitScale(PressureUnit_Pag, 1, Atmosphere), New UnitScale(PressureUnit_bara, 100000),
                        New UnitScale(PressureUnit_barg, 100000, Atmosphere), New UnitScale(PressureUnit_psia, Psi),
                        New UnitScale(PressureUnit_psig, Psi, Atmosphere)}
            Case "Mass Flux"
                ' 1 g/cm²s is 1e-3 kg over 1e-4 m², which is 10 kg/m²s. The lb/ft²h factor is
                ' 0.45359237 / 0.09290304 / 3600, about 0.0013562.
                Return {New UnitScale(MassFluxUnit_kg_m2s, 1), New UnitScale(MassFluxUnit_g_cm2s, 10), New UnitScale(MassFluxUnit_kg_m2h, 1 / 3600),
                        New UnitScale(MassFluxUnit_lb_ft2h, Pound / Foot ^ 2 / 3600), New UnitScale(MassFluxUnit_lb_ft2s, Pound / Foot ^ 2),
                        New UnitScale(MassFluxUnit_tonne_m2h, 1000 / 3600)}
        End Select
        Return {}
    End Function

    Private Sub UnitConverter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        QuantityComboBox.Items.AddRange({"Mass", "Length", "Time", "Pressure", "Mass Flux"})
        ' Setting Text to a listed item selects it, which raises SelectedIndexChanged and fills
        ' both unit lists.
        QuantityComboBox.Text = "Length"
    End Sub

    ''' <summary>
    ''' Both unit lists are refilled in UnitsOf order, so their indexes match the array that
    ''' ConvertButton_Click builds.
    ''' </summary>
    Private Sub QuantityComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuantityComboBox.SelectedIndexChanged
        FromComboBox.Items.Clear()
        ToComboBox.Items.Clear()
        For Each Unit As UnitScale In UnitsOf(QuantityComboBox.Text)
            FromComboBox.Items.Add(Unit.Name)
            ToComboBox.Items.Add(Unit.Name)
        Next
        ' Both sides start on the first unit, so a conversion right after a quantity change
        ' returns the value unchanged.
        FromComboBox.SelectedIndex = 0
        ToComboBox.SelectedIndex = 0
        ResultLabel.Text = ""
    End Sub

    Private Sub ConvertButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertButton.Click
        If Not IsNumeric(ValueTextBox.Text) Then
            MsgBox("Please enter a number to convert", MsgBoxStyle.Critical, "Unit Converter")
            Exit Sub
        End If
        Dim Units() As UnitScale = UnitsOf(QuantityComboBox.Text)
        ' SelectedIndex maps straight into Units only because both combos were filled from UnitsOf
        ' in the same order.
        Dim FromUnit As UnitScale = Units(FromComboBox.SelectedIndex), ToUnit As UnitScale = Units(ToComboBox.SelectedIndex)
        ' Converts through the SI unit, applying Factor and Offset on the way in and undoing them
        ' on the way out. For example, 2 barg gives 2 * 100000 + 101325 = 301325 Pa, which in psia
        ' is (301325 - 0) / 6894.757293168, about 43.70.
        Dim ValueInSI As Double = CDbl(ValueTextBox.Text) * FromUnit.Factor + FromUnit.Offset
        ResultLabel.Text = FormatCNumber((ValueInSI - ToUnit.Offset) / ToUnit.Factor)
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
