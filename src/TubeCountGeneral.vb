''' <summary>
''' Holds the shared selection state for tube counting and fills form combo boxes from it. The
''' pitch, TEMA type and unit flags must be set before TubeOD_Pt or NumberOfPassesToUse is called,
''' because each method only reads these flags to decide which fixed option strings to add. DS_Count
''' and Np_Count carry the shell diameter and pass count into the lookup in TubeCounting1, and
''' Nt_Count receives its result. When SI units are selected, ConverShellDiameterFromSItoUS must run
''' before that lookup, so that DS_Count holds the inch value the table is keyed on.
''' </summary>
Module TubeCountGeneral

    'Tube layout equations from Standards of the Tubular Exchanger Manufacturers Association

    Public CountUsingSquarePitch, CountUsingTriangularPitch As Boolean

    ''' <summary>
    ''' Each flag selects a TEMA type; NumberOfPassesToUse tests them independently, so having more
    ''' than one true at once makes it append a pass list for each.
    ''' </summary>
    Public TEMA_S_Count, TEMA_P_Count, TEMA_U_Count, TEMA_L_Count, TEMA_M_Count As Boolean

    ''' <summary>
    ''' Np_Count is parsed from the pass combo by TableC1_NT; Nt_Count is the tube count it found,
    ''' and it keeps its last value between calls.
    ''' </summary>
    Public Np_Count, Nt_Count As Int32

    ''' <summary>
    ''' The unit flags are tested separately, so if both were true TubeOD_Pt would list inch and
    ''' millimetre sizes together.
    ''' </summary>
    Public USUnits_Count, SIUnits_Count As Boolean

    ''' <summary>
    ''' Shell inside diameter in inches, stored as text such as "8" or "13.25" and compared as a
    ''' string by the tube-count lookup.
    ''' </summary>
    Public DS_Count As String

    ''' <summary>
    ''' Rebuilds the combo's list of standard tube outside diameter and pitch pairs; no value is
    ''' ever assigned to the function, so it is called only for its effect on the combo.
    ''' </summary>
    Public Function TubeOD_Pt(ByVal Combo As ComboBox)
        'Function holds standard tube OD and tube pitch
        Combo.Text = ""
        ' Clearing first means repeated calls replace the list instead of extending it.
        Combo.Items.Clear()
        If USUnits_Count = True Then
            If CountUsingSquarePitch = True Then
                ' In each pair the gap left between neighbouring tubes is pitch minus OD, e.g. a
                ' 3/4 inch tube on a 1 inch pitch leaves 1/4 inch.
                Combo.Items.Add("OD =5/8 inch and Pt= 13/16 inch")
                Combo.Items.Add("OD =3/4 inch and Pt= 1 inch")
                Combo.Items.Add("OD = 1 inch and Pt= 1.25 inch")
                Combo.Items.Add("OD =1.25 inch and Pt= 25/16 inch")
            End If
            If CountUsingTriangularPitch = True Then
                ' The triangular list swaps the 5/8 inch size for a tighter 15/16 inch pitch on
                ' the 3/4 inch tube.
                Combo.Items.Add("OD =3/4 inch and Pt= 15/16 inch")
                Combo.Items.Add("OD =3/4 inch and Pt= 1 inch")
                Combo.Items.Add("OD = 1 inch and Pt= 1.25 inch")
                Combo.Items.Add("OD =1.25 inch and Pt= 25/16 inch")
            End If
        End If
        If SIUnits_Count = True Then
            If CountUsingSquarePitch = True Then
                ' The millimetre pairs are the inch pairs times 25.4, e.g. 13/16 inch = 0.8125 x
                ' 25.4 = 20.64 mm.
                Combo.Items.Add("OD =15.88 mm and Pt= 20.64 mm")
                Combo.Items.Add("OD = 19.05 mm and Pt= 25.4 mm")
                Combo.Items.Add("OD = 25.4 mm and Pt= 31.75 mm")
                Combo.Items.Add("OD =31.75 mm and Pt= 39.69 mm")
            End If
            If CountUsingTriangularPitch = True Then
                Combo.Items.Add("OD =19.05 mm and Pt= 23.81 mm")
                Combo.Items.Add("OD =19.05 mm and Pt= 25.4 mm")
                Combo.Items.Add("OD = 25.4 mm and Pt= 31.75 mm")
                Combo.Items.Add("OD =31.75 mm and Pt= 39.69 mm")
            End If
        End If
    End Function

    ''' <summary>
    ''' Appends the allowed tube-pass counts for the selected TEMA type; unlike TubeOD_Pt it does
    ''' not clear the combo, so calling it again, or with several type flags set, duplicates
    ''' entries.
    ''' </summary>
    Public Function NumberOfPassesToUse(ByVal Combo As ComboBox) As Int32
        ' The Double literal converts to 0, and th is never changed, so the function always
        ' returns 0; callers depend only on the items it adds.
        Dim th As Int32 = 0.0R
        If TEMA_P_Count = True Then
            Combo.Items.Add("1")
            Combo.Items.Add("2")
            Combo.Items.Add("4")
            Combo.Items.Add("6")
        End If
        If TEMA_S_Count = True Then
            Combo.Items.Add("1")
            Combo.Items.Add("2")
            Combo.Items.Add("4")
            Combo.Items.Add("6")
        End If
        ' The U type offers no single-pass entry, which agrees with TableC1_NT having no 1-pass
        ' rows for U.
        If TEMA_U_Count = True Then
            Combo.Items.Add("2")
            Combo.Items.Add("4")
            Combo.Items.Add("6")
        End If
        If TEMA_L_Count = True Then
            Combo.Items.Add("1")
            Combo.Items.Add("2")
            Combo.Items.Add("4")
            Combo.Items.Add("6")
        End If
        If TEMA_M_Count = True Then
            Combo.Items.Add("1")
            Combo.Items.Add("2")
            Combo.Items.Add("4")
            Combo.Items.Add("6")
        End If
        Return th
    End Function
    'Functions below convert SI shell ID values to equivalent US values
    'The conversion is done because the user input ShellID for the heat exchanger can either be in SI units or American units.
    'It does not matter as the ShellID is converted to a US unit which in turn is then used for the lookup table in the tube count
    Public Function ConverShellDiameterFromSItoUS(ByVal combo As Windows.Forms.ComboBox) As String
        ' The return value is always Nothing; the converted diameter is delivered only through
        ' DS_Count.
        Dim th As String = Nothing
        ' Matching is exact on the text, so "254" converts but "254.0" or " 254" does not;
        ' unmatched text leaves DS_Count with its previous value.
        If combo.Text = "203.2" Then
            DS_Count = CType(8, String)
        End If
        If combo.Text = "254" Then
            DS_Count = CType(10, String)
        End If
        If combo.Text = "304.8" Then
            DS_Count = CType(12, String)
        End If
        If combo.Text = "336.55" Then
            ' Each millimetre key is the inch size times 25.4, e.g. 13.25 x 25.4 = 336.55.
            DS_Count = CType(13.25, String)
        End If
        If combo.Text = "387.35" Then
            DS_Count = CType(15.25, String)
        End If
        If combo.Text = "438.15" Then
            DS_Count = CType(17.25, String)
        End If
        If combo.Text = "488.95" Then
            DS_Count = CType(19.25, String)
        End If
        If combo.Text = "539.75" Then
            DS_Count = CType(21.25, String)
        End If
        If combo.Text = "590.55" Then
            DS_Count = CType(23.25, String)
        End If
        If combo.Text = "635" Then
            ' Converting 25.0 to String yields "25", so whole sizes end up in the same plain form
            ' as the US combo text.
            DS_Count = CType(25.0, String)
        End If
        If combo.Text = "685.8" Then
            DS_Count = CType(27.0, String)
        End If
        If combo.Text = "736.6" Then
            DS_Count = CType(29.0, String)
        End If
        If combo.Text = "787.4" Then
            DS_Count = CType(31.0, String)
        End If
        If combo.Text = "838.2" Then
            DS_Count = CType(33.0, String)
        End If
        If combo.Text = "889" Then
            DS_Count = CType(35.0, String)
        End If
        If combo.Text = "939.8" Then
            DS_Count = CType(37.0, String)
        End If
        If combo.Text = "990.6" Then
            DS_Count = CType(39, String)
        End If
        If combo.Text = "1066.8" Then
            DS_Count = CType(42.0, String)
        End If
        If combo.Text = "1143" Then
            DS_Count = CType(45.0, String)
        End If
        If combo.Text = "1219.2" Then
            DS_Count = CType(48.0, String)
        End If
        If combo.Text = "1371.6" Then
            DS_Count = CType(54.0, String)
        End If
        If combo.Text = "1524" Then
            DS_Count = CType(60.0, String)
        End If
        If combo.Text = "1676.4" Then
            DS_Count = CType(66.0, String)
        End If
        If combo.Text = "1828.8" Then
            DS_Count = CType(72.0, String)
        End If
        If combo.Text = "1981.2" Then
            DS_Count = CType(78.0, String)
        End If
        If combo.Text = "2133.6" Then
            DS_Count = CType(84.0, String)
        End If
        If combo.Text = "2286" Then
            DS_Count = CType(90.0, String)
        End If
        If combo.Text = "2438.4" Then
            DS_Count = CType(96.0, String)
        End If
        If combo.Text = "2743.2" Then
            DS_Count = CType(108.0, String)
        End If
        If combo.Text = "3048" Then
            DS_Count = CType(120.0, String)
        End If
        Return th
    End Function
End Module
