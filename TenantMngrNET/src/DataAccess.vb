Imports DPAPIHelper

''' <summary>
''' Runs SQL through two shared OleDb connections (objOleDB, objOleDB2) and two shared readers
''' (objRows, objRows2) held in Global_Variables, and reads and writes values under
''' HKEY_LOCAL_MACHINE. openDatabase or openDatabaseSQL must run first. retrieveDataSet then leaves
''' rows in objRows, retrieveDataSet2 leaves them in objRows2, updateDataSet runs statements that
''' return no rows, and GetData fills a DataTable. Before running SQL, retrieveDataSet,
''' retrieveDataSet2 and updateDataSet decrypt the stored database Type and, when it is "SQL",
''' rewrite # date delimiters as quotes. Failures go to handleError and come back as False, -1 or
''' Nothing rather than as exceptions.
''' </summary>
Module DataAccess

    ''' <summary>
    ''' In this module dp serves only to decrypt the registry "Type" setting, using the local
    ''' machine store.
    ''' </summary>
    Private dp As New DataProtection(System.Windows.Forms.Application.ProductName)

    ''' <summary>
    ''' Two connections are opened because an open reader keeps its connection busy: objRows runs on
    ''' the first and objRows2 on the second, so both readers can be open at the same time.
    ''' </summary>
    Public Sub openDatabase(ByVal strDBName As String)
        Try
            ' Drops any earlier connections first. On the first call both are Nothing, and
            ' closeDatabase's empty Catch absorbs the resulting exception.
            closeDatabase()

            objOleDB = New OleDb.OleDbConnection
            ' strDBName is a database file path, so "C:\d\x.mdb" gives
            ' "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=C:\d\x.mdb;".
            objOleDB.ConnectionString = strConn & strDBName & ";"
            objOleDB.Open()

            objOleDB2 = New OleDb.OleDbConnection
            objOleDB2.ConnectionString = strConn & strDBName & ";"
            objOleDB2.Open()
        Catch ex As OleDb.OleDbException
            handleError(ex)
        Catch ex As Exception
            handleError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Here strDBName is a complete connection string used as given, so it must name its own
    ''' provider.
    ''' </summary>
    Public Sub openDatabaseSQL(ByVal strDBName As String)
        Try
            closeDatabase()

            objOleDB = New OleDb.OleDbConnection
            objOleDB.ConnectionString = strDBName
            objOleDB.Open()

            objOleDB2 = New OleDb.OleDbConnection
            objOleDB2.ConnectionString = strDBName
            objOleDB2.Open()
        Catch ex As OleDb.OleDbException
            handleError(ex)
        Catch ex As Exception
            handleError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when objRows is left open with results. Each value in arrValues is bound in
    ''' order to the next "?" in strSQL, because OleDb parameters are positional and the name "?" is
    ''' ignored.
    ''' </summary>
    Public Function retrieveDataSet(ByVal strSQL As String, ByVal ParamArray arrValues() As Object) As Boolean

        Dim cmdCommand As OleDb.OleDbCommand

        Try

            ' The registry value is read and decrypted on every call, so a change to the Type
            ' setting takes effect on the next query.
            If dp.Decrypt(retrieveRegKey("Software\DordeTia Software\@WorkTools\Settings", "Type"), DataProtection.Store.USE_LOCAL_MACHINE_STORE) = "SQL" Then
                strSQL = convertDateDelimiters(strSQL)
            End If

            cmdCommand = New OleDb.OleDbCommand(strSQL, objOleDB)
            For Each objValue As Object In arrValues
                cmdCommand.Parameters.AddWithValue("?", objValue)
            Next

            ' Any reader still open from the last call is closed here, so callers must finish
            ' reading objRows before they query again.
            If Not IsNothing(objRows) Then
                If objRows.IsClosed = False Then
                    objRows.Close()
                End If
            End If

            objRows = cmdCommand.ExecuteReader()

            If objRows.IsClosed Then
                retrieveDataSet = False
            Else
                retrieveDataSet = True
            End If

        Catch ex As OleDb.OleDbException
            ' After a failure objRows is left closed, and the function returns False.
            If Not IsNothing(objRows) Then objRows.Close()
            cmdCommand = Nothing
            handleError(ex)
            retrieveDataSet = False
        Catch ex As Exception
            If Not IsNothing(objRows) Then objRows.Close()
            cmdCommand = Nothing
            handleError(ex)
            retrieveDataSet = False
        End Try

    End Function

    ''' <summary>
    ''' Returns the DefaultView of a DataTable named strTable, or Nothing on failure. Unlike the
    ''' other query methods, it binds no parameters and does no delimiter conversion.
    ''' </summary>
    Public Function GetData(ByVal strSQL As String, ByVal strTable As String) As DataView

        Try

            Dim dbCommand As OleDb.OleDbCommand
            Dim dsData As System.Data.DataTable
            Dim daStart As OleDb.OleDbDataAdapter

            dbCommand = New OleDb.OleDbCommand(strSQL, objOleDB)
            dbCommand.CommandType = CommandType.Text

            daStart = New OleDb.OleDbDataAdapter(dbCommand)

            dsData = New System.Data.DataTable(strTable)

            daStart.Fill(dsData)

            GetData = dsData.DefaultView

        Catch ex As OleDb.OleDbException
            handleError(ex)
            GetData = Nothing
        Catch ex As Exception
            handleError(ex)
            GetData = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Works like retrieveDataSet but on objOleDB2 and objRows2, and takes no parameters.
    ''' </summary>
    Public Function retrieveDataSet2(ByVal strSQL As String) As Boolean

        Dim cmdCommand As OleDb.OleDbCommand

        Try

            If dp.Decrypt(retrieveRegKey("Software\DordeTia Software\@WorkTools\Settings", "Type"), DataProtection.Store.USE_LOCAL_MACHINE_STORE) = "SQL" Then
                strSQL = convertDateDelimiters(strSQL)
            End If

            cmdCommand = New OleDb.OleDbCommand(strSQL, objOleDB2)

            If Not IsNothing(objRows2) Then
                If objRows2.IsClosed = False Then
                    objRows2.Close()
                End If
            End If

            objRows2 = cmdCommand.ExecuteReader()

            If objRows2.IsClosed Then
                retrieveDataSet2 = False
            Else
                retrieveDataSet2 = True
            End If

        Catch ex As OleDb.OleDbException
            If Not IsNothing(objRows2) Then objRows2.Close()
            cmdCommand = Nothing
            handleError(ex)
            retrieveDataSet2 = False
        Catch ex As Exception
            If Not IsNothing(objRows2) Then objRows2.Close()
            cmdCommand = Nothing
            handleError(ex)
            retrieveDataSet2 = False
        End Try

    End Function

    ''' <summary>
    ''' Returns the row count from ExecuteNonQuery, or -1 when an error is caught. Parameters bind
    ''' positionally, as in retrieveDataSet.
    ''' </summary>
    Public Function updateDataSet(ByVal strSQL As String, ByVal ParamArray arrValues() As Object) As Integer

        Try

            Dim objCommand As OleDb.OleDbCommand
            Dim intRes As Integer

            If dp.Decrypt(retrieveRegKey("Software\DordeTia Software\@WorkTools\Settings", "Type"), DataProtection.Store.USE_LOCAL_MACHINE_STORE) = "SQL" Then
                strSQL = convertDateDelimiters(strSQL)
            End If

            objCommand = New OleDb.OleDbCommand(strSQL, objOleDB)
            For Each objValue As Object In arrValues
                objCommand.Parameters.AddWithValue("?", objValue)
            Next

            intRes = objCommand.ExecuteNonQuery()

            objCommand.Dispose()

            updateDataSet = intRes
        Catch ex As OleDb.OleDbException
            handleError(ex)
            updateDataSet = -1
        Catch ex As Exception
            handleError(ex)
            updateDataSet = -1
        End Try

    End Function

    Public Sub insertDataSet(ByVal strSQL As String)

    End Sub

    Public Sub clearDataSet()
        On Error Resume Next

    End Sub
    ''' <summary>
    ''' Errors are swallowed. If the first Close throws, the remaining steps are skipped.
    ''' </summary>
    Public Sub closeDatabase()

        Try
            objOleDB.Close()
            objOleDB2.Close()

            objOleDB = Nothing
            objOleDB2 = Nothing
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' File.Exists returns False instead of throwing for a missing or malformed path.
    ''' </summary>
    Public Function FileExists(ByRef sSource As String) As Boolean

        Try

            ' kernel32's FindFirstFile cannot be had here; System.IO answers the same question.
            FileExists = System.IO.File.Exists(sSource)

        Catch ex As Exception
            handleError(ex)
        End Try

    End Function

    ''' <summary>
    ''' Returns "" when the value is absent. When the key itself is absent, OpenSubKey gives
    ''' Nothing, GetValue throws, and the error is logged without a message box.
    ''' </summary>
    Public Function retrieveRegKey(ByVal strLocation As String, ByVal strName As String) As String

        Try

            Dim RegKey As Microsoft.Win32.RegistryKey
            Dim strTemp As String

            RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(strLocation)
            ' GetValue returns Object, and the assignment converts it to String implicitly.
            strTemp = RegKey.GetValue(strName, "")
            RegKey.Close()

            retrieveRegKey = strTemp

        Catch ex As Exception
            handleError(ex, False)
        End Try

    End Function

    ''' <summary>
    ''' The key is opened writable but not created, so it must already exist. Failures are logged
    ''' without a message box.
    ''' </summary>
    Public Sub editRegKey(ByVal strLocation As String, ByVal strName As String, ByVal strValue As String)

        Try

            Dim RegKey As Microsoft.Win32.RegistryKey

            RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(strLocation, True)
            RegKey.SetValue(strName, strValue)
            RegKey.Close()

        Catch ex As Exception
            handleError(ex, False)
        End Try

    End Sub

    ''' <summary>
    ''' Turns Access-style #date# literals into 'date' for SQL Server while leaving any # inside a
    ''' quoted literal alone. For example, "d &gt; #x# AND n = 'a#b'" becomes "d &gt; 'x' AND n =
    ''' 'a#b'".
    ''' </summary>
    Private Function convertDateDelimiters(ByVal strSQL As String) As String
        Dim sb As New System.Text.StringBuilder(strSQL.Length)
        Dim blnInString As Boolean = False
        For Each c As Char In strSQL
            ' Each apostrophe flips the in-string state before the # test. A doubled '' escape
            ' flips it twice, so the state is unchanged.
            If c = "'"c Then
                blnInString = Not blnInString
            End If
            If c = "#"c AndAlso Not blnInString Then
                sb.Append("'"c)
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function
End Module
