Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every length and width box hands its room to Berechnung as the room number in text plus the
    ''' storey prefix of the control name. Length boxes pass False and width boxes pass True. Rooms
    ''' run from "1" to "12" on each storey.
    ''' </summary>
    Private Sub KG_R1_L_TextChanged(sender As Object, e As EventArgs) Handles KG_R1_L.TextChanged
        ' Nothing checks the text before Berechnung runs, unlike the 2er to 5er boxes at the end
        ' of this class. TextChanged is raised on each change of Text, so typing 350 into this box
        ' calls Berechnung three times, with the box holding 3, then 35, then 350. Clearing the
        ' box also calls it, with the box empty.
        Berechnung("1", "KG", False)
    End Sub

    ''' <summary>
    ''' The storey string has to match the control's prefix. EG_R1_L passes "EG". If a copied pair
    ''' kept "KG", edits in this box would go to KG room 1, and EG room 1 would never update from
    ''' its length.
    ''' </summary>
    Private Sub EG_R1_L_TextChanged(sender As Object, e As EventArgs) Handles EG_R1_L.TextChanged
        Berechnung("1", "EG", False)
    End Sub

    ''' <summary>
    ''' A room's width box differs from its length box only in the final True. Room number and
    ''' storey are the same, so the Boolean is the only thing that tells Berechnung which of the two
    ''' boxes changed.
    ''' </summary>
    Private Sub KG_R1_B_TextChanged(sender As Object, e As EventArgs) Handles KG_R1_B.TextChanged
        Berechnung("1", "KG", True)
    End Sub
    Private Sub EG_R1_B_TextChanged(sender As Object, e As EventArgs) Handles EG_R1_B.TextChanged
        ' Within each room the handlers go KG then EG, length then width. That order has no effect
        ' at run time, because each handler is bound by its Handles clause and not by where it
        ' sits.
        Berechnung("1", "EG", True)
    End Sub

    ''' <summary>
    ''' Room numbers go in as text, not as integers. To Berechnung, "2" and "02" would be different
    ''' values, and every handler here uses the plain form with no leading zero.
    ''' </summary>
    Private Sub KG_R2_L_TextChanged(sender As Object, e As EventArgs) Handles KG_R2_L.TextChanged
        Berechnung("2", "KG", False)
    End Sub
    Private Sub EG_R2_L_TextChanged(sender As Object, e As EventArgs) Handles EG_R2_L.TextChanged
        Berechnung("2", "EG", False)
    End Sub

    Private Sub KG_R2_B_TextChanged(sender As Object, e As EventArgs) Handles KG_R2_B.TextChanged
        Berechnung("2", "KG", True)
    End Sub
    Private Sub EG_R2_B_TextChanged(sender As Object, e As EventArgs) Handles EG_R2_B.TextChanged
        Berechnung("2", "EG", True)
    End Sub

    Private Sub KG_R3_L_TextChanged(sender As Object, e As EventArgs) Handles KG_R3_L.TextChanged
        Berechnung("3", "KG", False)
    End Sub
    Private Sub EG_R3_L_TextChanged(sender As Object, e As EventArgs) Handles EG_R3_L.TextChanged
        Berechnung("3", "EG", False)
    End Sub

    Private Sub KG_R3_B_TextChanged(sender As Object, e As EventArgs) Handles KG_R3_B.TextChanged
        Berechnung("3", "KG", True)
    End Sub
    Private Sub EG_R3_B_TextChanged(sender As Object, e As EventArgs) Handles EG_R3_B.TextChanged
        Berechnung("3", "EG", True)
    End Sub

    Private Sub KG_R4_L_TextChanged(sender As Object, e As EventArgs) Handles KG_R4_L.TextChanged
        Berechnung("4", "KG", False)
    End Sub
    Private Sub EG_R4_L_TextChanged(sender As Object, e As EventArgs) Handles EG_R4_L.TextChanged
        Berechnung("4", "EG", False)
    End Sub

    Private Sub KG_R4_B_TextChanged(sender As Object, e As EventArgs) Handles KG_R4_B.TextChanged
        Berechnung("4", "KG", True)
    End Sub
    Private Sub EG_R4_B_TextChanged(sender As Object, e As EventArgs) Handles EG_R4_B.TextChanged
        Berechnung("4", "EG", True)
    End Sub

    Private Sub KG_R5_L_TextChanged(sender As Object, e As EventArgs) Handles KG_R5_L.TextChanged
        Berechnung("5", "KG", False)
    End Sub
    Private Sub EG_R5_L_TextChanged(sender As Object, e As EventArgs) Handles EG_R5_L.TextChanged
        Berechnung("5", "EG", False)
    End Sub

    Private Sub KG_R5_B_TextChanged(sender As Object, e As EventArgs) Handles KG_R5_B.TextChanged
        Berechnung("5", "KG", True)
    End Sub
    Private Sub EG_R5_B_TextChanged(sender As Object, e As EventArgs) Handles EG_R5_B.TextChanged
        Berechnung("5", "EG", True)
    End Sub

    Private Sub KG_R6_L_TextChanged(sender As Object, e As EventArgs) Handles KG_R6_L.TextChanged
        ' None of these handlers reads sender or e. Room and storey come only from the literals in
        ' the call, so the same method body cannot be reused for another control without changing
        ' those literals.
        Berechnung("6", "KG", False)
    End Sub
    Private Sub EG_R6_L_TextChanged(sender As Object, e As EventArgs) Handles EG_R6_L.TextChanged
        Berechnung("6", "EG", False)
    End Sub

    Private Sub KG_R6_B_TextChanged(sender As Object, e As EventArgs) Handles KG_R6_B.TextChanged
        Berechnung("6", "KG", True)
    End Sub
    Private Sub EG_R6_B_TextChanged(sender As Object, e As EventArgs) Handles EG_R6_B.TextChanged
        Berechnung("6", "EG", True)
    End Sub

    Private Sub KG_R7_L_TextChanged(sender As Object, e As EventArgs) Handles KG_R7_L.TextChanged
        Berechnung("7", "KG", False)
    End Sub
    Private Sub EG_R7_L_TextChanged(sender As Object, e As EventArgs) Handles EG_R7_L.TextChanged
        Berechnung("7", "EG", False)
    End Sub

    Private Sub KG_R7_B_TextChanged(sender As Object, e As EventArgs) Handles KG_R7_B.TextChanged
        Berechnung("7", "KG", True)
    End Sub
    Private Sub EG_R7_B_TextChanged(sender As Object, e As EventArgs) Handles EG_R7_B.TextChanged
        Berechnung("7", "EG", True)
    End Sub

    Private Sub KG_R8_L_TextChanged(sender As Object, e As EventArgs) Handles KG_R8_L.TextChanged
        Berechnung("8", "KG", False)
    End Sub
    Private Sub EG_R8_L_TextChanged(sender As Object, e As EventArgs) Handles EG_R8_L.TextChanged
        Berechnung("8", "EG", False)
    End Sub

    Private Sub KG_R8_B_TextChanged(sender As Object, e As EventArgs) Handles KG_R8_B.TextChanged
        Berechnung("8", "KG", True)
    End Sub
    Private Sub EG_R8_B_TextChanged(sender As Object, e As EventArgs) Handles EG_R8_B.TextChanged
        Berechnung("8", "EG", True)
    End Sub

    Private Sub KG_R9_L_TextChanged(sender As Object, e As EventArgs) Handles KG_R9_L.TextChanged
        Berechnung("9", "KG", False)
    End Sub
    Private Sub EG_R9_L_TextChanged(sender As Object, e As EventArgs) Handles EG_R9_L.TextChanged
        Berechnung("9", "EG", False)
    End Sub

    Private Sub KG_R9_B_TextChanged(sender As Object, e As EventArgs) Handles KG_R9_B.TextChanged
        Berechnung("9", "KG", True)
    End Sub
    Private Sub EG_R9_B_TextChanged(sender As Object, e As EventArgs) Handles EG_R9_B.TextChanged
        Berechnung("9", "EG", True)
    End Sub

    ''' <summary>
    ''' From room 10 on, the room text has two characters, so the room argument does not have a
    ''' fixed length across the twelve rooms.
    ''' </summary>
    Private Sub KG_R10_L_TextChanged(sender As Object, e As EventArgs) Handles KG_R10_L.TextChanged
        Berechnung("10", "KG", False)
    End Sub
    Private Sub EG_R10_L_TextChanged(sender As Object, e As EventArgs) Handles EG_R10_L.TextChanged
        Berechnung("10", "EG", False)
    End Sub

    Private Sub KG_R10_B_TextChanged(sender As Object, e As EventArgs) Handles KG_R10_B.TextChanged
        Berechnung("10", "KG", True)
    End Sub
    Private Sub EG_R10_B_TextChanged(sender As Object, e As EventArgs) Handles EG_R10_B.TextChanged
        Berechnung("10", "EG", True)
    End Sub

    Private Sub KG_R11_L_TextChanged(sender As Object, e As EventArgs) Handles KG_R11_L.TextChanged
        Berechnung("11", "KG", False)
    End Sub
    Private Sub EG_R11_L_TextChanged(sender As Object, e As EventArgs) Handles EG_R11_L.TextChanged
        Berechnung("11", "EG", False)
    End Sub

    Private Sub KG_R11_B_TextChanged(sender As Object, e As EventArgs) Handles KG_R11_B.TextChanged
        Berechnung("11", "KG", True)
    End Sub
    Private Sub EG_R11_B_TextChanged(sender As Object, e As EventArgs) Handles EG_R11_B.TextChanged
        Berechnung("11", "EG", True)
    End Sub

    ''' <summary>
    ''' Room 12 is the highest room wired on any storey. A thirteenth room would need its own
    ''' length, width and spacing handlers on all five storeys, plus its own entry in the
    ''' system-change refill below.
    ''' </summary>
    Private Sub KG_R12_L_TextChanged(sender As Object, e As EventArgs) Handles KG_R12_L.TextChanged
        Berechnung("12", "KG", False)
    End Sub
    Private Sub EG_R12_L_TextChanged(sender As Object, e As EventArgs) Handles EG_R12_L.TextChanged
        Berechnung("12", "EG", False)
    End Sub

    Private Sub KG_R12_B_TextChanged(sender As Object, e As EventArgs) Handles KG_R12_B.TextChanged
        Berechnung("12", "KG", True)
    End Sub
    Private Sub EG_R12_B_TextChanged(sender As Object, e As EventArgs) Handles EG_R12_B.TextChanged
        ' Here the KG and EG box handlers end: 48 of them, from two storeys times twelve rooms
        ' times length and width.
        Berechnung("12", "EG", True)
    End Sub

    ''' <summary>
    ''' The spacing lists of KG, EG, OG2 and DG pass only room and storey to VA_Change, with no
    ''' length/width flag.
    ''' </summary>
    Private Sub KG_R1_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KG_R1_VA.SelectedIndexChanged
        ' VA_Change gets the same room text and storey as the box handlers. The chosen entry is
        ' not among its arguments, only the location of the list that changed.
        VA_Change("1", "KG")
    End Sub
    Private Sub EG_R1_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EG_R1_VA.SelectedIndexChanged
        VA_Change("1", "EG")
    End Sub

    Private Sub KG_R2_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KG_R2_VA.SelectedIndexChanged
        VA_Change("2", "KG")
    End Sub
    Private Sub EG_R2_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EG_R2_VA.SelectedIndexChanged
        VA_Change("2", "EG")
    End Sub

    Private Sub KG_R3_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KG_R3_VA.SelectedIndexChanged
        VA_Change("3", "KG")
    End Sub
    Private Sub EG_R3_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EG_R3_VA.SelectedIndexChanged
        VA_Change("3", "EG")
    End Sub

    Private Sub KG_R4_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KG_R4_VA.SelectedIndexChanged
        VA_Change("4", "KG")
    End Sub
    Private Sub EG_R4_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EG_R4_VA.SelectedIndexChanged
        VA_Change("4", "EG")
    End Sub

    Private Sub KG_R5_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KG_R5_VA.SelectedIndexChanged
        VA_Change("5", "KG")
    End Sub
    Private Sub EG_R5_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EG_R5_VA.SelectedIndexChanged
        VA_Change("5", "EG")
    End Sub

    Private Sub KG_R6_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KG_R6_VA.SelectedIndexChanged
        VA_Change("6", "KG")
    End Sub
    Private Sub EG_R6_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EG_R6_VA.SelectedIndexChanged
        VA_Change("6", "EG")
    End Sub

    Private Sub KG_R7_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KG_R7_VA.SelectedIndexChanged
        VA_Change("7", "KG")
    End Sub
    Private Sub EG_R7_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EG_R7_VA.SelectedIndexChanged
        VA_Change("7", "EG")
    End Sub

    Private Sub KG_R8_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KG_R8_VA.SelectedIndexChanged
        VA_Change("8", "KG")
    End Sub
    Private Sub EG_R8_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EG_R8_VA.SelectedIndexChanged
        VA_Change("8", "EG")
    End Sub

    Private Sub KG_R9_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KG_R9_VA.SelectedIndexChanged
        VA_Change("9", "KG")
    End Sub
    Private Sub EG_R9_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EG_R9_VA.SelectedIndexChanged
        VA_Change("9", "EG")
    End Sub

    Private Sub KG_R10_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KG_R10_VA.SelectedIndexChanged
        VA_Change("10", "KG")
    End Sub
    Private Sub EG_R10_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EG_R10_VA.SelectedIndexChanged
        VA_Change("10", "EG")
    End Sub

    Private Sub KG_R11_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KG_R11_VA.SelectedIndexChanged
        VA_Change("11", "KG")
    End Sub
    Private Sub EG_R11_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EG_R11_VA.SelectedIndexChanged
        VA_Change("11", "EG")
    End Sub

    Private Sub KG_R12_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KG_R12_VA.SelectedIndexChanged
        VA_Change("12", "KG")
    End Sub
    Private Sub EG_R12_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EG_R12_VA.SelectedIndexChanged
        ' Here the KG and EG spacing handlers end, one for each of the twenty-four rooms on those
        ' two storeys.
        VA_Change("12", "EG")
    End Sub

    ''' <summary>
    ''' OG1 boxes follow the same pattern as the other storeys: False for length, True for width,
    ''' with the room number as text.
    ''' </summary>
    Private Sub OG1_R1_L_TextChanged(sender As Object, e As EventArgs) Handles OG1_R1_L.TextChanged
        ' The OG1 spacing handlers further down make this same call. If the arguments of an OG1
        ' length handler change, the matching spacing handler has to change with it, or the two
        ' paths for that room will drift apart.
        Berechnung("1", "OG1", False)
    End Sub

    Private Sub OG1_R1_B_TextChanged(sender As Object, e As EventArgs) Handles OG1_R1_B.TextChanged
        ' Width on OG1 passes True like every other storey. Only the OG1 spacing lists break the
        ' shared pattern.
        Berechnung("1", "OG1", True)
    End Sub

    Private Sub OG1_R2_L_TextChanged(sender As Object, e As EventArgs) Handles OG1_R2_L.TextChanged
        Berechnung("2", "OG1", False)
    End Sub

    Private Sub OG1_R2_B_TextChanged(sender As Object, e As EventArgs) Handles OG1_R2_B.TextChanged
        Berechnung("2", "OG1", True)
    End Sub

    Private Sub OG1_R3_L_TextChanged(sender As Object, e As EventArgs) Handles OG1_R3_L.TextChanged
        Berechnung("3", "OG1", False)
    End Sub

    Private Sub OG1_R3_B_TextChanged(sender As Object, e As EventArgs) Handles OG1_R3_B.TextChanged
        Berechnung("3", "OG1", True)
    End Sub

    Private Sub OG1_R4_L_TextChanged(sender As Object, e As EventArgs) Handles OG1_R4_L.TextChanged
        Berechnung("4", "OG1", False)
    End Sub

    Private Sub OG1_R4_B_TextChanged(sender As Object, e As EventArgs) Handles OG1_R4_B.TextChanged
        Berechnung("4", "OG1", True)
    End Sub

    Private Sub OG1_R5_L_TextChanged(sender As Object, e As EventArgs) Handles OG1_R5_L.TextChanged
        Berechnung("5", "OG1", False)
    End Sub

    Private Sub OG1_R5_B_TextChanged(sender As Object, e As EventArgs) Handles OG1_R5_B.TextChanged
        Berechnung("5", "OG1", True)
    End Sub

    Private Sub OG1_R6_L_TextChanged(sender As Object, e As EventArgs) Handles OG1_R6_L.TextChanged
        Berechnung("6", "OG1", False)
    End Sub

    Private Sub OG1_R6_B_TextChanged(sender As Object, e As EventArgs) Handles OG1_R6_B.TextChanged
        Berechnung("6", "OG1", True)
    End Sub

    Private Sub OG1_R7_L_TextChanged(sender As Object, e As EventArgs) Handles OG1_R7_L.TextChanged
        Berechnung("7", "OG1", False)
    End Sub

    Private Sub OG1_R7_B_TextChanged(sender As Object, e As EventArgs) Handles OG1_R7_B.TextChanged
        Berechnung("7", "OG1", True)
    End Sub

    Private Sub OG1_R8_L_TextChanged(sender As Object, e As EventArgs) Handles OG1_R8_L.TextChanged
        Berechnung("8", "OG1", False)
    End Sub

    Private Sub OG1_R8_B_TextChanged(sender As Object, e As EventArgs) Handles OG1_R8_B.TextChanged
        Berechnung("8", "OG1", True)
    End Sub

    Private Sub OG1_R9_L_TextChanged(sender As Object, e As EventArgs) Handles OG1_R9_L.TextChanged
        Berechnung("9", "OG1", False)
    End Sub

    Private Sub OG1_R9_B_TextChanged(sender As Object, e As EventArgs) Handles OG1_R9_B.TextChanged
        Berechnung("9", "OG1", True)
    End Sub

    Private Sub OG1_R10_L_TextChanged(sender As Object, e As EventArgs) Handles OG1_R10_L.TextChanged
        ' Room 10 on OG1 passes the two-character text "10", like rooms 10 on the other storeys.
        Berechnung("10", "OG1", False)
    End Sub

    Private Sub OG1_R10_B_TextChanged(sender As Object, e As EventArgs) Handles OG1_R10_B.TextChanged
        Berechnung("10", "OG1", True)
    End Sub

    Private Sub OG1_R11_L_TextChanged(sender As Object, e As EventArgs) Handles OG1_R11_L.TextChanged
        Berechnung("11", "OG1", False)
    End Sub

    Private Sub OG1_R11_B_TextChanged(sender As Object, e As EventArgs) Handles OG1_R11_B.TextChanged
        Berechnung("11", "OG1", True)
    End Sub

    Private Sub OG1_R12_L_TextChanged(sender As Object, e As EventArgs) Handles OG1_R12_L.TextChanged
        Berechnung("12", "OG1", False)
    End Sub

    Private Sub OG1_R12_B_TextChanged(sender As Object, e As EventArgs) Handles OG1_R12_B.TextChanged
        Berechnung("12", "OG1", True)
    End Sub

    ''' <summary>
    ''' Unlike the other storeys, OG1's spacing lists call Berechnung directly with False instead of
    ''' going through VA_Change. This is the same call a length change on that room makes.
    ''' </summary>
    Private Sub OG1_R1_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG1_R1_VA.SelectedIndexChanged
        ' Whatever VA_Change does for the other storeys is not done for OG1. A spacing pick in OG1
        ' room 1 recalculates just as an edit to its length box would.
        Berechnung("1", "OG1", False)
    End Sub

    Private Sub OG1_R2_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG1_R2_VA.SelectedIndexChanged
        Berechnung("2", "OG1", False)
    End Sub

    Private Sub OG1_R3_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG1_R3_VA.SelectedIndexChanged
        Berechnung("3", "OG1", False)
    End Sub

    Private Sub OG1_R4_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG1_R4_VA.SelectedIndexChanged
        Berechnung("4", "OG1", False)
    End Sub

    Private Sub OG1_R5_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG1_R5_VA.SelectedIndexChanged
        Berechnung("5", "OG1", False)
    End Sub

    Private Sub OG1_R6_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG1_R6_VA.SelectedIndexChanged
        Berechnung("6", "OG1", False)
    End Sub

    Private Sub OG1_R7_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG1_R7_VA.SelectedIndexChanged
        Berechnung("7", "OG1", False)
    End Sub

    Private Sub OG1_R8_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG1_R8_VA.SelectedIndexChanged
        Berechnung("8", "OG1", False)
    End Sub

    Private Sub OG1_R9_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG1_R9_VA.SelectedIndexChanged
        Berechnung("9", "OG1", False)
    End Sub

    Private Sub OG1_R10_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG1_R10_VA.SelectedIndexChanged
        Berechnung("10", "OG1", False)
    End Sub

    Private Sub OG1_R11_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG1_R11_VA.SelectedIndexChanged
        Berechnung("11", "OG1", False)
    End Sub

    Private Sub OG1_R12_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG1_R12_VA.SelectedIndexChanged
        ' Room 12 ends the OG1 spacing handlers. Like the eleven before it, it passes False and
        ' never True.
        Berechnung("12", "OG1", False)
    End Sub

    ''' <summary>
    ''' OG2 goes back to the pattern of KG and EG: length and width boxes call Berechnung, and the
    ''' spacing lists further down go through VA_Change.
    ''' </summary>
    Private Sub OG2_R1_L_TextChanged(sender As Object, e As EventArgs) Handles OG2_R1_L.TextChanged
        Berechnung("1", "OG2", False)
    End Sub

    Private Sub OG2_R1_B_TextChanged(sender As Object, e As EventArgs) Handles OG2_R1_B.TextChanged
        ' Same room text and storey as the length handler above. Only the True marks this as the
        ' width box.
        Berechnung("1", "OG2", True)
    End Sub

    Private Sub OG2_R2_L_TextChanged(sender As Object, e As EventArgs) Handles OG2_R2_L.TextChanged
        Berechnung("2", "OG2", False)
    End Sub

    Private Sub OG2_R2_B_TextChanged(sender As Object, e As EventArgs) Handles OG2_R2_B.TextChanged
        Berechnung("2", "OG2", True)
    End Sub

    Private Sub OG2_R3_L_TextChanged(sender As Object, e As EventArgs) Handles OG2_R3_L.TextChanged
        Berechnung("3", "OG2", False)
    End Sub

    Private Sub OG2_R3_B_TextChanged(sender As Object, e As EventArgs) Handles OG2_R3_B.TextChanged
        Berechnung("3", "OG2", True)
    End Sub

    Private Sub OG2_R4_L_TextChanged(sender As Object, e As EventArgs) Handles OG2_R4_L.TextChanged
        Berechnung("4", "OG2", False)
    End Sub

    Private Sub OG2_R4_B_TextChanged(sender As Object, e As EventArgs) Handles OG2_R4_B.TextChanged
        Berechnung("4", "OG2", True)
    End Sub

    Private Sub OG2_R5_L_TextChanged(sender As Object, e As EventArgs) Handles OG2_R5_L.TextChanged
        Berechnung("5", "OG2", False)
    End Sub

    Private Sub OG2_R5_B_TextChanged(sender As Object, e As EventArgs) Handles OG2_R5_B.TextChanged
        Berechnung("5", "OG2", True)
    End Sub

    Private Sub OG2_R6_L_TextChanged(sender As Object, e As EventArgs) Handles OG2_R6_L.TextChanged
        Berechnung("6", "OG2", False)
    End Sub

    Private Sub OG2_R6_B_TextChanged(sender As Object, e As EventArgs) Handles OG2_R6_B.TextChanged
        Berechnung("6", "OG2", True)
    End Sub

    Private Sub OG2_R7_L_TextChanged(sender As Object, e As EventArgs) Handles OG2_R7_L.TextChanged
        Berechnung("7", "OG2", False)
    End Sub

    Private Sub OG2_R7_B_TextChanged(sender As Object, e As EventArgs) Handles OG2_R7_B.TextChanged
        Berechnung("7", "OG2", True)
    End Sub

    Private Sub OG2_R8_L_TextChanged(sender As Object, e As EventArgs) Handles OG2_R8_L.TextChanged
        Berechnung("8", "OG2", False)
    End Sub

    Private Sub OG2_R8_B_TextChanged(sender As Object, e As EventArgs) Handles OG2_R8_B.TextChanged
        Berechnung("8", "OG2", True)
    End Sub

    Private Sub OG2_R9_L_TextChanged(sender As Object, e As EventArgs) Handles OG2_R9_L.TextChanged
        Berechnung("9", "OG2", False)
    End Sub

    Private Sub OG2_R9_B_TextChanged(sender As Object, e As EventArgs) Handles OG2_R9_B.TextChanged
        Berechnung("9", "OG2", True)
    End Sub

    Private Sub OG2_R10_L_TextChanged(sender As Object, e As EventArgs) Handles OG2_R10_L.TextChanged
        Berechnung("10", "OG2", False)
    End Sub

    Private Sub OG2_R10_B_TextChanged(sender As Object, e As EventArgs) Handles OG2_R10_B.TextChanged
        Berechnung("10", "OG2", True)
    End Sub

    Private Sub OG2_R11_L_TextChanged(sender As Object, e As EventArgs) Handles OG2_R11_L.TextChanged
        Berechnung("11", "OG2", False)
    End Sub

    Private Sub OG2_R11_B_TextChanged(sender As Object, e As EventArgs) Handles OG2_R11_B.TextChanged
        Berechnung("11", "OG2", True)
    End Sub

    Private Sub OG2_R12_L_TextChanged(sender As Object, e As EventArgs) Handles OG2_R12_L.TextChanged
        Berechnung("12", "OG2", False)
    End Sub

    Private Sub OG2_R12_B_TextChanged(sender As Object, e As EventArgs) Handles OG2_R12_B.TextChanged
        Berechnung("12", "OG2", True)
    End Sub

    ''' <summary>
    ''' OG2's spacing lists make the same call as those of KG and EG. Between OG1 and OG2, a spacing
    ''' pick takes two different routes: Berechnung directly on OG1, VA_Change on OG2.
    ''' </summary>
    Private Sub OG2_R1_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG2_R1_VA.SelectedIndexChanged
        VA_Change("1", "OG2")
    End Sub

    Private Sub OG2_R2_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG2_R2_VA.SelectedIndexChanged
        VA_Change("2", "OG2")
    End Sub
    Private Sub OG2_R3_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG2_R3_VA.SelectedIndexChanged
        VA_Change("3", "OG2")
    End Sub
    Private Sub OG2_R4_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG2_R4_VA.SelectedIndexChanged
        VA_Change("4", "OG2")
    End Sub
    Private Sub OG2_R5_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG2_R5_VA.SelectedIndexChanged
        VA_Change("5", "OG2")
    End Sub
    Private Sub OG2_R6_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG2_R6_VA.SelectedIndexChanged
        VA_Change("6", "OG2")
    End Sub
    Private Sub OG2_R7_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG2_R7_VA.SelectedIndexChanged
        VA_Change("7", "OG2")
    End Sub
    Private Sub OG2_R8_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG2_R8_VA.SelectedIndexChanged
        VA_Change("8", "OG2")
    End Sub
    Private Sub OG2_R9_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG2_R9_VA.SelectedIndexChanged
        VA_Change("9", "OG2")
    End Sub
    Private Sub OG2_R10_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG2_R10_VA.SelectedIndexChanged
        VA_Change("10", "OG2")
    End Sub
    Private Sub OG2_R11_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG2_R11_VA.SelectedIndexChanged
        VA_Change("11", "OG2")
    End Sub
    Private Sub OG2_R12_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OG2_R12_VA.SelectedIndexChanged
        ' Room 12 ends the OG2 spacing handlers, one per room like the other storeys.
        VA_Change("12", "OG2")
    End Sub

    ''' <summary>
    ''' DG follows the OG2 layout: twelve rooms, each with a length box, a width box and a spacing
    ''' list.
    ''' </summary>
    Private Sub DG_R1_L_TextChanged(sender As Object, e As EventArgs) Handles DG_R1_L.TextChanged
        Berechnung("1", "DG", False)
    End Sub

    Private Sub DG_R1_B_TextChanged(sender As Object, e As EventArgs) Handles DG_R1_B.TextChanged
        ' The width flag is True here as on every storey, so Berechnung gets the same three-part
        ' call shape from all 120 box handlers.
        Berechnung("1", "DG", True)
    End Sub

    Private Sub DG_R2_L_TextChanged(sender As Object, e As EventArgs) Handles DG_R2_L.TextChanged
        Berechnung("2", "DG", False)
    End Sub

    Private Sub DG_R2_B_TextChanged(sender As Object, e As EventArgs) Handles DG_R2_B.TextChanged
        Berechnung("2", "DG", True)
    End Sub

    Private Sub DG_R3_L_TextChanged(sender As Object, e As EventArgs) Handles DG_R3_L.TextChanged
        Berechnung("3", "DG", False)
    End Sub

    Private Sub DG_R3_B_TextChanged(sender As Object, e As EventArgs) Handles DG_R3_B.TextChanged
        Berechnung("3", "DG", True)
    End Sub

    Private Sub DG_R4_L_TextChanged(sender As Object, e As EventArgs) Handles DG_R4_L.TextChanged
        Berechnung("4", "DG", False)
    End Sub

    Private Sub DG_R4_B_TextChanged(sender As Object, e As EventArgs) Handles DG_R4_B.TextChanged
        Berechnung("4", "DG", True)
    End Sub

    Private Sub DG_R5_L_TextChanged(sender As Object, e As EventArgs) Handles DG_R5_L.TextChanged
        Berechnung("5", "DG", False)
    End Sub

    Private Sub DG_R5_B_TextChanged(sender As Object, e As EventArgs) Handles DG_R5_B.TextChanged
        Berechnung("5", "DG", True)
    End Sub

    Private Sub DG_R6_L_TextChanged(sender As Object, e As EventArgs) Handles DG_R6_L.TextChanged
        Berechnung("6", "DG", False)
    End Sub

    Private Sub DG_R6_B_TextChanged(sender As Object, e As EventArgs) Handles DG_R6_B.TextChanged
        Berechnung("6", "DG", True)
    End Sub

    Private Sub DG_R7_L_TextChanged(sender As Object, e As EventArgs) Handles DG_R7_L.TextChanged
        Berechnung("7", "DG", False)
    End Sub

    Private Sub DG_R7_B_TextChanged(sender As Object, e As EventArgs) Handles DG_R7_B.TextChanged
        Berechnung("7", "DG", True)
    End Sub

    Private Sub DG_R8_L_TextChanged(sender As Object, e As EventArgs) Handles DG_R8_L.TextChanged
        Berechnung("8", "DG", False)
    End Sub

    Private Sub DG_R8_B_TextChanged(sender As Object, e As EventArgs) Handles DG_R8_B.TextChanged
        Berechnung("8", "DG", True)
    End Sub

    Private Sub DG_R9_L_TextChanged(sender As Object, e As EventArgs) Handles DG_R9_L.TextChanged
        Berechnung("9", "DG", False)
    End Sub

    Private Sub DG_R9_B_TextChanged(sender As Object, e As EventArgs) Handles DG_R9_B.TextChanged
        Berechnung("9", "DG", True)
    End Sub

    Private Sub DG_R10_L_TextChanged(sender As Object, e As EventArgs) Handles DG_R10_L.TextChanged
        Berechnung("10", "DG", False)
    End Sub

    Private Sub DG_R10_B_TextChanged(sender As Object, e As EventArgs) Handles DG_R10_B.TextChanged
        Berechnung("10", "DG", True)
    End Sub

    Private Sub DG_R11_L_TextChanged(sender As Object, e As EventArgs) Handles DG_R11_L.TextChanged
        Berechnung("11", "DG", False)
    End Sub

    Private Sub DG_R11_B_TextChanged(sender As Object, e As EventArgs) Handles DG_R11_B.TextChanged
        Berechnung("11", "DG", True)
    End Sub

    Private Sub DG_R12_L_TextChanged(sender As Object, e As EventArgs) Handles DG_R12_L.TextChanged
        Berechnung("12", "DG", False)
    End Sub

    Private Sub DG_R12_B_TextChanged(sender As Object, e As EventArgs) Handles DG_R12_B.TextChanged
        Berechnung("12", "DG", True)
    End Sub

    ''' <summary>
    ''' DG spacing lists use VA_Change like KG, EG and OG2. That leaves OG1 as the only storey whose
    ''' lists call Berechnung.
    ''' </summary>
    Private Sub DG_R1_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DG_R1_VA.SelectedIndexChanged
        VA_Change("1", "DG")
    End Sub

    Private Sub DG_R2_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DG_R2_VA.SelectedIndexChanged
        VA_Change("2", "DG")
    End Sub
    Private Sub DG_R3_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DG_R3_VA.SelectedIndexChanged
        VA_Change("3", "DG")
    End Sub
    Private Sub DG_R4_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DG_R4_VA.SelectedIndexChanged
        VA_Change("4", "DG")
    End Sub
    Private Sub DG_R5_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DG_R5_VA.SelectedIndexChanged
        VA_Change("5", "DG")
    End Sub
    Private Sub DG_R6_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DG_R6_VA.SelectedIndexChanged
        VA_Change("6", "DG")
    End Sub
    Private Sub DG_R7_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DG_R7_VA.SelectedIndexChanged
        VA_Change("7", "DG")
    End Sub
    Private Sub DG_R8_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DG_R8_VA.SelectedIndexChanged
        VA_Change("8", "DG")
    End Sub
    Private Sub DG_R9_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DG_R9_VA.SelectedIndexChanged
        VA_Change("9", "DG")
    End Sub
    Private Sub DG_R10_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DG_R10_VA.SelectedIndexChanged
        VA_Change("10", "DG")
    End Sub
    Private Sub DG_R11_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DG_R11_VA.SelectedIndexChanged
        VA_Change("11", "DG")
    End Sub
    Private Sub DG_R12_VA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DG_R12_VA.SelectedIndexChanged
        ' This is the last spacing handler. Across the five storeys there are 60, one for each
        ' list the system change below refills.
        VA_Change("12", "DG")
    End Sub

    ''' <summary>
    ''' Runs whenever the system choice changes. It picks the spacing list for the chosen system,
    ''' puts that same list into every room on all five storeys, then recalculates the whole form.
    ''' </summary>
    Private Sub INPUT_SYSTEM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles INPUT_SYSTEM.SelectedIndexChanged ' SYSTEM_CHANGE
        ' These are the default spacings for any system result not matched below, including an
        ' unknown or empty one. For example, five entries give indexes 0 to 4. After switching to
        ' a dry system, only indexes 0 and 1 remain.
        Dim items As String() = New String() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"}

        ' The three dry variants share one two-entry list. Each If calls systemmatch again and
        ' tests on its own. Since the compared names all differ, at most one branch replaces the
        ' default.
        If systemmatch() = "Trocken_ECO" Then
            ' This list holds two entries, index 0 "125 mm" and index 1 "250 mm". It shares only
            ' 250 mm with the default list, where that value sits at index 3. No other list here
            ' contains 125 mm.
            items = New String() {"125 mm", "250 mm"}
        End If
        ' Spelled with Ö, unlike the ECO branch above. The result has to match this spelling
        ' exactly, or the default five spacings stay.
        If systemmatch() = "Trocken_ÖKO" Then
            ' Each dry branch builds its own new array, even though all three hold the same two
            ' strings. Changing a dry-system spacing means editing all three branches alike.
            items = New String() {"125 mm", "250 mm"}
        End If
        If systemmatch() = "Trocken_EPS" Then
            ' After the last dry branch, the Noppe and Gitter tests still run. Each system change
            ' therefore calls systemmatch five times, whichever system is chosen.
            items = New String() {"125 mm", "250 mm"}
        End If


        ' This list is written with three digits, so anything reading the choice back as text gets
        ' "060 mm", not "60 mm".
        If systemmatch() = "Noppe" Then
            ' Noppe keeps five entries, so indexes 0 to 4 exist as with the default. Every value
            ' except 300 mm at index 4 differs from the default at the same index.
            items = New String() {"060 mm", "120 mm", "180 mm", "240 mm", "300 mm"}
        End If
        ' Same as the default list but without 250 mm. From "300 mm" on, a position in this list
        ' does not line up with the same position in the default list. For example, index 3 is
        ' "300 mm" here but "250 mm" in the default.
        If systemmatch() = "Gitter" Then
            ' Four entries make Gitter the only list here with that count. Index 4 does not exist
            ' once this system is chosen.
            items = New String() {"100 mm", "150 mm", "200 mm", "300 mm"}
        End If

        ' Clearing a list also drops that room's current choice. After any system change, every
        ' room starts with no spacing picked and has to be chosen again from the new list.
        KG_R1_VA.Items.Clear()
        ' AddRange keeps the array's order. Every room on every storey ends up with the same
        ' entries at the same indexes, so after a change an index names the same spacing anywhere
        ' on the form.
        KG_R1_VA.Items.AddRange(items)

        KG_R2_VA.Items.Clear()
        KG_R2_VA.Items.AddRange(items)

        KG_R3_VA.Items.Clear()
        KG_R3_VA.Items.AddRange(items)

        KG_R4_VA.Items.Clear()
        KG_R4_VA.Items.AddRange(items)

        KG_R5_VA.Items.Clear()
        KG_R5_VA.Items.AddRange(items)

        KG_R6_VA.Items.Clear()
        KG_R6_VA.Items.AddRange(items)

        KG_R7_VA.Items.Clear()
        KG_R7_VA.Items.AddRange(items)

        KG_R8_VA.Items.Clear()
        KG_R8_VA.Items.AddRange(items)

        KG_R9_VA.Items.Clear()
        KG_R9_VA.Items.AddRange(items)

        KG_R10_VA.Items.Clear()
        KG_R10_VA.Items.AddRange(items)

        KG_R11_VA.Items.Clear()
        KG_R11_VA.Items.AddRange(items)

        KG_R12_VA.Items.Clear()
        ' All twelve KG lists now hold the new entries. EG, OG1, OG2 and DG still show the
        ' previous system's spacings until their own lines below have run.
        KG_R12_VA.Items.AddRange(items)

        '----------

        EG_R1_VA.Items.Clear()
        ' EG is refilled in the same room order as KG. The order among rooms and storeys does not
        ' change what any list ends up holding.
        EG_R1_VA.Items.AddRange(items)

        EG_R2_VA.Items.Clear()
        EG_R2_VA.Items.AddRange(items)

        EG_R3_VA.Items.Clear()
        EG_R3_VA.Items.AddRange(items)

        EG_R4_VA.Items.Clear()
        EG_R4_VA.Items.AddRange(items)

        EG_R5_VA.Items.Clear()
        EG_R5_VA.Items.AddRange(items)

        EG_R6_VA.Items.Clear()
        EG_R6_VA.Items.AddRange(items)

        EG_R7_VA.Items.Clear()
        EG_R7_VA.Items.AddRange(items)

        EG_R8_VA.Items.Clear()
        EG_R8_VA.Items.AddRange(items)

        EG_R9_VA.Items.Clear()
        EG_R9_VA.Items.AddRange(items)

        EG_R10_VA.Items.Clear()
        EG_R10_VA.Items.AddRange(items)

        EG_R11_VA.Items.Clear()
        EG_R11_VA.Items.AddRange(items)

        EG_R12_VA.Items.Clear()
        EG_R12_VA.Items.AddRange(items)
        '-----

        OG1_R1_VA.Items.Clear()
        ' OG1 lists get the same entries as every other storey, even though a pick in them runs
        ' Berechnung rather than VA_Change.
        OG1_R1_VA.Items.AddRange(items)

        OG1_R2_VA.Items.Clear()
        OG1_R2_VA.Items.AddRange(items)

        OG1_R3_VA.Items.Clear()
        OG1_R3_VA.Items.AddRange(items)

        OG1_R4_VA.Items.Clear()
        OG1_R4_VA.Items.AddRange(items)

        OG1_R5_VA.Items.Clear()
        OG1_R5_VA.Items.AddRange(items)

        OG1_R6_VA.Items.Clear()
        OG1_R6_VA.Items.AddRange(items)

        OG1_R7_VA.Items.Clear()
        OG1_R7_VA.Items.AddRange(items)

        OG1_R8_VA.Items.Clear()
        OG1_R8_VA.Items.AddRange(items)

        OG1_R9_VA.Items.Clear()
        OG1_R9_VA.Items.AddRange(items)

        OG1_R10_VA.Items.Clear()
        OG1_R10_VA.Items.AddRange(items)

        OG1_R11_VA.Items.Clear()
        OG1_R11_VA.Items.AddRange(items)

        OG1_R12_VA.Items.Clear()
        OG1_R12_VA.Items.AddRange(items)

        '-----

        OG2_R1_VA.Items.Clear()
        ' OG2 is refilled from the same items array, so its lists match KG, EG and OG1 entry for
        ' entry.
        OG2_R1_VA.Items.AddRange(items)

        OG2_R2_VA.Items.Clear()
        OG2_R2_VA.Items.AddRange(items)

        OG2_R3_VA.Items.Clear()
        OG2_R3_VA.Items.AddRange(items)

        OG2_R4_VA.Items.Clear()
        OG2_R4_VA.Items.AddRange(items)

        OG2_R5_VA.Items.Clear()
        OG2_R5_VA.Items.AddRange(items)

        OG2_R6_VA.Items.Clear()
        OG2_R6_VA.Items.AddRange(items)

        OG2_R7_VA.Items.Clear()
        OG2_R7_VA.Items.AddRange(items)

        OG2_R8_VA.Items.Clear()
        OG2_R8_VA.Items.AddRange(items)

        OG2_R9_VA.Items.Clear()
        OG2_R9_VA.Items.AddRange(items)

        OG2_R10_VA.Items.Clear()
        OG2_R10_VA.Items.AddRange(items)

        OG2_R11_VA.Items.Clear()
        OG2_R11_VA.Items.AddRange(items)

        OG2_R12_VA.Items.Clear()
        OG2_R12_VA.Items.AddRange(items)

        '-----

        DG_R1_VA.Items.Clear()
        ' DG is the last storey refilled before the recalculation.
        DG_R1_VA.Items.AddRange(items)

        DG_R2_VA.Items.Clear()
        DG_R2_VA.Items.AddRange(items)

        DG_R3_VA.Items.Clear()
        DG_R3_VA.Items.AddRange(items)

        DG_R4_VA.Items.Clear()
        DG_R4_VA.Items.AddRange(items)

        DG_R5_VA.Items.Clear()
        DG_R5_VA.Items.AddRange(items)

        DG_R6_VA.Items.Clear()
        DG_R6_VA.Items.AddRange(items)

        DG_R7_VA.Items.Clear()
        DG_R7_VA.Items.AddRange(items)

        DG_R8_VA.Items.Clear()
        DG_R8_VA.Items.AddRange(items)

        DG_R9_VA.Items.Clear()
        DG_R9_VA.Items.AddRange(items)

        DG_R10_VA.Items.Clear()
        DG_R10_VA.Items.AddRange(items)

        DG_R11_VA.Items.Clear()
        DG_R11_VA.Items.AddRange(items)

        DG_R12_VA.Items.Clear()
        ' DG room 12 is the sixtieth and last list filled. A room list added to the form needs its
        ' own Clear and AddRange pair here, or it keeps its old entries after a system change.
        DG_R12_VA.Items.AddRange(items)

        ' Calc_All runs only after all 60 lists (five storeys times twelve rooms) have been
        ' refilled, so every recalculation sees the new spacings. Calling it any earlier would mix
        ' rooms that already have the new list with rooms still holding the old one.
        Calc_All()
    End Sub

    'SCHRANK
    Private Sub KG_2er_TextChanged(sender As Object, e As EventArgs) Handles KG_2er.TextChanged
        ' IsNumeric also accepts signs, decimal separators and surrounding blanks, so
        ' KG_calc_schrank can be reached with text such as "-1" or " 2 ". A non-numeric entry
        ' wipes the whole box, not just the last key typed.
        If IsNumeric(KG_2er.Text) OrElse KG_2er.Text = "" Then
            ' KG_calc_schrank takes no arguments, so the same call serves the 2er, 3er, 4er and
            ' 5er boxes. Which box changed is not passed on, only that one of them did.
            KG_calc_schrank()
        Else
            ' Setting Text here fires this handler once more. That second run finds the box
            ' empty and recalculates the floor without it.
            KG_2er.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the 2er box: numeric or empty text recalculates, and anything else empties the box.
    ''' </summary>
    Private Sub KG_3er_TextChanged(sender As Object, e As EventArgs) Handles KG_3er.TextChanged
        ' IsNumeric returns False for an empty string, so the explicit "" test is what lets a
        ' cleared box reach KG_calc_schrank. Without it, the reset in the Else branch would land
        ' back in the Else branch.
        If IsNumeric(KG_3er.Text) OrElse KG_3er.Text = "" Then
            KG_calc_schrank()
        Else
            ' Emptying the box runs this handler again. That run takes the first branch and
            ' recalculates with the box empty.
            KG_3er.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' The 4er box follows the same accept-or-empty rule as the 2er and 3er boxes above.
    ''' </summary>
    Private Sub KG_4er_TextChanged(sender As Object, e As EventArgs) Handles KG_4er.TextChanged
        ' OrElse skips the empty test once IsNumeric is True. For empty text, IsNumeric is False,
        ' so the equality test decides and lets the text through.
        If IsNumeric(KG_4er.Text) OrElse KG_4er.Text = "" Then
            KG_calc_schrank()
        Else
            ' Rejected text empties the whole box, so a value typed earlier, such as "3" before a
            ' stray letter, is lost as well.
            KG_4er.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The 5er box is the fourth and last of these boxes in this class. All four end in the same
    ''' KG_calc_schrank call.
    ''' </summary>
    Private Sub KG_5er_TextChanged(sender As Object, e As EventArgs) Handles KG_5er.TextChanged
        If IsNumeric(KG_5er.Text) OrElse KG_5er.Text = "" Then
            ' Numeric text such as "1.5" or "-2" passes IsNumeric and reaches KG_calc_schrank
            ' unchanged. No whole-number or sign check is made here.
            KG_calc_schrank()
        Else
            ' No message is shown for rejected text. The box simply empties, and the repeated
            ' TextChanged then recalculates with it blank.
            KG_5er.Text = ""
        End If
    End Sub



End Class
