' Adds up the twelve room rows of the OG1 level from the form's text boxes and derives material
' quantities from those totals according to the selected system. Control runs top-down: the QM and
' HK sums are written first, then the function stops with a prompt if no system is chosen.
' Otherwise it sets the HR sum, insulation and edge strip, lets the branch matching systemmatch()
' fill the accessory boxes, clears the 2er to 12er boxes and calls Verteiler with "OG1". All
' results live only in control Text properties, so later steps read earlier totals back from those
' boxes.
Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

#Region "OG1"
    ''' <summary>
    ''' No path assigns a return value, so callers get Nothing. Every row passes through is_leer
    ''' before conversion; a thirteenth room would need a new term in each of the three sums.
    ''' </summary>
    Private Function OG1_calc_room()

        '##############################################################################################################
        '###################################   OG1   ##########################################################
        '##############################################################################################################

        OG1_QM.Text = Aufrunden(is_leer(OG1_R1_QM.Text)) +
                        Aufrunden(is_leer(OG1_R2_QM.Text)) +
                        Aufrunden(is_leer(OG1_R3_QM.Text)) +
                        Aufrunden(is_leer(OG1_R4_QM.Text)) +
                        Aufrunden(is_leer(OG1_R5_QM.Text)) +
                        Aufrunden(is_leer(OG1_R6_QM.Text)) +
                        Aufrunden(is_leer(OG1_R7_QM.Text)) +
                        Aufrunden(is_leer(OG1_R8_QM.Text)) +
                        Aufrunden(is_leer(OG1_R9_QM.Text)) +
                        Aufrunden(is_leer(OG1_R10_QM.Text)) +
                        Aufrunden(is_leer(OG1_R11_QM.Text)) +
                        Aufrunden(is_leer(OG1_R12_QM.Text))

        ' Both this sum and the QM sum run before the system check, so they are refreshed even
        ' when the function exits early.
        OG1_HK.Text = Aufrunden(is_leer(OG1_R1_HK.Text)) +
                        Aufrunden(is_leer(OG1_R2_HK.Text)) +
                        Aufrunden(is_leer(OG1_R3_HK.Text)) +
                        Aufrunden(is_leer(OG1_R4_HK.Text)) +
                        Aufrunden(is_leer(OG1_R5_HK.Text)) +
                        Aufrunden(is_leer(OG1_R6_HK.Text)) +
                        Aufrunden(is_leer(OG1_R7_HK.Text)) +
                        Aufrunden(is_leer(OG1_R8_HK.Text)) +
                        Aufrunden(is_leer(OG1_R9_HK.Text)) +
                        Aufrunden(is_leer(OG1_R10_HK.Text)) +
                        Aufrunden(is_leer(OG1_R11_HK.Text)) +
                        Aufrunden(is_leer(OG1_R12_HK.Text))


        ' The dialog's answer is ignored. HR and all material boxes keep whatever the previous run
        ' left in them.
        If INPUT_SYSTEM.Text = "" Then
            MsgBox(read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='SYSTEM_SELECT']", Translationfile, My.Settings.LANGUAGE), vbYesNo + vbQuestion, read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='SYSTEM_SELECT_label']", Translationfile, My.Settings.LANGUAGE))
            INPUT_SYSTEM.Focus()
            Exit Function
        End If


        ' HR rows go through CDbl without Aufrunden, unlike QM and HK, so fractional input stays
        ' fractional.
        OG1_HR.Text = CDbl(is_leer(OG1_R1_HR.Text)) + CDbl(is_leer(OG1_R2_HR.Text)) + CDbl(is_leer(OG1_R3_HR.Text)) + CDbl(is_leer(OG1_R4_HR.Text)) + CDbl(is_leer(OG1_R5_HR.Text)) + CDbl(is_leer(OG1_R6_HR.Text)) + CDbl(is_leer(OG1_R7_HR.Text)) + CDbl(is_leer(OG1_R8_HR.Text)) + CDbl(is_leer(OG1_R9_HR.Text)) + CDbl(is_leer(OG1_R10_HR.Text)) + CDbl(is_leer(OG1_R11_HR.Text)) + CDbl(is_leer(OG1_R12_HR.Text))

        OG1_DÄMMUNG.Text = OG1_QM.Text

        ' Multiplying by one makes VB convert the Text string to a number before Aufrunden gets
        ' it.
        OG1_RANDDÄMMSTREIFEN.Text = Aufrunden(OG1_QM.Text * 1)


        ' Each If calls systemmatch() again. Only exact matches of the five names change the
        ' material boxes; any other result leaves them untouched.
        If systemmatch() = "Noppe" Then

            OG1_Rundprofil.Text = OG1_RANDDÄMMSTREIFEN.Text

            OG1_Klebeband.Text = 0

            OG1_TACKERNADELN.Text = 0

            ' Example: QM 120 gives 120 / 60 = 2 before Aufrunden, and the joint profile below
            ' gets 120 * 0.05 = 6.
            OG1_Multiset.Text = Aufrunden(OG1_QM.Text / 60)

            OG1_FUGENSCHUTZPROFIL.Text = Aufrunden(OG1_QM.Text * 0.05)

            OG1_SCHUTZROHR.Text = Aufrunden(OG1_QM.Text * 0.2)

            OG1_FÜHRUNGSBÖGEN.Text = OG1_HK.Text * 2

            ' No Aufrunden is applied here, so Dämmung 37 yields 7.4.
            OG1_ESTRICHEMULSION.Text = OG1_DÄMMUNG.Text * 0.2

        End If

        If systemmatch() = "Tacker" Then

            OG1_Rundprofil.Text = 0

            OG1_Klebeband.Text = Aufrunden(OG1_QM.Text * 1.5)

            ' Tacker derives this count from the HR total, while Schiene and Gitter use QM.
            OG1_TACKERNADELN.Text = Aufrunden(OG1_HR.Text * 3)

            OG1_Multiset.Text = 0

            OG1_FUGENSCHUTZPROFIL.Text = Aufrunden(OG1_QM.Text * 0.1)

            OG1_SCHUTZROHR.Text = Aufrunden(OG1_QM.Text * 0.2)

            OG1_FÜHRUNGSBÖGEN.Text = OG1_HK.Text * 2

            OG1_ESTRICHEMULSION.Text = OG1_DÄMMUNG.Text * 0.2

        End If

        If systemmatch() = "Schiene" Then

            OG1_Rundprofil.Text = 0

            OG1_Klebeband.Text = Aufrunden(OG1_QM.Text * 1.5)

            OG1_TACKERNADELN.Text = Aufrunden(OG1_QM.Text * 3)

            OG1_Multiset.Text = 0

            OG1_FUGENSCHUTZPROFIL.Text = Aufrunden(OG1_QM.Text * 0.1)

            OG1_SCHUTZROHR.Text = Aufrunden(OG1_QM.Text * 0.2)

            OG1_FÜHRUNGSBÖGEN.Text = OG1_HK.Text * 2

            OG1_ESTRICHEMULSION.Text = OG1_DÄMMUNG.Text * 0.2

        End If

        If systemmatch() = "Gitter" Then

            OG1_Rundprofil.Text = 0

            OG1_Klebeband.Text = Aufrunden(OG1_QM.Text * 1.5)

            ' Gitter uses 15 per QM, five times the Schiene factor.
            OG1_TACKERNADELN.Text = Aufrunden(OG1_QM.Text * 15)

            OG1_Multiset.Text = 0

            OG1_FUGENSCHUTZPROFIL.Text = Aufrunden(OG1_QM.Text * 0.1)

            OG1_SCHUTZROHR.Text = Aufrunden(OG1_QM.Text * 0.2)

            OG1_FÜHRUNGSBÖGEN.Text = OG1_HK.Text * 2

            OG1_ESTRICHEMULSION.Text = OG1_DÄMMUNG.Text * 0.2

        End If

        If systemmatch() = "Klett" Then

            OG1_Rundprofil.Text = 0

            OG1_Klebeband.Text = 0

            OG1_TACKERNADELN.Text = 0

            OG1_Multiset.Text = 0

            ' Klett takes the full QM value for the joint profile instead of a fraction.
            OG1_FUGENSCHUTZPROFIL.Text = Aufrunden(OG1_QM.Text)

            OG1_SCHUTZROHR.Text = Aufrunden(OG1_QM.Text * 0.2)

            OG1_FÜHRUNGSBÖGEN.Text = OG1_HK.Text * 2

            OG1_ESTRICHEMULSION.Text = OG1_DÄMMUNG.Text * 0.2

        End If

        ' These boxes are emptied on every successful run so no entries from an earlier
        ' calculation survive.
        OG1_2er.Text = ""
        OG1_3er.Text = ""
        OG1_4er.Text = ""
        OG1_5er.Text = ""
        OG1_6er.Text = ""
        OG1_7er.Text = ""
        OG1_8er.Text = ""
        OG1_9er.Text = ""
        OG1_10er.Text = ""
        OG1_11er.Text = ""
        OG1_12er.Text = ""

        ' Verteiler receives the level prefix and the summed HK text computed above.
        Verteiler("OG1", OG1_HK.Text)

    End Function
#End Region

End Class
