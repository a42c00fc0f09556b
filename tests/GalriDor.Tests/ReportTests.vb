Imports GalriDor

' frmProduzione's report branches: their own SQL run on rows made here, the report's data and the viewer.
Public Class ReportTests
    ''' <summary>
    ''' A single generator is shared by all instances, and each new instance draws its own b from
    ''' it.
    ''' </summary>
    Private Shared ReadOnly rnd As New Random()
    ''' <summary>
    ''' A six-digit number times 10, so that b, b + 1 and b + 2, used as ids here, stay clear of
    ''' another instance's range.
    ''' </summary>
    Private ReadOnly b As Integer = rnd.Next(100000, 999999) * 10
    Private ReadOnly kit As String = "K" & b

    ' A bill of materials: root node b, component Ca (4 pieces, seq 20) and Cb (2 pieces, seq 10), with a bag price of 1.
    Public Sub New()
        StandIn.Start()
        Gui.ClearAnswers()
        StandIn.Scalar("INSERT INTO Rs_An_Distinta (id, codice, descrizione, prezzo_vendita, flg_EscludiStampa) VALUES (@p0, @p1, 'Vite', 0.5, 0), (@p0 + 1, @p2, 'Dado', 0.25, 0)",
                       b, "Ca" & b, "Cb" & b)
        StandIn.Scalar("INSERT INTO Rs_Nodi_Distinta (id, id_padre_fk, id_articolo, seq, qta) VALUES (@p0, @p0, @p1, 0, 1), (@p0 + 1, @p0, @p2, 20, 4), (@p0 + 2, @p0, @p3, 10, 2)",
                       b, kit, "Ca" & b, "Cb" & b)
        StandIn.Scalar("INSERT INTO Rs_Distinta (id, codice, descrizione, id_nodo_fk, prezzo_busta) VALUES (@p0, @p1, 'Kit di prova', @p0, 1)", b, kit)
    End Sub

    ''' <summary>
    ''' Runs avvia on a new frmProduzione on the GUI thread and checks that the viewer shows
    ''' myReport. It returns the first table of the report's data source after the form is closed.
    ''' </summary>
    Private Shared Function Apri(ByVal avvia As Action(Of frmProduzione)) As DataTable
        Dim t As DataTable = Nothing
        Gui.Run(Sub()
                    Dim f As New frmProduzione()
                    avvia(f)
                    Assert.Same(f.myReport, f.CrystalReportViewer1.ReportSource)
                    t = f.myReport.DataSource.Tables(0)
                    f.Close()
                End Sub)
        Return t
    End Function

    <Fact>
    Public Sub AProductionOrderPrintListsTheComponentsOfEachOrderBySequence()
        ' The article code is "A" plus five digits of b, and its booklet group is this kit.
        Dim art = "A" & CStr(b).Substring(1, 5)
        StandIn.Scalar("INSERT INTO Rs_Articolo_Distinta (id, codice_articolo, codice_libretto) VALUES (@p0, @p1, @p2)", b, art, kit)
        For Each o In {New With {.id = b + 1, .qta = 10}, New With {.id = b + 2, .qta = 3}}
            ' Each order gets a Numeratore of its id plus "/2026", and its Rs_Produzione_Ixrolix
            ' row links back through id_ordine_produzione_rs.
            StandIn.Scalar("INSERT INTO Rs_Ordine_Produzione (id, stato, Numeratore, ConAccessori) VALUES (@p0, 1, @p1, 0)", o.id, o.id & "/2026")
            StandIn.Scalar("INSERT INTO Rs_Produzione_Ixrolix (num_ordine, codice_articolo, linea_produzione, qta, id_ordine_produzione_rs) VALUES (@p0, @p1, '12', @p2, @p3)",
                           CStr(o.id), art, o.qta, o.id)
        Next
        Dim t = Apri(Sub(f) f.avvia(New RptEtichettaConfig With {.numOrdine = (b + 1) & "," & (b + 2)}, "DISTINTA3"))
        ' Rows come per order, with components by seq (Cb 10 before Ca 20). qtaTotale is pieces
        ' per kit × order quantity: 2 × 10 = 20, 4 × 10 = 40, 2 × 3 = 6, 4 × 3 = 12. Substring(0,
        ' 2) keeps only "Ca" or "Cb".
        Assert.Equal({(b + 1) & " Cb 20", (b + 1) & " Ca 40", (b + 2) & " Cb 6", (b + 2) & " Ca 12"},
                     t.Rows.Cast(Of DataRow).Select(Function(r) r("idOrdineProduzione") & " " & CStr(r("id_articolo")).Substring(0, 2) & " " & r("qtaTotale")).ToArray())
        Assert.Equal("Ordine di produzione n°", t.Rows(0)("Titolo"))
        Assert.Equal(kit, t.Rows(0)("gruppoLibretto"))
        Assert.Equal((b + 1) & "/2026", t.Rows(0)("Numeratore"))
    End Sub

    <Fact>
    Public Sub AKitPriceListPricesTheKitFromItsComponents()
        ' 4 x 0.5 + 2 x 0.25 = 2.5 of components, 4% of the 6 pieces = 0.24 of work, 1 of bag.
        Dim t = Apri(Sub(f) f.avviaDistinta(CStr(b)))
        ' Codes are sorted so the order of the report rows does not matter.
        Assert.Equal({"Ca" & b, "Cb" & b}, t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("codice_componente"))).OrderBy(Function(s) s).ToArray())
        For Each r As DataRow In t.Rows
            Assert.Equal(2.5, CDbl(r("Valore")), 6)
            Assert.Equal(0.24, CDbl(r("prezzoLavoro")), 6)
            ' 2.5 + 0.24 + 1 = 3.74, the same on each component row; the last argument is the
            ' decimal precision of the comparison.
            Assert.Equal(3.74, CDbl(r("prezzo")), 6)
        Next
    End Sub

    <Fact>
    Public Sub AComponentLeftOutOfThePrintCostsNothing()
        ' Flag value 2 marks Cb as left out of the print.
        StandIn.Scalar("UPDATE Rs_An_Distinta SET flg_EscludiStampa = 2 WHERE codice = @p0", "Cb" & b)
        Dim t = Apri(Sub(f) f.avviaDistinta(CStr(b)))
        Dim cb = t.Rows.Cast(Of DataRow).Single(Function(r) CStr(r("codice_componente")) = "Cb" & b)
        Dim ca = t.Rows.Cast(Of DataRow).Single(Function(r) CStr(r("codice_componente")) = "Ca" & b)
        ' Only Cb's own price and sale price drop to 0. Ca still shows the full 3.74 of the
        ' previous test, so the kit total still includes Cb's share.
        Assert.Equal(0, CDbl(cb("prezzo")))
        Assert.Equal(0, CDbl(cb("Prezzo_Vendita")))
        Assert.Equal(3.74, CDbl(ca("prezzo")), 6)
        Assert.Equal(0.5, CDbl(ca("Prezzo_Vendita")), 6)
    End Sub
End Class
