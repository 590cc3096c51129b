' Part of the stand-in data provider (OleDb and SqlClient below): Mono has no OLE DB, and neither
' the Jet engine nor SQL Server can be had here, so statements run on SQLite through Mono's own
' Mono.Data.Sqlite. This module rewrites the Jet / T-SQL the program sends into SQLite's dialect
' and finds the SQLite file behind a connection string.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Friend Module JetSql

    Private ReadOnly rxToken As New Regex("'(?:[^']|'')*'|#[^#]*#|\[[^\]]*\]|[A-Za-z_][A-Za-z0-9_]*|\d+(?:\.\d+)?|\s+|.", RegexOptions.Compiled)
    Private ReadOnly rxDate As New Regex("^(\d{1,2}/\d{1,2}/\d{2,4}( .*)?|\d{1,2}:\d{2}(:\d{2})? ?[AP]M)$", RegexOptions.Compiled)
    Private ReadOnly dateCulture As CultureInfo = CultureInfo.GetCultureInfo("en-US")

    ''' <summary>
    ''' Jet date text (M/d/yyyy, with an optional time; else the machine's own date form) as SQLite's
    ''' sortable date text. A time alone takes today's date.
    ''' </summary>
    Private Function isoDate(ByVal strDate As String) As String
        Dim dt As Date
        If Not Date.TryParse(strDate.Trim(), dateCulture, DateTimeStyles.None, dt) Then dt = Date.Parse(strDate.Trim())
        Return "'" & dt.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
    End Function

    Private Function isString(ByVal strToken As String) As Boolean
        Return strToken.StartsWith("'")
    End Function

    ''' <summary>
    ''' Rewrites one statement: #date# and quoted M/d/yyyy dates (or a time alone) become ISO text, datevalue(x)
    ''' becomes x, TOP n becomes LIMIT n, + beside a string literal becomes ||, Table.Column is named
    ''' by its column, and CREATE TABLE
    ''' gets SQLite's auto-increment keys and case-insensitive text columns.
    ''' </summary>
    Public Function Translate(ByVal strSQL As String) As String
        Dim colTokens As New List(Of String)
        For Each m As Match In rxToken.Matches(strSQL)
            colTokens.Add(m.Value)
        Next

        Dim intLimit As Integer = -1
        For i As Integer = 0 To colTokens.Count - 1
            Dim strTok As String = colTokens(i)
            If strTok.StartsWith("#") AndAlso strTok.Length > 2 Then
                colTokens(i) = isoDate(strTok.Substring(1, strTok.Length - 2))
            ElseIf isString(strTok) AndAlso rxDate.IsMatch(strTok.Substring(1, strTok.Length - 2)) Then
                Try
                    colTokens(i) = isoDate(strTok.Substring(1, strTok.Length - 2))
                Catch ex As FormatException
                End Try
            ElseIf String.Equals(strTok, "datevalue", StringComparison.OrdinalIgnoreCase) Then
                colTokens(i) = ""
            ElseIf String.Equals(strTok, "TOP", StringComparison.OrdinalIgnoreCase) AndAlso i + 2 < colTokens.Count AndAlso Integer.TryParse(colTokens(i + 2), intLimit) Then
                colTokens(i) = ""
                colTokens(i + 2) = ""
            End If
        Next

        ' + joins strings when a string literal stands on either side of it.
        For i As Integer = 0 To colTokens.Count - 1
            If colTokens(i) <> "+" Then Continue For
            Dim j As Integer = i - 1
            While j >= 0 AndAlso colTokens(j).Trim() = ""
                j -= 1
            End While
            Dim k As Integer = i + 1
            While k < colTokens.Count AndAlso colTokens(k).Trim() = ""
                k += 1
            End While
            If (j >= 0 AndAlso isString(colTokens(j))) OrElse (k < colTokens.Count AndAlso isString(colTokens(k))) Then
                colTokens(i) = "||"
            End If
        Next

        Dim strOut As String = nameColumns(String.Join("", colTokens).Trim())
        If intLimit >= 0 Then strOut = strOut.TrimEnd(";"c) & " LIMIT " & intLimit
        If Regex.IsMatch(strOut, "^\s*CREATE\s+TABLE", RegexOptions.IgnoreCase) Then
            strOut = Regex.Replace(strOut, "\bint\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
            strOut = Regex.Replace(strOut, "\b(n?varchar|n?char|ntext|text)\b(\s*\(\s*\d+\s*\))?", "$0 COLLATE NOCASE", RegexOptions.IgnoreCase)
        End If
        Return strOut
    End Function

    ''' <summary>
    ''' Names each Table.Column of a select list by its column, as Jet does: SQLite would call a
    ''' column of a parenthesised join "Rent:1" where another table's Rent is in the join.
    ''' </summary>
    Private Function nameColumns(ByVal strSQL As String) As String
        Dim m As Match = Regex.Match(strSQL, "^\s*SELECT\s+(?:DISTINCT\s+)?", RegexOptions.IgnoreCase)
        If Not m.Success Then Return strSQL
        Dim intDepth As Integer = 0
        Dim intStart As Integer = m.Length
        Dim colItems As New List(Of String)
        For i As Integer = intStart To strSQL.Length - 1
            Dim ch As Char = strSQL(i)
            If ch = "("c Then intDepth += 1
            If ch = ")"c Then intDepth -= 1
            If intDepth = 0 AndAlso ch = ","c Then
                colItems.Add(strSQL.Substring(intStart, i - intStart))
                intStart = i + 1
            ElseIf intDepth = 0 AndAlso Regex.IsMatch(strSQL.Substring(i), "^\sFROM\s", RegexOptions.IgnoreCase) Then
                colItems.Add(strSQL.Substring(intStart, i - intStart))
                Dim colNames As List(Of String) = colItems.Select(Function(s) Regex.Match(s, "[\w\]]+\s*$").Value.Trim("]"c, " "c).ToLowerInvariant()).ToList()
                For j As Integer = 0 To colItems.Count - 1
                    Dim mc As Match = Regex.Match(colItems(j), "^\s*\[?\w+\]?\.\[?(\w+)\]?\s*$")
                    If mc.Success AndAlso colNames.Where(Function(n) n = mc.Groups(1).Value.ToLowerInvariant()).Count() = 1 Then colItems(j) = colItems(j).TrimEnd() & " AS [" & mc.Groups(1).Value & "]"
                Next
                Return m.Value & String.Join(",", colItems) & strSQL.Substring(i)
            End If
        Next
        Return strSQL
    End Function

    ''' <summary>The parts of an OLE DB or SqlClient connection string, keys in lower case.</summary>
    Public Function ParseConnectionString(ByVal strConn As String) As Dictionary(Of String, String)
        Dim colParts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each strPart As String In strConn.Split(";"c)
            Dim intEq As Integer = strPart.IndexOf("="c)
            If intEq > 0 Then colParts(strPart.Substring(0, intEq).Trim()) = strPart.Substring(intEq + 1).Trim()
        Next
        Return colParts
    End Function

    Private Function firstOf(ByVal colParts As Dictionary(Of String, String), ByVal ParamArray arrKeys As String()) As String
        For Each strKey As String In arrKeys
            If colParts.ContainsKey(strKey) AndAlso colParts(strKey) <> "" Then Return colParts(strKey)
        Next
        Return ""
    End Function

    ''' <summary>
    ''' The folder that stands for a SQL Server: a folder named as the server under the folder the
    ''' program's setting SQLServerFolder names (relative to the program's folder), one SQLite file
    ''' per database. A server whose folder does not exist cannot be reached.
    ''' </summary>
    Private ReadOnly LOCAL_SERVERS As String() = {"(local)", "localhost", "."}

    Public Function ServerFolder(ByVal strServer As String) As String
        Dim strFolder As String = System.IO.Path.Combine(ServerRoot(), strServer)
        ' This machine's own server always answers, as an installed local SQL Server does.
        If Array.IndexOf(LOCAL_SERVERS, strServer.ToLowerInvariant()) >= 0 Then System.IO.Directory.CreateDirectory(strFolder)
        If strServer = "" OrElse Not System.IO.Directory.Exists(strFolder) Then
            Throw New OleDb.OleDbException("[DBNETLIB][ConnectionOpen (Connect()).]SQL Server does not exist or access denied.")
        End If
        Return strFolder
    End Function

    Public Function ServerRoot() As String
        Dim strRoot As String = System.Configuration.ConfigurationManager.AppSettings("SQLServerFolder")
        If String.IsNullOrEmpty(strRoot) Then strRoot = "SQLServers"
        Return System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, strRoot.Replace("\"c, "/"c))
    End Function

    ''' <summary>
    ''' Opens the SQLite database a connection string names: a Jet Data Source file, or the
    ''' database file of a SQL Server folder. Database "master" gets the server folder's catalog
    ''' only (an in-memory database whose INFORMATION_SCHEMA.SCHEMATA lists its files).
    ''' </summary>
    Public Function OpenSqlite(ByVal strConn As String) As SqliteConnection
        Dim colParts As Dictionary(Of String, String) = ParseConnectionString(strConn)
        Dim strFile As String
        Dim strServer As String = firstOf(colParts, "server", "data source", "addr", "address")
        Dim strDatabase As String = firstOf(colParts, "database", "initial catalog")
        If firstOf(colParts, "provider").ToUpperInvariant().StartsWith("MICROSOFT.JET") Then
            strFile = firstOf(colParts, "data source").Replace("\"c, "/"c)
            If Not System.IO.File.Exists(strFile) Then Throw New OleDb.OleDbException("Could not find file '" & strFile & "'.")
        Else
            Dim strFolder As String = ServerFolder(strServer)
            If strDatabase = "" OrElse String.Equals(strDatabase, "master", StringComparison.OrdinalIgnoreCase) Then
                Return openCatalog(strFolder)
            End If
            strFile = System.IO.Path.Combine(strFolder, strDatabase & ".mdf")
            If Not System.IO.File.Exists(strFile) Then Throw New OleDb.OleDbException("Cannot open database """ & strDatabase & """ requested by the login. The login failed.")
        End If
        Dim objConn As New SqliteConnection("Data Source=" & strFile & ";Version=3;")
        objConn.Open()
        Using objCmd As New SqliteCommand("PRAGMA busy_timeout=5000;", objConn)
            objCmd.ExecuteNonQuery()
        End Using
        Return objConn
    End Function

    Private Function openCatalog(ByVal strFolder As String) As SqliteConnection
        Dim objConn As New SqliteConnection("Data Source=:memory:;Version=3;")
        objConn.Open()
        Dim sb As New StringBuilder("ATTACH ':memory:' AS INFORMATION_SCHEMA; CREATE TABLE INFORMATION_SCHEMA.SCHEMATA (CATALOG_NAME text); INSERT INTO INFORMATION_SCHEMA.SCHEMATA VALUES ('master');")
        For Each strFile As String In System.IO.Directory.GetFiles(strFolder, "*.mdf")
            sb.Append("INSERT INTO INFORMATION_SCHEMA.SCHEMATA VALUES ('" & System.IO.Path.GetFileNameWithoutExtension(strFile).Replace("'", "''") & "');")
        Next
        Using objCmd As New SqliteCommand(sb.ToString(), objConn)
            objCmd.ExecuteNonQuery()
        End Using
        Return objConn
    End Function

End Module
