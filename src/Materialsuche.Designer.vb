<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Materialsuche
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Materialsuche))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SEARCHTEXT = New System.Windows.Forms.TextBox()
        Me.BTN_SEARCH = New System.Windows.Forms.Button()
        Me.L_SERACH = New System.Windows.Forms.Label()
        Me.MAT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MAT_FREMD = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BEZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Einheit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Preis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MAT, Me.MAT_FREMD, Me.BEZ, Me.Einheit, Me.VPE, Me.Preis})
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView1.Location = New System.Drawing.Point(12, 58)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(741, 333)
        Me.DataGridView1.TabIndex = 3
        '
        'SEARCHTEXT
        '
        Me.SEARCHTEXT.Location = New System.Drawing.Point(110, 14)
        Me.SEARCHTEXT.Name = "SEARCHTEXT"
        Me.SEARCHTEXT.Size = New System.Drawing.Size(182, 20)
        Me.SEARCHTEXT.TabIndex = 1
        '
        'BTN_SEARCH
        '
        Me.BTN_SEARCH.Location = New System.Drawing.Point(309, 12)
        Me.BTN_SEARCH.Name = "BTN_SEARCH"
        Me.BTN_SEARCH.Size = New System.Drawing.Size(75, 23)
        Me.BTN_SEARCH.TabIndex = 2
        Me.BTN_SEARCH.Text = "Button1"
        Me.BTN_SEARCH.UseVisualStyleBackColor = True
        '
        'L_SERACH
        '
        Me.L_SERACH.AutoSize = True
        Me.L_SERACH.Location = New System.Drawing.Point(13, 20)
        Me.L_SERACH.Name = "L_SERACH"
        Me.L_SERACH.Size = New System.Drawing.Size(39, 13)
        Me.L_SERACH.TabIndex = 0
        Me.L_SERACH.Text = "Label1"
        '
        'MAT
        '
        Me.MAT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.MAT.HeaderText = "Artikelnummer"
        Me.MAT.MinimumWidth = 85
        Me.MAT.Name = "MAT"
        Me.MAT.ReadOnly = True
        Me.MAT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MAT.Width = 85
        '
        'MAT_FREMD
        '
        Me.MAT_FREMD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.MAT_FREMD.HeaderText = "Artikelnummer2"
        Me.MAT_FREMD.MinimumWidth = 85
        Me.MAT_FREMD.Name = "MAT_FREMD"
        Me.MAT_FREMD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MAT_FREMD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.MAT_FREMD.Width = 85
        '
        'BEZ
        '
        Me.BEZ.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.BEZ.HeaderText = "Bezeichnung"
        Me.BEZ.MinimumWidth = 250
        Me.BEZ.Name = "BEZ"
        Me.BEZ.ReadOnly = True
        Me.BEZ.Width = 250
        '
        'Einheit
        '
        Me.Einheit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Einheit.HeaderText = "Einheit"
        Me.Einheit.MinimumWidth = 50
        Me.Einheit.Name = "Einheit"
        Me.Einheit.ReadOnly = True
        Me.Einheit.Width = 64
        '
        'VPE
        '
        Me.VPE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.VPE.HeaderText = "VPE"
        Me.VPE.MinimumWidth = 50
        Me.VPE.Name = "VPE"
        Me.VPE.ReadOnly = True
        Me.VPE.Width = 53
        '
        'Preis
        '
        Me.Preis.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N4"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Preis.DefaultCellStyle = DataGridViewCellStyle1
        Me.Preis.HeaderText = "Preis"
        Me.Preis.Name = "Preis"
        Me.Preis.ReadOnly = True
        Me.Preis.Width = 55
        '
        'Materialsuche
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 403)
        Me.Controls.Add(Me.L_SERACH)
        Me.Controls.Add(Me.BTN_SEARCH)
        Me.Controls.Add(Me.SEARCHTEXT)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Materialsuche"
        Me.Text = "Materialsuche"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents SEARCHTEXT As System.Windows.Forms.TextBox
    Friend WithEvents BTN_SEARCH As System.Windows.Forms.Button
    Friend WithEvents L_SERACH As System.Windows.Forms.Label
    Friend WithEvents MAT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MAT_FREMD As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BEZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Einheit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Preis As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
