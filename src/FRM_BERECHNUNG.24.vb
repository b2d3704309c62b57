' Holds the per-floor calculation and housekeeping logic of a form whose input boxes are addressed
' by name: a floor prefix such as "KG", "EG", "OG1", "OG2" or "DG" is joined to a suffix like
' "_HK", "_THERMOSTAT" or "_R3_HR" and resolved through getTextboxByString. Verteiler splits a
' circuit count into tallies kept in the "_2er" to "_12er" boxes. Thermostat counts the rooms that
' have a positive "_HR" value, and Klemmleiste derives its figure from that count and the "_HK"
' box, so the "_QM" handlers call them in that order. TextChanged handlers blank invalid entries,
' and TRANSLATE_FORM and ProcessControls read and write XML label texts. The remaining buttons run
' the deployment update check and store the editor name in the settings.
Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Splits hk into tallies. Each pass takes one 12 (or, for exactly 13, an 11 plus a 2) and adds
    ''' one to the matching size box, then adds one to the box equal to any remainder from 2 to 12,
    ''' recursing while more than 12 is left. Example: hk = 25 takes 12 and leaves 13, which
    ''' recurses and becomes 11 + 2, so the 12er, 11er and 2er boxes each grow by one. Tallies add
    ''' to the counts already in the boxes, so repeated calls accumulate. Returns no value.
    ''' </summary>
    Public Function Verteiler(ByVal Etage As String, ByVal hk As Double)

        Dim Etage_HK As String
        Dim Etage_2er As String
        Dim Etage_3er As String
        Dim Etage_4er As String
        Dim Etage_5er As String
        Dim Etage_6er As String
        Dim Etage_7er As String
        Dim Etage_8er As String
        Dim Etage_9er As String
        Dim Etage_10er As String
        Dim Etage_11er As String
        Dim Etage_12er As String
        ' max is typed Object, so hk > max and hk - max are resolved at run time as numeric
        ' operations on the boxed 12.
        Dim max As Object = 12
        Dim step_size As Object = 1

        ' Box names come from the floor prefix, e.g. Etage "EG" gives "EG_HK" and "EG_7er"; every
        ' read and write below goes through these names.
        Etage_HK = Etage + "_HK"
        Etage_2er = Etage + "_2er"
        Etage_3er = Etage + "_3er"
        Etage_4er = Etage + "_4er"
        Etage_5er = Etage + "_5er"
        Etage_6er = Etage + "_6er"
        Etage_7er = Etage + "_7er"
        Etage_8er = Etage + "_8er"
        Etage_9er = Etage + "_9er"
        Etage_10er = Etage + "_10er"
        Etage_11er = Etage + "_11er"
        Etage_12er = Etage + "_12er"

        ' The text of the floor's _HK box, not hk, is compared as a number against 48; above 48
        ' the user is warned and no tally is changed.
        If getTextboxByString(Etage_HK).Text > 48 Then
            MsgBox("Es sind leider keine Berechnungen mit mehr als 48 Heizkreisen möglich!", vbExclamation, "Heizkreise")
            Exit Function
        End If


        If hk > max Then
            ' There is no _1er box, so a remainder of exactly 1 is handled as 11 + 2: hk becomes
            ' 13 - 12 + 1 = 2 and the 11er box counts one.
            If hk - max = 1 Then
                hk = hk - max + 1
                getTextboxByString(Etage_11er).Text = is_leer(getTextboxByString(Etage_11er).Text) + 1
            Else
                ' Otherwise one full 12 is taken; e.g. hk = 20 leaves 8 for the checks below, and
                ' hk = 30 leaves 18 for the recursion.
                hk = hk - max
                getTextboxByString(Etage_12er).Text = is_leer(getTextboxByString(Etage_12er).Text) + 1
            End If
        End If


        ' These checks run in sequence. Resetting hk to 0 after a hit keeps later checks from
        ' matching, and a remainder of 0 or 1 matches none of them.
        If hk = 2 Then
            ' is_leer's result plus 1 is written back as text, so each size box holds a running
            ' count.
            getTextboxByString(Etage_2er).Text = is_leer(getTextboxByString(Etage_2er).Text) + 1
            hk = 0
        End If


        If hk = 3 Then
            getTextboxByString(Etage_3er).Text = is_leer(getTextboxByString(Etage_3er).Text) + 1
            hk = 0
        End If


        If hk = 4 Then
            getTextboxByString(Etage_4er).Text = is_leer(getTextboxByString(Etage_4er).Text) + 1
            hk = 0
        End If


        If hk = 5 Then
            getTextboxByString(Etage_5er).Text = is_leer(getTextboxByString(Etage_5er).Text) + 1
            hk = 0
        End If


        If hk = 6 Then
            getTextboxByString(Etage_6er).Text = is_leer(getTextboxByString(Etage_6er).Text) + 1
            hk = 0
        End If


        If hk = 7 Then
            getTextboxByString(Etage_7er).Text = is_leer(getTextboxByString(Etage_7er).Text) + 1
            hk = 0
        End If

        If hk = 8 Then
            getTextboxByString(Etage_8er).Text = is_leer(getTextboxByString(Etage_8er).Text) + 1
            hk = 0
        End If

        If hk = 9 Then
            getTextboxByString(Etage_9er).Text = is_leer(getTextboxByString(Etage_9er).Text) + 1
            hk = 0
        End If

        If hk = 10 Then
            getTextboxByString(Etage_10er).Text = is_leer(getTextboxByString(Etage_10er).Text) + 1
            hk = 0
        End If

        If hk = 11 Then
            getTextboxByString(Etage_11er).Text = is_leer(getTextboxByString(Etage_11er).Text) + 1
            hk = 0
        End If

        If hk = 12 Then
            getTextboxByString(Etage_12er).Text = is_leer(getTextboxByString(Etage_12er).Text) + 1
            hk = 0
        End If


        ' Each level removes one 12, so the depth grows with hk / 12. The nested call repeats the
        ' 48 check and the _HK = "1" rule below.
        If hk > 12 Then
            Verteiler(Etage, hk)
        End If


        ' A hk of 1 produces no tally above. When the _HK box holds exactly "1", this sets the 2er
        ' box to "1", replacing its value rather than adding to it.
        If getTextboxByString(Etage_HK).Text = "1" Then
            getTextboxByString(Etage_2er).Text = "1"
        End If

    End Function

    ''' <summary>
    ''' No Handles clause is attached here. It starts the label export from the form's top-level
    ''' controls.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        ProcessControls(Me.Controls)
    End Sub

    ''' <summary>
    ''' Walks the control tree depth first and appends one &lt;LABEL&gt; block per Label to
    ''' ALL_KOPFTEXT, with the name, the current text under DE, and empty EN and FR elements. This
    ''' is the shape that TRANSLATE_FORM queries. Each call appends after whatever ALL_KOPFTEXT
    ''' already holds.
    ''' </summary>
    Private Sub ProcessControls(ByVal ctrls As Control.ControlCollection)

        For Each ctrl As Control In ctrls
            If TypeOf ctrl Is Label Then
                ALL_KOPFTEXT.Text = ALL_KOPFTEXT.Text + "<LABEL>" + vbCrLf + "<NAME>" + ctrl.Name + "</NAME>" + vbCrLf + "<DE>" + ctrl.Text + "</DE>" + vbCrLf + "<EN></EN>" + vbCrLf + "<FR></FR>" + vbCrLf + "</LABEL>" + vbCrLf
            End If

            ' Recurses into every control, not only containers, so labels inside panels and tab
            ' pages are reached too.
            ProcessControls(ctrl.Controls)
        Next
    End Sub

    ''' <summary>
    ''' Recursively replaces the text of each Label, TabPage and Button with the Translationfile
    ''' entry whose NAME equals the control name, reading the child element named by language.
    ''' Controls without a match keep their text because translation starts as ctrl.Text. If several
    ''' entries match, the last one read wins.
    ''' </summary>
    Private Sub TRANSLATE_FORM(ByVal ctrls As Control.ControlCollection, ByVal language As String)

        Dim translation As Object

        Dim d As New XPath.XPathDocument(Translationfile)
        Dim f As New XPath.XPathDocument(Translationfile)
        ' Queries run against f's navigator, and every recursive level loads Translationfile
        ' again.
        Dim navigator As XPath.XPathNavigator = f.CreateNavigator()

        For Each ctrl As Control In ctrls
            translation = ctrl.Text
            If TypeOf ctrl Is Label Then
                Dim iter As XPath.XPathNodeIterator = navigator.Select("/TRANSLATION/BERECHNUNG/LABEL[NAME='" + ctrl.Name + "']")

                While iter.MoveNext
                    Dim nav2 As XPath.XPathNavigator = iter.Current
                    ' The child element named after the language, e.g. <EN> inside the matched
                    ' LABEL, supplies the text.
                    translation = nav2.SelectSingleNode(language & "").Value
                End While

                ctrl.Text = translation
            ElseIf TypeOf ctrl Is TabPage Then
                Dim iter As XPath.XPathNodeIterator = navigator.Select("/TRANSLATION/BERECHNUNG/TAB[NAME='" + ctrl.Name + "']")

                While iter.MoveNext
                    Dim nav2 As XPath.XPathNavigator = iter.Current
                    translation = nav2.SelectSingleNode(language & "").Value
                End While

                ctrl.Text = translation
            ElseIf TypeOf ctrl Is Button Then
                Dim iter As XPath.XPathNodeIterator = navigator.Select("/TRANSLATION/BERECHNUNG/BTN[NAME='" + ctrl.Name + "']")

                While iter.MoveNext
                    Dim nav2 As XPath.XPathNavigator = iter.Current
                    translation = nav2.SelectSingleNode(language & "").Value
                End While
                ctrl.Text = translation
            End If

            ' Descends into child controls after the control's own text is set, so the title and
            ' AT_AT overrides below also run at every nested level.
            TRANSLATE_FORM(ctrl.Controls, language)
        Next

        ' The title is read with My.Settings.LANGUAGE rather than the language argument.
        Me.Text = read_xml("/TRANSLATION/BERECHNUNG/TITLE", Translationfile, My.Settings.LANGUAGE)

        ' For the AT_AT customer setting these labels get fixed texts after the translation loop,
        ' so they override what the file supplied.
        If My.Settings.KUNDE = "AT_AT" Then
            Label154.Text = "bis 3"
            Label161.Text = "bis 3"
            Label221.Text = "bis 3"
            Label281.Text = "bis 3"
            Label341.Text = "bis 3"
            Label153.Text = "bis 5"
            Label160.Text = "bis 5"
            Label220.Text = "bis 5"
            Label280.Text = "bis 5"
            Label340.Text = "bis 5"
            Label152.Text = "bis 7"
            Label159.Text = "bis 7"
            Label219.Text = "bis 7"
            Label279.Text = "bis 7"
            Label339.Text = "bis 7"
            Label151.Text = "bis 10"
            Label158.Text = "bis 10"
            Label218.Text = "bis 10"
            Label278.Text = "bis 10"
            Label338.Text = "bis 10"
            Label150.Text = "bis 12"
            Label157.Text = "bis 12"
            Label217.Text = "bis 12"
            Label277.Text = "bis 12"
            Label337.Text = "bis 12"
        End If

    End Sub

    Private Sub BTN_SETTINGS_Click(sender As Object, e As EventArgs) Handles BTN_SETTINGS.Click
        ' Opens the default instance of FRM_LANG_CHOOSER without blocking; this handler does not
        ' retranslate the form itself.
        My.Forms.FRM_LANG_CHOOSER.Show()
    End Sub
    ''' <summary>
    ''' No Handles clause is attached. It shows the same FRM_LADEBALKEN instance that the update
    ''' handler shows while updating.
    ''' </summary>
    Private Sub Button1_Click_2(sender As Object, e As EventArgs)
        My.Forms.FRM_LADEBALKEN.Show()
    End Sub
    ''' <summary>
    ''' Val reads the leading number of the text, so an entry that is zero, negative or starts with
    ''' a non-digit is blanked, while "3x" stays because Val gives 3. The same rule is repeated for
    ''' each floor's 3er, 6er, 9er, 11er and 16er boxes.
    ''' </summary>
    Private Sub KG_SCHRANK3er_TextChanged(sender As Object, e As EventArgs) Handles KG_SCHRANK3er.TextChanged

        If Val(KG_SCHRANK3er.Text) <= 0 Then KG_SCHRANK3er.Text = ""

    End Sub

    Private Sub KG_SCHRANK6er_TextChanged(sender As Object, e As EventArgs) Handles KG_SCHRANK6er.TextChanged

        If Val(KG_SCHRANK6er.Text) <= 0 Then KG_SCHRANK6er.Text = ""

    End Sub

    Private Sub KG_SCHRANK9er_TextChanged(sender As Object, e As EventArgs) Handles KG_SCHRANK9er.TextChanged

        If Val(KG_SCHRANK9er.Text) <= 0 Then KG_SCHRANK9er.Text = ""

    End Sub

    Private Sub KG_SCHRANK11er_TextChanged(sender As Object, e As EventArgs) Handles KG_SCHRANK11er.TextChanged

        If Val(KG_SCHRANK11er.Text) <= 0 Then KG_SCHRANK11er.Text = ""

    End Sub

    Private Sub KG_SCHRANK16er_TextChanged(sender As Object, e As EventArgs) Handles KG_SCHRANK16er.TextChanged

        If Val(KG_SCHRANK16er.Text) <= 0 Then KG_SCHRANK16er.Text = ""

    End Sub
    ''' <summary>
    ''' The same positive-value rule, applied to the EG boxes.
    ''' </summary>
    Private Sub EG_SCHRANK3er_TextChanged(sender As Object, e As EventArgs) Handles EG_SCHRANK3er.TextChanged

        If Val(EG_SCHRANK3er.Text) <= 0 Then EG_SCHRANK3er.Text = ""

    End Sub

    Private Sub EG_SCHRANK6er_TextChanged(sender As Object, e As EventArgs) Handles EG_SCHRANK6er.TextChanged

        If Val(EG_SCHRANK6er.Text) <= 0 Then EG_SCHRANK6er.Text = ""

    End Sub

    Private Sub EG_SCHRANK9er_TextChanged(sender As Object, e As EventArgs) Handles EG_SCHRANK9er.TextChanged

        If Val(EG_SCHRANK9er.Text) <= 0 Then EG_SCHRANK9er.Text = ""

    End Sub

    Private Sub EG_SCHRANK11er_TextChanged(sender As Object, e As EventArgs) Handles EG_SCHRANK11er.TextChanged

        If Val(EG_SCHRANK11er.Text) <= 0 Then EG_SCHRANK11er.Text = ""

    End Sub

    Private Sub EG_SCHRANK16er_TextChanged(sender As Object, e As EventArgs) Handles EG_SCHRANK16er.TextChanged

        If Val(EG_SCHRANK16er.Text) <= 0 Then EG_SCHRANK16er.Text = ""

    End Sub

    Private Sub OG1_SCHRANK3er_TextChanged(sender As Object, e As EventArgs) Handles OG1_SCHRANK3er.TextChanged

        If Val(OG1_SCHRANK3er.Text) <= 0 Then OG1_SCHRANK3er.Text = ""

    End Sub

    Private Sub OG1_SCHRANK6er_TextChanged(sender As Object, e As EventArgs) Handles OG1_SCHRANK6er.TextChanged

        If Val(OG1_SCHRANK6er.Text) <= 0 Then OG1_SCHRANK6er.Text = ""

    End Sub

    Private Sub OG1_SCHRANK9er_TextChanged(sender As Object, e As EventArgs) Handles OG1_SCHRANK9er.TextChanged

        If Val(OG1_SCHRANK9er.Text) <= 0 Then OG1_SCHRANK9er.Text = ""

    End Sub

    Private Sub OG1_SCHRANK11er_TextChanged(sender As Object, e As EventArgs) Handles OG1_SCHRANK11er.TextChanged

        If Val(OG1_SCHRANK11er.Text) <= 0 Then OG1_SCHRANK11er.Text = ""

    End Sub

    Private Sub OG1_SCHRANK16er_TextChanged(sender As Object, e As EventArgs) Handles OG1_SCHRANK16er.TextChanged

        If Val(OG1_SCHRANK16er.Text) <= 0 Then OG1_SCHRANK16er.Text = ""

    End Sub
    ''' <summary>
    ''' The OG2 and DG controls use "Schrank" casing; VB names are case-insensitive, so Handles
    ''' binds to them all the same.
    ''' </summary>
    Private Sub OG2_SCHRANK3er_TextChanged(sender As Object, e As EventArgs) Handles OG2_Schrank3er.TextChanged

        If Val(OG2_Schrank3er.Text) <= 0 Then OG2_Schrank3er.Text = ""

    End Sub

    Private Sub OG2_SCHRANK6er_TextChanged(sender As Object, e As EventArgs) Handles OG2_Schrank6er.TextChanged

        If Val(OG2_Schrank6er.Text) <= 0 Then OG2_Schrank6er.Text = ""

    End Sub

    Private Sub OG2_SCHRANK9er_TextChanged(sender As Object, e As EventArgs) Handles OG2_Schrank9er.TextChanged

        If Val(OG2_Schrank9er.Text) <= 0 Then OG2_Schrank9er.Text = ""

    End Sub

    Private Sub OG2_SCHRANK11er_TextChanged(sender As Object, e As EventArgs) Handles OG2_Schrank11er.TextChanged

        If Val(OG2_Schrank11er.Text) <= 0 Then OG2_Schrank11er.Text = ""

    End Sub

    Private Sub OG2_SCHRANK16er_TextChanged(sender As Object, e As EventArgs) Handles OG2_Schrank16er.TextChanged

        If Val(OG2_Schrank16er.Text) <= 0 Then OG2_Schrank16er.Text = ""

    End Sub
    Private Sub DG_SCHRANK3er_TextChanged(sender As Object, e As EventArgs) Handles DG_Schrank3er.TextChanged

        If Val(DG_Schrank3er.Text) <= 0 Then DG_Schrank3er.Text = ""

    End Sub

    Private Sub DG_SCHRANK6er_TextChanged(sender As Object, e As EventArgs) Handles DG_Schrank6er.TextChanged

        If Val(DG_Schrank6er.Text) <= 0 Then DG_Schrank6er.Text = ""

    End Sub

    Private Sub DG_SCHRANK9er_TextChanged(sender As Object, e As EventArgs) Handles DG_Schrank9er.TextChanged

        If Val(DG_Schrank9er.Text) <= 0 Then DG_Schrank9er.Text = ""

    End Sub

    Private Sub DG_SCHRANK11er_TextChanged(sender As Object, e As EventArgs) Handles DG_Schrank11er.TextChanged

        If Val(DG_Schrank11er.Text) <= 0 Then DG_Schrank11er.Text = ""

    End Sub

    Private Sub DG_SCHRANK16er_TextChanged(sender As Object, e As EventArgs) Handles DG_Schrank16er.TextChanged

        If Val(DG_Schrank16er.Text) <= 0 Then DG_Schrank16er.Text = ""

    End Sub
    ''' <summary>
    ''' Thermostat and KLEMMLEISTE boxes use IsNumeric instead, so "0" or "-1" stay while "" and
    ''' "3x" are cleared. The whole counts that Thermostat writes pass this check.
    ''' </summary>
    Private Sub KG_THERMOSTAT_TextChanged(sender As Object, e As EventArgs) Handles KG_THERMOSTAT.TextChanged

        If Not IsNumeric(KG_THERMOSTAT.Text) Then KG_THERMOSTAT.Text = ""

    End Sub
    Private Sub KG_KLEMMLEISTE_TextChanged(sender As Object, e As EventArgs) Handles KG_KLEMMLEISTE.TextChanged

        If Not IsNumeric(KG_KLEMMLEISTE.Text) Then KG_KLEMMLEISTE.Text = ""

    End Sub
    Private Sub EG_THERMOSTAT_TextChanged(sender As Object, e As EventArgs) Handles EG_THERMOSTAT.TextChanged

        If Not IsNumeric(EG_THERMOSTAT.Text) Then EG_THERMOSTAT.Text = ""

    End Sub
    Private Sub EG_KLEMMLEISTE_TextChanged(sender As Object, e As EventArgs) Handles EG_KLEMMLEISTE.TextChanged

        If Not IsNumeric(EG_KLEMMLEISTE.Text) Then EG_KLEMMLEISTE.Text = ""

    End Sub
    Private Sub OG1_THERMOSTAT_TextChanged(sender As Object, e As EventArgs) Handles OG1_THERMOSTAT.TextChanged

        If Not IsNumeric(OG1_THERMOSTAT.Text) Then OG1_THERMOSTAT.Text = ""

    End Sub
    Private Sub OG1_KLEMMLEISTE_TextChanged(sender As Object, e As EventArgs) Handles OG1_KLEMMLEISTE.TextChanged

        If Not IsNumeric(OG1_KLEMMLEISTE.Text) Then OG1_KLEMMLEISTE.Text = ""

    End Sub
    Private Sub OG2_THERMOSTAT_TextChanged(sender As Object, e As EventArgs) Handles OG2_THERMOSTAT.TextChanged

        If Not IsNumeric(OG2_THERMOSTAT.Text) Then OG2_THERMOSTAT.Text = ""

    End Sub
    Private Sub OG2_KLEMMLEISTE_TextChanged(sender As Object, e As EventArgs) Handles OG2_KLEMMLEISTE.TextChanged

        If Not IsNumeric(OG2_KLEMMLEISTE.Text) Then OG2_KLEMMLEISTE.Text = ""

    End Sub
    Private Sub DG_THERMOSTAT_TextChanged(sender As Object, e As EventArgs) Handles DG_THERMOSTAT.TextChanged

        If Not IsNumeric(DG_THERMOSTAT.Text) Then DG_THERMOSTAT.Text = ""

    End Sub
    ''' <summary>
    ''' The same IsNumeric rule, applied to DG.
    ''' </summary>
    Private Sub DG_KLEMMLEISTE_TextChanged(sender As Object, e As EventArgs) Handles DG_KLEMMLEISTE.TextChanged

        If Not IsNumeric(DG_KLEMMLEISTE.Text) Then DG_KLEMMLEISTE.Text = ""


    End Sub

    ''' <summary>
    ''' Runs Berechnung for rooms "1" to "12" on each of the five floors, finishing one floor before
    ''' the next in the listed order, always with False as the third argument.
    ''' </summary>
    Private Sub Calc_All()

        Dim ETAGEN() As String = {"KG", "EG", "OG1", "OG2", "DG"}
        Dim n As Integer = 0
        For n = 0 To 4
            Berechnung("1", ETAGEN(n), False)
            Berechnung("2", ETAGEN(n), False)
            Berechnung("3", ETAGEN(n), False)
            Berechnung("4", ETAGEN(n), False)
            Berechnung("5", ETAGEN(n), False)
            Berechnung("6", ETAGEN(n), False)
            Berechnung("7", ETAGEN(n), False)
            Berechnung("8", ETAGEN(n), False)
            Berechnung("9", ETAGEN(n), False)
            Berechnung("10", ETAGEN(n), False)
            Berechnung("11", ETAGEN(n), False)
            Berechnung("12", ETAGEN(n), False)
        Next


    End Sub

    ''' <summary>
    ''' Recounts the floor's thermostat box by adding one for each of the 12 rooms whose _HR box has
    ''' a positive Val. Example: R1_HR "1500", R2_HR "0", R3_HR "" and the rest empty give 1.
    ''' Returns no value.
    ''' </summary>
    Public Function Thermostat(ByVal ETAGE As String)

        Dim ETAGE_THERMOSTAT As String

        Dim RAUM_HEIZLEISTUNG(11) As String
        Dim n As Integer = 0
        ETAGE_THERMOSTAT = ETAGE + "_THERMOSTAT"

        RAUM_HEIZLEISTUNG(0) = ETAGE + "_R1_HR"
        RAUM_HEIZLEISTUNG(1) = ETAGE + "_R2_HR"
        RAUM_HEIZLEISTUNG(2) = ETAGE + "_R3_HR"
        RAUM_HEIZLEISTUNG(3) = ETAGE + "_R4_HR"
        RAUM_HEIZLEISTUNG(4) = ETAGE + "_R5_HR"
        RAUM_HEIZLEISTUNG(5) = ETAGE + "_R6_HR"
        RAUM_HEIZLEISTUNG(6) = ETAGE + "_R7_HR"
        RAUM_HEIZLEISTUNG(7) = ETAGE + "_R8_HR"
        RAUM_HEIZLEISTUNG(8) = ETAGE + "_R9_HR"
        RAUM_HEIZLEISTUNG(9) = ETAGE + "_R10_HR"
        RAUM_HEIZLEISTUNG(10) = ETAGE + "_R11_HR"
        RAUM_HEIZLEISTUNG(11) = ETAGE + "_R12_HR"

        ' Resetting to 0 first keeps a repeated call from adding to the previous count.
        getTextboxByString(ETAGE_THERMOSTAT).Text = 0

        For n = 0 To 11
            If Val(getTextboxByString(RAUM_HEIZLEISTUNG(n)).Text) > 0 Then
                ' CDbl of is_leer's result plus 1 is stored back as text, so the box serves as the
                ' running counter during the loop.
                getTextboxByString(ETAGE_THERMOSTAT).Text = CDbl(is_leer(getTextboxByString(ETAGE_THERMOSTAT).Text)) + 1
            End If
        Next

    End Function

    ''' <summary>
    ''' Thermostat must run before Klemmleiste, which divides the thermostat count that Thermostat
    ''' has just written; the other floors' _QM handlers repeat this pair.
    ''' </summary>
    Private Sub KG_QM_TextChanged(sender As Object, e As EventArgs) Handles KG_QM.TextChanged
        Thermostat("KG")
        Klemmleiste("KG")
    End Sub

    Private Sub EG_QM_TextChanged(sender As Object, e As EventArgs) Handles EG_QM.TextChanged
        Thermostat("EG")
        Klemmleiste("EG")
    End Sub

    Private Sub OG1_QM_TextChanged(sender As Object, e As EventArgs) Handles OG1_QM.TextChanged
        Thermostat("OG1")
        Klemmleiste("OG1")
    End Sub

    Private Sub OG2_QM_TextChanged(sender As Object, e As EventArgs) Handles OG2_QM.TextChanged
        Thermostat("OG2")
        Klemmleiste("OG2")
    End Sub

    Private Sub DG_QM_TextChanged(sender As Object, e As EventArgs) Handles DG_QM.TextChanged
        Thermostat("DG")
        Klemmleiste("DG")
    End Sub

    ''' <summary>
    ''' Writes to the floor's KLEMMLEISTE box the greater of Aufrunden(_HK / 14) and
    ''' Aufrunden(_THERMOSTAT / 6), after first setting the box to 0. Example: 28 circuits and 12
    ''' thermostats pass 2 and 2 to Aufrunden, and the equal branch writes the _HK result. Returns
    ''' no value.
    ''' </summary>
    Public Function Klemmleiste(ByVal ETAGE As String)
        Dim ETAGE_HK As String
        Dim ETAGE_THERMOSTAT As String
        Dim ETAGE_KLEMMLEISTE As String
        Dim ETAGE_HK_erg As String
        ' Both results are held as Strings, so the comparisons below compare text.
        Dim ETAGE_TH_erg As String


        ETAGE_HK = ETAGE + "_HK"
        ETAGE_THERMOSTAT = ETAGE + "_THERMOSTAT"
        ETAGE_KLEMMLEISTE = ETAGE + "_KLEMMLEISTE"

        getTextboxByString(ETAGE_KLEMMLEISTE).Text = 0

        ' is_leer wraps only the _HK text; the thermostat text is read directly and relies on
        ' Thermostat having written a number first.
        ETAGE_HK_erg = Aufrunden(CDbl(is_leer(getTextboxByString(ETAGE_HK).Text)) / 14)
        ETAGE_TH_erg = Aufrunden(getTextboxByString(ETAGE_THERMOSTAT).Text / 6)

        ' Unequal results write the greater one; equal results write the _HK one.
        If ETAGE_HK_erg <> ETAGE_TH_erg Then
            If ETAGE_HK_erg > ETAGE_TH_erg Then
                getTextboxByString(ETAGE_KLEMMLEISTE).Text = ETAGE_HK_erg
            Else
                getTextboxByString(ETAGE_KLEMMLEISTE).Text = ETAGE_TH_erg
            End If
        Else
            getTextboxByString(ETAGE_KLEMMLEISTE).Text = ETAGE_HK_erg
        End If
    End Function

    ''' <summary>
    ''' Uses ClickOnce deployment to ask the server whether an update exists and show the available
    ''' version, current version and download size. On Yes it installs the update while
    ''' FRM_LADEBALKEN is shown.
    ''' </summary>
    Private Sub BTN_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_UPDATE.Click
        Try
            'Get UpdateCheck Info
            If My.Application.Deployment.CheckForUpdate = True Then
                'Get More info for new Update
                Dim nachricht As String = "Neue Version " + My.Application.Deployment.CheckForDetailedUpdate.AvailableVersion.ToString + CChar(vbCr)
                nachricht = nachricht + "Aktuelle Version " + My.Application.Deployment.CurrentVersion.ToString + CChar(vbCr)
                ' The byte count is turned into a string and back into a Double so that Format can
                ' group it; e.g. 1234567 becomes "1,234,567" with a comma group separator.
                Dim val As Double = My.Application.Deployment.CheckForDetailedUpdate.UpdateSizeBytes.ToString
                nachricht = nachricht + "Filesize " + Format(val, "#,##0") + " bytes" + CChar(vbCr)

                Dim Result As MsgBoxResult
                ' The prompt is two translated DIALOG entries placed around the version details,
                ' with parts separated by carriage returns.
                Result = MsgBox(read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='NEW_VERSION_DOWNLOAD_1']", Translationfile, My.Settings.LANGUAGE) & CChar(vbCr) & CChar(vbCr) & nachricht & CChar(vbCr) & read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='NEW_VERSION_DOWNLOAD_2']", Translationfile, My.Settings.LANGUAGE), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                If Result = vbYes Then
                    My.Forms.FRM_LADEBALKEN.Show()
                    ' Update runs synchronously on the UI thread, so the loading form closes only
                    ' after the update ends or an exception jumps to the Catch.
                    My.Application.Deployment.Update()
                    My.Forms.FRM_LADEBALKEN.Close()
                End If

            Else
                ' The box title shows the update host followed by its path.
                MsgBox(read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='VERSION_UPTODATE']", Translationfile, My.Settings.LANGUAGE), MsgBoxStyle.Information, My.Application.Deployment.UpdateLocation.Host.ToString + My.Application.Deployment.UpdateLocation.AbsolutePath.ToString)
            End If

        Catch
            ' Any exception lands here, including calls to My.Application.Deployment when the
            ' application is not network-deployed. The title adds the update location only when
            ' IsNetworkDeployed is true, because reading Deployment otherwise throws again.
            MsgBox(read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='NO_NETWORK']", Translationfile, My.Settings.LANGUAGE), MsgBoxStyle.Critical, "Netzwerkzugriff auf " + If(My.Application.IsNetworkDeployed, My.Application.Deployment.UpdateLocation.Host.ToString + My.Application.Deployment.UpdateLocation.AbsolutePath.ToString, ""))
        End Try
    End Sub

    ''' <summary>
    ''' InputBox returns an empty string on Cancel, and then nothing is stored or inserted.
    ''' </summary>
    Private Sub BTN_BEARBEITER_Click(sender As Object, e As EventArgs) Handles BTN_BEARBEITER.Click
        Dim eingabe As String = InputBox(read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='INPUT_USER']", Translationfile, My.Settings.LANGUAGE), read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='INPUT_USER_LABEL']", Translationfile, My.Settings.LANGUAGE), read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='INPUT_USER_STANDARD']", Translationfile, My.Settings.LANGUAGE))
        If eingabe = "" Then Exit Sub
        ' The name is kept in the settings, and EINGABE_BEARBEITER is set to the string "TRUE",
        ' not a Boolean.
        My.Settings.BEARBEITER = eingabe
        My.Settings.EINGABE_BEARBEITER = "TRUE"
        ' The new name goes to the top of ALL_BEARBEITER and is then shown as its text; a name
        ' entered twice appears twice in the list.
        ALL_BEARBEITER.Items.Insert(0, My.Settings.BEARBEITER)
        ALL_BEARBEITER.Text = My.Settings.BEARBEITER
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' MyBase.Dispose sits in Finally, so the form is torn down even if disposing the
        ' components container throws. components is disposed only on explicit disposal, when
        ' disposing is True.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
