Option Explicit On 
Imports SqlClient
Imports System.IO

Public Class SQLAdmin
    Dim strDatabaseString As String
    Dim reader As SqlDataReader
    ''' <summary>
    ''' conn is shared with ExecuteSQL, which runs each statement on whichever connection
    ''' createDatabase last opened.
    ''' </summary>
    Dim conn As SqlConnection
    Dim cmd As SqlCommand
    Dim sql As String

    Public Function createDatabase(ByVal strName As String, ByVal serverName As String, Optional ByVal trustedCheck As Boolean = False, Optional ByVal user As String = "", Optional ByVal password As String = "") As Boolean
        Try
            Dim sqlItems() As String
            Dim sql As String
            Dim strLine As String
            'Connect to database.
            strDatabaseString = buildConnectionString("master", serverName, trustedCheck, user, password)
            'Open connection to server
            conn = New SqlConnection(strDatabaseString)
            ' The connection is opened on master, since the database the first script creates does
            ' not exist yet.
            conn.Open()

            sql = readFile("Create.dbs")

            ' Every DBNAME_CREATE in the script becomes the given name.
            strLine = sql.Replace("DBNAME_CREATE", strName)

            ' readFile ends each line with |||, so lines A and B give A|||B||| and split into A,
            ' empty, empty, B, empty, empty, empty. The empty pieces are skipped, so each line
            ' runs as its own statement, and a statement can neither span lines nor contain a bar.
            sqlItems = strLine.Split("|"c)

            For count As Integer = sqlItems.GetLowerBound(0) To sqlItems.GetUpperBound(0)
                sql = sqlItems(count)
                If sql <> "" Then
                    ExecuteSQL(serverName, sql)
                End If
            Next
            conn.Close()


            ' The second script connects to the new database, so its statements run there rather
            ' than in master.
            strDatabaseString = buildConnectionString(strName, serverName, trustedCheck, user, password)
            'Open connection to server
            conn = New SqlConnection(strDatabaseString)
            conn.Open()

            sql = readFile("Populate.dbs")

            strLine = sql.Replace("DBNAME_CREATE", strName)

            sqlItems = strLine.Split("|"c)

            For count As Integer = sqlItems.GetLowerBound(0) To sqlItems.GetUpperBound(0)
                sql = sqlItems(count)
                If sql <> "" Then
                    ExecuteSQL(serverName, sql)
                End If
            Next

            conn.Close()
            conn = Nothing
            Return True

        Catch ex As Exception
            ' After an error the function returns without a value, which gives False.
            handleError(ex, True)
        End Try
    End Function

    Private Function buildConnectionString(ByVal database As String, ByVal serverName As String, ByVal trustedCheck As Boolean, ByVal user As String, ByVal password As String) As String
        Dim builder As New SqlConnectionStringBuilder()
        builder.InitialCatalog = database
        builder.DataSource = serverName
        ' A trusted connection signs in with the Windows account and ignores user and password.
        If trustedCheck = True Then
            builder.IntegratedSecurity = True
        Else
            builder.UserID = user
            builder.Password = password
        End If
        Return builder.ConnectionString
    End Function

    Private Sub ExecuteSQL(ByVal serverName As String, ByVal sql As String)
        cmd = New SqlCommand(sql, conn)
        Try
            cmd.ExecuteNonQuery()
        Catch ex As SqlException
            ' Only SqlException is caught here, so a failed statement is reported and the rest
            ' still run. Other errors reach createDatabase's handler and stop it.
            handleError(ex, True)
        End Try
    End Sub

    Private Function readFile(ByVal strFile As String) As String
        Dim strBuffer As String
        Dim strReturn As String


        Try
            ' Scripts are read from the Databases folder under the application's startup folder;
            ' lines are trimmed and blank ones dropped.
            Dim fsServerList As New StreamReader(Application.StartupPath & "\Databases\" & strFile)
            strReturn = ""


            'reads the first line
            strBuffer = fsServerList.ReadLine
            'keep reading until end of file
            Do Until strBuffer Is Nothing
                strBuffer = strBuffer.Trim
                If strBuffer.Length > 0 Then
                    strReturn &= strBuffer & "|||"
                End If
                'reads the next line
                strBuffer = fsServerList.ReadLine
            Loop
            fsServerList.Close()
            Return strReturn

        Catch ex As Exception
            ' The error is rethrown, so a missing or unreadable script stops createDatabase before
            ' any of its statements run.
            Throw
        End Try
    End Function


End Class
