''' <summary>
''' When loaded, the form sets its progress bar to 50 and appends check_version's result to the
''' caption.
''' </summary>
Public Class FRM_LADEBALKEN
    Private Sub LADEBALKEN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProgressBar1.Value = 50                   'nur eine versuchsanordnung
        Me.Text = Me.Text & " " & check_version() 'Nummer Version
    End Sub
End Class
