<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_LANG_CHOOSER
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_LANG_CHOOSER))
        Me.BTN_DE = New System.Windows.Forms.Button()
        Me.BTN_EN = New System.Windows.Forms.Button()
        Me.BTN_IT = New System.Windows.Forms.Button()
        Me.BTN_HU = New System.Windows.Forms.Button()
        Me.BTN_SL = New System.Windows.Forms.Button()
        Me.SER1 = New System.Windows.Forms.TextBox()
        Me.SER2 = New System.Windows.Forms.TextBox()
        Me.SER3 = New System.Windows.Forms.TextBox()
        Me.SER4 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PRICELIST = New System.Windows.Forms.TextBox()
        Me.BTN_SAVE = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.langselection = New System.Windows.Forms.PictureBox()
        Me.Freizeichnung = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.USERNAME = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.langselection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BTN_DE
        '
        Me.BTN_DE.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_DE.ForeColor = System.Drawing.Color.Gray
        Me.BTN_DE.Image = My.Resources.DE
        Me.BTN_DE.Location = New System.Drawing.Point(107, 224)
        Me.BTN_DE.Name = "BTN_DE"
        Me.BTN_DE.Size = New System.Drawing.Size(94, 56)
        Me.BTN_DE.TabIndex = 15
        Me.BTN_DE.Text = "DE"
        Me.BTN_DE.UseVisualStyleBackColor = True
        '
        'BTN_EN
        '
        Me.BTN_EN.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_EN.ForeColor = System.Drawing.Color.Gray
        Me.BTN_EN.Image = My.Resources.EN
        Me.BTN_EN.Location = New System.Drawing.Point(307, 224)
        Me.BTN_EN.Name = "BTN_EN"
        Me.BTN_EN.Size = New System.Drawing.Size(94, 56)
        Me.BTN_EN.TabIndex = 17
        Me.BTN_EN.Text = "EN"
        Me.BTN_EN.UseVisualStyleBackColor = True
        '
        'BTN_IT
        '
        Me.BTN_IT.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_IT.ForeColor = System.Drawing.Color.Gray
        Me.BTN_IT.Image = My.Resources.IT
        Me.BTN_IT.Location = New System.Drawing.Point(207, 286)
        Me.BTN_IT.Name = "BTN_IT"
        Me.BTN_IT.Size = New System.Drawing.Size(94, 56)
        Me.BTN_IT.TabIndex = 19
        Me.BTN_IT.Text = "IT"
        Me.BTN_IT.UseVisualStyleBackColor = True
        '
        'BTN_HU
        '
        Me.BTN_HU.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_HU.ForeColor = System.Drawing.Color.Gray
        Me.BTN_HU.Image = My.Resources.HU
        Me.BTN_HU.Location = New System.Drawing.Point(410, 224)
        Me.BTN_HU.Name = "BTN_HU"
        Me.BTN_HU.Size = New System.Drawing.Size(94, 56)
        Me.BTN_HU.TabIndex = 18
        Me.BTN_HU.Text = "HU"
        Me.BTN_HU.UseVisualStyleBackColor = True
        '
        'BTN_SL
        '
        Me.BTN_SL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SL.ForeColor = System.Drawing.Color.Gray
        Me.BTN_SL.Image = My.Resources.SL
        Me.BTN_SL.Location = New System.Drawing.Point(307, 286)
        Me.BTN_SL.Name = "BTN_SL"
        Me.BTN_SL.Size = New System.Drawing.Size(94, 56)
        Me.BTN_SL.TabIndex = 20
        Me.BTN_SL.Text = "SL"
        Me.BTN_SL.UseVisualStyleBackColor = True
        '
        'SER1
        '
        Me.SER1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SER1.Location = New System.Drawing.Point(109, 155)
        Me.SER1.Name = "SER1"
        Me.SER1.Size = New System.Drawing.Size(81, 22)
        Me.SER1.TabIndex = 7
        Me.SER1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SER2
        '
        Me.SER2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SER2.Location = New System.Drawing.Point(212, 155)
        Me.SER2.Name = "SER2"
        Me.SER2.Size = New System.Drawing.Size(81, 22)
        Me.SER2.TabIndex = 9
        Me.SER2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SER3
        '
        Me.SER3.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SER3.Location = New System.Drawing.Point(312, 155)
        Me.SER3.Name = "SER3"
        Me.SER3.Size = New System.Drawing.Size(81, 22)
        Me.SER3.TabIndex = 11
        Me.SER3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SER4
        '
        Me.SER4.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SER4.Location = New System.Drawing.Point(415, 155)
        Me.SER4.Name = "SER4"
        Me.SER4.Size = New System.Drawing.Size(81, 22)
        Me.SER4.TabIndex = 13
        Me.SER4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 162)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Serial"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(194, 161)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(296, 161)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(397, 161)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(21, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Pricelist"
        '
        'PRICELIST
        '
        Me.PRICELIST.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRICELIST.Location = New System.Drawing.Point(108, 125)
        Me.PRICELIST.Name = "PRICELIST"
        Me.PRICELIST.Size = New System.Drawing.Size(82, 22)
        Me.PRICELIST.TabIndex = 5
        Me.PRICELIST.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTN_SAVE
        '
        Me.BTN_SAVE.BackColor = System.Drawing.Color.Silver
        Me.BTN_SAVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SAVE.ForeColor = System.Drawing.Color.Black
        Me.BTN_SAVE.Location = New System.Drawing.Point(421, 302)
        Me.BTN_SAVE.Name = "BTN_SAVE"
        Me.BTN_SAVE.Size = New System.Drawing.Size(94, 35)
        Me.BTN_SAVE.TabIndex = 21
        Me.BTN_SAVE.Text = "OK --->"
        Me.BTN_SAVE.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 24)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Setup TEST"
        '
        'langselection
        '
        Me.langselection.ErrorImage = Nothing
        Me.langselection.InitialImage = Nothing
        Me.langselection.Location = New System.Drawing.Point(419, 12)
        Me.langselection.Name = "langselection"
        Me.langselection.Size = New System.Drawing.Size(88, 43)
        Me.langselection.TabIndex = 22
        Me.langselection.TabStop = False
        '
        'Freizeichnung
        '
        Me.Freizeichnung.BackColor = System.Drawing.SystemColors.Control
        Me.Freizeichnung.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Freizeichnung.Enabled = False
        Me.Freizeichnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Freizeichnung.Location = New System.Drawing.Point(24, 41)
        Me.Freizeichnung.Multiline = True
        Me.Freizeichnung.Name = "Freizeichnung"
        Me.Freizeichnung.Size = New System.Drawing.Size(389, 66)
        Me.Freizeichnung.TabIndex = 1
        Me.Freizeichnung.TabStop = False
        Me.Freizeichnung.Text = "Please fill in the following fields and chose the language for the frontend. If y" & _
    "ou haven't received a serial and pricelist details yet, please contact your cont" & _
    "act person."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(26, 94)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(261, 13)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Tag = "http://www.heating-vendor.example/"
        Me.LinkLabel1.Text = "details on http://www.heating-vendor.example/"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Gray
        Me.Button1.Image = My.Resources.AT
        Me.Button1.Location = New System.Drawing.Point(207, 224)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 56)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "AT"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(22, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Language"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(293, 87)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(108, 20)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "contact persons..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(22, 189)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 16)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "User"
        '
        'USERNAME
        '
        Me.USERNAME.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USERNAME.Location = New System.Drawing.Point(109, 183)
        Me.USERNAME.Name = "USERNAME"
        Me.USERNAME.Size = New System.Drawing.Size(387, 22)
        Me.USERNAME.TabIndex = 24
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Gray
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(107, 286)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(94, 56)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "CZ"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FRM_LANG_CHOOSER
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(529, 370)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.USERNAME)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Freizeichnung)
        Me.Controls.Add(Me.langselection)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BTN_SAVE)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PRICELIST)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SER4)
        Me.Controls.Add(Me.SER3)
        Me.Controls.Add(Me.SER2)
        Me.Controls.Add(Me.SER1)
        Me.Controls.Add(Me.BTN_SL)
        Me.Controls.Add(Me.BTN_IT)
        Me.Controls.Add(Me.BTN_HU)
        Me.Controls.Add(Me.BTN_EN)
        Me.Controls.Add(Me.BTN_DE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_LANG_CHOOSER"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup"
        Me.TopMost = True
        CType(Me.langselection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BTN_DE As System.Windows.Forms.Button
    Friend WithEvents BTN_EN As System.Windows.Forms.Button
    Friend WithEvents BTN_IT As System.Windows.Forms.Button
    Friend WithEvents BTN_HU As System.Windows.Forms.Button
    Friend WithEvents BTN_SL As System.Windows.Forms.Button
    Friend WithEvents SER1 As System.Windows.Forms.TextBox
    Friend WithEvents SER2 As System.Windows.Forms.TextBox
    Friend WithEvents SER3 As System.Windows.Forms.TextBox
    Friend WithEvents SER4 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PRICELIST As System.Windows.Forms.TextBox
    Friend WithEvents BTN_SAVE As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents langselection As System.Windows.Forms.PictureBox
    Friend WithEvents Freizeichnung As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents USERNAME As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button

End Class
