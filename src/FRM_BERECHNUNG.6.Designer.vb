Partial Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.OG1_R9_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG1_R9_VA.FormattingEnabled = True
        Me.OG1_R9_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R9_VA.Location = New System.Drawing.Point(143, 296)
        Me.OG1_R9_VA.Name = "OG1_R9_VA"
        Me.OG1_R9_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG1_R9_VA.Sorted = True
        Me.OG1_R9_VA.TabIndex = 65
        '
        'OG1_R11_HK
        '
        Me.OG1_R11_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R11_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R11_HK.Location = New System.Drawing.Point(322, 356)
        Me.OG1_R11_HK.Name = "OG1_R11_HK"
        Me.OG1_R11_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG1_R11_HK.TabIndex = 85
        Me.OG1_R11_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R12_HK
        '
        Me.OG1_R12_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R12_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R12_HK.Location = New System.Drawing.Point(322, 386)
        Me.OG1_R12_HK.Name = "OG1_R12_HK"
        Me.OG1_R12_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG1_R12_HK.TabIndex = 93
        Me.OG1_R12_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R10_HK
        '
        Me.OG1_R10_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R10_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R10_HK.Location = New System.Drawing.Point(322, 326)
        Me.OG1_R10_HK.Name = "OG1_R10_HK"
        Me.OG1_R10_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG1_R10_HK.TabIndex = 77
        Me.OG1_R10_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R9_HK
        '
        Me.OG1_R9_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R9_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R9_HK.Location = New System.Drawing.Point(322, 296)
        Me.OG1_R9_HK.Name = "OG1_R9_HK"
        Me.OG1_R9_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG1_R9_HK.TabIndex = 69
        Me.OG1_R9_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R11_QM
        '
        Me.OG1_R11_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R11_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R11_QM.Location = New System.Drawing.Point(282, 356)
        Me.OG1_R11_QM.Name = "OG1_R11_QM"
        Me.OG1_R11_QM.ReadOnly = True
        Me.OG1_R11_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R11_QM.TabIndex = 84
        Me.OG1_R11_QM.TabStop = False
        Me.OG1_R11_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R12_QM
        '
        Me.OG1_R12_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R12_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R12_QM.Location = New System.Drawing.Point(282, 386)
        Me.OG1_R12_QM.Name = "OG1_R12_QM"
        Me.OG1_R12_QM.ReadOnly = True
        Me.OG1_R12_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R12_QM.TabIndex = 92
        Me.OG1_R12_QM.TabStop = False
        Me.OG1_R12_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R10_QM
        '
        Me.OG1_R10_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R10_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R10_QM.Location = New System.Drawing.Point(282, 326)
        Me.OG1_R10_QM.Name = "OG1_R10_QM"
        Me.OG1_R10_QM.ReadOnly = True
        Me.OG1_R10_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R10_QM.TabIndex = 76
        Me.OG1_R10_QM.TabStop = False
        Me.OG1_R10_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R9_QM
        '
        Me.OG1_R9_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R9_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R9_QM.Location = New System.Drawing.Point(282, 296)
        Me.OG1_R9_QM.Name = "OG1_R9_QM"
        Me.OG1_R9_QM.ReadOnly = True
        Me.OG1_R9_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R9_QM.TabIndex = 68
        Me.OG1_R9_QM.TabStop = False
        Me.OG1_R9_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R11_B
        '
        Me.OG1_R11_B.Location = New System.Drawing.Point(245, 356)
        Me.OG1_R11_B.Name = "OG1_R11_B"
        Me.OG1_R11_B.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R11_B.TabIndex = 83
        Me.OG1_R11_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R12_B
        '
        Me.OG1_R12_B.Location = New System.Drawing.Point(245, 386)
        Me.OG1_R12_B.Name = "OG1_R12_B"
        Me.OG1_R12_B.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R12_B.TabIndex = 91
        Me.OG1_R12_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R10_B
        '
        Me.OG1_R10_B.Location = New System.Drawing.Point(245, 326)
        Me.OG1_R10_B.Name = "OG1_R10_B"
        Me.OG1_R10_B.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R10_B.TabIndex = 75
        Me.OG1_R10_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R9_B
        '
        Me.OG1_R9_B.Location = New System.Drawing.Point(245, 296)
        Me.OG1_R9_B.Name = "OG1_R9_B"
        Me.OG1_R9_B.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R9_B.TabIndex = 67
        Me.OG1_R9_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R11_L
        '
        Me.OG1_R11_L.Location = New System.Drawing.Point(213, 356)
        Me.OG1_R11_L.Name = "OG1_R11_L"
        Me.OG1_R11_L.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R11_L.TabIndex = 82
        Me.OG1_R11_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R12_L
        '
        Me.OG1_R12_L.Location = New System.Drawing.Point(213, 386)
        Me.OG1_R12_L.Name = "OG1_R12_L"
        Me.OG1_R12_L.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R12_L.TabIndex = 90
        Me.OG1_R12_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R10_L
        '
        Me.OG1_R10_L.Location = New System.Drawing.Point(213, 326)
        Me.OG1_R10_L.Name = "OG1_R10_L"
        Me.OG1_R10_L.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R10_L.TabIndex = 74
        Me.OG1_R10_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R9_L
        '
        Me.OG1_R9_L.Location = New System.Drawing.Point(213, 296)
        Me.OG1_R9_L.Name = "OG1_R9_L"
        Me.OG1_R9_L.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R9_L.TabIndex = 66
        Me.OG1_R9_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R11
        '
        Me.OG1_R11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R11.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG1_R11.Location = New System.Drawing.Point(7, 356)
        Me.OG1_R11.MaxLength = 13
        Me.OG1_R11.Name = "OG1_R11"
        Me.OG1_R11.Size = New System.Drawing.Size(130, 20)
        Me.OG1_R11.TabIndex = 80
        '
        'OG1_R12
        '
        Me.OG1_R12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG1_R12.Location = New System.Drawing.Point(7, 386)
        Me.OG1_R12.MaxLength = 13
        Me.OG1_R12.Name = "OG1_R12"
        Me.OG1_R12.Size = New System.Drawing.Size(130, 20)
        Me.OG1_R12.TabIndex = 88
        '
        'OG1_R10
        '
        Me.OG1_R10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG1_R10.Location = New System.Drawing.Point(7, 326)
        Me.OG1_R10.MaxLength = 13
        Me.OG1_R10.Name = "OG1_R10"
        Me.OG1_R10.Size = New System.Drawing.Size(130, 20)
        Me.OG1_R10.TabIndex = 72
        '
        'OG1_R9
        '
        Me.OG1_R9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG1_R9.Location = New System.Drawing.Point(7, 296)
        Me.OG1_R9.MaxLength = 13
        Me.OG1_R9.Name = "OG1_R9"
        Me.OG1_R9.Size = New System.Drawing.Size(130, 20)
        Me.OG1_R9.TabIndex = 64
        '
        'L_OG1_NAME
        '
        Me.L_OG1_NAME.AutoSize = True
        Me.L_OG1_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_OG1_NAME.Location = New System.Drawing.Point(3, 9)
        Me.L_OG1_NAME.Name = "L_OG1_NAME"
        Me.L_OG1_NAME.Size = New System.Drawing.Size(76, 13)
        Me.L_OG1_NAME.TabIndex = 498
        Me.L_OG1_NAME.Text = "Geschoßname"
        Me.L_OG1_NAME.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'OG1_NAME
        '
        Me.OG1_NAME.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_NAME.Location = New System.Drawing.Point(84, 6)
        Me.OG1_NAME.Name = "OG1_NAME"
        Me.OG1_NAME.Size = New System.Drawing.Size(231, 20)
        Me.OG1_NAME.TabIndex = 178
        Me.OG1_NAME.Text = "1. Etage"
        '
        'OG1_MEMO
        '
        Me.OG1_MEMO.Location = New System.Drawing.Point(13, 441)
        Me.OG1_MEMO.Multiline = True
        Me.OG1_MEMO.Name = "OG1_MEMO"
        Me.OG1_MEMO.Size = New System.Drawing.Size(430, 86)
        Me.OG1_MEMO.TabIndex = 96
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(10, 421)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(36, 13)
        Me.Label216.TabIndex = 495
        Me.Label216.Text = "Memo"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(775, 486)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(35, 13)
        Me.Label217.TabIndex = 176
        Me.Label217.Text = "bis 16"
        '
        'OG1_SCHRANK16er
        '
        Me.OG1_SCHRANK16er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_SCHRANK16er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_SCHRANK16er.Location = New System.Drawing.Point(778, 502)
        Me.OG1_SCHRANK16er.Name = "OG1_SCHRANK16er"
        Me.OG1_SCHRANK16er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_SCHRANK16er.TabIndex = 177
        Me.OG1_SCHRANK16er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(742, 486)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(35, 13)
        Me.Label218.TabIndex = 174
        Me.Label218.Text = "bis 11"
        '
        'OG1_SCHRANK11er
        '
        Me.OG1_SCHRANK11er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_SCHRANK11er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_SCHRANK11er.Location = New System.Drawing.Point(745, 502)
        Me.OG1_SCHRANK11er.Name = "OG1_SCHRANK11er"
        Me.OG1_SCHRANK11er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_SCHRANK11er.TabIndex = 175
        Me.OG1_SCHRANK11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(676, 486)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(29, 13)
        Me.Label219.TabIndex = 172
        Me.Label219.Text = "bis 9"
        '
        'OG1_SCHRANK9er
        '
        Me.OG1_SCHRANK9er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_SCHRANK9er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_SCHRANK9er.Location = New System.Drawing.Point(679, 502)
        Me.OG1_SCHRANK9er.Name = "OG1_SCHRANK9er"
        Me.OG1_SCHRANK9er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_SCHRANK9er.TabIndex = 173
        Me.OG1_SCHRANK9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(579, 486)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(29, 13)
        Me.Label220.TabIndex = 170
        Me.Label220.Text = "bis 6"
        '
        'OG1_SCHRANK6er
        '
        Me.OG1_SCHRANK6er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_SCHRANK6er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_SCHRANK6er.Location = New System.Drawing.Point(582, 502)
        Me.OG1_SCHRANK6er.Name = "OG1_SCHRANK6er"
        Me.OG1_SCHRANK6er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_SCHRANK6er.TabIndex = 171
        Me.OG1_SCHRANK6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(482, 486)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(29, 13)
        Me.Label221.TabIndex = 168
        Me.Label221.Text = "bis 3"
        '
        'OG1_SCHRANK3er
        '
        Me.OG1_SCHRANK3er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_SCHRANK3er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_SCHRANK3er.Location = New System.Drawing.Point(485, 502)
        Me.OG1_SCHRANK3er.Name = "OG1_SCHRANK3er"
        Me.OG1_SCHRANK3er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_SCHRANK3er.TabIndex = 169
        Me.OG1_SCHRANK3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(449, 472)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(53, 13)
        Me.Label222.TabIndex = 484
        Me.Label222.Text = "Schränke"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(386, 37)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(55, 13)
        Me.Label223.TabIndex = 483
        Me.Label223.Text = "HK Länge"
        '
        'OG1_R7_HKL
        '
        Me.OG1_R7_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R7_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R7_HKL.Enabled = False
        Me.OG1_R7_HKL.Location = New System.Drawing.Point(391, 236)
        Me.OG1_R7_HKL.Name = "OG1_R7_HKL"
        Me.OG1_R7_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R7_HKL.TabIndex = 55
        Me.OG1_R7_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R8_HKL
        '
        Me.OG1_R8_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R8_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R8_HKL.Enabled = False
        Me.OG1_R8_HKL.Location = New System.Drawing.Point(391, 266)
        Me.OG1_R8_HKL.Name = "OG1_R8_HKL"
        Me.OG1_R8_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R8_HKL.TabIndex = 63
        Me.OG1_R8_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R6_HKL
        '
        Me.OG1_R6_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R6_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R6_HKL.Enabled = False
        Me.OG1_R6_HKL.Location = New System.Drawing.Point(391, 206)
        Me.OG1_R6_HKL.Name = "OG1_R6_HKL"
        Me.OG1_R6_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R6_HKL.TabIndex = 47
        Me.OG1_R6_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R5_HKL
        '
        Me.OG1_R5_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R5_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R5_HKL.Enabled = False
        Me.OG1_R5_HKL.Location = New System.Drawing.Point(391, 176)
        Me.OG1_R5_HKL.Name = "OG1_R5_HKL"
        Me.OG1_R5_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R5_HKL.TabIndex = 39
        Me.OG1_R5_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R3_HKL
        '
        Me.OG1_R3_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R3_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R3_HKL.Enabled = False
        Me.OG1_R3_HKL.Location = New System.Drawing.Point(391, 116)
        Me.OG1_R3_HKL.Name = "OG1_R3_HKL"
        Me.OG1_R3_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R3_HKL.TabIndex = 23
        Me.OG1_R3_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R4_HKL
        '
        Me.OG1_R4_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R4_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R4_HKL.Enabled = False
        Me.OG1_R4_HKL.Location = New System.Drawing.Point(391, 146)
        Me.OG1_R4_HKL.Name = "OG1_R4_HKL"
        Me.OG1_R4_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R4_HKL.TabIndex = 31
        Me.OG1_R4_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R2_HKL
        '
        Me.OG1_R2_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R2_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R2_HKL.Enabled = False
        Me.OG1_R2_HKL.Location = New System.Drawing.Point(391, 86)
        Me.OG1_R2_HKL.Name = "OG1_R2_HKL"
        Me.OG1_R2_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R2_HKL.TabIndex = 15
        Me.OG1_R2_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R1_HKL
        '
        Me.OG1_R1_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R1_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R1_HKL.Enabled = False
        Me.OG1_R1_HKL.Location = New System.Drawing.Point(391, 56)
        Me.OG1_R1_HKL.Name = "OG1_R1_HKL"
        Me.OG1_R1_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R1_HKL.TabIndex = 7
        Me.OG1_R1_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(803, 108)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(17, 13)
        Me.Label224.TabIndex = 106
        Me.Label224.Text = "St"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(636, 109)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(121, 13)
        Me.Label225.TabIndex = 104
        Me.Label225.Text = "Klemmverschraubungen"
        '
        'OG1_Klemmverschraubungen
        '
        Me.OG1_Klemmverschraubungen.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_Klemmverschraubungen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_Klemmverschraubungen.Location = New System.Drawing.Point(754, 108)
        Me.OG1_Klemmverschraubungen.Name = "OG1_Klemmverschraubungen"
        Me.OG1_Klemmverschraubungen.ReadOnly = True
        Me.OG1_Klemmverschraubungen.Size = New System.Drawing.Size(43, 13)
        Me.OG1_Klemmverschraubungen.TabIndex = 105
        Me.OG1_Klemmverschraubungen.TabStop = False
        Me.OG1_Klemmverschraubungen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(794, 397)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(17, 13)
        Me.Label226.TabIndex = 145
        Me.Label226.Text = "St"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(627, 395)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(62, 13)
        Me.Label227.TabIndex = 143
        Me.Label227.Text = "Klemmleiste"
        '
        'OG1_KLEMMLEISTE
        '
        Me.OG1_KLEMMLEISTE.AccessibleRole = System.Windows.Forms.AccessibleRole.OutlineButton
        Me.OG1_KLEMMLEISTE.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_KLEMMLEISTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_KLEMMLEISTE.Location = New System.Drawing.Point(745, 395)
        Me.OG1_KLEMMLEISTE.Name = "OG1_KLEMMLEISTE"
        Me.OG1_KLEMMLEISTE.Size = New System.Drawing.Size(43, 20)
        Me.OG1_KLEMMLEISTE.TabIndex = 144
        Me.OG1_KLEMMLEISTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(794, 371)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(17, 13)
        Me.Label228.TabIndex = 142
        Me.Label228.Text = "St"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(603, 296)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(17, 13)
        Me.Label229.TabIndex = 139
        Me.Label229.Text = "St"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(627, 372)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(84, 13)
        Me.Label230.TabIndex = 140
        Me.Label230.Text = "Raumthermostat"
        '
        'OG1_THERMOSTAT
        '
        Me.OG1_THERMOSTAT.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_THERMOSTAT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_THERMOSTAT.Location = New System.Drawing.Point(745, 369)
        Me.OG1_THERMOSTAT.Name = "OG1_THERMOSTAT"
        Me.OG1_THERMOSTAT.Size = New System.Drawing.Size(43, 20)
        Me.OG1_THERMOSTAT.TabIndex = 141
        Me.OG1_THERMOSTAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(466, 297)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(59, 13)
        Me.Label231.TabIndex = 137
        Me.Label231.Text = "Stellantrieb"
        '
        'OG1_Stellantriebe
        '
        Me.OG1_Stellantriebe.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_Stellantriebe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_Stellantriebe.Location = New System.Drawing.Point(555, 297)
        Me.OG1_Stellantriebe.Name = "OG1_Stellantriebe"
        Me.OG1_Stellantriebe.ReadOnly = True
        Me.OG1_Stellantriebe.Size = New System.Drawing.Size(43, 13)
        Me.OG1_Stellantriebe.TabIndex = 138
        Me.OG1_Stellantriebe.TabStop = False
        Me.OG1_Stellantriebe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(803, 153)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(17, 13)
        Me.Label232.TabIndex = 115
        Me.Label232.Text = "St"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(636, 154)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(43, 13)
        Me.Label233.TabIndex = 113
        Me.Label233.Text = "Multiset"
        '
        'OG1_Multiset
        '
        Me.OG1_Multiset.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_Multiset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_Multiset.Location = New System.Drawing.Point(754, 153)
        Me.OG1_Multiset.Name = "OG1_Multiset"
        Me.OG1_Multiset.ReadOnly = True
        Me.OG1_Multiset.Size = New System.Drawing.Size(43, 13)
        Me.OG1_Multiset.TabIndex = 114
        Me.OG1_Multiset.TabStop = False
        Me.OG1_Multiset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Location = New System.Drawing.Point(803, 178)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(15, 13)
        Me.Label234.TabIndex = 121
        Me.Label234.Text = "m"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(803, 131)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(15, 13)
        Me.Label235.TabIndex = 112
        Me.Label235.Text = "m"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(603, 179)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(17, 13)
        Me.Label236.TabIndex = 118
        Me.Label236.Text = "St"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(603, 261)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(9, 13)
        Me.Label237.TabIndex = 133
        Me.Label237.Text = "l"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(803, 234)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(15, 13)
        Me.Label238.TabIndex = 130
        Me.Label238.Text = "m"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(603, 234)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(17, 13)
        Me.Label239.TabIndex = 127
        Me.Label239.Text = "St"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(803, 260)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(15, 13)
        Me.Label240.TabIndex = 136
        Me.Label240.Text = "m"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(802, 208)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(20, 13)
        Me.Label241.TabIndex = 124
        Me.Label241.Text = "St."
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(603, 132)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(21, 13)
        Me.Label242.TabIndex = 109
        Me.Label242.Text = "qm"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(603, 109)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(15, 13)
        Me.Label243.TabIndex = 103
        Me.Label243.Text = "m"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(636, 179)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(58, 13)
        Me.Label244.TabIndex = 119
        Me.Label244.Text = "Klebeband"
        '
        'OG1_Klebeband
        '
        Me.OG1_Klebeband.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_Klebeband.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_Klebeband.Location = New System.Drawing.Point(754, 179)
        Me.OG1_Klebeband.Name = "OG1_Klebeband"
        Me.OG1_Klebeband.ReadOnly = True
        Me.OG1_Klebeband.Size = New System.Drawing.Size(43, 13)
        Me.OG1_Klebeband.TabIndex = 120
        Me.OG1_Klebeband.TabStop = False
        Me.OG1_Klebeband.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(636, 132)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(55, 13)
        Me.Label245.TabIndex = 110
        Me.Label245.Text = "Rundprofil"
        '
        'OG1_Rundprofil
        '
        Me.OG1_Rundprofil.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_Rundprofil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_Rundprofil.Location = New System.Drawing.Point(754, 131)
        Me.OG1_Rundprofil.Name = "OG1_Rundprofil"
        Me.OG1_Rundprofil.ReadOnly = True
        Me.OG1_Rundprofil.Size = New System.Drawing.Size(43, 13)
        Me.OG1_Rundprofil.TabIndex = 111
        Me.OG1_Rundprofil.TabStop = False
        Me.OG1_Rundprofil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(466, 179)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(73, 13)
        Me.Label246.TabIndex = 116
        Me.Label246.Text = "Tackernadeln"
        '
        'OG1_TACKERNADELN
        '
        Me.OG1_TACKERNADELN.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_TACKERNADELN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_TACKERNADELN.Location = New System.Drawing.Point(555, 179)
        Me.OG1_TACKERNADELN.Name = "OG1_TACKERNADELN"
        Me.OG1_TACKERNADELN.ReadOnly = True
        Me.OG1_TACKERNADELN.Size = New System.Drawing.Size(43, 13)
        Me.OG1_TACKERNADELN.TabIndex = 117
        Me.OG1_TACKERNADELN.TabStop = False
        Me.OG1_TACKERNADELN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(466, 261)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(80, 13)
        Me.Label247.TabIndex = 131
        Me.Label247.Text = "Estrichemulsion"
        '
        'OG1_ESTRICHEMULSION
        '
        Me.OG1_ESTRICHEMULSION.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_ESTRICHEMULSION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_ESTRICHEMULSION.Location = New System.Drawing.Point(555, 260)
        Me.OG1_ESTRICHEMULSION.Name = "OG1_ESTRICHEMULSION"
        Me.OG1_ESTRICHEMULSION.ReadOnly = True
        Me.OG1_ESTRICHEMULSION.Size = New System.Drawing.Size(43, 13)
        Me.OG1_ESTRICHEMULSION.TabIndex = 132
        Me.OG1_ESTRICHEMULSION.TabStop = False
        Me.OG1_ESTRICHEMULSION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(348, 37)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(30, 13)
        Me.Label248.TabIndex = 373
        Me.Label248.Text = "Rohr"
        '
        'OG1_R7_HR
        '
        Me.OG1_R7_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R7_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R7_HR.Location = New System.Drawing.Point(351, 236)
        Me.OG1_R7_HR.Name = "OG1_R7_HR"
        Me.OG1_R7_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG1_R7_HR.TabIndex = 54
        Me.OG1_R7_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R8_HR
        '
        Me.OG1_R8_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R8_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R8_HR.Location = New System.Drawing.Point(351, 266)
        Me.OG1_R8_HR.Name = "OG1_R8_HR"
        Me.OG1_R8_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG1_R8_HR.TabIndex = 62
        Me.OG1_R8_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R6_HR
        '
        Me.OG1_R6_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R6_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R6_HR.Location = New System.Drawing.Point(351, 206)
        Me.OG1_R6_HR.Name = "OG1_R6_HR"
        Me.OG1_R6_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG1_R6_HR.TabIndex = 46
        Me.OG1_R6_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R5_HR
        '
        Me.OG1_R5_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R5_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R5_HR.Location = New System.Drawing.Point(351, 176)
        Me.OG1_R5_HR.Name = "OG1_R5_HR"
        Me.OG1_R5_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG1_R5_HR.TabIndex = 38
        Me.OG1_R5_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R3_HR
        '
        Me.OG1_R3_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R3_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R3_HR.Location = New System.Drawing.Point(351, 116)
        Me.OG1_R3_HR.Name = "OG1_R3_HR"
        Me.OG1_R3_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG1_R3_HR.TabIndex = 22
        Me.OG1_R3_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R4_HR
        '
        Me.OG1_R4_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R4_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R4_HR.Location = New System.Drawing.Point(351, 146)
        Me.OG1_R4_HR.Name = "OG1_R4_HR"
        Me.OG1_R4_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG1_R4_HR.TabIndex = 30
        Me.OG1_R4_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R2_HR
        '
        Me.OG1_R2_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R2_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R2_HR.Location = New System.Drawing.Point(351, 86)
        Me.OG1_R2_HR.Name = "OG1_R2_HR"
        Me.OG1_R2_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG1_R2_HR.TabIndex = 14
        Me.OG1_R2_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R1_HR
        '
        Me.OG1_R1_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R1_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R1_HR.Location = New System.Drawing.Point(351, 56)
        Me.OG1_R1_HR.Name = "OG1_R1_HR"
        Me.OG1_R1_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG1_R1_HR.TabIndex = 6
        Me.OG1_R1_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R8_VA
        '
        Me.OG1_R8_VA.AllowDrop = True
        Me.OG1_R8_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG1_R8_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R8_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG1_R8_VA.FormattingEnabled = True
        Me.OG1_R8_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R8_VA.Location = New System.Drawing.Point(143, 266)
        Me.OG1_R8_VA.Name = "OG1_R8_VA"
        Me.OG1_R8_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG1_R8_VA.Sorted = True
        Me.OG1_R8_VA.TabIndex = 57
        '
        'OG1_R7_VA
        '
        Me.OG1_R7_VA.AllowDrop = True
        Me.OG1_R7_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG1_R7_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R7_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG1_R7_VA.FormattingEnabled = True
        Me.OG1_R7_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R7_VA.Location = New System.Drawing.Point(143, 236)
        Me.OG1_R7_VA.Name = "OG1_R7_VA"
        Me.OG1_R7_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG1_R7_VA.Sorted = True
        Me.OG1_R7_VA.TabIndex = 49
        '
        'OG1_R6_VA
        '
        Me.OG1_R6_VA.AllowDrop = True
        Me.OG1_R6_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG1_R6_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R6_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG1_R6_VA.FormattingEnabled = True
        Me.OG1_R6_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R6_VA.Location = New System.Drawing.Point(143, 206)
        Me.OG1_R6_VA.Name = "OG1_R6_VA"
        Me.OG1_R6_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG1_R6_VA.Sorted = True
        Me.OG1_R6_VA.TabIndex = 41
        '
        'OG1_R5_VA
        '
        Me.OG1_R5_VA.AllowDrop = True
        Me.OG1_R5_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG1_R5_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R5_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG1_R5_VA.FormattingEnabled = True
        Me.OG1_R5_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R5_VA.Location = New System.Drawing.Point(143, 176)
        Me.OG1_R5_VA.Name = "OG1_R5_VA"
        Me.OG1_R5_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG1_R5_VA.Sorted = True
        Me.OG1_R5_VA.TabIndex = 33
        '
        'OG1_R4_VA
        '
        Me.OG1_R4_VA.AllowDrop = True
        Me.OG1_R4_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG1_R4_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R4_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG1_R4_VA.FormattingEnabled = True
        Me.OG1_R4_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R4_VA.Location = New System.Drawing.Point(143, 146)
        Me.OG1_R4_VA.Name = "OG1_R4_VA"
        Me.OG1_R4_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG1_R4_VA.Sorted = True
        Me.OG1_R4_VA.TabIndex = 25
        '
        'OG1_R3_VA
        '
        Me.OG1_R3_VA.AllowDrop = True
        Me.OG1_R3_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG1_R3_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R3_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG1_R3_VA.FormattingEnabled = True
        Me.OG1_R3_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R3_VA.Location = New System.Drawing.Point(143, 116)
        Me.OG1_R3_VA.Name = "OG1_R3_VA"
        Me.OG1_R3_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG1_R3_VA.Sorted = True
        Me.OG1_R3_VA.TabIndex = 17
        '
        'OG1_R2_VA
        '
        Me.OG1_R2_VA.AllowDrop = True
        Me.OG1_R2_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG1_R2_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R2_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG1_R2_VA.FormattingEnabled = True
        Me.OG1_R2_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R2_VA.Location = New System.Drawing.Point(143, 86)
        Me.OG1_R2_VA.Name = "OG1_R2_VA"
        Me.OG1_R2_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG1_R2_VA.Sorted = True
        Me.OG1_R2_VA.TabIndex = 9
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(141, 37)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(66, 13)
        Me.Label249.TabIndex = 449
        Me.Label249.Text = "Verlegeabst."
        '
        'OG1_R1_VA
        '
        Me.OG1_R1_VA.AllowDrop = True
        Me.OG1_R1_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R1_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.OG1_R1_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG1_R1_VA.FormattingEnabled = True
        Me.OG1_R1_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG1_R1_VA.Location = New System.Drawing.Point(143, 56)
        Me.OG1_R1_VA.Name = "OG1_R1_VA"
        Me.OG1_R1_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG1_R1_VA.Sorted = True
        Me.OG1_R1_VA.TabIndex = 1
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(779, 427)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(28, 13)
        Me.Label250.TabIndex = 166
        Me.Label250.Text = "12er"
        '
        'OG1_12er
        '
        Me.OG1_12er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_12er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_12er.Location = New System.Drawing.Point(781, 443)
        Me.OG1_12er.Name = "OG1_12er"
        Me.OG1_12er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_12er.TabIndex = 167
        Me.OG1_12er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(746, 427)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(28, 13)
        Me.Label251.TabIndex = 164
        Me.Label251.Text = "11er"
        '
        'OG1_11er
        '
        Me.OG1_11er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_11er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_11er.Location = New System.Drawing.Point(748, 443)
        Me.OG1_11er.Name = "OG1_11er"
        Me.OG1_11er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_11er.TabIndex = 165
        Me.OG1_11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(713, 427)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(28, 13)
        Me.Label252.TabIndex = 162
        Me.Label252.Text = "10er"
        '
        'OG1_10er
        '
        Me.OG1_10er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_10er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_10er.Location = New System.Drawing.Point(715, 443)
        Me.OG1_10er.Name = "OG1_10er"
        Me.OG1_10er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_10er.TabIndex = 163
        Me.OG1_10er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(680, 427)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(22, 13)
        Me.Label253.TabIndex = 160
        Me.Label253.Text = "9er"
        '
        'OG1_9er
        '
        Me.OG1_9er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_9er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_9er.Location = New System.Drawing.Point(682, 443)
        Me.OG1_9er.Name = "OG1_9er"
        Me.OG1_9er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_9er.TabIndex = 161
        Me.OG1_9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(649, 427)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(22, 13)
        Me.Label254.TabIndex = 158
        Me.Label254.Text = "8er"
        '
        'OG1_8er
        '
        Me.OG1_8er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_8er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_8er.Location = New System.Drawing.Point(651, 443)
        Me.OG1_8er.Name = "OG1_8er"
        Me.OG1_8er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_8er.TabIndex = 159
        Me.OG1_8er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(616, 427)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(22, 13)
        Me.Label255.TabIndex = 156
        Me.Label255.Text = "7er"
        '
        'OG1_7er
        '
        Me.OG1_7er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_7er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_7er.Location = New System.Drawing.Point(618, 443)
        Me.OG1_7er.Name = "OG1_7er"
        Me.OG1_7er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_7er.TabIndex = 157
        Me.OG1_7er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(582, 427)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(22, 13)
        Me.Label256.TabIndex = 154
        Me.Label256.Text = "6er"
        '
        'OG1_6er
        '
        Me.OG1_6er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_6er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_6er.Location = New System.Drawing.Point(585, 443)
        Me.OG1_6er.Name = "OG1_6er"
        Me.OG1_6er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_6er.TabIndex = 155
        Me.OG1_6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(551, 427)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(22, 13)
        Me.Label257.TabIndex = 152
        Me.Label257.Text = "5er"
        '
        'OG1_5er
        '
        Me.OG1_5er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_5er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_5er.Location = New System.Drawing.Point(554, 443)
        Me.OG1_5er.Name = "OG1_5er"
        Me.OG1_5er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_5er.TabIndex = 153
        Me.OG1_5er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(518, 427)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(22, 13)
        Me.Label258.TabIndex = 150
        Me.Label258.Text = "4er"
        '
        'OG1_4er
        '
        Me.OG1_4er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_4er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_4er.Location = New System.Drawing.Point(521, 443)
        Me.OG1_4er.Name = "OG1_4er"
        Me.OG1_4er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_4er.TabIndex = 151
        Me.OG1_4er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(485, 427)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(22, 13)
        Me.Label259.TabIndex = 148
        Me.Label259.Text = "3er"
        '
        'OG1_3er
        '
        Me.OG1_3er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_3er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_3er.Location = New System.Drawing.Point(488, 443)
        Me.OG1_3er.Name = "OG1_3er"
        Me.OG1_3er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_3er.TabIndex = 149
        Me.OG1_3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(452, 427)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(22, 13)
        Me.Label260.TabIndex = 146
        Me.Label260.Text = "2er"
        '
        'OG1_2er
        '
        Me.OG1_2er.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_2er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_2er.Location = New System.Drawing.Point(455, 443)
        Me.OG1_2er.Name = "OG1_2er"
        Me.OG1_2er.Size = New System.Drawing.Size(27, 20)
        Me.OG1_2er.TabIndex = 147
        Me.OG1_2er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Location = New System.Drawing.Point(452, 414)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(45, 13)
        Me.Label261.TabIndex = 433
        Me.Label261.Text = "Verteiler"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(636, 235)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(95, 13)
        Me.Label262.TabIndex = 128
        Me.Label262.Text = "Randdämmstreifen"
        '
        'OG1_RANDDÄMMSTREIFEN
        '
        Me.OG1_RANDDÄMMSTREIFEN.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_RANDDÄMMSTREIFEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_RANDDÄMMSTREIFEN.Location = New System.Drawing.Point(754, 235)
        Me.OG1_RANDDÄMMSTREIFEN.Name = "OG1_RANDDÄMMSTREIFEN"
        Me.OG1_RANDDÄMMSTREIFEN.ReadOnly = True
        Me.OG1_RANDDÄMMSTREIFEN.Size = New System.Drawing.Size(43, 13)
        Me.OG1_RANDDÄMMSTREIFEN.TabIndex = 129
        Me.OG1_RANDDÄMMSTREIFEN.TabStop = False
        Me.OG1_RANDDÄMMSTREIFEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(466, 235)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(81, 13)
        Me.Label263.TabIndex = 125
        Me.Label263.Text = "Führungsbögen"
        '
        'OG1_FÜHRUNGSBÖGEN
        '
        Me.OG1_FÜHRUNGSBÖGEN.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_FÜHRUNGSBÖGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_FÜHRUNGSBÖGEN.Location = New System.Drawing.Point(555, 235)
        Me.OG1_FÜHRUNGSBÖGEN.Name = "OG1_FÜHRUNGSBÖGEN"
        Me.OG1_FÜHRUNGSBÖGEN.ReadOnly = True
        Me.OG1_FÜHRUNGSBÖGEN.Size = New System.Drawing.Size(43, 13)
        Me.OG1_FÜHRUNGSBÖGEN.TabIndex = 126
        Me.OG1_FÜHRUNGSBÖGEN.TabStop = False
        Me.OG1_FÜHRUNGSBÖGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Location = New System.Drawing.Point(636, 261)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(58, 13)
        Me.Label264.TabIndex = 134
        Me.Label264.Text = "Schutzrohr"
        '
        'OG1_SCHUTZROHR
        '
        Me.OG1_SCHUTZROHR.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_SCHUTZROHR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_SCHUTZROHR.Location = New System.Drawing.Point(754, 260)
        Me.OG1_SCHUTZROHR.Name = "OG1_SCHUTZROHR"
        Me.OG1_SCHUTZROHR.ReadOnly = True
        Me.OG1_SCHUTZROHR.Size = New System.Drawing.Size(43, 13)
        Me.OG1_SCHUTZROHR.TabIndex = 135
        Me.OG1_SCHUTZROHR.TabStop = False
        Me.OG1_SCHUTZROHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Location = New System.Drawing.Point(466, 208)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(90, 13)
        Me.Label265.TabIndex = 122
        Me.Label265.Text = "Fugenschutzprofil"
        '
        'OG1_FUGENSCHUTZPROFIL
        '
        Me.OG1_FUGENSCHUTZPROFIL.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_FUGENSCHUTZPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_FUGENSCHUTZPROFIL.Location = New System.Drawing.Point(754, 208)
        Me.OG1_FUGENSCHUTZPROFIL.Name = "OG1_FUGENSCHUTZPROFIL"
        Me.OG1_FUGENSCHUTZPROFIL.ReadOnly = True
        Me.OG1_FUGENSCHUTZPROFIL.Size = New System.Drawing.Size(43, 13)
        Me.OG1_FUGENSCHUTZPROFIL.TabIndex = 123
        Me.OG1_FUGENSCHUTZPROFIL.TabStop = False
        Me.OG1_FUGENSCHUTZPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(466, 89)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(114, 13)
        Me.Label266.TabIndex = 427
        Me.Label266.Text = "Materialaufstellung"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(466, 28)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(47, 13)
        Me.Label267.TabIndex = 425
        Me.Label267.Text = "Summe"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(466, 132)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(55, 13)
        Me.Label268.TabIndex = 107
        Me.Label268.Text = "Dämmung"
        '
        'OG1_DÄMMUNG
        '
        Me.OG1_DÄMMUNG.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_DÄMMUNG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_DÄMMUNG.Location = New System.Drawing.Point(555, 132)
        Me.OG1_DÄMMUNG.Name = "OG1_DÄMMUNG"
        Me.OG1_DÄMMUNG.ReadOnly = True
        Me.OG1_DÄMMUNG.Size = New System.Drawing.Size(43, 13)
        Me.OG1_DÄMMUNG.TabIndex = 108
        Me.OG1_DÄMMUNG.TabStop = False
        Me.OG1_DÄMMUNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(466, 109)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(46, 13)
        Me.Label269.TabIndex = 101
        Me.Label269.Text = "Heizrohr"
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(636, 50)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(56, 13)
        Me.Label270.TabIndex = 99
        Me.Label270.Text = "Heizkreise"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(466, 50)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(71, 13)
        Me.Label271.TabIndex = 97
        Me.Label271.Text = "Quadratmeter"
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(320, 37)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(22, 13)
        Me.Label272.TabIndex = 372
        Me.Label272.Text = "HK"
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(288, 37)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(21, 13)
        Me.Label273.TabIndex = 371
        Me.Label273.Text = "qm"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Location = New System.Drawing.Point(210, 37)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(75, 13)
        Me.Label274.TabIndex = 406
        Me.Label274.Text = "Länge x Breite"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(7, 37)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(61, 13)
        Me.Label275.TabIndex = 405
        Me.Label275.Text = "Raumname"
        '
        'OG1_HR
        '
        Me.OG1_HR.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_HR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_HR.Location = New System.Drawing.Point(555, 109)
        Me.OG1_HR.Name = "OG1_HR"
        Me.OG1_HR.ReadOnly = True
        Me.OG1_HR.Size = New System.Drawing.Size(43, 13)
        Me.OG1_HR.TabIndex = 102
        Me.OG1_HR.TabStop = False
        Me.OG1_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_HK
        '
        Me.OG1_HK.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_HK.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_HK.Location = New System.Drawing.Point(754, 49)
        Me.OG1_HK.Name = "OG1_HK"
        Me.OG1_HK.ReadOnly = True
        Me.OG1_HK.Size = New System.Drawing.Size(43, 13)
        Me.OG1_HK.TabIndex = 100
        Me.OG1_HK.TabStop = False
        Me.OG1_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_QM
        '
        Me.OG1_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_QM.Location = New System.Drawing.Point(555, 50)
        Me.OG1_QM.Name = "OG1_QM"
        Me.OG1_QM.ReadOnly = True
        Me.OG1_QM.Size = New System.Drawing.Size(43, 13)
        Me.OG1_QM.TabIndex = 98
        Me.OG1_QM.TabStop = False
        Me.OG1_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OG1_R7_HK
        '
        Me.OG1_R7_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R7_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R7_HK.Location = New System.Drawing.Point(322, 236)
        Me.OG1_R7_HK.Name = "OG1_R7_HK"
        Me.OG1_R7_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG1_R7_HK.TabIndex = 53
    End Sub

End Class
