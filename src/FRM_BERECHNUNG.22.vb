' Recomputes the heating-pipe figures of a floor plan form whose data lives entirely in its text
' and combo boxes. Those controls are found by names built from the floor, "_R", the room number
' and a field suffix. getTextboxByString and getcomboboxByString resolve these names anywhere in
' the control tree. Rohrsumme adds up a floor's pipe lengths. HK_Change updates one room after its
' circuit field or distribution choice changes, then refreshes the floor's circuit total. Because
' all state sits in the controls, each step reads what earlier steps wrote back.
Imports MiveLix.Public_function

Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Searches nested containers too and takes the first match; a name with no match makes
    ''' indexing the empty result throw, and a control of another type fails the cast.
    ''' </summary>
    Public Function getTextboxByString(name As String) As TextBox
        Return CType(Me.Controls.Find(name, True)(0), TextBox)
    End Function

    ''' <summary>
    ''' Same lookup as getTextboxByString, but the match has to be a ComboBox.
    ''' </summary>
    Public Function getcomboboxByString(name As String) As ComboBox
        Return CType(Me.Controls.Find(name, True)(0), ComboBox)
    End Function

    ''' <summary>
    ''' Adds the pipe lengths of all twelve rooms of the floor ETAGE in room order; an empty box
    ''' counts as 0. For example, "KG" sums KG_R1_HR to KG_R12_HR.
    ''' </summary>
    Function Rohrsumme(ETAGE As String) As Double
        Dim summe As Double = 0
        For raum = 1 To 12
            ' Each box name is built from the loop counter, so the floor needs HR boxes for rooms
            ' 1 to 12 or the lookup throws.
            summe += CDbl(is_leer(getTextboxByString(ETAGE & "_R" & raum & "_HR").Text))
        Next
        Return summe
    End Function

    ''' <summary>
    ''' Returns no value; callers rely only on the controls it rewrites. An empty distribution
    ''' choice clears the room; otherwise the circuit field decides the branch: a number, the letter
    ''' R in either case, or anything else.
    ''' </summary>
    Function HK_Change(RAUM As String, ETAGE As String)

        Dim VA As String = ETAGE & "_R" & RAUM & "_VA"
        Dim forL As String = ETAGE & "_R" & RAUM & "_L" 'Länge
        Dim forB As String = ETAGE & "_R" & RAUM & "_B" 'Breite
        Dim forqm As String = ETAGE & "_R" & RAUM & "_QM" 'qm
        Dim forHK As String = ETAGE & "_R" & RAUM & "_HK" 'Heizkreis
        Dim for1 As String = ETAGE & "_R1_HK" 'Heizkreis
        Dim for2 As String = ETAGE & "_R2_HK" 'Heizkreis
        Dim for3 As String = ETAGE & "_R3_HK" 'Heizkreis
        Dim for4 As String = ETAGE & "_R4_HK" 'Heizkreis
        Dim for5 As String = ETAGE & "_R5_HK" 'Heizkreis
        Dim for6 As String = ETAGE & "_R6_HK" 'Heizkreis
        Dim for7 As String = ETAGE & "_R7_HK" 'Heizkreis
        Dim for8 As String = ETAGE & "_R8_HK" 'Heizkreis
        Dim for9 As String = ETAGE & "_R9_HK" 'Heizkreis
        Dim for10 As String = ETAGE & "_R10_HK" 'Heizkreis
        Dim for11 As String = ETAGE & "_R11_HK" 'Heizkreis
        Dim for12 As String = ETAGE & "_R12_HK" 'Heizkreis
        Dim forHR As String = ETAGE & "_R" & RAUM & "_HR" 'HR
        Dim forHKL As String = ETAGE & "_R" & RAUM & "_HKL" 'HKL
        Dim forMEMO As String = ETAGE & "_MEMO" 'MEMO
        Dim forHKENDE = ETAGE & "_HK"
        ' RAUM - 1 turns the text into a number, so ETAGE "EG" with RAUM "3" yields EG_R2_HR,
        ' EG_R2_VA and the control EG_R2 for the preceding room.
        Dim forHRRAND1 = ETAGE & "_R" & RAUM - 1 & "_HR"
        Dim forVARand1 = ETAGE & "_R" & RAUM - 1 & "_VA"
        Dim forRAND1 = ETAGE & "_R" & RAUM - 1

        'HVAC Berechnung

        'HVAC
        If getcomboboxByString(VA).Text = "" Then
            ' Without a distribution choice the room keeps no circuit length, pipe length or
            ' circuit count.
            getTextboxByString(forHKL).Text = ""
            getTextboxByString(forHR).Text = ""
            getTextboxByString(forHK).Text = ""
            ' Adds all twelve circuit fields and subtracts this room's field, which has just been
            ' emptied.
            getTextboxByString(forHKENDE).Text = Aufrunden(CDbl(is_leer(getTextboxByString(for1).Text)) + CDbl(is_leer(getTextboxByString(for2).Text)) + CDbl(is_leer(getTextboxByString(for3).Text)) + CDbl(is_leer(getTextboxByString(for4).Text)) + CDbl(is_leer(getTextboxByString(for5).Text)) + CDbl(is_leer(getTextboxByString(for6).Text)) + CDbl(is_leer(getTextboxByString(for7).Text)) + CDbl(is_leer(getTextboxByString(for8).Text)) + CDbl(is_leer(getTextboxByString(for9).Text)) + CDbl(is_leer(getTextboxByString(for10).Text)) + CDbl(is_leer(getTextboxByString(for11).Text)) + CDbl(is_leer(getTextboxByString(for12).Text)) - CDbl(is_leer(getTextboxByString(forHK).Text)))
        Else
            Dim hk As String = StrConv(getTextboxByString(forHK).Text, VbStrConv.Uppercase)
            ' With a plain count such as 2 and 120 in HR, HKL becomes 120 / 2 = 60, the pipe
            ' length per circuit.
            If IsNumeric(getTextboxByString(forHK).Text) Then

                'HVAC HK1 HK2 HK3
                getTextboxByString(forHKL).Text = is_leer(getTextboxByString(forHR).Text) / is_leer(getTextboxByString(forHK).Text)
                ' This total includes every room, this one among them.
                getTextboxByString(forHKENDE).Text = Aufrunden(CDbl(is_leer(getTextboxByString(for1).Text)) + CDbl(is_leer(getTextboxByString(for2).Text)) + CDbl(is_leer(getTextboxByString(for3).Text)) + CDbl(is_leer(getTextboxByString(for4).Text)) + CDbl(is_leer(getTextboxByString(for5).Text)) + CDbl(is_leer(getTextboxByString(for6).Text)) + CDbl(is_leer(getTextboxByString(for7).Text)) + CDbl(is_leer(getTextboxByString(for8).Text)) + CDbl(is_leer(getTextboxByString(for9).Text)) + CDbl(is_leer(getTextboxByString(for10).Text)) + CDbl(is_leer(getTextboxByString(for11).Text)) + CDbl(is_leer(getTextboxByString(for12).Text)))
                ' A circuit count of 0 gives no usable quotient, so both fields are reset to 0.
                If CDbl(is_leer(getTextboxByString(forHK).Text)) = 0 Then
                    getTextboxByString(forHKL).Text = 0
                    getTextboxByString(forHR).Text = 0
                End If

            ElseIf hk = "R" Then

                'HVAC WEITERE HK
                getTextboxByString(forHR).Text = CDbl(is_leer(getTextboxByString(forHR).Text)) - HEIZROHR(getcomboboxByString(forVARand1).Text, getTextboxByString(forqm).Text)
                ' The room now counts as an edge zone of the preceding room, and its own pipe was
                ' reduced above by HEIZROHR for the neighbour's distribution and this room's area.
                ' Room 1 has no preceding room, so only later rooms adjust a neighbour, which
                ' loses that amount and gains HEIZROHR for this room's distribution.
                If RAUM <> 1 Then
                    getTextboxByString(forHRRAND1).Text = CDbl(is_leer(getTextboxByString(forHRRAND1).Text)) - HEIZROHR(getcomboboxByString(forVARand1).Text, getTextboxByString(forqm).Text) + HEIZROHR(getcomboboxByString(VA).Text, getTextboxByString(forqm).Text)
                    ' The note quotes HR after the reduction and before it is zeroed below, so
                    ' this must run before the resets.
                    getTextboxByString(forMEMO).Text = getTextboxByString(forMEMO).Text & vbCrLf & "ACHTUNG, Randzone in " & getTextboxByString(forRAND1).Text & vbCrLf & _
                                                      "Für Randzone " & getTextboxByString(forRAND1).Text & " mit " & getTextboxByString(forqm).Text & " qm sind zusätzlich " & getTextboxByString(forHR).Text & " m Heizrohr berechnet."
                End If
                ' The edge zone keeps no area, circuit length or pipe of its own.
                getTextboxByString(forqm).Text = 0
                getTextboxByString(forHKL).Text = 0
                getTextboxByString(forHR).Text = 0
                ' As in the empty case, this room's circuit field is subtracted from the
                ' twelve-field sum.
                getTextboxByString(forHKENDE).Text = Aufrunden(CDbl(is_leer(getTextboxByString(for1).Text)) + CDbl(is_leer(getTextboxByString(for2).Text)) + CDbl(is_leer(getTextboxByString(for3).Text)) + CDbl(is_leer(getTextboxByString(for4).Text)) + CDbl(is_leer(getTextboxByString(for5).Text)) + CDbl(is_leer(getTextboxByString(for6).Text)) + CDbl(is_leer(getTextboxByString(for7).Text)) + CDbl(is_leer(getTextboxByString(for8).Text)) + CDbl(is_leer(getTextboxByString(for9).Text)) + CDbl(is_leer(getTextboxByString(for10).Text)) + CDbl(is_leer(getTextboxByString(for11).Text)) + CDbl(is_leer(getTextboxByString(for12).Text)) - CDbl(is_leer(getTextboxByString(forHK).Text)))
            Else
                ' Any other text is discarded and the floor total is rebuilt without it.
                getTextboxByString(forHK).Text = ""
                ' This sum is taken after this room's field has been cleared.
                getTextboxByString(forHKENDE).Text = Aufrunden(CDbl(is_leer(getTextboxByString(for1).Text)) + CDbl(is_leer(getTextboxByString(for2).Text)) + CDbl(is_leer(getTextboxByString(for3).Text)) + CDbl(is_leer(getTextboxByString(for4).Text)) + CDbl(is_leer(getTextboxByString(for5).Text)) + CDbl(is_leer(getTextboxByString(for6).Text)) + CDbl(is_leer(getTextboxByString(for7).Text)) + CDbl(is_leer(getTextboxByString(for8).Text)) + CDbl(is_leer(getTextboxByString(for9).Text)) + CDbl(is_leer(getTextboxByString(for10).Text)) + CDbl(is_leer(getTextboxByString(for11).Text)) + CDbl(is_leer(getTextboxByString(for12).Text)))
            End If

        End If

    End Function

End Class
