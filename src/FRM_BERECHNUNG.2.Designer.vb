Partial Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_BERECHNUNG))
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.L_INPUT_SYSTEM = New System.Windows.Forms.Label()
        Me.INPUT_SYSTEM = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.TextBox138 = New System.Windows.Forms.TextBox()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.BTN_ANGEBOT = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.BTN_SPEICHERN = New System.Windows.Forms.Button()
        Me.BTN_LADEN = New System.Windows.Forms.Button()
        Me.Process1 = New System.Diagnostics.Process()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PB_LOGO = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TAB.SuspendLayout()
        Me.TAB_PROJEKTDATEN.SuspendLayout()
        Me.TAB_KG.SuspendLayout()
        Me.TAB_EG.SuspendLayout()
        Me.TAB_OG1.SuspendLayout()
        Me.TAB_OG2.SuspendLayout()
        Me.TAB_DG.SuspendLayout()
        Me.TAB_INFO.SuspendLayout()
        CType(Me.PB_LOGO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OG2_R3_VA
        '
        Me.OG2_R3_VA.AllowDrop = True
        Me.OG2_R3_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG2_R3_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R3_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG2_R3_VA.FormattingEnabled = True
        Me.OG2_R3_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R3_VA.Location = New System.Drawing.Point(143, 116)
        Me.OG2_R3_VA.Name = "OG2_R3_VA"
        Me.OG2_R3_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG2_R3_VA.Sorted = True
        Me.OG2_R3_VA.TabIndex = 17
        '
        'TAB
        '
        Me.TAB.Controls.Add(Me.TAB_PROJEKTDATEN)
        Me.TAB.Controls.Add(Me.TAB_KG)
        Me.TAB.Controls.Add(Me.TAB_EG)
        Me.TAB.Controls.Add(Me.TAB_OG1)
        Me.TAB.Controls.Add(Me.TAB_OG2)
        Me.TAB.Controls.Add(Me.TAB_DG)
        Me.TAB.Controls.Add(Me.TAB_INFO)
        Me.TAB.Location = New System.Drawing.Point(125, 43)
        Me.TAB.Name = "TAB"
        Me.TAB.SelectedIndex = 0
        Me.TAB.Size = New System.Drawing.Size(836, 559)
        Me.TAB.TabIndex = 1
        '
        'TAB_PROJEKTDATEN
        '
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.Disclaimer)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_BEARBEITER)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.ALL_BEARBEITER)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.ALL_Großhandel)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_GROSSHANDEL)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_INPUT_FILENAME)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.INPUT_FILENAME)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_PROJEKTNAME)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.ALL_PROJEKTNAME)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_DATUM)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.ALL_DATUM)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_PROJEKTNUMMER)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.ALL_Projektnummer)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_BAUHERR)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_KOPFTEXT)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.ALL_KOPFTEXT)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_BH_MAIL)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.ALL_BH_MAIL)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_BH_FAX)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.ALL_BH_FAX)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_BH_TEL)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.ALL_BH_TEL)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_BH_ORT)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.ALL_BH_ORT)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_BH_STRASSE)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.ALL_BH_STRASSE)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.L_ALL_NAME)
        Me.TAB_PROJEKTDATEN.Controls.Add(Me.ALL_BH_Text)
        Me.TAB_PROJEKTDATEN.Location = New System.Drawing.Point(4, 22)
        Me.TAB_PROJEKTDATEN.Name = "TAB_PROJEKTDATEN"
        Me.TAB_PROJEKTDATEN.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_PROJEKTDATEN.Size = New System.Drawing.Size(828, 533)
        Me.TAB_PROJEKTDATEN.TabIndex = 6
        Me.TAB_PROJEKTDATEN.Text = "Projektdaten"
        Me.TAB_PROJEKTDATEN.UseVisualStyleBackColor = True
        '
        'Disclaimer
        '
        Me.Disclaimer.Location = New System.Drawing.Point(81, 413)
        Me.Disclaimer.Name = "Disclaimer"
        Me.Disclaimer.Size = New System.Drawing.Size(728, 104)
        Me.Disclaimer.TabIndex = 29
        Me.Disclaimer.Text = resources.GetString("Disclaimer.Text")
        '
        'L_ALL_BEARBEITER
        '
        Me.L_ALL_BEARBEITER.AutoSize = True
        Me.L_ALL_BEARBEITER.Location = New System.Drawing.Point(375, 154)
        Me.L_ALL_BEARBEITER.Name = "L_ALL_BEARBEITER"
        Me.L_ALL_BEARBEITER.Size = New System.Drawing.Size(55, 13)
        Me.L_ALL_BEARBEITER.TabIndex = 26
        Me.L_ALL_BEARBEITER.Text = "Bearbeiter"
        '
        'ALL_BEARBEITER
        '
        Me.ALL_BEARBEITER.AutoCompleteCustomSource.AddRange(New String() {"ADLER, Bernd", "BAUER, Claus", "BERGMANN, Dirk", "BRANDT, Emil", "DIETZ, Frieda", "EBERT, Georg", "FISCHER, Helga", "FUCHS, Ingo", "GRAF, Jana", "HAHN, Karl", "HOFFMANN, Lena", "KRAUSE, Martin", "LANGE, Nina", "LORENZ, Otto", "MAIER, Paula", "NEUMANN, Rainer", "POHL, Sabine", "RICHTER, Tobias", "ROTH, Ute", "SCHULZ, Volker", "SEIDEL, Walter", "TIMM, Yvonne", "UHLIG, Zora", "VOGEL, Anna", "WEBER, Bruno"})
        Me.ALL_BEARBEITER.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ALL_BEARBEITER.FormattingEnabled = True
        Me.ALL_BEARBEITER.Items.AddRange(New Object() {"ADLER, Bernd", "BAUER, Claus", "BERGMANN, Dirk", "BRANDT, Emil", "DIETZ, Frieda", "EBERT, Georg", "FISCHER, Helga", "FUCHS, Ingo", "GRAF, Jana", "HAHN, Karl", "HOFFMANN, Lena", "KRAUSE, Martin", "LANGE, Nina", "LORENZ, Otto", "MAIER, Paula", "NEUMANN, Rainer", "POHL, Sabine", "RICHTER, Tobias", "ROTH, Ute", "SCHULZ, Volker", "SEIDEL, Walter", "TIMM, Yvonne", "UHLIG, Zora", "VOGEL, Anna", "WEBER, Bruno"})
        Me.ALL_BEARBEITER.Location = New System.Drawing.Point(458, 149)
        Me.ALL_BEARBEITER.Name = "ALL_BEARBEITER"
        Me.ALL_BEARBEITER.Size = New System.Drawing.Size(306, 21)
        Me.ALL_BEARBEITER.TabIndex = 25
        Me.ALL_BEARBEITER.Text = "--bitte auswählen--"
        '
        'ALL_Großhandel
        '
        Me.ALL_Großhandel.Location = New System.Drawing.Point(458, 103)
        Me.ALL_Großhandel.Name = "ALL_Großhandel"
        Me.ALL_Großhandel.Size = New System.Drawing.Size(306, 20)
        Me.ALL_Großhandel.TabIndex = 24
        '
        'L_ALL_GROSSHANDEL
        '
        Me.L_ALL_GROSSHANDEL.AutoSize = True
        Me.L_ALL_GROSSHANDEL.Location = New System.Drawing.Point(375, 106)
        Me.L_ALL_GROSSHANDEL.Name = "L_ALL_GROSSHANDEL"
        Me.L_ALL_GROSSHANDEL.Size = New System.Drawing.Size(62, 13)
        Me.L_ALL_GROSSHANDEL.TabIndex = 23
        Me.L_ALL_GROSSHANDEL.Text = "Großhandel"
        '
        'L_INPUT_FILENAME
        '
        Me.L_INPUT_FILENAME.AutoSize = True
        Me.L_INPUT_FILENAME.Location = New System.Drawing.Point(6, 380)
        Me.L_INPUT_FILENAME.Name = "L_INPUT_FILENAME"
        Me.L_INPUT_FILENAME.Size = New System.Drawing.Size(32, 13)
        Me.L_INPUT_FILENAME.TabIndex = 22
        Me.L_INPUT_FILENAME.Text = "Datei"
        '
        'INPUT_FILENAME
        '
        Me.INPUT_FILENAME.BackColor = System.Drawing.SystemColors.Control
        Me.INPUT_FILENAME.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.INPUT_FILENAME.Location = New System.Drawing.Point(84, 377)
        Me.INPUT_FILENAME.Name = "INPUT_FILENAME"
        Me.INPUT_FILENAME.ReadOnly = True
        Me.INPUT_FILENAME.Size = New System.Drawing.Size(725, 13)
        Me.INPUT_FILENAME.TabIndex = 21
        '
        'L_ALL_PROJEKTNAME
        '
        Me.L_ALL_PROJEKTNAME.AutoSize = True
        Me.L_ALL_PROJEKTNAME.Location = New System.Drawing.Point(375, 76)
        Me.L_ALL_PROJEKTNAME.Name = "L_ALL_PROJEKTNAME"
        Me.L_ALL_PROJEKTNAME.Size = New System.Drawing.Size(66, 13)
        Me.L_ALL_PROJEKTNAME.TabIndex = 20
        Me.L_ALL_PROJEKTNAME.Text = "Projektname"
        '
        'ALL_PROJEKTNAME
        '
        Me.ALL_PROJEKTNAME.Location = New System.Drawing.Point(458, 73)
        Me.ALL_PROJEKTNAME.MaxLength = 30
        Me.ALL_PROJEKTNAME.Name = "ALL_PROJEKTNAME"
        Me.ALL_PROJEKTNAME.Size = New System.Drawing.Size(306, 20)
        Me.ALL_PROJEKTNAME.TabIndex = 19
        '
        'L_ALL_DATUM
        '
        Me.L_ALL_DATUM.AutoSize = True
        Me.L_ALL_DATUM.Location = New System.Drawing.Point(598, 47)
        Me.L_ALL_DATUM.Name = "L_ALL_DATUM"
        Me.L_ALL_DATUM.Size = New System.Drawing.Size(38, 13)
        Me.L_ALL_DATUM.TabIndex = 18
        Me.L_ALL_DATUM.Text = "Datum"
        '
        'ALL_DATUM
        '
        Me.ALL_DATUM.Location = New System.Drawing.Point(647, 44)
        Me.ALL_DATUM.MaxLength = 10
        Me.ALL_DATUM.Name = "ALL_DATUM"
        Me.ALL_DATUM.Size = New System.Drawing.Size(117, 20)
        Me.ALL_DATUM.TabIndex = 17
        '
        'L_ALL_PROJEKTNUMMER
        '
        Me.L_ALL_PROJEKTNUMMER.AutoSize = True
        Me.L_ALL_PROJEKTNUMMER.Location = New System.Drawing.Point(375, 47)
        Me.L_ALL_PROJEKTNUMMER.Name = "L_ALL_PROJEKTNUMMER"
        Me.L_ALL_PROJEKTNUMMER.Size = New System.Drawing.Size(77, 13)
        Me.L_ALL_PROJEKTNUMMER.TabIndex = 16
        Me.L_ALL_PROJEKTNUMMER.Text = "Projektnummer"
        '
        'ALL_Projektnummer
        '
        Me.ALL_Projektnummer.Location = New System.Drawing.Point(458, 44)
        Me.ALL_Projektnummer.Name = "ALL_Projektnummer"
        Me.ALL_Projektnummer.Size = New System.Drawing.Size(128, 20)
        Me.ALL_Projektnummer.TabIndex = 15
        '
        'L_ALL_BAUHERR
        '
        Me.L_ALL_BAUHERR.AutoSize = True
        Me.L_ALL_BAUHERR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_ALL_BAUHERR.Location = New System.Drawing.Point(6, 20)
        Me.L_ALL_BAUHERR.Name = "L_ALL_BAUHERR"
        Me.L_ALL_BAUHERR.Size = New System.Drawing.Size(50, 13)
        Me.L_ALL_BAUHERR.TabIndex = 14
        Me.L_ALL_BAUHERR.Text = "KUNDE"
        '
        'L_ALL_KOPFTEXT
        '
        Me.L_ALL_KOPFTEXT.AutoSize = True
        Me.L_ALL_KOPFTEXT.Location = New System.Drawing.Point(6, 212)
        Me.L_ALL_KOPFTEXT.Name = "L_ALL_KOPFTEXT"
        Me.L_ALL_KOPFTEXT.Size = New System.Drawing.Size(61, 13)
        Me.L_ALL_KOPFTEXT.TabIndex = 13
        Me.L_ALL_KOPFTEXT.Text = "Bemerkung"
        '
        'ALL_KOPFTEXT
        '
        Me.ALL_KOPFTEXT.Location = New System.Drawing.Point(84, 209)
        Me.ALL_KOPFTEXT.Multiline = True
        Me.ALL_KOPFTEXT.Name = "ALL_KOPFTEXT"
        Me.ALL_KOPFTEXT.Size = New System.Drawing.Size(725, 131)
        Me.ALL_KOPFTEXT.TabIndex = 12
        '
        'L_ALL_BH_MAIL
        '
        Me.L_ALL_BH_MAIL.AutoSize = True
        Me.L_ALL_BH_MAIL.Location = New System.Drawing.Point(6, 186)
        Me.L_ALL_BH_MAIL.Name = "L_ALL_BH_MAIL"
        Me.L_ALL_BH_MAIL.Size = New System.Drawing.Size(31, 13)
        Me.L_ALL_BH_MAIL.TabIndex = 11
        Me.L_ALL_BH_MAIL.Text = "email"
        '
        'ALL_BH_MAIL
        '
        Me.ALL_BH_MAIL.Location = New System.Drawing.Point(84, 183)
        Me.ALL_BH_MAIL.Name = "ALL_BH_MAIL"
        Me.ALL_BH_MAIL.Size = New System.Drawing.Size(253, 20)
        Me.ALL_BH_MAIL.TabIndex = 10
        '
        'L_ALL_BH_FAX
        '
        Me.L_ALL_BH_FAX.AutoSize = True
        Me.L_ALL_BH_FAX.Location = New System.Drawing.Point(6, 157)
        Me.L_ALL_BH_FAX.Name = "L_ALL_BH_FAX"
        Me.L_ALL_BH_FAX.Size = New System.Drawing.Size(42, 13)
        Me.L_ALL_BH_FAX.TabIndex = 9
        Me.L_ALL_BH_FAX.Text = "Telefax"
        '
        'ALL_BH_FAX
        '
        Me.ALL_BH_FAX.Location = New System.Drawing.Point(84, 154)
        Me.ALL_BH_FAX.Name = "ALL_BH_FAX"
        Me.ALL_BH_FAX.Size = New System.Drawing.Size(253, 20)
        Me.ALL_BH_FAX.TabIndex = 8
        '
        'L_ALL_BH_TEL
        '
        Me.L_ALL_BH_TEL.AutoSize = True
        Me.L_ALL_BH_TEL.Location = New System.Drawing.Point(6, 131)
        Me.L_ALL_BH_TEL.Name = "L_ALL_BH_TEL"
        Me.L_ALL_BH_TEL.Size = New System.Drawing.Size(43, 13)
        Me.L_ALL_BH_TEL.TabIndex = 7
        Me.L_ALL_BH_TEL.Text = "Telefon"
        '
        'ALL_BH_TEL
        '
        Me.ALL_BH_TEL.Location = New System.Drawing.Point(84, 128)
        Me.ALL_BH_TEL.Name = "ALL_BH_TEL"
        Me.ALL_BH_TEL.Size = New System.Drawing.Size(253, 20)
        Me.ALL_BH_TEL.TabIndex = 6
        '
        'L_ALL_BH_ORT
        '
        Me.L_ALL_BH_ORT.AutoSize = True
        Me.L_ALL_BH_ORT.Location = New System.Drawing.Point(6, 99)
        Me.L_ALL_BH_ORT.Name = "L_ALL_BH_ORT"
        Me.L_ALL_BH_ORT.Size = New System.Drawing.Size(52, 13)
        Me.L_ALL_BH_ORT.TabIndex = 5
        Me.L_ALL_BH_ORT.Text = "PLZ / Ort"
        '
        'ALL_BH_ORT
        '
        Me.ALL_BH_ORT.Location = New System.Drawing.Point(84, 96)
        Me.ALL_BH_ORT.Name = "ALL_BH_ORT"
        Me.ALL_BH_ORT.Size = New System.Drawing.Size(253, 20)
        Me.ALL_BH_ORT.TabIndex = 4
        '
        'L_ALL_BH_STRASSE
        '
        Me.L_ALL_BH_STRASSE.AutoSize = True
        Me.L_ALL_BH_STRASSE.Location = New System.Drawing.Point(6, 73)
        Me.L_ALL_BH_STRASSE.Name = "L_ALL_BH_STRASSE"
        Me.L_ALL_BH_STRASSE.Size = New System.Drawing.Size(42, 13)
        Me.L_ALL_BH_STRASSE.TabIndex = 3
        Me.L_ALL_BH_STRASSE.Text = "Strasse"
        '
        'ALL_BH_STRASSE
        '
        Me.ALL_BH_STRASSE.Location = New System.Drawing.Point(84, 70)
        Me.ALL_BH_STRASSE.Name = "ALL_BH_STRASSE"
        Me.ALL_BH_STRASSE.Size = New System.Drawing.Size(253, 20)
        Me.ALL_BH_STRASSE.TabIndex = 2
        '
        'L_ALL_NAME
        '
        Me.L_ALL_NAME.AutoSize = True
        Me.L_ALL_NAME.Location = New System.Drawing.Point(6, 47)
        Me.L_ALL_NAME.Name = "L_ALL_NAME"
        Me.L_ALL_NAME.Size = New System.Drawing.Size(35, 13)
        Me.L_ALL_NAME.TabIndex = 1
        Me.L_ALL_NAME.Text = "Name"
        '
        'ALL_BH_Text
        '
        Me.ALL_BH_Text.Location = New System.Drawing.Point(84, 44)
        Me.ALL_BH_Text.Name = "ALL_BH_Text"
        Me.ALL_BH_Text.Size = New System.Drawing.Size(253, 20)
        Me.ALL_BH_Text.TabIndex = 1
        '
        'TAB_KG
        '
        Me.TAB_KG.Controls.Add(Me.KG_R12_HKL)
        Me.TAB_KG.Controls.Add(Me.KG_R12_HR)
        Me.TAB_KG.Controls.Add(Me.KG_R12_VA)
        Me.TAB_KG.Controls.Add(Me.KG_R12_HK)
        Me.TAB_KG.Controls.Add(Me.KG_R12_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R12_B)
        Me.TAB_KG.Controls.Add(Me.KG_R12_L)
        Me.TAB_KG.Controls.Add(Me.KG_R12)
        Me.TAB_KG.Controls.Add(Me.KG_R11_HKL)
        Me.TAB_KG.Controls.Add(Me.KG_R11_HR)
        Me.TAB_KG.Controls.Add(Me.KG_R11_VA)
        Me.TAB_KG.Controls.Add(Me.KG_R11_HK)
        Me.TAB_KG.Controls.Add(Me.KG_R11_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R11_B)
        Me.TAB_KG.Controls.Add(Me.KG_R11_L)
        Me.TAB_KG.Controls.Add(Me.KG_R11)
        Me.TAB_KG.Controls.Add(Me.KG_R10_HKL)
        Me.TAB_KG.Controls.Add(Me.KG_R10_HR)
        Me.TAB_KG.Controls.Add(Me.KG_R10_VA)
        Me.TAB_KG.Controls.Add(Me.KG_R10_HK)
        Me.TAB_KG.Controls.Add(Me.KG_R10_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R10_B)
        Me.TAB_KG.Controls.Add(Me.KG_R10_L)
        Me.TAB_KG.Controls.Add(Me.KG_R10)
        Me.TAB_KG.Controls.Add(Me.KG_R9_HKL)
        Me.TAB_KG.Controls.Add(Me.KG_R9_HR)
        Me.TAB_KG.Controls.Add(Me.KG_R9_VA)
        Me.TAB_KG.Controls.Add(Me.KG_R9_HK)
        Me.TAB_KG.Controls.Add(Me.KG_R9_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R9_B)
        Me.TAB_KG.Controls.Add(Me.KG_R9_L)
        Me.TAB_KG.Controls.Add(Me.KG_R9)
        Me.TAB_KG.Controls.Add(Me.L_KG_NAME)
        Me.TAB_KG.Controls.Add(Me.KG_NAME)
        Me.TAB_KG.Controls.Add(Me.KG_MEMO)
        Me.TAB_KG.Controls.Add(Me.Label155)
        Me.TAB_KG.Controls.Add(Me.Label150)
        Me.TAB_KG.Controls.Add(Me.KG_SCHRANK16er)
        Me.TAB_KG.Controls.Add(Me.Label151)
        Me.TAB_KG.Controls.Add(Me.KG_SCHRANK11er)
        Me.TAB_KG.Controls.Add(Me.Label152)
        Me.TAB_KG.Controls.Add(Me.KG_SCHRANK9er)
        Me.TAB_KG.Controls.Add(Me.Label153)
        Me.TAB_KG.Controls.Add(Me.KG_SCHRANK6er)
        Me.TAB_KG.Controls.Add(Me.Label154)
        Me.TAB_KG.Controls.Add(Me.KG_SCHRANK3er)
        Me.TAB_KG.Controls.Add(Me.Label149)
        Me.TAB_KG.Controls.Add(Me.Label146)
        Me.TAB_KG.Controls.Add(Me.KG_R7_HKL)
        Me.TAB_KG.Controls.Add(Me.KG_R8_HKL)
        Me.TAB_KG.Controls.Add(Me.KG_R6_HKL)
        Me.TAB_KG.Controls.Add(Me.KG_R5_HKL)
        Me.TAB_KG.Controls.Add(Me.KG_R3_HKL)
        Me.TAB_KG.Controls.Add(Me.KG_R4_HKL)
        Me.TAB_KG.Controls.Add(Me.KG_R2_HKL)
        Me.TAB_KG.Controls.Add(Me.KG_R1_HKL)
        Me.TAB_KG.Controls.Add(Me.Label133)
        Me.TAB_KG.Controls.Add(Me.Label134)
        Me.TAB_KG.Controls.Add(Me.KG_Klemmverschraubungen)
        Me.TAB_KG.Controls.Add(Me.Label131)
        Me.TAB_KG.Controls.Add(Me.Label132)
        Me.TAB_KG.Controls.Add(Me.KG_KLEMMLEISTE)
        Me.TAB_KG.Controls.Add(Me.Label12)
        Me.TAB_KG.Controls.Add(Me.Label108)
        Me.TAB_KG.Controls.Add(Me.Label129)
        Me.TAB_KG.Controls.Add(Me.KG_THERMOSTAT)
        Me.TAB_KG.Controls.Add(Me.Label130)
        Me.TAB_KG.Controls.Add(Me.KG_STELLANTRIEBE)
        Me.TAB_KG.Controls.Add(Me.Label111)
        Me.TAB_KG.Controls.Add(Me.Label112)
        Me.TAB_KG.Controls.Add(Me.KG_Multiset)
        Me.TAB_KG.Controls.Add(Me.Label100)
        Me.TAB_KG.Controls.Add(Me.Label101)
        Me.TAB_KG.Controls.Add(Me.Label102)
        Me.TAB_KG.Controls.Add(Me.Label103)
        Me.TAB_KG.Controls.Add(Me.Label104)
        Me.TAB_KG.Controls.Add(Me.Label105)
        Me.TAB_KG.Controls.Add(Me.Label106)
        Me.TAB_KG.Controls.Add(Me.Label107)
        Me.TAB_KG.Controls.Add(Me.Label109)
        Me.TAB_KG.Controls.Add(Me.Label110)
        Me.TAB_KG.Controls.Add(Me.Label33)
        Me.TAB_KG.Controls.Add(Me.KG_KLEBEBAND)
        Me.TAB_KG.Controls.Add(Me.Label9)
        Me.TAB_KG.Controls.Add(Me.KG_Rundprofil)
        Me.TAB_KG.Controls.Add(Me.Label32)
        Me.TAB_KG.Controls.Add(Me.KG_TACKERNADELN)
        Me.TAB_KG.Controls.Add(Me.Label31)
        Me.TAB_KG.Controls.Add(Me.KG_ESTRICHEMULSION)
        Me.TAB_KG.Controls.Add(Me.Label3)
        Me.TAB_KG.Controls.Add(Me.KG_R7_HR)
        Me.TAB_KG.Controls.Add(Me.KG_R8_HR)
        Me.TAB_KG.Controls.Add(Me.KG_R6_HR)
        Me.TAB_KG.Controls.Add(Me.KG_R5_HR)
        Me.TAB_KG.Controls.Add(Me.KG_R3_HR)
        Me.TAB_KG.Controls.Add(Me.KG_R4_HR)
        Me.TAB_KG.Controls.Add(Me.KG_R2_HR)
        Me.TAB_KG.Controls.Add(Me.KG_R1_HR)
        Me.TAB_KG.Controls.Add(Me.KG_R8_VA)
        Me.TAB_KG.Controls.Add(Me.KG_R7_VA)
        Me.TAB_KG.Controls.Add(Me.KG_R6_VA)
        Me.TAB_KG.Controls.Add(Me.KG_R5_VA)
        Me.TAB_KG.Controls.Add(Me.KG_R4_VA)
        Me.TAB_KG.Controls.Add(Me.KG_R3_VA)
        Me.TAB_KG.Controls.Add(Me.KG_R2_VA)
        Me.TAB_KG.Controls.Add(Me.Label30)
        Me.TAB_KG.Controls.Add(Me.KG_R1_VA)
        Me.TAB_KG.Controls.Add(Me.Label27)
        Me.TAB_KG.Controls.Add(Me.KG_12er)
        Me.TAB_KG.Controls.Add(Me.Label28)
        Me.TAB_KG.Controls.Add(Me.KG_11er)
        Me.TAB_KG.Controls.Add(Me.Label24)
        Me.TAB_KG.Controls.Add(Me.KG_10er)
        Me.TAB_KG.Controls.Add(Me.Label25)
        Me.TAB_KG.Controls.Add(Me.KG_9er)
        Me.TAB_KG.Controls.Add(Me.Label26)
        Me.TAB_KG.Controls.Add(Me.KG_8er)
        Me.TAB_KG.Controls.Add(Me.Label22)
        Me.TAB_KG.Controls.Add(Me.KG_7er)
        Me.TAB_KG.Controls.Add(Me.Label23)
        Me.TAB_KG.Controls.Add(Me.KG_6er)
        Me.TAB_KG.Controls.Add(Me.Label20)
        Me.TAB_KG.Controls.Add(Me.KG_5er)
        Me.TAB_KG.Controls.Add(Me.Label21)
        Me.TAB_KG.Controls.Add(Me.KG_4er)
        Me.TAB_KG.Controls.Add(Me.Label19)
        Me.TAB_KG.Controls.Add(Me.KG_3er)
        Me.TAB_KG.Controls.Add(Me.Label18)
        Me.TAB_KG.Controls.Add(Me.KG_2er)
        Me.TAB_KG.Controls.Add(Me.Label17)
        Me.TAB_KG.Controls.Add(Me.Label16)
        Me.TAB_KG.Controls.Add(Me.KG_Randdämmstreifen)
        Me.TAB_KG.Controls.Add(Me.Label15)
        Me.TAB_KG.Controls.Add(Me.KG_FÜHRUNGSBÖGEN)
        Me.TAB_KG.Controls.Add(Me.Label14)
        Me.TAB_KG.Controls.Add(Me.KG_SCHUTZROHR)
        Me.TAB_KG.Controls.Add(Me.Label13)
        Me.TAB_KG.Controls.Add(Me.KG_FUGENSCHUTZPROFIL)
        Me.TAB_KG.Controls.Add(Me.Label11)
        Me.TAB_KG.Controls.Add(Me.Label10)
        Me.TAB_KG.Controls.Add(Me.L_DAEMMUNG)
        Me.TAB_KG.Controls.Add(Me.KG_DÄMMUNG)
        Me.TAB_KG.Controls.Add(Me.Label8)
        Me.TAB_KG.Controls.Add(Me.Label7)
        Me.TAB_KG.Controls.Add(Me.Label6)
        Me.TAB_KG.Controls.Add(Me.Label5)
        Me.TAB_KG.Controls.Add(Me.Label4)
        Me.TAB_KG.Controls.Add(Me.Label2)
        Me.TAB_KG.Controls.Add(Me.Label1)
        Me.TAB_KG.Controls.Add(Me.KG_HR)
        Me.TAB_KG.Controls.Add(Me.KG_HK)
        Me.TAB_KG.Controls.Add(Me.KG_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R7_HK)
        Me.TAB_KG.Controls.Add(Me.KG_R8_HK)
        Me.TAB_KG.Controls.Add(Me.KG_R6_HK)
        Me.TAB_KG.Controls.Add(Me.KG_R5_HK)
        Me.TAB_KG.Controls.Add(Me.KG_R7_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R8_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R6_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R5_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R7_B)
        Me.TAB_KG.Controls.Add(Me.KG_R8_B)
        Me.TAB_KG.Controls.Add(Me.KG_R6_B)
        Me.TAB_KG.Controls.Add(Me.KG_R5_B)
        Me.TAB_KG.Controls.Add(Me.KG_R7_L)
        Me.TAB_KG.Controls.Add(Me.KG_R8_L)
        Me.TAB_KG.Controls.Add(Me.KG_R6_L)
        Me.TAB_KG.Controls.Add(Me.KG_R5_L)
        Me.TAB_KG.Controls.Add(Me.KG_R7)
        Me.TAB_KG.Controls.Add(Me.KG_R8)
        Me.TAB_KG.Controls.Add(Me.KG_R6)
        Me.TAB_KG.Controls.Add(Me.KG_R5)
        Me.TAB_KG.Controls.Add(Me.KG_R3_HK)
        Me.TAB_KG.Controls.Add(Me.KG_R4_HK)
        Me.TAB_KG.Controls.Add(Me.KG_R2_HK)
        Me.TAB_KG.Controls.Add(Me.KG_R1_HK)
        Me.TAB_KG.Controls.Add(Me.KG_R3_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R4_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R2_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R1_QM)
        Me.TAB_KG.Controls.Add(Me.KG_R3_B)
        Me.TAB_KG.Controls.Add(Me.KG_R4_B)
        Me.TAB_KG.Controls.Add(Me.KG_R2_B)
        Me.TAB_KG.Controls.Add(Me.KG_R1_B)
        Me.TAB_KG.Controls.Add(Me.KG_R3_L)
        Me.TAB_KG.Controls.Add(Me.KG_R4_L)
        Me.TAB_KG.Controls.Add(Me.KG_R2_L)
        Me.TAB_KG.Controls.Add(Me.KG_R1_L)
        Me.TAB_KG.Controls.Add(Me.KG_R3)
        Me.TAB_KG.Controls.Add(Me.KG_R4)
        Me.TAB_KG.Controls.Add(Me.KG_R2)
        Me.TAB_KG.Controls.Add(Me.KG_R1)
        Me.TAB_KG.Location = New System.Drawing.Point(4, 22)
        Me.TAB_KG.Name = "TAB_KG"
        Me.TAB_KG.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_KG.Size = New System.Drawing.Size(828, 533)
        Me.TAB_KG.TabIndex = 0
        Me.TAB_KG.Text = "Kellergeschoss"
        Me.TAB_KG.UseVisualStyleBackColor = True
        '
        'KG_R12_HKL
        '
        Me.KG_R12_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R12_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R12_HKL.Enabled = False
        Me.KG_R12_HKL.Location = New System.Drawing.Point(391, 386)
        Me.KG_R12_HKL.Name = "KG_R12_HKL"
        Me.KG_R12_HKL.Size = New System.Drawing.Size(34, 13)
        Me.KG_R12_HKL.TabIndex = 95
        Me.KG_R12_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R12_HR
        '
        Me.KG_R12_HR.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R12_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R12_HR.Location = New System.Drawing.Point(351, 386)
        Me.KG_R12_HR.Name = "KG_R12_HR"
        Me.KG_R12_HR.Size = New System.Drawing.Size(34, 20)
        Me.KG_R12_HR.TabIndex = 94
        Me.KG_R12_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R12_VA
        '
        Me.KG_R12_VA.AllowDrop = True
        Me.KG_R12_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.KG_R12_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R12_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KG_R12_VA.FormattingEnabled = True
        Me.KG_R12_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R12_VA.Location = New System.Drawing.Point(143, 386)
        Me.KG_R12_VA.Name = "KG_R12_VA"
        Me.KG_R12_VA.Size = New System.Drawing.Size(64, 21)
        Me.KG_R12_VA.Sorted = True
        Me.KG_R12_VA.TabIndex = 89
        '
        'KG_R12_HK
        '
        Me.KG_R12_HK.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R12_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R12_HK.Location = New System.Drawing.Point(322, 386)
        Me.KG_R12_HK.Name = "KG_R12_HK"
        Me.KG_R12_HK.Size = New System.Drawing.Size(23, 20)
        Me.KG_R12_HK.TabIndex = 93
        Me.KG_R12_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R12_QM
        '
        Me.KG_R12_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R12_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R12_QM.Location = New System.Drawing.Point(282, 386)
        Me.KG_R12_QM.Name = "KG_R12_QM"
        Me.KG_R12_QM.ReadOnly = True
        Me.KG_R12_QM.Size = New System.Drawing.Size(34, 13)
        Me.KG_R12_QM.TabIndex = 92
        Me.KG_R12_QM.TabStop = False
        Me.KG_R12_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R12_B
        '
        Me.KG_R12_B.Location = New System.Drawing.Point(245, 386)
        Me.KG_R12_B.Name = "KG_R12_B"
        Me.KG_R12_B.Size = New System.Drawing.Size(31, 20)
        Me.KG_R12_B.TabIndex = 91
        Me.KG_R12_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R12_L
        '
        Me.KG_R12_L.Location = New System.Drawing.Point(213, 386)
        Me.KG_R12_L.Name = "KG_R12_L"
        Me.KG_R12_L.Size = New System.Drawing.Size(31, 20)
        Me.KG_R12_L.TabIndex = 90
        Me.KG_R12_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R12
        '
        Me.KG_R12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KG_R12.Location = New System.Drawing.Point(7, 386)
        Me.KG_R12.MaxLength = 13
        Me.KG_R12.Name = "KG_R12"
        Me.KG_R12.Size = New System.Drawing.Size(130, 20)
        Me.KG_R12.TabIndex = 88
        '
        'KG_R11_HKL
        '
        Me.KG_R11_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R11_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R11_HKL.Enabled = False
        Me.KG_R11_HKL.Location = New System.Drawing.Point(391, 356)
        Me.KG_R11_HKL.Name = "KG_R11_HKL"
        Me.KG_R11_HKL.Size = New System.Drawing.Size(34, 13)
        Me.KG_R11_HKL.TabIndex = 87
        Me.KG_R11_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R11_HR
        '
        Me.KG_R11_HR.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R11_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R11_HR.Location = New System.Drawing.Point(351, 356)
        Me.KG_R11_HR.Name = "KG_R11_HR"
        Me.KG_R11_HR.Size = New System.Drawing.Size(34, 20)
        Me.KG_R11_HR.TabIndex = 86
        Me.KG_R11_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R11_VA
        '
        Me.KG_R11_VA.AllowDrop = True
        Me.KG_R11_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.KG_R11_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R11_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KG_R11_VA.FormattingEnabled = True
        Me.KG_R11_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R11_VA.Location = New System.Drawing.Point(143, 356)
        Me.KG_R11_VA.Name = "KG_R11_VA"
        Me.KG_R11_VA.Size = New System.Drawing.Size(64, 21)
        Me.KG_R11_VA.Sorted = True
        Me.KG_R11_VA.TabIndex = 81
        '
        'KG_R11_HK
        '
        Me.KG_R11_HK.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R11_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R11_HK.Location = New System.Drawing.Point(322, 356)
        Me.KG_R11_HK.Name = "KG_R11_HK"
        Me.KG_R11_HK.Size = New System.Drawing.Size(23, 20)
        Me.KG_R11_HK.TabIndex = 85
        Me.KG_R11_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R11_QM
        '
        Me.KG_R11_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R11_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R11_QM.Location = New System.Drawing.Point(282, 356)
        Me.KG_R11_QM.Name = "KG_R11_QM"
        Me.KG_R11_QM.ReadOnly = True
        Me.KG_R11_QM.Size = New System.Drawing.Size(34, 13)
        Me.KG_R11_QM.TabIndex = 84
        Me.KG_R11_QM.TabStop = False
        Me.KG_R11_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R11_B
        '
        Me.KG_R11_B.Location = New System.Drawing.Point(245, 356)
        Me.KG_R11_B.Name = "KG_R11_B"
        Me.KG_R11_B.Size = New System.Drawing.Size(31, 20)
        Me.KG_R11_B.TabIndex = 83
        Me.KG_R11_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R11_L
        '
        Me.KG_R11_L.Location = New System.Drawing.Point(213, 356)
        Me.KG_R11_L.Name = "KG_R11_L"
        Me.KG_R11_L.Size = New System.Drawing.Size(31, 20)
        Me.KG_R11_L.TabIndex = 82
        Me.KG_R11_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R11
        '
        Me.KG_R11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R11.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KG_R11.Location = New System.Drawing.Point(7, 356)
        Me.KG_R11.MaxLength = 13
        Me.KG_R11.Name = "KG_R11"
        Me.KG_R11.Size = New System.Drawing.Size(130, 20)
        Me.KG_R11.TabIndex = 80
        '
        'KG_R10_HKL
        '
        Me.KG_R10_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R10_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R10_HKL.Enabled = False
        Me.KG_R10_HKL.Location = New System.Drawing.Point(391, 326)
        Me.KG_R10_HKL.Name = "KG_R10_HKL"
        Me.KG_R10_HKL.Size = New System.Drawing.Size(34, 13)
        Me.KG_R10_HKL.TabIndex = 79
        Me.KG_R10_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R10_HR
        '
        Me.KG_R10_HR.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R10_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R10_HR.Location = New System.Drawing.Point(351, 326)
        Me.KG_R10_HR.Name = "KG_R10_HR"
        Me.KG_R10_HR.Size = New System.Drawing.Size(34, 20)
        Me.KG_R10_HR.TabIndex = 78
        Me.KG_R10_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R10_VA
        '
        Me.KG_R10_VA.AllowDrop = True
        Me.KG_R10_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.KG_R10_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R10_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KG_R10_VA.FormattingEnabled = True
        Me.KG_R10_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R10_VA.Location = New System.Drawing.Point(143, 326)
        Me.KG_R10_VA.Name = "KG_R10_VA"
        Me.KG_R10_VA.Size = New System.Drawing.Size(64, 21)
        Me.KG_R10_VA.Sorted = True
        Me.KG_R10_VA.TabIndex = 73
        '
        'KG_R10_HK
        '
        Me.KG_R10_HK.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R10_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R10_HK.Location = New System.Drawing.Point(322, 326)
        Me.KG_R10_HK.Name = "KG_R10_HK"
        Me.KG_R10_HK.Size = New System.Drawing.Size(23, 20)
        Me.KG_R10_HK.TabIndex = 77
        Me.KG_R10_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R10_QM
        '
        Me.KG_R10_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R10_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R10_QM.Location = New System.Drawing.Point(282, 326)
        Me.KG_R10_QM.Name = "KG_R10_QM"
        Me.KG_R10_QM.ReadOnly = True
        Me.KG_R10_QM.Size = New System.Drawing.Size(34, 13)
        Me.KG_R10_QM.TabIndex = 76
        Me.KG_R10_QM.TabStop = False
        Me.KG_R10_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R10_B
        '
        Me.KG_R10_B.Location = New System.Drawing.Point(245, 326)
        Me.KG_R10_B.Name = "KG_R10_B"
        Me.KG_R10_B.Size = New System.Drawing.Size(31, 20)
        Me.KG_R10_B.TabIndex = 75
        Me.KG_R10_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R10_L
        '
        Me.KG_R10_L.Location = New System.Drawing.Point(213, 326)
        Me.KG_R10_L.Name = "KG_R10_L"
        Me.KG_R10_L.Size = New System.Drawing.Size(31, 20)
        Me.KG_R10_L.TabIndex = 74
        Me.KG_R10_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R10
        '
        Me.KG_R10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KG_R10.Location = New System.Drawing.Point(7, 326)
        Me.KG_R10.MaxLength = 13
        Me.KG_R10.Name = "KG_R10"
        Me.KG_R10.Size = New System.Drawing.Size(130, 20)
        Me.KG_R10.TabIndex = 72
        '
        'KG_R9_HKL
        '
        Me.KG_R9_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R9_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R9_HKL.Enabled = False
        Me.KG_R9_HKL.Location = New System.Drawing.Point(391, 296)
        Me.KG_R9_HKL.Name = "KG_R9_HKL"
        Me.KG_R9_HKL.Size = New System.Drawing.Size(34, 13)
        Me.KG_R9_HKL.TabIndex = 71
        Me.KG_R9_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R9_HR
        '
        Me.KG_R9_HR.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R9_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R9_HR.Location = New System.Drawing.Point(351, 296)
        Me.KG_R9_HR.Name = "KG_R9_HR"
        Me.KG_R9_HR.Size = New System.Drawing.Size(34, 20)
        Me.KG_R9_HR.TabIndex = 70
        Me.KG_R9_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R9_VA
        '
        Me.KG_R9_VA.AllowDrop = True
        Me.KG_R9_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.KG_R9_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R9_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KG_R9_VA.FormattingEnabled = True
        Me.KG_R9_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R9_VA.Location = New System.Drawing.Point(143, 296)
        Me.KG_R9_VA.Name = "KG_R9_VA"
        Me.KG_R9_VA.Size = New System.Drawing.Size(64, 21)
        Me.KG_R9_VA.Sorted = True
        Me.KG_R9_VA.TabIndex = 65
        '
        'KG_R9_HK
        '
        Me.KG_R9_HK.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R9_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R9_HK.Location = New System.Drawing.Point(322, 296)
        Me.KG_R9_HK.Name = "KG_R9_HK"
        Me.KG_R9_HK.Size = New System.Drawing.Size(23, 20)
        Me.KG_R9_HK.TabIndex = 69
        Me.KG_R9_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R9_QM
        '
        Me.KG_R9_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R9_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R9_QM.Location = New System.Drawing.Point(282, 296)
        Me.KG_R9_QM.Name = "KG_R9_QM"
        Me.KG_R9_QM.ReadOnly = True
        Me.KG_R9_QM.Size = New System.Drawing.Size(34, 13)
        Me.KG_R9_QM.TabIndex = 68
        Me.KG_R9_QM.TabStop = False
        Me.KG_R9_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R9_B
        '
        Me.KG_R9_B.Location = New System.Drawing.Point(245, 296)
        Me.KG_R9_B.Name = "KG_R9_B"
        Me.KG_R9_B.Size = New System.Drawing.Size(31, 20)
        Me.KG_R9_B.TabIndex = 67
        Me.KG_R9_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R9_L
        '
        Me.KG_R9_L.Location = New System.Drawing.Point(213, 296)
        Me.KG_R9_L.Name = "KG_R9_L"
        Me.KG_R9_L.Size = New System.Drawing.Size(31, 20)
        Me.KG_R9_L.TabIndex = 66
        Me.KG_R9_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R9
        '
        Me.KG_R9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KG_R9.Location = New System.Drawing.Point(7, 296)
        Me.KG_R9.MaxLength = 13
        Me.KG_R9.Name = "KG_R9"
        Me.KG_R9.Size = New System.Drawing.Size(130, 20)
        Me.KG_R9.TabIndex = 64
        '
        'L_KG_NAME
        '
        Me.L_KG_NAME.AutoSize = True
        Me.L_KG_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_KG_NAME.Location = New System.Drawing.Point(3, 9)
        Me.L_KG_NAME.Name = "L_KG_NAME"
        Me.L_KG_NAME.Size = New System.Drawing.Size(76, 13)
        Me.L_KG_NAME.TabIndex = 182
        Me.L_KG_NAME.Text = "Geschoßname"
        Me.L_KG_NAME.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'KG_NAME
        '
        Me.KG_NAME.BackColor = System.Drawing.SystemColors.Window
        Me.KG_NAME.Location = New System.Drawing.Point(84, 6)
        Me.KG_NAME.Name = "KG_NAME"
        Me.KG_NAME.Size = New System.Drawing.Size(231, 20)
        Me.KG_NAME.TabIndex = 97
        Me.KG_NAME.Text = "Keller"
        '
        'KG_MEMO
        '
        Me.KG_MEMO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KG_MEMO.Location = New System.Drawing.Point(13, 441)
        Me.KG_MEMO.Multiline = True
        Me.KG_MEMO.Name = "KG_MEMO"
        Me.KG_MEMO.Size = New System.Drawing.Size(430, 86)
        Me.KG_MEMO.TabIndex = 96
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(10, 421)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(36, 13)
        Me.Label155.TabIndex = 179
        Me.Label155.Text = "Memo"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(775, 486)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(35, 13)
        Me.Label150.TabIndex = 178
        Me.Label150.Text = "bis 16"
        '
        'KG_SCHRANK16er
        '
        Me.KG_SCHRANK16er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_SCHRANK16er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_SCHRANK16er.Location = New System.Drawing.Point(778, 502)
        Me.KG_SCHRANK16er.Name = "KG_SCHRANK16er"
        Me.KG_SCHRANK16er.Size = New System.Drawing.Size(27, 20)
    End Sub

End Class
