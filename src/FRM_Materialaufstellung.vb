Imports System.IO

Imports System.Drawing.Printing

Imports System.Xml
Imports System.Xml.XPath

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FRM_Materialaufstellung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds all controls, the grid columns and the print components, so no control field may be
    ''' used before this call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only on an explicit Dispose, not on finalization,
        ' and only if the designer created it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Materialaufstellung))
        Dim dataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.L_UEBERSCHRIFT = New System.Windows.Forms.Label()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.BTN_SEITENANSICHT = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.chB_preis = New System.Windows.Forms.CheckBox()
        Me.L_PREIS = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.MAT = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.MAT_FREMD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BEZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MGE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Einheit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MGE_VPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SORT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TYP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BTN_DRUCK = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_UEBERSCHRIFT
        '
        Me.L_UEBERSCHRIFT.AutoSize = True
        Me.L_UEBERSCHRIFT.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_UEBERSCHRIFT.Location = New System.Drawing.Point(8, 13)
        Me.L_UEBERSCHRIFT.Name = "L_UEBERSCHRIFT"
        Me.L_UEBERSCHRIFT.Size = New System.Drawing.Size(279, 24)
        Me.L_UEBERSCHRIFT.TabIndex = 8
        Me.L_UEBERSCHRIFT.Text = "Materialzusammenstellung"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'BTN_SEITENANSICHT
        '
        Me.BTN_SEITENANSICHT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTN_SEITENANSICHT.Location = New System.Drawing.Point(762, 13)
        Me.BTN_SEITENANSICHT.Name = "BTN_SEITENANSICHT"
        Me.BTN_SEITENANSICHT.Size = New System.Drawing.Size(96, 27)
        Me.BTN_SEITENANSICHT.TabIndex = 1
        Me.BTN_SEITENANSICHT.Text = "BTN_SEITENANSICHT"
        Me.BTN_SEITENANSICHT.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'chB_preis
        '
        Me.chB_preis.AutoSize = True
        Me.chB_preis.Location = New System.Drawing.Point(738, 20)
        Me.chB_preis.Name = "chB_preis"
        Me.chB_preis.Size = New System.Drawing.Size(15, 14)
        Me.chB_preis.TabIndex = 795
        Me.chB_preis.UseVisualStyleBackColor = True
        '
        'L_PREIS
        '
        Me.L_PREIS.AutoSize = True
        Me.L_PREIS.Location = New System.Drawing.Point(643, 20)
        Me.L_PREIS.Name = "L_PREIS"
        Me.L_PREIS.Size = New System.Drawing.Size(89, 13)
        Me.L_PREIS.TabIndex = 796
        Me.L_PREIS.Text = "Angebot mit Preis"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MAT, Me.MAT_FREMD, Me.BEZ, Me.MGE, Me.Einheit, Me.VPE, Me.MGE_VPE, Me.SORT, Me.TYP})
        Me.DataGridView1.GridColor = System.Drawing.Color.Red
        Me.DataGridView1.Location = New System.Drawing.Point(12, 47)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(952, 478)
        Me.DataGridView1.TabIndex = 812
        '
        'MAT
        '
        Me.MAT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.MAT.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.MAT.HeaderText = "Artikelnummer"
        Me.MAT.MinimumWidth = 85
        Me.MAT.Name = "MAT"
        Me.MAT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MAT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.MAT.Width = 85
        '
        'MAT_FREMD
        '
        Me.MAT_FREMD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.MAT_FREMD.HeaderText = "Artikelnummer2"
        Me.MAT_FREMD.MinimumWidth = 85
        Me.MAT_FREMD.Name = "MAT_FREMD"
        Me.MAT_FREMD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MAT_FREMD.Width = 85
        '
        'BEZ
        '
        Me.BEZ.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.BEZ.HeaderText = "Bezeichnung"
        Me.BEZ.MinimumWidth = 300
        Me.BEZ.Name = "BEZ"
        Me.BEZ.Width = 300
        '
        'MGE
        '
        Me.MGE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MGE.DefaultCellStyle = dataGridViewCellStyle2
        Me.MGE.HeaderText = "Menge"
        Me.MGE.MinimumWidth = 50
        Me.MGE.Name = "MGE"
        Me.MGE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MGE.Width = 50
        '
        'Einheit
        '
        Me.Einheit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Einheit.HeaderText = "Einheit"
        Me.Einheit.MinimumWidth = 50
        Me.Einheit.Name = "Einheit"
        Me.Einheit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Einheit.Width = 50
        '
        'VPE
        '
        Me.VPE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.VPE.HeaderText = "VPE"
        Me.VPE.MinimumWidth = 50
        Me.VPE.Name = "VPE"
        Me.VPE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.VPE.Width = 50
        '
        'MGE_VPE
        '
        Me.MGE_VPE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.MGE_VPE.DataPropertyName = "TEST"
        dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.MGE_VPE.DefaultCellStyle = dataGridViewCellStyle3
        Me.MGE_VPE.HeaderText = "Bestellmenge"
        Me.MGE_VPE.MinimumWidth = 50
        Me.MGE_VPE.Name = "MGE_VPE"
        Me.MGE_VPE.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MGE_VPE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MGE_VPE.Width = 76
        '
        'SORT
        '
        Me.SORT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.SORT.HeaderText = "Sortierung"
        Me.SORT.MinimumWidth = 20
        Me.SORT.Name = "SORT"
        Me.SORT.Width = 80
        '
        'TYP
        '
        Me.TYP.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.TYP.HeaderText = "Typ"
        Me.TYP.MinimumWidth = 35
        Me.TYP.Name = "TYP"
        Me.TYP.ReadOnly = True
        Me.TYP.Width = 35
        '
        'BTN_DRUCK
        '
        Me.BTN_DRUCK.Location = New System.Drawing.Point(864, 13)
        Me.BTN_DRUCK.Name = "BTN_DRUCK"
        Me.BTN_DRUCK.Size = New System.Drawing.Size(96, 27)
        Me.BTN_DRUCK.TabIndex = 813
        Me.BTN_DRUCK.Text = "BTN_DRUCK"
        Me.BTN_DRUCK.UseVisualStyleBackColor = True
        '
        'FRM_Materialaufstellung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(976, 530)
        Me.Controls.Add(Me.BTN_DRUCK)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.L_PREIS)
        Me.Controls.Add(Me.chB_preis)
        Me.Controls.Add(Me.BTN_SEITENANSICHT)
        Me.Controls.Add(Me.L_UEBERSCHRIFT)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "FRM_Materialaufstellung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Artikelaufstellung"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    ''' <summary>
    ''' Handlers declared with Handles clauses attach to these WithEvents fields, so assigning a new
    ''' object to a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents L_UEBERSCHRIFT As Label
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents PrintDocument1 As PrintDocument
    Friend WithEvents BTN_SEITENANSICHT As Button
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents chB_preis As CheckBox
    Friend WithEvents L_PREIS As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents BTN_DRUCK As Button
    ''' <summary>
    ''' The article number column is a combo box column whose DisplayStyle is Nothing, so it draws
    ''' no drop-down button.
    ''' </summary>
    Friend WithEvents MAT As DataGridViewComboBoxColumn
    Friend WithEvents MAT_FREMD As DataGridViewTextBoxColumn
    Friend WithEvents BEZ As DataGridViewTextBoxColumn
    Friend WithEvents MGE As DataGridViewTextBoxColumn
    Friend WithEvents Einheit As DataGridViewTextBoxColumn
    Friend WithEvents VPE As DataGridViewTextBoxColumn
    Friend WithEvents MGE_VPE As DataGridViewTextBoxColumn
    Friend WithEvents SORT As DataGridViewTextBoxColumn
    Friend WithEvents TYP As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Rounds up to the next whole number by negating, flooring and negating back. For example, 2.1
    ''' gives 3, 2.0 stays 2 and -2.5 gives -2. Values outside the Integer range make CInt throw an
    ''' OverflowException.
    ''' </summary>
    Private Function Aufrunden(zahl As Double) ' ----------------------------------- 20150102
        Dim z As Integer = CInt(-Int(-zahl))
        Return z
    End Function


    ''' <summary>
    ''' Maps an empty field to 0 and returns any other value unchanged. In VB, Nothing compares
    ''' equal to "", so Nothing also gives 0.
    ''' </summary>
    Private Function is_leer(feld) ' ------------------------------------------------ 20150916
        If feld = "" Then
            is_leer = 0
        Else
            is_leer = feld
        End If
    End Function

    ''' <summary>
    ''' Parses the whole file again on every call and runs the search XPath against it. For each
    ''' match, it returns the string value of the node reached by the relative path in node. Neither
    ''' parameters nor result have a declared type, so the result is an Object.
    ''' </summary>
    Private Function read_xml(search As String, datei As String, node As String)
        Dim Settings As New XmlReaderSettings()
        ' DTDs are skipped and no resolver is set, so entities or resources referenced by the file
        ' are not loaded.
        Settings.DtdProcessing = DtdProcessing.Ignore
        Settings.XmlResolver = Nothing
        Dim Document As XPathDocument
        Using Reader As XmlReader = XmlReader.Create(datei, Settings)
            Document = New XPathDocument(Reader)
        End Using
        Dim Navigator As XPathNavigator = Document.CreateNavigator()
        Dim Iterator As XPathNodeIterator = Navigator.Select(search)
        ' Each match overwrites the result, so the last match wins. If nothing matches, the
        ' function returns Nothing.
        While (Iterator.MoveNext())
            Dim node_name As XPathNavigator = Iterator.Current

            Dim all_node_name As String = node

            If all_node_name Is Nothing Then
                all_node_name = ""
            End If

            ' A match that lacks the child node makes .Value throw a NullReferenceException.
            read_xml = node_name.SelectSingleNode(all_node_name).Value
        End While
    End Function

    ''' <summary>
    ''' These page counters are form fields, so their values stay set between uses unless they are
    ''' assigned again.
    ''' </summary>
    Dim pageNr As Integer = 1
    Dim Site_Count As Integer = 0
    Dim maxPageNr As Integer = 1

    ''' <summary>
    ''' Uses the file dialog filter format, with the text shown to the user and the wildcard pattern
    ''' separated by a bar.
    ''' </summary>
    Private Const file_filter As String = "GALRAFEN - Druck (*.fmb)|*.fmb"


    ''' <summary>
    ''' The paths are built from the program folder, not the working directory, so the XML files
    ''' must sit beside the executable.
    ''' </summary>
    Dim XML_PRICE As String = Application.StartupPath + "\PRICE.xml"
    Dim XML_PRINT As String = Application.StartupPath + "\Print.xml"

    Dim Translationfile As String = Application.StartupPath + "\TRANSLATION_OFFER.xml"

    Dim Matmatchfile As String = Application.StartupPath + "\MATMATCH.xml"

    ''' <summary>
    ''' These Double fields start at 0 and keep their values for the form's lifetime, so totals held
    ''' in them build up until they are reassigned.
    ''' </summary>
    Dim Num1 As Double
    Dim Num2 As Double
    Dim Sum As Double

    Dim GeSum As Double
    Dim MeWeSum As Double
    Dim Mehrwert As Double
    Dim Prozent As Double

    Dim mw_name As String

    Dim waehrung As String


    Dim str_zukauf As String
    Dim str_text As String

    ''' <summary>
    ''' This event is declared on the form itself with the grid's cell event signature, so only
    ''' RaiseEvent inside this class can fire it.
    ''' </summary>
    Event CellLeave As DataGridViewCellEventHandler

    ''' <summary>
    ''' With no type declared, the backing field is an Object, so any value can be stored and later
    ''' use of it is late-bound.
    ''' </summary>
    Dim _VERT_SUM

    ''' <summary>
    ''' The private property reads and writes the backing field directly, with no checks or
    ''' conversion.
    ''' </summary>
    Private Property VERT_SUM
        Get
            Return _VERT_SUM
        End Get
        Set(value)
            _VERT_SUM = value
        End Set
    End Property


End Class
