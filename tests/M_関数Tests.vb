' The helper module M_関数 in memory; TableExists is tested against a database in TableAdapterTests.
Public Class M_関数Tests

    <Fact>
    Public Sub 年月日_HasNoZeroPadding()
        Assert.Equal("2026/1/5", M_関数.年月日(New Date(2026, 1, 5)))
        Assert.Equal("2026/12/15", M_関数.年月日(New Date(2026, 12, 15)))
    End Sub

    <Fact>
    Public Sub ItemExists_OnlyForAKeyTheCollectionHolds()
        Dim col As New Collection()
        Assert.False(M_関数.ItemExists(col, "社員"))
        col.Add(New 社員Class(), "101")
        Assert.True(M_関数.ItemExists(col, "101"))
        Assert.False(M_関数.ItemExists(col, "102"))
    End Sub

End Class
