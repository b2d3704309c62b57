Partial Public Class FRM_Zusammenfassung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The parameter and result are untyped Object, so the result can be either the number 0 or the
    ''' original string.
    ''' </summary>
    Private Function is_leer(ByVal feld)
        ' An empty entry, a lone space or any other text that is not a number becomes 0, so the
        ' caller's CDbl never meets it.
        If Not IsNumeric(feld) Then
            is_leer = 0
            Exit Function
        End If
        ' Numeric text is returned unchanged. The caller's CDbl parses it with the current
        ' culture, so "1,5" means 1.5 under German settings.
        is_leer = feld

    End Function

    ''' <summary>
    ''' These sum functions set the total field as their only effect. They produce no return value
    ''' of their own.
    ''' </summary>
    Private Function calc_Schrank3er()
        ' Sums the five floors for the 3-way cabinet. Example: KG "2", EG "", OG1 "1", OG2 "", DG
        ' "3" gives 6, shown as "6". Fractions are formatted in the current culture, so 1 + 2,5
        ' shows "3,5" on a German system.
        SUM_SCHRANK3er.Text = CDbl(is_leer(KG_SCHRANK3er.Text)) + CDbl(is_leer(EG_SCHRANK3er.Text)) + CDbl(is_leer(OG1_SCHRANK3er.Text)) + CDbl(is_leer(OG2_SCHRANK3er.Text)) + CDbl(is_leer(DG_SCHRANK3er.Text))
    End Function
    ''' <summary>
    ''' Same per-floor sum for the 6-way cabinet.
    ''' </summary>
    Private Function calc_Schrank6er()
        SUM_SCHRANK6er.Text = CDbl(is_leer(KG_SCHRANK6er.Text)) + CDbl(is_leer(EG_SCHRANK6er.Text)) + CDbl(is_leer(OG1_SCHRANK6er.Text)) + CDbl(is_leer(OG2_SCHRANK6er.Text)) + CDbl(is_leer(DG_SCHRANK6er.Text))
    End Function
    ''' <summary>
    ''' Same per-floor sum for the 9-way cabinet.
    ''' </summary>
    Private Function calc_Schrank9er()
        SUM_SCHRANK9er.Text = CDbl(is_leer(KG_SCHRANK9er.Text)) + CDbl(is_leer(EG_SCHRANK9er.Text)) + CDbl(is_leer(OG1_SCHRANK9er.Text)) + CDbl(is_leer(OG2_SCHRANK9er.Text)) + CDbl(is_leer(DG_SCHRANK9er.Text))
    End Function

End Class
