' Recalculates one room of a heating planning form after its length or width was entered, then
' rebuilds the floor-area totals for the selected system. Berechnung builds control names from a
' floor prefix and a room number, writes that room's area, pipe length and circuit count, may also
' fill the following room when it is marked "R", and then calls KG_calc_room, EG_calc_room,
' OG1_calc_room, OG2_calc_room and DG_calc_room in that order. Afterwards it zeroes the shared
' QM_VA fields and adds every room's area into one of them, chosen by the system name and each
' room's VA text. ProgressBar1 follows these steps and is hidden once they are done.
Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' RAUM is the room number as text and ETAGE the prefix every control name starts with, e.g.
    ''' ETAGE "EG" with RAUM "3" addresses EG_R3_L, EG_R3_B, EG_R3_QM and so on. Breite is True when
    ''' the width field was edited and False for the length field. No return value is ever assigned,
    ''' so callers get Nothing from every path.
    ''' </summary>
    Public Function Berechnung(ByVal RAUM As String, ETAGE As String, Breite As Boolean)
        ' Without a selected system the totals at the end could not be split, so the method stops
        ' before any field is touched.
        If Me.INPUT_SYSTEM.Text = "" Then
            ' Prompt text and caption are read from Translationfile in the language stored in
            ' My.Settings; the dialog offers Yes and No, but the answer is not evaluated.
            MsgBox(read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='SYSTEM_SELECT']", Translationfile, My.Settings.LANGUAGE),
                   MsgBoxStyle.Question + MsgBoxStyle.YesNo,
                   read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='SYSTEM_SELECT_label']", Translationfile, My.Settings.LANGUAGE))
            Me.INPUT_SYSTEM.Focus()
            ' Leaving here happens before the progress bar is shown and before the totals are
            ' reset, so the QM_VA values of the last completed run stay as they were.
            Exit Function
        End If
        ' The bar runs from 0 to 100 and is moved to fixed values (10, 30, 50, then 75 to 95
        ' around the floor routines) as a coarse indicator of how far the method has got.
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ' All names are built by plain concatenation, so they must match the form's control names
        ' character for character. Example for ETAGE "OG1" and RAUM "5": OG1_R5_VA, OG1_R5_L,
        ' OG1_R5_B, OG1_R5_QM, OG1_R5_HK, OG1_R5_HR and OG1_R5_HKL.
        Dim NEXT_EGRAUM_VA As String = ETAGE + "_R" + RAUM + "_VA"                        'Textbox Aufbauhöhe für Berechnung
        Dim NEXT_EGRAUM_LAENGE As String = ETAGE + "_R" + RAUM + "_L"                     'Textbox Längenmaß
        Dim NEXT_EGRAUM_BREITE As String = ETAGE + "_R" + RAUM + "_B"                     'Textbox Breitenmaß
        Dim NEXT_EG_R1_QM As String = ETAGE + "_R" + RAUM + "_QM"                         'Textbox Fläche
        Dim NEXT_EG_R1_HK As String = ETAGE + "_R" + RAUM + "_HK"                         'Textbox Heizkreisanzahl
        Dim NEXT_EG_R1_Rohrlaenge As String = ETAGE + "_R" + RAUM + "_HR"                 'Textbox Rohrlänge
        Dim NEXT_EG_R1_Kreislaenge As String = ETAGE + "_R" + RAUM + "_HKL"               'Textbox Heizkreislänge
        ' The following room's number is CDbl(RAUM) + 1 turned back into text, so RAUM "5" gives
        ' "6" and names like OG1_R6_QM. A RAUM that is not numeric makes CDbl throw an
        ' InvalidCastException here, before any field is written. For RAUM "12" these names point
        ' to a room 13, but the guard further down keeps them from being used.
        Dim NEXT_ERDGESCHOSS_R As String = ETAGE + "_R" + CStr(CDbl(RAUM) + 1) + "_QM"    'Textbox neue Fläche
        Dim NEXT_ERDGESCHOSS_HK As String = ETAGE + "_R" + CStr(CDbl(RAUM) + 1) + "_HK"
        Dim NEXT_RAUM_SYSTEM As String = ETAGE + "_R" + CStr(CDbl(RAUM) + 1) + "_VA"      'ist das gleiche wie NEXT_EGRAUM_VA, nur nächster Raum
        Dim NEXT_EGRAUM_LAENGE1 As String = ETAGE + "_R" + CStr(CDbl(RAUM) + 1) + "_L"    'ist das gleiche wie NEXT_EGRAUM_LAENGE, nur nächster Raum
        Dim NEXT_EGRAUM_BREITE1 As String = ETAGE + "_R" + CStr(CDbl(RAUM) + 1) + "_B"    'ist das gleiche wie NEXT_EGRAUM_BREITE, nur nächster Raum
        ' At 10 all names exist; nothing has been written to the form yet.
        ProgressBar1.Value = 10

        ' ZielRaum is the field just edited, the width field when Breite is True and the length
        ' field otherwise; only its content decides whether this room is recalculated or cleared.
        Dim ZielRaum As String

        If Breite Then
            ZielRaum = ETAGE + "_R" + RAUM + "_B"
        Else
            ZielRaum = ETAGE + "_R" + RAUM + "_L"
        End If

        ' For a numeric entry the area becomes length times width, each read through is_leer, with
        ' the product passed to Runden_Komma; e.g. 4 and 3.5 give 14 before rounding. The other
        ' dimension is read as it stands, so whatever it holds also goes into the product.
        If IsNumeric(getTextboxByString(ZielRaum).Text) Then


            'Rechenformel Quadratmeter
            getTextboxByString(NEXT_EG_R1_QM).Text = Runden_Komma(is_leer(getTextboxByString(NEXT_EGRAUM_LAENGE).Text) * is_leer(getTextboxByString(NEXT_EGRAUM_BREITE).Text))

            'Heizrohr
            If getcomboboxByString(NEXT_EGRAUM_VA).Text <> "" Then
                ' The pipe length is derived only when a VA value is selected, from that VA text
                ' and the area text written just above. Without a selection the HR field keeps its
                ' earlier content, and that content still drives the circuit count further down.
                getTextboxByString(NEXT_EG_R1_Rohrlaenge).Text = CStr(HEIZROHR(getcomboboxByString(NEXT_EGRAUM_VA).Text, getTextboxByString(NEXT_EG_R1_QM).Text))
                'Integerzahl! nicht änderrn auf Dezimal
            End If

            'Heizkreislänge
            ProgressBar1.Value = 30

            ' RAUM is text compared with the number 12, which Visual Basic settles as a numeric
            ' comparison. Room 12 is the last room of each floor in the totals below, so it never
            ' looks ahead to a room 13.
            If RAUM <> 12 Then
                ' The following room is recalculated only when its HK field holds exactly the text
                ' "R". Its area, its pipe length (from its own VA selection) and a circuit count
                ' from area / 25.26 are then written the same way as for the current room; the
                ' pipe-length rule used further down is not applied to it.
                If getTextboxByString(NEXT_ERDGESCHOSS_HK).Text = "R" Then
                    StrConv(getTextboxByString(NEXT_ERDGESCHOSS_HK).Text, VbStrConv.Uppercase)

                    'Berechnung der Fläche des nächsten Raums
                    getTextboxByString(NEXT_ERDGESCHOSS_R).Text = Runden_Komma(is_leer(getTextboxByString(NEXT_EGRAUM_LAENGE1).Text) * is_leer(getTextboxByString(NEXT_EGRAUM_BREITE1).Text))

                    'Heizrohrberechnung des nächsten Raums
                    getTextboxByString(ETAGE + "_R" + CStr(CDbl(RAUM) + 1) + "_HR").Text = CStr(HEIZROHR(getcomboboxByString(NEXT_RAUM_SYSTEM).Text, getTextboxByString(NEXT_ERDGESCHOSS_R).Text))

                    'Heizkreisanzahl
                    getTextboxByString(NEXT_ERDGESCHOSS_HK).Text = Aufrunden(getTextboxByString(NEXT_ERDGESCHOSS_R).Text / 25.26)
                    ' The circuit count just written is replaced at once by "R", so the following
                    ' room keeps its marker and the same look-ahead runs again on every later call
                    ' for the room before it.
                    getTextboxByString(NEXT_ERDGESCHOSS_HK).Text = "R"
                End If
            End If

            'Heizkreisanzahl
            ProgressBar1.Value = 50
            ' Circuit count rule: once the pipe length is greater than 120, the count comes from
            ' length / 120, otherwise from area / 25.26, and each quotient is passed to Aufrunden.
            ' Example: a length of 250 gives 250 / 120 ≈ 2.08; a length of 100 with an area of 30
            ' takes the area branch with 30 / 25.26 ≈ 1.19.
            If is_leer(getTextboxByString(NEXT_EG_R1_Rohrlaenge).Text) > 120 Then
                ' The HR text is divided as it stands, through Visual Basic's implicit conversion
                ' from string to number; the test above has already found its is_leer value above
                ' 120.
                getTextboxByString(NEXT_EG_R1_HK).Text = Aufrunden(getTextboxByString(NEXT_EG_R1_Rohrlaenge).Text / 120)
            Else
                ' A pipe length of exactly 120 still lands here because the test is strictly
                ' greater than. The QM text divided here is the value written by Runden_Komma
                ' above.
                getTextboxByString(NEXT_EG_R1_HK).Text = Aufrunden(getTextboxByString(NEXT_EG_R1_QM).Text / 25.26)
            End If
        Else
            ' A non-numeric entry is wiped from the edited field, while the room's area, pipe
            ' length and circuit count keep their previous values; the floor routines below still
            ' run.
            getTextboxByString(ZielRaum).Text = ""
        End If

        'die anderen Teiler (HKL und HKV)
        ProgressBar1.Value = 75
        ' The five floor routines run on every call that got past the system check, whether the
        ' edited value was numeric or not, and always in the order KG, EG, OG1, OG2, DG. The bar
        ' values between the calls show which of them has returned.
        KG_calc_room()
        ProgressBar1.Value = 80
        EG_calc_room()
        ProgressBar1.Value = 85
        OG1_calc_room()
        ProgressBar1.Value = 90
        ' OG2 comes after OG1 and before DG; changing this order also changes which bar value is
        ' shown while each one runs.
        OG2_calc_room()
        ProgressBar1.Value = 95
        DG_calc_room()

        ' 100 and the hidden bar are reached only after all five floor routines have returned.
        ProgressBar1.Value = 100

        ProgressBar1.Visible = False

        ' The area totals are shared fields rebuilt from zero on each call, so earlier runs never
        ' add up. QM_VA150 and QM_VA300 are zeroed here but receive no area anywhere in this
        ' method.
        QM_VA100 = 0
        QM_VA125 = 0
        QM_VA150 = 0
        QM_VA200 = 0
        QM_VA250 = 0
        QM_VA300 = 0
        ' SYSTEM_MESSAGE gets the same system text that picks the summation branch below.
        SYSTEM_MESSAGE = INPUT_SYSTEM.Text

        ' The mesh system splits all 60 rooms, R1 to R12 on each of the five floors, into two
        ' totals. A VA text of "100 mm" or "200 mm" adds the room's area to QM_VA100; any other
        ' text, including an empty selection, adds it to QM_VA200. The system name must match
        ' exactly, including case and spaces.
        If INPUT_SYSTEM.Text = "FLOORTEC Gittermatte" Then
            'Kellergeschoss
            If KG_R1_VA.Text = "100 mm" Or KG_R1_VA.Text = "200 mm" Then
                ' Example: KG_R1 with "100 mm" and area 20 adds 20 to QM_VA100, while the same
                ' room with "150 mm" and area 12 would add 12 to QM_VA200.
                QM_VA100 += is_leer(KG_R1_QM.Text)
            Else
                ' Rooms never filled in land here as well when their VA text is empty, so whatever
                ' is_leer returns for their area is added to QM_VA200.
                QM_VA200 += is_leer(KG_R1_QM.Text)
            End If
            If KG_R2_VA.Text = "100 mm" Or KG_R2_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(KG_R2_QM.Text)
            Else
                QM_VA200 += is_leer(KG_R2_QM.Text)
            End If
            If KG_R3_VA.Text = "100 mm" Or KG_R3_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(KG_R3_QM.Text)
            Else
                QM_VA200 += is_leer(KG_R3_QM.Text)
            End If
            If KG_R4_VA.Text = "100 mm" Or KG_R4_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(KG_R4_QM.Text)
            Else
                QM_VA200 += is_leer(KG_R4_QM.Text)
            End If
            If KG_R5_VA.Text = "100 mm" Or KG_R5_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(KG_R5_QM.Text)
            Else
                QM_VA200 += is_leer(KG_R5_QM.Text)
            End If

            ' KG_R6 to KG_R12 repeat the same two-way split, so every KG room is counted once.
            If KG_R6_VA.Text = "100 mm" Or KG_R6_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(KG_R6_QM.Text)
            Else
                QM_VA200 += is_leer(KG_R6_QM.Text)
            End If
            If KG_R7_VA.Text = "100 mm" Or KG_R7_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(KG_R7_QM.Text)
            Else
                QM_VA200 += is_leer(KG_R7_QM.Text)
            End If
            If KG_R8_VA.Text = "100 mm" Or KG_R8_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(KG_R8_QM.Text)
            Else
                QM_VA200 += is_leer(KG_R8_QM.Text)
            End If
            If KG_R9_VA.Text = "100 mm" Or KG_R9_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(KG_R9_QM.Text)
            Else
                QM_VA200 += is_leer(KG_R9_QM.Text)
            End If
            If KG_R10_VA.Text = "100 mm" Or KG_R10_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(KG_R10_QM.Text)
            Else
                QM_VA200 += is_leer(KG_R10_QM.Text)
            End If
            If KG_R11_VA.Text = "100 mm" Or KG_R11_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(KG_R11_QM.Text)
            Else
                QM_VA200 += is_leer(KG_R11_QM.Text)
            End If
            If KG_R12_VA.Text = "100 mm" Or KG_R12_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(KG_R12_QM.Text)
            Else
                QM_VA200 += is_leer(KG_R12_QM.Text)
            End If
            '== EG
            If EG_R1_VA.Text = "100 mm" Or EG_R1_VA.Text = "200 mm" Then
                ' The EG rooms R1 to R12 use the same split and keep adding onto the totals
                ' already built from KG.
                QM_VA100 += is_leer(EG_R1_QM.Text)
            Else
                QM_VA200 += is_leer(EG_R1_QM.Text)
            End If
            If EG_R2_VA.Text = "100 mm" Or EG_R2_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(EG_R2_QM.Text)
            Else
                QM_VA200 += is_leer(EG_R2_QM.Text)
            End If
            If EG_R3_VA.Text = "100 mm" Or EG_R3_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(EG_R3_QM.Text)
            Else
                QM_VA200 += is_leer(EG_R3_QM.Text)
            End If
            If EG_R4_VA.Text = "100 mm" Or EG_R4_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(EG_R4_QM.Text)
            Else
                QM_VA200 += is_leer(EG_R4_QM.Text)
            End If
            If EG_R5_VA.Text = "100 mm" Or EG_R5_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(EG_R5_QM.Text)
            Else
                QM_VA200 += is_leer(EG_R5_QM.Text)
            End If

            If EG_R6_VA.Text = "100 mm" Or EG_R6_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(EG_R6_QM.Text)
            Else
                QM_VA200 += is_leer(EG_R6_QM.Text)
            End If
            If EG_R7_VA.Text = "100 mm" Or EG_R7_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(EG_R7_QM.Text)
            Else
                QM_VA200 += is_leer(EG_R7_QM.Text)
            End If
            If EG_R8_VA.Text = "100 mm" Or EG_R8_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(EG_R8_QM.Text)
            Else
                QM_VA200 += is_leer(EG_R8_QM.Text)
            End If
            If EG_R9_VA.Text = "100 mm" Or EG_R9_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(EG_R9_QM.Text)
            Else
                QM_VA200 += is_leer(EG_R9_QM.Text)
            End If
            If EG_R10_VA.Text = "100 mm" Or EG_R10_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(EG_R10_QM.Text)
            Else
                QM_VA200 += is_leer(EG_R10_QM.Text)
            End If
            If EG_R11_VA.Text = "100 mm" Or EG_R11_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(EG_R11_QM.Text)
            Else
                QM_VA200 += is_leer(EG_R11_QM.Text)
            End If
            If EG_R12_VA.Text = "100 mm" Or EG_R12_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(EG_R12_QM.Text)
            Else
                QM_VA200 += is_leer(EG_R12_QM.Text)
            End If
            '== OG1
            If OG1_R1_VA.Text = "100 mm" Or OG1_R1_VA.Text = "200 mm" Then
                ' The OG1 rooms follow with the same rule, still adding onto the running totals.
                QM_VA100 += is_leer(OG1_R1_QM.Text)
            Else
                QM_VA200 += is_leer(OG1_R1_QM.Text)
            End If
            If OG1_R2_VA.Text = "100 mm" Or OG1_R2_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG1_R2_QM.Text)
            Else
                QM_VA200 += is_leer(OG1_R2_QM.Text)
            End If
            If OG1_R3_VA.Text = "100 mm" Or OG1_R3_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG1_R3_QM.Text)
            Else
                QM_VA200 += is_leer(OG1_R3_QM.Text)
            End If
            If OG1_R4_VA.Text = "100 mm" Or OG1_R4_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG1_R4_QM.Text)
            Else
                QM_VA200 += is_leer(OG1_R4_QM.Text)
            End If
            If OG1_R5_VA.Text = "100 mm" Or OG1_R5_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG1_R5_QM.Text)
            Else
                QM_VA200 += is_leer(OG1_R5_QM.Text)
            End If

            If OG1_R6_VA.Text = "100 mm" Or OG1_R6_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG1_R6_QM.Text)
            Else
                QM_VA200 += is_leer(OG1_R6_QM.Text)
            End If
            If OG1_R7_VA.Text = "100 mm" Or OG1_R7_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG1_R7_QM.Text)
            Else
                QM_VA200 += is_leer(OG1_R7_QM.Text)
            End If
            If OG1_R8_VA.Text = "100 mm" Or OG1_R8_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG1_R8_QM.Text)
            Else
                QM_VA200 += is_leer(OG1_R8_QM.Text)
            End If
            If OG1_R9_VA.Text = "100 mm" Or OG1_R9_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG1_R9_QM.Text)
            Else
                QM_VA200 += is_leer(OG1_R9_QM.Text)
            End If
            If OG1_R10_VA.Text = "100 mm" Or OG1_R10_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG1_R10_QM.Text)
            Else
                QM_VA200 += is_leer(OG1_R10_QM.Text)
            End If
            If OG1_R11_VA.Text = "100 mm" Or OG1_R11_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG1_R11_QM.Text)
            Else
                QM_VA200 += is_leer(OG1_R11_QM.Text)
            End If
            If OG1_R12_VA.Text = "100 mm" Or OG1_R12_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG1_R12_QM.Text)
            Else
                QM_VA200 += is_leer(OG1_R12_QM.Text)
            End If
            '== OG2
            If OG2_R1_VA.Text = "100 mm" Or OG2_R1_VA.Text = "200 mm" Then
                ' The OG2 rooms are added the same way.
                QM_VA100 += is_leer(OG2_R1_QM.Text)
            Else
                QM_VA200 += is_leer(OG2_R1_QM.Text)
            End If
            If OG2_R2_VA.Text = "100 mm" Or OG2_R2_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG2_R2_QM.Text)
            Else
                QM_VA200 += is_leer(OG2_R2_QM.Text)
            End If
            If OG2_R3_VA.Text = "100 mm" Or OG2_R3_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG2_R3_QM.Text)
            Else
                QM_VA200 += is_leer(OG2_R3_QM.Text)
            End If
            If OG2_R4_VA.Text = "100 mm" Or OG2_R4_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG2_R4_QM.Text)
            Else
                QM_VA200 += is_leer(OG2_R4_QM.Text)
            End If
            If OG2_R5_VA.Text = "100 mm" Or OG2_R5_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG2_R5_QM.Text)
            Else
                QM_VA200 += is_leer(OG2_R5_QM.Text)
            End If

            If OG2_R6_VA.Text = "100 mm" Or OG2_R6_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG2_R6_QM.Text)
            Else
                QM_VA200 += is_leer(OG2_R6_QM.Text)
            End If
            If OG2_R7_VA.Text = "100 mm" Or OG2_R7_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG2_R7_QM.Text)
            Else
                QM_VA200 += is_leer(OG2_R7_QM.Text)
            End If
            If OG2_R8_VA.Text = "100 mm" Or OG2_R8_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG2_R8_QM.Text)
            Else
                QM_VA200 += is_leer(OG2_R8_QM.Text)
            End If
            If OG2_R9_VA.Text = "100 mm" Or OG2_R9_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG2_R9_QM.Text)
            Else
                QM_VA200 += is_leer(OG2_R9_QM.Text)
            End If
            If OG2_R10_VA.Text = "100 mm" Or OG2_R10_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG2_R10_QM.Text)
            Else
                QM_VA200 += is_leer(OG2_R10_QM.Text)
            End If
            If OG2_R11_VA.Text = "100 mm" Or OG2_R11_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG2_R11_QM.Text)
            Else
                QM_VA200 += is_leer(OG2_R11_QM.Text)
            End If
            If OG2_R12_VA.Text = "100 mm" Or OG2_R12_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(OG2_R12_QM.Text)
            Else
                QM_VA200 += is_leer(OG2_R12_QM.Text)
            End If
            '== DG
            If DG_R1_VA.Text = "100 mm" Or DG_R1_VA.Text = "200 mm" Then
                ' The DG rooms close the sum; none of the five floors is skipped, even when all of
                ' its rooms are empty.
                QM_VA100 += is_leer(DG_R1_QM.Text)
            Else
                QM_VA200 += is_leer(DG_R1_QM.Text)
            End If
            If DG_R2_VA.Text = "100 mm" Or DG_R2_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(DG_R2_QM.Text)
            Else
                QM_VA200 += is_leer(DG_R2_QM.Text)
            End If
            If DG_R3_VA.Text = "100 mm" Or DG_R3_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(DG_R3_QM.Text)
            Else
                QM_VA200 += is_leer(DG_R3_QM.Text)
            End If
            If DG_R4_VA.Text = "100 mm" Or DG_R4_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(DG_R4_QM.Text)
            Else
                QM_VA200 += is_leer(DG_R4_QM.Text)
            End If
            If DG_R5_VA.Text = "100 mm" Or DG_R5_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(DG_R5_QM.Text)
            Else
                QM_VA200 += is_leer(DG_R5_QM.Text)
            End If

            If DG_R6_VA.Text = "100 mm" Or DG_R6_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(DG_R6_QM.Text)
            Else
                QM_VA200 += is_leer(DG_R6_QM.Text)
            End If
            If DG_R7_VA.Text = "100 mm" Or DG_R7_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(DG_R7_QM.Text)
            Else
                QM_VA200 += is_leer(DG_R7_QM.Text)
            End If
            If DG_R8_VA.Text = "100 mm" Or DG_R8_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(DG_R8_QM.Text)
            Else
                QM_VA200 += is_leer(DG_R8_QM.Text)
            End If
            If DG_R9_VA.Text = "100 mm" Or DG_R9_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(DG_R9_QM.Text)
            Else
                QM_VA200 += is_leer(DG_R9_QM.Text)
            End If
            If DG_R10_VA.Text = "100 mm" Or DG_R10_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(DG_R10_QM.Text)
            Else
                QM_VA200 += is_leer(DG_R10_QM.Text)
            End If
            If DG_R11_VA.Text = "100 mm" Or DG_R11_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(DG_R11_QM.Text)
            Else
                QM_VA200 += is_leer(DG_R11_QM.Text)
            End If
            If DG_R12_VA.Text = "100 mm" Or DG_R12_VA.Text = "200 mm" Then
                QM_VA100 += is_leer(DG_R12_QM.Text)
            Else
                ' After DG_R12 each of the 60 room areas has gone into exactly one of QM_VA100 or
                ' QM_VA200.
                QM_VA200 += is_leer(DG_R12_QM.Text)
            End If
        End If

        ' The four dry-system names share one split, tested separately from the mesh branch. The
        ' system text can equal only one name, so at most one of the two blocks runs; any other
        ' system name leaves all six totals at zero.
        If INPUT_SYSTEM.Text = "COSMO Trockensystem EPS" Or INPUT_SYSTEM.Text = "COSMO Trockensystem ÖKO" Or INPUT_SYSTEM.Text = "FLOORTEC Trockensystem EPS" Or INPUT_SYSTEM.Text = "FLOORTEC Trockensystem ECO" Then
            'WU-SYSTEM
            'Kellergeschoss
            If KG_R1_VA.Text = "125 mm" Then
                ' Here only the exact text "125 mm" counts toward QM_VA125; every other VA text,
                ' whether "250 mm", an empty one or a mesh value like "100 mm", adds the area to
                ' QM_VA250. Example: KG_R1 at "125 mm" with 18 and KG_R2 empty with 10 leave
                ' QM_VA125 at 18 and QM_VA250 at 10.
                QM_VA125 += is_leer(KG_R1_QM.Text)
            Else
                ' An empty VA text also lands here, so rooms without a selection add their area to
                ' QM_VA250.
                QM_VA250 += is_leer(KG_R1_QM.Text)
            End If
            If KG_R2_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(KG_R2_QM.Text)
            Else
                QM_VA250 += is_leer(KG_R2_QM.Text)
            End If
            If KG_R3_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(KG_R3_QM.Text)
            Else
                QM_VA250 += is_leer(KG_R3_QM.Text)
            End If
            If KG_R4_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(KG_R4_QM.Text)
            Else
                QM_VA250 += is_leer(KG_R4_QM.Text)
            End If
            If KG_R5_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(KG_R5_QM.Text)
            Else
                QM_VA250 += is_leer(KG_R5_QM.Text)
            End If


            ' KG_R6 to KG_R12 repeat the split, so each KG room is counted once.
            If KG_R6_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(KG_R6_QM.Text)
            Else
                QM_VA250 += is_leer(KG_R6_QM.Text)
            End If
            If KG_R7_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(KG_R7_QM.Text)
            Else
                QM_VA250 += is_leer(KG_R7_QM.Text)
            End If
            If KG_R8_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(KG_R8_QM.Text)
            Else
                QM_VA250 += is_leer(KG_R8_QM.Text)
            End If
            If KG_R9_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(KG_R9_QM.Text)
            Else
                QM_VA250 += is_leer(KG_R9_QM.Text)
            End If
            If KG_R10_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(KG_R10_QM.Text)
            Else
                QM_VA250 += is_leer(KG_R10_QM.Text)
            End If
            If KG_R11_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(KG_R11_QM.Text)
            Else
                QM_VA250 += is_leer(KG_R11_QM.Text)
            End If
            If KG_R12_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(KG_R12_QM.Text)
            Else
                QM_VA250 += is_leer(KG_R12_QM.Text)
            End If


            'ERDGESCHOSS'
            If EG_R1_VA.Text = "125 mm" Then
                ' The EG rooms R1 to R12 use the same "125 mm" test, adding onto the KG totals.
                QM_VA125 += is_leer(EG_R1_QM.Text)
            Else
                QM_VA250 += is_leer(EG_R1_QM.Text)
            End If
            If EG_R2_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(EG_R2_QM.Text)
            Else
                QM_VA250 += is_leer(EG_R2_QM.Text)
            End If
            If EG_R3_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(EG_R3_QM.Text)
            Else
                QM_VA250 += is_leer(EG_R3_QM.Text)
            End If
            If EG_R4_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(EG_R4_QM.Text)
            Else
                QM_VA250 += is_leer(EG_R4_QM.Text)
            End If
            If EG_R5_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(EG_R5_QM.Text)
            Else
                QM_VA250 += is_leer(EG_R5_QM.Text)
            End If

            If EG_R6_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(EG_R6_QM.Text)
            Else
                QM_VA250 += is_leer(EG_R6_QM.Text)
            End If
            If EG_R7_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(EG_R7_QM.Text)
            Else
                QM_VA250 += is_leer(EG_R7_QM.Text)
            End If
            If EG_R8_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(EG_R8_QM.Text)
            Else
                QM_VA250 += is_leer(EG_R8_QM.Text)
            End If
            If EG_R9_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(EG_R9_QM.Text)
            Else
                QM_VA250 += is_leer(EG_R9_QM.Text)
            End If
            If EG_R10_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(EG_R10_QM.Text)
            Else
                QM_VA250 += is_leer(EG_R10_QM.Text)
            End If
            If EG_R11_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(EG_R11_QM.Text)
            Else
                QM_VA250 += is_leer(EG_R11_QM.Text)
            End If
            If EG_R12_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(EG_R12_QM.Text)
            Else
                QM_VA250 += is_leer(EG_R12_QM.Text)
            End If


            '1. OBERGESCHOSS'
            If OG1_R1_VA.Text = "125 mm" Then
                ' The OG1 rooms follow with the same rule.
                QM_VA125 += is_leer(OG1_R1_QM.Text)
            Else
                QM_VA250 += is_leer(OG1_R1_QM.Text)
            End If
            If OG1_R2_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG1_R2_QM.Text)
            Else
                QM_VA250 += is_leer(OG1_R2_QM.Text)
            End If
            If OG1_R3_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG1_R3_QM.Text)
            Else
                QM_VA250 += is_leer(OG1_R3_QM.Text)
            End If
            If OG1_R4_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG1_R4_QM.Text)
            Else
                QM_VA250 += is_leer(OG1_R4_QM.Text)
            End If
            If OG1_R5_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG1_R5_QM.Text)
            Else
                QM_VA250 += is_leer(OG1_R5_QM.Text)
            End If

            If OG1_R6_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG1_R6_QM.Text)
            Else
                QM_VA250 += is_leer(OG1_R6_QM.Text)
            End If
            If OG1_R7_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG1_R7_QM.Text)
            Else
                QM_VA250 += is_leer(OG1_R7_QM.Text)
            End If
            If OG1_R8_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG1_R8_QM.Text)
            Else
                QM_VA250 += is_leer(OG1_R8_QM.Text)
            End If
            If OG1_R9_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG1_R9_QM.Text)
            Else
                QM_VA250 += is_leer(OG1_R9_QM.Text)
            End If
            If OG1_R10_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG1_R10_QM.Text)
            Else
                QM_VA250 += is_leer(OG1_R10_QM.Text)
            End If
            If OG1_R11_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG1_R11_QM.Text)
            Else
                QM_VA250 += is_leer(OG1_R11_QM.Text)
            End If
            If OG1_R12_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG1_R12_QM.Text)
            Else
                QM_VA250 += is_leer(OG1_R12_QM.Text)
            End If


            '2.OBERGESCHOSS
            If OG2_R1_VA.Text = "125 mm" Then
                ' The OG2 rooms are added the same way.
                QM_VA125 += is_leer(OG2_R1_QM.Text)
            Else
                QM_VA250 += is_leer(OG2_R1_QM.Text)
            End If
            If OG2_R2_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG2_R2_QM.Text)
            Else
                QM_VA250 += is_leer(OG2_R2_QM.Text)
            End If
            If OG2_R3_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG2_R3_QM.Text)
            Else
                QM_VA250 += is_leer(OG2_R3_QM.Text)
            End If
            If OG2_R4_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG2_R4_QM.Text)
            Else
                QM_VA250 += is_leer(OG2_R4_QM.Text)
            End If
            If OG2_R5_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG2_R5_QM.Text)
            Else
                QM_VA250 += is_leer(OG2_R5_QM.Text)
            End If

            If OG2_R6_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG2_R6_QM.Text)
            Else
                QM_VA250 += is_leer(OG2_R6_QM.Text)
            End If
            If OG2_R7_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG2_R7_QM.Text)
            Else
                QM_VA250 += is_leer(OG2_R7_QM.Text)
            End If
            If OG2_R8_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG2_R8_QM.Text)
            Else
                QM_VA250 += is_leer(OG2_R8_QM.Text)
            End If
            If OG2_R9_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG2_R9_QM.Text)
            Else
                QM_VA250 += is_leer(OG2_R9_QM.Text)
            End If
            If OG2_R10_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG2_R10_QM.Text)
            Else
                QM_VA250 += is_leer(OG2_R10_QM.Text)
            End If
            If OG2_R11_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG2_R11_QM.Text)
            Else
                QM_VA250 += is_leer(OG2_R11_QM.Text)
            End If
            If OG2_R12_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(OG2_R12_QM.Text)
            Else
                QM_VA250 += is_leer(OG2_R12_QM.Text)
            End If

            'DACHGESCHOSS
            If DG_R1_VA.Text = "125 mm" Then
                ' The DG rooms close the sum for the dry systems.
                QM_VA125 += is_leer(DG_R1_QM.Text)
            Else
                QM_VA250 += is_leer(DG_R1_QM.Text)
            End If
            If DG_R2_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(DG_R2_QM.Text)
            Else
                QM_VA250 += is_leer(DG_R2_QM.Text)
            End If
            If DG_R3_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(DG_R3_QM.Text)
            Else
                QM_VA250 += is_leer(DG_R3_QM.Text)
            End If
            If DG_R4_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(DG_R4_QM.Text)
            Else
                QM_VA250 += is_leer(DG_R4_QM.Text)
            End If
            If DG_R5_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(DG_R5_QM.Text)
            Else
                QM_VA250 += is_leer(DG_R5_QM.Text)
            End If

            If DG_R6_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(DG_R6_QM.Text)
            Else
                QM_VA250 += is_leer(DG_R6_QM.Text)
            End If
            If DG_R7_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(DG_R7_QM.Text)
            Else
                QM_VA250 += is_leer(DG_R7_QM.Text)
            End If
            If DG_R8_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(DG_R8_QM.Text)
            Else
                QM_VA250 += is_leer(DG_R8_QM.Text)
            End If
            If DG_R9_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(DG_R9_QM.Text)
            Else
                QM_VA250 += is_leer(DG_R9_QM.Text)
            End If
            If DG_R10_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(DG_R10_QM.Text)
            Else
                QM_VA250 += is_leer(DG_R10_QM.Text)
            End If
            If DG_R11_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(DG_R11_QM.Text)
            Else
                QM_VA250 += is_leer(DG_R11_QM.Text)
            End If
            If DG_R12_VA.Text = "125 mm" Then
                QM_VA125 += is_leer(DG_R12_QM.Text)
            Else
                ' After DG_R12 each of the 60 room areas has gone into exactly one of QM_VA125 or
                ' QM_VA250; QM_VA100 and QM_VA200 stay at zero in this branch.
                QM_VA250 += is_leer(DG_R12_QM.Text)
            End If
        End If

    End Function


End Class
