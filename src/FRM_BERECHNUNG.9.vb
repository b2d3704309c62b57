' Computes floor-heating material quantities for the floor prefixed DG from up to twelve rooms'
' entries, writing each total back into form text boxes. DG_calc_room sums the per-room values,
' asks systemmatch which installation family the selected system belongs to, derives quantities
' with family-specific factors, then hands the circuit total to Verteiler. read_xml is the shared
' XPath helper behind both the translated dialog texts and the system lookups in the price file.
' Arithmetic on Text properties depends on implicit string-to-number conversion.
Imports System.Math
Imports System.Xml.XPath
Imports System.Globalization.CultureInfo

Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    Private Function DG_calc_room()
        ' Area and circuit totals are written before the system check below, so they update even
        ' when no system is selected.
        DG_QM.Text = Aufrunden(is_leer(DG_R1_QM.Text)) + Aufrunden(is_leer(DG_R2_QM.Text)) + Aufrunden(is_leer(DG_R3_QM.Text)) + Aufrunden(is_leer(DG_R4_QM.Text)) + Aufrunden(is_leer(DG_R5_QM.Text)) + Aufrunden(is_leer(DG_R6_QM.Text)) + Aufrunden(is_leer(DG_R7_QM.Text)) + Aufrunden(is_leer(DG_R8_QM.Text)) + Aufrunden(is_leer(DG_R9_QM.Text)) + Aufrunden(is_leer(DG_R10_QM.Text)) + Aufrunden(is_leer(DG_R11_QM.Text)) + Aufrunden(is_leer(DG_R12_QM.Text))
        DG_HK.Text = Aufrunden(is_leer(DG_R1_HK.Text)) + Aufrunden(is_leer(DG_R2_HK.Text)) + Aufrunden(is_leer(DG_R3_HK.Text)) + Aufrunden(is_leer(DG_R4_HK.Text)) + Aufrunden(is_leer(DG_R5_HK.Text)) + Aufrunden(is_leer(DG_R6_HK.Text)) + Aufrunden(is_leer(DG_R7_HK.Text)) + Aufrunden(is_leer(DG_R8_HK.Text)) + Aufrunden(is_leer(DG_R9_HK.Text)) + Aufrunden(is_leer(DG_R10_HK.Text)) + Aufrunden(is_leer(DG_R11_HK.Text)) + Aufrunden(is_leer(DG_R12_HK.Text))
        ' With no system chosen, a translated prompt is shown and focus moves to the selector; the
        ' HR total and all material fields keep their previous values.
        If INPUT_SYSTEM.Text = "" Then
            MsgBox(read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='SYSTEM_SELECT']", Translationfile, My.Settings.LANGUAGE), MsgBoxStyle.Question + MsgBoxStyle.YesNo, read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='SYSTEM_SELECT_label']", Translationfile, My.Settings.LANGUAGE))
            INPUT_SYSTEM.Focus()
            Exit Function
        End If
        ' The HR sum uses CDbl without Aufrunden, so unlike QM and HK it keeps its fractions.
        DG_HR.Text = CDbl(is_leer(DG_R1_HR.Text)) + CDbl(is_leer(DG_R2_HR.Text)) + CDbl(is_leer(DG_R3_HR.Text)) + CDbl(is_leer(DG_R4_HR.Text)) + CDbl(is_leer(DG_R5_HR.Text)) + CDbl(is_leer(DG_R6_HR.Text)) + CDbl(is_leer(DG_R7_HR.Text)) + CDbl(is_leer(DG_R8_HR.Text)) + CDbl(is_leer(DG_R9_HR.Text)) + CDbl(is_leer(DG_R10_HR.Text)) + CDbl(is_leer(DG_R11_HR.Text)) + CDbl(is_leer(DG_R12_HR.Text))
        DG_DÄMMUNG.Text = DG_QM.Text
        DG_RANDDÄMMSTREIFEN.Text = Aufrunden(DG_QM.Text * 1)
        ' Each If below calls systemmatch again, and each call reparses the price file; a family
        ' matching none of the five names leaves the material fields unchanged.
        If systemmatch() = "Noppe" Then
            DG_RUNDPROFIL.Text = DG_RANDDÄMMSTREIFEN.Text
            DG_KLEBEBAND.Text = 0
            DG_TACKERNADELN.Text = 0
            DG_MULTISET.Text = Aufrunden(DG_QM.Text / 60)
            ' Not rounded: 40 m² of insulation gives 8.
            DG_ESTRICHEMULSION.Text = DG_DÄMMUNG.Text * 0.2
            DG_FUGENSCHUTZPROFIL.Text = Aufrunden(DG_QM.Text * 0.05)
            DG_SCHUTZROHR.Text = Aufrunden(DG_QM.Text * 0.2)
            ' Two guide bends per circuit, so 5 circuits give 10.
            DG_FÜHRUNGSBÖGEN.Text = DG_HK.Text * 2
        End If
        If systemmatch() = "Tacker" Then
            DG_RUNDPROFIL.Text = 0
            DG_KLEBEBAND.Text = Aufrunden(DG_QM.Text * 1.5)
            ' Only the Tacker family derives nails from the HR total; Schiene and Gitter use area
            ' instead.
            DG_TACKERNADELN.Text = Aufrunden(DG_HR.Text * 3)
            DG_MULTISET.Text = 0
            DG_ESTRICHEMULSION.Text = DG_DÄMMUNG.Text * 0.2
            DG_FUGENSCHUTZPROFIL.Text = Aufrunden(DG_QM.Text * 0.1)
            DG_SCHUTZROHR.Text = Aufrunden(DG_QM.Text * 0.2)
            DG_FÜHRUNGSBÖGEN.Text = DG_HK.Text * 2
        End If
        If systemmatch() = "Schiene" Then
            DG_RUNDPROFIL.Text = 0
            DG_KLEBEBAND.Text = Aufrunden(DG_QM.Text * 1.5)
            DG_TACKERNADELN.Text = Aufrunden(DG_QM.Text * 3)
            DG_MULTISET.Text = 0
            DG_ESTRICHEMULSION.Text = DG_DÄMMUNG.Text * 0.2
            DG_FUGENSCHUTZPROFIL.Text = Aufrunden(DG_QM.Text * 0.1)
            DG_SCHUTZROHR.Text = Aufrunden(DG_QM.Text * 0.2)
            DG_FÜHRUNGSBÖGEN.Text = DG_HK.Text * 2
        End If
        If systemmatch() = "Gitter" Then
            DG_RUNDPROFIL.Text = 0
            DG_KLEBEBAND.Text = Aufrunden(DG_QM.Text * 1.5)
            DG_TACKERNADELN.Text = Aufrunden(DG_QM.Text * 15)
            DG_MULTISET.Text = 0
            DG_ESTRICHEMULSION.Text = DG_DÄMMUNG.Text * 0.2
            DG_FUGENSCHUTZPROFIL.Text = Aufrunden(DG_QM.Text * 0.1)
            DG_SCHUTZROHR.Text = Aufrunden(DG_QM.Text * 0.2)
            DG_FÜHRUNGSBÖGEN.Text = DG_HK.Text * 2
        End If
        If systemmatch() = "Klett" Then
            DG_RUNDPROFIL.Text = 0
            DG_KLEBEBAND.Text = 0
            DG_TACKERNADELN.Text = 0
            DG_MULTISET.Text = 0
            DG_ESTRICHEMULSION.Text = DG_DÄMMUNG.Text * 0.2
            ' Here the joint profile equals the rounded area, not a fraction of it as in the other
            ' families.
            DG_FUGENSCHUTZPROFIL.Text = Aufrunden(DG_QM.Text)
            DG_SCHUTZROHR.Text = Aufrunden(DG_QM.Text * 0.2)
            DG_FÜHRUNGSBÖGEN.Text = DG_HK.Text * 2
        End If
        ' The eleven DG_2er to DG_12er fields are reset to empty before Verteiler receives the
        ' prefix "DG" and the circuit total.
        DG_2er.Text = ""
        DG_3er.Text = ""
        DG_4er.Text = ""
        DG_5er.Text = ""
        DG_6er.Text = ""
        DG_7er.Text = ""
        DG_8er.Text = ""
        DG_9er.Text = ""
        DG_10er.Text = ""
        DG_11er.Text = ""
        DG_12er.Text = ""
        Verteiler("DG", DG_HK.Text)

    End Function

#Region "Funktionen XML-Daten-Datei-----------------------------------------------------------"

    ''' <summary>
    ''' Every call loads the document from file again. "XYZ" marks the default, meaning the matched
    ''' node's own text is returned.
    ''' </summary>
    Private Function read_xml(ByVal search As String, ByVal datei As String, Optional ByVal node As String = "XYZ")
        Dim xpd As New XPathDocument(datei)
        Dim inhalt As XPathNodeIterator = xpd.CreateNavigator().Select(search)
        Dim content
        ' Each match overwrites content, so the last match wins; with no match, Nothing is
        ' returned. If a match lacks the named child node, reading its Value raises an exception.
        While inhalt.MoveNext()
            If node = "XYZ" Then content = inhalt.Current.Value Else content = inhalt.Current.SelectSingleNode(node & "").Value
        End While
        Return content
    End Function
    Private Function systemmatch()
        ' Under the current customer's element, finds the SYSTEM whose NML equals the selected
        ' system text and returns its MATCH family name.
        Return read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/SYSTEM[NML='" & INPUT_SYSTEM.Text & "']", XML_PRICE, "MATCH")
    End Function

    Private Function systemmatch_reverse(ByVal match As String)
        ' The inverse lookup, from a MATCH family name back to the first-found... last-found NML
        ' of a SYSTEM with that MATCH.
        Return read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/SYSTEM[MATCH='" & match & "']", XML_PRICE, "NML")
    End Function

#End Region


End Class
