''' <summary>
''' Holds the display label for each measured quantity as shared module-level strings, which
''' Measurement_Units fills according to the SIUnit and USUnit flags. Code that prints values reads
''' these fields after Measurement_Units has run. If neither flag is true, each field keeps what it
''' held before, which is Nothing on the first run. In the labels, an apostrophe stands in for the
''' degree sign.
''' </summary>
Module units
    ''' <summary>
    ''' TemperatureUnit2 is set in both branches, to the absolute temperature unit of the selected
    ''' system.
    ''' </summary>
    Public TemperatureUnit1 As String = Nothing
    Public TemperatureUnit2 As String = Nothing
    Public PressureUnit1 As String = Nothing

    ''' <summary>
    ''' Mass flow is per hour in both systems, while VolumetricFlowUnit is per second;
    ''' VolumetricFlowUnit_h gives the per-hour volumetric form.
    ''' </summary>
    Public MassFlowRateUnit As String = Nothing

    Public VolumetricFlowUnit As String = Nothing
    Public VolumetricFlowUnit_h As String = Nothing
    Public VelocityUnit As String = Nothing

    Public ThermalConductivityUnit As String = Nothing
    Public SpecificHeatCapacityUnit As String = Nothing
    Public SpecificEnthalpyUnit As String = Nothing
    Public DensityUnit As String = Nothing
    Public ViscocityUnit As String = Nothing

    Public HeatTransferCoefficientUnit As String = Nothing
    ''' <summary>
    ''' Tube and shell geometry lengths are millimetres in SI and inches in US, except
    ''' TubeLengthUnit, which is metres or feet.
    ''' </summary>
    Public OutsideDiameterunit As String = Nothing
    Public PitchUnit As String = Nothing
    Public TubeLengthUnit As String = Nothing
    Public InsideDiameterUnit As String = Nothing
    Public TubeThicknessUnit As String = Nothing
    Public ShellDiameterUnit As String = Nothing
    Public BaffleSpacingUnit As String = Nothing

    Public AreaUnit As String = Nothing
    Public DutyUnit As String = Nothing
    Public FoulingFactorUnit As String = Nothing
    Public OverallHeatTransferCoeeficientUnit As String = Nothing
    Public MassVelocityUnit As String = Nothing
    Public StressUnit As String = Nothing
    ''' <summary>
    ''' Declares no return type and returns no value; it works only by assigning the module fields.
    ''' It must therefore be called again after either flag changes for the labels to follow. Each
    ''' branch assigns every field, so a selected system leaves none of the other system's labels
    ''' behind.
    ''' </summary>
    Public Function Measurement_Units()
        If SIUnit Then
            TemperatureUnit1 = "'C"
            TemperatureUnit2 = "'K"
            PressureUnit1 = "Pa"
            MassFlowRateUnit = "kg/h"
            VolumetricFlowUnit = "m3/s"
            VolumetricFlowUnit_h = "m3/h"
            VelocityUnit = "m/s"
            ThermalConductivityUnit = "W/m'K"
            SpecificHeatCapacityUnit = "J/kg'K "
            SpecificEnthalpyUnit = "kJ/kg"
            DensityUnit = "kg/m3"
            ViscocityUnit = "kg/m s"
            HeatTransferCoefficientUnit = "W/m2'K"
            OutsideDiameterunit = "mm"
            PitchUnit = "mm"
            TubeLengthUnit = "m"
            InsideDiameterUnit = "mm"
            TubeThicknessUnit = "mm"
            ShellDiameterUnit = "mm"
            BaffleSpacingUnit = "mm"
            AreaUnit = "m2"
            ' Duty is kW in SI but Btu/h in US, so the two systems differ in time basis as well as
            ' in scale.
            DutyUnit = "kW"
            FoulingFactorUnit = "m2'K/W"
            OverallHeatTransferCoeeficientUnit = "W/m2'K"
            MassVelocityUnit = "kg/m2 s"
            StressUnit = "N/mm2"
        End If

        ' This is a separate If, not ElseIf, so when both flags are true the US labels overwrite
        ' the SI ones, TemperatureUnit2 included.
        If USUnit Then
            TemperatureUnit1 = "'F"
            TemperatureUnit2 = "'R"
            PressureUnit1 = "psi"
            MassFlowRateUnit = "lb/h"
            VolumetricFlowUnit = "ft3/s"
            VolumetricFlowUnit_h = "ft3/h"
            VelocityUnit = "ft/s"
            ThermalConductivityUnit = "Btu/ft h'F"
            SpecificHeatCapacityUnit = "Btu/lb'F"
            SpecificEnthalpyUnit = "Btu/lb"
            DensityUnit = "lb/ft3"
            ViscocityUnit = "lb/ft h"
            HeatTransferCoefficientUnit = "Btu/h ft2'F"
            OutsideDiameterunit = "in"
            PitchUnit = "in"
            TubeLengthUnit = "ft"
            InsideDiameterUnit = "in"
            TubeThicknessUnit = "in"
            ShellDiameterUnit = "in"
            BaffleSpacingUnit = "in"
            AreaUnit = "ft2"
            DutyUnit = "Btu/h"
            FoulingFactorUnit = "ft2 h'F/Btu"
            OverallHeatTransferCoeeficientUnit = "Btu/h ft2'F"
            MassVelocityUnit = "lb/ft2 s"
            ' In US units, stress and pressure share the psi label, whereas SI uses Pa for
            ' pressure and N/mm2 for stress.
            StressUnit = "psi"
        End If
    End Function

End Module
