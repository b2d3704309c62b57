' Fills a summary grid of per-floor material fields. It copies the text of same-named controls
' read through FRM_BERECHNUNG into one column each for KG, EG, OG1, OG2 and DG, and steps
' FRM_LADEBALKEN's progress bar as it goes. The copy runs once, in the Load handler. Each
' assignment that changes a field's text raises that field's TextChanged event, so the HR,
' DÄMMUNG, Rundprofil, Multiset and TACKERNADELN handlers call their shared calc_ routines while
' loading is still under way. Load ends by calling Button2.PerformClick, and Button2's Click
' handler shows FRM_Materialaufstellung.
Partial Public Class FRM_Zusammenfassung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The copies are plain string assignments, so an empty or non-numeric source field arrives
    ''' here unchanged. Floors are filled in the order KG, EG, OG1, OG2, DG. Within each floor the
    ''' progress value restarts at 15 and climbs in steps of 15 to 90, and only the final step sets
    ''' 100.
    ''' </summary>
    Private Sub FRM_Zusammenfassung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        '' laden der Werte aus KG in KG Spalte

        FRM_LADEBALKEN.ProgressBar1.Value = 15


        ' Each destination field mirrors the field of the same name on FRM_BERECHNUNG. The pairing
        ' exists only through these explicit assignments, so renaming a control on either form
        ' means editing the matching line here.
        KG_SCHRANK3er.Text = FRM_BERECHNUNG.KG_SCHRANK3er.Text
        KG_SCHRANK6er.Text = FRM_BERECHNUNG.KG_SCHRANK6er.Text
        KG_SCHRANK9er.Text = FRM_BERECHNUNG.KG_SCHRANK9er.Text
        KG_SCHRANK11er.Text = FRM_BERECHNUNG.KG_SCHRANK11er.Text
        KG_SCHRANK16er.Text = FRM_BERECHNUNG.KG_SCHRANK16er.Text



        '''' laden der Werte KG Rohrbündel


        FRM_LADEBALKEN.ProgressBar1.Value = 30


        ' Here the 2er to 12er fields are copied in ascending order. OG1, OG2 and DG copy the same
        ' fields starting at 10er, which changes only the order, not the result.
        KG_2er.Text = FRM_BERECHNUNG.KG_2er.Text
        KG_3er.Text = FRM_BERECHNUNG.KG_3er.Text
        KG_4er.Text = FRM_BERECHNUNG.KG_4er.Text
        KG_5er.Text = FRM_BERECHNUNG.KG_5er.Text
        KG_6er.Text = FRM_BERECHNUNG.KG_6er.Text
        KG_7er.Text = FRM_BERECHNUNG.KG_7er.Text

        ' Progress is set between batches of copies, not per field. Each value must lie within the
        ' bar's Minimum to Maximum range, or the ProgressBar setter throws
        ' ArgumentOutOfRangeException.
        FRM_LADEBALKEN.ProgressBar1.Value = 45

        KG_8er.Text = FRM_BERECHNUNG.KG_8er.Text
        KG_9er.Text = FRM_BERECHNUNG.KG_9er.Text
        KG_10er.Text = FRM_BERECHNUNG.KG_10er.Text
        KG_11er.Text = FRM_BERECHNUNG.KG_11er.Text
        KG_12er.Text = FRM_BERECHNUNG.KG_12er.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 60

        ' KG_DÄMMUNG is the first copied field that is wired to a calc_ routine. Like KG_HR,
        ' KG_Multiset, KG_Rundprofil and KG_TACKERNADELN further down, a changed value fires its
        ' handler at once, in the middle of the load.
        KG_DÄMMUNG.Text = FRM_BERECHNUNG.KG_DÄMMUNG.Text
        KG_ESTRICHEMULSION.Text = FRM_BERECHNUNG.KG_ESTRICHEMULSION.Text
        KG_FÜHRUNGSBÖGEN.Text = FRM_BERECHNUNG.KG_FÜHRUNGSBÖGEN.Text
        ' Setting KG_HR raises KG_HR_TextChanged, so calc_HR runs here, before the EG, OG1, OG2
        ' and DG columns are copied. At that moment those fields still hold whatever text they had
        ' before Load. calc_HR runs again each time another floor's HR text changes later in this
        ' method.
        KG_HR.Text = FRM_BERECHNUNG.KG_HR.Text
        KG_KLEBEBAND.Text = FRM_BERECHNUNG.KG_KLEBEBAND.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 75

        KG_KLEMMLEISTE.Text = FRM_BERECHNUNG.KG_KLEMMLEISTE.Text
        KG_Klemmverschraubungen.Text = FRM_BERECHNUNG.KG_Klemmverschraubungen.Text
        KG_Multiset.Text = FRM_BERECHNUNG.KG_Multiset.Text
        KG_FUGENSCHUTZPROFIL.Text = FRM_BERECHNUNG.KG_FUGENSCHUTZPROFIL.Text
        KG_Randdämmstreifen.Text = FRM_BERECHNUNG.KG_Randdämmstreifen.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 90

        KG_Rundprofil.Text = FRM_BERECHNUNG.KG_Rundprofil.Text
        KG_SCHUTZROHR.Text = FRM_BERECHNUNG.KG_SCHUTZROHR.Text
        KG_STELLANTRIEBE.Text = FRM_BERECHNUNG.KG_STELLANTRIEBE.Text
        KG_TACKERNADELN.Text = FRM_BERECHNUNG.KG_TACKERNADELN.Text
        KG_THERMOSTAT.Text = FRM_BERECHNUNG.KG_THERMOSTAT.Text

        '' laden der Werte aus EG in EG Spalte


        FRM_LADEBALKEN.ProgressBar1.Value = 15


        ' The EG block repeats the KG pattern. The progress value set just above goes back to 15,
        ' so the bar restarts for every floor instead of showing overall progress.
        EG_SCHRANK3er.Text = FRM_BERECHNUNG.EG_SCHRANK3er.Text
        EG_SCHRANK6er.Text = FRM_BERECHNUNG.EG_SCHRANK6er.Text
        EG_SCHRANK9er.Text = FRM_BERECHNUNG.EG_SCHRANK9er.Text
        EG_SCHRANK11er.Text = FRM_BERECHNUNG.EG_SCHRANK11er.Text
        EG_SCHRANK16er.Text = FRM_BERECHNUNG.EG_SCHRANK16er.Text


        '''' laden der Werte EG Rohrbündel

        FRM_LADEBALKEN.ProgressBar1.Value = 30



        EG_2er.Text = FRM_BERECHNUNG.EG_2er.Text
        EG_3er.Text = FRM_BERECHNUNG.EG_3er.Text
        EG_4er.Text = FRM_BERECHNUNG.EG_4er.Text
        EG_5er.Text = FRM_BERECHNUNG.EG_5er.Text
        EG_6er.Text = FRM_BERECHNUNG.EG_6er.Text
        EG_7er.Text = FRM_BERECHNUNG.EG_7er.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 45


        EG_8er.Text = FRM_BERECHNUNG.EG_8er.Text
        EG_9er.Text = FRM_BERECHNUNG.EG_9er.Text
        EG_10er.Text = FRM_BERECHNUNG.EG_10er.Text
        EG_11er.Text = FRM_BERECHNUNG.EG_11er.Text
        EG_12er.Text = FRM_BERECHNUNG.EG_12er.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 60


        EG_DÄMMUNG.Text = FRM_BERECHNUNG.EG_DÄMMUNG.Text
        EG_ESTRICHEMULSION.Text = FRM_BERECHNUNG.EG_ESTRICHEMULSION.Text
        EG_FÜHRUNGSBÖGEN.Text = FRM_BERECHNUNG.EG_FÜHRUNGSBÖGEN.Text
        EG_HR.Text = FRM_BERECHNUNG.EG_HR.Text
        EG_KLEBEBAND.Text = FRM_BERECHNUNG.EG_KLEBEBAND.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 75

        EG_KLEMMLEISTE.Text = FRM_BERECHNUNG.EG_KLEMMLEISTE.Text
        EG_Klemmverschraubungen.Text = FRM_BERECHNUNG.EG_Klemmverschraubungen.Text
        EG_Multiset.Text = FRM_BERECHNUNG.EG_Multiset.Text
        EG_FUGENSCHUTZPROFIL.Text = FRM_BERECHNUNG.EG_FUGENSCHUTZPROFIL.Text
        EG_Randdämmstreifen.Text = FRM_BERECHNUNG.EG_Randdämmstreifen.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 90

        EG_Rundprofil.Text = FRM_BERECHNUNG.EG_Rundprofil.Text
        EG_SCHUTZROHR.Text = FRM_BERECHNUNG.EG_SCHUTZROHR.Text
        EG_STELLANTRIEBE.Text = FRM_BERECHNUNG.EG_STELLANTRIEBE.Text
        EG_TACKERNADELN.Text = FRM_BERECHNUNG.EG_TACKERNADELN.Text
        EG_THERMOSTAT.Text = FRM_BERECHNUNG.EG_THERMOSTAT.Text


        '' laden der Werte aus OG 1 in OG 1 Spalte

        FRM_LADEBALKEN.ProgressBar1.Value = 15
        ' OG1 copies the same set of fields as KG and EG, but in a different order and with
        ' different progress checkpoints. Order within a floor does not change what is copied,
        ' only when each calc handler fires.
        OG1_SCHRANK3er.Text = FRM_BERECHNUNG.OG1_SCHRANK3er.Text
        OG1_SCHRANK6er.Text = FRM_BERECHNUNG.OG1_SCHRANK6er.Text
        OG1_SCHRANK9er.Text = FRM_BERECHNUNG.OG1_SCHRANK9er.Text
        OG1_SCHRANK11er.Text = FRM_BERECHNUNG.OG1_SCHRANK11er.Text
        OG1_SCHRANK16er.Text = FRM_BERECHNUNG.OG1_SCHRANK16er.Text


        ' OG1_10er is copied before the 30 checkpoint, so checkpoints mark batches of lines rather
        ' than particular materials.
        OG1_10er.Text = FRM_BERECHNUNG.OG1_10er.Text
        FRM_LADEBALKEN.ProgressBar1.Value = 30

        OG1_11er.Text = FRM_BERECHNUNG.OG1_11er.Text
        OG1_12er.Text = FRM_BERECHNUNG.OG1_12er.Text
        OG1_2er.Text = FRM_BERECHNUNG.OG1_2er.Text
        OG1_3er.Text = FRM_BERECHNUNG.OG1_3er.Text
        OG1_4er.Text = FRM_BERECHNUNG.OG1_4er.Text
        OG1_5er.Text = FRM_BERECHNUNG.OG1_5er.Text
        OG1_6er.Text = FRM_BERECHNUNG.OG1_6er.Text
        OG1_7er.Text = FRM_BERECHNUNG.OG1_7er.Text
        OG1_8er.Text = FRM_BERECHNUNG.OG1_8er.Text


        FRM_LADEBALKEN.ProgressBar1.Value = 45
        OG1_9er.Text = FRM_BERECHNUNG.OG1_9er.Text
        OG1_DÄMMUNG.Text = FRM_BERECHNUNG.OG1_DÄMMUNG.Text
        OG1_ESTRICHEMULSION.Text = FRM_BERECHNUNG.OG1_ESTRICHEMULSION.Text
        OG1_FÜHRUNGSBÖGEN.Text = FRM_BERECHNUNG.OG1_FÜHRUNGSBÖGEN.Text
        OG1_HR.Text = FRM_BERECHNUNG.OG1_HR.Text
        ' Visual Basic identifiers are case-insensitive, so FRM_BERECHNUNG.OG1_Klebeband names the
        ' same control however its capitals are written. The mixed spellings on the OG1, OG2 and
        ' DG source sides do not change which control is read.
        OG1_KLEBEBAND.Text = FRM_BERECHNUNG.OG1_Klebeband.Text


        FRM_LADEBALKEN.ProgressBar1.Value = 60
        OG1_KLEMMLEISTE.Text = FRM_BERECHNUNG.OG1_KLEMMLEISTE.Text
        OG1_Klemmverschraubungen.Text = FRM_BERECHNUNG.OG1_Klemmverschraubungen.Text
        OG1_Multiset.Text = FRM_BERECHNUNG.OG1_Multiset.Text
        OG1_FUGENSCHUTZPROFIL.Text = FRM_BERECHNUNG.OG1_FUGENSCHUTZPROFIL.Text
        OG1_Randdämmstreifen.Text = FRM_BERECHNUNG.OG1_RANDDÄMMSTREIFEN.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 75

        OG1_Rundprofil.Text = FRM_BERECHNUNG.OG1_Rundprofil.Text
        OG1_SCHUTZROHR.Text = FRM_BERECHNUNG.OG1_SCHUTZROHR.Text
        ' OG1_STELLANTRIEBE and OG1_THERMOSTAT have no handler in this class, so these copies
        ' trigger nothing beyond the text change itself.
        OG1_STELLANTRIEBE.Text = FRM_BERECHNUNG.OG1_Stellantriebe.Text
        OG1_TACKERNADELN.Text = FRM_BERECHNUNG.OG1_TACKERNADELN.Text
        OG1_THERMOSTAT.Text = FRM_BERECHNUNG.OG1_THERMOSTAT.Text


        ' This 90 is overwritten at once by the 15 that starts the OG2 block.
        FRM_LADEBALKEN.ProgressBar1.Value = 90

        '' laden der Werte aus OG 2 in OG 2 Spalte

        FRM_LADEBALKEN.ProgressBar1.Value = 15

        ' The source names here use capitalization that differs from the destination. As with OG1,
        ' each pair still refers to the intended controls because the names differ only in case.
        OG2_SCHRANK3er.Text = FRM_BERECHNUNG.OG2_Schrank3er.Text
        OG2_SCHRANK6er.Text = FRM_BERECHNUNG.OG2_Schrank6er.Text
        OG2_SCHRANK9er.Text = FRM_BERECHNUNG.OG2_Schrank9er.Text
        OG2_SCHRANK11er.Text = FRM_BERECHNUNG.OG2_Schrank11er.Text
        OG2_SCHRANK16er.Text = FRM_BERECHNUNG.OG2_Schrank16er.Text


        FRM_LADEBALKEN.ProgressBar1.Value = 30


        OG2_10er.Text = FRM_BERECHNUNG.OG2_10er.Text
        OG2_11er.Text = FRM_BERECHNUNG.OG2_11er.Text
        OG2_12er.Text = FRM_BERECHNUNG.OG2_12er.Text
        OG2_2er.Text = FRM_BERECHNUNG.OG2_2er.Text
        OG2_3er.Text = FRM_BERECHNUNG.OG2_3er.Text
        OG2_4er.Text = FRM_BERECHNUNG.OG2_4er.Text
        FRM_LADEBALKEN.ProgressBar1.Value = 45

        OG2_5er.Text = FRM_BERECHNUNG.OG2_5er.Text
        OG2_6er.Text = FRM_BERECHNUNG.OG2_6er.Text
        OG2_7er.Text = FRM_BERECHNUNG.OG2_7er.Text
        OG2_8er.Text = FRM_BERECHNUNG.OG2_8er.Text
        OG2_9er.Text = FRM_BERECHNUNG.OG2_9er.Text

        ' OG2_DÄMMUNG is copied before the 60 checkpoint, whereas KG and EG copy DÄMMUNG after it,
        ' so calc_dämmung fires at a different point in OG2's batch.
        OG2_DÄMMUNG.Text = FRM_BERECHNUNG.OG2_DÄMMUNG.Text
        FRM_LADEBALKEN.ProgressBar1.Value = 60

        OG2_ESTRICHEMULSION.Text = FRM_BERECHNUNG.OG2_ESTRICHEMULSION.Text
        OG2_FÜHRUNGSBÖGEN.Text = FRM_BERECHNUNG.OG2_FÜHRUNGSBÖGEN.Text
        OG2_HR.Text = FRM_BERECHNUNG.OG2_HR.Text
        OG2_KLEBEBAND.Text = FRM_BERECHNUNG.OG2_KLEBEBAND.Text
        OG2_KLEMMLEISTE.Text = FRM_BERECHNUNG.OG2_KLEMMLEISTE.Text
        OG2_Klemmverschraubungen.Text = FRM_BERECHNUNG.OG2_KLEMMVERSCHRAUBUNGEN.Text
        OG2_Multiset.Text = FRM_BERECHNUNG.OG2_MULTISET.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 75

        OG2_FUGENSCHUTZPROFIL.Text = FRM_BERECHNUNG.OG2_FUGENSCHUTZPROFIL.Text
        OG2_Randdämmstreifen.Text = FRM_BERECHNUNG.OG2_RANDDÄMMSTREIFEN.Text
        OG2_Rundprofil.Text = FRM_BERECHNUNG.OG2_RUNDPROFIL.Text
        OG2_SCHUTZROHR.Text = FRM_BERECHNUNG.OG2_SCHUTZROHR.Text
        OG2_STELLANTRIEBE.Text = FRM_BERECHNUNG.OG2_STELLANTRIEBE.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 90

        OG2_TACKERNADELN.Text = FRM_BERECHNUNG.OG2_TACKERNADELN.Text
        OG2_THERMOSTAT.Text = FRM_BERECHNUNG.OG2_THERMOSTAT.Text

        '' laden der Werte aus DG in DG Spalte

        FRM_LADEBALKEN.ProgressBar1.Value = 15
        ' DG is the last floor copied. Calc handlers set off by DG fields are therefore the first
        ' runs that see every column already filled from FRM_BERECHNUNG.
        DG_SCHRANK3er.Text = FRM_BERECHNUNG.DG_Schrank3er.Text
        DG_SCHRANK6er.Text = FRM_BERECHNUNG.DG_Schrank6er.Text
        DG_SCHRANK9er.Text = FRM_BERECHNUNG.DG_Schrank9er.Text
        DG_SCHRANK11er.Text = FRM_BERECHNUNG.DG_Schrank11er.Text
        DG_SCHRANK16er.Text = FRM_BERECHNUNG.DG_Schrank16er.Text
        FRM_LADEBALKEN.ProgressBar1.Value = 30

        DG_10er.Text = FRM_BERECHNUNG.DG_10er.Text
        DG_11er.Text = FRM_BERECHNUNG.DG_11er.Text
        DG_12er.Text = FRM_BERECHNUNG.DG_12er.Text
        DG_2er.Text = FRM_BERECHNUNG.DG_2er.Text
        DG_3er.Text = FRM_BERECHNUNG.DG_3er.Text
        DG_4er.Text = FRM_BERECHNUNG.DG_4er.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 45

        DG_5er.Text = FRM_BERECHNUNG.DG_5er.Text
        DG_6er.Text = FRM_BERECHNUNG.DG_6er.Text
        DG_7er.Text = FRM_BERECHNUNG.DG_7er.Text
        DG_8er.Text = FRM_BERECHNUNG.DG_8er.Text
        DG_9er.Text = FRM_BERECHNUNG.DG_9er.Text
        DG_DÄMMUNG.Text = FRM_BERECHNUNG.DG_DÄMMUNG.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 60

        DG_ESTRICHEMULSION.Text = FRM_BERECHNUNG.DG_ESTRICHEMULSION.Text
        DG_FÜHRUNGSBÖGEN.Text = FRM_BERECHNUNG.DG_FÜHRUNGSBÖGEN.Text
        DG_HR.Text = FRM_BERECHNUNG.DG_HR.Text
        DG_KLEBEBAND.Text = FRM_BERECHNUNG.DG_KLEBEBAND.Text
        DG_KLEMMLEISTE.Text = FRM_BERECHNUNG.DG_KLEMMLEISTE.Text
        ' DG_Klemmverschraubungen reads the all-capitals source name. The case-insensitive match
        ' makes this the same control as in the other floors' pattern.
        DG_Klemmverschraubungen.Text = FRM_BERECHNUNG.DG_KLEMMVERSCHRAUBUNGEN.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 75

        DG_Multiset.Text = FRM_BERECHNUNG.DG_MULTISET.Text
        DG_FUGENSCHUTZPROFIL.Text = FRM_BERECHNUNG.DG_FUGENSCHUTZPROFIL.Text
        DG_Randdämmstreifen.Text = FRM_BERECHNUNG.DG_RANDDÄMMSTREIFEN.Text
        DG_Rundprofil.Text = FRM_BERECHNUNG.DG_RUNDPROFIL.Text
        DG_SCHUTZROHR.Text = FRM_BERECHNUNG.DG_SCHUTZROHR.Text
        DG_STELLANTRIEBE.Text = FRM_BERECHNUNG.DG_STELLANTRIEBE.Text

        FRM_LADEBALKEN.ProgressBar1.Value = 90

        DG_TACKERNADELN.Text = FRM_BERECHNUNG.DG_TACKERNADELN.Text
        DG_THERMOSTAT.Text = FRM_BERECHNUNG.DG_THERMOSTAT.Text


        ' 100 is set only here, after the last DG copy.
        FRM_LADEBALKEN.ProgressBar1.Value = 100

        ' Placed last so that Button2_Click, which shows FRM_Materialaufstellung, follows every
        ' copy and every calc handler run that the copies set off.
        Button2.PerformClick()
    End Sub

    Private Sub Label100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label100.Click

    End Sub
    ''' <summary>
    ''' All five HR fields route to the single calc_HR, whether the text changes during load or
    ''' through a user edit. Because calc_HR takes no arguments, it gets no indication of which
    ''' floor changed.
    ''' </summary>
    Private Sub KG_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_HR.TextChanged
        calc_HR()
    End Sub

    Private Sub DG_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_HR.TextChanged
        calc_HR()
    End Sub
    Private Sub OG2_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OG2_HR.TextChanged
        calc_HR()
    End Sub

    Private Sub OG1_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OG1_HR.TextChanged
        calc_HR()
    End Sub

    Private Sub EG_HR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EG_HR.TextChanged
        calc_HR()
    End Sub

    ''' <summary>
    ''' The DÄMMUNG fields use the same fan-in as the HR handlers. A change on any floor reruns the
    ''' parameterless calc_dämmung.
    ''' </summary>
    Private Sub KG_DÄMMUNG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_DÄMMUNG.TextChanged
        calc_dämmung()
    End Sub

    Private Sub DG_DÄMMUNG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_DÄMMUNG.TextChanged
        calc_dämmung()
    End Sub

    Private Sub OG2_DÄMMUNG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OG2_DÄMMUNG.TextChanged
        calc_dämmung()
    End Sub

    Private Sub OG1_DÄMMUNG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OG1_DÄMMUNG.TextChanged
        calc_dämmung()
    End Sub

    Private Sub EG_DÄMMUNG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EG_DÄMMUNG.TextChanged
        calc_dämmung()
    End Sub

    ''' <summary>
    ''' A Rundprofil change on any floor calls calc_Rundprofil with no arguments, just like the HR
    ''' and DÄMMUNG handlers.
    ''' </summary>
    Private Sub KG_Rundprofil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_Rundprofil.TextChanged
        calc_Rundprofil()
    End Sub
    Private Sub DG_Rundprofil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_Rundprofil.TextChanged
        calc_Rundprofil()
    End Sub
    Private Sub OG2_Rundprofil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OG2_Rundprofil.TextChanged
        calc_Rundprofil()
    End Sub
    Private Sub OG1_Rundprofil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OG1_Rundprofil.TextChanged
        calc_Rundprofil()
    End Sub
    Private Sub EG_Rundprofil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EG_Rundprofil.TextChanged
        calc_Rundprofil()
    End Sub

    ''' <summary>
    ''' Shows FRM_Materialaufstellung without closing or hiding this form. This happens both at the
    ''' end of Load and whenever the user clicks Button2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        FRM_Materialaufstellung.Show()
    End Sub


    ''' <summary>
    ''' The five Multiset fields share calc_multiset.
    ''' </summary>
    Private Sub KG_Multiset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_Multiset.TextChanged
        ' calc_multiset takes no arguments, so the Multiset handlers differ only in which control
        ' their Handles clause listens to. Wiring another field to it needs only one more handler
        ' like these.
        calc_multiset()
    End Sub

    Private Sub DG_Multiset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_Multiset.TextChanged
        calc_multiset()
    End Sub

    Private Sub OG2_Multiset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OG2_Multiset.TextChanged
        calc_multiset()
    End Sub

    Private Sub OG1_Multiset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OG1_Multiset.TextChanged
        calc_multiset()
    End Sub

    Private Sub EG_Multiset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EG_Multiset.TextChanged
        calc_multiset()
    End Sub


    ''' <summary>
    ''' Calls calc_tackernadeln when the KG field's text changes. The DG and OG2 handlers below do
    ''' the same for their floors.
    ''' </summary>
    Private Sub KG_TACKERNADELN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KG_TACKERNADELN.TextChanged
        calc_tackernadeln()
    End Sub

    Private Sub DG_TACKERNADELN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_TACKERNADELN.TextChanged
        calc_tackernadeln()
    End Sub

    Private Sub OG2_TACKERNADELN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OG2_TACKERNADELN.TextChanged
        calc_tackernadeln()
    End Sub

End Class
