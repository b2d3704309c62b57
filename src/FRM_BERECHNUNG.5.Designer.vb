Partial Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'EG_R7_VA
        '
        Me.EG_R7_VA.Location = New System.Drawing.Point(143, 236)
        Me.EG_R7_VA.Name = "EG_R7_VA"
        Me.EG_R7_VA.Size = New System.Drawing.Size(64, 21)
        Me.EG_R7_VA.Sorted = True
        Me.EG_R7_VA.TabIndex = 49
        '
        'EG_R6_VA
        '
        Me.EG_R6_VA.AllowDrop = True
        Me.EG_R6_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.EG_R6_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R6_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EG_R6_VA.FormattingEnabled = True
        Me.EG_R6_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.EG_R6_VA.Location = New System.Drawing.Point(143, 206)
        Me.EG_R6_VA.Name = "EG_R6_VA"
        Me.EG_R6_VA.Size = New System.Drawing.Size(64, 21)
        Me.EG_R6_VA.Sorted = True
        Me.EG_R6_VA.TabIndex = 41
        '
        'EG_R5_VA
        '
        Me.EG_R5_VA.AllowDrop = True
        Me.EG_R5_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.EG_R5_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R5_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EG_R5_VA.FormattingEnabled = True
        Me.EG_R5_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.EG_R5_VA.Location = New System.Drawing.Point(143, 176)
        Me.EG_R5_VA.Name = "EG_R5_VA"
        Me.EG_R5_VA.Size = New System.Drawing.Size(64, 21)
        Me.EG_R5_VA.Sorted = True
        Me.EG_R5_VA.TabIndex = 33
        '
        'EG_R4_VA
        '
        Me.EG_R4_VA.AllowDrop = True
        Me.EG_R4_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.EG_R4_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R4_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EG_R4_VA.FormattingEnabled = True
        Me.EG_R4_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.EG_R4_VA.Location = New System.Drawing.Point(143, 146)
        Me.EG_R4_VA.Name = "EG_R4_VA"
        Me.EG_R4_VA.Size = New System.Drawing.Size(64, 21)
        Me.EG_R4_VA.Sorted = True
        Me.EG_R4_VA.TabIndex = 25
        '
        'EG_R3_VA
        '
        Me.EG_R3_VA.AllowDrop = True
        Me.EG_R3_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.EG_R3_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R3_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EG_R3_VA.FormattingEnabled = True
        Me.EG_R3_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.EG_R3_VA.Location = New System.Drawing.Point(143, 116)
        Me.EG_R3_VA.Name = "EG_R3_VA"
        Me.EG_R3_VA.Size = New System.Drawing.Size(64, 21)
        Me.EG_R3_VA.Sorted = True
        Me.EG_R3_VA.TabIndex = 17
        '
        'EG_R2_VA
        '
        Me.EG_R2_VA.AllowDrop = True
        Me.EG_R2_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.EG_R2_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R2_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EG_R2_VA.FormattingEnabled = True
        Me.EG_R2_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.EG_R2_VA.Location = New System.Drawing.Point(143, 86)
        Me.EG_R2_VA.Name = "EG_R2_VA"
        Me.EG_R2_VA.Size = New System.Drawing.Size(64, 21)
        Me.EG_R2_VA.Sorted = True
        Me.EG_R2_VA.TabIndex = 9
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(141, 37)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(66, 13)
        Me.Label189.TabIndex = 291
        Me.Label189.Text = "Verlegeabst."
        '
        'EG_R1_VA
        '
        Me.EG_R1_VA.AllowDrop = True
        Me.EG_R1_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.EG_R1_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.EG_R1_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EG_R1_VA.FormattingEnabled = True
        Me.EG_R1_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.EG_R1_VA.Location = New System.Drawing.Point(143, 56)
        Me.EG_R1_VA.Name = "EG_R1_VA"
        Me.EG_R1_VA.Size = New System.Drawing.Size(64, 21)
        Me.EG_R1_VA.Sorted = True
        Me.EG_R1_VA.TabIndex = 1
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(779, 427)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(28, 13)
        Me.Label190.TabIndex = 166
        Me.Label190.Text = "12er"
        '
        'EG_12er
        '
        Me.EG_12er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_12er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_12er.Location = New System.Drawing.Point(781, 443)
        Me.EG_12er.Name = "EG_12er"
        Me.EG_12er.Size = New System.Drawing.Size(27, 20)
        Me.EG_12er.TabIndex = 167
        Me.EG_12er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(746, 427)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(28, 13)
        Me.Label191.TabIndex = 164
        Me.Label191.Text = "11er"
        '
        'EG_11er
        '
        Me.EG_11er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_11er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_11er.Location = New System.Drawing.Point(748, 443)
        Me.EG_11er.Name = "EG_11er"
        Me.EG_11er.Size = New System.Drawing.Size(27, 20)
        Me.EG_11er.TabIndex = 165
        Me.EG_11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(713, 427)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(28, 13)
        Me.Label192.TabIndex = 162
        Me.Label192.Text = "10er"
        '
        'EG_10er
        '
        Me.EG_10er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_10er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_10er.Location = New System.Drawing.Point(715, 443)
        Me.EG_10er.Name = "EG_10er"
        Me.EG_10er.Size = New System.Drawing.Size(27, 20)
        Me.EG_10er.TabIndex = 163
        Me.EG_10er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(680, 427)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(22, 13)
        Me.Label193.TabIndex = 160
        Me.Label193.Text = "9er"
        '
        'EG_9er
        '
        Me.EG_9er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_9er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_9er.Location = New System.Drawing.Point(682, 443)
        Me.EG_9er.Name = "EG_9er"
        Me.EG_9er.Size = New System.Drawing.Size(27, 20)
        Me.EG_9er.TabIndex = 161
        Me.EG_9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(649, 427)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(22, 13)
        Me.Label194.TabIndex = 158
        Me.Label194.Text = "8er"
        '
        'EG_8er
        '
        Me.EG_8er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_8er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_8er.Location = New System.Drawing.Point(651, 443)
        Me.EG_8er.Name = "EG_8er"
        Me.EG_8er.Size = New System.Drawing.Size(27, 20)
        Me.EG_8er.TabIndex = 159
        Me.EG_8er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(616, 427)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(22, 13)
        Me.Label195.TabIndex = 156
        Me.Label195.Text = "7er"
        '
        'EG_7er
        '
        Me.EG_7er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_7er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_7er.Location = New System.Drawing.Point(618, 443)
        Me.EG_7er.Name = "EG_7er"
        Me.EG_7er.Size = New System.Drawing.Size(27, 20)
        Me.EG_7er.TabIndex = 157
        Me.EG_7er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(582, 427)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(22, 13)
        Me.Label196.TabIndex = 154
        Me.Label196.Text = "6er"
        '
        'EG_6er
        '
        Me.EG_6er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_6er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_6er.Location = New System.Drawing.Point(585, 443)
        Me.EG_6er.Name = "EG_6er"
        Me.EG_6er.Size = New System.Drawing.Size(27, 20)
        Me.EG_6er.TabIndex = 155
        Me.EG_6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(551, 427)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(22, 13)
        Me.Label197.TabIndex = 152
        Me.Label197.Text = "5er"
        '
        'EG_5er
        '
        Me.EG_5er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_5er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_5er.Location = New System.Drawing.Point(554, 443)
        Me.EG_5er.Name = "EG_5er"
        Me.EG_5er.Size = New System.Drawing.Size(27, 20)
        Me.EG_5er.TabIndex = 153
        Me.EG_5er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(518, 427)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(22, 13)
        Me.Label198.TabIndex = 150
        Me.Label198.Text = "4er"
        '
        'EG_4er
        '
        Me.EG_4er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_4er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_4er.Location = New System.Drawing.Point(521, 443)
        Me.EG_4er.Name = "EG_4er"
        Me.EG_4er.Size = New System.Drawing.Size(27, 20)
        Me.EG_4er.TabIndex = 151
        Me.EG_4er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(485, 427)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(22, 13)
        Me.Label199.TabIndex = 148
        Me.Label199.Text = "3er"
        '
        'EG_3er
        '
        Me.EG_3er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_3er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_3er.Location = New System.Drawing.Point(488, 443)
        Me.EG_3er.Name = "EG_3er"
        Me.EG_3er.Size = New System.Drawing.Size(27, 20)
        Me.EG_3er.TabIndex = 149
        Me.EG_3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(452, 427)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(22, 13)
        Me.Label200.TabIndex = 146
        Me.Label200.Text = "2er"
        '
        'EG_2er
        '
        Me.EG_2er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_2er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_2er.Location = New System.Drawing.Point(455, 443)
        Me.EG_2er.Name = "EG_2er"
        Me.EG_2er.Size = New System.Drawing.Size(27, 20)
        Me.EG_2er.TabIndex = 147
        Me.EG_2er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(452, 414)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(45, 13)
        Me.Label201.TabIndex = 275
        Me.Label201.Text = "Verteiler"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(636, 235)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(95, 13)
        Me.Label202.TabIndex = 126
        Me.Label202.Text = "Randdämmstreifen"
        '
        'EG_Randdämmstreifen
        '
        Me.EG_Randdämmstreifen.BackColor = System.Drawing.SystemColors.Control
        Me.EG_Randdämmstreifen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_Randdämmstreifen.Location = New System.Drawing.Point(754, 235)
        Me.EG_Randdämmstreifen.Name = "EG_Randdämmstreifen"
        Me.EG_Randdämmstreifen.ReadOnly = True
        Me.EG_Randdämmstreifen.Size = New System.Drawing.Size(43, 13)
        Me.EG_Randdämmstreifen.TabIndex = 127
        Me.EG_Randdämmstreifen.TabStop = False
        Me.EG_Randdämmstreifen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(466, 235)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(81, 13)
        Me.Label203.TabIndex = 123
        Me.Label203.Text = "Führungsbögen"
        '
        'EG_FÜHRUNGSBÖGEN
        '
        Me.EG_FÜHRUNGSBÖGEN.BackColor = System.Drawing.SystemColors.Control
        Me.EG_FÜHRUNGSBÖGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_FÜHRUNGSBÖGEN.Location = New System.Drawing.Point(555, 235)
        Me.EG_FÜHRUNGSBÖGEN.Name = "EG_FÜHRUNGSBÖGEN"
        Me.EG_FÜHRUNGSBÖGEN.ReadOnly = True
        Me.EG_FÜHRUNGSBÖGEN.Size = New System.Drawing.Size(43, 13)
        Me.EG_FÜHRUNGSBÖGEN.TabIndex = 124
        Me.EG_FÜHRUNGSBÖGEN.TabStop = False
        Me.EG_FÜHRUNGSBÖGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(636, 261)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(58, 13)
        Me.Label204.TabIndex = 134
        Me.Label204.Text = "Schutzrohr"
        '
        'EG_SCHUTZROHR
        '
        Me.EG_SCHUTZROHR.BackColor = System.Drawing.SystemColors.Control
        Me.EG_SCHUTZROHR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_SCHUTZROHR.Location = New System.Drawing.Point(754, 260)
        Me.EG_SCHUTZROHR.Name = "EG_SCHUTZROHR"
        Me.EG_SCHUTZROHR.ReadOnly = True
        Me.EG_SCHUTZROHR.Size = New System.Drawing.Size(43, 13)
        Me.EG_SCHUTZROHR.TabIndex = 135
        Me.EG_SCHUTZROHR.TabStop = False
        Me.EG_SCHUTZROHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(466, 208)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(90, 13)
        Me.Label205.TabIndex = 122
        Me.Label205.Text = "Fugenschutzprofil"
        '
        'EG_FUGENSCHUTZPROFIL
        '
        Me.EG_FUGENSCHUTZPROFIL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_FUGENSCHUTZPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_FUGENSCHUTZPROFIL.Location = New System.Drawing.Point(754, 208)
        Me.EG_FUGENSCHUTZPROFIL.Name = "EG_FUGENSCHUTZPROFIL"
        Me.EG_FUGENSCHUTZPROFIL.ReadOnly = True
        Me.EG_FUGENSCHUTZPROFIL.Size = New System.Drawing.Size(43, 13)
        Me.EG_FUGENSCHUTZPROFIL.TabIndex = 129
        Me.EG_FUGENSCHUTZPROFIL.TabStop = False
        Me.EG_FUGENSCHUTZPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(466, 89)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(114, 13)
        Me.Label206.TabIndex = 269
        Me.Label206.Text = "Materialaufstellung"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(466, 28)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(47, 13)
        Me.Label207.TabIndex = 267
        Me.Label207.Text = "Summe"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(466, 132)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(55, 13)
        Me.Label208.TabIndex = 107
        Me.Label208.Text = "Dämmung"
        '
        'EG_DÄMMUNG
        '
        Me.EG_DÄMMUNG.BackColor = System.Drawing.SystemColors.Control
        Me.EG_DÄMMUNG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_DÄMMUNG.Location = New System.Drawing.Point(555, 132)
        Me.EG_DÄMMUNG.Name = "EG_DÄMMUNG"
        Me.EG_DÄMMUNG.ReadOnly = True
        Me.EG_DÄMMUNG.Size = New System.Drawing.Size(43, 13)
        Me.EG_DÄMMUNG.TabIndex = 108
        Me.EG_DÄMMUNG.TabStop = False
        Me.EG_DÄMMUNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(466, 109)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(46, 13)
        Me.Label209.TabIndex = 101
        Me.Label209.Text = "Heizrohr"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(636, 50)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(56, 13)
        Me.Label210.TabIndex = 99
        Me.Label210.Text = "Heizkreise"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(466, 50)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(71, 13)
        Me.Label211.TabIndex = 97
        Me.Label211.Text = "Quadratmeter"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(320, 37)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(22, 13)
        Me.Label212.TabIndex = 214
        Me.Label212.Text = "HK"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(288, 37)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(21, 13)
        Me.Label213.TabIndex = 213
        Me.Label213.Text = "qm"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(210, 37)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(75, 13)
        Me.Label214.TabIndex = 248
        Me.Label214.Text = "Länge x Breite"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(7, 37)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(61, 13)
        Me.Label215.TabIndex = 247
        Me.Label215.Text = "Raumname"
        '
        'EG_HR
        '
        Me.EG_HR.BackColor = System.Drawing.SystemColors.Control
        Me.EG_HR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_HR.Location = New System.Drawing.Point(555, 109)
        Me.EG_HR.Name = "EG_HR"
        Me.EG_HR.ReadOnly = True
        Me.EG_HR.Size = New System.Drawing.Size(43, 13)
        Me.EG_HR.TabIndex = 102
        Me.EG_HR.TabStop = False
        Me.EG_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_HK
        '
        Me.EG_HK.BackColor = System.Drawing.SystemColors.Control
        Me.EG_HK.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_HK.Location = New System.Drawing.Point(754, 49)
        Me.EG_HK.Name = "EG_HK"
        Me.EG_HK.ReadOnly = True
        Me.EG_HK.Size = New System.Drawing.Size(43, 13)
        Me.EG_HK.TabIndex = 100
        Me.EG_HK.TabStop = False
        Me.EG_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_QM
        '
        Me.EG_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_QM.Location = New System.Drawing.Point(555, 50)
        Me.EG_QM.Name = "EG_QM"
        Me.EG_QM.ReadOnly = True
        Me.EG_QM.Size = New System.Drawing.Size(43, 13)
        Me.EG_QM.TabIndex = 98
        Me.EG_QM.TabStop = False
        Me.EG_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R7_HK
        '
        Me.EG_R7_HK.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R7_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R7_HK.Location = New System.Drawing.Point(322, 236)
        Me.EG_R7_HK.Name = "EG_R7_HK"
        Me.EG_R7_HK.Size = New System.Drawing.Size(23, 20)
        Me.EG_R7_HK.TabIndex = 53
        Me.EG_R7_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R8_HK
        '
        Me.EG_R8_HK.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R8_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R8_HK.Location = New System.Drawing.Point(322, 266)
        Me.EG_R8_HK.Name = "EG_R8_HK"
        Me.EG_R8_HK.Size = New System.Drawing.Size(23, 20)
        Me.EG_R8_HK.TabIndex = 61
        Me.EG_R8_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R6_HK
        '
        Me.EG_R6_HK.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R6_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R6_HK.Location = New System.Drawing.Point(322, 206)
        Me.EG_R6_HK.Name = "EG_R6_HK"
        Me.EG_R6_HK.Size = New System.Drawing.Size(23, 20)
        Me.EG_R6_HK.TabIndex = 45
        Me.EG_R6_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R5_HK
        '
        Me.EG_R5_HK.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R5_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R5_HK.Location = New System.Drawing.Point(322, 176)
        Me.EG_R5_HK.Name = "EG_R5_HK"
        Me.EG_R5_HK.Size = New System.Drawing.Size(23, 20)
        Me.EG_R5_HK.TabIndex = 37
        Me.EG_R5_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R7_QM
        '
        Me.EG_R7_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R7_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R7_QM.Location = New System.Drawing.Point(282, 236)
        Me.EG_R7_QM.Name = "EG_R7_QM"
        Me.EG_R7_QM.ReadOnly = True
        Me.EG_R7_QM.Size = New System.Drawing.Size(34, 13)
        Me.EG_R7_QM.TabIndex = 52
        Me.EG_R7_QM.TabStop = False
        Me.EG_R7_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R8_QM
        '
        Me.EG_R8_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R8_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R8_QM.Location = New System.Drawing.Point(282, 266)
        Me.EG_R8_QM.Name = "EG_R8_QM"
        Me.EG_R8_QM.ReadOnly = True
        Me.EG_R8_QM.Size = New System.Drawing.Size(34, 13)
        Me.EG_R8_QM.TabIndex = 60
        Me.EG_R8_QM.TabStop = False
        Me.EG_R8_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R6_QM
        '
        Me.EG_R6_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R6_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R6_QM.Location = New System.Drawing.Point(282, 206)
        Me.EG_R6_QM.Name = "EG_R6_QM"
        Me.EG_R6_QM.ReadOnly = True
        Me.EG_R6_QM.Size = New System.Drawing.Size(34, 13)
        Me.EG_R6_QM.TabIndex = 44
        Me.EG_R6_QM.TabStop = False
        Me.EG_R6_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R5_QM
        '
        Me.EG_R5_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R5_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R5_QM.Location = New System.Drawing.Point(282, 176)
        Me.EG_R5_QM.Name = "EG_R5_QM"
        Me.EG_R5_QM.ReadOnly = True
        Me.EG_R5_QM.Size = New System.Drawing.Size(34, 13)
        Me.EG_R5_QM.TabIndex = 36
        Me.EG_R5_QM.TabStop = False
        Me.EG_R5_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R7_B
        '
        Me.EG_R7_B.Location = New System.Drawing.Point(245, 236)
        Me.EG_R7_B.Name = "EG_R7_B"
        Me.EG_R7_B.Size = New System.Drawing.Size(31, 20)
        Me.EG_R7_B.TabIndex = 51
        Me.EG_R7_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R8_B
        '
        Me.EG_R8_B.Location = New System.Drawing.Point(245, 266)
        Me.EG_R8_B.Name = "EG_R8_B"
        Me.EG_R8_B.Size = New System.Drawing.Size(31, 20)
        Me.EG_R8_B.TabIndex = 59
        Me.EG_R8_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R6_B
        '
        Me.EG_R6_B.Location = New System.Drawing.Point(245, 206)
        Me.EG_R6_B.Name = "EG_R6_B"
        Me.EG_R6_B.Size = New System.Drawing.Size(31, 20)
        Me.EG_R6_B.TabIndex = 43
        Me.EG_R6_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R5_B
        '
        Me.EG_R5_B.Location = New System.Drawing.Point(245, 176)
        Me.EG_R5_B.Name = "EG_R5_B"
        Me.EG_R5_B.Size = New System.Drawing.Size(31, 20)
        Me.EG_R5_B.TabIndex = 35
        Me.EG_R5_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R7_L
        '
        Me.EG_R7_L.Location = New System.Drawing.Point(213, 236)
        Me.EG_R7_L.Name = "EG_R7_L"
        Me.EG_R7_L.Size = New System.Drawing.Size(31, 20)
        Me.EG_R7_L.TabIndex = 50
        Me.EG_R7_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R8_L
        '
        Me.EG_R8_L.Location = New System.Drawing.Point(213, 266)
        Me.EG_R8_L.Name = "EG_R8_L"
        Me.EG_R8_L.Size = New System.Drawing.Size(31, 20)
        Me.EG_R8_L.TabIndex = 58
        Me.EG_R8_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R6_L
        '
        Me.EG_R6_L.Location = New System.Drawing.Point(213, 206)
        Me.EG_R6_L.Name = "EG_R6_L"
        Me.EG_R6_L.Size = New System.Drawing.Size(31, 20)
        Me.EG_R6_L.TabIndex = 42
        Me.EG_R6_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R5_L
        '
        Me.EG_R5_L.Location = New System.Drawing.Point(213, 176)
        Me.EG_R5_L.Name = "EG_R5_L"
        Me.EG_R5_L.Size = New System.Drawing.Size(31, 20)
        Me.EG_R5_L.TabIndex = 34
        Me.EG_R5_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R7
        '
        Me.EG_R7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EG_R7.Location = New System.Drawing.Point(7, 236)
        Me.EG_R7.MaxLength = 13
        Me.EG_R7.Name = "EG_R7"
        Me.EG_R7.Size = New System.Drawing.Size(130, 20)
        Me.EG_R7.TabIndex = 48
        '
        'EG_R8
        '
        Me.EG_R8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EG_R8.Location = New System.Drawing.Point(7, 266)
        Me.EG_R8.MaxLength = 13
        Me.EG_R8.Name = "EG_R8"
        Me.EG_R8.Size = New System.Drawing.Size(130, 20)
        Me.EG_R8.TabIndex = 56
        '
        'EG_R6
        '
        Me.EG_R6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EG_R6.Location = New System.Drawing.Point(7, 206)
        Me.EG_R6.MaxLength = 13
        Me.EG_R6.Name = "EG_R6"
        Me.EG_R6.Size = New System.Drawing.Size(130, 20)
        Me.EG_R6.TabIndex = 40
        '
        'EG_R5
        '
        Me.EG_R5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EG_R5.Location = New System.Drawing.Point(7, 176)
        Me.EG_R5.MaxLength = 13
        Me.EG_R5.Name = "EG_R5"
        Me.EG_R5.Size = New System.Drawing.Size(130, 20)
        Me.EG_R5.TabIndex = 32
        '
        'EG_R3_HK
        '
        Me.EG_R3_HK.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R3_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R3_HK.Location = New System.Drawing.Point(322, 116)
        Me.EG_R3_HK.Name = "EG_R3_HK"
        Me.EG_R3_HK.Size = New System.Drawing.Size(23, 20)
        Me.EG_R3_HK.TabIndex = 21
        Me.EG_R3_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R4_HK
        '
        Me.EG_R4_HK.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R4_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R4_HK.Location = New System.Drawing.Point(322, 146)
        Me.EG_R4_HK.Name = "EG_R4_HK"
        Me.EG_R4_HK.Size = New System.Drawing.Size(23, 20)
        Me.EG_R4_HK.TabIndex = 29
        Me.EG_R4_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R2_HK
        '
        Me.EG_R2_HK.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R2_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R2_HK.Location = New System.Drawing.Point(322, 86)
        Me.EG_R2_HK.Name = "EG_R2_HK"
        Me.EG_R2_HK.Size = New System.Drawing.Size(23, 20)
        Me.EG_R2_HK.TabIndex = 13
        Me.EG_R2_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R1_HK
        '
        Me.EG_R1_HK.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R1_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R1_HK.Location = New System.Drawing.Point(322, 56)
        Me.EG_R1_HK.Name = "EG_R1_HK"
        Me.EG_R1_HK.Size = New System.Drawing.Size(23, 20)
        Me.EG_R1_HK.TabIndex = 5
        Me.EG_R1_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R3_QM
        '
        Me.EG_R3_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R3_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R3_QM.Location = New System.Drawing.Point(282, 116)
        Me.EG_R3_QM.Name = "EG_R3_QM"
        Me.EG_R3_QM.ReadOnly = True
        Me.EG_R3_QM.Size = New System.Drawing.Size(34, 13)
        Me.EG_R3_QM.TabIndex = 20
        Me.EG_R3_QM.TabStop = False
        Me.EG_R3_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R4_QM
        '
        Me.EG_R4_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R4_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R4_QM.Location = New System.Drawing.Point(282, 146)
        Me.EG_R4_QM.Name = "EG_R4_QM"
        Me.EG_R4_QM.ReadOnly = True
        Me.EG_R4_QM.Size = New System.Drawing.Size(34, 13)
        Me.EG_R4_QM.TabIndex = 28
        Me.EG_R4_QM.TabStop = False
        Me.EG_R4_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R2_QM
        '
        Me.EG_R2_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R2_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R2_QM.Location = New System.Drawing.Point(282, 86)
        Me.EG_R2_QM.Name = "EG_R2_QM"
        Me.EG_R2_QM.ReadOnly = True
        Me.EG_R2_QM.Size = New System.Drawing.Size(34, 13)
        Me.EG_R2_QM.TabIndex = 12
        Me.EG_R2_QM.TabStop = False
        Me.EG_R2_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R1_QM
        '
        Me.EG_R1_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R1_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R1_QM.Location = New System.Drawing.Point(282, 56)
        Me.EG_R1_QM.Name = "EG_R1_QM"
        Me.EG_R1_QM.ReadOnly = True
        Me.EG_R1_QM.Size = New System.Drawing.Size(34, 13)
        Me.EG_R1_QM.TabIndex = 4
        Me.EG_R1_QM.TabStop = False
        Me.EG_R1_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R3_B
        '
        Me.EG_R3_B.Location = New System.Drawing.Point(245, 116)
        Me.EG_R3_B.Name = "EG_R3_B"
        Me.EG_R3_B.Size = New System.Drawing.Size(31, 20)
        Me.EG_R3_B.TabIndex = 19
        Me.EG_R3_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R4_B
        '
        Me.EG_R4_B.Location = New System.Drawing.Point(245, 146)
        Me.EG_R4_B.Name = "EG_R4_B"
        Me.EG_R4_B.Size = New System.Drawing.Size(31, 20)
        Me.EG_R4_B.TabIndex = 27
        Me.EG_R4_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R2_B
        '
        Me.EG_R2_B.Location = New System.Drawing.Point(245, 86)
        Me.EG_R2_B.Name = "EG_R2_B"
        Me.EG_R2_B.Size = New System.Drawing.Size(31, 20)
        Me.EG_R2_B.TabIndex = 11
        Me.EG_R2_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R1_B
        '
        Me.EG_R1_B.Location = New System.Drawing.Point(245, 56)
        Me.EG_R1_B.Name = "EG_R1_B"
        Me.EG_R1_B.Size = New System.Drawing.Size(31, 20)
        Me.EG_R1_B.TabIndex = 3
        Me.EG_R1_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R3_L
        '
        Me.EG_R3_L.Location = New System.Drawing.Point(213, 116)
        Me.EG_R3_L.Name = "EG_R3_L"
        Me.EG_R3_L.Size = New System.Drawing.Size(31, 20)
        Me.EG_R3_L.TabIndex = 18
        Me.EG_R3_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R4_L
        '
        Me.EG_R4_L.Location = New System.Drawing.Point(213, 146)
        Me.EG_R4_L.Name = "EG_R4_L"
        Me.EG_R4_L.Size = New System.Drawing.Size(31, 20)
        Me.EG_R4_L.TabIndex = 26
        Me.EG_R4_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R2_L
        '
        Me.EG_R2_L.Location = New System.Drawing.Point(213, 86)
        Me.EG_R2_L.Name = "EG_R2_L"
        Me.EG_R2_L.Size = New System.Drawing.Size(31, 20)
        Me.EG_R2_L.TabIndex = 10
        Me.EG_R2_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R1_L
        '
        Me.EG_R1_L.Location = New System.Drawing.Point(213, 56)
        Me.EG_R1_L.Name = "EG_R1_L"
        Me.EG_R1_L.Size = New System.Drawing.Size(31, 20)
        Me.EG_R1_L.TabIndex = 2
        Me.EG_R1_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R3
        '
        Me.EG_R3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EG_R3.Location = New System.Drawing.Point(7, 116)
        Me.EG_R3.MaxLength = 13
        Me.EG_R3.Name = "EG_R3"
        Me.EG_R3.Size = New System.Drawing.Size(130, 20)
        Me.EG_R3.TabIndex = 16
        '
        'EG_R4
        '
        Me.EG_R4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EG_R4.Location = New System.Drawing.Point(7, 146)
        Me.EG_R4.MaxLength = 13
        Me.EG_R4.Name = "EG_R4"
        Me.EG_R4.Size = New System.Drawing.Size(130, 20)
        Me.EG_R4.TabIndex = 24
        '
        'EG_R2
        '
        Me.EG_R2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EG_R2.Location = New System.Drawing.Point(7, 86)
        Me.EG_R2.MaxLength = 13
        Me.EG_R2.Name = "EG_R2"
        Me.EG_R2.Size = New System.Drawing.Size(130, 20)
        Me.EG_R2.TabIndex = 8
        '
        'EG_R1
        '
        Me.EG_R1.AutoCompleteCustomSource.AddRange(New String() {"Bad", "WC", "Wohnzimmer", "Kind 1", "Kind 2", "Kind 3", "Kind 4", "Kinderzimmer", "Flur", "Küche", "Hauswirtschaftsraum", "Esszimmer", "Büro", "Schlafzimmer", "Ankleide"})
        Me.EG_R1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EG_R1.Location = New System.Drawing.Point(7, 56)
        Me.EG_R1.MaxLength = 13
        Me.EG_R1.Name = "EG_R1"
        Me.EG_R1.Size = New System.Drawing.Size(130, 20)
        Me.EG_R1.TabIndex = 0
        '
        'TAB_OG1
        '
        Me.TAB_OG1.Controls.Add(Me.OG1_R11_HKL)
        Me.TAB_OG1.Controls.Add(Me.OG1_R12_HKL)
        Me.TAB_OG1.Controls.Add(Me.OG1_R10_HKL)
        Me.TAB_OG1.Controls.Add(Me.OG1_R9_HKL)
        Me.TAB_OG1.Controls.Add(Me.OG1_R11_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_R12_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_R10_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_R9_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_R12_VA)
        Me.TAB_OG1.Controls.Add(Me.OG1_R11_VA)
        Me.TAB_OG1.Controls.Add(Me.OG1_R10_VA)
        Me.TAB_OG1.Controls.Add(Me.OG1_R9_VA)
        Me.TAB_OG1.Controls.Add(Me.OG1_R11_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_R12_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_R10_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_R9_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_R11_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R12_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R10_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R9_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R11_B)
        Me.TAB_OG1.Controls.Add(Me.OG1_R12_B)
        Me.TAB_OG1.Controls.Add(Me.OG1_R10_B)
        Me.TAB_OG1.Controls.Add(Me.OG1_R9_B)
        Me.TAB_OG1.Controls.Add(Me.OG1_R11_L)
        Me.TAB_OG1.Controls.Add(Me.OG1_R12_L)
        Me.TAB_OG1.Controls.Add(Me.OG1_R10_L)
        Me.TAB_OG1.Controls.Add(Me.OG1_R9_L)
        Me.TAB_OG1.Controls.Add(Me.OG1_R11)
        Me.TAB_OG1.Controls.Add(Me.OG1_R12)
        Me.TAB_OG1.Controls.Add(Me.OG1_R10)
        Me.TAB_OG1.Controls.Add(Me.OG1_R9)
        Me.TAB_OG1.Controls.Add(Me.L_OG1_NAME)
        Me.TAB_OG1.Controls.Add(Me.OG1_NAME)
        Me.TAB_OG1.Controls.Add(Me.OG1_MEMO)
        Me.TAB_OG1.Controls.Add(Me.Label216)
        Me.TAB_OG1.Controls.Add(Me.Label217)
        Me.TAB_OG1.Controls.Add(Me.OG1_SCHRANK16er)
        Me.TAB_OG1.Controls.Add(Me.Label218)
        Me.TAB_OG1.Controls.Add(Me.OG1_SCHRANK11er)
        Me.TAB_OG1.Controls.Add(Me.Label219)
        Me.TAB_OG1.Controls.Add(Me.OG1_SCHRANK9er)
        Me.TAB_OG1.Controls.Add(Me.Label220)
        Me.TAB_OG1.Controls.Add(Me.OG1_SCHRANK6er)
        Me.TAB_OG1.Controls.Add(Me.Label221)
        Me.TAB_OG1.Controls.Add(Me.OG1_SCHRANK3er)
        Me.TAB_OG1.Controls.Add(Me.Label222)
        Me.TAB_OG1.Controls.Add(Me.Label223)
        Me.TAB_OG1.Controls.Add(Me.OG1_R7_HKL)
        Me.TAB_OG1.Controls.Add(Me.OG1_R8_HKL)
        Me.TAB_OG1.Controls.Add(Me.OG1_R6_HKL)
        Me.TAB_OG1.Controls.Add(Me.OG1_R5_HKL)
        Me.TAB_OG1.Controls.Add(Me.OG1_R3_HKL)
        Me.TAB_OG1.Controls.Add(Me.OG1_R4_HKL)
        Me.TAB_OG1.Controls.Add(Me.OG1_R2_HKL)
        Me.TAB_OG1.Controls.Add(Me.OG1_R1_HKL)
        Me.TAB_OG1.Controls.Add(Me.Label224)
        Me.TAB_OG1.Controls.Add(Me.Label225)
        Me.TAB_OG1.Controls.Add(Me.OG1_Klemmverschraubungen)
        Me.TAB_OG1.Controls.Add(Me.Label226)
        Me.TAB_OG1.Controls.Add(Me.Label227)
        Me.TAB_OG1.Controls.Add(Me.OG1_KLEMMLEISTE)
        Me.TAB_OG1.Controls.Add(Me.Label228)
        Me.TAB_OG1.Controls.Add(Me.Label229)
        Me.TAB_OG1.Controls.Add(Me.Label230)
        Me.TAB_OG1.Controls.Add(Me.OG1_THERMOSTAT)
        Me.TAB_OG1.Controls.Add(Me.Label231)
        Me.TAB_OG1.Controls.Add(Me.OG1_Stellantriebe)
        Me.TAB_OG1.Controls.Add(Me.Label232)
        Me.TAB_OG1.Controls.Add(Me.Label233)
        Me.TAB_OG1.Controls.Add(Me.OG1_Multiset)
        Me.TAB_OG1.Controls.Add(Me.Label234)
        Me.TAB_OG1.Controls.Add(Me.Label235)
        Me.TAB_OG1.Controls.Add(Me.Label236)
        Me.TAB_OG1.Controls.Add(Me.Label237)
        Me.TAB_OG1.Controls.Add(Me.Label238)
        Me.TAB_OG1.Controls.Add(Me.Label239)
        Me.TAB_OG1.Controls.Add(Me.Label240)
        Me.TAB_OG1.Controls.Add(Me.Label241)
        Me.TAB_OG1.Controls.Add(Me.Label242)
        Me.TAB_OG1.Controls.Add(Me.Label243)
        Me.TAB_OG1.Controls.Add(Me.Label244)
        Me.TAB_OG1.Controls.Add(Me.OG1_Klebeband)
        Me.TAB_OG1.Controls.Add(Me.Label245)
        Me.TAB_OG1.Controls.Add(Me.OG1_Rundprofil)
        Me.TAB_OG1.Controls.Add(Me.Label246)
        Me.TAB_OG1.Controls.Add(Me.OG1_TACKERNADELN)
        Me.TAB_OG1.Controls.Add(Me.Label247)
        Me.TAB_OG1.Controls.Add(Me.OG1_ESTRICHEMULSION)
        Me.TAB_OG1.Controls.Add(Me.Label248)
        Me.TAB_OG1.Controls.Add(Me.OG1_R7_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_R8_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_R6_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_R5_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_R3_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_R4_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_R2_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_R1_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_R8_VA)
        Me.TAB_OG1.Controls.Add(Me.OG1_R7_VA)
        Me.TAB_OG1.Controls.Add(Me.OG1_R6_VA)
        Me.TAB_OG1.Controls.Add(Me.OG1_R5_VA)
        Me.TAB_OG1.Controls.Add(Me.OG1_R4_VA)
        Me.TAB_OG1.Controls.Add(Me.OG1_R3_VA)
        Me.TAB_OG1.Controls.Add(Me.OG1_R2_VA)
        Me.TAB_OG1.Controls.Add(Me.Label249)
        Me.TAB_OG1.Controls.Add(Me.OG1_R1_VA)
        Me.TAB_OG1.Controls.Add(Me.Label250)
        Me.TAB_OG1.Controls.Add(Me.OG1_12er)
        Me.TAB_OG1.Controls.Add(Me.Label251)
        Me.TAB_OG1.Controls.Add(Me.OG1_11er)
        Me.TAB_OG1.Controls.Add(Me.Label252)
        Me.TAB_OG1.Controls.Add(Me.OG1_10er)
        Me.TAB_OG1.Controls.Add(Me.Label253)
        Me.TAB_OG1.Controls.Add(Me.OG1_9er)
        Me.TAB_OG1.Controls.Add(Me.Label254)
        Me.TAB_OG1.Controls.Add(Me.OG1_8er)
        Me.TAB_OG1.Controls.Add(Me.Label255)
        Me.TAB_OG1.Controls.Add(Me.OG1_7er)
        Me.TAB_OG1.Controls.Add(Me.Label256)
        Me.TAB_OG1.Controls.Add(Me.OG1_6er)
        Me.TAB_OG1.Controls.Add(Me.Label257)
        Me.TAB_OG1.Controls.Add(Me.OG1_5er)
        Me.TAB_OG1.Controls.Add(Me.Label258)
        Me.TAB_OG1.Controls.Add(Me.OG1_4er)
        Me.TAB_OG1.Controls.Add(Me.Label259)
        Me.TAB_OG1.Controls.Add(Me.OG1_3er)
        Me.TAB_OG1.Controls.Add(Me.Label260)
        Me.TAB_OG1.Controls.Add(Me.OG1_2er)
        Me.TAB_OG1.Controls.Add(Me.Label261)
        Me.TAB_OG1.Controls.Add(Me.Label262)
        Me.TAB_OG1.Controls.Add(Me.OG1_RANDDÄMMSTREIFEN)
        Me.TAB_OG1.Controls.Add(Me.Label263)
        Me.TAB_OG1.Controls.Add(Me.OG1_FÜHRUNGSBÖGEN)
        Me.TAB_OG1.Controls.Add(Me.Label264)
        Me.TAB_OG1.Controls.Add(Me.OG1_SCHUTZROHR)
        Me.TAB_OG1.Controls.Add(Me.Label265)
        Me.TAB_OG1.Controls.Add(Me.OG1_FUGENSCHUTZPROFIL)
        Me.TAB_OG1.Controls.Add(Me.Label266)
        Me.TAB_OG1.Controls.Add(Me.Label267)
        Me.TAB_OG1.Controls.Add(Me.Label268)
        Me.TAB_OG1.Controls.Add(Me.OG1_DÄMMUNG)
        Me.TAB_OG1.Controls.Add(Me.Label269)
        Me.TAB_OG1.Controls.Add(Me.Label270)
        Me.TAB_OG1.Controls.Add(Me.Label271)
        Me.TAB_OG1.Controls.Add(Me.Label272)
        Me.TAB_OG1.Controls.Add(Me.Label273)
        Me.TAB_OG1.Controls.Add(Me.Label274)
        Me.TAB_OG1.Controls.Add(Me.Label275)
        Me.TAB_OG1.Controls.Add(Me.OG1_HR)
        Me.TAB_OG1.Controls.Add(Me.OG1_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R7_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_R8_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_R6_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_R5_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_R7_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R8_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R6_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R5_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R7_B)
        Me.TAB_OG1.Controls.Add(Me.OG1_R8_B)
        Me.TAB_OG1.Controls.Add(Me.OG1_R6_B)
        Me.TAB_OG1.Controls.Add(Me.OG1_R5_B)
        Me.TAB_OG1.Controls.Add(Me.OG1_R7_L)
        Me.TAB_OG1.Controls.Add(Me.OG1_R8_L)
        Me.TAB_OG1.Controls.Add(Me.OG1_R6_L)
        Me.TAB_OG1.Controls.Add(Me.OG1_R5_L)
        Me.TAB_OG1.Controls.Add(Me.OG1_R7)
        Me.TAB_OG1.Controls.Add(Me.OG1_R8)
        Me.TAB_OG1.Controls.Add(Me.OG1_R6)
        Me.TAB_OG1.Controls.Add(Me.OG1_R5)
        Me.TAB_OG1.Controls.Add(Me.OG1_R3_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_R4_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_R2_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_R1_HK)
        Me.TAB_OG1.Controls.Add(Me.OG1_R3_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R4_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R2_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R1_QM)
        Me.TAB_OG1.Controls.Add(Me.OG1_R3_B)
        Me.TAB_OG1.Controls.Add(Me.OG1_R4_B)
        Me.TAB_OG1.Controls.Add(Me.OG1_R2_B)
        Me.TAB_OG1.Controls.Add(Me.OG1_R1_B)
        Me.TAB_OG1.Controls.Add(Me.OG1_R3_L)
        Me.TAB_OG1.Controls.Add(Me.OG1_R4_L)
        Me.TAB_OG1.Controls.Add(Me.OG1_R2_L)
        Me.TAB_OG1.Controls.Add(Me.OG1_R1_L)
        Me.TAB_OG1.Controls.Add(Me.OG1_R3)
        Me.TAB_OG1.Controls.Add(Me.OG1_R4)
        Me.TAB_OG1.Controls.Add(Me.OG1_R2)
        Me.TAB_OG1.Controls.Add(Me.OG1_R1)
        Me.TAB_OG1.Location = New System.Drawing.Point(4, 22)
        Me.TAB_OG1.Name = "TAB_OG1"
        Me.TAB_OG1.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_OG1.Size = New System.Drawing.Size(828, 533)
        Me.TAB_OG1.TabIndex = 2
        Me.TAB_OG1.Text = "1. OG"
        Me.TAB_OG1.UseVisualStyleBackColor = True
        '
        'OG1_R11_HKL
        '
        Me.OG1_R11_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R11_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R11_HKL.Enabled = False
        Me.OG1_R11_HKL.Location = New System.Drawing.Point(391, 356)
        Me.OG1_R11_HKL.Name = "OG1_R11_HKL"
        Me.OG1_R11_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R11_HKL.TabIndex = 87
        Me.OG1_R11_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R12_HKL
        '
        Me.OG1_R12_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R12_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R12_HKL.Enabled = False
        Me.OG1_R12_HKL.Location = New System.Drawing.Point(391, 386)
        Me.OG1_R12_HKL.Name = "OG1_R12_HKL"
        Me.OG1_R12_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R12_HKL.TabIndex = 95
        Me.OG1_R12_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R10_HKL
        '
        Me.OG1_R10_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R10_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R10_HKL.Enabled = False
        Me.OG1_R10_HKL.Location = New System.Drawing.Point(391, 326)
        Me.OG1_R10_HKL.Name = "OG1_R10_HKL"
        Me.OG1_R10_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R10_HKL.TabIndex = 79
        Me.OG1_R10_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R9_HKL
        '
        Me.OG1_R9_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R9_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R9_HKL.Enabled = False
        Me.OG1_R9_HKL.Location = New System.Drawing.Point(391, 296)
        Me.OG1_R9_HKL.Name = "OG1_R9_HKL"
        Me.OG1_R9_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R9_HKL.TabIndex = 71
        Me.OG1_R9_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R11_HR
        '
        Me.OG1_R11_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R11_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R11_HR.Location = New System.Drawing.Point(351, 356)
        Me.OG1_R11_HR.Name = "OG1_R11_HR"
        Me.OG1_R11_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG1_R11_HR.TabIndex = 86
        Me.OG1_R11_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R12_HR
        '
        Me.OG1_R12_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R12_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R12_HR.Location = New System.Drawing.Point(351, 386)
        Me.OG1_R12_HR.Name = "OG1_R12_HR"
        Me.OG1_R12_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG1_R12_HR.TabIndex = 94
        Me.OG1_R12_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R10_HR
        '
        Me.OG1_R10_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R10_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R10_HR.Location = New System.Drawing.Point(351, 326)
        Me.OG1_R10_HR.Name = "OG1_R10_HR"
        Me.OG1_R10_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG1_R10_HR.TabIndex = 78
        Me.OG1_R10_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R9_HR
        '
        Me.OG1_R9_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R9_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R9_HR.Location = New System.Drawing.Point(351, 296)
        Me.OG1_R9_HR.Name = "OG1_R9_HR"
        Me.OG1_R9_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG1_R9_HR.TabIndex = 70
        Me.OG1_R9_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R12_VA
        '
        Me.OG1_R12_VA.AllowDrop = True
        Me.OG1_R12_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG1_R12_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R12_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG1_R12_VA.FormattingEnabled = True
        Me.OG1_R12_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R12_VA.Location = New System.Drawing.Point(143, 386)
        Me.OG1_R12_VA.Name = "OG1_R12_VA"
        Me.OG1_R12_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG1_R12_VA.Sorted = True
        Me.OG1_R12_VA.TabIndex = 89
        '
        'OG1_R11_VA
        '
        Me.OG1_R11_VA.AllowDrop = True
        Me.OG1_R11_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG1_R11_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R11_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG1_R11_VA.FormattingEnabled = True
        Me.OG1_R11_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R11_VA.Location = New System.Drawing.Point(143, 356)
        Me.OG1_R11_VA.Name = "OG1_R11_VA"
        Me.OG1_R11_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG1_R11_VA.Sorted = True
        Me.OG1_R11_VA.TabIndex = 81
        '
        'OG1_R10_VA
        '
        Me.OG1_R10_VA.AllowDrop = True
        Me.OG1_R10_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG1_R10_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R10_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG1_R10_VA.FormattingEnabled = True
        Me.OG1_R10_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R10_VA.Location = New System.Drawing.Point(143, 326)
        Me.OG1_R10_VA.Name = "OG1_R10_VA"
        Me.OG1_R10_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG1_R10_VA.Sorted = True
        Me.OG1_R10_VA.TabIndex = 73
        '
        'OG1_R9_VA
        '
        Me.OG1_R9_VA.AllowDrop = True
        Me.OG1_R9_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG1_R9_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    End Sub

End Class
