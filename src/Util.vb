' Stateless shared helpers used by the rest of the program. They read strings from the langFile
' resource set, test host reachability, convert text to decimals, and sort queryables by a
' property named at run time through reflection. They also build Oracle command parameters that
' turn empty or zero inputs into DBNull, and ask Windows to trim the process working set. Each
' resource lookup opens and disposes its own reader, so nothing is cached between calls.
Imports System.Reflection
Imports System.Linq.Expressions
Imports Oracle.DataAccess.Client

Public Class Util
    Public Const EXIT_SUCCESS = "EXIT_SUCCESS"

    Public Shared Function GetResxMessage(Key As String) As String
        ' The resource set is opened on every call and disposed on return. A key that is not in
        ' the set makes GetString return Nothing.
        Using Reader As New System.Resources.ResXResourceSet(My.Resources.langFile)

            Return Reader.GetString(Key)

        End Using
    End Function

    Public Shared Function NetworkPing(Host As String, Timeout As Integer) As Boolean
        ' Any exception from the ping, such as an unresolvable host, is reported as False. Callers
        ' therefore cannot tell an error apart from an unreachable host.
        Try

            If My.Computer.Network.Ping(Host, Timeout) Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function CTypeDecimal(Value As String) As Decimal?

        Try
            ' CDec follows the current culture. Text that cannot convert, for example "abc",
            ' throws, and the catch returns Nothing instead.
            Dim myDecimal As Decimal? = CDec(Value)
            Return myDecimal
        Catch ex As Exception
            Dim myDecimal As Decimal? = Nothing
            Return myDecimal
        End Try
    End Function

    ''' <summary>
    ''' Sorts by one property named in sortExpression, written as "Name" or "Name DESC". It builds
    ''' the key lambda through reflection because the property type is known only at run time.
    ''' </summary>
    Public Shared Function OrderBy(Of T)(ByVal source As IQueryable(Of T), ByVal sortExpression As String) As IQueryable(Of T)
        Try
            If source Is Nothing Then
                Throw New ArgumentNullException("source", "source is null.")
            End If

            If String.IsNullOrEmpty(sortExpression) Then
                Throw New ArgumentException("sortExpression is null or empty.", "sortExpression")
            End If

            ' The text is split on single spaces. "IOL_QTY  DESC" with two spaces yields an empty
            ' second part, so the sort stays ascending.
            Dim parts As String() = sortExpression.Split(" ")
            Dim isDescending As Boolean = False
            Dim propertyName As String = ""
            Dim tType As Type = GetType(T)
            ' A leading space makes parts(0) empty, and the source is then returned unsorted.
            If Not (parts.Length <= 0 OrElse parts(0) = "") Then
                propertyName = parts(0)


                If parts.Length > 1 Then
                    ' "DESC" lowered to "desc" contains "esc" and sorts descending. "ASC" lowered
                    ' to "asc" does not, so it sorts ascending.
                    isDescending = parts(1).ToLower.Contains("esc")
                End If

                ' The lookup matches public instance properties by exact case, so "iol_qty" fails
                ' on VIN_INBOUND_PACKINGSLIP_VO4 and raises the ArgumentException below.
                Dim prop As PropertyInfo = tType.GetProperty(propertyName)
                If prop Is Nothing Then
                    Throw New ArgumentException(String.Format("No property '{0}' on type '{1}'", propertyName, tType.Name))
                End If


                ' Builds the delegate type Func(Of T, PropertyType); for IOL_QTY that is Func(Of
                ' VIN_INBOUND_PACKINGSLIP_VO4, Decimal). This gives the lambda the exact key type
                ' that Queryable.OrderBy expects.
                Dim funcType As Type = GetType(Func(Of ,)).MakeGenericType(tType, prop.PropertyType)
                ' Takes the first generic two-argument Expression.Lambda overload. The arguments
                ' passed, an expression plus a ParameterExpression array, fit either such
                ' overload.
                Dim orderByExpression As MethodInfo = GetType(Expression).GetMethods().First(Function(x) x.Name = "Lambda" AndAlso x.ContainsGenericParameters AndAlso x.GetParameters().Length = 2).MakeGenericMethod(funcType)
                Dim lambdaParam As ParameterExpression = Expression.Parameter(tType)
                Dim lambdaBody As Expression = Expression.[Property](lambdaParam, prop)
                ' The result is an Expression(Of Func(Of T, P)) held as Object, because P cannot
                ' be named at compile time.
                Dim keySelector As Object = orderByExpression.Invoke(Nothing, New Object() {lambdaBody, New ParameterExpression() {lambdaParam}})
                ' Filtering on two parameters selects the (source, keySelector) overload and skips
                ' the one that also takes a comparer.
                Dim methodInfo1 As MethodInfo = GetType(Queryable).GetMethods().FirstOrDefault(Function(x) x.Name = (If(isDescending, "OrderByDescending", "OrderBy")) AndAlso x.GetParameters().Length = 2).MakeGenericMethod(tType, prop.PropertyType)
                ' Invoking only composes the query; sorting runs when the result is enumerated.
                Return DirectCast(methodInfo1.Invoke(Nothing, New Object() {source, keySelector}), IQueryable(Of T))
            End If

            Return source
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Applies the same parsing and reflection as OrderBy, but without a Try block, so exceptions
    ''' reach the caller directly.
    ''' </summary>
    Public Shared Function OrderByGrid(Of T)(ByVal source As IQueryable(Of T), ByVal sortExpression As String) As IQueryable(Of T)

        If source Is Nothing Then
            Throw New ArgumentNullException("source", "source is null.")
        End If

        If String.IsNullOrEmpty(sortExpression) Then
            Throw New ArgumentException("sortExpression is null or empty.", "sortExpression")
        End If

        Dim parts As String() = sortExpression.Split(" ")
        Dim isDescending As Boolean = False
        Dim propertyName As String = ""
        Dim tType As Type = GetType(T)
        If Not (parts.Length <= 0 OrElse parts(0) = "") Then
            propertyName = parts(0)


            If parts.Length > 1 Then
                isDescending = parts(1).ToLower.Contains("esc")
            End If

            Dim prop As PropertyInfo = tType.GetProperty(propertyName)
            If prop Is Nothing Then
                Throw New ArgumentException(String.Format("No property '{0}' on type '{1}'", propertyName, tType.Name))
            End If


            Dim funcType As Type = GetType(Func(Of ,)).MakeGenericType(tType, prop.PropertyType)
            Dim orderByExpression As MethodInfo = GetType(Expression).GetMethods().First(Function(x) x.Name = "Lambda" AndAlso x.ContainsGenericParameters AndAlso x.GetParameters().Length = 2).MakeGenericMethod(funcType)
            Dim lambdaParam As ParameterExpression = Expression.Parameter(tType)
            Dim lambdaBody As Expression = Expression.[Property](lambdaParam, prop)
            Dim keySelector As Object = orderByExpression.Invoke(Nothing, New Object() {lambdaBody, New ParameterExpression() {lambdaParam}})
            Dim methodInfo1 As MethodInfo = GetType(Queryable).GetMethods().FirstOrDefault(Function(x) x.Name = (If(isDescending, "OrderByDescending", "OrderBy")) AndAlso x.GetParameters().Length = 2).MakeGenericMethod(tType, prop.PropertyType)
            Return DirectCast(methodInfo1.Invoke(Nothing, New Object() {source, keySelector}), IQueryable(Of T))
        End If

        Return source
    End Function
    ''' <summary>
    ''' Adds one parameter to Comando. Its value stays DBNull unless Value is a Long, Integer or
    ''' Decimal, or a non-empty String. For example, 0L with PermiteCero False sends DBNull, while
    ''' with PermiteCero True it sends 0. A value of any other type, such as a Date, is also sent as
    ''' DBNull.
    ''' </summary>
    Public Shared Sub SetParameter(Comando As OracleCommand, ParameterName As String, ParameterDirection As System.Data.ParameterDirection,
                                   OracleDbType As OracleDbType, Optional ByVal Value As Object = Nothing, Optional PermiteCero As Boolean = False)
        Dim Parametro As OracleParameter
        Try
            Parametro = New OracleParameter
            Parametro = New OracleParameter
            Parametro.OracleDbType = OracleDbType
            Parametro.Direction = ParameterDirection
            Parametro.ParameterName = ParameterName
            ' DBNull is the default, so every branch below only needs to overwrite it when the
            ' value qualifies.
            Parametro.Value = DBNull.Value
            If Not IsNothing(Value) Then
                If Value.GetType = GetType(Long) Then
                    If PermiteCero Then
                        Parametro.Value = Value
                    Else
                        If Value <> 0 Then
                            Parametro.Value = Value
                        End If
                    End If
                End If
                If Value.GetType = GetType(Integer) Then
                    If PermiteCero Then
                        Parametro.Value = Value
                    Else
                        If Value <> 0 Then
                            Parametro.Value = Value
                        End If
                    End If
                End If
                If Value.GetType = GetType(Decimal) Then
                    If PermiteCero Then
                        Parametro.Value = Value
                    Else
                        If Value <> 0 Then
                            Parametro.Value = Value
                        End If
                    End If
                End If
                If Value.GetType = GetType(String) Then
                    If Not String.IsNullOrEmpty(Value) Then
                        Parametro.Value = Value
                    End If
                End If
            End If

            ' Parameters are appended in call order. ODP.NET binds by position by default, so
            ' calls must follow the placeholder order unless the command binds by name.
            Comando.Parameters.Add(Parametro)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Retorna los dos primeros valores que aparecen en los drop down list
    ''' </summary>
    Public Shared Function DropDownListFirstValue() As String()
        ' The bound 2 creates three slots, indexes 0 to 2. Only the first two are filled and index
        ' 2 stays Nothing.
        Dim ValueList(2) As String
        Using Reader As New System.Resources.ResXResourceSet(My.Resources.langFile)
            ' Slot 0 holds the display name and slot 1 the id, which callers read by position.
            ValueList(0) = Reader.GetString("DdlFirstValueName")
            ValueList(1) = Reader.GetString("DdlFirstValueId")
        End Using
        Return ValueList
    End Function

    Public Shared Sub LiberarMemoria()
        Try
            Dim UsedProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            ' Passing -1 for both limits asks Windows to trim the working set as far as it can.
            ' Any failure is swallowed.
            SetProcessWorkingSetSize(UsedProcess.Handle, -1, -1)
        Catch ex As Exception
            'No hace nada
        End Try
    End Sub

    Private Declare Auto Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal procHandle As IntPtr,
                                                     ByVal min As Integer, ByVal max As Integer) As Boolean
End Class
