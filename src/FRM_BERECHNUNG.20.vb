Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler below uses the same pattern. Each box may call only its own floor's calc
    ''' routine. A new size box needs its own handler wired the same way, or its input is neither
    ''' checked nor counted.
    ''' </summary>
    Private Sub KG_6er_TextChanged(sender As Object, e As System.EventArgs) Handles KG_6er.TextChanged
        ' Any text that IsNumeric accepts passes this check. That includes decimals, a sign,
        ' surrounding spaces and the current culture's separators, and no range or whole-number
        ' check happens here. Otherwise the whole box is cleared, not just the last key, so typing
        ' "12a" leaves it empty. A lone "-" or "." is not numeric, so starting a value with it
        ' clears the box at once. Clearing raises TextChanged again, and empty text recalculates
        ' the floor without the box. The calc routine runs on every accepted keystroke: typing
        ' "12" recalculates at "1" and again at "12".
        If IsNumeric(KG_6er.Text) OrElse KG_6er.Text = "" Then KG_calc_schrank() Else KG_6er.Text = ""
    End Sub

    ''' <summary>
    ''' Same check as KG_6er, feeding only the basement calculation.
    ''' </summary>
    Private Sub KG_7er_TextChanged(sender As Object, e As System.EventArgs) Handles KG_7er.TextChanged
        ' The assignment in the Else branch raises TextChanged again and re-enters this same
        ' handler. On that second pass the text is empty, so the second test passes and
        ' KG_calc_schrank runs. A rejected keystroke therefore still ends in one recalculation,
        ' with this box counted as empty.
        If IsNumeric(KG_7er.Text) OrElse KG_7er.Text = "" Then KG_calc_schrank() Else KG_7er.Text = ""
    End Sub

    Private Sub KG_8er_TextChanged(sender As Object, e As System.EventArgs) Handles KG_8er.TextChanged
        ' IsNumeric returns False for an empty string, so the separate empty-text test is what
        ' lets a cleared box through. Without it, emptying the box with Backspace would take the
        ' Else branch and assign an empty string again instead of recalculating.
        If IsNumeric(KG_8er.Text) OrElse KG_8er.Text = "" Then KG_calc_schrank() Else KG_8er.Text = ""
    End Sub
    Private Sub KG_9er_TextChanged(sender As Object, e As System.EventArgs) Handles KG_9er.TextChanged
        ' Typing "9" and then "9k" works like this. "9" passes and KG_calc_schrank runs once. "9k"
        ' fails, so the box is set to "" and the handler runs again, and the floor is recalculated
        ' a second time. The 9 is lost, not kept.
        If IsNumeric(KG_9er.Text) OrElse KG_9er.Text = "" Then KG_calc_schrank() Else KG_9er.Text = ""
    End Sub
    Private Sub KG_10er_TextChanged(sender As Object, e As System.EventArgs) Handles KG_10er.TextChanged
        ' Pasted text is tested as one whole string. A paste such as "10 Stk" fails and clears the
        ' box; no digits are pulled out of it. A paste that IsNumeric accepts goes through in a
        ' single recalculation.
        If IsNumeric(KG_10er.Text) OrElse KG_10er.Text = "" Then KG_calc_schrank() Else KG_10er.Text = ""
    End Sub
    Private Sub KG_11er_TextChanged(sender As Object, e As System.EventArgs) Handles KG_11er.TextChanged
        ' Only this box's own text is tested. The other basement boxes are not checked again here.
        ' Each keeps whatever it held after its own handler last ran.
        If IsNumeric(KG_11er.Text) OrElse KG_11er.Text = "" Then KG_calc_schrank() Else KG_11er.Text = ""
    End Sub
    Private Sub KG_12er_TextChanged(sender As Object, e As System.EventArgs) Handles KG_12er.TextChanged
        ' This handler closes the basement set, which runs from 6er to 12er, seven boxes in all.
        ' The other floors run from 2er to 12er. Adding a basement size means adding a handler
        ' like this one.
        If IsNumeric(KG_12er.Text) OrElse KG_12er.Text = "" Then KG_calc_schrank() Else KG_12er.Text = ""
    End Sub
    ''' <summary>
    ''' Ground floor boxes feed only EG_calc_schrank. The check and clearing behave exactly as for
    ''' KG_6er.
    ''' </summary>
    Private Sub EG_2er_TextChanged(sender As Object, e As System.EventArgs) Handles EG_2er.TextChanged
        ' The Handles clause is the only wiring between the box and this routine, and it needs a
        ' WithEvents field named EG_2er. If the control is renamed, this clause and the three
        ' references in the body must change with it.
        If IsNumeric(EG_2er.Text) OrElse EG_2er.Text = "" Then EG_calc_schrank() Else EG_2er.Text = ""
    End Sub
    Private Sub EG_3er_TextChanged(sender As Object, e As System.EventArgs) Handles EG_3er.TextChanged
        ' Each handler names its box four times: in Handles, in both tests and in the clearing
        ' assignment. All four must match. A handler that tested one box but cleared another would
        ' still compile, and it would empty the wrong input.
        If IsNumeric(EG_3er.Text) OrElse EG_3er.Text = "" Then EG_calc_schrank() Else EG_3er.Text = ""
    End Sub
    Private Sub EG_4er_TextChanged(sender As Object, e As System.EventArgs) Handles EG_4er.TextChanged
        If IsNumeric(EG_4er.Text) OrElse EG_4er.Text = "" Then EG_calc_schrank() Else EG_4er.Text = ""
    End Sub
    Private Sub EG_5er_TextChanged(sender As Object, e As System.EventArgs) Handles EG_5er.TextChanged
        ' TextChanged also fires when code sets Text, for example when boxes are filled or reset.
        ' Those values go through the same check, so a non-numeric value set from code is cleared
        ' at once.
        If IsNumeric(EG_5er.Text) OrElse EG_5er.Text = "" Then EG_calc_schrank() Else EG_5er.Text = ""
    End Sub
    Private Sub EG_6er_TextChanged(sender As Object, e As System.EventArgs) Handles EG_6er.TextChanged
        If IsNumeric(EG_6er.Text) OrElse EG_6er.Text = "" Then EG_calc_schrank() Else EG_6er.Text = ""
    End Sub
    Private Sub EG_7er_TextChanged(sender As Object, e As System.EventArgs) Handles EG_7er.TextChanged
        ' Filling several ground floor boxes from code runs EG_calc_schrank once for each box
        ' whose text changes, not once for the whole floor.
        If IsNumeric(EG_7er.Text) OrElse EG_7er.Text = "" Then EG_calc_schrank() Else EG_7er.Text = ""
    End Sub
    Private Sub EG_8er_TextChanged(sender As Object, e As System.EventArgs) Handles EG_8er.TextChanged
        If IsNumeric(EG_8er.Text) OrElse EG_8er.Text = "" Then EG_calc_schrank() Else EG_8er.Text = ""
    End Sub
    Private Sub EG_9er_TextChanged(sender As Object, e As System.EventArgs) Handles EG_9er.TextChanged
        ' The handler keeps no state of its own. Each call depends only on the box's current text,
        ' so the order in which boxes are edited does not change which values are accepted.
        If IsNumeric(EG_9er.Text) OrElse EG_9er.Text = "" Then EG_calc_schrank() Else EG_9er.Text = ""
    End Sub
    Private Sub EG_10er_TextChanged(sender As Object, e As System.EventArgs) Handles EG_10er.TextChanged
        If IsNumeric(EG_10er.Text) OrElse EG_10er.Text = "" Then EG_calc_schrank() Else EG_10er.Text = ""
    End Sub
    Private Sub EG_11er_TextChanged(sender As Object, e As System.EventArgs) Handles EG_11er.TextChanged
        If IsNumeric(EG_11er.Text) OrElse EG_11er.Text = "" Then EG_calc_schrank() Else EG_11er.Text = ""
    End Sub
    Private Sub EG_12er_TextChanged(sender As Object, e As System.EventArgs) Handles EG_12er.TextChanged
        ' This is the last ground floor box. The ground floor set covers 2er to 12er, eleven
        ' handlers, and all of them call EG_calc_schrank.
        If IsNumeric(EG_12er.Text) OrElse EG_12er.Text = "" Then EG_calc_schrank() Else EG_12er.Text = ""
    End Sub


    ''' <summary>
    ''' First upper floor boxes feed only OG1_calc_schrank, including OG1_12er declared at the end
    ''' of the field list.
    ''' </summary>
    Private Sub OG1_2er_TextChanged(sender As Object, e As System.EventArgs) Handles OG1_2er.TextChanged
        ' A rejected entry in any first upper floor box runs OG1_calc_schrank twice: once is
        ' skipped for the bad text, then it runs once after the clear re-enters the handler. Only
        ' the empty-text pass recalculates.
        If IsNumeric(OG1_2er.Text) OrElse OG1_2er.Text = "" Then OG1_calc_schrank() Else OG1_2er.Text = ""
    End Sub
    Private Sub OG1_3er_TextChanged(sender As Object, e As System.EventArgs) Handles OG1_3er.TextChanged
        If IsNumeric(OG1_3er.Text) OrElse OG1_3er.Text = "" Then OG1_calc_schrank() Else OG1_3er.Text = ""
    End Sub
    Private Sub OG1_4er_TextChanged(sender As Object, e As System.EventArgs) Handles OG1_4er.TextChanged
        If IsNumeric(OG1_4er.Text) OrElse OG1_4er.Text = "" Then OG1_calc_schrank() Else OG1_4er.Text = ""
    End Sub
    Private Sub OG1_5er_TextChanged(sender As Object, e As System.EventArgs) Handles OG1_5er.TextChanged
        If IsNumeric(OG1_5er.Text) OrElse OG1_5er.Text = "" Then OG1_calc_schrank() Else OG1_5er.Text = ""
    End Sub
    Private Sub OG1_6er_TextChanged(sender As Object, e As System.EventArgs) Handles OG1_6er.TextChanged
        ' Backspacing "12" down to nothing recalculates at "1" and again at the empty text. An
        ' empty box gives the floor a recalculation just as a number does.
        If IsNumeric(OG1_6er.Text) OrElse OG1_6er.Text = "" Then OG1_calc_schrank() Else OG1_6er.Text = ""
    End Sub
    Private Sub OG1_7er_TextChanged(sender As Object, e As System.EventArgs) Handles OG1_7er.TextChanged
        If IsNumeric(OG1_7er.Text) OrElse OG1_7er.Text = "" Then OG1_calc_schrank() Else OG1_7er.Text = ""
    End Sub
    Private Sub OG1_8er_TextChanged(sender As Object, e As System.EventArgs) Handles OG1_8er.TextChanged
        If IsNumeric(OG1_8er.Text) OrElse OG1_8er.Text = "" Then OG1_calc_schrank() Else OG1_8er.Text = ""
    End Sub
    Private Sub OG1_9er_TextChanged(sender As Object, e As System.EventArgs) Handles OG1_9er.TextChanged
        If IsNumeric(OG1_9er.Text) OrElse OG1_9er.Text = "" Then OG1_calc_schrank() Else OG1_9er.Text = ""
    End Sub
    Private Sub OG1_10er_TextChanged(sender As Object, e As System.EventArgs) Handles OG1_10er.TextChanged
        If IsNumeric(OG1_10er.Text) OrElse OG1_10er.Text = "" Then OG1_calc_schrank() Else OG1_10er.Text = ""
    End Sub
    Private Sub OG1_11er_TextChanged(sender As Object, e As System.EventArgs) Handles OG1_11er.TextChanged
        If IsNumeric(OG1_11er.Text) OrElse OG1_11er.Text = "" Then OG1_calc_schrank() Else OG1_11er.Text = ""
    End Sub
    Private Sub OG1_12er_TextChanged(sender As Object, e As System.EventArgs) Handles OG1_12er.TextChanged
        ' This handler closes the first upper floor set of eleven boxes, 2er to 12er, each calling
        ' only OG1_calc_schrank.
        If IsNumeric(OG1_12er.Text) OrElse OG1_12er.Text = "" Then OG1_calc_schrank() Else OG1_12er.Text = ""
    End Sub

    ''' <summary>
    ''' Second upper floor boxes feed only OG2_calc_schrank, with the same check and clearing as the
    ''' other floors.
    ''' </summary>
    Private Sub OG2_2er_TextChanged(sender As Object, e As System.EventArgs) Handles OG2_2er.TextChanged
        ' The second upper floor mirrors the first box for box. A size added to one upper floor is
        ' not picked up by the other until a matching box and handler exist there as well.
        If IsNumeric(OG2_2er.Text) OrElse OG2_2er.Text = "" Then OG2_calc_schrank() Else OG2_2er.Text = ""
    End Sub
    Private Sub OG2_3er_TextChanged(sender As Object, e As System.EventArgs) Handles OG2_3er.TextChanged
        If IsNumeric(OG2_3er.Text) OrElse OG2_3er.Text = "" Then OG2_calc_schrank() Else OG2_3er.Text = ""
    End Sub
    Private Sub OG2_4er_TextChanged(sender As Object, e As System.EventArgs) Handles OG2_4er.TextChanged
        If IsNumeric(OG2_4er.Text) OrElse OG2_4er.Text = "" Then OG2_calc_schrank() Else OG2_4er.Text = ""
    End Sub
    Private Sub OG2_5er_TextChanged(sender As Object, e As System.EventArgs) Handles OG2_5er.TextChanged
        If IsNumeric(OG2_5er.Text) OrElse OG2_5er.Text = "" Then OG2_calc_schrank() Else OG2_5er.Text = ""
    End Sub
    Private Sub OG2_6er_TextChanged(sender As Object, e As System.EventArgs) Handles OG2_6er.TextChanged
        ' Edits here never trigger OG1_calc_schrank or any other floor's routine. Changing a
        ' second upper floor box leaves the other floors' results as they were.
        If IsNumeric(OG2_6er.Text) OrElse OG2_6er.Text = "" Then OG2_calc_schrank() Else OG2_6er.Text = ""
    End Sub
    Private Sub OG2_7er_TextChanged(sender As Object, e As System.EventArgs) Handles OG2_7er.TextChanged
        If IsNumeric(OG2_7er.Text) OrElse OG2_7er.Text = "" Then OG2_calc_schrank() Else OG2_7er.Text = ""
    End Sub
    Private Sub OG2_8er_TextChanged(sender As Object, e As System.EventArgs) Handles OG2_8er.TextChanged
        If IsNumeric(OG2_8er.Text) OrElse OG2_8er.Text = "" Then OG2_calc_schrank() Else OG2_8er.Text = ""
    End Sub
    Private Sub OG2_9er_TextChanged(sender As Object, e As System.EventArgs) Handles OG2_9er.TextChanged
        If IsNumeric(OG2_9er.Text) OrElse OG2_9er.Text = "" Then OG2_calc_schrank() Else OG2_9er.Text = ""
    End Sub
    Private Sub OG2_10er_TextChanged(sender As Object, e As System.EventArgs) Handles OG2_10er.TextChanged
        If IsNumeric(OG2_10er.Text) OrElse OG2_10er.Text = "" Then OG2_calc_schrank() Else OG2_10er.Text = ""
    End Sub
    Private Sub OG2_11er_TextChanged(sender As Object, e As System.EventArgs) Handles OG2_11er.TextChanged
        If IsNumeric(OG2_11er.Text) OrElse OG2_11er.Text = "" Then OG2_calc_schrank() Else OG2_11er.Text = ""
    End Sub
    Private Sub OG2_12er_TextChanged(sender As Object, e As System.EventArgs) Handles OG2_12er.TextChanged
        ' This is the last second upper floor handler. With it the floor has eleven boxes, each
        ' tested and cleared in the same way.
        If IsNumeric(OG2_12er.Text) OrElse OG2_12er.Text = "" Then OG2_calc_schrank() Else OG2_12er.Text = ""
    End Sub


    ''' <summary>
    ''' Attic boxes feed only DG_calc_schrank. As on every floor, a cleared box recalculates the
    ''' floor.
    ''' </summary>
    Private Sub DG_2er_TextChanged(sender As Object, e As System.EventArgs) Handles DG_2er.TextChanged
        ' A value such as "3" typed here runs DG_calc_schrank once. Typing a letter after it
        ' clears the box, and the routine runs again with the box empty.
        If IsNumeric(DG_2er.Text) OrElse DG_2er.Text = "" Then DG_calc_schrank() Else DG_2er.Text = ""
    End Sub
    Private Sub DG_3er_TextChanged(sender As Object, e As System.EventArgs) Handles DG_3er.TextChanged
        If IsNumeric(DG_3er.Text) OrElse DG_3er.Text = "" Then DG_calc_schrank() Else DG_3er.Text = ""
    End Sub
    Private Sub DG_4er_TextChanged(sender As Object, e As System.EventArgs) Handles DG_4er.TextChanged
        If IsNumeric(DG_4er.Text) OrElse DG_4er.Text = "" Then DG_calc_schrank() Else DG_4er.Text = ""
    End Sub
    Private Sub DG_5er_TextChanged(sender As Object, e As System.EventArgs) Handles DG_5er.TextChanged
        If IsNumeric(DG_5er.Text) OrElse DG_5er.Text = "" Then DG_calc_schrank() Else DG_5er.Text = ""
    End Sub
    Private Sub DG_6er_TextChanged(sender As Object, e As System.EventArgs) Handles DG_6er.TextChanged
        ' Because the box is cleared rather than reverted, a mistyped character throws away the
        ' whole earlier value. After any rejected input the user must retype the full number.
        If IsNumeric(DG_6er.Text) OrElse DG_6er.Text = "" Then DG_calc_schrank() Else DG_6er.Text = ""
    End Sub
    Private Sub DG_7er_TextChanged(sender As Object, e As System.EventArgs) Handles DG_7er.TextChanged
        If IsNumeric(DG_7er.Text) OrElse DG_7er.Text = "" Then DG_calc_schrank() Else DG_7er.Text = ""
    End Sub
    Private Sub DG_8er_TextChanged(sender As Object, e As System.EventArgs) Handles DG_8er.TextChanged
        If IsNumeric(DG_8er.Text) OrElse DG_8er.Text = "" Then DG_calc_schrank() Else DG_8er.Text = ""
    End Sub
    Private Sub DG_9er_TextChanged(sender As Object, e As System.EventArgs) Handles DG_9er.TextChanged
        If IsNumeric(DG_9er.Text) OrElse DG_9er.Text = "" Then DG_calc_schrank() Else DG_9er.Text = ""
    End Sub
    Private Sub DG_10er_TextChanged(sender As Object, e As System.EventArgs) Handles DG_10er.TextChanged
        If IsNumeric(DG_10er.Text) OrElse DG_10er.Text = "" Then DG_calc_schrank() Else DG_10er.Text = ""
    End Sub
    Private Sub DG_11er_TextChanged(sender As Object, e As System.EventArgs) Handles DG_11er.TextChanged
        If IsNumeric(DG_11er.Text) OrElse DG_11er.Text = "" Then DG_calc_schrank() Else DG_11er.Text = ""
    End Sub
    Private Sub DG_12er_TextChanged(sender As Object, e As System.EventArgs) Handles DG_12er.TextChanged
        ' This is the final attic handler. Across the form the basement has seven handlers and
        ' each of the other four floors has eleven, all following one shape.
        If IsNumeric(DG_12er.Text) OrElse DG_12er.Text = "" Then DG_calc_schrank() Else DG_12er.Text = ""
    End Sub

End Class
