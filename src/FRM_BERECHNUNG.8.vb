' Computes the material takeoff for the OG2 floor from its twelve room rows. Area (QM) and HK
' column totals are always summed first. The remaining quantities are filled only after a heating
' system has been chosen, using per-square-metre factors picked by the system type that
' systemmatch returns. The 2er to 12er fields are then cleared, and the HK total is handed to
' Verteiler to refill them.
Imports System.Windows.Forms
Imports System.ComponentModel.Component

Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    Private Function OG2_calc_room()
        ' Each room cell passes through is_leer before Aufrunden, so blank rows can be summed.
        ' Assigning the Double sum to Text converts it with the current culture.
        OG2_QM.Text = Aufrunden(is_leer(OG2_R1_QM.Text)) + Aufrunden(is_leer(OG2_R2_QM.Text)) + Aufrunden(is_leer(OG2_R3_QM.Text)) + Aufrunden(is_leer(OG2_R4_QM.Text)) + Aufrunden(is_leer(OG2_R5_QM.Text)) + Aufrunden(is_leer(OG2_R6_QM.Text)) + Aufrunden(is_leer(OG2_R7_QM.Text)) + Aufrunden(is_leer(OG2_R8_QM.Text)) + Aufrunden(is_leer(OG2_R9_QM.Text)) + Aufrunden(is_leer(OG2_R10_QM.Text)) + Aufrunden(is_leer(OG2_R11_QM.Text)) + Aufrunden(is_leer(OG2_R12_QM.Text))
        OG2_HK.Text = Aufrunden(is_leer(OG2_R1_HK.Text)) + Aufrunden(is_leer(OG2_R2_HK.Text)) + Aufrunden(is_leer(OG2_R3_HK.Text)) + Aufrunden(is_leer(OG2_R4_HK.Text)) + Aufrunden(is_leer(OG2_R5_HK.Text)) + Aufrunden(is_leer(OG2_R6_HK.Text)) + Aufrunden(is_leer(OG2_R7_HK.Text)) + Aufrunden(is_leer(OG2_R8_HK.Text)) + Aufrunden(is_leer(OG2_R9_HK.Text)) + Aufrunden(is_leer(OG2_R10_HK.Text)) + Aufrunden(is_leer(OG2_R11_HK.Text)) + Aufrunden(is_leer(OG2_R12_HK.Text))
        ' The QM and HK totals above are refreshed even when no system is selected, but every
        ' dependent quantity waits for a selection. The Yes/No result of the dialog is ignored; it
        ' only prompts and moves focus to the selector.
        If INPUT_SYSTEM.Text = "" Then
            MsgBox(read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='SYSTEM_SELECT']", Translationfile, My.Settings.LANGUAGE), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='SYSTEM_SELECT_label']", Translationfile, My.Settings.LANGUAGE))
            INPUT_SYSTEM.Focus()
        Else
            ' HR is summed with CDbl alone, without Aufrunden, so its room values keep their
            ' fractions in the total.
            OG2_HR.Text = CDbl(is_leer(OG2_R1_HR.Text)) + CDbl(is_leer(OG2_R2_HR.Text)) + CDbl(is_leer(OG2_R3_HR.Text)) + CDbl(is_leer(OG2_R4_HR.Text)) + CDbl(is_leer(OG2_R5_HR.Text)) + CDbl(is_leer(OG2_R6_HR.Text)) + CDbl(is_leer(OG2_R7_HR.Text)) + CDbl(is_leer(OG2_R8_HR.Text)) + CDbl(is_leer(OG2_R9_HR.Text)) + CDbl(is_leer(OG2_R10_HR.Text)) + CDbl(is_leer(OG2_R11_HR.Text)) + CDbl(is_leer(OG2_R12_HR.Text))
            ' DÄMMUNG mirrors QM and must be set before the ESTRICHEMULSION lines read it in each
            ' branch.
            OG2_DÄMMUNG.Text = OG2_QM.Text
            OG2_RANDDÄMMSTREIFEN.Text = Aufrunden(CDbl(OG2_QM.Text) * 1)
            ' The branches are separate Ifs, each calling systemmatch again. A value matching none
            ' of them leaves the system-specific fields with their earlier contents. Example for
            ' Noppe with QM 120: MULTISET = Aufrunden(2), FUGENSCHUTZPROFIL = Aufrunden(6),
            ' SCHUTZROHR = Aufrunden(24), and ESTRICHEMULSION = 24 without Aufrunden.
            If systemmatch() = "Noppe" Then
                OG2_RUNDPROFIL.Text = OG2_RANDDÄMMSTREIFEN.Text
                OG2_KLEBEBAND.Text = 0
                OG2_TACKERNADELN.Text = 0
                OG2_MULTISET.Text = Aufrunden(CDbl(OG2_QM.Text) / 60)
                OG2_FUGENSCHUTZPROFIL.Text = Aufrunden(CDbl(OG2_QM.Text) * 0.05)
                OG2_SCHUTZROHR.Text = Aufrunden(CDbl(OG2_QM.Text) * 0.2)
                OG2_FÜHRUNGSBÖGEN.Text = CDbl(OG2_HK.Text) * 2
                OG2_ESTRICHEMULSION.Text = CDbl(OG2_DÄMMUNG.Text) * 0.2
            End If
            If systemmatch() = "Tacker" Then
                OG2_RUNDPROFIL.Text = 0
                OG2_KLEBEBAND.Text = Aufrunden(CDbl(OG2_QM.Text) * 1.5)
                ' Tacker bases its staple count on the HR total, while Schiene and Gitter below
                ' base theirs on QM.
                OG2_TACKERNADELN.Text = Aufrunden(CDbl(OG2_HR.Text) * 3)

                OG2_MULTISET.Text = 0

                ' Here Aufrunden is applied to QM before the 0.1 factor, so the result can be
                ' fractional. For QM 120 this gives 12.
                OG2_FUGENSCHUTZPROFIL.Text = Aufrunden(OG2_QM.Text) * 0.1
                OG2_SCHUTZROHR.Text = Aufrunden(CDbl(OG2_QM.Text) * 0.2)
                OG2_FÜHRUNGSBÖGEN.Text = CDbl(OG2_HK.Text) * 2
                OG2_ESTRICHEMULSION.Text = CDbl(OG2_DÄMMUNG.Text) * 0.2
            End If
            If systemmatch() = "Schiene" Then
                OG2_RUNDPROFIL.Text = 0
                OG2_KLEBEBAND.Text = Aufrunden(CDbl(OG2_QM.Text) * 1.5)
                OG2_TACKERNADELN.Text = Aufrunden(CDbl(OG2_QM.Text) * 3)

                OG2_MULTISET.Text = 0

                OG2_FUGENSCHUTZPROFIL.Text = Aufrunden(OG2_QM.Text) * 0.1
                OG2_SCHUTZROHR.Text = Aufrunden(CDbl(OG2_QM.Text) * 0.2)
                OG2_FÜHRUNGSBÖGEN.Text = CDbl(OG2_HK.Text) * 2
                OG2_ESTRICHEMULSION.Text = CDbl(OG2_DÄMMUNG.Text) * 0.2
            End If
            If systemmatch() = "Gitter" Then
                OG2_RUNDPROFIL.Text = 0
                OG2_KLEBEBAND.Text = Aufrunden(CDbl(OG2_QM.Text) * 1.5)
                OG2_TACKERNADELN.Text = Aufrunden(CDbl(OG2_QM.Text) * 15)

                OG2_MULTISET.Text = 0

                OG2_FUGENSCHUTZPROFIL.Text = Aufrunden(OG2_QM.Text) * 0.1
                OG2_SCHUTZROHR.Text = Aufrunden(CDbl(OG2_QM.Text) * 0.2)
                OG2_FÜHRUNGSBÖGEN.Text = CDbl(OG2_HK.Text) * 2
                OG2_ESTRICHEMULSION.Text = CDbl(OG2_DÄMMUNG.Text) * 0.2
            End If
            If systemmatch() = "Klett" Then
                OG2_RUNDPROFIL.Text = 0
                OG2_KLEBEBAND.Text = 0
                OG2_TACKERNADELN.Text = 0

                OG2_MULTISET.Text = 0

                OG2_FUGENSCHUTZPROFIL.Text = Aufrunden(OG2_QM.Text)
                OG2_SCHUTZROHR.Text = Aufrunden(CDbl(OG2_QM.Text) * 0.2)
                OG2_FÜHRUNGSBÖGEN.Text = CDbl(OG2_HK.Text) * 2
                OG2_ESTRICHEMULSION.Text = CDbl(OG2_DÄMMUNG.Text) * 0.2
            End If
            ' These per-size fields are emptied so that Verteiler starts from blank distribution
            ' cells.
            OG2_2er.Text = ""
            OG2_3er.Text = ""
            OG2_4er.Text = ""
            OG2_5er.Text = ""
            OG2_6er.Text = ""
            OG2_7er.Text = ""
            OG2_8er.Text = ""
            OG2_9er.Text = ""
            OG2_10er.Text = ""
            OG2_11er.Text = ""
            OG2_12er.Text = ""
            Verteiler("OG2", OG2_HK.Text)
        End If
    End Function
End Class
