<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts the form with other licence and first-start settings and checks what it loads;
''' the assembly attribute runs tests one at a time, as they share settings and forms.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartWithoutConfirmedSerialShowsOnlyTheChooser()
        UiThread.Run(Sub()
                         Dim main = UiThread.StartMain("FALSE")
                         Assert.True(App.Forms.FRM_LANG_CHOOSER.Visible)
                         Assert.False(main.BTN_ANGEBOT.Enabled)
                         Assert.Equal(0, main.INPUT_SYSTEM.Items.Count)
                         ' The chooser's caption carries a missing-serial note and the assembly
                         ' version.
                         Assert.Contains("~~ missing Serial ~~ xcopyinstall - Assembly" & App.Application.Info.Version.ToString, App.Forms.FRM_LANG_CHOOSER.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub StartWithConfirmedSerialListsTheSystemsOfThePriceList()
        UiThread.Run(Sub()
                         ' With a confirmed serial the chooser stays hidden and the AT_AT price
                         ' list supplies the systems.
                         Dim main = UiThread.StartMain("TRUE", "AT_AT")
                         Assert.False(App.Forms.FRM_LANG_CHOOSER.Visible)
                         Assert.True(main.BTN_ANGEBOT.Enabled)
                         Assert.Equal(10, main.INPUT_SYSTEM.Items.Count)
                         Assert.Contains("FLOORTEC Gittermatte", main.INPUT_SYSTEM.Items.Cast(Of String))
                         Assert.Equal("Kellergeschoss", main.KG_NAME.Text)
                         Assert.StartsWith("Fußbodenheizungsschnellkalkulation xcopyinstall - Assembly", main.Text)
                         Assert.Equal(Today, CDate(main.ALL_DATUM.Text).Date)
                         Assert.Equal(App.Settings.BEARBEITER, main.ALL_BEARBEITER.Text)
                         ' The AT price list keeps its fixed cabinet texts after translation.
                         Assert.Equal("bis 3", main.Label154.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub FirstStartShowsTheChooserInsteadOfTranslating()
        UiThread.Run(Sub()
                         Dim main = UiThread.StartMain("TRUE", "DE_GC", "EN", firstStart:="TRUE")
                         Assert.True(App.Forms.FRM_LANG_CHOOSER.Visible)
                         ' On first start the chooser opens and the labels stay German although EN
                         ' is set, yet the system list is still filled.
                         Assert.Equal("Systemwahl", main.L_INPUT_SYSTEM.Text)
                         Assert.Equal(10, main.INPUT_SYSTEM.Items.Count)
                     End Sub)
    End Sub
End Class
