' Keeps the HKL boxes and the floor totals EG_HR and OG1_HR in step as the HR boxes for EG rooms
' R8 to R12 and OG1 rooms R1 to R7 are edited. Each handler follows one path. It checks the new HR
' text with IsNumeric, then refreshes the floor total through Rohrsumme with that floor's key.
' Unless the room's HK box reads R in any case, or its value is 0, it then writes HR divided by HK
' into the room's HKL box. Non-numeric HR text is wiped and the total is refreshed again. The
' handlers share nothing but the form's controls.
Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form


    Private Sub EG_R8_HR_TextChanged(sender As Object, e As EventArgs) Handles EG_R8_HR.TextChanged

        If IsNumeric(EG_R8_HR.Text) Then

            Dim HKMenge As String
            ' StrConv to uppercase makes "r" and "R" both take the skip branch below. Any other HK
            ' text goes on to the zero check.
            HKMenge = StrConv(Me.EG_R8_HK.Text, VbStrConv.Uppercase)

            ' The total is refreshed before the quotient, while EG_R8_HR already holds the new
            ' text, so Rohrsumme sees the edited value.
            EG_HR.Text = Rohrsumme("EG")

            ' The empty Then branch is deliberate: an HK of R means no quotient is written, and
            ' EG_R8_HKL keeps whatever it showed before.
            If HKMenge = "R" Then
            Else
                ' The zero test prevents dividing by zero. For example, if is_leer yields 60 for
                ' HR and 3 for HK, EG_R8_HKL shows 20. If HK is 0, HKL is left unchanged.
                If CDbl(is_leer(EG_R8_HK.Text)) <> 0 Then EG_R8_HKL.Text = is_leer(EG_R8_HR.Text) / is_leer(EG_R8_HK.Text)
            End If

        Else
            ' Assigning empty text raises TextChanged again. Empty text fails IsNumeric, so that
            ' call also lands here and the box stays empty. EG_HR is recomputed on this path too,
            ' so the floor total no longer includes the removed value.
            Me.EG_R8_HR.Text = ""
            EG_HR.Text = Rohrsumme("EG")
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the EG_R8 handler with R9's boxes. Only control names differ, so a change to
    ''' one handler has to be copied to all of them.
    ''' </summary>
    Private Sub EG_R9_HR_TextChanged(sender As Object, e As EventArgs) Handles EG_R9_HR.TextChanged
        If IsNumeric(EG_R9_HR.Text) Then

            Dim HKMenge As String
            HKMenge = StrConv(Me.EG_R9_HK.Text, VbStrConv.Uppercase)

            EG_HR.Text = Rohrsumme("EG")

            If HKMenge = "R" Then
            Else
                If CDbl(is_leer(EG_R9_HK.Text)) <> 0 Then EG_R9_HKL.Text = is_leer(EG_R9_HR.Text) / is_leer(EG_R9_HK.Text)
            End If
        Else
            ' Clearing the box re-enters this handler once. That pass fails IsNumeric and lands
            ' here again, exactly as for R8.
            EG_R9_HR.Text = ""
            EG_HR.Text = Rohrsumme("EG")
        End If

    End Sub

    Private Sub EG_R10_HR_TextChanged(sender As Object, e As EventArgs) Handles EG_R10_HR.TextChanged
        If IsNumeric(EG_R10_HR.Text) Then

            Dim HKMenge As String
            HKMenge = StrConv(Me.EG_R10_HK.Text, VbStrConv.Uppercase)

            EG_HR.Text = Rohrsumme("EG")

            If HKMenge = "R" Then
            Else
                ' With HR 45 and HK 2, EG_R10_HKL receives 22.5. The division yields a Double, and
                ' that is what gets assigned to Text.
                If CDbl(is_leer(EG_R10_HK.Text)) <> 0 Then EG_R10_HKL.Text = is_leer(EG_R10_HR.Text) / is_leer(EG_R10_HK.Text)
            End If
        Else
            EG_R10_HR.Text = ""
            ' EG_R10_HKL is not cleared on this path, so it can still show a quotient from the
            ' last valid HR value.
            EG_HR.Text = Rohrsumme("EG")
        End If

    End Sub

    Private Sub EG_R11_HR_TextChanged(sender As Object, e As EventArgs) Handles EG_R11_HR.TextChanged
        If IsNumeric(EG_R11_HR.Text) Then

            Dim HKMenge As String
            HKMenge = StrConv(Me.EG_R11_HK.Text, VbStrConv.Uppercase)

            EG_HR.Text = Rohrsumme("EG")

            If HKMenge = "R" Then
            Else
                ' An HK box holding R or 0 leaves EG_R11_HKL untouched, as in the other EG
                ' handlers.
                If CDbl(is_leer(EG_R11_HK.Text)) <> 0 Then EG_R11_HKL.Text = is_leer(EG_R11_HR.Text) / is_leer(EG_R11_HK.Text)
            End If
        Else
            EG_R11_HR.Text = ""
            EG_HR.Text = Rohrsumme("EG")
        End If

    End Sub

    Private Sub EG_R12_HR_TextChanged(sender As Object, e As EventArgs) Handles EG_R12_HR.TextChanged
        If IsNumeric(EG_R12_HR.Text) Then

            Dim HKMenge As String
            HKMenge = StrConv(Me.EG_R12_HK.Text, VbStrConv.Uppercase)

            EG_HR.Text = Rohrsumme("EG")

            If HKMenge = "R" Then
            Else
                If CDbl(is_leer(EG_R12_HK.Text)) <> 0 Then EG_R12_HKL.Text = is_leer(EG_R12_HR.Text) / is_leer(EG_R12_HK.Text)
            End If
        Else
            ' The wiped HR box no longer feeds into the value Rohrsumme("EG") returns for EG_HR.
            EG_R12_HR.Text = ""
            EG_HR.Text = Rohrsumme("EG")
        End If

    End Sub


    Private Sub OG1_R1_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_R1_HR.TextChanged

        If IsNumeric(OG1_R1_HR.Text) Then


            ' OG1 handlers pass "OG1" to Rohrsumme and write OG1_HR, keeping this floor's total
            ' separate from EG_HR.
            OG1_HR.Text = Rohrsumme("OG1")


            ' Unlike the other rooms' handlers, this one has no "R" check, so the length per
            ' circuit is computed from OG1_R1_HK whenever that box holds no 0.
            If CDbl(is_leer(OG1_R1_HK.Text)) <> 0 Then OG1_R1_HKL.Text = is_leer(OG1_R1_HR.Text) / is_leer(OG1_R1_HK.Text)


        Else
            OG1_R1_HR.Text = ""
            OG1_HR.Text = Rohrsumme("OG1")
        End If
    End Sub

    Private Sub OG1_R2_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_R2_HR.TextChanged
        If IsNumeric(OG1_R2_HR.Text) Then
            Dim HKMenge As String
            ' From R2 on, OG1 handlers uppercase the HK text and skip the quotient for R, matching
            ' the EG pattern.
            HKMenge = StrConv(Me.OG1_R2_HK.Text, VbStrConv.Uppercase)

            OG1_HR.Text = Rohrsumme("OG1")

            If HKMenge = "R" Then
            Else
                If CDbl(is_leer(OG1_R2_HK.Text)) <> 0 Then OG1_R2_HKL.Text = is_leer(OG1_R2_HR.Text) / is_leer(OG1_R2_HK.Text)
            End If

        Else
            OG1_R2_HR.Text = ""
            OG1_HR.Text = Rohrsumme("OG1")
        End If

    End Sub

    Private Sub OG1_R3_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_R3_HR.TextChanged
        If IsNumeric(OG1_R3_HR.Text) Then
            Dim HKMenge As String
            HKMenge = StrConv(Me.OG1_R3_HK.Text, VbStrConv.Uppercase)


            OG1_HR.Text = Rohrsumme("OG1")

            If HKMenge = "R" Then
            Else
                ' With HR 30 and HK 4, OG1_R3_HKL gets 7.5.
                If CDbl(is_leer(OG1_R3_HK.Text)) <> 0 Then OG1_R3_HKL.Text = is_leer(OG1_R3_HR.Text) / is_leer(OG1_R3_HK.Text)
            End If
        Else
            OG1_R3_HR.Text = ""
            OG1_HR.Text = Rohrsumme("OG1")
        End If
    End Sub

    Private Sub OG1_R4_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_R4_HR.TextChanged
        If IsNumeric(OG1_R4_HR.Text) Then
            Dim HKMenge As String
            HKMenge = StrConv(Me.OG1_R4_HK.Text, VbStrConv.Uppercase)

            OG1_HR.Text = Rohrsumme("OG1")

            If HKMenge = "R" Then
            Else
                If CDbl(is_leer(OG1_R4_HK.Text)) <> 0 Then OG1_R4_HKL.Text = is_leer(OG1_R4_HR.Text) / is_leer(OG1_R4_HK.Text)
            End If

        Else
            ' As elsewhere, this assignment re-raises TextChanged, and that second pass ends on
            ' this same branch.
            OG1_R4_HR.Text = ""
            OG1_HR.Text = Rohrsumme("OG1")
        End If

    End Sub

    Private Sub OG1_R5_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_R5_HR.TextChanged
        If IsNumeric(OG1_R5_HR.Text) Then
            Dim HKMenge As String
            HKMenge = StrConv(Me.OG1_R5_HK.Text, VbStrConv.Uppercase)

            OG1_HR.Text = Rohrsumme("OG1")

            If HKMenge = "R" Then
            Else
                If CDbl(is_leer(OG1_R5_HK.Text)) <> 0 Then OG1_R5_HKL.Text = is_leer(OG1_R5_HR.Text) / is_leer(OG1_R5_HK.Text)
            End If

        Else
            OG1_R5_HR.Text = ""
            OG1_HR.Text = Rohrsumme("OG1")
        End If

    End Sub

    Private Sub OG1_R6_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_R6_HR.TextChanged
        If IsNumeric(OG1_R6_HR.Text) Then
            Dim HKMenge As String
            HKMenge = StrConv(Me.OG1_R6_HK.Text, VbStrConv.Uppercase)

            OG1_HR.Text = Rohrsumme("OG1")

            If HKMenge = "R" Then
            Else
                ' Only this room's HK and HR boxes feed its HKL. Other rooms' HKL boxes are not
                ' touched by this handler.
                If CDbl(is_leer(OG1_R6_HK.Text)) <> 0 Then OG1_R6_HKL.Text = is_leer(OG1_R6_HR.Text) / is_leer(OG1_R6_HK.Text)
            End If

        Else
            OG1_R6_HR.Text = ""
            OG1_HR.Text = Rohrsumme("OG1")
        End If

    End Sub

    Private Sub OG1_R7_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_R7_HR.TextChanged
        If IsNumeric(OG1_R7_HR.Text) Then
            Dim HKMenge As String
            HKMenge = StrConv(Me.OG1_R7_HK.Text, VbStrConv.Uppercase)

            OG1_HR.Text = Rohrsumme("OG1")

            If HKMenge = "R" Then
            Else
                If CDbl(is_leer(OG1_R7_HK.Text)) <> 0 Then OG1_R7_HKL.Text = is_leer(OG1_R7_HR.Text) / is_leer(OG1_R7_HK.Text)
            End If

        Else
            OG1_R7_HR.Text = ""
            ' OG1_R7 is the last OG1 room handled here. Its empty-text path refreshes OG1_HR but
            ' leaves OG1_R7_HKL as it was.
            OG1_HR.Text = Rohrsumme("OG1")
        End If
    End Sub


End Class
