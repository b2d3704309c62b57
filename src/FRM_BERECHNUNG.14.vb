' Recomputes floor totals and per-room quotients whenever the text of a room's HR box changes, for
' OG2 rooms 8 to 12 and DG rooms 1 to 7. Every handler follows one path. Numeric text refreshes
' the floor total box from Rohrsumme, called with the floor prefix. It then writes the HR value
' divided by the room's HK value into the room's HKL box. Non-numeric text is wiped and the floor
' total is rebuilt. The handlers keep no fields of their own and only read and write form
' controls, so they can fire in any order.
Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    Private Sub OG2_R8_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_R8_HR.TextChanged
        If IsNumeric(OG2_R8_HR.Text) = True Then
            Dim strHK As String

            ' Upper-casing makes a lowercase r in the HK box count as R, so either spelling blocks
            ' the quotient below.
            strHK = StrConv(OG2_R8_HK.Text, VbStrConv.Uppercase)

            ' The floor total is refreshed before the HK tests, so it changes even when the
            ' quotient is skipped.
            OG2_HR.Text = Rohrsumme("OG2")
            ' AndAlso stops before the CDbl conversion when HK holds R. When HK is R or 0, HKL is
            ' not touched and keeps whatever it showed before.
            If strHK <> "R" AndAlso CDbl(is_leer(OG2_R8_HK.Text)) <> 0 Then
                ' Worked case: with is_leer giving 120 for this box and 4 for HK, HKL shows 30.
                OG2_R8_HKL.Text = is_leer(OG2_R8_HR.Text) / is_leer(OG2_R8_HK.Text)
            End If
        Else
            ' Any non-numeric entry is cleared here, including an emptied box, and the floor total
            ' is then rebuilt without this room. Clearing changes Text, which raises TextChanged
            ' again; the empty text fails IsNumeric and lands here once more.
            OG2_R8_HR.Text = ""
            OG2_HR.Text = Rohrsumme("OG2")
        End If
    End Sub
    Private Sub OG2_R9_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_R9_HR.TextChanged
        If IsNumeric(OG2_R9_HR.Text) = True Then
            Dim strHK As String

            strHK = StrConv(OG2_R9_HK.Text, VbStrConv.Uppercase)

            ' Rooms 9 to 12 repeat the room 8 handler line for line, with only the control names
            ' changed. A change to one room's logic has to be copied into each.
            OG2_HR.Text = Rohrsumme("OG2")
            If strHK <> "R" AndAlso CDbl(is_leer(OG2_R9_HK.Text)) <> 0 Then
                OG2_R9_HKL.Text = is_leer(OG2_R9_HR.Text) / is_leer(OG2_R9_HK.Text)
            End If
        Else
            OG2_R9_HR.Text = ""
            OG2_HR.Text = Rohrsumme("OG2")
        End If
    End Sub
    Private Sub OG2_R10_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_R10_HR.TextChanged
        If IsNumeric(OG2_R10_HR.Text) = True Then
            Dim strHK As String

            strHK = StrConv(OG2_R10_HK.Text, VbStrConv.Uppercase)

            OG2_HR.Text = Rohrsumme("OG2")
            ' This handler runs only when OG2_R10_HR changes. Editing OG2_R10_HK alone leaves
            ' OG2_R10_HKL stale until this box is edited again.
            If strHK <> "R" AndAlso CDbl(is_leer(OG2_R10_HK.Text)) <> 0 Then
                OG2_R10_HKL.Text = is_leer(OG2_R10_HR.Text) / is_leer(OG2_R10_HK.Text)
            End If
        Else
            OG2_R10_HR.Text = ""
            OG2_HR.Text = Rohrsumme("OG2")
        End If
    End Sub
    Private Sub OG2_R11_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_R11_HR.TextChanged
        If IsNumeric(OG2_R11_HR.Text) = True Then
            Dim strHK As String

            strHK = StrConv(OG2_R11_HK.Text, VbStrConv.Uppercase)

            OG2_HR.Text = Rohrsumme("OG2")
            If strHK <> "R" AndAlso CDbl(is_leer(OG2_R11_HK.Text)) <> 0 Then
                OG2_R11_HKL.Text = is_leer(OG2_R11_HR.Text) / is_leer(OG2_R11_HK.Text)
            End If
        Else
            OG2_R11_HR.Text = ""
            OG2_HR.Text = Rohrsumme("OG2")
        End If
    End Sub
    Private Sub OG2_R12_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_R12_HR.TextChanged
        If IsNumeric(OG2_R12_HR.Text) = True Then
            Dim strHK As String

            strHK = StrConv(OG2_R12_HK.Text, VbStrConv.Uppercase)

            OG2_HR.Text = Rohrsumme("OG2")
            If strHK <> "R" AndAlso CDbl(is_leer(OG2_R12_HK.Text)) <> 0 Then
                OG2_R12_HKL.Text = is_leer(OG2_R12_HR.Text) / is_leer(OG2_R12_HK.Text)
            End If
        Else
            OG2_R12_HR.Text = ""
            OG2_HR.Text = Rohrsumme("OG2")
        End If
    End Sub
    ''' <summary>
    ''' Room 1 of the attic floor has no "R" check. Its ratio is computed on every numeric entry
    ''' while its circuit count is not 0.
    ''' </summary>
    Private Sub DG_R1_HR_TextChanged(sender As Object, e As EventArgs) Handles DG_R1_HR.TextChanged
        If IsNumeric(DG_R1_HR.Text) = True Then
            DG_HR.Text = Rohrsumme("DG")
            ' Without the R test, whatever is_leer returns for an R in DG_R1_HK goes straight into
            ' CDbl.
            If CDbl(is_leer(DG_R1_HK.Text)) <> 0 Then DG_R1_HKL.Text = is_leer(DG_R1_HR.Text) / is_leer(DG_R1_HK.Text)
        Else
            ' The same clearing rule applies here. An emptied or non-numeric room 1 box leaves
            ' DG_R1_HKL as it was, and DG_HR is rebuilt without it.
            DG_R1_HR.Text = ""
            DG_HR.Text = Rohrsumme("DG")
        End If
    End Sub
    Private Sub DG_R2_HR_TextChanged(sender As Object, e As EventArgs) Handles DG_R2_HR.TextChanged
        If IsNumeric(DG_R2_HR.Text) = True Then
            Dim strHK As String

            strHK = StrConv(DG_R2_HK.Text, VbStrConv.Uppercase)

            ' Attic rooms 2 to 7 match the OG2 handlers, but they pass "DG" to Rohrsumme and write
            ' the total to DG_HR.
            DG_HR.Text = Rohrsumme("DG")
            ' A lowercase r in DG_R2_HK is caught here as well, because the comparison uses the
            ' upper-cased copy.
            If strHK <> "R" AndAlso CDbl(is_leer(DG_R2_HK.Text)) <> 0 Then
                DG_R2_HKL.Text = is_leer(DG_R2_HR.Text) / is_leer(DG_R2_HK.Text)
            End If
        Else
            DG_R2_HR.Text = ""
            DG_HR.Text = Rohrsumme("DG")
        End If
    End Sub
    Private Sub DG_R3_HR_TextChanged(sender As Object, e As EventArgs) Handles DG_R3_HR.TextChanged
        If IsNumeric(DG_R3_HR.Text) = True Then
            Dim strHK As String

            strHK = StrConv(DG_R3_HK.Text, VbStrConv.Uppercase)

            DG_HR.Text = Rohrsumme("DG")
            If strHK <> "R" AndAlso CDbl(is_leer(DG_R3_HK.Text)) <> 0 Then
                DG_R3_HKL.Text = is_leer(DG_R3_HR.Text) / is_leer(DG_R3_HK.Text)
            End If
        Else
            DG_R3_HR.Text = ""
            DG_HR.Text = Rohrsumme("DG")
        End If
    End Sub
    Private Sub DG_R4_HR_TextChanged(sender As Object, e As EventArgs) Handles DG_R4_HR.TextChanged
        If IsNumeric(DG_R4_HR.Text) = True Then
            Dim strHK As String

            strHK = StrConv(DG_R4_HK.Text, VbStrConv.Uppercase)

            DG_HR.Text = Rohrsumme("DG")
            If strHK <> "R" AndAlso CDbl(is_leer(DG_R4_HK.Text)) <> 0 Then
                DG_R4_HKL.Text = is_leer(DG_R4_HR.Text) / is_leer(DG_R4_HK.Text)
            End If
        Else
            DG_R4_HR.Text = ""
            DG_HR.Text = Rohrsumme("DG")
        End If
    End Sub
    Private Sub DG_R5_HR_TextChanged(sender As Object, e As EventArgs) Handles DG_R5_HR.TextChanged
        If IsNumeric(DG_R5_HR.Text) = True Then
            Dim strHK As String

            strHK = StrConv(DG_R5_HK.Text, VbStrConv.Uppercase)

            DG_HR.Text = Rohrsumme("DG")
            ' A zero in DG_R5_HK skips the division, so no divide-by-zero value reaches DG_R5_HKL.
            If strHK <> "R" AndAlso CDbl(is_leer(DG_R5_HK.Text)) <> 0 Then
                DG_R5_HKL.Text = is_leer(DG_R5_HR.Text) / is_leer(DG_R5_HK.Text)
            End If
        Else
            DG_R5_HR.Text = ""
            DG_HR.Text = Rohrsumme("DG")
        End If
    End Sub
    Private Sub DG_R6_HR_TextChanged(sender As Object, e As EventArgs) Handles DG_R6_HR.TextChanged
        If IsNumeric(DG_R6_HR.Text) = True Then
            Dim strHK As String

            strHK = StrConv(DG_R6_HK.Text, VbStrConv.Uppercase)

            DG_HR.Text = Rohrsumme("DG")
            If strHK <> "R" AndAlso CDbl(is_leer(DG_R6_HK.Text)) <> 0 Then
                DG_R6_HKL.Text = is_leer(DG_R6_HR.Text) / is_leer(DG_R6_HK.Text)
            End If
        Else
            DG_R6_HR.Text = ""
            DG_HR.Text = Rohrsumme("DG")
        End If
    End Sub
    Private Sub DG_R7_HR_TextChanged(sender As Object, e As EventArgs) Handles DG_R7_HR.TextChanged
        If IsNumeric(DG_R7_HR.Text) = True Then
            Dim strHK As String

            strHK = StrConv(DG_R7_HK.Text, VbStrConv.Uppercase)

            DG_HR.Text = Rohrsumme("DG")
            If strHK <> "R" AndAlso CDbl(is_leer(DG_R7_HK.Text)) <> 0 Then
                ' DG_R7_HKL is written only on this path. Nothing in this handler clears it when
                ' DG_R7_HR is later emptied.
                DG_R7_HKL.Text = is_leer(DG_R7_HR.Text) / is_leer(DG_R7_HK.Text)
            End If
        Else
            ' After the box is wiped, DG_HR is rebuilt by Rohrsumme from whatever the other DG
            ' boxes still hold.
            DG_R7_HR.Text = ""
            DG_HR.Text = Rohrsumme("DG")
        End If
    End Sub

End Class
