' Keeps the per-row HKL quotients and the floor totals OG1_HR and OG2_HR in step with the HR boxes
' of rows R8 to R12 on OG1 and R1 to R7 on OG2. Each TextChanged handler first checks the edited
' HR text. A numeric entry refreshes the floor total through Rohrsumme with the floor prefix.
' Then, when the row's HK is usable, it writes HR divided by HK into the row's HKL box. A
' non-numeric entry is erased, and the total is refreshed so that it no longer counts the rejected
' text.
Imports MiveLix.Public_function
Partial Public Class FRM_BERECHNUNG
    Inherits Form

    Private Sub OG1_R8_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_R8_HR.TextChanged
        ' Only text that VB can read as a number takes this branch; an empty box is not numeric
        ' and falls to the Else branch.
        If IsNumeric(OG1_R8_HR.Text) = True Then
            Dim hk As String = StrConv(OG1_R8_HK.Text, VbStrConv.Uppercase)
            ' The total is refreshed before the quotient, so it already holds the new HR value
            ' even when the HKL step below is skipped.
            OG1_HR.Text = Rohrsumme("OG1")
            ' AndAlso short-circuits, so an HK of "R" never reaches CDbl. A zero HK is skipped to
            ' avoid dividing by zero. In both cases HKL keeps its previous text.
            If Not hk = "R" AndAlso CDbl(is_leer(OG1_R8_HK.Text)) <> 0 Then
                ' Worked example: HR 12 and HK 4 give 12 / 4 = 3, which is written into HKL as
                ' text.
                OG1_R8_HKL.Text = is_leer(OG1_R8_HR.Text) / is_leer(OG1_R8_HK.Text)
            End If
        Else
            ' Clearing removes the rejected text. The empty text is itself not numeric, so any
            ' TextChanged it raises takes this same branch again.
            OG1_R8_HR.Text = ""
            ' Recomputed after clearing so the floor total drops the value that was just removed.
            OG1_HR.Text = Rohrsumme("OG1")
        End If
    End Sub

    ''' <summary>
    ''' Row R9 follows the same steps as R8, with the same order of total first and quotient second.
    ''' </summary>
    Private Sub OG1_R9_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_R9_HR.TextChanged
        If IsNumeric(OG1_R9_HR.Text) = True Then
            Dim hk As String = StrConv(OG1_R9_HK.Text, VbStrConv.Uppercase)
            OG1_HR.Text = Rohrsumme("OG1")
            If Not hk = "R" AndAlso CDbl(is_leer(OG1_R9_HK.Text)) <> 0 Then
                OG1_R9_HKL.Text = is_leer(OG1_R9_HR.Text) / is_leer(OG1_R9_HK.Text)
            End If
        Else
            OG1_R9_HR.Text = ""
            OG1_HR.Text = Rohrsumme("OG1")
        End If
    End Sub

    Private Sub OG1_R10_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_R10_HR.TextChanged
        If IsNumeric(OG1_R10_HR.Text) = True Then
            Dim hk As String = StrConv(OG1_R10_HK.Text, VbStrConv.Uppercase)
            OG1_HR.Text = Rohrsumme("OG1")
            ' The HK text is converted to uppercase above, so a lowercase "r" is treated as "R"
            ' and also skips the division.
            If Not hk = "R" AndAlso CDbl(is_leer(OG1_R10_HK.Text)) <> 0 Then
                OG1_R10_HKL.Text = is_leer(OG1_R10_HR.Text) / is_leer(OG1_R10_HK.Text)
            End If
        Else
            OG1_R10_HR.Text = ""
            OG1_HR.Text = Rohrsumme("OG1")

        End If
    End Sub

    ''' <summary>
    ''' Row R11 repeats the pattern; only the row's own HR, HK and HKL boxes are touched, apart from
    ''' the shared floor total.
    ''' </summary>
    Private Sub OG1_R11_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_R11_HR.TextChanged
        If IsNumeric(OG1_R11_HR.Text) = True Then
            Dim hk As String = StrConv(OG1_R11_HK.Text, VbStrConv.Uppercase)
            OG1_HR.Text = Rohrsumme("OG1")
            If Not hk = "R" AndAlso CDbl(is_leer(OG1_R11_HK.Text)) <> 0 Then
                OG1_R11_HKL.Text = is_leer(OG1_R11_HR.Text) / is_leer(OG1_R11_HK.Text)
            End If
        Else
            OG1_R11_HR.Text = ""
            OG1_HR.Text = Rohrsumme("OG1")
        End If
    End Sub

    ''' <summary>
    ''' Row R12 is the last OG1 row handled here; each of these rows feeds the same OG1_HR total.
    ''' </summary>
    Private Sub OG1_R12_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_R12_HR.TextChanged
        If IsNumeric(OG1_R12_HR.Text) = True Then
            Dim hk As String = StrConv(OG1_R12_HK.Text, VbStrConv.Uppercase)
            OG1_HR.Text = Rohrsumme("OG1")
            If Not hk = "R" AndAlso CDbl(is_leer(OG1_R12_HK.Text)) <> 0 Then
                OG1_R12_HKL.Text = is_leer(OG1_R12_HR.Text) / is_leer(OG1_R12_HK.Text)
            End If
        Else
            OG1_R12_HR.Text = ""
            OG1_HR.Text = Rohrsumme("OG1")


        End If
    End Sub
    ' OG2//////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub OG2_R1_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_R1_HR.TextChanged
        ' Unlike the other rows, OG2 row R1 has no "R" check, so any HK text goes straight into
        ' the CDbl test.
        If IsNumeric(OG2_R1_HR.Text) = True Then
            OG2_HR.Text = Rohrsumme("OG2")
            ' Single-line If: the quotient is only written when HK converts to a non-zero value;
            ' otherwise HKL is left as it was.
            If CDbl(is_leer(OG2_R1_HK.Text)) <> 0 Then OG2_R1_HKL.Text = is_leer(OG2_R1_HR.Text) / is_leer(OG2_R1_HK.Text)
        Else
            OG2_R1_HR.Text = ""
            OG2_HR.Text = Rohrsumme("OG2")
        End If
    End Sub
    ' OG2//////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub OG2_R2_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_R2_HR.TextChanged
        ' From R2 on, the OG2 rows use the same "R" exclusion as the OG1 rows, while adding into
        ' OG2_HR instead.
        If IsNumeric(OG2_R2_HR.Text) = True Then
            Dim hk As String = StrConv(OG2_R2_HK.Text, VbStrConv.Uppercase)
            OG2_HR.Text = Rohrsumme("OG2")
            If Not hk = "R" AndAlso CDbl(is_leer(OG2_R2_HK.Text)) <> 0 Then
                OG2_R2_HKL.Text = is_leer(OG2_R2_HR.Text) / is_leer(OG2_R2_HK.Text)
            End If
        Else
            OG2_R2_HR.Text = ""
            OG2_HR.Text = Rohrsumme("OG2")
        End If
    End Sub
    ' OG2//////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub OG2_R3_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_R3_HR.TextChanged
        If IsNumeric(OG2_R3_HR.Text) = True Then
            Dim hk As String = StrConv(OG2_R3_HK.Text, VbStrConv.Uppercase)
            OG2_HR.Text = Rohrsumme("OG2")
            If Not hk = "R" AndAlso CDbl(is_leer(OG2_R3_HK.Text)) <> 0 Then
                OG2_R3_HKL.Text = is_leer(OG2_R3_HR.Text) / is_leer(OG2_R3_HK.Text)
            End If
        Else
            OG2_R3_HR.Text = ""
            OG2_HR.Text = Rohrsumme("OG2")
        End If
    End Sub
    ' OG2//////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub OG2_R4_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_R4_HR.TextChanged
        If IsNumeric(OG2_R4_HR.Text) = True Then
            Dim hk As String = StrConv(OG2_R4_HK.Text, VbStrConv.Uppercase)
            OG2_HR.Text = Rohrsumme("OG2")

            ' Example: with HK "r", the uppercase step yields "R", so the test fails and HKL is
            ' not updated.
            If Not hk = "R" AndAlso CDbl(is_leer(OG2_R4_HK.Text)) <> 0 Then
                OG2_R4_HKL.Text = is_leer(OG2_R4_HR.Text) / is_leer(OG2_R4_HK.Text)
            End If
        Else
            OG2_R4_HR.Text = ""
            OG2_HR.Text = Rohrsumme("OG2")
        End If
    End Sub
    ' OG2//////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub OG2_R5_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_R5_HR.TextChanged
        If IsNumeric(OG2_R5_HR.Text) = True Then
            Dim hk As String = StrConv(OG2_R5_HK.Text, VbStrConv.Uppercase)
            OG2_HR.Text = Rohrsumme("OG2")

            If Not hk = "R" AndAlso CDbl(is_leer(OG2_R5_HK.Text)) <> 0 Then
                OG2_R5_HKL.Text = is_leer(OG2_R5_HR.Text) / is_leer(OG2_R5_HK.Text)
            End If
        Else
            ' Erasing here and refreshing OG2_HR keeps the floor total consistent with the boxes
            ' that still hold numbers.
            OG2_R5_HR.Text = ""
            OG2_HR.Text = Rohrsumme("OG2")
        End If
    End Sub
    ' OG2//////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub OG2_R6_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_R6_HR.TextChanged
        If IsNumeric(OG2_R6_HR.Text) = True Then
            Dim hk As String = StrConv(OG2_R6_HK.Text, VbStrConv.Uppercase)
            OG2_HR.Text = Rohrsumme("OG2")

            If Not hk = "R" AndAlso CDbl(is_leer(OG2_R6_HK.Text)) <> 0 Then
                OG2_R6_HKL.Text = is_leer(OG2_R6_HR.Text) / is_leer(OG2_R6_HK.Text)
            End If
        Else
            OG2_R6_HR.Text = ""
            OG2_HR.Text = Rohrsumme("OG2")
        End If
    End Sub
    ' OG2//////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub OG2_R7_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_R7_HR.TextChanged
        If IsNumeric(OG2_R7_HR.Text) = True Then
            Dim hk As String = StrConv(OG2_R7_HK.Text, VbStrConv.Uppercase)
            OG2_HR.Text = Rohrsumme("OG2")

            If Not hk = "R" AndAlso CDbl(is_leer(OG2_R7_HK.Text)) <> 0 Then
                ' Row R7 is the last OG2 row handled here. HR 10 with HK 4 gives 2.5 in HKL.
                OG2_R7_HKL.Text = is_leer(OG2_R7_HR.Text) / is_leer(OG2_R7_HK.Text)
            End If
        Else
            OG2_R7_HR.Text = ""
            ' The floor total is recomputed after the box is emptied, so the removed value no
            ' longer contributes to OG2_HR.
            OG2_HR.Text = Rohrsumme("OG2")
        End If
    End Sub
End Class
