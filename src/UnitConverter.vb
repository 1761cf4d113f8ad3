''' <summary>
''' Converts a value between the units of one quantity, with the unit names of UnitsModule. Each
''' unit is held as its size in the quantity's SI unit and, for temperatures and gauge pressures,
''' the offset added before scaling: SI value = (value + offset) × size. A prefix multiplies the
''' value first, so k with Pag reads as kPag. The result is shown through FormatCNumber.
''' </summary>
Public Class UnitConverter

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    ''' <summary>
    ''' UnitNames, UnitSizes and UnitOffsets are parallel tables keyed by the quantity name.
    ''' Position i in each array describes the same unit, and UpdateResult uses the combo boxes'
    ''' SelectedIndex as that position in all three.
    ''' </summary>
    Private UnitNames As New Dictionary(Of String, String())
    ''' <summary>
    ''' Size of one unit in the quantity's SI unit, so "lb" under Mass holds 0.45359237 (kg per lb).
    ''' </summary>
    Private UnitSizes As New Dictionary(Of String, Double())
    ''' <summary>
    ''' Offset added to a value in that unit before it is scaled by its size. It is zero for every
    ''' unit that has no offset.
    ''' </summary>
    Private UnitOffsets As New Dictionary(Of String, Double())

    ''' <summary>
    ''' Dictionary.Add throws on a repeated key, so each quantity name can be registered only once
    ''' per form instance. Names, Sizes and Offsets are not checked for equal length; a shorter
    ''' Sizes or Offsets array raises an index error in UpdateResult when its missing unit is
    ''' chosen.
    ''' </summary>
    Private Sub AddQuantity(ByVal Quantity As String, ByVal Names() As String, ByVal Sizes() As Double, Optional ByVal Offsets() As Double = Nothing)
        UnitNames.Add(Quantity, Names)
        UnitSizes.Add(Quantity, Sizes)
        ' A new Double array of Names.Length elements is all zeros, so units without offsets are
        ' only scaled.
        If Offsets Is Nothing Then Offsets = New Double(Names.Length - 1) {}
        UnitOffsets.Add(Quantity, Offsets)
        ' The combo lists quantities in call order, so index 0, selected at the end of Load, is
        ' Mass.
        QuantityComboBox.Items.Add(Quantity)
    End Sub

    ''' <summary>
    ''' The tables must be filled before QuantityComboBox.SelectedIndex is set, because that
    ''' selection runs the handler that reads UnitNames. The prefix boxes are also selected first,
    ''' so that UpdateResult can read their text.
    ''' </summary>
    Private Sub UnitConverter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sizes in SI units; ton is the metric tonne, ton/yd3 uses the short ton of 2000 lb.
        Const lb = 0.45359237, ft = 0.3048, inch = 0.0254, yd = 0.9144, mile = 1609.344
        Const galUS = 0.003785411784, galUK = 0.00454609, oz = 0.028349523125
        Const Btu = 1055.05585262, cal = 4.1868, lbf = 4.4482216152605, kgf = 9.80665, hp = 745.69987158227
        ' degF is kelvin per Fahrenheit degree. psi works out to about 6894.757 Pa (4.4482216 N
        ' over 0.0254² m²).
        Const degF = 5 / 9, h = 3600, d = 86400, atm = 101325, psi = lbf / (inch * inch)

        AddQuantity("Mass", {Mass_Unit_kg, Mass_Unit_g, Mass_Unit_mg, Mass_Unit_lb, Mass_Unit_ton}, {1, 0.001, 0.000001, lb, 1000})
        AddQuantity("Length", {Length_Unit_m, Length_Unit_cm, Length_Unit_mm, Length_Unit_ft, Length_Unit_in, Length_Unit_mile, Length_Unit_km}, {1, 0.01, 0.001, ft, inch, mile, 1000})
        AddQuantity("Time", {Time_Unit_s, Time_Unit_min, Time_Unit_h, Time_Unit_d}, {1, 60, h, d})
        ' Each gauge offset is one atmosphere expressed in that unit. Example: 10 psig gives (10 +
        ' 101325/6894.757) × 6894.757 = (10 + 14.696) × 6894.757 ≈ 170272 Pa, which reads as
        ' 170.27 kPaa. kPag uses 101.325 and barg uses 1.01325.
        AddQuantity("Pressure", {Pressure_Unit_kPaa, PressureUnit_kPag, PressureUnit_Paa, PressureUnit_MPaa, PressureUnit_atm, PressureUnit_Pag, PressureUnit_bara, PressureUnit_barg, PressureUnit_psia, PressureUnit_psig},
                    {1000, 1000, 1, 1000000, atm, 1, 100000, 100000, psi, psi}, {0, atm / 1000, 0, 0, 0, atm, 0, atm / 100000, 0, atm / psi})
        ' The SI unit here is kg/s, so kg/h has size 1/3600 and lb/h has size 0.45359237/3600.
        AddQuantity("Mass Flow", {MassFlow_Unit_kg_h, MassFlowUnit_kg_s, MassFlowUnit_kg_min, MassFlowUnit_kg_d, MassFlowUnit_t_d, MassFlowUnit_t_h, MassFlowUnit_lb_h, MassFlowUnit_lb_s, MassFlowUnit_lb_d},
                    {1 / h, 1, 1 / 60, 1 / d, 1000 / d, 1000 / h, lb / h, lb, lb / d})
        ' Example: 100 °C gives (100 + 273.15) × 1 = 373.15 K. Converting to °F gives 373.15 /
        ' (5/9) − 459.67 = 671.67 − 459.67 = 212. °R shares the F size but has no offset.
        AddQuantity("Temperature", {TempUnit_K, TempUnit_C, TempUnit_F, TempUnit_R}, {1, 1, degF, degF}, {0, 273.15, 459.67, 0})
        ' The SI unit is m³/s, taken as Nm³/s with size 1. scfm is ft³ per minute, so ft³/60.
        AddQuantity("Volumetric Flow", {VolFlowUnit_Nm3_min, VolFlowUnit_Nm3_s, VolFlowUnit_Nm3_h, VolFlowUnit_Nm3_d, VolFlowUnit_scfm, VolFlowUnit_mmscfd, VolFlowUnit_scfs, VolFlowUnit_scfd, VolFlowUnit_L_m, VolFlowUnit_USGPM},
                    {1 / 60, 1, 1 / h, 1 / d, ft ^ 3 / 60, 1000000 * ft ^ 3 / d, ft ^ 3, ft ^ 3 / d, 0.001 / 60, galUS / 60})
        AddQuantity("Viscosity", {ViscosityUnit_Pas, ViscosityUnit_cP, ViscosityUnit_kg_ms, ViscosityUnit_kg_mh, ViscosityUnit_lb_fts, ViscosityUnit_lb_fth}, {1, 0.001, 1, 1 / h, lb / ft, lb / ft / h})
        AddQuantity("Density", {DensityUnit_kg_m3, DensityUnit_g_cm3, DensityUnit_oz_in3, DensityUnit_oz_gal_imp, DensityUnit_oz_gal_US, DensityUnit_lb_ft3, DensityUnit_lb_in3, DensityUnit_lb_yd3, DensityUnit_lb_gal_imp, DensityUnit_lb_gal_US, DensityUnit_ton_yd3},
                    {1, 1000, oz / inch ^ 3, oz / galUK, oz / galUS, lb / ft ^ 3, lb / inch ^ 3, lb / yd ^ 3, lb / galUK, lb / galUS, 2000 * lb / yd ^ 3})
        AddQuantity("Velocity", {VelocityUnit_m_s, VelocityUnit_km_h, VelocityUnit_ft_min, VelocityUnit_ft_s, VelocityUnit_yards_min, VelocityUnit_mph, VelocityUnit_knots}, {1, 1000 / h, ft / 60, ft, yd / 60, mile / h, 1852 / h})
        AddQuantity("Area", {AreaUnit_m2, AreaUnit_acre, AreaUnit_are, AreaUnit_cm2, AreaUnit_ft2, AreaUnit_hectare, AreaUnit_in2, AreaUnit_km2, AreaUnit_mile2, AreaUnit_mm2, AreaUnit_yd2},
                    {1, 4840 * yd ^ 2, 100, 0.0001, ft ^ 2, 10000, inch ^ 2, 1000000, mile ^ 2, 0.000001, yd ^ 2})
        AddQuantity("Power", {PowerUnit_kW, PowerUnit_Btu_h, PowerUnit_Btu_s, PowerUnit_cal_s, PowerUnit_ftlbf_s, PowerUnit_hpBritish, PowerUnit_hpmetric, PowerUnit_kcal_h, PowerUnit_kgfm_s, PowerUnit_kJ_h, PowerUnit_MW, PowerUnit_W, PowerUnit_J_s},
                    {1000, Btu / h, Btu, cal, ft * lbf, hp, 75 * kgf, 1000 * cal / h, kgf, 1000 / h, 1000000, 1, 1})
        AddQuantity("Volume", {VolumeUnit_m3, VolumeUnit_barrel_oil, VolumeUnit_cm3, VolumeUnit_ml, VolumeUnit_dm3, VolumeUnit_L, VolumeUnit_ft3, VolumeUnit_Gallon_UK, VolumeUnit_Gallon_US, VolumeUnit_in3, VolumeUnit_mm3, VolumeUnit_yd3},
                    {1, 42 * galUS, 0.000001, 0.000001, 0.001, 0.001, ft ^ 3, galUK, galUS, inch ^ 3, 0.000000001, yd ^ 3})
        AddQuantity("Energy", {EnergyUnit_kJ, EnergyUnit_Btu, EnergyUnit_cal, EnergyUnit_dyncm, EnergyUnit_erg, EnergyUnit_ftlbf, EnergyUnit_hph, EnergyUnit_J, EnergyUnit_kcal, EnergyUnit_kgfm, EnergyUnit_kWh, EnergyUnit_Nm, EnergyUnit_therm},
                    {1000, Btu, cal, 0.0000001, 0.0000001, ft * lbf, hp * h, 1, 1000 * cal, kgf, 1000 * h, 1, 100000 * Btu})
        AddQuantity("Surface Tension", {SurfaceTensionUnit_N_m, SurfaceTensionUnit_kg_s2, SurfaceTensionUnit_dyne_cm, SurfaceTensionUnit_g_s2, SurfaceTensionUnit_erg_cm2, SurfaceTensionUnit_erg_mm2, SurfaceTensionUnit_gf_cm, SurfaceTensionUnit_J_m2, SurfaceTensionUnit_lbf_in, SurfaceTensionUnit_poundal_in},
                    {1, 1, 0.001, 0.001, 0.001, 0.1, kgf / 10, 1, lbf / inch, lb * ft / inch})
        AddQuantity("Enthalpy", {EnthalpyUnit_kJ_kg, EnthalpyUnit_Btu_lb, EnthalpyUnit_cal_g, EnthalpyUnit_erg_g, EnthalpyUnit_ftlbf_lb, EnthalpyUnit_J_g, EnthalpyUnit_kcal_kg, EnthalpyUnit_kgfm_kg, EnthalpyUnit_MJ_kg, EnthalpyUnit_MJ_tonne},
                    {1000, Btu / lb, 1000 * cal, 0.0001, ft * lbf / lb, 1000, 1000 * cal, kgf, 1000000, 1000})
        AddQuantity("Entropy", {EntropyUnit_kJ_kgK, EntropyUnit_Btu_lbF, EntropyUnit_cal_gC, EntropyUnit_ftlbf_lbF, EntropyUnit_J_gC, EntropyUnit_kcal_kgC, EntropyUnit_kgfm_kgC},
                    {1000, Btu / lb / degF, 1000 * cal, ft * lbf / lb / degF, 1000, 1000 * cal, kgf})
        AddQuantity("Fouling Factor", {FoulingFactorUnit_m2K_W, FoulingFactorUnit_cm2K_W, FoulingFactorUnit_cm2sC_cal, FoulingFactorUnit_ft2hC_kcal, FoulingFactorUnit_ft2hC_pcu, FoulingFactorUnit_ft2hF_Btu, FoulingFactorUnit_ft2sF_Btu, FoulingFactorUnit_m2hC_kcal, FoulingFactorUnit_m2hC_kJ, FoulingFactorUnit_m2K_kW},
                    {1, 0.0001, 0.0001 / cal, ft ^ 2 * h / (1000 * cal), ft ^ 2 * h / (1.8 * Btu), ft ^ 2 * h * degF / Btu, ft ^ 2 * degF / Btu, h / (1000 * cal), h / 1000, 0.001})
        AddQuantity("Heat Transfer Coefficient", {HeatTransferCoefficientUnit_W_m2K, HeatTransferCoefficientUnit_Btu_ft2hF, HeatTransferCoefficientUnit_Btu_ft2sF, HeatTransferCoefficientUnit_cal_cm2sC, HeatTransferCoefficientUnit_kcal_ft2hC, HeatTransferCoefficientUnit_kcal_m2hC, HeatTransferCoefficientUnit_kJ_m2hC, HeatTransferCoefficientUnit_kW_m2K, HeatTransferCoefficientUnit_pcu_ft2hC, HeatTransferCoefficientUnit_W_cm2K},
                    {1, Btu / (ft ^ 2 * h * degF), Btu / (ft ^ 2 * degF), cal / 0.0001, 1000 * cal / (ft ^ 2 * h), 1000 * cal / h, 1000 / h, 1000, 1.8 * Btu / (ft ^ 2 * h), 10000})
        AddQuantity("Heat Capacity", {HeatCapacityUnit_kJ_kgK, HeatCapacityUnit_Btu_lbF, HeatCapacityUnit_cal_gC, HeatCapacityUnit_ftlbf_lbF, HeatCapacityUnit_KJ_gC, HeatCapacityUnit_kcal_kgC, HeatCapacityUnit_kgfm_kgC},
                    {1000, Btu / lb / degF, 1000 * cal, ft * lbf / lb / degF, 1000, 1000 * cal, kgf})
        AddQuantity("Thermal Conductivity", {ThermalConductivityUnit_kW_mK, ThermalConductivityUnit_Btuin_ft2hF, ThermalConductivityUnit_Btu_fthF, ThermalConductivityUnit_Btu_ftsF, ThermalConductivityUnit_cal_cmsC, ThermalConductivityUnit_kcal_mhC, ThermalConductivityUnit_kcal_msC, ThermalConductivityUnit_W_cmK, ThermalConductivityUnit_W_mK},
                    {1000, Btu * inch / (ft ^ 2 * h * degF), Btu / (ft * h * degF), Btu / (ft * degF), cal / 0.01, 1000 * cal / h, 1000 * cal, 100, 1})
        AddQuantity("Heat Flux", {HeatFluxUnit_W_m2, HeatFluxUnit_Btu_ft2h, HeatFluxUnit_Btu_ft2s, HeatFluxUnit_cal_cm2s, HeatFluxUnit_kcal_ft2h, HeatFluxUnit_kcal_m2h, HeatFluxUnit_kW_m2, HeatFluxUnit_pcu_ft2h, HeatFluxUnit_W_cm2},
                    {1, Btu / (ft ^ 2 * h), Btu / ft ^ 2, cal / 0.0001, 1000 * cal / (ft ^ 2 * h), 1000 * cal / h, 1000, 1.8 * Btu / (ft ^ 2 * h), 10000})
        AddQuantity("Mass Flux", {MassFluxUnit_kg_m2s, MassFluxUnit_g_cm2s, MassFluxUnit_kg_m2h, MassFluxUnit_lb_ft2h, MassFluxUnit_lb_ft2s, MassFluxUnit_tonne_m2h}, {1, 10, 1 / h, lb / (ft ^ 2 * h), lb / ft ^ 2, 1000 / h})

        ' The leading empty entry makes index 0 mean "no prefix". Multiplier turns it into a
        ' factor of 1.
        Dim Prefixes As Object() = {"", Unit_Pref_kilo, Unit_Pref_Mega, Unit_Pref_Gega, Unit_Pref_Centi, Unit_Pref_milli, Unit_Pref_micro, Unit_Pref_nano}
        FromPrefixComboBox.Items.AddRange(Prefixes)
        ToPrefixComboBox.Items.AddRange(Prefixes)
        FromPrefixComboBox.SelectedIndex = 0
        ToPrefixComboBox.SelectedIndex = 0
        DecimalComboBox.Text = "2"
        QuantityComboBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Clearing the unit lists sets their SelectedIndex to −1, which fires UpdateResult. That call
    ''' stops at its negative-index check and leaves the result empty.
    ''' </summary>
    Private Sub QuantityComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles QuantityComboBox.SelectedIndexChanged
        FromComboBox.Items.Clear()
        ToComboBox.Items.Clear()
        ' The lookup key is the selected item's text. Items come only from AddQuantity, so each
        ' matches a key.
        FromComboBox.Items.AddRange(UnitNames(QuantityComboBox.Text))
        ToComboBox.Items.AddRange(UnitNames(QuantityComboBox.Text))
        FromComboBox.SelectedIndex = 0
        ' Every quantity added in Load has at least four units, so index 1 always exists. The
        ' default shows the first unit converted into the second.
        ToComboBox.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Runs on every change of value, unit, prefix or number format. An empty or non-numeric value
    ''' leaves the result empty.
    ''' </summary>
    Private Sub UpdateResult(sender As Object, e As EventArgs) Handles ValueTextBox.TextChanged, FromComboBox.SelectedIndexChanged, ToComboBox.SelectedIndexChanged, FromPrefixComboBox.SelectedIndexChanged, ToPrefixComboBox.SelectedIndexChanged, MixedRadioButton.CheckedChanged, ScientificRadioButton.CheckedChanged, FixedRadioButton.CheckedChanged, DecimalComboBox.SelectedIndexChanged
        ' The result is blanked first, so an invalid entry never leaves a stale answer showing.
        ResultTextBox.Text = ""
        ' IsNumeric and the later CDbl both read the text in the current culture. VB's Or
        ' evaluates all three tests, each of which is harmless on its own.
        If Not IsNumeric(ValueTextBox.Text) Or FromComboBox.SelectedIndex < 0 Or ToComboBox.SelectedIndex < 0 Then Exit Sub

        Dim Quantity As String = QuantityComboBox.Text
        Dim i As Integer = FromComboBox.SelectedIndex
        Dim j As Integer = ToComboBox.SelectedIndex
        ' The From prefix is applied first, then the offset, then the size. Example: 5 with prefix
        ' k and unit Pag gives (5 × 1000 + 101325) × 1 = 106325 Pa. 10 lb gives (10 + 0) ×
        ' 0.45359237 ≈ 4.536 kg.
        Dim SIValue As Double = (CDbl(ValueTextBox.Text) * Multiplier(FromPrefixComboBox.Text) + UnitOffsets(Quantity)(i)) * UnitSizes(Quantity)(i)
        ' The inverse steps run in reverse order: divide by the To size, subtract its offset, then
        ' divide by the To prefix. Example: 106325 Pa to prefix k with kPaa gives (106325/1000 −
        ' 0) / 1 = 106.325. Continuing, 106325 Pa to prefix k with Paa gives 106325 / 1000 =
        ' 106.325.
        ResultTextBox.Text = FormatCNumber((SIValue / UnitSizes(Quantity)(j) - UnitOffsets(Quantity)(j)) / Multiplier(ToPrefixComboBox.Text))
    End Sub

    ' An empty prefix leaves the value as it is (Get_Pref_Unit_Multiplier gives 0 for it).
    Private Function Multiplier(ByVal Prefix As String) As Double
        ' Returning 1 keeps the value unchanged when no prefix is chosen. Both UpdateResult
        ' formulas multiply or divide by this factor.
        If Prefix = "" Then Return 1
        Return Get_Pref_Unit_Multiplier(Prefix)
    End Function

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
