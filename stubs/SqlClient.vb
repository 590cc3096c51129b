' Stand-in for System.Data.SqlClient and for SqlLocator (the SQL Server browse helper): no SQL
' Server can be had here. A server is a folder (JetSql.ServerFolder) and each of its databases a
' SQLite file in it; CREATE DATABASE makes that file. Only the members SQLAdmin and SQL_List call.
Imports Mono.Data.Sqlite
Imports System.Text.RegularExpressions

Namespace SqlClient

    Public Class SqlException
        Inherits System.Data.Common.DbException
        Public Sub New(ByVal strMessage As String, ByVal objInner As Exception)
            MyBase.New(strMessage, objInner)
        End Sub
    End Class

    Public Class SqlConnectionStringBuilder
        Public InitialCatalog, DataSource, UserID, Password As String
        Public IntegratedSecurity As Boolean

        Public ReadOnly Property ConnectionString() As String
            Get
                Dim strConn As String = "Data Source=" & DataSource & ";Initial Catalog=" & InitialCatalog & ";"
                If IntegratedSecurity Then Return strConn & "Integrated Security=True"
                Return strConn & "User ID=" & UserID & ";Password=" & Password
            End Get
        End Property
    End Class

    Public Class SqlConnection
        Friend ReadOnly ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public Sub New(ByVal strConn As String)
            ConnectionString = strConn
        End Sub

        Public Sub Open()
            Sqlite = JetSql.OpenSqlite(ConnectionString)
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub
    End Class

    Public Class SqlCommand
        Private ReadOnly strCommand As String
        Private ReadOnly objConnection As SqlConnection

        Public Sub New(ByVal strSQL As String, ByVal objConn As SqlConnection)
            strCommand = strSQL
            objConnection = objConn
        End Sub

        ''' <summary>CREATE DATABASE makes the database's file in the server folder; the rest runs on SQLite.</summary>
        Public Function ExecuteNonQuery() As Integer
            Try
                Dim m As Match = Regex.Match(strCommand, "^\s*CREATE\s+DATABASE\s+\[?([^\]\s;]+)\]?", RegexOptions.IgnoreCase)
                If m.Success Then
                    Dim colParts As Dictionary(Of String, String) = JetSql.ParseConnectionString(objConnection.ConnectionString)
                    Dim strFile As String = System.IO.Path.Combine(JetSql.ServerFolder(colParts("Data Source")), m.Groups(1).Value & ".mdf")
                    If System.IO.File.Exists(strFile) Then Throw New SqliteException("Database '" & m.Groups(1).Value & "' already exists.")
                    SqliteConnection.CreateFile(strFile)
                    Return -1
                End If
                Using objCmd As New SqliteCommand(JetSql.Translate(strCommand), objConnection.Sqlite)
                    Return objCmd.ExecuteNonQuery()
                End Using
            Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is OleDb.OleDbException
                Throw New SqlException(ex.Message, ex)
            End Try
        End Function
    End Class

    Public Class SqlDataReader
    End Class

End Namespace

Public Class SqlLocator
    ''' <summary>The servers this machine can reach: the folders under the SQL Server folder.</summary>
    Public Shared Function GetServers() As Object()
        Dim strRoot As String = JetSql.ServerRoot()
        Dim colServers As New List(Of Object) From {"(local)"}
        If System.IO.Directory.Exists(strRoot) Then colServers.AddRange(System.IO.Directory.GetDirectories(strRoot).Select(Function(f) System.IO.Path.GetFileName(f)).Where(Function(f) f <> "(local)"))
        Return colServers.ToArray()
    End Function
End Class
