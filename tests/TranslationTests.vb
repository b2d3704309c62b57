''' <summary>
''' Checks how the form translates itself at start: a control whose name has an entry in the
''' language's texts gets that text, any other control keeps its own, and a language without entries
''' stops the load.
''' </summary>
Public Class TranslationTests
    <Fact>
    Public Sub EnglishTranslatesLabelsTabsButtonsAndTitle()
        UiThread.Run(Sub()
                         Dim main = UiThread.StartMain("TRUE", "DE_GC", "EN")
                         Assert.Equal("System", main.L_INPUT_SYSTEM.Text)
                         Assert.Equal("Basement", main.TAB_KG.Text)
                         Assert.Equal("Load", main.BTN_LADEN.Text)
                         Assert.StartsWith("Underfloor heating quick calculation xcopyinstall", main.Text)
                         ' Floor names are taken from the translated tab captions.
                         Assert.Equal("Ground floor", main.EG_NAME.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ControlWithoutEntryKeepsItsText()
        UiThread.Run(Sub()
                         Dim unknown As New Label With {.Name = "L_NOT_IN_FILE", .Text = "unchanged"}
                         ' beforeShow adds the label before Show, so it is in place when the
                         ' translation runs.
                         UiThread.StartMain("TRUE", "DE_GC", "EN", beforeShow:=Sub(form) form.TAB_INFO.Controls.Add(unknown))
                         Assert.Equal("unchanged", unknown.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub LanguageWithoutEntryStopsTheLoadBeforeTheSystemList()
        UiThread.Run(Sub()
                         Dim main As MiveLix.FRM_BERECHNUNG = Nothing
                         Try
                             ' For FR the start throws a NullReferenceException, so the form is
                             ' taken from its default instance to show the system list was never
                             ' filled.
                             main = UiThread.StartMain("TRUE", "DE_GC", "FR")
                         Catch ex As NullReferenceException
                             main = App.Forms.FRM_BERECHNUNG
                         End Try
                         Assert.Equal(0, main.INPUT_SYSTEM.Items.Count)
                     End Sub)
    End Sub
End Class
