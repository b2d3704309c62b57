' Fills a material list grid when the form opens, using the customer-specific section of the price
' XML and an optional saved material file. The settings node supplies two special entries, which
' are appended after the ordinary material names in the first column's dropdown. The form is then
' translated, print dialogs are linked to one print document, and the user may reload a saved
' "_MAT.fxb" file next to the calculation's filename. Afterwards the progress form is closed, rows
' are sorted and the version is appended to the title.
Option Explicit On
Imports System.Deployment.Application
Imports System.IO
Imports System.Xml.XPath
Imports System.Drawing.Drawing2D
Partial Public Class FRM_Materialaufstellung
    Inherits System.Windows.Forms.Form

    Private Sub FRM_Materialaufstellung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim NAV As XPathNodeIterator
        Dim XMLDOC As XPathDocument
        XMLDOC = New XPathDocument(XML_PRICE)
        Dim combo As New DataGridViewComboBoxColumn
        Cursor.Current = Cursors.WaitCursor


        ' Icon choice compares the customer setting in lower case; any other customer keeps the
        ' default icon.
        If My.Settings.KUNDE.ToLower = "de_pum" Then
            Me.Icon = My.Resources.Fireball
        End If

        If My.Settings.KUNDE.ToLower = "de_gc" Then
            Me.Icon = My.Resources.cosmo
        End If
        If My.Settings.KUNDE.ToLower = "cz_gc" Then
            Me.Icon = My.Resources.cosmo
        End If
        'Read settings node
        NAV = XMLDOC.CreateNavigator().Select("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/SETTINGS")

        ' If several SETTINGS nodes match, the last one's values remain.
        Do While NAV.MoveNext
            str_zukauf = NAV.Current.SelectSingleNode("ZUKAUF").Value
            str_text = NAV.Current.SelectSingleNode("TEXT").Value

        Loop

        ' Items are added to the grid's existing first column, not to a new column.
        combo = DataGridView1.Columns.Item(0)

        'Read material node
        NAV = XMLDOC.CreateNavigator().Select("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL")

        Do While NAV.MoveNext
            FRM_LADEBALKEN.ProgressBar1.Value = 20

            Dim MAT As String

            MAT = NAV.Current.SelectSingleNode("MAT").Value
            'Add materialNames
            If MAT.ToLower <> str_zukauf.ToLower Then
                combo.Items.Add(MAT)
            End If
            FRM_LADEBALKEN.ProgressBar1.Value = 80
        Loop

        combo.Items.Add(str_zukauf)
        combo.Items.Add(str_text)

        combo.FlatStyle = FlatStyle.Flat

        FRM_LADEBALKEN.ProgressBar1.Value = 20

        TRANSLATE_FORM(Me.Controls, My.Settings.LANGUAGE)
        FRM_LADEBALKEN.ProgressBar1.Value = 40

        If File.Exists(XML_PRICE & "") = True Then
            chB_preis.Checked = True
        Else
            chB_preis.Visible = False
            chB_preis.Checked = False
        End If
        FRM_LADEBALKEN.ProgressBar1.Value = 80

        'Set document for printing
        PrintDialog1.Document = PrintDocument1
        PrintPreviewDialog1.Document = PrintDocument1

        'Check file if exits
        Dim matFile As String = FRM_BERECHNUNG.INPUT_FILENAME.Text & "_MAT.fxb"

        FRM_LADEBALKEN.ProgressBar1.Value = 100


        ' Yes then Yes runs get_article and load_printfile(1); Yes then No runs only
        ' load_printfile(0); No, or no file, runs only get_article.
        If File.Exists(matFile) = True Then
            'Question if file exists if existing load
            Select Case MsgBox(read_xml("/TRANSLATION/MATERIALAUFSTELLUNG/DIALOG[NAME='DIALOG_OPEN']", Translationfile, My.Settings.LANGUAGE), vbQuestion +
                                                vbYesNo, read_xml("/TRANSLATION/MATERIALAUFSTELLUNG/DIALOG[NAME='DIALOG_OPEN_HEADER']", Translationfile, My.Settings.LANGUAGE))
                Case MsgBoxResult.Yes
                    'if exists question if automatically loading
                    Select Case MsgBox(read_xml("/TRANSLATION/MATERIALAUFSTELLUNG/DIALOG[NAME='DIALOG_OPEN_AUTO']", Translationfile, My.Settings.LANGUAGE), vbQuestion + vbYesNo, read_xml("/TRANSLATION/MATERIALAUFSTELLUNG/DIALOG[NAME='DIALOG_OPEN_HEADER']", Translationfile, My.Settings.LANGUAGE))
                        Case MsgBoxResult.Yes
                            get_article()
                            'start loading file
                            load_printfile(1)
                        Case MsgBoxResult.No
                            'Starting Script
                            load_printfile(0)
                    End Select
                Case MsgBoxResult.No
                    'Starting Script
                    get_article()
            End Select
        Else
            'Starting Script
            get_article()
        End If

        FRM_LADEBALKEN.Close()

        Cursor.Current = Cursors.Default

        ' Sorting comes after loading so that any loaded rows are also ordered, ascending by the
        ' eighth column.
        Me.DataGridView1.Sort(Me.DataGridView1.Columns(7), System.ComponentModel.ListSortDirection.Ascending)

        'write version in the form title
        Me.Text = Me.Text + " " & check_version()


    End Sub

End Class
