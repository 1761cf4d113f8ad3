' Reads a property XML file and copies its values into controls on the xml_import form, instead of
' returning them. The single method loads the file and takes the first Properties element. It then
' walks that element's direct children: each Property child adds one entry per recognised field to
' the Items of a matching list control, and each Units child sets unit label texts. The liquid
' density unit also sets the SI/US option buttons. The lists line up by index only when every
' Property carries every field, and nothing here clears them, so a second import appends to the
' first.
Imports System.Xml
Public Class xml_importer
    Public Class importing_xml
        ''' <summary>
        ''' Takes a file path and returns x, which is never reassigned, so callers see the outcome
        ''' only through the form's controls.
        ''' </summary>
        Public Function Myxml_import(ByVal mypath As String)
            ' Under this handler a failing statement is skipped and execution continues, so a
            ' missing file, malformed XML or absent element does not raise an exception to the
            ' caller.
            On Error Resume Next
            Dim x As Object = ""
            Dim doc As New XmlDocument()
            ' With no resolver, Load does not fetch external DTDs or entities referenced by the
            ' file.
            doc.XmlResolver = Nothing
            Dim node As XmlNode
            Dim VarNode As String = ""

            doc.Load(mypath)
            ' Searches the whole document, not just the root, and keeps only the first Properties
            ' element, so any later ones are ignored.
            node = doc.GetElementsByTagName("Properties").Item(0)

            Dim validation As Boolean
            ' Any real element has a non-empty name, so this test is True for a found Properties
            ' node; a failed lookup leaves node without a usable Name.
            If node.Name = Nothing Then
                validation = False
            Else
                validation = True
            End If
            ' Shows a critical message box and returns before any control is touched.
            If validation = False Then
                MsgBox("Invalid Property File!," & vbCrLf & "Please make sure that you generate this file using GarreTor Physical Properties database", MsgBoxStyle.Critical)
                Return x
            End If
            ' Re-states the handler already in force, so from here each failing statement is
            ' skipped and the loop goes on with the next child instead of abandoning the import.
            On Error Resume Next

            'NB: this part of code below will be used to intialize forms control e.g Checkboxes,options etc

            For Each childnode As XmlNode In node.ChildNodes
                ' Only direct children named Property or Units are read, and any other child is
                ' ignored. Names are compared case-sensitively, so "property" would not match.
                If childnode.Name = "Property" Then
                    For Each grand_childnode As XmlNode In childnode.ChildNodes
                        ' The checks are independent Ifs, so each matching grandchild adds its
                        ' InnerText, which joins all descendant text, as one item. For example,
                        ' two Property elements that each hold Component and Molecular_Weight give
                        ' two items in Listb and two in MolWt, in file order, while a Property
                        ' lacking Molecular_Weight shifts every later MolWt entry one index ahead
                        ' of its component.
                        If grand_childnode.Name = "Component" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.Listb.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Molecular_Weight" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.MolWt.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Liquid_Density" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.DenL.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Heat_Capacity" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.Cp.Items.Add(VarNode)
                        End If

                        If grand_childnode.Name = "Liquid_Viscosity" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.ViscL.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Liquid_Thermal_Conductivity" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.K.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Vapour_Viscosity" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.ViscV.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Surface_Tension" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.ST.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Ideal_Gas_Heat_Capacity" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.GCp.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Vapour_Thermal_Conductivity" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.Kv.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Heat_of_Vaporization" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.Hv.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Critical_Pressure" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.Pc.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Critical_Temperature" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.Tc.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Critical_Volume" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.Vc.Items.Add(VarNode)
                        End If
                        ' The name is matched exactly as spelled here, so a file must use this
                        ' spelling for the value to load.
                        If grand_childnode.Name = "Compresibility_Factor" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.Kc.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Acentric_Factor" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.Ac.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Boiling_Point" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.Bp.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Melting_Point" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.Mp.Items.Add(VarNode)
                        End If
                        If grand_childnode.Name = "Vapour_Pressure" Then
                            VarNode = grand_childnode.InnerText
                            xml_import.VP.Items.Add(VarNode)
                        End If
                    Next
                Else
                    ' Unlike Property values, which append, each Units value replaces a label's
                    ' Text, so with several Units elements the last one seen wins.
                    If childnode.Name = "Units" Then
                        For Each grand_childnode As XmlNode In childnode.ChildNodes

                            If grand_childnode.Name = "Liquid_Density" Then
                                VarNode = grand_childnode.InnerText
                                ' Only the exact strings "kg/m3" and "lb/ft3" change the option
                                ' buttons. Any other unit leaves both buttons as they were,
                                ' although the label below still shows that text.
                                If VarNode = "kg/m3" Then
                                    xml_import.OptionSI.Checked = True
                                    xml_import.OptionUS.Checked = False

                                ElseIf VarNode = "lb/ft3" Then
                                    xml_import.OptionSI.Checked = False
                                    xml_import.OptionUS.Checked = True
                                End If
                                ' Runs whatever the unit string is, so the label always reflects
                                ' the file even when neither option matched.
                                xml_import.DenLUnitLabel.Text = VarNode
                            End If
                            ' This field and those after it only set label text, and none of them
                            ' affects the option buttons.
                            If grand_childnode.Name = "Molecular_Weight" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.MolWtUnitLabel.Text = VarNode
                            End If


                            If grand_childnode.Name = "Heat_Capacity" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.cpunitLabel.Text = VarNode
                            End If

                            If grand_childnode.Name = "Liquid_Viscosity" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.ViscLUnitLabel.Text = VarNode
                            End If
                            If grand_childnode.Name = "Liquid_Thermal_Conductivity" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.KUnitLabel.Text = VarNode
                            End If
                            If grand_childnode.Name = "Vapour_Viscosity" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.ViscVUnitLabel.Text = VarNode
                            End If
                            If grand_childnode.Name = "Surface_Tension" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.STUnitLabel.Text = VarNode
                            End If
                            If grand_childnode.Name = "Ideal_Gas_Heat_Capacity" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.GCpUnitLabel.Text = VarNode
                            End If
                            If grand_childnode.Name = "Vapour_Thermal_Conductivity" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.KvUnitLabel.Text = VarNode
                            End If
                            If grand_childnode.Name = "Heat_of_Vaporization" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.HvUnitLabel.Text = VarNode
                            End If
                            If grand_childnode.Name = "Critical_Pressure" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.PcUnitLabel.Text = VarNode
                            End If
                            If grand_childnode.Name = "Critical_Temperature" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.TcUnitLabel.Text = VarNode
                            End If
                            If grand_childnode.Name = "Critical_Volume" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.VcUnitLabel.Text = VarNode
                            End If
                            If grand_childnode.Name = "Boiling_Point" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.BpUnitLabel.Text = VarNode
                            End If
                            If grand_childnode.Name = "Melting_Point" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.MpUnitLabel.Text = VarNode
                            End If

                            ' Vapour_Pressure is the last field checked. Unit children with
                            ' unlisted names, such as Acentric_Factor, set nothing, since no
                            ' branch handles them here.
                            If grand_childnode.Name = "Vapour_Pressure" Then
                                VarNode = grand_childnode.InnerText
                                xml_import.VPUnitLabel.Text = VarNode
                            End If
                        Next

                    End If

                End If
            Next


            ' Reached after every child is processed, even when some statements failed along the
            ' way, and x still holds its initial value.
            Return x
        End Function

    End Class
End Class
