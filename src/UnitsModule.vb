Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

''' <summary>
''' Shared helpers for formatting results, scaling by SI prefixes and encrypting strings, plus the
''' unit label strings. Module members are reachable from anywhere in the project without
''' qualification.
''' </summary>
Module UnitsModule


#Region "Functions & subroutines"

   ''' <summary>
   ''' Builds the display text for a converted value from the notation chosen on the UnitConverter
   ''' form. The three radio-button checks run in sequence, and a later match overwrites an earlier
   ''' one. If none is checked, the untyped result is never set and the function returns Nothing.
   ''' </summary>
   Public Function FormatCNumber(ByVal Nr)


      ' Any runtime error, such as a non-numeric Nr or non-numeric decimal text, skips only the
      ' failing statement. The function then returns whatever result was set before, possibly
      ' Nothing.
      On Error Resume Next
      ' In mixed mode the value is split at 1, so negatives and zero also go to scientific. For
      ' example, 0.0123 gives "1.23E-02" and 1234.5 gives "1234.5000".
      If UnitConverter.MixedRadioButton.Checked = True Then
         If Nr < 1 Then
            FormatCNumber = Format(Nr, "Scientific")
         Else
            ' Gives four decimals. The three zero TriState arguments turn off the forced leading
            ' zero, parentheses for negatives and digit grouping.
            FormatCNumber = FormatNumber(Nr, 4, 0, 0, 0)
         End If
      End If

      If UnitConverter.ScientificRadioButton.Checked = True Then FormatCNumber = Format(Nr, "Scientific")
      ' The decimal count is taken straight from the combo box text. Text that is not a whole
      ' number raises an error, which On Error swallows.
      If UnitConverter.FixedRadioButton.Checked = True Then FormatCNumber = FormatNumber(Nr, UnitConverter.DecimalComboBox.Text, 0, 0, 0)
      Return FormatCNumber

   End Function

   ''' <summary>
   ''' Maps a one-letter SI prefix to its power of ten. The letters match the Unit_Pref_* fields
   ''' declared further down.
   ''' </summary>
   Public Function Get_Pref_Unit_Multiplier(ByVal PrefUnit As String) As Double

      ' Any prefix not listed, including an empty string, keeps this 0. A caller multiplying by
      ' the result then gets zero rather than an error.
      Get_Pref_Unit_Multiplier = 0

      ' The comparisons are case-sensitive, so "m" gives 0.001 while "M" gives 1000000. Only one
      ' branch can match, so the order of the If lines does not change the result.
      If PrefUnit = "k" Then Get_Pref_Unit_Multiplier = 1000
      If PrefUnit = "M" Then Get_Pref_Unit_Multiplier = 1000000.0
      If PrefUnit = "G" Then Get_Pref_Unit_Multiplier = 1000000000.0
      If PrefUnit = "c" Then Get_Pref_Unit_Multiplier = 0.01
      If PrefUnit = "m" Then Get_Pref_Unit_Multiplier = 0.001
      If PrefUnit = "u" Then Get_Pref_Unit_Multiplier = 0.000001
      If PrefUnit = "n" Then Get_Pref_Unit_Multiplier = 0.000000001

      Return Get_Pref_Unit_Multiplier

   End Function

   ''' <summary>
   ''' Encrypts text with Rijndael in CBC mode and returns the ciphertext as Base64. Dec only
   ''' reverses this output if its six Key values are identical to these.
   ''' </summary>
   Public Function Enc(ByVal plainText As String) _
        As String

      ' Change these keys
      Dim Key1 As String = "PASSWORD_PLACEHOLDER"
      Dim Key2 As String = "SALT_PLACEHOLDER"
      Dim Key3 As String = "SHA1" ' "MD5" or "SHA1"
      ' The hash name and iteration count are passed to PasswordDeriveBytes. Changing either
      ' yields a different key and makes earlier ciphertext undecryptable.
      Dim Key4 As Integer = 2 ' 1, 2 or 3
      ' The ASCII bytes of this string are used directly as the IV. CreateEncryptor needs exactly
      ' 16 bytes to match RijndaelManaged's default 128-bit block.
      Dim Key5 As String = "IV_PLACEHOLDER16" ' Change this to your key
      Dim Key6 As Integer = 256 ' 128, 192 or 256 bit

      ' Convert key, vector strings to byte array
      Dim IV() As Byte = System.Text.Encoding.ASCII.GetBytes(Key5)
      ' These are the salt bytes for key derivation. Dec must rebuild them from the same string.
      Dim SM() As Byte = System.Text.Encoding.ASCII.GetBytes(Key2)

      ' Convert plain text to byte array
      Dim plainTextBytes() As Byte = _
          System.Text.Encoding.UTF8.GetBytes(plainText)

      ' Setup encryption algorithm
      Dim pdb As New PasswordDeriveBytes(Key1, SM, Key3, Key4)
      ' 256 \ 8 is 32, so PasswordDeriveBytes yields 32 bytes and RijndaelManaged runs with a
      ' 256-bit key.
      Dim keyBytes() As Byte = pdb.GetBytes(Key6 \ 8)
      Dim symmetricKey As New RijndaelManaged
      ' CBC with the default PKCS7 padding rounds the output up to the next multiple of 16 bytes.
      ' For example, 5 plaintext bytes become 16 and 16 become 32, whose Base64 form is 44
      ' characters.
      symmetricKey.Mode = CipherMode.CBC
      Dim encryptor As ICryptoTransform = _
          symmetricKey.CreateEncryptor(keyBytes, IV)
      Dim memoryStream As New MemoryStream()
      Dim cryptoStream As New CryptoStream(memoryStream, _
          encryptor, CryptoStreamMode.Write)
      cryptoStream.Write(plainTextBytes, 0, plainTextBytes.Length)
      ' This pads and writes the last block into the memory stream. Without it, the ciphertext
      ' read below would be missing its final block.
      cryptoStream.FlushFinalBlock()

      ' Create encrypted string
      Dim cipherTextBytes() As Byte = memoryStream.ToArray
      memoryStream.Close()
      cryptoStream.Close()
      Dim cipherText As String = _
          Convert.ToBase64String(cipherTextBytes)

      Return cipherText

   End Function

   ''' <summary>
   ''' Reverses Enc by deriving the same key and IV from matching constants and decrypting the
   ''' Base64 input. Input that is not valid Base64, or not produced with these values, throws and
   ''' is not caught here.
   ''' </summary>
   Public Function Dec(ByVal cipherText As String) _
        As String

      ' Change these keys
      Dim Key1 As String = "PASSWORD_PLACEHOLDER"
      Dim Key2 As String = "SALT_PLACEHOLDER"
      Dim Key3 As String = "SHA1" ' "MD5" or "SHA1"
      Dim Key4 As Integer = 2 ' 1, 2 or 3
      Dim Key5 As String = "IV_PLACEHOLDER16" ' Change this to your key
      Dim Key6 As Integer = 256 ' 128, 192 or 256 bit

      ' Convert key, vector strings to byte array
      Dim IV() As Byte = System.Text.Encoding.ASCII.GetBytes(Key5)
      Dim SM() As Byte = System.Text.Encoding.ASCII.GetBytes(Key2)

      ' Convert cipher text to byte array
      Dim cipherTextBytes() As Byte = Convert.FromBase64String(cipherText)

      ' Setup decryption algorithm
      Dim pdb As New PasswordDeriveBytes(Key1, SM, Key3, Key4)
      Dim keyBytes() As Byte = pdb.GetBytes(Key6 \ 8)
      Dim symmetricKey As New RijndaelManaged
      symmetricKey.Mode = CipherMode.CBC
      Dim decryptor As ICryptoTransform = _
          symmetricKey.CreateDecryptor(keyBytes, IV)
      ' The cipher bytes are wrapped in a readable stream so the CryptoStream can decrypt them as
      ' it reads.
      Dim memoryStream As New MemoryStream(cipherTextBytes)
      Dim cryptoStream As New CryptoStream(memoryStream, _
          decryptor, CryptoStreamMode.Read)
      ' The buffer is sized to the ciphertext length because removing padding means the plaintext
      ' is never longer. A 32-byte ciphertext, for example, yields at most 32 plaintext bytes.
      Dim plainTextBytes((cipherTextBytes.Length - 1)) As Byte
      ' Only the count returned by Read is later decoded, so the unused zero bytes at the end of
      ' the buffer are dropped.
      Dim decryptedByteCount As Integer = _
          cryptoStream.Read(plainTextBytes, 0, _
          plainTextBytes.Length)
      memoryStream.Close()
      cryptoStream.Close()

      ' Create decrypted string
      Dim plainText As String = _
          System.Text.Encoding.UTF8.GetString(plainTextBytes, 0, _
          decryptedByteCount)

      Return plainText

   End Function

#End Region


#Region "Unit labels"

   ''' <summary>
   ''' Module-level label strings used when displaying units. They are public and writable, so any
   ''' code in the project can change the shown text.
   ''' </summary>
   Public Mass_Unit_kg As String = "kg"
   Public Mass_Unit_g As String = "g"
   Public Mass_Unit_mg As String = "mg"
   Public Mass_Unit_lb As String = "lb"
   Public Mass_Unit_ton As String = "ton"

   Public Length_Unit_m As String = "m"
   Public Length_Unit_cm As String = "cm"
   Public Length_Unit_mm As String = "mm"
   Public Length_Unit_ft As String = "ft"
   Public Length_Unit_in As String = "in"
   Public Length_Unit_mile As String = "mile"
   Public Length_Unit_km As String = "km"

   Public Time_Unit_s As String = "s"
   Public Time_Unit_min As String = "min"
   Public Time_Unit_h As String = "h"
   Public Time_Unit_d As String = "d"

   ''' <summary>
   ''' These prefix letters are the same strings that Get_Pref_Unit_Multiplier compares against.
   ''' </summary>
   Public Unit_Pref_kilo As String = "k"
   Public Unit_Pref_Mega As String = "M"
   Public Unit_Pref_Gega As String = "G"
   Public Unit_Pref_Centi As String = "c"
   Public Unit_Pref_milli As String = "m"
   Public Unit_Pref_micro As String = "u"
   Public Unit_Pref_nano As String = "n"

   ''' <summary>
   ''' A trailing "a" or "g" keeps absolute and gauge labels apart, as in "kPaa" and "kPag".
   ''' </summary>
   Public Pressure_Unit_kPaa As String = "kPaa"
   Public PressureUnit_kPag As String = "kPag"
   Public PressureUnit_Paa As String = "Paa"
   Public PressureUnit_MPaa As String = "MPaa"
   Public PressureUnit_atm As String = "atm"
   Public PressureUnit_Pag As String = "Pag"
   Public PressureUnit_bara As String = "bara"
   Public PressureUnit_barg As String = "barg"
   Public PressureUnit_psia As String = "psia"
   Public PressureUnit_psig As String = "psig"


   Public MassFlow_Unit_kg_h As String = "kg/h"
   Public MassFlowUnit_kg_s As String = "kg/s"
   Public MassFlowUnit_kg_min As String = "kg/min"
   Public MassFlowUnit_kg_d As String = "kg/d"
   Public MassFlowUnit_t_d As String = "t/d"
   Public MassFlowUnit_t_h As String = "t/h"
   Public MassFlowUnit_lb_h As String = "lb/h"
   Public MassFlowUnit_lb_s As String = "lb/s"
   Public MassFlowUnit_lb_d As String = "lb/d"

   ''' <summary>
   ''' A leading apostrophe stands in for the degree sign in each temperature label.
   ''' </summary>
   Public TempUnit_K As String = "'K"
   Public TempUnit_C As String = "'C"
   Public TempUnit_F As String = "'F"
   Public TempUnit_R As String = "'R"

   ''' <summary>
   ''' These labels read "m3/..." and "ft3/..." although the field names differ.
   ''' </summary>
   Public VolFlowUnit_Nm3_min As String = "m3/min"
   Public VolFlowUnit_Nm3_s As String = "m3/s"
   Public VolFlowUnit_Nm3_h As String = "m3/h"
   Public VolFlowUnit_Nm3_d As String = "m3/d"
   Public VolFlowUnit_scfm As String = "ft3/min"
   Public VolFlowUnit_mmscfd As String = "mmscfd"
   Public VolFlowUnit_scfs As String = "ft3/s"
   Public VolFlowUnit_scfd As String = "ft3/d"
   Public VolFlowUnit_L_m As String = "L/min"
   Public VolFlowUnit_USGPM As String = "USGPM"

   Public ViscosityUnit_Pas As String = "Pa.s"
   Public ViscosityUnit_cP As String = "cP"
   Public ViscosityUnit_kg_ms As String = "kg/m.s"
   Public ViscosityUnit_kg_mh As String = "kg/m.h"
   Public ViscosityUnit_lb_fts As String = "lb/ft.s"
   Public ViscosityUnit_lb_fth As String = "lb/ft.h"

   Public DensityUnit_kg_m3 As String = "kg/m3"
   Public DensityUnit_g_cm3 As String = "g/cm3"
   Public DensityUnit_oz_in3 As String = "oz/in3"
   Public DensityUnit_oz_gal_imp As String = "oz/gal (imperial)"
   Public DensityUnit_oz_gal_US As String = "oz/gal (US)"
   Public DensityUnit_lb_ft3 As String = "lb/ft3"
   Public DensityUnit_lb_in3 As String = "lb/in3"
   Public DensityUnit_lb_yd3 As String = "lb/yd3"
   Public DensityUnit_lb_gal_imp As String = "lb/gal (imperial)"
   Public DensityUnit_lb_gal_US As String = "lb/gal (US)"
   Public DensityUnit_ton_yd3 As String = "ton/yd3"

   Public VelocityUnit_m_s As String = "m/s"
   Public VelocityUnit_km_h As String = "km/h"
   Public VelocityUnit_ft_min As String = "ft/min"
   Public VelocityUnit_ft_s As String = "ft/s"
   Public VelocityUnit_yards_min As String = "yards/min"
   Public VelocityUnit_mph As String = "mph"
   Public VelocityUnit_knots As String = "knots"

   Public AreaUnit_m2 As String = "m2"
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

   Public PowerUnit_kW As String = "kW"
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

   Public VolumeUnit_m3 As String = "m3"
   Public VolumeUnit_barrel_oil As String = "barrel (oil)"
   Public VolumeUnit_cm3 As String = "cm3"
   Public VolumeUnit_ml As String = "ml"
   Public VolumeUnit_dm3 As String = "dm3"
   Public VolumeUnit_L As String = "L"
   Public VolumeUnit_ft3 As String = "ft3"
   Public VolumeUnit_Gallon_UK As String = "Gallon (UK)"
   Public VolumeUnit_Gallon_US As String = "Gallon (US)"
   Public VolumeUnit_in3 As String = "in3"
   Public VolumeUnit_mm3 As String = "mm3"
   Public VolumeUnit_yd3 As String = "yd3"

   Public EnergyUnit_kJ As String = "kJ"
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
   Public EnergyUnit_Nm As String = "N.m"
   Public EnergyUnit_therm As String = "therm"

   Public SurfaceTensionUnit_N_m As String = "N/m"
   Public SurfaceTensionUnit_kg_s2 As String = "kg/s2"
   Public SurfaceTensionUnit_dyne_cm As String = "dyne/cm"
   Public SurfaceTensionUnit_g_s2 As String = "g/s2"
   Public SurfaceTensionUnit_erg_cm2 As String = "erg/cm2"
   Public SurfaceTensionUnit_erg_mm2 As String = "erg/mm2"
   Public SurfaceTensionUnit_gf_cm As String = "gf/cm"
   Public SurfaceTensionUnit_J_m2 As String = "J/m2"
   Public SurfaceTensionUnit_lbf_in As String = "lbf/in"
   Public SurfaceTensionUnit_poundal_in As String = "poundal/in"

   Public EnthalpyUnit_kJ_kg As String = "kJ/kg"
   Public EnthalpyUnit_Btu_lb As String = "Btu/lb"
   Public EnthalpyUnit_cal_g As String = "cal/g"
   Public EnthalpyUnit_erg_g As String = "erg/g"
   Public EnthalpyUnit_ftlbf_lb As String = "ft.lbf/lb"
   Public EnthalpyUnit_J_g As String = "J/g"
   Public EnthalpyUnit_kcal_kg As String = "kcal/kg"
   Public EnthalpyUnit_kgfm_kg As String = "kgf.m/kg"
   Public EnthalpyUnit_MJ_kg As String = "MJ/kg"
   Public EnthalpyUnit_MJ_tonne As String = "MJ/tonne"

   Public EntropyUnit_kJ_kgK As String = "kJ/kg.K"
   Public EntropyUnit_Btu_lbF As String = "Btu/lb.F"
   Public EntropyUnit_cal_gC As String = "cal/g.C"
   Public EntropyUnit_ftlbf_lbF As String = "ft.lbf/lb.F"
   Public EntropyUnit_J_gC As String = "J/g.C"
   Public EntropyUnit_kcal_kgC As String = "kcal/kg.C"
   Public EntropyUnit_kgfm_kgC As String = "kgf.m/kg.C"

   Public FoulingFactorUnit_m2K_W As String = "m2.K/W"
   Public FoulingFactorUnit_cm2K_W As String = "cm2.K/W"
   Public FoulingFactorUnit_cm2sC_cal As String = "cm2.s.C/cal"
   Public FoulingFactorUnit_ft2hC_kcal As String = "ft2.h.C/kcal"
   Public FoulingFactorUnit_ft2hC_pcu As String = "ft2.h.C/pcu"
   Public FoulingFactorUnit_ft2hF_Btu As String = "ft2.h.F/Btu"
   Public FoulingFactorUnit_ft2sF_Btu As String = "ft2.s.F/Btu"
   Public FoulingFactorUnit_m2hC_kcal As String = "m2.h.C/kcal"
   Public FoulingFactorUnit_m2hC_kJ As String = "m2.h.C/kJ"
   Public FoulingFactorUnit_m2K_kW As String = "m2.K/kW"

   ''' <summary>
   ''' Unlike the other labels, these fields are declared without As String.
   ''' </summary>
   Public HeatTransferCoefficientUnit_W_m2K = "W/m2.K"
   Public HeatTransferCoefficientUnit_Btu_ft2hF = "Btu/ft2.h.F"
   Public HeatTransferCoefficientUnit_Btu_ft2sF = "Btu/ft2.s.F"
   Public HeatTransferCoefficientUnit_cal_cm2sC = "cal/cm2.s.C"
   Public HeatTransferCoefficientUnit_kcal_ft2hC = "kcal/ft2.h.C"
   Public HeatTransferCoefficientUnit_kcal_m2hC = "kcal/m2.h.C"
   Public HeatTransferCoefficientUnit_kJ_m2hC = "kJ/m2.h.C"
   Public HeatTransferCoefficientUnit_kW_m2K = "kW/m2.K"
   Public HeatTransferCoefficientUnit_pcu_ft2hC = "pcu/ft2.h.C"
   Public HeatTransferCoefficientUnit_W_cm2K = "W/cm2.K"

   ''' <summary>
   ''' These labels are the same strings as the entropy labels above.
   ''' </summary>
   Public HeatCapacityUnit_kJ_kgK As String = "kJ/kg.K"
   Public HeatCapacityUnit_Btu_lbF As String = "Btu/lb.F"
   Public HeatCapacityUnit_cal_gC As String = "cal/g.C"
   Public HeatCapacityUnit_ftlbf_lbF As String = "ft.lbf/lb.F"
   Public HeatCapacityUnit_KJ_gC As String = "J/g.C"
   Public HeatCapacityUnit_kcal_kgC As String = "kcal/kg.C"
   Public HeatCapacityUnit_kgfm_kgC As String = "kgf.m/kg.C"

   Public ThermalConductivityUnit_kW_mK As String = "kW/m.K"
   Public ThermalConductivityUnit_Btuin_ft2hF As String = "Btu.in/ft2.h.F"
   Public ThermalConductivityUnit_Btu_fthF As String = "Btu/ft.h.F"
   Public ThermalConductivityUnit_Btu_ftsF As String = "Btu/ft.s.F"
   Public ThermalConductivityUnit_cal_cmsC As String = "cal/cm.s.C"
   Public ThermalConductivityUnit_kcal_mhC As String = "kcal/m.h.C"
   Public ThermalConductivityUnit_kcal_msC As String = "kcal/m.s.C"
   Public ThermalConductivityUnit_W_cmK As String = "W/cm.K"
   Public ThermalConductivityUnit_W_mK As String = "W/m.K"


   Public HeatFluxUnit_W_m2 As String = "W/m2"
   Public HeatFluxUnit_Btu_ft2h As String = "Btu/ft2.h"
   Public HeatFluxUnit_Btu_ft2s As String = "Btu/ft2.s"
   Public HeatFluxUnit_cal_cm2s As String = "cal/cm2.s"
   Public HeatFluxUnit_kcal_ft2h As String = "kcal/ft2.h"
   Public HeatFluxUnit_kcal_m2h As String = "kcal/m2.h"
   Public HeatFluxUnit_kW_m2 As String = "kW/m2"
   Public HeatFluxUnit_pcu_ft2h As String = "pcu/ft2.h"
   Public HeatFluxUnit_W_cm2 As String = "W/cm2"


   Public MassFluxUnit_kg_m2s As String = "kg/m2.s"
   Public MassFluxUnit_g_cm2s As String = "g/cm2.s"
   Public MassFluxUnit_kg_m2h As String = "kg/m2.h"
   Public MassFluxUnit_lb_ft2h As String = "lb/ft2.h"
   Public MassFluxUnit_lb_ft2s As String = "lb/ft2.s"
   Public MassFluxUnit_tonne_m2h As String = "tonne/m2.h"


#End Region

End Module
