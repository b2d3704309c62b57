<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub StartWithoutConfirmedSerialShowsOnlyTheChooser()
        UiThread.Run(Sub()
                         UiThread.CloseAll()
                         App.Settings.SERIALOK = "FALSE"
                         Dim main = App.Forms.FRM_BERECHNUNG
                         main.Show()
                         UiThread.Pump()
                         Assert.True(App.Forms.FRM_LANG_CHOOSER.Visible)
                         Assert.False(main.BTN_ANGEBOT.Enabled)
                         Assert.Equal(0, main.INPUT_SYSTEM.Items.Count)
                         Assert.Contains("~~ missing Serial ~~ xcopyinstall - Assembly" & App.Application.Info.Version.ToString, App.Forms.FRM_LANG_CHOOSER.Text)
                         UiThread.CloseAll()
                     End Sub)
    End Sub
End Class
