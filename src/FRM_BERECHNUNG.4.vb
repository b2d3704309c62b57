' Each of the five methods sums the entries of one floor's eleven count boxes (suffixes 2er to
' 12er) into five group-total boxes and writes the totals back as text. Every entry passes through
' is_leer and then CDbl, so a value CDbl cannot convert raises InvalidCastException and stops the
' method partway, leaving the totals already written updated. A default grouping is always written
' first, and when My.Settings.KUNDE equals "AT_AT" all five totals are overwritten with a shifted
' grouping. The methods share no state besides that setting and touch only their own floor's
' boxes, so they can run in any order.
Imports System.Math
Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared as a Function with no return type and no assignment, it returns Nothing, and its
    ''' results reach the caller only through the KG_SCHRANK boxes.
    ''' </summary>
    Private Function KG_calc_schrank()
        'Keller
        KG_SCHRANK3er.Text = CDbl(is_leer(KG_2er.Text)) + CDbl(is_leer(KG_3er.Text))
        KG_SCHRANK6er.Text = CDbl(is_leer(KG_4er.Text)) + CDbl(is_leer(KG_5er.Text)) + CDbl(is_leer(KG_6er.Text))
        KG_SCHRANK9er.Text = CDbl(is_leer(KG_7er.Text)) + CDbl(is_leer(KG_8er.Text)) + CDbl(is_leer(KG_9er.Text))
        KG_SCHRANK11er.Text = CDbl(is_leer(KG_10er.Text)) + CDbl(is_leer(KG_11er.Text))
        ' Fed only by KG_12er, this total mirrors that box's value, converted back to text with
        ' the current culture's number format.
        KG_SCHRANK16er.Text = CDbl(is_leer(KG_12er.Text))

        ' The AT_AT grouping is 2-3, 4-5, 6-7, 8-10 and 11-12. For example, KG_4er=2, KG_5er=1 and
        ' KG_6er=3 give KG_SCHRANK6er 6 by default but 3 here, and the 3 moves into KG_SCHRANK9er.
        If My.Settings.KUNDE = "AT_AT" Then
            KG_SCHRANK3er.Text = CDbl(is_leer(KG_2er.Text)) + CDbl(is_leer(KG_3er.Text))
            KG_SCHRANK6er.Text = CDbl(is_leer(KG_4er.Text)) + CDbl(is_leer(KG_5er.Text))
            KG_SCHRANK9er.Text = CDbl(is_leer(KG_6er.Text)) + CDbl(is_leer(KG_7er.Text))
            ' Only in this branch does the 11er total take three boxes, and box 12 now shares the
            ' 16er total with box 11.
            KG_SCHRANK11er.Text = CDbl(is_leer(KG_8er.Text)) + CDbl(is_leer(KG_9er.Text)) + CDbl(is_leer(KG_10er.Text))
            KG_SCHRANK16er.Text = CDbl(is_leer(KG_11er.Text)) + CDbl(is_leer(KG_12er.Text))
        End If

    End Function
    ''' <summary>
    ''' Applies the same default and AT_AT groupings as the KG method to the EG_ boxes.
    ''' </summary>
    Private Function EG_calc_schrank()
        'ERDGESCHOSS
        EG_SCHRANK3er.Text = CDbl(is_leer(EG_2er.Text)) + CDbl(is_leer(EG_3er.Text))
        EG_SCHRANK6er.Text = CDbl(is_leer(EG_4er.Text)) + CDbl(is_leer(EG_5er.Text)) + CDbl(is_leer(EG_6er.Text))
        EG_SCHRANK9er.Text = CDbl(is_leer(EG_7er.Text)) + CDbl(is_leer(EG_8er.Text)) + CDbl(is_leer(EG_9er.Text))
        EG_SCHRANK11er.Text = CDbl(is_leer(EG_10er.Text)) + CDbl(is_leer(EG_11er.Text))
        EG_SCHRANK16er.Text = CDbl(is_leer(EG_12er.Text))

        If My.Settings.KUNDE = "AT_AT" Then
            EG_SCHRANK3er.Text = CDbl(is_leer(EG_2er.Text)) + CDbl(is_leer(EG_3er.Text))
            EG_SCHRANK6er.Text = CDbl(is_leer(EG_4er.Text)) + CDbl(is_leer(EG_5er.Text))
            EG_SCHRANK9er.Text = CDbl(is_leer(EG_6er.Text)) + CDbl(is_leer(EG_7er.Text))
            EG_SCHRANK11er.Text = CDbl(is_leer(EG_8er.Text)) + CDbl(is_leer(EG_9er.Text)) + CDbl(is_leer(EG_10er.Text))
            EG_SCHRANK16er.Text = CDbl(is_leer(EG_11er.Text)) + CDbl(is_leer(EG_12er.Text))
        End If
    End Function
    ''' <summary>
    ''' Applies the same default and AT_AT groupings to the OG1_ boxes.
    ''' </summary>
    Private Function OG1_calc_schrank()
        'OBERGESCHOSS1
        OG1_SCHRANK3er.Text = CDbl(is_leer(OG1_2er.Text)) + CDbl(is_leer(OG1_3er.Text))
        OG1_SCHRANK6er.Text = CDbl(is_leer(OG1_4er.Text)) + CDbl(is_leer(OG1_5er.Text)) + CDbl(is_leer(OG1_6er.Text))
        OG1_SCHRANK9er.Text = CDbl(is_leer(OG1_7er.Text)) + CDbl(is_leer(OG1_8er.Text)) + CDbl(is_leer(OG1_9er.Text))
        OG1_SCHRANK11er.Text = CDbl(is_leer(OG1_10er.Text)) + CDbl(is_leer(OG1_11er.Text))
        OG1_SCHRANK16er.Text = CDbl(is_leer(OG1_12er.Text))

        If My.Settings.KUNDE = "AT_AT" Then
            OG1_SCHRANK3er.Text = CDbl(is_leer(OG1_2er.Text)) + CDbl(is_leer(OG1_3er.Text))
            OG1_SCHRANK6er.Text = CDbl(is_leer(OG1_4er.Text)) + CDbl(is_leer(OG1_5er.Text))
            OG1_SCHRANK9er.Text = CDbl(is_leer(OG1_6er.Text)) + CDbl(is_leer(OG1_7er.Text))
            OG1_SCHRANK11er.Text = CDbl(is_leer(OG1_8er.Text)) + CDbl(is_leer(OG1_9er.Text)) + CDbl(is_leer(OG1_10er.Text))
            OG1_SCHRANK16er.Text = CDbl(is_leer(OG1_11er.Text)) + CDbl(is_leer(OG1_12er.Text))
        End If
    End Function
    ''' <summary>
    ''' The mixed-case Schrank names bind to their controls like the SCHRANK names elsewhere, since
    ''' Visual Basic identifiers are case-insensitive.
    ''' </summary>
    Private Function OG2_calc_schrank()
        'OBERGESCHOSS2
        OG2_Schrank3er.Text = CDbl(is_leer(OG2_2er.Text)) + CDbl(is_leer(OG2_3er.Text))
        OG2_Schrank6er.Text = CDbl(is_leer(OG2_4er.Text)) + CDbl(is_leer(OG2_5er.Text)) + CDbl(is_leer(OG2_6er.Text))
        OG2_Schrank9er.Text = CDbl(is_leer(OG2_7er.Text)) + CDbl(is_leer(OG2_8er.Text)) + CDbl(is_leer(OG2_9er.Text))
        OG2_Schrank11er.Text = CDbl(is_leer(OG2_10er.Text)) + CDbl(is_leer(OG2_11er.Text))
        OG2_Schrank16er.Text = CDbl(is_leer(OG2_12er.Text))

        If My.Settings.KUNDE = "AT_AT" Then
            OG2_Schrank3er.Text = CDbl(is_leer(OG2_2er.Text)) + CDbl(is_leer(OG2_3er.Text))
            OG2_Schrank6er.Text = CDbl(is_leer(OG2_4er.Text)) + CDbl(is_leer(OG2_5er.Text))
            OG2_Schrank9er.Text = CDbl(is_leer(OG2_6er.Text)) + CDbl(is_leer(OG2_7er.Text))
            OG2_Schrank11er.Text = CDbl(is_leer(OG2_8er.Text)) + CDbl(is_leer(OG2_9er.Text)) + CDbl(is_leer(OG2_10er.Text))
            OG2_Schrank16er.Text = CDbl(is_leer(OG2_11er.Text)) + CDbl(is_leer(OG2_12er.Text))
        End If
    End Function
    ''' <summary>
    ''' Applies the same groupings to the DG_ boxes and, like the other floors, returns Nothing.
    ''' </summary>
    Private Function DG_calc_schrank()
        'DACHGESCHOSS
        DG_Schrank3er.Text = CDbl(is_leer(DG_2er.Text)) + CDbl(is_leer(DG_3er.Text))
        DG_Schrank6er.Text = CDbl(is_leer(DG_4er.Text)) + CDbl(is_leer(DG_5er.Text)) + CDbl(is_leer(DG_6er.Text))
        DG_Schrank9er.Text = CDbl(is_leer(DG_7er.Text)) + CDbl(is_leer(DG_8er.Text)) + CDbl(is_leer(DG_9er.Text))
        DG_Schrank11er.Text = CDbl(is_leer(DG_10er.Text)) + CDbl(is_leer(DG_11er.Text))
        DG_Schrank16er.Text = CDbl(is_leer(DG_12er.Text))

        If My.Settings.KUNDE = "AT_AT" Then
            DG_Schrank3er.Text = CDbl(is_leer(DG_2er.Text)) + CDbl(is_leer(DG_3er.Text))
            DG_Schrank6er.Text = CDbl(is_leer(DG_4er.Text)) + CDbl(is_leer(DG_5er.Text))
            DG_Schrank9er.Text = CDbl(is_leer(DG_6er.Text)) + CDbl(is_leer(DG_7er.Text))
            DG_Schrank11er.Text = CDbl(is_leer(DG_8er.Text)) + CDbl(is_leer(DG_9er.Text)) + CDbl(is_leer(DG_10er.Text))
            DG_Schrank16er.Text = CDbl(is_leer(DG_11er.Text)) + CDbl(is_leer(DG_12er.Text))
        End If
    End Function
End Class
