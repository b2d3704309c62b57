Partial Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.OG2_STELLANTRIEBE.TabStop = False
        Me.OG2_STELLANTRIEBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(803, 153)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(17, 13)
        Me.Label292.TabIndex = 115
        Me.Label292.Text = "St"
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(636, 154)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(43, 13)
        Me.Label293.TabIndex = 113
        Me.Label293.Text = "Multiset"
        '
        'OG2_MULTISET
        '
        Me.OG2_MULTISET.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_MULTISET.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_MULTISET.Location = New System.Drawing.Point(754, 153)
        Me.OG2_MULTISET.Name = "OG2_MULTISET"
        Me.OG2_MULTISET.ReadOnly = True
        Me.OG2_MULTISET.Size = New System.Drawing.Size(43, 13)
        Me.OG2_MULTISET.TabIndex = 114
        Me.OG2_MULTISET.TabStop = False
        Me.OG2_MULTISET.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Location = New System.Drawing.Point(803, 178)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(15, 13)
        Me.Label294.TabIndex = 121
        Me.Label294.Text = "m"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(803, 131)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(15, 13)
        Me.Label295.TabIndex = 112
        Me.Label295.Text = "m"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Location = New System.Drawing.Point(603, 179)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(17, 13)
        Me.Label296.TabIndex = 118
        Me.Label296.Text = "St"
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(603, 261)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(9, 13)
        Me.Label297.TabIndex = 133
        Me.Label297.Text = "l"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Location = New System.Drawing.Point(803, 234)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(15, 13)
        Me.Label298.TabIndex = 130
        Me.Label298.Text = "m"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(603, 234)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(17, 13)
        Me.Label299.TabIndex = 127
        Me.Label299.Text = "St"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(803, 260)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(15, 13)
        Me.Label300.TabIndex = 136
        Me.Label300.Text = "m"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(802, 208)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(20, 13)
        Me.Label301.TabIndex = 124
        Me.Label301.Text = "St."
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(603, 132)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(21, 13)
        Me.Label302.TabIndex = 109
        Me.Label302.Text = "qm"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(603, 109)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(15, 13)
        Me.Label303.TabIndex = 103
        Me.Label303.Text = "m"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(636, 179)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(58, 13)
        Me.Label304.TabIndex = 119
        Me.Label304.Text = "Klebeband"
        '
        'OG2_KLEBEBAND
        '
        Me.OG2_KLEBEBAND.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_KLEBEBAND.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_KLEBEBAND.Location = New System.Drawing.Point(754, 179)
        Me.OG2_KLEBEBAND.Name = "OG2_KLEBEBAND"
        Me.OG2_KLEBEBAND.ReadOnly = True
        Me.OG2_KLEBEBAND.Size = New System.Drawing.Size(43, 13)
        Me.OG2_KLEBEBAND.TabIndex = 120
        Me.OG2_KLEBEBAND.TabStop = False
        Me.OG2_KLEBEBAND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(636, 132)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(55, 13)
        Me.Label305.TabIndex = 110
        Me.Label305.Text = "Rundprofil"
        '
        'OG2_RUNDPROFIL
        '
        Me.OG2_RUNDPROFIL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_RUNDPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_RUNDPROFIL.Location = New System.Drawing.Point(754, 131)
        Me.OG2_RUNDPROFIL.Name = "OG2_RUNDPROFIL"
        Me.OG2_RUNDPROFIL.ReadOnly = True
        Me.OG2_RUNDPROFIL.Size = New System.Drawing.Size(43, 13)
        Me.OG2_RUNDPROFIL.TabIndex = 111
        Me.OG2_RUNDPROFIL.TabStop = False
        Me.OG2_RUNDPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(466, 179)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(73, 13)
        Me.Label306.TabIndex = 116
        Me.Label306.Text = "Tackernadeln"
        '
        'OG2_TACKERNADELN
        '
        Me.OG2_TACKERNADELN.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_TACKERNADELN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_TACKERNADELN.Location = New System.Drawing.Point(555, 179)
        Me.OG2_TACKERNADELN.Name = "OG2_TACKERNADELN"
        Me.OG2_TACKERNADELN.ReadOnly = True
        Me.OG2_TACKERNADELN.Size = New System.Drawing.Size(43, 13)
        Me.OG2_TACKERNADELN.TabIndex = 117
        Me.OG2_TACKERNADELN.TabStop = False
        Me.OG2_TACKERNADELN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(466, 261)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(80, 13)
        Me.Label307.TabIndex = 131
        Me.Label307.Text = "Estrichemulsion"
        '
        'OG2_ESTRICHEMULSION
        '
        Me.OG2_ESTRICHEMULSION.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_ESTRICHEMULSION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_ESTRICHEMULSION.Location = New System.Drawing.Point(555, 260)
        Me.OG2_ESTRICHEMULSION.Name = "OG2_ESTRICHEMULSION"
        Me.OG2_ESTRICHEMULSION.ReadOnly = True
        Me.OG2_ESTRICHEMULSION.Size = New System.Drawing.Size(43, 13)
        Me.OG2_ESTRICHEMULSION.TabIndex = 132
        Me.OG2_ESTRICHEMULSION.TabStop = False
        Me.OG2_ESTRICHEMULSION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(348, 37)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(30, 13)
        Me.Label308.TabIndex = 373
        Me.Label308.Text = "Rohr"
        '
        'OG2_R7_HR
        '
        Me.OG2_R7_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R7_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R7_HR.Location = New System.Drawing.Point(351, 236)
        Me.OG2_R7_HR.Name = "OG2_R7_HR"
        Me.OG2_R7_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG2_R7_HR.TabIndex = 54
        Me.OG2_R7_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R8_HR
        '
        Me.OG2_R8_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R8_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R8_HR.Location = New System.Drawing.Point(351, 266)
        Me.OG2_R8_HR.Name = "OG2_R8_HR"
        Me.OG2_R8_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG2_R8_HR.TabIndex = 62
        Me.OG2_R8_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R6_HR
        '
        Me.OG2_R6_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R6_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R6_HR.Location = New System.Drawing.Point(351, 206)
        Me.OG2_R6_HR.Name = "OG2_R6_HR"
        Me.OG2_R6_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG2_R6_HR.TabIndex = 46
        Me.OG2_R6_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R5_HR
        '
        Me.OG2_R5_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R5_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R5_HR.Location = New System.Drawing.Point(351, 176)
        Me.OG2_R5_HR.Name = "OG2_R5_HR"
        Me.OG2_R5_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG2_R5_HR.TabIndex = 38
        Me.OG2_R5_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R3_HR
        '
        Me.OG2_R3_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R3_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R3_HR.Location = New System.Drawing.Point(351, 116)
        Me.OG2_R3_HR.Name = "OG2_R3_HR"
        Me.OG2_R3_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG2_R3_HR.TabIndex = 22
        Me.OG2_R3_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R4_HR
        '
        Me.OG2_R4_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R4_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R4_HR.Location = New System.Drawing.Point(351, 146)
        Me.OG2_R4_HR.Name = "OG2_R4_HR"
        Me.OG2_R4_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG2_R4_HR.TabIndex = 30
        Me.OG2_R4_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R2_HR
        '
        Me.OG2_R2_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R2_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R2_HR.Location = New System.Drawing.Point(351, 86)
        Me.OG2_R2_HR.Name = "OG2_R2_HR"
        Me.OG2_R2_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG2_R2_HR.TabIndex = 14
        Me.OG2_R2_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R1_HR
        '
        Me.OG2_R1_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R1_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R1_HR.Location = New System.Drawing.Point(351, 56)
        Me.OG2_R1_HR.Name = "OG2_R1_HR"
        Me.OG2_R1_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG2_R1_HR.TabIndex = 6
        Me.OG2_R1_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R8_VA
        '
        Me.OG2_R8_VA.AllowDrop = True
        Me.OG2_R8_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG2_R8_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R8_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG2_R8_VA.FormattingEnabled = True
        Me.OG2_R8_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R8_VA.Location = New System.Drawing.Point(143, 266)
        Me.OG2_R8_VA.Name = "OG2_R8_VA"
        Me.OG2_R8_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG2_R8_VA.Sorted = True
        Me.OG2_R8_VA.TabIndex = 57
        '
        'OG2_R7_VA
        '
        Me.OG2_R7_VA.AllowDrop = True
        Me.OG2_R7_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG2_R7_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R7_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG2_R7_VA.FormattingEnabled = True
        Me.OG2_R7_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R7_VA.Location = New System.Drawing.Point(143, 236)
        Me.OG2_R7_VA.Name = "OG2_R7_VA"
        Me.OG2_R7_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG2_R7_VA.Sorted = True
        Me.OG2_R7_VA.TabIndex = 49
        '
        'OG2_R6_VA
        '
        Me.OG2_R6_VA.AllowDrop = True
        Me.OG2_R6_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG2_R6_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R6_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG2_R6_VA.FormattingEnabled = True
        Me.OG2_R6_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R6_VA.Location = New System.Drawing.Point(143, 206)
        Me.OG2_R6_VA.Name = "OG2_R6_VA"
        Me.OG2_R6_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG2_R6_VA.Sorted = True
        Me.OG2_R6_VA.TabIndex = 41
        '
        'OG2_R5_VA
        '
        Me.OG2_R5_VA.AllowDrop = True
        Me.OG2_R5_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG2_R5_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R5_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG2_R5_VA.FormattingEnabled = True
        Me.OG2_R5_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R5_VA.Location = New System.Drawing.Point(143, 176)
        Me.OG2_R5_VA.Name = "OG2_R5_VA"
        Me.OG2_R5_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG2_R5_VA.Sorted = True
        Me.OG2_R5_VA.TabIndex = 33
        '
        'OG2_R4_VA
        '
        Me.OG2_R4_VA.AllowDrop = True
        Me.OG2_R4_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG2_R4_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R4_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG2_R4_VA.FormattingEnabled = True
        Me.OG2_R4_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R4_VA.Location = New System.Drawing.Point(143, 146)
        Me.OG2_R4_VA.Name = "OG2_R4_VA"
        Me.OG2_R4_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG2_R4_VA.Sorted = True
        Me.OG2_R4_VA.TabIndex = 25
        '
        'OG2_R2_VA
        '
        Me.OG2_R2_VA.AllowDrop = True
        Me.OG2_R2_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG2_R2_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R2_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG2_R2_VA.FormattingEnabled = True
        Me.OG2_R2_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R2_VA.Location = New System.Drawing.Point(143, 86)
        Me.OG2_R2_VA.Name = "OG2_R2_VA"
        Me.OG2_R2_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG2_R2_VA.Sorted = True
        Me.OG2_R2_VA.TabIndex = 9
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(141, 37)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(66, 13)
        Me.Label309.TabIndex = 449
        Me.Label309.Text = "Verlegeabst."
        '
        'OG2_R1_VA
        '
        Me.OG2_R1_VA.AllowDrop = True
        Me.OG2_R1_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R1_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.OG2_R1_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG2_R1_VA.FormattingEnabled = True
        Me.OG2_R1_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R1_VA.Location = New System.Drawing.Point(143, 56)
        Me.OG2_R1_VA.Name = "OG2_R1_VA"
        Me.OG2_R1_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG2_R1_VA.Sorted = True
        Me.OG2_R1_VA.TabIndex = 1
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(779, 427)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(28, 13)
        Me.Label310.TabIndex = 166
        Me.Label310.Text = "12er"
        '
        'OG2_12er
        '
        Me.OG2_12er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_12er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_12er.Location = New System.Drawing.Point(781, 443)
        Me.OG2_12er.Name = "OG2_12er"
        Me.OG2_12er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_12er.TabIndex = 167
        Me.OG2_12er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(746, 427)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(28, 13)
        Me.Label311.TabIndex = 164
        Me.Label311.Text = "11er"
        '
        'OG2_11er
        '
        Me.OG2_11er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_11er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_11er.Location = New System.Drawing.Point(748, 443)
        Me.OG2_11er.Name = "OG2_11er"
        Me.OG2_11er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_11er.TabIndex = 165
        Me.OG2_11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(713, 427)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(28, 13)
        Me.Label312.TabIndex = 162
        Me.Label312.Text = "10er"
        '
        'OG2_10er
        '
        Me.OG2_10er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_10er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_10er.Location = New System.Drawing.Point(715, 443)
        Me.OG2_10er.Name = "OG2_10er"
        Me.OG2_10er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_10er.TabIndex = 163
        Me.OG2_10er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(680, 427)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(22, 13)
        Me.Label313.TabIndex = 160
        Me.Label313.Text = "9er"
        '
        'OG2_9er
        '
        Me.OG2_9er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_9er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_9er.Location = New System.Drawing.Point(682, 443)
        Me.OG2_9er.Name = "OG2_9er"
        Me.OG2_9er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_9er.TabIndex = 161
        Me.OG2_9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(649, 427)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(22, 13)
        Me.Label314.TabIndex = 158
        Me.Label314.Text = "8er"
        '
        'OG2_8er
        '
        Me.OG2_8er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_8er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_8er.Location = New System.Drawing.Point(651, 443)
        Me.OG2_8er.Name = "OG2_8er"
        Me.OG2_8er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_8er.TabIndex = 159
        Me.OG2_8er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(616, 427)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(22, 13)
        Me.Label315.TabIndex = 156
        Me.Label315.Text = "7er"
        '
        'OG2_7er
        '
        Me.OG2_7er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_7er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_7er.Location = New System.Drawing.Point(618, 443)
        Me.OG2_7er.Name = "OG2_7er"
        Me.OG2_7er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_7er.TabIndex = 157
        Me.OG2_7er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(582, 427)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(22, 13)
        Me.Label316.TabIndex = 154
        Me.Label316.Text = "6er"
        '
        'OG2_6er
        '
        Me.OG2_6er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_6er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_6er.Location = New System.Drawing.Point(585, 443)
        Me.OG2_6er.Name = "OG2_6er"
        Me.OG2_6er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_6er.TabIndex = 155
        Me.OG2_6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(551, 427)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(22, 13)
        Me.Label317.TabIndex = 152
        Me.Label317.Text = "5er"
        '
        'OG2_5er
        '
        Me.OG2_5er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_5er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_5er.Location = New System.Drawing.Point(554, 443)
        Me.OG2_5er.Name = "OG2_5er"
        Me.OG2_5er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_5er.TabIndex = 153
        Me.OG2_5er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(518, 427)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(22, 13)
        Me.Label318.TabIndex = 150
        Me.Label318.Text = "4er"
        '
        'OG2_4er
        '
        Me.OG2_4er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_4er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_4er.Location = New System.Drawing.Point(521, 443)
        Me.OG2_4er.Name = "OG2_4er"
        Me.OG2_4er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_4er.TabIndex = 151
        Me.OG2_4er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(485, 427)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(22, 13)
        Me.Label319.TabIndex = 148
        Me.Label319.Text = "3er"
        '
        'OG2_3er
        '
        Me.OG2_3er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_3er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_3er.Location = New System.Drawing.Point(488, 443)
        Me.OG2_3er.Name = "OG2_3er"
        Me.OG2_3er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_3er.TabIndex = 149
        Me.OG2_3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(452, 427)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(22, 13)
        Me.Label320.TabIndex = 146
        Me.Label320.Text = "2er"
        '
        'OG2_2er
        '
        Me.OG2_2er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_2er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_2er.Location = New System.Drawing.Point(455, 443)
        Me.OG2_2er.Name = "OG2_2er"
        Me.OG2_2er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_2er.TabIndex = 147
        Me.OG2_2er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(452, 414)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(45, 13)
        Me.Label321.TabIndex = 433
        Me.Label321.Text = "Verteiler"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(636, 235)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(95, 13)
        Me.Label322.TabIndex = 128
        Me.Label322.Text = "Randdämmstreifen"
        '
        'OG2_RANDDÄMMSTREIFEN
        '
        Me.OG2_RANDDÄMMSTREIFEN.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_RANDDÄMMSTREIFEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_RANDDÄMMSTREIFEN.Location = New System.Drawing.Point(754, 235)
        Me.OG2_RANDDÄMMSTREIFEN.Name = "OG2_RANDDÄMMSTREIFEN"
        Me.OG2_RANDDÄMMSTREIFEN.ReadOnly = True
        Me.OG2_RANDDÄMMSTREIFEN.Size = New System.Drawing.Size(43, 13)
        Me.OG2_RANDDÄMMSTREIFEN.TabIndex = 129
        Me.OG2_RANDDÄMMSTREIFEN.TabStop = False
        Me.OG2_RANDDÄMMSTREIFEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(466, 235)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(81, 13)
        Me.Label323.TabIndex = 125
        Me.Label323.Text = "Führungsbögen"
        '
        'OG2_FÜHRUNGSBÖGEN
        '
        Me.OG2_FÜHRUNGSBÖGEN.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_FÜHRUNGSBÖGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_FÜHRUNGSBÖGEN.Location = New System.Drawing.Point(555, 235)
        Me.OG2_FÜHRUNGSBÖGEN.Name = "OG2_FÜHRUNGSBÖGEN"
        Me.OG2_FÜHRUNGSBÖGEN.ReadOnly = True
        Me.OG2_FÜHRUNGSBÖGEN.Size = New System.Drawing.Size(43, 13)
        Me.OG2_FÜHRUNGSBÖGEN.TabIndex = 126
        Me.OG2_FÜHRUNGSBÖGEN.TabStop = False
        Me.OG2_FÜHRUNGSBÖGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Location = New System.Drawing.Point(636, 261)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(58, 13)
        Me.Label324.TabIndex = 134
        Me.Label324.Text = "Schutzrohr"
        '
        'OG2_SCHUTZROHR
        '
        Me.OG2_SCHUTZROHR.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_SCHUTZROHR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_SCHUTZROHR.Location = New System.Drawing.Point(754, 260)
        Me.OG2_SCHUTZROHR.Name = "OG2_SCHUTZROHR"
        Me.OG2_SCHUTZROHR.ReadOnly = True
        Me.OG2_SCHUTZROHR.Size = New System.Drawing.Size(43, 13)
        Me.OG2_SCHUTZROHR.TabIndex = 135
        Me.OG2_SCHUTZROHR.TabStop = False
        Me.OG2_SCHUTZROHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(466, 208)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(90, 13)
        Me.Label325.TabIndex = 122
        Me.Label325.Text = "Fugenschutzprofil"
        '
        'OG2_FUGENSCHUTZPROFIL
        '
        Me.OG2_FUGENSCHUTZPROFIL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_FUGENSCHUTZPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_FUGENSCHUTZPROFIL.Location = New System.Drawing.Point(754, 208)
        Me.OG2_FUGENSCHUTZPROFIL.Name = "OG2_FUGENSCHUTZPROFIL"
        Me.OG2_FUGENSCHUTZPROFIL.ReadOnly = True
        Me.OG2_FUGENSCHUTZPROFIL.Size = New System.Drawing.Size(43, 13)
        Me.OG2_FUGENSCHUTZPROFIL.TabIndex = 123
        Me.OG2_FUGENSCHUTZPROFIL.TabStop = False
        Me.OG2_FUGENSCHUTZPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(466, 89)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(114, 13)
        Me.Label326.TabIndex = 427
        Me.Label326.Text = "Materialaufstellung"
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(466, 28)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(47, 13)
        Me.Label327.TabIndex = 425
        Me.Label327.Text = "Summe"
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(466, 132)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(55, 13)
        Me.Label328.TabIndex = 107
        Me.Label328.Text = "Dämmung"
        '
        'OG2_DÄMMUNG
        '
        Me.OG2_DÄMMUNG.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_DÄMMUNG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_DÄMMUNG.Location = New System.Drawing.Point(555, 132)
        Me.OG2_DÄMMUNG.Name = "OG2_DÄMMUNG"
        Me.OG2_DÄMMUNG.ReadOnly = True
        Me.OG2_DÄMMUNG.Size = New System.Drawing.Size(43, 13)
        Me.OG2_DÄMMUNG.TabIndex = 108
        Me.OG2_DÄMMUNG.TabStop = False
        Me.OG2_DÄMMUNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(466, 109)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(46, 13)
        Me.Label329.TabIndex = 101
        Me.Label329.Text = "Heizrohr"
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(636, 50)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(56, 13)
        Me.Label330.TabIndex = 99
        Me.Label330.Text = "Heizkreise"
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Location = New System.Drawing.Point(466, 50)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(71, 13)
        Me.Label331.TabIndex = 97
        Me.Label331.Text = "Quadratmeter"
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(320, 37)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(22, 13)
        Me.Label332.TabIndex = 372
        Me.Label332.Text = "HK"
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(288, 37)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(21, 13)
        Me.Label333.TabIndex = 371
        Me.Label333.Text = "qm"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Location = New System.Drawing.Point(210, 37)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(75, 13)
        Me.Label334.TabIndex = 406
        Me.Label334.Text = "Länge x Breite"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Location = New System.Drawing.Point(7, 37)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(61, 13)
        Me.Label335.TabIndex = 405
        Me.Label335.Text = "Raumname"
        '
        'OG2_HR
        '
        Me.OG2_HR.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_HR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_HR.Location = New System.Drawing.Point(555, 109)
        Me.OG2_HR.Name = "OG2_HR"
        Me.OG2_HR.ReadOnly = True
        Me.OG2_HR.Size = New System.Drawing.Size(43, 13)
        Me.OG2_HR.TabIndex = 102
        Me.OG2_HR.TabStop = False
        Me.OG2_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_HK
        '
        Me.OG2_HK.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_HK.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_HK.Location = New System.Drawing.Point(754, 49)
        Me.OG2_HK.Name = "OG2_HK"
        Me.OG2_HK.ReadOnly = True
        Me.OG2_HK.Size = New System.Drawing.Size(43, 13)
        Me.OG2_HK.TabIndex = 100
        Me.OG2_HK.TabStop = False
        Me.OG2_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_QM
        '
        Me.OG2_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_QM.Location = New System.Drawing.Point(555, 50)
        Me.OG2_QM.Name = "OG2_QM"
        Me.OG2_QM.ReadOnly = True
        Me.OG2_QM.Size = New System.Drawing.Size(43, 13)
        Me.OG2_QM.TabIndex = 98
        Me.OG2_QM.TabStop = False
        Me.OG2_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R7_HK
        '
        Me.OG2_R7_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R7_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R7_HK.Location = New System.Drawing.Point(322, 236)
        Me.OG2_R7_HK.Name = "OG2_R7_HK"
        Me.OG2_R7_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG2_R7_HK.TabIndex = 53
        Me.OG2_R7_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R8_HK
        '
        Me.OG2_R8_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R8_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R8_HK.Location = New System.Drawing.Point(322, 266)
        Me.OG2_R8_HK.Name = "OG2_R8_HK"
        Me.OG2_R8_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG2_R8_HK.TabIndex = 61
        Me.OG2_R8_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R6_HK
        '
        Me.OG2_R6_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R6_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R6_HK.Location = New System.Drawing.Point(322, 206)
        Me.OG2_R6_HK.Name = "OG2_R6_HK"
        Me.OG2_R6_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG2_R6_HK.TabIndex = 45
        Me.OG2_R6_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R5_HK
        '
        Me.OG2_R5_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R5_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R5_HK.Location = New System.Drawing.Point(322, 176)
        Me.OG2_R5_HK.Name = "OG2_R5_HK"
        Me.OG2_R5_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG2_R5_HK.TabIndex = 37
        Me.OG2_R5_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R7_QM
        '
        Me.OG2_R7_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R7_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R7_QM.Location = New System.Drawing.Point(282, 236)
        Me.OG2_R7_QM.Name = "OG2_R7_QM"
        Me.OG2_R7_QM.ReadOnly = True
        Me.OG2_R7_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R7_QM.TabIndex = 52
        Me.OG2_R7_QM.TabStop = False
        Me.OG2_R7_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R8_QM
        '
        Me.OG2_R8_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R8_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R8_QM.Location = New System.Drawing.Point(282, 266)
        Me.OG2_R8_QM.Name = "OG2_R8_QM"
        Me.OG2_R8_QM.ReadOnly = True
        Me.OG2_R8_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R8_QM.TabIndex = 60
        Me.OG2_R8_QM.TabStop = False
        Me.OG2_R8_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R6_QM
        '
        Me.OG2_R6_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R6_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R6_QM.Location = New System.Drawing.Point(282, 206)
        Me.OG2_R6_QM.Name = "OG2_R6_QM"
        Me.OG2_R6_QM.ReadOnly = True
        Me.OG2_R6_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R6_QM.TabIndex = 44
        Me.OG2_R6_QM.TabStop = False
        Me.OG2_R6_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R5_QM
        '
        Me.OG2_R5_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R5_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R5_QM.Location = New System.Drawing.Point(282, 176)
        Me.OG2_R5_QM.Name = "OG2_R5_QM"
        Me.OG2_R5_QM.ReadOnly = True
        Me.OG2_R5_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R5_QM.TabIndex = 36
        Me.OG2_R5_QM.TabStop = False
        Me.OG2_R5_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R7_B
        '
        Me.OG2_R7_B.Location = New System.Drawing.Point(245, 236)
        Me.OG2_R7_B.Name = "OG2_R7_B"
        Me.OG2_R7_B.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R7_B.TabIndex = 51
        Me.OG2_R7_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R8_B
        '
        Me.OG2_R8_B.Location = New System.Drawing.Point(245, 266)
        Me.OG2_R8_B.Name = "OG2_R8_B"
        Me.OG2_R8_B.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R8_B.TabIndex = 59
        Me.OG2_R8_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R6_B
        '
        Me.OG2_R6_B.Location = New System.Drawing.Point(245, 206)
        Me.OG2_R6_B.Name = "OG2_R6_B"
        Me.OG2_R6_B.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R6_B.TabIndex = 43
        Me.OG2_R6_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R5_B
        '
        Me.OG2_R5_B.Location = New System.Drawing.Point(245, 176)
        Me.OG2_R5_B.Name = "OG2_R5_B"
        Me.OG2_R5_B.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R5_B.TabIndex = 35
        Me.OG2_R5_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R7_L
        '
        Me.OG2_R7_L.Location = New System.Drawing.Point(213, 236)
        Me.OG2_R7_L.Name = "OG2_R7_L"
        Me.OG2_R7_L.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R7_L.TabIndex = 50
        Me.OG2_R7_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R8_L
        '
        Me.OG2_R8_L.Location = New System.Drawing.Point(213, 266)
        Me.OG2_R8_L.Name = "OG2_R8_L"
        Me.OG2_R8_L.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R8_L.TabIndex = 58
        Me.OG2_R8_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R6_L
        '
        Me.OG2_R6_L.Location = New System.Drawing.Point(213, 206)
        Me.OG2_R6_L.Name = "OG2_R6_L"
        Me.OG2_R6_L.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R6_L.TabIndex = 42
        Me.OG2_R6_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R5_L
        '
        Me.OG2_R5_L.Location = New System.Drawing.Point(213, 176)
        Me.OG2_R5_L.Name = "OG2_R5_L"
        Me.OG2_R5_L.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R5_L.TabIndex = 34
        Me.OG2_R5_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R7
        '
        Me.OG2_R7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG2_R7.Location = New System.Drawing.Point(7, 236)
        Me.OG2_R7.MaxLength = 13
        Me.OG2_R7.Name = "OG2_R7"
        Me.OG2_R7.Size = New System.Drawing.Size(130, 20)
        Me.OG2_R7.TabIndex = 48
        '
        'OG2_R8
        '
        Me.OG2_R8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG2_R8.Location = New System.Drawing.Point(7, 266)
        Me.OG2_R8.MaxLength = 13
        Me.OG2_R8.Name = "OG2_R8"
        Me.OG2_R8.Size = New System.Drawing.Size(130, 20)
        Me.OG2_R8.TabIndex = 56
        '
        'OG2_R6
        '
        Me.OG2_R6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG2_R6.Location = New System.Drawing.Point(7, 206)
        Me.OG2_R6.MaxLength = 13
        Me.OG2_R6.Name = "OG2_R6"
        Me.OG2_R6.Size = New System.Drawing.Size(130, 20)
        Me.OG2_R6.TabIndex = 40
        '
        'OG2_R5
        '
        Me.OG2_R5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG2_R5.Location = New System.Drawing.Point(7, 176)
        Me.OG2_R5.MaxLength = 13
        Me.OG2_R5.Name = "OG2_R5"
        Me.OG2_R5.Size = New System.Drawing.Size(130, 20)
        Me.OG2_R5.TabIndex = 32
        '
        'OG2_R3_HK
        '
        Me.OG2_R3_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R3_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R3_HK.Location = New System.Drawing.Point(322, 116)
        Me.OG2_R3_HK.Name = "OG2_R3_HK"
        Me.OG2_R3_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG2_R3_HK.TabIndex = 21
        Me.OG2_R3_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R4_HK
        '
        Me.OG2_R4_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R4_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R4_HK.Location = New System.Drawing.Point(322, 146)
        Me.OG2_R4_HK.Name = "OG2_R4_HK"
        Me.OG2_R4_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG2_R4_HK.TabIndex = 29
        Me.OG2_R4_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R2_HK
        '
        Me.OG2_R2_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R2_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R2_HK.Location = New System.Drawing.Point(322, 86)
        Me.OG2_R2_HK.Name = "OG2_R2_HK"
        Me.OG2_R2_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG2_R2_HK.TabIndex = 13
        Me.OG2_R2_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R1_HK
        '
        Me.OG2_R1_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R1_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R1_HK.Location = New System.Drawing.Point(322, 56)
        Me.OG2_R1_HK.Name = "OG2_R1_HK"
        Me.OG2_R1_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG2_R1_HK.TabIndex = 5
        Me.OG2_R1_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R3_QM
        '
        Me.OG2_R3_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R3_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R3_QM.Location = New System.Drawing.Point(282, 116)
        Me.OG2_R3_QM.Name = "OG2_R3_QM"
        Me.OG2_R3_QM.ReadOnly = True
        Me.OG2_R3_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R3_QM.TabIndex = 20
        Me.OG2_R3_QM.TabStop = False
        Me.OG2_R3_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R4_QM
        '
        Me.OG2_R4_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R4_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R4_QM.Location = New System.Drawing.Point(282, 146)
        Me.OG2_R4_QM.Name = "OG2_R4_QM"
        Me.OG2_R4_QM.ReadOnly = True
        Me.OG2_R4_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R4_QM.TabIndex = 28
        Me.OG2_R4_QM.TabStop = False
        Me.OG2_R4_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R2_QM
        '
        Me.OG2_R2_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R2_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R2_QM.Location = New System.Drawing.Point(282, 86)
        Me.OG2_R2_QM.Name = "OG2_R2_QM"
        Me.OG2_R2_QM.ReadOnly = True
        Me.OG2_R2_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R2_QM.TabIndex = 12
        Me.OG2_R2_QM.TabStop = False
        Me.OG2_R2_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R1_QM
        '
        Me.OG2_R1_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R1_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R1_QM.Location = New System.Drawing.Point(282, 56)
        Me.OG2_R1_QM.Name = "OG2_R1_QM"
        Me.OG2_R1_QM.ReadOnly = True
        Me.OG2_R1_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R1_QM.TabIndex = 4
        Me.OG2_R1_QM.TabStop = False
        Me.OG2_R1_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R3_B
        '
        Me.OG2_R3_B.Location = New System.Drawing.Point(245, 116)
        Me.OG2_R3_B.Name = "OG2_R3_B"
        Me.OG2_R3_B.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R3_B.TabIndex = 19
        Me.OG2_R3_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R4_B
        '
        Me.OG2_R4_B.Location = New System.Drawing.Point(245, 146)
        Me.OG2_R4_B.Name = "OG2_R4_B"
        Me.OG2_R4_B.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R4_B.TabIndex = 27
        Me.OG2_R4_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R2_B
        '
        Me.OG2_R2_B.Location = New System.Drawing.Point(245, 86)
        Me.OG2_R2_B.Name = "OG2_R2_B"
        Me.OG2_R2_B.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R2_B.TabIndex = 11
        Me.OG2_R2_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R1_B
        '
        Me.OG2_R1_B.Location = New System.Drawing.Point(245, 56)
        Me.OG2_R1_B.Name = "OG2_R1_B"
        Me.OG2_R1_B.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R1_B.TabIndex = 3
        Me.OG2_R1_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R3_L
        '
        Me.OG2_R3_L.Location = New System.Drawing.Point(213, 116)
        Me.OG2_R3_L.Name = "OG2_R3_L"
        Me.OG2_R3_L.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R3_L.TabIndex = 18
        Me.OG2_R3_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R4_L
        '
        Me.OG2_R4_L.Location = New System.Drawing.Point(213, 146)
        Me.OG2_R4_L.Name = "OG2_R4_L"
        Me.OG2_R4_L.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R4_L.TabIndex = 26
        Me.OG2_R4_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R2_L
        '
        Me.OG2_R2_L.Location = New System.Drawing.Point(213, 86)
        Me.OG2_R2_L.Name = "OG2_R2_L"
        Me.OG2_R2_L.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R2_L.TabIndex = 10
        Me.OG2_R2_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R1_L
        '
        Me.OG2_R1_L.Location = New System.Drawing.Point(213, 56)
        Me.OG2_R1_L.Name = "OG2_R1_L"
        Me.OG2_R1_L.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R1_L.TabIndex = 2
        Me.OG2_R1_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG2_R3
        '
        Me.OG2_R3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG2_R3.Location = New System.Drawing.Point(7, 116)
        Me.OG2_R3.MaxLength = 13
        Me.OG2_R3.Name = "OG2_R3"
        Me.OG2_R3.Size = New System.Drawing.Size(130, 20)
        Me.OG2_R3.TabIndex = 16
        '
        'OG2_R4
        '
        Me.OG2_R4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG2_R4.Location = New System.Drawing.Point(7, 146)
        Me.OG2_R4.MaxLength = 13
        Me.OG2_R4.Name = "OG2_R4"
        Me.OG2_R4.Size = New System.Drawing.Size(130, 20)
        Me.OG2_R4.TabIndex = 24
        '
        'OG2_R2
        '
        Me.OG2_R2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG2_R2.Location = New System.Drawing.Point(7, 86)
        Me.OG2_R2.MaxLength = 13
        Me.OG2_R2.Name = "OG2_R2"
        Me.OG2_R2.Size = New System.Drawing.Size(130, 20)
        Me.OG2_R2.TabIndex = 8
        '
        'OG2_R1
        '
        Me.OG2_R1.AutoCompleteCustomSource.AddRange(New String() {"Bad", "WC", "Wohnzimmer", "Kind 1", "Kind 2", "Kind 3", "Kind 4", "Kinderzimmer", "Flur", "Küche", "Hauswirtschaftsraum", "Esszimmer", "Büro", "Schlafzimmer", "Ankleide"})
        Me.OG2_R1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG2_R1.Location = New System.Drawing.Point(7, 56)
        Me.OG2_R1.MaxLength = 13
        Me.OG2_R1.Name = "OG2_R1"
        Me.OG2_R1.Size = New System.Drawing.Size(130, 20)
        Me.OG2_R1.TabIndex = 0
        '
        'TAB_DG
        '
        Me.TAB_DG.Controls.Add(Me.DG_R11_HKL)
        Me.TAB_DG.Controls.Add(Me.DG_R12_HKL)
        Me.TAB_DG.Controls.Add(Me.DG_R10_HKL)
        Me.TAB_DG.Controls.Add(Me.DG_R9_HKL)
        Me.TAB_DG.Controls.Add(Me.DG_R11_HR)
        Me.TAB_DG.Controls.Add(Me.DG_R12_HR)
        Me.TAB_DG.Controls.Add(Me.DG_R10_HR)
        Me.TAB_DG.Controls.Add(Me.DG_R9_HR)
        Me.TAB_DG.Controls.Add(Me.DG_R12_VA)
        Me.TAB_DG.Controls.Add(Me.DG_R11_VA)
        Me.TAB_DG.Controls.Add(Me.DG_R10_VA)
        Me.TAB_DG.Controls.Add(Me.DG_R9_VA)
        Me.TAB_DG.Controls.Add(Me.DG_R11_HK)
        Me.TAB_DG.Controls.Add(Me.DG_R12_HK)
        Me.TAB_DG.Controls.Add(Me.DG_R10_HK)
        Me.TAB_DG.Controls.Add(Me.DG_R9_HK)
        Me.TAB_DG.Controls.Add(Me.DG_R11_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R12_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R10_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R9_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R11_B)
        Me.TAB_DG.Controls.Add(Me.DG_R12_B)
        Me.TAB_DG.Controls.Add(Me.DG_R10_B)
        Me.TAB_DG.Controls.Add(Me.DG_R9_B)
        Me.TAB_DG.Controls.Add(Me.DG_R11_L)
        Me.TAB_DG.Controls.Add(Me.DG_R12_L)
        Me.TAB_DG.Controls.Add(Me.DG_R10_L)
        Me.TAB_DG.Controls.Add(Me.DG_R9_L)
        Me.TAB_DG.Controls.Add(Me.DG_R11)
        Me.TAB_DG.Controls.Add(Me.DG_R12)
        Me.TAB_DG.Controls.Add(Me.DG_R10)
        Me.TAB_DG.Controls.Add(Me.DG_R9)
        Me.TAB_DG.Controls.Add(Me.L_DG_NAME)
        Me.TAB_DG.Controls.Add(Me.DG_NAME)
        Me.TAB_DG.Controls.Add(Me.DG_MEMO)
        Me.TAB_DG.Controls.Add(Me.Label336)
        Me.TAB_DG.Controls.Add(Me.Label337)
        Me.TAB_DG.Controls.Add(Me.DG_Schrank16er)
        Me.TAB_DG.Controls.Add(Me.Label338)
        Me.TAB_DG.Controls.Add(Me.DG_Schrank11er)
        Me.TAB_DG.Controls.Add(Me.Label339)
        Me.TAB_DG.Controls.Add(Me.DG_Schrank9er)
        Me.TAB_DG.Controls.Add(Me.Label340)
        Me.TAB_DG.Controls.Add(Me.DG_Schrank6er)
        Me.TAB_DG.Controls.Add(Me.Label341)
        Me.TAB_DG.Controls.Add(Me.DG_Schrank3er)
        Me.TAB_DG.Controls.Add(Me.Label342)
        Me.TAB_DG.Controls.Add(Me.Label343)
        Me.TAB_DG.Controls.Add(Me.DG_R7_HKL)
        Me.TAB_DG.Controls.Add(Me.DG_R8_HKL)
        Me.TAB_DG.Controls.Add(Me.DG_R6_HKL)
        Me.TAB_DG.Controls.Add(Me.DG_R5_HKL)
        Me.TAB_DG.Controls.Add(Me.DG_R3_HKL)
        Me.TAB_DG.Controls.Add(Me.DG_R4_HKL)
        Me.TAB_DG.Controls.Add(Me.DG_R2_HKL)
        Me.TAB_DG.Controls.Add(Me.DG_R1_HKL)
        Me.TAB_DG.Controls.Add(Me.Label344)
        Me.TAB_DG.Controls.Add(Me.Label345)
        Me.TAB_DG.Controls.Add(Me.DG_KLEMMVERSCHRAUBUNGEN)
        Me.TAB_DG.Controls.Add(Me.Label346)
        Me.TAB_DG.Controls.Add(Me.Label347)
        Me.TAB_DG.Controls.Add(Me.DG_KLEMMLEISTE)
        Me.TAB_DG.Controls.Add(Me.Label348)
        Me.TAB_DG.Controls.Add(Me.Label349)
        Me.TAB_DG.Controls.Add(Me.Label350)
        Me.TAB_DG.Controls.Add(Me.DG_THERMOSTAT)
        Me.TAB_DG.Controls.Add(Me.Label351)
        Me.TAB_DG.Controls.Add(Me.DG_STELLANTRIEBE)
        Me.TAB_DG.Controls.Add(Me.Label352)
        Me.TAB_DG.Controls.Add(Me.Label353)
        Me.TAB_DG.Controls.Add(Me.DG_MULTISET)
        Me.TAB_DG.Controls.Add(Me.Label354)
        Me.TAB_DG.Controls.Add(Me.Label355)
        Me.TAB_DG.Controls.Add(Me.Label356)
        Me.TAB_DG.Controls.Add(Me.Label357)
        Me.TAB_DG.Controls.Add(Me.Label358)
        Me.TAB_DG.Controls.Add(Me.Label359)
        Me.TAB_DG.Controls.Add(Me.Label360)
        Me.TAB_DG.Controls.Add(Me.Label361)
        Me.TAB_DG.Controls.Add(Me.Label362)
        Me.TAB_DG.Controls.Add(Me.Label363)
        Me.TAB_DG.Controls.Add(Me.Label364)
        Me.TAB_DG.Controls.Add(Me.DG_KLEBEBAND)
        Me.TAB_DG.Controls.Add(Me.Label365)
        Me.TAB_DG.Controls.Add(Me.DG_RUNDPROFIL)
        Me.TAB_DG.Controls.Add(Me.Label366)
        Me.TAB_DG.Controls.Add(Me.DG_TACKERNADELN)
        Me.TAB_DG.Controls.Add(Me.Label367)
        Me.TAB_DG.Controls.Add(Me.DG_ESTRICHEMULSION)
        Me.TAB_DG.Controls.Add(Me.Label368)
        Me.TAB_DG.Controls.Add(Me.DG_R7_HR)
        Me.TAB_DG.Controls.Add(Me.DG_R8_HR)
        Me.TAB_DG.Controls.Add(Me.DG_R6_HR)
        Me.TAB_DG.Controls.Add(Me.DG_R5_HR)
        Me.TAB_DG.Controls.Add(Me.DG_R3_HR)
        Me.TAB_DG.Controls.Add(Me.DG_R4_HR)
        Me.TAB_DG.Controls.Add(Me.DG_R2_HR)
        Me.TAB_DG.Controls.Add(Me.DG_R1_HR)
        Me.TAB_DG.Controls.Add(Me.DG_R8_VA)
        Me.TAB_DG.Controls.Add(Me.DG_R7_VA)
        Me.TAB_DG.Controls.Add(Me.DG_R6_VA)
        Me.TAB_DG.Controls.Add(Me.DG_R5_VA)
        Me.TAB_DG.Controls.Add(Me.DG_R4_VA)
        Me.TAB_DG.Controls.Add(Me.DG_R3_VA)
        Me.TAB_DG.Controls.Add(Me.DG_R2_VA)
        Me.TAB_DG.Controls.Add(Me.Label369)
        Me.TAB_DG.Controls.Add(Me.DG_R1_VA)
        Me.TAB_DG.Controls.Add(Me.Label370)
        Me.TAB_DG.Controls.Add(Me.DG_12er)
        Me.TAB_DG.Controls.Add(Me.Label371)
        Me.TAB_DG.Controls.Add(Me.DG_11er)
        Me.TAB_DG.Controls.Add(Me.Label372)
        Me.TAB_DG.Controls.Add(Me.DG_10er)
        Me.TAB_DG.Controls.Add(Me.Label373)
        Me.TAB_DG.Controls.Add(Me.DG_9er)
        Me.TAB_DG.Controls.Add(Me.Label374)
        Me.TAB_DG.Controls.Add(Me.DG_8er)
    End Sub

End Class
