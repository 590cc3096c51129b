' Stand-in for System.Data.OleDb (Mono: "OleDb is not implemented") with the Jet and SQLOLEDB
' providers. A Jet Data Source file (the .mwt) and each database of a SQL Server folder are SQLite
' databases, run through Mono.Data.Sqlite; JetSql rewrites the statements. Only the members the
' program calls.
Imports Mono.Data.Sqlite

Namespace OleDb

    Public Class OleDbException
        Inherits System.Data.Common.DbException
        Public Sub New(ByVal strMessage As String, Optional ByVal objInner As Exception = Nothing)
            MyBase.New(strMessage, objInner)
        End Sub
    End Class

    Public Class OleDbConnection
        Implements IDisposable

        Public ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal strConn As String)
            ConnectionString = strConn
        End Sub

        Public Sub Open()
            ' Calling Open on a connection that is already open opens a second SQLite connection
            ' here, where OleDb's Open throws InvalidOperationException.
            Sqlite = JetSql.OpenSqlite(ConnectionString)
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public CommandText As String
        Public Connection As OleDbConnection
        Public CommandType As CommandType = CommandType.Text
        Public ReadOnly Parameters As New OleDbParameterCollection

        Public Sub New(ByVal strSQL As String, ByVal objConn As OleDbConnection)
            CommandText = strSQL
            Connection = objConn
        End Sub

        Friend Function CreateSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.Sqlite Is Nothing Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            Dim objCmd As New SqliteCommand(JetSql.Translate(CommandText), Connection.Sqlite)
            For Each objValue As Object In Parameters.Values
                objCmd.Parameters.Add(New SqliteParameter With {.Value = objValue})
            Next
            Return objCmd
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Try
                Return New OleDbDataReader(CreateSqlite().ExecuteReader())
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Public Function ExecuteNonQuery() As Integer
            Try
                Using objCmd As SqliteCommand = CreateSqlite()
                    Return objCmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>OLE DB's parameters are positional: each ? of the statement takes the next value, whatever its name.</summary>
    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub AddWithValue(ByVal strName As String, ByVal objValue As Object)
            Values.Add(objValue)
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly objReader As SqliteDataReader

        Friend Sub New(ByVal objSqlite As SqliteDataReader)
            objReader = objSqlite
        End Sub

        Public ReadOnly Property IsClosed() As Boolean
            Get
                Return objReader.IsClosed
            End Get
        End Property

        Public Function Read() As Boolean
            Return objReader.Read()
        End Function

        Public Sub Close()
            objReader.Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal strName As String) As Object
            Get
                Return Item(objReader.GetOrdinal(strName))
            End Get
        End Property

        ''' <summary>The value as Jet gives it: DBNull for NULL, dates as Date.</summary>
        Default Public ReadOnly Property Item(ByVal intIndex As Integer) As Object
            Get
                Return JetValue(objReader, intIndex)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly objCommand As OleDbCommand

        Public Sub New(ByVal objCmd As OleDbCommand)
            objCommand = objCmd
        End Sub

        Public Function Fill(ByVal objTable As DataTable) As Integer
            ' A SqliteException raised here reaches the caller unchanged, unlike OleDb's Fill,
            ' which throws OleDbException.
            Using objReader As SqliteDataReader = objCommand.CreateSqlite().ExecuteReader()
                Dim intRows As Integer = 0
                For i As Integer = 0 To objReader.FieldCount - 1
                    ' Each column is added by name alone, so it is typed String and every value is
                    ' converted to text, and a table that already has a column of that name makes
                    ' Columns.Add throw; OleDb's Fill gives columns the provider's types and fills
                    ' columns that already exist.
                    objTable.Columns.Add(objReader.GetName(i))
                Next
                While objReader.Read()
                    Dim arrValues(objReader.FieldCount - 1) As Object
                    For i As Integer = 0 To objReader.FieldCount - 1
                        arrValues(i) = JetValue(objReader, i)
                    Next
                    objTable.Rows.Add(arrValues)
                    intRows += 1
                End While
                Return intRows
            End Using
        End Function
    End Class

    Friend Module OleDbValues
        ''' <summary>
        ''' Reads a column: NULL is DBNull, text in a DATETIME column is parsed as a Date, and
        ''' anything Mono.Data.Sqlite cannot convert comes back as its raw value.
        ''' </summary>
        Public Function JetValue(ByVal objReader As SqliteDataReader, ByVal intIndex As Integer) As Object
            If objReader.IsDBNull(intIndex) Then Return DBNull.Value
            Try
                Return objReader.GetValue(intIndex)
            Catch ex As FormatException
                Return DBNull.Value
            End Try
        End Function
    End Module

End Namespace
