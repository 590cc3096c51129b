' Main MDI window of a property-management program. On load it checks product registration, shows
' a splash, adds an MdiClient and opens a property. The property is either a file-based Access
' database or an SQL one, chosen by an encrypted registry setting. Every menu, toolbar and popup
' item is routed by name to permission-checked child forms, reports or child-form actions. After a
' property opens, retrieveInitialSettings loads Company_Info into shared variables, runs the setup
' wizard and login when needed, and fills paired task-box list boxes in which one list shows text
' and its partner holds the matching Id at the same index. Rent accrual, move-out and move-in act
' on those Id lists through the shared objRows reader and updateDataSet.
Imports System.Resources.ResourceManager
Imports DevComponents.DotNetBar
Imports TD.Eyefinder
Imports DPAPIHelper

Public Class Startup

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#Region "Variables for the class"

    ''' <summary>
    ''' Lazily creates the form's single shared instance, and creates a new one again once the
    ''' previous instance has been disposed, so code that calls DefInst after the window was closed
    ''' gets a fresh form. m_InitializingDefInstance is True only while the constructor runs.
    ''' </summary>
    Public Shared Property DefInst() As Startup
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Startup()
                m_InitializingDefInstance = False
            End If
            ' Assigning to the property name sets the value the Get returns.
            DefInst = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Startup)
            ' Replaces the shared instance outright; the previous instance is neither closed nor
            ' disposed here.
            m_vb6FormDefInstance = Value
        End Set
    End Property
    Shared m_vb6FormDefInstance As Startup
    Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Read by the mnuDBAdmin branch after the SelectDatabase dialog closes and reset to False
    ''' there, so only a True value set during that dialog lets the property be reopened.
    ''' </summary>
    Friend blnNewDB As Boolean = False
    Dim strDBName As String
    ''' <summary>
    ''' strDBName and strDBType keep the last Access file chosen in openAccessProperty, and the same
    ''' values are written to the config file. The DataProtection object declared below decrypts the
    ''' database Type registry value with the machine store.
    ''' </summary>
    Dim strDBType As String
    ' Create the data protection class.
    Dim dp As New DataProtection(Application.ProductName)

#End Region

#Region "Events for the items on the MDI form"

    ''' <summary>
    ''' Dispatches on the clicked item's Name in two Select Case blocks run one after the other:
    ''' first main menu and toolbar items, then popup menu items. The two blocks use different
    ''' names, so at most one branch runs. Each guarded branch exits before opening anything when
    ''' checkPermissions fails.
    ''' </summary>
    Private Sub dotNetBarManager1_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DotNetBarManager1.ItemClick
        Try
            Dim objItem As BaseItem = CType(sender, BaseItem)
            Dim strResult As String
            Dim strPopup As String
            Select Case objItem.Name
                Case "mnuNew", "toolNew"
                    If Not checkPermissions("NewProperty") Then Exit Sub
                    ' An empty path with blnNew True makes openAccessProperty show the save dialog
                    ' and copy the blank template. A non-empty result is an error message. The
                    ' main form is shown again afterwards because retrieveInitialSettings hides it
                    ' while loading.
                    strResult = openAccessProperty("", True)
                    If strResult <> "" Then MsgBox(strResult)
                    DefInst.Show()
                Case "mnuOpen", "toolOpen"
                    ' Passing an empty path always forces the open-file dialog, even when a
                    ' property is already open.
                    strResult = openAccessProperty("")
                    If strResult <> "" Then MsgBox(strResult)
                    DefInst.Show()
                Case "mnuSecurity"
                    If Not checkPermissions("All") Then Exit Sub
                    Security.DefInstance.Show()
                Case "mnuDBAdmin"
                    ' Modal, so blnNewDB is checked only after the user closes the database
                    ' selection dialog.
                    SelectDatabase.DefInst.ShowDialog()
                    If DefInst.blnNewDB = False Then
                        MsgBox("You have not selected a property to open.")
                        Exit Sub
                    End If
                    DefInst.blnNewDB = False
                    ' Reopens the property through processPage, which reads the type from the
                    ' registry and the name from the config file.
                    processPage()
                Case "mnuExport"
                    If Not checkPermissions("ExportHistory") Then Exit Sub
                    ExportItems.DefInst.ShowDialog()
                Case "mnuBackup"
                    If Not checkPermissions("BackupProperty") Then Exit Sub
                    backupFile()
                Case "mnuProperties"
                    If Not checkPermissions("All") Then Exit Sub
                    ' Disposed before ShowDialog for the same reason given in
                    ' retrieveInitialSettings.
                    Setup_Wizard.DefInst.Dispose()
                    Setup_Wizard.DefInst.ShowDialog()
                Case "mnuExit"
                    ' Closing raises Startup_Closing, which saves the popup-help setting to the
                    ' registry.
                    Me.Close()
                Case "mnuAddUnit", "toolManageUnit"
                    If Not checkPermissions("EditUnit") Then Exit Sub
                    Unit.DefInstance.Show()
                Case "mnuFloorplan"
                    If Not checkPermissions("EditFloorplan") Then Exit Sub
                    Floorplan.DefInstance.Show()
                Case "mnuAddTenant", "toolAddTenant"
                    If Not checkPermissions("AddTenant") Then Exit Sub
                    AddOccup.DefInstance.Show()
                Case "mnuEditTenant", "toolEditTenant"
                    If Not checkPermissions("EditTenant") Then Exit Sub
                    EditOccup.DefInstance.Show()
                Case "mnuDelTenant"
                    If Not checkPermissions("DeleteTenant") Then Exit Sub
                    DelTenant.DefInstance.Show()
                Case "mnuHistoryTenant"
                    If Not checkPermissions("TenantHistory") Then Exit Sub
                    OccupHistory.DefInstance.Show()
                Case "mnuTransferTenant", "toolTransferTenant"
                    If Not checkPermissions("TransferTenant") Then Exit Sub
                    TransferTenant.DefInstance.Show()
                Case "mnuRenewTenant"
                    If Not checkPermissions("LeaseExpires") Then Exit Sub
                    LeaseRenewal.DefInstance.Show()
                Case "mnuRentTenant"
                    If Not checkPermissions("RentChange") Then Exit Sub
                    RentChange.DefInstance.Show()
                Case "mnuCommTenant"
                    If Not checkPermissions("CommentCard") Then Exit Sub
                    CommentCard.DefInstance.Show()
                Case "mnuEnterPayment"
                    If Not checkPermissions("EnterPayment") Then Exit Sub
                    EnterPayment.DefInstance.Show()
                Case "mnuApplyPayment"
                    If Not checkPermissions("ApplyCharges") Then Exit Sub
                    ApplyCharges.DefInstance.Show()
                Case "mnuCredits"
                    If Not checkPermissions("MonthlyCredit") Then Exit Sub
                    MonthlyCredit.DefInstance.Show()
                Case "mnuAdjustments"
                    If Not checkPermissions("Adjustments") Then Exit Sub
                    Adjustments.DefInstance.Show()
                Case "mnuViewPayment"
                    If Not checkPermissions("ViewPayment") Then Exit Sub
                    ViewPayment.DefInstance.Show()
                Case "rptUnitInfo"
                    ' Each report item passes a report name to handleReports with both remaining
                    ' arguments empty.
                    handleReports("UnitInfo", "", "")
                Case "rptTenantInfo"
                    handleReports("TenantInfo", "", "")
                Case "rptTenantBalance"
                    handleReports("TenantBalance", "", "")
                Case "rptFloorplan"
                    handleReports("FloorPlanReport", "", "")
                Case "rptUnitVacancy"
                    handleReports("VacancyReport", "", "")
                Case "rptSecurityDeposit"
                    handleReports("SecurityDeposit", "", "")
                Case "rptLeaseExpiration"
                    handleReports("LeaseExpiration", "", "")
                Case "rptRentDue"
                    handleReports("RentDue", "", "")
                Case "rptNoticeGiven"
                    handleReports("NoticeGiven", "", "")
                Case "rptTraffic"
                    handleReports("TrafficReport", "", "")
                Case "mnuPopupHelp"
                    Dim sliButton As ButtonItem
                    sliButton = CType(objItem, ButtonItem)
                    ' Toggles both the menu check mark and the shared blnPopupHelp flag together.
                    ' The flag is written to the registry when the form closes and read back in
                    ' processPage.
                    If sliButton.Checked Then
                        'Turn it off
                        sliButton.Checked = False
                        blnPopupHelp = False
                    Else
                        'Turn it on
                        sliButton.Checked = True
                        blnPopupHelp = True
                    End If
                Case "mnuActivate"
                    ' blnStartup is set to False before the dialog opens from the menu.
                    ' Startup_Load opens the same dialog without setting it.
                    ActivateProduct.DefInst.blnStartup = False
                    ActivateProduct.DefInst.ShowDialog()
                Case "mnuAbout"
                    Splash.DefInst.blnStartup = False
                    Splash.DefInst.ShowDialog()
            End Select

            'This section handles the popup menu items
            strPopup = objItem.Name
            ' The second Select Case uses the same item name and handles popup items by calling
            ' methods on the child forms' shared instances.
            Select Case strPopup
                'Handle the popup menu items
                Case "popEditTenant"                    '1. Edit Tenant Details
                    EditOccup.DefInstance.retrieveTenantDetails()
                Case "popDelTenant"                     '2. Delete Tenant Details
                    EditOccup.DefInstance.deleteTenantDetails()
                Case "popAddFloorplan"                  '3. Add New Floorplan
                    Floorplan.DefInstance.addFloorplan()
                Case "popEditFloorplan"                 '4. Edit Floorplan
                    Floorplan.DefInstance.editFloorplan()
                Case "popDelFloorplan"                  '5. Delete Floorplan
                    Floorplan.DefInstance.delFloorplan()
                Case "popAddCredit"                     '6. Add New Credit
                    MonthlyCredit.DefInstance.addCredit()
                Case "popEditCredit"                    '7. Edit Credit
                    MonthlyCredit.DefInstance.editCredit()
                Case "popDelCredit"                     '8. Delete Credit
                    MonthlyCredit.DefInstance.delCredit()
                Case "popAddUnit"                       '9. Add Unit
                    Unit.DefInstance.addUnit()
                Case "popEditUnit"                      '10. Edit Unit
                    Unit.DefInstance.editUnit()
                Case "popDelUnit"                       '11. Del Unit
                    Unit.DefInstance.delUnit()
                Case "popEditInclude"                   '12. Edit What's Included
                    Unit.DefInstance.editInclude()
                Case "userAdd" 'Edits into tblEmployee/Users
                    Security.DefInstance.addUser()
                Case "userEdit"
                    Security.DefInstance.retrieveUserSettings()
                Case "userDelete"
                    Security.DefInstance.deleteUser()
            End Select

        Catch ex As Exception
            ' Any exception from this handler, from a child form or from a called action is passed
            ' to handleError.
            handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Registration is checked first, so an expired or invalid copy ends before any database opens.
    ''' Then the splash, the MDI client area and processPage follow in that order.
    ''' </summary>
    Private Sub Startup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim mdiClient1 As MdiClient
            Dim mnuItem As ButtonItem
            Dim intSerial As Integer

            'Check the registration number in the registry
            strSerialNum = retrieveRegKey("Software\DordeTia Software\@WorkTools\Registration", "SerialNum")
            ' validateSerial's result selects the path: 1 means no valid key (the activation
            ' dialog runs), 2 means registered, and any other value ends the program.
            intSerial = validateSerial(strSerialNum)

            Select Case intSerial
                Case 1
                    'No valid key has been entered
                    ' A close other than Try or a valid activation ends the program, as Close does.
                    intProductTry = 2
                    ActivateProduct.DefInst.ShowDialog()
                    ' intProductTry is read after the modal activation dialog closes. A value of 1
                    ' (trial) continues without a message.
                    Select Case intProductTry
                        Case 0 'Product is completely activated
                            MsgBox("Thank you for purchasing @WorkTools.  We appreciate your patronage.  Do not forget to register your product.")
                        Case 1 'Product is in its trial period
                        Case 2 'Product period has expired
                            ' Close followed by End stops the process at once, so none of the
                            ' later Load code runs.
                            Me.Close()
                            End
                    End Select
                Case 2 'Program is already registered
                    ' For a registered copy, the Activate item is hidden by walking the bar
                    ' "mainmenu", then the item "mnuHelpMenu", then its sub-item "mnuActivate".
                    mnuItem = CType(DotNetBarManager1.Bars.Item("mainmenu").Items.Item("mnuHelpMenu").SubItems.Item("mnuActivate"), Global.DevComponents.DotNetBar.ButtonItem)
                    mnuItem.Visible = False
                Case Else
                    'End the program
                    Me.Close()
                    End
            End Select

            ' The splash is shown modeless, and DoEvents lets it paint before the slow database
            ' work. processPage closes it in its Finally block.
            Splash.DefInst.Show()
            Application.DoEvents()

            'Set up the MDI Contains
            mdiClient1 = New MdiClient
            ' The client fills the form, and IsMdiContainer is set after the client has been added
            ' to Controls.
            mdiClient1.Dock = DockStyle.Fill
            mdiClient1.Name = "mdiClient1"
            mdiClient1.BackColor = System.Drawing.Color.WhiteSmoke
            Me.Controls.AddRange(New Control() {mdiClient1})
            Me.IsMdiContainer = True
            ' Mono does not adopt an added MdiClient and makes its own: behind it, children show.
            mdiClient1.SendToBack()
            Application.DoEvents()

            ' Opens the property. On success the form is shown from processPage's Finally block.
            processPage()

        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The encrypted Type value decides the path: "Access" opens the file named in the config
    ''' DatabaseName setting, and "SQL" opens the SQL property. Any other value opens nothing, but
    ''' the menus are still set up and the form is shown. A failed open shows its message and ends
    ''' the program. The Finally block always shows the form, closes the splash and collapses the
    ''' four task boxes, whatever the outcome.
    ''' </summary>
    Friend Sub processPage()
        Try
            Dim mnuItem As ButtonItem
            Dim strDatabase As String
            Dim strReply As String

            'Determine what database to open
            If dp.Decrypt(retrieveRegKey("Software\DordeTia Software\@WorkTools\Settings", "Type"), DataProtection.Store.USE_MACHINE_STORE) = "Access" Then
                ' If this name is empty or the file no longer exists, openAccessProperty falls
                ' back to the open-file dialog.
                strDatabase = objConfig.GetAppSetting("DatabaseName", True)
                strReply = openAccessProperty(strDatabase)
                If strReply <> "" Then
                    MsgBox(strReply)
                    ' Close plus End ends the program, so the Finally block below never runs on
                    ' this path.
                    Me.Close()
                    End
                End If

            ElseIf dp.Decrypt(retrieveRegKey("Software\DordeTia Software\@WorkTools\Settings", "Type"), DataProtection.Store.USE_MACHINE_STORE) = "SQL" Then
                strReply = openSQLProperty()
                If strReply <> "" Then
                    MsgBox(strReply)
                    Me.Close()
                    End
                End If
            End If

            ' The Popup registry value is stored by Startup_Closing as the text of a Boolean and
            ' is converted back implicitly here.
            blnPopupHelp = retrieveRegKey("Software\DordeTia Software\@WorkTools\Settings", "Popup")
            mnuItem = CType(DotNetBarManager1.Bars.Item("mainmenu").Items.Item("mnuHelpMenu").SubItems.Item("mnuPopupHelp"), Global.DevComponents.DotNetBar.ButtonItem)
            mnuItem.Checked = blnPopupHelp

            'Turn off/on the Database Maintenance Menu
            If dp.Decrypt(retrieveRegKey("Software\DordeTia Software\@WorkTools\Settings", "Type"), DataProtection.Store.USE_MACHINE_STORE) = "Access" Then
                ' Database maintenance is shown only for SQL properties. For SQL, New, Open and
                ' Backup are hidden instead, since those items work on .mwt files.
                mnuItem = CType(DotNetBarManager1.Bars.Item("mainmenu").Items.Item("mnuFileMenu").SubItems.Item("mnuDBAdmin"), Global.DevComponents.DotNetBar.ButtonItem)
                mnuItem.Visible = False
            ElseIf dp.Decrypt(retrieveRegKey("Software\DordeTia Software\@WorkTools\Settings", "Type"), DataProtection.Store.USE_MACHINE_STORE) = "SQL" Then
                mnuItem = CType(DotNetBarManager1.Bars.Item("mainmenu").Items.Item("mnuFileMenu").SubItems.Item("mnuDBAdmin"), Global.DevComponents.DotNetBar.ButtonItem)
                mnuItem.Visible = True
                mnuItem = CType(DotNetBarManager1.Bars.Item("mainmenu").Items.Item("mnuFileMenu").SubItems.Item("mnuNew"), Global.DevComponents.DotNetBar.ButtonItem)
                mnuItem.Visible = False
                mnuItem = CType(DotNetBarManager1.Bars.Item("mainmenu").Items.Item("mnuFileMenu").SubItems.Item("mnuOpen"), Global.DevComponents.DotNetBar.ButtonItem)
                mnuItem.Visible = False
                mnuItem = CType(DotNetBarManager1.Bars.Item("mainmenu").Items.Item("mnuFileMenu").SubItems.Item("mnuBackup"), Global.DevComponents.DotNetBar.ButtonItem)
                mnuItem.Visible = False
            End If
        Catch ex As Exception
            handleError(ex, True)
        Finally
            ' Runs even after an exception is handled, so the form is visible and the splash gone
            ' in both the success and error cases.
            DefInst.Show()
            Splash.DefInst.Close()
            Me.XpTaskBox1.Collapse()
            Me.moveOutTask.Collapse()
            Me.LeaseExpiresTask.Collapse()
            Me.MoveInTask.Collapse()
        End Try
    End Sub

    ''' <summary>
    ''' Returns "" on success or an error message. The ByRef strDatabase receives the path actually
    ''' opened. There are three cases: not new with an empty or missing path shows the open dialog;
    ''' new shows the save dialog and copies the blank template; otherwise the given path is used as
    ''' it is. Each case then calls openDatabase, records strDatabaseLocation for backups, and calls
    ''' retrieveInitialSettings with True, so the setup wizard runs when Company_Info has no rows.
    ''' </summary>
    Private Function openAccessProperty(ByRef strDatabase As String, Optional ByVal blnNew As Boolean = False) As String
        Dim blnOption As Boolean = True
        Try
            openAccessProperty = ""
            ' VB And/Or do not short-circuit, so FileExists is called even for an empty path or a
            ' new file. For example, blnNew False with a path whose file has been deleted goes to
            ' the open dialog.
            If blnNew = False And (strDatabase = "" Or FileExists(strDatabase) = False) Then
                'Open an existing database
                OpenDialog.Filter = "@WorkTools Files|*.mwt|All Files|*.*"
                OpenDialog.InitialDirectory = Application.StartupPath & "\Databases\"
                OpenDialog.FileName = ""
                OpenDialog.ShowDialog()
                ' FileName was cleared just before ShowDialog, so an empty name here means the
                ' user cancelled.
                If OpenDialog.FileName = "" Then
                    openAccessProperty = "You have not selected a property to open."
                    Exit Function
                End If
                strDatabase = OpenDialog.FileName
                strDBName = strDatabase
                strDBType = "Access"
                ' Stored so that processPage reopens this same file on the next start.
                objConfig.SetAppSetting("DatabaseType", strDBType, True)
                objConfig.SetAppSetting("DatabaseName", strDBName, True)

            ElseIf blnNew = True Then
                ' SaveDialog is shared with backupFile, which sets Title and OverwritePrompt.
                ' Filter, InitialDirectory, DefaultExt and FileName are reset here; the Title is not.
                SaveDialog.Filter = "@WorkTools Files|*.mwt"
                SaveDialog.InitialDirectory = Application.StartupPath & "\Databases\"
                SaveDialog.DefaultExt = "mwt"
                SaveDialog.FileName = ""
                SaveDialog.ShowDialog()

                ' As with the open dialog, FileName was cleared first, so cancelling leaves it
                ' empty.
                If SaveDialog.FileName = "" Then
                    openAccessProperty = "You have not selected a filename for the property."
                    Exit Function
                End If
                'Copy blank database
                Dim strCopy As String
                strCopy = Application.StartupPath & "\Databases\NewBlank.mwt"
                strDatabase = SaveDialog.FileName
                ' The new property starts as a copy of NewBlank.mwt from the Databases folder
                ' under the startup path. Its empty Company_Info table is what triggers the setup
                ' wizard later.
                FileCopy(strCopy, strDatabase)
                strDBName = strDatabase
                strDBType = "Access"
                objConfig.SetAppSetting("DatabaseType", strDBType, True)
                objConfig.SetAppSetting("DatabaseName", strDBName, True)
            End If

            'Open the database
            openDatabase(strDatabase)
            strDatabaseLocation = strDatabase
            ' blnOption is True, which lets retrieveInitialSettings run the setup wizard when no
            ' company row exists.
            openAccessProperty = retrieveInitialSettings(blnOption)
        Catch ex As Exception
            handleError(ex, True)
            ' The error is reported by handleError and also returned as text. The menu handlers
            ' show it in a message box, and processPage shows it and ends.
            openAccessProperty = ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Returns "" on success or a message. When the config DatabaseName setting is empty, the
    ''' SelectDatabase dialog is shown and the setting is read again, so only a name stored in the
    ''' config during that dialog is used.
    ''' </summary>
    Private Function openSQLProperty() As String
        Try
            'Retrieve the database name from the settings file
            Dim strDatabase As String
            strDatabase = objConfig.GetAppSetting("DatabaseName", True)

            'Check to see if a name has been selected
            If strDatabase = "" Then
                SelectDatabase.DefInst.ShowDialog()
                strDatabase = objConfig.GetAppSetting("DatabaseName", True)

                If strDatabase = "" Then
                    openSQLProperty = "You have not selected a property to open."
                    Exit Function
                End If
            End If

            'Open the database
            openDatabaseSQL(strDatabase)

            'Change the connection
            strDatabaseLocation = strDatabase
            ' Called without the setup flag, so the wizard never runs for SQL properties, even
            ' when Company_Info is empty.
            openSQLProperty = retrieveInitialSettings()
        Catch ex As Exception
            handleError(ex, True)
            openSQLProperty = ex.Message
        End Try
    End Function

    ''' <summary>
    ''' The loop sets blnSetup back to False as soon as any company row exists, so the wizard runs
    ''' only when the table is empty and the caller passed True. When several rows exist, the values
    ''' of the last row read win. A failure returns the exception message instead of "".
    ''' </summary>
    Private Function retrieveInitialSettings(Optional ByVal blnSetup As Boolean = False) As String
        Try
            'Create the company name - don't want to forget this
            newSetup = True
            ' The name is cleared, security is off, the rent roll starts at the first of this month,
            ' late fees at today, and newSetup is set first, so an empty table (a new property)
            ' leaves them so.
            strCompanyName = ""
            blnUseSecurity = False
            dtRentRoll = CDate(Format(Now, "MM/01/yyyy"))
            dtLateFees = Today
            ' Hidden during loading. processPage's Finally block or the calling menu handler shows
            ' it again.
            Me.Visible = False
            DefInst.Text = "MngrTools"
            ' retrieveDataSet leaves its result in the shared objRows reader, which is closed
            ' after the loop so the next query can reuse it.
            retrieveDataSet("Select * From Company_Info")

            If Not objRows.IsClosed Then
                While objRows.Read()
                    blnSetup = False
                    intCompanyId = objRows.Item("CompanyId")
                    strCompanyName = objRows.Item("CompanyName")
                    ' Only a stored 1 turns security on; any other value leaves it off.
                    blnUseSecurity = IIf(objRows.Item("UseSecurity") = 1, True, False)
                    curLateChargeAmt = objRows.Item("LateCharge")
                    intLateChargeDay = objRows.Item("LateChargeDay")
                    dtRentRoll = objRows.Item("LastRentRoll")
                    dtLateFees = objRows.Item("LastLateFees")
                    newSetup = False
                    DefInst.Text = "@WorkTools [" & strCompanyName & "]"
                End While
                objRows.Close()
            End If

            If blnSetup Then
                'Display the setup for initialization
                Splash.DefInst.Close()
                ' A fresh wizard: the one shown before keeps the last property's values.
                Setup_Wizard.DefInst.Dispose()
                Setup_Wizard.DefInst.ShowDialog()
                ' After the wizard only the name and the security flag are reread. Late-charge
                ' amount and day, rent roll and late-fee dates keep the defaults set above.
                retrieveDataSet("Select * From Company_Info")
                If Not objRows.IsClosed Then
                    While objRows.Read()
                        strCompanyName = objRows.Item("CompanyName")
                        blnUseSecurity = IIf(objRows.Item("UseSecurity") = 1, True, False)
                        newSetup = False
                        DefInst.Text = "@WorkTools [" & strCompanyName & "]"
                    End While
                    objRows.Close()
                End If
            End If

            ' A successful login is read from the shared blnLoginSuccess flag after the modal
            ' login form closes. A failed login ends the program.
            If blnUseSecurity Then
                'Display the login screen
                Login.DefInst.ShowDialog()
                If blnLoginSuccess = False Then
                    MsgBox("You have not logged in.  You do not have permission to open the property.")

                    Me.Close()
                    End
                End If
            Else
                securityTransactions = "All"
            End If
            ' These run after the company settings are loaded, because determineDateLinks uses
            ' dtRentRoll, dtLateFees and intLateChargeDay.
            Call retrieveUnitInformation()
            Call determineDateLinks()
            Call retrieveMoveOutInformation()
            Call retrieveLeaseExpiration()
            Call retrieveMoveIns()
            Return ""
        Catch ex As Exception
            handleError(ex, True)
            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Copies the open property's file (strDatabaseLocation) to a .mbk file the user picks. The
    ''' chosen full file name is saved as BackupName and used as the dialog's InitialDirectory the
    ''' next time. Its Title and OverwritePrompt settings remain on the shared SaveDialog.
    ''' </summary>
    Private Sub backupFile()
        Try
            Dim blnOption As Boolean = True
            Dim strLocation As String = ""

            'Display a copy dialog box
            SaveDialog.Title = "Select Backup Location"
            SaveDialog.DefaultExt = "mbk"
            SaveDialog.OverwritePrompt = True
            SaveDialog.Filter = "@WorkTools Backup Files|*.mbk|All Files|*.*"
            Dim strPath As String = objConfig.GetAppSetting("BackupName", True)
            If strPath = "" Then strPath = Application.StartupPath & "\Databases\Backups\"
            SaveDialog.InitialDirectory = strPath
            SaveDialog.FileName = ""
            SaveDialog.ShowDialog()

            ' FileName is cleared before ShowDialog, so empty means the dialog was cancelled and
            ' nothing is copied.
            If SaveDialog.FileName = "" Then
                MsgBox("You have not selected a location to save the backup.")
                Exit Sub
            End If

            strLocation = SaveDialog.FileName
            objConfig.SetAppSetting("BackupName", SaveDialog.FileName, True)
            'Copy the database to the backup location
            FileCopy(strDatabaseLocation, strLocation)

        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

#End Region

#Region "Events for the form itself"

    ''' <summary>
    ''' Persists the popup-help toggle as "True" or "False" text, which processPage converts back on
    ''' the next start, and closes the splash if it is still open.
    ''' </summary>
    Private Sub Startup_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            'Set registry key status
            editRegKey("Software\DordeTia Software\@WorkTools\Settings", "Popup", CStr(blnPopupHelp))
            Splash.DefInst.Close()
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

#End Region

#Region "VisitSite Link"

    Private Sub VisitSite_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles VisitSite.LinkClicked
        Try

            ' Starts the browser process with the site address as its argument. A failure to start
            ' is passed to handleError.
            System.Diagnostics.Process.Start("IExplore", "http://www.dordetiasoft.com")
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

#End Region

#Region "Retrieve sections for the task boxes"

    ''' <summary>
    ''' Fills ListBox1 with "Address, Unit" text for occupied units and ListBox2 with the UnitId at
    ''' the same index. AccrueRent walks ListBox2, so the two lists must stay aligned.
    ''' </summary>
    Private Sub retrieveUnitInformation()
        Try
            Dim sql As String
            Dim strAddress As String
            Dim lngUnitId As String

            'Clear out the old list and retrieve again
            Me.ListBox1.Items.Clear()
            Me.ListBox2.Items.Clear()
            ' Only units with Occupied = 1 are listed, sorted by address and then unit.
            sql = "Select Distinct Address + ', ' + Unit as Addr, UnitId, Address, Unit From Units " & "WHERE Occupied = 1 order by Address, Unit"
            retrieveDataSet(sql)

            If Not objRows.IsClosed Then
                While objRows.Read()
                    strAddress = objRows.Item("Addr")
                    lngUnitId = objRows.Item("UnitId")
                    ListBox1.Items.Add(strAddress)
                    ListBox2.Items.Add(lngUnitId)
                End While
                objRows.Close()
            End If

        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Lists tenants whose MoveOut date is today: display text in ListBox3 and TenantId in
    ''' ListBox4, index for index. MoveOutButton_Click acts on every entry in ListBox4.
    ''' </summary>
    Private Sub retrieveMoveOutInformation()
        Try
            Dim sql As String
            Dim strAddress As String
            Dim lngTenantId As String

            'Clear out the old list and retrieve again
            Me.ListBox3.Items.Clear()
            Me.ListBox4.Items.Clear()
            ' Access reads #...# date literals month first, and the fixed MM/dd/yyyy format keeps
            ' today's date independent of the current culture. There is one row per tenant, and
            ' ListBox4 holds its TenantId.
            sql = "SELECT [Address]+', '+[Unit] AS Addr, Tenant_Info.TenantId, [FirstName]+' '+[LastName] AS Name FROM (Units INNER JOIN Tenant_Info ON Units.UnitId = Tenant_Info.UnitId) INNER JOIN Tenant_UnitInfo ON Tenant_Info.TenantId = Tenant_UnitInfo.TenantId WHERE MoveOut = #" & Format(Now, "MM/dd/yyyy") & "# order by Address, Unit, LastName, FirstName"

            retrieveDataSet(sql)

            If Not objRows.IsClosed Then
                While objRows.Read()
                    ' Display form is the address, then the tenant name in parentheses.
                    strAddress = objRows.Item("Addr") & " (" & objRows.Item("Name") & ")"
                    lngTenantId = objRows.Item("TenantId")
                    ListBox3.Items.Add(strAddress)
                    ListBox4.Items.Add(lngTenantId)
                End While
                objRows.Close()
            End If

        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' ListBox6 gets the display text and ListBox5 the UnitId, both ordered with the latest
    ''' expiration first.
    ''' </summary>
    Private Sub retrieveLeaseExpiration()
        Try
            Dim sql As String
            Dim strLeaseExp As String
            Dim strDate As String
            Dim strAddress As String

            'Clear out the old list and retrieve again
            Me.ListBox5.Items.Clear()
            Me.ListBox6.Items.Clear()
            sql = "SELECT Units.Address+', '+Units.Unit AS Addr, Units.UnitId, Units_Account.LeaseExpiration FROM Units_Account INNER JOIN Units ON Units_Account.UnitId = Units.UnitId order by LeaseExpiration desc"

            retrieveDataSet(sql)

            If Not objRows.IsClosed Then
                While objRows.Read()
                    ' Rows whose LeaseExpiration is not a date, such as an empty value, are
                    ' skipped in both lists, which keeps the two lists at matching indexes.
                    If IsDate(objRows.Item("LeaseExpiration")) Then
                        strDate = Format(objRows.Item("LeaseExpiration"), "MM/dd/yyyy")
                        strAddress = strDate & " (" & objRows.Item("Addr") & ") "
                        strLeaseExp = objRows.Item("UnitId")
                        ListBox6.Items.Add(strAddress)
                        ListBox5.Items.Add(strLeaseExp)
                    End If
                End While
                objRows.Close()
            End If

        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Lists tenants with OccType 0 whose MoveIn falls on or before two days from now. Names with
    ''' the move-in date go to ListBox8 and TenantIds to ListBox7 at the same index, for
    ''' MoveInButton_Click.
    ''' </summary>
    Private Sub retrieveMoveIns()
        Try
            Dim strSQL As String
            Dim strDate2Days As String

            'Clear out the list
            ListBox7.Items.Clear()
            ListBox8.Items.Clear()
            strDate2Days = CStr(DateAdd(DateInterval.Day, 2, Now))
            strSQL = "SELECT Tenant_Info.TenantId, Tenant_UnitInfo.MoveIn, Tenant_Info.OccType, Tenant_Info.FirstName + ' ' + Tenant_Info.LastName AS Name FROM Tenant_UnitInfo INNER JOIN Tenant_Info ON Tenant_UnitInfo.TenantId = Tenant_Info.TenantId Where Tenant_UnitInfo.MoveIn <= #" & strDate2Days & "# AND Tenant_Info.OccType = 0"
            retrieveDataSet(strSQL)
            If Not objRows.IsClosed Then
                While objRows.Read()
                    ListBox8.Items.Add(objRows.Item("Name") & " (" & objRows.Item("MoveIn") & ")")
                    ListBox7.Items.Add(objRows.Item("TenantId"))
                End While
                objRows.Close()
            End If

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

#End Region

#Region "Determine which tasks to apply"

    ''' <summary>
    ''' Runs the same accrual as the AccrueRent date link.
    ''' </summary>
    Private Sub MyXPButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyXPButton1.Click
        Try
            'Apply the rent roll
            Call AccrueRent()
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Accrues the month after dtRentRoll. For each occupied unit whose Units_Account.RentForMonth
    ''' is earlier than that month, Units_Account.Rent is increased by the unit's Rent minus its
    ''' current credits, RentApplied is set to today, and RentForMonth moves to the new month. Units
    ''' already rolled to the new month are skipped, so running it twice does not charge twice.
    ''' Company_Info and dtRentRoll advance only when at least one unit was updated.
    ''' </summary>
    Private Sub AccrueRent()
        Try
            Dim sql As String
            Dim strRent As String
            Dim curRent As Decimal = 0
            Dim i As Integer
            Dim blnWritten As Boolean = True
            Dim dtpDTFormat As New System.Globalization.DateTimeFormatInfo
            Dim blnReturn As Boolean = False

            'Verify that the user wants to accrue rent to all units
            If checkPermissions("RentRoll") = False Then Exit Sub

            ' Style 36 is Yes/No buttons (4) plus the question icon (32), and 6 is the Yes result.
            ' The month named is dtRentRoll plus one month.
            If MsgBox("Are you sure you want to apply rent to each " & _
                        "active unit for the month of " & _
                        dtpDTFormat.GetMonthName(CInt(Format(DateAdd(DateInterval.Month, _
                        1, dtRentRoll), "MM"))) & ", " & Format(DateAdd(DateInterval.Month, _
                        1, dtRentRoll), "yyyy") & "?", 36, "MngrTools") = 6 Then

                ' ListBox2 holds the UnitIds of occupied units, reloaded here so that units moved
                ' in or out since the property was opened are counted as they are now.
                Call retrieveUnitInformation()
                For i = 0 To ListBox2.Items.Count - 1
                    strRent = "0"
                    blnWritten = False

                    'Find out the rent for each unit
                    sql = "SELECT Units.Rent, Units_Account.RentForMonth " & _
                        "FROM Units INNER JOIN Units_Account ON Units.UnitId = Units_Account.UnitId " & _
                        "WHERE Units_Account.RentForMonth < #" & CStr(DateAdd(DateInterval.Month, _
                        1, dtRentRoll)) & "# AND units.unitid = " & ListBox2.Items.Item(i)
                    ' blnWritten becomes True only when a row matches, meaning the unit has not
                    ' yet been rolled to the new month. If several rows match, the last Rent read
                    ' is kept.
                    retrieveDataSet(sql)
                    If Not objRows.IsClosed Then
                        While objRows.Read()
                            strRent = objRows.Item("Rent")
                            blnWritten = True
                        End While
                        objRows.Close()
                    End If

                    'Add credits
                    If blnWritten Then
                        blnReturn = True
                        curRent = 0
                        ' Only credits whose StartDate to EndDate range covers today count, and
                        ' they are added up.
                        sql = "SELECT * FROM Units_Credit WHERE unitid = " & ListBox2.Items.Item(i) & " AND (StartDate <= #" & Format(Now, "MM/dd/yyyy") & "#) AND (#" & Format(Now, "MM/dd/yyyy") & "# <= EndDate)"
                        retrieveDataSet2(sql)

                        If Not objRows2.IsClosed Then
                            While objRows2.Read()
                                ' Credits active today are summed. For example, Rent 900 with
                                ' credits of 50 and 25 gives curRent 75, so the update adds 825 to
                                ' Units_Account.Rent.
                                curRent = curRent + objRows2.Item("Credit")
                            End While
                            objRows2.Close()
                        End If

                        'Update the rent and the rent applied fields in Units_Account
                        sql = "Update Units_Account Set "

                        'Adjust the rent for any credits
                        sql = sql & "Rent = Rent + " & CStr(CDbl(strRent) - CDbl(curRent))

                        'Adjust RentApplied to Current Date
                        sql = sql & ", RentApplied = #" & Format(Now, "MM/dd/yyyy") & "#"

                        'Increment RentForMonth by one
                        sql = sql & ", RentForMonth = #" & _
                        CStr(DateAdd(DateInterval.Month, 1, dtRentRoll)) & _
                        "#"

                        'Apply where unit is equal to the information above
                        sql = sql & " Where UnitId = " & ListBox2.Items.Item(i)
                        ' updateDataSet returning -1 ends the whole method. Units updated earlier
                        ' in the loop keep their changes, while Company_Info, dtRentRoll and the
                        ' date links stay as they were.
                        If updateDataSet(sql) = -1 Then
                            Exit Sub
                        End If
                    End If
                Next

                'Update the information - only if rent is actually updated
                If blnReturn = True Then
                    sql = "Update Company_Info Set "

                    'Increment LastRentRoll
                    sql = sql & "LastRentRoll =#" & CStr(DateAdd(DateInterval.Month, _
                    1, dtRentRoll)) & "#"
                    ' Single quotes in the company name are doubled so the name remains a valid
                    ' SQL string literal.
                    sql = sql & " Where CompanyName = '" & Replace(strCompanyName, "'", "''") & "'"
                    If updateDataSet(sql) = -1 Then
                        Exit Sub
                    End If

                    'Increment rent roll by one month
                    dtRentRoll = DateAdd(DateInterval.Month, 1, dtRentRoll)
                End If
            End If

            'Redetermine what dates need to be displayed
            Call determineDateLinks()

        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Shows up to two reminder links. DateLink1 always holds the first reminder due, so the
    ''' late-fee reminder moves to DateLink2 only when the rent reminder is showing. The Tag set
    ''' here tells DateLink_LinkClicked which action to run.
    ''' </summary>
    Friend Sub determineDateLinks()
        Try
            Dim blnDateLink1 As Boolean = False
            Dim blnDateLink2 As Boolean = False
            Dim dtpDTInfo As New System.Globalization.DateTimeFormatInfo
            Dim dt2Months As Date

            DateLink1.Visible = False
            DateLink2.Visible = False

            'Take the first of the month five days from now - if that month is past the last rent roll then show
            dt2Months = CDate(Format(DateAdd(DateInterval.Day, 5, Now), "MM/01/yyyy"))
            ' The first of the month that contains today plus five days is compared with
            ' dtRentRoll. For example, with dtRentRoll in month M, on day 27 of a 31-day month M
            ' that date falls in month M+1, DateDiff is 1, and the reminder offers month M+1. On
            ' day 20 it is still in M, so nothing is shown.
            If DateDiff(DateInterval.Month, dtRentRoll, dt2Months) > 0 Then
                DateLink1.Text = "It is time to accrue rent for the month of " & _
                dtpDTInfo.GetMonthName(CInt(Format(DateAdd(DateInterval.Month, _
                1, dtRentRoll), "MM"))) & ", " & Format(DateAdd(DateInterval.Month, _
                1, dtRentRoll), "yyyy") & "."
                DateLink1.Tag = "AccrueRent"
                DateLink1.Visible = True
                blnDateLink1 = True
            End If

            ' Late-fee due date is the first of this month plus intLateChargeDay days, so a value
            ' of 5 gives the 6th.
            dt2Months = DateAdd(DateInterval.Day, intLateChargeDay, CDate(Format(Now, "MM/01/yyyy")))

            ' Shown only when the last late-fee run was before the due date and today is strictly
            ' after it, so nothing appears on the due date itself.
            If DateDiff(DateInterval.Day, dtLateFees, dt2Months) > 0 _
                And DateDiff(DateInterval.Day, dt2Months, Now) > 0 Then
                If blnDateLink1 = True Then
                    DateLink2.Text = "It is time to assess late fees."
                    DateLink2.Tag = "LateFees"
                    DateLink2.Visible = True
                    blnDateLink2 = True
                Else
                    DateLink1.Text = "It is time to assess late fees."
                    DateLink1.Tag = "LateFees"
                    DateLink1.Visible = True
                    blnDateLink1 = True
                End If
            End If

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

#End Region

#Region "Move out process"

    ''' <summary>
    ''' Shared by the click events of three task boxes and does nothing.
    ''' </summary>
    Private Sub moveOutTask_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles XpTaskBox2.Click, XpTaskBox1.Click, moveOutTask.Click
        Try
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Every tenant in ListBox4 is moved out, not only the selected ones. Each listed tenant's
    ''' OccType becomes 2 and the list is then reloaded. The unit's Occupied flag is not changed
    ''' here.
    ''' </summary>
    Private Sub MoveOutButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveOutButton.Click
        Try
            Dim sql As String
            Dim i As Integer

            If checkPermissions("MoveOut") = False Then Exit Sub

            'Verify that the user wants to move those tenants out
            If MsgBox("Are you sure you want to move-out all these current tenants?", 36, "MngrTools") = 6 Then
                'Update OccType to past tenants for each person listed above
                For i = 0 To ListBox4.Items.Count - 1
                    sql = "Update Tenant_Info Set "
                    sql = sql & "OccType = 2"
                    ' Only the tenants listed move out; roommates who stay keep their OccType.
                    sql = sql & " Where TenantId = " & ListBox4.Items.Item(i)
                    ' A failed update stops the loop without reloading the list, so tenants already
                    ' handled stay listed.
                    If updateDataSet(sql) = -1 Then
                        Exit Sub
                    End If
                Next
                ' After a full pass the list is reloaded, so tenants who no longer meet the
                ' move-out query drop off.
                retrieveMoveOutInformation()
            End If

        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

#End Region

#Region "Event for each of the link labels"

    ''' <summary>
    ''' Both links share this handler, and the Tag set in determineDateLinks picks the action.
    ''' AccrueRent performs its own RentRoll permission check.
    ''' </summary>
    Private Sub DateLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles DateLink2.LinkClicked, DateLink1.LinkClicked
        Try
            Dim objSender As LinkLabel
            objSender = CType(sender, LinkLabel)
            Select Case objSender.Tag
                Case "AccrueRent"
                    Call AccrueRent()
                Case "LateFees"
                    If checkPermissions("ApplyCharges") = False Then Exit Sub
                    ApplyCharges.DefInstance.Show()
            End Select

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

#End Region

#Region "Move in process"

    ''' <summary>
    ''' Only the selected names in ListBox8 are moved in. Each selected item is turned back into its
    ''' index with IndexOf, and the TenantId at that same index in ListBox7 is used. Each tenant's
    ''' unit is first marked Occupied = 1, then the tenant's OccType is set to 1.
    ''' </summary>
    Private Sub MoveInButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveInButton.Click
        Try
            Dim sql As String
            Dim i As Long
            Dim lngPos As Long
            Dim lngUnitId As Long

            If checkPermissions("MoveIn") = False Then Exit Sub

            If MsgBox("Are you sure you want to move-in all the selected individuals?", 36, "MngrTools") = 6 Then
                'Move in those selected
                For i = 0 To ListBox8.SelectedItems.Count - 1
                    ' IndexOf matches on item text and returns the first index with that text.
                    lngPos = ListBox8.Items.IndexOf((ListBox8.SelectedItems.Item(i)))

                    'Find the unit the tenant currently falls under
                    sql = "SELECT UnitId FROM Tenant_UnitInfo WHERE TenantId = " & ListBox7.Items.Item(lngPos)
                    retrieveDataSet(sql)
                    If Not objRows.IsClosed Then
                        While objRows.Read()
                            ' The tenant's UnitId comes from Tenant_UnitInfo. If several rows
                            ' match, the last one read is used.
                            lngUnitId = objRows.Item("UnitId")
                        End While
                        objRows.Close()
                    End If

                    'Update the unit so that it is now occupied
                    sql = "Update Units Set Occupied = 1"
                    sql = sql & " Where UnitId = " & lngUnitId
                    If updateDataSet(sql) = -1 Then
                        Exit Sub
                    End If

                    'Update OccType to current tenants for each person listed above
                    sql = "Update Tenant_Info Set OccType = 1"
                    sql = sql & " Where TenantId = " & ListBox7.Items.Item(lngPos)
                    If updateDataSet(sql) = -1 Then
                        Exit Sub
                    End If

                Next
                ' Reloaded after the loop so tenants now at OccType 1 drop out of the list.
                retrieveMoveIns()
            End If
        Catch ex As Exception
            ' The list is reloaded before the error is reported, so it reflects any tenants
            ' already moved in before the failure.
            retrieveMoveIns()
            handleError(ex, True)
        End Try
    End Sub

#End Region

End Class
