Partial Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'KG_R4_B
        '
        Me.KG_R4_B.Name = "KG_R4_B"
        Me.KG_R4_B.Size = New System.Drawing.Size(31, 20)
        Me.KG_R4_B.TabIndex = 27
        Me.KG_R4_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R2_B
        '
        Me.KG_R2_B.Location = New System.Drawing.Point(245, 86)
        Me.KG_R2_B.Name = "KG_R2_B"
        Me.KG_R2_B.Size = New System.Drawing.Size(31, 20)
        Me.KG_R2_B.TabIndex = 11
        Me.KG_R2_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R1_B
        '
        Me.KG_R1_B.Location = New System.Drawing.Point(245, 56)
        Me.KG_R1_B.Name = "KG_R1_B"
        Me.KG_R1_B.Size = New System.Drawing.Size(31, 20)
        Me.KG_R1_B.TabIndex = 3
        Me.KG_R1_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R3_L
        '
        Me.KG_R3_L.Location = New System.Drawing.Point(213, 116)
        Me.KG_R3_L.Name = "KG_R3_L"
        Me.KG_R3_L.Size = New System.Drawing.Size(31, 20)
        Me.KG_R3_L.TabIndex = 18
        Me.KG_R3_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R4_L
        '
        Me.KG_R4_L.Location = New System.Drawing.Point(213, 146)
        Me.KG_R4_L.Name = "KG_R4_L"
        Me.KG_R4_L.Size = New System.Drawing.Size(31, 20)
        Me.KG_R4_L.TabIndex = 26
        Me.KG_R4_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R2_L
        '
        Me.KG_R2_L.Location = New System.Drawing.Point(213, 86)
        Me.KG_R2_L.Name = "KG_R2_L"
        Me.KG_R2_L.Size = New System.Drawing.Size(31, 20)
        Me.KG_R2_L.TabIndex = 10
        Me.KG_R2_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R1_L
        '
        Me.KG_R1_L.Location = New System.Drawing.Point(213, 56)
        Me.KG_R1_L.Name = "KG_R1_L"
        Me.KG_R1_L.Size = New System.Drawing.Size(31, 20)
        Me.KG_R1_L.TabIndex = 2
        Me.KG_R1_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KG_R3
        '
        Me.KG_R3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KG_R3.Location = New System.Drawing.Point(7, 116)
        Me.KG_R3.MaxLength = 13
        Me.KG_R3.Name = "KG_R3"
        Me.KG_R3.Size = New System.Drawing.Size(130, 20)
        Me.KG_R3.TabIndex = 16
        '
        'KG_R4
        '
        Me.KG_R4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KG_R4.Location = New System.Drawing.Point(7, 146)
        Me.KG_R4.MaxLength = 13
        Me.KG_R4.Name = "KG_R4"
        Me.KG_R4.Size = New System.Drawing.Size(130, 20)
        Me.KG_R4.TabIndex = 24
        '
        'KG_R2
        '
        Me.KG_R2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KG_R2.Location = New System.Drawing.Point(7, 86)
        Me.KG_R2.MaxLength = 13
        Me.KG_R2.Name = "KG_R2"
        Me.KG_R2.Size = New System.Drawing.Size(130, 20)
        Me.KG_R2.TabIndex = 8
        '
        'KG_R1
        '
        Me.KG_R1.AutoCompleteCustomSource.AddRange(New String() {"Bad", "WC", "Wohnzimmer", "Kind 1", "Kind 2", "Kind 3", "Kind 4", "Kinderzimmer", "Flur", "Küche", "Hauswirtschaftsraum", "Esszimmer", "Büro", "Schlafzimmer", "Ankleide"})
        Me.KG_R1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KG_R1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KG_R1.Location = New System.Drawing.Point(7, 56)
        Me.KG_R1.MaxLength = 13
        Me.KG_R1.Name = "KG_R1"
        Me.KG_R1.Size = New System.Drawing.Size(130, 20)
        Me.KG_R1.TabIndex = 0
        '
        'TAB_EG
        '
        Me.TAB_EG.Controls.Add(Me.EG_R11_HKL)
        Me.TAB_EG.Controls.Add(Me.EG_R12_HKL)
        Me.TAB_EG.Controls.Add(Me.EG_R10_HKL)
        Me.TAB_EG.Controls.Add(Me.EG_R9_HKL)
        Me.TAB_EG.Controls.Add(Me.EG_R11_HR)
        Me.TAB_EG.Controls.Add(Me.EG_R12_HR)
        Me.TAB_EG.Controls.Add(Me.EG_R10_HR)
        Me.TAB_EG.Controls.Add(Me.EG_R9_HR)
        Me.TAB_EG.Controls.Add(Me.EG_R12_VA)
        Me.TAB_EG.Controls.Add(Me.EG_R11_VA)
        Me.TAB_EG.Controls.Add(Me.EG_R10_VA)
        Me.TAB_EG.Controls.Add(Me.EG_R9_VA)
        Me.TAB_EG.Controls.Add(Me.EG_R11_HK)
        Me.TAB_EG.Controls.Add(Me.EG_R12_HK)
        Me.TAB_EG.Controls.Add(Me.EG_R10_HK)
        Me.TAB_EG.Controls.Add(Me.EG_R9_HK)
        Me.TAB_EG.Controls.Add(Me.EG_R11_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R12_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R10_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R9_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R11_B)
        Me.TAB_EG.Controls.Add(Me.EG_R12_B)
        Me.TAB_EG.Controls.Add(Me.EG_R10_B)
        Me.TAB_EG.Controls.Add(Me.EG_R9_B)
        Me.TAB_EG.Controls.Add(Me.EG_R11_L)
        Me.TAB_EG.Controls.Add(Me.EG_R12_L)
        Me.TAB_EG.Controls.Add(Me.EG_R10_L)
        Me.TAB_EG.Controls.Add(Me.EG_R9_L)
        Me.TAB_EG.Controls.Add(Me.EG_R11)
        Me.TAB_EG.Controls.Add(Me.EG_R12)
        Me.TAB_EG.Controls.Add(Me.EG_R10)
        Me.TAB_EG.Controls.Add(Me.EG_R9)
        Me.TAB_EG.Controls.Add(Me.L_EG_NAME)
        Me.TAB_EG.Controls.Add(Me.EG_NAME)
        Me.TAB_EG.Controls.Add(Me.EG_MEMO)
        Me.TAB_EG.Controls.Add(Me.Label156)
        Me.TAB_EG.Controls.Add(Me.Label157)
        Me.TAB_EG.Controls.Add(Me.EG_SCHRANK16er)
        Me.TAB_EG.Controls.Add(Me.Label158)
        Me.TAB_EG.Controls.Add(Me.EG_SCHRANK11er)
        Me.TAB_EG.Controls.Add(Me.Label159)
        Me.TAB_EG.Controls.Add(Me.EG_SCHRANK9er)
        Me.TAB_EG.Controls.Add(Me.Label160)
        Me.TAB_EG.Controls.Add(Me.EG_SCHRANK6er)
        Me.TAB_EG.Controls.Add(Me.Label161)
        Me.TAB_EG.Controls.Add(Me.EG_SCHRANK3er)
        Me.TAB_EG.Controls.Add(Me.Label162)
        Me.TAB_EG.Controls.Add(Me.Label163)
        Me.TAB_EG.Controls.Add(Me.EG_R7_HKL)
        Me.TAB_EG.Controls.Add(Me.EG_R8_HKL)
        Me.TAB_EG.Controls.Add(Me.EG_R6_HKL)
        Me.TAB_EG.Controls.Add(Me.EG_R5_HKL)
        Me.TAB_EG.Controls.Add(Me.EG_R3_HKL)
        Me.TAB_EG.Controls.Add(Me.EG_R4_HKL)
        Me.TAB_EG.Controls.Add(Me.EG_R2_HKL)
        Me.TAB_EG.Controls.Add(Me.EG_R1_HKL)
        Me.TAB_EG.Controls.Add(Me.Label164)
        Me.TAB_EG.Controls.Add(Me.Label165)
        Me.TAB_EG.Controls.Add(Me.EG_Klemmverschraubungen)
        Me.TAB_EG.Controls.Add(Me.Label166)
        Me.TAB_EG.Controls.Add(Me.Label167)
        Me.TAB_EG.Controls.Add(Me.EG_KLEMMLEISTE)
        Me.TAB_EG.Controls.Add(Me.Label168)
        Me.TAB_EG.Controls.Add(Me.Label169)
        Me.TAB_EG.Controls.Add(Me.Label170)
        Me.TAB_EG.Controls.Add(Me.EG_THERMOSTAT)
        Me.TAB_EG.Controls.Add(Me.Label171)
        Me.TAB_EG.Controls.Add(Me.EG_STELLANTRIEBE)
        Me.TAB_EG.Controls.Add(Me.Label172)
        Me.TAB_EG.Controls.Add(Me.Label173)
        Me.TAB_EG.Controls.Add(Me.EG_Multiset)
        Me.TAB_EG.Controls.Add(Me.Label174)
        Me.TAB_EG.Controls.Add(Me.Label175)
        Me.TAB_EG.Controls.Add(Me.Label176)
        Me.TAB_EG.Controls.Add(Me.Label177)
        Me.TAB_EG.Controls.Add(Me.Label178)
        Me.TAB_EG.Controls.Add(Me.Label179)
        Me.TAB_EG.Controls.Add(Me.Label180)
        Me.TAB_EG.Controls.Add(Me.Label181)
        Me.TAB_EG.Controls.Add(Me.Label182)
        Me.TAB_EG.Controls.Add(Me.Label183)
        Me.TAB_EG.Controls.Add(Me.Label184)
        Me.TAB_EG.Controls.Add(Me.EG_KLEBEBAND)
        Me.TAB_EG.Controls.Add(Me.Label185)
        Me.TAB_EG.Controls.Add(Me.EG_Rundprofil)
        Me.TAB_EG.Controls.Add(Me.Label186)
        Me.TAB_EG.Controls.Add(Me.EG_TACKERNADELN)
        Me.TAB_EG.Controls.Add(Me.Label187)
        Me.TAB_EG.Controls.Add(Me.EG_ESTRICHEMULSION)
        Me.TAB_EG.Controls.Add(Me.Label188)
        Me.TAB_EG.Controls.Add(Me.EG_R7_HR)
        Me.TAB_EG.Controls.Add(Me.EG_R8_HR)
        Me.TAB_EG.Controls.Add(Me.EG_R6_HR)
        Me.TAB_EG.Controls.Add(Me.EG_R5_HR)
        Me.TAB_EG.Controls.Add(Me.EG_R3_HR)
        Me.TAB_EG.Controls.Add(Me.EG_R4_HR)
        Me.TAB_EG.Controls.Add(Me.EG_R2_HR)
        Me.TAB_EG.Controls.Add(Me.EG_R1_HR)
        Me.TAB_EG.Controls.Add(Me.EG_R8_VA)
        Me.TAB_EG.Controls.Add(Me.EG_R7_VA)
        Me.TAB_EG.Controls.Add(Me.EG_R6_VA)
        Me.TAB_EG.Controls.Add(Me.EG_R5_VA)
        Me.TAB_EG.Controls.Add(Me.EG_R4_VA)
        Me.TAB_EG.Controls.Add(Me.EG_R3_VA)
        Me.TAB_EG.Controls.Add(Me.EG_R2_VA)
        Me.TAB_EG.Controls.Add(Me.Label189)
        Me.TAB_EG.Controls.Add(Me.EG_R1_VA)
        Me.TAB_EG.Controls.Add(Me.Label190)
        Me.TAB_EG.Controls.Add(Me.EG_12er)
        Me.TAB_EG.Controls.Add(Me.Label191)
        Me.TAB_EG.Controls.Add(Me.EG_11er)
        Me.TAB_EG.Controls.Add(Me.Label192)
        Me.TAB_EG.Controls.Add(Me.EG_10er)
        Me.TAB_EG.Controls.Add(Me.Label193)
        Me.TAB_EG.Controls.Add(Me.EG_9er)
        Me.TAB_EG.Controls.Add(Me.Label194)
        Me.TAB_EG.Controls.Add(Me.EG_8er)
        Me.TAB_EG.Controls.Add(Me.Label195)
        Me.TAB_EG.Controls.Add(Me.EG_7er)
        Me.TAB_EG.Controls.Add(Me.Label196)
        Me.TAB_EG.Controls.Add(Me.EG_6er)
        Me.TAB_EG.Controls.Add(Me.Label197)
        Me.TAB_EG.Controls.Add(Me.EG_5er)
        Me.TAB_EG.Controls.Add(Me.Label198)
        Me.TAB_EG.Controls.Add(Me.EG_4er)
        Me.TAB_EG.Controls.Add(Me.Label199)
        Me.TAB_EG.Controls.Add(Me.EG_3er)
        Me.TAB_EG.Controls.Add(Me.Label200)
        Me.TAB_EG.Controls.Add(Me.EG_2er)
        Me.TAB_EG.Controls.Add(Me.Label201)
        Me.TAB_EG.Controls.Add(Me.Label202)
        Me.TAB_EG.Controls.Add(Me.EG_Randdämmstreifen)
        Me.TAB_EG.Controls.Add(Me.Label203)
        Me.TAB_EG.Controls.Add(Me.EG_FÜHRUNGSBÖGEN)
        Me.TAB_EG.Controls.Add(Me.Label204)
        Me.TAB_EG.Controls.Add(Me.EG_SCHUTZROHR)
        Me.TAB_EG.Controls.Add(Me.Label205)
        Me.TAB_EG.Controls.Add(Me.EG_FUGENSCHUTZPROFIL)
        Me.TAB_EG.Controls.Add(Me.Label206)
        Me.TAB_EG.Controls.Add(Me.Label207)
        Me.TAB_EG.Controls.Add(Me.Label208)
        Me.TAB_EG.Controls.Add(Me.EG_DÄMMUNG)
        Me.TAB_EG.Controls.Add(Me.Label209)
        Me.TAB_EG.Controls.Add(Me.Label210)
        Me.TAB_EG.Controls.Add(Me.Label211)
        Me.TAB_EG.Controls.Add(Me.Label212)
        Me.TAB_EG.Controls.Add(Me.Label213)
        Me.TAB_EG.Controls.Add(Me.Label214)
        Me.TAB_EG.Controls.Add(Me.Label215)
        Me.TAB_EG.Controls.Add(Me.EG_HR)
        Me.TAB_EG.Controls.Add(Me.EG_HK)
        Me.TAB_EG.Controls.Add(Me.EG_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R7_HK)
        Me.TAB_EG.Controls.Add(Me.EG_R8_HK)
        Me.TAB_EG.Controls.Add(Me.EG_R6_HK)
        Me.TAB_EG.Controls.Add(Me.EG_R5_HK)
        Me.TAB_EG.Controls.Add(Me.EG_R7_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R8_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R6_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R5_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R7_B)
        Me.TAB_EG.Controls.Add(Me.EG_R8_B)
        Me.TAB_EG.Controls.Add(Me.EG_R6_B)
        Me.TAB_EG.Controls.Add(Me.EG_R5_B)
        Me.TAB_EG.Controls.Add(Me.EG_R7_L)
        Me.TAB_EG.Controls.Add(Me.EG_R8_L)
        Me.TAB_EG.Controls.Add(Me.EG_R6_L)
        Me.TAB_EG.Controls.Add(Me.EG_R5_L)
        Me.TAB_EG.Controls.Add(Me.EG_R7)
        Me.TAB_EG.Controls.Add(Me.EG_R8)
        Me.TAB_EG.Controls.Add(Me.EG_R6)
        Me.TAB_EG.Controls.Add(Me.EG_R5)
        Me.TAB_EG.Controls.Add(Me.EG_R3_HK)
        Me.TAB_EG.Controls.Add(Me.EG_R4_HK)
        Me.TAB_EG.Controls.Add(Me.EG_R2_HK)
        Me.TAB_EG.Controls.Add(Me.EG_R1_HK)
        Me.TAB_EG.Controls.Add(Me.EG_R3_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R4_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R2_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R1_QM)
        Me.TAB_EG.Controls.Add(Me.EG_R3_B)
        Me.TAB_EG.Controls.Add(Me.EG_R4_B)
        Me.TAB_EG.Controls.Add(Me.EG_R2_B)
        Me.TAB_EG.Controls.Add(Me.EG_R1_B)
        Me.TAB_EG.Controls.Add(Me.EG_R3_L)
        Me.TAB_EG.Controls.Add(Me.EG_R4_L)
        Me.TAB_EG.Controls.Add(Me.EG_R2_L)
        Me.TAB_EG.Controls.Add(Me.EG_R1_L)
        Me.TAB_EG.Controls.Add(Me.EG_R3)
        Me.TAB_EG.Controls.Add(Me.EG_R4)
        Me.TAB_EG.Controls.Add(Me.EG_R2)
        Me.TAB_EG.Controls.Add(Me.EG_R1)
        Me.TAB_EG.Location = New System.Drawing.Point(4, 22)
        Me.TAB_EG.Name = "TAB_EG"
        Me.TAB_EG.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_EG.Size = New System.Drawing.Size(828, 533)
        Me.TAB_EG.TabIndex = 1
        Me.TAB_EG.Text = "Erdgeschoss"
        Me.TAB_EG.UseVisualStyleBackColor = True
        '
        'EG_R11_HKL
        '
        Me.EG_R11_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R11_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R11_HKL.Enabled = False
        Me.EG_R11_HKL.Location = New System.Drawing.Point(391, 356)
        Me.EG_R11_HKL.Name = "EG_R11_HKL"
        Me.EG_R11_HKL.Size = New System.Drawing.Size(34, 13)
        Me.EG_R11_HKL.TabIndex = 87
        Me.EG_R11_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R12_HKL
        '
        Me.EG_R12_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R12_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R12_HKL.Enabled = False
        Me.EG_R12_HKL.Location = New System.Drawing.Point(391, 386)
        Me.EG_R12_HKL.Name = "EG_R12_HKL"
        Me.EG_R12_HKL.Size = New System.Drawing.Size(34, 13)
        Me.EG_R12_HKL.TabIndex = 95
        Me.EG_R12_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R10_HKL
        '
        Me.EG_R10_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R10_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R10_HKL.Enabled = False
        Me.EG_R10_HKL.Location = New System.Drawing.Point(391, 326)
        Me.EG_R10_HKL.Name = "EG_R10_HKL"
        Me.EG_R10_HKL.Size = New System.Drawing.Size(34, 13)
        Me.EG_R10_HKL.TabIndex = 79
        Me.EG_R10_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R9_HKL
        '
        Me.EG_R9_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R9_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R9_HKL.Enabled = False
        Me.EG_R9_HKL.Location = New System.Drawing.Point(391, 296)
        Me.EG_R9_HKL.Name = "EG_R9_HKL"
        Me.EG_R9_HKL.Size = New System.Drawing.Size(34, 13)
        Me.EG_R9_HKL.TabIndex = 71
        Me.EG_R9_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R11_HR
        '
        Me.EG_R11_HR.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R11_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R11_HR.Location = New System.Drawing.Point(351, 356)
        Me.EG_R11_HR.Name = "EG_R11_HR"
        Me.EG_R11_HR.Size = New System.Drawing.Size(34, 20)
        Me.EG_R11_HR.TabIndex = 86
        Me.EG_R11_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R12_HR
        '
        Me.EG_R12_HR.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R12_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R12_HR.Location = New System.Drawing.Point(351, 386)
        Me.EG_R12_HR.Name = "EG_R12_HR"
        Me.EG_R12_HR.Size = New System.Drawing.Size(34, 20)
        Me.EG_R12_HR.TabIndex = 94
        Me.EG_R12_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R10_HR
        '
        Me.EG_R10_HR.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R10_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R10_HR.Location = New System.Drawing.Point(351, 326)
        Me.EG_R10_HR.Name = "EG_R10_HR"
        Me.EG_R10_HR.Size = New System.Drawing.Size(34, 20)
        Me.EG_R10_HR.TabIndex = 78
        Me.EG_R10_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R9_HR
        '
        Me.EG_R9_HR.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R9_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R9_HR.Location = New System.Drawing.Point(351, 296)
        Me.EG_R9_HR.Name = "EG_R9_HR"
        Me.EG_R9_HR.Size = New System.Drawing.Size(34, 20)
        Me.EG_R9_HR.TabIndex = 70
        Me.EG_R9_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R12_VA
        '
        Me.EG_R12_VA.AllowDrop = True
        Me.EG_R12_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.EG_R12_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R12_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EG_R12_VA.FormattingEnabled = True
        Me.EG_R12_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.EG_R12_VA.Location = New System.Drawing.Point(143, 386)
        Me.EG_R12_VA.Name = "EG_R12_VA"
        Me.EG_R12_VA.Size = New System.Drawing.Size(64, 21)
        Me.EG_R12_VA.Sorted = True
        Me.EG_R12_VA.TabIndex = 89
        '
        'EG_R11_VA
        '
        Me.EG_R11_VA.AllowDrop = True
        Me.EG_R11_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.EG_R11_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R11_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EG_R11_VA.FormattingEnabled = True
        Me.EG_R11_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.EG_R11_VA.Location = New System.Drawing.Point(143, 356)
        Me.EG_R11_VA.Name = "EG_R11_VA"
        Me.EG_R11_VA.Size = New System.Drawing.Size(64, 21)
        Me.EG_R11_VA.Sorted = True
        Me.EG_R11_VA.TabIndex = 81
        '
        'EG_R10_VA
        '
        Me.EG_R10_VA.AllowDrop = True
        Me.EG_R10_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.EG_R10_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R10_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EG_R10_VA.FormattingEnabled = True
        Me.EG_R10_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.EG_R10_VA.Location = New System.Drawing.Point(143, 326)
        Me.EG_R10_VA.Name = "EG_R10_VA"
        Me.EG_R10_VA.Size = New System.Drawing.Size(64, 21)
        Me.EG_R10_VA.Sorted = True
        Me.EG_R10_VA.TabIndex = 73
        '
        'EG_R9_VA
        '
        Me.EG_R9_VA.AllowDrop = True
        Me.EG_R9_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.EG_R9_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R9_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EG_R9_VA.FormattingEnabled = True
        Me.EG_R9_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.EG_R9_VA.Location = New System.Drawing.Point(143, 296)
        Me.EG_R9_VA.Name = "EG_R9_VA"
        Me.EG_R9_VA.Size = New System.Drawing.Size(64, 21)
        Me.EG_R9_VA.Sorted = True
        Me.EG_R9_VA.TabIndex = 65
        '
        'EG_R11_HK
        '
        Me.EG_R11_HK.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R11_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R11_HK.Location = New System.Drawing.Point(322, 356)
        Me.EG_R11_HK.Name = "EG_R11_HK"
        Me.EG_R11_HK.Size = New System.Drawing.Size(23, 20)
        Me.EG_R11_HK.TabIndex = 85
        Me.EG_R11_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R12_HK
        '
        Me.EG_R12_HK.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R12_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R12_HK.Location = New System.Drawing.Point(322, 386)
        Me.EG_R12_HK.Name = "EG_R12_HK"
        Me.EG_R12_HK.Size = New System.Drawing.Size(23, 20)
        Me.EG_R12_HK.TabIndex = 93
        Me.EG_R12_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R10_HK
        '
        Me.EG_R10_HK.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R10_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R10_HK.Location = New System.Drawing.Point(322, 326)
        Me.EG_R10_HK.Name = "EG_R10_HK"
        Me.EG_R10_HK.Size = New System.Drawing.Size(23, 20)
        Me.EG_R10_HK.TabIndex = 77
        Me.EG_R10_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R9_HK
        '
        Me.EG_R9_HK.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R9_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R9_HK.Location = New System.Drawing.Point(322, 296)
        Me.EG_R9_HK.Name = "EG_R9_HK"
        Me.EG_R9_HK.Size = New System.Drawing.Size(23, 20)
        Me.EG_R9_HK.TabIndex = 69
        Me.EG_R9_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R11_QM
        '
        Me.EG_R11_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R11_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R11_QM.Location = New System.Drawing.Point(282, 356)
        Me.EG_R11_QM.Name = "EG_R11_QM"
        Me.EG_R11_QM.ReadOnly = True
        Me.EG_R11_QM.Size = New System.Drawing.Size(34, 13)
        Me.EG_R11_QM.TabIndex = 84
        Me.EG_R11_QM.TabStop = False
        Me.EG_R11_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R12_QM
        '
        Me.EG_R12_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R12_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R12_QM.Location = New System.Drawing.Point(282, 386)
        Me.EG_R12_QM.Name = "EG_R12_QM"
        Me.EG_R12_QM.ReadOnly = True
        Me.EG_R12_QM.Size = New System.Drawing.Size(34, 13)
        Me.EG_R12_QM.TabIndex = 92
        Me.EG_R12_QM.TabStop = False
        Me.EG_R12_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R10_QM
        '
        Me.EG_R10_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R10_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R10_QM.Location = New System.Drawing.Point(282, 326)
        Me.EG_R10_QM.Name = "EG_R10_QM"
        Me.EG_R10_QM.ReadOnly = True
        Me.EG_R10_QM.Size = New System.Drawing.Size(34, 13)
        Me.EG_R10_QM.TabIndex = 76
        Me.EG_R10_QM.TabStop = False
        Me.EG_R10_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R9_QM
        '
        Me.EG_R9_QM.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R9_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R9_QM.Location = New System.Drawing.Point(282, 296)
        Me.EG_R9_QM.Name = "EG_R9_QM"
        Me.EG_R9_QM.ReadOnly = True
        Me.EG_R9_QM.Size = New System.Drawing.Size(34, 13)
        Me.EG_R9_QM.TabIndex = 68
        Me.EG_R9_QM.TabStop = False
        Me.EG_R9_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R11_B
        '
        Me.EG_R11_B.Location = New System.Drawing.Point(245, 356)
        Me.EG_R11_B.Name = "EG_R11_B"
        Me.EG_R11_B.Size = New System.Drawing.Size(31, 20)
        Me.EG_R11_B.TabIndex = 83
        Me.EG_R11_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R12_B
        '
        Me.EG_R12_B.Location = New System.Drawing.Point(245, 386)
        Me.EG_R12_B.Name = "EG_R12_B"
        Me.EG_R12_B.Size = New System.Drawing.Size(31, 20)
        Me.EG_R12_B.TabIndex = 91
        Me.EG_R12_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R10_B
        '
        Me.EG_R10_B.Location = New System.Drawing.Point(245, 326)
        Me.EG_R10_B.Name = "EG_R10_B"
        Me.EG_R10_B.Size = New System.Drawing.Size(31, 20)
        Me.EG_R10_B.TabIndex = 75
        Me.EG_R10_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R9_B
        '
        Me.EG_R9_B.Location = New System.Drawing.Point(245, 296)
        Me.EG_R9_B.Name = "EG_R9_B"
        Me.EG_R9_B.Size = New System.Drawing.Size(31, 20)
        Me.EG_R9_B.TabIndex = 67
        Me.EG_R9_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R11_L
        '
        Me.EG_R11_L.Location = New System.Drawing.Point(213, 356)
        Me.EG_R11_L.Name = "EG_R11_L"
        Me.EG_R11_L.Size = New System.Drawing.Size(31, 20)
        Me.EG_R11_L.TabIndex = 82
        Me.EG_R11_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R12_L
        '
        Me.EG_R12_L.Location = New System.Drawing.Point(213, 386)
        Me.EG_R12_L.Name = "EG_R12_L"
        Me.EG_R12_L.Size = New System.Drawing.Size(31, 20)
        Me.EG_R12_L.TabIndex = 90
        Me.EG_R12_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R10_L
        '
        Me.EG_R10_L.Location = New System.Drawing.Point(213, 326)
        Me.EG_R10_L.Name = "EG_R10_L"
        Me.EG_R10_L.Size = New System.Drawing.Size(31, 20)
        Me.EG_R10_L.TabIndex = 74
        Me.EG_R10_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R9_L
        '
        Me.EG_R9_L.Location = New System.Drawing.Point(213, 296)
        Me.EG_R9_L.Name = "EG_R9_L"
        Me.EG_R9_L.Size = New System.Drawing.Size(31, 20)
        Me.EG_R9_L.TabIndex = 66
        Me.EG_R9_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R11
        '
        Me.EG_R11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R11.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EG_R11.Location = New System.Drawing.Point(7, 356)
        Me.EG_R11.MaxLength = 13
        Me.EG_R11.Name = "EG_R11"
        Me.EG_R11.Size = New System.Drawing.Size(130, 20)
        Me.EG_R11.TabIndex = 80
        '
        'EG_R12
        '
        Me.EG_R12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EG_R12.Location = New System.Drawing.Point(7, 386)
        Me.EG_R12.MaxLength = 13
        Me.EG_R12.Name = "EG_R12"
        Me.EG_R12.Size = New System.Drawing.Size(130, 20)
        Me.EG_R12.TabIndex = 88
        '
        'EG_R10
        '
        Me.EG_R10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EG_R10.Location = New System.Drawing.Point(7, 326)
        Me.EG_R10.MaxLength = 13
        Me.EG_R10.Name = "EG_R10"
        Me.EG_R10.Size = New System.Drawing.Size(130, 20)
        Me.EG_R10.TabIndex = 72
        '
        'EG_R9
        '
        Me.EG_R9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EG_R9.Location = New System.Drawing.Point(7, 296)
        Me.EG_R9.MaxLength = 13
        Me.EG_R9.Name = "EG_R9"
        Me.EG_R9.Size = New System.Drawing.Size(130, 20)
        Me.EG_R9.TabIndex = 64
        '
        'L_EG_NAME
        '
        Me.L_EG_NAME.AutoSize = True
        Me.L_EG_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_EG_NAME.Location = New System.Drawing.Point(3, 9)
        Me.L_EG_NAME.Name = "L_EG_NAME"
        Me.L_EG_NAME.Size = New System.Drawing.Size(76, 13)
        Me.L_EG_NAME.TabIndex = 340
        Me.L_EG_NAME.Text = "Geschoßname"
        Me.L_EG_NAME.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EG_NAME
        '
        Me.EG_NAME.BackColor = System.Drawing.SystemColors.Window
        Me.EG_NAME.Location = New System.Drawing.Point(84, 6)
        Me.EG_NAME.Name = "EG_NAME"
        Me.EG_NAME.Size = New System.Drawing.Size(231, 20)
        Me.EG_NAME.TabIndex = 178
        Me.EG_NAME.Text = "Erdgeschoss"
        '
        'EG_MEMO
        '
        Me.EG_MEMO.Location = New System.Drawing.Point(13, 441)
        Me.EG_MEMO.Multiline = True
        Me.EG_MEMO.Name = "EG_MEMO"
        Me.EG_MEMO.Size = New System.Drawing.Size(430, 86)
        Me.EG_MEMO.TabIndex = 96
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(10, 421)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(36, 13)
        Me.Label156.TabIndex = 337
        Me.Label156.Text = "Memo"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(775, 486)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(35, 13)
        Me.Label157.TabIndex = 176
        Me.Label157.Text = "bis 16"
        '
        'EG_SCHRANK16er
        '
        Me.EG_SCHRANK16er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_SCHRANK16er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_SCHRANK16er.Location = New System.Drawing.Point(778, 502)
        Me.EG_SCHRANK16er.Name = "EG_SCHRANK16er"
        Me.EG_SCHRANK16er.Size = New System.Drawing.Size(27, 20)
        Me.EG_SCHRANK16er.TabIndex = 177
        Me.EG_SCHRANK16er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(742, 486)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(35, 13)
        Me.Label158.TabIndex = 174
        Me.Label158.Text = "bis 11"
        '
        'EG_SCHRANK11er
        '
        Me.EG_SCHRANK11er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_SCHRANK11er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_SCHRANK11er.Location = New System.Drawing.Point(745, 502)
        Me.EG_SCHRANK11er.Name = "EG_SCHRANK11er"
        Me.EG_SCHRANK11er.Size = New System.Drawing.Size(27, 20)
        Me.EG_SCHRANK11er.TabIndex = 175
        Me.EG_SCHRANK11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(676, 486)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(29, 13)
        Me.Label159.TabIndex = 172
        Me.Label159.Text = "bis 9"
        '
        'EG_SCHRANK9er
        '
        Me.EG_SCHRANK9er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_SCHRANK9er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_SCHRANK9er.Location = New System.Drawing.Point(679, 502)
        Me.EG_SCHRANK9er.Name = "EG_SCHRANK9er"
        Me.EG_SCHRANK9er.Size = New System.Drawing.Size(27, 20)
        Me.EG_SCHRANK9er.TabIndex = 173
        Me.EG_SCHRANK9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(579, 486)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(29, 13)
        Me.Label160.TabIndex = 170
        Me.Label160.Text = "bis 6"
        '
        'EG_SCHRANK6er
        '
        Me.EG_SCHRANK6er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_SCHRANK6er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_SCHRANK6er.Location = New System.Drawing.Point(582, 502)
        Me.EG_SCHRANK6er.Name = "EG_SCHRANK6er"
        Me.EG_SCHRANK6er.Size = New System.Drawing.Size(27, 20)
        Me.EG_SCHRANK6er.TabIndex = 171
        Me.EG_SCHRANK6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(482, 486)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(29, 13)
        Me.Label161.TabIndex = 168
        Me.Label161.Text = "bis 3"
        '
        'EG_SCHRANK3er
        '
        Me.EG_SCHRANK3er.BackColor = System.Drawing.SystemColors.Window
        Me.EG_SCHRANK3er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_SCHRANK3er.Location = New System.Drawing.Point(485, 502)
        Me.EG_SCHRANK3er.Name = "EG_SCHRANK3er"
        Me.EG_SCHRANK3er.Size = New System.Drawing.Size(27, 20)
        Me.EG_SCHRANK3er.TabIndex = 169
        Me.EG_SCHRANK3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(449, 472)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(53, 13)
        Me.Label162.TabIndex = 326
        Me.Label162.Text = "Schränke"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(386, 37)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(55, 13)
        Me.Label163.TabIndex = 325
        Me.Label163.Text = "HK Länge"
        '
        'EG_R7_HKL
        '
        Me.EG_R7_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R7_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R7_HKL.Enabled = False
        Me.EG_R7_HKL.Location = New System.Drawing.Point(391, 236)
        Me.EG_R7_HKL.Name = "EG_R7_HKL"
        Me.EG_R7_HKL.Size = New System.Drawing.Size(34, 13)
        Me.EG_R7_HKL.TabIndex = 55
        Me.EG_R7_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R8_HKL
        '
        Me.EG_R8_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R8_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R8_HKL.Enabled = False
        Me.EG_R8_HKL.Location = New System.Drawing.Point(391, 266)
        Me.EG_R8_HKL.Name = "EG_R8_HKL"
        Me.EG_R8_HKL.Size = New System.Drawing.Size(34, 13)
        Me.EG_R8_HKL.TabIndex = 63
        Me.EG_R8_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R6_HKL
        '
        Me.EG_R6_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R6_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R6_HKL.Enabled = False
        Me.EG_R6_HKL.Location = New System.Drawing.Point(391, 206)
        Me.EG_R6_HKL.Name = "EG_R6_HKL"
        Me.EG_R6_HKL.Size = New System.Drawing.Size(34, 13)
        Me.EG_R6_HKL.TabIndex = 47
        Me.EG_R6_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R5_HKL
        '
        Me.EG_R5_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R5_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R5_HKL.Enabled = False
        Me.EG_R5_HKL.Location = New System.Drawing.Point(391, 176)
        Me.EG_R5_HKL.Name = "EG_R5_HKL"
        Me.EG_R5_HKL.Size = New System.Drawing.Size(34, 13)
        Me.EG_R5_HKL.TabIndex = 39
        Me.EG_R5_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R3_HKL
        '
        Me.EG_R3_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R3_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R3_HKL.Enabled = False
        Me.EG_R3_HKL.Location = New System.Drawing.Point(391, 116)
        Me.EG_R3_HKL.Name = "EG_R3_HKL"
        Me.EG_R3_HKL.Size = New System.Drawing.Size(34, 13)
        Me.EG_R3_HKL.TabIndex = 23
        Me.EG_R3_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R4_HKL
        '
        Me.EG_R4_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R4_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R4_HKL.Enabled = False
        Me.EG_R4_HKL.Location = New System.Drawing.Point(391, 146)
        Me.EG_R4_HKL.Name = "EG_R4_HKL"
        Me.EG_R4_HKL.Size = New System.Drawing.Size(34, 13)
        Me.EG_R4_HKL.TabIndex = 31
        Me.EG_R4_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R2_HKL
        '
        Me.EG_R2_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R2_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R2_HKL.Enabled = False
        Me.EG_R2_HKL.Location = New System.Drawing.Point(391, 86)
        Me.EG_R2_HKL.Name = "EG_R2_HKL"
        Me.EG_R2_HKL.Size = New System.Drawing.Size(34, 13)
        Me.EG_R2_HKL.TabIndex = 15
        Me.EG_R2_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R1_HKL
        '
        Me.EG_R1_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.EG_R1_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_R1_HKL.Enabled = False
        Me.EG_R1_HKL.Location = New System.Drawing.Point(391, 56)
        Me.EG_R1_HKL.Name = "EG_R1_HKL"
        Me.EG_R1_HKL.Size = New System.Drawing.Size(34, 13)
        Me.EG_R1_HKL.TabIndex = 7
        Me.EG_R1_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(803, 108)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(17, 13)
        Me.Label164.TabIndex = 106
        Me.Label164.Text = "St"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(636, 109)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(121, 13)
        Me.Label165.TabIndex = 104
        Me.Label165.Text = "Klemmverschraubungen"
        '
        'EG_Klemmverschraubungen
        '
        Me.EG_Klemmverschraubungen.BackColor = System.Drawing.SystemColors.Control
        Me.EG_Klemmverschraubungen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_Klemmverschraubungen.Location = New System.Drawing.Point(754, 108)
        Me.EG_Klemmverschraubungen.Name = "EG_Klemmverschraubungen"
        Me.EG_Klemmverschraubungen.ReadOnly = True
        Me.EG_Klemmverschraubungen.Size = New System.Drawing.Size(43, 13)
        Me.EG_Klemmverschraubungen.TabIndex = 105
        Me.EG_Klemmverschraubungen.TabStop = False
        Me.EG_Klemmverschraubungen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(794, 397)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(17, 13)
        Me.Label166.TabIndex = 145
        Me.Label166.Text = "St"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(627, 395)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(62, 13)
        Me.Label167.TabIndex = 143
        Me.Label167.Text = "Klemmleiste"
        '
        'EG_KLEMMLEISTE
        '
        Me.EG_KLEMMLEISTE.AccessibleRole = System.Windows.Forms.AccessibleRole.OutlineButton
        Me.EG_KLEMMLEISTE.BackColor = System.Drawing.SystemColors.Window
        Me.EG_KLEMMLEISTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_KLEMMLEISTE.Location = New System.Drawing.Point(745, 395)
        Me.EG_KLEMMLEISTE.Name = "EG_KLEMMLEISTE"
        Me.EG_KLEMMLEISTE.Size = New System.Drawing.Size(43, 20)
        Me.EG_KLEMMLEISTE.TabIndex = 144
        Me.EG_KLEMMLEISTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(794, 371)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(17, 13)
        Me.Label168.TabIndex = 142
        Me.Label168.Text = "St"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(603, 296)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(17, 13)
        Me.Label169.TabIndex = 139
        Me.Label169.Text = "St"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(627, 372)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(84, 13)
        Me.Label170.TabIndex = 140
        Me.Label170.Text = "Raumthermostat"
        '
        'EG_THERMOSTAT
        '
        Me.EG_THERMOSTAT.BackColor = System.Drawing.SystemColors.Window
        Me.EG_THERMOSTAT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_THERMOSTAT.Location = New System.Drawing.Point(745, 369)
        Me.EG_THERMOSTAT.Name = "EG_THERMOSTAT"
        Me.EG_THERMOSTAT.Size = New System.Drawing.Size(43, 20)
        Me.EG_THERMOSTAT.TabIndex = 141
        Me.EG_THERMOSTAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(466, 297)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(59, 13)
        Me.Label171.TabIndex = 137
        Me.Label171.Text = "Stellantrieb"
        '
        'EG_STELLANTRIEBE
        '
        Me.EG_STELLANTRIEBE.BackColor = System.Drawing.SystemColors.Control
        Me.EG_STELLANTRIEBE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_STELLANTRIEBE.Location = New System.Drawing.Point(555, 297)
        Me.EG_STELLANTRIEBE.Name = "EG_STELLANTRIEBE"
        Me.EG_STELLANTRIEBE.ReadOnly = True
        Me.EG_STELLANTRIEBE.Size = New System.Drawing.Size(43, 13)
        Me.EG_STELLANTRIEBE.TabIndex = 138
        Me.EG_STELLANTRIEBE.TabStop = False
        Me.EG_STELLANTRIEBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(803, 153)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(17, 13)
        Me.Label172.TabIndex = 115
        Me.Label172.Text = "St"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(636, 154)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(43, 13)
        Me.Label173.TabIndex = 113
        Me.Label173.Text = "Multiset"
        '
        'EG_Multiset
        '
        Me.EG_Multiset.BackColor = System.Drawing.SystemColors.Control
        Me.EG_Multiset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_Multiset.Location = New System.Drawing.Point(754, 153)
        Me.EG_Multiset.Name = "EG_Multiset"
        Me.EG_Multiset.ReadOnly = True
        Me.EG_Multiset.Size = New System.Drawing.Size(43, 13)
        Me.EG_Multiset.TabIndex = 114
        Me.EG_Multiset.TabStop = False
        Me.EG_Multiset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(803, 178)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(15, 13)
        Me.Label174.TabIndex = 121
        Me.Label174.Text = "m"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(803, 131)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(15, 13)
        Me.Label175.TabIndex = 112
        Me.Label175.Text = "m"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(603, 179)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(17, 13)
        Me.Label176.TabIndex = 118
        Me.Label176.Text = "St"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(603, 261)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(9, 13)
        Me.Label177.TabIndex = 133
        Me.Label177.Text = "l"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(803, 234)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(15, 13)
        Me.Label178.TabIndex = 128
        Me.Label178.Text = "m"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(603, 234)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(17, 13)
        Me.Label179.TabIndex = 125
        Me.Label179.Text = "St"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(803, 260)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(15, 13)
        Me.Label180.TabIndex = 136
        Me.Label180.Text = "m"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(802, 208)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(20, 13)
        Me.Label181.TabIndex = 130
        Me.Label181.Text = "St."
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(603, 132)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(21, 13)
        Me.Label182.TabIndex = 109
        Me.Label182.Text = "qm"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(603, 109)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(15, 13)
        Me.Label183.TabIndex = 103
        Me.Label183.Text = "m"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(636, 179)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(58, 13)
        Me.Label184.TabIndex = 119
        Me.Label184.Text = "Klebeband"
        '
        'EG_KLEBEBAND
        '
        Me.EG_KLEBEBAND.BackColor = System.Drawing.SystemColors.Control
        Me.EG_KLEBEBAND.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_KLEBEBAND.Location = New System.Drawing.Point(754, 179)
        Me.EG_KLEBEBAND.Name = "EG_KLEBEBAND"
        Me.EG_KLEBEBAND.ReadOnly = True
        Me.EG_KLEBEBAND.Size = New System.Drawing.Size(43, 13)
        Me.EG_KLEBEBAND.TabIndex = 120
        Me.EG_KLEBEBAND.TabStop = False
        Me.EG_KLEBEBAND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(636, 132)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(55, 13)
        Me.Label185.TabIndex = 110
        Me.Label185.Text = "Rundprofil"
        '
        'EG_Rundprofil
        '
        Me.EG_Rundprofil.BackColor = System.Drawing.SystemColors.Control
        Me.EG_Rundprofil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_Rundprofil.Location = New System.Drawing.Point(754, 131)
        Me.EG_Rundprofil.Name = "EG_Rundprofil"
        Me.EG_Rundprofil.ReadOnly = True
        Me.EG_Rundprofil.Size = New System.Drawing.Size(43, 13)
        Me.EG_Rundprofil.TabIndex = 111
        Me.EG_Rundprofil.TabStop = False
        Me.EG_Rundprofil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(466, 179)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(73, 13)
        Me.Label186.TabIndex = 116
        Me.Label186.Text = "Tackernadeln"
        '
        'EG_TACKERNADELN
        '
        Me.EG_TACKERNADELN.BackColor = System.Drawing.SystemColors.Control
        Me.EG_TACKERNADELN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_TACKERNADELN.Location = New System.Drawing.Point(555, 179)
        Me.EG_TACKERNADELN.Name = "EG_TACKERNADELN"
        Me.EG_TACKERNADELN.ReadOnly = True
        Me.EG_TACKERNADELN.Size = New System.Drawing.Size(43, 13)
        Me.EG_TACKERNADELN.TabIndex = 117
        Me.EG_TACKERNADELN.TabStop = False
        Me.EG_TACKERNADELN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(466, 261)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(80, 13)
        Me.Label187.TabIndex = 131
        Me.Label187.Text = "Estrichemulsion"
        '
        'EG_ESTRICHEMULSION
        '
        Me.EG_ESTRICHEMULSION.BackColor = System.Drawing.SystemColors.Control
        Me.EG_ESTRICHEMULSION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EG_ESTRICHEMULSION.Location = New System.Drawing.Point(555, 260)
        Me.EG_ESTRICHEMULSION.Name = "EG_ESTRICHEMULSION"
        Me.EG_ESTRICHEMULSION.ReadOnly = True
        Me.EG_ESTRICHEMULSION.Size = New System.Drawing.Size(43, 13)
        Me.EG_ESTRICHEMULSION.TabIndex = 132
        Me.EG_ESTRICHEMULSION.TabStop = False
        Me.EG_ESTRICHEMULSION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(348, 37)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(30, 13)
        Me.Label188.TabIndex = 215
        Me.Label188.Text = "Rohr"
        '
        'EG_R7_HR
        '
        Me.EG_R7_HR.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R7_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R7_HR.Location = New System.Drawing.Point(351, 236)
        Me.EG_R7_HR.Name = "EG_R7_HR"
        Me.EG_R7_HR.Size = New System.Drawing.Size(34, 20)
        Me.EG_R7_HR.TabIndex = 54
        Me.EG_R7_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R8_HR
        '
        Me.EG_R8_HR.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R8_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R8_HR.Location = New System.Drawing.Point(351, 266)
        Me.EG_R8_HR.Name = "EG_R8_HR"
        Me.EG_R8_HR.Size = New System.Drawing.Size(34, 20)
        Me.EG_R8_HR.TabIndex = 62
        Me.EG_R8_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R6_HR
        '
        Me.EG_R6_HR.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R6_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R6_HR.Location = New System.Drawing.Point(351, 206)
        Me.EG_R6_HR.Name = "EG_R6_HR"
        Me.EG_R6_HR.Size = New System.Drawing.Size(34, 20)
        Me.EG_R6_HR.TabIndex = 46
        Me.EG_R6_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R5_HR
        '
        Me.EG_R5_HR.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R5_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R5_HR.Location = New System.Drawing.Point(351, 176)
        Me.EG_R5_HR.Name = "EG_R5_HR"
        Me.EG_R5_HR.Size = New System.Drawing.Size(34, 20)
        Me.EG_R5_HR.TabIndex = 38
        Me.EG_R5_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R3_HR
        '
        Me.EG_R3_HR.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R3_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R3_HR.Location = New System.Drawing.Point(351, 116)
        Me.EG_R3_HR.Name = "EG_R3_HR"
        Me.EG_R3_HR.Size = New System.Drawing.Size(34, 20)
        Me.EG_R3_HR.TabIndex = 22
        Me.EG_R3_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R4_HR
        '
        Me.EG_R4_HR.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R4_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R4_HR.Location = New System.Drawing.Point(351, 146)
        Me.EG_R4_HR.Name = "EG_R4_HR"
        Me.EG_R4_HR.Size = New System.Drawing.Size(34, 20)
        Me.EG_R4_HR.TabIndex = 30
        Me.EG_R4_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R2_HR
        '
        Me.EG_R2_HR.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R2_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R2_HR.Location = New System.Drawing.Point(351, 86)
        Me.EG_R2_HR.Name = "EG_R2_HR"
        Me.EG_R2_HR.Size = New System.Drawing.Size(34, 20)
        Me.EG_R2_HR.TabIndex = 14
        Me.EG_R2_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R1_HR
        '
        Me.EG_R1_HR.BackColor = System.Drawing.SystemColors.Window
        Me.EG_R1_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EG_R1_HR.Location = New System.Drawing.Point(351, 56)
        Me.EG_R1_HR.Name = "EG_R1_HR"
        Me.EG_R1_HR.Size = New System.Drawing.Size(34, 20)
        Me.EG_R1_HR.TabIndex = 6
        Me.EG_R1_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EG_R8_VA
        '
        Me.EG_R8_VA.AllowDrop = True
        Me.EG_R8_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.EG_R8_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R8_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EG_R8_VA.FormattingEnabled = True
        Me.EG_R8_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.EG_R8_VA.Location = New System.Drawing.Point(143, 266)
        Me.EG_R8_VA.Name = "EG_R8_VA"
        Me.EG_R8_VA.Size = New System.Drawing.Size(64, 21)
        Me.EG_R8_VA.Sorted = True
        Me.EG_R8_VA.TabIndex = 57
        '
        'EG_R7_VA
        '
        Me.EG_R7_VA.AllowDrop = True
        Me.EG_R7_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.EG_R7_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EG_R7_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EG_R7_VA.FormattingEnabled = True
        Me.EG_R7_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
    End Sub

End Class
