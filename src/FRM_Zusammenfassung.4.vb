' Totals each material row of a per-floor quantity table and writes each total into that row's
' summary text box. Each calc_ function adds the KG, EG, OG1, OG2 and DG boxes of one row as
' Doubles and overwrites the sum box. The TextChanged handlers run on every edit of a KG box and
' call the calc method for that row, so its total stays current while the user types.
Imports System.Windows.Forms.ComboBox

Partial Public Class FRM_Zusammenfassung
    Inherits System.Windows.Forms.Form

#Region "calc Unification"
    Private Function calc_Klemmverschraubungen()
        ' CDbl on every term makes + add numbers instead of joining strings, so 2, 3, 0, 0 and 1
        ' give 6, not "23001". CDbl throws InvalidCastException on text it cannot read as a
        ' number, so is_leer turns such text into 0. The Double total is turned into text in the
        ' current culture, so 2.5 shows as "2,5" under German settings.
        SUM_Klemmverschraubungen.Text = CDbl(is_leer(KG_Klemmverschraubungen.Text)) + CDbl(is_leer(EG_Klemmverschraubungen.Text)) + CDbl(is_leer(OG1_Klemmverschraubungen.Text)) + CDbl(is_leer(OG2_Klemmverschraubungen.Text)) + CDbl(is_leer(DG_Klemmverschraubungen.Text))
    End Function
    ''' <summary>
    ''' Same five-box sum as calc_Klemmverschraubungen, so KG 10, EG 0, OG1 5, OG2 0 and DG 0 show
    ''' 15 in SUM_TACKERNADELN.
    ''' </summary>
    Private Function calc_tackernadeln()
        SUM_TACKERNADELN.Text = CDbl(is_leer(KG_TACKERNADELN.Text)) + CDbl(is_leer(EG_TACKERNADELN.Text)) + CDbl(is_leer(OG1_TACKERNADELN.Text)) + CDbl(is_leer(OG2_TACKERNADELN.Text)) + CDbl(is_leer(DG_TACKERNADELN.Text))
    End Function
    Private Function calc_Klebeband()
        SUM_KLEBEBAND.Text = CDbl(is_leer(KG_KLEBEBAND.Text)) + CDbl(is_leer(EG_KLEBEBAND.Text)) + CDbl(is_leer(OG1_KLEBEBAND.Text)) + CDbl(is_leer(OG2_KLEBEBAND.Text)) + CDbl(is_leer(DG_KLEBEBAND.Text))
    End Function
    Private Function calc_HR()
        SUM_HR.Text = CDbl(is_leer(KG_HR.Text)) + CDbl(is_leer(EG_HR.Text)) + CDbl(is_leer(OG1_HR.Text)) + CDbl(is_leer(OG2_HR.Text)) + CDbl(is_leer(DG_HR.Text))
    End Function
    Private Function calc_multiset()
        SUM_Multiset.Text = CDbl(is_leer(KG_Multiset.Text)) + CDbl(is_leer(EG_Multiset.Text)) + CDbl(is_leer(OG1_Multiset.Text)) + CDbl(is_leer(OG2_Multiset.Text)) + CDbl(is_leer(DG_Multiset.Text))
    End Function
    Private Function calc_Rundprofil()
        ' This total goes to a SUMME_ box rather than a SUM_ box, so renaming controls must keep
        ' that prefix in step.
        SUMME_Rundprofil.Text = CDbl(is_leer(KG_Rundprofil.Text)) + CDbl(is_leer(EG_Rundprofil.Text)) + CDbl(is_leer(OG1_Rundprofil.Text)) + CDbl(is_leer(OG2_Rundprofil.Text)) + CDbl(is_leer(DG_Rundprofil.Text))
    End Function
    Private Function calc_dämmung()
        SUMME_DÄMMUNG.Text = CDbl(is_leer(KG_DÄMMUNG.Text)) + CDbl(is_leer(EG_DÄMMUNG.Text)) + CDbl(is_leer(OG1_DÄMMUNG.Text)) + CDbl(is_leer(OG2_DÄMMUNG.Text)) + CDbl(is_leer(DG_DÄMMUNG.Text))
    End Function
#End Region

#Region "calc Berechnung"


    ''' <summary>
    ''' Runs on every keystroke, including when code sets the text, so each change recalculates the
    ''' row at once.
    ''' </summary>
    Private Sub KG_SCHUTZROHR_TextChanged(sender As System.Object, e As System.EventArgs) Handles KG_SCHUTZROHR.TextChanged
        calc_Schutzrohr()
    End Sub

    ''' <summary>
    ''' Only the KG box of this row is wired in this region, and its handler just calls
    ''' calc_RANDDÄMMSTREIFEN.
    ''' </summary>
    Private Sub KG_Randdämmstreifen_TextChanged(sender As System.Object, e As System.EventArgs) Handles KG_Randdämmstreifen.TextChanged

        calc_RANDDÄMMSTREIFEN()


    End Sub

    Private Sub KG_ESTRICHEMULSION_TextChanged(sender As System.Object, e As System.EventArgs) Handles KG_ESTRICHEMULSION.TextChanged

        calc_Estrichemulsion()

    End Sub

    ''' <summary>
    ''' Like the other handlers, this ignores sender and e and only triggers the row's
    ''' recalculation.
    ''' </summary>
    Private Sub KG_STELLANTRIEBE_TextChanged(sender As System.Object, e As System.EventArgs) Handles KG_STELLANTRIEBE.TextChanged
        calc_STELLANTRIEBE()
    End Sub


#End Region
End Class
