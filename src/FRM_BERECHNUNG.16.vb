' Keeps the heating figures of this form in step as rows are typed, for the storeys KG, EG, OG1
' and OG2, and for the totals of OG1, OG2 and DG. Row 1 of each storey is handled inline: a change
' to its HK box re-sums all twelve row HK boxes into the storey HK total and sets the row's HKL to
' HR divided by HK. Rows 2 to 12 pass their row number and storey prefix, as strings, to
' HK_Change. Writing a storey total raises that total's own TextChanged handler, which derives
' FÜHRUNGSBÖGEN, Stellantriebe and Klemmverschraubungen and calls Verteiler. All state lives in
' the text boxes, so the order in which the handlers fire is what carries values from row to total
' to the derived counts.
Imports System.Math

Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

#Region "KG R1"

    ''' <summary>
    ''' Each pass rebuilds KG_HK from all twelve row boxes rather than adjusting it by this row's
    ''' change, so the result never depends on the earlier total; with 3 in row 1, 2 in row 2 and
    ''' the other rows reading as zero, the sum 5 goes through Aufrunden into KG_HK.
    ''' </summary>
    Private Sub KG_R1_HK_TextChanged(sender As Object, e As EventArgs) Handles KG_R1_HK.TextChanged
        ' With no VA entry the row keeps no values: HK, HR and HKL are blanked and the storey total is
        ' rebuilt without them. Blanking HK raises this handler once more, but the text is then
        ' already empty, so no further event follows.
        If KG_R1_VA.Text = "" Then
            KG_R1_HK.Text = ""
            KG_R1_HR.Text = ""
            KG_R1_HKL.Text = ""
            KG_HK.Text = Aufrunden(CDbl(is_leer(KG_R1_HK.Text)) + CDbl(is_leer(KG_R2_HK.Text)) + CDbl(is_leer(KG_R3_HK.Text)) + CDbl(is_leer(KG_R4_HK.Text)) + CDbl(is_leer(KG_R5_HK.Text)) + CDbl(is_leer(KG_R6_HK.Text)) + CDbl(is_leer(KG_R7_HK.Text)) + CDbl(is_leer(KG_R8_HK.Text)) + CDbl(is_leer(KG_R9_HK.Text)) + CDbl(is_leer(KG_R10_HK.Text)) + CDbl(is_leer(KG_R11_HK.Text)) + is_leer(KG_R12_HK.Text))

        Else
            ' Only numeric text or an emptied box is accepted; IsNumeric follows the current
            ' culture, so decimal entries in that culture's format pass and reach the sum.
            If IsNumeric(KG_R1_HK.Text) OrElse KG_R1_HK.Text = "" Then
                ' The total is written before HKL, so anything reacting to KG_HK's TextChanged
                ' runs while this row's HKL still holds its old value.
                KG_HK.Text = Aufrunden(CDbl(is_leer(KG_R1_HK.Text)) + CDbl(is_leer(KG_R2_HK.Text)) + CDbl(is_leer(KG_R3_HK.Text)) + CDbl(is_leer(KG_R4_HK.Text)) + CDbl(is_leer(KG_R5_HK.Text)) + CDbl(is_leer(KG_R6_HK.Text)) + CDbl(is_leer(KG_R7_HK.Text)) + CDbl(is_leer(KG_R8_HK.Text)) + CDbl(is_leer(KG_R9_HK.Text)) + CDbl(is_leer(KG_R10_HK.Text)) + CDbl(is_leer(KG_R11_HK.Text)) + is_leer(KG_R12_HK.Text))
                ' This zero test guards the division below: a row whose HK is 0 or blank gets an
                ' empty HKL instead of a quotient.
                If CDbl(is_leer(KG_R1_HK.Text)) <> 0 Then
                    ' HKL is HR divided by HK, for example HR 12 and HK 4 give 3; the quotient is
                    ' written as it is, while the total goes through Aufrunden.
                    KG_R1_HKL.Text = is_leer(KG_R1_HR.Text) / is_leer(KG_R1_HK.Text)
                Else
                    KG_R1_HKL.Text = ""
                End If
            Else
                ' Writing 0 raises this handler again. The second pass sees numeric text and
                ' recomputes KG_HK with this row counted as zero, so any non-numeric entry other
                ' than an emptied box ends up as 0. An emptied box stays empty, so digits typed
                ' next are not joined to a 0.
                KG_R1_HK.Text = 0

            End If

        End If
    End Sub
#End Region

#Region "EG R1"

    ''' <summary>
    ''' Same flow as the KG row 1 handler, for the EG storey: the VA gate, then the numeric check,
    ''' then the full re-sum into EG_HK, then EG_R1_HKL.
    ''' </summary>
    Private Sub EG_R1_HK_TextChanged(sender As Object, e As EventArgs) Handles EG_R1_HK.TextChanged

        ' The VA box acts as the row's switch: while it is empty, nothing typed into HK survives,
        ' because the HK box is cleared at once.
        If EG_R1_VA.Text = "" Then
            EG_R1_HK.Text = ""
            EG_R1_HR.Text = ""
            EG_R1_HKL.Text = ""
            EG_HK.Text = Aufrunden(CDbl(is_leer(EG_R1_HK.Text)) + CDbl(is_leer(EG_R2_HK.Text)) + CDbl(is_leer(EG_R3_HK.Text)) + CDbl(is_leer(EG_R4_HK.Text)) + CDbl(is_leer(EG_R5_HK.Text)) + CDbl(is_leer(EG_R6_HK.Text)) + CDbl(is_leer(EG_R7_HK.Text)) + CDbl(is_leer(EG_R8_HK.Text)) + CDbl(is_leer(EG_R9_HK.Text)) + CDbl(is_leer(EG_R10_HK.Text)) + CDbl(is_leer(EG_R11_HK.Text)) + CDbl(is_leer(EG_R12_HK.Text)))
        Else
            If IsNumeric(EG_R1_HK.Text) OrElse EG_R1_HK.Text = "" Then
                EG_HK.Text = Aufrunden(CDbl(is_leer(EG_R1_HK.Text)) + CDbl(is_leer(EG_R2_HK.Text)) + CDbl(is_leer(EG_R3_HK.Text)) + CDbl(is_leer(EG_R4_HK.Text)) + CDbl(is_leer(EG_R5_HK.Text)) + CDbl(is_leer(EG_R6_HK.Text)) + CDbl(is_leer(EG_R7_HK.Text)) + CDbl(is_leer(EG_R8_HK.Text)) + CDbl(is_leer(EG_R9_HK.Text)) + CDbl(is_leer(EG_R10_HK.Text)) + CDbl(is_leer(EG_R11_HK.Text)) + CDbl(is_leer(EG_R12_HK.Text)))
                If CDbl(is_leer(EG_R1_HK.Text)) <> 0 Then
                    EG_R1_HKL.Text = is_leer(EG_R1_HR.Text) / is_leer(EG_R1_HK.Text)
                Else
                    EG_R1_HKL.Text = ""
                End If
            Else
                ' As in the KG row, writing 0 re-enters this handler, which then re-sums EG_HK
                ' with this row at zero.
                EG_R1_HK.Text = 0

            End If
        End If
    End Sub

#End Region



#Region "KG R2"

    ''' <summary>
    ''' From row 2 on, all computing is left to HK_Change, which receives the row number and storey
    ''' prefix as strings rather than the controls themselves.
    ''' </summary>
    Private Sub KG_R2_HK_TextChanged(sender As Object, e As EventArgs) Handles KG_R2_HK.TextChanged
        HK_Change("2", "KG")
    End Sub

#End Region

#Region "EG R2"

    ''' <summary>
    ''' The EG rows make the same call with the prefix "EG", so the handlers of one storey differ
    ''' only in these two arguments.
    ''' </summary>
    Private Sub EG_R2_HK_TextChanged(sender As Object, e As EventArgs) Handles EG_R2_HK.TextChanged
        HK_Change("2", "EG")

    End Sub
#End Region

#Region "KG R3"

    Private Sub KG_R3_HK_TextChanged(sender As Object, e As EventArgs) Handles KG_R3_HK.TextChanged
        HK_Change("3", "KG")

    End Sub
#End Region

#Region "EG R3"

    Private Sub EG_R3_HK_TextChanged(sender As Object, e As EventArgs) Handles EG_R3_HK.TextChanged
        HK_Change("3", "EG")

    End Sub
#End Region

#Region "KG R4"

    Private Sub KG_R4_HK_TextChanged(sender As Object, e As EventArgs) Handles KG_R4_HK.TextChanged
        HK_Change("4", "KG")

    End Sub
#End Region

#Region "EG R4"

    Private Sub EG_R4_HK_TextChanged(sender As Object, e As EventArgs) Handles EG_R4_HK.TextChanged
        HK_Change("4", "EG")

    End Sub
#End Region

#Region "KG R5"

    Private Sub KG_R5_HK_TextChanged(sender As Object, e As EventArgs) Handles KG_R5_HK.TextChanged
        HK_Change("5", "KG")

    End Sub
#End Region

#Region "EG R5"

    Private Sub EG_R5_HK_TextChanged(sender As Object, e As EventArgs) Handles EG_R5_HK.TextChanged
        HK_Change("5", "EG")

    End Sub
#End Region

#Region "KG R6"

    Private Sub KG_R6_HK_TextChanged(sender As Object, e As EventArgs) Handles KG_R6_HK.TextChanged
        HK_Change("6", "KG")

    End Sub
#End Region

#Region "EG R6"

    Private Sub EG_R6_HK_TextChanged(sender As Object, e As EventArgs) Handles EG_R6_HK.TextChanged
        HK_Change("6", "EG")

    End Sub
#End Region

#Region "KG R7"

    Private Sub KG_R7_HK_TextChanged(sender As Object, e As EventArgs) Handles KG_R7_HK.TextChanged
        HK_Change("7", "KG")

    End Sub
#End Region

#Region "EG R7"

    Private Sub EG_R7_HK_TextChanged(sender As Object, e As EventArgs) Handles EG_R7_HK.TextChanged
        HK_Change("7", "EG")

    End Sub
#End Region

#Region "KG R8"

    Private Sub KG_R8_HK_TextChanged(sender As Object, e As EventArgs) Handles KG_R8_HK.TextChanged

        HK_Change("8", "KG")
    End Sub
#End Region

#Region "EG R8"

    Private Sub EG_R8_HK_TextChanged(sender As Object, e As EventArgs) Handles EG_R8_HK.TextChanged
        HK_Change("8", "EG")

    End Sub
#End Region

#Region "KG R9"

    Private Sub KG_R9_HK_TextChanged(sender As Object, e As EventArgs) Handles KG_R9_HK.TextChanged
        HK_Change("9", "KG")

    End Sub
#End Region

#Region "EG R9"

    Private Sub EG_R9_HK_TextChanged(sender As Object, e As EventArgs) Handles EG_R9_HK.TextChanged
        HK_Change("9", "EG")

    End Sub
#End Region

#Region "KG R10"

    Private Sub KG_R10_HK_TextChanged(sender As Object, e As EventArgs) Handles KG_R10_HK.TextChanged
        HK_Change("10", "KG")

    End Sub
#End Region

#Region "EG R10"

    Private Sub EG_R10_HK_TextChanged(sender As Object, e As EventArgs) Handles EG_R10_HK.TextChanged
        HK_Change("10", "EG")

    End Sub
#End Region

#Region "KG R11"

    Private Sub KG_R11_HK_TextChanged(sender As Object, e As EventArgs) Handles KG_R11_HK.TextChanged
        HK_Change("11", "KG")

    End Sub
#End Region

#Region "EG R11"

    Private Sub EG_R11_HK_TextChanged(sender As Object, e As EventArgs) Handles EG_R11_HK.TextChanged
        HK_Change("11", "EG")

    End Sub
#End Region

#Region "KG R12"

    Private Sub KG_R12_HK_TextChanged(sender As Object, e As EventArgs) Handles KG_R12_HK.TextChanged
        HK_Change("12", "KG")

    End Sub
#End Region

#Region "EG R12"

    Private Sub EG_R12_HK_TextChanged(sender As Object, e As EventArgs) Handles EG_R12_HK.TextChanged
        HK_Change("12", "EG")

    End Sub
#End Region

#Region "OG 1"
    'Änderung Gesamt-Heizkörper verursacht Neuverteilung der Stellantriebe und Klemmverschraubungen
    Private Sub OG1_HR_TextChanged(sender As Object, e As EventArgs) Handles OG1_HR.TextChanged
        ' TACKERNADELN follows HR only while systemmatch returns "Tacker"; for any other result
        ' the box keeps whatever it last held.
        If systemmatch() = "Tacker" Then
            ' The HR text is multiplied by 3 through implicit conversion, so HR 10.5 gives 31.5
            ' before Aufrunden is applied.
            OG1_TACKERNADELN.Text = Aufrunden(OG1_HR.Text * 3)
        End If
    End Sub
    ''' <summary>
    ''' Runs whenever OG1_HK is written, including by the row handlers' re-sum, so each row edit
    ''' that changes the OG1 total redoes every derived count below.
    ''' </summary>
    Private Sub OG1_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_HK.TextChanged
        ' FÜHRUNGSBÖGEN is twice the total, for example 7 gives 14; it is taken before the next
        ' line writes OG1_HK back.
        OG1_FÜHRUNGSBÖGEN.Text = is_leer(OG1_HK.Text) * 2
        ' Writing back is_leer's result raises this handler again only if the text actually
        ' differs, since setting identical text raises no TextChanged; that second pass repeats
        ' every step with the new text.
        OG1_HK.Text = is_leer(OG1_HK.Text)
        ' All eleven count boxes from 2er to 12er are blanked before Verteiler runs, so no count
        ' from the previous total remains unless Verteiler writes it again.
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

        ' Verteiler gets the storey prefix and the total as text; it runs after the blanking and
        ' before Stellantriebe and Klemmverschraubungen are set.
        Verteiler("OG1", OG1_HK.Text)
        OG1_Stellantriebe.Text = OG1_HK.Text
        ' Klemmverschraubungen are twice the total while Stellantriebe equal it, so a total of 7
        ' gives 7 and 14.
        OG1_Klemmverschraubungen.Text = OG1_HK.Text * 2
    End Sub
    'Ende Änderung Gesamt-Heizkörper verursacht Neuverteilung der Stellantriebe und Klemmverschraubungen

    Private Sub OG1_R1_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_R1_HK.TextChanged
        ' Same gating and re-sum as KG row 1; whenever the sum changes OG1_HK's text, this handler
        ' also sets off the OG1 total handler above and with it Verteiler.
        If OG1_R1_VA.Text = "" Then
            OG1_R1_HK.Text = ""
            OG1_R1_HR.Text = ""
            OG1_R1_HKL.Text = ""
            OG1_HK.Text = Aufrunden(CDbl(is_leer(OG1_R1_HK.Text)) + CDbl(is_leer(OG1_R2_HK.Text)) + CDbl(is_leer(OG1_R3_HK.Text)) + CDbl(is_leer(OG1_R4_HK.Text)) + CDbl(is_leer(OG1_R5_HK.Text)) + CDbl(is_leer(OG1_R6_HK.Text)) + CDbl(is_leer(OG1_R7_HK.Text)) + CDbl(is_leer(OG1_R8_HK.Text)) + CDbl(is_leer(OG1_R9_HK.Text)) + CDbl(is_leer(OG1_R10_HK.Text)) + CDbl(is_leer(OG1_R11_HK.Text)) + CDbl(is_leer(OG1_R12_HK.Text)))
        Else
            If IsNumeric(OG1_R1_HK.Text) OrElse OG1_R1_HK.Text = "" Then
                OG1_HK.Text = Aufrunden(CDbl(is_leer(OG1_R1_HK.Text)) + CDbl(is_leer(OG1_R2_HK.Text)) + CDbl(is_leer(OG1_R3_HK.Text)) + CDbl(is_leer(OG1_R4_HK.Text)) + CDbl(is_leer(OG1_R5_HK.Text)) + CDbl(is_leer(OG1_R6_HK.Text)) + CDbl(is_leer(OG1_R7_HK.Text)) + CDbl(is_leer(OG1_R8_HK.Text)) + CDbl(is_leer(OG1_R9_HK.Text)) + CDbl(is_leer(OG1_R10_HK.Text)) + CDbl(is_leer(OG1_R11_HK.Text)) + CDbl(is_leer(OG1_R12_HK.Text)))
                If CDbl(is_leer(OG1_R1_HK.Text)) <> 0 Then
                    ' HKL divides HR by HK, for example HR 9 and HK 2 give 4.5.
                    OG1_R1_HKL.Text = is_leer(OG1_R1_HR.Text) / is_leer(OG1_R1_HK.Text)
                Else
                    OG1_R1_HKL.Text = ""
                End If
            Else
                ' Non-numeric text becomes 0, which re-enters this handler and re-sums OG1_HK with
                ' the row at zero.
                OG1_R1_HK.Text = 0

            End If
        End If
    End Sub
#End Region

#Region "OG 1R2"

    ''' <summary>
    ''' OG1 rows 2 to 12 hand the work to HK_Change with the prefix "OG1"; only row 1 is computed
    ''' inline.
    ''' </summary>
    Private Sub OG1_R2_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_R2_HK.TextChanged
        HK_Change("2", "OG1")

    End Sub
#End Region

#Region "OG 1 R3"

    Private Sub OG1_R3_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_R3_HK.TextChanged
        HK_Change("3", "OG1")

    End Sub
#End Region

#Region "OG 1R4"

    Private Sub OG1_R4_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_R4_HK.TextChanged
        HK_Change("4", "OG1")
    End Sub
#End Region

#Region "OG 1 R5"

    Private Sub OG1_R5_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_R5_HK.TextChanged
        HK_Change("5", "OG1")
    End Sub
#End Region

#Region "OG 1 R 6"

    Private Sub OG1_R6_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_R6_HK.TextChanged
        HK_Change("6", "OG1")
    End Sub
#End Region

#Region "OG 1 R 7"

    Private Sub OG1_R7_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_R7_HK.TextChanged
        HK_Change("7", "OG1")
    End Sub
#End Region

#Region "OG 1 R 8"

    Private Sub OG1_R8_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_R8_HK.TextChanged
        HK_Change("8", "OG1")
    End Sub
#End Region

#Region "OG 1 R 9"

    Private Sub OG1_R9_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_R9_HK.TextChanged
        HK_Change("9", "OG1")
    End Sub

#End Region

#Region "OG 1 R 10"

    Private Sub OG1_R10_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_R10_HK.TextChanged
        HK_Change("10", "OG1")
    End Sub

#End Region

#Region "OG 1 R 11"

    Private Sub OG1_R11_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_R11_HK.TextChanged
        HK_Change("11", "OG1")
    End Sub

#End Region

#Region "OG 1 R 12"

    Private Sub OG1_R12_HK_TextChanged(sender As Object, e As EventArgs) Handles OG1_R12_HK.TextChanged
        HK_Change("12", "OG1")
    End Sub

#End Region

#Region "OG 2"
    'Änderung Gesamt-Heizkörper verursacht Neuverteilung der Stellantriebe und Klemmverschraubungen
    Private Sub OG2_HR_TextChanged(sender As Object, e As EventArgs) Handles OG2_HR.TextChanged
        ' Same Tacker rule as OG1: HR times 3, passed through Aufrunden, and no change while
        ' systemmatch returns anything other than "Tacker".
        If systemmatch() = "Tacker" Then
            OG2_TACKERNADELN.Text = Aufrunden(OG2_HR.Text * 3)
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the OG1 total handler; here the targets are the upper-case boxes OG2_STELLANTRIEBE
    ''' and OG2_KLEMMVERSCHRAUBUNGEN.
    ''' </summary>
    Private Sub OG2_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_HK.TextChanged
        OG2_FÜHRUNGSBÖGEN.Text = is_leer(OG2_HK.Text) * 2
        OG2_HK.Text = is_leer(OG2_HK.Text)
        OG2_2er.Text = ""
        OG2_3er.Text = ""
        OG2_4er.Text = ""
        OG2_5er.Text = ""
        OG2_6er.Text = ""
        OG2_7er.Text = ""
        OG2_8er.Text = ""
        OG2_9er.Text = ""
        OG2_10er.Text = ""
        OG2_11er.Text = ""
        OG2_12er.Text = ""

        ' Verteiler is called with "OG2" in the same order as OG1: blank the count boxes,
        ' distribute, then set Stellantriebe and Klemmverschraubungen.
        Verteiler("OG2", OG2_HK.Text)
        OG2_STELLANTRIEBE.Text = OG2_HK.Text
        ' The multiplication reads OG2_HK after it has been written back, for example a total of 5
        ' yields 10.
        OG2_KLEMMVERSCHRAUBUNGEN.Text = OG2_HK.Text * 2
    End Sub
    'Ende Änderung Gesamt-Heizkörper verursacht Neuverteilung der Stellantriebe und Klemmverschraubungen
    Private Sub OG2_R1_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_R1_HK.TextChanged
        ' Same flow as OG1 row 1; the OG2_HK write at the end of either branch is what drives the
        ' OG2 total handler.
        If OG2_R1_VA.Text = "" Then
            OG2_R1_HK.Text = ""
            OG2_R1_HR.Text = ""
            OG2_R1_HKL.Text = ""
            OG2_HK.Text = Aufrunden(CDbl(is_leer(OG2_R1_HK.Text)) + CDbl(is_leer(OG2_R2_HK.Text)) + CDbl(is_leer(OG2_R3_HK.Text)) + CDbl(is_leer(OG2_R4_HK.Text)) + CDbl(is_leer(OG2_R5_HK.Text)) + CDbl(is_leer(OG2_R6_HK.Text)) + CDbl(is_leer(OG2_R7_HK.Text)) + CDbl(is_leer(OG2_R8_HK.Text)) + CDbl(is_leer(OG2_R9_HK.Text)) + CDbl(is_leer(OG2_R10_HK.Text)) + CDbl(is_leer(OG2_R11_HK.Text)) + CDbl(is_leer(OG2_R12_HK.Text)))
        Else
            If IsNumeric(OG2_R1_HK.Text) OrElse OG2_R1_HK.Text = "" Then
                OG2_HK.Text = Aufrunden(CDbl(is_leer(OG2_R1_HK.Text)) + CDbl(is_leer(OG2_R2_HK.Text)) + CDbl(is_leer(OG2_R3_HK.Text)) + CDbl(is_leer(OG2_R4_HK.Text)) + CDbl(is_leer(OG2_R5_HK.Text)) + CDbl(is_leer(OG2_R6_HK.Text)) + CDbl(is_leer(OG2_R7_HK.Text)) + CDbl(is_leer(OG2_R8_HK.Text)) + CDbl(is_leer(OG2_R9_HK.Text)) + CDbl(is_leer(OG2_R10_HK.Text)) + CDbl(is_leer(OG2_R11_HK.Text)) + CDbl(is_leer(OG2_R12_HK.Text)))
                If CDbl(is_leer(OG2_R1_HK.Text)) <> 0 Then
                    ' Reached only with HK nonzero, so with HR 6 and HK 4, for example, HKL shows
                    ' 1.5.
                    OG2_R1_HKL.Text = is_leer(OG2_R1_HR.Text) / is_leer(OG2_R1_HK.Text)
                Else
                    OG2_R1_HKL.Text = ""
                End If
            Else
                OG2_R1_HK.Text = 0

            End If
        End If
    End Sub
#End Region

#Region "OG2 R2_HK"

    ''' <summary>
    ''' OG2 rows pass "OG2" and their row number to HK_Change; the storey total is then the concern
    ''' of that call.
    ''' </summary>
    Private Sub OG2_R2_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_R2_HK.TextChanged
        HK_Change("2", "OG2")

    End Sub
#End Region

#Region "OG2 R3_HK"

    Private Sub OG2_R3_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_R3_HK.TextChanged
        HK_Change("3", "OG2")

    End Sub
#End Region

#Region "OG2 R4"

    Private Sub OG2_R4_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_R4_HK.TextChanged
        HK_Change("4", "OG2")

    End Sub
#End Region

#Region "OG2 R5"

    Private Sub OG2_R5_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_R5_HK.TextChanged
        HK_Change("5", "OG2")

    End Sub
#End Region

#Region "OG2 R6"

    Private Sub OG2_R6_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_R6_HK.TextChanged
        HK_Change("6", "OG2")

    End Sub
#End Region

#Region "OG2 R7"

    Private Sub OG2_R7_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_R7_HK.TextChanged
        HK_Change("7", "OG2")

    End Sub
#End Region

#Region "OG2 R 8"

    Private Sub OG2_R8_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_R8_HK.TextChanged
        HK_Change("8", "OG2")

    End Sub
#End Region

#Region "OG2 R9"

    Private Sub OG2_R9_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_R9_HK.TextChanged
        HK_Change("9", "OG2")

    End Sub
#End Region

#Region "OG2 R10"

    Private Sub OG2_R10_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_R10_HK.TextChanged
        HK_Change("10", "OG2")

    End Sub
#End Region

#Region "OG2 R11"

    Private Sub OG2_R11_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_R11_HK.TextChanged
        HK_Change("11", "OG2")

    End Sub
#End Region

#Region "OG2 R12"

    Private Sub OG2_R12_HK_TextChanged(sender As Object, e As EventArgs) Handles OG2_R12_HK.TextChanged
        HK_Change("12", "OG2")

    End Sub
#End Region

#Region "DG"
    'Änderung Gesamt-Heizkörper verursacht Neuverteilung der Stellantriebe und Klemmverschraubungen
    Private Sub DG_HR_TextChanged(sender As Object, e As EventArgs) Handles DG_HR.TextChanged
        ' DG follows the same rule: while systemmatch returns "Tacker", HR 8 gives 24 before
        ' Aufrunden.
        If systemmatch() = "Tacker" Then
            DG_TACKERNADELN.Text = Aufrunden(DG_HR.Text * 3)
        End If
    End Sub
    ''' <summary>
    ''' The DG total handler repeats the OG steps with the prefix "DG", from FÜHRUNGSBÖGEN through
    ''' Verteiler to the two derived counts.
    ''' </summary>
    Private Sub DG_HK_TextChanged(sender As Object, e As EventArgs) Handles DG_HK.TextChanged
        DG_FÜHRUNGSBÖGEN.Text = is_leer(DG_HK.Text) * 2
        DG_HK.Text = is_leer(DG_HK.Text)
        DG_2er.Text = ""
        DG_3er.Text = ""
        DG_4er.Text = ""
        DG_5er.Text = ""
        DG_6er.Text = ""
        DG_7er.Text = ""
        DG_8er.Text = ""
        DG_9er.Text = ""
        DG_10er.Text = ""
        DG_11er.Text = ""
        DG_12er.Text = ""

        ' Verteiler sees the written-back DG total only after all eleven count boxes are empty.
        Verteiler("DG", DG_HK.Text)
        DG_STELLANTRIEBE.Text = DG_HK.Text
        ' DG_KLEMMVERSCHRAUBUNGEN doubles the total, for example 12 gives 24, while
        ' DG_STELLANTRIEBE above copies the total unchanged.
        DG_KLEMMVERSCHRAUBUNGEN.Text = DG_HK.Text * 2
    End Sub
    'Ende Änderung Gesamt-Heizkörper verursacht Neuverteilung der Stellantriebe und Klemmverschraubungen
#End Region

End Class
