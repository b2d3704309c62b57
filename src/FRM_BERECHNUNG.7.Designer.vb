Partial Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form


    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.OG1_R7_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R8_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R8_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R8_HK.Location = New System.Drawing.Point(322, 266)
        Me.OG1_R8_HK.Name = "OG1_R8_HK"
        Me.OG1_R8_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG1_R8_HK.TabIndex = 61
        Me.OG1_R8_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R6_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R6_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R6_HK.Location = New System.Drawing.Point(322, 206)
        Me.OG1_R6_HK.Name = "OG1_R6_HK"
        Me.OG1_R6_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG1_R6_HK.TabIndex = 45
        Me.OG1_R6_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R5_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R5_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R5_HK.Location = New System.Drawing.Point(322, 176)
        Me.OG1_R5_HK.Name = "OG1_R5_HK"
        Me.OG1_R5_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG1_R5_HK.TabIndex = 37
        Me.OG1_R5_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R7_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R7_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R7_QM.Location = New System.Drawing.Point(282, 236)
        Me.OG1_R7_QM.Name = "OG1_R7_QM"
        Me.OG1_R7_QM.ReadOnly = True
        Me.OG1_R7_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R7_QM.TabIndex = 52
        Me.OG1_R7_QM.TabStop = False
        Me.OG1_R7_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R8_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R8_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R8_QM.Location = New System.Drawing.Point(282, 266)
        Me.OG1_R8_QM.Name = "OG1_R8_QM"
        Me.OG1_R8_QM.ReadOnly = True
        Me.OG1_R8_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R8_QM.TabIndex = 60
        Me.OG1_R8_QM.TabStop = False
        Me.OG1_R8_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R6_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R6_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R6_QM.Location = New System.Drawing.Point(282, 206)
        Me.OG1_R6_QM.Name = "OG1_R6_QM"
        Me.OG1_R6_QM.ReadOnly = True
        Me.OG1_R6_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R6_QM.TabIndex = 44
        Me.OG1_R6_QM.TabStop = False
        Me.OG1_R6_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R5_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R5_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R5_QM.Location = New System.Drawing.Point(282, 176)
        Me.OG1_R5_QM.Name = "OG1_R5_QM"
        Me.OG1_R5_QM.ReadOnly = True
        Me.OG1_R5_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R5_QM.TabIndex = 36
        Me.OG1_R5_QM.TabStop = False
        Me.OG1_R5_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R7_B.Location = New System.Drawing.Point(245, 236)
        Me.OG1_R7_B.Name = "OG1_R7_B"
        Me.OG1_R7_B.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R7_B.TabIndex = 51
        Me.OG1_R7_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R8_B.Location = New System.Drawing.Point(245, 266)
        Me.OG1_R8_B.Name = "OG1_R8_B"
        Me.OG1_R8_B.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R8_B.TabIndex = 59
        Me.OG1_R8_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R6_B.Location = New System.Drawing.Point(245, 206)
        Me.OG1_R6_B.Name = "OG1_R6_B"
        Me.OG1_R6_B.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R6_B.TabIndex = 43
        Me.OG1_R6_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R5_B.Location = New System.Drawing.Point(245, 176)
        Me.OG1_R5_B.Name = "OG1_R5_B"
        Me.OG1_R5_B.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R5_B.TabIndex = 35
        Me.OG1_R5_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R7_L.Location = New System.Drawing.Point(213, 236)
        Me.OG1_R7_L.Name = "OG1_R7_L"
        Me.OG1_R7_L.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R7_L.TabIndex = 50
        Me.OG1_R7_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R8_L.Location = New System.Drawing.Point(213, 266)
        Me.OG1_R8_L.Name = "OG1_R8_L"
        Me.OG1_R8_L.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R8_L.TabIndex = 58
        Me.OG1_R8_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R6_L.Location = New System.Drawing.Point(213, 206)
        Me.OG1_R6_L.Name = "OG1_R6_L"
        Me.OG1_R6_L.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R6_L.TabIndex = 42
        Me.OG1_R6_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R5_L.Location = New System.Drawing.Point(213, 176)
        Me.OG1_R5_L.Name = "OG1_R5_L"
        Me.OG1_R5_L.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R5_L.TabIndex = 34
        Me.OG1_R5_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG1_R7.Location = New System.Drawing.Point(7, 236)
        Me.OG1_R7.MaxLength = 13
        Me.OG1_R7.Name = "OG1_R7"
        Me.OG1_R7.Size = New System.Drawing.Size(130, 20)
        Me.OG1_R7.TabIndex = 48
        Me.OG1_R8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG1_R8.Location = New System.Drawing.Point(7, 266)
        Me.OG1_R8.MaxLength = 13
        Me.OG1_R8.Name = "OG1_R8"
        Me.OG1_R8.Size = New System.Drawing.Size(130, 20)
        Me.OG1_R8.TabIndex = 56
        Me.OG1_R6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG1_R6.Location = New System.Drawing.Point(7, 206)
        Me.OG1_R6.MaxLength = 13
        Me.OG1_R6.Name = "OG1_R6"
        Me.OG1_R6.Size = New System.Drawing.Size(130, 20)
        Me.OG1_R6.TabIndex = 40
        Me.OG1_R5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG1_R5.Location = New System.Drawing.Point(7, 176)
        Me.OG1_R5.MaxLength = 13
        Me.OG1_R5.Name = "OG1_R5"
        Me.OG1_R5.Size = New System.Drawing.Size(130, 20)
        Me.OG1_R5.TabIndex = 32
        Me.OG1_R3_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R3_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R3_HK.Location = New System.Drawing.Point(322, 116)
        Me.OG1_R3_HK.Name = "OG1_R3_HK"
        Me.OG1_R3_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG1_R3_HK.TabIndex = 21
        Me.OG1_R3_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R4_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R4_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R4_HK.Location = New System.Drawing.Point(322, 146)
        Me.OG1_R4_HK.Name = "OG1_R4_HK"
        Me.OG1_R4_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG1_R4_HK.TabIndex = 29
        Me.OG1_R4_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R2_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R2_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R2_HK.Location = New System.Drawing.Point(322, 86)
        Me.OG1_R2_HK.Name = "OG1_R2_HK"
        Me.OG1_R2_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG1_R2_HK.TabIndex = 13
        Me.OG1_R2_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R1_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG1_R1_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG1_R1_HK.Location = New System.Drawing.Point(322, 56)
        Me.OG1_R1_HK.Name = "OG1_R1_HK"
        Me.OG1_R1_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG1_R1_HK.TabIndex = 5
        Me.OG1_R1_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R3_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R3_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R3_QM.Location = New System.Drawing.Point(282, 116)
        Me.OG1_R3_QM.Name = "OG1_R3_QM"
        Me.OG1_R3_QM.ReadOnly = True
        Me.OG1_R3_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R3_QM.TabIndex = 20
        Me.OG1_R3_QM.TabStop = False
        Me.OG1_R3_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R4_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R4_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R4_QM.Location = New System.Drawing.Point(282, 146)
        Me.OG1_R4_QM.Name = "OG1_R4_QM"
        Me.OG1_R4_QM.ReadOnly = True
        Me.OG1_R4_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R4_QM.TabIndex = 28
        Me.OG1_R4_QM.TabStop = False
        Me.OG1_R4_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R2_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R2_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R2_QM.Location = New System.Drawing.Point(282, 86)
        Me.OG1_R2_QM.Name = "OG1_R2_QM"
        Me.OG1_R2_QM.ReadOnly = True
        Me.OG1_R2_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R2_QM.TabIndex = 12
        Me.OG1_R2_QM.TabStop = False
        Me.OG1_R2_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R1_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG1_R1_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG1_R1_QM.Location = New System.Drawing.Point(282, 56)
        Me.OG1_R1_QM.Name = "OG1_R1_QM"
        Me.OG1_R1_QM.ReadOnly = True
        Me.OG1_R1_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG1_R1_QM.TabIndex = 4
        Me.OG1_R1_QM.TabStop = False
        Me.OG1_R1_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R3_B.Location = New System.Drawing.Point(245, 116)
        Me.OG1_R3_B.Name = "OG1_R3_B"
        Me.OG1_R3_B.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R3_B.TabIndex = 19
        Me.OG1_R3_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R4_B.Location = New System.Drawing.Point(245, 146)
        Me.OG1_R4_B.Name = "OG1_R4_B"
        Me.OG1_R4_B.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R4_B.TabIndex = 27
        Me.OG1_R4_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R2_B.Location = New System.Drawing.Point(245, 86)
        Me.OG1_R2_B.Name = "OG1_R2_B"
        Me.OG1_R2_B.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R2_B.TabIndex = 11
        Me.OG1_R2_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R1_B.Location = New System.Drawing.Point(245, 56)
        Me.OG1_R1_B.Name = "OG1_R1_B"
        Me.OG1_R1_B.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R1_B.TabIndex = 3
        Me.OG1_R1_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R3_L.Location = New System.Drawing.Point(213, 116)
        Me.OG1_R3_L.Name = "OG1_R3_L"
        Me.OG1_R3_L.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R3_L.TabIndex = 18
        Me.OG1_R3_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R4_L.Location = New System.Drawing.Point(213, 146)
        Me.OG1_R4_L.Name = "OG1_R4_L"
        Me.OG1_R4_L.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R4_L.TabIndex = 26
        Me.OG1_R4_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R2_L.Location = New System.Drawing.Point(213, 86)
        Me.OG1_R2_L.Name = "OG1_R2_L"
        Me.OG1_R2_L.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R2_L.TabIndex = 10
        Me.OG1_R2_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R1_L.Location = New System.Drawing.Point(213, 56)
        Me.OG1_R1_L.Name = "OG1_R1_L"
        Me.OG1_R1_L.Size = New System.Drawing.Size(31, 20)
        Me.OG1_R1_L.TabIndex = 2
        Me.OG1_R1_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG1_R3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG1_R3.Location = New System.Drawing.Point(7, 116)
        Me.OG1_R3.MaxLength = 13
        Me.OG1_R3.Name = "OG1_R3"
        Me.OG1_R3.Size = New System.Drawing.Size(130, 20)
        Me.OG1_R3.TabIndex = 16
        Me.OG1_R4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG1_R4.Location = New System.Drawing.Point(7, 146)
        Me.OG1_R4.MaxLength = 13
        Me.OG1_R4.Name = "OG1_R4"
        Me.OG1_R4.Size = New System.Drawing.Size(130, 20)
        Me.OG1_R4.TabIndex = 24
        Me.OG1_R2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG1_R2.Location = New System.Drawing.Point(7, 86)
        Me.OG1_R2.MaxLength = 13
        Me.OG1_R2.Name = "OG1_R2"
        Me.OG1_R2.Size = New System.Drawing.Size(130, 20)
        Me.OG1_R2.TabIndex = 8
        Me.OG1_R1.AutoCompleteCustomSource.AddRange(New String() {"Bad", "WC", "Wohnzimmer", "Kind 1", "Kind 2", "Kind 3", "Kind 4", "Kinderzimmer", "Flur", "Küche", "Hauswirtschaftsraum", "Esszimmer", "Büro", "Schlafzimmer", "Ankleide"})
        Me.OG1_R1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG1_R1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG1_R1.Location = New System.Drawing.Point(7, 56)
        Me.OG1_R1.MaxLength = 13
        Me.OG1_R1.Name = "OG1_R1"
        Me.OG1_R1.Size = New System.Drawing.Size(130, 20)
        Me.OG1_R1.TabIndex = 0
        Me.TAB_OG2.Controls.Add(Me.OG2_R11_HKL)
        Me.TAB_OG2.Controls.Add(Me.OG2_R12_HKL)
        Me.TAB_OG2.Controls.Add(Me.OG2_R10_HKL)
        Me.TAB_OG2.Controls.Add(Me.OG2_R9_HKL)
        Me.TAB_OG2.Controls.Add(Me.OG2_R11_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_R12_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_R10_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_R9_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_R12_VA)
        Me.TAB_OG2.Controls.Add(Me.OG2_R11_VA)
        Me.TAB_OG2.Controls.Add(Me.OG2_R10_VA)
        Me.TAB_OG2.Controls.Add(Me.OG2_R9_VA)
        Me.TAB_OG2.Controls.Add(Me.OG2_R11_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_R12_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_R10_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_R9_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_R11_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R12_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R10_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R9_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R11_B)
        Me.TAB_OG2.Controls.Add(Me.OG2_R12_B)
        Me.TAB_OG2.Controls.Add(Me.OG2_R10_B)
        Me.TAB_OG2.Controls.Add(Me.OG2_R9_B)
        Me.TAB_OG2.Controls.Add(Me.OG2_R11_L)
        Me.TAB_OG2.Controls.Add(Me.OG2_R12_L)
        Me.TAB_OG2.Controls.Add(Me.OG2_R10_L)
        Me.TAB_OG2.Controls.Add(Me.OG2_R9_L)
        Me.TAB_OG2.Controls.Add(Me.OG2_R11)
        Me.TAB_OG2.Controls.Add(Me.OG2_R12)
        Me.TAB_OG2.Controls.Add(Me.OG2_R10)
        Me.TAB_OG2.Controls.Add(Me.OG2_R9)
        Me.TAB_OG2.Controls.Add(Me.L_OG2_NAME)
        Me.TAB_OG2.Controls.Add(Me.OG2_NAME)
        Me.TAB_OG2.Controls.Add(Me.OG2_MEMO)
        Me.TAB_OG2.Controls.Add(Me.Label276)
        Me.TAB_OG2.Controls.Add(Me.Label277)
        Me.TAB_OG2.Controls.Add(Me.OG2_Schrank16er)
        Me.TAB_OG2.Controls.Add(Me.Label278)
        Me.TAB_OG2.Controls.Add(Me.OG2_Schrank11er)
        Me.TAB_OG2.Controls.Add(Me.Label279)
        Me.TAB_OG2.Controls.Add(Me.OG2_Schrank9er)
        Me.TAB_OG2.Controls.Add(Me.Label280)
        Me.TAB_OG2.Controls.Add(Me.OG2_Schrank6er)
        Me.TAB_OG2.Controls.Add(Me.Label281)
        Me.TAB_OG2.Controls.Add(Me.OG2_Schrank3er)
        Me.TAB_OG2.Controls.Add(Me.Label282)
        Me.TAB_OG2.Controls.Add(Me.Label283)
        Me.TAB_OG2.Controls.Add(Me.OG2_R7_HKL)
        Me.TAB_OG2.Controls.Add(Me.OG2_R8_HKL)
        Me.TAB_OG2.Controls.Add(Me.OG2_R6_HKL)
        Me.TAB_OG2.Controls.Add(Me.OG2_R5_HKL)
        Me.TAB_OG2.Controls.Add(Me.OG2_R3_HKL)
        Me.TAB_OG2.Controls.Add(Me.OG2_R4_HKL)
        Me.TAB_OG2.Controls.Add(Me.OG2_R2_HKL)
        Me.TAB_OG2.Controls.Add(Me.OG2_R1_HKL)
        Me.TAB_OG2.Controls.Add(Me.Label284)
        Me.TAB_OG2.Controls.Add(Me.Label285)
        Me.TAB_OG2.Controls.Add(Me.OG2_KLEMMVERSCHRAUBUNGEN)
        Me.TAB_OG2.Controls.Add(Me.Label286)
        Me.TAB_OG2.Controls.Add(Me.Label287)
        Me.TAB_OG2.Controls.Add(Me.OG2_KLEMMLEISTE)
        Me.TAB_OG2.Controls.Add(Me.Label288)
        Me.TAB_OG2.Controls.Add(Me.Label289)
        Me.TAB_OG2.Controls.Add(Me.Label290)
        Me.TAB_OG2.Controls.Add(Me.OG2_THERMOSTAT)
        Me.TAB_OG2.Controls.Add(Me.Label291)
        Me.TAB_OG2.Controls.Add(Me.OG2_STELLANTRIEBE)
        Me.TAB_OG2.Controls.Add(Me.Label292)
        Me.TAB_OG2.Controls.Add(Me.Label293)
        Me.TAB_OG2.Controls.Add(Me.OG2_MULTISET)
        Me.TAB_OG2.Controls.Add(Me.Label294)
        Me.TAB_OG2.Controls.Add(Me.Label295)
        Me.TAB_OG2.Controls.Add(Me.Label296)
        Me.TAB_OG2.Controls.Add(Me.Label297)
        Me.TAB_OG2.Controls.Add(Me.Label298)
        Me.TAB_OG2.Controls.Add(Me.Label299)
        Me.TAB_OG2.Controls.Add(Me.Label300)
        Me.TAB_OG2.Controls.Add(Me.Label301)
        Me.TAB_OG2.Controls.Add(Me.Label302)
        Me.TAB_OG2.Controls.Add(Me.Label303)
        Me.TAB_OG2.Controls.Add(Me.Label304)
        Me.TAB_OG2.Controls.Add(Me.OG2_KLEBEBAND)
        Me.TAB_OG2.Controls.Add(Me.Label305)
        Me.TAB_OG2.Controls.Add(Me.OG2_RUNDPROFIL)
        Me.TAB_OG2.Controls.Add(Me.Label306)
        Me.TAB_OG2.Controls.Add(Me.OG2_TACKERNADELN)
        Me.TAB_OG2.Controls.Add(Me.Label307)
        Me.TAB_OG2.Controls.Add(Me.OG2_ESTRICHEMULSION)
        Me.TAB_OG2.Controls.Add(Me.Label308)
        Me.TAB_OG2.Controls.Add(Me.OG2_R7_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_R8_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_R6_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_R5_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_R3_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_R4_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_R2_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_R1_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_R8_VA)
        Me.TAB_OG2.Controls.Add(Me.OG2_R7_VA)
        Me.TAB_OG2.Controls.Add(Me.OG2_R6_VA)
        Me.TAB_OG2.Controls.Add(Me.OG2_R5_VA)
        Me.TAB_OG2.Controls.Add(Me.OG2_R4_VA)
        Me.TAB_OG2.Controls.Add(Me.OG2_R3_VA)
        Me.TAB_OG2.Controls.Add(Me.OG2_R2_VA)
        Me.TAB_OG2.Controls.Add(Me.Label309)
        Me.TAB_OG2.Controls.Add(Me.OG2_R1_VA)
        Me.TAB_OG2.Controls.Add(Me.Label310)
        Me.TAB_OG2.Controls.Add(Me.OG2_12er)
        Me.TAB_OG2.Controls.Add(Me.Label311)
        Me.TAB_OG2.Controls.Add(Me.OG2_11er)
        Me.TAB_OG2.Controls.Add(Me.Label312)
        Me.TAB_OG2.Controls.Add(Me.OG2_10er)
        Me.TAB_OG2.Controls.Add(Me.Label313)
        Me.TAB_OG2.Controls.Add(Me.OG2_9er)
        Me.TAB_OG2.Controls.Add(Me.Label314)
        Me.TAB_OG2.Controls.Add(Me.OG2_8er)
        Me.TAB_OG2.Controls.Add(Me.Label315)
        Me.TAB_OG2.Controls.Add(Me.OG2_7er)
        Me.TAB_OG2.Controls.Add(Me.Label316)
        Me.TAB_OG2.Controls.Add(Me.OG2_6er)
        Me.TAB_OG2.Controls.Add(Me.Label317)
        Me.TAB_OG2.Controls.Add(Me.OG2_5er)
        Me.TAB_OG2.Controls.Add(Me.Label318)
        Me.TAB_OG2.Controls.Add(Me.OG2_4er)
        Me.TAB_OG2.Controls.Add(Me.Label319)
        Me.TAB_OG2.Controls.Add(Me.OG2_3er)
        Me.TAB_OG2.Controls.Add(Me.Label320)
        Me.TAB_OG2.Controls.Add(Me.OG2_2er)
        Me.TAB_OG2.Controls.Add(Me.Label321)
        Me.TAB_OG2.Controls.Add(Me.Label322)
        Me.TAB_OG2.Controls.Add(Me.OG2_RANDDÄMMSTREIFEN)
        Me.TAB_OG2.Controls.Add(Me.Label323)
        Me.TAB_OG2.Controls.Add(Me.OG2_FÜHRUNGSBÖGEN)
        Me.TAB_OG2.Controls.Add(Me.Label324)
        Me.TAB_OG2.Controls.Add(Me.OG2_SCHUTZROHR)
        Me.TAB_OG2.Controls.Add(Me.Label325)
        Me.TAB_OG2.Controls.Add(Me.OG2_FUGENSCHUTZPROFIL)
        Me.TAB_OG2.Controls.Add(Me.Label326)
        Me.TAB_OG2.Controls.Add(Me.Label327)
        Me.TAB_OG2.Controls.Add(Me.Label328)
        Me.TAB_OG2.Controls.Add(Me.OG2_DÄMMUNG)
        Me.TAB_OG2.Controls.Add(Me.Label329)
        Me.TAB_OG2.Controls.Add(Me.Label330)
        Me.TAB_OG2.Controls.Add(Me.Label331)
        Me.TAB_OG2.Controls.Add(Me.Label332)
        Me.TAB_OG2.Controls.Add(Me.Label333)
        Me.TAB_OG2.Controls.Add(Me.Label334)
        Me.TAB_OG2.Controls.Add(Me.Label335)
        Me.TAB_OG2.Controls.Add(Me.OG2_HR)
        Me.TAB_OG2.Controls.Add(Me.OG2_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R7_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_R8_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_R6_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_R5_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_R7_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R8_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R6_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R5_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R7_B)
        Me.TAB_OG2.Controls.Add(Me.OG2_R8_B)
        Me.TAB_OG2.Controls.Add(Me.OG2_R6_B)
        Me.TAB_OG2.Controls.Add(Me.OG2_R5_B)
        Me.TAB_OG2.Controls.Add(Me.OG2_R7_L)
        Me.TAB_OG2.Controls.Add(Me.OG2_R8_L)
        Me.TAB_OG2.Controls.Add(Me.OG2_R6_L)
        Me.TAB_OG2.Controls.Add(Me.OG2_R5_L)
        Me.TAB_OG2.Controls.Add(Me.OG2_R7)
        Me.TAB_OG2.Controls.Add(Me.OG2_R8)
        Me.TAB_OG2.Controls.Add(Me.OG2_R6)
        Me.TAB_OG2.Controls.Add(Me.OG2_R5)
        Me.TAB_OG2.Controls.Add(Me.OG2_R3_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_R4_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_R2_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_R1_HK)
        Me.TAB_OG2.Controls.Add(Me.OG2_R3_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R4_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R2_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R1_QM)
        Me.TAB_OG2.Controls.Add(Me.OG2_R3_B)
        Me.TAB_OG2.Controls.Add(Me.OG2_R4_B)
        Me.TAB_OG2.Controls.Add(Me.OG2_R2_B)
        Me.TAB_OG2.Controls.Add(Me.OG2_R1_B)
        Me.TAB_OG2.Controls.Add(Me.OG2_R3_L)
        Me.TAB_OG2.Controls.Add(Me.OG2_R4_L)
        Me.TAB_OG2.Controls.Add(Me.OG2_R2_L)
        Me.TAB_OG2.Controls.Add(Me.OG2_R1_L)
        Me.TAB_OG2.Controls.Add(Me.OG2_R3)
        Me.TAB_OG2.Controls.Add(Me.OG2_R4)
        Me.TAB_OG2.Controls.Add(Me.OG2_R2)
        Me.TAB_OG2.Controls.Add(Me.OG2_R1)
        Me.TAB_OG2.Location = New System.Drawing.Point(4, 22)
        Me.TAB_OG2.Name = "TAB_OG2"
        Me.TAB_OG2.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_OG2.Size = New System.Drawing.Size(828, 533)
        Me.TAB_OG2.TabIndex = 3
        Me.TAB_OG2.Text = "2. OG"
        Me.TAB_OG2.UseVisualStyleBackColor = True
        Me.OG2_R11_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R11_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R11_HKL.Enabled = False
        Me.OG2_R11_HKL.Location = New System.Drawing.Point(391, 356)
        Me.OG2_R11_HKL.Name = "OG2_R11_HKL"
        Me.OG2_R11_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R11_HKL.TabIndex = 87
        Me.OG2_R11_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R12_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R12_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R12_HKL.Enabled = False
        Me.OG2_R12_HKL.Location = New System.Drawing.Point(391, 386)
        Me.OG2_R12_HKL.Name = "OG2_R12_HKL"
        Me.OG2_R12_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R12_HKL.TabIndex = 95
        Me.OG2_R12_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R10_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R10_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R10_HKL.Enabled = False
        Me.OG2_R10_HKL.Location = New System.Drawing.Point(391, 326)
        Me.OG2_R10_HKL.Name = "OG2_R10_HKL"
        Me.OG2_R10_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R10_HKL.TabIndex = 79
        Me.OG2_R10_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R9_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R9_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R9_HKL.Enabled = False
        Me.OG2_R9_HKL.Location = New System.Drawing.Point(391, 296)
        Me.OG2_R9_HKL.Name = "OG2_R9_HKL"
        Me.OG2_R9_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R9_HKL.TabIndex = 71
        Me.OG2_R9_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R11_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R11_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R11_HR.Location = New System.Drawing.Point(351, 356)
        Me.OG2_R11_HR.Name = "OG2_R11_HR"
        Me.OG2_R11_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG2_R11_HR.TabIndex = 86
        Me.OG2_R11_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R12_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R12_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R12_HR.Location = New System.Drawing.Point(351, 386)
        Me.OG2_R12_HR.Name = "OG2_R12_HR"
        Me.OG2_R12_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG2_R12_HR.TabIndex = 94
        Me.OG2_R12_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R10_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R10_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R10_HR.Location = New System.Drawing.Point(351, 326)
        Me.OG2_R10_HR.Name = "OG2_R10_HR"
        Me.OG2_R10_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG2_R10_HR.TabIndex = 78
        Me.OG2_R10_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R9_HR.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R9_HR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R9_HR.Location = New System.Drawing.Point(351, 296)
        Me.OG2_R9_HR.Name = "OG2_R9_HR"
        Me.OG2_R9_HR.Size = New System.Drawing.Size(34, 20)
        Me.OG2_R9_HR.TabIndex = 70
        Me.OG2_R9_HR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R12_VA.AllowDrop = True
        Me.OG2_R12_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG2_R12_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R12_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG2_R12_VA.FormattingEnabled = True
        Me.OG2_R12_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R12_VA.Location = New System.Drawing.Point(143, 386)
        Me.OG2_R12_VA.Name = "OG2_R12_VA"
        Me.OG2_R12_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG2_R12_VA.Sorted = True
        Me.OG2_R12_VA.TabIndex = 89
        Me.OG2_R11_VA.AllowDrop = True
        Me.OG2_R11_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG2_R11_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R11_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG2_R11_VA.FormattingEnabled = True
        Me.OG2_R11_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R11_VA.Location = New System.Drawing.Point(143, 356)
        Me.OG2_R11_VA.Name = "OG2_R11_VA"
        Me.OG2_R11_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG2_R11_VA.Sorted = True
        Me.OG2_R11_VA.TabIndex = 81
        Me.OG2_R10_VA.AllowDrop = True
        Me.OG2_R10_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG2_R10_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R10_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG2_R10_VA.FormattingEnabled = True
        Me.OG2_R10_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R10_VA.Location = New System.Drawing.Point(143, 326)
        Me.OG2_R10_VA.Name = "OG2_R10_VA"
        Me.OG2_R10_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG2_R10_VA.Sorted = True
        Me.OG2_R10_VA.TabIndex = 73
        Me.OG2_R9_VA.AllowDrop = True
        Me.OG2_R9_VA.AutoCompleteCustomSource.AddRange(New String() {"100 mm", "150 mm", "200 mm", "250 mm"})
        Me.OG2_R9_VA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R9_VA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.OG2_R9_VA.FormattingEnabled = True
        Me.OG2_R9_VA.Items.AddRange(New Object() {"100 mm", "150 mm", "200 mm", "250 mm", "300 mm"})
        Me.OG2_R9_VA.Location = New System.Drawing.Point(143, 296)
        Me.OG2_R9_VA.Name = "OG2_R9_VA"
        Me.OG2_R9_VA.Size = New System.Drawing.Size(64, 21)
        Me.OG2_R9_VA.Sorted = True
        Me.OG2_R9_VA.TabIndex = 65
        Me.OG2_R11_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R11_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R11_HK.Location = New System.Drawing.Point(322, 356)
        Me.OG2_R11_HK.Name = "OG2_R11_HK"
        Me.OG2_R11_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG2_R11_HK.TabIndex = 85
        Me.OG2_R11_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R12_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R12_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R12_HK.Location = New System.Drawing.Point(322, 386)
        Me.OG2_R12_HK.Name = "OG2_R12_HK"
        Me.OG2_R12_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG2_R12_HK.TabIndex = 93
        Me.OG2_R12_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R10_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R10_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R10_HK.Location = New System.Drawing.Point(322, 326)
        Me.OG2_R10_HK.Name = "OG2_R10_HK"
        Me.OG2_R10_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG2_R10_HK.TabIndex = 77
        Me.OG2_R10_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R9_HK.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_R9_HK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_R9_HK.Location = New System.Drawing.Point(322, 296)
        Me.OG2_R9_HK.Name = "OG2_R9_HK"
        Me.OG2_R9_HK.Size = New System.Drawing.Size(23, 20)
        Me.OG2_R9_HK.TabIndex = 69
        Me.OG2_R9_HK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R11_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R11_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R11_QM.Location = New System.Drawing.Point(282, 356)
        Me.OG2_R11_QM.Name = "OG2_R11_QM"
        Me.OG2_R11_QM.ReadOnly = True
        Me.OG2_R11_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R11_QM.TabIndex = 84
        Me.OG2_R11_QM.TabStop = False
        Me.OG2_R11_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R12_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R12_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R12_QM.Location = New System.Drawing.Point(282, 386)
        Me.OG2_R12_QM.Name = "OG2_R12_QM"
        Me.OG2_R12_QM.ReadOnly = True
        Me.OG2_R12_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R12_QM.TabIndex = 92
        Me.OG2_R12_QM.TabStop = False
        Me.OG2_R12_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R10_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R10_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R10_QM.Location = New System.Drawing.Point(282, 326)
        Me.OG2_R10_QM.Name = "OG2_R10_QM"
        Me.OG2_R10_QM.ReadOnly = True
        Me.OG2_R10_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R10_QM.TabIndex = 76
        Me.OG2_R10_QM.TabStop = False
        Me.OG2_R10_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R9_QM.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R9_QM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R9_QM.Location = New System.Drawing.Point(282, 296)
        Me.OG2_R9_QM.Name = "OG2_R9_QM"
        Me.OG2_R9_QM.ReadOnly = True
        Me.OG2_R9_QM.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R9_QM.TabIndex = 68
        Me.OG2_R9_QM.TabStop = False
        Me.OG2_R9_QM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R11_B.Location = New System.Drawing.Point(245, 356)
        Me.OG2_R11_B.Name = "OG2_R11_B"
        Me.OG2_R11_B.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R11_B.TabIndex = 83
        Me.OG2_R11_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R12_B.Location = New System.Drawing.Point(245, 386)
        Me.OG2_R12_B.Name = "OG2_R12_B"
        Me.OG2_R12_B.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R12_B.TabIndex = 91
        Me.OG2_R12_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R10_B.Location = New System.Drawing.Point(245, 326)
        Me.OG2_R10_B.Name = "OG2_R10_B"
        Me.OG2_R10_B.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R10_B.TabIndex = 75
        Me.OG2_R10_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R9_B.Location = New System.Drawing.Point(245, 296)
        Me.OG2_R9_B.Name = "OG2_R9_B"
        Me.OG2_R9_B.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R9_B.TabIndex = 67
        Me.OG2_R9_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R11_L.Location = New System.Drawing.Point(213, 356)
        Me.OG2_R11_L.Name = "OG2_R11_L"
        Me.OG2_R11_L.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R11_L.TabIndex = 82
        Me.OG2_R11_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R12_L.Location = New System.Drawing.Point(213, 386)
        Me.OG2_R12_L.Name = "OG2_R12_L"
        Me.OG2_R12_L.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R12_L.TabIndex = 90
        Me.OG2_R12_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R10_L.Location = New System.Drawing.Point(213, 326)
        Me.OG2_R10_L.Name = "OG2_R10_L"
        Me.OG2_R10_L.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R10_L.TabIndex = 74
        Me.OG2_R10_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R9_L.Location = New System.Drawing.Point(213, 296)
        Me.OG2_R9_L.Name = "OG2_R9_L"
        Me.OG2_R9_L.Size = New System.Drawing.Size(31, 20)
        Me.OG2_R9_L.TabIndex = 66
        Me.OG2_R9_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R11.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG2_R11.Location = New System.Drawing.Point(7, 356)
        Me.OG2_R11.MaxLength = 13
        Me.OG2_R11.Name = "OG2_R11"
        Me.OG2_R11.Size = New System.Drawing.Size(130, 20)
        Me.OG2_R11.TabIndex = 80
        Me.OG2_R12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG2_R12.Location = New System.Drawing.Point(7, 386)
        Me.OG2_R12.MaxLength = 13
        Me.OG2_R12.Name = "OG2_R12"
        Me.OG2_R12.Size = New System.Drawing.Size(130, 20)
        Me.OG2_R12.TabIndex = 88
        Me.OG2_R10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG2_R10.Location = New System.Drawing.Point(7, 326)
        Me.OG2_R10.MaxLength = 13
        Me.OG2_R10.Name = "OG2_R10"
        Me.OG2_R10.Size = New System.Drawing.Size(130, 20)
        Me.OG2_R10.TabIndex = 72
        Me.OG2_R9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.OG2_R9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.OG2_R9.Location = New System.Drawing.Point(7, 296)
        Me.OG2_R9.MaxLength = 13
        Me.OG2_R9.Name = "OG2_R9"
        Me.OG2_R9.Size = New System.Drawing.Size(130, 20)
        Me.OG2_R9.TabIndex = 64
        Me.L_OG2_NAME.AutoSize = True
        Me.L_OG2_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_OG2_NAME.Location = New System.Drawing.Point(3, 9)
        Me.L_OG2_NAME.Name = "L_OG2_NAME"
        Me.L_OG2_NAME.Size = New System.Drawing.Size(76, 13)
        Me.L_OG2_NAME.TabIndex = 498
        Me.L_OG2_NAME.Text = "Geschoßname"
        Me.L_OG2_NAME.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.OG2_NAME.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_NAME.Location = New System.Drawing.Point(84, 6)
        Me.OG2_NAME.Name = "OG2_NAME"
        Me.OG2_NAME.Size = New System.Drawing.Size(231, 20)
        Me.OG2_NAME.TabIndex = 178
        Me.OG2_NAME.Text = "2. Etage"
        Me.OG2_MEMO.Location = New System.Drawing.Point(13, 441)
        Me.OG2_MEMO.Multiline = True
        Me.OG2_MEMO.Name = "OG2_MEMO"
        Me.OG2_MEMO.Size = New System.Drawing.Size(430, 86)
        Me.OG2_MEMO.TabIndex = 96
        Me.Label276.AutoSize = True
        Me.Label276.Location = New System.Drawing.Point(10, 421)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(36, 13)
        Me.Label276.TabIndex = 495
        Me.Label276.Text = "Memo"
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(775, 486)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(35, 13)
        Me.Label277.TabIndex = 176
        Me.Label277.Text = "bis 16"
        Me.OG2_Schrank16er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_Schrank16er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_Schrank16er.Location = New System.Drawing.Point(778, 502)
        Me.OG2_Schrank16er.Name = "OG2_Schrank16er"
        Me.OG2_Schrank16er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_Schrank16er.TabIndex = 177
        Me.OG2_Schrank16er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(742, 486)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(35, 13)
        Me.Label278.TabIndex = 174
        Me.Label278.Text = "bis 11"
        Me.OG2_Schrank11er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_Schrank11er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_Schrank11er.Location = New System.Drawing.Point(745, 502)
        Me.OG2_Schrank11er.Name = "OG2_Schrank11er"
        Me.OG2_Schrank11er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_Schrank11er.TabIndex = 175
        Me.OG2_Schrank11er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(676, 486)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(29, 13)
        Me.Label279.TabIndex = 172
        Me.Label279.Text = "bis 9"
        Me.OG2_Schrank9er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_Schrank9er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_Schrank9er.Location = New System.Drawing.Point(679, 502)
        Me.OG2_Schrank9er.Name = "OG2_Schrank9er"
        Me.OG2_Schrank9er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_Schrank9er.TabIndex = 173
        Me.OG2_Schrank9er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(579, 486)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(29, 13)
        Me.Label280.TabIndex = 170
        Me.Label280.Text = "bis 6"
        Me.OG2_Schrank6er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_Schrank6er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_Schrank6er.Location = New System.Drawing.Point(582, 502)
        Me.OG2_Schrank6er.Name = "OG2_Schrank6er"
        Me.OG2_Schrank6er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_Schrank6er.TabIndex = 171
        Me.OG2_Schrank6er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(482, 486)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(29, 13)
        Me.Label281.TabIndex = 168
        Me.Label281.Text = "bis 3"
        Me.OG2_Schrank3er.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_Schrank3er.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_Schrank3er.Location = New System.Drawing.Point(485, 502)
        Me.OG2_Schrank3er.Name = "OG2_Schrank3er"
        Me.OG2_Schrank3er.Size = New System.Drawing.Size(27, 20)
        Me.OG2_Schrank3er.TabIndex = 169
        Me.OG2_Schrank3er.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(449, 472)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(53, 13)
        Me.Label282.TabIndex = 484
        Me.Label282.Text = "Schränke"
        Me.Label283.AutoSize = True
        Me.Label283.Location = New System.Drawing.Point(386, 37)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(55, 13)
        Me.Label283.TabIndex = 483
        Me.Label283.Text = "HK Länge"
        Me.OG2_R7_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R7_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R7_HKL.Enabled = False
        Me.OG2_R7_HKL.Location = New System.Drawing.Point(391, 236)
        Me.OG2_R7_HKL.Name = "OG2_R7_HKL"
        Me.OG2_R7_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R7_HKL.TabIndex = 55
        Me.OG2_R7_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R8_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R8_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R8_HKL.Enabled = False
        Me.OG2_R8_HKL.Location = New System.Drawing.Point(391, 266)
        Me.OG2_R8_HKL.Name = "OG2_R8_HKL"
        Me.OG2_R8_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R8_HKL.TabIndex = 63
        Me.OG2_R8_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R6_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R6_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R6_HKL.Enabled = False
        Me.OG2_R6_HKL.Location = New System.Drawing.Point(391, 206)
        Me.OG2_R6_HKL.Name = "OG2_R6_HKL"
        Me.OG2_R6_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R6_HKL.TabIndex = 47
        Me.OG2_R6_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R5_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R5_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R5_HKL.Enabled = False
        Me.OG2_R5_HKL.Location = New System.Drawing.Point(391, 176)
        Me.OG2_R5_HKL.Name = "OG2_R5_HKL"
        Me.OG2_R5_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R5_HKL.TabIndex = 39
        Me.OG2_R5_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R3_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R3_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R3_HKL.Enabled = False
        Me.OG2_R3_HKL.Location = New System.Drawing.Point(391, 116)
        Me.OG2_R3_HKL.Name = "OG2_R3_HKL"
        Me.OG2_R3_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R3_HKL.TabIndex = 23
        Me.OG2_R3_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R4_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R4_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R4_HKL.Enabled = False
        Me.OG2_R4_HKL.Location = New System.Drawing.Point(391, 146)
        Me.OG2_R4_HKL.Name = "OG2_R4_HKL"
        Me.OG2_R4_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R4_HKL.TabIndex = 31
        Me.OG2_R4_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R2_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R2_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R2_HKL.Enabled = False
        Me.OG2_R2_HKL.Location = New System.Drawing.Point(391, 86)
        Me.OG2_R2_HKL.Name = "OG2_R2_HKL"
        Me.OG2_R2_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R2_HKL.TabIndex = 15
        Me.OG2_R2_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OG2_R1_HKL.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_R1_HKL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_R1_HKL.Enabled = False
        Me.OG2_R1_HKL.Location = New System.Drawing.Point(391, 56)
        Me.OG2_R1_HKL.Name = "OG2_R1_HKL"
        Me.OG2_R1_HKL.Size = New System.Drawing.Size(34, 13)
        Me.OG2_R1_HKL.TabIndex = 7
        Me.OG2_R1_HKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label284.AutoSize = True
        Me.Label284.Location = New System.Drawing.Point(803, 108)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(17, 13)
        Me.Label284.TabIndex = 106
        Me.Label284.Text = "St"
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(636, 109)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(121, 13)
        Me.Label285.TabIndex = 104
        Me.Label285.Text = "Klemmverschraubungen"
        Me.OG2_KLEMMVERSCHRAUBUNGEN.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_KLEMMVERSCHRAUBUNGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_KLEMMVERSCHRAUBUNGEN.Location = New System.Drawing.Point(754, 108)
        Me.OG2_KLEMMVERSCHRAUBUNGEN.Name = "OG2_KLEMMVERSCHRAUBUNGEN"
        Me.OG2_KLEMMVERSCHRAUBUNGEN.ReadOnly = True
        Me.OG2_KLEMMVERSCHRAUBUNGEN.Size = New System.Drawing.Size(43, 13)
        Me.OG2_KLEMMVERSCHRAUBUNGEN.TabIndex = 105
        Me.OG2_KLEMMVERSCHRAUBUNGEN.TabStop = False
        Me.OG2_KLEMMVERSCHRAUBUNGEN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label286.AutoSize = True
        Me.Label286.Location = New System.Drawing.Point(794, 397)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(17, 13)
        Me.Label286.TabIndex = 145
        Me.Label286.Text = "St"
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(627, 395)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(62, 13)
        Me.Label287.TabIndex = 143
        Me.Label287.Text = "Klemmleiste"
        Me.OG2_KLEMMLEISTE.AccessibleRole = System.Windows.Forms.AccessibleRole.OutlineButton
        Me.OG2_KLEMMLEISTE.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_KLEMMLEISTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_KLEMMLEISTE.Location = New System.Drawing.Point(745, 395)
        Me.OG2_KLEMMLEISTE.Name = "OG2_KLEMMLEISTE"
        Me.OG2_KLEMMLEISTE.Size = New System.Drawing.Size(43, 20)
        Me.OG2_KLEMMLEISTE.TabIndex = 144
        Me.OG2_KLEMMLEISTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(794, 371)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(17, 13)
        Me.Label288.TabIndex = 142
        Me.Label288.Text = "St"
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(603, 296)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(17, 13)
        Me.Label289.TabIndex = 139
        Me.Label289.Text = "St"
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(627, 372)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(84, 13)
        Me.Label290.TabIndex = 140
        Me.Label290.Text = "Raumthermostat"
        Me.OG2_THERMOSTAT.BackColor = System.Drawing.SystemColors.Window
        Me.OG2_THERMOSTAT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OG2_THERMOSTAT.Location = New System.Drawing.Point(745, 369)
        Me.OG2_THERMOSTAT.Name = "OG2_THERMOSTAT"
        Me.OG2_THERMOSTAT.Size = New System.Drawing.Size(43, 20)
        Me.OG2_THERMOSTAT.TabIndex = 141
        Me.OG2_THERMOSTAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label291.AutoSize = True
        Me.Label291.Location = New System.Drawing.Point(466, 297)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(59, 13)
        Me.Label291.TabIndex = 137
        Me.Label291.Text = "Stellantrieb"
        Me.OG2_STELLANTRIEBE.BackColor = System.Drawing.SystemColors.Control
        Me.OG2_STELLANTRIEBE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OG2_STELLANTRIEBE.Location = New System.Drawing.Point(555, 297)
        Me.OG2_STELLANTRIEBE.Name = "OG2_STELLANTRIEBE"
        Me.OG2_STELLANTRIEBE.ReadOnly = True
        Me.OG2_STELLANTRIEBE.Size = New System.Drawing.Size(43, 13)
        Me.OG2_STELLANTRIEBE.TabIndex = 138
    End Sub

End Class
