Partial Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox112.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox112.Location = New System.Drawing.Point(281, 154)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(34, 13)
        Me.TextBox112.TabIndex = 45
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox113.Location = New System.Drawing.Point(174, 203)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(31, 20)
        Me.TextBox113.TabIndex = 26
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox114.Location = New System.Drawing.Point(174, 229)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(31, 20)
        Me.TextBox114.TabIndex = 30
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox115.Location = New System.Drawing.Point(174, 177)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(31, 20)
        Me.TextBox115.TabIndex = 22
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox116.Location = New System.Drawing.Point(174, 151)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(31, 20)
        Me.TextBox116.TabIndex = 18
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox117.Location = New System.Drawing.Point(142, 203)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(31, 20)
        Me.TextBox117.TabIndex = 25
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox118.Location = New System.Drawing.Point(142, 229)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(31, 20)
        Me.TextBox118.TabIndex = 29
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox119.Location = New System.Drawing.Point(142, 177)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(31, 20)
        Me.TextBox119.TabIndex = 21
        Me.TextBox119.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox120.Location = New System.Drawing.Point(142, 151)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(31, 20)
        Me.TextBox120.TabIndex = 17
        Me.TextBox120.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox121.Location = New System.Drawing.Point(6, 203)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(130, 20)
        Me.TextBox121.TabIndex = 24
        Me.TextBox122.Location = New System.Drawing.Point(6, 229)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(130, 20)
        Me.TextBox122.TabIndex = 28
        Me.TextBox123.Location = New System.Drawing.Point(6, 177)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(130, 20)
        Me.TextBox123.TabIndex = 20
        Me.TextBox124.Location = New System.Drawing.Point(6, 151)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(130, 20)
        Me.TextBox124.TabIndex = 16
        Me.TextBox125.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox125.Location = New System.Drawing.Point(321, 102)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(23, 13)
        Me.TextBox125.TabIndex = 32
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox126.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox126.Location = New System.Drawing.Point(321, 128)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(23, 13)
        Me.TextBox126.TabIndex = 31
        Me.TextBox126.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox127.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox127.Location = New System.Drawing.Point(321, 76)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(23, 13)
        Me.TextBox127.TabIndex = 30
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox128.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox128.Location = New System.Drawing.Point(321, 50)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(23, 13)
        Me.TextBox128.TabIndex = 29
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox129.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox129.Location = New System.Drawing.Point(281, 102)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(34, 13)
        Me.TextBox129.TabIndex = 28
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox130.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox130.Location = New System.Drawing.Point(281, 128)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(34, 13)
        Me.TextBox130.TabIndex = 27
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox131.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox131.Location = New System.Drawing.Point(281, 76)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(34, 13)
        Me.TextBox131.TabIndex = 25
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox132.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox132.Location = New System.Drawing.Point(281, 50)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(34, 13)
        Me.TextBox132.TabIndex = 24
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox133.Location = New System.Drawing.Point(174, 99)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(31, 20)
        Me.TextBox133.TabIndex = 10
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox134.Location = New System.Drawing.Point(174, 125)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(31, 20)
        Me.TextBox134.TabIndex = 14
        Me.TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox135.Location = New System.Drawing.Point(174, 73)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(31, 20)
        Me.TextBox135.TabIndex = 6
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox136.Location = New System.Drawing.Point(174, 47)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(31, 20)
        Me.TextBox136.TabIndex = 2
        Me.TextBox136.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox137.Location = New System.Drawing.Point(142, 99)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(31, 20)
        Me.TextBox137.TabIndex = 9
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox138.Location = New System.Drawing.Point(142, 125)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(31, 20)
        Me.TextBox138.TabIndex = 13
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox139.Location = New System.Drawing.Point(142, 73)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(31, 20)
        Me.TextBox139.TabIndex = 5
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox140.Location = New System.Drawing.Point(142, 47)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(31, 20)
        Me.TextBox140.TabIndex = 1
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox141.Location = New System.Drawing.Point(6, 99)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(130, 20)
        Me.TextBox141.TabIndex = 8
        Me.TextBox142.Location = New System.Drawing.Point(6, 125)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(130, 20)
        Me.TextBox142.TabIndex = 12
        Me.TextBox143.Location = New System.Drawing.Point(6, 73)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(130, 20)
        Me.TextBox143.TabIndex = 4
        Me.TextBox144.Location = New System.Drawing.Point(6, 47)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(130, 20)
        Me.TextBox144.TabIndex = 0
        '
        'BTN_ANGEBOT
        '
        Me.BTN_ANGEBOT.Location = New System.Drawing.Point(893, 11)
        Me.BTN_ANGEBOT.Name = "BTN_ANGEBOT"
        Me.BTN_ANGEBOT.Size = New System.Drawing.Size(63, 45)
        Me.BTN_ANGEBOT.TabIndex = 1
        Me.BTN_ANGEBOT.Text = "Angebot"
        Me.BTN_ANGEBOT.UseVisualStyleBackColor = True
        '
        'BTN_SPEICHERN
        '
        Me.BTN_SPEICHERN.Location = New System.Drawing.Point(812, 35)
        Me.BTN_SPEICHERN.Name = "BTN_SPEICHERN"
        Me.BTN_SPEICHERN.Size = New System.Drawing.Size(75, 21)
        Me.BTN_SPEICHERN.TabIndex = 151
        Me.BTN_SPEICHERN.Text = "Speichern"
        Me.BTN_SPEICHERN.UseVisualStyleBackColor = True
        '
        'BTN_LADEN
        '
        Me.BTN_LADEN.Location = New System.Drawing.Point(812, 12)
        Me.BTN_LADEN.Name = "BTN_LADEN"
        Me.BTN_LADEN.Size = New System.Drawing.Size(75, 22)
        Me.BTN_LADEN.TabIndex = 152
        Me.BTN_LADEN.Text = "Laden"
        Me.BTN_LADEN.UseVisualStyleBackColor = True
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'LadenToolStripMenuItem
        '
        Me.LadenToolStripMenuItem.Name = "LadenToolStripMenuItem"
        Me.LadenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LadenToolStripMenuItem.Text = "Laden"
        '
        'PB_LOGO
        '
        Me.PB_LOGO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB_LOGO.Location = New System.Drawing.Point(4, 568)
        Me.PB_LOGO.Name = "PB_LOGO"
        Me.PB_LOGO.Size = New System.Drawing.Size(115, 32)
        Me.PB_LOGO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_LOGO.TabIndex = 153
        Me.PB_LOGO.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(21, 259)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(83, 300)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 63
        Me.PictureBox1.TabStop = False
        '
        'FRM_BERECHNUNG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(973, 608)
        Me.Controls.Add(Me.PB_LOGO)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.BTN_LADEN)
        Me.Controls.Add(Me.BTN_SPEICHERN)
        Me.Controls.Add(Me.BTN_ANGEBOT)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.L_INPUT_SYSTEM)
        Me.Controls.Add(Me.INPUT_SYSTEM)
        Me.Controls.Add(Me.TAB)
        Me.Name = "FRM_BERECHNUNG"
        Me.Text = "Fußbodenheizungsschnellkalkulation"
        Me.TAB.ResumeLayout(False)
        Me.TAB_PROJEKTDATEN.ResumeLayout(False)
        Me.TAB_PROJEKTDATEN.PerformLayout()
        Me.TAB_KG.ResumeLayout(False)
        Me.TAB_KG.PerformLayout()
        Me.TAB_EG.ResumeLayout(False)
        Me.TAB_EG.PerformLayout()
        Me.TAB_OG1.ResumeLayout(False)
        Me.TAB_OG1.PerformLayout()
        Me.TAB_OG2.ResumeLayout(False)
        Me.TAB_OG2.PerformLayout()
        Me.TAB_DG.ResumeLayout(False)
        Me.TAB_DG.PerformLayout()
        Me.TAB_INFO.ResumeLayout(False)
        Me.TAB_INFO.PerformLayout()
        CType(Me.PB_LOGO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
