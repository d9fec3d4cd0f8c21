''' <summary>
''' Reads packing-list rows from the injected reports context, filtered on ship-to name, invoice and
''' tracking number.
''' </summary>
Public Class VobPackingListCxsDao

  Private Context As ReportsContext

  Public Sub New(ByVal Context As ReportsContext)
    Me.Context = Context
  End Sub

  Public Function GetList(ByVal OboCstId As String, ByVal OboTrackingNumber As String, ByVal OboInvoice As String) As List(Of VOB_PACKING_LIST_CXS_VO1)
    Try
      ' OboCstId is matched against the ship-to name column, and an argument of Nothing turns its
      ' filter off, so three Nothing arguments return every row.
      Dim qry = From o In Context.VOB_PACKING_LIST_CXS_VO1
                Where (o.OBO_SHIPTO_NAME = OboCstId Or OboCstId = Nothing) And (o.OBO_INVOICE = OboInvoice Or OboInvoice = Nothing) And (o.OBO_TRACKING_NUMBER = OboTrackingNumber Or OboTrackingNumber = Nothing)
                Select o

      Return qry.ToList
    Catch ex As Exception
      Throw
    End Try
  End Function


End Class
