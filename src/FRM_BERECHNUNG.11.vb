' Keeps each row's quotient and each group's total in step as the user types amounts into the cost
' rows of the form. Each handler reacts to a change in one row's amount box. A numeric entry
' refreshes the group's total box from Rohrsumme for "KG" or "EG". Then, unless the row's factor
' box holds the letter R, it writes the amount divided by the factor into the row's quotient box.
' A non-numeric entry clears the box and refreshes the total, which is rebuilt whole on every
' change.
Imports System.Math
Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

#Region "HORAS Kosten"

    ''' <summary>
    ''' Row 8 of the KG group. Rows 9 to 12 below repeat the same steps on their own three boxes, so
    ''' a change to this logic has to be made in each handler.
    ''' </summary>
    Private Sub KG_R8_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_R8_HR.TextChanged
        If IsNumeric(KG_R8_HR.Text) Then

            Dim hk As String
            ' Converting to uppercase makes the test below match both "r" and "R".
            hk = StrConv(KG_R8_HK.Text, VbStrConv.Uppercase)

            ' The total is refreshed before the R check, so it changes even for rows whose
            ' quotient is skipped.
            KG_HR.Text = Rohrsumme("KG")

            ' With R in the factor box, the quotient box is left holding whatever value it last
            ' received.
            If hk = "R" Then
                Exit Sub
            End If

            ' The quotient is written only when the factor is nonzero, so a zero factor leaves the
            ' quotient box unchanged. For example, if is_leer yields 120 for the amount and 4 for
            ' the factor, the quotient box receives 30, converted to text.
            If CDbl(is_leer(KG_R8_HK.Text)) <> 0 Then KG_R8_HKL.Text = is_leer(KG_R8_HR.Text) / is_leer(KG_R8_HK.Text)
        Else
            ' Any amount that is not a number is cleared instead of being added, so it adds nothing
            ' when the total is recomputed. Clearing the box raises this handler again with empty text,
            ' and that run takes this branch too.
            KG_R8_HR.Text = ""
            KG_HR.Text = Rohrsumme("KG")
        End If


    End Sub


    ''' <summary>
    ''' Row 9 of the KG group, with the same steps as row 8.
    ''' </summary>
    Private Sub KG_R9_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_R9_HR.TextChanged
        If IsNumeric(KG_R9_HR.Text) Then

            Dim hk As String
            hk = StrConv(KG_R9_HK.Text, VbStrConv.Uppercase)

            KG_HR.Text = Rohrsumme("KG")

            If hk = "R" Then
                Exit Sub
            End If

            If CDbl(is_leer(KG_R9_HK.Text)) <> 0 Then KG_R9_HKL.Text = is_leer(KG_R9_HR.Text) / is_leer(KG_R9_HK.Text)
        Else
            KG_R9_HR.Text = ""
            KG_HR.Text = Rohrsumme("KG")
        End If

    End Sub

    ''' <summary>
    ''' Row 10 of the KG group, with the same steps as row 8.
    ''' </summary>
    Private Sub KG_R10_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_R10_HR.TextChanged
        If IsNumeric(KG_R10_HR.Text) Then

            Dim hk As String
            hk = StrConv(KG_R10_HK.Text, VbStrConv.Uppercase)

            KG_HR.Text = Rohrsumme("KG")

            If hk = "R" Then
                Exit Sub
            End If

            If CDbl(is_leer(KG_R10_HK.Text)) <> 0 Then KG_R10_HKL.Text = is_leer(KG_R10_HR.Text) / is_leer(KG_R10_HK.Text)
        Else
            KG_R10_HR.Text = ""
            KG_HR.Text = Rohrsumme("KG")
        End If
    End Sub

    ''' <summary>
    ''' Row 11 of the KG group, with the same steps as row 8.
    ''' </summary>
    Private Sub KG_R11_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_R11_HR.TextChanged
        If IsNumeric(KG_R11_HR.Text) Then

            Dim hk As String
            hk = StrConv(KG_R11_HK.Text, VbStrConv.Uppercase)

            KG_HR.Text = Rohrsumme("KG")

            If hk = "R" Then
                Exit Sub
            End If

            If CDbl(is_leer(KG_R11_HK.Text)) <> 0 Then KG_R11_HKL.Text = is_leer(KG_R11_HR.Text) / is_leer(KG_R11_HK.Text)
        Else
            KG_R11_HR.Text = ""
            KG_HR.Text = Rohrsumme("KG")
        End If

    End Sub

    ''' <summary>
    ''' Row 12 of the KG group. Every KG row writes into the one total box KG_HR, so the value shown
    ''' there reflects the last recompute from any row.
    ''' </summary>
    Private Sub KG_R12_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_R12_HR.TextChanged
        If IsNumeric(KG_R12_HR.Text) Then

            Dim hk As String
            hk = StrConv(KG_R12_HK.Text, VbStrConv.Uppercase)

            KG_HR.Text = Rohrsumme("KG")

            If hk = "R" Then
                Exit Sub
            End If

            If CDbl(is_leer(KG_R12_HK.Text)) <> 0 Then KG_R12_HKL.Text = is_leer(KG_R12_HR.Text) / is_leer(KG_R12_HK.Text)
        Else
            KG_R12_HR.Text = ""
            KG_HR.Text = Rohrsumme("KG")
        End If

    End Sub

    ''' <summary>
    ''' First EG row. It refreshes EG_HR from Rohrsumme("EG") just as the KG rows refresh KG_HR,
    ''' then goes straight to the quotient step.
    ''' </summary>
    Private Sub EG_R1_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EG_R1_HR.TextChanged
        If IsNumeric(EG_R1_HR.Text) Then
            EG_HR.Text = Rohrsumme("EG")

            ' This row has no "R" check, so the quotient is computed whenever its factor box
            ' holds no 0.
            If CDbl(is_leer(EG_R1_HK.Text)) <> 0 Then EG_R1_HKL.Text = is_leer(EG_R1_HR.Text) / is_leer(EG_R1_HK.Text)
        Else
            EG_R1_HR.Text = ""
            EG_HR.Text = Rohrsumme("EG")
        End If


    End Sub
    ''' <summary>
    ''' EG rows 2 to 7 follow the KG pattern, including the R check, on their own boxes.
    ''' </summary>
    Private Sub EG_R2_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EG_R2_HR.TextChanged
        If IsNumeric(EG_R2_HR.Text) Then

            Dim hk As String
            hk = StrConv(EG_R2_HK.Text, VbStrConv.Uppercase)

            EG_HR.Text = Rohrsumme("EG")

            If hk = "R" Then
                Exit Sub
            End If

            ' A factor of 0 leaves EG_R2_HKL as it was. A factor of 5 with an amount of 50 writes
            ' 10.
            If CDbl(is_leer(EG_R2_HK.Text)) <> 0 Then EG_R2_HKL.Text = is_leer(EG_R2_HR.Text) / is_leer(EG_R2_HK.Text)
        Else
            EG_R2_HR.Text = ""
            EG_HR.Text = Rohrsumme("EG")
        End If
    End Sub

    Private Sub EG_R3_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EG_R3_HR.TextChanged
        If IsNumeric(EG_R3_HR.Text) Then

            Dim hk As String
            hk = StrConv(EG_R3_HK.Text, VbStrConv.Uppercase)

            EG_HR.Text = Rohrsumme("EG")

            If hk = "R" Then
                Exit Sub
            End If

            If CDbl(is_leer(EG_R3_HK.Text)) <> 0 Then EG_R3_HKL.Text = is_leer(EG_R3_HR.Text) / is_leer(EG_R3_HK.Text)
        Else
            EG_R3_HR.Text = ""
            EG_HR.Text = Rohrsumme("EG")
        End If

    End Sub

    ''' <summary>
    ''' Row 4 of the EG group, with the same steps as row 2.
    ''' </summary>
    Private Sub EG_R4_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EG_R4_HR.TextChanged
        If IsNumeric(EG_R4_HR.Text) Then

            Dim hk As String
            hk = StrConv(EG_R4_HK.Text, VbStrConv.Uppercase)

            EG_HR.Text = Rohrsumme("EG")

            If hk = "R" Then
                Exit Sub
            End If

            If CDbl(is_leer(EG_R4_HK.Text)) <> 0 Then EG_R4_HKL.Text = is_leer(EG_R4_HR.Text) / is_leer(EG_R4_HK.Text)
        Else
            EG_R4_HR.Text = ""
            EG_HR.Text = Rohrsumme("EG")
        End If

    End Sub

    ''' <summary>
    ''' Row 5 of the EG group, with the same steps as row 2.
    ''' </summary>
    Private Sub EG_R5_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EG_R5_HR.TextChanged
        If IsNumeric(EG_R5_HR.Text) Then

            Dim hk As String
            hk = StrConv(EG_R5_HK.Text, VbStrConv.Uppercase)

            EG_HR.Text = Rohrsumme("EG")

            If hk = "R" Then
                Exit Sub
            End If

            If CDbl(is_leer(EG_R5_HK.Text)) <> 0 Then EG_R5_HKL.Text = is_leer(EG_R5_HR.Text) / is_leer(EG_R5_HK.Text)
        Else
            EG_R5_HR.Text = ""
            EG_HR.Text = Rohrsumme("EG")
        End If

    End Sub

    ''' <summary>
    ''' Row 6 of the EG group, with the same steps as row 2.
    ''' </summary>
    Private Sub EG_R6_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EG_R6_HR.TextChanged
        If IsNumeric(EG_R6_HR.Text) Then

            Dim hk As String
            hk = StrConv(EG_R6_HK.Text, VbStrConv.Uppercase)

            EG_HR.Text = Rohrsumme("EG")

            If hk = "R" Then
                Exit Sub
            End If

            If CDbl(is_leer(EG_R6_HK.Text)) <> 0 Then EG_R6_HKL.Text = is_leer(EG_R6_HR.Text) / is_leer(EG_R6_HK.Text)
        Else
            EG_R6_HR.Text = ""
            EG_HR.Text = Rohrsumme("EG")
        End If

    End Sub

    ''' <summary>
    ''' Row 7 of the EG group, with the same order as every other row: total first, then the R
    ''' check, then the quotient.
    ''' </summary>
    Private Sub EG_R7_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EG_R7_HR.TextChanged
        If IsNumeric(EG_R7_HR.Text) Then

            Dim hk As String
            hk = StrConv(EG_R7_HK.Text, VbStrConv.Uppercase)


            EG_HR.Text = Rohrsumme("EG")

            If hk = "R" Then
                Exit Sub
            End If

            If CDbl(is_leer(EG_R7_HK.Text)) <> 0 Then EG_R7_HKL.Text = is_leer(EG_R7_HR.Text) / is_leer(EG_R7_HK.Text)
        Else
            EG_R7_HR.Text = ""
            ' As in every row here, the non-numeric branch updates only the amount and the total
            ' and leaves the row's quotient box untouched, so an old quotient can remain after the
            ' amount is cleared.
            EG_HR.Text = Rohrsumme("EG")
        End If

    End Sub


#End Region


End Class
