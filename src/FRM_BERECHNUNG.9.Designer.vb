Partial Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.TAB_DG.Controls.Add(Me.Label375)
        Me.TAB_DG.Controls.Add(Me.DG_7er)
        Me.TAB_DG.Controls.Add(Me.Label376)
        Me.TAB_DG.Controls.Add(Me.DG_6er)
        Me.TAB_DG.Controls.Add(Me.Label377)
        Me.TAB_DG.Controls.Add(Me.DG_5er)
        Me.TAB_DG.Controls.Add(Me.Label378)
        Me.TAB_DG.Controls.Add(Me.DG_4er)
        Me.TAB_DG.Controls.Add(Me.Label379)
        Me.TAB_DG.Controls.Add(Me.DG_3er)
        Me.TAB_DG.Controls.Add(Me.Label380)
        Me.TAB_DG.Controls.Add(Me.DG_2er)
        Me.TAB_DG.Controls.Add(Me.Label381)
        Me.TAB_DG.Controls.Add(Me.Label382)
        Me.TAB_DG.Controls.Add(Me.DG_RANDDÄMMSTREIFEN)
        Me.TAB_DG.Controls.Add(Me.Label383)
        Me.TAB_DG.Controls.Add(Me.DG_FÜHRUNGSBÖGEN)
        Me.TAB_DG.Controls.Add(Me.Label384)
        Me.TAB_DG.Controls.Add(Me.DG_SCHUTZROHR)
        Me.TAB_DG.Controls.Add(Me.Label385)
        Me.TAB_DG.Controls.Add(Me.DG_FUGENSCHUTZPROFIL)
        Me.TAB_DG.Controls.Add(Me.Label386)
        Me.TAB_DG.Controls.Add(Me.Label387)
        Me.TAB_DG.Controls.Add(Me.Label388)
        Me.TAB_DG.Controls.Add(Me.DG_DÄMMUNG)
        Me.TAB_DG.Controls.Add(Me.Label389)
        Me.TAB_DG.Controls.Add(Me.Label390)
        Me.TAB_DG.Controls.Add(Me.Label391)
        Me.TAB_DG.Controls.Add(Me.Label392)
        Me.TAB_DG.Controls.Add(Me.Label393)
        Me.TAB_DG.Controls.Add(Me.Label394)
        Me.TAB_DG.Controls.Add(Me.Label395)
        Me.TAB_DG.Controls.Add(Me.DG_HR)
        Me.TAB_DG.Controls.Add(Me.DG_HK)
        Me.TAB_DG.Controls.Add(Me.DG_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R7_HK)
        Me.TAB_DG.Controls.Add(Me.DG_R8_HK)
        Me.TAB_DG.Controls.Add(Me.DG_R6_HK)
        Me.TAB_DG.Controls.Add(Me.DG_R5_HK)
        Me.TAB_DG.Controls.Add(Me.DG_R7_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R8_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R6_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R5_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R7_B)
        Me.TAB_DG.Controls.Add(Me.DG_R8_B)
        Me.TAB_DG.Controls.Add(Me.DG_R6_B)
        Me.TAB_DG.Controls.Add(Me.DG_R5_B)
        Me.TAB_DG.Controls.Add(Me.DG_R7_L)
        Me.TAB_DG.Controls.Add(Me.DG_R8_L)
        Me.TAB_DG.Controls.Add(Me.DG_R6_L)
        Me.TAB_DG.Controls.Add(Me.DG_R5_L)
        Me.TAB_DG.Controls.Add(Me.DG_R7)
        Me.TAB_DG.Controls.Add(Me.DG_R8)
        Me.TAB_DG.Controls.Add(Me.DG_R6)
        Me.TAB_DG.Controls.Add(Me.DG_R5)
        Me.TAB_DG.Controls.Add(Me.DG_R3_HK)
        Me.TAB_DG.Controls.Add(Me.DG_R4_HK)
        Me.TAB_DG.Controls.Add(Me.DG_R2_HK)
        Me.TAB_DG.Controls.Add(Me.DG_R1_HK)
        Me.TAB_DG.Controls.Add(Me.DG_R3_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R4_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R2_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R1_QM)
        Me.TAB_DG.Controls.Add(Me.DG_R3_B)
        Me.TAB_DG.Controls.Add(Me.DG_R4_B)
        Me.TAB_DG.Controls.Add(Me.DG_R2_B)
        Me.TAB_DG.Controls.Add(Me.DG_R1_B)
        Me.TAB_DG.Controls.Add(Me.DG_R3_L)
        Me.TAB_DG.Controls.Add(Me.DG_R4_L)
        Me.TAB_DG.Controls.Add(Me.DG_R2_L)
        Me.TAB_DG.Controls.Add(Me.DG_R1_L)
        Me.TAB_DG.Controls.Add(Me.DG_R3)
        Me.TAB_DG.Controls.Add(Me.DG_R4)
        Me.TAB_DG.Controls.Add(Me.DG_R2)
        Me.TAB_DG.Controls.Add(Me.DG_R1)
        Me.TAB_DG.Location = New System.Drawing.Point(4, 22)
        Me.TAB_DG.Name = "TAB_DG"
        Me.TAB_DG.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_DG.Size = New System.Drawing.Size(828, 533)
        Me.TAB_DG.TabIndex = 4
        Me.TAB_DG.Text = "DG"
        Me.TAB_DG.UseVisualStyleBackColor = True
        '
        'DG_R11_HKL
        '
        Me.DG_R11_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R11_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R11_HKL.Enabled = False
        Me.DG_R11_HKL.Location = New System.Drawing.Point(391, 356)
        Me.DG_R11_HKL.Name = "DG_R11_HKL"
        Me.DG_R11_HKL.Size = New System.Drawing.Size(34, 13)
        Me.DG_R11_HKL.TabIndex = 87
        Me.DG_R11_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R12_HKL
        '
        Me.DG_R12_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R12_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R12_HKL.Enabled = False
        Me.DG_R12_HKL.Location = New System.Drawing.Point(391, 386)
        Me.DG_R12_HKL.Name = "DG_R12_HKL"
        Me.DG_R12_HKL.Size = New System.Drawing.Size(34, 13)
        Me.DG_R12_HKL.TabIndex = 95
        Me.DG_R12_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R10_HKL
        '
        Me.DG_R10_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R10_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R10_HKL.Enabled = False
        Me.DG_R10_HKL.Location = New System.Drawing.Point(391, 326)
        Me.DG_R10_HKL.Name = "DG_R10_HKL"
        Me.DG_R10_HKL.Size = New System.Drawing.Size(34, 13)
        Me.DG_R10_HKL.TabIndex = 79
        Me.DG_R10_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R9_HKL
        '
        Me.DG_R9_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R9_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R9_HKL.Enabled = False
        Me.DG_R9_HKL.Location = New System.Drawing.Point(391, 296)
        Me.DG_R9_HKL.Name = "DG_R9_HKL"
        Me.DG_R9_HKL.Size = New System.Drawing.Size(34, 13)
        Me.DG_R9_HKL.TabIndex = 71
        Me.DG_R9_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R11_HR
        '
        Me.DG_R11_HR.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R11_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R11_HR.Location = New System.Drawing.Point(351, 356)
        Me.DG_R11_HR.Name = "DG_R11_HR"
        Me.DG_R11_HR.Size = New System.Drawing.Size(34, 20)
        Me.DG_R11_HR.TabIndex = 86
        Me.DG_R11_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R12_HR
        '
        Me.DG_R12_HR.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R12_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R12_HR.Location = New System.Drawing.Point(351, 386)
        Me.DG_R12_HR.Name = "DG_R12_HR"
        Me.DG_R12_HR.Size = New System.Drawing.Size(34, 20)
        Me.DG_R12_HR.TabIndex = 94
        Me.DG_R12_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R10_HR
        '
        Me.DG_R10_HR.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R10_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R10_HR.Location = New System.Drawing.Point(351, 326)
        Me.DG_R10_HR.Name = "DG_R10_HR"
        Me.DG_R10_HR.Size = New System.Drawing.Size(34, 20)
        Me.DG_R10_HR.TabIndex = 78
        Me.DG_R10_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R9_HR
        '
        Me.DG_R9_HR.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R9_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R9_HR.Location = New System.Drawing.Point(351, 296)
        Me.DG_R9_HR.Name = "DG_R9_HR"
        Me.DG_R9_HR.Size = New System.Drawing.Size(34, 20)
        Me.DG_R9_HR.TabIndex = 70
        Me.DG_R9_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R12_VA
        '
        Me.DG_R12_VA.AllowDrop = True
        Me.DG_R12_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.DG_R12_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R12_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DG_R12_VA.FormattingEnabled = True
        Me.DG_R12_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R12_VA.Location = New System.Drawing.Point(143, 386)
        Me.DG_R12_VA.Name = "DG_R12_VA"
        Me.DG_R12_VA.Size = New System.Drawing.Size(64, 21)
        Me.DG_R12_VA.Sorted = True
        Me.DG_R12_VA.TabIndex = 89
        '
        'DG_R11_VA
        '
        Me.DG_R11_VA.AllowDrop = True
        Me.DG_R11_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.DG_R11_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R11_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DG_R11_VA.FormattingEnabled = True
        Me.DG_R11_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R11_VA.Location = New System.Drawing.Point(143, 356)
        Me.DG_R11_VA.Name = "DG_R11_VA"
        Me.DG_R11_VA.Size = New System.Drawing.Size(64, 21)
        Me.DG_R11_VA.Sorted = True
        Me.DG_R11_VA.TabIndex = 81
        '
        'DG_R10_VA
        '
        Me.DG_R10_VA.AllowDrop = True
        Me.DG_R10_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.DG_R10_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R10_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DG_R10_VA.FormattingEnabled = True
        Me.DG_R10_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R10_VA.Location = New System.Drawing.Point(143, 326)
        Me.DG_R10_VA.Name = "DG_R10_VA"
        Me.DG_R10_VA.Size = New System.Drawing.Size(64, 21)
        Me.DG_R10_VA.Sorted = True
        Me.DG_R10_VA.TabIndex = 73
        '
        'DG_R9_VA
        '
        Me.DG_R9_VA.AllowDrop = True
        Me.DG_R9_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.DG_R9_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R9_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DG_R9_VA.FormattingEnabled = True
        Me.DG_R9_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R9_VA.Location = New System.Drawing.Point(143, 296)
        Me.DG_R9_VA.Name = "DG_R9_VA"
        Me.DG_R9_VA.Size = New System.Drawing.Size(64, 21)
        Me.DG_R9_VA.Sorted = True
        Me.DG_R9_VA.TabIndex = 65
        '
        'DG_R11_HK
        '
        Me.DG_R11_HK.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R11_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R11_HK.Location = New System.Drawing.Point(322, 356)
        Me.DG_R11_HK.Name = "DG_R11_HK"
        Me.DG_R11_HK.Size = New System.Drawing.Size(23, 20)
        Me.DG_R11_HK.TabIndex = 85
        Me.DG_R11_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R12_HK
        '
        Me.DG_R12_HK.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R12_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R12_HK.Location = New System.Drawing.Point(322, 386)
        Me.DG_R12_HK.Name = "DG_R12_HK"
        Me.DG_R12_HK.Size = New System.Drawing.Size(23, 20)
        Me.DG_R12_HK.TabIndex = 93
        Me.DG_R12_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R10_HK
        '
        Me.DG_R10_HK.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R10_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R10_HK.Location = New System.Drawing.Point(322, 326)
        Me.DG_R10_HK.Name = "DG_R10_HK"
        Me.DG_R10_HK.Size = New System.Drawing.Size(23, 20)
        Me.DG_R10_HK.TabIndex = 77
        Me.DG_R10_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R9_HK
        '
        Me.DG_R9_HK.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R9_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R9_HK.Location = New System.Drawing.Point(322, 296)
        Me.DG_R9_HK.Name = "DG_R9_HK"
        Me.DG_R9_HK.Size = New System.Drawing.Size(23, 20)
        Me.DG_R9_HK.TabIndex = 69
        Me.DG_R9_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R11_QM
        '
        Me.DG_R11_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R11_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R11_QM.Location = New System.Drawing.Point(282, 356)
        Me.DG_R11_QM.Name = "DG_R11_QM"
        Me.DG_R11_QM.ReadOnly = True
        Me.DG_R11_QM.Size = New System.Drawing.Size(34, 13)
        Me.DG_R11_QM.TabIndex = 84
        Me.DG_R11_QM.TabStop = False
        Me.DG_R11_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R12_QM
        '
        Me.DG_R12_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R12_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R12_QM.Location = New System.Drawing.Point(282, 386)
        Me.DG_R12_QM.Name = "DG_R12_QM"
        Me.DG_R12_QM.ReadOnly = True
        Me.DG_R12_QM.Size = New System.Drawing.Size(34, 13)
        Me.DG_R12_QM.TabIndex = 92
        Me.DG_R12_QM.TabStop = False
        Me.DG_R12_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R10_QM
        '
        Me.DG_R10_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R10_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R10_QM.Location = New System.Drawing.Point(282, 326)
        Me.DG_R10_QM.Name = "DG_R10_QM"
        Me.DG_R10_QM.ReadOnly = True
        Me.DG_R10_QM.Size = New System.Drawing.Size(34, 13)
        Me.DG_R10_QM.TabIndex = 76
        Me.DG_R10_QM.TabStop = False
        Me.DG_R10_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R9_QM
        '
        Me.DG_R9_QM.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R9_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R9_QM.Location = New System.Drawing.Point(282, 296)
        Me.DG_R9_QM.Name = "DG_R9_QM"
        Me.DG_R9_QM.ReadOnly = True
        Me.DG_R9_QM.Size = New System.Drawing.Size(34, 13)
        Me.DG_R9_QM.TabIndex = 68
        Me.DG_R9_QM.TabStop = False
        Me.DG_R9_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R11_B
        '
        Me.DG_R11_B.Location = New System.Drawing.Point(245, 356)
        Me.DG_R11_B.Name = "DG_R11_B"
        Me.DG_R11_B.Size = New System.Drawing.Size(31, 20)
        Me.DG_R11_B.TabIndex = 83
        Me.DG_R11_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R12_B
        '
        Me.DG_R12_B.Location = New System.Drawing.Point(245, 386)
        Me.DG_R12_B.Name = "DG_R12_B"
        Me.DG_R12_B.Size = New System.Drawing.Size(31, 20)
        Me.DG_R12_B.TabIndex = 91
        Me.DG_R12_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R10_B
        '
        Me.DG_R10_B.Location = New System.Drawing.Point(245, 326)
        Me.DG_R10_B.Name = "DG_R10_B"
        Me.DG_R10_B.Size = New System.Drawing.Size(31, 20)
        Me.DG_R10_B.TabIndex = 75
        Me.DG_R10_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R9_B
        '
        Me.DG_R9_B.Location = New System.Drawing.Point(245, 296)
        Me.DG_R9_B.Name = "DG_R9_B"
        Me.DG_R9_B.Size = New System.Drawing.Size(31, 20)
        Me.DG_R9_B.TabIndex = 67
        Me.DG_R9_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R11_L
        '
        Me.DG_R11_L.Location = New System.Drawing.Point(213, 356)
        Me.DG_R11_L.Name = "DG_R11_L"
        Me.DG_R11_L.Size = New System.Drawing.Size(31, 20)
        Me.DG_R11_L.TabIndex = 82
        Me.DG_R11_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R12_L
        '
        Me.DG_R12_L.Location = New System.Drawing.Point(213, 386)
        Me.DG_R12_L.Name = "DG_R12_L"
        Me.DG_R12_L.Size = New System.Drawing.Size(31, 20)
        Me.DG_R12_L.TabIndex = 90
        Me.DG_R12_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R10_L
        '
        Me.DG_R10_L.Location = New System.Drawing.Point(213, 326)
        Me.DG_R10_L.Name = "DG_R10_L"
        Me.DG_R10_L.Size = New System.Drawing.Size(31, 20)
        Me.DG_R10_L.TabIndex = 74
        Me.DG_R10_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R9_L
        '
        Me.DG_R9_L.Location = New System.Drawing.Point(213, 296)
        Me.DG_R9_L.Name = "DG_R9_L"
        Me.DG_R9_L.Size = New System.Drawing.Size(31, 20)
        Me.DG_R9_L.TabIndex = 66
        Me.DG_R9_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R11
        '
        Me.DG_R11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R11.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DG_R11.Location = New System.Drawing.Point(7, 356)
        Me.DG_R11.MaxLength = 13
        Me.DG_R11.Name = "DG_R11"
        Me.DG_R11.Size = New System.Drawing.Size(130, 20)
        Me.DG_R11.TabIndex = 80
        '
        'DG_R12
        '
        Me.DG_R12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DG_R12.Location = New System.Drawing.Point(7, 386)
        Me.DG_R12.MaxLength = 13
        Me.DG_R12.Name = "DG_R12"
        Me.DG_R12.Size = New System.Drawing.Size(130, 20)
        Me.DG_R12.TabIndex = 88
        '
        'DG_R10
        '
        Me.DG_R10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DG_R10.Location = New System.Drawing.Point(7, 326)
        Me.DG_R10.MaxLength = 13
        Me.DG_R10.Name = "DG_R10"
        Me.DG_R10.Size = New System.Drawing.Size(130, 20)
        Me.DG_R10.TabIndex = 72
        '
        'DG_R9
        '
        Me.DG_R9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DG_R9.Location = New System.Drawing.Point(7, 296)
        Me.DG_R9.MaxLength = 13
        Me.DG_R9.Name = "DG_R9"
        Me.DG_R9.Size = New System.Drawing.Size(130, 20)
        Me.DG_R9.TabIndex = 64
        '
        'L_DG_NAME
        '
        Me.L_DG_NAME.AutoSize = True
        Me.L_DG_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_DG_NAME.Location = New System.Drawing.Point(3, 9)
        Me.L_DG_NAME.Name = "L_DG_NAME"
        Me.L_DG_NAME.Size = New System.Drawing.Size(76, 13)
        Me.L_DG_NAME.TabIndex = 498
        Me.L_DG_NAME.Text = "Geschoßname"
        Me.L_DG_NAME.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DG_NAME
        '
        Me.DG_NAME.BackColor = System.Drawing.SystemColors.Window
        Me.DG_NAME.Location = New System.Drawing.Point(84, 6)
        Me.DG_NAME.Name = "DG_NAME"
        Me.DG_NAME.Size = New System.Drawing.Size(231, 20)
        Me.DG_NAME.TabIndex = 497
        Me.DG_NAME.Text = "Dachgeschoss"
        '
        'DG_MEMO
        '
        Me.DG_MEMO.Location = New System.Drawing.Point(13, 441)
        Me.DG_MEMO.Multiline = True
        Me.DG_MEMO.Name = "DG_MEMO"
        Me.DG_MEMO.Size = New System.Drawing.Size(430, 86)
        Me.DG_MEMO.TabIndex = 96
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Location = New System.Drawing.Point(10, 421)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(36, 13)
        Me.Label336.TabIndex = 495
        Me.Label336.Text = "Memo"
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(775, 486)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(35, 13)
        Me.Label337.TabIndex = 176
        Me.Label337.Text = "bis 16"
        '
        'DG_Schrank16er
        '
        Me.DG_Schrank16er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_Schrank16er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_Schrank16er.Location = New System.Drawing.Point(778, 502)
        Me.DG_Schrank16er.Name = "DG_Schrank16er"
        Me.DG_Schrank16er.Size = New System.Drawing.Size(27, 20)
        Me.DG_Schrank16er.TabIndex = 177
        Me.DG_Schrank16er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(742, 486)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(35, 13)
        Me.Label338.TabIndex = 174
        Me.Label338.Text = "bis 11"
        '
        'DG_Schrank11er
        '
        Me.DG_Schrank11er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_Schrank11er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_Schrank11er.Location = New System.Drawing.Point(745, 502)
        Me.DG_Schrank11er.Name = "DG_Schrank11er"
        Me.DG_Schrank11er.Size = New System.Drawing.Size(27, 20)
        Me.DG_Schrank11er.TabIndex = 175
        Me.DG_Schrank11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(676, 486)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(29, 13)
        Me.Label339.TabIndex = 172
        Me.Label339.Text = "bis 9"
        '
        'DG_Schrank9er
        '
        Me.DG_Schrank9er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_Schrank9er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_Schrank9er.Location = New System.Drawing.Point(679, 502)
        Me.DG_Schrank9er.Name = "DG_Schrank9er"
        Me.DG_Schrank9er.Size = New System.Drawing.Size(27, 20)
        Me.DG_Schrank9er.TabIndex = 173
        Me.DG_Schrank9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(579, 486)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(29, 13)
        Me.Label340.TabIndex = 170
        Me.Label340.Text = "bis 6"
        '
        'DG_Schrank6er
        '
        Me.DG_Schrank6er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_Schrank6er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_Schrank6er.Location = New System.Drawing.Point(582, 502)
        Me.DG_Schrank6er.Name = "DG_Schrank6er"
        Me.DG_Schrank6er.Size = New System.Drawing.Size(27, 20)
        Me.DG_Schrank6er.TabIndex = 171
        Me.DG_Schrank6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(482, 486)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(29, 13)
        Me.Label341.TabIndex = 168
        Me.Label341.Text = "bis 3"
        '
        'DG_Schrank3er
        '
        Me.DG_Schrank3er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_Schrank3er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_Schrank3er.Location = New System.Drawing.Point(485, 502)
        Me.DG_Schrank3er.Name = "DG_Schrank3er"
        Me.DG_Schrank3er.Size = New System.Drawing.Size(27, 20)
        Me.DG_Schrank3er.TabIndex = 169
        Me.DG_Schrank3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Location = New System.Drawing.Point(449, 472)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(53, 13)
        Me.Label342.TabIndex = 484
        Me.Label342.Text = "Schränke"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Location = New System.Drawing.Point(386, 37)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(55, 13)
        Me.Label343.TabIndex = 483
        Me.Label343.Text = "HK Länge"
        '
        'DG_R7_HKL
        '
        Me.DG_R7_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R7_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R7_HKL.Enabled = False
        Me.DG_R7_HKL.Location = New System.Drawing.Point(391, 236)
        Me.DG_R7_HKL.Name = "DG_R7_HKL"
        Me.DG_R7_HKL.Size = New System.Drawing.Size(34, 13)
        Me.DG_R7_HKL.TabIndex = 55
        Me.DG_R7_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R8_HKL
        '
        Me.DG_R8_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R8_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R8_HKL.Enabled = False
        Me.DG_R8_HKL.Location = New System.Drawing.Point(391, 266)
        Me.DG_R8_HKL.Name = "DG_R8_HKL"
        Me.DG_R8_HKL.Size = New System.Drawing.Size(34, 13)
        Me.DG_R8_HKL.TabIndex = 63
        Me.DG_R8_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R6_HKL
        '
        Me.DG_R6_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R6_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R6_HKL.Enabled = False
        Me.DG_R6_HKL.Location = New System.Drawing.Point(391, 206)
        Me.DG_R6_HKL.Name = "DG_R6_HKL"
        Me.DG_R6_HKL.Size = New System.Drawing.Size(34, 13)
        Me.DG_R6_HKL.TabIndex = 47
        Me.DG_R6_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R5_HKL
        '
        Me.DG_R5_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R5_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R5_HKL.Enabled = False
        Me.DG_R5_HKL.Location = New System.Drawing.Point(391, 176)
        Me.DG_R5_HKL.Name = "DG_R5_HKL"
        Me.DG_R5_HKL.Size = New System.Drawing.Size(34, 13)
        Me.DG_R5_HKL.TabIndex = 39
        Me.DG_R5_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R3_HKL
        '
        Me.DG_R3_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R3_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R3_HKL.Enabled = False
        Me.DG_R3_HKL.Location = New System.Drawing.Point(391, 116)
        Me.DG_R3_HKL.Name = "DG_R3_HKL"
        Me.DG_R3_HKL.Size = New System.Drawing.Size(34, 13)
        Me.DG_R3_HKL.TabIndex = 23
        Me.DG_R3_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R4_HKL
        '
        Me.DG_R4_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R4_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R4_HKL.Enabled = False
        Me.DG_R4_HKL.Location = New System.Drawing.Point(391, 146)
        Me.DG_R4_HKL.Name = "DG_R4_HKL"
        Me.DG_R4_HKL.Size = New System.Drawing.Size(34, 13)
        Me.DG_R4_HKL.TabIndex = 31
        Me.DG_R4_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R2_HKL
        '
        Me.DG_R2_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R2_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R2_HKL.Enabled = False
        Me.DG_R2_HKL.Location = New System.Drawing.Point(391, 86)
        Me.DG_R2_HKL.Name = "DG_R2_HKL"
        Me.DG_R2_HKL.Size = New System.Drawing.Size(34, 13)
        Me.DG_R2_HKL.TabIndex = 15
        Me.DG_R2_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R1_HKL
        '
        Me.DG_R1_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_R1_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_R1_HKL.Enabled = False
        Me.DG_R1_HKL.Location = New System.Drawing.Point(391, 56)
        Me.DG_R1_HKL.Name = "DG_R1_HKL"
        Me.DG_R1_HKL.Size = New System.Drawing.Size(34, 13)
        Me.DG_R1_HKL.TabIndex = 7
        Me.DG_R1_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Location = New System.Drawing.Point(803, 108)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(17, 13)
        Me.Label344.TabIndex = 106
        Me.Label344.Text = "St"
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Location = New System.Drawing.Point(636, 109)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(121, 13)
        Me.Label345.TabIndex = 104
        Me.Label345.Text = "Klemmverschraubungen"
        '
        'DG_KLEMMVERSCHRAUBUNGEN
        '
        Me.DG_KLEMMVERSCHRAUBUNGEN.BackColor = System.Drawing.SystemColors.Control
        Me.DG_KLEMMVERSCHRAUBUNGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_KLEMMVERSCHRAUBUNGEN.Location = New System.Drawing.Point(754, 108)
        Me.DG_KLEMMVERSCHRAUBUNGEN.Name = "DG_KLEMMVERSCHRAUBUNGEN"
        Me.DG_KLEMMVERSCHRAUBUNGEN.ReadOnly = True
        Me.DG_KLEMMVERSCHRAUBUNGEN.Size = New System.Drawing.Size(43, 13)
        Me.DG_KLEMMVERSCHRAUBUNGEN.TabIndex = 105
        Me.DG_KLEMMVERSCHRAUBUNGEN.TabStop = False
        Me.DG_KLEMMVERSCHRAUBUNGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Location = New System.Drawing.Point(794, 397)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(17, 13)
        Me.Label346.TabIndex = 145
        Me.Label346.Text = "St"
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Location = New System.Drawing.Point(627, 395)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(62, 13)
        Me.Label347.TabIndex = 143
        Me.Label347.Text = "Klemmleiste"
        '
        'DG_KLEMMLEISTE
        '
        Me.DG_KLEMMLEISTE.AccessibleRole = System.Windows.Forms.AccessibleRole.OutlineButton
        Me.DG_KLEMMLEISTE.BackColor = System.Drawing.SystemColors.Window
        Me.DG_KLEMMLEISTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_KLEMMLEISTE.Location = New System.Drawing.Point(745, 395)
        Me.DG_KLEMMLEISTE.Name = "DG_KLEMMLEISTE"
        Me.DG_KLEMMLEISTE.Size = New System.Drawing.Size(43, 20)
        Me.DG_KLEMMLEISTE.TabIndex = 144
        Me.DG_KLEMMLEISTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Location = New System.Drawing.Point(794, 371)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(17, 13)
        Me.Label348.TabIndex = 142
        Me.Label348.Text = "St"
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Location = New System.Drawing.Point(603, 296)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(17, 13)
        Me.Label349.TabIndex = 139
        Me.Label349.Text = "St"
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Location = New System.Drawing.Point(627, 372)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(84, 13)
        Me.Label350.TabIndex = 140
        Me.Label350.Text = "Raumthermostat"
        '
        'DG_THERMOSTAT
        '
        Me.DG_THERMOSTAT.BackColor = System.Drawing.SystemColors.Window
        Me.DG_THERMOSTAT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_THERMOSTAT.Location = New System.Drawing.Point(745, 369)
        Me.DG_THERMOSTAT.Name = "DG_THERMOSTAT"
        Me.DG_THERMOSTAT.Size = New System.Drawing.Size(43, 20)
        Me.DG_THERMOSTAT.TabIndex = 141
        Me.DG_THERMOSTAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Location = New System.Drawing.Point(466, 297)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(59, 13)
        Me.Label351.TabIndex = 137
        Me.Label351.Text = "Stellantrieb"
        '
        'DG_STELLANTRIEBE
        '
        Me.DG_STELLANTRIEBE.BackColor = System.Drawing.SystemColors.Control
        Me.DG_STELLANTRIEBE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_STELLANTRIEBE.Location = New System.Drawing.Point(555, 297)
        Me.DG_STELLANTRIEBE.Name = "DG_STELLANTRIEBE"
        Me.DG_STELLANTRIEBE.ReadOnly = True
        Me.DG_STELLANTRIEBE.Size = New System.Drawing.Size(43, 13)
        Me.DG_STELLANTRIEBE.TabIndex = 138
        Me.DG_STELLANTRIEBE.TabStop = False
        Me.DG_STELLANTRIEBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Location = New System.Drawing.Point(803, 153)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(17, 13)
        Me.Label352.TabIndex = 115
        Me.Label352.Text = "St"
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Location = New System.Drawing.Point(636, 154)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(43, 13)
        Me.Label353.TabIndex = 113
        Me.Label353.Text = "Multiset"
        '
        'DG_MULTISET
        '
        Me.DG_MULTISET.BackColor = System.Drawing.SystemColors.Control
        Me.DG_MULTISET.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_MULTISET.Location = New System.Drawing.Point(754, 153)
        Me.DG_MULTISET.Name = "DG_MULTISET"
        Me.DG_MULTISET.ReadOnly = True
        Me.DG_MULTISET.Size = New System.Drawing.Size(43, 13)
        Me.DG_MULTISET.TabIndex = 114
        Me.DG_MULTISET.TabStop = False
        Me.DG_MULTISET.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Location = New System.Drawing.Point(803, 178)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(15, 13)
        Me.Label354.TabIndex = 121
        Me.Label354.Text = "m"
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Location = New System.Drawing.Point(803, 131)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(15, 13)
        Me.Label355.TabIndex = 112
        Me.Label355.Text = "m"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(603, 179)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(17, 13)
        Me.Label356.TabIndex = 118
        Me.Label356.Text = "St"
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Location = New System.Drawing.Point(603, 261)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(9, 13)
        Me.Label357.TabIndex = 133
        Me.Label357.Text = "l"
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Location = New System.Drawing.Point(803, 234)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(15, 13)
        Me.Label358.TabIndex = 130
        Me.Label358.Text = "m"
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Location = New System.Drawing.Point(603, 234)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(17, 13)
        Me.Label359.TabIndex = 127
        Me.Label359.Text = "St"
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(803, 260)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(15, 13)
        Me.Label360.TabIndex = 136
        Me.Label360.Text = "m"
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(802, 208)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(20, 13)
        Me.Label361.TabIndex = 124
        Me.Label361.Text = "St."
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Location = New System.Drawing.Point(603, 132)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(21, 13)
        Me.Label362.TabIndex = 109
        Me.Label362.Text = "qm"
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(603, 109)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(15, 13)
        Me.Label363.TabIndex = 103
        Me.Label363.Text = "m"
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(636, 179)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(58, 13)
        Me.Label364.TabIndex = 119
        Me.Label364.Text = "Klebeband"
        '
        'DG_KLEBEBAND
        '
        Me.DG_KLEBEBAND.BackColor = System.Drawing.SystemColors.Control
        Me.DG_KLEBEBAND.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_KLEBEBAND.Location = New System.Drawing.Point(754, 179)
        Me.DG_KLEBEBAND.Name = "DG_KLEBEBAND"
        Me.DG_KLEBEBAND.ReadOnly = True
        Me.DG_KLEBEBAND.Size = New System.Drawing.Size(43, 13)
        Me.DG_KLEBEBAND.TabIndex = 120
        Me.DG_KLEBEBAND.TabStop = False
        Me.DG_KLEBEBAND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(636, 132)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(55, 13)
        Me.Label365.TabIndex = 110
        Me.Label365.Text = "Rundprofil"
        '
        'DG_RUNDPROFIL
        '
        Me.DG_RUNDPROFIL.BackColor = System.Drawing.SystemColors.Control
        Me.DG_RUNDPROFIL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_RUNDPROFIL.Location = New System.Drawing.Point(754, 131)
        Me.DG_RUNDPROFIL.Name = "DG_RUNDPROFIL"
        Me.DG_RUNDPROFIL.ReadOnly = True
        Me.DG_RUNDPROFIL.Size = New System.Drawing.Size(43, 13)
        Me.DG_RUNDPROFIL.TabIndex = 111
        Me.DG_RUNDPROFIL.TabStop = False
        Me.DG_RUNDPROFIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Location = New System.Drawing.Point(466, 179)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(73, 13)
        Me.Label366.TabIndex = 116
        Me.Label366.Text = "Tackernadeln"
        '
        'DG_TACKERNADELN
        '
        Me.DG_TACKERNADELN.BackColor = System.Drawing.SystemColors.Control
        Me.DG_TACKERNADELN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_TACKERNADELN.Location = New System.Drawing.Point(555, 179)
        Me.DG_TACKERNADELN.Name = "DG_TACKERNADELN"
        Me.DG_TACKERNADELN.ReadOnly = True
        Me.DG_TACKERNADELN.Size = New System.Drawing.Size(43, 13)
        Me.DG_TACKERNADELN.TabIndex = 117
        Me.DG_TACKERNADELN.TabStop = False
        Me.DG_TACKERNADELN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(466, 261)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(80, 13)
        Me.Label367.TabIndex = 131
        Me.Label367.Text = "Estrichemulsion"
        '
        'DG_ESTRICHEMULSION
        '
        Me.DG_ESTRICHEMULSION.BackColor = System.Drawing.SystemColors.Control
        Me.DG_ESTRICHEMULSION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_ESTRICHEMULSION.Location = New System.Drawing.Point(555, 260)
        Me.DG_ESTRICHEMULSION.Name = "DG_ESTRICHEMULSION"
        Me.DG_ESTRICHEMULSION.ReadOnly = True
        Me.DG_ESTRICHEMULSION.Size = New System.Drawing.Size(43, 13)
        Me.DG_ESTRICHEMULSION.TabIndex = 132
        Me.DG_ESTRICHEMULSION.TabStop = False
        Me.DG_ESTRICHEMULSION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(348, 37)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(30, 13)
        Me.Label368.TabIndex = 373
        Me.Label368.Text = "Rohr"
        '
        'DG_R7_HR
        '
        Me.DG_R7_HR.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R7_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R7_HR.Location = New System.Drawing.Point(351, 236)
        Me.DG_R7_HR.Name = "DG_R7_HR"
        Me.DG_R7_HR.Size = New System.Drawing.Size(34, 20)
        Me.DG_R7_HR.TabIndex = 54
        Me.DG_R7_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R8_HR
        '
        Me.DG_R8_HR.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R8_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R8_HR.Location = New System.Drawing.Point(351, 266)
        Me.DG_R8_HR.Name = "DG_R8_HR"
        Me.DG_R8_HR.Size = New System.Drawing.Size(34, 20)
        Me.DG_R8_HR.TabIndex = 62
        Me.DG_R8_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R6_HR
        '
        Me.DG_R6_HR.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R6_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R6_HR.Location = New System.Drawing.Point(351, 206)
        Me.DG_R6_HR.Name = "DG_R6_HR"
        Me.DG_R6_HR.Size = New System.Drawing.Size(34, 20)
        Me.DG_R6_HR.TabIndex = 46
        Me.DG_R6_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R5_HR
        '
        Me.DG_R5_HR.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R5_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R5_HR.Location = New System.Drawing.Point(351, 176)
        Me.DG_R5_HR.Name = "DG_R5_HR"
        Me.DG_R5_HR.Size = New System.Drawing.Size(34, 20)
        Me.DG_R5_HR.TabIndex = 38
        Me.DG_R5_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R3_HR
        '
        Me.DG_R3_HR.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R3_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R3_HR.Location = New System.Drawing.Point(351, 116)
        Me.DG_R3_HR.Name = "DG_R3_HR"
        Me.DG_R3_HR.Size = New System.Drawing.Size(34, 20)
        Me.DG_R3_HR.TabIndex = 22
        Me.DG_R3_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R4_HR
        '
        Me.DG_R4_HR.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R4_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R4_HR.Location = New System.Drawing.Point(351, 146)
        Me.DG_R4_HR.Name = "DG_R4_HR"
        Me.DG_R4_HR.Size = New System.Drawing.Size(34, 20)
        Me.DG_R4_HR.TabIndex = 30
        Me.DG_R4_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R2_HR
        '
        Me.DG_R2_HR.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R2_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R2_HR.Location = New System.Drawing.Point(351, 86)
        Me.DG_R2_HR.Name = "DG_R2_HR"
        Me.DG_R2_HR.Size = New System.Drawing.Size(34, 20)
        Me.DG_R2_HR.TabIndex = 14
        Me.DG_R2_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R1_HR
        '
        Me.DG_R1_HR.BackColor = System.Drawing.SystemColors.Window
        Me.DG_R1_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_R1_HR.Location = New System.Drawing.Point(351, 56)
        Me.DG_R1_HR.Name = "DG_R1_HR"
        Me.DG_R1_HR.Size = New System.Drawing.Size(34, 20)
        Me.DG_R1_HR.TabIndex = 6
        Me.DG_R1_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DG_R8_VA
        '
        Me.DG_R8_VA.AllowDrop = True
        Me.DG_R8_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.DG_R8_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R8_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DG_R8_VA.FormattingEnabled = True
        Me.DG_R8_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R8_VA.Location = New System.Drawing.Point(143, 266)
        Me.DG_R8_VA.Name = "DG_R8_VA"
        Me.DG_R8_VA.Size = New System.Drawing.Size(64, 21)
        Me.DG_R8_VA.Sorted = True
        Me.DG_R8_VA.TabIndex = 57
        '
        'DG_R7_VA
        '
        Me.DG_R7_VA.AllowDrop = True
        Me.DG_R7_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.DG_R7_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R7_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DG_R7_VA.FormattingEnabled = True
        Me.DG_R7_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R7_VA.Location = New System.Drawing.Point(143, 236)
        Me.DG_R7_VA.Name = "DG_R7_VA"
        Me.DG_R7_VA.Size = New System.Drawing.Size(64, 21)
        Me.DG_R7_VA.Sorted = True
        Me.DG_R7_VA.TabIndex = 49
        '
        'DG_R6_VA
        '
        Me.DG_R6_VA.AllowDrop = True
        Me.DG_R6_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.DG_R6_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R6_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DG_R6_VA.FormattingEnabled = True
        Me.DG_R6_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R6_VA.Location = New System.Drawing.Point(143, 206)
        Me.DG_R6_VA.Name = "DG_R6_VA"
        Me.DG_R6_VA.Size = New System.Drawing.Size(64, 21)
        Me.DG_R6_VA.Sorted = True
        Me.DG_R6_VA.TabIndex = 41
        '
        'DG_R5_VA
        '
        Me.DG_R5_VA.AllowDrop = True
        Me.DG_R5_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.DG_R5_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R5_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DG_R5_VA.FormattingEnabled = True
        Me.DG_R5_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R5_VA.Location = New System.Drawing.Point(143, 176)
        Me.DG_R5_VA.Name = "DG_R5_VA"
        Me.DG_R5_VA.Size = New System.Drawing.Size(64, 21)
        Me.DG_R5_VA.Sorted = True
        Me.DG_R5_VA.TabIndex = 33
        '
        'DG_R4_VA
        '
        Me.DG_R4_VA.AllowDrop = True
        Me.DG_R4_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.DG_R4_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R4_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DG_R4_VA.FormattingEnabled = True
        Me.DG_R4_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R4_VA.Location = New System.Drawing.Point(143, 146)
        Me.DG_R4_VA.Name = "DG_R4_VA"
        Me.DG_R4_VA.Size = New System.Drawing.Size(64, 21)
        Me.DG_R4_VA.Sorted = True
        Me.DG_R4_VA.TabIndex = 25
        '
        'DG_R3_VA
        '
        Me.DG_R3_VA.AllowDrop = True
        Me.DG_R3_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.DG_R3_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R3_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DG_R3_VA.FormattingEnabled = True
        Me.DG_R3_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R3_VA.Location = New System.Drawing.Point(143, 116)
        Me.DG_R3_VA.Name = "DG_R3_VA"
        Me.DG_R3_VA.Size = New System.Drawing.Size(64, 21)
        Me.DG_R3_VA.Sorted = True
        Me.DG_R3_VA.TabIndex = 17
        '
        'DG_R2_VA
        '
        Me.DG_R2_VA.AllowDrop = True
        Me.DG_R2_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.DG_R2_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DG_R2_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DG_R2_VA.FormattingEnabled = True
        Me.DG_R2_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R2_VA.Location = New System.Drawing.Point(143, 86)
        Me.DG_R2_VA.Name = "DG_R2_VA"
        Me.DG_R2_VA.Size = New System.Drawing.Size(64, 21)
        Me.DG_R2_VA.Sorted = True
        Me.DG_R2_VA.TabIndex = 9
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Location = New System.Drawing.Point(141, 37)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(66, 13)
        Me.Label369.TabIndex = 449
        Me.Label369.Text = "Verlegeabst."
        '
        'DG_R1_VA
        '
        Me.DG_R1_VA.AllowDrop = True
        Me.DG_R1_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R1_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.DG_R1_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DG_R1_VA.FormattingEnabled = True
        Me.DG_R1_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.DG_R1_VA.Location = New System.Drawing.Point(143, 56)
        Me.DG_R1_VA.Name = "DG_R1_VA"
        Me.DG_R1_VA.Size = New System.Drawing.Size(64, 21)
        Me.DG_R1_VA.Sorted = True
        Me.DG_R1_VA.TabIndex = 1
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(779, 427)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(28, 13)
        Me.Label370.TabIndex = 166
        Me.Label370.Text = "12er"
        '
        'DG_12er
        '
        Me.DG_12er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_12er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_12er.Location = New System.Drawing.Point(781, 443)
        Me.DG_12er.Name = "DG_12er"
        Me.DG_12er.Size = New System.Drawing.Size(27, 20)
        Me.DG_12er.TabIndex = 167
        Me.DG_12er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(746, 427)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(28, 13)
        Me.Label371.TabIndex = 164
        Me.Label371.Text = "11er"
        '
        'DG_11er
        '
        Me.DG_11er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_11er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_11er.Location = New System.Drawing.Point(748, 443)
        Me.DG_11er.Name = "DG_11er"
        Me.DG_11er.Size = New System.Drawing.Size(27, 20)
        Me.DG_11er.TabIndex = 165
        Me.DG_11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(713, 427)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(28, 13)
        Me.Label372.TabIndex = 162
        Me.Label372.Text = "10er"
        '
        'DG_10er
        '
        Me.DG_10er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_10er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_10er.Location = New System.Drawing.Point(715, 443)
        Me.DG_10er.Name = "DG_10er"
        Me.DG_10er.Size = New System.Drawing.Size(27, 20)
        Me.DG_10er.TabIndex = 163
        Me.DG_10er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(680, 427)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(22, 13)
        Me.Label373.TabIndex = 160
        Me.Label373.Text = "9er"
        '
        'DG_9er
        '
        Me.DG_9er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_9er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_9er.Location = New System.Drawing.Point(682, 443)
        Me.DG_9er.Name = "DG_9er"
        Me.DG_9er.Size = New System.Drawing.Size(27, 20)
        Me.DG_9er.TabIndex = 161
        Me.DG_9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.Location = New System.Drawing.Point(649, 427)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(22, 13)
        Me.Label374.TabIndex = 158
        Me.Label374.Text = "8er"
        '
        'DG_8er
        '
        Me.DG_8er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_8er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_8er.Location = New System.Drawing.Point(651, 443)
        Me.DG_8er.Name = "DG_8er"
        Me.DG_8er.Size = New System.Drawing.Size(27, 20)
        Me.DG_8er.TabIndex = 159
        Me.DG_8er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(616, 427)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(22, 13)
        Me.Label375.TabIndex = 156
        Me.Label375.Text = "7er"
        '
        'DG_7er
        '
        Me.DG_7er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_7er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_7er.Location = New System.Drawing.Point(618, 443)
        Me.DG_7er.Name = "DG_7er"
        Me.DG_7er.Size = New System.Drawing.Size(27, 20)
        Me.DG_7er.TabIndex = 157
        Me.DG_7er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(582, 427)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(22, 13)
        Me.Label376.TabIndex = 154
        Me.Label376.Text = "6er"
        '
        'DG_6er
        '
        Me.DG_6er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_6er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_6er.Location = New System.Drawing.Point(585, 443)
        Me.DG_6er.Name = "DG_6er"
        Me.DG_6er.Size = New System.Drawing.Size(27, 20)
        Me.DG_6er.TabIndex = 155
        Me.DG_6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.Location = New System.Drawing.Point(551, 427)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(22, 13)
        Me.Label377.TabIndex = 152
        Me.Label377.Text = "5er"
        '
        'DG_5er
        '
        Me.DG_5er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_5er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_5er.Location = New System.Drawing.Point(554, 443)
        Me.DG_5er.Name = "DG_5er"
        Me.DG_5er.Size = New System.Drawing.Size(27, 20)
        Me.DG_5er.TabIndex = 153
        Me.DG_5er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(518, 427)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(22, 13)
        Me.Label378.TabIndex = 150
        Me.Label378.Text = "4er"
        '
        'DG_4er
        '
        Me.DG_4er.BackColor = System.Drawing.SystemColors.Window
        Me.DG_4er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DG_4er.Location = New System.Drawing.Point(521, 443)
    End Sub

End Class
