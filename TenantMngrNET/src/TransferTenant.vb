''' <summary>
''' Windows form that moves a chosen tenant into a unit, from one unit into another, or out of a
''' unit, and writes the result to the Tenant_Info, Tenant_UnitInfo, Units, Units_Account and
''' Units_OldTenants tables. Loading fills parallel list boxes: ListBox1 shows the tenants, while
''' ListBox2, ListBox3 and ListBox4 hold each tenant's TenantId, UnitId and OccType at the same
''' index, and ListBox5 and ListBox6 pair unit text with its UnitId in the same way. Picking a
''' tenant offers the moves allowed by its OccType, picking a move adds the matching tab pages, and
''' picking a unit fills rent and dates and recomputes the prorated amount. Save dispatches on the
''' move type to saveMoveTenantIn, moveOutTenant and moveOutUnit. retrieveDataSet leaves its rows in
''' the shared objRows, which each method reads and closes itself.
''' </summary>
Public Class TransferTenant
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the controls, then makes the form a child of Startup.DefInst and shows that parent so
    ''' the child has a visible container.
    ''' </summary>
    Sub New()
        InitializeComponent()
        MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Shared instance behind DefInstance, so there is one form until it is disposed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As TransferTenant
    Private Shared m_InitializingDefInstance As Boolean

    ''' <summary>
    ''' Returns the shared form, creating a new one on first use or after the previous one was
    ''' disposed, so callers can always show DefInstance. The setter stores any given instance;
    ''' storing Nothing makes the next Get build a fresh form.
    ''' </summary>
    Public Shared Property DefInstance() As TransferTenant
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag is raised only while the constructor runs, before the new form is
                ' stored in m_vb6FormDefInstance.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New TransferTenant()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As TransferTenant)
            m_vb6FormDefInstance = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' OccType of the tenant picked in ListBox1, where 0 is potential, 1 current and 2 past, as
    ''' retrieveSettings maps them.
    ''' </summary>
    Dim intOccupStatus As Integer = 0
    ''' <summary>
    ''' Choice returned by the TenantFound dialog. It is Friend so code outside this class in the
    ''' assembly can set it. saveMoveTenantIn resets it to 0 before the dialog and branches on it
    ''' afterwards.
    ''' </summary>
    Friend intStep As Integer = 0

    Private Sub TransferTenant_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Places the form at the top-left corner of its MDI parent's client area.
            Left = 0
            Top = 0

            ' Index 1 is removed twice because the third page shifts into index 1 after the first
            ' removal, so only the first page remains. TransferType_SelectedIndexChanged adds back
            ' the pages a move needs.
            TransferTab.TabPages.RemoveAt(1)
            TransferTab.TabPages.RemoveAt(1)

            ' Fields are reset before the lists and combos are filled. attachFlatCombo adds items
            ' without clearing them, so it runs only here, once per form instance.
            Call clearSettings()
            Call retrieveSettings()
            Call attachFlatCombo()
        Catch ex As Exception
            Call handleError(ex, True)
        End Try
    End Sub
    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try
            Me.Close()
        Catch ex As Exception
            Call handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to a blank state: it drops up to two extra tab pages, sets the date boxes
    ''' to today, deselects the combos and empties the amount, occupancy, agent and forwarding
    ''' fields. It runs at load and on every change of tenant or move type, so values from an
    ''' earlier choice do not reach Save.
    ''' </summary>
    Private Sub clearSettings()
        Try
            ' Each removal is guarded by Count, so a call made when only the first page remains
            ' does nothing instead of throwing.
            If TransferTab.TabPages.Count > 1 Then
                TransferTab.TabPages.RemoveAt(1)
            End If
            If TransferTab.TabPages.Count > 1 Then
                TransferTab.TabPages.RemoveAt(1)
            End If

            ' Move-in defaults to immediate, which makes saveMoveTenantIn mark the unit occupied
            ' and the tenant current.
            MoveInImmed.Checked = True

            ' ListBox5 and ListBox6 are emptied together so their indexes stay paired;
            ' retrieveUnits refills them and shows ListBox5 again.
            ListBox5.Items.Clear()
            ListBox6.Items.Clear()
            ListBox5.Visible = False
            noticegiven.SelectedIndex = -1
            noticecancelled.SelectedIndex = -1
            forwardstate.SelectedIndex = -1
            leaseterm.SelectedIndex = -1

            ' Dates are held as MM/dd/yyyy text, and later code turns them back into dates with
            ' CDate.
            movein.Text = Format(Now, "MM/dd/yyyy")
            moveoutdate.Text = Format(Now, "MM/dd/yyyy")
            leasebegins.Text = Format(Now, "MM/dd/yyyy")
            movein.Text = Format(Now, "MM/dd/yyyy")
            signedlease.Text = Format(Now, "MM/dd/yyyy")
            ' Lease expiry starts blank and is filled only when a term is chosen in leaseterm.
            leaseexpires.Text = ""
            noticedate.Text = Format(Now, "MM/dd/yyyy")

            rent.Text = ""
            deposit.Text = ""
            petdeposit.Text = ""
            prorateddeposit.Text = ""

            adults.Text = ""
            children.Text = ""

            leaseagent.Text = ""
            securitycode.Text = ""

            forwardaddr1.Text = ""
            forwardaddr2.Text = ""
            forwardcity.Text = ""
            forwardzip.Text = ""

        Catch ex As Exception
            Call handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Loads every tenant, sorted by last name and then first name, into four parallel list boxes.
    ''' A selection index in ListBox1 then finds the same tenant's TenantId, UnitId and OccType in
    ''' ListBox2, ListBox3 and ListBox4. Adding to all four in one pass keeps the indexes aligned.
    ''' </summary>
    Private Sub retrieveSettings()
        ' **************************************************************************************************************
        'This part of the retrieve service will retrieve the tenant person who will be transfers into or out of a unit.
        ' **************************************************************************************************************
        Dim tempString As String
        Try
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()
            ListBox3.Items.Clear()
            ListBox4.Items.Clear()

            retrieveDataSet("Select * From Tenant_Info order by [LastName], [FirstName]")
            ' A closed reader means there is nothing to read, and the method returns with the
            ' lists left empty.
            If Not objRows.IsClosed Then

                While objRows.Read()
                    ' OccType 0 shows as "Potential Tenant", 1 as "Current Tenant" and 2 as "Past
                    ' Tenant".
                    If objRows.Item("OccType") = 0 Then
                        tempString = "Potential Tenant"
                    ElseIf objRows.Item("OccType") = 1 Then
                        tempString = "Current Tenant"
                    ElseIf objRows.Item("OccType") = 2 Then
                        tempString = "Past Tenant"
                    End If

                    Dim tempvar1 As String
                    ' Display text looks like "Lastname, Firstname  [Current Tenant]", with two
                    ' spaces before the bracket.
                    tempvar1 = objRows.Item("Lastname") & ", " & objRows.Item("Firstname") & "  [" & tempString & "]"
                    Me.ListBox1.Items.Add(tempvar1)
                    Me.ListBox2.Items.Add(objRows.Item("TenantId"))
                    Me.ListBox3.Items.Add(objRows.Item("UnitId"))
                    Me.ListBox4.Items.Add(objRows.Item("OccType"))
                End While

            Else

                Exit Sub

            End If

            objRows.Close()

        Catch ex As Exception
            Call handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Handles picking a tenant. The form is reset, TransferType is refilled with the moves allowed
    ''' for the tenant's OccType, and Label5 shows the tenant's current unit.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            Call clearSettings()

            ' ListBox4 holds the OccType at the same index as the display line, so no query is
            ' needed here.
            intOccupStatus = ListBox4.Items(ListBox1.SelectedIndex)

            TransferType.Items.Clear()

            ' Potential and past tenants can only move in, while a current tenant can move to
            ' another unit or move out. Any other OccType leaves TransferType empty.
            If intOccupStatus = 0 Then
                'potential tenant
                TransferType.Items.Add("Move into unit")
            ElseIf intOccupStatus = 1 Then
                'current tenant
                TransferType.Items.Add("Move into another unit")
                TransferType.Items.Add("Move out of unit")
            ElseIf intOccupStatus = 2 Then
                'past tenant
                TransferType.Items.Add("Move into unit")
            End If

            ' Set before retrieveCurrentUnit so that "None" remains when the tenant's UnitId
            ' matches no unit row.
            Label5.Text = "None"

            Call retrieveCurrentUnit()

        Catch ex As Exception
            Call handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the tabs for the chosen move. clearSettings first removes both extra pages, so
    ''' changing the type never stacks duplicates. Then TabPage2, TabPage4 or both are added, and
    ''' Save is shown only for the three known move types.
    ''' </summary>
    Private Sub TransferType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransferType.SelectedIndexChanged
        Try
            Call clearSettings()

            ListBox5.Visible = False
            Label5.Text = "None"

            Dim TransType As String
            TransType = TransferType.SelectedItem.Text
            Save_Button.Visible = True

            Select Case TransType
                Case "Move into unit"

                    TransferTab.TabPages.Add(TabPage2)

                    ' Lists every unit, occupied or not, in ListBox5 so the destination can be
                    ' chosen.
                    Call retrieveUnits()
                Case "Move into another unit"
                    'Give option to move out individual as well as move him in.
                    TransferTab.TabPages.Add(TabPage2)
                    TransferTab.TabPages.Add(TabPage4)

                    Call retrieveUnits()
                    ' Refills Label5, which was reset to "None" above, with the unit the tenant is
                    ' leaving.
                    Call retrieveCurrentUnit()

                Case "Move out of unit"
                    TransferTab.TabPages.Add(TabPage4)
                    Call retrieveCurrentUnit()

                Case Else
                    Save_Button.Visible = False

            End Select


        Catch ex As Exception
            Call handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the selected tenant's unit as "Address, Unit" in Label5, looking it up by the UnitId
    ''' stored in ListBox3 at the tenant's index. If several rows come back, the last one read wins.
    ''' If none come back, Label5 keeps what the caller set.
    ''' </summary>
    Private Sub retrieveCurrentUnit()

        Try
            retrieveDataSet("Select * From Units Where UnitId = " & ListBox3.Items(ListBox1.SelectedIndex))
            If Not objRows.IsClosed Then

                While objRows.Read()
                    Label5.Text = objRows.Item("Address") & ", " & objRows.Item("Unit")

                End While

            Else

                Exit Sub

            End If

            objRows.Close()

        Catch ex As Exception
            Call handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Lists every unit sorted by address and unit, pairing the text in ListBox5 with the UnitId at
    ''' the same index in ListBox6. Text reads like "Address, Unit  [Occupied]", and any Occupied
    ''' value other than 1 shows as "Not-occupied".
    ''' </summary>
    Private Sub retrieveUnits()

        Try

            ListBox5.Visible = True
            ListBox5.Items.Clear()
            ListBox6.Items.Clear()
            retrieveDataSet("Select * From Units order by [Address], [Unit]")

            If Not objRows.IsClosed Then

                While objRows.Read()
                    Dim tempString As String
                    If objRows.Item("Occupied") = 1 Then
                        tempString = "Occupied"
                    Else
                        tempString = "Not-occupied"
                    End If

                    Dim tempvar1 As String
                    tempvar1 = objRows.Item("Address") & ", " & objRows.Item("Unit") & "  [" & tempString & "]"
                    Me.ListBox5.Items.Add(tempvar1)
                    Me.ListBox6.Items.Add(objRows.Item("UnitId"))
                End While

            Else

                Exit Sub

            End If

            objRows.Close()

        Catch ex As Exception
            Call handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Fills the fixed choices once. The lease terms are numbers of months that
    ''' leaseterm_SelectedIndexChanged adds to the lease start. The notice combos get No and Yes,
    ''' and forwardstate gets the state abbreviations from the States table in alphabetical order.
    ''' </summary>
    Private Sub attachFlatCombo()

        Try
            ' The order matters: index 3 is "12", which ListBox5_Click selects to default to a
            ' twelve-month lease.
            leaseterm.Items.Add("1")
            leaseterm.Items.Add("3")
            leaseterm.Items.Add("7")
            leaseterm.Items.Add("12")
            leaseterm.Items.Add("24")

            noticegiven.Items.Add("No")
            noticegiven.Items.Add("Yes")

            noticecancelled.Items.Add("No")
            noticecancelled.Items.Add("Yes")

            retrieveDataSet("Select * From States order by [StateAbbrev]")
            If Not objRows.IsClosed Then

                While objRows.Read()
                    forwardstate.Items.Add(objRows.Item("StateAbbrev"))
                End While

            Else

                Exit Sub

            End If

            objRows.Close()
        Catch ex As Exception
            Call handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the save for the chosen move type. Other types are not handled here, since Save is
    ''' hidden for them.
    ''' </summary>
    Private Sub Save_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Save_Button.Click

        Try

            Select Case TransferType.SelectedItem.Text
                Case "Move into unit"
                    Call saveMoveTenantIn()
                Case "Move into another unit"
                    ' Nothing changes until the unit to move into is chosen.
                    If ListBox5.SelectedIndex = -1 Then
                        MsgBox("Please select the unit to move into.")
                        Exit Sub
                    End If
                    ' The order matters. moveOutTenant uses the old UnitId from ListBox3 and sets
                    ' the tenant to past. saveMoveTenantIn then assigns the new unit and, for an
                    ' immediate move-in, sets the tenant back to current.
                    Call moveOutTenant()
                    Call saveMoveTenantIn()
                Case "Move out of unit"
                    ' Moves out every current tenant of this unit, not only the selected one, and
                    ' archives and resets the unit's account.
                    Call moveOutUnit(ListBox3.Items(ListBox1.SelectedIndex))
                    ' The Move-out tab's notice and move-out date go to the tenant's Tenant_UnitInfo row.
                    updateDataSet("Update Tenant_UnitInfo Set NoticeGiven = ?, NoticeDate = ?, MoveOut = ? Where TenantId = ?", noticegiven.Text, CDate(noticedate.Text), CDate(moveoutdate.Text), ListBox2.Items(ListBox1.SelectedIndex))
            End Select

        Catch ex As Exception
            Call handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Moves the selected tenant into the unit chosen in ListBox5. It checks whether that unit is
    ''' flagged occupied and lets the TenantFound dialog decide how an existing occupancy is
    ''' handled. It then updates Units_Account as that choice requires and records the unit, dates
    ''' and amounts against the tenant in Tenant_UnitInfo and Tenant_Info. Any update that returns
    ''' -1 ends the method and skips the later steps.
    ''' </summary>
    Private Sub saveMoveTenantIn()
        Try
            Dim mySQL, unitString As String
            Dim foundTenant As Boolean
            mySQL = ""
            foundTenant = False
            unitString = ""

            'STEP 0 - RESET FEEDBACK VARIABLE
            intStep = 0

            'STEP 1 - CHECK TO SEE IF UNIT IS OCCUPIED
            retrieveDataSet("Select * From Units WHERE Occupied = 1 AND UnitId = " & ListBox6.Items(ListBox5.SelectedIndex))

            ' Any returned row means the unit is flagged occupied; the row values themselves are
            ' not used.
            If Not objRows.IsClosed Then

                While objRows.Read()
                    foundTenant = True
                End While

                objRows.Close()
            End If

            'Variable to handle feedback from FoundTenant Form...
            'INTSTEP - 0 = User wants to move out current tenant

            If foundTenant Then
                ' intStep is reset to 0 above and read after the dialog closes. 0 moves everyone
                ' out of the unit and rewrites its account with the new lease, 1 only updates the
                ' lease and amounts on the existing account, and 2 leaves the account as is. If
                ' the dialog leaves it untouched, 0 applies. Every case, including 2, goes on to
                ' the unit and tenant updates below. A vacant unit's account gets the new lease
                ' as in 0, with no one to move out.
                Call TenantFound.DefInstance.ShowDialog()
            End If
                Select Case intStep
                    Case 2

                    Case 0
                        'If the feedback variable is 0, then...
                        'The user wants to move out the current tenant.
                        If foundTenant Then Call moveOutUnit(ListBox6.Items(ListBox5.SelectedIndex))

                        'Collect info about the new tenant that is being moved in.
                        mySQL = "Update Units_Account Set "

                        'LEASE INFO
                        mySQL = mySQL & "LeaseBegins = #" & toSqlDate(leasebegins.Text) & "#"
                        ' toSqlDate puts each date between # marks as MM/dd/yyyy. Date text that
                        ' CDate cannot read throws, and the Catch stops the save.
                        mySQL = mySQL & ", LeaseExpiration = #" & toSqlDate(leaseexpires.Text) & "#"
                        ' Single quotes are doubled so the term stays inside the quoted SQL
                        ' string.
                        mySQL = mySQL & ", LeaseTerm = '" & leaseterm.Text.Replace("'", "''") & "' "

                        'ACCOUNTING INFO
                        If deposit.Text <> "" Then
                            ' A blank amount box leaves that column's existing value. toSqlNumber
                            ' writes "1,250.00" as 1250.00, so the group separators used on screen
                            ' do not enter the SQL.
                            mySQL = mySQL & ", deposit =  " & toSqlNumber(deposit.Text)
                        End If

                        If rent.Text <> "" Then
                            mySQL = mySQL & ", rent =  " & toSqlNumber(rent.Text)
                        End If

                        If petdeposit.Text <> "" Then
                            mySQL = mySQL & ", petdeposit =  " & toSqlNumber(petdeposit.Text)
                        End If
                        ' Late fees and other charges start again at zero for the new lease.
                        mySQL = mySQL & ", latefees =  0.00"
                        mySQL = mySQL & ", other =  0.00"

                        'OTHER INFO
                        mySQL = mySQL & ", RentApplied =  #" & Format(Now, "MM/dd/yyyy") & "#"
                        ' The first rent month is the lease start, while the applied, deposit and
                        ' due dates are today.
                        mySQL = mySQL & ", RentForMonth =  #" & toSqlDate(leasebegins.Text) & "#"
                        mySQL = mySQL & ", CheckNumber =  '' "
                        mySQL = mySQL & ", DepositDate =  #" & Format(Now, "MM/dd/yyyy") & "#"
                        mySQL = mySQL & ", DateDue =  #" & Format(Now, "MM/dd/yyyy") & "#"
                        mySQL = mySQL & ", BeginLate =  0.00 "
                        mySQL = mySQL & ", BeginPrepaid =  0.00 "
                        mySQL = mySQL & ", Writeoff =  0.00 "
                        mySQL = mySQL & ", Forfeit =  0.00 "
                        mySQL = mySQL & ", Refund =  0.00 "

                        mySQL = mySQL & " Where UnitId = " & ListBox6.Items(ListBox5.SelectedIndex)

                        ' A result of -1 from updateDataSet is taken as failure, so the unit and
                        ' tenant updates below are skipped.
                        If updateDataSet(mySQL) = -1 Then
                            Exit Sub
                        End If

                    Case 1
                        'If the feedback variable is 1, then...
                        'The user wants to add the person to the current unit.
                        'Here, we just need to modify the Units_Account to have a new expiration...

                        'Collect info about the new tenant that is being moved in.
                        mySQL = "Update Units_Account Set "

                        'LEASE INFO
                        mySQL = mySQL & "LeaseBegins = #" & toSqlDate(leasebegins.Text) & "#"
                        ' Case 1 keeps the account's balances and other dates, changing only the
                        ' lease dates, the term and any amounts entered.
                        mySQL = mySQL & ", LeaseExpiration = #" & toSqlDate(leaseexpires.Text) & "#"
                        mySQL = mySQL & ", LeaseTerm = '" & leaseterm.Text.Replace("'", "''") & "' "

                        'ACCOUNTING INFO
                        If deposit.Text <> "" Then
                            mySQL = mySQL & ", deposit =  " & toSqlNumber(deposit.Text)
                        End If

                        If rent.Text <> "" Then
                            mySQL = mySQL & ", rent =  " & toSqlNumber(rent.Text)
                        End If

                        If petdeposit.Text <> "" Then
                            mySQL = mySQL & ", petdeposit =  " & toSqlNumber(petdeposit.Text)
                        End If

                        mySQL = mySQL & " Where UnitId = " & ListBox6.Items(ListBox5.SelectedIndex)

                        If updateDataSet(mySQL) = -1 Then
                            Exit Sub
                        End If

                End Select

            ' Only an immediate move-in marks the unit occupied. Otherwise Units is left as it is,
            ' even when case 0 has just set it to unoccupied.
            If MoveInImmed.Checked = True Then
                'STEP 2 - UPDATE UNITS TABLE AMOUNT OCCUPGING MEMBERS
                mySQL = "Update Units Set Occupied = 1"
                mySQL = mySQL & " Where UnitId = " & ListBox6.Items(ListBox5.SelectedIndex)

                If updateDataSet(mySQL) = -1 Then
                    Exit Sub
                End If

            End If

            'STEP 3 - ADD TENANT INFO TO TENANT_UNITINFO TABLE...
            mySQL = "Update Tenant_UnitInfo Set "

            ' The tenant's Tenant_UnitInfo row gets the new UnitId whether or not the move is
            ' immediate.
            mySQL = mySQL & "UnitId = " & ListBox6.Items(ListBox5.SelectedIndex)

            mySQL = mySQL & ", MoveIn = #" & toSqlDate(movein.Text) & "#"
            mySQL = mySQL & ", SignedLease = #" & toSqlDate(signedlease.Text) & "#"

            mySQL = mySQL & ", LeaseAgent = '" & leaseagent.Text.Replace("'", "''") & "' "

            mySQL = mySQL & ", SecurityCode = '" & securitycode.Text.Replace("'", "''") & "' "

            'OCCUPANCY INFO
            If adults.Text <> "" Then
                ' Adults, children and the prorated amount are written only when filled in;
                ' otherwise earlier values are kept.
                mySQL = mySQL & ", Adults =  " & toSqlNumber(adults.Text)
            End If

            If children.Text <> "" Then
                mySQL = mySQL & ", Children =  " & toSqlNumber(children.Text)
            End If

            If prorateddeposit.Text <> "" Then
                ' ProRate stores the amount recalcProRate computed for the month the lease starts.
                mySQL = mySQL & ", ProRate =  " & toSqlNumber(prorateddeposit.Text)
            End If

            'LEASE INFO
            mySQL = mySQL & ", LeaseBegins = #" & toSqlDate(leasebegins.Text) & "#"
            mySQL = mySQL & ", LeaseExpiration = #" & toSqlDate(leaseexpires.Text) & "#"
            mySQL = mySQL & ", LeaseTerm = '" & leaseterm.Text.Replace("'", "''") & "' "

            'ACCOUNTING INFO
            If deposit.Text <> "" Then
                mySQL = mySQL & ", deposit =  " & toSqlNumber(deposit.Text)
            End If

            If rent.Text <> "" Then
                mySQL = mySQL & ", rent =  " & toSqlNumber(rent.Text)
            End If

            If petdeposit.Text <> "" Then
                mySQL = mySQL & ", petdeposit =  " & toSqlNumber(petdeposit.Text)
            End If

            ' The Update changes nothing when no Tenant_UnitInfo row has this TenantId, because no
            ' row is inserted here.
            mySQL = mySQL & " Where TenantId = " & ListBox2.Items(ListBox1.SelectedIndex)

            If updateDataSet(mySQL) = -1 Then
                Exit Sub
            End If
            ' Parameterised: the new UnitId and the TenantId fill the two ? marks in that order.
            If updateDataSet("Update Tenant_Info Set UnitId = ? Where TenantId = ?", ListBox6.Items(ListBox5.SelectedIndex), ListBox2.Items(ListBox1.SelectedIndex)) = -1 Then
                Exit Sub
            End If

            ' Without an immediate move-in the tenant's OccType is left unchanged. In a transfer
            ' it therefore stays at 2, as moveOutTenant set it.
            If MoveInImmed.Checked = True Then
                'STEP 3 - UPDATE TENANT STATUS
                mySQL = "Update Tenant_Info Set "
                mySQL = mySQL & "OccType = 1"
                mySQL = mySQL & " Where TenantId = " & ListBox2.Items(ListBox1.SelectedIndex)

                If updateDataSet(mySQL) = -1 Then
                    Exit Sub
                End If

            End If

        Catch ex As Exception
            Call handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Moves only the selected tenant out of their current unit, taken from ListBox3, by setting
    ''' OccType to 2. If no other current tenant remains there, the unit's account is copied to
    ''' Units_OldTenants, the unit is marked unoccupied and the account is reset to defaults.
    ''' Otherwise the unit and its account are left for the remaining tenants.
    ''' </summary>
    Private Sub moveOutTenant()

        Try
            Dim mySQL, unitString As String
            Dim foundTenant As Boolean
            mySQL = ""
            unitString = ""
            foundTenant = False

            ' This runs before the occupancy check so that the query below no longer counts this
            ' tenant.
            mySQL = "Update Tenant_Info Set OccType = 2"
            mySQL = mySQL & " Where TenantId = " & ListBox2.Items(ListBox1.SelectedIndex)

            If updateDataSet(mySQL) = -1 Then
                Exit Sub
            End If

            ' Through the inner join, only current tenants that also have a Tenant_UnitInfo row
            ' are counted.
            retrieveDataSet("SELECT Tenant_Info.OccType, Tenant_Info.UnitId, Tenant_Info.TenantId FROM Tenant_UnitInfo " & _
                        "INNER JOIN Tenant_Info ON Tenant_UnitInfo.TenantId = Tenant_Info.TenantId " & _
                        "WHERE(Tenant_Info.OccType = 1 And Tenant_Info.UnitId = " & ListBox3.Items(ListBox1.SelectedIndex) & ")")

            If Not objRows.IsClosed Then

                While objRows.Read()
                    foundTenant = True
                End While

                objRows.Close()

            End If

            If foundTenant = False Then
                'All tenants that were previously found have moved out, update Units table

                unitString = ListBox2.Items(ListBox1.SelectedIndex) & "|"

                'Retrieve all info from units_account
                retrieveDataSet("SELECT * FROM Units_Account Where UnitId = " & ListBox3.Items(ListBox1.SelectedIndex))
                If Not objRows.IsClosed Then

                    While objRows.Read()
                        'Save all data into Units_OldTenants
                        mySQL = "INSERT INTO Units_OldTenants " & _
                "(UnitId, deposit, petdeposit, rent, LateFees, Other, leasebegins, leaseterm, LeaseExpiration, DepositDate, WriteOff, Forfiet, Refund, TenantIds)"
                        ' Each Units_Account row read produces one archive row in
                        ' Units_OldTenants.
                        mySQL = mySQL & "VALUES " & _
                "(" & ListBox3.Items(ListBox1.SelectedIndex) & _
                ", " & objRows.Item("Deposit") & _
                ", " & objRows.Item("PetDeposit") & _
                ", " & objRows.Item("Rent") & _
                ", " & objRows.Item("LateFees") & _
                ", " & objRows.Item("Other") & _
                ", #" & objRows.Item("LeaseBegins") & "#" & _
                ", " & objRows.Item("LeaseTerm") & _
                ", #" & objRows.Item("LeaseExpiration") & "#" & _
                ", #" & objRows.Item("DepositDate") & "#" & _
                ", " & objRows.Item("WriteOff") & _
                ", " & objRows.Item("Forfeit") & _
                ", " & objRows.Item("Refund") & _
                ", '" & unitString & "' " & ")"
                        If updateDataSet(mySQL) = -1 Then
                            Exit Sub
                        End If

                    End While

                    objRows.Close()
                End If

                'If a unit is deemed unoccupied, no other current tenants, then wipe out Units_Account table...
                mySQL = "Update Units Set Occupied = 0"
                mySQL = mySQL & " Where UnitId = " & ListBox3.Items(ListBox1.SelectedIndex)

                If updateDataSet(mySQL) = -1 Then
                    Exit Sub
                End If

                mySQL = "Update Units_Account Set "

                'LEASE INFO
                mySQL = mySQL & "LeaseBegins = #" & Format(Now, "MM/dd/yyyy") & "#"
                mySQL = mySQL & ", LeaseExpiration = #" & Format(Now, "MM/dd/yyyy") & "#"
                ' The reset defaults are lease dates of today, a '12' term and zero amounts, the
                ' same values moveOutUnit writes.
                mySQL = mySQL & ", LeaseTerm = '12' "

                'ACCOUNTING INFO
                mySQL = mySQL & ", deposit = 0.00"
                mySQL = mySQL & ", rent = 0.00"
                mySQL = mySQL & ", petdeposit =  0.00"

                mySQL = mySQL & ", latefees =  0.00"
                mySQL = mySQL & ", other =  0.00"

                'OTHER INFO
                mySQL = mySQL & ", RentApplied =  #" & Format(Now, "MM/dd/yyyy") & "#"
                mySQL = mySQL & ", RentForMonth =  #" & Format(Now, "MM/dd/yyyy") & "#"
                mySQL = mySQL & ", CheckNumber =  '' "
                mySQL = mySQL & ", DepositDate =  #" & Format(Now, "MM/dd/yyyy") & "#"
                mySQL = mySQL & ", DateDue =  #" & Format(Now, "MM/dd/yyyy") & "#"
                mySQL = mySQL & ", BeginLate =  0.00 "
                mySQL = mySQL & ", BeginPrepaid =  0.00 "
                mySQL = mySQL & ", Writeoff =  0.00 "
                mySQL = mySQL & ", Forfeit =  0.00 "
                mySQL = mySQL & ", Refund =  0.00 "

                mySQL = mySQL & " Where UnitId = " & ListBox3.Items(ListBox1.SelectedIndex)

                If updateDataSet(mySQL) = -1 Then
                    Exit Sub
                End If

            End If

        Catch ex As Exception
            Call handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Empties a unit. It collects the TenantIds of all current tenants there and archives the
    ''' unit's account with that list into Units_OldTenants. It then sets those tenants to past,
    ''' marks the unit unoccupied and resets its account. unitId is placed into the SQL as it is,
    ''' and callers pass the UnitId held in ListBox3 or ListBox6.
    ''' </summary>
    Private Sub moveOutUnit(ByVal unitId As Object)
        Try
            Dim mySQL, unitString As String
            mySQL = ""
            unitString = ""

            'Find the tenant(s) multiple people, move them out
            retrieveDataSet("SELECT Tenant_Info.OccType, Tenant_Info.UnitId, Tenant_Info.TenantId FROM Tenant_UnitInfo " & _
                            "INNER JOIN Tenant_Info ON Tenant_UnitInfo.TenantId = Tenant_Info.TenantId " & _
                            "WHERE(Tenant_Info.OccType = 1 And Tenant_Info.UnitId = " & unitId & ")")

            If Not objRows.IsClosed Then
                While objRows.Read()
                    ' Builds a pipe-terminated list: tenants 17 and 23 give "17|23|", and a unit
                    ' with no current tenants gives an empty list.
                    unitString = unitString & objRows.Item("TenantId") & "|"
                End While

                objRows.Close()
            End If

            'Retrieve all info from units_account
            retrieveDataSet("SELECT * FROM Units_Account Where UnitId = " & unitId)
            If Not objRows.IsClosed Then
                While objRows.Read()
                    'Save all data into Units_OldTenants
                    mySQL = "INSERT INTO Units_OldTenants " & _
            "(UnitId, deposit, petdeposit, rent, LateFees, Other, leasebegins, leaseterm, LeaseExpiration, DepositDate, WriteOff, Forfiet, Refund, TenantIds)"
                    mySQL = mySQL & "VALUES " & _
            "(" & unitId & _
            ", " & objRows.Item("Deposit") & _
            ", " & objRows.Item("PetDeposit") & _
            ", " & objRows.Item("Rent") & _
            ", " & objRows.Item("LateFees") & _
            ", " & objRows.Item("Other") & _
            ", #" & objRows.Item("LeaseBegins") & "#" & _
            ", " & objRows.Item("LeaseTerm") & _
            ", #" & objRows.Item("LeaseExpiration") & "#" & _
            ", #" & objRows.Item("DepositDate") & "#" & _
            ", " & objRows.Item("WriteOff") & _
            ", " & objRows.Item("Forfeit") & _
            ", " & objRows.Item("Refund") & _
            ", '" & unitString & "' " & ")"
                    If updateDataSet(mySQL) = -1 Then
                        Exit Sub
                    End If

                End While

                objRows.Close()
            End If

            'Move tenant_info out of this unit...
            mySQL = "Update Tenant_Info Set OccType = 2"
            mySQL = mySQL & " Where OccType = 1 And UnitId = " & unitId

            If updateDataSet(mySQL) = -1 Then
                Exit Sub
            End If

            'Update Unit_Status to now need new tenants
            mySQL = "Update Units Set Occupied = 0"
            mySQL = mySQL & " Where UnitId = " & unitId

            If updateDataSet(mySQL) = -1 Then
                Exit Sub
            End If

            'Clean out accounting info and reset to base amounts..
            mySQL = "Update Units_Account Set "

            'LEASE INFO
            mySQL = mySQL & "LeaseBegins = #" & Format(Now, "MM/dd/yyyy") & "#"
            mySQL = mySQL & ", LeaseExpiration = #" & Format(Now, "MM/dd/yyyy") & "#"
            mySQL = mySQL & ", LeaseTerm = '12' "

            'ACCOUNTING INFO
            mySQL = mySQL & ", deposit = 0.00"
            mySQL = mySQL & ", rent = 0.00"
            mySQL = mySQL & ", petdeposit =  0.00"

            mySQL = mySQL & ", latefees =  0.00"
            mySQL = mySQL & ", other =  0.00"

            'OTHER INFO
            mySQL = mySQL & ", RentApplied =  #" & Format(Now, "MM/dd/yyyy") & "#"
            mySQL = mySQL & ", RentForMonth =  #" & Format(Now, "MM/dd/yyyy") & "#"
            mySQL = mySQL & ", CheckNumber =  '' "
            mySQL = mySQL & ", DepositDate =  #" & Format(Now, "MM/dd/yyyy") & "#"
            mySQL = mySQL & ", DateDue =  #" & Format(Now, "MM/dd/yyyy") & "#"
            mySQL = mySQL & ", BeginLate =  0.00 "
            mySQL = mySQL & ", BeginPrepaid =  0.00 "
            mySQL = mySQL & ", Writeoff =  0.00 "
            mySQL = mySQL & ", Forfeit =  0.00 "
            mySQL = mySQL & ", Refund =  0.00 "

            mySQL = mySQL & " Where UnitId = " & unitId

            If updateDataSet(mySQL) = -1 Then
                Exit Sub
            End If

        Catch ex As Exception
            Call handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Runs when a destination unit is clicked. It fills rent, deposit and pet deposit from the
    ''' unit's Units row, sets the move-in and lease start dates, defaults the term and recomputes
    ''' the prorated amount. With no selection the fields are left untouched.
    ''' </summary>
    Private Sub ListBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.Click
        ' Update Tenant rent info once Movein unit has been selected.
        ' Also update Movein date to be the first of the following month.

        Try
            If ListBox5.SelectedIndex = -1 Then
                Exit Sub
            End If


            ' Rent starts at "0.00" so that a unit with no row still leaves a number for
            ' recalcProRate. Deposit and pet deposit keep their earlier text in that case.
            rent.Text = "0.00"
            retrieveDataSet("Select * From Units WHERE UnitId = " & ListBox6.Items(ListBox5.SelectedIndex))
            If Not objRows.IsClosed Then

                While objRows.Read()
                    ' Amounts are shown with group separators, so 1250 becomes "1,250.00";
                    ' toSqlNumber removes them when saving.
                    rent.Text = Format(objRows.Item("Rent"), "###,###,##0.00")
                    deposit.Text = Format(objRows.Item("Deposit"), "###,###,##0.00")
                    petdeposit.Text = Format(objRows.Item("PetDeposit"), "###,###,##0.00")
                End While

                objRows.Close()
            End If

            ' MM/01/YYYY + 1 month = first of the next month. 
            movein.Text = CDate(Format(DateAdd(DateInterval.Month, 1, CDate(Format(Now, "MM/01/yyyy"))), "MM/dd/yyyy"))
            leasebegins.Text = CDate(Format(DateAdd(DateInterval.Month, 1, CDate(Format(Now, "MM/01/yyyy"))), "MM/dd/yyyy"))

            ' Index 3 is the "12" entry added by attachFlatCombo, giving a twelve-month lease.
            leaseterm.SelectedIndex = 3
            ' Runs last, after rent and lease start are set, since it reads both.
            Call recalcProRate()

        Catch ex As Exception
            Call handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Changing the lease start re-prorates the first month's rent. leaseexpires is not
    ''' recalculated here.
    ''' </summary>
    Private Sub leasebegins_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles leasebegins.DateChanged
        Try
            Call recalcProRate()
        Catch ex As Exception
            Call handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Computes the part of one month's rent owed for the month the lease starts, by days.
    ''' daysInMonth is the last day of that month: for a start of 04/10, 04/01 plus one month is
    ''' 05/01, and minus a day is 04/30, so 30. daysLeftInMonth counts the days before the start, 10
    ''' - 1 = 9, so 21 days are charged. A rent of 900.00 gives 900 / 30 * 21 = 630.00.
    ''' </summary>
    Private Sub recalcProRate()
        Dim daysInMonth, daysLeftInMonth As Integer
        Dim tempstring As String
        Try

            ' Blank rent is prorated as zero instead of failing in CDec.
            If rent.Text = "" Then
                tempstring = "0.00"
            Else
                tempstring = rent.Text
            End If

            daysInMonth = CInt(Format(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, CDate(Format(CDate(leasebegins.Text), "MM/01/yyyy")))), "dd"))
            ' The day of the month minus one, so a lease starting on the 1st is charged the full
            ' month.
            daysLeftInMonth = CInt(Format(CDate(leasebegins.Text), "dd")) - 1

            prorateddeposit.Text = Format((CDec(tempstring) / daysInMonth) * (daysInMonth - daysLeftInMonth), "###,###,##0.00")
        Catch ex As Exception
            Call handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Each change of the rent text recomputes the prorated amount, keeping it in step with the
    ''' rent shown.
    ''' </summary>
    Private Sub rent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rent.TextChanged
        Try
            Call recalcProRate()
        Catch ex As Exception
            Call handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the expiry to the lease start plus the chosen number of months, so 04/01 with "12"
    ''' gives 04/01 of the next year. DateAdd clamps to the month's end, so 01/31 plus one month
    ''' gives the last day of February. The expiry changes only here, so a later change of lease
    ''' start leaves it as it is until a term is picked again.
    ''' </summary>
    Private Sub leaseterm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leaseterm.SelectedIndexChanged
        Try
            ' Y/m/d + months = newDate
            leaseexpires.Text = CDate(DateAdd(DateInterval.Month, CInt(leaseterm.SelectedItem.Text), CDate(leasebegins.Text)))

        Catch ex As Exception
            Call handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Rewrites any date text CDate can read as MM/dd/yyyy for use inside # marks in SQL.
    ''' Unreadable text throws, and the calling method ends in its Catch.
    ''' </summary>
    Private Function toSqlDate(ByVal value As String) As String
        Return Format(CDate(value), "MM/dd/yyyy")
    End Function

    ''' <summary>
    ''' Parses in the current culture and prints in the invariant one, so the SQL gets a dot decimal
    ''' and no grouping. Under a culture with comma grouping, "1,250.50" becomes 1250.50. Text that
    ''' is not a number throws.
    ''' </summary>
    Private Function toSqlNumber(ByVal value As String) As String
        Return CDec(value).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
