Imports System.Reflection

''' <summary>
''' Checks that the language chooser refuses an unknown price list or a bad serial. Each button
''' click opens a modal box and blocks the form thread, so AnswerBox answers the box from a second
''' thread. Afterwards the test reads control colours and stored settings to show what the click
''' changed and what it left alone.
''' </summary>
Public Class ChooserTests
    ''' <summary>
    ''' Runs the click while another thread answers the first modal box it opens, and returns that
    ''' box's caption and message as the program showed them.
    ''' </summary>
    Private Shared Function AnswerBox(click As Action) As String
        Dim seen As String = Nothing
        ' The helper polls every 200 ms, up to 100 times, and Invoke runs the read and the click
        ' on the form thread, whose modal loop is waiting.
        Dim answering As New Threading.Thread(
            Sub()
                For i = 1 To 100
                    Threading.Thread.Sleep(200)
                    Dim box = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
                    If box Is Nothing Then Continue For
                    box.Invoke(Sub()
                                   ' The message comes from a private field by reflection; a box
                                   ' without that field reports only its caption.
                                   Dim message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                   seen = box.Text & ": " & If(message Is Nothing, "", CStr(message.GetValue(box)))
                                   box.AcceptButton.PerformClick()
                               End Sub)
                    Return
                Next
            End Sub)
        answering.Start()
        click()
        ' Join makes sure seen has been set before it is returned; if no box ever appeared it
        ' stays Nothing.
        answering.Join()
        Return seen
    End Function

    <Fact>
    Public Sub UnknownPriceListOrWrongSerialConfirmsNothing()
        UiThread.Run(Sub()
                         UiThread.StartMain("FALSE")
                         Dim kunde = App.Settings.KUNDE
                         Dim chooser = App.Forms.FRM_LANG_CHOOSER
                         chooser.PRICELIST.Text = "XX_YY"
                         Assert.Equal("Pricelist: Check Pricelist", AnswerBox(Sub() chooser.BTN_EN.PerformClick()))
                         Assert.Equal(Drawing.Color.Red, chooser.PRICELIST.BackColor)
                         ' The language is stored although the price list was refused.
                         Assert.Equal("EN", App.Settings.LANGUAGE)

                         chooser.PRICELIST.Text = "DE_GC"
                         For Each part In {chooser.SER1, chooser.SER2, chooser.SER3, chooser.SER4}
                             part.Text = "abc12345"
                         Next
                         Assert.Equal("SERIAL: Check Serial!", AnswerBox(Sub() chooser.BTN_DE.PerformClick()))
                         Assert.Equal(Drawing.Color.Red, chooser.SER3.BackColor)
                         Assert.Equal("FALSE", App.Settings.SERIALOK)
                         Assert.Equal(kunde, App.Settings.KUNDE)
                         Assert.False(chooser.BTN_SAVE.Visible)
                     End Sub)
    End Sub
End Class
