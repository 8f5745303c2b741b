' Stand-in for Oracle.DataAccess.Client (ODP.NET), which this machine cannot have.
' A thin layer over MariaDB through MySqlConnector that keeps the Oracle rules the program relies on:
' '' is NULL (sql_mode EMPTY_STRING_IS_NULL), and a statement run on a connection with an open
' transaction takes part in it, whatever its Transaction says.
Imports System.Data.Common
Imports MySqlConnector

Namespace Oracle.DataAccess.Client

    ''' <summary>
    ''' Unlike ODP.NET's OracleConnection, which is a DbConnection and IDisposable, this class has
    ''' no Dispose, so it cannot be the subject of a Using block, and it offers only the members
    ''' below.
    ''' </summary>
    Public Class OracleConnection

        Friend ReadOnly Inner As New MySqlConnection
        Friend OpenTransaction As OracleTransaction

        Public Property ConnectionString As String
            Get
                Return Inner.ConnectionString
            End Get
            Set(value As String)
                Inner.ConnectionString = value
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
            Using cmd As New MySqlCommand("SET SESSION sql_mode = CONCAT(@@sql_mode, ',EMPTY_STRING_IS_NULL')", Inner)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            OpenTransaction = Nothing
            Inner.Close()
        End Sub

        Public Function BeginTransaction() As OracleTransaction
            OpenTransaction = New OracleTransaction(Me, Inner.BeginTransaction())
            Return OpenTransaction
        End Function
    End Class

    Public Class OracleTransaction
        Private ReadOnly mConnection As OracleConnection
        Friend ReadOnly Inner As MySqlTransaction

        Friend Sub New(connection As OracleConnection, transaction As MySqlTransaction)
            mConnection = connection
            Inner = transaction
        End Sub

        ''' <summary>The connection while the transaction is open; Nothing once it is committed or rolled back.</summary>
        Public ReadOnly Property Connection As OracleConnection
            Get
                Return If(mConnection.OpenTransaction Is Me, mConnection, Nothing)
            End Get
        End Property

        Public Sub Commit()
            Inner.Commit()
            mConnection.OpenTransaction = Nothing
        End Sub

        Public Sub Rollback()
            Inner.Rollback()
            mConnection.OpenTransaction = Nothing
        End Sub
    End Class

    Public Class OracleCommand
        Implements IDisposable

        Private ReadOnly mInner As New MySqlCommand

        Public Sub New()
        End Sub

        Public Sub New(strSQL As String, connection As OracleConnection)
            CommandText = strSQL
            Me.Connection = connection
        End Sub

        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As OracleConnection
        Public Property Transaction As OracleTransaction

        ''' <summary>Values for the @names in CommandText.</summary>
        Public ReadOnly Property Parameters As MySqlParameterCollection
            Get
                ' The parameters are MySqlConnector's and bind by the @names in CommandText.
                ' ODP.NET uses an OracleParameterCollection with :name placeholders, bound by
                ' position unless BindByName is set.
                Return mInner.Parameters
            End Get
        End Property

        Private Function Prepared() As MySqlCommand
            mInner.Connection = Connection.Inner
            mInner.CommandText = CommandText
            mInner.CommandType = CommandType
            ' Oracle runs every statement of a session inside its open transaction.
            mInner.Transaction = If(Connection.OpenTransaction Is Nothing, Nothing, Connection.OpenTransaction.Inner)
            Return mInner
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Prepared().ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OracleDataReader
            Return New OracleDataReader(Prepared().ExecuteReader())
        End Function

        Public Function ExecuteScalar() As Object
            Return Prepared().ExecuteScalar()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            mInner.Dispose()
        End Sub
    End Class

    ''' <summary>A forward-only reader; DataTable.Load reads it.</summary>
    Public NotInheritable Class OracleDataReader
        Inherits DbDataReader

        ''' <summary>
        ''' Only DbDataReader's members pass through to the MySqlConnector reader. ODP.NET's reader
        ''' also has Oracle-typed getters such as GetOracleDecimal, which this stub lacks.
        ''' </summary>
        Private ReadOnly mInner As DbDataReader

        Friend Sub New(reader As DbDataReader)
            mInner = reader
        End Sub

        Public Overrides Sub Close()
            mInner.Close()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return mInner.GetSchemaTable()
        End Function

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return mInner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return mInner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return mInner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return mInner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return mInner.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return mInner(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return mInner(name)
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return mInner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return mInner.NextResult()
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return mInner.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return mInner.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return mInner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return mInner.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return mInner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return mInner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return mInner.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return mInner.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return mInner.GetDouble(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return mInner.GetEnumerator()
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return mInner.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return mInner.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return mInner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return mInner.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return mInner.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return mInner.GetInt64(ordinal)
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return mInner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return mInner.GetOrdinal(name)
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return mInner.GetString(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return mInner.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Return mInner.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return mInner.IsDBNull(ordinal)
        End Function
    End Class

End Namespace
