' Builds a task-type list for a dropdown: a placeholder entry first, then each task type sorted by
' name. Only the id and name are queried, and each result is copied into a new VMT_TASK_TYPE_VO1.
Imports System.Data.Entity

Public Class LorvafenTaskTypeDao
    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    Public Function GetCList() As List(Of VMT_TASK_TYPE_VO1)
        Try
            ' The projection fetches just two columns. The query runs only when the loop below
            ' enumerates it.
            Dim query = Context.VMT_TASK_TYPE_VO1.Select(Function(o) New With
                                               {
                                                  Key .TTT_ID = o.TTT_ID,
                                                  .TTT_NAME = o.TTT_NAME
                                               }).OrderBy(Function(o) o.TTT_NAME)

            Dim chapterList As List(Of VMT_TASK_TYPE_VO1) = New List(Of VMT_TASK_TYPE_VO1)()
            Dim all As VMT_TASK_TYPE_VO1 = New VMT_TASK_TYPE_VO1
            ' Id 0 marks the placeholder, the same value GetListYear treats as any type.
            all.TTT_ID = 0
            all.TTT_NAME = Util.DropDownListFirstValue()(0)
            chapterList.Add(all)
            ' Rows come back as anonymous objects, so each is copied into an entity instance.
            For Each item In query
                Dim c As New VMT_TASK_TYPE_VO1
                c.TTT_ID = item.TTT_ID
                c.TTT_NAME = item.TTT_NAME
                chapterList.Add(c)
            Next
            Return chapterList
        Catch ex As Exception
            Throw
        End Try
    End Function

End Class
