' Stands in for ODP.NET, Oracle's data provider (Oracle.DataAccess.Client and Oracle.DataAccess.Types), which can't
' be had here. A small working replacement: a command runs on the ADO.NET connection the program hands it (its
' Entity Framework connection) through that provider; ":name" markers become "@name"; a RefCursor output parameter is
' not sent: the call's result set becomes the OracleRefCursor, and the other output parameters are read back after it.
Imports System.Data.Common
Imports System.Text.RegularExpressions

Namespace Oracle.DataAccess.Client

    Public Enum OracleDbType
        Int64
        NVarchar2
        RefCursor
        Varchar2
    End Enum

    Public Class OracleParameter
        Public Property ParameterName As String
        Public Property OracleDbType As OracleDbType
        Public Property Direction As ParameterDirection = ParameterDirection.Input
        Public Property Value As Object
        Public Property Size As Integer

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, type As OracleDbType, direction As ParameterDirection)
            Me.ParameterName = parameterName
            OracleDbType = type
            Me.Direction = direction
        End Sub

        Public Sub New(parameterName As String, value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
            OracleDbType = OracleDbType.Varchar2
        End Sub
    End Class

    Public Class OracleParameterCollection
        Inherits List(Of OracleParameter)

        Default Public Overloads ReadOnly Property Item(parameterName As String) As OracleParameter
            Get
                Return Find(Function(p) p.ParameterName = parameterName)
            End Get
        End Property
    End Class

    Public Class OracleCommand
        Implements IDisposable
        ' A string literal is kept as it is; a :name outside quotes is a bind marker.
        Private Shared ReadOnly Markers As New Regex("'[^']*'|:(\w+)")

        Public Property CommandText As String
        Public Property Connection As DbConnection
        Public Property CommandType As CommandType = CommandType.Text
        ''' <summary>
        ''' This stub never reads it, whereas ODP.NET binds parameters by position unless it is
        ''' True.
        ''' </summary>
        Public Property BindByName As Boolean
        Public ReadOnly Property Parameters As New OracleParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As DbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ' The provider's command, with every parameter but the ref cursor, in the order added.
        Private Function Build(sent As List(Of OracleParameter)) As DbCommand
            Dim cmd = Connection.CreateCommand()
            cmd.CommandType = CommandType
            cmd.CommandText = If(CommandType = CommandType.Text,
                Markers.Replace(CommandText, Function(m) If(m.Groups(1).Success, "@" & m.Groups(1).Value, m.Value)),
                CommandText)
            For Each p In sent
                Dim q = cmd.CreateParameter()
                q.ParameterName = "@" & p.ParameterName.Trim()
                q.DbType = If(p.OracleDbType = OracleDbType.Int64, DbType.Int64, DbType.String)
                q.Direction = p.Direction
                q.Value = If(p.Value, DBNull.Value)
                If p.Size > 0 Then q.Size = p.Size
                cmd.Parameters.Add(q)
            Next
            Return cmd
        End Function

        Public Function ExecuteReader() As OracleDataReader
            Return New OracleDataReader(Build(Parameters).ExecuteReader())
        End Function

        ''' <summary>
        ''' When a ref cursor is present, every row is loaded into memory before this returns,
        ''' whereas ODP.NET fetches a ref cursor's rows only as its reader is read.
        ''' </summary>
        Public Function ExecuteNonQuery() As Integer
            Dim cursor = Find(OracleDbType.RefCursor)
            Dim sent = Parameters.Where(Function(p) p IsNot cursor).ToList()
            Dim result As Integer = -1
            Using cmd = Build(sent)
                If cursor Is Nothing Then
                    result = cmd.ExecuteNonQuery()
                Else
                    ' The provider fills output parameters only once its reader is closed.
                    Dim rows As New DataTable
                    Using reader = cmd.ExecuteReader()
                        rows.Load(reader)
                    End Using
                    cursor.Value = New Types.OracleRefCursor(rows)
                End If
                For i = 0 To sent.Count - 1
                    If sent(i).Direction <> ParameterDirection.Input Then sent(i).Value = cmd.Parameters(i).Value
                Next
            End Using
            Return result
        End Function

        ' Each run builds and disposes or hands on its own provider command, so nothing is held here.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Private Function Find(type As OracleDbType) As OracleParameter
            Return Parameters.Find(Function(p) p.OracleDbType = type AndAlso p.Direction <> ParameterDirection.Input)
        End Function
    End Class

    ' Hands on every call to the provider's reader (or, for a ref cursor, to a reader over its loaded rows).
    Public Class OracleDataReader
        Inherits DbDataReader
        Private ReadOnly r As DbDataReader

        Friend Sub New(reader As DbDataReader)
            r = reader
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return r.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return r.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return r.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return r.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return r.RecordsAffected
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return r(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return r(name)
            End Get
        End Property

        Public Overrides Sub Close()
            r.Close()
        End Sub
        Public Overrides Function GetSchemaTable() As DataTable
            Return r.GetSchemaTable()
        End Function
        Public Overrides Function Read() As Boolean
            Return r.Read()
        End Function
        Public Overrides Function NextResult() As Boolean
            Return r.NextResult()
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return r.GetEnumerator()
        End Function
        Public Overrides Function GetName(ordinal As Integer) As String
            Return r.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(name As String) As Integer
            Return r.GetOrdinal(name)
        End Function
        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return r.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return r.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return r.GetValue(ordinal)
        End Function
        Public Overrides Function GetValues(values() As Object) As Integer
            Return r.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return r.IsDBNull(ordinal)
        End Function
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return r.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return r.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return r.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return r.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return r.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return r.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return r.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return r.GetDouble(ordinal)
        End Function
        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return r.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return r.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return r.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return r.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return r.GetInt64(ordinal)
        End Function
        Public Overrides Function GetString(ordinal As Integer) As String
            Return r.GetString(ordinal)
        End Function
    End Class

End Namespace

Namespace Oracle.DataAccess.Types

    ' The rows of the call's result set, loaded before the output parameters were read.
    Public Class OracleRefCursor
        Private ReadOnly rows As DataTable

        Friend Sub New(rows As DataTable)
            Me.rows = rows
        End Sub

        Public Function GetDataReader() As Client.OracleDataReader
            Return New Client.OracleDataReader(rows.CreateDataReader())
        End Function
    End Class

End Namespace
