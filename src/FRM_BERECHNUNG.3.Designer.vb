Partial Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.KG_SCHRANK16er.TabIndex = 179
        Me.KG_SCHRANK16er.Text = " "
        Me.KG_SCHRANK16er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(742, 486)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(35, 13)
        Me.Label151.TabIndex = 176
        Me.Label151.Text = "bis 11"
        '
        'KG_SCHRANK11er
        '
        Me.KG_SCHRANK11er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_SCHRANK11er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_SCHRANK11er.Location = New System.Drawing.Point(745, 502)
        Me.KG_SCHRANK11er.Name = "KG_SCHRANK11er"
        Me.KG_SCHRANK11er.Size = New System.Drawing.Size(27, 20)
        Me.KG_SCHRANK11er.TabIndex = 177
        Me.KG_SCHRANK11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(676, 486)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(29, 13)
        Me.Label152.TabIndex = 174
        Me.Label152.Text = "bis 9"
        '
        'KG_SCHRANK9er
        '
        Me.KG_SCHRANK9er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_SCHRANK9er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_SCHRANK9er.Location = New System.Drawing.Point(679, 502)
        Me.KG_SCHRANK9er.Name = "KG_SCHRANK9er"
        Me.KG_SCHRANK9er.Size = New System.Drawing.Size(27, 20)
        Me.KG_SCHRANK9er.TabIndex = 175
        Me.KG_SCHRANK9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(579, 486)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(29, 13)
        Me.Label153.TabIndex = 172
        Me.Label153.Text = "bis 6"
        '
        'KG_SCHRANK6er
        '
        Me.KG_SCHRANK6er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_SCHRANK6er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_SCHRANK6er.Location = New System.Drawing.Point(582, 502)
        Me.KG_SCHRANK6er.Name = "KG_SCHRANK6er"
        Me.KG_SCHRANK6er.Size = New System.Drawing.Size(27, 20)
        Me.KG_SCHRANK6er.TabIndex = 173
        Me.KG_SCHRANK6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(482, 486)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(29, 13)
        Me.Label154.TabIndex = 170
        Me.Label154.Text = "bis 3"
        '
        'KG_SCHRANK3er
        '
        Me.KG_SCHRANK3er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_SCHRANK3er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_SCHRANK3er.Location = New System.Drawing.Point(485, 502)
        Me.KG_SCHRANK3er.Name = "KG_SCHRANK3er"
        Me.KG_SCHRANK3er.Size = New System.Drawing.Size(27, 20)
        Me.KG_SCHRANK3er.TabIndex = 171
        Me.KG_SCHRANK3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(449, 472)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(53, 13)
        Me.Label149.TabIndex = 160
        Me.Label149.Text = "Schränke"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(386, 37)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(55, 13)
        Me.Label146.TabIndex = 159
        Me.Label146.Text = "HK Länge"
        '
        'KG_R7_HKL
        '
        Me.KG_R7_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R7_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R7_HKL.Enabled = False
        Me.KG_R7_HKL.Location = New System.Drawing.Point(391, 236)
        Me.KG_R7_HKL.Name = "KG_R7_HKL"
        Me.KG_R7_HKL.Size = New System.Drawing.Size(34, 13)
        Me.KG_R7_HKL.TabIndex = 55
        Me.KG_R7_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R8_HKL
        '
        Me.KG_R8_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R8_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R8_HKL.Enabled = False
        Me.KG_R8_HKL.Location = New System.Drawing.Point(391, 266)
        Me.KG_R8_HKL.Name = "KG_R8_HKL"
        Me.KG_R8_HKL.Size = New System.Drawing.Size(34, 13)
        Me.KG_R8_HKL.TabIndex = 63
        Me.KG_R8_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R6_HKL
        '
        Me.KG_R6_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R6_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R6_HKL.Enabled = False
        Me.KG_R6_HKL.Location = New System.Drawing.Point(391, 206)
        Me.KG_R6_HKL.Name = "KG_R6_HKL"
        Me.KG_R6_HKL.Size = New System.Drawing.Size(34, 13)
        Me.KG_R6_HKL.TabIndex = 47
        Me.KG_R6_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R5_HKL
        '
        Me.KG_R5_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R5_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R5_HKL.Enabled = False
        Me.KG_R5_HKL.Location = New System.Drawing.Point(391, 176)
        Me.KG_R5_HKL.Name = "KG_R5_HKL"
        Me.KG_R5_HKL.Size = New System.Drawing.Size(34, 13)
        Me.KG_R5_HKL.TabIndex = 39
        Me.KG_R5_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R3_HKL
        '
        Me.KG_R3_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R3_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R3_HKL.Enabled = False
        Me.KG_R3_HKL.Location = New System.Drawing.Point(391, 116)
        Me.KG_R3_HKL.Name = "KG_R3_HKL"
        Me.KG_R3_HKL.Size = New System.Drawing.Size(34, 13)
        Me.KG_R3_HKL.TabIndex = 23
        Me.KG_R3_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R4_HKL
        '
        Me.KG_R4_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R4_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R4_HKL.Enabled = False
        Me.KG_R4_HKL.Location = New System.Drawing.Point(391, 146)
        Me.KG_R4_HKL.Name = "KG_R4_HKL"
        Me.KG_R4_HKL.Size = New System.Drawing.Size(34, 13)
        Me.KG_R4_HKL.TabIndex = 31
        Me.KG_R4_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R2_HKL
        '
        Me.KG_R2_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R2_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R2_HKL.Enabled = False
        Me.KG_R2_HKL.Location = New System.Drawing.Point(391, 86)
        Me.KG_R2_HKL.Name = "KG_R2_HKL"
        Me.KG_R2_HKL.Size = New System.Drawing.Size(34, 13)
        Me.KG_R2_HKL.TabIndex = 15
        Me.KG_R2_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R1_HKL
        '
        Me.KG_R1_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R1_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R1_HKL.Enabled = False
        Me.KG_R1_HKL.Location = New System.Drawing.Point(391, 56)
        Me.KG_R1_HKL.Name = "KG_R1_HKL"
        Me.KG_R1_HKL.Size = New System.Drawing.Size(34, 13)
        Me.KG_R1_HKL.TabIndex = 7
        Me.KG_R1_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(803, 108)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(17, 13)
        Me.Label133.TabIndex = 107
        Me.Label133.Text = "St"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(636, 109)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(121, 13)
        Me.Label134.TabIndex = 105
        Me.Label134.Text = "Klemmverschraubungen"
        '
        'KG_Klemmverschraubungen
        '
        Me.KG_Klemmverschraubungen.BackColor = System.Drawing.SystemColors.Control
        Me.KG_Klemmverschraubungen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_Klemmverschraubungen.Location = New System.Drawing.Point(754, 108)
        Me.KG_Klemmverschraubungen.Name = "KG_Klemmverschraubungen"
        Me.KG_Klemmverschraubungen.ReadOnly = True
        Me.KG_Klemmverschraubungen.Size = New System.Drawing.Size(43, 13)
        Me.KG_Klemmverschraubungen.TabIndex = 106
        Me.KG_Klemmverschraubungen.TabStop = False
        Me.KG_Klemmverschraubungen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(794, 397)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(17, 13)
        Me.Label131.TabIndex = 146
        Me.Label131.Text = "St"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(627, 395)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(62, 13)
        Me.Label132.TabIndex = 144
        Me.Label132.Text = "Klemmleiste"
        '
        'KG_KLEMMLEISTE
        '
        Me.KG_KLEMMLEISTE.BackColor = System.Drawing.SystemColors.Window
        Me.KG_KLEMMLEISTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_KLEMMLEISTE.Location = New System.Drawing.Point(745, 395)
        Me.KG_KLEMMLEISTE.Name = "KG_KLEMMLEISTE"
        Me.KG_KLEMMLEISTE.Size = New System.Drawing.Size(43, 20)
        Me.KG_KLEMMLEISTE.TabIndex = 145
        Me.KG_KLEMMLEISTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(794, 371)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 13)
        Me.Label12.TabIndex = 143
        Me.Label12.Text = "St"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(603, 296)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(17, 13)
        Me.Label108.TabIndex = 140
        Me.Label108.Text = "St"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(627, 372)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(84, 13)
        Me.Label129.TabIndex = 141
        Me.Label129.Text = "Raumthermostat"
        '
        'KG_THERMOSTAT
        '
        Me.KG_THERMOSTAT.BackColor = System.Drawing.SystemColors.Window
        Me.KG_THERMOSTAT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_THERMOSTAT.Location = New System.Drawing.Point(745, 369)
        Me.KG_THERMOSTAT.Name = "KG_THERMOSTAT"
        Me.KG_THERMOSTAT.Size = New System.Drawing.Size(43, 20)
        Me.KG_THERMOSTAT.TabIndex = 142
        Me.KG_THERMOSTAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(466, 297)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(59, 13)
        Me.Label130.TabIndex = 138
        Me.Label130.Text = "Stellantrieb"
        '
        'KG_STELLANTRIEBE
        '
        Me.KG_STELLANTRIEBE.BackColor = System.Drawing.SystemColors.Control
        Me.KG_STELLANTRIEBE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_STELLANTRIEBE.Location = New System.Drawing.Point(555, 297)
        Me.KG_STELLANTRIEBE.Name = "KG_STELLANTRIEBE"
        Me.KG_STELLANTRIEBE.ReadOnly = True
        Me.KG_STELLANTRIEBE.Size = New System.Drawing.Size(43, 13)
        Me.KG_STELLANTRIEBE.TabIndex = 139
        Me.KG_STELLANTRIEBE.TabStop = False
        Me.KG_STELLANTRIEBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(803, 153)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(17, 13)
        Me.Label111.TabIndex = 116
        Me.Label111.Text = "St"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(636, 154)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(43, 13)
        Me.Label112.TabIndex = 114
        Me.Label112.Text = "Multiset"
        '
        'KG_Multiset
        '
        Me.KG_Multiset.BackColor = System.Drawing.SystemColors.Control
        Me.KG_Multiset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_Multiset.Location = New System.Drawing.Point(754, 153)
        Me.KG_Multiset.Name = "KG_Multiset"
        Me.KG_Multiset.ReadOnly = True
        Me.KG_Multiset.Size = New System.Drawing.Size(43, 13)
        Me.KG_Multiset.TabIndex = 115
        Me.KG_Multiset.TabStop = False
        Me.KG_Multiset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(803, 178)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(15, 13)
        Me.Label100.TabIndex = 122
        Me.Label100.Text = "m"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(803, 131)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(15, 13)
        Me.Label101.TabIndex = 113
        Me.Label101.Text = "m"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(603, 179)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(17, 13)
        Me.Label102.TabIndex = 119
        Me.Label102.Text = "St"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(603, 261)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(9, 13)
        Me.Label103.TabIndex = 134
        Me.Label103.Text = "l"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(803, 234)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(15, 13)
        Me.Label104.TabIndex = 129
        Me.Label104.Text = "m"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(603, 234)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(17, 13)
        Me.Label105.TabIndex = 126
        Me.Label105.Text = "St"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(803, 260)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(15, 13)
        Me.Label106.TabIndex = 137
        Me.Label106.Text = "m"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(802, 208)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(20, 13)
        Me.Label107.TabIndex = 131
        Me.Label107.Text = "St."
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(603, 132)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(21, 13)
        Me.Label109.TabIndex = 110
        Me.Label109.Text = "qm"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(603, 109)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(15, 13)
        Me.Label110.TabIndex = 104
        Me.Label110.Text = "m"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(636, 179)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(58, 13)
        Me.Label33.TabIndex = 120
        Me.Label33.Text = "Klebeband"
        '
        'KG_KLEBEBAND
        '
        Me.KG_KLEBEBAND.BackColor = System.Drawing.SystemColors.Control
        Me.KG_KLEBEBAND.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_KLEBEBAND.Location = New System.Drawing.Point(754, 179)
        Me.KG_KLEBEBAND.Name = "KG_KLEBEBAND"
        Me.KG_KLEBEBAND.ReadOnly = True
        Me.KG_KLEBEBAND.Size = New System.Drawing.Size(43, 13)
        Me.KG_KLEBEBAND.TabIndex = 121
        Me.KG_KLEBEBAND.TabStop = False
        Me.KG_KLEBEBAND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(636, 132)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 111
        Me.Label9.Text = "Rundprofil"
        '
        'KG_Rundprofil
        '
        Me.KG_Rundprofil.BackColor = System.Drawing.SystemColors.Control
        Me.KG_Rundprofil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_Rundprofil.Location = New System.Drawing.Point(754, 131)
        Me.KG_Rundprofil.Name = "KG_Rundprofil"
        Me.KG_Rundprofil.ReadOnly = True
        Me.KG_Rundprofil.Size = New System.Drawing.Size(43, 13)
        Me.KG_Rundprofil.TabIndex = 112
        Me.KG_Rundprofil.TabStop = False
        Me.KG_Rundprofil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(466, 179)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(73, 13)
        Me.Label32.TabIndex = 117
        Me.Label32.Text = "Tackernadeln"
        '
        'KG_TACKERNADELN
        '
        Me.KG_TACKERNADELN.BackColor = System.Drawing.SystemColors.Control
        Me.KG_TACKERNADELN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_TACKERNADELN.Location = New System.Drawing.Point(555, 179)
        Me.KG_TACKERNADELN.Name = "KG_TACKERNADELN"
        Me.KG_TACKERNADELN.ReadOnly = True
        Me.KG_TACKERNADELN.Size = New System.Drawing.Size(43, 13)
        Me.KG_TACKERNADELN.TabIndex = 118
        Me.KG_TACKERNADELN.TabStop = False
        Me.KG_TACKERNADELN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(466, 261)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 13)
        Me.Label31.TabIndex = 132
        Me.Label31.Text = "Estrichemulsion"
        '
        'KG_ESTRICHEMULSION
        '
        Me.KG_ESTRICHEMULSION.BackColor = System.Drawing.SystemColors.Control
        Me.KG_ESTRICHEMULSION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_ESTRICHEMULSION.Location = New System.Drawing.Point(555, 260)
        Me.KG_ESTRICHEMULSION.Name = "KG_ESTRICHEMULSION"
        Me.KG_ESTRICHEMULSION.ReadOnly = True
        Me.KG_ESTRICHEMULSION.Size = New System.Drawing.Size(43, 13)
        Me.KG_ESTRICHEMULSION.TabIndex = 133
        Me.KG_ESTRICHEMULSION.TabStop = False
        Me.KG_ESTRICHEMULSION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(348, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Rohr"
        '
        'KG_R7_HR
        '
        Me.KG_R7_HR.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R7_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R7_HR.Location = New System.Drawing.Point(351, 236)
        Me.KG_R7_HR.Name = "KG_R7_HR"
        Me.KG_R7_HR.Size = New System.Drawing.Size(34, 20)
        Me.KG_R7_HR.TabIndex = 54
        Me.KG_R7_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R8_HR
        '
        Me.KG_R8_HR.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R8_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R8_HR.Location = New System.Drawing.Point(351, 266)
        Me.KG_R8_HR.Name = "KG_R8_HR"
        Me.KG_R8_HR.Size = New System.Drawing.Size(34, 20)
        Me.KG_R8_HR.TabIndex = 62
        Me.KG_R8_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R6_HR
        '
        Me.KG_R6_HR.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R6_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R6_HR.Location = New System.Drawing.Point(351, 206)
        Me.KG_R6_HR.Name = "KG_R6_HR"
        Me.KG_R6_HR.Size = New System.Drawing.Size(34, 20)
        Me.KG_R6_HR.TabIndex = 46
        Me.KG_R6_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R5_HR
        '
        Me.KG_R5_HR.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R5_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R5_HR.Location = New System.Drawing.Point(351, 176)
        Me.KG_R5_HR.Name = "KG_R5_HR"
        Me.KG_R5_HR.Size = New System.Drawing.Size(34, 20)
        Me.KG_R5_HR.TabIndex = 38
        Me.KG_R5_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R3_HR
        '
        Me.KG_R3_HR.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R3_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R3_HR.Location = New System.Drawing.Point(351, 116)
        Me.KG_R3_HR.Name = "KG_R3_HR"
        Me.KG_R3_HR.Size = New System.Drawing.Size(34, 20)
        Me.KG_R3_HR.TabIndex = 22
        Me.KG_R3_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R4_HR
        '
        Me.KG_R4_HR.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R4_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R4_HR.Location = New System.Drawing.Point(351, 146)
        Me.KG_R4_HR.Name = "KG_R4_HR"
        Me.KG_R4_HR.Size = New System.Drawing.Size(34, 20)
        Me.KG_R4_HR.TabIndex = 30
        Me.KG_R4_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R2_HR
        '
        Me.KG_R2_HR.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R2_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R2_HR.Location = New System.Drawing.Point(351, 86)
        Me.KG_R2_HR.Name = "KG_R2_HR"
        Me.KG_R2_HR.Size = New System.Drawing.Size(34, 20)
        Me.KG_R2_HR.TabIndex = 14
        Me.KG_R2_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R1_HR
        '
        Me.KG_R1_HR.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R1_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R1_HR.Location = New System.Drawing.Point(351, 56)
        Me.KG_R1_HR.Name = "KG_R1_HR"
        Me.KG_R1_HR.Size = New System.Drawing.Size(34, 20)
        Me.KG_R1_HR.TabIndex = 6
        Me.KG_R1_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R8_VA
        '
        Me.KG_R8_VA.AllowDrop = True
        Me.KG_R8_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.KG_R8_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R8_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KG_R8_VA.FormattingEnabled = True
        Me.KG_R8_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R8_VA.Location = New System.Drawing.Point(143, 266)
        Me.KG_R8_VA.Name = "KG_R8_VA"
        Me.KG_R8_VA.Size = New System.Drawing.Size(64, 21)
        Me.KG_R8_VA.Sorted = True
        Me.KG_R8_VA.TabIndex = 57
        '
        'KG_R7_VA
        '
        Me.KG_R7_VA.AllowDrop = True
        Me.KG_R7_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.KG_R7_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R7_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KG_R7_VA.FormattingEnabled = True
        Me.KG_R7_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R7_VA.Location = New System.Drawing.Point(143, 236)
        Me.KG_R7_VA.Name = "KG_R7_VA"
        Me.KG_R7_VA.Size = New System.Drawing.Size(64, 21)
        Me.KG_R7_VA.Sorted = True
        Me.KG_R7_VA.TabIndex = 49
        '
        'KG_R6_VA
        '
        Me.KG_R6_VA.AllowDrop = True
        Me.KG_R6_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.KG_R6_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R6_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KG_R6_VA.FormattingEnabled = True
        Me.KG_R6_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R6_VA.Location = New System.Drawing.Point(143, 206)
        Me.KG_R6_VA.Name = "KG_R6_VA"
        Me.KG_R6_VA.Size = New System.Drawing.Size(64, 21)
        Me.KG_R6_VA.Sorted = True
        Me.KG_R6_VA.TabIndex = 41
        '
        'KG_R5_VA
        '
        Me.KG_R5_VA.AllowDrop = True
        Me.KG_R5_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.KG_R5_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R5_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KG_R5_VA.FormattingEnabled = True
        Me.KG_R5_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R5_VA.Location = New System.Drawing.Point(143, 176)
        Me.KG_R5_VA.Name = "KG_R5_VA"
        Me.KG_R5_VA.Size = New System.Drawing.Size(64, 21)
        Me.KG_R5_VA.Sorted = True
        Me.KG_R5_VA.TabIndex = 33
        '
        'KG_R4_VA
        '
        Me.KG_R4_VA.AllowDrop = True
        Me.KG_R4_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.KG_R4_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R4_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KG_R4_VA.FormattingEnabled = True
        Me.KG_R4_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R4_VA.Location = New System.Drawing.Point(143, 146)
        Me.KG_R4_VA.Name = "KG_R4_VA"
        Me.KG_R4_VA.Size = New System.Drawing.Size(64, 21)
        Me.KG_R4_VA.Sorted = True
        Me.KG_R4_VA.TabIndex = 25
        '
        'KG_R3_VA
        '
        Me.KG_R3_VA.AllowDrop = True
        Me.KG_R3_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.KG_R3_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R3_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KG_R3_VA.FormattingEnabled = True
        Me.KG_R3_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R3_VA.Location = New System.Drawing.Point(143, 116)
        Me.KG_R3_VA.Name = "KG_R3_VA"
        Me.KG_R3_VA.Size = New System.Drawing.Size(64, 21)
        Me.KG_R3_VA.Sorted = True
        Me.KG_R3_VA.TabIndex = 17
        '
        'KG_R2_VA
        '
        Me.KG_R2_VA.AllowDrop = True
        Me.KG_R2_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.KG_R2_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R2_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KG_R2_VA.FormattingEnabled = True
        Me.KG_R2_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R2_VA.Location = New System.Drawing.Point(143, 86)
        Me.KG_R2_VA.Name = "KG_R2_VA"
        Me.KG_R2_VA.Size = New System.Drawing.Size(64, 21)
        Me.KG_R2_VA.Sorted = True
        Me.KG_R2_VA.TabIndex = 9
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(141, 37)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(66, 13)
        Me.Label30.TabIndex = 102
        Me.Label30.Text = "Verlegeabst."
        '
        'KG_R1_VA
        '
        Me.KG_R1_VA.AllowDrop = True
        Me.KG_R1_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R1_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.KG_R1_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KG_R1_VA.FormattingEnabled = True
        Me.KG_R1_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.KG_R1_VA.Location = New System.Drawing.Point(143, 56)
        Me.KG_R1_VA.Name = "KG_R1_VA"
        Me.KG_R1_VA.Size = New System.Drawing.Size(64, 21)
        Me.KG_R1_VA.Sorted = True
        Me.KG_R1_VA.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(779, 427)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 13)
        Me.Label27.TabIndex = 168
        Me.Label27.Text = "12er"
        '
        'KG_12er
        '
        Me.KG_12er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_12er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_12er.Location = New System.Drawing.Point(781, 443)
        Me.KG_12er.Name = "KG_12er"
        Me.KG_12er.Size = New System.Drawing.Size(27, 20)
        Me.KG_12er.TabIndex = 169
        Me.KG_12er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(746, 427)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 13)
        Me.Label28.TabIndex = 166
        Me.Label28.Text = "11er"
        '
        'KG_11er
        '
        Me.KG_11er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_11er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_11er.Location = New System.Drawing.Point(748, 443)
        Me.KG_11er.Name = "KG_11er"
        Me.KG_11er.Size = New System.Drawing.Size(27, 20)
        Me.KG_11er.TabIndex = 167
        Me.KG_11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(713, 427)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 13)
        Me.Label24.TabIndex = 164
        Me.Label24.Text = "10er"
        '
        'KG_10er
        '
        Me.KG_10er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_10er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_10er.Location = New System.Drawing.Point(715, 443)
        Me.KG_10er.Name = "KG_10er"
        Me.KG_10er.Size = New System.Drawing.Size(27, 20)
        Me.KG_10er.TabIndex = 165
        Me.KG_10er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(680, 427)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 13)
        Me.Label25.TabIndex = 162
        Me.Label25.Text = "9er"
        '
        'KG_9er
        '
        Me.KG_9er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_9er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_9er.Location = New System.Drawing.Point(682, 443)
        Me.KG_9er.Name = "KG_9er"
        Me.KG_9er.Size = New System.Drawing.Size(27, 20)
        Me.KG_9er.TabIndex = 163
        Me.KG_9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(649, 427)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(22, 13)
        Me.Label26.TabIndex = 160
        Me.Label26.Text = "8er"
        '
        'KG_8er
        '
        Me.KG_8er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_8er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_8er.Location = New System.Drawing.Point(651, 443)
        Me.KG_8er.Name = "KG_8er"
        Me.KG_8er.Size = New System.Drawing.Size(27, 20)
        Me.KG_8er.TabIndex = 161
        Me.KG_8er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(616, 427)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 13)
        Me.Label22.TabIndex = 158
        Me.Label22.Text = "7er"
        '
        'KG_7er
        '
        Me.KG_7er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_7er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_7er.Location = New System.Drawing.Point(618, 443)
        Me.KG_7er.Name = "KG_7er"
        Me.KG_7er.Size = New System.Drawing.Size(27, 20)
        Me.KG_7er.TabIndex = 159
        Me.KG_7er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(582, 427)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(22, 13)
        Me.Label23.TabIndex = 156
        Me.Label23.Text = "6er"
        '
        'KG_6er
        '
        Me.KG_6er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_6er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_6er.Location = New System.Drawing.Point(585, 443)
        Me.KG_6er.Name = "KG_6er"
        Me.KG_6er.Size = New System.Drawing.Size(27, 20)
        Me.KG_6er.TabIndex = 157
        Me.KG_6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(551, 427)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(22, 13)
        Me.Label20.TabIndex = 154
        Me.Label20.Text = "5er"
        '
        'KG_5er
        '
        Me.KG_5er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_5er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_5er.Location = New System.Drawing.Point(554, 443)
        Me.KG_5er.Name = "KG_5er"
        Me.KG_5er.Size = New System.Drawing.Size(27, 20)
        Me.KG_5er.TabIndex = 155
        Me.KG_5er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(518, 427)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 13)
        Me.Label21.TabIndex = 152
        Me.Label21.Text = "4er"
        '
        'KG_4er
        '
        Me.KG_4er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_4er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_4er.Location = New System.Drawing.Point(521, 443)
        Me.KG_4er.Name = "KG_4er"
        Me.KG_4er.Size = New System.Drawing.Size(27, 20)
        Me.KG_4er.TabIndex = 153
        Me.KG_4er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(485, 427)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 13)
        Me.Label19.TabIndex = 150
        Me.Label19.Text = "3er"
        '
        'KG_3er
        '
        Me.KG_3er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_3er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_3er.Location = New System.Drawing.Point(488, 443)
        Me.KG_3er.Name = "KG_3er"
        Me.KG_3er.Size = New System.Drawing.Size(27, 20)
        Me.KG_3er.TabIndex = 151
        Me.KG_3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(452, 427)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 13)
        Me.Label18.TabIndex = 148
        Me.Label18.Text = "2er"
        '
        'KG_2er
        '
        Me.KG_2er.BackColor = System.Drawing.SystemColors.Window
        Me.KG_2er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_2er.Location = New System.Drawing.Point(455, 443)
        Me.KG_2er.Name = "KG_2er"
        Me.KG_2er.Size = New System.Drawing.Size(27, 20)
        Me.KG_2er.TabIndex = 149
        Me.KG_2er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(452, 414)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 147
        Me.Label17.Text = "Verteiler"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(636, 235)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 13)
        Me.Label16.TabIndex = 127
        Me.Label16.Text = "Randdämmstreifen"
        '
        'KG_Randdämmstreifen
        '
        Me.KG_Randdämmstreifen.BackColor = System.Drawing.SystemColors.Control
        Me.KG_Randdämmstreifen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_Randdämmstreifen.Location = New System.Drawing.Point(754, 235)
        Me.KG_Randdämmstreifen.Name = "KG_Randdämmstreifen"
        Me.KG_Randdämmstreifen.ReadOnly = True
        Me.KG_Randdämmstreifen.Size = New System.Drawing.Size(43, 13)
        Me.KG_Randdämmstreifen.TabIndex = 128
        Me.KG_Randdämmstreifen.TabStop = False
        Me.KG_Randdämmstreifen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(466, 235)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 13)
        Me.Label15.TabIndex = 124
        Me.Label15.Text = "Führungsbögen"
        '
        'KG_FÜHRUNGSBÖGEN
        '
        Me.KG_FÜHRUNGSBÖGEN.BackColor = System.Drawing.SystemColors.Control
        Me.KG_FÜHRUNGSBÖGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_FÜHRUNGSBÖGEN.Location = New System.Drawing.Point(555, 235)
        Me.KG_FÜHRUNGSBÖGEN.Name = "KG_FÜHRUNGSBÖGEN"
        Me.KG_FÜHRUNGSBÖGEN.ReadOnly = True
        Me.KG_FÜHRUNGSBÖGEN.Size = New System.Drawing.Size(43, 13)
        Me.KG_FÜHRUNGSBÖGEN.TabIndex = 125
        Me.KG_FÜHRUNGSBÖGEN.TabStop = False
        Me.KG_FÜHRUNGSBÖGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(636, 261)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 13)
        Me.Label14.TabIndex = 135
        Me.Label14.Text = "Schutzrohr"
        '
        'KG_SCHUTZROHR
        '
        Me.KG_SCHUTZROHR.BackColor = System.Drawing.SystemColors.Control
        Me.KG_SCHUTZROHR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_SCHUTZROHR.Location = New System.Drawing.Point(754, 260)
        Me.KG_SCHUTZROHR.Name = "KG_SCHUTZROHR"
        Me.KG_SCHUTZROHR.ReadOnly = True
        Me.KG_SCHUTZROHR.Size = New System.Drawing.Size(43, 13)
        Me.KG_SCHUTZROHR.TabIndex = 136
        Me.KG_SCHUTZROHR.TabStop = False
        Me.KG_SCHUTZROHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(466, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 123
        Me.Label13.Text = "Fugenschutzprofil"
        '
        'KG_FUGENSCHUTZPROFIL
        '
        Me.KG_FUGENSCHUTZPROFIL.BackColor = System.Drawing.SystemColors.Control
        Me.KG_FUGENSCHUTZPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_FUGENSCHUTZPROFIL.Location = New System.Drawing.Point(754, 208)
        Me.KG_FUGENSCHUTZPROFIL.Name = "KG_FUGENSCHUTZPROFIL"
        Me.KG_FUGENSCHUTZPROFIL.ReadOnly = True
        Me.KG_FUGENSCHUTZPROFIL.Size = New System.Drawing.Size(43, 13)
        Me.KG_FUGENSCHUTZPROFIL.TabIndex = 130
        Me.KG_FUGENSCHUTZPROFIL.TabStop = False
        Me.KG_FUGENSCHUTZPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(466, 89)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 13)
        Me.Label11.TabIndex = 67
        Me.Label11.Text = "Materialaufstellung"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(466, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 13)
        Me.Label10.TabIndex = 66
        Me.Label10.Text = "Summe"
        '
        'L_DAEMMUNG
        '
        Me.L_DAEMMUNG.AutoSize = True
        Me.L_DAEMMUNG.Location = New System.Drawing.Point(466, 132)
        Me.L_DAEMMUNG.Name = "L_DAEMMUNG"
        Me.L_DAEMMUNG.Size = New System.Drawing.Size(55, 13)
        Me.L_DAEMMUNG.TabIndex = 108
        Me.L_DAEMMUNG.Text = "Dämmung"
        '
        'KG_DÄMMUNG
        '
        Me.KG_DÄMMUNG.BackColor = System.Drawing.SystemColors.Control
        Me.KG_DÄMMUNG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_DÄMMUNG.Location = New System.Drawing.Point(555, 132)
        Me.KG_DÄMMUNG.Name = "KG_DÄMMUNG"
        Me.KG_DÄMMUNG.ReadOnly = True
        Me.KG_DÄMMUNG.Size = New System.Drawing.Size(43, 13)
        Me.KG_DÄMMUNG.TabIndex = 109
        Me.KG_DÄMMUNG.TabStop = False
        Me.KG_DÄMMUNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(466, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 102
        Me.Label8.Text = "Heizrohr"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(636, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Heizkreise"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(466, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = "Quadratmeter"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(320, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 13)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "HK"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(288, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "qm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(210, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "Länge x Breite"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Raumname"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KG_HR
        '
        Me.KG_HR.BackColor = System.Drawing.SystemColors.Control
        Me.KG_HR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_HR.Location = New System.Drawing.Point(555, 109)
        Me.KG_HR.Name = "KG_HR"
        Me.KG_HR.ReadOnly = True
        Me.KG_HR.Size = New System.Drawing.Size(43, 13)
        Me.KG_HR.TabIndex = 103
        Me.KG_HR.TabStop = False
        Me.KG_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_HK
        '
        Me.KG_HK.BackColor = System.Drawing.SystemColors.Control
        Me.KG_HK.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_HK.Location = New System.Drawing.Point(754, 49)
        Me.KG_HK.Name = "KG_HK"
        Me.KG_HK.ReadOnly = True
        Me.KG_HK.Size = New System.Drawing.Size(43, 13)
        Me.KG_HK.TabIndex = 101
        Me.KG_HK.TabStop = False
        Me.KG_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_QM
        '
        Me.KG_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_QM.Location = New System.Drawing.Point(555, 50)
        Me.KG_QM.Name = "KG_QM"
        Me.KG_QM.ReadOnly = True
        Me.KG_QM.Size = New System.Drawing.Size(43, 13)
        Me.KG_QM.TabIndex = 99
        Me.KG_QM.TabStop = False
        Me.KG_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R7_HK
        '
        Me.KG_R7_HK.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R7_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R7_HK.Location = New System.Drawing.Point(322, 236)
        Me.KG_R7_HK.Name = "KG_R7_HK"
        Me.KG_R7_HK.Size = New System.Drawing.Size(23, 20)
        Me.KG_R7_HK.TabIndex = 53
        Me.KG_R7_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R8_HK
        '
        Me.KG_R8_HK.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R8_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R8_HK.Location = New System.Drawing.Point(322, 266)
        Me.KG_R8_HK.Name = "KG_R8_HK"
        Me.KG_R8_HK.Size = New System.Drawing.Size(23, 20)
        Me.KG_R8_HK.TabIndex = 61
        Me.KG_R8_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R6_HK
        '
        Me.KG_R6_HK.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R6_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R6_HK.Location = New System.Drawing.Point(322, 206)
        Me.KG_R6_HK.Name = "KG_R6_HK"
        Me.KG_R6_HK.Size = New System.Drawing.Size(23, 20)
        Me.KG_R6_HK.TabIndex = 45
        Me.KG_R6_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R5_HK
        '
        Me.KG_R5_HK.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R5_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R5_HK.Location = New System.Drawing.Point(322, 176)
        Me.KG_R5_HK.Name = "KG_R5_HK"
        Me.KG_R5_HK.Size = New System.Drawing.Size(23, 20)
        Me.KG_R5_HK.TabIndex = 37
        Me.KG_R5_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R7_QM
        '
        Me.KG_R7_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R7_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R7_QM.Location = New System.Drawing.Point(282, 236)
        Me.KG_R7_QM.Name = "KG_R7_QM"
        Me.KG_R7_QM.ReadOnly = True
        Me.KG_R7_QM.Size = New System.Drawing.Size(34, 13)
        Me.KG_R7_QM.TabIndex = 52
        Me.KG_R7_QM.TabStop = False
        Me.KG_R7_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R8_QM
        '
        Me.KG_R8_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R8_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R8_QM.Location = New System.Drawing.Point(282, 266)
        Me.KG_R8_QM.Name = "KG_R8_QM"
        Me.KG_R8_QM.ReadOnly = True
        Me.KG_R8_QM.Size = New System.Drawing.Size(34, 13)
        Me.KG_R8_QM.TabIndex = 60
        Me.KG_R8_QM.TabStop = False
        Me.KG_R8_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R6_QM
        '
        Me.KG_R6_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R6_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R6_QM.Location = New System.Drawing.Point(282, 206)
        Me.KG_R6_QM.Name = "KG_R6_QM"
        Me.KG_R6_QM.ReadOnly = True
        Me.KG_R6_QM.Size = New System.Drawing.Size(34, 13)
        Me.KG_R6_QM.TabIndex = 44
        Me.KG_R6_QM.TabStop = False
        Me.KG_R6_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R5_QM
        '
        Me.KG_R5_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R5_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R5_QM.Location = New System.Drawing.Point(282, 176)
        Me.KG_R5_QM.Name = "KG_R5_QM"
        Me.KG_R5_QM.ReadOnly = True
        Me.KG_R5_QM.Size = New System.Drawing.Size(34, 13)
        Me.KG_R5_QM.TabIndex = 36
        Me.KG_R5_QM.TabStop = False
        Me.KG_R5_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R7_B
        '
        Me.KG_R7_B.Location = New System.Drawing.Point(245, 236)
        Me.KG_R7_B.Name = "KG_R7_B"
        Me.KG_R7_B.Size = New System.Drawing.Size(31, 20)
        Me.KG_R7_B.TabIndex = 51
        Me.KG_R7_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R8_B
        '
        Me.KG_R8_B.Location = New System.Drawing.Point(245, 266)
        Me.KG_R8_B.Name = "KG_R8_B"
        Me.KG_R8_B.Size = New System.Drawing.Size(31, 20)
        Me.KG_R8_B.TabIndex = 59
        Me.KG_R8_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R6_B
        '
        Me.KG_R6_B.Location = New System.Drawing.Point(245, 206)
        Me.KG_R6_B.Name = "KG_R6_B"
        Me.KG_R6_B.Size = New System.Drawing.Size(31, 20)
        Me.KG_R6_B.TabIndex = 43
        Me.KG_R6_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R5_B
        '
        Me.KG_R5_B.Location = New System.Drawing.Point(245, 176)
        Me.KG_R5_B.Name = "KG_R5_B"
        Me.KG_R5_B.Size = New System.Drawing.Size(31, 20)
        Me.KG_R5_B.TabIndex = 35
        Me.KG_R5_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R7_L
        '
        Me.KG_R7_L.Location = New System.Drawing.Point(213, 236)
        Me.KG_R7_L.Name = "KG_R7_L"
        Me.KG_R7_L.Size = New System.Drawing.Size(31, 20)
        Me.KG_R7_L.TabIndex = 50
        Me.KG_R7_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R8_L
        '
        Me.KG_R8_L.Location = New System.Drawing.Point(213, 266)
        Me.KG_R8_L.Name = "KG_R8_L"
        Me.KG_R8_L.Size = New System.Drawing.Size(31, 20)
        Me.KG_R8_L.TabIndex = 58
        Me.KG_R8_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R6_L
        '
        Me.KG_R6_L.Location = New System.Drawing.Point(213, 206)
        Me.KG_R6_L.Name = "KG_R6_L"
        Me.KG_R6_L.Size = New System.Drawing.Size(31, 20)
        Me.KG_R6_L.TabIndex = 42
        Me.KG_R6_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R5_L
        '
        Me.KG_R5_L.Location = New System.Drawing.Point(213, 176)
        Me.KG_R5_L.Name = "KG_R5_L"
        Me.KG_R5_L.Size = New System.Drawing.Size(31, 20)
        Me.KG_R5_L.TabIndex = 34
        Me.KG_R5_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R7
        '
        Me.KG_R7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KG_R7.Location = New System.Drawing.Point(7, 236)
        Me.KG_R7.MaxLength = 13
        Me.KG_R7.Name = "KG_R7"
        Me.KG_R7.Size = New System.Drawing.Size(130, 20)
        Me.KG_R7.TabIndex = 48
        '
        'KG_R8
        '
        Me.KG_R8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KG_R8.Location = New System.Drawing.Point(7, 266)
        Me.KG_R8.MaxLength = 13
        Me.KG_R8.Name = "KG_R8"
        Me.KG_R8.Size = New System.Drawing.Size(130, 20)
        Me.KG_R8.TabIndex = 56
        '
        'KG_R6
        '
        Me.KG_R6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KG_R6.Location = New System.Drawing.Point(7, 206)
        Me.KG_R6.MaxLength = 13
        Me.KG_R6.Name = "KG_R6"
        Me.KG_R6.Size = New System.Drawing.Size(130, 20)
        Me.KG_R6.TabIndex = 40
        '
        'KG_R5
        '
        Me.KG_R5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KG_R5.Location = New System.Drawing.Point(7, 176)
        Me.KG_R5.MaxLength = 13
        Me.KG_R5.Name = "KG_R5"
        Me.KG_R5.Size = New System.Drawing.Size(130, 20)
        Me.KG_R5.TabIndex = 32
        '
        'KG_R3_HK
        '
        Me.KG_R3_HK.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R3_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R3_HK.Location = New System.Drawing.Point(322, 116)
        Me.KG_R3_HK.Name = "KG_R3_HK"
        Me.KG_R3_HK.Size = New System.Drawing.Size(23, 20)
        Me.KG_R3_HK.TabIndex = 21
        Me.KG_R3_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R4_HK
        '
        Me.KG_R4_HK.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R4_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R4_HK.Location = New System.Drawing.Point(322, 146)
        Me.KG_R4_HK.Name = "KG_R4_HK"
        Me.KG_R4_HK.Size = New System.Drawing.Size(23, 20)
        Me.KG_R4_HK.TabIndex = 29
        Me.KG_R4_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R2_HK
        '
        Me.KG_R2_HK.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R2_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R2_HK.Location = New System.Drawing.Point(322, 86)
        Me.KG_R2_HK.Name = "KG_R2_HK"
        Me.KG_R2_HK.Size = New System.Drawing.Size(23, 20)
        Me.KG_R2_HK.TabIndex = 13
        Me.KG_R2_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R1_HK
        '
        Me.KG_R1_HK.BackColor = System.Drawing.SystemColors.Window
        Me.KG_R1_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KG_R1_HK.Location = New System.Drawing.Point(322, 56)
        Me.KG_R1_HK.Name = "KG_R1_HK"
        Me.KG_R1_HK.Size = New System.Drawing.Size(23, 20)
        Me.KG_R1_HK.TabIndex = 5
        Me.KG_R1_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R3_QM
        '
        Me.KG_R3_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R3_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R3_QM.Location = New System.Drawing.Point(282, 116)
        Me.KG_R3_QM.Name = "KG_R3_QM"
        Me.KG_R3_QM.ReadOnly = True
        Me.KG_R3_QM.Size = New System.Drawing.Size(34, 13)
        Me.KG_R3_QM.TabIndex = 20
        Me.KG_R3_QM.TabStop = False
        Me.KG_R3_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R4_QM
        '
        Me.KG_R4_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R4_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R4_QM.Location = New System.Drawing.Point(282, 146)
        Me.KG_R4_QM.Name = "KG_R4_QM"
        Me.KG_R4_QM.ReadOnly = True
        Me.KG_R4_QM.Size = New System.Drawing.Size(34, 13)
        Me.KG_R4_QM.TabIndex = 28
        Me.KG_R4_QM.TabStop = False
        Me.KG_R4_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R2_QM
        '
        Me.KG_R2_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R2_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R2_QM.Location = New System.Drawing.Point(282, 86)
        Me.KG_R2_QM.Name = "KG_R2_QM"
        Me.KG_R2_QM.ReadOnly = True
        Me.KG_R2_QM.Size = New System.Drawing.Size(34, 13)
        Me.KG_R2_QM.TabIndex = 12
        Me.KG_R2_QM.TabStop = False
        Me.KG_R2_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R1_QM
        '
        Me.KG_R1_QM.BackColor = System.Drawing.SystemColors.Control
        Me.KG_R1_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KG_R1_QM.Location = New System.Drawing.Point(282, 56)
        Me.KG_R1_QM.Name = "KG_R1_QM"
        Me.KG_R1_QM.ReadOnly = True
        Me.KG_R1_QM.Size = New System.Drawing.Size(34, 13)
        Me.KG_R1_QM.TabIndex = 4
        Me.KG_R1_QM.TabStop = False
        Me.KG_R1_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R3_B
        '
        Me.KG_R3_B.Location = New System.Drawing.Point(245, 116)
        Me.KG_R3_B.Name = "KG_R3_B"
        Me.KG_R3_B.Size = New System.Drawing.Size(31, 20)
        Me.KG_R3_B.TabIndex = 19
        Me.KG_R3_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R4_B
        '
        Me.KG_R4_B.Location = New System.Drawing.Point(245, 146)
    End Sub

End Class
