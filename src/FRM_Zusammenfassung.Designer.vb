Partial Class FRM_Zusammenfassung
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Zusammenfassung))
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.KG_Klemmverschraubungen = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.KG_KLEMMLEISTE = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.KG_THERMOSTAT = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.KG_STELLANTRIEBE = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.KG_Multiset = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.KG_KLEBEBAND = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.KG_Rundprofil = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.KG_TACKERNADELN = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.KG_ESTRICHEMULSION = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.KG_12er = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.KG_11er = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.KG_10er = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.KG_9er = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.KG_8er = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.KG_7er = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.KG_6er = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.KG_5er = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.KG_4er = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.KG_3er = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.KG_2er = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.KG_Randdämmstreifen = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.KG_FÜHRUNGSBÖGEN = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.KG_SCHUTZROHR = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.KG_FUGENSCHUTZPROFIL = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.L_DÄMMUNG = New System.Windows.Forms.Label()
        Me.KG_DÄMMUNG = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.KG_HR = New System.Windows.Forms.TextBox()
        Me.EG_Klemmverschraubungen = New System.Windows.Forms.TextBox()
        Me.EG_KLEMMLEISTE = New System.Windows.Forms.TextBox()
        Me.EG_THERMOSTAT = New System.Windows.Forms.TextBox()
        Me.EG_STELLANTRIEBE = New System.Windows.Forms.TextBox()
        Me.EG_Multiset = New System.Windows.Forms.TextBox()
        Me.EG_KLEBEBAND = New System.Windows.Forms.TextBox()
        Me.EG_Rundprofil = New System.Windows.Forms.TextBox()
        Me.EG_TACKERNADELN = New System.Windows.Forms.TextBox()
        Me.EG_ESTRICHEMULSION = New System.Windows.Forms.TextBox()
        Me.EG_12er = New System.Windows.Forms.TextBox()
        Me.EG_11er = New System.Windows.Forms.TextBox()
        Me.EG_10er = New System.Windows.Forms.TextBox()
        Me.EG_9er = New System.Windows.Forms.TextBox()
        Me.EG_8er = New System.Windows.Forms.TextBox()
        Me.EG_7er = New System.Windows.Forms.TextBox()
        Me.EG_6er = New System.Windows.Forms.TextBox()
        Me.EG_5er = New System.Windows.Forms.TextBox()
        Me.EG_4er = New System.Windows.Forms.TextBox()
        Me.EG_3er = New System.Windows.Forms.TextBox()
        Me.EG_2er = New System.Windows.Forms.TextBox()
        Me.EG_Randdämmstreifen = New System.Windows.Forms.TextBox()
        Me.EG_FÜHRUNGSBÖGEN = New System.Windows.Forms.TextBox()
        Me.EG_SCHUTZROHR = New System.Windows.Forms.TextBox()
        Me.EG_FUGENSCHUTZPROFIL = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EG_DÄMMUNG = New System.Windows.Forms.TextBox()
        Me.EG_HR = New System.Windows.Forms.TextBox()
        Me.OG1_Klemmverschraubungen = New System.Windows.Forms.TextBox()
        Me.OG1_KLEMMLEISTE = New System.Windows.Forms.TextBox()
        Me.OG1_THERMOSTAT = New System.Windows.Forms.TextBox()
        Me.OG1_STELLANTRIEBE = New System.Windows.Forms.TextBox()
        Me.OG1_Multiset = New System.Windows.Forms.TextBox()
        Me.OG1_KLEBEBAND = New System.Windows.Forms.TextBox()
        Me.OG1_Rundprofil = New System.Windows.Forms.TextBox()
        Me.OG1_TACKERNADELN = New System.Windows.Forms.TextBox()
        Me.OG1_ESTRICHEMULSION = New System.Windows.Forms.TextBox()
        Me.OG1_12er = New System.Windows.Forms.TextBox()
        Me.OG1_11er = New System.Windows.Forms.TextBox()
        Me.OG1_10er = New System.Windows.Forms.TextBox()
        Me.OG1_9er = New System.Windows.Forms.TextBox()
        Me.OG1_8er = New System.Windows.Forms.TextBox()
        Me.OG1_7er = New System.Windows.Forms.TextBox()
        Me.OG1_6er = New System.Windows.Forms.TextBox()
        Me.OG1_5er = New System.Windows.Forms.TextBox()
        Me.OG1_4er = New System.Windows.Forms.TextBox()
        Me.OG1_3er = New System.Windows.Forms.TextBox()
        Me.OG1_2er = New System.Windows.Forms.TextBox()
        Me.OG1_Randdämmstreifen = New System.Windows.Forms.TextBox()
        Me.OG1_FÜHRUNGSBÖGEN = New System.Windows.Forms.TextBox()
        Me.OG1_SCHUTZROHR = New System.Windows.Forms.TextBox()
        Me.OG1_FUGENSCHUTZPROFIL = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OG1_DÄMMUNG = New System.Windows.Forms.TextBox()
        Me.OG1_HR = New System.Windows.Forms.TextBox()
        Me.DG_Klemmverschraubungen = New System.Windows.Forms.TextBox()
        Me.DG_KLEMMLEISTE = New System.Windows.Forms.TextBox()
        Me.DG_THERMOSTAT = New System.Windows.Forms.TextBox()
        Me.DG_STELLANTRIEBE = New System.Windows.Forms.TextBox()
        Me.DG_Multiset = New System.Windows.Forms.TextBox()
        Me.DG_KLEBEBAND = New System.Windows.Forms.TextBox()
        Me.DG_Rundprofil = New System.Windows.Forms.TextBox()
        Me.DG_TACKERNADELN = New System.Windows.Forms.TextBox()
        Me.DG_ESTRICHEMULSION = New System.Windows.Forms.TextBox()
        Me.DG_12er = New System.Windows.Forms.TextBox()
        Me.DG_11er = New System.Windows.Forms.TextBox()
        Me.DG_10er = New System.Windows.Forms.TextBox()
        Me.DG_9er = New System.Windows.Forms.TextBox()
        Me.DG_8er = New System.Windows.Forms.TextBox()
        Me.DG_7er = New System.Windows.Forms.TextBox()
        Me.DG_6er = New System.Windows.Forms.TextBox()
        Me.DG_5er = New System.Windows.Forms.TextBox()
        Me.DG_4er = New System.Windows.Forms.TextBox()
        Me.DG_3er = New System.Windows.Forms.TextBox()
        Me.DG_2er = New System.Windows.Forms.TextBox()
        Me.DG_Randdämmstreifen = New System.Windows.Forms.TextBox()
        Me.DG_FÜHRUNGSBÖGEN = New System.Windows.Forms.TextBox()
        Me.DG_SCHUTZROHR = New System.Windows.Forms.TextBox()
        Me.DG_FUGENSCHUTZPROFIL = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DG_DÄMMUNG = New System.Windows.Forms.TextBox()
        Me.DG_HR = New System.Windows.Forms.TextBox()
        Me.OG2_Klemmverschraubungen = New System.Windows.Forms.TextBox()
        Me.OG2_KLEMMLEISTE = New System.Windows.Forms.TextBox()
        Me.OG2_THERMOSTAT = New System.Windows.Forms.TextBox()
        Me.OG2_STELLANTRIEBE = New System.Windows.Forms.TextBox()
        Me.OG2_Multiset = New System.Windows.Forms.TextBox()
        Me.OG2_KLEBEBAND = New System.Windows.Forms.TextBox()
        Me.OG2_Rundprofil = New System.Windows.Forms.TextBox()
        Me.OG2_TACKERNADELN = New System.Windows.Forms.TextBox()
        Me.OG2_ESTRICHEMULSION = New System.Windows.Forms.TextBox()
        Me.OG2_12er = New System.Windows.Forms.TextBox()
        Me.OG2_11er = New System.Windows.Forms.TextBox()
        Me.OG2_10er = New System.Windows.Forms.TextBox()
        Me.OG2_9er = New System.Windows.Forms.TextBox()
        Me.OG2_8er = New System.Windows.Forms.TextBox()
        Me.OG2_7er = New System.Windows.Forms.TextBox()
        Me.OG2_6er = New System.Windows.Forms.TextBox()
        Me.OG2_5er = New System.Windows.Forms.TextBox()
        Me.OG2_4er = New System.Windows.Forms.TextBox()
        Me.OG2_3er = New System.Windows.Forms.TextBox()
        Me.OG2_2er = New System.Windows.Forms.TextBox()
        Me.OG2_Randdämmstreifen = New System.Windows.Forms.TextBox()
        Me.OG2_FÜHRUNGSBÖGEN = New System.Windows.Forms.TextBox()
        Me.OG2_SCHUTZROHR = New System.Windows.Forms.TextBox()
        Me.OG2_FUGENSCHUTZPROFIL = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OG2_DÄMMUNG = New System.Windows.Forms.TextBox()
        Me.OG2_HR = New System.Windows.Forms.TextBox()
        Me.SUM_Klemmverschraubungen = New System.Windows.Forms.TextBox()
        Me.SUM_KLEMMLEISTE = New System.Windows.Forms.TextBox()
        Me.SUM_THERMOSTAT = New System.Windows.Forms.TextBox()
        Me.SUM_STELLANTRIEBE = New System.Windows.Forms.TextBox()
        Me.SUM_Multiset = New System.Windows.Forms.TextBox()
        Me.SUM_KLEBEBAND = New System.Windows.Forms.TextBox()
        Me.SUMME_Rundprofil = New System.Windows.Forms.TextBox()
        Me.SUM_TACKERNADELN = New System.Windows.Forms.TextBox()
        Me.SUM_ESTRICHEMULSION = New System.Windows.Forms.TextBox()
        Me.SUM_12er = New System.Windows.Forms.TextBox()
        Me.SUM_11er = New System.Windows.Forms.TextBox()
        Me.SUM_10er = New System.Windows.Forms.TextBox()
        Me.SUM_9er = New System.Windows.Forms.TextBox()
        Me.SUM_8er = New System.Windows.Forms.TextBox()
        Me.SUM_7er = New System.Windows.Forms.TextBox()
        Me.SUM_6er = New System.Windows.Forms.TextBox()
        Me.SUM_5er = New System.Windows.Forms.TextBox()
        Me.SUM_4er = New System.Windows.Forms.TextBox()
        Me.SUM_3er = New System.Windows.Forms.TextBox()
        Me.SUM_2er = New System.Windows.Forms.TextBox()
        Me.SUM_Randdämmstreifen = New System.Windows.Forms.TextBox()
        Me.SUM_FÜHRUNGSBÖGEN = New System.Windows.Forms.TextBox()
        Me.SUM_SCHUTZROHR = New System.Windows.Forms.TextBox()
        Me.SUM_FUGENSCHUTZPROFIL = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SUMME_DÄMMUNG = New System.Windows.Forms.TextBox()
        Me.SUM_HR = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SUM_SCHRANK16er = New System.Windows.Forms.TextBox()
        Me.SUM_SCHRANK11er = New System.Windows.Forms.TextBox()
        Me.SUM_SCHRANK9er = New System.Windows.Forms.TextBox()
        Me.SUM_SCHRANK6er = New System.Windows.Forms.TextBox()
        Me.SUM_SCHRANK3er = New System.Windows.Forms.TextBox()
        Me.DG_SCHRANK16er = New System.Windows.Forms.TextBox()
        Me.DG_SCHRANK11er = New System.Windows.Forms.TextBox()
        Me.DG_SCHRANK9er = New System.Windows.Forms.TextBox()
        Me.DG_SCHRANK6er = New System.Windows.Forms.TextBox()
        Me.DG_SCHRANK3er = New System.Windows.Forms.TextBox()
        Me.OG2_SCHRANK16er = New System.Windows.Forms.TextBox()
        Me.OG2_SCHRANK11er = New System.Windows.Forms.TextBox()
        Me.OG2_SCHRANK9er = New System.Windows.Forms.TextBox()
        Me.OG2_SCHRANK6er = New System.Windows.Forms.TextBox()
        Me.OG2_SCHRANK3er = New System.Windows.Forms.TextBox()
        Me.OG1_SCHRANK16er = New System.Windows.Forms.TextBox()
        Me.OG1_SCHRANK11er = New System.Windows.Forms.TextBox()
        Me.OG1_SCHRANK9er = New System.Windows.Forms.TextBox()
        Me.OG1_SCHRANK6er = New System.Windows.Forms.TextBox()
        Me.OG1_SCHRANK3er = New System.Windows.Forms.TextBox()
        Me.EG_SCHRANK16er = New System.Windows.Forms.TextBox()
        Me.EG_SCHRANK11er = New System.Windows.Forms.TextBox()
        Me.EG_SCHRANK9er = New System.Windows.Forms.TextBox()
        Me.EG_SCHRANK6er = New System.Windows.Forms.TextBox()
        Me.EG_SCHRANK3er = New System.Windows.Forms.TextBox()
        Me.KG_SCHRANK16er = New System.Windows.Forms.TextBox()
        Me.KG_SCHRANK11er = New System.Windows.Forms.TextBox()
        Me.KG_SCHRANK9er = New System.Windows.Forms.TextBox()
        Me.KG_SCHRANK6er = New System.Windows.Forms.TextBox()
        Me.KG_SCHRANK3er = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(128, 185)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(17, 13)
        Me.Label133.TabIndex = 218
        Me.Label133.Text = "St"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(12, 185)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(47, 13)
        Me.Label134.TabIndex = 217
        Me.Label134.Text = "Klemmv."
        '
        'KG_Klemmverschraubungen
        '
        Me.KG_Klemmverschraubungen.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_Klemmverschraubungen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_Klemmverschraubungen.Location = New System.Drawing.Point(157, 185)
        Me.KG_Klemmverschraubungen.Name = "KG_Klemmverschraubungen"
        Me.KG_Klemmverschraubungen.Size = New System.Drawing.Size(48, 13)
        Me.KG_Klemmverschraubungen.TabIndex = 36
        Me.KG_Klemmverschraubungen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(127, 337)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(17, 13)
        Me.Label131.TabIndex = 216
        Me.Label131.Text = "St"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(13, 337)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(62, 13)
        Me.Label132.TabIndex = 215
        Me.Label132.Text = "Klemmleiste"
        '
        'KG_KLEMMLEISTE
        '
        Me.KG_KLEMMLEISTE.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_KLEMMLEISTE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_KLEMMLEISTE.Location = New System.Drawing.Point(157, 337)
        Me.KG_KLEMMLEISTE.Name = "KG_KLEMMLEISTE"
        Me.KG_KLEMMLEISTE.Size = New System.Drawing.Size(48, 13)
        Me.KG_KLEMMLEISTE.TabIndex = 84
        Me.KG_KLEMMLEISTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(127, 318)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 13)
        Me.Label12.TabIndex = 214
        Me.Label12.Text = "St"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(127, 299)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(17, 13)
        Me.Label108.TabIndex = 213
        Me.Label108.Text = "St"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(13, 318)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(84, 13)
        Me.Label129.TabIndex = 211
        Me.Label129.Text = "Raumthermostat"
        '
        'KG_THERMOSTAT
        '
        Me.KG_THERMOSTAT.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_THERMOSTAT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_THERMOSTAT.Location = New System.Drawing.Point(157, 318)
        Me.KG_THERMOSTAT.Name = "KG_THERMOSTAT"
        Me.KG_THERMOSTAT.Size = New System.Drawing.Size(48, 13)
        Me.KG_THERMOSTAT.TabIndex = 78
        Me.KG_THERMOSTAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(13, 299)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(59, 13)
        Me.Label130.TabIndex = 210
        Me.Label130.Text = "Stellantrieb"
        '
        'KG_STELLANTRIEBE
        '
        Me.KG_STELLANTRIEBE.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_STELLANTRIEBE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_STELLANTRIEBE.Location = New System.Drawing.Point(157, 299)
        Me.KG_STELLANTRIEBE.Name = "KG_STELLANTRIEBE"
        Me.KG_STELLANTRIEBE.Size = New System.Drawing.Size(48, 13)
        Me.KG_STELLANTRIEBE.TabIndex = 72
        Me.KG_STELLANTRIEBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(128, 128)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(17, 13)
        Me.Label111.TabIndex = 170
        Me.Label111.Text = "St"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(12, 128)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(43, 13)
        Me.Label112.TabIndex = 168
        Me.Label112.Text = "Multiset"
        '
        'KG_Multiset
        '
        Me.KG_Multiset.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_Multiset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_Multiset.Location = New System.Drawing.Point(157, 128)
        Me.KG_Multiset.Name = "KG_Multiset"
        Me.KG_Multiset.Size = New System.Drawing.Size(48, 13)
        Me.KG_Multiset.TabIndex = 18
        Me.KG_Multiset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(128, 166)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(15, 13)
        Me.Label100.TabIndex = 208
        Me.Label100.Text = "m"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(130, 109)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(15, 13)
        Me.Label101.TabIndex = 166
        Me.Label101.Text = "m"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(128, 147)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(17, 13)
        Me.Label102.TabIndex = 207
        Me.Label102.Text = "St"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(127, 261)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(9, 13)
        Me.Label103.TabIndex = 206
        Me.Label103.Text = "l"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(127, 242)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(15, 13)
        Me.Label104.TabIndex = 205
        Me.Label104.Text = "m"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(126, 223)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(17, 13)
        Me.Label105.TabIndex = 204
        Me.Label105.Text = "St"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(127, 280)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(15, 13)
        Me.Label106.TabIndex = 203
        Me.Label106.Text = "m"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(126, 204)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(17, 13)
        Me.Label107.TabIndex = 202
        Me.Label107.Text = "St"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(130, 90)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(21, 13)
        Me.Label109.TabIndex = 201
        Me.Label109.Text = "qm"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(130, 71)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(15, 13)
        Me.Label110.TabIndex = 1
        Me.Label110.Text = "m"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(12, 166)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(58, 13)
        Me.Label33.TabIndex = 199
        Me.Label33.Text = "Klebeband"
        '
        'KG_KLEBEBAND
        '
        Me.KG_KLEBEBAND.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_KLEBEBAND.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_KLEBEBAND.Location = New System.Drawing.Point(157, 166)
        Me.KG_KLEBEBAND.Name = "KG_KLEBEBAND"
        Me.KG_KLEBEBAND.Size = New System.Drawing.Size(48, 13)
        Me.KG_KLEBEBAND.TabIndex = 30
        Me.KG_KLEBEBAND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 109)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 198
        Me.Label9.Text = "Rundprofil"
        '
        'KG_Rundprofil
        '
        Me.KG_Rundprofil.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_Rundprofil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_Rundprofil.Location = New System.Drawing.Point(157, 109)
        Me.KG_Rundprofil.Name = "KG_Rundprofil"
        Me.KG_Rundprofil.Size = New System.Drawing.Size(48, 13)
        Me.KG_Rundprofil.TabIndex = 12
        Me.KG_Rundprofil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(12, 147)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 13)
        Me.Label32.TabIndex = 196
        Me.Label32.Text = "Tackern."
        '
        'KG_TACKERNADELN
        '
        Me.KG_TACKERNADELN.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_TACKERNADELN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_TACKERNADELN.Location = New System.Drawing.Point(157, 147)
        Me.KG_TACKERNADELN.Name = "KG_TACKERNADELN"
        Me.KG_TACKERNADELN.Size = New System.Drawing.Size(48, 13)
        Me.KG_TACKERNADELN.TabIndex = 24
        Me.KG_TACKERNADELN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(12, 261)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 13)
        Me.Label31.TabIndex = 195
        Me.Label31.Text = "Estrichemulsion"
        '
        'KG_ESTRICHEMULSION
        '
        Me.KG_ESTRICHEMULSION.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_ESTRICHEMULSION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_ESTRICHEMULSION.Location = New System.Drawing.Point(157, 261)
        Me.KG_ESTRICHEMULSION.Name = "KG_ESTRICHEMULSION"
        Me.KG_ESTRICHEMULSION.Size = New System.Drawing.Size(48, 13)
        Me.KG_ESTRICHEMULSION.TabIndex = 60
        Me.KG_ESTRICHEMULSION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(115, 546)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 13)
        Me.Label27.TabIndex = 194
        Me.Label27.Text = "12er"
        '
        'KG_12er
        '
        Me.KG_12er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_12er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_12er.Location = New System.Drawing.Point(157, 546)
        Me.KG_12er.Name = "KG_12er"
        Me.KG_12er.Size = New System.Drawing.Size(48, 13)
        Me.KG_12er.TabIndex = 150
        Me.KG_12er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(115, 527)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 13)
        Me.Label28.TabIndex = 193
        Me.Label28.Text = "11er"
        '
        'KG_11er
        '
        Me.KG_11er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_11er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_11er.Location = New System.Drawing.Point(157, 527)
        Me.KG_11er.Name = "KG_11er"
        Me.KG_11er.Size = New System.Drawing.Size(48, 13)
        Me.KG_11er.TabIndex = 144
        Me.KG_11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(115, 508)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 13)
        Me.Label24.TabIndex = 192
        Me.Label24.Text = "10er"
        '
        'KG_10er
        '
        Me.KG_10er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_10er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_10er.Location = New System.Drawing.Point(157, 508)
        Me.KG_10er.Name = "KG_10er"
        Me.KG_10er.Size = New System.Drawing.Size(48, 13)
        Me.KG_10er.TabIndex = 138
        Me.KG_10er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(121, 489)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 13)
        Me.Label25.TabIndex = 191
        Me.Label25.Text = "9er"
        '
        'KG_9er
        '
        Me.KG_9er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_9er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_9er.Location = New System.Drawing.Point(157, 489)
        Me.KG_9er.Name = "KG_9er"
        Me.KG_9er.Size = New System.Drawing.Size(48, 13)
        Me.KG_9er.TabIndex = 132
        Me.KG_9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(121, 470)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(22, 13)
        Me.Label26.TabIndex = 190
        Me.Label26.Text = "8er"
        '
        'KG_8er
        '
        Me.KG_8er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_8er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_8er.Location = New System.Drawing.Point(157, 470)
        Me.KG_8er.Name = "KG_8er"
        Me.KG_8er.Size = New System.Drawing.Size(48, 13)
        Me.KG_8er.TabIndex = 126
        Me.KG_8er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(121, 451)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 13)
        Me.Label22.TabIndex = 189
        Me.Label22.Text = "7er"
        '
        'KG_7er
        '
        Me.KG_7er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_7er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_7er.Location = New System.Drawing.Point(157, 451)
        Me.KG_7er.Name = "KG_7er"
        Me.KG_7er.Size = New System.Drawing.Size(48, 13)
        Me.KG_7er.TabIndex = 120
        Me.KG_7er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(121, 432)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(22, 13)
        Me.Label23.TabIndex = 188
        Me.Label23.Text = "6er"
        '
        'KG_6er
        '
        Me.KG_6er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_6er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_6er.Location = New System.Drawing.Point(157, 432)
        Me.KG_6er.Name = "KG_6er"
        Me.KG_6er.Size = New System.Drawing.Size(48, 13)
        Me.KG_6er.TabIndex = 114
        Me.KG_6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(121, 413)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(22, 13)
        Me.Label20.TabIndex = 187
        Me.Label20.Text = "5er"
        '
        'KG_5er
        '
        Me.KG_5er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_5er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_5er.Location = New System.Drawing.Point(157, 413)
        Me.KG_5er.Name = "KG_5er"
        Me.KG_5er.Size = New System.Drawing.Size(48, 13)
        Me.KG_5er.TabIndex = 108
        Me.KG_5er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(121, 394)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 13)
        Me.Label21.TabIndex = 186
        Me.Label21.Text = "4er"
        '
        'KG_4er
        '
        Me.KG_4er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_4er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_4er.Location = New System.Drawing.Point(157, 394)
        Me.KG_4er.Name = "KG_4er"
        Me.KG_4er.Size = New System.Drawing.Size(48, 13)
        Me.KG_4er.TabIndex = 102
        Me.KG_4er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(121, 375)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 13)
        Me.Label19.TabIndex = 185
        Me.Label19.Text = "3er"
        '
        'KG_3er
        '
        Me.KG_3er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_3er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_3er.Location = New System.Drawing.Point(157, 375)
        Me.KG_3er.Name = "KG_3er"
        Me.KG_3er.Size = New System.Drawing.Size(48, 13)
        Me.KG_3er.TabIndex = 96
        Me.KG_3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(121, 356)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 13)
        Me.Label18.TabIndex = 183
        Me.Label18.Text = "2er"
        '
        'KG_2er
        '
        Me.KG_2er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_2er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_2er.Location = New System.Drawing.Point(157, 356)
        Me.KG_2er.Name = "KG_2er"
        Me.KG_2er.Size = New System.Drawing.Size(48, 13)
        Me.KG_2er.TabIndex = 90
        Me.KG_2er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 356)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 179
        Me.Label17.Text = "Verteiler"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 242)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 13)
        Me.Label16.TabIndex = 178
        Me.Label16.Text = "Randdämmstreifen"
        '
        'KG_Randdämmstreifen
        '
        Me.KG_Randdämmstreifen.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_Randdämmstreifen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_Randdämmstreifen.Location = New System.Drawing.Point(157, 242)
        Me.KG_Randdämmstreifen.Name = "KG_Randdämmstreifen"
        Me.KG_Randdämmstreifen.Size = New System.Drawing.Size(48, 13)
        Me.KG_Randdämmstreifen.TabIndex = 54
        Me.KG_Randdämmstreifen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 223)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 13)
        Me.Label15.TabIndex = 176
        Me.Label15.Text = "Führungsbögen"
        '
        'KG_FÜHRUNGSBÖGEN
        '
        Me.KG_FÜHRUNGSBÖGEN.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_FÜHRUNGSBÖGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_FÜHRUNGSBÖGEN.Location = New System.Drawing.Point(157, 223)
        Me.KG_FÜHRUNGSBÖGEN.Name = "KG_FÜHRUNGSBÖGEN"
        Me.KG_FÜHRUNGSBÖGEN.Size = New System.Drawing.Size(48, 13)
        Me.KG_FÜHRUNGSBÖGEN.TabIndex = 48
        Me.KG_FÜHRUNGSBÖGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 280)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 13)
        Me.Label14.TabIndex = 175
        Me.Label14.Text = "Schutzrohr"
        '
        'KG_SCHUTZROHR
        '
        Me.KG_SCHUTZROHR.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_SCHUTZROHR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_SCHUTZROHR.Location = New System.Drawing.Point(157, 280)
        Me.KG_SCHUTZROHR.Name = "KG_SCHUTZROHR"
        Me.KG_SCHUTZROHR.Size = New System.Drawing.Size(48, 13)
        Me.KG_SCHUTZROHR.TabIndex = 66
        Me.KG_SCHUTZROHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 204)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 174
        Me.Label13.Text = "Fugenschutzprofil"
        '
        'KG_FUGENSCHUTZPROFIL
        '
        Me.KG_FUGENSCHUTZPROFIL.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_FUGENSCHUTZPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_FUGENSCHUTZPROFIL.Location = New System.Drawing.Point(157, 204)
        Me.KG_FUGENSCHUTZPROFIL.Name = "KG_FUGENSCHUTZPROFIL"
        Me.KG_FUGENSCHUTZPROFIL.Size = New System.Drawing.Size(48, 13)
        Me.KG_FUGENSCHUTZPROFIL.TabIndex = 42
        Me.KG_FUGENSCHUTZPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(154, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 13)
        Me.Label11.TabIndex = 173
        Me.Label11.Text = "KG"
        '
        'L_DÄMMUNG
        '
        Me.L_DÄMMUNG.AutoSize = True
        Me.L_DÄMMUNG.Location = New System.Drawing.Point(12, 90)
        Me.L_DÄMMUNG.Name = "L_DÄMMUNG"
        Me.L_DÄMMUNG.Size = New System.Drawing.Size(55, 13)
        Me.L_DÄMMUNG.TabIndex = 169
        Me.L_DÄMMUNG.Text = "Dämmung"
        '
        'KG_DÄMMUNG
        '
        Me.KG_DÄMMUNG.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_DÄMMUNG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_DÄMMUNG.Location = New System.Drawing.Point(157, 90)
        Me.KG_DÄMMUNG.Name = "KG_DÄMMUNG"
        Me.KG_DÄMMUNG.Size = New System.Drawing.Size(48, 13)
        Me.KG_DÄMMUNG.TabIndex = 6
        Me.KG_DÄMMUNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 167
        Me.Label8.Text = "Heizrohr"
        '
        'KG_HR
        '
        Me.KG_HR.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_HR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_HR.Location = New System.Drawing.Point(157, 71)
        Me.KG_HR.Name = "KG_HR"
        Me.KG_HR.Size = New System.Drawing.Size(48, 13)
        Me.KG_HR.TabIndex = 0
        Me.KG_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_Klemmverschraubungen
        '
        Me.EG_Klemmverschraubungen.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_Klemmverschraubungen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_Klemmverschraubungen.Location = New System.Drawing.Point(217, 185)
        Me.EG_Klemmverschraubungen.Name = "EG_Klemmverschraubungen"
        Me.EG_Klemmverschraubungen.Size = New System.Drawing.Size(48, 13)
        Me.EG_Klemmverschraubungen.TabIndex = 37
        Me.EG_Klemmverschraubungen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_KLEMMLEISTE
        '
        Me.EG_KLEMMLEISTE.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_KLEMMLEISTE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_KLEMMLEISTE.Location = New System.Drawing.Point(217, 337)
        Me.EG_KLEMMLEISTE.Name = "EG_KLEMMLEISTE"
        Me.EG_KLEMMLEISTE.Size = New System.Drawing.Size(48, 13)
        Me.EG_KLEMMLEISTE.TabIndex = 85
        Me.EG_KLEMMLEISTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_THERMOSTAT
        '
        Me.EG_THERMOSTAT.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_THERMOSTAT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_THERMOSTAT.Location = New System.Drawing.Point(217, 318)
        Me.EG_THERMOSTAT.Name = "EG_THERMOSTAT"
        Me.EG_THERMOSTAT.Size = New System.Drawing.Size(48, 13)
        Me.EG_THERMOSTAT.TabIndex = 79
        Me.EG_THERMOSTAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_STELLANTRIEBE
        '
        Me.EG_STELLANTRIEBE.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_STELLANTRIEBE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_STELLANTRIEBE.Location = New System.Drawing.Point(217, 299)
        Me.EG_STELLANTRIEBE.Name = "EG_STELLANTRIEBE"
        Me.EG_STELLANTRIEBE.Size = New System.Drawing.Size(48, 13)
        Me.EG_STELLANTRIEBE.TabIndex = 73
        Me.EG_STELLANTRIEBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_Multiset
        '
        Me.EG_Multiset.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_Multiset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_Multiset.Location = New System.Drawing.Point(217, 128)
        Me.EG_Multiset.Name = "EG_Multiset"
        Me.EG_Multiset.Size = New System.Drawing.Size(48, 13)
        Me.EG_Multiset.TabIndex = 19
        Me.EG_Multiset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_KLEBEBAND
        '
        Me.EG_KLEBEBAND.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_KLEBEBAND.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_KLEBEBAND.Location = New System.Drawing.Point(217, 166)
        Me.EG_KLEBEBAND.Name = "EG_KLEBEBAND"
        Me.EG_KLEBEBAND.Size = New System.Drawing.Size(48, 13)
        Me.EG_KLEBEBAND.TabIndex = 31
        Me.EG_KLEBEBAND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_Rundprofil
        '
        Me.EG_Rundprofil.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_Rundprofil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_Rundprofil.Location = New System.Drawing.Point(217, 109)
        Me.EG_Rundprofil.Name = "EG_Rundprofil"
        Me.EG_Rundprofil.Size = New System.Drawing.Size(48, 13)
        Me.EG_Rundprofil.TabIndex = 13
        Me.EG_Rundprofil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_TACKERNADELN
        '
        Me.EG_TACKERNADELN.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_TACKERNADELN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_TACKERNADELN.Location = New System.Drawing.Point(217, 147)
        Me.EG_TACKERNADELN.Name = "EG_TACKERNADELN"
        Me.EG_TACKERNADELN.Size = New System.Drawing.Size(48, 13)
        Me.EG_TACKERNADELN.TabIndex = 25
        Me.EG_TACKERNADELN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_ESTRICHEMULSION
        '
        Me.EG_ESTRICHEMULSION.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_ESTRICHEMULSION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_ESTRICHEMULSION.Location = New System.Drawing.Point(217, 261)
        Me.EG_ESTRICHEMULSION.Name = "EG_ESTRICHEMULSION"
        Me.EG_ESTRICHEMULSION.Size = New System.Drawing.Size(48, 13)
        Me.EG_ESTRICHEMULSION.TabIndex = 61
        Me.EG_ESTRICHEMULSION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_12er
        '
        Me.EG_12er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_12er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_12er.Location = New System.Drawing.Point(217, 546)
        Me.EG_12er.Name = "EG_12er"
        Me.EG_12er.Size = New System.Drawing.Size(48, 13)
        Me.EG_12er.TabIndex = 151
        Me.EG_12er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_11er
        '
        Me.EG_11er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_11er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_11er.Location = New System.Drawing.Point(217, 527)
        Me.EG_11er.Name = "EG_11er"
        Me.EG_11er.Size = New System.Drawing.Size(48, 13)
        Me.EG_11er.TabIndex = 145
        Me.EG_11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_10er
        '
        Me.EG_10er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_10er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_10er.Location = New System.Drawing.Point(217, 508)
        Me.EG_10er.Name = "EG_10er"
        Me.EG_10er.Size = New System.Drawing.Size(48, 13)
        Me.EG_10er.TabIndex = 139
        Me.EG_10er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_9er
        '
        Me.EG_9er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_9er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_9er.Location = New System.Drawing.Point(217, 489)
        Me.EG_9er.Name = "EG_9er"
        Me.EG_9er.Size = New System.Drawing.Size(48, 13)
        Me.EG_9er.TabIndex = 133
        Me.EG_9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_8er
        '
        Me.EG_8er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_8er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_8er.Location = New System.Drawing.Point(217, 470)
        Me.EG_8er.Name = "EG_8er"
        Me.EG_8er.Size = New System.Drawing.Size(48, 13)
        Me.EG_8er.TabIndex = 127
        Me.EG_8er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_7er
        '
        Me.EG_7er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_7er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_7er.Location = New System.Drawing.Point(217, 451)
        Me.EG_7er.Name = "EG_7er"
        Me.EG_7er.Size = New System.Drawing.Size(48, 13)
        Me.EG_7er.TabIndex = 121
        Me.EG_7er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_6er
        '
        Me.EG_6er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_6er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_6er.Location = New System.Drawing.Point(217, 432)
        Me.EG_6er.Name = "EG_6er"
        Me.EG_6er.Size = New System.Drawing.Size(48, 13)
        Me.EG_6er.TabIndex = 115
        Me.EG_6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_5er
        '
        Me.EG_5er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_5er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_5er.Location = New System.Drawing.Point(217, 413)
        Me.EG_5er.Name = "EG_5er"
        Me.EG_5er.Size = New System.Drawing.Size(48, 13)
        Me.EG_5er.TabIndex = 109
        Me.EG_5er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_4er
        '
        Me.EG_4er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_4er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_4er.Location = New System.Drawing.Point(217, 394)
        Me.EG_4er.Name = "EG_4er"
        Me.EG_4er.Size = New System.Drawing.Size(48, 13)
        Me.EG_4er.TabIndex = 103
        Me.EG_4er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_3er
        '
        Me.EG_3er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_3er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_3er.Location = New System.Drawing.Point(217, 375)
        Me.EG_3er.Name = "EG_3er"
        Me.EG_3er.Size = New System.Drawing.Size(48, 13)
        Me.EG_3er.TabIndex = 97
        Me.EG_3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_2er
        '
        Me.EG_2er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_2er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_2er.Location = New System.Drawing.Point(217, 356)
        Me.EG_2er.Name = "EG_2er"
        Me.EG_2er.Size = New System.Drawing.Size(48, 13)
        Me.EG_2er.TabIndex = 91
        Me.EG_2er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_Randdämmstreifen
        '
        Me.EG_Randdämmstreifen.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_Randdämmstreifen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_Randdämmstreifen.Location = New System.Drawing.Point(217, 242)
        Me.EG_Randdämmstreifen.Name = "EG_Randdämmstreifen"
        Me.EG_Randdämmstreifen.Size = New System.Drawing.Size(48, 13)
        Me.EG_Randdämmstreifen.TabIndex = 55
        Me.EG_Randdämmstreifen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_FÜHRUNGSBÖGEN
        '
        Me.EG_FÜHRUNGSBÖGEN.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_FÜHRUNGSBÖGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_FÜHRUNGSBÖGEN.Location = New System.Drawing.Point(217, 223)
        Me.EG_FÜHRUNGSBÖGEN.Name = "EG_FÜHRUNGSBÖGEN"
        Me.EG_FÜHRUNGSBÖGEN.Size = New System.Drawing.Size(48, 13)
        Me.EG_FÜHRUNGSBÖGEN.TabIndex = 49
        Me.EG_FÜHRUNGSBÖGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_SCHUTZROHR
        '
        Me.EG_SCHUTZROHR.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_SCHUTZROHR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_SCHUTZROHR.Location = New System.Drawing.Point(217, 280)
        Me.EG_SCHUTZROHR.Name = "EG_SCHUTZROHR"
        Me.EG_SCHUTZROHR.Size = New System.Drawing.Size(48, 13)
        Me.EG_SCHUTZROHR.TabIndex = 67
        Me.EG_SCHUTZROHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_FUGENSCHUTZPROFIL
        '
        Me.EG_FUGENSCHUTZPROFIL.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_FUGENSCHUTZPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_FUGENSCHUTZPROFIL.Location = New System.Drawing.Point(217, 204)
        Me.EG_FUGENSCHUTZPROFIL.Name = "EG_FUGENSCHUTZPROFIL"
        Me.EG_FUGENSCHUTZPROFIL.Size = New System.Drawing.Size(48, 13)
        Me.EG_FUGENSCHUTZPROFIL.TabIndex = 43
        Me.EG_FUGENSCHUTZPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(214, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 237
        Me.Label1.Text = "EG"
        '
        'EG_DÄMMUNG
        '
        Me.EG_DÄMMUNG.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_DÄMMUNG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_DÄMMUNG.Location = New System.Drawing.Point(217, 90)
        Me.EG_DÄMMUNG.Name = "EG_DÄMMUNG"
        Me.EG_DÄMMUNG.Size = New System.Drawing.Size(48, 13)
        Me.EG_DÄMMUNG.TabIndex = 7
        Me.EG_DÄMMUNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_HR
        '
        Me.EG_HR.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_HR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_HR.Location = New System.Drawing.Point(217, 71)
        Me.EG_HR.Name = "EG_HR"
        Me.EG_HR.Size = New System.Drawing.Size(48, 13)
        Me.EG_HR.TabIndex = 1
        Me.EG_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_Klemmverschraubungen
        '
        Me.OG1_Klemmverschraubungen.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_Klemmverschraubungen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_Klemmverschraubungen.Location = New System.Drawing.Point(279, 185)
        Me.OG1_Klemmverschraubungen.Name = "OG1_Klemmverschraubungen"
        Me.OG1_Klemmverschraubungen.Size = New System.Drawing.Size(48, 13)
        Me.OG1_Klemmverschraubungen.TabIndex = 38
        Me.OG1_Klemmverschraubungen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_KLEMMLEISTE
        '
        Me.OG1_KLEMMLEISTE.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_KLEMMLEISTE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_KLEMMLEISTE.Location = New System.Drawing.Point(279, 337)
        Me.OG1_KLEMMLEISTE.Name = "OG1_KLEMMLEISTE"
        Me.OG1_KLEMMLEISTE.Size = New System.Drawing.Size(48, 13)
        Me.OG1_KLEMMLEISTE.TabIndex = 86
        Me.OG1_KLEMMLEISTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_THERMOSTAT
        '
        Me.OG1_THERMOSTAT.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_THERMOSTAT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_THERMOSTAT.Location = New System.Drawing.Point(279, 318)
        Me.OG1_THERMOSTAT.Name = "OG1_THERMOSTAT"
        Me.OG1_THERMOSTAT.Size = New System.Drawing.Size(48, 13)
        Me.OG1_THERMOSTAT.TabIndex = 80
        Me.OG1_THERMOSTAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_STELLANTRIEBE
        '
        Me.OG1_STELLANTRIEBE.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_STELLANTRIEBE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_STELLANTRIEBE.Location = New System.Drawing.Point(279, 299)
        Me.OG1_STELLANTRIEBE.Name = "OG1_STELLANTRIEBE"
        Me.OG1_STELLANTRIEBE.Size = New System.Drawing.Size(48, 13)
        Me.OG1_STELLANTRIEBE.TabIndex = 74
        Me.OG1_STELLANTRIEBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_Multiset
        '
        Me.OG1_Multiset.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_Multiset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_Multiset.Location = New System.Drawing.Point(279, 128)
        Me.OG1_Multiset.Name = "OG1_Multiset"
        Me.OG1_Multiset.Size = New System.Drawing.Size(48, 13)
        Me.OG1_Multiset.TabIndex = 20
        Me.OG1_Multiset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_KLEBEBAND
        '
        Me.OG1_KLEBEBAND.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_KLEBEBAND.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_KLEBEBAND.Location = New System.Drawing.Point(279, 166)
        Me.OG1_KLEBEBAND.Name = "OG1_KLEBEBAND"
        Me.OG1_KLEBEBAND.Size = New System.Drawing.Size(48, 13)
        Me.OG1_KLEBEBAND.TabIndex = 32
        Me.OG1_KLEBEBAND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_Rundprofil
        '
        Me.OG1_Rundprofil.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_Rundprofil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_Rundprofil.Location = New System.Drawing.Point(279, 109)
        Me.OG1_Rundprofil.Name = "OG1_Rundprofil"
        Me.OG1_Rundprofil.Size = New System.Drawing.Size(48, 13)
        Me.OG1_Rundprofil.TabIndex = 14
        Me.OG1_Rundprofil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_TACKERNADELN
        '
        Me.OG1_TACKERNADELN.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_TACKERNADELN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_TACKERNADELN.Location = New System.Drawing.Point(279, 147)
        Me.OG1_TACKERNADELN.Name = "OG1_TACKERNADELN"
        Me.OG1_TACKERNADELN.Size = New System.Drawing.Size(48, 13)
        Me.OG1_TACKERNADELN.TabIndex = 26
        Me.OG1_TACKERNADELN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_ESTRICHEMULSION
        '
        Me.OG1_ESTRICHEMULSION.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_ESTRICHEMULSION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_ESTRICHEMULSION.Location = New System.Drawing.Point(279, 261)
        Me.OG1_ESTRICHEMULSION.Name = "OG1_ESTRICHEMULSION"
        Me.OG1_ESTRICHEMULSION.Size = New System.Drawing.Size(48, 13)
        Me.OG1_ESTRICHEMULSION.TabIndex = 62
        Me.OG1_ESTRICHEMULSION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_12er
        '
        Me.OG1_12er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_12er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_12er.Location = New System.Drawing.Point(279, 546)
        Me.OG1_12er.Name = "OG1_12er"
        Me.OG1_12er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_12er.TabIndex = 152
        Me.OG1_12er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_11er
        '
        Me.OG1_11er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_11er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_11er.Location = New System.Drawing.Point(279, 527)
        Me.OG1_11er.Name = "OG1_11er"
        Me.OG1_11er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_11er.TabIndex = 146
        Me.OG1_11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_10er
        '
        Me.OG1_10er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_10er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_10er.Location = New System.Drawing.Point(279, 508)
        Me.OG1_10er.Name = "OG1_10er"
        Me.OG1_10er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_10er.TabIndex = 140
        Me.OG1_10er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_9er
        '
        Me.OG1_9er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_9er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_9er.Location = New System.Drawing.Point(279, 489)
        Me.OG1_9er.Name = "OG1_9er"
        Me.OG1_9er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_9er.TabIndex = 134
        Me.OG1_9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_8er
        '
        Me.OG1_8er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_8er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_8er.Location = New System.Drawing.Point(279, 470)
        Me.OG1_8er.Name = "OG1_8er"
        Me.OG1_8er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_8er.TabIndex = 128
        Me.OG1_8er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_7er
        '
        Me.OG1_7er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_7er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_7er.Location = New System.Drawing.Point(279, 451)
        Me.OG1_7er.Name = "OG1_7er"
        Me.OG1_7er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_7er.TabIndex = 122
        Me.OG1_7er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_6er
        '
        Me.OG1_6er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_6er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_6er.Location = New System.Drawing.Point(279, 432)
        Me.OG1_6er.Name = "OG1_6er"
        Me.OG1_6er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_6er.TabIndex = 116
        Me.OG1_6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_5er
        '
        Me.OG1_5er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_5er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_5er.Location = New System.Drawing.Point(279, 413)
        Me.OG1_5er.Name = "OG1_5er"
        Me.OG1_5er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_5er.TabIndex = 110
        Me.OG1_5er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_4er
        '
        Me.OG1_4er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_4er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_4er.Location = New System.Drawing.Point(279, 394)
        Me.OG1_4er.Name = "OG1_4er"
        Me.OG1_4er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_4er.TabIndex = 104
        Me.OG1_4er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_3er
        '
        Me.OG1_3er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_3er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_3er.Location = New System.Drawing.Point(279, 375)
        Me.OG1_3er.Name = "OG1_3er"
        Me.OG1_3er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_3er.TabIndex = 98
        Me.OG1_3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_2er
        '
        Me.OG1_2er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_2er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_2er.Location = New System.Drawing.Point(279, 356)
        Me.OG1_2er.Name = "OG1_2er"
        Me.OG1_2er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_2er.TabIndex = 92
        Me.OG1_2er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_Randdämmstreifen
        '
        Me.OG1_Randdämmstreifen.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_Randdämmstreifen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_Randdämmstreifen.Location = New System.Drawing.Point(279, 242)
        Me.OG1_Randdämmstreifen.Name = "OG1_Randdämmstreifen"
        Me.OG1_Randdämmstreifen.Size = New System.Drawing.Size(48, 13)
        Me.OG1_Randdämmstreifen.TabIndex = 56
        Me.OG1_Randdämmstreifen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_FÜHRUNGSBÖGEN
        '
        Me.OG1_FÜHRUNGSBÖGEN.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_FÜHRUNGSBÖGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_FÜHRUNGSBÖGEN.Location = New System.Drawing.Point(279, 223)
        Me.OG1_FÜHRUNGSBÖGEN.Name = "OG1_FÜHRUNGSBÖGEN"
        Me.OG1_FÜHRUNGSBÖGEN.Size = New System.Drawing.Size(48, 13)
        Me.OG1_FÜHRUNGSBÖGEN.TabIndex = 50
        Me.OG1_FÜHRUNGSBÖGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_SCHUTZROHR
        '
        Me.OG1_SCHUTZROHR.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_SCHUTZROHR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_SCHUTZROHR.Location = New System.Drawing.Point(279, 280)
        Me.OG1_SCHUTZROHR.Name = "OG1_SCHUTZROHR"
        Me.OG1_SCHUTZROHR.Size = New System.Drawing.Size(48, 13)
        Me.OG1_SCHUTZROHR.TabIndex = 68
        Me.OG1_SCHUTZROHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_FUGENSCHUTZPROFIL
        '
        Me.OG1_FUGENSCHUTZPROFIL.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_FUGENSCHUTZPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_FUGENSCHUTZPROFIL.Location = New System.Drawing.Point(279, 204)
        Me.OG1_FUGENSCHUTZPROFIL.Name = "OG1_FUGENSCHUTZPROFIL"
        Me.OG1_FUGENSCHUTZPROFIL.Size = New System.Drawing.Size(48, 13)
        Me.OG1_FUGENSCHUTZPROFIL.TabIndex = 44
        Me.OG1_FUGENSCHUTZPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(276, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 264
        Me.Label2.Text = "1.OG"
        '
        'OG1_DÄMMUNG
        '
        Me.OG1_DÄMMUNG.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_DÄMMUNG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_DÄMMUNG.Location = New System.Drawing.Point(279, 90)
        Me.OG1_DÄMMUNG.Name = "OG1_DÄMMUNG"
        Me.OG1_DÄMMUNG.Size = New System.Drawing.Size(48, 13)
        Me.OG1_DÄMMUNG.TabIndex = 8
        Me.OG1_DÄMMUNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_HR
        '
        Me.OG1_HR.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_HR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_HR.Location = New System.Drawing.Point(279, 71)
        Me.OG1_HR.Name = "OG1_HR"
        Me.OG1_HR.Size = New System.Drawing.Size(48, 13)
        Me.OG1_HR.TabIndex = 2
        Me.OG1_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_Klemmverschraubungen
        '
        Me.DG_Klemmverschraubungen.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_Klemmverschraubungen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Klemmverschraubungen.Location = New System.Drawing.Point(398, 185)
        Me.DG_Klemmverschraubungen.Name = "DG_Klemmverschraubungen"
        Me.DG_Klemmverschraubungen.Size = New System.Drawing.Size(48, 13)
        Me.DG_Klemmverschraubungen.TabIndex = 40
        Me.DG_Klemmverschraubungen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_KLEMMLEISTE
        '
        Me.DG_KLEMMLEISTE.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_KLEMMLEISTE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_KLEMMLEISTE.Location = New System.Drawing.Point(398, 337)
        Me.DG_KLEMMLEISTE.Name = "DG_KLEMMLEISTE"
        Me.DG_KLEMMLEISTE.Size = New System.Drawing.Size(48, 13)
        Me.DG_KLEMMLEISTE.TabIndex = 88
        Me.DG_KLEMMLEISTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_THERMOSTAT
        '
        Me.DG_THERMOSTAT.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_THERMOSTAT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_THERMOSTAT.Location = New System.Drawing.Point(398, 318)
        Me.DG_THERMOSTAT.Name = "DG_THERMOSTAT"
        Me.DG_THERMOSTAT.Size = New System.Drawing.Size(48, 13)
        Me.DG_THERMOSTAT.TabIndex = 82
        Me.DG_THERMOSTAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_STELLANTRIEBE
        '
        Me.DG_STELLANTRIEBE.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_STELLANTRIEBE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_STELLANTRIEBE.Location = New System.Drawing.Point(398, 299)
        Me.DG_STELLANTRIEBE.Name = "DG_STELLANTRIEBE"
        Me.DG_STELLANTRIEBE.Size = New System.Drawing.Size(48, 13)
        Me.DG_STELLANTRIEBE.TabIndex = 76
        Me.DG_STELLANTRIEBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_Multiset
        '
        Me.DG_Multiset.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_Multiset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Multiset.Location = New System.Drawing.Point(398, 128)
        Me.DG_Multiset.Name = "DG_Multiset"
        Me.DG_Multiset.Size = New System.Drawing.Size(48, 13)
        Me.DG_Multiset.TabIndex = 22
        Me.DG_Multiset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_KLEBEBAND
        '
        Me.DG_KLEBEBAND.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_KLEBEBAND.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_KLEBEBAND.Location = New System.Drawing.Point(398, 166)
        Me.DG_KLEBEBAND.Name = "DG_KLEBEBAND"
        Me.DG_KLEBEBAND.Size = New System.Drawing.Size(48, 13)
        Me.DG_KLEBEBAND.TabIndex = 34
        Me.DG_KLEBEBAND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_Rundprofil
        '
        Me.DG_Rundprofil.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_Rundprofil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Rundprofil.Location = New System.Drawing.Point(398, 109)
        Me.DG_Rundprofil.Name = "DG_Rundprofil"
        Me.DG_Rundprofil.Size = New System.Drawing.Size(48, 13)
        Me.DG_Rundprofil.TabIndex = 16
        Me.DG_Rundprofil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_TACKERNADELN
        '
        Me.DG_TACKERNADELN.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_TACKERNADELN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_TACKERNADELN.Location = New System.Drawing.Point(398, 147)
        Me.DG_TACKERNADELN.Name = "DG_TACKERNADELN"
        Me.DG_TACKERNADELN.Size = New System.Drawing.Size(48, 13)
        Me.DG_TACKERNADELN.TabIndex = 28
        Me.DG_TACKERNADELN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_ESTRICHEMULSION
        '
        Me.DG_ESTRICHEMULSION.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_ESTRICHEMULSION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_ESTRICHEMULSION.Location = New System.Drawing.Point(398, 261)
        Me.DG_ESTRICHEMULSION.Name = "DG_ESTRICHEMULSION"
        Me.DG_ESTRICHEMULSION.Size = New System.Drawing.Size(48, 13)
        Me.DG_ESTRICHEMULSION.TabIndex = 64
        Me.DG_ESTRICHEMULSION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_12er
        '
        Me.DG_12er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_12er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_12er.Location = New System.Drawing.Point(398, 546)
        Me.DG_12er.Name = "DG_12er"
        Me.DG_12er.Size = New System.Drawing.Size(48, 13)
        Me.DG_12er.TabIndex = 154
        Me.DG_12er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_11er
        '
        Me.DG_11er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_11er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_11er.Location = New System.Drawing.Point(398, 527)
        Me.DG_11er.Name = "DG_11er"
        Me.DG_11er.Size = New System.Drawing.Size(48, 13)
        Me.DG_11er.TabIndex = 148
        Me.DG_11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_10er
        '
        Me.DG_10er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_10er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_10er.Location = New System.Drawing.Point(398, 508)
        Me.DG_10er.Name = "DG_10er"
        Me.DG_10er.Size = New System.Drawing.Size(48, 13)
        Me.DG_10er.TabIndex = 142
        Me.DG_10er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_9er
        '
        Me.DG_9er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_9er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_9er.Location = New System.Drawing.Point(398, 489)
        Me.DG_9er.Name = "DG_9er"
        Me.DG_9er.Size = New System.Drawing.Size(48, 13)
        Me.DG_9er.TabIndex = 136
        Me.DG_9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_8er
        '
        Me.DG_8er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_8er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_8er.Location = New System.Drawing.Point(398, 470)
        Me.DG_8er.Name = "DG_8er"
        Me.DG_8er.Size = New System.Drawing.Size(48, 13)
        Me.DG_8er.TabIndex = 130
        Me.DG_8er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_7er
        '
        Me.DG_7er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_7er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_7er.Location = New System.Drawing.Point(398, 451)
        Me.DG_7er.Name = "DG_7er"
        Me.DG_7er.Size = New System.Drawing.Size(48, 13)
        Me.DG_7er.TabIndex = 124
        Me.DG_7er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_6er
        '
        Me.DG_6er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_6er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_6er.Location = New System.Drawing.Point(398, 432)
        Me.DG_6er.Name = "DG_6er"
        Me.DG_6er.Size = New System.Drawing.Size(48, 13)
        Me.DG_6er.TabIndex = 118
        Me.DG_6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_5er
        '
        Me.DG_5er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_5er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_5er.Location = New System.Drawing.Point(398, 413)
        Me.DG_5er.Name = "DG_5er"
        Me.DG_5er.Size = New System.Drawing.Size(48, 13)
        Me.DG_5er.TabIndex = 112
        Me.DG_5er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_4er
        '
        Me.DG_4er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_4er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_4er.Location = New System.Drawing.Point(398, 394)
        Me.DG_4er.Name = "DG_4er"
        Me.DG_4er.Size = New System.Drawing.Size(48, 13)
        Me.DG_4er.TabIndex = 106
        Me.DG_4er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_3er
        '
        Me.DG_3er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_3er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_3er.Location = New System.Drawing.Point(398, 375)
        Me.DG_3er.Name = "DG_3er"
        Me.DG_3er.Size = New System.Drawing.Size(48, 13)
        Me.DG_3er.TabIndex = 100
        Me.DG_3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_2er
        '
        Me.DG_2er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_2er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_2er.Location = New System.Drawing.Point(398, 356)
        Me.DG_2er.Name = "DG_2er"
        Me.DG_2er.Size = New System.Drawing.Size(48, 13)
        Me.DG_2er.TabIndex = 94
        Me.DG_2er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_Randdämmstreifen
        '
        Me.DG_Randdämmstreifen.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_Randdämmstreifen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Randdämmstreifen.Location = New System.Drawing.Point(398, 242)
        Me.DG_Randdämmstreifen.Name = "DG_Randdämmstreifen"
        Me.DG_Randdämmstreifen.Size = New System.Drawing.Size(48, 13)
        Me.DG_Randdämmstreifen.TabIndex = 58
        Me.DG_Randdämmstreifen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_FÜHRUNGSBÖGEN
        '
        Me.DG_FÜHRUNGSBÖGEN.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_FÜHRUNGSBÖGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_FÜHRUNGSBÖGEN.Location = New System.Drawing.Point(398, 223)
        Me.DG_FÜHRUNGSBÖGEN.Name = "DG_FÜHRUNGSBÖGEN"
        Me.DG_FÜHRUNGSBÖGEN.Size = New System.Drawing.Size(48, 13)
        Me.DG_FÜHRUNGSBÖGEN.TabIndex = 52
        Me.DG_FÜHRUNGSBÖGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_SCHUTZROHR
        '
        Me.DG_SCHUTZROHR.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_SCHUTZROHR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_SCHUTZROHR.Location = New System.Drawing.Point(398, 280)
        Me.DG_SCHUTZROHR.Name = "DG_SCHUTZROHR"
        Me.DG_SCHUTZROHR.Size = New System.Drawing.Size(48, 13)
        Me.DG_SCHUTZROHR.TabIndex = 70
        Me.DG_SCHUTZROHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_FUGENSCHUTZPROFIL
        '
        Me.DG_FUGENSCHUTZPROFIL.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_FUGENSCHUTZPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_FUGENSCHUTZPROFIL.Location = New System.Drawing.Point(398, 204)
        Me.DG_FUGENSCHUTZPROFIL.Name = "DG_FUGENSCHUTZPROFIL"
        Me.DG_FUGENSCHUTZPROFIL.Size = New System.Drawing.Size(48, 13)
        Me.DG_FUGENSCHUTZPROFIL.TabIndex = 46
        Me.DG_FUGENSCHUTZPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(395, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 13)
        Me.Label3.TabIndex = 318
        Me.Label3.Text = "DG"
        '
        'DG_DÄMMUNG
        '
        Me.DG_DÄMMUNG.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_DÄMMUNG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_DÄMMUNG.Location = New System.Drawing.Point(398, 90)
        Me.DG_DÄMMUNG.Name = "DG_DÄMMUNG"
        Me.DG_DÄMMUNG.Size = New System.Drawing.Size(48, 13)
        Me.DG_DÄMMUNG.TabIndex = 10
        Me.DG_DÄMMUNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_HR
        '
        Me.DG_HR.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_HR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_HR.Location = New System.Drawing.Point(398, 71)
        Me.DG_HR.Name = "DG_HR"
        Me.DG_HR.Size = New System.Drawing.Size(48, 13)
        Me.DG_HR.TabIndex = 4
        Me.DG_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_Klemmverschraubungen
        '
        Me.OG2_Klemmverschraubungen.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_Klemmverschraubungen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_Klemmverschraubungen.Location = New System.Drawing.Point(339, 185)
        Me.OG2_Klemmverschraubungen.Name = "OG2_Klemmverschraubungen"
        Me.OG2_Klemmverschraubungen.Size = New System.Drawing.Size(48, 13)
        Me.OG2_Klemmverschraubungen.TabIndex = 39
        Me.OG2_Klemmverschraubungen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_KLEMMLEISTE
        '
        Me.OG2_KLEMMLEISTE.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_KLEMMLEISTE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_KLEMMLEISTE.Location = New System.Drawing.Point(339, 337)
        Me.OG2_KLEMMLEISTE.Name = "OG2_KLEMMLEISTE"
        Me.OG2_KLEMMLEISTE.Size = New System.Drawing.Size(48, 13)
        Me.OG2_KLEMMLEISTE.TabIndex = 87
        Me.OG2_KLEMMLEISTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_THERMOSTAT
        '
        Me.OG2_THERMOSTAT.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_THERMOSTAT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_THERMOSTAT.Location = New System.Drawing.Point(339, 318)
        Me.OG2_THERMOSTAT.Name = "OG2_THERMOSTAT"
        Me.OG2_THERMOSTAT.Size = New System.Drawing.Size(48, 13)
        Me.OG2_THERMOSTAT.TabIndex = 81
        Me.OG2_THERMOSTAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_STELLANTRIEBE
        '
        Me.OG2_STELLANTRIEBE.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_STELLANTRIEBE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_STELLANTRIEBE.Location = New System.Drawing.Point(339, 299)
        Me.OG2_STELLANTRIEBE.Name = "OG2_STELLANTRIEBE"
        Me.OG2_STELLANTRIEBE.Size = New System.Drawing.Size(48, 13)
        Me.OG2_STELLANTRIEBE.TabIndex = 75
        Me.OG2_STELLANTRIEBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_Multiset
        '
        Me.OG2_Multiset.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_Multiset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_Multiset.Location = New System.Drawing.Point(339, 128)
        Me.OG2_Multiset.Name = "OG2_Multiset"
        Me.OG2_Multiset.Size = New System.Drawing.Size(48, 13)
        Me.OG2_Multiset.TabIndex = 21
        Me.OG2_Multiset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_KLEBEBAND
        '
        Me.OG2_KLEBEBAND.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_KLEBEBAND.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_KLEBEBAND.Location = New System.Drawing.Point(339, 166)
        Me.OG2_KLEBEBAND.Name = "OG2_KLEBEBAND"
        Me.OG2_KLEBEBAND.Size = New System.Drawing.Size(48, 13)
        Me.OG2_KLEBEBAND.TabIndex = 33
        Me.OG2_KLEBEBAND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_Rundprofil
        '
        Me.OG2_Rundprofil.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_Rundprofil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_Rundprofil.Location = New System.Drawing.Point(339, 109)
        Me.OG2_Rundprofil.Name = "OG2_Rundprofil"
        Me.OG2_Rundprofil.Size = New System.Drawing.Size(48, 13)
        Me.OG2_Rundprofil.TabIndex = 15
        Me.OG2_Rundprofil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_TACKERNADELN
        '
        Me.OG2_TACKERNADELN.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_TACKERNADELN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_TACKERNADELN.Location = New System.Drawing.Point(339, 147)
        Me.OG2_TACKERNADELN.Name = "OG2_TACKERNADELN"
        Me.OG2_TACKERNADELN.Size = New System.Drawing.Size(48, 13)
        Me.OG2_TACKERNADELN.TabIndex = 27
        Me.OG2_TACKERNADELN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_ESTRICHEMULSION
        '
        Me.OG2_ESTRICHEMULSION.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_ESTRICHEMULSION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_ESTRICHEMULSION.Location = New System.Drawing.Point(339, 261)
        Me.OG2_ESTRICHEMULSION.Name = "OG2_ESTRICHEMULSION"
        Me.OG2_ESTRICHEMULSION.Size = New System.Drawing.Size(48, 13)
        Me.OG2_ESTRICHEMULSION.TabIndex = 63
        Me.OG2_ESTRICHEMULSION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_12er
        '
        Me.OG2_12er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_12er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_12er.Location = New System.Drawing.Point(339, 546)
        Me.OG2_12er.Name = "OG2_12er"
        Me.OG2_12er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_12er.TabIndex = 153
        Me.OG2_12er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_11er
        '
        Me.OG2_11er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_11er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_11er.Location = New System.Drawing.Point(339, 527)
        Me.OG2_11er.Name = "OG2_11er"
        Me.OG2_11er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_11er.TabIndex = 147
        Me.OG2_11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_10er
        '
        Me.OG2_10er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_10er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_10er.Location = New System.Drawing.Point(339, 508)
        Me.OG2_10er.Name = "OG2_10er"
        Me.OG2_10er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_10er.TabIndex = 141
        Me.OG2_10er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_9er
        '
        Me.OG2_9er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_9er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_9er.Location = New System.Drawing.Point(339, 489)
        Me.OG2_9er.Name = "OG2_9er"
        Me.OG2_9er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_9er.TabIndex = 135
        Me.OG2_9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_8er
        '
        Me.OG2_8er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_8er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_8er.Location = New System.Drawing.Point(339, 470)
        Me.OG2_8er.Name = "OG2_8er"
        Me.OG2_8er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_8er.TabIndex = 129
        Me.OG2_8er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_7er
        '
        Me.OG2_7er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_7er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_7er.Location = New System.Drawing.Point(339, 451)
        Me.OG2_7er.Name = "OG2_7er"
        Me.OG2_7er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_7er.TabIndex = 123
        Me.OG2_7er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_6er
        '
        Me.OG2_6er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_6er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_6er.Location = New System.Drawing.Point(339, 432)
        Me.OG2_6er.Name = "OG2_6er"
        Me.OG2_6er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_6er.TabIndex = 117
        Me.OG2_6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_5er
        '
        Me.OG2_5er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_5er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_5er.Location = New System.Drawing.Point(339, 413)
        Me.OG2_5er.Name = "OG2_5er"
        Me.OG2_5er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_5er.TabIndex = 111
        Me.OG2_5er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_4er
        '
        Me.OG2_4er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_4er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_4er.Location = New System.Drawing.Point(339, 394)
        Me.OG2_4er.Name = "OG2_4er"
        Me.OG2_4er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_4er.TabIndex = 105
        Me.OG2_4er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_3er
        '
        Me.OG2_3er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_3er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_3er.Location = New System.Drawing.Point(339, 375)
        Me.OG2_3er.Name = "OG2_3er"
        Me.OG2_3er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_3er.TabIndex = 99
        Me.OG2_3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_2er
        '
        Me.OG2_2er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_2er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_2er.Location = New System.Drawing.Point(339, 356)
        Me.OG2_2er.Name = "OG2_2er"
        Me.OG2_2er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_2er.TabIndex = 93
        Me.OG2_2er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_Randdämmstreifen
        '
        Me.OG2_Randdämmstreifen.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_Randdämmstreifen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_Randdämmstreifen.Location = New System.Drawing.Point(339, 242)
        Me.OG2_Randdämmstreifen.Name = "OG2_Randdämmstreifen"
        Me.OG2_Randdämmstreifen.Size = New System.Drawing.Size(48, 13)
        Me.OG2_Randdämmstreifen.TabIndex = 57
        Me.OG2_Randdämmstreifen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_FÜHRUNGSBÖGEN
        '
        Me.OG2_FÜHRUNGSBÖGEN.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_FÜHRUNGSBÖGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_FÜHRUNGSBÖGEN.Location = New System.Drawing.Point(339, 223)
        Me.OG2_FÜHRUNGSBÖGEN.Name = "OG2_FÜHRUNGSBÖGEN"
        Me.OG2_FÜHRUNGSBÖGEN.Size = New System.Drawing.Size(48, 13)
        Me.OG2_FÜHRUNGSBÖGEN.TabIndex = 51
        Me.OG2_FÜHRUNGSBÖGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_SCHUTZROHR
        '
        Me.OG2_SCHUTZROHR.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_SCHUTZROHR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_SCHUTZROHR.Location = New System.Drawing.Point(339, 280)
        Me.OG2_SCHUTZROHR.Name = "OG2_SCHUTZROHR"
        Me.OG2_SCHUTZROHR.Size = New System.Drawing.Size(48, 13)
        Me.OG2_SCHUTZROHR.TabIndex = 69
        Me.OG2_SCHUTZROHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_FUGENSCHUTZPROFIL
        '
        Me.OG2_FUGENSCHUTZPROFIL.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_FUGENSCHUTZPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_FUGENSCHUTZPROFIL.Location = New System.Drawing.Point(339, 204)
        Me.OG2_FUGENSCHUTZPROFIL.Name = "OG2_FUGENSCHUTZPROFIL"
        Me.OG2_FUGENSCHUTZPROFIL.Size = New System.Drawing.Size(48, 13)
        Me.OG2_FUGENSCHUTZPROFIL.TabIndex = 45
        Me.OG2_FUGENSCHUTZPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(336, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 291
        Me.Label4.Text = "2.OG"
        '
        'OG2_DÄMMUNG
        '
        Me.OG2_DÄMMUNG.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_DÄMMUNG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_DÄMMUNG.Location = New System.Drawing.Point(339, 90)
        Me.OG2_DÄMMUNG.Name = "OG2_DÄMMUNG"
        Me.OG2_DÄMMUNG.Size = New System.Drawing.Size(48, 13)
        Me.OG2_DÄMMUNG.TabIndex = 9
        Me.OG2_DÄMMUNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_HR
        '
        Me.OG2_HR.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_HR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_HR.Location = New System.Drawing.Point(339, 71)
        Me.OG2_HR.Name = "OG2_HR"
        Me.OG2_HR.Size = New System.Drawing.Size(48, 13)
        Me.OG2_HR.TabIndex = 3
        Me.OG2_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_Klemmverschraubungen
        '
        Me.SUM_Klemmverschraubungen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_Klemmverschraubungen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_Klemmverschraubungen.Location = New System.Drawing.Point(461, 185)
        Me.SUM_Klemmverschraubungen.Name = "SUM_Klemmverschraubungen"
        Me.SUM_Klemmverschraubungen.Size = New System.Drawing.Size(81, 13)
        Me.SUM_Klemmverschraubungen.TabIndex = 41
        Me.SUM_Klemmverschraubungen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_KLEMMLEISTE
        '
        Me.SUM_KLEMMLEISTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_KLEMMLEISTE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_KLEMMLEISTE.Location = New System.Drawing.Point(461, 337)
        Me.SUM_KLEMMLEISTE.Name = "SUM_KLEMMLEISTE"
        Me.SUM_KLEMMLEISTE.Size = New System.Drawing.Size(81, 13)
        Me.SUM_KLEMMLEISTE.TabIndex = 89
        Me.SUM_KLEMMLEISTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_THERMOSTAT
        '
        Me.SUM_THERMOSTAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_THERMOSTAT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_THERMOSTAT.Location = New System.Drawing.Point(461, 318)
        Me.SUM_THERMOSTAT.Name = "SUM_THERMOSTAT"
        Me.SUM_THERMOSTAT.Size = New System.Drawing.Size(81, 13)
        Me.SUM_THERMOSTAT.TabIndex = 83
        Me.SUM_THERMOSTAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_STELLANTRIEBE
        '
        Me.SUM_STELLANTRIEBE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_STELLANTRIEBE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_STELLANTRIEBE.Location = New System.Drawing.Point(461, 299)
        Me.SUM_STELLANTRIEBE.Name = "SUM_STELLANTRIEBE"
        Me.SUM_STELLANTRIEBE.Size = New System.Drawing.Size(81, 13)
        Me.SUM_STELLANTRIEBE.TabIndex = 77
        Me.SUM_STELLANTRIEBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_Multiset
        '
        Me.SUM_Multiset.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_Multiset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_Multiset.Location = New System.Drawing.Point(461, 128)
        Me.SUM_Multiset.Name = "SUM_Multiset"
        Me.SUM_Multiset.Size = New System.Drawing.Size(81, 13)
        Me.SUM_Multiset.TabIndex = 23
        Me.SUM_Multiset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_KLEBEBAND
        '
        Me.SUM_KLEBEBAND.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_KLEBEBAND.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_KLEBEBAND.Location = New System.Drawing.Point(461, 166)
        Me.SUM_KLEBEBAND.Name = "SUM_KLEBEBAND"
        Me.SUM_KLEBEBAND.Size = New System.Drawing.Size(81, 13)
        Me.SUM_KLEBEBAND.TabIndex = 35
        Me.SUM_KLEBEBAND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUMME_Rundprofil
        '
        Me.SUMME_Rundprofil.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SUMME_Rundprofil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUMME_Rundprofil.Location = New System.Drawing.Point(461, 109)
        Me.SUMME_Rundprofil.Name = "SUMME_Rundprofil"
        Me.SUMME_Rundprofil.Size = New System.Drawing.Size(81, 13)
        Me.SUMME_Rundprofil.TabIndex = 17
        Me.SUMME_Rundprofil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_TACKERNADELN
        '
        Me.SUM_TACKERNADELN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_TACKERNADELN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_TACKERNADELN.Location = New System.Drawing.Point(461, 147)
        Me.SUM_TACKERNADELN.Name = "SUM_TACKERNADELN"
        Me.SUM_TACKERNADELN.Size = New System.Drawing.Size(81, 13)
        Me.SUM_TACKERNADELN.TabIndex = 29
        Me.SUM_TACKERNADELN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_ESTRICHEMULSION
        '
        Me.SUM_ESTRICHEMULSION.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_ESTRICHEMULSION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_ESTRICHEMULSION.Location = New System.Drawing.Point(461, 261)
        Me.SUM_ESTRICHEMULSION.Name = "SUM_ESTRICHEMULSION"
        Me.SUM_ESTRICHEMULSION.Size = New System.Drawing.Size(81, 13)
        Me.SUM_ESTRICHEMULSION.TabIndex = 65
        Me.SUM_ESTRICHEMULSION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_12er
        '
        Me.SUM_12er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_12er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_12er.Location = New System.Drawing.Point(461, 546)
        Me.SUM_12er.Name = "SUM_12er"
        Me.SUM_12er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_12er.TabIndex = 155
        Me.SUM_12er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_11er
        '
        Me.SUM_11er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_11er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_11er.Location = New System.Drawing.Point(461, 527)
        Me.SUM_11er.Name = "SUM_11er"
        Me.SUM_11er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_11er.TabIndex = 149
        Me.SUM_11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_10er
        '
        Me.SUM_10er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_10er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_10er.Location = New System.Drawing.Point(461, 508)
        Me.SUM_10er.Name = "SUM_10er"
        Me.SUM_10er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_10er.TabIndex = 143
        Me.SUM_10er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_9er
        '
        Me.SUM_9er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_9er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_9er.Location = New System.Drawing.Point(461, 489)
        Me.SUM_9er.Name = "SUM_9er"
        Me.SUM_9er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_9er.TabIndex = 137
        Me.SUM_9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_8er
        '
        Me.SUM_8er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_8er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_8er.Location = New System.Drawing.Point(461, 470)
        Me.SUM_8er.Name = "SUM_8er"
        Me.SUM_8er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_8er.TabIndex = 131
        Me.SUM_8er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_7er
        '
        Me.SUM_7er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_7er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_7er.Location = New System.Drawing.Point(461, 451)
        Me.SUM_7er.Name = "SUM_7er"
        Me.SUM_7er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_7er.TabIndex = 125
        Me.SUM_7er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_6er
        '
        Me.SUM_6er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_6er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_6er.Location = New System.Drawing.Point(461, 432)
        Me.SUM_6er.Name = "SUM_6er"
        Me.SUM_6er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_6er.TabIndex = 119
        Me.SUM_6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_5er
        '
        Me.SUM_5er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_5er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_5er.Location = New System.Drawing.Point(461, 413)
        Me.SUM_5er.Name = "SUM_5er"
        Me.SUM_5er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_5er.TabIndex = 113
        Me.SUM_5er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_4er
        '
        Me.SUM_4er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_4er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_4er.Location = New System.Drawing.Point(461, 394)
        Me.SUM_4er.Name = "SUM_4er"
        Me.SUM_4er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_4er.TabIndex = 107
        Me.SUM_4er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_3er
        '
        Me.SUM_3er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_3er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_3er.Location = New System.Drawing.Point(461, 375)
        Me.SUM_3er.Name = "SUM_3er"
        Me.SUM_3er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_3er.TabIndex = 101
        Me.SUM_3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_2er
        '
        Me.SUM_2er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_2er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_2er.Location = New System.Drawing.Point(461, 356)
        Me.SUM_2er.Name = "SUM_2er"
        Me.SUM_2er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_2er.TabIndex = 95
        Me.SUM_2er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_Randdämmstreifen
        '
        Me.SUM_Randdämmstreifen.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SUM_Randdämmstreifen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_Randdämmstreifen.Location = New System.Drawing.Point(461, 242)
        Me.SUM_Randdämmstreifen.Name = "SUM_Randdämmstreifen"
        Me.SUM_Randdämmstreifen.Size = New System.Drawing.Size(81, 13)
        Me.SUM_Randdämmstreifen.TabIndex = 59
        Me.SUM_Randdämmstreifen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_FÜHRUNGSBÖGEN
        '
        Me.SUM_FÜHRUNGSBÖGEN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_FÜHRUNGSBÖGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_FÜHRUNGSBÖGEN.Location = New System.Drawing.Point(461, 223)
        Me.SUM_FÜHRUNGSBÖGEN.Name = "SUM_FÜHRUNGSBÖGEN"
        Me.SUM_FÜHRUNGSBÖGEN.Size = New System.Drawing.Size(81, 13)
        Me.SUM_FÜHRUNGSBÖGEN.TabIndex = 53
        Me.SUM_FÜHRUNGSBÖGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_SCHUTZROHR
        '
        Me.SUM_SCHUTZROHR.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SUM_SCHUTZROHR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_SCHUTZROHR.Location = New System.Drawing.Point(461, 280)
        Me.SUM_SCHUTZROHR.Name = "SUM_SCHUTZROHR"
        Me.SUM_SCHUTZROHR.Size = New System.Drawing.Size(81, 13)
        Me.SUM_SCHUTZROHR.TabIndex = 71
        Me.SUM_SCHUTZROHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_FUGENSCHUTZPROFIL
        '
        Me.SUM_FUGENSCHUTZPROFIL.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SUM_FUGENSCHUTZPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_FUGENSCHUTZPROFIL.Location = New System.Drawing.Point(461, 204)
        Me.SUM_FUGENSCHUTZPROFIL.Name = "SUM_FUGENSCHUTZPROFIL"
        Me.SUM_FUGENSCHUTZPROFIL.Size = New System.Drawing.Size(81, 13)
        Me.SUM_FUGENSCHUTZPROFIL.TabIndex = 47
        Me.SUM_FUGENSCHUTZPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(458, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 345
        Me.Label5.Text = "Summe"
        '
        'SUMME_DÄMMUNG
        '
        Me.SUMME_DÄMMUNG.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SUMME_DÄMMUNG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUMME_DÄMMUNG.Location = New System.Drawing.Point(461, 90)
        Me.SUMME_DÄMMUNG.Name = "SUMME_DÄMMUNG"
        Me.SUMME_DÄMMUNG.Size = New System.Drawing.Size(81, 13)
        Me.SUMME_DÄMMUNG.TabIndex = 11
        Me.SUMME_DÄMMUNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_HR
        '
        Me.SUM_HR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_HR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_HR.Location = New System.Drawing.Point(461, 71)
        Me.SUM_HR.Name = "SUM_HR"
        Me.SUM_HR.Size = New System.Drawing.Size(81, 13)
        Me.SUM_HR.TabIndex = 5
        Me.SUM_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(412, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(146, 30)
        Me.Button2.TabIndex = 346
        Me.Button2.Text = "Materialaufstellung"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SUM_SCHRANK16er
        '
        Me.SUM_SCHRANK16er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_SCHRANK16er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_SCHRANK16er.Location = New System.Drawing.Point(461, 641)
        Me.SUM_SCHRANK16er.Name = "SUM_SCHRANK16er"
        Me.SUM_SCHRANK16er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_SCHRANK16er.TabIndex = 376
        Me.SUM_SCHRANK16er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_SCHRANK11er
        '
        Me.SUM_SCHRANK11er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_SCHRANK11er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_SCHRANK11er.Location = New System.Drawing.Point(461, 622)
        Me.SUM_SCHRANK11er.Name = "SUM_SCHRANK11er"
        Me.SUM_SCHRANK11er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_SCHRANK11er.TabIndex = 370
        Me.SUM_SCHRANK11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_SCHRANK9er
        '
        Me.SUM_SCHRANK9er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_SCHRANK9er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_SCHRANK9er.Location = New System.Drawing.Point(461, 603)
        Me.SUM_SCHRANK9er.Name = "SUM_SCHRANK9er"
        Me.SUM_SCHRANK9er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_SCHRANK9er.TabIndex = 364
        Me.SUM_SCHRANK9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_SCHRANK6er
        '
        Me.SUM_SCHRANK6er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_SCHRANK6er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_SCHRANK6er.Location = New System.Drawing.Point(461, 584)
        Me.SUM_SCHRANK6er.Name = "SUM_SCHRANK6er"
        Me.SUM_SCHRANK6er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_SCHRANK6er.TabIndex = 358
        Me.SUM_SCHRANK6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SUM_SCHRANK3er
        '
        Me.SUM_SCHRANK3er.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SUM_SCHRANK3er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SUM_SCHRANK3er.Location = New System.Drawing.Point(461, 565)
        Me.SUM_SCHRANK3er.Name = "SUM_SCHRANK3er"
        Me.SUM_SCHRANK3er.Size = New System.Drawing.Size(81, 13)
        Me.SUM_SCHRANK3er.TabIndex = 352
        Me.SUM_SCHRANK3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_SCHRANK16er
        '
        Me.DG_SCHRANK16er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_SCHRANK16er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_SCHRANK16er.Location = New System.Drawing.Point(398, 641)
        Me.DG_SCHRANK16er.Name = "DG_SCHRANK16er"
        Me.DG_SCHRANK16er.Size = New System.Drawing.Size(48, 13)
        Me.DG_SCHRANK16er.TabIndex = 375
        Me.DG_SCHRANK16er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_SCHRANK11er
        '
        Me.DG_SCHRANK11er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_SCHRANK11er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_SCHRANK11er.Location = New System.Drawing.Point(398, 622)
        Me.DG_SCHRANK11er.Name = "DG_SCHRANK11er"
        Me.DG_SCHRANK11er.Size = New System.Drawing.Size(48, 13)
        Me.DG_SCHRANK11er.TabIndex = 369
        Me.DG_SCHRANK11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_SCHRANK9er
        '
        Me.DG_SCHRANK9er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_SCHRANK9er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_SCHRANK9er.Location = New System.Drawing.Point(398, 603)
        Me.DG_SCHRANK9er.Name = "DG_SCHRANK9er"
        Me.DG_SCHRANK9er.Size = New System.Drawing.Size(48, 13)
        Me.DG_SCHRANK9er.TabIndex = 363
        Me.DG_SCHRANK9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_SCHRANK6er
        '
        Me.DG_SCHRANK6er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_SCHRANK6er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_SCHRANK6er.Location = New System.Drawing.Point(398, 584)
        Me.DG_SCHRANK6er.Name = "DG_SCHRANK6er"
        Me.DG_SCHRANK6er.Size = New System.Drawing.Size(48, 13)
        Me.DG_SCHRANK6er.TabIndex = 357
        Me.DG_SCHRANK6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_SCHRANK3er
        '
        Me.DG_SCHRANK3er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_SCHRANK3er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_SCHRANK3er.Location = New System.Drawing.Point(398, 565)
        Me.DG_SCHRANK3er.Name = "DG_SCHRANK3er"
        Me.DG_SCHRANK3er.Size = New System.Drawing.Size(48, 13)
        Me.DG_SCHRANK3er.TabIndex = 351
        Me.DG_SCHRANK3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_SCHRANK16er
        '
        Me.OG2_SCHRANK16er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_SCHRANK16er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_SCHRANK16er.Location = New System.Drawing.Point(339, 641)
        Me.OG2_SCHRANK16er.Name = "OG2_SCHRANK16er"
        Me.OG2_SCHRANK16er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_SCHRANK16er.TabIndex = 374
        Me.OG2_SCHRANK16er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_SCHRANK11er
        '
        Me.OG2_SCHRANK11er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_SCHRANK11er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_SCHRANK11er.Location = New System.Drawing.Point(339, 622)
        Me.OG2_SCHRANK11er.Name = "OG2_SCHRANK11er"
        Me.OG2_SCHRANK11er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_SCHRANK11er.TabIndex = 368
        Me.OG2_SCHRANK11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_SCHRANK9er
        '
        Me.OG2_SCHRANK9er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_SCHRANK9er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_SCHRANK9er.Location = New System.Drawing.Point(339, 603)
        Me.OG2_SCHRANK9er.Name = "OG2_SCHRANK9er"
        Me.OG2_SCHRANK9er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_SCHRANK9er.TabIndex = 362
        Me.OG2_SCHRANK9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_SCHRANK6er
        '
        Me.OG2_SCHRANK6er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_SCHRANK6er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_SCHRANK6er.Location = New System.Drawing.Point(339, 584)
        Me.OG2_SCHRANK6er.Name = "OG2_SCHRANK6er"
        Me.OG2_SCHRANK6er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_SCHRANK6er.TabIndex = 356
        Me.OG2_SCHRANK6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_SCHRANK3er
        '
        Me.OG2_SCHRANK3er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG2_SCHRANK3er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_SCHRANK3er.Location = New System.Drawing.Point(339, 565)
        Me.OG2_SCHRANK3er.Name = "OG2_SCHRANK3er"
        Me.OG2_SCHRANK3er.Size = New System.Drawing.Size(48, 13)
        Me.OG2_SCHRANK3er.TabIndex = 350
        Me.OG2_SCHRANK3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_SCHRANK16er
        '
        Me.OG1_SCHRANK16er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_SCHRANK16er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_SCHRANK16er.Location = New System.Drawing.Point(279, 641)
        Me.OG1_SCHRANK16er.Name = "OG1_SCHRANK16er"
        Me.OG1_SCHRANK16er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_SCHRANK16er.TabIndex = 373
        Me.OG1_SCHRANK16er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_SCHRANK11er
        '
        Me.OG1_SCHRANK11er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_SCHRANK11er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_SCHRANK11er.Location = New System.Drawing.Point(279, 622)
        Me.OG1_SCHRANK11er.Name = "OG1_SCHRANK11er"
        Me.OG1_SCHRANK11er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_SCHRANK11er.TabIndex = 367
        Me.OG1_SCHRANK11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_SCHRANK9er
        '
        Me.OG1_SCHRANK9er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_SCHRANK9er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_SCHRANK9er.Location = New System.Drawing.Point(279, 603)
        Me.OG1_SCHRANK9er.Name = "OG1_SCHRANK9er"
        Me.OG1_SCHRANK9er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_SCHRANK9er.TabIndex = 361
        Me.OG1_SCHRANK9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_SCHRANK6er
        '
        Me.OG1_SCHRANK6er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_SCHRANK6er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_SCHRANK6er.Location = New System.Drawing.Point(279, 584)
        Me.OG1_SCHRANK6er.Name = "OG1_SCHRANK6er"
        Me.OG1_SCHRANK6er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_SCHRANK6er.TabIndex = 355
        Me.OG1_SCHRANK6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_SCHRANK3er
        '
        Me.OG1_SCHRANK3er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OG1_SCHRANK3er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_SCHRANK3er.Location = New System.Drawing.Point(279, 565)
        Me.OG1_SCHRANK3er.Name = "OG1_SCHRANK3er"
        Me.OG1_SCHRANK3er.Size = New System.Drawing.Size(48, 13)
        Me.OG1_SCHRANK3er.TabIndex = 349
        Me.OG1_SCHRANK3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_SCHRANK16er
        '
        Me.EG_SCHRANK16er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_SCHRANK16er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_SCHRANK16er.Location = New System.Drawing.Point(217, 641)
        Me.EG_SCHRANK16er.Name = "EG_SCHRANK16er"
        Me.EG_SCHRANK16er.Size = New System.Drawing.Size(48, 13)
        Me.EG_SCHRANK16er.TabIndex = 372
        Me.EG_SCHRANK16er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_SCHRANK11er
        '
        Me.EG_SCHRANK11er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_SCHRANK11er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_SCHRANK11er.Location = New System.Drawing.Point(217, 622)
        Me.EG_SCHRANK11er.Name = "EG_SCHRANK11er"
        Me.EG_SCHRANK11er.Size = New System.Drawing.Size(48, 13)
        Me.EG_SCHRANK11er.TabIndex = 366
        Me.EG_SCHRANK11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_SCHRANK9er
        '
        Me.EG_SCHRANK9er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_SCHRANK9er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_SCHRANK9er.Location = New System.Drawing.Point(217, 603)
        Me.EG_SCHRANK9er.Name = "EG_SCHRANK9er"
        Me.EG_SCHRANK9er.Size = New System.Drawing.Size(48, 13)
        Me.EG_SCHRANK9er.TabIndex = 360
        Me.EG_SCHRANK9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_SCHRANK6er
        '
        Me.EG_SCHRANK6er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_SCHRANK6er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_SCHRANK6er.Location = New System.Drawing.Point(217, 584)
        Me.EG_SCHRANK6er.Name = "EG_SCHRANK6er"
        Me.EG_SCHRANK6er.Size = New System.Drawing.Size(48, 13)
        Me.EG_SCHRANK6er.TabIndex = 354
        Me.EG_SCHRANK6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_SCHRANK3er
        '
        Me.EG_SCHRANK3er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EG_SCHRANK3er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_SCHRANK3er.Location = New System.Drawing.Point(217, 565)
        Me.EG_SCHRANK3er.Name = "EG_SCHRANK3er"
        Me.EG_SCHRANK3er.Size = New System.Drawing.Size(48, 13)
        Me.EG_SCHRANK3er.TabIndex = 348
        Me.EG_SCHRANK3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_SCHRANK16er
        '
        Me.KG_SCHRANK16er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_SCHRANK16er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_SCHRANK16er.Location = New System.Drawing.Point(157, 641)
        Me.KG_SCHRANK16er.Name = "KG_SCHRANK16er"
        Me.KG_SCHRANK16er.Size = New System.Drawing.Size(48, 13)
        Me.KG_SCHRANK16er.TabIndex = 371
        Me.KG_SCHRANK16er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_SCHRANK11er
        '
        Me.KG_SCHRANK11er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_SCHRANK11er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_SCHRANK11er.Location = New System.Drawing.Point(157, 622)
        Me.KG_SCHRANK11er.Name = "KG_SCHRANK11er"
        Me.KG_SCHRANK11er.Size = New System.Drawing.Size(48, 13)
        Me.KG_SCHRANK11er.TabIndex = 365
        Me.KG_SCHRANK11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_SCHRANK9er
        '
        Me.KG_SCHRANK9er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_SCHRANK9er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_SCHRANK9er.Location = New System.Drawing.Point(157, 603)
        Me.KG_SCHRANK9er.Name = "KG_SCHRANK9er"
        Me.KG_SCHRANK9er.Size = New System.Drawing.Size(48, 13)
        Me.KG_SCHRANK9er.TabIndex = 359
        Me.KG_SCHRANK9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_SCHRANK6er
        '
        Me.KG_SCHRANK6er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_SCHRANK6er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_SCHRANK6er.Location = New System.Drawing.Point(157, 584)
        Me.KG_SCHRANK6er.Name = "KG_SCHRANK6er"
        Me.KG_SCHRANK6er.Size = New System.Drawing.Size(48, 13)
        Me.KG_SCHRANK6er.TabIndex = 353
        Me.KG_SCHRANK6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_SCHRANK3er
        '
        Me.KG_SCHRANK3er.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.KG_SCHRANK3er.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_SCHRANK3er.Location = New System.Drawing.Point(157, 565)
        Me.KG_SCHRANK3er.Name = "KG_SCHRANK3er"
        Me.KG_SCHRANK3er.Size = New System.Drawing.Size(48, 13)
        Me.KG_SCHRANK3er.TabIndex = 347
        Me.KG_SCHRANK3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(13, 565)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(122, 13)
        Me.Label30.TabIndex = 377
        Me.Label30.Text = "Schrank bis 3er Verteiler"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(13, 584)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(122, 13)
        Me.Label29.TabIndex = 378
        Me.Label29.Text = "Schrank bis 6er Verteiler"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 603)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 13)
        Me.Label10.TabIndex = 379
        Me.Label10.Text = "Schrank bis 9er Verteiler"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 622)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 13)
        Me.Label7.TabIndex = 380
        Me.Label7.Text = "Schrank bis 11er Verteiler"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 641)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 13)
        Me.Label6.TabIndex = 381
        Me.Label6.Text = "Schrank bis 16er Verteiler"
        '
        'FRM_Zusammenfassung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 667)
        Me.Controls.Add(Me.SUM_SCHRANK16er)
        Me.Controls.Add(Me.SUM_SCHRANK11er)
        Me.Controls.Add(Me.SUM_SCHRANK9er)
        Me.Controls.Add(Me.SUM_SCHRANK6er)
        Me.Controls.Add(Me.SUM_SCHRANK3er)
        Me.Controls.Add(Me.DG_SCHRANK16er)
        Me.Controls.Add(Me.DG_SCHRANK11er)
        Me.Controls.Add(Me.DG_SCHRANK9er)
        Me.Controls.Add(Me.DG_SCHRANK6er)
        Me.Controls.Add(Me.DG_SCHRANK3er)
        Me.Controls.Add(Me.OG2_SCHRANK16er)
        Me.Controls.Add(Me.OG2_SCHRANK11er)
        Me.Controls.Add(Me.OG2_SCHRANK9er)
        Me.Controls.Add(Me.OG2_SCHRANK6er)
        Me.Controls.Add(Me.OG2_SCHRANK3er)
        Me.Controls.Add(Me.OG1_SCHRANK16er)
        Me.Controls.Add(Me.OG1_SCHRANK11er)
        Me.Controls.Add(Me.OG1_SCHRANK9er)
        Me.Controls.Add(Me.OG1_SCHRANK6er)
        Me.Controls.Add(Me.OG1_SCHRANK3er)
        Me.Controls.Add(Me.EG_SCHRANK16er)
        Me.Controls.Add(Me.EG_SCHRANK11er)
        Me.Controls.Add(Me.EG_SCHRANK9er)
        Me.Controls.Add(Me.EG_SCHRANK6er)
        Me.Controls.Add(Me.EG_SCHRANK3er)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.KG_SCHRANK16er)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.KG_SCHRANK11er)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.KG_SCHRANK9er)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.KG_SCHRANK6er)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.KG_SCHRANK3er)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.SUM_Klemmverschraubungen)
        Me.Controls.Add(Me.SUM_KLEMMLEISTE)
        Me.Controls.Add(Me.SUM_THERMOSTAT)
        Me.Controls.Add(Me.SUM_STELLANTRIEBE)
        Me.Controls.Add(Me.SUM_Multiset)
        Me.Controls.Add(Me.SUM_KLEBEBAND)
        Me.Controls.Add(Me.SUMME_Rundprofil)
        Me.Controls.Add(Me.SUM_TACKERNADELN)
        Me.Controls.Add(Me.SUM_ESTRICHEMULSION)
        Me.Controls.Add(Me.SUM_12er)
        Me.Controls.Add(Me.SUM_11er)
        Me.Controls.Add(Me.SUM_10er)
        Me.Controls.Add(Me.SUM_9er)
        Me.Controls.Add(Me.SUM_8er)
        Me.Controls.Add(Me.SUM_7er)
        Me.Controls.Add(Me.SUM_6er)
        Me.Controls.Add(Me.SUM_5er)
        Me.Controls.Add(Me.SUM_4er)
        Me.Controls.Add(Me.SUM_3er)
        Me.Controls.Add(Me.SUM_2er)
        Me.Controls.Add(Me.SUM_Randdämmstreifen)
        Me.Controls.Add(Me.SUM_FÜHRUNGSBÖGEN)
        Me.Controls.Add(Me.SUM_SCHUTZROHR)
        Me.Controls.Add(Me.SUM_FUGENSCHUTZPROFIL)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.SUMME_DÄMMUNG)
        Me.Controls.Add(Me.SUM_HR)
        Me.Controls.Add(Me.DG_Klemmverschraubungen)
        Me.Controls.Add(Me.DG_KLEMMLEISTE)
        Me.Controls.Add(Me.DG_THERMOSTAT)
        Me.Controls.Add(Me.DG_STELLANTRIEBE)
        Me.Controls.Add(Me.DG_Multiset)
        Me.Controls.Add(Me.DG_KLEBEBAND)
        Me.Controls.Add(Me.DG_Rundprofil)
        Me.Controls.Add(Me.DG_TACKERNADELN)
        Me.Controls.Add(Me.DG_ESTRICHEMULSION)
        Me.Controls.Add(Me.DG_12er)
        Me.Controls.Add(Me.DG_11er)
        Me.Controls.Add(Me.DG_10er)
        Me.Controls.Add(Me.DG_9er)
        Me.Controls.Add(Me.DG_8er)
        Me.Controls.Add(Me.DG_7er)
        Me.Controls.Add(Me.DG_6er)
        Me.Controls.Add(Me.DG_5er)
        Me.Controls.Add(Me.DG_4er)
        Me.Controls.Add(Me.DG_3er)
        Me.Controls.Add(Me.DG_2er)
        Me.Controls.Add(Me.DG_Randdämmstreifen)
        Me.Controls.Add(Me.DG_FÜHRUNGSBÖGEN)
        Me.Controls.Add(Me.DG_SCHUTZROHR)
        Me.Controls.Add(Me.DG_FUGENSCHUTZPROFIL)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DG_DÄMMUNG)
        Me.Controls.Add(Me.DG_HR)
        Me.Controls.Add(Me.OG2_Klemmverschraubungen)
        Me.Controls.Add(Me.OG2_KLEMMLEISTE)
        Me.Controls.Add(Me.OG2_THERMOSTAT)
        Me.Controls.Add(Me.OG2_STELLANTRIEBE)
        Me.Controls.Add(Me.OG2_Multiset)
        Me.Controls.Add(Me.OG2_KLEBEBAND)
        Me.Controls.Add(Me.OG2_Rundprofil)
        Me.Controls.Add(Me.OG2_TACKERNADELN)
        Me.Controls.Add(Me.OG2_ESTRICHEMULSION)
        Me.Controls.Add(Me.OG2_12er)
        Me.Controls.Add(Me.OG2_11er)
        Me.Controls.Add(Me.OG2_10er)
        Me.Controls.Add(Me.OG2_9er)
        Me.Controls.Add(Me.OG2_8er)
        Me.Controls.Add(Me.OG2_7er)
        Me.Controls.Add(Me.OG2_6er)
        Me.Controls.Add(Me.OG2_5er)
        Me.Controls.Add(Me.OG2_4er)
        Me.Controls.Add(Me.OG2_3er)
        Me.Controls.Add(Me.OG2_2er)
        Me.Controls.Add(Me.OG2_Randdämmstreifen)
        Me.Controls.Add(Me.OG2_FÜHRUNGSBÖGEN)
        Me.Controls.Add(Me.OG2_SCHUTZROHR)
        Me.Controls.Add(Me.OG2_FUGENSCHUTZPROFIL)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.OG2_DÄMMUNG)
        Me.Controls.Add(Me.OG2_HR)
        Me.Controls.Add(Me.OG1_Klemmverschraubungen)
        Me.Controls.Add(Me.OG1_KLEMMLEISTE)
        Me.Controls.Add(Me.OG1_THERMOSTAT)
        Me.Controls.Add(Me.OG1_STELLANTRIEBE)
        Me.Controls.Add(Me.OG1_Multiset)
        Me.Controls.Add(Me.OG1_KLEBEBAND)
        Me.Controls.Add(Me.OG1_Rundprofil)
        Me.Controls.Add(Me.OG1_TACKERNADELN)
        Me.Controls.Add(Me.OG1_ESTRICHEMULSION)
        Me.Controls.Add(Me.OG1_12er)
        Me.Controls.Add(Me.OG1_11er)
        Me.Controls.Add(Me.OG1_10er)
        Me.Controls.Add(Me.OG1_9er)
        Me.Controls.Add(Me.OG1_8er)
        Me.Controls.Add(Me.OG1_7er)
        Me.Controls.Add(Me.OG1_6er)
        Me.Controls.Add(Me.OG1_5er)
        Me.Controls.Add(Me.OG1_4er)
        Me.Controls.Add(Me.OG1_3er)
        Me.Controls.Add(Me.OG1_2er)
        Me.Controls.Add(Me.OG1_Randdämmstreifen)
        Me.Controls.Add(Me.OG1_FÜHRUNGSBÖGEN)
        Me.Controls.Add(Me.OG1_SCHUTZROHR)
        Me.Controls.Add(Me.OG1_FUGENSCHUTZPROFIL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.OG1_DÄMMUNG)
        Me.Controls.Add(Me.OG1_HR)
        Me.Controls.Add(Me.EG_Klemmverschraubungen)
        Me.Controls.Add(Me.EG_KLEMMLEISTE)
        Me.Controls.Add(Me.EG_THERMOSTAT)
        Me.Controls.Add(Me.EG_STELLANTRIEBE)
        Me.Controls.Add(Me.EG_Multiset)
        Me.Controls.Add(Me.EG_KLEBEBAND)
        Me.Controls.Add(Me.EG_Rundprofil)
        Me.Controls.Add(Me.EG_TACKERNADELN)
        Me.Controls.Add(Me.EG_ESTRICHEMULSION)
        Me.Controls.Add(Me.EG_12er)
        Me.Controls.Add(Me.EG_11er)
        Me.Controls.Add(Me.EG_10er)
        Me.Controls.Add(Me.EG_9er)
        Me.Controls.Add(Me.EG_8er)
        Me.Controls.Add(Me.EG_7er)
        Me.Controls.Add(Me.EG_6er)
        Me.Controls.Add(Me.EG_5er)
        Me.Controls.Add(Me.EG_4er)
        Me.Controls.Add(Me.EG_3er)
        Me.Controls.Add(Me.EG_2er)
        Me.Controls.Add(Me.EG_Randdämmstreifen)
        Me.Controls.Add(Me.EG_FÜHRUNGSBÖGEN)
        Me.Controls.Add(Me.EG_SCHUTZROHR)
        Me.Controls.Add(Me.EG_FUGENSCHUTZPROFIL)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EG_DÄMMUNG)
        Me.Controls.Add(Me.EG_HR)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.KG_Klemmverschraubungen)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.KG_KLEMMLEISTE)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.KG_THERMOSTAT)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.KG_STELLANTRIEBE)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.KG_Multiset)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.KG_KLEBEBAND)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.KG_Rundprofil)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.KG_TACKERNADELN)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.KG_ESTRICHEMULSION)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.KG_12er)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.KG_11er)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.KG_10er)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.KG_9er)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.KG_8er)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.KG_7er)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.KG_6er)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.KG_5er)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.KG_4er)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.KG_3er)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.KG_2er)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.KG_Randdämmstreifen)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.KG_FÜHRUNGSBÖGEN)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.KG_SCHUTZROHR)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.KG_FUGENSCHUTZPROFIL)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.L_DÄMMUNG)
        Me.Controls.Add(Me.KG_DÄMMUNG)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.KG_HR)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_Zusammenfassung"
        Me.Text = "Zusammenfassung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
