Imports System.Reflection
''' <summary>
''' Builds one new T per DataTable row by copying each cell into the public property whose name
''' matches its column. ConvertToList reads the column names once, then calls getObject for every
''' row in table order. getObject turns each cell's text into the property's type, or a Nullable's
''' underlying type, with Convert.ChangeType. Any conversion error is rethrown and ends the whole
''' list.
''' </summary>
Public Class DataTableToList
    Public Function ConvertToList(Of T As New)(ByVal datatable As DataTable) As List(Of T)
        Dim columnNames As List(Of String)
        Dim list As New List(Of T)
        Try
            ' Names are gathered once and shared by every getObject call.
            columnNames = (From dc As DataColumn In datatable.Columns Select dc.ColumnName).ToList
            ' An empty table yields an empty list.
            list = (From row As DataRow In datatable.AsEnumerable Select getObject(Of T)(row, columnNames)).ToList

            Return list
        Catch
            Throw
        End Try
    End Function

    Public Function getObject(Of T As New)(ByVal row As DataRow, ByVal columnsName As List(Of String)) As T
        Dim obj As New T()
        Try
            Dim column As String = ""
            Dim value As String = ""
            Dim properties As PropertyInfo() = GetType(T).GetProperties()
            For Each objProperty In properties
                ' Case-insensitive match; with no matching column the property keeps its default.
                column = columnsName.Find(Function(name) name.ToLower() = objProperty.Name.ToLower())

                If Not String.IsNullOrEmpty(column) Then
                    ' Every cell goes through its string form, so conversion depends on the text,
                    ' not the stored type.
                    value = row(column).ToString
                    ' DBNull gives an empty string, so null cells leave the default.
                    If Not String.IsNullOrEmpty(value) Then
                        If Not Nullable.GetUnderlyingType(objProperty.PropertyType) Is Nothing Then
                            ' Nullable types drop "$" before converting to the underlying type;
                            ' others drop "%", so "12%" becomes 12.
                            value = row(column).ToString.Replace("$", "")
                            ' For example, "$1.50" becomes "1.50" and then 1.50 for a Decimal?
                            ' property.
                            objProperty.SetValue(obj, Convert.ChangeType(value, Type.GetType(Nullable.GetUnderlyingType(objProperty.PropertyType).ToString)), Nothing)
                        Else
                            value = row(column).ToString.Replace("%", "")
                            ' Text that cannot convert, such as "abc" for an Integer property,
                            ' throws here.
                            objProperty.SetValue(obj, Convert.ChangeType(value, Type.GetType(objProperty.PropertyType.ToString)), Nothing)
                        End If
                    End If
                End If
            Next
            Return obj
        Catch
            Throw
        End Try
    End Function
End Class
