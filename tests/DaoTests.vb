' The DAOs' filter and paging rules, through ServiceMain with the arguments the screens send (an empty box is ""),
' against the sample data of stubs/database.
Public Class DaoTests

    ''' <summary>
    ''' Checks the DAOs' filter, paging and combo-list rules through IServiceMain, sorting the
    ''' returned ids wherever the order is not what is under test. Each case pairs a wide query with
    ''' a narrower one. A filter that stops limiting, or that limits too much, therefore changes the
    ''' expected list.
    ''' </summary>
    Private ReadOnly svc As IServiceMain = New ServiceMain()

    <Fact>
    Public Sub OwnerDepotTextIdAndDateFilters()
        ' The depot's four SKUs narrow to one when depot 2 or an exact SKU is given. Type 0 gives
        ' every type, while type 1 narrows the list to two. A Nothing SKU must act like "".
        Dim skus = Function(depot As Long, sku As String, type As Long) svc.VinInventoryProvisioningGetList(SampleOwnerId, depot, sku, "", type).Select(Function(r) r.MAI_SKU).OrderBy(Function(s) s)
        Assert.Equal({"100001", "100002", "100003", "100004"}, skus(SampleDepotId, "", 0))
        Assert.Equal({"100001"}, skus(2, "", 0))
        Assert.Equal({"100002"}, skus(SampleDepotId, "100002", 0))
        Assert.Equal({"100002", "100003"}, skus(SampleDepotId, Nothing, 1))

        ' A date range limits (its last day counts whole); no dates, no limit.
        Dim visits = Function(dFrom As Date?, dTo As Date?) svc.TrafficControlGetList(SampleOwnerId, "", "", "", dFrom, dTo, Nothing, Nothing, Nothing).Select(Function(r) r.TTC_ID).OrderBy(Function(i) i)
        Assert.Equal({2L, 3L}, visits(#12/5/2026#, #12/10/2026#))
        Assert.Equal({1L, 2L, 3L}, visits(Nothing, Nothing))
    End Sub

    <Fact>
    Public Sub LinesWithoutOwnerColumnsAreFilteredThroughTheirDocument()
        Dim lines = Function(owner As Long, depot As Long, doc As Long) svc.TinLpnSettingsLinesGetList(owner, depot, doc, "", "", "", "").Select(Function(r) r.LSL_ID).OrderBy(Function(i) i)
        Assert.Equal({1L, 2L, 3L}, lines(SampleOwnerId, SampleDepotId, 0))
        Assert.Equal({3L}, lines(SampleOwnerId, SampleDepotId, 2))
        Assert.Equal({4L}, lines(SampleOwnerId, 2, 0))
        Assert.Equal({5L}, lines(2, SampleDepotId, 0))
        Assert.Equal({2L}, svc.LorvafenItemPricingLinesGetList(SampleOwnerId, SampleDepotId, 0, "", "arroz").Select(Function(r) r.ITPL_ID))
    End Sub

    <Fact>
    Public Sub PagedListSortsAndPagesAndMatchesItsCount()
        Dim page = Function(skip As Long, sort As String) svc.VobOutBoundPackingSlipVo2(SampleOwnerId, SampleDepotId, #12/1/2026#, #12/9/2026#, skip, 2, sort).Select(Function(r) r.TPS_ID)
        ' Three slips fall in the range, two of them with TPS_ID 5001. With two rows a page, Desc
        ' gives 5002 and 5001, and skip 2 then leaves the last 5001. Asc and an empty sort both
        ' start with the two 5001 rows.
        Assert.Equal({5002L, 5001L}, page(0, "TPS_ID Desc"))
        Assert.Equal({5001L}, page(2, "TPS_ID Desc"))
        Assert.Equal({5001L, 5001L}, page(0, "TPS_ID Asc"))
        Assert.Equal({5001L, 5001L}, page(0, ""))
        Assert.Equal(3L, svc.VobOutBoundPackingSlipVo2Count(SampleOwnerId, SampleDepotId, #12/1/2026#, #12/9/2026#))
        ' A take of 0 returns every matching row rather than none, so the result agrees with the
        ' count of 3.
        Assert.Equal(3, svc.VobOutBoundPackingSlipVo2(SampleOwnerId, SampleDepotId, #12/1/2026#, #12/9/2026#, 0, 0, "").Count)

        Dim xml = svc.GetOrders_Edi_Factura(SampleOwnerId, SampleDepotId, #12/1/2026#, #12/9/2026#)
        Assert.Contains("<TPS_ID>5002</TPS_ID>", xml)
        Assert.DoesNotContain("<TPS_ID>5004</TPS_ID>", xml)
    End Sub

    <Fact>
    Public Sub ComboListsStartWithAllEntry()
        ' Each combo list starts with the "all" entry, which has a Nothing code, ahead of the real
        ' entries in the order asserted.
        Dim all = Util.DropDownListFirstValue()(0)
        Dim types = svc.LorvafenOutboundTypeGetCmbList()
        Assert.Equal({all, "Devolucion a proveedor", "Maquila", "Traslado", "Venta"}, types.Select(Function(t) t.OBT_DESCRIPTION))
        Assert.Null(types(0).OBT_CODE2)
        Dim states = svc.LorvafenOutboundorderStatesGetCmbList()
        Assert.Equal({Nothing, "PE", "PR", "DE", "CA"}, states.Select(Function(s) s.OOS_CODE))
        Assert.Equal(all, states(0).OOS_DESCRIPTION)
    End Sub

    <Fact>
    Public Sub RecallTableHasDataSet16Columns()
        Dim dt = svc.VinItemRecallGetListDt(0, SampleOwnerId, SampleDepotId, "100001", "", Nothing, 0, "", "", Nothing, Nothing, "", "", "", "", Nothing, Nothing, 0, 0, 0, Nothing, Nothing, Nothing)
        Dim names = Function(t As DataTable) t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)
        ' The column names must match the typed DataSet16 table, in the same order.
        Assert.Equal(names(New DataSet16().Tables("VIN_ITEM_RECALL_VO1")), names(dt))
        Assert.Equal({1L, 2L}, dt.Rows.Cast(Of DataRow).Select(Function(r) CLng(r("TRL_ID"))).OrderBy(Function(i) i))
    End Sub

    <Fact>
    Public Sub MendedDaosRun()
        ' Entities built after the query, not inside it.
        Assert.NotEmpty(svc.VmtItemTypesGetListCmbType(SampleOwnerId))
        Assert.Equal(3, svc.VinStockMaxMinGetList(SampleOwnerId, SampleDepotId, "", "", "", 0, "Y", "Y").Count)
        ' The planning grid's empty sort pages; a start date without an end date limits.
        Assert.Equal(2, svc.VobOutboundOrdersPlanningV01(SampleOwnerId, SampleDepotId, "", Nothing, "", "", "", "", "", Nothing, Nothing, 0, 2, "").Count)
        Assert.Equal(2L, svc.VobOutboundOrdersPlanningV01Count(SampleOwnerId, SampleDepotId, "", Nothing, "", "", "", "", "", #12/8/2026#, Nothing))
    End Sub

End Class
