Imports System.Data.Entity

Public Class MaquilaOrdersDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Outbound order lines of one owner (the call takes no depot); an empty text matches every
    ''' row. Ref1, Ref2 and Notes are OOL_REFERENCE, OOL_REFERENCE2 and OOL_NOTES.
    ''' </summary>
    Public Function GetList(OwnerId As Long, Sku As String, Description As String, Ref1 As String, Ref2 As String, Notes As String) As List(Of VOB_OUTBOUND_ORDERLINES_VO5)
        Return (From o In Context.VOB_OUTBOUND_ORDERLINES_VO5
                Where o.OBO_OWNER_ID = OwnerId AndAlso
                      (o.MAI_SKU = Sku Or Sku = Nothing) AndAlso
                      (o.MAI_DESCRIPTION.ToUpper.Contains(Description.ToUpper) Or Description = Nothing) AndAlso
                      (o.OOL_REFERENCE = Ref1 Or Ref1 = Nothing) AndAlso
                      (o.OOL_REFERENCE2 = Ref2 Or Ref2 = Nothing) AndAlso
                      (o.OOL_NOTES.ToUpper.Contains(Notes.ToUpper) Or Notes = Nothing)
                Select o).ToList
    End Function

End Class
