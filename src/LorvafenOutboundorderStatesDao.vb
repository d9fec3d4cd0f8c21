Imports System.Data.Entity

Public Class LorvafenOutboundorderStatesDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' The active order states in their sequence, after a leading "all" entry whose OOS_CODE is
    ''' Nothing. ServiceMain calls it by the outbound types' method name.
    ''' </summary>
    Public Function OutboundTypesGetCmbList() As List(Of LORVAFEN_OUTBOUNDORDER_STATES)
        Dim list = (From o In Context.LORVAFEN_OUTBOUNDORDER_STATES Where o.OOS_DELETED = "N" Order By o.OOS_SEQUENCE).ToList
        list.Insert(0, New LORVAFEN_OUTBOUNDORDER_STATES With {.OOS_DESCRIPTION = Util.DropDownListFirstValue()(0)})
        Return list
    End Function

End Class
