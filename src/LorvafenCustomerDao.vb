' Reads one owner's customer rows from the reports context, narrowed by optional exact-match
' filters. GetList returns one sorted page and GetListCount returns the total matching rows, so a
' grid can show a page and its page count. Both build the same Where clause, which must stay
' identical or counts will disagree with the listed rows.
Imports System.Data.Entity

Public Class LorvafenCustomerDao

    Dim Context As ReportsContext
    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    Public Function GetList(OwnerId As Long, CstUid As String, CstName As String, CstContact As String, CstCode As String, Skip As Long, Take As Long, SortExpression As String) As List(Of VMT_CUSTOMERS_VO1)
        Dim query As IQueryable(Of VMT_CUSTOMERS_VO1)
        Try
            ' A filter is disabled when its argument is Nothing, so four Nothing values return
            ' every row for the owner.
            query = (From obj In Context.VMT_CUSTOMERS_VO1 Where obj.CST_OWNER_ID = OwnerId AndAlso
                                                                              (obj.CST_UID = CstUid Or CstUid = Nothing) AndAlso
                                                                              (obj.CST_NAME = CstName Or CstName = Nothing) AndAlso
                                                                              (obj.CST_CONTACT = CstContact Or CstContact = Nothing) AndAlso
                                                                              (obj.CST_CODE = CstCode Or CstCode = Nothing)
                     Select obj)
            If SortExpression IsNot Nothing Then
                ' Sorting runs before Skip/Take, so paging picks from the ordered rows.
                query = Util.OrderByGrid(query, SortExpression)
            End If
            ' Skip 0 and Take 0 means no paging and returns all matches; otherwise Skip 20, Take
            ' 10 yields matches 21 to 30.
            If Take = 0 And Skip = 0 Then
                Return query.ToList()
            Else
                Return query.Skip(CInt(Skip)).Take(CInt(Take)).ToList()
            End If
        Catch ex As Exception
            ' Rethrows unchanged, keeping the original stack trace.
            Throw
        End Try
    End Function

    Public Function GetListCount(OwnerId As Long, CstUid As String, CstName As String, CstContact As String, CstCode As String) As Long
        Dim query As IQueryable(Of VMT_CUSTOMERS_VO1)
        Try
            query = (From obj In Context.VMT_CUSTOMERS_VO1 Where obj.CST_OWNER_ID = OwnerId AndAlso
                                                                              (obj.CST_UID = CstUid Or CstUid = Nothing) AndAlso
                                                                              (obj.CST_NAME = CstName Or CstName = Nothing) AndAlso
                                                                              (obj.CST_CONTACT = CstContact Or CstContact = Nothing) AndAlso
                                                                              (obj.CST_CODE = CstCode Or CstCode = Nothing)
                     Select obj)
            Return query.Count()
        Catch ex As Exception
            Throw
        End Try
    End Function

End Class
