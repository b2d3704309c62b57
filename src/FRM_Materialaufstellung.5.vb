' Keeps the material list grid filled in and turns it into a print file. When a material number
' (column 0) or GC code (column 1) is validated, the handler looks up description, unit and VPE in
' XML_PRICE through read_xml. It also recalculates column 6 from quantity and VPE. For printing,
' BTN_DRUCK calls createprintpage, which runs WriteXML_new to write the grid rows with page
' numbers and then adds Site_Count to maxPageNr. load_printfile reads that same "_MAT.fxb" file
' back into the grid in the column order WriteXML_new wrote.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Xml
Imports System.Xml.XPath


Partial Public Class FRM_Materialaufstellung
    Inherits System.Windows.Forms.Form

    '////////////GENERAL VAR ENDE

    Private Sub dataGridView1_CellChange(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
        '----------------------------------------------------
        ' CellValidated
        '----------------------------------------------------

        ' Mono raises CellValidated while the edited cell still holds its value from before the
        ' edit, and stores the edited value (in the new row, makes it a real row) only afterwards:
        ' run again once it has.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso DataGridView1.IsCurrentCellInEditMode AndAlso DataGridView1.CurrentCellAddress = New Point(e.ColumnIndex, e.RowIndex) Then
            ' Queues the same handler to run after the current message, and Exit Sub stops it from
            ' working on the pre-edit value this time.
            BeginInvoke(New Action(Sub() dataGridView1_CellChange(sender, e)))
            Exit Sub
        End If

        ' Marks the validated cell green before the empty check, so empty cells get the colour
        ' too.
        DataGridView1.Item(e.ColumnIndex, e.RowIndex).Style.SelectionBackColor = Color.Green

        ' An empty cell ends the handler: no lookup and no recalculation of column 6.
        If DataGridView1.Item(e.ColumnIndex, e.RowIndex).Value = Nothing Then Exit Sub

        ' Column 0 is the material number; looking it up fills columns 1, 2, 4 and 5 but leaves
        ' the quantity in column 3 untouched.
        If e.ColumnIndex = 0 Then

            'Wenn MAT = T, dann Textbox
            If DataGridView1.Item(0, e.RowIndex).Value.ToString.ToLower = "t" Then Exit Sub


            If My.Settings.DEBUGGER = "TRUE" Then MsgBox("MAT Changed" & My.Settings.KUNDE)

            Dim str_mat = DataGridView1.Item(e.ColumnIndex, e.RowIndex).Value.ToString


            ' Values equal to str_zukauf, ignoring case, are not looked up, so whatever the user
            ' typed in the other columns stays.
            If str_mat.ToString.ToLower = str_zukauf.ToLower Then Exit Sub

            'Werte in MAT_GC Feld setzen


            DataGridView1.Item(1, e.RowIndex).Value = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT='" & str_mat & "']", XML_PRICE, "MAT_GC")
            ' Each field is read with its own read_xml call on the same XPath, matching MATERIAL
            ' by MAT under the node named by My.Settings.KUNDE.
            DataGridView1.Item(2, e.RowIndex).Value = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT='" & str_mat & "']", XML_PRICE, "BEZ")
            DataGridView1.Item(4, e.RowIndex).Value = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT='" & str_mat & "']", XML_PRICE, "EINHEIT")
            DataGridView1.Item(5, e.RowIndex).Value = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT='" & str_mat & "']", XML_PRICE, "VPE")

        End If

        ' Column 1 is the reverse path: the GC code selects the MATERIAL node and writes MAT back
        ' into column 0. Column 0 may still be empty here, hence the IsNot Nothing check before
        ' the "t" test.
        If e.ColumnIndex = 1 Then

            'Wenn MAT = t, dann Textbox
            If DataGridView1.Item(0, e.RowIndex).Value IsNot Nothing AndAlso DataGridView1.Item(0, e.RowIndex).Value.ToString.ToLower = "t" Then Exit Sub

            If My.Settings.DEBUGGER = "TRUE" Then MsgBox("MAT Changed" & My.Settings.KUNDE)

            Dim str_mat_gc = DataGridView1.Item(e.ColumnIndex, e.RowIndex).Value.ToString

            'Werte in MAT_GC Feld setzen
            DataGridView1.Item(0, e.RowIndex).Value = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT_GC='" & str_mat_gc & "']", XML_PRICE, "MAT")
            DataGridView1.Item(2, e.RowIndex).Value = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT_GC='" & str_mat_gc & "']", XML_PRICE, "BEZ")
            DataGridView1.Item(4, e.RowIndex).Value = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT_GC='" & str_mat_gc & "']", XML_PRICE, "EINHEIT")
            DataGridView1.Item(5, e.RowIndex).Value = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT_GC='" & str_mat_gc & "']", XML_PRICE, "VPE")

        End If

        ' Columns 3 and 5 both feed column 6 = quantity / VPE passed through Aufrunden, e.g. 25 /
        ' 10 gives 2.5 before Aufrunden.
        If e.ColumnIndex = 3 Then

            Try

                ' Val turns a non-numeric VPE into 0 on this path; any exception, such as a
                ' non-numeric quantity, sets column 6 to 0.
                DataGridView1.Item(6, e.RowIndex).Value = Aufrunden(DataGridView1.Item(3, e.RowIndex).Value / Val(DataGridView1.Item(5, e.RowIndex).Value))

            Catch

                DataGridView1.Item(6, e.RowIndex).Value = 0

            End Try

        ElseIf e.ColumnIndex = 5 Then

            Try

                ' Here VPE is divided without Val, so a VPE that cannot be converted throws and
                ' column 6 becomes 0.
                DataGridView1.Item(6, e.RowIndex).Value = Aufrunden(DataGridView1.Item(3, e.RowIndex).Value / DataGridView1.Item(5, e.RowIndex).Value)

            Catch

                DataGridView1.Item(6, e.RowIndex).Value = 0

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Pagination: row_index counts rows on the current page and row_cnt the grid row. Site_Count
    ''' ends as the number of pages written, which createprintpage reads.
    ''' </summary>
    Private Function WriteXML_new()

        'Kopfdaten in XML Schreiben
        Dim SV As New SaveFileDialog

        Dim XML As XmlWriter
        Dim row_index As Integer = 0
        ' With row_max = 19 a page holds 20 rows (row_index 0 to 19) before SEITE increments.
        Dim row_max As Integer = 19 'Oberhalb ....
        Dim row_cnt As Integer = 0

        Dim page_first As Integer = 1
        ' Site_Count is shared with createprintpage and reset here so every run counts pages from
        ' scratch.
        Site_Count = 0

        SV.Filter = file_filter

        Dim XML_PRINT_WRITE As String


        ' With an existing input file, the print file sits next to it as "<input>_MAT.fxb", the
        ' path load_printfile reads; otherwise XML_PRINT is used.
        If File.Exists(FRM_BERECHNUNG.INPUT_FILENAME.Text) Then
            XML_PRINT_WRITE = FRM_BERECHNUNG.INPUT_FILENAME.Text & "_MAT.fxb"
        Else
            XML_PRINT_WRITE = XML_PRINT & ""


        End If

        If My.Settings.DEBUGGER = "TRUE" Then MsgBox("Datei für Ausdruck = " & XML_PRINT_WRITE)

        Dim settings As New XmlWriterSettings
        settings.Indent = True

        ' XmlWriter.Create replaces any existing file at this path.
        XML = XmlWriter.Create(XML_PRINT_WRITE, settings)

        XML.WriteStartDocument()

        XML.WriteStartElement("GALRAFEN-MATERIALAUFSTELLUNG")

        XML.WriteElementString("REPORTDATE", XmlConvert.ToString(Now(), "yyyy-MM-dd"))
        XML.WriteElementString("VERSION", XmlConvert.ToInt16(2))

        ' Always true after the reset above, so numbering starts at page 1.
        If Site_Count = 0 Then Site_Count += 1

        'f/19+1

        Dim y1 As Integer = Aufrunden(DataGridView1.Rows.Count - 1 / row_max)

        While row_cnt <= DataGridView1.Rows.Count - 1

            ' The last grid row is the new-row placeholder, so it never reaches the file.
            If row_cnt = DataGridView1.Rows.Count - 1 Then Exit While 'Letzten Datensatz nicht ausgeben.

            XML.WriteStartElement("MATERIAL")
            XML.WriteElementString("MAT", DataGridView1.Item(0, row_cnt).Value)
            XML.WriteElementString("MAT_GC", DataGridView1.Item(1, row_cnt).Value)
            XML.WriteElementString("SEITE", Site_Count)
            XML.WriteElementString("BEZ", DataGridView1.Item(2, row_cnt).Value)
            XML.WriteElementString("EINHEIT", DataGridView1.Item(4, row_cnt).Value)
            ' An empty quantity is written as 0 rather than an empty element; MGE_BE below is
            ' handled the same way.
            If DataGridView1.Item(3, row_cnt).Value = Nothing Then
                XML.WriteElementString("MGE", 0)
            Else
                XML.WriteElementString("MGE", DataGridView1.Item(3, row_cnt).Value)

            End If

            XML.WriteElementString("VPE", DataGridView1.Item(5, row_cnt).Value)

            If DataGridView1.Item(6, row_cnt).Value = Nothing Then
                XML.WriteElementString("MGE_BE", 0)
            Else
                XML.WriteElementString("MGE_BE", DataGridView1.Item(6, row_cnt).Value)
            End If

            XML.WriteElementString("SORTER", DataGridView1.Item(7, row_cnt).Value)

            XML.WriteElementString("TYP", DataGridView1.Item(8, row_cnt).Value)


            XML.WriteEndElement()


            ' The page only advances if more real rows follow (last real row is Rows.Count - 2).
            ' Example: 45 rows give pages 1 to 3 with 20, 20 and 5 rows; exactly 20 rows stay on
            ' one page.
            If row_index = row_max AndAlso row_cnt < DataGridView1.Rows.Count - 2 Then
                row_index = 0
                row_cnt += 1 'Damit die Zeile nicht doppelt dargestellt wird...
                page_first += 1
                Site_Count += 1
            Else
                row_cnt += 1
                row_index += 1
            End If


        End While
        XML.WriteEndDocument()
        ' Close flushes the indented XML to disk before createprintpage goes on.
        XML.Close()

    End Function


    ''' <summary>
    ''' Rows are appended to whatever the grid already holds. nurmanuelle = 1 loads only MATERIAL
    ''' nodes whose TYP is not 'auto'; any other value loads all.
    ''' </summary>
    Public Function load_printfile(ByVal nurmanuelle)

        Dim xPath_PRINT As New XPathDocument(FRM_BERECHNUNG.INPUT_FILENAME.Text & "_MAT.fxb")
        Dim myXPathNvgtr_PRINT As XPathNavigator = xPath_PRINT.CreateNavigator
        Dim myNodeIterator_PRINT As XPathNodeIterator = myXPathNvgtr_PRINT.Select("/GALRAFEN-MATERIALAUFSTELLUNG/MATERIAL")


        If nurmanuelle = 1 Then

            myNodeIterator_PRINT = myXPathNvgtr_PRINT.Select("/GALRAFEN-MATERIALAUFSTELLUNG/MATERIAL[not(TYP='auto')]")

        Else


            myNodeIterator_PRINT = myXPathNvgtr_PRINT.Select("/GALRAFEN-MATERIALAUFSTELLUNG/MATERIAL")

        End If


        While myNodeIterator_PRINT.MoveNext

            'Durchlauf der Variablen Positionen

            Dim tmp_xml_MAT As String = myNodeIterator_PRINT.Current.SelectSingleNode("MAT").ToString
            Dim tmp_xml_MAT_GC As String = myNodeIterator_PRINT.Current.SelectSingleNode("MAT_GC").ToString
            Dim tmp_xml_BEZ As String = myNodeIterator_PRINT.Current.SelectSingleNode("BEZ").ToString
            Dim tmp_xml_MGE As String = myNodeIterator_PRINT.Current.SelectSingleNode("MGE").ToString
            Dim tmp_xml_EINHEIT As String = myNodeIterator_PRINT.Current.SelectSingleNode("EINHEIT").ToString
            Dim tmp_xml_VPE As String = myNodeIterator_PRINT.Current.SelectSingleNode("VPE").ToString
            Dim tmp_xml_MGE_BE As String = myNodeIterator_PRINT.Current.SelectSingleNode("MGE_BE").ToString
            Dim tmp_xml_SORTER
            Try
                tmp_xml_SORTER = myNodeIterator_PRINT.Current.SelectSingleNode("SORTER").ToString
            Catch ex As Exception
                ' countr is created inside the Catch, so every row missing SORTER gets 1.
                Dim countr As Integer = 1
                tmp_xml_SORTER = countr
                countr += 1
            End Try

            Dim tmp_xml_TYP
            Try
                tmp_xml_TYP = myNodeIterator_PRINT.Current.SelectSingleNode("TYP").ToString
            Catch ex As Exception
                ' A missing TYP becomes a single space.
                tmp_xml_TYP = " "
            End Try

            ' Array order matches grid columns 0 to 8 (MGE is column 3, EINHEIT column 4); SEITE
            ' from the file is not loaded.
            Me.DataGridView1.Rows.Add(New Object() {tmp_xml_MAT, tmp_xml_MAT_GC, tmp_xml_BEZ, tmp_xml_MGE, tmp_xml_EINHEIT, tmp_xml_VPE, tmp_xml_MGE_BE, tmp_xml_SORTER, tmp_xml_TYP})

        End While

    End Function

    Private Sub dataGridView1_dblclick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        '----------------------------------------------------
        ' CellDoubleClicl
        '----------------------------------------------------

        If e.RowIndex <> -1 Then

            ' Only an empty cell opens Materialsuche; the RowIndex check above skips header
            ' double-clicks.
            If DataGridView1.Item(e.ColumnIndex, e.RowIndex).Value = Nothing Then

                Materialsuche.Show()


            End If

        End If

    End Sub

    Private Sub BTN_DRUCK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_DRUCK.Click
        ' The print file and page count are built first, even if the dialog is then cancelled;
        ' Print runs only on OK.
        createprintpage()

        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If

    End Sub

    Private Function createprintpage()


        WriteXML_new()

        ' maxPageNr = 1 plus one per floor area above 0 plus Site_Count. Example: KG and EG
        ' filled, 45 rows → 1 + 2 + 3 = 6. Val gives 0 for empty or non-numeric text, so such
        ' floors add nothing.
        maxPageNr = 1

        If Val(FRM_BERECHNUNG.KG_QM.Text) > 0 Then maxPageNr += 1
        If Val(FRM_BERECHNUNG.EG_QM.Text) > 0 Then maxPageNr += 1
        If Val(FRM_BERECHNUNG.OG1_QM.Text) > 0 Then maxPageNr += 1
        If Val(FRM_BERECHNUNG.OG2_QM.Text) > 0 Then maxPageNr += 1
        If Val(FRM_BERECHNUNG.DG_QM.Text) > 0 Then maxPageNr += 1

        'Differenz für Mehr Ausdruck der Seiten bei zu vielen Eingabepositionen
        maxPageNr += Site_Count

        ' GeSum is reset to 0 before each print run.
        GeSum = 0

    End Function

End Class
