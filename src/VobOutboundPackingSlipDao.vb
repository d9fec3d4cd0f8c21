Imports System.Data.Common
Imports System.Data.Entity

Public Class VobOutboundPackingSlipDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' The dispatched lines of one owner at one depot whose packing slip date lies from DateFrom to
    ''' DateTo, both whole days. The list, its count and the unpaged list share it.
    ''' </summary>
    Private Function Query(OwnerId As Long, DepotId As Long, DateFrom As Date, DateTo As Date) As IQueryable(Of VOB_OUTBOUND_PACKINGSLIP_VO2)
        Dim dayAfterTo = DateTo.AddDays(1)
        Return From o In Context.VOB_OUTBOUND_PACKINGSLIP_VO2
               Where o.OBO_OWNER_ID = OwnerId AndAlso o.OBO_DEPOT_ID = DepotId AndAlso
                     o.TPS_DATE >= DateFrom AndAlso o.TPS_DATE < dayAfterTo
               Select o
    End Function

    ''' <summary>
    ''' A page of the lines (Skip and Take both 0: all of them), in the order of SortExpression
    ''' ("FIELD Asc|Desc"), or by packing slip when it is empty. conn is the context's own open
    ''' connection, which the query runs on.
    ''' </summary>
    Public Function GetListVo2(OwnerId As Long, DepotId As Long, DateFrom As Date, DateTo As Date, conn As DbConnection, Skip As Long, Take As Long, SortExpression As String) As List(Of VOB_OUTBOUND_PACKINGSLIP_VO2_vob)
        Dim rows = Query(OwnerId, DepotId, DateFrom, DateTo)
        rows = If(SortExpression = Nothing, rows.OrderBy(Function(o) o.TPS_ID), Util.OrderBy(rows, SortExpression))
        If Take <> 0 OrElse Skip <> 0 Then rows = rows.Skip(CInt(Skip)).Take(CInt(Take))
        Return rows.AsEnumerable.Select(AddressOf ToVob).ToList
    End Function

    Public Function GetListVo2Count(OwnerId As Long, DepotId As Long, DateFrom As Date, DateTo As Date, conn As DbConnection) As Long
        Return Query(OwnerId, DepotId, DateFrom, DateTo).LongCount
    End Function

    Public Function GetListVo2_vob(OwnerId As Long, DepotId As Long, DateFrom As Date, DateTo As Date, conn As DbConnection) As List(Of VOB_OUTBOUND_PACKINGSLIP_VO2_vob)
        Return Query(OwnerId, DepotId, DateFrom, DateTo).AsEnumerable.Select(AddressOf ToVob).ToList
    End Function

    ''' <summary>
    ''' The owner's and depot's full packing slip rows of the date range (whole days), as XML text.
    ''' </summary>
    Public Function GetOrders_Edi_Factura(OwnerId As Long, DepotId As Long, p_date_from As Date, p_date_to As Date) As String
        Dim dayAfterTo = p_date_to.AddDays(1)
        Dim rows = (From o In Context.VOB_OUT_PACKINGSLIP_FULL_VO1
                    Where o.TPS_OWNER_ID = OwnerId AndAlso o.TPS_DEPOT_ID = DepotId AndAlso
                          o.TPS_DATE >= p_date_from AndAlso o.TPS_DATE < dayAfterTo
                    Select o).ToList
        Using writer As New IO.StringWriter
            Call New Xml.Serialization.XmlSerializer(rows.GetType).Serialize(writer, rows)
            Return writer.ToString
        End Using
    End Function

    ''' <summary>
    ''' Copies a row into the returned class, which has the same property names (a missing date
    ''' or quantity becomes its default).
    ''' </summary>
    Private Shared Function ToVob(row As VOB_OUTBOUND_PACKINGSLIP_VO2) As VOB_OUTBOUND_PACKINGSLIP_VO2_vob
        Dim vob As New VOB_OUTBOUND_PACKINGSLIP_VO2_vob
        For Each p In GetType(VOB_OUTBOUND_PACKINGSLIP_VO2_vob).GetProperties
            p.SetValue(vob, GetType(VOB_OUTBOUND_PACKINGSLIP_VO2).GetProperty(p.Name).GetValue(row))
        Next
        Return vob
    End Function

End Class
