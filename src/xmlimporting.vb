''' <summary>
''' Copies fluid properties from the xml_import form's text boxes onto the input screens, once for
''' the shell side and once for the tube side. Each function reads every property box as a Double,
''' then picks a target by global flags: SIUnit or USUnit for units, RatingMode for the rate form
''' versus Design1Steps, and the LCombo phase text for liquid or gas columns. Both functions expect
''' xml_import to hold numeric text before they are called, and each also stores the molecular
''' weight into a variable kept outside the function (S_MolWt or T_MolWt).
''' </summary>
Module xmlimporting
    ''' <summary>
    ''' Declared without an As clause, so it returns Object and, with no Return, gives back Nothing;
    ''' its effects are the form updates and the stored molecular weight.
    ''' </summary>
    Public Function Shell_LoadProperties()

        ' S_MolWt is not declared here, so the value outlives this call; the tube side does the
        ' same with T_MolWt.
        S_MolWt = xml_import.MolWt.Text
        ' Each Text is converted implicitly to Double; text that is not a number raises an
        ' exception here, before any target box has been changed.
        Dim S_Cp As Double = xml_import.Cp.Text

        Dim S_Hv As Double = xml_import.Hv.Text
        Dim S_VP As Double = xml_import.VP.Text
        Dim S_ViscL As Double = xml_import.ViscL.Text
        Dim S_GCp As Double = xml_import.GCp.Text

        Dim S_DenL As Double = xml_import.DenL.Text
        Dim S_ViscV As Double = xml_import.ViscV.Text
        Dim S_K As Double = xml_import.K.Text
        Dim S_Kv As Double = xml_import.Kv.Text

        Dim S_Ac As Double = xml_import.Ac.Text
        Dim S_Kc As Double = xml_import.Kc.Text
        Dim S_Bp As Double = xml_import.Bp.Text
        Dim S_Mp As Double = xml_import.Mp.Text

        Dim S_Pc As Double = xml_import.Pc.Text
        Dim S_Tc As Double = xml_import.Tc.Text
        Dim S_Vc As Double = xml_import.Vc.Text
        Dim S_ST As Double = xml_import.ST.Text

        Dim S_MolWtValue As Double = xml_import.MolWt.Text

        ' The SI branch scales values: Cp and K are multiplied by 1000, viscosity by 0.001, and
        ' density is copied unchanged. For example, Cp "4.18" becomes 4180 and ViscL "0.89"
        ' becomes 0.00089, converted back to text on assignment.
        If SIUnit = True Then
            If RatingMode = False Then
                ' The phase text must equal "Liquid" or "Gas" exactly; any other text leaves every
                ' target box untouched.
                If xml_import.LCombo.Text = "Liquid" Then
                    Design1Steps.S_CpText.Text = S_Cp * 1000
                    Design1Steps.S_KText.Text = S_K * 1000

                    Design1Steps.S_ViscText.Text = S_ViscL * 0.001
                    Design1Steps.S_DensityText.Text = S_DenL
                End If
                ' The gas branch takes GCp, Kv and ViscV instead of the liquid columns and sets no
                ' density, so the density box keeps whatever it held before.
                If xml_import.LCombo.Text = "Gas" Then
                    Design1Steps.S_CpText.Text = S_GCp * 1000
                    Design1Steps.S_KText.Text = S_Kv * 1000
                    Design1Steps.S_ViscText.Text = S_ViscV * 0.001
                End If
            End If

            ' In rating mode the shell side fills the H-prefixed boxes of rate instead of
            ' Design1Steps.
            If RatingMode = True Then
                If xml_import.LCombo.Text = "Liquid" Then
                    rate.HSpecifHCapacityTextbox.Text = S_Cp * 1000
                    rate.HThermalConductivityTextbox.Text = S_K * 1000
                    rate.HViscocityTextbox.Text = S_ViscL * 0.001
                    rate.HDensityTextbox.Text = S_DenL

                End If
                If xml_import.LCombo.Text = "Gas" Then
                    rate.HSpecifHCapacityTextbox.Text = S_GCp * 1000
                    rate.HThermalConductivityTextbox.Text = S_Kv * 1000
                    rate.HViscocityTextbox.Text = S_ViscV * 0.001

                End If
            End If
        End If


        ' This is a separate If, not ElseIf: if both SIUnit and USUnit are True, this block runs
        ' after the SI one and its unscaled values overwrite the scaled ones; if neither is True,
        ' nothing is written.
        If USUnit = True Then
            If RatingMode = False Then
                If xml_import.LCombo.Text = "Liquid" Then
                    ' US units go across unscaled, so Cp "4.18" stays 4.18.
                    Design1Steps.S_CpText.Text = S_Cp
                    Design1Steps.S_KText.Text = S_K

                    Design1Steps.S_ViscText.Text = S_ViscL
                    Design1Steps.S_DensityText.Text = S_DenL

                End If
                If xml_import.LCombo.Text = "Gas" Then
                    Design1Steps.S_CpText.Text = S_GCp
                    Design1Steps.S_KText.Text = S_Kv
                    Design1Steps.S_ViscText.Text = S_ViscV
                End If

            End If

            If RatingMode = True Then
                If xml_import.LCombo.Text = "Liquid" Then
                    rate.HSpecifHCapacityTextbox.Text = S_Cp
                    rate.HThermalConductivityTextbox.Text = S_K
                    rate.HViscocityTextbox.Text = S_ViscL
                    rate.HDensityTextbox.Text = S_DenL

                End If
                If xml_import.LCombo.Text = "Gas" Then
                    rate.HSpecifHCapacityTextbox.Text = S_GCp
                    rate.HThermalConductivityTextbox.Text = S_Kv
                    rate.HViscocityTextbox.Text = S_ViscV

                End If
            End If
        End If

    End Function



    ''' <summary>
    ''' Tube-side twin of Shell_LoadProperties with the same reads, scaling and branch order, but it
    ''' writes the T_ boxes of Design1Steps and the C-prefixed boxes of rate.
    ''' </summary>
    Public Function Tube_LoadProperties()

        Dim T_Cp As Double = xml_import.Cp.Text
        Dim T_Hv As Double = xml_import.Hv.Text
        Dim T_VP As Double = xml_import.VP.Text
        Dim T_ViscL As Double = xml_import.ViscL.Text
        Dim T_GCp As Double = xml_import.GCp.Text

        Dim T_DenL As Double = xml_import.DenL.Text
        Dim T_ViscV As Double = xml_import.ViscV.Text
        Dim T_K As Double = xml_import.K.Text
        Dim T_Kv As Double = xml_import.Kv.Text

        Dim T_Ac As Double = xml_import.Ac.Text
        Dim T_Kc As Double = xml_import.Kc.Text
        Dim T_Bp As Double = xml_import.Bp.Text
        Dim T_Mp As Double = xml_import.Mp.Text

        Dim T_Pc As Double = xml_import.Pc.Text
        Dim T_Tc As Double = xml_import.Tc.Text
        Dim T_Vc As Double = xml_import.Vc.Text
        Dim T_ST As Double = xml_import.ST.Text

        ' This local S_MolWt exists only inside this function and does not change the shell-side
        ' S_MolWt written by Shell_LoadProperties.
        Dim S_MolWt As Double = xml_import.MolWt.Text
        ' T_MolWt is declared outside this function, so the tube molecular weight stays available
        ' after the call.
        T_MolWt = xml_import.MolWt.Text

        If SIUnit = True Then
            If RatingMode = False Then
                If xml_import.LCombo.Text = "Liquid" Then
                    Design1Steps.T_CpText.Text = T_Cp * 1000
                    Design1Steps.T_KText.Text = T_K * 1000

                    Design1Steps.T_ViscText.Text = T_ViscL * 0.001
                    Design1Steps.T_DensityText.Text = T_DenL
                End If
                If xml_import.LCombo.Text = "Gas" Then
                    Design1Steps.T_CpText.Text = T_GCp * 1000
                    Design1Steps.T_KText.Text = T_Kv * 1000
                    Design1Steps.T_ViscText.Text = T_ViscV * 0.001
                End If
            End If

            ' In rating mode the tube side fills the C-prefixed boxes of rate.
            If RatingMode = True Then
                If xml_import.LCombo.Text = "Liquid" Then
                    rate.CSpecifHCapacityTextbox.Text = T_Cp * 1000
                    rate.CThermalConductivityTextbox.Text = T_K * 1000
                    rate.CViscocityTextbox.Text = T_ViscL * 0.001
                    rate.CDensityTextbox.Text = T_DenL

                End If
                ' As on the shell side, gas sets no density and leaves CDensityTextbox unchanged.
                If xml_import.LCombo.Text = "Gas" Then
                    rate.CSpecifHCapacityTextbox.Text = T_GCp * 1000
                    rate.CThermalConductivityTextbox.Text = T_Kv * 1000
                    rate.CViscocityTextbox.Text = T_ViscV * 0.001
                End If
            End If
        End If

        ' This block follows the SI block, so when both unit flags are True these unscaled values
        ' are the ones left in the boxes.
        If USUnit = True Then
            If RatingMode = False Then
                If xml_import.LCombo.Text = "Liquid" Then
                    Design1Steps.T_CpText.Text = T_Cp
                    Design1Steps.T_KText.Text = T_K

                    Design1Steps.T_ViscText.Text = T_ViscL
                    Design1Steps.T_DensityText.Text = T_DenL

                End If
                If xml_import.LCombo.Text = "Gas" Then
                    Design1Steps.T_CpText.Text = T_GCp
                    Design1Steps.T_KText.Text = T_Kv
                    Design1Steps.T_ViscText.Text = T_ViscV
                End If

            End If

            If RatingMode = True Then
                If xml_import.LCombo.Text = "Liquid" Then
                    rate.CSpecifHCapacityTextbox.Text = T_Cp
                    rate.CThermalConductivityTextbox.Text = T_K
                    rate.CViscocityTextbox.Text = T_ViscL
                    rate.CDensityTextbox.Text = T_DenL

                End If

                If xml_import.LCombo.Text = "Gas" Then
                    rate.CSpecifHCapacityTextbox.Text = T_GCp
                    rate.CThermalConductivityTextbox.Text = T_Kv
                    rate.CViscocityTextbox.Text = T_ViscV
                End If
            End If
        End If

    End Function
End Module
