Imports System.Reflection

''' <summary>
''' Drives the calculation form through its controls as a user would and reads back the fields it
''' derives, each test running its body on the shared form thread through UiThread.Run. A test first
''' gets a fresh main form from StartMain or StartWithThreeTackerRooms, which set serial, price list
''' and language before the form loads. The helpers then find room controls by names built from
''' floor, room number and suffix. Expected values are compared as text, so they carry the form's
''' own rounding.
''' </summary>
Public Class CalculationTests
    ''' <summary>Enters one room as a user would: spacing first, then length and width.</summary>
    Friend Shared Sub EnterRoom(main As MiveLix.FRM_BERECHNUNG, floor As String, room As Integer, length As String, width As String, spacing As String)
        ' The spacing is set before the dimensions, so the length and width changes that follow
        ' recalculate a room whose spacing is already chosen; for floor KG and room 1 the name
        ' becomes KG_R1_VA.
        main.getcomboboxByString(floor & "_R" & room & "_VA").SelectedItem = spacing
        main.getTextboxByString(floor & "_R" & room & "_L").Text = length
        main.getTextboxByString(floor & "_R" & room & "_B").Text = width
    End Sub

    ''' <summary>
    ''' Starts the program, picks Tackersystem and enters KG rooms 1 to 3 at 100, 150 and 200 mm.
    ''' </summary>
    Friend Shared Function StartWithThreeTackerRooms(Optional kunde As String = "DE_GC") As MiveLix.FRM_BERECHNUNG
        Dim main = UiThread.StartMain("TRUE", kunde)
        main.INPUT_SYSTEM.SelectedItem = "Tackersystem"
        EnterRoom(main, "KG", 1, "5", "4", "100 mm")
        EnterRoom(main, "KG", 2, "4", "3", "150 mm")
        EnterRoom(main, "KG", 3, "3", "2.5", "200 mm")
        Return main
    End Function

    Friend Shared Function Field(main As MiveLix.FRM_BERECHNUNG, name As String) As String
        Return main.getTextboxByString(name).Text
    End Function

    ''' <summary>
    ''' expected is a space-separated list of name=value pairs, and a pair with nothing after =
    ''' asserts a blank field, so names and values may hold neither spaces nor =.
    ''' </summary>
    Private Shared Sub AssertFields(main As MiveLix.FRM_BERECHNUNG, expected As String)
        For Each pair In expected.Split(" "c)
            Dim p = pair.Split("="c)
            Assert.True(p(1) = Field(main, p(0)), p(0) & ": expected " & p(1) & ", got " & Field(main, p(0)))
        Next
    End Sub

    <Fact>
    Public Sub TackerFloorGivesRoomsTotalsMaterialsManifoldsAndStrips()
        UiThread.Run(Sub()
                         Dim main = StartWithThreeTackerRooms()
                         ' Pipe is area times the spacing factor (9.7, 6.4, 4.9), rounded up;
                         ' circuits come from pipe / 120 above 120 m, else from area / 25.26.
                         AssertFields(main, "KG_R1_QM=20 KG_R1_HR=194 KG_R1_HK=2 KG_R1_HKL=97 " &
                                            "KG_R2_QM=12 KG_R2_HR=77 KG_R2_HK=1 KG_R2_HKL=77 " &
                                            "KG_R3_QM=7.5 KG_R3_HR=37 KG_R3_HK=1 KG_R3_HKL=37 " &
                                            "KG_QM=40 KG_HK=4 KG_HR=308 " &
                                            "KG_DÄMMUNG=40 KG_Randdämmstreifen=40 KG_KLEBEBAND=60 KG_TACKERNADELN=924 " &
                                            "KG_FUGENSCHUTZPROFIL=4 KG_SCHUTZROHR=8 KG_FÜHRUNGSBÖGEN=8 KG_ESTRICHEMULSION=8 " &
                                            "KG_Rundprofil=0 KG_Multiset=0 KG_4er=1 KG_SCHRANK6er=1 " &
                                            "KG_THERMOSTAT=3 KG_KLEMMLEISTE=1 KG_STELLANTRIEBE=4 KG_Klemmverschraubungen=8")
                     End Sub)
    End Sub

    <Fact>
    Public Sub SystemChangeRefillsEverySpacingList()
        UiThread.Run(Sub()
                         Dim main = UiThread.StartMain("TRUE", "DE_GC")
                         main.INPUT_SYSTEM.SelectedItem = "Tackersystem"
                         EnterRoom(main, "KG", 1, "5", "4", "100 mm")
                         main.INPUT_SYSTEM.SelectedItem = "Noppenplattensystem"
                         ' The checks look at rooms on three floors (KG 1, DG 12, OG1 7), so one
                         ' system change must refill the lists everywhere, not just the edited
                         ' room.
                         Assert.Equal({"060 mm", "120 mm", "180 mm", "240 mm", "300 mm"}, main.KG_R1_VA.Items.Cast(Of String).ToArray())
                         main.INPUT_SYSTEM.SelectedItem = "COSMO Trockensystem ÖKO"
                         Assert.Equal({"125 mm", "250 mm"}, main.DG_R12_VA.Items.Cast(Of String).ToArray())
                         main.INPUT_SYSTEM.SelectedItem = "FLOORTEC Gittermatte"
                         Assert.Equal({"100 mm", "150 mm", "200 mm", "300 mm"}, main.OG1_R7_VA.Items.Cast(Of String).ToArray())
                     End Sub)
    End Sub

    <Fact>
    Public Sub NonNumericDimensionIsClearedAndAreaKept()
        UiThread.Run(Sub()
                         Dim main = UiThread.StartMain("TRUE", "DE_GC")
                         main.INPUT_SYSTEM.SelectedItem = "Tackersystem"
                         EnterRoom(main, "EG", 1, "5", "4", "100 mm")
                         main.EG_R1_B.Text = "vier"
                         ' The area keeps the 5 × 4 = 20 m² of the last valid input instead of
                         ' dropping to zero.
                         Assert.Equal("", main.EG_R1_B.Text)
                         Assert.Equal("20", Field(main, "EG_R1_QM"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub EdgeZoneMovesItsPipeToTheRoomBefore()
        UiThread.Run(Sub()
                         Dim main = UiThread.StartMain("TRUE", "DE_GC")
                         main.INPUT_SYSTEM.SelectedItem = "Tackersystem"
                         EnterRoom(main, "KG", 1, "5", "4", "100 mm")
                         EnterRoom(main, "KG", 2, "4", "3", "150 mm")
                         ' Typing R as room 2's circuit count makes it the edge zone of room 1.
                         main.KG_R2_HK.Text = "R"
                         ' Room 1 gives up the pipe of 12 m² at its own 100 mm (117 m) and takes
                         ' it at the edge zone's 150 mm (77 m); the edge zone itself drops out.
                         AssertFields(main, "KG_R1_HR=154 KG_R2_QM=0 KG_R2_HR=0 KG_R2_HKL=0 KG_HK=2")
                         ' The −40 is 77 − 117: room 1 goes from 194 to 194 − 117 + 77 = 154 m,
                         ' which, being above 120 m, gives the 2 circuits that are now the whole
                         ' floor's count.
                         Assert.EndsWith("mit 12 qm sind zusätzlich -40 m Heizrohr berechnet.", main.KG_MEMO.Text)
                         ' Changing room 1 recalculates its edge zone from the edge zone's own pipe.
                         main.KG_R1_L.Text = "6"
                         ' Room 1 now has 6 × 4 = 24 m², 232.8 rounded up to 233 m, and 233 − 117
                         ' + 77 = 193; the memo keeps −40 because the edge zone's 12 m² are
                         ' unchanged.
                         AssertFields(main, "KG_R1_HR=193 KG_R2_HR=0 KG_HK=2")
                         Assert.EndsWith("mit 12 qm sind zusätzlich -40 m Heizrohr berechnet.", main.KG_MEMO.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ClearedRoomsAndManifoldsLeaveTheFloorTotalsAndNoCircuitsLeaveNoEndlessLength()
        UiThread.Run(Sub()
                         Dim main = StartWithThreeTackerRooms()
                         main.KG_R3_HR.Text = ""
                         main.KG_R3_HK.Text = ""
                         ' With room 3's pipe and circuits blank the totals drop to 194 + 77 = 271
                         ' m and 2 + 1 = 3 circuits, which call for one 3-circuit cabinet.
                         AssertFields(main, "KG_HR=271 KG_HK=3 KG_SCHRANK3er=1")
                         main.KG_3er.Text = ""
                         ' Blanking the 3-circuit manifold also blanks its cabinet.
                         AssertFields(main, "KG_SCHRANK3er=")
                         main.KG_R1_HK.Text = ""
                         main.KG_R2_HK.Text = "0"
                         ' A blank circuit count blanks the circuit length, and a count of 0 sets
                         ' length and pipe to 0 rather than dividing by zero.
                         AssertFields(main, "KG_R1_HK= KG_R1_HKL= KG_R2_HKL=0 KG_R2_HR=0 KG_HK=0")
                     End Sub)
    End Sub

    <Fact>
    Public Sub AustrianPriceListGroupsCabinetsItsOwnWay()
        UiThread.Run(Sub()
                         Dim main = UiThread.StartMain("TRUE", "AT_AT")
                         main.INPUT_SYSTEM.SelectedItem = "Tackersystem"
                         ' Each room is 20 m² at 100 mm, 194 m and 2 circuits as in the DE test,
                         ' so three rooms make 6.
                         For room = 1 To 3
                             EnterRoom(main, "KG", room, "5", "4", "100 mm")
                         Next
                         ' Six circuits make one 6er manifold, which AT_AT puts in the 9er cabinet.
                         AssertFields(main, "KG_HK=6 KG_6er=1 KG_SCHRANK6er= KG_SCHRANK9er=1")
                     End Sub)
    End Sub

    <Fact>
    Public Sub KlettPipeFallsAsTheSpacingWidens()
        UiThread.Run(Sub()
                         Dim main = UiThread.StartMain("TRUE", "DE_GC")
                         main.INPUT_SYSTEM.SelectedItem = "Klettsystem"
                         EnterRoom(main, "KG", 1, "5", "2", "200 mm")
                         EnterRoom(main, "KG", 2, "5", "2", "250 mm")
                         ' Each room has 10 m², so 50 and 40 m mean 5 and 4 m per m² at 200 and
                         ' 250 mm.
                         AssertFields(main, "KG_R1_HR=50 KG_R2_HR=40")
                     End Sub)
    End Sub

    <Fact>
    Public Sub SchieneAndGitterConduitIsAFifthOfTheArea()
        UiThread.Run(Sub()
                         Dim main = UiThread.StartMain("TRUE", "DE_GC")
                         For Each systemName In {"Schienensystem", "FLOORTEC Gittermatte"}
                             main.INPUT_SYSTEM.SelectedItem = systemName
                             EnterRoom(main, "KG", 1, "5", "8", "100 mm")
                             ' 5 × 8 = 40 m² and 40 / 5 = 8; the second pass gets the same totals,
                             ' so the system change recomputes the floor rather than adding to it.
                             AssertFields(main, "KG_QM=40 KG_SCHUTZROHR=8")
                         Next
                     End Sub)
    End Sub

    <Fact>
    Public Sub FirstRoomWithoutSpacingKeepsNoCircuitLength()
        UiThread.Run(Sub()
                         Dim main = UiThread.StartMain("TRUE", "DE_GC")
                         main.INPUT_SYSTEM.SelectedItem = "Tackersystem"
                         For Each floor In {"KG", "EG", "OG1", "OG2", "DG"}
                             EnterRoom(main, floor, 1, "4", "3", "100 mm")
                             ' 4 × 3 = 12 m² at 100 mm gives 116.4, rounded up to 117 m, not above
                             ' 120 m, so 12 / 25.26 gives one circuit holding all 117 m.
                             Assert.Equal("117", Field(main, floor & "_R1_HKL"))
                             ' With no spacing chosen, a changed circuit count blanks the room.
                             main.getcomboboxByString(floor & "_R1_VA").Text = ""
                             ' 9 × 3 = 27 m² needs two circuits by 27 / 25.26, so the count
                             ' changes while no spacing is chosen.
                             main.getTextboxByString(floor & "_R1_L").Text = "9"
                             Assert.True(Field(main, floor & "_R1_HK") = "", floor)
                             Assert.True(Field(main, floor & "_R1_HKL") = "", floor)
                         Next
                     End Sub)
    End Sub

    <Fact>
    Public Sub SavingWritesRoomsTotalsAndAreasPerSpacing()
        UiThread.Run(Sub()
                         Dim main = UiThread.StartMain("TRUE", "DE_GC")
                         main.INPUT_SYSTEM.SelectedItem = "COSMO Trockensystem EPS"
                         EnterRoom(main, "EG", 1, "5", "4", "125 mm")
                         EnterRoom(main, "EG", 12, "3", "2", "250 mm")
                         main.ALL_PROJEKTNAME.Text = "Haus Test"
                         Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "calc-" & Guid.NewGuid().ToString("N") & ".fml")
                         ' save_calc is not public, so reflection finds it and passes the path as
                         ' its only argument.
                         GetType(MiveLix.FRM_BERECHNUNG).GetMethod("save_calc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, {path})
                         Dim doc = XDocument.Load(path)
                         Dim root = doc.Root
                         Assert.Equal(path, main.INPUT_FILENAME.Text)
                         Assert.Equal("Trocken_EPS", root.Element("SYSTEM").Value)
                         Assert.Equal("Haus Test", root.Element("ALL").Element("PROJEKTNAME").Value)
                         For Each floor In {"KG", "EG", "OG1", "OG2", "DG"}
                             Assert.Equal(12, root.Element(floor).Elements().Count(Function(x) x.Name.LocalName.StartsWith("RAUM")))
                         Next
                         Dim eg = root.Element("EG")
                         ' 20 + 6 = 26 m² for EG, and room 1's 160 m mean 8 m of pipe per m² at
                         ' 125 mm.
                         Assert.Equal("26", eg.Element("SUMME").Element("QM").Value)
                         Assert.Equal("20", eg.Element("RAUM1").Element("QM").Value)
                         Assert.Equal("160", eg.Element("RAUM1").Element("HR").Value)
                         ' Single requires each per-spacing area element to occur exactly once in
                         ' the whole file.
                         Assert.Equal("20", root.Descendants("QMVA125").Single().Value)
                         Assert.Equal("6", root.Descendants("QMVA250").Single().Value)
                         IO.File.Delete(path)
                     End Sub)
    End Sub
End Class
