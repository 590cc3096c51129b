''' <summary>The unit and payment screens opened from the menu.</summary>
<Collection("Program")>
Public Class UnitPaymentTests

    ''' <summary>
    ''' Path of the property file the test made. Scalar reads it back through its own SQLite
    ''' connection, so each assertion checks what was saved rather than what a screen shows.
    ''' </summary>
    Private strFile As String

    ''' <summary>Unit 1 (rent 1200 owed) let to Ann Lee; the main window open.</summary>
    Private Sub PropertyWithTenant()
        strFile = NewProperty()
        ' The ampersand in the address is kept as typed; the receipt assertion in the payment test
        ' expects it printed unchanged.
        Exec("INSERT INTO Units (Address, Unit, Rent, Occupied) VALUES ('10 Elm & Oak', '1', 1200, 1)")
        ' Units_Account.Rent is the balance owed. The payment and adjustment tests read it back
        ' after posting: 1200 − 1000 = 200, and 1200 − 100 = 1100.
        Exec("INSERT INTO Units_Account (UnitId, Rent) VALUES (1, 1200)")
        ' The payment, credit and view screens offer this resident by name, and Post_Account rows
        ' are later looked up by FirstName 'Ann'.
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (1, 'Ann', 'Lee', 1)")
        ' Opened after the rows are inserted, so the main window's start runs against a property
        ' that already holds the unit and resident.
        OpenMainWindow()
    End Sub

    ''' <summary>
    ''' Clears the selection first so that only intRow is selected. It then raises the mouse event
    ''' itself, because setting Selected raises no MouseUp or DoubleClick for the screen's handler.
    ''' </summary>
    Private Sub SelectRow(ByVal objList As ListView, ByVal intRow As Integer, ByVal strEvent As String)
        objList.SelectedItems.Clear()
        objList.Items(intRow).Selected = True
        Raise(objList, strEvent)
    End Sub

    <Fact>
    Public Sub FloorplansAreAddedEditedAndDeleted()
        strFile = NewProperty()
        OpenMainWindow()
        ClickItem("mnuFloorplan")
        Dim frm As Floorplan = Floorplan.DefInstance
        ' Two adds give two rows. Row 0 is renamed below, and the other keeps the name "New Plan",
        ' which is how it is found for deletion.
        ClickPopup("floorplanPopup", "popAddFloorplan")
        ClickPopup("floorplanPopup", "popAddFloorplan")
        Assert.Equal(2, frm.ListView1.Items.Count)

        SelectRow(frm.ListView1, 0, "MouseUp")
        ClickPopup("floorplanPopup", "popEditFloorplan")
        frm.FloorplanName.Text = "Plan A"
        ' Typed as the user does: cents kept, and an emptied deposit is no deposit.
        frm.Rent.Text = "795.50"
        ' Leave is raised by hand because no focus change happens in the test. Without it, the
        ' text would be saved as it was set rather than as the field takes it on leaving.
        Raise(frm.Rent, "Leave", EventArgs.Empty)
        frm.Deposit.Text = ""
        Raise(frm.Deposit, "Leave", EventArgs.Empty)
        frm.Save_Button.PerformClick()
        SelectRow(frm.ListView1, frm.ListView1.FindItemWithText("New Plan").Index, "MouseUp")
        ' The delete asks for confirmation; Answering clicks Yes on that message box.
        Answering(DialogResult.Yes, Sub() ClickPopup("floorplanPopup", "popDelFloorplan"))

        ' SQLite returns Count(*) as a Long, hence 1L rather than 1.
        Assert.Equal(1L, Scalar(strFile, "SELECT Count(*) FROM Floorplan"))
        Assert.Equal(795.5, Scalar(strFile, "SELECT Rent FROM Floorplan WHERE Floorplan = 'Plan A'"))
        Assert.Equal(0.0, Scalar(strFile, "SELECT Deposit FROM Floorplan WHERE Floorplan = 'Plan A'"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub UnitsAreAddedFromAFloorplanGivenIncludedItemsAndDeleted()
        strFile = NewProperty()
        ' The floorplan's rent of 1200 is what the unit's Rent field must show once this plan is
        ' chosen for the unit.
        Exec("INSERT INTO Floorplan (Floorplan, Bedrooms, Bathrooms, SquareFoot, Rent, Deposit) VALUES ('Two Bed', 2, 1, 800, 1200, 500)")
        OpenMainWindow()
        ClickItem("mnuAddUnit")
        Dim frm As Unit = Unit.DefInstance
        ' A click in the empty list opens the popup that adds the first unit.
        Raise(frm.ListView1, "MouseUp")
        Assert.True(Startup.DefInst.DotNetBarManager1.ContextMenus("unitPopup").Menu.Visible)
        ClickPopup("unitPopup", "popAddUnit")
        ClickPopup("unitPopup", "popAddUnit")

        SelectRow(frm.ListView1, 0, "MouseUp")
        ClickPopup("unitPopup", "popEditUnit")
        frm.Address.Text = "10 Elm St"
        frm.Floorplan.SelectedIndex = 0
        Assert.Equal("1,200.00", frm.Rent.Text)
        ' Two included items edited one after the other: each dialog shows its own row.
        frm.TabControl1.SelectedIndex = 1
        Dim strShown As String = Nothing
        For Each strSerial As String In {"SN-1", "SN-2"}
            Dim intRow As Integer = If(strSerial = "SN-1", 0, 1)
            frm.ListView2.Items(intRow).Checked = True
            frm.ListView2.SelectedItems.Clear()
            frm.ListView2.Items(intRow).Selected = True
            ' popEditInclude opens an IncludeInfo dialog modally. Answering hands that dialog to
            ' the handler below through its own short timer.
            Answering(DialogResult.OK, Sub() ClickPopup("unitPopup", "popEditInclude"), Nothing,
                      Sub(f)
                          ' Records what the dialog showed before overwriting it. After the loop
                          ' this holds the second dialog's text, so "" shows that SN-1 did not
                          ' carry over into row 1.
                          strShown = CType(f, IncludeInfo).SerialNumber.Text
                          CType(f, IncludeInfo).SerialNumber.Text = strSerial
                          CType(f, IncludeInfo).Save_Button.PerformClick()
                      End Sub)
        Next
        Assert.Equal("", strShown)
        frm.Save_Button.PerformClick()
        ' Row 1 is the second unit added, so deleting it leaves only the edited unit.
        SelectRow(frm.ListView1, 1, "MouseUp")
        Answering(DialogResult.Yes, Sub() ClickPopup("unitPopup", "popDelUnit"))

        Assert.Equal(1L, Scalar(strFile, "SELECT Count(*) FROM Units"))
        Assert.Equal(1200.0, Scalar(strFile, "SELECT Rent FROM Units WHERE Address = '10 Elm St'"))
        ' The Include names are read from the list rows, so the query matches whatever items the
        ' blank property lists.
        Assert.Equal("SN-1", Scalar(strFile, "SELECT SerialNumber FROM Units_IncludedItems WHERE UnitId = 1 AND Include = '" & frm.ListView2.Items(0).Text & "'"))
        Assert.Equal("SN-2", Scalar(strFile, "SELECT SerialNumber FROM Units_IncludedItems WHERE UnitId = 1 AND Include = '" & frm.ListView2.Items(1).Text & "'"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub AUnitWithABoldedFieldEmptyIsRefused()
        PropertyWithTenant()
        ClickItem("mnuAddUnit")
        Dim frm As Unit = Unit.DefInstance
        SelectRow(frm.ListView1, 0, "MouseUp")
        ClickPopup("unitPopup", "popEditUnit")
        ' Address is emptied while Rent is changed to 5.00. The refusal must keep the stored rent
        ' of 1200.
        frm.Address.Text = ""
        frm.Rent.Text = "5.00"
        ' The single message box is answered OK, and its text comes back to be compared.
        Dim colMessages As List(Of String) = Answering(DialogResult.OK, Sub() frm.Save_Button.PerformClick())
        Assert.Equal("Please ensure that all bolded items have been entered in before continuing.", colMessages.Single())
        Assert.Equal(1200.0, Scalar(strFile, "SELECT Rent FROM Units"))
        frm.Close()
    End Sub

    ''' <summary>
    ''' Sets up a payment for the first unit and its first resident, a rent of 1,000.00 and a check
    ''' number. Amount is left to each caller, so a test can match the total or miss it.
    ''' </summary>
    Private Function PaymentScreen() As EnterPayment
        ClickItem("mnuEnterPayment")
        Dim frm As EnterPayment = EnterPayment.DefInstance
        frm.UnitNumber.SelectedIndex = 0
        frm.AddList.SelectedIndex = 0
        frm.RentPaid.Text = "1,000.00"
        ' LostFocus is raised by hand so the screen takes up the typed rent as the user's tab-away
        ' would.
        Raise(frm.RentPaid, "LostFocus", EventArgs.Empty)
        frm.CheckNo.Text = "101"
        Return frm
    End Function

    <Fact>
    Public Sub APaymentLowersTheBalancePostsOnItsDateAndPrintsItsReceipt()
        PropertyWithTenant()
        Dim frm As EnterPayment = PaymentScreen()
        Assert.Equal(Today, frm.DatePayment.Value.Date)
        ' Backdated by 14 days, so the assertion on Post_Account.[Date] proves the post uses the
        ' picker's date and not today.
        frm.DatePayment.Value = Today.AddDays(-14)
        frm.Amount.Text = "1,000.00"

        ' Printed answers Yes to the save's questions and returns the text of the receipt preview.
        Dim strReceipt As String = Printed(Sub() frm.Command0.PerformClick())

        Assert.Equal(200.0, Scalar(strFile, "SELECT Rent FROM Units_Account WHERE UnitId = 1"))
        Assert.Equal(1000.0, Scalar(strFile, "SELECT Currency FROM Post_Account WHERE FirstName = 'Ann'"))
        Assert.Equal(Today.AddDays(-14), Scalar(strFile, "SELECT [Date] FROM Post_Account"))
        ' The spacing between address, name and amount is part of the receipt's layout and is
        ' compared exactly.
        Assert.Contains("10 Elm & Oak, 1          Ann Lee [Current]          $1,000.00", strReceipt)
        Assert.Contains("Check No:   101", strReceipt)
        frm.Close()
    End Sub

    <Fact>
    Public Sub APaymentWhoseAmountDiffersFromItsTotalIsRefused()
        PropertyWithTenant()
        ' A second unit with no resident and no Units_Account row; it only gives UnitNumber a
        ' second entry.
        Exec("INSERT INTO Units (Address, Unit, Rent) VALUES ('10 Elm St', '2', 900)")
        Dim frm As EnterPayment = PaymentScreen()
        ' 900 against a total paid of 1,000 must be refused, with no post made and the balance
        ' left unchanged.
        frm.Amount.Text = "900.00"
        Dim colMessages As List(Of String) = Answering(DialogResult.OK, Sub() frm.Command0.PerformClick())
        Assert.Equal("Please ensure that the amount received and total paid equal.", colMessages.Single())
        Assert.Equal(1200.0, Scalar(strFile, "SELECT Rent FROM Units_Account"))
        Assert.Equal(0L, Scalar(strFile, "SELECT Count(*) FROM Post_Account"))
        ' Another unit chosen: no resident is selected, so there is nothing to save under Ann's name.
        Assert.True(frm.Command0.Visible)
        ' Choosing the unit with no resident hides the save button.
        frm.UnitNumber.SelectedIndex = 1
        Assert.False(frm.Command0.Visible)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ChargesAppliedInTheDialogAreAddedToTheAccount()
        PropertyWithTenant()
        ClickItem("mnuApplyPayment")
        Dim frm As ApplyCharges = ApplyCharges.DefInstance
        frm.ListView1.Items(0).Selected = True
        ' Double-clicking the selected row opens a dlgCharge dialog, which the handler fills with
        ' a 35.00 charge and accepts.
        Answering(DialogResult.OK, Sub() Raise(frm.ListView1, "DoubleClick"), Nothing,
                  Sub(f)
                      CType(f, dlgCharge).MiscCharge.Text = "35.00"
                      CType(f, dlgCharge).OKButton.PerformClick()
                  End Sub)
        frm.MyXPButton2.PerformClick()
        frm.SaveChanges.PerformClick()

        Assert.Equal(35.0, Scalar(strFile, "SELECT Other FROM Units_Account"))
        ' 25 is the LateCharge that NewProperty writes to Company_Info.
        Assert.Equal(25.0, Scalar(strFile, "SELECT LateFees FROM Units_Account"))
        ' SaveChanges closes the form, so it is checked as disposed rather than closed again.
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub MonthlyCreditsAreAddedEditedAndDeleted()
        PropertyWithTenant()
        ClickItem("mnuCredits")
        Dim frm As MonthlyCredit = MonthlyCredit.DefInstance
        frm.UnitNumber.SelectedIndex = 0
        ClickPopup("creditPopup", "popAddCredit")
        ClickPopup("creditPopup", "popAddCredit")
        SelectRow(frm.ListView1, 0, "MouseUp")
        ' The Tag of the row whose edit begins is kept. The CreditId assertion below proves the
        ' save wrote that credit, not the one clicked on in between.
        Dim objEdited As Object = frm.ListView1.Items(0).Tag
        ClickPopup("creditPopup", "popEditCredit")
        ' A click on the other credit while editing does not make the save overwrite it.
        SelectRow(frm.ListView1, 1, "MouseUp")
        frm.CreditName.Text = "Employee"
        frm.CreditAmt.Text = "50.00"
        frm.StartDate.Value = #1/1/2026#
        frm.EndDate.Value = #12/31/2099#
        frm.Save_Button.PerformClick()
        ' After the save, row 1 is the credit that was not edited, so deleting it leaves only
        ' "Employee".
        SelectRow(frm.ListView1, 1, "MouseUp")
        Answering(DialogResult.Yes, Sub() ClickPopup("creditPopup", "popDelCredit"))

        Assert.Equal(1L, Scalar(strFile, "SELECT Count(*) FROM Units_Credit"))
        Assert.Equal(50.0, Scalar(strFile, "SELECT Credit FROM Units_Credit WHERE CreditName = 'Employee'"))
        Assert.Equal(objEdited, Scalar(strFile, "SELECT CreditId FROM Units_Credit WHERE CreditName = 'Employee'"))
        Assert.Equal(#1/1/2026#, Scalar(strFile, "SELECT StartDate FROM Units_Credit"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub AnAdjustmentCreditLowersTheBalancePostsOnItsDateAndPrintsItsReceipt()
        PropertyWithTenant()
        ClickItem("mnuAdjustments")
        Dim frm As Adjustments = Adjustments.DefInstance
        Assert.Equal(Today, frm.DatePayment.Value.Date)
        frm.DatePayment.Value = Today.AddDays(-14)
        frm.UnitNumber.SelectedIndex = 0
        frm.AddList.SelectedIndex = 0
        ' Chosen by text, so the test does not depend on the order of the adjustment types.
        frm.AdjustmentType.SelectedIndex = frm.AdjustmentType.Items.IndexOf("Credit")
        frm.RentPaid.Text = "100.00"
        Raise(frm.RentPaid, "LostFocus", EventArgs.Empty)

        Dim strReceipt As String = Printed(Sub() frm.Command0.PerformClick())

        ' A credit of 100 lowers the balance: 1200 − 100 = 1100.
        Assert.Equal(1100.0, Scalar(strFile, "SELECT Rent FROM Units_Account"))
        Assert.Equal("Credit", Scalar(strFile, "SELECT PostType FROM Post_Account"))
        Assert.Equal(Today.AddDays(-14), Scalar(strFile, "SELECT [Date] FROM Post_Account"))
        Assert.Contains("Adjustment Receipt", strReceipt)
        Assert.Contains("$100.00", strReceipt)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ViewPaymentsListsTheResidentsPaymentsAndPrintsThem()
        PropertyWithTenant()
        Exec("INSERT INTO Post_Account (UnitId, FirstName, LastName, [Date], [Desc], PostType, Currency) VALUES (1, 'Ann', 'Lee', #11/01/2026#, 'Received a payment', 'Debit', 1200)")
        ClickItem("mnuViewPayment")
        Dim frm As ViewPayment = ViewPayment.DefInstance
        frm.UnitNumber.SelectedIndex = 0
        frm.AddList.SelectedIndex = 0
        ' Exactly one payment is listed for the resident, shown by its date.
        Assert.Equal("11/01/2026", frm.ListView1.Items.Cast(Of ListViewItem)().Single().Text)

        Dim strText As String = Printed(Sub() frm.MyXPButton1.PerformClick())

        Assert.Contains("11/01/2026  Received a payment", strText)
        Assert.Contains("$1,200.00", strText)
        Assert.Contains("Ann Lee", strText)
        frm.Close()
    End Sub

End Class
