' Keeps the calculation form's fields consistent as the user types, loads its startup state, and
' saves the calculation when a quote is requested. Rows 8 to 12 of the DG floor recompute the
' floor total through Rohrsumme and a per-circuit value for their row. The KG and EG handlers
' derive staple, bend, actuator and fitting counts from the floor totals and circuit counts. Load
' stops early unless the serial flag is set; otherwise it applies customer branding, translation,
' autocomplete lists and system names from the price XML. Because writing a total box such as
' KG_HR raises that box's own handler, values flow on from one handler to the next.
Imports MiveLix.Public_function

Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text that passes IsNumeric first refreshes the DG total, then writes HR divided by HK into
    ''' HKL. For example, HR 90 and HK 3 give 30. If HK is "R" or zero, HKL keeps its previous
    ''' value. Non-numeric text is blanked and the total is still refreshed. Rows 9 to 12 below
    ''' follow the same steps with their own controls.
    ''' </summary>
    Private Sub DG_R8_HR_TextChanged(sender As Object, e As System.EventArgs) Handles DG_R8_HR.TextChanged
        If IsNumeric(DG_R8_HR.Text) Then
            Dim hk As String = StrConv(DG_R8_HK.Text, VbStrConv.Uppercase)
            DG_HR.Text = Rohrsumme("DG")
            ' AndAlso short-circuits, so CDbl never sees an HK of "r" or "R" (it is upper-cased
            ' first). The nonzero test comes before the division.
            If hk <> "R" AndAlso CDbl(Is_leer(DG_R8_HK.Text)) <> 0 Then
                DG_R8_HKL.Text = Is_leer(DG_R8_HR.Text) / Is_leer(DG_R8_HK.Text)
            End If
        Else : DG_R8_HR.Text = ""
            ' Runs after the row is blanked, so Rohrsumme reads the emptied field.
            DG_HR.Text = Rohrsumme("DG")
        End If
    End Sub

    ''' <summary>
    ''' Same steps as row 8, using the DG_R9 controls.
    ''' </summary>
    Private Sub DG_R9_HR_TextChanged(sender As Object, e As System.EventArgs) Handles DG_R9_HR.TextChanged
        If IsNumeric(DG_R9_HR.Text) Then
            Dim hk As String = StrConv(DG_R9_HK.Text, VbStrConv.Uppercase)
            DG_HR.Text = Rohrsumme("DG")
            If hk <> "R" AndAlso CDbl(Is_leer(DG_R9_HK.Text)) <> 0 Then
                DG_R9_HKL.Text = Is_leer(DG_R9_HR.Text) / Is_leer(DG_R9_HK.Text)
            End If
        Else : DG_R9_HR.Text = ""
            DG_HR.Text = Rohrsumme("DG")
        End If
    End Sub

    ''' <summary>
    ''' Same steps as row 8, using the DG_R10 controls.
    ''' </summary>
    Private Sub DG_R10_HR_TextChanged(sender As Object, e As System.EventArgs) Handles DG_R10_HR.TextChanged
        If IsNumeric(DG_R10_HR.Text) Then
            Dim hk As String = StrConv(DG_R10_HK.Text, VbStrConv.Uppercase)
            DG_HR.Text = Rohrsumme("DG")
            If hk <> "R" AndAlso CDbl(Is_leer(DG_R10_HK.Text)) <> 0 Then
                DG_R10_HKL.Text = Is_leer(DG_R10_HR.Text) / Is_leer(DG_R10_HK.Text)
            End If
        Else : DG_R10_HR.Text = ""
            DG_HR.Text = Rohrsumme("DG")
        End If
    End Sub

    ''' <summary>
    ''' Same steps as row 8, using the DG_R11 controls.
    ''' </summary>
    Private Sub DG_R11_HR_TextChanged(sender As Object, e As System.EventArgs) Handles DG_R11_HR.TextChanged
        If IsNumeric(DG_R11_HR.Text) Then
            Dim hk As String = StrConv(DG_R11_HK.Text, VbStrConv.Uppercase)
            DG_HR.Text = Rohrsumme("DG")
            If hk <> "R" AndAlso CDbl(Is_leer(DG_R11_HK.Text)) <> 0 Then
                DG_R11_HKL.Text = Is_leer(DG_R11_HR.Text) / Is_leer(DG_R11_HK.Text)
            End If
        Else : DG_R11_HR.Text = ""
            DG_HR.Text = Rohrsumme("DG")
        End If
    End Sub

    ''' <summary>
    ''' Same steps as row 8, using the DG_R12 controls.
    ''' </summary>
    Private Sub DG_R12_HR_TextChanged(sender As Object, e As System.EventArgs) Handles DG_R12_HR.TextChanged
        If IsNumeric(DG_R12_HR.Text) Then
            Dim hk As String = StrConv(DG_R12_HK.Text, VbStrConv.Uppercase)
            DG_HR.Text = Rohrsumme("DG")
            If hk <> "R" AndAlso CDbl(Is_leer(DG_R12_HK.Text)) <> 0 Then
                DG_R12_HKL.Text = Is_leer(DG_R12_HR.Text) / Is_leer(DG_R12_HK.Text)
            End If
        Else : DG_R12_HR.Text = ""
            DG_HR.Text = Rohrsumme("DG")
        End If
    End Sub

    Private Sub FRM_BERECHNUNG_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Any serial setting other than exactly "TRUE" shows only the language chooser and
        ' disables the quote button. It then returns before branding, translation, autocomplete or
        ' system names are set up.
        If My.Settings.SERIALOK <> "TRUE" Then
            FRM_LANG_CHOOSER.Show()
            FRM_LANG_CHOOSER.BringToFront()
            BTN_ANGEBOT.Enabled = False
            Exit Sub
        Else

            'LOGO JE NACH KUNDE AUSTAUSCHEN
            Try
                ' Logo, lettering and window icon are picked by comparing the lower-cased customer
                ' key. A key matching none of these keeps the designer images. The empty Catch
                ' lets loading continue if any comparison or resource assignment throws, for
                ' example when the setting is Nothing.
                If My.Settings.KUNDE.ToLower = "de_pum" Then PB_LOGO.Image = My.Resources.RALDATEC

                If My.Settings.KUNDE.ToLower = "de_pum" Then PictureBox1.Image = My.Resources.SCHRIFTZUG_3D_HOCH_2

                If My.Settings.KUNDE.ToLower = "de_gc" Then PictureBox1.Image = My.Resources.cosmo_logo_hoch
                If My.Settings.KUNDE.ToLower = "cz_gc" Then PictureBox1.Image = My.Resources.cosmo_logo_hoch

                If My.Settings.KUNDE.ToLower = "de_pum" Then Me.Icon = My.Resources.Fireball


                If My.Settings.KUNDE.ToLower = "de_gc" Then Me.Icon = My.Resources.cosmo
                If My.Settings.KUNDE.ToLower = "cz_gc" Then Me.Icon = My.Resources.cosmo
            Catch ex As Exception
            End Try

            ' On first start the chooser opens and TRANSLATE_FORM is not called. On later starts
            ' the controls are translated into the stored language.
            If My.Settings.FIRSTSTART = "TRUE" Then
                FRM_LANG_CHOOSER.Show()
                FRM_LANG_CHOOSER.BringToFront()
            Else
                TRANSLATE_FORM(Me.Controls, My.Settings.LANGUAGE)
            End If

            ' The title gets a space and the check_version result appended to whatever caption the
            ' form has at this point.
            Me.Text = Me.Text + " " + check_version()
            ALL_DATUM.Text = Date.Now
            ' The floor name fields copy the tab captions after the TRANSLATE_FORM call. They
            ' therefore take whatever captions that call left on the tabs.
            KG_NAME.Text = TAB_KG.Text
            EG_NAME.Text = TAB_EG.Text
            OG1_NAME.Text = TAB_OG1.Text
            OG2_NAME.Text = TAB_OG2.Text
            DG_NAME.Text = TAB_DG.Text


            'TEXTBOXEN AUTOCOMPLETE
            Dim autoComplist As New AutoCompleteStringCollection()
            ' The room-name list is built and attached to KG_R1 only when the language is "CZ".
            ' For other languages, KG_R1 keeps the source it already had.
            If My.Settings.LANGUAGE = "CZ" Then
                autoComplist.AddRange(New String() {"Koupelna", "Dětský pokoj", "Šatna", "Obývací pokoj", "Kuchyně", "Kancelář", "Jídelna", "Ložnice", "Toaleta", "Technická místnost", "Chodba", "Dítě 1", "Dítě 2", "Dítě 3"})
                With KG_R1
                    .AutoCompleteCustomSource = autoComplist
                    .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                    .AutoCompleteSource = AutoCompleteSource.CustomSource
                End With
            End If

            ' Rows 2 to 12 of each floor share the collection object of that floor's row 1. Only
            ' KG_R1 received the list above, so the EG, OG1, OG2 and DG rows copy whatever their
            ' own row 1 already holds.
            KG_R2.AutoCompleteCustomSource = KG_R1.AutoCompleteCustomSource
            KG_R3.AutoCompleteCustomSource = KG_R1.AutoCompleteCustomSource
            KG_R4.AutoCompleteCustomSource = KG_R1.AutoCompleteCustomSource
            KG_R5.AutoCompleteCustomSource = KG_R1.AutoCompleteCustomSource
            KG_R6.AutoCompleteCustomSource = KG_R1.AutoCompleteCustomSource
            KG_R7.AutoCompleteCustomSource = KG_R1.AutoCompleteCustomSource
            KG_R8.AutoCompleteCustomSource = KG_R1.AutoCompleteCustomSource
            KG_R9.AutoCompleteCustomSource = KG_R1.AutoCompleteCustomSource
            KG_R10.AutoCompleteCustomSource = KG_R1.AutoCompleteCustomSource
            KG_R11.AutoCompleteCustomSource = KG_R1.AutoCompleteCustomSource
            KG_R12.AutoCompleteCustomSource = KG_R1.AutoCompleteCustomSource

            EG_R2.AutoCompleteCustomSource = EG_R1.AutoCompleteCustomSource
            EG_R3.AutoCompleteCustomSource = EG_R1.AutoCompleteCustomSource
            EG_R4.AutoCompleteCustomSource = EG_R1.AutoCompleteCustomSource
            EG_R5.AutoCompleteCustomSource = EG_R1.AutoCompleteCustomSource
            EG_R6.AutoCompleteCustomSource = EG_R1.AutoCompleteCustomSource
            EG_R7.AutoCompleteCustomSource = EG_R1.AutoCompleteCustomSource
            EG_R8.AutoCompleteCustomSource = EG_R1.AutoCompleteCustomSource
            EG_R9.AutoCompleteCustomSource = EG_R1.AutoCompleteCustomSource
            EG_R10.AutoCompleteCustomSource = EG_R1.AutoCompleteCustomSource
            EG_R11.AutoCompleteCustomSource = EG_R1.AutoCompleteCustomSource
            EG_R12.AutoCompleteCustomSource = EG_R1.AutoCompleteCustomSource

            OG1_R2.AutoCompleteCustomSource = OG1_R1.AutoCompleteCustomSource
            OG1_R3.AutoCompleteCustomSource = OG1_R1.AutoCompleteCustomSource
            OG1_R4.AutoCompleteCustomSource = OG1_R1.AutoCompleteCustomSource
            OG1_R5.AutoCompleteCustomSource = OG1_R1.AutoCompleteCustomSource
            OG1_R6.AutoCompleteCustomSource = OG1_R1.AutoCompleteCustomSource
            OG1_R7.AutoCompleteCustomSource = OG1_R1.AutoCompleteCustomSource
            OG1_R8.AutoCompleteCustomSource = OG1_R1.AutoCompleteCustomSource
            OG1_R9.AutoCompleteCustomSource = OG1_R1.AutoCompleteCustomSource
            OG1_R10.AutoCompleteCustomSource = OG1_R1.AutoCompleteCustomSource
            OG1_R11.AutoCompleteCustomSource = OG1_R1.AutoCompleteCustomSource
            OG1_R12.AutoCompleteCustomSource = OG1_R1.AutoCompleteCustomSource

            OG2_R2.AutoCompleteCustomSource = OG2_R1.AutoCompleteCustomSource
            OG2_R3.AutoCompleteCustomSource = OG2_R1.AutoCompleteCustomSource
            OG2_R4.AutoCompleteCustomSource = OG2_R1.AutoCompleteCustomSource
            OG2_R5.AutoCompleteCustomSource = OG2_R1.AutoCompleteCustomSource
            OG2_R6.AutoCompleteCustomSource = OG2_R1.AutoCompleteCustomSource
            OG2_R7.AutoCompleteCustomSource = OG2_R1.AutoCompleteCustomSource
            OG2_R8.AutoCompleteCustomSource = OG2_R1.AutoCompleteCustomSource
            OG2_R9.AutoCompleteCustomSource = OG2_R1.AutoCompleteCustomSource
            OG2_R10.AutoCompleteCustomSource = OG2_R1.AutoCompleteCustomSource
            OG2_R11.AutoCompleteCustomSource = OG2_R1.AutoCompleteCustomSource
            OG2_R12.AutoCompleteCustomSource = OG2_R1.AutoCompleteCustomSource

            DG_R2.AutoCompleteCustomSource = DG_R1.AutoCompleteCustomSource
            DG_R3.AutoCompleteCustomSource = DG_R1.AutoCompleteCustomSource
            DG_R4.AutoCompleteCustomSource = DG_R1.AutoCompleteCustomSource
            DG_R5.AutoCompleteCustomSource = DG_R1.AutoCompleteCustomSource
            DG_R6.AutoCompleteCustomSource = DG_R1.AutoCompleteCustomSource
            DG_R7.AutoCompleteCustomSource = DG_R1.AutoCompleteCustomSource
            DG_R8.AutoCompleteCustomSource = DG_R1.AutoCompleteCustomSource
            DG_R9.AutoCompleteCustomSource = DG_R1.AutoCompleteCustomSource
            DG_R10.AutoCompleteCustomSource = DG_R1.AutoCompleteCustomSource
            DG_R11.AutoCompleteCustomSource = DG_R1.AutoCompleteCustomSource
            DG_R12.AutoCompleteCustomSource = DG_R1.AutoCompleteCustomSource


            'BEARBEITER EINFÜGEN
            ALL_BEARBEITER.Items.Insert(0, My.Settings.BEARBEITER)
            ' The saved editor name is inserted at index 0 and also shown as the current text.
            ALL_BEARBEITER.Text = My.Settings.BEARBEITER

            'SYSTEMNAMEN LADEN
            Dim xpath As New XPath.XPathDocument(XML_PRICE)
            Dim xnav As XPath.XPathNavigator = xpath.CreateNavigator
            ' The query path includes the raw customer key, so its case must match the element
            ' name in the price XML. Each SYSTEM node adds the text of its NML child, in document
            ' order. A key with no matching node leaves the list unchanged.
            Dim iter As XPath.XPathNodeIterator = xnav.Select("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/SYSTEM")
            Do While iter.MoveNext
                INPUT_SYSTEM.Items.Add(iter.Current.SelectSingleNode("NML").Value)
            Loop


        End If
    End Sub

    Private Sub BTN_ANGEBOT_Click(sender As System.Object, e As System.EventArgs) Handles BTN_ANGEBOT.Click


        ' With no file name, a translated error dialog is shown, save_calc is called with "0", and
        ' the loading bar and summary are not opened.
        If INPUT_FILENAME.Text = "" Then
            MsgBox(read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='SAVEDIALOG']", Translationfile, My.Settings.LANGUAGE), MsgBoxStyle.Critical, read_xml("/TRANSLATION/BERECHNUNG/DIALOG[NAME='SAVEDIALOG_TITLE']", Translationfile, My.Settings.LANGUAGE))
            save_calc("0")
            Exit Sub
        Else
            ' The calculation is saved before the loading bar and the summary are shown; the
            ' summary opens the material list as its Load ends.
            save_calc(INPUT_FILENAME.Text)
            FRM_LADEBALKEN.Show()
            FRM_Zusammenfassung.Show()
        End If

    End Sub

    Private Sub KG_HR_TextChanged(sender As System.Object, e As System.EventArgs) Handles KG_HR.TextChanged
        ' Only when systemmatch returns "Tacker": staples are three per unit of the KG total,
        ' passed through Aufrunden. For example, 12.5 becomes 37.5 before Aufrunden. VB converts
        ' the text to a number implicitly for the multiplication.
        If systemmatch() = "Tacker" Then KG_TACKERNADELN.Text = Aufrunden(KG_HR.Text * 3)
    End Sub

    Private Sub EG_HR_TextChanged(sender As System.Object, e As System.EventArgs) Handles EG_HR.TextChanged
        ' Same rule for the EG floor: three staples per unit of EG_HR, passed through Aufrunden.
        If systemmatch() = "Tacker" Then EG_TACKERNADELN.Text = Aufrunden(EG_HR.Text * 3)

    End Sub

    Private Sub KG_HK_TextChanged(sender As System.Object, e As System.EventArgs) Handles KG_HK.TextChanged
        ' Two guide bends per circuit; for example, 4 circuits give 8.
        KG_FÜHRUNGSBÖGEN.Text = Is_leer(KG_HK.Text) * 2

        'Massen automatisch zurücksetzen
        KG_2er.Text = ""
        KG_3er.Text = ""
        KG_4er.Text = ""
        KG_5er.Text = ""
        KG_6er.Text = ""
        KG_7er.Text = ""
        KG_8er.Text = ""
        KG_9er.Text = ""
        KG_10er.Text = ""
        KG_11er.Text = ""
        KG_12er.Text = ""
        ' The 2er to 12er fields are all blank before Verteiler is called with the floor code and
        ' the circuit count.
        Verteiler("KG", Is_leer(KG_HK.Text))

        ' Actuators take the circuit text unchanged. Clamp fittings are two per circuit, with
        ' Is_leer applied to the text first.
        KG_STELLANTRIEBE.Text = KG_HK.Text
        KG_Klemmverschraubungen.Text = Is_leer(KG_HK.Text) * 2

    End Sub

    Private Sub EG_HK_TextChanged(sender As System.Object, e As System.EventArgs) Handles EG_HK.TextChanged
        EG_FÜHRUNGSBÖGEN.Text = Is_leer(EG_HK.Text) * 2
        ' Writing back the Is_leer result means the later lines read the converted text. If the
        ' value differs from what was typed, this assignment raises EG_HK_TextChanged again before
        ' the rest of this call runs.
        EG_HK.Text = Is_leer(EG_HK.Text)

        'Massen automatisch zurücksetzen
        EG_2er.Text = ""
        EG_3er.Text = ""
        EG_4er.Text = ""
        EG_5er.Text = ""
        EG_6er.Text = ""
        EG_7er.Text = ""
        EG_8er.Text = ""
        EG_9er.Text = ""
        EG_10er.Text = ""
        EG_11er.Text = ""
        EG_12er.Text = ""
        ' Unlike KG, the text already rewritten by Is_leer is passed here, not a fresh Is_leer
        ' call.
        Verteiler("EG", EG_HK.Text)

        EG_STELLANTRIEBE.Text = EG_HK.Text
        ' Relies on VB's implicit string-to-number conversion of the rewritten circuit text; for
        ' example, 5 circuits give 10 fittings.
        EG_Klemmverschraubungen.Text = EG_HK.Text * 2


    End Sub

End Class
