' Keeps the DG total in DG_HK in step with the twelve row fields DG_R1_HK to DG_R12_HK as the user
' edits them. Row 1 is handled inline. If DG_R1_VA is empty, its handler clears the row; otherwise
' it re-sums all twelve rows and derives DG_R1_HKL from DG_R1_HR and DG_R1_HK. Rows 2 to 12 pass
' their row number and the "DG" prefix to HK_Change. The save button hands "0" to save_calc.
Imports System.Security

Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to row 1's HK text, so DG_HK is recomputed after each edit rather than
    ''' on demand.
    ''' </summary>
    Private Sub DG_R1_HK_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DG_R1_HK.TextChanged
        ' With no DG_R1_VA value the whole of row 1 is blanked, yet the total is still rebuilt so
        ' that row 1 no longer contributes to DG_HK.
        If DG_R1_VA.Text = "" Then
            DG_R1_HK.Text = ""
            DG_R1_HR.Text = ""
            DG_R1_HKL.Text = ""
            ' Each row's text passes through is_leer before CDbl, the same conversion the second
            ' branch uses, so both branches build DG_HK the same way before Aufrunden is applied.
            Dim hk_summe_dg As Double = CDbl(is_leer(DG_R1_HK.Text)) + _
                                        CDbl(is_leer(DG_R2_HK.Text)) + _
                                        CDbl(is_leer(DG_R3_HK.Text)) + _
                                        CDbl(is_leer(DG_R4_HK.Text)) + _
                                        CDbl(is_leer(DG_R5_HK.Text)) + _
                                        CDbl(is_leer(DG_R6_HK.Text)) + _
                                        CDbl(is_leer(DG_R7_HK.Text)) + _
                                        CDbl(is_leer(DG_R8_HK.Text)) + _
                                        CDbl(is_leer(DG_R9_HK.Text)) + _
                                        CDbl(is_leer(DG_R10_HK.Text)) + _
                                        CDbl(is_leer(DG_R11_HK.Text)) + _
                                        CDbl(is_leer(DG_R12_HK.Text))


            DG_HK.Text = Aufrunden(hk_summe_dg)

            Exit Sub
        End If


        ' Blank counts as acceptable input here, so deleting the value still updates the total
        ' instead of being forced to 0.
        If IsNumeric(DG_R1_HK.Text) OrElse DG_R1_HK.Text = "" Then
            Dim hk_summe_dg As Double = CDbl(is_leer(DG_R1_HK.Text)) + _
                                       CDbl(is_leer(DG_R2_HK.Text)) + _
                                       CDbl(is_leer(DG_R3_HK.Text)) + _
                                       CDbl(is_leer(DG_R4_HK.Text)) + _
                                       CDbl(is_leer(DG_R5_HK.Text)) + _
                                       CDbl(is_leer(DG_R6_HK.Text)) + _
                                       CDbl(is_leer(DG_R7_HK.Text)) + _
                                       CDbl(is_leer(DG_R8_HK.Text)) + _
                                       CDbl(is_leer(DG_R9_HK.Text)) + _
                                       CDbl(is_leer(DG_R10_HK.Text)) + _
                                       CDbl(is_leer(DG_R11_HK.Text)) + _
                                       CDbl(is_leer(DG_R12_HK.Text))

            DG_HK.Text = Aufrunden(hk_summe_dg)
            ' The division runs only for a nonzero HK, which avoids dividing by zero; for example
            ' HR 300 and HK 4 give DG_R1_HKL 75.
            If CDbl(is_leer(DG_R1_HK.Text)) <> 0 Then
                DG_R1_HKL.Text = is_leer(DG_R1_HR.Text) / is_leer(DG_R1_HK.Text)
            Else
                DG_R1_HKL.Text = ""
            End If
        Else
            ' Non-numeric text is replaced by 0, which changes Text and so raises this handler
            ' again; that pass takes the numeric branch, re-sums with row 1 as 0 and blanks
            ' DG_R1_HKL because HK is zero.
            DG_R1_HK.Text = 0
        End If

    End Sub
    ''' <summary>
    ''' Rows 2 to 12 share HK_Change, given the row number as a string and the "DG" prefix.
    ''' </summary>
    Private Sub DG_R2_HK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_R2_HK.TextChanged
        HK_Change("2", "DG")
    End Sub
    Private Sub DG_R3_HK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_R3_HK.TextChanged
        HK_Change("3", "DG")
    End Sub
    Private Sub DG_R4_HK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_R4_HK.TextChanged
        HK_Change("4", "DG")
    End Sub
    Private Sub DG_R5_HK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_R5_HK.TextChanged
        HK_Change("5", "DG")
    End Sub
    Private Sub DG_R6_HK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_R6_HK.TextChanged
        HK_Change("6", "DG")
    End Sub
    Private Sub DG_R7_HK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_R7_HK.TextChanged
        HK_Change("7", "DG")
    End Sub
    Private Sub DG_R8_HK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_R8_HK.TextChanged
        HK_Change("8", "DG")
    End Sub
    Private Sub DG_R9_HK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_R9_HK.TextChanged
        HK_Change("9", "DG")
    End Sub
    Private Sub DG_R10_HK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_R10_HK.TextChanged
        HK_Change("10", "DG")
    End Sub
    Private Sub DG_R11_HK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_R11_HK.TextChanged
        HK_Change("11", "DG")
    End Sub
    Private Sub DG_R12_HK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_R12_HK.TextChanged
        HK_Change("12", "DG")
    End Sub
    ''' <summary>
    ''' Saving is delegated to save_calc with the argument "0".
    ''' </summary>
    Private Sub BTN_SPEICHERN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_SPEICHERN.Click
        save_calc("0")
    End Sub
End Class
