' Material lookup dialog. On load it translates its controls from TRANSLATION_OFFER.xml and fills
' the grid with every material of the configured customer from PRICE.xml. It then appends the
' version text to the title. Typing or pressing search re-reads PRICE.xml and filters the rows by
' description. Clicking a first-column cell copies that row to FRM_Materialaufstellung's grid and
' closes the dialog.
Imports System.Xml.XPath
Public Class Materialsuche
    ''' <summary>
    ''' Both XML files are opened anew on every lookup, so edits to them take effect without
    ''' restarting.
    ''' </summary>
    Dim XML_PRICE As String = Application.StartupPath & "\PRICE.xml"
    Dim Translationfile As String = Application.StartupPath & "\TRANSLATION_OFFER.xml"
    Private Sub Materialsuche_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Translation runs first because TRANSLATE_FORM ends by setting the title; appending the
        ' version afterwards keeps it from being overwritten.
        TRANSLATE_FORM(Me.Controls, My.Settings.LANGUAGE)
        load_mat("all")
        Me.Text = Me.Text & " " & check_version()
    End Sub
    ''' <summary>
    ''' "all" means no filter and adds rows without clearing the grid, so it relies on an empty
    ''' grid, as on load. Any other value clears the grid and keeps only rows whose BEZ contains the
    ''' text, ignoring case.
    ''' </summary>
    Private Function load_mat(suche)
        Dim mystr As XPathDocument = New XPathDocument(XML_PRICE)
            Dim myreader As XPathNavigator = mystr.CreateNavigator()
            ' The customer key from settings is used as an element name, so materials are grouped
            ' per customer directly under the root element.
            Dim iter As XPathNodeIterator = myreader.Select("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL")
            If Not suche = "all" Then
                DataGridView1.Rows.Clear()
            End If
            Do While iter.MoveNext
                ' ToString on an XPathNavigator yields the text value of the selected node.
                Dim MAT = iter.Current.SelectSingleNode("MAT").ToString
                Dim MAT_GC = iter.Current.SelectSingleNode("MAT_GC").ToString
                Dim BEZ = iter.Current.SelectSingleNode("BEZ").ToString
                Dim EINH = iter.Current.SelectSingleNode("EINHEIT").ToString
                Dim VPE = iter.Current.SelectSingleNode("VPE").ToString
                Dim PRICE = iter.Current.SelectSingleNode("PRICE").ToString
            If suche = "all" Then
                DataGridView1.Rows.Add(MAT, MAT_GC, BEZ, EINH, VPE, PRICE)
            Else
                Try
                    ' Like treats the search text as a pattern, so ?, # and [ ] act as wildcards;
                    ' "rohr" becomes "*rohr*" and matches "Kupferrohr". An unclosed "[" makes Like
                    ' throw ArgumentException, which is caught, so that row is simply not added.
                    If BEZ.ToString.ToLower Like "*" & suche.ToString.ToLower & "*" Then
                        DataGridView1.Rows.Add(MAT, MAT_GC, BEZ, EINH, VPE, PRICE)

                    End If
                Catch ex As ArgumentException
                End Try
            End If
            Loop
    End Function

    Private Sub BTN_SEARCH_Click(sender As System.Object, e As System.EventArgs) Handles BTN_SEARCH.Click
        load_mat(SEARCHTEXT.Text)
    End Sub
    ''' <summary>
    ''' Walks the control tree recursively. Labels, tab pages, buttons and text boxes whose name
    ''' ends in VPE are looked up by Name under /TRANSLATION/MATSUCHE and receive the text of the
    ''' child element named after the language.
    ''' </summary>
    Private Sub TRANSLATE_FORM(ByVal ctrls As Control.ControlCollection, ByVal language As String)
        Dim doc = New XPathDocument(Translationfile)
        FRM_LADEBALKEN.ProgressBar1.Value = 20
        Dim Mystream As XPathDocument = New XPathDocument(Translationfile)
        Dim MyReader As XPathNavigator = Mystream.CreateNavigator()
        Dim XP_Iterator As XPathNodeIterator
        Dim str
        For Each ctrl As Control In ctrls

            If TypeOf ctrl Is Label Then
                XP_Iterator = MyReader.Select("/TRANSLATION/MATSUCHE/LABEL[NAME='" & ctrl.Name & "']")
                FRM_LADEBALKEN.ProgressBar1.Value = 50
            ElseIf TypeOf ctrl Is TabPage Then
                XP_Iterator = MyReader.Select("/TRANSLATION/MATSUCHE/TAB[NAME='" & ctrl.Name & "']")
                FRM_LADEBALKEN.ProgressBar1.Value = 50
            ElseIf TypeOf ctrl Is Button Then
                XP_Iterator = MyReader.Select("/TRANSLATION/MATSUCHE/BTN[NAME='" & ctrl.Name & "']")
                FRM_LADEBALKEN.ProgressBar1.Value = 50
            ElseIf TypeOf ctrl Is TextBox Then
                ' Mid is 1-based, so starting at Length-2 takes the last three characters:
                ' "TB_VPE" gives "VPE".
                If Mid(ctrl.Name, ctrl.Name.Length - 2, 3) = "VPE" Then
                    XP_Iterator = MyReader.Select("/TRANSLATION/MATSUCHE/TEXTBOX[NAME='" & ctrl.Name & "']")
                    FRM_LADEBALKEN.ProgressBar1.Value = 50
                Else
                    ' The jump skips only the text replacement; the label still recurses into the
                    ' children, so controls inside panels or tab pages are translated too.
                    GoTo x
                End If
            Else
                GoTo x
            End If

            ' Starting from the current text leaves the control unchanged when no entry matches;
            ' if several match, the last one wins.
            str = ctrl.Text
            Do While XP_Iterator.MoveNext()
                str = XP_Iterator.Current.SelectSingleNode(language & "").Value
            Loop
            FRM_LADEBALKEN.ProgressBar1.Value = 80
            ctrl.Text = str
x:          FRM_LADEBALKEN.ProgressBar1.Value = 100
            TRANSLATE_FORM(ctrl.Controls(), language)
        Next


        ' Entries COL0 to COL8 map to grid columns by index, and a missing entry leaves that
        ' header as designed.
        For i As Object = 0 To 8 Step 1                                                     ' Column Header Translation
            XP_Iterator = MyReader.Select("/TRANSLATION/MATSUCHE/DGV[NAME='COL" & i & "']")
            Do While XP_Iterator.MoveNext()
                DataGridView1.Columns.Item(i).HeaderText = XP_Iterator.Current.SelectSingleNode(language & "").Value.ToString
            Loop
        Next
        Me.Text = read_xml("/TRANSLATION/MATSUCHE/TITLE", Translationfile, My.Settings.LANGUAGE)
    End Sub
    ''' <summary>
    ''' Returns the text of the child named node under the last element matching search, or Nothing
    ''' when nothing matches.
    ''' </summary>
    Private Function read_xml(search As String, datei As String, node As String)
        Dim xm As XPathDocument = New XPathDocument(datei)
        Dim mystream As XPathNodeIterator
        Dim myreader As XPathNavigator = xm.CreateNavigator()
        mystream = myreader.Select(search)
        Dim Value
        Do While mystream.MoveNext
            Value = mystream.Current.SelectSingleNode(node & "").Value
        Loop
        Return Value
    End Function
    ''' <summary>
    ''' RowIndex is -1 for the header row, so only data cells in the first column trigger the copy.
    ''' </summary>
    Private Sub dataGridView1_click(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            ' The target row gets MAT, MAT_GC and BEZ, then an empty fourth cell, then EINH and
            ' VPE; the price is not transferred.
            FRM_Materialaufstellung.DataGridView1.Rows.Add(DataGridView1.Item(0, e.RowIndex).Value, DataGridView1.Item(1, e.RowIndex).Value, DataGridView1.Item(2, e.RowIndex).Value, "", DataGridView1.Item(3, e.RowIndex).Value, DataGridView1.Item(4, e.RowIndex).Value)
            Me.Close()
        End If
    End Sub

    Private Sub SEARCHTEXT_TextChanged(sender As System.Object, e As System.EventArgs) Handles SEARCHTEXT.TextChanged
        ' Each keystroke re-reads PRICE.xml and rebuilds the grid.
        load_mat(SEARCHTEXT.Text)
    End Sub
End Class
