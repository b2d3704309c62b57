Imports System.Reflection

''' <summary>
''' Tests the Angebot path and the material list it opens. OpenOffer fills a Tacker calculation on
''' KG and EG, presses Angebot and returns the list, which the other tests edit through its grid as
''' a user would. Edit commits a cell by leaving it, Raise calls the grid's protected click
''' handlers, and Row flattens a row into pipe-joined text for comparison. Packs are the quantity
''' divided by the pack size, rounded up.
''' </summary>
Public Class OfferTests
    ''' <summary>
    ''' Enters a Tacker calculation on KG and EG and presses Angebot with a new file name, as a
    ''' user would; returns the material list that the summary opens.
    ''' </summary>
    Friend Shared Function OpenOffer(Optional kunde As String = "DE_GC") As MiveLix.FRM_Materialaufstellung
        Dim main = CalculationTests.StartWithThreeTackerRooms(kunde)
        ' The EG room adds 20 m² at 100 mm, that is 194 m of pipe, to KG's 308 m.
        CalculationTests.EnterRoom(main, "EG", 1, "5", "4", "100 mm")
        main.INPUT_FILENAME.Text = IO.Path.Combine(IO.Path.GetTempPath(), "offer-" & Guid.NewGuid().ToString("N") & ".fml")
        main.BTN_ANGEBOT.PerformClick()
        ' Pumping lets the summary and material list finish showing before they are read.
        UiThread.Pump()
        Return App.Forms.FRM_Materialaufstellung
    End Function

    Friend Shared Function Row(list As MiveLix.FRM_Materialaufstellung, mat As String, Optional matGc As String = Nothing) As String
        For Each r As DataGridViewRow In list.DataGridView1.Rows
            If r.IsNewRow Then Continue For
            ' Purchased rows all read ZUKAUF in column 0, so matGc tells them apart by column 1;
            ' Nothing means no row matched.
            If CStr(r.Cells(0).Value) = mat AndAlso (matGc Is Nothing OrElse CStr(r.Cells(1).Value) = matGc) Then
                Return String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Edits a cell as a user does: enters it, types the value or picks it from the list, and
    ''' leaves it for another cell of the row.
    ''' </summary>
    Friend Shared Sub Edit(grid As DataGridView, column As Integer, rowIndex As Integer, value As String)
        grid.CurrentCell = grid(column, rowIndex)
        grid.BeginEdit(True)
        Dim combo = TryCast(grid.EditingControl, ComboBox)
        If combo IsNot Nothing Then combo.SelectedItem = value Else grid.EditingControl.Text = value
        ' Moving to column 7, the position code, ends the edit and commits the value, which runs
        ' the grid's end-edit handling.
        grid.CurrentCell = grid(7, rowIndex)
        UiThread.Pump()
    End Sub

    Friend Shared Sub Raise(grid As DataGridView, method As String, args As DataGridViewCellEventArgs)
        ' The protected method taking DataGridViewCellEventArgs is found by name, so a cell click
        ' is raised without a mouse.
        GetType(DataGridView).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(DataGridViewCellEventArgs)}, Nothing).Invoke(grid, {args})
    End Sub

    <Fact>
    Public Sub AngebotShowsSummaryAndBuildsTheListFromMatchAndPrice()
        UiThread.Run(Sub()
                         Dim list = OfferTests.OpenOffer()
                         Dim summary = App.Forms.FRM_Zusammenfassung
                         Assert.True(summary.Visible)
                         Assert.True(list.Visible)
                         ' KG 308 m + EG 194 m of pipe; 40 + 20 m² of insulation.
                         Assert.Equal("502", summary.SUM_HR.Text)
                         Assert.Equal("60", summary.SUMME_DÄMMUNG.Text)
                         ' A floor box that holds no number counts as 0 in its total.
                         summary.KG_SCHRANK3er.Text = "x"
                         ' The non-numeric KG box adds nothing, and the total still counts the
                         ' other floors.
                         Assert.Equal("1", summary.SUM_SCHRANK3er.Text)
                         Assert.Equal(21, list.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                         ' 502 m in packs of 200 is 2.51, rounded up to 3 packs; 1506 nails in
                         ' packs of 300 is 5.02, so 6.
                         Assert.Equal("FH-1001|GC-20101|Heizrohr PE-RT 16x2 mm|502|m|200|3|A.01|auto", Row(list, "FH-1001"))
                         Assert.Equal("FH-1101|GC-20111|Tackernadeln 40 mm|1506|St|300|6|A.02|auto", Row(list, "FH-1101"))
                         ' Purchased articles take name, unit and pack from MAT1 = MAT_GC.
                         Assert.Equal("ZUKAUF|GC-48211|Anschlussbogen-Set Hirschgeweih 1 Zoll|2|St|1|2|A.22.1|auto", Row(list, "ZUKAUF", "GC-48211"))
                         Assert.Equal("FH-1402|GC-20150|Heizkreisverteiler Edelstahl 2 Kreise|1|St|1|1|A.12|auto", Row(list, "FH-1402"))
                         Assert.Equal("FH-1606|GC-20181|Unterputzschrank für 6 Kreise|1|St|1|1|A.28|auto", Row(list, "FH-1606"))
                         Assert.Equal("ZUKAUF|GC-48212|Entlüftungsschlüssel|2|St|1|2|A.99.2|auto", Row(list, "ZUKAUF", "GC-48212"))
                         ' The rows are sorted by their position code.
                         Assert.Equal("A.01", list.DataGridView1(7, 0).Value)
                         Assert.Equal("A.99.2", list.DataGridView1(7, 20).Value)
                         Assert.True(IO.File.Exists(App.Forms.FRM_BERECHNUNG.INPUT_FILENAME.Text))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ArticlePickedInColumnZeroFillsTheRowButTextAndPurchaseRowsKeepTheirs()
        UiThread.Run(Sub()
                         Dim list = OfferTests.OpenOffer()
                         Dim grid = list.DataGridView1
                         ' The ZUKAUF row GC-48212 gets article FH-1609 in column 0; its quantity
                         ' 2 and position A.99.2 stay, while name, unit and pack come from the
                         ' article.
                         Edit(grid, 0, grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "GC-48212").Index, "FH-1609")
                         Assert.Equal("FH-1609|GC-20182|Unterputzschrank für 9 Kreise|2|St|1|2|A.99.2|auto", Row(list, "FH-1609"))
                         ' For text rows (t) and purchase rows (ZUKAUF) the typed text stays and
                         ' no wholesaler number is filled in.
                         For Each kept In {"t", "ZUKAUF"}
                             Dim i = grid.NewRowIndex
                             Edit(grid, 2, i, "eigener Text")
                             Edit(grid, 0, i, kept)
                             Assert.Equal("eigener Text", grid(2, i).Value)
                             Assert.Null(grid(1, i).Value)
                         Next
                     End Sub)
    End Sub

    <Fact>
    Public Sub WholesalerNumberInColumnOneFillsTheRowAndTheNewRow()
        UiThread.Run(Sub()
                         Dim list = OfferTests.OpenOffer()
                         Dim grid = list.DataGridView1
                         ' A wholesaler number in column 1 looks the article up the other way and
                         ' fills column 0 too.
                         Edit(grid, 1, grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "GC-48212").Index, "GC-20202")
                         Assert.Equal("FH-1802|GC-20202|Abrollvorrichtung Heizrohr|2|St|1|2|A.99.2|auto", Row(list, "FH-1802"))
                         Edit(grid, 1, grid.NewRowIndex, "GC-20184")
                         ' On the new row only article data is filled; quantity, packs, position
                         ' and the last column stay empty.
                         Assert.Equal("FH-1616|GC-20184|Unterputzschrank für 16 Kreise||St|1|||", Row(list, "FH-1616"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub QuantityOrPackChangeRecomputesThePacks()
        UiThread.Run(Sub()
                         Dim grid = OfferTests.OpenOffer().DataGridView1
                         Edit(grid, 3, 0, "650")
                         ' 650 / 200 = 3.25 rounds up to 4 packs; with pack 100, 650 / 100 = 6.5
                         ' gives 7.
                         Assert.Equal(4, CInt(grid(6, 0).Value))
                         Edit(grid, 5, 0, "100")
                         Assert.Equal(7, CInt(grid(6, 0).Value))
                         ' A quantity that is no number leaves no packs.
                         Dim i = grid.NewRowIndex
                         Edit(grid, 3, i, "viel")
                         ' The cell must hold a boxed Integer 0, not stay empty.
                         Assert.Equal(CObj(0), grid(6, i).Value)
                     End Sub)
    End Sub

    <Fact>
    Public Sub SearchFiltersByNameAndAClickAddsTheArticle()
        UiThread.Run(Sub()
                         Dim list = OfferTests.OpenOffer()
                         Dim grid = list.DataGridView1
                         Dim rowsBefore = grid.Rows.Count
                         ' A double-click on the name column of the new row opens the article
                         ' search, which lists all 53 articles.
                         Raise(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(2, grid.Rows.Count - 1))
                         UiThread.Pump()
                         Dim search = App.Forms.Materialsuche
                         Assert.True(search.Visible)
                         Assert.Equal(53, search.DataGridView1.Rows.Count)
                         ' Typing filters at once, without the button, and ignores case, since
                         ' ROHR finds Heizrohr and Rohrschere.
                         search.SEARCHTEXT.Text = "ROHR"
                         Dim names = search.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(2).Value)).ToArray()
                         Assert.Equal({"Heizrohr PE-RT 16x2 mm", "Heizrohr PE-RT 14x2 mm Trockenbau", "Schutzrohr 20 mm", "Rohrschere bis 32 mm", "Abrollvorrichtung Heizrohr"}, names)
                         ' An unclosed [ matches nothing.
                         search.SEARCHTEXT.Text = "["
                         Assert.Equal(0, search.DataGridView1.Rows.Count)
                         search.SEARCHTEXT.Text = ""
                         search.SEARCHTEXT.Text = "schere"
                         search.BTN_SEARCH.PerformClick()
                         Assert.Equal(1, search.DataGridView1.Rows.Count)
                         ' Clicking the result closes the search and appends the article as a row
                         ' with empty quantity, packs and position.
                         Raise(search.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                         UiThread.Pump()
                         Assert.False(search.Visible)
                         Assert.Equal(rowsBefore + 1, grid.Rows.Count)
                         Assert.Equal("FH-1801|GC-20201|Rohrschere bis 32 mm||St|1|||", Row(list, "FH-1801"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub SavedListLoadsWholeOrOnlyItsManualRows()
        UiThread.Run(Sub()
                         Dim list = OfferTests.OpenOffer()
                         list.DataGridView1.Rows.Add("t", "", "Montage nach Aufwand", "1", "St", "", "", "B.01", "")
                         ' createprintpage saves the list under the calculation's file name plus
                         ' _MAT.fxb.
                         GetType(MiveLix.FRM_Materialaufstellung).GetMethod("createprintpage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, Nothing)
                         Assert.True(IO.File.Exists(App.Forms.FRM_BERECHNUNG.INPUT_FILENAME.Text & "_MAT.fxb"))
                         For Each mode In {0, 1}
                             Using reopened As New MiveLix.FRM_Materialaufstellung()
                                 ' Mode 0 loads the whole list, 21 generated rows plus the manual
                                 ' one; mode 1 loads only the manual row, which comes last in
                                 ' both.
                                 reopened.load_printfile(mode)
                                 Dim rows = reopened.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
                                 Assert.Equal(If(mode = 0, 22, 1), rows.Count)
                                 Assert.Equal("Montage nach Aufwand", rows.Last().Cells(2).Value)
                             End Using
                         Next
                     End Sub)
    End Sub
End Class
