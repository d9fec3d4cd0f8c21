' Returns stock rows for one owner and depot whose quantity breaks the item's minimum or maximum
' stock limit. Optional SKU, second SKU, description and item type filters narrow the result. The
' filter runs as a query on the context's view, and the matches are then copied into fresh
' VIN_STOCK_MAXMIN_VO1 objects that hold only the listed columns.
Imports System.Data.Entity

Public Class VinStockMaxMinDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    Public Function GetList(OwnerId As Long, DepotId As Long, Sku As String, Sku2 As String, Description As String, TypeMaterial As Long, StockMax As String, StockMin As String) As List(Of VIN_STOCK_MAXMIN_VO1)
        Try
            ' Nothing, or 0 for the type, disables a filter, and the description match ignores
            ' case. And binds tighter than Or, so the last clause reads (qty < min and StockMin =
            ' "Y") or (qty > max and StockMax = "Y"). With qty 3, min 5 and only StockMin "Y", the
            ' row is kept; if neither flag is "Y", no row matches.
            Dim Query = From o In Context.VIN_STOCK_MAXMIN_VO1
                        Where _
             (o.LPN_OWNER_ID = OwnerId) _
            And o.LPN_DEPOT_ID = DepotId AndAlso (o.MAI_SKU = Sku Or (Sku = Nothing)) _
            AndAlso (o.MAI_SKU2 = Sku2 Or (Sku2 = Nothing)) AndAlso (o.MAI_DESCRIPTION.ToUpper.Contains(Description.ToUpper) Or (Description = Nothing)) _
            AndAlso (o.MAI_ITEMTYPE_ID = TypeMaterial Or TypeMaterial = 0) _
            AndAlso (o.LPI_QTY < o.MAI_STOCK_MIN And StockMin = "Y" Or o.LPI_QTY > o.MAI_STOCK_MAX And StockMax = "Y")

            ' AsEnumerable ends the database query, so the projection into new objects runs in
            ' memory.
            Return Query.AsEnumerable.Select(Function(o) New VIN_STOCK_MAXMIN_VO1 With {
                                .MQE_VALUE = o.MQE_VALUE,
                                .LPN_CODE = o.LPN_CODE,
                                .LPN_ID = o.LPN_ID,
                                .MAI_SKU = o.MAI_SKU,
                                .MAI_SKU2 = o.MAI_SKU2,
                                .MAI_DESCRIPTION = o.MAI_DESCRIPTION,
                                .LPI_LOT = o.LPI_LOT,
                                .LPI_QTY = o.LPI_QTY,
                                .MAI_STOCK_MIN = o.MAI_STOCK_MIN,
                                .MAI_STOCK_MAX = o.MAI_STOCK_MAX,
                                .LPN_CODE_PARENT = o.LPN_CODE_PARENT,
                                .LPI_EXPIRY_DATE = o.LPI_EXPIRY_DATE
                                }).ToList
        Catch ex As Exception
            Throw
        End Try

    End Function

End Class
