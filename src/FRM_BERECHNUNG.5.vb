' Adds up the per-room entries of the KG group into total boxes and then works out material
' quantities from those totals. The formulas depend on the string systemmatch() returns, and six
' system names are checked. For any other value, the system-dependent boxes keep the text they
' already held. Every value is passed along as text, and later formulas read the total boxes back
' with CDbl, so the totals must be written first. Finally the KG_2er to KG_12er boxes are emptied
' and Verteiler is called with the HK total.
Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

#Region "KG_Berechnung pro Raum"
    Private Function KG_calc_room()
        ' Each of the twelve room fields goes through is_leer before CDbl, and the sum goes
        ' through Aufrunden. KG_HR below is summed the same way but is not passed through
        ' Aufrunden.
        KG_QM.Text = Aufrunden((CDbl(is_leer(KG_R1_QM.Text)) + CDbl(is_leer(KG_R2_QM.Text)) + CDbl(is_leer(KG_R3_QM.Text)) + CDbl(is_leer(KG_R4_QM.Text)) + CDbl(is_leer(KG_R5_QM.Text)) + CDbl(is_leer(KG_R6_QM.Text)) + CDbl(is_leer(KG_R7_QM.Text)) + CDbl(is_leer(KG_R8_QM.Text)) + CDbl(is_leer(KG_R9_QM.Text)) + CDbl(is_leer(KG_R10_QM.Text)) + CDbl(is_leer(KG_R11_QM.Text)) + CDbl(is_leer(KG_R12_QM.Text))))
        KG_HK.Text = Aufrunden((CDbl(is_leer(KG_R1_HK.Text)) + CDbl(is_leer(KG_R2_HK.Text)) + CDbl(is_leer(KG_R3_HK.Text)) + CDbl(is_leer(KG_R4_HK.Text)) + CDbl(is_leer(KG_R5_HK.Text)) + CDbl(is_leer(KG_R6_HK.Text)) + CDbl(is_leer(KG_R7_HK.Text)) + CDbl(is_leer(KG_R8_HK.Text)) + CDbl(is_leer(KG_R9_HK.Text)) + CDbl(is_leer(KG_R10_HK.Text)) + CDbl(is_leer(KG_R11_HK.Text)) + CDbl(is_leer(KG_R12_HK.Text))))
        KG_HR.Text = CDbl(is_leer(KG_R1_HR.Text)) + CDbl(is_leer(KG_R2_HR.Text)) + CDbl(is_leer(KG_R3_HR.Text)) + CDbl(is_leer(KG_R4_HR.Text)) + CDbl(is_leer(KG_R5_HR.Text)) + CDbl(is_leer(KG_R6_HR.Text)) + CDbl(is_leer(KG_R7_HR.Text)) + CDbl(is_leer(KG_R8_HR.Text)) + CDbl(is_leer(KG_R9_HR.Text)) + CDbl(is_leer(KG_R10_HR.Text)) + CDbl(is_leer(KG_R11_HR.Text)) + CDbl(is_leer(KG_R12_HR.Text))

        ' Every branch reads KG_ESTRICHEMULSION's input from this box rather than KG_QM, so this
        ' assignment must come before the branches.
        KG_DÄMMUNG.Text = KG_QM.Text
        KG_Randdämmstreifen.Text = Aufrunden((CDbl(KG_QM.Text) * 1))

        ' The system checks are separate If blocks and each calls systemmatch() again. A single
        ' result can equal at most one of these literals, so at most one block runs.
        If systemmatch() = "Noppe" Then
            KG_Rundprofil.Text = KG_Randdämmstreifen.Text
            ' Noppe is one of the branches that zero the tape and staples, and it copies the
            ' edge-strip value into Rundprofil.
            KG_KLEBEBAND.Text = 0
            KG_TACKERNADELN.Text = 0
            KG_Multiset.Text = Aufrunden((CDbl(KG_QM.Text) / 60))
            KG_FUGENSCHUTZPROFIL.Text = Aufrunden((CDbl(KG_QM.Text) * 0.05))
            KG_SCHUTZROHR.Text = Aufrunden(CDbl(CDbl(KG_QM.Text) * 0.2))
            KG_FÜHRUNGSBÖGEN.Text = CDbl(KG_HK.Text) * 2
            KG_ESTRICHEMULSION.Text = CDbl(KG_DÄMMUNG.Text) * 0.2
        End If

        If systemmatch() = "Tacker" Then
            KG_Rundprofil.Text = 0
            KG_KLEBEBAND.Text = Aufrunden((CDbl(KG_QM.Text) * 1.5))
            ' Here staples scale with the HR total, while Schiene and Gitter use the area total.
            ' For example, an HR total of 100 gives Aufrunden(300).
            KG_TACKERNADELN.Text = Aufrunden((CDbl(KG_HR.Text) * 3))
            KG_Multiset.Text = 0
            KG_FUGENSCHUTZPROFIL.Text = Aufrunden(CDbl(CDbl(KG_QM.Text) * 0.1))
            KG_SCHUTZROHR.Text = Aufrunden(CDbl(CDbl(KG_QM.Text) * 0.2))
            KG_FÜHRUNGSBÖGEN.Text = CDbl(KG_HK.Text) * 2
            KG_ESTRICHEMULSION.Text = CDbl(KG_DÄMMUNG.Text) * 0.2
        End If

        If systemmatch() = "Schiene" Then
            KG_Rundprofil.Text = 0
            KG_KLEBEBAND.Text = Aufrunden((CDbl(KG_QM.Text) * 1.5))
            KG_TACKERNADELN.Text = Aufrunden((CDbl(KG_QM.Text) * 3))
            KG_Multiset.Text = 0
            KG_FUGENSCHUTZPROFIL.Text = Aufrunden(CDbl(CDbl(KG_QM.Text) * 0.1))
            KG_SCHUTZROHR.Text = Aufrunden(CDbl(CDbl(KG_QM.Text) * 0.2))
            KG_FÜHRUNGSBÖGEN.Text = CDbl(KG_HK.Text) * 2
            KG_ESTRICHEMULSION.Text = CDbl(KG_DÄMMUNG.Text) * 0.2
        End If

        If systemmatch() = "Gitter" Then
            KG_Rundprofil.Text = 0
            KG_KLEBEBAND.Text = Aufrunden((CDbl(KG_QM.Text) * 1.5))
            ' Same formula as Schiene but with factor 15 instead of 3. An area of 40 gives
            ' Aufrunden(600).
            KG_TACKERNADELN.Text = Aufrunden((CDbl(KG_QM.Text) * 15))
            KG_Multiset.Text = 0
            KG_FUGENSCHUTZPROFIL.Text = Aufrunden(CDbl(CDbl(KG_QM.Text) * 0.1))
            KG_SCHUTZROHR.Text = Aufrunden(CDbl(CDbl(KG_QM.Text) * 0.2))
            KG_FÜHRUNGSBÖGEN.Text = CDbl(KG_HK.Text) * 2
            KG_ESTRICHEMULSION.Text = CDbl(KG_DÄMMUNG.Text) * 0.2
        End If

        If systemmatch() = "Klett" Then
            KG_Rundprofil.Text = 0
            KG_KLEBEBAND.Text = 0
            KG_TACKERNADELN.Text = 0
            KG_Multiset.Text = 0
            ' Klett takes the whole area as Fugenschutzprofil, not a fraction of it.
            KG_FUGENSCHUTZPROFIL.Text = Aufrunden(CDbl(KG_QM.Text))
            KG_SCHUTZROHR.Text = Aufrunden(CDbl(CDbl(KG_QM.Text) * 0.2))
            KG_FÜHRUNGSBÖGEN.Text = CDbl(KG_HK.Text) * 2
            KG_ESTRICHEMULSION.Text = CDbl(KG_DÄMMUNG.Text) * 0.2
        End If

        If systemmatch() = "Loch" Then
            ' In this branch the factor is applied to the result of Aufrunden, not before it. With
            ' an area of 40, Rundprofil is Aufrunden(40)*0.5 and Schutzrohr is Aufrunden(2)*2.
            KG_Rundprofil.Text = Aufrunden(CDbl(KG_QM.Text)) * 0.5
            KG_KLEBEBAND.Text = 0
            KG_TACKERNADELN.Text = 0
            KG_FUGENSCHUTZPROFIL.Text = Aufrunden(CDbl(KG_QM.Text) * 0.05)
            ' Multiset copies the Fugenschutzprofil text just written, so these two lines must
            ' stay in this order.
            KG_Multiset.Text = KG_FUGENSCHUTZPROFIL.Text
            KG_SCHUTZROHR.Text = Aufrunden(CDbl(KG_QM.Text) * 0.05) * 2
            KG_FÜHRUNGSBÖGEN.Text = CDbl(KG_HK.Text) * 2
            KG_ESTRICHEMULSION.Text = CDbl(KG_DÄMMUNG.Text) * 0.2
        End If

        ' These boxes are emptied before Verteiler runs, so none of them keeps a value from an
        ' earlier calculation unless that call writes it again.
        KG_2er.Text = ""
        KG_3er.Text = ""
        KG_4er.Text = ""
        KG_5er.Text = ""
        KG_6er.Text = ""
        KG_7er.Text = ""
        KG_8er.Text = ""
        KG_9er.Text = ""
        KG_10er.Text = ""
        KG_11er.Text = ""
        KG_12er.Text = ""

        Call Verteiler("KG", CDbl(KG_HK.Text))
    End Function
#End Region

End Class
