' Prints the material list, shows its preview, translates the form's texts and collects the
' articles for a project. Printing draws one page per PrintPage call, with pageNr choosing the
' page: the project page, then the floor pages, then the material pages read from an XML file. The
' last printed page is the page numbered maxPageNr. GeSum, waehrung, mw_name and Prozent are
' fields set on page 1 that later pages use, and EndPrint resets pageNr for the next run.
' TRANSLATE_FORM walks the control tree against the translation file, and get_article calls
' Transfer_MAT once for each article position, in a fixed order.
Imports System.Xml
Imports System.Xml.XPath
Imports System.IO
Imports System.Math
Imports System.Drawing.Printing


Partial Public Class FRM_Materialaufstellung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Without this reset a second run, such as printing after the preview, would start above
    ''' maxPageNr and fall straight into the material branch.
    ''' </summary>
    Private Sub PrintDocument1_EndPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument1.EndPrint
        pageNr = 1
    End Sub

    ''' <summary>
    ''' Draws one page per call: page 1 holds the project, then one page per floor with an area above
    ''' 0, then the material pages that WriteXML_new wrote, 20 rows each, by their SEITE. With
    ''' chB_preis checked every row gets its price from PRICE.xml, and the last page the totals.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim schrift As New Font("Arial", 9)
        Dim titel As New Font("Arial", 14, FontStyle.Bold)
        Dim x As Single = e.MarginBounds.Left
        Dim y As Single = e.MarginBounds.Top
        ' Row height is the 9 pt line height plus 4 units of spacing. It stays based on this font
        ' even after material pages switch to 8 pt.
        Dim zeile As Single = schrift.GetHeight(e.Graphics) + 4
        ' B is the calculation form, whose controls supply every project, floor and room value
        ' printed here.
        Dim B = FRM_BERECHNUNG
        ' Mono's printer graphics count units in points (1/72 inch), where .NET and the preview
        ' count 1/100 inch, and keep the transform from page to page.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Not PrintDocument1.PrintController.IsPreview Then
            e.Graphics.ResetTransform()
            ' 0.72 is 72/100, so a 100-unit (one inch) margin becomes 72 points. ResetTransform
            ' first keeps the factor from compounding across pages.
            e.Graphics.ScaleTransform(0.72F, 0.72F)
        End If

        ' The floors with an area, in the order createprintpage counts them.
        Dim etagen As New List(Of String)
        For Each etage In New String() {"KG", "EG", "OG1", "OG2", "DG"}
            ' Val gives 0 for empty or non-numeric text, so such floors get no page. For example,
            ' with only EG and DG filled, etagen is {EG, DG}, floors are pages 2 and 3, and
            ' materials begin on page 4.
            If Val(B.getTextboxByString(etage & "_QM").Text) > 0 Then etagen.Add(etage)
        Next

        If pageNr = 1 Then
            ' Page 1 starts a new run, so the running net total is cleared here. The price
            ' settings are read once for the current customer, and their fields carry over to the
            ' material pages.
            GeSum = 0
            waehrung = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/SETTINGS", XML_PRICE, "WAEHRUNG")
            mw_name = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/SETTINGS", XML_PRICE, "MWST_NAME")
            ' Val makes a missing or non-numeric VAT rate 0.
            Prozent = Val(read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/SETTINGS", XML_PRICE, "MWST"))

            'Projektseite: Beschriftung und Inhalt aus dem Projektblatt
            e.Graphics.DrawString(B.Text, titel, Brushes.Black, x, y)
            y += 3 * zeile
            ' Each pair is a caption and its value control. A Nothing value makes the row a
            ' heading only.
            For Each feld In New Control()() {
                    New Control() {B.L_ALL_BAUHERR, Nothing},
                    New Control() {B.L_ALL_NAME, B.ALL_BH_Text}, New Control() {B.L_ALL_BH_STRASSE, B.ALL_BH_STRASSE},
                    New Control() {B.L_ALL_BH_ORT, B.ALL_BH_ORT}, New Control() {B.L_ALL_BH_TEL, B.ALL_BH_TEL},
                    New Control() {B.L_ALL_BH_FAX, B.ALL_BH_FAX}, New Control() {B.L_ALL_BH_MAIL, B.ALL_BH_MAIL},
                    New Control() {B.L_ALL_PROJEKTNUMMER, B.ALL_Projektnummer}, New Control() {B.L_ALL_PROJEKTNAME, B.ALL_PROJEKTNAME},
                    New Control() {B.L_ALL_DATUM, B.ALL_DATUM}, New Control() {B.L_ALL_GROSSHANDEL, B.ALL_Großhandel},
                    New Control() {B.L_ALL_BEARBEITER, B.ALL_BEARBEITER}, New Control() {B.L_INPUT_SYSTEM, B.INPUT_SYSTEM},
                    New Control() {B.L_ALL_KOPFTEXT, B.ALL_KOPFTEXT}}
                e.Graphics.DrawString(feld(0).Text, schrift, Brushes.Black, x, y)
                If feld(1) IsNot Nothing Then
                    ' The value goes into a rectangle 150 units to the right of the caption,
                    ' running to the bottom margin, so long text such as the header text wraps
                    ' inside the margins.
                    e.Graphics.DrawString(feld(1).Text, schrift, Brushes.Black, New RectangleF(x + 150, y, e.MarginBounds.Width - 150, e.MarginBounds.Bottom - y))
                End If
                y += 1.5F * zeile
            Next

        ElseIf pageNr <= 1 + etagen.Count Then
            'Geschossseite: Raumname, Länge x Breite, qm, Verlegeabstand, HK, Rohr
            Dim etage = etagen(pageNr - 2)
            ' Column offsets from the left margin. Index i lines up the header, each room row and
            ' the totals row.
            Dim spalten() As Single = {0, 170, 270, 340, 430, 480}
            e.Graphics.DrawString(B.getTextboxByString(etage & "_NAME").Text, titel, Brushes.Black, x, y)
            y += 3 * zeile
            Dim kopf() As String = {B.Label1.Text, B.Label2.Text, B.Label4.Text, B.Label30.Text, B.Label5.Text, B.Label3.Text}
            For i = 0 To 5
                e.Graphics.DrawString(kopf(i), schrift, Brushes.Black, x + spalten(i), y)
            Next
            y += 1.5F * zeile
            ' Rooms 1 to 12 are tried for each floor. Only rooms with an area above 0 get a row,
            ' and each row advances one line.
            For raum = 1 To 12
                Dim r = etage & "_R" & raum
                If Val(B.getTextboxByString(r & "_QM").Text) > 0 Then
                    Dim werte() As String = {B.getTextboxByString(r).Text, B.getTextboxByString(r & "_L").Text & " x " & B.getTextboxByString(r & "_B").Text,
                                             B.getTextboxByString(r & "_QM").Text, B.getcomboboxByString(r & "_VA").Text, B.getTextboxByString(r & "_HK").Text, B.getTextboxByString(r & "_HR").Text}
                    For i = 0 To 5
                        e.Graphics.DrawString(werte(i), schrift, Brushes.Black, x + spalten(i), y)
                    Next
                    y += zeile
                End If
            Next
            ' After one blank line, the floor totals (area, HK, HR) sit under their columns, 4
            ' units lower.
            y += zeile
            e.Graphics.DrawString(B.Label10.Text, schrift, Brushes.Black, x, y + 4)
            e.Graphics.DrawString(B.getTextboxByString(etage & "_QM").Text, schrift, Brushes.Black, x + spalten(2), y + 4)
            e.Graphics.DrawString(B.getTextboxByString(etage & "_HK").Text, schrift, Brushes.Black, x + spalten(4), y + 4)
            e.Graphics.DrawString(B.getTextboxByString(etage & "_HR").Text, schrift, Brushes.Black, x + spalten(5), y + 4)

        Else
            'Materialseite, aus der Datei, die WriteXML_new eben geschrieben hat
            Dim seite = pageNr - 1 - etagen.Count
            Dim datei As String = XML_PRINT
            ' When the input file exists, its companion file ending in _MAT.fxb is read. Otherwise
            ' the default print file is used.
            If File.Exists(FRM_BERECHNUNG.INPUT_FILENAME.Text) Then datei = FRM_BERECHNUNG.INPUT_FILENAME.Text & "_MAT.fxb"
            ' Nine offsets: seven for the grid columns, plus the Preis and Betrag columns that are
            ' added when prices are shown.
            Dim spalten() As Single = {0, 72, 150, 355, 395, 430, 460, 527, 577}
            schrift = New Font("Arial", 8)
            e.Graphics.DrawString(L_UEBERSCHRIFT.Text, titel, Brushes.Black, x, y)
            y += 3 * zeile
            Dim kopf As New List(Of String)
            For i = 0 To 6
                ' Headers come from the first seven grid columns, so they follow whatever
                ' TRANSLATE_FORM put there.
                kopf.Add(DataGridView1.Columns(i).HeaderText)
            Next
            If chB_preis.Checked Then kopf.AddRange(New String() {"Preis", "Betrag"})
            For i = 0 To kopf.Count - 1
                e.Graphics.DrawString(kopf(i), schrift, Brushes.Black, x + spalten(i), y)
            Next
            y += 1.5F * zeile

            ' Selects in document order the MATERIAL entries whose SEITE text equals this page
            ' number.
            Dim nav As XPathNodeIterator = New XPathDocument(datei).CreateNavigator().Select("/GALRAFEN-MATERIALAUFSTELLUNG/MATERIAL[SEITE='" & seite & "']")
            Do While nav.MoveNext
                Dim MAT = nav.Current.SelectSingleNode("MAT").Value
                Dim MAT_GC = nav.Current.SelectSingleNode("MAT_GC").Value
                Dim werte As New List(Of String) From {MAT, MAT_GC, nav.Current.SelectSingleNode("BEZ").Value, nav.Current.SelectSingleNode("MGE").Value,
                                                       nav.Current.SelectSingleNode("EINHEIT").Value, nav.Current.SelectSingleNode("VPE").Value, nav.Current.SelectSingleNode("MGE_BE").Value}
                If chB_preis.Checked Then
                    ' Purchased articles are priced by their wholesaler number, own ones by MAT.
                    If MAT.ToLower = str_zukauf.ToLower Then
                        Num2 = Val(read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT_GC='" & MAT_GC & "']", XML_PRICE, "PRICE"))
                    Else
                        Num2 = Val(read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT='" & MAT & "']", XML_PRICE, "PRICE"))
                    End If
                    ' The quantity is werte(3), the MGE value. A quantity of 12 at a price of 3.50
                    ' gives 42.00, which is added to GeSum.
                    Num1 = Val(werte(3))
                    Sum = Num1 * Num2
                    GeSum += Sum
                    ' Price and amount are shown with two decimals, but GeSum keeps the unrounded
                    ' products.
                    werte.Add(Format(Num2, "0.00"))
                    werte.Add(Format(Sum, "0.00"))
                End If
                For i = 0 To werte.Count - 1
                    e.Graphics.DrawString(werte(i), schrift, Brushes.Black, x + spalten(i), y)
                Next
                y += zeile
            Loop

            ' Totals appear only on the last page, and only with prices on. GeSum then holds every
            ' row drawn since page 1 cleared it. For example, 1000 net at 19 % gives 190 tax and
            ' 1190 gross.
            If chB_preis.Checked And pageNr = maxPageNr Then
                'Summen: netto, Mehrwertsteuer, brutto
                Mehrwert = GeSum * Prozent / 100
                MeWeSum = GeSum + Mehrwert
                y += zeile
                For Each summe In New String()() {New String() {"Netto", Format(GeSum, "0.00")},
                                                  New String() {Prozent & " % " & mw_name, Format(Mehrwert, "0.00")},
                                                  New String() {"Brutto", Format(MeWeSum, "0.00")}}
                    y += 4
                    e.Graphics.DrawString(summe(0), schrift, Brushes.Black, x + spalten(5), y)
                    ' Amounts are aligned under the Betrag column and followed by the currency
                    ' from the settings.
                    e.Graphics.DrawString(summe(1) & " " & waehrung, schrift, Brushes.Black, x + spalten(8), y)
                    y += zeile
                Next
            End If
        End If

        ' The page counter is drawn just below the bottom margin, 60 units left of the right edge.
        e.Graphics.DrawString(pageNr & " / " & maxPageNr, schrift, Brushes.Black, e.MarginBounds.Right - 60, e.MarginBounds.Bottom + zeile)
        pageNr += 1
        ' Setting HasMorePages from the incremented number ends the run after page maxPageNr.
        e.HasMorePages = pageNr <= maxPageNr
    End Sub

    Private Sub BTN_SEITENANSICHT_Click(sender As Object, e As EventArgs) Handles BTN_SEITENANSICHT.Click
        ' createprintpage runs before either dialog, so the page count and floors that PrintPage
        ' depends on are ready before any page is drawn.
        createprintpage()
        PrintDialog1.AllowSomePages = True
        PrintDialog1.AllowSelection = True

        If PrintDialog1.ShowDialog = DialogResult.OK Then
            ' Mono's PrintDialog leaves its printing controller on the document, and Mono's preview
            ' then keeps it and prints to the printer; the preview in turn leaves its own controller,
            ' which a later print would use. A plain controller before and after keeps them apart.
            PrintDocument1.PrintController = New StandardPrintController()
            ' The preview renders its pages through PrintPage, so its run also ends with EndPrint
            ' resetting pageNr.
            If PrintPreviewDialog1.ShowDialog() = DialogResult.OK Then
                PrintPreviewDialog1.BringToFront()
                PrintPreviewDialog1.Focus()
            End If
            PrintDocument1.PrintController = New StandardPrintController()
        End If
    End Sub

    ''' <summary>
    ''' Prints straight to the printer chosen in the dialog, without a preview.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        PrintDialog1.AllowSomePages = True
        PrintDialog1.AllowSelection = False

        If PrintDialog1.ShowDialog = DialogResult.OK Then PrintDocument1.Print()

    End Sub

    ''' <summary>
    ''' Translates recursively. Labels, tab pages, buttons and text boxes whose names end in VPE
    ''' look up an entry with their name in the MATERIALAUFSTELLUNG section, and the child named
    ''' after the language gives the new text. After that, the nine grid headers and the form title
    ''' are set, while the loading form's progress bar is moved along.
    ''' </summary>
    Private Sub TRANSLATE_FORM(ByVal ctrls As Control.ControlCollection, ByVal language As String)
        Dim newtext As Object

        Dim myXpathDoc As IXPathNavigable = New XPathDocument(Translationfile)

        FRM_LADEBALKEN.ProgressBar1.Value = 20

        Dim doc As XPathDocument = New XPathDocument(Translationfile)

        Dim node As XPathNavigator
        Dim nav2 As XPathNavigator
        nav2 = doc.CreateNavigator()

        Dim ctrl As Control
        Dim iter As XPathNodeIterator

        For Each ctrl In ctrls

            If (TypeOf (ctrl) Is System.Windows.Forms.Label) Then
                iter = nav2.Select("/TRANSLATION/MATERIALAUFSTELLUNG/LABEL[NAME='" + ctrl.Name + "']")
                FRM_LADEBALKEN.ProgressBar1.Value = 50

            ElseIf (TypeOf (ctrl) Is System.Windows.Forms.TabPage) Then
                iter = nav2.Select("/TRANSLATION/MATERIALAUFSTELLUNG/TAB[NAME='" + ctrl.Name + "']")
                FRM_LADEBALKEN.ProgressBar1.Value = 50

            ElseIf (TypeOf (ctrl) Is System.Windows.Forms.Button) Then

                iter = nav2.Select("/TRANSLATION/MATERIALAUFSTELLUNG/BTN[NAME='" + ctrl.Name + "']")
                FRM_LADEBALKEN.ProgressBar1.Value = 50

            ElseIf (TypeOf (ctrl) Is System.Windows.Forms.TextBox) AndAlso ((Mid(ctrl.Name, ctrl.Name.Length - 2, 3)) = "VPE") Then

                iter = nav2.Select("/TRANSLATION/MATERIALAUFSTELLUNG/TEXTBOX[NAME='" + ctrl.Name + "']")
                FRM_LADEBALKEN.ProgressBar1.Value = 50

            Else
                ' Other controls are not looked up, but the jump still reaches the recursion, so
                ' labels and buttons inside panels or tab pages get translated.
                GoTo next_control
            End If

            ' The text starts as the current one, and each match overwrites it. So with no entry
            ' the text stays unchanged, and with several entries the last one wins.
            newtext = ctrl.Text
            While iter.MoveNext()
                node = iter.Current
                newtext = node.SelectSingleNode(If(language, "")).Value
            End While
            FRM_LADEBALKEN.ProgressBar1.Value = 80
            ctrl.Text = newtext

next_control:
            FRM_LADEBALKEN.ProgressBar1.Value = 100
            TRANSLATE_FORM(ctrl.Controls, language)  'recursive


        Next ctrl

        ' Headers for grid columns 0 to 8 come from DGV entries named COL0 to COL8. Columns
        ' without an entry keep their header.
        For a As Object = 0 To 8

            iter = nav2.Select("/TRANSLATION/MATERIALAUFSTELLUNG/DGV[NAME='COL" & a & "']")
            While iter.MoveNext()

                DataGridView1.Columns.Item(a).HeaderText = iter.Current.SelectSingleNode(If(language, "")).Value.ToString

            End While

        Next

        ' The title is looked up with My.Settings.LANGUAGE, not with the language argument.
        Me.Text = CStr(read_xml("/TRANSLATION/MATERIALAUFSTELLUNG/TITLE", Translationfile, My.Settings.LANGUAGE))

    End Sub

    ''' <summary>
    ''' Writes a translation template for the text boxes placed directly on the form (not nested
    ''' ones) whose names end in VPE. Each gets a TEXTBOX entry with its name and its current text
    ''' under DE, EN and FR, and is coloured brown to show it was exported.
    ''' </summary>
    Private Sub ProcessControls()
        Dim sfd As New SaveFileDialog

        sfd.Filter = file_filter
        If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim xmlfilepath As String = sfd.FileName
            Dim xmlw As XmlWriter

            Dim xws As New XmlWriterSettings
            xws.Indent = True
            xmlw = XmlWriter.Create(xmlfilepath, xws)
            xmlw.WriteStartDocument()
            xmlw.WriteStartElement("TRANSLATIONFILE")

            For Each ctrl As Control In Me.Controls


                ' And evaluates both sides. The name test only matters for text boxes.
                If (TypeOf (ctrl) Is System.Windows.Forms.TextBox) And ((Mid(ctrl.Name, ctrl.Name.Length - 2, 3)) = "VPE") Then

                    xmlw.WriteStartElement("TEXTBOX")
                    xmlw.WriteElementString("NAME", ctrl.Name)
                    xmlw.WriteElementString("DE", ctrl.Text)
                    xmlw.WriteElementString("EN", ctrl.Text)
                    xmlw.WriteElementString("FR", ctrl.Text)
                    ctrl.BackColor = Color.Brown
                    xmlw.WriteEndElement()
                End If
            Next
            xmlw.WriteEndElement()
            ' Closing ends the root element's file and flushes it before the done message appears.
            xmlw.Close()
            MsgBox("fertig")

        End If

    End Sub

    Private Sub Button1_Click_2(sender As Object, e As EventArgs)
        ProcessControls()
    End Sub

    Private Function get_article()
        ' All four are late-bound Objects, so the string comparisons below are resolved at run
        ' time.
        Dim projekt, bae, file, system_material As Object

        projekt = My.Settings.KUNDE
        file = FRM_BERECHNUNG.INPUT_FILENAME.Text
        ' The system type from the calculation file decides further down whether the Öko parts are
        ' included.
        system_material = read_xml("/GALRAFEN-BERECHNUNG", file, "SYSTEM")
        ' Each call passes the calculation file, a material group path, an article key, the
        ' customer and a position code. The order of these calls is the order of the articles.
        Transfer_MAT(file, "HR", "HR", projekt, "A.01")
        Transfer_MAT(file, "TACKERNADELN", "TACKERNADELN", projekt, "A.02")
        Transfer_MAT(file, "DÄMMUNG", "DAEMMUNG", projekt, "A.05.1")
        Transfer_MAT(file, "DÄMMUNG", "DAEMMUNG2", projekt, "A.05.2")
        Transfer_MAT(file, "DÄMMUNG", "DAEMMUNG3", projekt, "A.05.3")
        Transfer_MAT(file, "DÄMMUNG", "DAEMMUNG4", projekt, "A.05.4")
        Transfer_MAT(file, "DÄMMUNG", "DAEMMUNG5", projekt, "A.05.5")

        ' The two extra insulation items for the VA125 and VA250 spacings are only added when
        ' those areas are above 0.
        If FRM_BERECHNUNG.QM_VA125 > 0 Then

            Transfer_MAT(file, "DÄMMUNG", "DAEMMUNG6", projekt, "A.05.6")
            Transfer_MAT(file, "DÄMMUNG", "DAEMMUNG7", projekt, "A.05.7")

        End If

        If FRM_BERECHNUNG.QM_VA250 > 0 Then

            Transfer_MAT(file, "DÄMMUNG", "DAEMMUNG8", projekt, "A.05.8")
            Transfer_MAT(file, "DÄMMUNG", "DAEMMUNG9", projekt, "A.05.9")

        End If


        ' The Öko bend and feed items apply only to the Trocken_ÖKO system for the DE_GC customer.
        If system_material = "Trocken_ÖKO" And projekt = "DE_GC" Then
            Transfer_MAT(file, "DÄMMUNG", "OEKOBOGEN", projekt, "A.05.10")
            Transfer_MAT(file, "DÄMMUNG", "OEKOZULEITUNG", projekt, "A.05.11")
        End If

        Transfer_MAT(file, "KLEBEBAND", "KLEBEBAND", projekt, "A.04")
        Transfer_MAT(file, "RUNDPROFIL", "RUNDPROFIL", projekt, "A.05")
        Transfer_MAT(file, "MULTISET", "MULTISET", projekt, "A.06")
        Transfer_MAT(file, "RANDDÄMMSTREIFEN", "RANDDAEMM", projekt, "A.07")
        Transfer_MAT(file, "ESTRICHEMULSION", "ESTRICHEMULSION", projekt, "A.08")
        Transfer_MAT(file, "PESTREIFEN", "FUGENSCHUTZ", projekt, "A.09")
        Transfer_MAT(file, "SCHUTZROHR", "SCHUTZROHR", projekt, "A.10")
        Transfer_MAT(file, "FÜHRUNGSBÖGEN", "BOEGEN", projekt, "A.11")
        Transfer_MAT(file, "VERTEILER/IIer", "VERT_2", projekt, "A.12")
        Transfer_MAT(file, "VERTEILER/IIIer", "VERT_3", projekt, "A.13")
        Transfer_MAT(file, "VERTEILER/IVer", "VERT_4", projekt, "A.14")
        Transfer_MAT(file, "VERTEILER/Ver", "VERT_5", projekt, "A.15")
        Transfer_MAT(file, "VERTEILER/VIer", "VERT_6", projekt, "A.16")
        Transfer_MAT(file, "VERTEILER/VIIer", "VERT_7", projekt, "A.17")
        Transfer_MAT(file, "VERTEILER/VIIIer", "VERT_8", projekt, "A.18")
        Transfer_MAT(file, "VERTEILER/IXer", "VERT_9", projekt, "A.19")
        Transfer_MAT(file, "VERTEILER/Xer", "VERT_10", projekt, "A.20")
        Transfer_MAT(file, "VERTEILER/XIer", "VERT_11", projekt, "A.21")
        Transfer_MAT(file, "VERTEILER/XIIer", "VERT_12", projekt, "A.22")
        Transfer_MAT(file, "VERTEILER/SUM", "KUGELHAHN", projekt, "A.22")
        Transfer_MAT(file, "VERTEILER/SUM", "HIRSCHGEWEIH", projekt, "A.22.1")
        ' Transfer_FIX runs between the distributor items and the actuators.
        Transfer_FIX(file)
        Transfer_MAT(file, "STELLANTRIEBE", "STELLANTRIEB", projekt, "A.23")
        Transfer_MAT(file, "KLEMMVERSCHRAUBUNGEN", "KLEMMVERSCHRAUBUNGEN", projekt, "A.24")
        Transfer_MAT(file, "KLEMMLEISTE", "KLEMMLEISTE", projekt, "A.25")
        Transfer_MAT(file, "THERMOSTAT", "THERMOSTAT", projekt, "A.26")
        Transfer_MAT(file, "VERTEILER/SCHRANK3er", "SCHRANK_3", projekt, "A.27")
        Transfer_MAT(file, "VERTEILER/SCHRANK6er", "SCHRANK_6", projekt, "A.28")
        Transfer_MAT(file, "VERTEILER/SCHRANK9er", "SCHRANK_9", projekt, "A.29")
        Transfer_MAT(file, "VERTEILER/SCHRANK11er", "SCHRANK_11", projekt, "A.30")
        Transfer_MAT(file, "VERTEILER/SCHRANK16er", "SCHRANK_16", projekt, "A.31")

        ' After the transfer, the user is warned when the calculation's system message names the
        ' FLOORTEC grid mat, since only that one grid is taken over.
        If FRM_BERECHNUNG.SYSTEM_MESSAGE = "FLOORTEC Gittermatte" Then

            MessageBox.Show("ACHTUNG: Es wird nur die FLOORTEC Gittermatte - Raster 100x100 mm angezogen. Änderungen bitte manuell")

        End If

    End Function

End Class
