Imports GalriDor.fendalia.common

Public Class DataRulesTests
    <Fact>
    Public Sub NoNullMapsNullsToTheDefaultAndKeepsZero()
        Assert.Equal("x", DbUtil.noNull(DBNull.Value, "x"))
        Assert.Equal("x", DbUtil.noNull(Nothing, "x"))
        ' Zero is a value, not a null: noNull returns it, not the default.
        Assert.Equal(0, DbUtil.noNull(0, "x"))
    End Sub

    <Fact>
    Public Sub FillThrowsWhenTheProviderLoadsNothing()
        ' A new DataProvider with nothing loaded makes Fill throw a plain Exception.
        Dim ex = Assert.Throws(Of Exception)(Sub() Call New GalriDor.DataProvider().Fill())
        Assert.Equal("I dati non sono stati caricati.", ex.Message)
    End Sub
End Class
