' Holds the unit label strings, grouped by physical quantity, and two helpers. FormatCNumber turns
' a number into display text using the format option chosen on the UnitConverter form.
' Get_Pref_Unit_Multiplier maps an SI prefix letter to its decimal factor. The labels are Public
' String fields, not Const, so any code in the project can read or reassign them. The two helpers
' share no state. FormatCNumber reads the form's controls on each call, so that form's default
' instance must be usable when it runs.
Option Strict Off
Option Explicit On
''' <summary>
''' Module members are shared across the project and reachable without qualification, so any form
''' can read these labels or call the two functions directly.
''' </summary>
Module UnitsModule
	'Declare constants for the unit management
	'Mass Units
    Public Mass_Unit_kg As String = "kg"
    Public Mass_Unit_g As String = "g"
    Public Mass_Unit_mg As String = "mg"
    Public Mass_Unit_lb As String = "lb"
    Public Mass_Unit_ton As String = "ton"

    'Length units
    Public Length_Unit_m As String = "m"
    Public Length_Unit_cm As String = "cm"
    Public Length_Unit_mm As String = "mm"
    Public Length_Unit_ft As String = "ft"
    Public Length_Unit_in As String = "in"
    Public Length_Unit_mile As String = "mile"
    Public Length_Unit_km As String = "km"

    'Time units
    Public Time_Unit_s As String = "s"
    Public Time_Unit_min As String = "min"
    Public Time_Unit_h As String = "h"
    Public Time_Unit_d As String = "d"

    'Unit prefixes for decimal multiples and sub-multiples of SI units
    Public Unit_Pref_kilo As String = "k"
    Public Unit_Pref_Mega As String = "M"
    Public Unit_Pref_Giga As String = "G"
    Public Unit_Pref_Centi As String = "c"
    ''' <summary>
    ''' Unit_Pref_milli holds the same text as Length_Unit_m, so the string alone cannot show
    ''' whether a lone "m" is a prefix or a unit; Get_Pref_Unit_Multiplier("m") returns 0.001 either
    ''' way.
    ''' </summary>
    Public Unit_Pref_milli As String = "m"
    Public Unit_Pref_micro As String = "u"
    Public Unit_Pref_nano As String = "n"

    'Pressure
    Public Pressure_Unit_kPaa As String = "kPaa"
    Public PressureUnit_kPag As String = "kPag"
    Public PressureUnit_Paa As String = "Paa" 'SI
    Public PressureUnit_MPaa As String = "MPaa"
    Public PressureUnit_atm As String = "atm"
    Public PressureUnit_Pag As String = "Pag"
    Public PressureUnit_bara As String = "bara"
    Public PressureUnit_barg As String = "barg"
    Public PressureUnit_psia As String = "psia"
    Public PressureUnit_psig As String = "psig"

    'Mass Flow
    Public MassFlow_Unit_kg_h As String = "kg/h"
    Public MassFlowUnit_kg_s As String = "kg/s" 'SI
    Public MassFlowUnit_kg_min As String = "kg/min"
    Public MassFlowUnit_kg_d As String = "kg/d"
    Public MassFlowUnit_t_d As String = "t/d" 'tonne is metric ton 
    Public MassFlowUnit_t_h As String = "t/h" 'tonne is metric ton
    Public MassFlowUnit_lb_h As String = "lb/h" 'pound mass per h
    Public MassFlowUnit_lb_s As String = "lb/s"
    Public MassFlowUnit_lb_d As String = "lb/d"

    'Temperature
    Public TempUnit_K As String = "'K" 'SI 'K degree kelvin
    Public TempUnit_C As String = "'C" 'degrees celsius
    Public TempUnit_F As String = "'F" 'degrees Fahrenheit
    Public TempUnit_R As String = "'R" 'degree rankine

    'Volume Flow
    Public VolFlowUnit_Nm3_min As String = "m3/min"
    Public VolFlowUnit_Nm3_s As String = "m3/s"
    Public VolFlowUnit_Nm3_h As String = "m3/h" 'default
    Public VolFlowUnit_Nm3_d As String = "m3/d"
    Public VolFlowUnit_scfm As String = "ft3/min"
    Public VolFlowUnit_mmscfd As String = "mmscfd" 'million standard cubic feet per day
    Public VolFlowUnit_scfs As String = "ft3/s"
    Public VolFlowUnit_scfd As String = "ft3/d"
    Public VolFlowUnit_L_m As String = "L/min"
    Public VolFlowUnit_USGPM As String = "USGPM"

    'Dynamic Viscosity
    Public ViscosityUnit_Pas As String = "Pa.s" 'SI
    Public ViscosityUnit_cP As String = "cP" 'centipoise
    Public ViscosityUnit_kg_ms As String = "kg/m.s" 'SI
    Public ViscosityUnit_kg_mh As String = "kg/m.h"
    Public ViscosityUnit_lb_fts As String = "lb/ft.s"
    Public ViscosityUnit_lb_fth As String = "lb/ft.h"

    'Density and specific weight
    Public DensityUnit_kg_m3 As String = "kg/m3" 'SI
    Public DensityUnit_g_cm3 As String = "g/cm3"
    Public DensityUnit_oz_in3 As String = "oz/in3" 'lb/oz = 0.0625
    Public DensityUnit_oz_gal_imp As String = "oz/gal (imperial)"
    Public DensityUnit_oz_gal_US As String = "oz/gal (US)"
    Public DensityUnit_lb_ft3 As String = "lb/ft3" 'lb/oz = 0.0625
    Public DensityUnit_lb_in3 As String = "lb/in3"
    Public DensityUnit_lb_yd3 As String = "lb/yd3"
    Public DensityUnit_lb_gal_imp As String = "lb/gal (imperial)"
    Public DensityUnit_lb_gal_US As String = "lb/gal (US)"
    Public DensityUnit_ton_yd3 As String = "ton/yd3" 'ton = 2000 lb

    'Velocity
    Public VelocityUnit_m_s As String = "m/s" 'SI
    Public VelocityUnit_km_h As String = "km/h"
    Public VelocityUnit_ft_min As String = "ft/min"
    Public VelocityUnit_ft_s As String = "ft/s"
    Public VelocityUnit_yards_min As String = "yards/min"
    Public VelocityUnit_mph As String = "mph" 'miles per hour
    Public VelocityUnit_knots As String = "knots" 'nautical mile/h

    'Area
    Public AreaUnit_m2 As String = "m2" 'SI
    Public AreaUnit_acre As String = "acre"
    Public AreaUnit_are As String = "are"
    Public AreaUnit_cm2 As String = "cm2"
    Public AreaUnit_ft2 As String = "ft2"
    Public AreaUnit_hectare As String = "hectare"
    Public AreaUnit_in2 As String = "in2"
    Public AreaUnit_km2 As String = "km2"
    Public AreaUnit_mile2 As String = "mile2"
    Public AreaUnit_mm2 As String = "mm2"
    Public AreaUnit_yd2 As String = "yd2"

    'Power
    Public PowerUnit_kW As String = "kW" 'SI
    Public PowerUnit_Btu_h As String = "Btu/h"
    Public PowerUnit_Btu_s As String = "Btu/s"
    Public PowerUnit_cal_s As String = "cal/s"
    Public PowerUnit_ftlbf_s As String = "ft.lbf/s"
    Public PowerUnit_hpBritish As String = "hp (British)"
    Public PowerUnit_hpmetric As String = "hp (metric)"
    Public PowerUnit_kcal_h As String = "kcal/h"
    Public PowerUnit_kgfm_s As String = "kgf.m/s"
    Public PowerUnit_kJ_h As String = "kJ/h"
    Public PowerUnit_MW As String = "MW"
    Public PowerUnit_W As String = "W"
    Public PowerUnit_J_s As String = "J/s"

    'Volume
    Public VolumeUnit_m3 As String = "m3" 'SI : Nm3=Sm3
    Public VolumeUnit_barrel_oil As String = "barrel (oil)" '42 US gallons
    Public VolumeUnit_cm3 As String = "cm3"
    Public VolumeUnit_ml As String = "ml" 'mL=cm3
    Public VolumeUnit_dm3 As String = "dm3"
    Public VolumeUnit_L As String = "L" 'L=dm3, litre
    Public VolumeUnit_ft3 As String = "ft3"
    Public VolumeUnit_Gallon_UK As String = "Gallon (UK)"
    Public VolumeUnit_Gallon_US As String = "Gallon (US)"
    Public VolumeUnit_in3 As String = "in3"
    Public VolumeUnit_mm3 As String = "mm3"
    Public VolumeUnit_yd3 As String = "yd3"

    'Heat and other forms of Energy
    Public EnergyUnit_kJ As String = "kJ" 'SI
    Public EnergyUnit_Btu As String = "Btu"
    Public EnergyUnit_cal As String = "cal"
    Public EnergyUnit_dyncm As String = "dyn.cm"
    Public EnergyUnit_erg As String = "erg"
    Public EnergyUnit_ftlbf As String = "ft.lbf"
    Public EnergyUnit_hph As String = "hp.h"
    Public EnergyUnit_J As String = "J"
    Public EnergyUnit_kcal As String = "kcal"
    Public EnergyUnit_kgfm As String = "kgf.m"
    Public EnergyUnit_kWh As String = "kW.h"
    Public EnergyUnit_Nm As String = "N.m" 'SI 
    Public EnergyUnit_therm As String = "therm"

    'Surface tension
    Public SurfaceTensionUnit_N_m As String = "N/m" 'SI
    Public SurfaceTensionUnit_kg_s2 As String = "kg/s2" '[N/m]= 1 [kg/s2]
    Public SurfaceTensionUnit_dyne_cm As String = "dyne/cm"
    Public SurfaceTensionUnit_g_s2 As String = "g/s2" 'gram/s2
    Public SurfaceTensionUnit_erg_cm2 As String = "erg/cm2" 'erg/cm2
    Public SurfaceTensionUnit_erg_mm2 As String = "erg/mm2"
    Public SurfaceTensionUnit_gf_cm As String = "gf/cm" ''gram-force/cm=g*Force[N]*9.80665/100
    Public SurfaceTensionUnit_J_m2 As String = "J/m2"
    Public SurfaceTensionUnit_lbf_in As String = "lbf/in"
    Public SurfaceTensionUnit_poundal_in As String = "poundal/in"

    'Enthalpy
    Public EnthalpyUnit_kJ_kg As String = "kJ/kg" 'SI
    Public EnthalpyUnit_Btu_lb As String = "Btu/lb"
    Public EnthalpyUnit_cal_g As String = "cal/g"
    Public EnthalpyUnit_erg_g As String = "erg/g"
    Public EnthalpyUnit_ftlbf_lb As String = "ft.lbf/lb"
    Public EnthalpyUnit_J_g As String = "J/g"
    Public EnthalpyUnit_kcal_kg As String = "kcal/kg"
    Public EnthalpyUnit_kgfm_kg As String = "kgf.m/kg"
    Public EnthalpyUnit_MJ_kg As String = "MJ/kg"
    Public EnthalpyUnit_MJ_tonne As String = "MJ/tonne"

    'Entropy
    Public EntropyUnit_kJ_kgK As String = "kJ/kg.K" 'SI
    Public EntropyUnit_Btu_lbF As String = "Btu/lb.F"
    Public EntropyUnit_cal_gC As String = "cal/g.C"
    Public EntropyUnit_ftlbf_lbF As String = "ft.lbf/lb.F"
    Public EntropyUnit_J_gC As String = "J/g.C"
    Public EntropyUnit_kcal_kgC As String = "kcal/kg.C"
    Public EntropyUnit_kgfm_kgC As String = "kgf.m/kg.C"

    'Fouling Factor
    Public FoulingFactorUnit_m2K_W As String = "m2.K/W" 'SI
    Public FoulingFactorUnit_cm2K_W As String = "cm2.K/W"
    Public FoulingFactorUnit_cm2sC_cal As String = "cm2.s.C/cal"
    Public FoulingFactorUnit_ft2hC_kcal As String = "ft2.h.C/kcal"
    Public FoulingFactorUnit_ft2hC_pcu As String = "ft2.h.C/pcu"
    Public FoulingFactorUnit_ft2hF_Btu As String = "ft2.h.F/Btu"
    Public FoulingFactorUnit_ft2sF_Btu As String = "ft2.s.F/Btu"
    Public FoulingFactorUnit_m2hC_kcal As String = "m2.h.C/kcal"
    Public FoulingFactorUnit_m2hC_kJ As String = "m2.h.C/kJ"
    Public FoulingFactorUnit_m2K_kW As String = "m2.K/kW"

    'Heat transfer coefficient
    Public HeatTransferCoefficientUnit_W_m2K As String = "W/m2.K" 'SI
    Public HeatTransferCoefficientUnit_Btu_ft2hF As String = "Btu/ft2.h.F"
    Public HeatTransferCoefficientUnit_Btu_ft2sF As String = "Btu/ft2.s.F"
    Public HeatTransferCoefficientUnit_cal_cm2sC As String = "cal/cm2.s.C"
    Public HeatTransferCoefficientUnit_kcal_ft2hC As String = "kcal/ft2.h.C"
    Public HeatTransferCoefficientUnit_kcal_m2hC As String = "kcal/m2.h.C"
    Public HeatTransferCoefficientUnit_kJ_m2hC As String = "kJ/m2.h.C"
    Public HeatTransferCoefficientUnit_kW_m2K As String = "kW/m2.K"
    Public HeatTransferCoefficientUnit_pcu_ft2hC As String = "pcu/ft2.h.C"
    Public HeatTransferCoefficientUnit_W_cm2K As String = "W/cm2.K"

    'Heat Capacity
    Public HeatCapacityUnit_kJ_kgK As String = "kJ/kg.K" 'SI
    Public HeatCapacityUnit_Btu_lbF As String = "Btu/lb.F"
    Public HeatCapacityUnit_cal_gC As String = "cal/g.C"
    Public HeatCapacityUnit_ftlbf_lbF As String = "ft.lbf/lb.F"
    ''' <summary>
    ''' Despite the KJ in its name, this field holds "J/g.C", the same text as EntropyUnit_J_gC.
    ''' </summary>
    Public HeatCapacityUnit_KJ_gC As String = "J/g.C"
    Public HeatCapacityUnit_kcal_kgC As String = "kcal/kg.C"
    Public HeatCapacityUnit_kgfm_kgC As String = "kgf.m/kg.C"

    'Thermal Conductivity
    Public ThermalConductivityUnit_kW_mK As String = "kW/m.K" 'SI
    Public ThermalConductivityUnit_Btuin_ft2hF As String = "Btu.in/ft2.h.F"
    Public ThermalConductivityUnit_Btu_fthF As String = "Btu/ft.h.F"
    Public ThermalConductivityUnit_Btu_ftsF As String = "Btu/ft.s.F"
    Public ThermalConductivityUnit_cal_cmsC As String = "cal/cm.s.C"
    Public ThermalConductivityUnit_kcal_mhC As String = "kcal/m.h.C"
    Public ThermalConductivityUnit_kcal_msC As String = "kcal/m.s.C"
    Public ThermalConductivityUnit_W_cmK As String = "W/cm.K"
    Public ThermalConductivityUnit_W_mK As String = "W/m.K"

    'Heat Flux
    Public HeatFluxUnit_W_m2 As String = "W/m2" 'SI
    Public HeatFluxUnit_Btu_ft2h As String = "Btu/ft2.h"
    Public HeatFluxUnit_Btu_ft2s As String = "Btu/ft2.s"
    Public HeatFluxUnit_cal_cm2s As String = "cal/cm2.s"
    Public HeatFluxUnit_kcal_ft2h As String = "kcal/ft2.h"
    Public HeatFluxUnit_kcal_m2h As String = "kcal/m2.h"
    Public HeatFluxUnit_kW_m2 As String = "kW/m2"
    Public HeatFluxUnit_pcu_ft2h As String = "pcu/ft2.h"
    Public HeatFluxUnit_W_cm2 As String = "W/cm2"

    'Mass Flux
    Public MassFluxUnit_kg_m2s As String = "kg/m2.s"
    Public MassFluxUnit_g_cm2s As String = "g/cm2.s" 'gram/cm2/s
    Public MassFluxUnit_kg_m2h As String = "kg/m2.h"
    Public MassFluxUnit_lb_ft2h As String = "lb/ft2.h"
    Public MassFluxUnit_lb_ft2s As String = "lb/ft2.s"
    Public MassFluxUnit_tonne_m2h As String = "tonne/m2.h"

    'function to format the expression for fixed and scientific numbers
    'Get Format of the selected decimal places 
    'The resulting number will be fixed or scientific type of number
    Public Function FormatCNumber(ByVal Nr As Object) As Object

        ' ResultNr starts as Nothing and stays Nothing if no branch assigns it, which happens when
        ' none of the three radio buttons is checked; the caller then gets Nothing back.
        Dim ResultNr As Object
        ' With Resume Next, an error such as CInt failing on a non-numeric decimal count skips
        ' only the failing statement, so the function returns whatever ResultNr holds instead of
        ' raising.
        On Error Resume Next
        'Check user option from the form
        If UnitConverter.MixedRadioButton.Checked = True Then

            ' Values under 1 in size, zero among them, go scientific; for example 0.5 gives 5.00E-01
            ' and -0.5 gives -5.00E-01, while 12.3456789 gives 12.3457 and -2000 gives -2,000.0000.
            If Math.Abs(Nr) < 1 Then
                ResultNr = Format(Nr, "Scientific") 'Format in scientific format
            Else
                ResultNr = FormatNumber(Nr, 4, , , ) 'Format as a fixed number with four decimal places
            End If

        ElseIf UnitConverter.ScientificRadioButton.Checked = True Then
            ' Format with "Scientific" gives two decimals and an exponent, so 1234.567 becomes
            ' 1.23E+03 whatever the decimal box says.
            ResultNr = Format(Nr, "Scientific") 'Format in scientific format
        ElseIf UnitConverter.FixedRadioButton.Checked = True Then
            ' The decimal count is read as text from DecimalComboBox and converted with CInt. With
            ' "2" selected, 1234.567 gives 1,234.57 under a locale that uses comma grouping and a
            ' period as the decimal mark.
            ResultNr = FormatNumber(Nr, CInt(UnitConverter.DecimalComboBox.Text), , , ) 'Format as a fixed number
        End If
        ' Assigning to the function name sets the return value, and Exit Function below then
        ' leaves with it.
        FormatCNumber = ResultNr
Exit Function

    End Function

    'Get unit prefix multiplier to be applied
    'to the number the multiplies relative units prefix.
    Public Function Get_Pref_Unit_Multiplier(ByVal PrefUnit As String) As Double

        ' Zero is the result for any string other than the seven letters below, uppercase "K"
        ' among them, so a caller that multiplies by it gets 0 rather than an error.
        Get_Pref_Unit_Multiplier = 0
        'Check prefix units
        If PrefUnit = "k" Then
            Get_Pref_Unit_Multiplier = 1000
        End If

        If PrefUnit = "M" Then
            Get_Pref_Unit_Multiplier = 1000000
        End If

        If PrefUnit = "G" Then
            ' The # suffix makes the literal a Double. For example, "G" gives 1E9 and "n" gives
            ' 1E-9, a span of 1E18 between them.
            Get_Pref_Unit_Multiplier = 1000000000.0#
        End If

        If PrefUnit = "c" Then
            Get_Pref_Unit_Multiplier = 0.01#
        End If

        If PrefUnit = "m" Then
            Get_Pref_Unit_Multiplier = 0.001#
        End If

        If PrefUnit = "u" Then
            Get_Pref_Unit_Multiplier = 0.000001#
        End If

        If PrefUnit = "n" Then
            Get_Pref_Unit_Multiplier = 0.000000001#
        End If
        Exit Function
    End Function

End Module
