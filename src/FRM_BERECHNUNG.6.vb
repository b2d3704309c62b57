' Totals the twelve ground-floor (EG) room rows and derives material quantities from those totals
' for the heating system chosen in INPUT_SYSTEM. The area (QM) and HK sums are always written
' first. All later steps run only once a system is selected: the HR sum, the insulation and edge
' strip, one quantity set per system type, then the circuit boxes EG_2er to EG_12er are cleared
' and Verteiler gets the floor tag and the HK total. The fields hold numbers as text, so the
' arithmetic depends on VB converting strings at run time; non-numeric text throws
' InvalidCastException.
Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    Private Function EG_calc_room()

        ' Raumgröße berechnen
        EG_QM.Text = Aufrunden(is_leer(EG_R1_QM.Text)) + Aufrunden(is_leer(EG_R2_QM.Text)) + Aufrunden(is_leer(EG_R3_QM.Text)) + Aufrunden(is_leer(EG_R4_QM.Text)) + Aufrunden(is_leer(EG_R5_QM.Text)) + Aufrunden(is_leer(EG_R6_QM.Text)) + Aufrunden(is_leer(EG_R7_QM.Text)) + Aufrunden(is_leer(EG_R8_QM.Text)) + Aufrunden(is_leer(EG_R9_QM.Text)) + Aufrunden(is_leer(EG_R10_QM.Text)) + Aufrunden(is_leer(EG_R11_QM.Text)) + Aufrunden(is_leer(EG_R12_QM.Text))
        EG_HK.Text = Aufrunden(is_leer(EG_R1_HK.Text)) + Aufrunden(is_leer(EG_R2_HK.Text)) + Aufrunden(is_leer(EG_R3_HK.Text)) + Aufrunden(is_leer(EG_R4_HK.Text)) + Aufrunden(is_leer(EG_R5_HK.Text)) + Aufrunden(is_leer(EG_R6_HK.Text)) + Aufrunden(is_leer(EG_R7_HK.Text)) + Aufrunden(is_leer(EG_R8_HK.Text)) + Aufrunden(is_leer(EG_R9_HK.Text)) + Aufrunden(is_leer(EG_R10_HK.Text)) + Aufrunden(is_leer(EG_R11_HK.Text)) + Aufrunden(is_leer(EG_R12_HK.Text))

        'Prüfen ob System ausgewählt:
        If INPUT_SYSTEM.Text = "" Then
            ' The Yes/No answer is not read, and the QM and HK totals above are already written
            ' when this prompt appears.
            MsgBox(read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='SYSTEM_SELECT']", Translationfile, My.Settings.LANGUAGE), MsgBoxStyle.Question + vbYesNo, read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='SYSTEM_SELECT_label']", Translationfile, My.Settings.LANGUAGE))
            INPUT_SYSTEM.Focus()
        Else
            ' Unlike QM and HK, the HR rows go through CDbl instead of Aufrunden, so fractional
            ' values keep their decimals in the sum.
            EG_HR.Text = CDbl(is_leer(EG_R1_HR.Text)) + CDbl(is_leer(EG_R2_HR.Text)) + CDbl(is_leer(EG_R3_HR.Text)) + CDbl(is_leer(EG_R4_HR.Text)) + CDbl(is_leer(EG_R5_HR.Text)) + CDbl(is_leer(EG_R6_HR.Text)) + CDbl(is_leer(EG_R7_HR.Text)) + CDbl(is_leer(EG_R8_HR.Text)) + CDbl(is_leer(EG_R9_HR.Text)) + CDbl(is_leer(EG_R10_HR.Text)) + CDbl(is_leer(EG_R11_HR.Text)) + CDbl(is_leer(EG_R12_HR.Text))
            EG_DÄMMUNG.Text = EG_QM.Text
            EG_Randdämmstreifen.Text = Aufrunden(EG_QM.Text * 1)

            ' systemmatch is called again for each branch and each branch checks a different
            ' value, so at most one branch runs. For any other value the material fields keep what
            ' they held before.
            If systemmatch() = "Noppe" Then
                EG_Rundprofil.Text = EG_Randdämmstreifen.Text
                EG_KLEBEBAND.Text = 0
                EG_TACKERNADELN.Text = 0
                EG_Multiset.Text = Aufrunden(EG_QM.Text / 60)
                EG_FUGENSCHUTZPROFIL.Text = Aufrunden(EG_QM.Text * 0.05)
                EG_SCHUTZROHR.Text = Aufrunden(EG_QM.Text * 0.2)
                ' Bends are HK times 2 with no rounding, so an HK total of 5 gives 10. The same
                ' line appears in every system branch.
                EG_FÜHRUNGSBÖGEN.Text = EG_HK.Text * 2
                ' Screed emulsion is area times 0.2 with no rounding, so 40 m² gives 8.
                EG_ESTRICHEMULSION.Text = EG_DÄMMUNG.Text * 0.2
            End If
            If systemmatch() = "Tacker" Then
                EG_Rundprofil.Text = 0
                EG_KLEBEBAND.Text = Aufrunden(EG_QM.Text * 1.5)
                ' Tacker derives the needle count from the HR total, while Schiene and Gitter
                ' derive it from the area.
                EG_TACKERNADELN.Text = Aufrunden(EG_HR.Text * 3)
                EG_Multiset.Text = 0
                EG_FUGENSCHUTZPROFIL.Text = Aufrunden(EG_QM.Text * 0.1)
                EG_SCHUTZROHR.Text = Aufrunden(EG_QM.Text * 0.2)
                EG_FÜHRUNGSBÖGEN.Text = EG_HK.Text * 2
                EG_ESTRICHEMULSION.Text = EG_DÄMMUNG.Text * 0.2
            End If
            If systemmatch() = "Schiene" Then
                EG_Rundprofil.Text = 0
                EG_KLEBEBAND.Text = Aufrunden(EG_QM.Text * 1.5)
                EG_TACKERNADELN.Text = Aufrunden(EG_QM.Text * 3)
                EG_Multiset.Text = 0
                EG_FUGENSCHUTZPROFIL.Text = Aufrunden(EG_QM.Text * 0.1)
                EG_SCHUTZROHR.Text = Aufrunden(EG_QM.Text * 0.2)
                EG_FÜHRUNGSBÖGEN.Text = EG_HK.Text * 2
                EG_ESTRICHEMULSION.Text = EG_DÄMMUNG.Text * 0.2
            End If
            If systemmatch() = "Gitter" Then
                EG_Rundprofil.Text = 0
                EG_KLEBEBAND.Text = Aufrunden(EG_QM.Text * 1.5)
                EG_TACKERNADELN.Text = Aufrunden(EG_QM.Text * 15)
                EG_Multiset.Text = 0
                EG_FUGENSCHUTZPROFIL.Text = Aufrunden(EG_QM.Text * 0.1)
                EG_SCHUTZROHR.Text = Aufrunden(EG_QM.Text * 0.2)
                EG_FÜHRUNGSBÖGEN.Text = EG_HK.Text * 2
                EG_ESTRICHEMULSION.Text = EG_DÄMMUNG.Text * 0.2
            End If
            If systemmatch() = "Klett" Then
                EG_Rundprofil.Text = 0
                EG_KLEBEBAND.Text = 0
                EG_TACKERNADELN.Text = 0
                EG_Multiset.Text = 0
                EG_FUGENSCHUTZPROFIL.Text = Aufrunden(EG_QM.Text)
                EG_SCHUTZROHR.Text = Aufrunden(EG_QM.Text * 0.2)
                EG_FÜHRUNGSBÖGEN.Text = EG_HK.Text * 2
                EG_ESTRICHEMULSION.Text = EG_DÄMMUNG.Text * 0.2
            End If

            'Rohrkreis aufbauen
            EG_2er.Text = ""
            ' The circuit boxes are emptied before Verteiler runs, so no count from an earlier
            ' calculation stays visible.
            EG_3er.Text = ""
            EG_4er.Text = ""
            EG_5er.Text = ""
            EG_6er.Text = ""
            EG_7er.Text = ""
            EG_8er.Text = ""
            EG_9er.Text = ""
            EG_10er.Text = ""
            EG_11er.Text = ""
            EG_12er.Text = ""

            Verteiler("EG", EG_HK.Text)

        End If
    End Function

End Class
