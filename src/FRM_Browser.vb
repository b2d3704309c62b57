''' <summary>
''' When loaded, the form becomes a top-level window, moves in front of other windows and appends
''' check_version's result to its caption.
''' </summary>
Public Class FRM_Browser

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub


    Private Sub Browser_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.SetTopLevel(True)                                        'parent wird platzhalter für desktop  newstext
        Me.BringToFront()                                           'nach vorne
        ' Appending keeps the caption set in the designer as the prefix.
        Me.Text = Me.Text & " " & check_version()                   'Nummer Version 
    End Sub
End Class
