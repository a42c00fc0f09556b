''' <summary>
''' Checks that ContatoreManager.getNext starts an unseen type at "1", returns "2" next, and leaves
''' 2 stored in that type's Contatori row.
''' </summary>
Public Class CounterTests
    Public Sub New()
        StandIn.Start()
    End Sub

    <Fact>
    Public Sub GetNextCountsUpAnExistingTypeAndCreatesANewOne()
        Dim tipo = "T" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Assert.Equal("1", GalriDor.ContatoreManager.getNext(tipo))
        Assert.Equal("2", GalriDor.ContatoreManager.getNext(tipo))
        Assert.Equal(2, CInt(StandIn.Scalar("SELECT Contatore FROM Contatori WHERE Tipo = @p0", tipo)))
    End Sub
End Class
