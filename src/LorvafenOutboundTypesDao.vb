Imports System.Data.Entity

Public Class LorvafenOutboundTypesDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' The active outbound types by description, after a leading "all" entry whose OBT_CODE2 is
    ''' Nothing, so that choosing it filters nothing.
    ''' </summary>
    Public Function OutboundTypesGetCmbList() As List(Of LORVAFEN_OUTBOUND_TYPES)
        Dim list = (From o In Context.LORVAFEN_OUTBOUND_TYPES Where o.OBT_DELETED = "N" Order By o.OBT_DESCRIPTION).ToList
        list.Insert(0, New LORVAFEN_OUTBOUND_TYPES With {.OBT_DESCRIPTION = Util.DropDownListFirstValue()(0)})
        Return list
    End Function

End Class
