''' <summary>The start to the main window, and the main window's own tasks.</summary>
<Collection("Program")>
Public Class MainWindowTests

    ''' <summary>
    ''' Jet reads #...# date literals month first, so the dates the tests write into SQL are
    ''' formatted MM/dd/yyyy whatever the machine's culture.
    ''' </summary>
    Private ReadOnly strToday As String = Format(Today, "MM/dd/yyyy")

    ''' <summary>Two units: 1 occupied (rent 750) and 2 occupied (rent 900), both charged through last month.</summary>
    Private Function PropertyWithUnits() As String
        Dim strFile As String = NewProperty()
        ' The first of last month: in mid-March this gives 02/01 of the same year, and in January
        ' it gives 12/01 of the year before, because DateAdd carries the month back across the
        ' year.
        Dim strLast As String = Format(DateAdd(DateInterval.Month, -1, Today), "MM/01/yyyy")
        Exec("INSERT INTO Units (Address, Unit, Rent, Occupied) VALUES ('10 Elm St', '1', 750, 1)")
        Exec("INSERT INTO Units (Address, Unit, Rent, Occupied) VALUES ('10 Elm St', '2', 900, 1)")
        ' Only unit 1 gets a lease expiration, which is the one entry the start test expects in
        ' the lease list; unit 2's account row leaves it unset.
        Exec("INSERT INTO Units_Account (UnitId, RentForMonth, LeaseExpiration) VALUES (1, #" & strLast & "#, #12/31/2030#)")
        Exec("INSERT INTO Units_Account (UnitId, RentForMonth) VALUES (2, #" & strLast & "#)")
        Return strFile
    End Function

    <Fact>
    Public Sub StartOpensTheConfiguredPropertyAndFillsTheTaskBoxes()
        Dim strFile As String = PropertyWithUnits()
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (1, 'Ann', 'Lee', 1)")
        Exec("INSERT INTO Tenant_UnitInfo (TenantId, UnitId, MoveOut) VALUES (1, 1, #" & strToday & "#)")
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (2, 'Bo', 'Park', 0)")
        Exec("INSERT INTO Tenant_UnitInfo (TenantId, UnitId, MoveIn) VALUES (2, 2, #" & strToday & "#)")
        ' The rows are written and the database closed before the window opens, so what the window
        ' lists comes from its own opening of the file, which the last assertion checks through
        ' strDatabaseLocation.
        closeDatabase()

        OpenMainWindow()

        Assert.Equal("@WorkTools [Maple Court]", Startup.DefInst.Text)
        Assert.Equal({"10 Elm St, 1", "10 Elm St, 2"}, Startup.DefInst.ListBox1.Items.Cast(Of String)())
        ' Only Ann is written with a MoveOut of today (OccType 1), and the entry joins the unit's
        ' address and number with the tenant's name in parentheses.
        Assert.Equal("10 Elm St, 1 (Ann Lee)", Startup.DefInst.ListBox3.Items(0))
        ' The expected text ends in a space, and the comparison is exact, so that trailing space
        ' is part of what the list must show.
        Assert.Equal("12/31/2030 (10 Elm St, 1) ", Startup.DefInst.ListBox6.Items(0))
        ' Bo (OccType 0, MoveIn today) is the move-in entry; only the name and the opening
        ' parenthesis are fixed here, and the rest of the entry is not checked.
        Assert.StartsWith("Bo Park (", Startup.DefInst.ListBox8.Items(0))
        Assert.Equal(strFile, strDatabaseLocation)
    End Sub

    <Fact>
    Public Sub AccrueRentChargesEachOccupiedUnitLessItsCurrentCreditsAndMovesTheRollOn()
        Dim strFile As String = PropertyWithUnits()
        Exec("INSERT INTO Units_Credit (UnitId, CreditName, Credit, StartDate, EndDate) VALUES (1, 'Employee', 50, #01/01/2000#, #12/31/2099#)")
        Exec("INSERT INTO Units_Credit (UnitId, CreditName, Credit, StartDate, EndDate) VALUES (1, 'Parking', 25, #01/01/2000#, #12/31/2099#)")
        OpenMainWindow()
        ' Unit 2 is vacated after the property was opened.
        Exec("UPDATE Units SET Occupied = 0 WHERE UnitId = 2")
        ' The roll date is kept from before the click so the advance can be checked as exactly one
        ' month later.
        Dim dtRoll As Date = dtRentRoll

        Dim colMessages As List(Of String) = ClickTask(Startup.DefInst.XpTaskBox1, Startup.DefInst.MyXPButton1)

        ' Single also fails if any other message appears, so the confirmation must be the only
        ' message the roll shows.
        Assert.StartsWith("Are you sure you want to apply rent to each active unit for the month of ", colMessages.Single())
        ' Unit 1 is charged its rent less both current credits: 750 - (50 + 25) = 675.
        Assert.Equal(675.0, Scalar(strFile, "SELECT Rent FROM Units_Account WHERE UnitId = 1"))
        ' Unit 2 was occupied when the window opened but gets no charge, so occupancy is read when
        ' the roll runs, not taken from what the window loaded at start.
        Assert.Equal(0.0, Scalar(strFile, "SELECT Rent FROM Units_Account WHERE UnitId = 2"))
        Assert.Equal(DateAdd(DateInterval.Month, 1, dtRoll), dtRentRoll)
        ' The advanced roll date is written to Company_Info as well as kept in dtRentRoll.
        Assert.Equal(dtRentRoll, Scalar(strFile, "SELECT LastRentRoll FROM Company_Info"))
    End Sub

    <Fact>
    Public Sub ARollForAMonthAlreadyChargedChargesNothingAndKeepsTheLastRoll()
        Dim strFile As String = PropertyWithUnits()
        ' Every account is marked as charged for the first of this month, the month the roll would
        ' charge.
        Exec("UPDATE Units_Account SET RentForMonth = #" & Format(Today, "MM/01/yyyy") & "#")
        OpenMainWindow()
        Dim dtRoll As Date = dtRentRoll

        ClickTask(Startup.DefInst.XpTaskBox1, Startup.DefInst.MyXPButton1)

        ' The L suffix makes the expected value a Long; the values are compared as objects, so an
        ' Integer 0 would not equal a Long result. Rows whose Rent is still NULL fail Rent <> 0 as
        ' well, so the count is 0 whether an unset rent reads as NULL or as 0.
        Assert.Equal(0L, Scalar(strFile, "SELECT Count(*) FROM Units_Account WHERE Rent <> 0"))
        Assert.Equal(dtRoll, dtRentRoll)
    End Sub

    <Fact>
    Public Sub MoveInOccupiesTheUnitOfTheSelectedTenant()
        Dim strFile As String = NewProperty()
        Exec("INSERT INTO Units (Address, Unit) VALUES ('10 Elm St', '1')")
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (1, 'Bo', 'Park', 0)")
        Exec("INSERT INTO Tenant_UnitInfo (TenantId, UnitId, MoveIn) VALUES (1, 1, #" & strToday & "#)")
        OpenMainWindow()
        ' The move-in acts on the entry selected in the move-in list, so Bo's entry is selected
        ' before the task is clicked.
        Startup.DefInst.ListBox8.SetSelected(0, True)

        ClickTask(Startup.DefInst.MoveInTask, Startup.DefInst.MoveInButton)

        Assert.Equal(1L, Scalar(strFile, "SELECT Occupied FROM Units WHERE UnitId = 1"))
        Assert.Equal(1L, Scalar(strFile, "SELECT OccType FROM Tenant_Info WHERE TenantId = 1"))
        ' Once Bo has moved in, the list is reloaded without him.
        Assert.Empty(Startup.DefInst.ListBox8.Items)
    End Sub

    <Fact>
    Public Sub MoveOutMakesTodaysLeavingTenantsPastTenants()
        Dim strFile As String = NewProperty()
        Exec("INSERT INTO Units (Address, Unit, Occupied) VALUES ('10 Elm St', '1', 1)")
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (1, 'Ann', 'Lee', 1)")
        Exec("INSERT INTO Tenant_UnitInfo (TenantId, UnitId, MoveOut) VALUES (1, 1, #" & strToday & "#)")
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (1, 'Cy', 'Moss', 1)")
        ' Cy lives in the same unit but has no MoveOut date, which is what keeps him out of the
        ' move-out list.
        Exec("INSERT INTO Tenant_UnitInfo (TenantId, UnitId) VALUES (2, 1)")
        OpenMainWindow()
        Assert.Equal({"10 Elm St, 1 (Ann Lee)"}, Startup.DefInst.ListBox3.Items.Cast(Of String)())

        ClickTask(Startup.DefInst.moveOutTask, Startup.DefInst.MoveOutButton)

        ' The move-out turns Ann's OccType from 1 to 2.
        Assert.Equal(2L, Scalar(strFile, "SELECT OccType FROM Tenant_Info WHERE TenantId = 1"))
        ' Her roommate stays.
        Assert.Equal(1L, Scalar(strFile, "SELECT OccType FROM Tenant_Info WHERE TenantId = 2"))
    End Sub

    <Fact>
    Public Sub NewPropertyCopiesTheBlankFileOpensItAndRunsTheSetupWizard()
        SecuredProperty()
        OpenMainWindow(LogIn("admin", "secret"))
        ' Properties is opened once on the secured property, so the wizard holds that property's
        ' values before File > New; the empty company name asserted later shows that they were not
        ' carried over.
        Answering(DialogResult.OK, Sub() ClickItem("mnuProperties"), Nothing, Sub(f) CType(f, Setup_Wizard).Close_Button.PerformClick())
        ' From the secured property, File > New with its wizard closed opens the new one without a Login
        ' (one shown is closed as logged in, so that the assertion reports it).
        Dim blnLogin As Boolean
        Dim strShown As String = Nothing
        Answering(DialogResult.OK, Sub() ClickItem("mnuNew"), Path.Combine(Path.GetTempPath(), "wt-" & Guid.NewGuid().ToString("N") & ".mwt"),
                  Sub(f)
                      If TypeOf f Is Login Then blnLogin = True : blnLoginSuccess = True : f.Close() Else strShown = CType(f, Setup_Wizard).CoName.Text : CType(f, Setup_Wizard).Close_Button.PerformClick()
                  End Sub)
        ' No Login was shown, even though the property left behind was secured.
        Assert.False(blnLogin)
        ' With the new property's wizard closed without saving, the title is the plain text rather
        ' than "@WorkTools [name]".
        Assert.Equal("MngrTools", Startup.DefInst.Text)

        Dim strNew As String = Path.Combine(Path.GetTempPath(), "wt-new-" & Guid.NewGuid().ToString("N") & ".mwt")
        Dim colStayed As New List(Of Boolean)
        Dim objWizard As Action(Of Form) = Sub(f)
                                                Dim objSetup As Setup_Wizard = f
                                                ' Each of its own checks shows its message and leaves the wizard open.
                                                objSetup.NextButton.PerformClick()
                                                ' DialogResult still None after a refused Next means
                                                ' the wizard did not close; both refusals must leave
                                                ' it that way.
                                                colStayed.Add(objSetup.DialogResult = DialogResult.None)
                                                objSetup.CoName.Text = "Birch Homes"
                                                ' The logon box is checked with no administrator
                                                ' name entered, so this Next is refused with the
                                                ' second message.
                                                objSetup.blnLogon.Checked = True
                                                objSetup.NextButton.PerformClick()
                                                colStayed.Add(objSetup.DialogResult = DialogResult.None)
                                                objSetup.blnLogon.Checked = False
                                                ' With the company named and logon unchecked, this
                                                ' Next saves the new property.
                                                objSetup.NextButton.PerformClick()
                                                ' A save refused without a message would leave it open: it is closed, so that the assertions report.
                                                If objSetup.Visible Then objSetup.Close_Button.PerformClick()
                                            End Sub
        ' Answering returns the messages shown, in order: the missing company name first, then the
        ' missing administrator name.
        Assert.Equal({"Please make sure that you have entered in the name of your company.", "Please enter in the administrative username for this file."}, Answering(DialogResult.OK, Sub() ClickItem("mnuNew"), strNew, objWizard))
        Assert.Equal({True, True}, colStayed)

        Assert.Equal(strNew, strDatabaseLocation)
        ' The new file is both the open database and the one kept in the configuration, so it is
        ' the file opened next time.
        Assert.Equal(strNew, objConfig.GetAppSetting("DatabaseName", True))
        Assert.Equal("Birch Homes", Scalar(strNew, "SELECT CompanyName FROM Company_Info"))
        ' Late Charge Amount was left empty: no late charge.
        Assert.Equal(0.0, Scalar(strNew, "SELECT LateCharge FROM Company_Info"))
        ' Its rent roll starts at the first of this month, not at the last property's.
        Assert.Equal(DateSerial(Today.Year, Today.Month, 1), Scalar(strNew, "SELECT LastRentRoll FROM Company_Info"))
        Assert.Equal("@WorkTools [Birch Homes]", Startup.DefInst.Text)
        Assert.True(Startup.DefInst.Visible)
        ' The new property's wizard started empty, not with the last property's values.
        Assert.Equal("", strShown)

        ' A Cancel in the file dialog copies nothing over the property just made.
        Assert.Equal({"You have not selected a filename for the property."}, Answering(DialogResult.OK, Sub() ClickItem("mnuNew")))
        Assert.Equal("Birch Homes", Scalar(strNew, "SELECT CompanyName FROM Company_Info"))
    End Sub

    <Fact>
    Public Sub OpenSwitchesToTheChosenPropertyAndACancelKeepsIt()
        Dim strFile As String = NewProperty()
        Dim strOther As String = Path.Combine(Path.GetTempPath(), "wt-" & Guid.NewGuid().ToString("N") & ".mwt")
        File.Copy(strFile, strOther)
        Scalar(strOther, "UPDATE Company_Info SET CompanyName = 'Birch Homes'")
        ' The password is stored as CryptoClass.EncryptTripleDES gives it, the form in which the
        ' Users table keeps it.
        Exec("INSERT INTO Users ([User], [Password], UserType) VALUES ('boss', '" & CryptoClass.EncryptTripleDES("secret") & "', 'Admin')")
        OpenMainWindow()
        ' Properties is opened on the first property first, so the wizard has already shown an
        ' administrator before the switch.
        Answering(DialogResult.OK, Sub() ClickItem("mnuProperties"), Nothing, Sub(f) CType(f, Setup_Wizard).Close_Button.PerformClick())

        Answering(DialogResult.OK, Sub() ClickItem("mnuOpen"), strOther)
        Assert.Equal("@WorkTools [Birch Homes]", Startup.DefInst.Text)
        Assert.Equal(strOther, objConfig.GetAppSetting("DatabaseName", True))
        ' Its Properties show no administrator: it has none, whatever the first property has.
        Dim strAdmin As String = Nothing
        Answering(DialogResult.OK, Sub() ClickItem("mnuProperties"), Nothing,
                  Sub(f)
                      strAdmin = CType(f, Setup_Wizard).UserName.Text & CType(f, Setup_Wizard).Password.Text
                      CType(f, Setup_Wizard).Close_Button.PerformClick()
                  End Sub)
        ' User name and password are joined, so an empty result means both boxes were blank,
        ' although the first property has the admin user boss.
        Assert.Equal("", strAdmin)

        Assert.Equal({"You have not selected a property to open."}, Answering(DialogResult.OK, Sub() ClickItem("mnuOpen")))
        ' The cancelled open leaves the chosen property open, not the first one.
        Assert.Equal(strOther, strDatabaseLocation)
    End Sub

    <Fact>
    Public Sub BackupCopiesTheOpenPropertyToTheChosenFile()
        Dim strFile As String = PropertyWithUnits()
        OpenMainWindow()
        Dim strBackup As String = Path.Combine(Path.GetTempPath(), "wt-" & Guid.NewGuid().ToString("N") & ".mbk")

        Answering(DialogResult.OK, Sub() ClickItem("mnuBackup"), strBackup)

        Assert.Equal(2L, Scalar(strBackup, "SELECT Count(*) FROM Units"))
        ' A Cancel in the file dialog leaves that backup as it was.
        Exec("INSERT INTO Units (Address, Unit) VALUES ('10 Elm St', '3')")
        Assert.Equal({"You have not selected a location to save the backup."}, Answering(DialogResult.OK, Sub() ClickItem("mnuBackup")))
        Assert.Equal(2L, Scalar(strBackup, "SELECT Count(*) FROM Units"))
    End Sub

    <Fact>
    Public Sub TheLateFeesLinkOpensApplyChargesWhichChargesEachUnitOnceAndEndsTheReminder()
        Dim strFile As String = PropertyWithUnits()
        ' A LateChargeDay of 0 and a LastLateFees long past make the late-fee reminder due as soon
        ' as the window opens.
        Exec("UPDATE Company_Info SET LateChargeDay = 0, LastLateFees = #01/01/2000#")
        ' Only unit 1 is given a Rent amount on its account and any tenants; unit 2 has neither.
        Exec("UPDATE Units_Account SET Rent = 750 WHERE UnitId = 1")
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (1, 'Ann', 'Lee', 1)")
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (1, 'Cy', 'Moss', 1)")
        OpenMainWindow()
        ' The reminder may be on either date link; the link's Tag says which one holds it.
        Dim objLink As LinkLabel = If(CStr(Startup.DefInst.DateLink1.Tag) = "LateFees", Startup.DefInst.DateLink1, Startup.DefInst.DateLink2)
        Assert.Equal("It is time to assess late fees.", objLink.Text)

        ' LinkLabel has no public way to raise LinkClicked, so its protected OnLinkClicked is
        ' called by reflection with the link's first Link.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(objLink, {New LinkLabelLinkClickedEventArgs(objLink.Links(0))})

        Dim frm As ApplyCharges = ApplyCharges.DefInstance
        Assert.True(frm.Visible)
        ' Unit 1, with two tenants, is listed and charged once.
        Assert.Equal(1, frm.ListView1.Items.Count)
        frm.MyXPButton2.PerformClick()
        frm.SaveChanges.PerformClick()
        Assert.Equal(25.0, Scalar(strFile, "SELECT LateFees FROM Units_Account WHERE UnitId = 1"))
        ' Neither date link may still be showing the late-fee reminder after the save.
        Assert.False(Startup.DefInst.DateLink1.Visible AndAlso CStr(Startup.DefInst.DateLink1.Tag) = "LateFees")
        Assert.False(Startup.DefInst.DateLink2.Visible AndAlso CStr(Startup.DefInst.DateLink2.Tag) = "LateFees")
        ' A later Properties save keeps the date just stamped.
        Answering(DialogResult.OK, Sub() ClickItem("mnuProperties"), Nothing,
                  Sub(f)
                      ' Logon is unchecked so that Next saves without asking for an administrator
                      ' name, the refusal shown in the New Property test.
                      CType(f, Setup_Wizard).blnLogon.Checked = False
                      CType(f, Setup_Wizard).NextButton.PerformClick()
                  End Sub)
        ' Only the date part is compared, since the stamp may carry a time of day.
        Assert.Equal(Today, CDate(Scalar(strFile, "SELECT LastLateFees FROM Company_Info")).Date)
    End Sub

End Class
