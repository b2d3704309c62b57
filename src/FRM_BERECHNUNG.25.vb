Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

#Region "Designer"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_BERECHNUNG))
        '
        'DG_4er
        '
        Me.DG_4er.Name = "DG_4er"
        Me.DG_4er.Size = New System.Drawing.Size(27, 20)
        Me.DG_4er.TabIndex = 151
        Me.DG_4er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.Location = New System.Drawing.Point(485, 427)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(22, 13)
        Me.Label379.TabIndex = 148
        Me.Label379.Text = "3er"
        '
        'DG_3er
        '
        Me.DG_3er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_3er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_3er.Location = New System.Drawing.Point(488, 443)
        Me.DG_3er.Name = "DG_3er"
        Me.DG_3er.Size = New System.Drawing.Size(27, 20)
        Me.DG_3er.TabIndex = 149
        Me.DG_3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.Location = New System.Drawing.Point(452, 427)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(22, 13)
        Me.Label380.TabIndex = 146
        Me.Label380.Text = "2er"
        '
        'DG_2er
        '
        Me.DG_2er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_2er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_2er.Location = New System.Drawing.Point(455, 443)
        Me.DG_2er.Name = "DG_2er"
        Me.DG_2er.Size = New System.Drawing.Size(27, 20)
        Me.DG_2er.TabIndex = 147
        Me.DG_2er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Location = New System.Drawing.Point(452, 414)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(45, 13)
        Me.Label381.TabIndex = 433
        Me.Label381.Text = "Verteiler"
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Location = New System.Drawing.Point(636, 235)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(95, 13)
        Me.Label382.TabIndex = 128
        Me.Label382.Text = "Randdämmstreifen"
        '
        'DG_RANDDÄMMSTREIFEN
        '
        Me.DG_RANDDÄMMSTREIFEN.BackColor = System.Drawing.SystemColors.Control
        Me.DG_RANDDÄMMSTREIFEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_RANDDÄMMSTREIFEN.Location = New System.Drawing.Point(754, 235)
        Me.DG_RANDDÄMMSTREIFEN.Name = "DG_RANDDÄMMSTREIFEN"
        Me.DG_RANDDÄMMSTREIFEN.ReadOnly = True
        Me.DG_RANDDÄMMSTREIFEN.Size = New System.Drawing.Size(43, 13)
        Me.DG_RANDDÄMMSTREIFEN.TabIndex = 129
        Me.DG_RANDDÄMMSTREIFEN.TabStop = False
        Me.DG_RANDDÄMMSTREIFEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Location = New System.Drawing.Point(466, 235)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(81, 13)
        Me.Label383.TabIndex = 125
        Me.Label383.Text = "Führungsbögen"
        '
        'DG_FÜHRUNGSBÖGEN
        '
        Me.DG_FÜHRUNGSBÖGEN.BackColor = System.Drawing.SystemColors.Control
        Me.DG_FÜHRUNGSBÖGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_FÜHRUNGSBÖGEN.Location = New System.Drawing.Point(555, 235)
        Me.DG_FÜHRUNGSBÖGEN.Name = "DG_FÜHRUNGSBÖGEN"
        Me.DG_FÜHRUNGSBÖGEN.ReadOnly = True
        Me.DG_FÜHRUNGSBÖGEN.Size = New System.Drawing.Size(43, 13)
        Me.DG_FÜHRUNGSBÖGEN.TabIndex = 126
        Me.DG_FÜHRUNGSBÖGEN.TabStop = False
        Me.DG_FÜHRUNGSBÖGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Location = New System.Drawing.Point(636, 261)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(58, 13)
        Me.Label384.TabIndex = 134
        Me.Label384.Text = "Schutzrohr"
        '
        'DG_SCHUTZROHR
        '
        Me.DG_SCHUTZROHR.BackColor = System.Drawing.SystemColors.Control
        Me.DG_SCHUTZROHR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_SCHUTZROHR.Location = New System.Drawing.Point(754, 260)
        Me.DG_SCHUTZROHR.Name = "DG_SCHUTZROHR"
        Me.DG_SCHUTZROHR.ReadOnly = True
        Me.DG_SCHUTZROHR.Size = New System.Drawing.Size(43, 13)
        Me.DG_SCHUTZROHR.TabIndex = 135
        Me.DG_SCHUTZROHR.TabStop = False
        Me.DG_SCHUTZROHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Location = New System.Drawing.Point(466, 208)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(90, 13)
        Me.Label385.TabIndex = 122
        Me.Label385.Text = "Fugenschutzprofil"
        '
        'DG_FUGENSCHUTZPROFIL
        '
        Me.DG_FUGENSCHUTZPROFIL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_FUGENSCHUTZPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_FUGENSCHUTZPROFIL.Location = New System.Drawing.Point(754, 208)
        Me.DG_FUGENSCHUTZPROFIL.Name = "DG_FUGENSCHUTZPROFIL"
        Me.DG_FUGENSCHUTZPROFIL.ReadOnly = True
        Me.DG_FUGENSCHUTZPROFIL.Size = New System.Drawing.Size(43, 13)
        Me.DG_FUGENSCHUTZPROFIL.TabIndex = 123
        Me.DG_FUGENSCHUTZPROFIL.TabStop = False
        Me.DG_FUGENSCHUTZPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(466, 89)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(114, 13)
        Me.Label386.TabIndex = 427
        Me.Label386.Text = "Materialaufstellung"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(466, 28)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(47, 13)
        Me.Label387.TabIndex = 425
        Me.Label387.Text = "Summe"
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Location = New System.Drawing.Point(466, 132)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(55, 13)
        Me.Label388.TabIndex = 107
        Me.Label388.Text = "Dämmung"
        '
        'DG_DÄMMUNG
        '
        Me.DG_DÄMMUNG.BackColor = System.Drawing.SystemColors.Control
        Me.DG_DÄMMUNG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_DÄMMUNG.Location = New System.Drawing.Point(555, 132)
        Me.DG_DÄMMUNG.Name = "DG_DÄMMUNG"
        Me.DG_DÄMMUNG.ReadOnly = True
        Me.DG_DÄMMUNG.Size = New System.Drawing.Size(43, 13)
        Me.DG_DÄMMUNG.TabIndex = 108
        Me.DG_DÄMMUNG.TabStop = False
        Me.DG_DÄMMUNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Location = New System.Drawing.Point(466, 109)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(46, 13)
        Me.Label389.TabIndex = 101
        Me.Label389.Text = "Heizrohr"
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Location = New System.Drawing.Point(636, 50)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(56, 13)
        Me.Label390.TabIndex = 99
        Me.Label390.Text = "Heizkreise"
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Location = New System.Drawing.Point(466, 50)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(71, 13)
        Me.Label391.TabIndex = 97
        Me.Label391.Text = "Quadratmeter"
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Location = New System.Drawing.Point(320, 37)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(22, 13)
        Me.Label392.TabIndex = 372
        Me.Label392.Text = "HK"
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Location = New System.Drawing.Point(288, 37)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(21, 13)
        Me.Label393.TabIndex = 371
        Me.Label393.Text = "qm"
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Location = New System.Drawing.Point(210, 37)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(75, 13)
        Me.Label394.TabIndex = 406
        Me.Label394.Text = "Länge x Breite"
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Location = New System.Drawing.Point(7, 37)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(61, 13)
        Me.Label395.TabIndex = 405
        Me.Label395.Text = "Raumname"
        '
        'DG_HR
        '
        Me.DG_HR.BackColor = System.Drawing.SystemColors.Control
        Me.DG_HR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_HR.Location = New System.Drawing.Point(555, 109)
        Me.DG_HR.Name = "DG_HR"
        Me.DG_HR.ReadOnly = True
        Me.DG_HR.Size = New System.Drawing.Size(43, 13)
        Me.DG_HR.TabIndex = 102
        Me.DG_HR.TabStop = False
        Me.DG_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_HK
        '
        Me.DG_HK.BackColor = System.Drawing.SystemColors.Control
        Me.DG_HK.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_HK.Location = New System.Drawing.Point(754, 49)
        Me.DG_HK.Name = "DG_HK"
        Me.DG_HK.ReadOnly = True
        Me.DG_HK.Size = New System.Drawing.Size(43, 13)
        Me.DG_HK.TabIndex = 100
        Me.DG_HK.TabStop = False
        Me.DG_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_QM
        '
        Me.DG_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_QM.Location = New System.Drawing.Point(555, 50)
        Me.DG_QM.Name = "DG_QM"
        Me.DG_QM.ReadOnly = True
        Me.DG_QM.Size = New System.Drawing.Size(43, 13)
        Me.DG_QM.TabIndex = 98
        Me.DG_QM.TabStop = False
        Me.DG_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R7_HK
        '
        Me.DG_R7_HK.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R7_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R7_HK.Location = New System.Drawing.Point(322, 236)
        Me.DG_R7_HK.Name = "DG_R7_HK"
        Me.DG_R7_HK.Size = New System.Drawing.Size(23, 20)
        Me.DG_R7_HK.TabIndex = 53
        Me.DG_R7_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R8_HK
        '
        Me.DG_R8_HK.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R8_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R8_HK.Location = New System.Drawing.Point(322, 266)
        Me.DG_R8_HK.Name = "DG_R8_HK"
        Me.DG_R8_HK.Size = New System.Drawing.Size(23, 20)
        Me.DG_R8_HK.TabIndex = 61
        Me.DG_R8_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R6_HK
        '
        Me.DG_R6_HK.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R6_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R6_HK.Location = New System.Drawing.Point(322, 206)
        Me.DG_R6_HK.Name = "DG_R6_HK"
        Me.DG_R6_HK.Size = New System.Drawing.Size(23, 20)
        Me.DG_R6_HK.TabIndex = 45
        Me.DG_R6_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R5_HK
        '
        Me.DG_R5_HK.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R5_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R5_HK.Location = New System.Drawing.Point(322, 176)
        Me.DG_R5_HK.Name = "DG_R5_HK"
        Me.DG_R5_HK.Size = New System.Drawing.Size(23, 20)
        Me.DG_R5_HK.TabIndex = 37
        Me.DG_R5_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R7_QM
        '
        Me.DG_R7_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R7_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R7_QM.Location = New System.Drawing.Point(282, 236)
        Me.DG_R7_QM.Name = "DG_R7_QM"
        Me.DG_R7_QM.ReadOnly = True
        Me.DG_R7_QM.Size = New System.Drawing.Size(34, 13)
        Me.DG_R7_QM.TabIndex = 52
        Me.DG_R7_QM.TabStop = False
        Me.DG_R7_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R8_QM
        '
        Me.DG_R8_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R8_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R8_QM.Location = New System.Drawing.Point(282, 266)
        Me.DG_R8_QM.Name = "DG_R8_QM"
        Me.DG_R8_QM.ReadOnly = True
        Me.DG_R8_QM.Size = New System.Drawing.Size(34, 13)
        Me.DG_R8_QM.TabIndex = 60
        Me.DG_R8_QM.TabStop = False
        Me.DG_R8_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R6_QM
        '
        Me.DG_R6_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R6_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R6_QM.Location = New System.Drawing.Point(282, 206)
        Me.DG_R6_QM.Name = "DG_R6_QM"
        Me.DG_R6_QM.ReadOnly = True
        Me.DG_R6_QM.Size = New System.Drawing.Size(34, 13)
        Me.DG_R6_QM.TabIndex = 44
        Me.DG_R6_QM.TabStop = False
        Me.DG_R6_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R5_QM
        '
        Me.DG_R5_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R5_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R5_QM.Location = New System.Drawing.Point(282, 176)
        Me.DG_R5_QM.Name = "DG_R5_QM"
        Me.DG_R5_QM.ReadOnly = True
        Me.DG_R5_QM.Size = New System.Drawing.Size(34, 13)
        Me.DG_R5_QM.TabIndex = 36
        Me.DG_R5_QM.TabStop = False
        Me.DG_R5_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R7_B
        '
        Me.DG_R7_B.Location = New System.Drawing.Point(245, 236)
        Me.DG_R7_B.Name = "DG_R7_B"
        Me.DG_R7_B.Size = New System.Drawing.Size(31, 20)
        Me.DG_R7_B.TabIndex = 51
        Me.DG_R7_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R8_B
        '
        Me.DG_R8_B.Location = New System.Drawing.Point(245, 266)
        Me.DG_R8_B.Name = "DG_R8_B"
        Me.DG_R8_B.Size = New System.Drawing.Size(31, 20)
        Me.DG_R8_B.TabIndex = 59
        Me.DG_R8_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R6_B
        '
        Me.DG_R6_B.Location = New System.Drawing.Point(245, 206)
        Me.DG_R6_B.Name = "DG_R6_B"
        Me.DG_R6_B.Size = New System.Drawing.Size(31, 20)
        Me.DG_R6_B.TabIndex = 43
        Me.DG_R6_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R5_B
        '
        Me.DG_R5_B.Location = New System.Drawing.Point(245, 176)
        Me.DG_R5_B.Name = "DG_R5_B"
        Me.DG_R5_B.Size = New System.Drawing.Size(31, 20)
        Me.DG_R5_B.TabIndex = 35
        Me.DG_R5_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R7_L
        '
        Me.DG_R7_L.Location = New System.Drawing.Point(213, 236)
        Me.DG_R7_L.Name = "DG_R7_L"
        Me.DG_R7_L.Size = New System.Drawing.Size(31, 20)
        Me.DG_R7_L.TabIndex = 50
        Me.DG_R7_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R8_L
        '
        Me.DG_R8_L.Location = New System.Drawing.Point(213, 266)
        Me.DG_R8_L.Name = "DG_R8_L"
        Me.DG_R8_L.Size = New System.Drawing.Size(31, 20)
        Me.DG_R8_L.TabIndex = 58
        Me.DG_R8_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R6_L
        '
        Me.DG_R6_L.Location = New System.Drawing.Point(213, 206)
        Me.DG_R6_L.Name = "DG_R6_L"
        Me.DG_R6_L.Size = New System.Drawing.Size(31, 20)
        Me.DG_R6_L.TabIndex = 42
        Me.DG_R6_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R5_L
        '
        Me.DG_R5_L.Location = New System.Drawing.Point(213, 176)
        Me.DG_R5_L.Name = "DG_R5_L"
        Me.DG_R5_L.Size = New System.Drawing.Size(31, 20)
        Me.DG_R5_L.TabIndex = 34
        Me.DG_R5_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R7
        '
        Me.DG_R7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DG_R7.Location = New System.Drawing.Point(7, 236)
        Me.DG_R7.MaxLength = 13
        Me.DG_R7.Name = "DG_R7"
        Me.DG_R7.Size = New System.Drawing.Size(130, 20)
        Me.DG_R7.TabIndex = 48
        '
        'DG_R8
        '
        Me.DG_R8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DG_R8.Location = New System.Drawing.Point(7, 266)
        Me.DG_R8.MaxLength = 13
        Me.DG_R8.Name = "DG_R8"
        Me.DG_R8.Size = New System.Drawing.Size(130, 20)
        Me.DG_R8.TabIndex = 56
        '
        'DG_R6
        '
        Me.DG_R6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DG_R6.Location = New System.Drawing.Point(7, 206)
        Me.DG_R6.MaxLength = 13
        Me.DG_R6.Name = "DG_R6"
        Me.DG_R6.Size = New System.Drawing.Size(130, 20)
        Me.DG_R6.TabIndex = 40
        '
        'DG_R5
        '
        Me.DG_R5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DG_R5.Location = New System.Drawing.Point(7, 176)
        Me.DG_R5.MaxLength = 13
        Me.DG_R5.Name = "DG_R5"
        Me.DG_R5.Size = New System.Drawing.Size(130, 20)
        Me.DG_R5.TabIndex = 32
        '
        'DG_R3_HK
        '
        Me.DG_R3_HK.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R3_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R3_HK.Location = New System.Drawing.Point(322, 116)
        Me.DG_R3_HK.Name = "DG_R3_HK"
        Me.DG_R3_HK.Size = New System.Drawing.Size(23, 20)
        Me.DG_R3_HK.TabIndex = 21
        Me.DG_R3_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R4_HK
        '
        Me.DG_R4_HK.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R4_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R4_HK.Location = New System.Drawing.Point(322, 146)
        Me.DG_R4_HK.Name = "DG_R4_HK"
        Me.DG_R4_HK.Size = New System.Drawing.Size(23, 20)
        Me.DG_R4_HK.TabIndex = 29
        Me.DG_R4_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R2_HK
        '
        Me.DG_R2_HK.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R2_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R2_HK.Location = New System.Drawing.Point(322, 86)
        Me.DG_R2_HK.Name = "DG_R2_HK"
        Me.DG_R2_HK.Size = New System.Drawing.Size(23, 20)
        Me.DG_R2_HK.TabIndex = 13
        Me.DG_R2_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R1_HK
        '
        Me.DG_R1_HK.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R1_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R1_HK.Location = New System.Drawing.Point(322, 56)
        Me.DG_R1_HK.Name = "DG_R1_HK"
        Me.DG_R1_HK.Size = New System.Drawing.Size(23, 20)
        Me.DG_R1_HK.TabIndex = 5
        Me.DG_R1_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R3_QM
        '
        Me.DG_R3_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R3_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R3_QM.Location = New System.Drawing.Point(282, 116)
        Me.DG_R3_QM.Name = "DG_R3_QM"
        Me.DG_R3_QM.ReadOnly = True
        Me.DG_R3_QM.Size = New System.Drawing.Size(34, 13)
        Me.DG_R3_QM.TabIndex = 20
        Me.DG_R3_QM.TabStop = False
        Me.DG_R3_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R4_QM
        '
        Me.DG_R4_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R4_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R4_QM.Location = New System.Drawing.Point(282, 146)
        Me.DG_R4_QM.Name = "DG_R4_QM"
        Me.DG_R4_QM.ReadOnly = True
        Me.DG_R4_QM.Size = New System.Drawing.Size(34, 13)
        Me.DG_R4_QM.TabIndex = 28
        Me.DG_R4_QM.TabStop = False
        Me.DG_R4_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R2_QM
        '
        Me.DG_R2_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R2_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R2_QM.Location = New System.Drawing.Point(282, 86)
        Me.DG_R2_QM.Name = "DG_R2_QM"
        Me.DG_R2_QM.ReadOnly = True
        Me.DG_R2_QM.Size = New System.Drawing.Size(34, 13)
        Me.DG_R2_QM.TabIndex = 12
        Me.DG_R2_QM.TabStop = False
        Me.DG_R2_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R1_QM
        '
        Me.DG_R1_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R1_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R1_QM.Location = New System.Drawing.Point(282, 56)
        Me.DG_R1_QM.Name = "DG_R1_QM"
        Me.DG_R1_QM.ReadOnly = True
        Me.DG_R1_QM.Size = New System.Drawing.Size(34, 13)
        Me.DG_R1_QM.TabIndex = 4
        Me.DG_R1_QM.TabStop = False
        Me.DG_R1_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R3_B
        '
        Me.DG_R3_B.Location = New System.Drawing.Point(245, 116)
        Me.DG_R3_B.Name = "DG_R3_B"
        Me.DG_R3_B.Size = New System.Drawing.Size(31, 20)
        Me.DG_R3_B.TabIndex = 19
        Me.DG_R3_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R4_B
        '
        Me.DG_R4_B.Location = New System.Drawing.Point(245, 146)
        Me.DG_R4_B.Name = "DG_R4_B"
        Me.DG_R4_B.Size = New System.Drawing.Size(31, 20)
        Me.DG_R4_B.TabIndex = 27
        Me.DG_R4_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R2_B
        '
        Me.DG_R2_B.Location = New System.Drawing.Point(245, 86)
        Me.DG_R2_B.Name = "DG_R2_B"
        Me.DG_R2_B.Size = New System.Drawing.Size(31, 20)
        Me.DG_R2_B.TabIndex = 11
        Me.DG_R2_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R1_B
        '
        Me.DG_R1_B.Location = New System.Drawing.Point(245, 56)
        Me.DG_R1_B.Name = "DG_R1_B"
        Me.DG_R1_B.Size = New System.Drawing.Size(31, 20)
        Me.DG_R1_B.TabIndex = 3
        Me.DG_R1_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R3_L
        '
        Me.DG_R3_L.Location = New System.Drawing.Point(213, 116)
        Me.DG_R3_L.Name = "DG_R3_L"
        Me.DG_R3_L.Size = New System.Drawing.Size(31, 20)
        Me.DG_R3_L.TabIndex = 18
        Me.DG_R3_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R4_L
        '
        Me.DG_R4_L.Location = New System.Drawing.Point(213, 146)
        Me.DG_R4_L.Name = "DG_R4_L"
        Me.DG_R4_L.Size = New System.Drawing.Size(31, 20)
        Me.DG_R4_L.TabIndex = 26
        Me.DG_R4_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R2_L
        '
        Me.DG_R2_L.Location = New System.Drawing.Point(213, 86)
        Me.DG_R2_L.Name = "DG_R2_L"
        Me.DG_R2_L.Size = New System.Drawing.Size(31, 20)
        Me.DG_R2_L.TabIndex = 10
        Me.DG_R2_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R1_L
        '
        Me.DG_R1_L.Location = New System.Drawing.Point(213, 56)
        Me.DG_R1_L.Name = "DG_R1_L"
        Me.DG_R1_L.Size = New System.Drawing.Size(31, 20)
        Me.DG_R1_L.TabIndex = 2
        Me.DG_R1_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R3
        '
        Me.DG_R3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DG_R3.Location = New System.Drawing.Point(7, 116)
        Me.DG_R3.MaxLength = 13
        Me.DG_R3.Name = "DG_R3"
        Me.DG_R3.Size = New System.Drawing.Size(130, 20)
        Me.DG_R3.TabIndex = 16
        '
        'DG_R4
        '
        Me.DG_R4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DG_R4.Location = New System.Drawing.Point(7, 146)
        Me.DG_R4.MaxLength = 13
        Me.DG_R4.Name = "DG_R4"
        Me.DG_R4.Size = New System.Drawing.Size(130, 20)
        Me.DG_R4.TabIndex = 24
        '
        'DG_R2
        '
        Me.DG_R2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DG_R2.Location = New System.Drawing.Point(7, 86)
        Me.DG_R2.MaxLength = 13
        Me.DG_R2.Name = "DG_R2"
        Me.DG_R2.Size = New System.Drawing.Size(130, 20)
        Me.DG_R2.TabIndex = 8
        '
        'DG_R1
        '
        Me.DG_R1.AutoCompleteCustomSource.AddRange(New String() {"Bad", "WC", "Wohnzimmer", "Kind 1", "Kind 2", "Kind 3", "Kind 4", "Kinderzimmer", "Flur", "Küche", "Hauswirtschaftsraum", "Esszimmer", "Büro", "Schlafzimmer", "Ankleide"})
        Me.DG_R1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DG_R1.Location = New System.Drawing.Point(7, 56)
        Me.DG_R1.MaxLength = 13
        Me.DG_R1.Name = "DG_R1"
        Me.DG_R1.Size = New System.Drawing.Size(130, 20)
        Me.DG_R1.TabIndex = 0
        '
        'TAB_INFO
        '
        Me.TAB_INFO.Controls.Add(Me.BTN_BEARBEITER)
        Me.TAB_INFO.Controls.Add(Me.BTN_UPDATE)
        Me.TAB_INFO.Controls.Add(Me.BTN_SETTINGS)
        Me.TAB_INFO.Controls.Add(Me.LinkLabel4)
        Me.TAB_INFO.Controls.Add(Me.Label127)
        Me.TAB_INFO.Controls.Add(Me.LinkLabel3)
        Me.TAB_INFO.Controls.Add(Me.LinkLabel2)
        Me.TAB_INFO.Controls.Add(Me.Label126)
        Me.TAB_INFO.Controls.Add(Me.LinkLabel1)
        Me.TAB_INFO.Controls.Add(Me.Label128)
        Me.TAB_INFO.Controls.Add(Me.Label123)
        Me.TAB_INFO.Controls.Add(Me.Label124)
        Me.TAB_INFO.Controls.Add(Me.Label125)
        Me.TAB_INFO.Controls.Add(Me.Label122)
        Me.TAB_INFO.Controls.Add(Me.Label121)
        Me.TAB_INFO.Controls.Add(Me.Label120)
        Me.TAB_INFO.Controls.Add(Me.Label119)
        Me.TAB_INFO.Controls.Add(Me.Label118)
        Me.TAB_INFO.Controls.Add(Me.Label117)
        Me.TAB_INFO.Controls.Add(Me.Label116)
        Me.TAB_INFO.Controls.Add(Me.Label115)
        Me.TAB_INFO.Controls.Add(Me.RichTextBox2)
        Me.TAB_INFO.Controls.Add(Me.Label114)
        Me.TAB_INFO.Controls.Add(Me.RichTextBox1)
        Me.TAB_INFO.Controls.Add(Me.Label113)
        Me.TAB_INFO.Location = New System.Drawing.Point(4, 22)
        Me.TAB_INFO.Name = "TAB_INFO"
        Me.TAB_INFO.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_INFO.Size = New System.Drawing.Size(828, 533)
        Me.TAB_INFO.TabIndex = 5
        Me.TAB_INFO.Text = "Info"
        Me.TAB_INFO.UseVisualStyleBackColor = True
        '
        'BTN_BEARBEITER
        '
        Me.BTN_BEARBEITER.Location = New System.Drawing.Point(727, 86)
        Me.BTN_BEARBEITER.Name = "BTN_BEARBEITER"
        Me.BTN_BEARBEITER.Size = New System.Drawing.Size(82, 30)
        Me.BTN_BEARBEITER.TabIndex = 24
        Me.BTN_BEARBEITER.Text = "Bearbeiter"
        Me.BTN_BEARBEITER.UseVisualStyleBackColor = True
        '
        'BTN_UPDATE
        '
        Me.BTN_UPDATE.Location = New System.Drawing.Point(727, 50)
        Me.BTN_UPDATE.Name = "BTN_UPDATE"
        Me.BTN_UPDATE.Size = New System.Drawing.Size(82, 30)
        Me.BTN_UPDATE.TabIndex = 23
        Me.BTN_UPDATE.Text = "Update"
        Me.BTN_UPDATE.UseVisualStyleBackColor = True
        '
        'BTN_SETTINGS
        '
        Me.BTN_SETTINGS.Location = New System.Drawing.Point(727, 14)
        Me.BTN_SETTINGS.Name = "BTN_SETTINGS"
        Me.BTN_SETTINGS.Size = New System.Drawing.Size(82, 30)
        Me.BTN_SETTINGS.TabIndex = 22
        Me.BTN_SETTINGS.Text = "Settings"
        Me.BTN_SETTINGS.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.LinkVisited = True
        Me.LinkLabel4.Location = New System.Drawing.Point(345, 109)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(143, 13)
        Me.LinkLabel4.TabIndex = 21
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "vertrieb@heizhandel.example"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(284, 107)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(43, 16)
        Me.Label127.TabIndex = 20
        Me.Label127.Text = "eMail:"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(345, 89)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(153, 13)
        Me.LinkLabel3.TabIndex = 19
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "http://www.heizhandel.example"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(345, 76)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(208, 13)
        Me.LinkLabel2.TabIndex = 18
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.waermemarke.example"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(284, 74)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(55, 16)
        Me.Label126.TabIndex = 17
        Me.Label126.Text = "Internet:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(284, 248)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(130, 13)
        Me.LinkLabel1.TabIndex = 16
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "helpdesk@softwaredienst.example"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(19, 246)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(191, 16)
        Me.Label128.TabIndex = 15
        Me.Label128.Text = "technische Fragen zur Software"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(508, 220)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(177, 16)
        Me.Label123.TabIndex = 14
        Me.Label123.Text = "Fax: +49 (0) 1234 / 567 - 891"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(508, 193)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(177, 16)
        Me.Label124.TabIndex = 13
        Me.Label124.Text = "Fax: +49 (0) 1234 / 567 - 892"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(508, 177)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(177, 16)
        Me.Label125.TabIndex = 12
        Me.Label125.Text = "Fax: +49 (0) 1234 / 567 - 893"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(19, 58)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(62, 16)
        Me.Label122.TabIndex = 11
        Me.Label122.Text = "Anbieter"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(284, 220)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(153, 16)
        Me.Label121.TabIndex = 10
        Me.Label121.Text = "Tel: +49 (0) 1234 / 567 -0"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(284, 193)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(167, 16)
        Me.Label120.TabIndex = 9
        Me.Label120.Text = "Tel: +49 (0) 1234 / 567 -802"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(284, 177)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(167, 16)
        Me.Label119.TabIndex = 8
        Me.Label119.Text = "Tel: +49 (0) 1234 / 567 -803"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(19, 220)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(94, 16)
        Me.Label118.TabIndex = 7
        Me.Label118.Text = "Telefonzentrale"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(19, 193)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(203, 16)
        Me.Label117.TabIndex = 6
        Me.Label117.Text = "Anfragen zu bestehendem Auftrag"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(19, 177)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(245, 16)
        Me.Label116.TabIndex = 5
        Me.Label116.Text = "technische Produktfragen (Servicecenter)"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(19, 161)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(92, 16)
        Me.Label115.TabIndex = 4
        Me.Label115.Text = "Kontaktdaten"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(22, 74)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(226, 63)
        Me.RichTextBox2.TabIndex = 3
        Me.RichTextBox2.TabStop = False
        Me.RichTextBox2.Text = "Beispiel Heiztechnik GmbH" & Global.Microsoft.VisualBasic.ChrW(10) & "Musterweg 1" & Global.Microsoft.VisualBasic.ChrW(10) & "12345 Musterstadt"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(19, 292)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(229, 16)
        Me.Label114.TabIndex = 2
        Me.Label114.Text = "Nutzungsbedingungen / Disclaimer"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(22, 311)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(787, 160)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(18, 25)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(303, 19)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "Fußbodenheizung - Schnellkalkulation"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.AccessibleRole = System.Windows.Forms.AccessibleRole.StatusBar
        Me.ProgressBar1.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ProgressBar1.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.ProgressBar1.Location = New System.Drawing.Point(481, 16)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(250, 21)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 23
        Me.ProgressBar1.Visible = False
        '
        'L_INPUT_SYSTEM
        '
        Me.L_INPUT_SYSTEM.AutoSize = True
        Me.L_INPUT_SYSTEM.Location = New System.Drawing.Point(126, 20)
        Me.L_INPUT_SYSTEM.Name = "L_INPUT_SYSTEM"
        Me.L_INPUT_SYSTEM.Size = New System.Drawing.Size(63, 13)
        Me.L_INPUT_SYSTEM.TabIndex = 62
        Me.L_INPUT_SYSTEM.Text = "Systemwahl"
        '
        'INPUT_SYSTEM
        '
        Me.INPUT_SYSTEM.AllowDrop = True
        Me.INPUT_SYSTEM.AutoCompleteCustomSource.AddRange(New String() {"Tacker", "Noppe"})
        Me.INPUT_SYSTEM.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.INPUT_SYSTEM.FormattingEnabled = True
        Me.INPUT_SYSTEM.Location = New System.Drawing.Point(248, 16)
        Me.INPUT_SYSTEM.Name = "INPUT_SYSTEM"
        Me.INPUT_SYSTEM.Size = New System.Drawing.Size(218, 21)
        Me.INPUT_SYSTEM.Sorted = True
        Me.INPUT_SYSTEM.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(628, 158)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(58, 13)
        Me.Label34.TabIndex = 126
        Me.Label34.Text = "Klebeband"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(628, 132)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(111, 13)
        Me.Label35.TabIndex = 124
        Me.Label35.Text = "Fugenschutzschlauch"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(465, 158)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(73, 13)
        Me.Label36.TabIndex = 122
        Me.Label36.Text = "Tackernadeln"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(465, 240)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 13)
        Me.Label37.TabIndex = 120
        Me.Label37.Text = "Estrichemulsion"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(625, 214)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(95, 13)
        Me.Label38.TabIndex = 77
        Me.Label38.Text = "Randdämmstreifen"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(465, 214)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(81, 13)
        Me.Label39.TabIndex = 75
        Me.Label39.Text = "Führungsbögen"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(625, 240)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(58, 13)
        Me.Label40.TabIndex = 73
        Me.Label40.Text = "Schutzrohr"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(465, 187)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(60, 13)
        Me.Label41.TabIndex = 71
        Me.Label41.Text = "PE-Streifen"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(625, 187)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(90, 13)
        Me.Label42.TabIndex = 69
        Me.Label42.Text = "Fugenschutzprofil"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(465, 109)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(46, 13)
        Me.Label43.TabIndex = 63
        Me.Label43.Text = "Heizrohr"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(465, 132)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(55, 13)
        Me.Label44.TabIndex = 65
        Me.Label44.Text = "Dämmung"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(743, 158)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(48, 13)
        Me.TextBox1.TabIndex = 125
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(743, 131)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(48, 13)
        Me.TextBox2.TabIndex = 123
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(554, 158)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(48, 13)
        Me.TextBox3.TabIndex = 121
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Location = New System.Drawing.Point(554, 239)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(48, 13)
        Me.TextBox4.TabIndex = 119
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(347, 28)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(30, 13)
        Me.Label45.TabIndex = 118
        Me.Label45.Text = "Rohr"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Location = New System.Drawing.Point(350, 206)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(34, 13)
        Me.TextBox5.TabIndex = 117
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Location = New System.Drawing.Point(350, 232)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(34, 13)
        Me.TextBox6.TabIndex = 116
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Location = New System.Drawing.Point(350, 180)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(34, 13)
        Me.TextBox7.TabIndex = 115
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Location = New System.Drawing.Point(350, 154)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(34, 13)
        Me.TextBox8.TabIndex = 114
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Location = New System.Drawing.Point(350, 102)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(34, 13)
        Me.TextBox9.TabIndex = 113
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Location = New System.Drawing.Point(350, 128)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(34, 13)
        Me.TextBox10.TabIndex = 112
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Location = New System.Drawing.Point(350, 76)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(34, 13)
        Me.TextBox11.TabIndex = 111
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Location = New System.Drawing.Point(350, 50)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(34, 13)
        Me.TextBox12.TabIndex = 110
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox1
        '
        Me.ComboBox1.AllowDrop = True
        Me.ComboBox1.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox1.Location = New System.Drawing.Point(211, 228)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 31
        '
        'ComboBox2
        '
        Me.ComboBox2.AllowDrop = True
        Me.ComboBox2.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox2.Location = New System.Drawing.Point(211, 202)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox2.Sorted = True
        Me.ComboBox2.TabIndex = 27
        '
        'ComboBox3
        '
        Me.ComboBox3.AllowDrop = True
        Me.ComboBox3.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox3.Location = New System.Drawing.Point(211, 176)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox3.Sorted = True
        Me.ComboBox3.TabIndex = 23
        '
        'ComboBox4
        '
        Me.ComboBox4.AllowDrop = True
        Me.ComboBox4.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox4.Location = New System.Drawing.Point(211, 150)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox4.Sorted = True
        Me.ComboBox4.TabIndex = 19
        '
        'ComboBox5
        '
        Me.ComboBox5.AllowDrop = True
        Me.ComboBox5.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox5.Location = New System.Drawing.Point(211, 124)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox5.Sorted = True
        Me.ComboBox5.TabIndex = 15
        '
        'ComboBox6
        '
        Me.ComboBox6.AllowDrop = True
        Me.ComboBox6.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox6.Location = New System.Drawing.Point(211, 98)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox6.Sorted = True
        Me.ComboBox6.TabIndex = 11
        '
        'ComboBox7
        '
        Me.ComboBox7.AllowDrop = True
        Me.ComboBox7.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox7.Location = New System.Drawing.Point(211, 72)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox7.Sorted = True
        Me.ComboBox7.TabIndex = 7
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(208, 28)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(66, 13)
        Me.Label46.TabIndex = 102
        Me.Label46.Text = "Verlegeabst."
        '
        'ComboBox8
        '
        Me.ComboBox8.AllowDrop = True
        Me.ComboBox8.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.ComboBox8.Location = New System.Drawing.Point(211, 46)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox8.Sorted = True
        Me.ComboBox8.TabIndex = 3
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(791, 304)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(28, 13)
        Me.Label47.TabIndex = 100
        Me.Label47.Text = "12er"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox13.Location = New System.Drawing.Point(794, 320)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(27, 20)
        Me.TextBox13.TabIndex = 99
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(758, 304)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(28, 13)
        Me.Label48.TabIndex = 98
        Me.Label48.Text = "11er"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox14.Location = New System.Drawing.Point(761, 320)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(27, 20)
        Me.TextBox14.TabIndex = 97
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(725, 304)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(28, 13)
        Me.Label49.TabIndex = 96
        Me.Label49.Text = "10er"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox15.Location = New System.Drawing.Point(728, 320)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(27, 20)
        Me.TextBox15.TabIndex = 95
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(692, 304)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(22, 13)
        Me.Label50.TabIndex = 94
        Me.Label50.Text = "9er"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox16.Location = New System.Drawing.Point(695, 320)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(27, 20)
        Me.TextBox16.TabIndex = 93
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(661, 304)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(22, 13)
        Me.Label51.TabIndex = 92
        Me.Label51.Text = "8er"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox17.Location = New System.Drawing.Point(664, 320)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(27, 20)
        Me.TextBox17.TabIndex = 91
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(628, 304)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(22, 13)
        Me.Label52.TabIndex = 90
        Me.Label52.Text = "7er"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox18.Location = New System.Drawing.Point(631, 320)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(27, 20)
        Me.TextBox18.TabIndex = 89
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(595, 304)
    End Sub

#End Region

End Class
