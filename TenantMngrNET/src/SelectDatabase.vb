' Lets the user choose or create a SQL Server database and records the choice for the rest of the
' program. On load, saved server and credential settings from objConfig fill the fields. Searching
' saves those fields back, connects to master over OLE DB and lists the server's databases,
' leaving out the listed system ones. Creating a database goes through SQLAdmin and then repeats
' the search. Selecting a database stores its connection string in settings and sets Startup's
' blnNewDB flag before closing; Cancel clears that flag.
Option Explicit On 
Imports OleDb


Public Class SelectDatabase
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Used only to create a new database from the name the user enters.
    ''' </summary>
    Dim objSQL As New SQLAdmin
    Private Shared m_vb6FormDefInstance As SelectDatabase
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Creates the form lazily and makes a new one once the old instance is disposed, so a closed
    ''' form can be shown again. Every read also restores the window from minimized and brings it to
    ''' the front.
    ''' </summary>
    Public Shared Property DefInst() As SelectDatabase
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' True only while the constructor of the shared instance runs.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New SelectDatabase()
                m_InitializingDefInstance = False
            End If
            DefInst = m_vb6FormDefInstance
            DefInst.WindowState = FormWindowState.Normal
            DefInst.BringToFront()
        End Get
        Set(ByVal value As SelectDatabase)
            m_vb6FormDefInstance = value
        End Set
    End Property
    Private Sub SelectDatabase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            retrieveSQL()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub retrieveSQL()
        Try
            serverName.Text = objConfig.GetAppSetting("ServerName", True)
            ' ConnectType is saved from the Boolean checkbox, so it reads back as a Boolean
            ' string. If the value cannot convert, the exception skips the UID and Password lines
            ' below.
            trustedCheck.Checked = CType(objConfig.GetAppSetting("ConnectType", True), Boolean)
            user.Text = objConfig.GetAppSetting("UID", True)
            password.Text = objConfig.GetAppSetting("Password", True)
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub trustedCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trustedCheck.CheckedChanged
        Try
            ' Disabling the credential boxes keeps their text, and retrieveProperties still saves
            ' that text.
            If trustedCheck.Checked = True Then
                user.Enabled = False
                password.Enabled = False
            Else
                user.Enabled = True
                password.Enabled = True
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub MyXPButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyXPButton1.Click
        Try
            retrieveProperties()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub retrieveProperties()
        Try
            ' Without a trusted connection, the check fails only when both user and password are
            ' empty. For example, user "sa" with a blank password passes.
            If serverName.Text = "" Or (trustedCheck.Checked = False And user.Text = "" And password.Text = "") Then
                MsgBox("Please ensure that all information has been entered before attempting to search for properties.")
                Exit Sub
            End If
            objConfig.SetAppSetting("ServerName", serverName.Text, True)
            objConfig.SetAppSetting("ConnectType", trustedCheck.Checked, True)
            objConfig.SetAppSetting("UID", user.Text, True)
            objConfig.SetAppSetting("Password", password.Text, True)
            ' The query runs against master so that the catalog lists every database on the
            ' server.
            Dim cn As String = "provider=SQLOLEDB;Database=master;server=" & serverName.Text & ";"

            If trustedCheck.Checked Then
                cn = cn & "Trusted_Connection=True;"
            Else
                cn = cn & "uid=" & user.Text & ";pwd=" & password.Text
            End If

            ' create an object of the connection
            Dim objConnectWork As New OleDbConnection

            'assign the connection string
            objConnectWork.ConnectionString = cn

            Dim objCommand As OleDbCommand

            Dim objReader As OleDbDataReader = Nothing

            ' The Finally closes the reader before its connection, even when the query throws. The
            ' exception then reaches the outer Catch.
            Try
                'Open connection with sql server.
                objConnectWork.Open()

                Dim dbName As String
                ' The list is cleared before the query, so a failed search leaves it empty.
                ListBox1.Items.Clear()
                objCommand = New OleDbCommand("SELECT CATALOG_NAME FROM INFORMATION_SCHEMA.SCHEMATA", objConnectWork)
                objReader = objCommand.ExecuteReader()

                If objReader.IsClosed = False Then
                    While objReader.Read
                        dbName = CType(objReader.Item("CATALOG_NAME"), String)
                        ' These five names are filtered out by exact, case-sensitive comparison.
                        ' Only the remaining databases are offered for selection.
                        If dbName <> "master" And dbName <> "model" And dbName <> "msdb" And dbName <> "Northwind" And dbName <> "tempdb" Then
                            ListBox1.Items.Add(dbName)
                        End If
                    End While
                End If

                'end the recordset
                objCommand = Nothing 'catch to be sure that we are flushing out this info
            Finally
                'End namedreader's session tied to selected connection.
                If Not objReader Is Nothing Then objReader.Close()
                objConnectWork.Close()
            End Try

            'kill the connection object
            objConnectWork = Nothing

        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub MyXPButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyXPButton2.Click
        Try

            ' If either field is blank, nothing happens and no message is shown.
            If propertyname.Text <> "" And serverName.Text <> "" Then
                'create the database 
                objSQL.createDatabase(propertyname.Text, serverName.Text, trustedCheck.Checked, user.Text, password.Text)
                ' Runs the search again so the new database appears in the list. This repeats the
                ' input check and saves the settings again.
                retrieveProperties()
                propertyname.Text = ""
                ' Unchecking fires createCheck_CheckedChanged, which hides the creation controls
                ' again.
                createCheck.Checked = False

            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub createCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles createCheck.CheckedChanged
        Try
            If createCheck.Checked = True Then
                Label5.Visible = True
                propertyname.Visible = True
                MyXPButton2.Visible = True
            Else
                Label5.Visible = False
                propertyname.Visible = False
                MyXPButton2.Visible = False
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ' Startup reads blnNewDB to learn whether a new database was chosen.
        Startup.DefInst.blnNewDB = False
        Close()
    End Sub

    Private Sub selectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles selectButton.Click
        Try
            ' With no selection the form stays open and nothing is saved.
            If ListBox1.SelectedIndex > -1 Then
                ' For example, selecting "Rentals" on server "SRV1" with a trusted connection
                ' gives "Provider=SQLOLEDB;Database=Rentals;server=SRV1;Trusted_Connection=True;".
                Dim cn As String = "Provider=SQLOLEDB;Database=" & ListBox1.Items(ListBox1.SelectedIndex) & ";server=" & serverName.Text & ";"

                If trustedCheck.Checked Then
                    cn = cn & "Trusted_Connection=True;"
                Else
                    cn = cn & "user id=" & user.Text & ";password=" & password.Text & ";"
                End If

                objConfig.SetAppSetting("DatabaseType", "SQL", True)
                ' The whole connection string, not just the database name, is stored under the
                ' DatabaseName key.
                objConfig.SetAppSetting("DatabaseName", cn, True)

                Startup.DefInst.blnNewDB = True
                Close()
            End If
        Catch ex As Exception
            ' If saving fails, Startup is told that no new database was chosen, and the form stays
            ' open.
            Startup.DefInst.blnNewDB = False
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub DisplaySQLServers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplaySQLServers.Click
        Try
            ' Opens the server list modally, so this form waits until that dialog closes.
            SQL_List.DefInst.ShowDialog()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub
End Class
