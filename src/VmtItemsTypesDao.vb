Imports System.Data.Entity

Public Class VmtItemsTypesDao

    ''' <summary>
    ''' Context comes from the caller, and every query in this class runs against it.
    ''' </summary>
    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Item types of one owner, for the type selection box.
    ''' </summary>
    Public Function GetListCmbType(OwnerId As Long)
        Try
            ' Nothing reaches the database here; the filter runs only when ToList enumerates the
            ' query.
            Dim Query = From o In Context.VMT_ITEM_TYPES_VO1
                        Where o.ITT_OWNER_ID = OwnerId
            ' AsEnumerable moves the projection into memory, so the rows are loaded and then
            ' copied into new objects with only five columns set; an owner with no types yields an
            ' empty list.
            Return Query.AsEnumerable.Select(Function(o) New VMT_ITEM_TYPES_VO1 With {
                                .ITT_ID = o.ITT_ID,
                                .ITT_NAME = o.ITT_NAME,
                                .ITT_DESCRIPTION = o.ITT_DESCRIPTION,
                                .ITT_OWNER_ID = o.ITT_OWNER_ID,
                                .ITT_CODE = o.ITT_CODE
                                }).ToList
        Catch ex As Exception
            ' Rethrows the caught exception unchanged, so callers see the original error.
            Throw
        End Try

    End Function
End Class
