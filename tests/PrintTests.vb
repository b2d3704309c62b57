Imports System.Drawing.Printing
Imports System.Reflection

Public Class PrintTests
    Private Shared Function Member(list As MiveLix.FRM_Materialaufstellung, name As String) As Object
        Return GetType(MiveLix.FRM_Materialaufstellung).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(list)
    End Function

    ''' <summary>Prints the list as Drucken does, into a preview instead of onto paper.</summary>
    Private Shared Function PrintedPages(list As MiveLix.FRM_Materialaufstellung) As Integer
        GetType(MiveLix.FRM_Materialaufstellung).GetMethod("createprintpage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, Nothing)
        Dim preview As New PreviewPrintController()
        list.PrintDocument1.PrintController = preview
        list.PrintDocument1.Print()
        Return preview.GetPreviewPageInfo().Length
    End Function

    <Fact>
    Public Sub PrintGivesProjectFloorAndMaterialPages()
        UiThread.Run(Sub()
                         Dim list = OfferTests.OpenOffer()
                         list.chB_preis.Checked = False
                         ' 21 rows fill one material page of 20 and start a second; KG and EG have an area.
                         Assert.Equal(5, PrintedPages(list))
                         Assert.Equal(5, Member(list, "maxPageNr"))
                         Assert.Equal(1, Member(list, "pageNr"))
                         ' 20 rows fill exactly one material page.
                         list.DataGridView1.Rows.RemoveAt(0)
                         Assert.Equal(4, PrintedPages(list))
                     End Sub)
    End Sub

    <Fact>
    Public Sub PricedPrintSumsQuantityTimesPrice()
        UiThread.Run(Sub()
                         Dim list = OfferTests.OpenOffer()
                         list.chB_preis.Checked = True
                         PrintedPages(list)
                         ' Own articles by MAT, purchased ones by MAT_GC, e.g. 502 m x 1.15 for the pipe.
                         Assert.Equal(2072.04, CDbl(Member(list, "GeSum")), 2)
                         Assert.Equal(19.0, CDbl(Member(list, "Prozent")))
                         Assert.Equal(2072.04 * 1.19, CDbl(Member(list, "MeWeSum")), 2)
                         Assert.Equal("EUR", Member(list, "waehrung"))
                     End Sub)
    End Sub
End Class
