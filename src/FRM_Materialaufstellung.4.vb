' Builds a material list in DataGridView1 from a calculation XML file, a translation file
' (Matmatchfile) and a price master (XML_PRICE). Transfer_MAT sums the floor totals of one
' calculation, maps the calculation's SYSTEM area and a type to a material through the translation
' entry for a customer, and appends at most one row. Transfer_FIX appends one row for every FIX
' entry of the configured customer and area, with a fixed quantity. Both choose between looking up
' the price master by MAT or by MAT_GC, depending on the ZUKAUF flag. The cell handlers mark the
' current cell red.
Partial Public Class FRM_Materialaufstellung
    Inherits System.Windows.Forms.Form

    Private Function Transfer_MAT(ByVal file, ByVal Origin, ByVal Type, ByVal kunde, Optional ByVal Sorter = "A.00")
        Dim Bereich
        Dim MAT
        Dim MATGC
        Dim BEZ
        Dim EH
        Dim VPE
        Dim Qty
        Dim EINHEIT
        Dim VPX

        Bereich = read_xml("/GALRAFEN-BERECHNUNG", file, "SYSTEM")

        ' Qty accumulates the SUMME of the KG, EG, OG1, OG2 and DG sections under the Origin
        ' attribute, each value passed through is_leer before CDec.
        Qty = CDec(is_leer(read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME", file, Origin)))
        Qty = Qty + CDec(is_leer(read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME", file, Origin)))
        Qty = Qty + CDec(is_leer(read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME", file, Origin)))
        Qty = Qty + CDec(is_leer(read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME", file, Origin)))
        Qty = Qty + CDec(is_leer(read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME", file, Origin)))

        ' A zero total produces no row, and the function returns Nothing.
        If Qty = 0 Then Exit Function

        'SPEZIAL
        If Not read_xml("/TRANSLATION/" & kunde & "/" & Bereich & "/MATCH[TYPE='" & Type & "']", Matmatchfile, "MAT") = Nothing Then

            'ERSTELLUNG
            If read_xml("/TRANSLATION/" & kunde & "/" & Bereich & "/MATCH[TYPE='" & Type & "']", Matmatchfile, "ZUKAUF") = 0 Then

                'Variablen
                MAT = read_xml("/TRANSLATION/" & kunde & "/" & Bereich & "/MATCH[TYPE='" & Type & "']", Matmatchfile, "MAT")
                ' In the non-purchase branch, MAT_GC, BEZ, VPE and EINHEIT all come from the price
                ' master entry whose MAT matches the translated MAT.
                MATGC = read_xml("/GALRAFEN-MATTSTAMM/" & kunde & "/MATERIAL[MAT='" & MAT & "']", XML_PRICE, "MAT_GC")

                EH = read_xml("/TRANSLATION/" & kunde & "/" & Bereich & "/MATCH[TYPE='" & Type & "']", Matmatchfile, "MULTI")

                BEZ = read_xml("/GALRAFEN-MATTSTAMM/" & kunde & "/MATERIAL[MAT='" & MAT & "']", XML_PRICE, "BEZ")
                VPE = read_xml("/GALRAFEN-MATTSTAMM/" & kunde & "/MATERIAL[MAT='" & MAT & "']", XML_PRICE, "VPE")
                EINHEIT = read_xml("/GALRAFEN-MATTSTAMM/" & kunde & "/MATERIAL[MAT='" & MAT & "']", XML_PRICE, "EINHEIT")

                'ZUKAUFMATERIAL
            Else

                'Variablen
                MAT = read_xml("/TRANSLATION/" & kunde & "/" & Bereich & "/MATCH[TYPE='" & Type & "']", Matmatchfile, "MAT")
                ' In the purchase branch, MATGC comes from MAT1 of the translation entry, and the
                ' master lookups below key on MAT_GC instead of MAT.
                MATGC = read_xml("/TRANSLATION/" & kunde & "/" & Bereich & "/MATCH[TYPE='" & Type & "']", Matmatchfile, "MAT1")
                EH = read_xml("/TRANSLATION/" & kunde & "/" & Bereich & "/MATCH[TYPE='" & Type & "']", Matmatchfile, "MULTI")

                BEZ = read_xml("/GALRAFEN-MATTSTAMM/" & kunde & "/MATERIAL[MAT_GC='" & MATGC & "']", XML_PRICE, "BEZ")
                VPE = read_xml("/GALRAFEN-MATTSTAMM/" & kunde & "/MATERIAL[MAT_GC='" & MATGC & "']", XML_PRICE, "VPE")
                EINHEIT = read_xml("/GALRAFEN-MATTSTAMM/" & kunde & "/MATERIAL[MAT_GC='" & MATGC & "']", XML_PRICE, "EINHEIT")

            End If

            'Variablen
            Qty = Aufrunden((Qty * EH))

            Try
                ' After scaling by EH, VPX is the quantity per packaging unit (for example Qty 25
                ' and VPE "10" give 2.5 before Aufrunden); any exception here leaves VPX at 0.
                VPX = Aufrunden(Qty / Val(VPE))
            Catch

                VPX = 0

            End Try
            'DÄMMUNG SPEZIALFALL
            If FRM_BERECHNUNG.QM_VA250 > 0 And Type = "DAEMMUNG8" Then

                ' For DAEMMUNG8, a positive QM_VA250 overrides the summed quantity with that area
                ' times EH, rounded by Math.Round (to even on .5); VPX then equals the quantity.
                Qty = 0
                Qty = Math.Round(FRM_BERECHNUNG.QM_VA250 * EH)
                VPX = Qty

            End If


            ' DAEMMUNG9 gets the same QM_VA250 override as DAEMMUNG8.
            If FRM_BERECHNUNG.QM_VA250 > 0 And Type = "DAEMMUNG9" Then

                Qty = 0
                Qty = Math.Round(FRM_BERECHNUNG.QM_VA250 * EH)
                VPX = Qty

            End If


            ' DAEMMUNG6 and DAEMMUNG7 use QM_VA125 instead of QM_VA250.
            If FRM_BERECHNUNG.QM_VA125 > 0 And Type = "DAEMMUNG6" Then

                Qty = 0
                Qty = Math.Round(FRM_BERECHNUNG.QM_VA125 * EH)
                VPX = Qty

            End If

            If FRM_BERECHNUNG.QM_VA125 > 0 And Type = "DAEMMUNG7" Then

                Qty = 0
                Qty = Math.Round(FRM_BERECHNUNG.QM_VA125 * EH)
                VPX = Qty

            End If

            'ÖKO


            If Bereich = "Trocken_ÖKO" And Type = "OEKOBOGEN" Then

                Qty = 0
                ' Example: QM_VA125 = 10 and QM_VA250 = 5 give 10*0.3 + 5*0.2 = 4.
                Qty = Math.Round(FRM_BERECHNUNG.QM_VA125 * 0.3 + FRM_BERECHNUNG.QM_VA250 * 0.2)
                VPX = Qty

            End If

            If Bereich = "Trocken_ÖKO" And Type = "OEKOZULEITUNG" Then

                Qty = 0
                ' Example: QM_VA125 = 10 and QM_VA250 = 5 give 10*0.1 + 5*0.2 = 2.
                Qty = Math.Round(FRM_BERECHNUNG.QM_VA125 * 0.1 + FRM_BERECHNUNG.QM_VA250 * 0.2)
                VPX = Qty

            End If

            ' Column order is MAT, MAT_GC, description, quantity, unit, VPE, package count, sort
            ' key and the "auto" marker.
            DataGridView1.Rows.Add(MAT, MATGC, BEZ, Qty, EINHEIT, VPE, VPX, Sorter, "auto")

            ' The setting is compared as the text "TRUE".
            If My.Settings.DEBUGGER = "TRUE" Then
                'Debug
                MsgBox(file & " - " & Origin & " - " & Type & " mat " & MAT & " matgc " & MATGC)
            End If
        End If
    End Function

    Private Function Transfer_FIX(ByVal file)

        ' The translation file is opened directly so that every matching MATCH node can be
        ' iterated, not just one value read.
        Dim doc As New System.Xml.XPath.XPathDocument(Matmatchfile)
        Dim nav As System.Xml.XPath.XPathNavigator = doc.CreateNavigator()


        Dim Einzelmaterial
        Dim Multiplikator
        Dim Material
        Dim Zukaufmaterial
        Dim EH
        Dim VPE
        Dim VPX

        Dim nodeIter As System.Xml.XPath.XPathNodeIterator

        Dim Bereich As Object = read_xml("/GALRAFEN-BERECHNUNG", file, "SYSTEM")

        ' Unlike Transfer_MAT, the customer comes from My.Settings.KUNDE, not from a parameter.
        nodeIter = nav.Select("/TRANSLATION/" & My.Settings.KUNDE & "/" & Bereich & "/MATCH[TYPE='FIX']")

        Dim counter As Object = 0

        Do Until nodeIter.MoveNext = False
            ' The counter starts at 1 for the first node, so the sort keys become A.99.1, A.99.2
            ' and so on, in document order.
            counter = counter + 1
            Einzelmaterial = nodeIter.Current.SelectSingleNode("MAT").ToString
            Material = nodeIter.Current.SelectSingleNode("MAT1").ToString

            'Zukauf?
            If nodeIter.Current.SelectSingleNode("ZUKAUF").ToString <> "1" Then

                'ERSTELLUNG
                Material = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT='" & Einzelmaterial & "']", XML_PRICE, "MAT_GC")

                ' Multiplikator is used unchanged as the row quantity; no calculation total is
                ' involved.
                Multiplikator = nodeIter.Current.SelectSingleNode("MULTI").ToString

                Zukaufmaterial = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT='" & Einzelmaterial & "']", XML_PRICE, "BEZ")
                VPE = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT='" & Einzelmaterial & "']", XML_PRICE, "VPE")
                ' Here EH holds the unit text (EINHEIT), not a multiplier as in Transfer_MAT.
                EH = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT='" & Einzelmaterial & "']", XML_PRICE, "EINHEIT")

            Else
                'ZUKAUF

                Multiplikator = nodeIter.Current.SelectSingleNode("MULTI").ToString

                Zukaufmaterial = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT_GC='" & Material & "']", XML_PRICE, "BEZ")
                VPE = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT_GC='" & Material & "']", XML_PRICE, "VPE")
                EH = read_xml("/GALRAFEN-MATTSTAMM/" & My.Settings.KUNDE & "/MATERIAL[MAT_GC='" & Material & "']", XML_PRICE, "EINHEIT")

            End If

            'Variablen

            Try
                ' Both operands are late-bound strings converted for division; any exception sets
                ' VPX to 0.
                VPX = Aufrunden(Multiplikator / VPE)
            Catch

                VPX = 0

            End Try
            DataGridView1.Rows.Add(Einzelmaterial, Material, Zukaufmaterial, Multiplikator, EH, VPE, VPX, "A.99." & counter, "auto")

        Loop

    End Function

    Private Sub dataGridView1_CellEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        ' The selection colour is set per cell, so leaving must reset it.
        DataGridView1(e.ColumnIndex, e.RowIndex).Style.SelectionBackColor = Color.Red
    End Sub

    Private Sub dataGridView1_CellLeave(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' Color.Empty lets the cell fall back to the grid's default selection colour.
        DataGridView1(e.ColumnIndex, e.RowIndex).Style.SelectionBackColor = Color.Empty
    End Sub

End Class
