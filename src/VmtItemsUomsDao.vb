Imports System.Data.Entity

Public Class VmtItemsUomsDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' The units of measure of one owner's items; an empty TxtSku matches every item. The list
    ''' and its count share it.
    ''' </summary>
    Private Function Query(OwnerId As Long, TxtSku As String) As IQueryable(Of VMT_ITEM_UOMS_V02)
        Return From o In Context.VMT_ITEM_UOMS_V02
               Where o.MAI_OWNER_ID = OwnerId AndAlso (o.MAI_SKU = TxtSku Or TxtSku = Nothing)
               Select o
    End Function

    ''' <summary>
    ''' A page of the rows (Skip and Take both 0: all of them), in the order of SortExpression
    ''' ("FIELD Asc|Desc"), or by SKU and unit when it is empty.
    ''' </summary>
    Public Function GetListVo2(OwnerId As Long, TxtSku As String, Skip As Long, Take As Long, SortExpression As String) As List(Of VMT_ITEM_UOMS_V02)
        Dim rows = Query(OwnerId, TxtSku)
        rows = If(SortExpression = Nothing, rows.OrderBy(Function(o) o.MAI_SKU).ThenBy(Function(o) o.UOM_CODE), Util.OrderByGrid(rows, SortExpression))
        If Take <> 0 OrElse Skip <> 0 Then rows = rows.Skip(CInt(Skip)).Take(CInt(Take))
        Return rows.ToList
    End Function

    Public Function GetListCountVo2(OwnerId As Long, TxtSku As String) As Long
        Return Query(OwnerId, TxtSku).LongCount
    End Function

End Class
