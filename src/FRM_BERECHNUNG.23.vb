' Recomputes one room's floor-heating figures after its size or floor build-up variant changes,
' then rebuilds building-wide area totals per variant for the dry systems. Controls are found by
' name: the floor prefix and room number form names such as EG_R3_L, which getTextboxByString and
' getcomboboxByString turn into the form's text and combo boxes. Values pass through those text
' boxes in a fixed order: length and width give the area, the area and variant give the pipe
' length, and the pipe length or the area gives the circuit count. The QM_VA fields are form state
' that each call zeroes and then refills from every room on the form.
Imports System.Math
Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Raum must be text that CDbl can read as a number, because the neighbouring room's names are
    ''' built from CDbl(Raum) + 1, so room "3" also yields names ending in R4. Etage is the floor
    ''' prefix, one of KG, EG, OG1, OG2 or DG in the sums below. Nothing is assigned to the function
    ''' name, so a caller gets the default Nothing; every result is left in the controls and in the
    ''' QM_VA fields.
    ''' </summary>
    Function VA_Change(ByVal Raum As String, ByVal Etage As String)
        'Name der Combobox Bodenaufbau / Varianten
        Dim Bodendeckeveinstellung As String = Etage & "_R" & Raum & "_VA"
        'Name der Textbox Länge
        Dim Raum_Laenge As String = Etage & "_R" & Raum & "_L"
        'Name der Textbox Breite
        Dim Raum_Breite As String = Etage & "_R" & Raum & "_B"
        'Name der Textbox Fläche
        Dim Raum_QM As String = Etage & "_R" & Raum & "_QM"
        'Name der Textbox Anzahl Heizkreise
        Dim Raum_HK As String = Etage & "_R" & Raum & "_HK"
        'Name der Textbox Rohrlänge Raum
        Dim Raum_HR As String = Etage & "_R" & Raum & "_HR"
        'Name der Textbox Rohrlänge bei Holz im Raum
        Dim Holz_Raum_HR As String = Etage & "_R" & Raum & "_HKL"
        'Name der Textbox Fläche für den nächsten Raum (Außenbauteil)
        Dim Raum_QM_AW As String = Etage & "_R" & CDbl(CDbl(Raum) + 1) & "_QM"
        'Name der Textbox Anzahl Heizkreise für den nächsten Raum (Außenbauteil)
        Dim Raum_HK_AW As String = Etage & "_R" & CDbl(CDbl(Raum) + 1) & "_HK"
        'Name der Combobox Bodendeckeveinstellung für den nächsten Raum (Außenbauteil)
        Dim Bodendeckeveinstellung_AW As String = Etage & "_R" & CDbl(CDbl(Raum) + 1) & "_VA"
        'Name der Textbox Länge für den nächsten Raum (Außenbauteil)
        Dim Raum_Laenge_AW As String = Etage & "_R" & CDbl(CDbl(Raum) + 1) & "_L"
        'Name der Textbox Breite für den nächsten Raum (Außenbauteil)
        Dim Raum_Breite_AW As String = Etage & "_R" & CDbl(CDbl(Raum) + 1) & "_B"

        '##### BERECHNUNG FLÄCHE Raum #####
        getTextboxByString(Raum_QM).Text() = is_leer(getTextboxByString(Raum_Laenge).Text()) * is_leer(getTextboxByString(Raum_Breite).Text())
        '##### ENDE BERECHNUNG FLÄCHE Raum #####

        '##### BERECHNUNG Heizrohrlänge Raum #####
        If getcomboboxByString(Bodendeckeveinstellung).Text <> "" Then
            ' This step runs only when a variant is chosen; with an empty combo box the
            ' pipe-length box keeps whatever it held before, and the circuit count below is then
            ' worked out from that older value. HEIZROHR gets the variant text exactly as shown,
            ' for example "125 mm", and the area as a Double. CDbl reads the area written just
            ' above, so the area step has to come first, and the text written there must be
            ' readable by CDbl under the current culture.
            getTextboxByString(Raum_HR).Text() = HEIZROHR(getcomboboxByString(Bodendeckeveinstellung).Text, CDbl(getTextboxByString(Raum_QM).Text))
        End If
        '##### ENDE BERECHNUNG Heizrohrlänge Raum #####

        '##### BERECHNUNG HEIZKREISEANZAHL Raum #####
        If is_leer(getTextboxByString(Raum_HR).Text()) > 120 Then
            ' The pipe length is split into portions of 120: a pipe length of 150 gives 150 / 120
            ' = 1.25, and that quotient is handed to Aufrunden. The comparison goes through
            ' is_leer, but the division uses the raw text and relies on Visual Basic's implicit
            ' conversion from string to number.
            getTextboxByString(Raum_HK).Text() = Aufrunden(getTextboxByString(Raum_HR).Text() / 120)
        Else
            ' Whenever is_leer reports a pipe length of 120 or less, the count comes from the area
            ' instead: a 5 by 4 room has 20 square metres, and 20 / 25.26 gives about 0.79 before
            ' Aufrunden. As in the other branch, the text is divided directly and is not passed
            ' through is_leer.
            getTextboxByString(Raum_HK).Text() = Aufrunden(getTextboxByString(Raum_QM).Text() / 25.26)
        End If
        '##### ENDE BERECHNUNG HEIZKREISEANZAHL Raum #####

        '##### BERECHNUNG QM VA Trockensysteme #####
        QM_VA100 = 0
        ' All totals are cleared on every call and rebuilt from all rooms, so they never build up
        ' across calls. QM_VA100, QM_VA150, QM_VA200 and QM_VA300 stay at zero in this method,
        ' because the sums below only add to QM_VA125 and QM_VA250.
        QM_VA125 = 0
        QM_VA150 = 0
        QM_VA200 = 0
        QM_VA250 = 0
        QM_VA300 = 0
        ' SYSTEM_MESSAGE takes the selected system name on every call, whether or not it is one of
        ' the dry systems tested next.
        SYSTEM_MESSAGE = INPUT_SYSTEM.Text()
        ' The totals are filled only for these four exact system names; for any other text in
        ' INPUT_SYSTEM they remain zero from the reset above. Or evaluates all four comparisons
        ' rather than stopping at the first match.
        If INPUT_SYSTEM.Text() = "COSMO Trockensystem EPS" Or INPUT_SYSTEM.Text() = "COSMO Trockensystem ÖKO" Or INPUT_SYSTEM.Text() = "FLOORTEC Trockensystem EPS" Or INPUT_SYSTEM.Text() = "FLOORTEC Trockensystem ECO" Then

            '##### KG #####
            If KG_R1_VA.Text() = "125 mm" Then
                ' Each room adds its area to exactly one of two totals: variant text that is
                ' exactly "125 mm" goes to QM_VA125, and anything else goes to QM_VA250. For
                ' example, KG rooms 1 and 2 with 12 and 8 square metres, the first set to "125 mm"
                ' and the second to another variant, give QM_VA125 = 12 and QM_VA250 = 8 from
                ' those two rooms.
                QM_VA125 = QM_VA125 + is_leer(KG_R1_QM.Text())
            Else
                ' A room with no variant selected also lands here, since an empty combo box does
                ' not equal "125 mm"; what it adds depends on what is_leer returns for its area
                ' text.
                QM_VA250 = QM_VA250 + is_leer(KG_R1_QM.Text())
            End If
            ' Rooms other than the one passed in are read as they stand and not recomputed, so
            ' their area boxes must already hold current values for the totals to be right.
            If KG_R2_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(KG_R2_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(KG_R2_QM.Text())
            End If
            If KG_R3_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(KG_R3_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(KG_R3_QM.Text())
            End If
            If KG_R4_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(KG_R4_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(KG_R4_QM.Text())
            End If
            If KG_R5_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(KG_R5_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(KG_R5_QM.Text())
            End If
            If KG_R6_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(KG_R6_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(KG_R6_QM.Text())
            End If
            If KG_R7_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(KG_R7_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(KG_R7_QM.Text())
            End If
            If KG_R8_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(KG_R8_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(KG_R8_QM.Text())
            End If
            If KG_R9_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(KG_R9_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(KG_R9_QM.Text())
            End If
            If KG_R10_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(KG_R10_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(KG_R10_QM.Text())
            End If
            If KG_R11_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(KG_R11_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(KG_R11_QM.Text())
            End If
            If KG_R12_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(KG_R12_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(KG_R12_QM.Text())
            End If
            '##### ENDE KG #####

            '##### EG #####
            If EG_R1_VA.Text() = "125 mm" Then
                ' The EG floor uses the same two-way split for its twelve rooms; the order of
                ' adding does not change the totals, since every room is added once.
                QM_VA125 = QM_VA125 + is_leer(EG_R1_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(EG_R1_QM.Text())
            End If
            If EG_R2_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(EG_R2_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(EG_R2_QM.Text())
            End If
            If EG_R3_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(EG_R3_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(EG_R3_QM.Text())
            End If
            If EG_R4_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(EG_R4_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(EG_R4_QM.Text())
            End If
            If EG_R5_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(EG_R5_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(EG_R5_QM.Text())
            End If
            If EG_R6_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(EG_R6_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(EG_R6_QM.Text())
            End If
            If EG_R7_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(EG_R7_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(EG_R7_QM.Text())
            End If
            If EG_R8_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(EG_R8_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(EG_R8_QM.Text())
            End If
            If EG_R9_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(EG_R9_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(EG_R9_QM.Text())
            End If
            If EG_R10_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(EG_R10_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(EG_R10_QM.Text())
            End If
            If EG_R11_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(EG_R11_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(EG_R11_QM.Text())
            End If
            If EG_R12_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(EG_R12_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(EG_R12_QM.Text())
            End If
            '##### ENDE EG #####

            '##### OG1 #####
            If OG1_R1_VA.Text() = "125 mm" Then
                ' OG1 follows the same pattern for rooms 1 to 12. Rooms are listed one by one by
                ' control name rather than looped over, so only controls named R1 to R12 on these
                ' five floors ever reach the totals.
                QM_VA125 = QM_VA125 + is_leer(OG1_R1_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG1_R1_QM.Text())
            End If
            If OG1_R2_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG1_R2_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG1_R2_QM.Text())
            End If
            If OG1_R3_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG1_R3_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG1_R3_QM.Text())
            End If
            If OG1_R4_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG1_R4_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG1_R4_QM.Text())
            End If
            If OG1_R5_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG1_R5_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG1_R5_QM.Text())
            End If
            If OG1_R6_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG1_R6_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG1_R6_QM.Text())
            End If
            If OG1_R7_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG1_R7_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG1_R7_QM.Text())
            End If
            If OG1_R8_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG1_R8_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG1_R8_QM.Text())
            End If
            If OG1_R9_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG1_R9_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG1_R9_QM.Text())
            End If
            If OG1_R10_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG1_R10_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG1_R10_QM.Text())
            End If
            If OG1_R11_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG1_R11_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG1_R11_QM.Text())
            End If
            If OG1_R12_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG1_R12_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG1_R12_QM.Text())
            End If
            '##### ENDE OG1 #####

            '##### OG2 #####
            If OG2_R1_VA.Text() = "125 mm" Then
                ' OG2 rooms 1 to 12, each again adding to one of the two totals according to its
                ' variant text.
                QM_VA125 = QM_VA125 + is_leer(OG2_R1_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG2_R1_QM.Text())
            End If
            If OG2_R2_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG2_R2_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG2_R2_QM.Text())
            End If
            If OG2_R3_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG2_R3_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG2_R3_QM.Text())
            End If
            If OG2_R4_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG2_R4_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG2_R4_QM.Text())
            End If
            If OG2_R5_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG2_R5_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG2_R5_QM.Text())
            End If
            If OG2_R6_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG2_R6_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG2_R6_QM.Text())
            End If
            If OG2_R7_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG2_R7_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG2_R7_QM.Text())
            End If
            If OG2_R8_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG2_R8_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG2_R8_QM.Text())
            End If
            If OG2_R9_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG2_R9_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG2_R9_QM.Text())
            End If
            If OG2_R10_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG2_R10_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG2_R10_QM.Text())
            End If
            If OG2_R11_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG2_R11_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG2_R11_QM.Text())
            End If
            If OG2_R12_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(OG2_R12_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(OG2_R12_QM.Text())
            End If
            '##### ENDE OG2 #####

            '##### DG #####
            If DG_R1_VA.Text() = "125 mm" Then
                ' DG is the last of the five floors, so after its twelfth room the totals cover
                ' all 60 rooms, five floors of twelve.
                QM_VA125 = QM_VA125 + is_leer(DG_R1_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(DG_R1_QM.Text())
            End If
            If DG_R2_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(DG_R2_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(DG_R2_QM.Text())
            End If
            If DG_R3_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(DG_R3_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(DG_R3_QM.Text())
            End If
            If DG_R4_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(DG_R4_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(DG_R4_QM.Text())
            End If
            If DG_R5_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(DG_R5_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(DG_R5_QM.Text())
            End If
            If DG_R6_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(DG_R6_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(DG_R6_QM.Text())
            End If
            If DG_R7_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(DG_R7_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(DG_R7_QM.Text())
            End If
            If DG_R8_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(DG_R8_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(DG_R8_QM.Text())
            End If
            If DG_R9_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(DG_R9_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(DG_R9_QM.Text())
            End If
            If DG_R10_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(DG_R10_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(DG_R10_QM.Text())
            End If
            If DG_R11_VA.Text() = "125 mm" Then
                QM_VA125 = QM_VA125 + is_leer(DG_R11_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(DG_R11_QM.Text())
            End If
            If DG_R12_VA.Text() = "125 mm" Then
                ' With every room summed, QM_VA125 plus QM_VA250 equals the sum of all 60 area
                ' values as is_leer reads them, whatever mix of variants was chosen.
                QM_VA125 = QM_VA125 + is_leer(DG_R12_QM.Text())
            Else
                QM_VA250 = QM_VA250 + is_leer(DG_R12_QM.Text())
            End If
            '##### ENDE DG #####
        End If
        '##### ENDE BERECHNUNG QM VA Trockensysteme #####
    End Function

End Class
