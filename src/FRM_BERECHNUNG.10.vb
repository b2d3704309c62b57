' Converts a value into a heating pipe length based on the laying system and spacing, and keeps
' the pipe fields of the KG rooms on this form in step. HEIZROHR takes its factor from the text
' returned by systemmatch() and from the spacing text. It multiplies wert by that factor and
' passes the product to Aufrunden. The seven room handlers run whenever a room's pipe length
' changes. They clear non-numeric entries, refresh the KG total through Rohrsumme("KG"), and split
' the length across the room's circuit count.
Imports MiveLix.Public_function
Imports System.Windows.Forms.PictureBox


Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The function declares no return type, so it returns Object. If INPUT_SYSTEM is empty or wert
    ''' is 0, it ends without a Return and the caller gets Nothing. Spacings are matched as exact
    ''' text such as "150 mm". Example: with system "Tacker", "150 mm" and wert 20, it returns
    ''' Aufrunden(128).
    ''' </summary>
    Private Function HEIZROHR(ByVal Verlegeabstand As String, ByVal wert As Double)

        If INPUT_SYSTEM.Text <> "" Then


            If Not wert = 0 Then

                ' systemmatch() is called again for each system block. A matching system whose
                ' spacing is not listed returns nothing from its block, so control falls through
                ' to the later checks.
                If systemmatch() = "Tacker" Then
                    If Verlegeabstand = "100 mm" Then
                        Return Aufrunden(wert * 9.7)

                    ElseIf Verlegeabstand = "150 mm" Then
                        Return Aufrunden(wert * 6.4)

                    ElseIf Verlegeabstand = "200 mm" Then
                        Return Aufrunden(wert * 4.9)

                    ElseIf Verlegeabstand = "250 mm" Then
                        Return Aufrunden(wert * 3.7)

                    ElseIf Verlegeabstand = "300 mm" Then
                        Return Aufrunden(wert * 3.3)

                    End If
                End If


                If systemmatch() = "Noppe" Then
                    ' Noppe spacings are written with a leading zero. "60 mm" matches none of them
                    ' and ends in Return 0.
                    If Verlegeabstand = "060 mm" Then
                        Return Aufrunden(wert * 16.7)

                    ElseIf Verlegeabstand = "120 mm" Then
                        Return Aufrunden(wert * 8.3)

                    ElseIf Verlegeabstand = "180 mm" Then
                        Return Aufrunden(wert * 5.5)

                    ElseIf Verlegeabstand = "240 mm" Then
                        Return Aufrunden(wert * 4.2)

                    ElseIf Verlegeabstand = "300 mm" Then
                        Return Aufrunden(wert * 3.3)
                    End If
                End If


                ' Gitter has no "250 mm" entry, so that spacing gives 0 for this system.
                If systemmatch() = "Gitter" Then
                    If Verlegeabstand = "100 mm" Then
                        Return Aufrunden(wert * 10)
                    ElseIf Verlegeabstand = "150 mm" Then
                        Return Aufrunden(wert * 6.6)
                    ElseIf Verlegeabstand = "200 mm" Then
                        Return Aufrunden(wert * 5)
                    ElseIf Verlegeabstand = "300 mm" Then
                        Return Aufrunden(wert * 3.3)
                    End If
                End If

                If systemmatch() = "Schiene" Then
                    If Verlegeabstand = "100 mm" Then
                        Return Aufrunden(wert * 9.7)
                    ElseIf Verlegeabstand = "150 mm" Then
                        Return Aufrunden(wert * 6.4)
                    ElseIf Verlegeabstand = "200 mm" Then
                        Return Aufrunden(wert * 4.9)
                    ElseIf Verlegeabstand = "250 mm" Then
                        Return Aufrunden(wert * 3.7)
                    ElseIf Verlegeabstand = "300 mm" Then
                        Return Aufrunden(wert * 3.3)
                    End If
                End If

                If systemmatch() = "Loch" Then
                    If Verlegeabstand = "100 mm" Then
                        Return Aufrunden(wert * 9.5)
                    ElseIf Verlegeabstand = "150 mm" Then
                        Return Aufrunden(wert * 6.6)
                    ElseIf Verlegeabstand = "200 mm" Then
                        ' This is the only branch with a side effect. It assigns the return value,
                        ' sets KG_Multiset to the rounded OG2_QM value times 30, and then leaves
                        ' the function. For example, OG2_QM "12.5" gives Aufrunden(12.5) * 30. If
                        ' OG2_QM is not numeric, CDbl throws, and no value is returned.
                        HEIZROHR = Aufrunden(wert * 5)
                        KG_Multiset.Text = Aufrunden(CDbl(OG2_QM.Text)) * 30
                        Exit Function

                    ElseIf Verlegeabstand = "250 mm" Then
                        Return Aufrunden(wert * 4)
                    ElseIf Verlegeabstand = "300 mm" Then
                        Return Aufrunden(wert * 3.3)
                    End If
                End If
                ' The three Trocken systems use the same two factors: 4 for "250 mm" and 8 for
                ' "125 mm". Every other spacing falls through to 0.
                If systemmatch() = "Trocken_ÖKO" Then

                    If Verlegeabstand = "250 mm" Then
                        Return Aufrunden(wert * 4)
                    ElseIf Verlegeabstand = "125 mm" Then
                        Return Aufrunden(wert * 8)
                    End If
                End If
                If systemmatch() = "Trocken_EPS" Then

                    If Verlegeabstand = "250 mm" Then
                        Return Aufrunden(wert * 4)
                    ElseIf Verlegeabstand = "125 mm" Then
                        Return Aufrunden(wert * 8)
                    End If
                End If
                If systemmatch() = "Trocken_ECO" Then

                    If Verlegeabstand = "250 mm" Then
                        Return Aufrunden(wert * 4)
                    ElseIf Verlegeabstand = "125 mm" Then
                        Return Aufrunden(wert * 8)
                    End If
                End If


                If systemmatch() = "Klett" Then

                    If Verlegeabstand = "100 mm" Then
                        Return Aufrunden(wert * 10)

                    ElseIf Verlegeabstand = "150 mm" Then
                        Return Aufrunden(wert * 6)

                    ElseIf Verlegeabstand = "200 mm" Then
                        Return Aufrunden(wert * 5)

                    ElseIf Verlegeabstand = "250 mm" Then
                        Return Aufrunden(wert * 4)

                    ElseIf Verlegeabstand = "300 mm" Then
                        Return Aufrunden(wert * 3)
                    End If
                End If
                ' This is reached when no system block matched, or when the matched system has no
                ' entry for the spacing.
                Return 0
            End If
        End If
    End Function
    ''' <summary>
    ''' Keeps room 1's pipe length, the KG total and room 1's length per circuit consistent after
    ''' each edit of the length field.
    ''' </summary>
    Private Sub KG_R1_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_R1_HR.TextChanged

        If IsNumeric(KG_R1_HR.Text) = True Then

            ' The total is refreshed before the per-circuit split, so it reflects the new length
            ' even when the split is skipped.
            KG_HR.Text = Rohrsumme("KG")

            ' Room 1 recomputes its per-circuit length whenever its circuit count is not 0. Rooms 2
            ' to 7 also skip this when their circuit field reads "R".
            If CDbl(is_leer(KG_R1_HK.Text)) <> 0 Then KG_R1_HKL.Text = is_leer(KG_R1_HR.Text) / is_leer(KG_R1_HK.Text)
        Else
            ' Clearing the invalid entry and then recomputing the total keeps the rejected text
            ' out of the KG sum.
            KG_R1_HR.Text = ""
            KG_HR.Text = Rohrsumme("KG")
        End If
    End Sub

    Private Sub KG_R2_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_R2_HR.TextChanged

        If IsNumeric(KG_R2_HR.Text) = True Then
            ' Upper-casing means a lower-case "r" is treated the same as "R".
            Dim hk = StrConv(KG_R2_HK.Text, VbStrConv.Uppercase)
            KG_HR.Text = Rohrsumme("KG")

            ' hk is tested first so that AndAlso stops before CDbl ever sees "R", which it cannot
            ' convert. Example: length 120 and 3 circuits give 40. The / operator yields a Double,
            ' so 100 and 3 give 33.33… without rounding.
            If hk <> "R" AndAlso CDbl(is_leer(KG_R2_HK.Text)) <> 0 Then
                KG_R2_HKL.Text = is_leer(KG_R2_HR.Text) / is_leer(KG_R2_HK.Text)
            End If
            If Not is_leer(KG_R2_HK.Text) = 0 Then
                Aufrunden(CDbl(KG_R2_HKL.Text))


            End If
        Else
            ' The KG total is recomputed after clearing, so room 2 no longer adds to it from stale
            ' text.
            KG_R2_HR.Text = ""
            KG_HR.Text = Rohrsumme("KG")
        End If
    End Sub

    ''' <summary>
    ''' Room 3 follows room 2's steps. When its circuit count is "R" or 0, KG_R3_HKL keeps its
    ''' previous value rather than being cleared.
    ''' </summary>
    Private Sub KG_R3_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_R3_HR.TextChanged
        If IsNumeric(KG_R3_HR.Text) = True Then
            Dim hk = StrConv(KG_R3_HK.Text, VbStrConv.Uppercase)
            KG_HR.Text = Rohrsumme("KG")
            If hk <> "R" AndAlso CDbl(is_leer(KG_R3_HK.Text)) <> 0 Then

                KG_R3_HKL.Text = is_leer(KG_R3_HR.Text) / is_leer(KG_R3_HK.Text)
            End If
        Else
            KG_R3_HR.Text = ""
            KG_HR.Text = Rohrsumme("KG")

        End If
    End Sub

    ''' <summary>
    ''' Room 4 uses the same sequence: refresh the total, then divide length by circuit count only
    ''' for a numeric, non-zero count.
    ''' </summary>
    Private Sub KG_R4_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_R4_HR.TextChanged
        If IsNumeric(KG_R4_HR.Text) = True Then
            Dim hk = StrConv(KG_R4_HK.Text, VbStrConv.Uppercase)
            KG_HR.Text = Rohrsumme("KG")

            If hk <> "R" AndAlso CDbl(is_leer(KG_R4_HK.Text)) <> 0 Then
                KG_R4_HKL.Text = is_leer(KG_R4_HR.Text) / is_leer(KG_R4_HK.Text)
            End If
        Else
            KG_R4_HR.Text = ""
            KG_HR.Text = Rohrsumme("KG")

        End If
    End Sub

    ''' <summary>
    ''' Room 5 mirrors rooms 2 to 4. Its per-circuit field is written only after the "R" and zero
    ''' checks both pass.
    ''' </summary>
    Private Sub KG_R5_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_R5_HR.TextChanged
        If IsNumeric(KG_R5_HR.Text) = True Then
            Dim hk = StrConv(KG_R5_HK.Text, VbStrConv.Uppercase)
            KG_HR.Text = Rohrsumme("KG")

            If hk <> "R" AndAlso CDbl(is_leer(KG_R5_HK.Text)) <> 0 Then
                KG_R5_HKL.Text = is_leer(KG_R5_HR.Text) / is_leer(KG_R5_HK.Text)
            End If
        Else
            KG_R5_HR.Text = ""
            KG_HR.Text = Rohrsumme("KG")

        End If
    End Sub

    ''' <summary>
    ''' Room 6 follows the same pattern. A non-numeric length empties the field, and the total is
    ''' then recomputed without it.
    ''' </summary>
    Private Sub KG_R6_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_R6_HR.TextChanged
        If IsNumeric(KG_R6_HR.Text) = True Then
            Dim hk = StrConv(KG_R6_HK.Text, VbStrConv.Uppercase)
            KG_HR.Text = Rohrsumme("KG")

            If hk <> "R" AndAlso CDbl(is_leer(KG_R6_HK.Text)) <> 0 Then
                KG_R6_HKL.Text = is_leer(KG_R6_HR.Text) / is_leer(KG_R6_HK.Text)
            End If
        Else
            KG_R6_HR.Text = ""
            KG_HR.Text = Rohrsumme("KG")

        End If
    End Sub

    ''' <summary>
    ''' Room 7 is the last of the same handlers. Changing the circuit count alone does not refresh
    ''' KG_R7_HKL here, because only a change in the length field triggers the split.
    ''' </summary>
    Private Sub KG_R7_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_R7_HR.TextChanged
        If IsNumeric(KG_R7_HR.Text) = True Then
            Dim hk = StrConv(KG_R7_HK.Text, VbStrConv.Uppercase)
            KG_HR.Text = Rohrsumme("KG")

            If hk <> "R" AndAlso CDbl(is_leer(KG_R7_HK.Text)) <> 0 Then
                KG_R7_HKL.Text = is_leer(KG_R7_HR.Text) / is_leer(KG_R7_HK.Text)
            End If
        Else
            KG_R7_HR.Text = ""
            KG_HR.Text = Rohrsumme("KG")

        End If
    End Sub

End Class
