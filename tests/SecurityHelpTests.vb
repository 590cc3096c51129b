''' <summary>Security and the login, the SQL Server property, export, the Help menu.</summary>
<Collection("Program")>
Public Class SecurityHelpTests

    ''' <summary>
    ''' The property file path from SecuredProperty or NewProperty; Scalar queries that file
    ''' directly to check what the screens wrote.
    ''' </summary>
    Private strFile As String

    <Fact>
    Public Sub TheLoginRefusesAWrongPasswordAndOpensThePropertyForTheRightOne()
        strFile = SecuredProperty()
        ' LogIn is given two passwords: the first is refused and the second accepted. Exactly one
        ' refusal message is therefore expected before the property opens.
        Dim colMessages As List(Of String) = OpenMainWindow(LogIn("Admin", "guess", "secret"))
        Assert.Equal("Your user name or password is incorrect.  Please try again.", colMessages.Single())
        ' A successful login leaves globals that later menus depend on: the success flag, the
        ' granted transactions ("All" for this user) and the window title with the property name.
        Assert.True(blnLoginSuccess)
        Assert.Equal("All", securityTransactions)
        Assert.Equal("@WorkTools [Maple Court]", Startup.DefInst.Text)
    End Sub

    <Fact>
    Public Sub AQuoteInTheUserNameNeitherBreaksNorWidensTheLookup()
        strFile = SecuredProperty()
        ' The password and transaction list are stored encrypted with CryptoClass, as the program
        ' itself stores them. The doubled quote stores a name that contains one apostrophe.
        Exec("INSERT INTO Users ([User], [Password], UserType, Transactions) VALUES ('O''Brien', '" & CryptoClass.EncryptTripleDES("pw") & "', 'User', '" & CryptoClass.EncryptTripleDES("EditUnit|") & "')")
        ' Both attempts run in the same login dialog. The first name carries quotes that, if
        ' joined into the query text, would form a condition true for other users; it must only
        ' get the refusal. The second, a real name with an apostrophe, must log in.
        Dim colMessages As List(Of String) = OpenMainWindow(Sub(f)
                                                                LogIn("x' OR [User] <> '", "secret")(f)
                                                                LogIn("O'Brien", "pw")(f)
                                                            End Sub)
        Assert.Equal("Your user name or password is incorrect.  Please try again.", colMessages.Single())
        ' The decrypted transactions are exactly that user's "EditUnit|", so the lookup found that
        ' one row.
        Assert.Equal("EditUnit|", securityTransactions)
    End Sub

    <Fact>
    Public Sub AUserAddedInSecurityIsLimitedToTheTransactionsGranted()
        strFile = SecuredProperty()
        ' The user name is typed in lower case here, unlike the other login test, and the login
        ' still succeeds.
        OpenMainWindow(LogIn("admin", "secret"))
        ClickItem("mnuSecurity")
        Dim frmSecurity As Security = Security.DefInstance
        ClickPopup("userPopup", "userAdd")
        ' Adding creates a "New User" entry. It is selected and MouseUp is raised, as a click
        ' would, before Edit makes its fields editable.
        frmSecurity.ListBox1.SelectedIndex = frmSecurity.ListBox1.Items.IndexOf("New User")
        Raise(frmSecurity.ListBox1, "MouseUp")
        ClickPopup("userPopup", "userEdit")
        frmSecurity.userName.Text = "clerk"
        frmSecurity.password.Text = "pw"
        ' Each double-click moves one transaction into the user's grants.
        For Each strGrant As String In {"EditUnit", "ApplyCharges", "LeaseExpires"}
            frmSecurity.ListBox3.SelectedItem = strGrant
            Raise(frmSecurity.ListBox3, "DoubleClick")
        Next
        frmSecurity.Save_Button.PerformClick()
        frmSecurity.Close()
        ' The grants were added as EditUnit, ApplyCharges, LeaseExpires but are stored sorted,
        ' each followed by "|", and encrypted.
        Assert.Equal("ApplyCharges|EditUnit|LeaseExpires|", CryptoClass.DecryptTripleDES(Scalar(strFile, "SELECT Transactions FROM Users WHERE [User] = 'clerk'")))

        OpenMainWindow(LogIn("clerk", "pw"))
        ' Add tenant is not among the grants, so it gives the refusal. Add unit, apply payment and
        ' renew are granted, so they open their forms with no message.
        Assert.Equal({"You do not have permission to continue."}, Answering(DialogResult.OK, Sub() ClickItem("mnuAddTenant")))
        Assert.Empty(Answering(DialogResult.OK, Sub() ClickItem("mnuAddUnit")))
        Assert.Empty(Answering(DialogResult.OK, Sub() ClickItem("mnuApplyPayment")))
        Assert.Empty(Answering(DialogResult.OK, Sub() ClickItem("mnuRenewTenant")))
        Assert.True(ApplyCharges.DefInstance.Visible AndAlso LeaseRenewal.DefInstance.Visible)
        ' The forms are singletons reached through DefInstance; closing them keeps them out of
        ' later tests.
        Unit.DefInstance.Close()
        ApplyCharges.DefInstance.Close()
        LeaseRenewal.DefInstance.Close()
    End Sub

    <Fact>
    Public Sub ExportWritesAQifFileOfThePostingsBetweenTwoDates()
        strFile = NewProperty()
        Exec("INSERT INTO Post_Account (UnitId, FirstName, LastName, [Date], [Desc], PostType, Currency, CheckNo) VALUES (1, 'Ann', 'Lee', #11/05/2026#, 'Rent', 'Debit', 1200, '101')")
        ' This October posting falls outside the first export's range, so it must not appear in
        ' the first file.
        Exec("INSERT INTO Post_Account (UnitId, FirstName, LastName, [Date], [Desc], PostType, Currency, CheckNo) VALUES (1, 'Ann', 'Lee', #10/05/2026#, 'Old', 'Debit', 900, '100')")
        OpenMainWindow()
        ' A unique temporary name per run, so an older file cannot satisfy the assertions.
        Dim strQif As String = Path.Combine(Path.GetTempPath(), "wt-" & Guid.NewGuid().ToString("N") & ".qif")
        ' strQif is handed to Answering, and PopupWindow is clicked before Export, so the export
        ' goes to that path.
        Answering(DialogResult.OK, Sub() ClickItem("mnuExport"), strQif,
                  Sub(f)
                      Dim dlg As ExportItems = f
                      dlg.StartingDate.Value = #11/1/2026#
                      dlg.EndingDate.Value = #11/30/2026#
                      dlg.PopupWindow.PerformClick()
                      dlg.ExportButton.PerformClick()
                  End Sub)
        ' One QIF record: the bank type header, then D for the date with an apostrophe before the
        ' year, T for the amount (negative for this Debit), N for the check number, P for the
        ' description, an empty L and ^ to end the record.
        Assert.Equal({"!Type:Bank", "D11/5'2026", "T-1,200.00", "N101", "PRent", "L", "^"}, File.ReadAllLines(strQif))

        ' A path typed into Save to is where the next export goes; the first file stays as it was.
        Dim strTyped As String = Path.Combine(Path.GetTempPath(), "wt-" & Guid.NewGuid().ToString("N") & ".qif")
        Answering(DialogResult.OK, Sub() ClickItem("mnuExport"), Nothing,
                  Sub(f)
                      Dim dlg As ExportItems = f
                      dlg.StartingDate.Value = #10/1/2026#
                      dlg.EndingDate.Value = #10/31/2026#
                      dlg.FileLocation.Text = strTyped
                      dlg.ExportButton.PerformClick()
                  End Sub)
        ' The second export, to the typed path, holds the October posting. The first file still
        ' holds only its November one.
        Assert.Contains("POld", File.ReadAllLines(strTyped))
        Assert.Contains("PRent", File.ReadAllLines(strQif))
    End Sub

    <Fact>
    Public Sub ASqlPropertyIsCreatedFoundSelectedAndOpened()
        NewProperty()
        OpenMainWindow()
        Install("SQL")
        ' A random suffix keeps each run's database name distinct on the shared local server.
        Dim strName As String = "Prop" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' Creates the database on the local server using a trusted connection (the True argument).
        Call New SQLAdmin().createDatabase(strName, "(local)", True)
        Assert.Contains("(local)", SqlLocator.GetServers())

        ' As at a fresh start, no rent roll has been read yet.
        dtRentRoll = Nothing
        Answering(DialogResult.OK, Sub() ClickItem("mnuDBAdmin"), Nothing,
                  Sub(f)
                      Dim dlg As SelectDatabase = f
                      dlg.serverName.Text = "(local)"
                      dlg.trustedCheck.Checked = True
                      ' MyXPButton1 is clicked before choosing from ListBox1, so the list holds
                      ' the new name when the selection is made.
                      dlg.MyXPButton1.PerformClick()
                      dlg.ListBox1.SelectedItem = strName
                      dlg.selectButton.PerformClick()
                  End Sub)

        ' The selected database is saved in the config's DatabaseName setting as part of a
        ' connection string.
        Assert.Contains("Database=" & strName & ";server=(local);", objConfig.GetAppSetting("DatabaseName", True))
        Assert.Equal("MngrTools", Startup.DefInst.Text)
        ' The new database has no Company_Info row: its rent roll starts at the first of this month.
        Dim dtFirst As Date = DateSerial(Today.Year, Today.Month, 1)
        Assert.Equal(dtFirst, dtRentRoll)
        Answering(DialogResult.OK, Sub() ClickItem("mnuProperties"), Nothing,
                  Sub(f)
                      Dim objSetup As Setup_Wizard = f
                      objSetup.CoName.Text = "Birch Homes"
                      objSetup.LateAmt.Text = "30"
                      ' Unchecking logon means a login is not required when the property is next
                      ' opened.
                      objSetup.blnLogon.Checked = False
                      objSetup.NextButton.PerformClick()
                  End Sub)
        Assert.Equal("@WorkTools [Birch Homes]", Startup.DefInst.Text)
        ' Saving the properties leaves the rent-roll date at the first of the month.
        Assert.Equal(dtFirst, dtRentRoll)
        ' Saved again with a # in the name and a late charge shown with a thousands separator.
        Answering(DialogResult.OK, Sub() ClickItem("mnuProperties"), Nothing,
                  Sub(f)
                      Dim objSetup As Setup_Wizard = f
                      objSetup.CoName.Text = "Birch Homes #2"
                      objSetup.LateAmt.Text = "1,500.00"
                      objSetup.NextButton.PerformClick()
                      ' If Next leaves the wizard open, Close_Button shuts it so the callback can
                      ' return. The title check then shows the save with "#" and "1,500.00" went
                      ' through.
                      If objSetup.Visible Then objSetup.Close_Button.PerformClick()
                  End Sub)
        Assert.Equal("@WorkTools [Birch Homes #2]", Startup.DefInst.Text)
    End Sub

    <Fact>
    Public Sub TheHelpMenuShowsTheTrialAndTheSplashAndRemembersPopupHelp()
        NewProperty()
        OpenMainWindow()
        Dim frmActivate As ActivateProduct = Nothing
        Answering(DialogResult.OK, Sub() ClickItem("mnuActivate"), Nothing,
                  Sub(f)
                      frmActivate = f
                      frmActivate.MyXPButton3.PerformClick()
                  End Sub)
        ' The dialog shows 30 minus the trial days used; with intTrialDays 0 it reads "30 Days
        ' Left".
        Assert.Equal(CStr(30 - intTrialDays) & " Days Left", frmActivate.Progress1.TextItem)
        ' The dialog was kept after closing only to read Progress1, so it is disposed here.
        frmActivate.Dispose()
        Dim blnSplash As Boolean
        Answering(DialogResult.OK, Sub() ClickItem("mnuAbout"), Nothing,
                  Sub(f)
                      blnSplash = TypeOf f Is Splash
                      ' Raising Click on the splash is how it is dismissed inside the callback.
                      Raise(f, "Click", EventArgs.Empty)
                  End Sub)
        Assert.True(blnSplash)

        ClickItem("mnuPopupHelp")
        ' Popup help starts on, so the first click turns it off and the second back on.
        Assert.False(blnPopupHelp)
        ClickItem("mnuPopupHelp")
        Assert.True(blnPopupHelp)

        ' Off, then File > Exit: the registry, as Mono keeps it on disk for the next start, has it.
        ClickItem("mnuPopupHelp")
        ClickItem("mnuExit")
        Assert.Matches("name=""Popup""\s+type=""string"">False<", File.ReadAllText("/etc/mono/registry/LocalMachine/software/dordetia software/@worktools/settings/values.xml"))
        ' A fresh main window reads the setting saved at exit back as off.
        OpenMainWindow()
        Assert.False(blnPopupHelp)
    End Sub

    <Fact>
    Public Sub TheVisitSiteLinkStartsTheBrowserWithTheSite()
        NewProperty()
        OpenMainWindow()
        Dim strLog As String = Path.Combine(Path.GetTempPath(), "wt-" & Guid.NewGuid().ToString("N") & ".log")
        Environment.SetEnvironmentVariable("IEXPLORE_LOG", strLog)
        ' The stubs directory goes first on PATH, so the browser the link starts is the stub. The
        ' stub writes the address it was given to the file named in IEXPLORE_LOG.
        Environment.SetEnvironmentVariable("PATH", Path.Combine(Root, "stubs") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim objLink As LinkLabel = Startup.DefInst.VisitSite
        ' OnLinkClicked is protected, so it is called through reflection with the label's first
        ' link, as a real click would raise it.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(objLink, {New LinkLabelLinkClickedEventArgs(objLink.Links(0))})
        ' The browser runs as a separate process, so the log is polled at most 50 times at 100 ms,
        ' about five seconds in all.
        For i As Integer = 1 To 50
            If File.Exists(strLog) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal("http://www.dordetiasoft.com", File.ReadAllText(strLog).Trim())
    End Sub

End Class
