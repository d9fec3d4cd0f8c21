' The EF model over the stand-in database, through ServiceMain, against the sample data of stubs/database.
Public Class DatabaseTests

    ''' <summary>
    ''' Reads the list stored under key in one of QueryHashTables' inner tables and returns its ids
    ''' sorted ascending, so the assertions ignore the order the query built it in. The key is a
    ''' boxed Long and Hashtable compares keys with Equals, so only Long keys match. A missing key
    ''' yields Nothing, and Select then throws.
    ''' </summary>
    Private Shared Function Ids(Of T)(table As Hashtable, key As Long, id As Func(Of T, Long)) As Long()
        Return CType(table(key), List(Of T)).Select(id).OrderBy(Function(x) x).ToArray()
    End Function

    <Fact>
    Public Sub QueryHashTables_CascadesCitiesPlantsDepotsAndOwners()
        Dim hash = New ServiceMain().QueryHashTables()

        Assert.Equal({1L, 2L}, CType(hash("lc"), List(Of LORVAFEN_CITIES)).Select(Function(c) c.CIT_ID).OrderBy(Function(x) x))
        ' The login dialog lists the cities by name.
        Assert.Equal({"Puerto Alcena", "Valdemora"}, CType(hash("lc"), List(Of LORVAFEN_CITIES)).Select(Function(c) c.CIT_NAME))
        ' Each inner table maps a parent id to its rows. Owner 1 is listed under keys 1 and 2, so
        ' one row can sit under several keys.
        Dim plants As Hashtable = hash("hi"), depots As Hashtable = hash("ha"), owners As Hashtable = hash("hp")
        Assert.Equal({1L}, Ids(Of LORVAFEN_PLANTS)(plants, 1, Function(p) p.PLT_ID))
        Assert.Equal({2L}, Ids(Of LORVAFEN_PLANTS)(plants, 2, Function(p) p.PLT_ID))
        Assert.Equal({1L, 2L}, Ids(Of LORVAFEN_DEPOTS)(depots, 1, Function(d) d.DPT_ID))
        Assert.Equal({3L}, Ids(Of LORVAFEN_DEPOTS)(depots, 2, Function(d) d.DPT_ID))
        Assert.Equal({1L, 2L}, Ids(Of LORVAFEN_OWNERS)(owners, 1, Function(o) o.OWN_ID))
        Assert.Equal({1L}, Ids(Of LORVAFEN_OWNERS)(owners, 2, Function(o) o.OWN_ID))
        Assert.Equal({3L}, Ids(Of LORVAFEN_OWNERS)(owners, 3, Function(o) o.OWN_ID))
    End Sub

    <Fact>
    Public Sub OwnersDao_ListsOnlyTheOwnersOfTheGivenDepot()
        Using ctx As New ReportsContext()
            ' Depot 2's only owner, 1, agrees with the "hp" table under key 2 above.
            Assert.Equal({1L}, New LorvafenOwnersDao(ctx).GetListByDepot(2).Select(Function(o) o.OWN_ID))
        End Using
    End Sub

    <Fact>
    Public Sub ServiceLists_ReturnSampleRowsAndFilterThem()
        Dim svc As IServiceMain = New ServiceMain()

        ' With every filter empty or zero, all three customers of owner 1 come back; the codes are
        ' sorted because the service's order is not asserted.
        Assert.Equal({"C001", "C002", "C003"}, svc.LorvafenCustomerGetList(SampleOwnerId, "", "", "", "", 0, 0, Nothing).Select(Function(c) c.CST_CODE).OrderBy(Function(x) x))
        Assert.Equal(1L, svc.LorvafenCustomerGetListCount(SampleOwnerId, "", "Tiendas El Ahorro", "", ""))

        ' The "all" entry first, then the types by name.
        Assert.Equal({0L, 2L, 4L, 3L, 1L}, svc.LorvafenTaskTypesGetCList().Select(Function(t) t.TTT_ID))

        Assert.Equal({3001L}, svc.VobPackingListCxsGetList("Supermercados La Plaza", "GUIA-9001", "").Select(Function(p) p.OBO_ID))
    End Sub

End Class
