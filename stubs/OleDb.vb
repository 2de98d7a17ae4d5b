' Stand-in for the Jet OLE DB provider, which Mono does not implement. Each command goes to
' SQLite through Mono.Data.Sqlite; the .mdb file named by the connection string is an SQLite file.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend sqlite As SqliteConnection

        ' |DataDirectory| is the program's folder. As with Jet, a missing file is an error.
        Public Sub Open()
            Dim builder As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim source As String = builder("data source").ToString().Replace("|DataDirectory|", Application.StartupPath)
            sqlite = New SqliteConnection("Data Source=" & source.Replace("\"c, IO.Path.DirectorySeparatorChar) & ";FailIfMissing=True")
            sqlite.Open()
        End Sub

        Public Sub Close()
            ' Close before any Open throws NullReferenceException here, as sqlite is still
            ' Nothing, while the real OleDbConnection.Close does nothing on a connection that is
            ' not open.
            sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String

        Public Function ExecuteReader() As OleDbDataReader
            ' Without a Connection this throws NullReferenceException, while the real
            ' ExecuteReader throws InvalidOperationException.
            Return New OleDbDataReader(New SqliteCommand(CommandText, Connection.sqlite).ExecuteReader())
        End Function
    End Class

    Public Class OleDbDataReader
        Inherits DbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return reader.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return reader.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return reader.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return reader.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return reader.RecordsAffected
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return reader(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return reader(name)
            End Get
        End Property
        Public Overrides Sub Close()
            reader.Close()
        End Sub
        Public Overrides Function GetSchemaTable() As DataTable
            Return reader.GetSchemaTable()
        End Function
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return reader.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return reader.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return reader.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return reader.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return reader.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return reader.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return reader.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return reader.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return reader.GetDouble(ordinal)
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return reader.GetEnumerator()
        End Function
        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return reader.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return reader.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return reader.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return reader.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return reader.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return reader.GetInt64(ordinal)
        End Function
        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return reader.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return reader.GetOrdinal(name)
        End Function
        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return reader.GetString(ordinal)
        End Function
        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return reader.GetValue(ordinal)
        End Function
        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return reader.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return reader.IsDBNull(ordinal)
        End Function
        Public Overrides Function NextResult() As Boolean
            Return reader.NextResult()
        End Function
        Public Overrides Function Read() As Boolean
            Return reader.Read()
        End Function
    End Class
End Namespace
