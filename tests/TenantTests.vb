''' <summary>The tenant screens opened from the Tenants menu.</summary>
<Collection("Program")>
Public Class TenantTests

    ''' <summary>
    ''' The property file path from NewProperty, queried with Scalar to check what the tenant
    ''' screens saved.
    ''' </summary>
    Private strFile As String

    ''' <summary>Unit 1 let to Ann Lee (with her demographics), unit 2 vacant; the main window open.</summary>
    Private Sub PropertyWithTenant()
        ' The inserts assume fresh ids: units 1 and 2 and tenant 1. NewProperty must run first and
        ' the order must stay as it is.
        strFile = NewProperty()
        Exec("INSERT INTO Units (Address, Unit, Rent, Deposit, Occupied) VALUES ('10 Elm & Oak', '1', 1200, 500, 1)")
        Exec("INSERT INTO Units (Address, Unit, Rent, Deposit, Occupied) VALUES ('10 Elm St', '2', 900, 400, 0)")
        ' Unit 1's account holds rent 0 while the unit row holds 1200. The lease runs through
        ' 12/31/2026.
        Exec("INSERT INTO Units_Account (UnitId, Rent, LeaseBegins, LeaseExpiration, LeaseTerm, DepositDate) VALUES (1, 0, #01/01/2026#, #12/31/2026#, 12, #01/01/2026#)")
        Exec("INSERT INTO Units_Account (UnitId) VALUES (2)")
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, SSN, OccType) VALUES (1, 'Ann', 'Lee', '123-45-6789', 1)")
        Exec("INSERT INTO Tenant_UnitInfo (TenantId, UnitId) VALUES (1, 1)")
        Exec("INSERT INTO Tenant_Demo (TenantId, [Type]) VALUES (1, 'Single - female')")
        OpenMainWindow()
    End Sub

    ''' <summary>Fills the Add tenant wizard and goes through its steps with Next.</summary>
    Private Function AddTenant(ByVal strSSN As String) As List(Of String)
        ClickItem("mnuAddTenant")
        Dim frm As AddOccup = AddOccup.DefInstance
        frm.FirstName.Text = "Bo"
        frm.LastName.Text = "Park"
        frm.SSN.Text = strSSN
        frm.EmpWorkPhone.Text = "(555)222-3333"
        ' TenantType index 2 is saved as "Single - male" and MediaSource index 3 as "Newspaper",
        ' as the next test asserts.
        frm.TenantType.SelectedIndex = 2
        frm.MediaSource.SelectedIndex = 3
        Return Answering(DialogResult.OK, Sub()
                                               ' The wizard's Next is clicked up to six times,
                                               ' stopping once the form is disposed. A refused step
                                               ' leaves the form open, and its messages come back
                                               ' to the caller.
                                               For i As Integer = 1 To 6
                                                   If Not frm.IsDisposed Then frm.NextButton.PerformClick()
                                               Next
                                           End Sub)
    End Function

    <Fact>
    Public Sub AddTenantSavesTheTenantAndDemographicsAndTransferPutsHimInTheMoveInList()
        PropertyWithTenant()
        AddTenant("987-65-4321")
        ' The new tenant gets TenantId 2, which the remaining queries use.
        Assert.Equal("Single - male", Scalar(strFile, "SELECT [Type] FROM Tenant_Demo JOIN Tenant_Info USING (TenantId) WHERE SSN = '987-65-4321'"))
        Assert.Equal("Newspaper", Scalar(strFile, "SELECT Media FROM Tenant_Demo WHERE TenantId = 2"))
        Assert.Equal("(555)222-3333", Scalar(strFile, "SELECT WorkPhone FROM Tenant_Info WHERE TenantId = 2"))

        ClickItem("mnuTransferTenant")
        Dim frm As TransferTenant = TransferTenant.DefInstance
        ' List entries read "Last, First" with two spaces before the bracketed status.
        frm.ListBox1.SelectedIndex = frm.ListBox1.Items.IndexOf("Park, Bo  [Potential Tenant]")
        frm.TransferType.SelectedIndex = 0
        ' Index 1 is the vacant unit 2. Setting SelectedIndex does not raise Click, so Click is
        ' raised for the form's handler to load the unit.
        frm.ListBox5.SelectedIndex = 1
        Raise(frm.ListBox5, "Click")
        frm.movein.Value = Today
        frm.MoveInImmed.Checked = False
        frm.Save_Button.PerformClick()

        Assert.Equal(2L, Scalar(strFile, "SELECT UnitId FROM Tenant_Info WHERE TenantId = 2"))
        Assert.Equal(900.0, Scalar(strFile, "SELECT Rent FROM Tenant_UnitInfo WHERE TenantId = 2"))
        ' The vacant unit's account gets the lease, and rent is accrued from its first month.
        Dim dtBegins As Date = DateAdd(DateInterval.Month, 1, DateSerial(Today.Year, Today.Month, 1))
        Assert.Equal(dtBegins, Scalar(strFile, "SELECT RentForMonth FROM Units_Account WHERE UnitId = 2"))
        Assert.Equal(DateAdd(DateInterval.Month, 12, dtBegins), Scalar(strFile, "SELECT LeaseExpiration FROM Units_Account WHERE UnitId = 2"))
        Assert.Equal(900.0, Scalar(strFile, "SELECT Rent FROM Units_Account WHERE UnitId = 2"))
        ' Reopening the main window reloads its lists, and the move-in list then starts with the
        ' new tenant.
        OpenMainWindow()
        Assert.StartsWith("Bo Park (", Startup.DefInst.ListBox8.Items(0))
        ' The Transfer form is a DefInstance singleton, so it is closed to keep it from carrying
        ' into later tests.
        frm.Close()
    End Sub

    ''' <summary>Picks the tenant and the transfer in the Transfer screen as the user does.</summary>
    Private Function Transfer(ByVal strTenant As String, ByVal strType As String) As TransferTenant
        ClickItem("mnuTransferTenant")
        Dim frm As TransferTenant = TransferTenant.DefInstance
        ' IndexOf returns −1 for a missing entry, which leaves no selection rather than raising an
        ' error.
        frm.ListBox1.SelectedIndex = frm.ListBox1.Items.IndexOf(strTenant)
        frm.TransferType.SelectedIndex = frm.TransferType.Items.IndexOf(strType)
        Return frm
    End Function

    <Fact>
    Public Sub TransfersMoveTenantsBetweenUnitsAndOutVacatingAUnitOnlyWhenNoOneStays()
        PropertyWithTenant()
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (1, 'Cy', 'Moss', 1)")
        Exec("INSERT INTO Tenant_UnitInfo (TenantId, UnitId) VALUES (2, 1)")
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (1, 'Di', 'Ray', 0)")
        Exec("INSERT INTO Tenant_UnitInfo (TenantId, UnitId) VALUES (3, 1)")
        ' Moves a tenant to the unit at the given ListBox5 index, with Click raised so the form
        ' loads that unit before Save.
        Dim objMove As Action(Of String, Integer) = Sub(strTenant, intUnit)
                                                        Dim frmMove As TransferTenant = Transfer(strTenant, "Move into another unit")
                                                        frmMove.ListBox5.SelectedIndex = intUnit
                                                        Raise(frmMove.ListBox5, "Click")
                                                        frmMove.Save_Button.PerformClick()
                                                        frmMove.Close()
                                                    End Sub

        ' With no unit chosen to move into, Save changes nothing.
        Dim frmNone As TransferTenant = Transfer("Lee, Ann  [Current Tenant]", "Move into another unit")
        ' The refusal is the only message, and the checks that follow show neither the tenant nor
        ' the old-tenant archive changed.
        Assert.Equal({"Please select the unit to move into."}, Answering(DialogResult.OK, Sub() frmNone.Save_Button.PerformClick()))
        frmNone.Close()
        Assert.Equal(1L, Scalar(strFile, "SELECT OccType FROM Tenant_Info WHERE TenantId = 1"))
        Assert.Equal(0L, Scalar(strFile, "SELECT Count(*) FROM Units_OldTenants"))

        ' Ann moves to unit 2; Cy stays in unit 1, which keeps its account.
        objMove("Lee, Ann  [Current Tenant]", 1)
        Assert.Equal(1L, Scalar(strFile, "SELECT Occupied FROM Units WHERE UnitId = 1"))
        Assert.Equal(0L, Scalar(strFile, "SELECT Count(*) FROM Units_OldTenants"))
        Assert.Equal(1L, Scalar(strFile, "SELECT Occupied FROM Units WHERE UnitId = 2"))
        Assert.Equal(2L, Scalar(strFile, "SELECT UnitId FROM Tenant_Info WHERE TenantId = 1"))
        Assert.Equal(1L, Scalar(strFile, "SELECT OccType FROM Tenant_Info WHERE TenantId = 1"))
        ' The Move-out tab, left at its defaults, is not written for a move to another unit.
        Assert.IsType(Of DBNull)(Scalar(strFile, "SELECT MoveOut FROM Tenant_UnitInfo WHERE TenantId = 1"))

        ' Cy moves out, his notice and move-out date kept: unit 1 is vacant and its account archived
        ' under his id; Di is still waiting for it.
        Dim frm As TransferTenant = Transfer("Moss, Cy  [Current Tenant]", "Move out of unit")
        frm.noticegiven.SelectedIndex = frm.noticegiven.Items.IndexOf("Yes")
        frm.noticedate.Value = #11/30/2026#
        frm.moveoutdate.Value = #12/31/2026#
        frm.Save_Button.PerformClick()
        frm.Close()
        Assert.Equal(0L, Scalar(strFile, "SELECT Occupied FROM Units WHERE UnitId = 1"))
        ' The archive lists the moved-out tenant's id followed by "|". OccType 2 marks that tenant
        ' former, while the potential tenant keeps 0.
        Assert.Equal("2|", Scalar(strFile, "SELECT TenantIds FROM Units_OldTenants WHERE UnitId = 1"))
        Assert.Equal(2L, Scalar(strFile, "SELECT OccType FROM Tenant_Info WHERE TenantId = 2"))
        Assert.Equal(0L, Scalar(strFile, "SELECT OccType FROM Tenant_Info WHERE TenantId = 3"))
        Assert.Equal("Yes", Scalar(strFile, "SELECT NoticeGiven FROM Tenant_UnitInfo WHERE TenantId = 2"))
        Assert.Equal(#11/30/2026#, Scalar(strFile, "SELECT NoticeDate FROM Tenant_UnitInfo WHERE TenantId = 2"))
        Assert.Equal(#12/31/2026#, Scalar(strFile, "SELECT MoveOut FROM Tenant_UnitInfo WHERE TenantId = 2"))

        ' Ann, alone in unit 2, moves back to unit 1: unit 2 is left vacant.
        objMove("Lee, Ann  [Current Tenant]", 0)
        Assert.Equal(0L, Scalar(strFile, "SELECT Occupied FROM Units WHERE UnitId = 2"))
        Assert.Equal("1|", Scalar(strFile, "SELECT TenantIds FROM Units_OldTenants WHERE UnitId = 2"))
        Assert.Equal(1L, Scalar(strFile, "SELECT Occupied FROM Units WHERE UnitId = 1"))

        ' Di moves into unit 1, where Ann lives: each Tenant Found button closes it and applies its choice.
        Dim objMoveIn As Func(Of String, Boolean) = Function(strButton)
                                                        Dim frmIn As TransferTenant = Transfer("Ray, Di  [Potential Tenant]", "Move into unit")
                                                        frmIn.ListBox5.SelectedIndex = 0
                                                        Raise(frmIn.ListBox5, "Click")
                                                        frmIn.leasebegins.Value = #2/1/2027#
                                                        frmIn.MoveInImmed.Checked = False
                                                        Dim blnClosed As Boolean
                                                        Answering(DialogResult.OK, Sub() frmIn.Save_Button.PerformClick(), Nothing,
                                                                  Sub(f)
                                                                      ' The closing handler is attached only around the
                                                                      ' click, so only a close caused by that button
                                                                      ' counts.
                                                                      Dim objClosing As FormClosingEventHandler = Sub() blnClosed = True
                                                                      AddHandler f.FormClosing, objClosing
                                                                      CType(f.Controls.Find(strButton, True)(0), Button).PerformClick()
                                                                      RemoveHandler f.FormClosing, objClosing
                                                                      If Not blnClosed Then f.DialogResult = DialogResult.Cancel
                                                                  End Sub)
                                                        frmIn.Close()
                                                        Return blnClosed
                                                    End Function
        Assert.True(objMoveIn("MyXPButton2"))
        ' MyXPButton2 closes the dialog without writing the new lease start. MyXPButton1 writes
        ' 2/1/2027 and leaves the current tenant current. MoveTenantOut also makes the current
        ' tenant former (OccType 2).
        Assert.NotEqual(#2/1/2027#, Scalar(strFile, "SELECT LeaseBegins FROM Units_Account WHERE UnitId = 1"))
        Assert.True(objMoveIn("MyXPButton1"))
        Assert.Equal(#2/1/2027#, Scalar(strFile, "SELECT LeaseBegins FROM Units_Account WHERE UnitId = 1"))
        Assert.Equal(1L, Scalar(strFile, "SELECT OccType FROM Tenant_Info WHERE TenantId = 1"))
        Assert.True(objMoveIn("MoveTenantOut"))
        Assert.Equal(2L, Scalar(strFile, "SELECT OccType FROM Tenant_Info WHERE TenantId = 1"))
    End Sub

    <Fact>
    Public Sub AddTenantWithABoldedFieldEmptyIsRefusedAndWritesNothing()
        PropertyWithTenant()
        ' An empty SSN leaves a bolded field blank, so the first message is the refusal and
        ' Tenant_Info keeps its single row.
        Dim colMessages As List(Of String) = AddTenant("")
        Assert.Equal("Please ensure that all bolded items have been entered in before continuing.", colMessages.First())
        Assert.Equal(1L, Scalar(strFile, "SELECT Count(*) FROM Tenant_Info"))
        ' The refused wizard stays open, so it is closed here.
        AddOccup.DefInstance.Close()
    End Sub

    <Fact>
    Public Sub EditTenantSavesChangesAndItsPopupDeletes()
        PropertyWithTenant()
        ClickItem("mnuEditTenant")
        Dim frm As EditOccup = EditOccup.DefInstance
        frm.ListBox1.SelectedIndex = 0
        ' Click is raised after selecting because the edit popup works on the tenant the Click
        ' handler loaded.
        Raise(frm.ListBox1, "Click")
        ClickPopup("editPopup", "popEditTenant")
        Assert.Equal("Ann", frm.FirstName.Text)
        frm.HomePhone.Text = "(555)123-4567"
        frm.EmpWorkPhone.Text = "(555)222-3333"
        frm.Notes.Text = "Has a cat"
        frm.Save_Button.PerformClick()
        Assert.Equal("(555)123-4567", Scalar(strFile, "SELECT HomePhone FROM Tenant_Info"))
        Assert.Equal("(555)222-3333", Scalar(strFile, "SELECT WorkPhone FROM Tenant_Info"))
        Assert.Equal("Has a cat", Scalar(strFile, "SELECT Notes FROM Tenant_Info"))

        frm.ListBox1.SelectedIndex = 0
        Raise(frm.ListBox1, "Click")
        ' Yes answers the delete confirmation; the count then shows the row removed.
        Answering(DialogResult.Yes, Sub() ClickPopup("editPopup", "popDelTenant"))
        Assert.Equal(0L, Scalar(strFile, "SELECT Count(*) FROM Tenant_Info"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub DeleteTenantRemovesTheSelectedFormerTenants()
        PropertyWithTenant()
        ' Marking every tenant former (OccType 2) puts the seeded tenant in the delete list.
        Exec("UPDATE Tenant_Info SET OccType = 2")
        ClickItem("mnuDelTenant")
        Dim frm As DelTenant = DelTenant.DefInstance
        ' SetSelected is used because the list allows several selections.
        frm.ListBox1.SetSelected(0, True)
        Answering(DialogResult.Yes, Sub() frm.Save_Button.PerformClick())
        Assert.Equal(0L, Scalar(strFile, "SELECT Count(*) FROM Tenant_Info"))
        ' The tenant's demographics row is removed along with the tenant.
        Assert.Equal(0L, Scalar(strFile, "SELECT Count(*) FROM Tenant_Demo"))
    End Sub

    <Fact>
    Public Sub TenantHistoryListsTheAccountAndPrintsIt()
        PropertyWithTenant()
        Exec("INSERT INTO Post_Account (UnitId, FirstName, LastName, [Date], [Desc], PostType, Currency) VALUES (1, 'Ann', 'Lee', #10/01/2026#, 'First payment', 'Debit', 900)")
        Exec("INSERT INTO Post_Account (UnitId, FirstName, LastName, [Date], [Desc], PostType, Currency) VALUES (1, 'Ann', 'Lee', #11/01/2026#, 'Received a payment', 'Debit', 1200)")
        ' Balances run oldest to newest: 900, then 900 + 1,200 = 2,100, then the 50 credit brings
        ' it to 2,050.
        Exec("INSERT INTO Post_Account (UnitId, FirstName, LastName, [Date], [Desc], PostType, Currency) VALUES (1, 'Ann', 'Lee', #11/15/2026#, 'Adjustment', 'Credit', 50)")
        ClickItem("mnuHistoryTenant")
        Dim frm As OccupHistory = OccupHistory.DefInstance
        frm.UnitNumber.SelectedIndex = 0
        frm.AddList.SelectedIndex = 0
        ' Newest first; the credit shows as stored and lowers the balance, and each row's balance
        ' is the one after it: the newest row's is the current one.
        Dim arrRows = frm.ListView1.Items.Cast(Of ListViewItem)().Select(Function(r) String.Join("|", r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text)))
        Assert.Equal({"11/15/2026|Adjustment||$50.00|$2,050.00", "11/01/2026|Received a payment|$1,200.00||$2,100.00", "10/01/2026|First payment|$900.00||$900.00"}, arrRows)

        ' Printed captures the text sent to the printer by the action, so its content can be
        ' checked.
        Dim strText As String = Printed(Sub() frm.Print_Button.PerformClick())

        Assert.Contains("11/01/2026  Received a payment", strText)
        Assert.Contains("Ann Lee [Current]", strText)
        frm.Close()
    End Sub

    <Fact>
    Public Sub LeaseRenewalWritesTheNewLeaseAndPrintsTheAgreement()
        PropertyWithTenant()
        ClickItem("mnuRenewTenant")
        Dim frm As LeaseRenewal = LeaseRenewal.DefInstance
        frm.UnitNumber.SelectedIndex = 0
        frm.LeaseTerm.Text = "12"
        ' The new rent is typed with a thousands separator and saved as 1250.
        frm.newRent.Text = "1,250.00"
        frm.newLeaseExpire.Value = #12/31/2027#

        ' Save also prints the renewal agreement, which Printed captures for the checks below.
        Dim strText As String = Printed(Sub() frm.Save_Button.PerformClick())

        Assert.Equal(1250.0, Scalar(strFile, "SELECT Rent FROM Units WHERE UnitId = 1"))
        Assert.Equal(#12/31/2027#, Scalar(strFile, "SELECT LeaseExpiration FROM Units_Account WHERE UnitId = 1"))
        Assert.Contains("Resident(s): Ann Lee", strText)
        Assert.Contains("$1,250.00", strText)
    End Sub

    <Fact>
    Public Sub RentChangeWritesTheUnitsNewRent()
        PropertyWithTenant()
        ClickItem("mnuRentTenant")
        Dim frm As RentChange = RentChange.DefInstance
        ' Index 1 is unit 2, whose current rent of 900 fills oldRent.
        frm.UnitNumber.SelectedIndex = 1
        Assert.Equal("900.00", frm.oldRent.Text)
        ' An emptied box shows 0.00 once left: it is refused.
        frm.newRent.Text = ""
        Raise(frm.newRent, "Leave", EventArgs.Empty)
        Assert.Equal({"Please select a unit and enter in its new rent."}, Answering(DialogResult.OK, Sub() frm.Save_Button.PerformClick()))
        ' After the refused save, the unit's rent is still 900.
        Assert.Equal(900.0, Scalar(strFile, "SELECT Rent FROM Units WHERE UnitId = 2"))
        frm.newRent.Text = "950.00"
        ' Answering absorbs any message the save shows, so the test does not wait on it.
        Answering(DialogResult.OK, Sub() frm.Save_Button.PerformClick())
        Assert.Equal(950.0, Scalar(strFile, "SELECT Rent FROM Units WHERE UnitId = 2"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ACommentCardIsSavedAsAProspectsDemographics()
        PropertyWithTenant()
        ClickItem("mnuCommTenant")
        Dim frm As CommentCard = CommentCard.DefInstance
        frm.firstname.Text = "Cy"
        frm.lastname.Text = "Moss"
        frm.MediaSource.SelectedIndex = 0
        frm.dateneeded.Value = #2/1/2027#
        frm.Save_Button.PerformClick()
        Assert.Equal(#2/1/2027#, Scalar(strFile, "SELECT Needed FROM Tenant_Demo WHERE Lastname = 'Moss'"))
        ' Saving the card closes and disposes the form, and dateneeded is stored in the prospect's
        ' Needed column.
        Assert.True(frm.IsDisposed)
    End Sub

End Class
