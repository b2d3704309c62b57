<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Startup
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Startup))
        Me.FORMTITEL = New System.Windows.Forms.Label()
        Me.L_VERSION = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'FORMTITEL
        '
        Me.FORMTITEL.AutoSize = True
        Me.FORMTITEL.BackColor = System.Drawing.Color.Transparent
        Me.FORMTITEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FORMTITEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FORMTITEL.Location = New System.Drawing.Point(323, 95)
        Me.FORMTITEL.Name = "FORMTITEL"
        Me.FORMTITEL.Size = New System.Drawing.Size(131, 25)
        Me.FORMTITEL.TabIndex = 0
        Me.FORMTITEL.Text = "FORMTITEL"
        '
        'L_VERSION
        '
        Me.L_VERSION.AutoSize = True
        Me.L_VERSION.BackColor = System.Drawing.Color.Transparent
        Me.L_VERSION.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.L_VERSION.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_VERSION.Location = New System.Drawing.Point(325, 131)
        Me.L_VERSION.Name = "L_VERSION"
        Me.L_VERSION.Size = New System.Drawing.Size(67, 13)
        Me.L_VERSION.TabIndex = 2
        Me.L_VERSION.Text = "L_VERSION"
        '
        'Startup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(594, 399)
        Me.ControlBox = False
        Me.Controls.Add(Me.L_VERSION)
        Me.Controls.Add(Me.FORMTITEL)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Startup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FORMTITEL As System.Windows.Forms.Label
    Friend WithEvents L_VERSION As System.Windows.Forms.Label
End Class
