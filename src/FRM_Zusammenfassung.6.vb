' Recomputes per-material results by wiring the TextChanged event of every quantity box on the
' form to a parameterless calc_ routine for that box's material group. Boxes are named by a prefix
' (KG, EG, OG1, OG2 or DG) plus an item, and each group of two to five handlers funnels into
' exactly one routine. The handlers hold no logic and share no state, and no call order is
' required between them. The calc_ routines receive nothing from the event, so whatever they use
' they must get from the form itself. Wiring relies on Handles clauses, so a box counts toward a
' group only if a handler here names it.
Imports System.Deployment.Application

Partial Public Class FRM_Zusammenfassung
    Inherits Form

    ''' <summary>
    ''' TextChanged fires on every keystroke and also whenever code assigns Text, so
    ''' calc_tackernadeln reruns once per character typed and once per programmatic fill of either
    ''' box. Only the OG1 and EG boxes are wired to this routine here, so edits to those two alone
    ''' trigger it.
    ''' </summary>
    Private Sub OG1_TACKERNADELN_TextChanged(sender As Object, e As EventArgs) Handles OG1_TACKERNADELN.TextChanged
        calc_tackernadeln()
    End Sub
    Private Sub EG_TACKERNADELN_TextChanged(sender As Object, e As EventArgs) Handles EG_TACKERNADELN.TextChanged
        calc_tackernadeln()
    End Sub


    ''' <summary>
    ''' Five boxes, DG, OG2, OG1, EG and KG, feed calc_Klebeband. Typing 12 into DG_KLEBEBAND raises
    ''' TextChanged twice, first with "1" and then with "12", so the routine runs twice. Because
    ''' handlers run synchronously on the UI thread, the second run starts only after the box
    ''' already holds the full value.
    ''' </summary>
    Private Sub DG_KLEBEBAND_TextChanged(sender As Object, e As EventArgs) Handles DG_KLEBEBAND.TextChanged
        calc_Klebeband()
    End Sub
    Private Sub OG2_KLEBEBAND_TextChanged(sender As Object, e As EventArgs) Handles OG2_KLEBEBAND.TextChanged
        calc_Klebeband()
    End Sub
    Private Sub OG1_KLEBEBAND_TextChanged(sender As Object, e As EventArgs) Handles OG1_KLEBEBAND.TextChanged
        calc_Klebeband()
    End Sub
    Private Sub EG_KLEBEBAND_TextChanged(sender As Object, e As EventArgs) Handles EG_KLEBEBAND.TextChanged
        calc_Klebeband()
    End Sub
    Private Sub KG_KLEBEBAND_TextChanged(sender As Object, e As EventArgs) Handles KG_KLEBEBAND.TextChanged
        calc_Klebeband()
    End Sub

    ''' <summary>
    ''' All five Klemmverschraubungen handlers call the same routine with no arguments, so they are
    ''' interchangeable. The order in which they are declared has no effect on when or how often
    ''' calc_Klemmverschraubungen runs.
    ''' </summary>
    Private Sub KG_Klemmverschraubungen_TextChanged(sender As Object, e As EventArgs) Handles KG_Klemmverschraubungen.TextChanged
        calc_Klemmverschraubungen()
    End Sub
    Private Sub OG2_Klemmverschraubungen_TextChanged(sender As Object, e As EventArgs) Handles OG2_Klemmverschraubungen.TextChanged
        calc_Klemmverschraubungen()
    End Sub
    Private Sub OG1_Klemmverschraubungen_TextChanged(sender As Object, e As EventArgs) Handles OG1_Klemmverschraubungen.TextChanged
        calc_Klemmverschraubungen()
    End Sub
    Private Sub EG_Klemmverschraubungen_TextChanged(sender As Object, e As EventArgs) Handles EG_Klemmverschraubungen.TextChanged
        calc_Klemmverschraubungen()
    End Sub
    Private Sub DG_Klemmverschraubungen_TextChanged(sender As Object, e As EventArgs) Handles DG_Klemmverschraubungen.TextChanged
        calc_Klemmverschraubungen()
    End Sub

    ''' <summary>
    ''' The method names say PESTREIFEN, but each Handles clause binds an *_FUGENSCHUTZPROFIL box,
    ''' and only the Handles clause decides the wiring. Renaming these methods changes nothing.
    ''' Renaming a FUGENSCHUTZPROFIL control, however, requires updating its Handles clause,
    ''' otherwise the code will not compile because Handles needs a WithEvents field of that exact
    ''' name.
    ''' </summary>
    Private Sub KG_PESTREIFEN_TextChanged(sender As Object, e As EventArgs) Handles KG_FUGENSCHUTZPROFIL.TextChanged
        calc_PESTREIFEN()
    End Sub
    Private Sub DG_PESTREIFEN_TextChanged(sender As Object, e As EventArgs) Handles DG_FUGENSCHUTZPROFIL.TextChanged
        calc_PESTREIFEN()
    End Sub
    Private Sub OG2_PESTREIFEN_TextChanged(sender As Object, e As EventArgs) Handles OG2_FUGENSCHUTZPROFIL.TextChanged
        calc_PESTREIFEN()
    End Sub
    Private Sub OG1_PESTREIFEN_TextChanged(sender As Object, e As EventArgs) Handles OG1_FUGENSCHUTZPROFIL.TextChanged
        calc_PESTREIFEN()
    End Sub
    Private Sub EG_PESTREIFEN_TextChanged(sender As Object, e As EventArgs) Handles EG_FUGENSCHUTZPROFIL.TextChanged
        calc_PESTREIFEN()
    End Sub

    ''' <summary>
    ''' The control names keep the umlauts (FÜHRUNGSBÖGEN) while the routine is spelled
    ''' calc_FUEHRUNGSBOEGEN. VB identifiers may contain umlauts, so each spelling must be matched
    ''' exactly where it is referenced. Five boxes, KG, DG, OG2, OG1 and EG, drive this routine.
    ''' </summary>
    Private Sub KG_FÜHRUNGSBÖGEN_TextChanged(sender As Object, e As EventArgs) Handles KG_FÜHRUNGSBÖGEN.TextChanged
        calc_FUEHRUNGSBOEGEN()
    End Sub
    Private Sub DG_FÜHRUNGSBÖGEN_TextChanged(sender As Object, e As EventArgs) Handles DG_FÜHRUNGSBÖGEN.TextChanged
        calc_FUEHRUNGSBOEGEN()
    End Sub
    Private Sub OG2_FÜHRUNGSBÖGEN_TextChanged(sender As Object, e As EventArgs) Handles OG2_FÜHRUNGSBÖGEN.TextChanged
        calc_FUEHRUNGSBOEGEN()
    End Sub
    Private Sub OG1_FÜHRUNGSBÖGEN_TextChanged(sender As Object, e As EventArgs) Handles OG1_FÜHRUNGSBÖGEN.TextChanged
        calc_FUEHRUNGSBOEGEN()
    End Sub
    Private Sub EG_FÜHRUNGSBÖGEN_TextChanged(sender As Object, e As EventArgs) Handles EG_FÜHRUNGSBÖGEN.TextChanged
        calc_FUEHRUNGSBOEGEN()
    End Sub

    ''' <summary>
    ''' Only four boxes, DG, OG2, OG1 and EG, trigger calc_RANDDÄMMSTREIFEN; no KG box is wired to
    ''' it here. A new Randdämmstreifen box would need its own handler to take part.
    ''' </summary>
    Private Sub DG_Randdämmstreifen_TextChanged(sender As Object, e As EventArgs) Handles DG_Randdämmstreifen.TextChanged
        calc_RANDDÄMMSTREIFEN()
    End Sub
    Private Sub OG2_Randdämmstreifen_TextChanged(sender As Object, e As EventArgs) Handles OG2_Randdämmstreifen.TextChanged
        calc_RANDDÄMMSTREIFEN()
    End Sub
    Private Sub OG1_Randdämmstreifen_TextChanged(sender As Object, e As EventArgs) Handles OG1_Randdämmstreifen.TextChanged
        calc_RANDDÄMMSTREIFEN()
    End Sub
    Private Sub EG_Randdämmstreifen_TextChanged(sender As Object, e As EventArgs) Handles EG_Randdämmstreifen.TextChanged
        calc_RANDDÄMMSTREIFEN()
    End Sub

    ''' <summary>
    ''' As with the group above, four boxes (DG, OG2, OG1, EG) trigger calc_Estrichemulsion. Each
    ''' keystroke in any of them reruns the whole routine, not just a part tied to the edited box.
    ''' </summary>
    Private Sub DG_ESTRICHEMULSION_TextChanged(sender As Object, e As EventArgs) Handles DG_ESTRICHEMULSION.TextChanged
        calc_Estrichemulsion()
    End Sub
    Private Sub OG2_ESTRICHEMULSION_TextChanged(sender As Object, e As EventArgs) Handles OG2_ESTRICHEMULSION.TextChanged
        calc_Estrichemulsion()
    End Sub
    Private Sub OG1_ESTRICHEMULSION_TextChanged(sender As Object, e As EventArgs) Handles OG1_ESTRICHEMULSION.TextChanged
        calc_Estrichemulsion()
    End Sub
    Private Sub EG_ESTRICHEMULSION_TextChanged(sender As Object, e As EventArgs) Handles EG_ESTRICHEMULSION.TextChanged
        calc_Estrichemulsion()
    End Sub

    ''' <summary>
    ''' calc_Schutzrohr is driven by the same four prefixes, DG, OG2, OG1 and EG. None of these
    ''' handlers reads sender, so the routine cannot tell which of the four boxes changed.
    ''' </summary>
    Private Sub DG_SCHUTZROHR_TextChanged(sender As Object, e As EventArgs) Handles DG_SCHUTZROHR.TextChanged
        calc_Schutzrohr()
    End Sub
    Private Sub OG2_SCHUTZROHR_TextChanged(sender As Object, e As EventArgs) Handles OG2_SCHUTZROHR.TextChanged
        calc_Schutzrohr()
    End Sub
    Private Sub OG1_SCHUTZROHR_TextChanged(sender As Object, e As EventArgs) Handles OG1_SCHUTZROHR.TextChanged
        calc_Schutzrohr()
    End Sub
    Private Sub EG_SCHUTZROHR_TextChanged(sender As Object, e As EventArgs) Handles EG_SCHUTZROHR.TextChanged
        calc_Schutzrohr()
    End Sub

    ''' <summary>
    ''' Four boxes (DG, OG2, OG1, EG) feed calc_STELLANTRIEBE. Setting all four from code, for
    ''' example when loading saved values, runs the routine four times, once after each assignment,
    ''' with the later boxes still holding their old text during the earlier runs.
    ''' </summary>
    Private Sub DG_STELLANTRIEBE_TextChanged(sender As Object, e As EventArgs) Handles DG_STELLANTRIEBE.TextChanged
        calc_STELLANTRIEBE()
    End Sub
    Private Sub OG2_STELLANTRIEBE_TextChanged(sender As Object, e As EventArgs) Handles OG2_STELLANTRIEBE.TextChanged
        calc_STELLANTRIEBE()
    End Sub
    Private Sub OG1_STELLANTRIEBE_TextChanged(sender As Object, e As EventArgs) Handles OG1_STELLANTRIEBE.TextChanged
        calc_STELLANTRIEBE()
    End Sub
    Private Sub EG_STELLANTRIEBE_TextChanged(sender As Object, e As EventArgs) Handles EG_STELLANTRIEBE.TextChanged
        calc_STELLANTRIEBE()
    End Sub

    ''' <summary>
    ''' calc_THERMOSTAT has all five prefixes wired, KG through DG, so an edit on any of them reruns
    ''' it.
    ''' </summary>
    Private Sub KG_THERMOSTAT_TextChanged(sender As Object, e As EventArgs) Handles KG_THERMOSTAT.TextChanged
        calc_THERMOSTAT()
    End Sub
    Private Sub DG_THERMOSTAT_TextChanged(sender As Object, e As EventArgs) Handles DG_THERMOSTAT.TextChanged
        calc_THERMOSTAT()
    End Sub
    Private Sub OG2_THERMOSTAT_TextChanged(sender As Object, e As EventArgs) Handles OG2_THERMOSTAT.TextChanged
        calc_THERMOSTAT()
    End Sub
    Private Sub OG1_THERMOSTAT_TextChanged(sender As Object, e As EventArgs) Handles OG1_THERMOSTAT.TextChanged
        calc_THERMOSTAT()
    End Sub
    Private Sub EG_THERMOSTAT_TextChanged(sender As Object, e As EventArgs) Handles EG_THERMOSTAT.TextChanged
        calc_THERMOSTAT()
    End Sub

    ''' <summary>
    ''' Five boxes trigger calc_KLEMMLEISTE. The e argument is ignored, so neither the old nor the
    ''' new text is passed along; the routine sees only the form's current state.
    ''' </summary>
    Private Sub KG_KLEMMLEISTE_TextChanged(sender As Object, e As EventArgs) Handles KG_KLEMMLEISTE.TextChanged
        calc_KLEMMLEISTE()
    End Sub
    Private Sub DG_KLEMMLEISTE_TextChanged(sender As Object, e As EventArgs) Handles DG_KLEMMLEISTE.TextChanged
        calc_KLEMMLEISTE()
    End Sub
    Private Sub OG2_KLEMMLEISTE_TextChanged(sender As Object, e As EventArgs) Handles OG2_KLEMMLEISTE.TextChanged
        calc_KLEMMLEISTE()
    End Sub
    Private Sub OG1_KLEMMLEISTE_TextChanged(sender As Object, e As EventArgs) Handles OG1_KLEMMLEISTE.TextChanged
        calc_KLEMMLEISTE()
    End Sub
    Private Sub EG_KLEMMLEISTE_TextChanged(sender As Object, e As EventArgs) Handles EG_KLEMMLEISTE.TextChanged
        calc_KLEMMLEISTE()
    End Sub

    ''' <summary>
    ''' Each count from 2er to 12er has its own routine, and every one of them is wired from the
    ''' same five prefixes. Editing a 2er box reruns only calc_2er; the other sizes' routines are
    ''' untouched by that edit.
    ''' </summary>
    Private Sub KG_2er_TextChanged(sender As Object, e As EventArgs) Handles KG_2er.TextChanged
        calc_2er()
    End Sub
    Private Sub DG_2er_TextChanged(sender As Object, e As EventArgs) Handles DG_2er.TextChanged
        calc_2er()
    End Sub
    Private Sub OG2_2er_TextChanged(sender As Object, e As EventArgs) Handles OG2_2er.TextChanged
        calc_2er()
    End Sub
    Private Sub OG1_2er_TextChanged(sender As Object, e As EventArgs) Handles OG1_2er.TextChanged
        calc_2er()
    End Sub
    Private Sub EG_2er_TextChanged(sender As Object, e As EventArgs) Handles EG_2er.TextChanged
        calc_2er()
    End Sub

    ''' <summary>
    ''' Here KG is declared last rather than first, which does not matter. The Handles clause
    ''' attaches each handler to its control independently of where the method sits in the class.
    ''' </summary>
    Private Sub DG_3er_TextChanged(sender As Object, e As EventArgs) Handles DG_3er.TextChanged
        calc_3er()
    End Sub
    Private Sub OG2_3er_TextChanged(sender As Object, e As EventArgs) Handles OG2_3er.TextChanged
        calc_3er()
    End Sub
    Private Sub OG1_3er_TextChanged(sender As Object, e As EventArgs) Handles OG1_3er.TextChanged
        calc_3er()
    End Sub
    Private Sub EG_3er_TextChanged(sender As Object, e As EventArgs) Handles EG_3er.TextChanged
        calc_3er()
    End Sub
    Private Sub KG_3er_TextChanged(sender As Object, e As EventArgs) Handles KG_3er.TextChanged
        calc_3er()
    End Sub

    ''' <summary>
    ''' Five boxes feed calc_4er. Clearing a box with Backspace or Delete also raises TextChanged,
    ''' so calc_4er runs for an emptied box too, and it then sees an empty Text for that box.
    ''' </summary>
    Private Sub DG_4er_TextChanged(sender As Object, e As EventArgs) Handles DG_4er.TextChanged
        calc_4er()
    End Sub
    Private Sub OG2_4er_TextChanged(sender As Object, e As EventArgs) Handles OG2_4er.TextChanged
        calc_4er()
    End Sub
    Private Sub OG1_4er_TextChanged(sender As Object, e As EventArgs) Handles OG1_4er.TextChanged
        calc_4er()
    End Sub
    Private Sub EG_4er_TextChanged(sender As Object, e As EventArgs) Handles EG_4er.TextChanged
        calc_4er()
    End Sub
    Private Sub KG_4er_TextChanged(sender As Object, e As EventArgs) Handles KG_4er.TextChanged
        calc_4er()
    End Sub

    ''' <summary>
    ''' Five boxes drive calc_5er, with the same one-routine-per-size pattern as the groups around
    ''' it.
    ''' </summary>
    Private Sub DG_5er_TextChanged(sender As Object, e As EventArgs) Handles DG_5er.TextChanged
        calc_5er()
    End Sub
    Private Sub OG2_5er_TextChanged(sender As Object, e As EventArgs) Handles OG2_5er.TextChanged
        calc_5er()
    End Sub
    Private Sub OG1_5er_TextChanged(sender As Object, e As EventArgs) Handles OG1_5er.TextChanged
        calc_5er()
    End Sub
    Private Sub EG_5er_TextChanged(sender As Object, e As EventArgs) Handles EG_5er.TextChanged
        calc_5er()
    End Sub
    Private Sub KG_5er_TextChanged(sender As Object, e As EventArgs) Handles KG_5er.TextChanged
        calc_5er()
    End Sub

    ''' <summary>
    ''' Pasting a value into one of these boxes raises TextChanged once for the whole pasted text,
    ''' so calc_6er runs once per paste. Typing the same value character by character runs it once
    ''' per character.
    ''' </summary>
    Private Sub DG_6er_TextChanged(sender As Object, e As EventArgs) Handles DG_6er.TextChanged
        calc_6er()
    End Sub
    Private Sub OG2_6er_TextChanged(sender As Object, e As EventArgs) Handles OG2_6er.TextChanged
        calc_6er()
    End Sub
    Private Sub OG1_6er_TextChanged(sender As Object, e As EventArgs) Handles OG1_6er.TextChanged
        calc_6er()
    End Sub
    Private Sub EG_6er_TextChanged(sender As Object, e As EventArgs) Handles EG_6er.TextChanged
        calc_6er()
    End Sub
    Private Sub KG_6er_TextChanged(sender As Object, e As EventArgs) Handles KG_6er.TextChanged
        calc_6er()
    End Sub

    ''' <summary>
    ''' The calc_7er group follows the five-prefix pattern; the handlers differ only in the control
    ''' named after Handles.
    ''' </summary>
    Private Sub DG_7er_TextChanged(sender As Object, e As EventArgs) Handles DG_7er.TextChanged
        calc_7er()
    End Sub
    Private Sub OG2_7er_TextChanged(sender As Object, e As EventArgs) Handles OG2_7er.TextChanged
        calc_7er()
    End Sub
    Private Sub OG1_7er_TextChanged(sender As Object, e As EventArgs) Handles OG1_7er.TextChanged
        calc_7er()
    End Sub
    Private Sub EG_7er_TextChanged(sender As Object, e As EventArgs) Handles EG_7er.TextChanged
        calc_7er()
    End Sub
    Private Sub KG_7er_TextChanged(sender As Object, e As EventArgs) Handles KG_7er.TextChanged
        calc_7er()
    End Sub

    ''' <summary>
    ''' All five 8er handlers call calc_8er. Because the routine takes no arguments, it must produce
    ''' the same result whichever box triggered it.
    ''' </summary>
    Private Sub DG_8er_TextChanged(sender As Object, e As EventArgs) Handles DG_8er.TextChanged
        calc_8er()
    End Sub
    Private Sub OG2_8er_TextChanged(sender As Object, e As EventArgs) Handles OG2_8er.TextChanged
        calc_8er()
    End Sub
    Private Sub OG1_8er_TextChanged(sender As Object, e As EventArgs) Handles OG1_8er.TextChanged
        calc_8er()
    End Sub
    Private Sub EG_8er_TextChanged(sender As Object, e As EventArgs) Handles EG_8er.TextChanged
        calc_8er()
    End Sub
    Private Sub KG_8er_TextChanged(sender As Object, e As EventArgs) Handles KG_8er.TextChanged
        calc_8er()
    End Sub

    ''' <summary>
    ''' Five boxes trigger calc_9er. A handler attaches only while its WithEvents field holds the
    ''' control, so replacing that field's control at run time moves the wiring to the new instance.
    ''' </summary>
    Private Sub DG_9er_TextChanged(sender As Object, e As EventArgs) Handles DG_9er.TextChanged
        calc_9er()
    End Sub
    Private Sub OG2_9er_TextChanged(sender As Object, e As EventArgs) Handles OG2_9er.TextChanged
        calc_9er()
    End Sub
    Private Sub OG1_9er_TextChanged(sender As Object, e As EventArgs) Handles OG1_9er.TextChanged
        calc_9er()
    End Sub
    Private Sub EG_9er_TextChanged(sender As Object, e As EventArgs) Handles EG_9er.TextChanged
        calc_9er()
    End Sub
    Private Sub KG_9er_TextChanged(sender As Object, e As EventArgs) Handles KG_9er.TextChanged
        calc_9er()
    End Sub

    ''' <summary>
    ''' The calc_10er group again uses all five prefixes, DG, OG2, OG1, EG and KG.
    ''' </summary>
    Private Sub DG_10er_TextChanged(sender As Object, e As EventArgs) Handles DG_10er.TextChanged
        calc_10er()
    End Sub
    Private Sub OG2_10er_TextChanged(sender As Object, e As EventArgs) Handles OG2_10er.TextChanged
        calc_10er()
    End Sub
    Private Sub OG1_10er_TextChanged(sender As Object, e As EventArgs) Handles OG1_10er.TextChanged
        calc_10er()
    End Sub
    Private Sub EG_10er_TextChanged(sender As Object, e As EventArgs) Handles EG_10er.TextChanged
        calc_10er()
    End Sub
    Private Sub KG_10er_TextChanged(sender As Object, e As EventArgs) Handles KG_10er.TextChanged
        calc_10er()
    End Sub

    ''' <summary>
    ''' Five boxes feed calc_11er, which the handlers call unconditionally, even when the new text
    ''' equals the old after an assignment that raises the event.
    ''' </summary>
    Private Sub DG_11er_TextChanged(sender As Object, e As EventArgs) Handles DG_11er.TextChanged
        calc_11er()
    End Sub
    Private Sub OG2_11er_TextChanged(sender As Object, e As EventArgs) Handles OG2_11er.TextChanged
        calc_11er()
    End Sub
    Private Sub OG1_11er_TextChanged(sender As Object, e As EventArgs) Handles OG1_11er.TextChanged
        calc_11er()
    End Sub
    Private Sub EG_11er_TextChanged(sender As Object, e As EventArgs) Handles EG_11er.TextChanged
        calc_11er()
    End Sub
    Private Sub KG_11er_TextChanged(sender As Object, e As EventArgs) Handles KG_11er.TextChanged
        calc_11er()
    End Sub

    ''' <summary>
    ''' calc_12er closes the series of per-size groups and is wired from the same five prefixes as
    ''' 2er through 11er.
    ''' </summary>
    Private Sub DG_12er_TextChanged(sender As Object, e As EventArgs) Handles DG_12er.TextChanged
        calc_12er()
    End Sub
    Private Sub OG2_12er_TextChanged(sender As Object, e As EventArgs) Handles OG2_12er.TextChanged
        calc_12er()
    End Sub
    Private Sub OG1_12er_TextChanged(sender As Object, e As EventArgs) Handles OG1_12er.TextChanged
        calc_12er()
    End Sub
    Private Sub EG_12er_TextChanged(sender As Object, e As EventArgs) Handles EG_12er.TextChanged
        calc_12er()
    End Sub
    Private Sub KG_12er_TextChanged(sender As Object, e As EventArgs) Handles KG_12er.TextChanged
        calc_12er()
    End Sub

    ''' <summary>
    ''' The Schrank groups use separate routines per size (16er, 11er, 9er, 6er, 3er), each wired
    ''' from five boxes. Editing DG_SCHRANK16er reruns only calc_Schrank16er, never the routine of
    ''' another Schrank size.
    ''' </summary>
    Private Sub DG_SCHRANK16er_TextChanged(sender As Object, e As EventArgs) Handles DG_SCHRANK16er.TextChanged
        calc_Schrank16er()
    End Sub
    Private Sub OG2_SCHRANK16er_TextChanged(sender As Object, e As EventArgs) Handles OG2_SCHRANK16er.TextChanged
        calc_Schrank16er()
    End Sub
    Private Sub OG1_SCHRANK16er_TextChanged(sender As Object, e As EventArgs) Handles OG1_SCHRANK16er.TextChanged
        calc_Schrank16er()
    End Sub
    Private Sub EG_SCHRANK16er_TextChanged(sender As Object, e As EventArgs) Handles EG_SCHRANK16er.TextChanged
        calc_Schrank16er()
    End Sub
    Private Sub KG_SCHRANK16er_TextChanged(sender As Object, e As EventArgs) Handles KG_SCHRANK16er.TextChanged
        calc_Schrank16er()
    End Sub

    ''' <summary>
    ''' Five boxes trigger calc_Schrank11er. This group is distinct from the 11er group above:
    ''' changing an 11er box does not rerun this routine, and changing a SCHRANK11er box does not
    ''' rerun calc_11er.
    ''' </summary>
    Private Sub DG_SCHRANK11er_TextChanged(sender As Object, e As EventArgs) Handles DG_SCHRANK11er.TextChanged
        calc_Schrank11er()
    End Sub
    Private Sub OG2_SCHRANK11er_TextChanged(sender As Object, e As EventArgs) Handles OG2_SCHRANK11er.TextChanged
        calc_Schrank11er()
    End Sub
    Private Sub OG1_SCHRANK11er_TextChanged(sender As Object, e As EventArgs) Handles OG1_SCHRANK11er.TextChanged
        calc_Schrank11er()
    End Sub
    Private Sub EG_SCHRANK11er_TextChanged(sender As Object, e As EventArgs) Handles EG_SCHRANK11er.TextChanged
        calc_Schrank11er()
    End Sub
    Private Sub KG_SCHRANK11er_TextChanged(sender As Object, e As EventArgs) Handles KG_SCHRANK11er.TextChanged
        calc_Schrank11er()
    End Sub

    ''' <summary>
    ''' This group is listed starting with KG and ending with DG, while the groups above start with
    ''' DG. Declaration order has no effect on the wiring.
    ''' </summary>
    Private Sub KG_SCHRANK9er_TextChanged(sender As Object, e As EventArgs) Handles KG_SCHRANK9er.TextChanged
        calc_Schrank9er()
    End Sub
    Private Sub OG2_SCHRANK9er_TextChanged(sender As Object, e As EventArgs) Handles OG2_SCHRANK9er.TextChanged
        calc_Schrank9er()
    End Sub
    Private Sub OG1_SCHRANK9er_TextChanged(sender As Object, e As EventArgs) Handles OG1_SCHRANK9er.TextChanged
        calc_Schrank9er()
    End Sub
    Private Sub EG_SCHRANK9er_TextChanged(sender As Object, e As EventArgs) Handles EG_SCHRANK9er.TextChanged
        calc_Schrank9er()
    End Sub
    Private Sub DG_SCHRANK9er_TextChanged(sender As Object, e As EventArgs) Handles DG_SCHRANK9er.TextChanged
        calc_Schrank9er()
    End Sub

    ''' <summary>
    ''' All five SCHRANK6er boxes call calc_Schrank6er, independently of the 6er group's calc_6er.
    ''' </summary>
    Private Sub KG_SCHRANK6er_TextChanged(sender As Object, e As EventArgs) Handles KG_SCHRANK6er.TextChanged
        calc_Schrank6er()
    End Sub
    Private Sub OG2_SCHRANK6er_TextChanged(sender As Object, e As EventArgs) Handles OG2_SCHRANK6er.TextChanged
        calc_Schrank6er()
    End Sub
    Private Sub OG1_SCHRANK6er_TextChanged(sender As Object, e As EventArgs) Handles OG1_SCHRANK6er.TextChanged
        calc_Schrank6er()
    End Sub
    Private Sub EG_SCHRANK6er_TextChanged(sender As Object, e As EventArgs) Handles EG_SCHRANK6er.TextChanged
        calc_Schrank6er()
    End Sub
    Private Sub DG_SCHRANK6er_TextChanged(sender As Object, e As EventArgs) Handles DG_SCHRANK6er.TextChanged
        calc_Schrank6er()
    End Sub

    ''' <summary>
    ''' calc_Schrank3er is the last Schrank size wired here, from KG, EG, OG2, OG1 and DG. As with
    ''' every group in this class, an edit to any one of these boxes reruns the routine in full.
    ''' </summary>
    Private Sub KG_SCHRANK3er_TextChanged(sender As Object, e As EventArgs) Handles KG_SCHRANK3er.TextChanged
        calc_Schrank3er()
    End Sub
    Private Sub EG_SCHRANK3er_TextChanged(sender As Object, e As EventArgs) Handles EG_SCHRANK3er.TextChanged
        calc_Schrank3er()
    End Sub
    Private Sub OG2_SCHRANK3er_TextChanged(sender As Object, e As EventArgs) Handles OG2_SCHRANK3er.TextChanged
        calc_Schrank3er()
    End Sub
    Private Sub OG1_SCHRANK3er_TextChanged(sender As Object, e As EventArgs) Handles OG1_SCHRANK3er.TextChanged
        calc_Schrank3er()
    End Sub
    Private Sub DG_SCHRANK3er_TextChanged(sender As Object, e As EventArgs) Handles DG_SCHRANK3er.TextChanged
        calc_Schrank3er()
    End Sub

End Class
