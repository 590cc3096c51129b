' Lists tenants and lets the user edit or delete the one picked, reading and writing the
' Tenant_Info and Tenant_Demo tables. On load it fills the state combos, the tenant list and the
' fixed survey choices. Clicking a name stores that tenant's id and opens the edit popup menu,
' whose actions presumably call retrieveTenantDetails or deleteTenantDetails. Each of those works
' on intSelectedItem. blnEditingTenant decides whether the Close button cancels the edit or closes
' the form. Every save and delete reloads the list, and clearFields returns the form to its
' not-editing state.
Partial Public Class EditOccup

    ''' <summary>
    ''' Id of the tenant picked in ListBox1, copied from the matching row of ListBox2; clearFields
    ''' resets it to -1 when nothing is selected.
    ''' </summary>
    Dim intSelectedItem As Integer
    ''' <summary>
    ''' True while a tenant's details are loaded; Save is shown and Close reads Cancel only in this
    ''' state.
    ''' </summary>
    Dim blnEditingTenant As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        MdiParent = Startup.DefInst
        Startup.DefInst.Show()

    End Sub

    ''' <summary>
    ''' Holds the shared instance returned by DefInstance; m_InitializingDefInstance is set to True
    ''' only while that instance is being constructed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As EditOccup
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As EditOccup
        Get
            ' A new form is built both on first use and after the previous one was disposed, so
            ' callers never get a closed form back.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New EditOccup()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As EditOccup)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub EditOccup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Top = 0
            Left = 0

            ' Order matters only for what is shown: state abbreviations, then the tenant list,
            ' then the fixed choice lists, all added once per form instance because Load runs
            ' once.
            retrieveSettings()
            retrieveTenants()
            attachFlatCombo()

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' The popup is taken from the parent's DotNetBar manager under the key "editPopup" and opened
    ''' at the current mouse position, so it appears where the list was clicked.
    ''' </summary>
    Public Sub EditContextMenu()

        Try
            Dim popMenu1 As DevComponents.DotNetBar.ButtonItem = Startup.DefInst.DotNetBarManager1.ContextMenus("editPopup")

            popMenu1.Displayed = False
            popMenu1.PopupMenu(Control.MousePosition)

        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Friend Sub retrieveTenantDetails()

        Try
            ' Edit mode and the Save/Cancel buttons are set before the query, so a failure below
            ' relies on clearFields in the Catch to undo them.
            blnEditingTenant = True
            Save_Button.Visible = True
            Close_Button.Text = "Cancel"
            ' The join returns the tenant's Tenant_Info columns and its Tenant_Demo survey answers
            ' in one row, and objRows is read only after this call fills it.
            Call retrieveDataSet("Select * From Tenant_Info INNER JOIN Tenant_Demo ON Tenant_Info.TenantId = Tenant_Demo.TenantId WHERE Tenant_Info.TenantId = " & intSelectedItem)

            With objRows
                If Not .IsClosed Then
                    ' Each column is copied into the control of the same meaning; if more than one
                    ' row matched, the last row's values would be the ones left showing.
                    While .Read()
                        LastName.Text = objRows("Lastname")
                        FirstName.Text = objRows("Firstname")
                        SSN.Text = objRows("SSN")
                        HomePhone.Text = objRows("HomePhone")
                        CellPhone.Text = objRows("CellPhone")
                        EmpWorkPhone.Text = objRows("WorkPhone")
                        EmpCompany.Text = objRows("Employer")
                        EmpAddr1.Text = objRows("EmpAddr1")
                        EmpCity.Text = objRows("EmpCity")
                        EmpState.Text = objRows("EmpState")
                        EmpZip.Text = objRows("EmpZip")
                        AltAddr1.Text = objRows("AltAddr1")
                        AltAddr2.Text = objRows("AltAddr2")
                        AltCity.Text = objRows("AltCity")
                        AltState.Text = objRows("AltState")
                        AltZip.Text = objRows("AltZip")
                        Auto1.Text = objRows("Auto1")
                        License1.Text = objRows("Lic1")
                        Auto2.Text = objRows("Auto2")
                        License2.Text = objRows("Lic2")
                        DriverLic.Text = objRows("DriverLicense")
                        Notes.Text = objRows("Notes")
                        TenantType.Text = objRows("Type")
                        Age.Text = objRows("Age")
                        Income.Text = objRows("Income")
                        MediaSource.Text = objRows("Media")
                        MovedFrom.Text = objRows("Moved")
                        ReasonMove.Text = objRows("Reason")
                        Employ.Text = objRows("Employment")
                    End While
                    .Close()
                End If
            End With

        Catch ex As Exception
            ' Clearing first drops any half-filled fields and leaves edit mode before the error is
            ' handled.
            clearFields()
            handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Removes the selected tenant after a Yes confirmation; the Tenant_Demo rows go first and then
    ''' the Tenant_Info row, so the demographic rows are never left without their tenant.
    ''' </summary>
    Friend Sub deleteTenantDetails()

        Try

            ' Lacking the DeleteTenant permission closes the whole form instead of just skipping
            ' the delete.
            If Not checkPermissions("DeleteTenant") Then
                Me.Close()
                Exit Sub
            End If

            Dim strSQL As String
            Dim altmsgBox As MsgBoxResult
            Dim strTmp As String
            strTmp = "Are you sure that you want to delete this tenant?"

            altmsgBox = MsgBox(strTmp, MsgBoxStyle.YesNo Or MsgBoxStyle.Question)

            If altmsgBox = MsgBoxResult.Yes Then

                strSQL = "Delete from Tenant_Demo Where TenantId = " & intSelectedItem
                Call updateDataSet(strSQL)

                strSQL = "Delete from Tenant_Info Where TenantId = " & intSelectedItem
                Call updateDataSet(strSQL)

                ' The list is rebuilt so the deleted name disappears and ListBox1 and ListBox2
                ' stay in step.
                clearFields()
                retrieveTenants()
            End If

        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal, e.g. O'Brien
    ''' becomes O''Brien.
    ''' </summary>
    Private Function sqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Saves the form and returns True or False as an Object, in three steps: update Tenant_Info,
    ''' delete the tenant's Tenant_Demo rows, then insert one fresh Tenant_Demo row. Any step where
    ''' updateDataSet returns -1 stops the save with False and keeps the form open.
    ''' </summary>
    Private Function saveTenant() As Object

        Try
            Dim dtmDate As Date
            dtmDate = Now
            Dim strSQL As String

            ' Confirm required fields
            If (Trim(Me.FirstName.Text) = "") Or (Trim(Me.LastName.Text) = "") Or (Trim(Me.SSN.Text) = "") Then
                ' First name, last name and SSN count as missing when blank after Trim, so a field
                ' holding only spaces is rejected too.
                MsgBox("Please ensure that all bolded items have been entered in before continuing.", MsgBoxStyle.Exclamation)
                saveTenant = False
                Exit Function
            End If

            ' Update information
            strSQL = "Update Tenant_Info Set "

            ' Each column is set from its control's text with quotes doubled by sqlText; the list
            ' starts without a comma and each later column adds its own leading comma.
            strSQL = strSQL & "FirstName = '" & sqlText(Me.FirstName.Text) & "'"
            strSQL = strSQL & ", LastName = '" & sqlText(Me.LastName.Text) & "'"
            strSQL = strSQL & ", SSN = '" & sqlText(Me.SSN.Text) & "'"
            strSQL = strSQL & ", AltAddr1 = '" & sqlText(Me.AltAddr1.Text) & "'"
            strSQL = strSQL & ", AltAddr2 = '" & sqlText(Me.AltAddr2.Text) & "'"
            strSQL = strSQL & ", AltCity = '" & sqlText(Me.AltCity.Text) & "'"
            strSQL = strSQL & ", AltState = '" & sqlText(Me.AltState.Text) & "'"
            strSQL = strSQL & ", AltZip = '" & sqlText(Me.AltZip.Text) & "'"
            strSQL = strSQL & ", HomePhone = '" & sqlText(Me.HomePhone.Text) & "'"
            strSQL = strSQL & ", CellPhone = '" & sqlText(Me.CellPhone.Text) & "'"
            strSQL = strSQL & ", WorkPhone = '" & sqlText(Me.EmpWorkPhone.Text) & "'"
            strSQL = strSQL & ", Employer = '" & sqlText(Me.EmpCompany.Text) & "'"
            strSQL = strSQL & ", EmpAddr1 = '" & sqlText(Me.EmpAddr1.Text) & "'"
            strSQL = strSQL & ", EmpCity = '" & sqlText(Me.EmpCity.Text) & "'"
            strSQL = strSQL & ", EmpState = '" & sqlText(Me.EmpState.Text) & "'"
            strSQL = strSQL & ", EmpZip = '" & sqlText(Me.EmpZip.Text) & "'"
            strSQL = strSQL & ", Auto1 = '" & sqlText(Me.Auto1.Text) & "'"
            strSQL = strSQL & ", Auto2 = '" & sqlText(Me.Auto2.Text) & "'"
            strSQL = strSQL & ", Lic1 = '" & sqlText(Me.License1.Text) & "'"
            strSQL = strSQL & ", Lic2 = '" & sqlText(Me.License2.Text) & "'"
            strSQL = strSQL & ", DriverLicense = '" & sqlText(Me.DriverLic.Text) & "'"
            strSQL = strSQL & ", Notes = '" & sqlText(Me.Notes.Text) & "'"

            ' The WHERE uses intSelectedItem as a bare number, so only the selected tenant's row
            ' changes.
            strSQL = strSQL & " Where TenantId = " & intSelectedItem

            If updateDataSet(strSQL) = -1 Then
                saveTenant = False
                Exit Function

            End If

            ' Survey answers are replaced rather than updated, so the tenant ends with exactly one
            ' Tenant_Demo row.
            strSQL = "Delete from Tenant_Demo Where TenantId = " & intSelectedItem

            If updateDataSet(strSQL) = -1 Then
                saveTenant = False
                Exit Function
            End If

            ' Type and Date are bracketed in the column list, and the date is today's, written as
            ' #MM/dd/yyyy#, so a save also restamps when the survey was recorded.
            strSQL = "Insert into Tenant_Demo (TenantId, [Type], Age, Income, Media, Moved, Reason, Employment, [Date]) Values (" & intSelectedItem & ", '" & sqlText(Me.TenantType.Text) & "', '" & sqlText(Me.Age.Text) & "', '" & sqlText(Me.Income.Text) & "', '" & sqlText(Me.MediaSource.Text) & "', '" & sqlText(Me.MovedFrom.Text) & "', '" & sqlText(Me.ReasonMove.Text) & "', '" & sqlText(Me.Employ.Text) & "', #" & Format(Now, "MM/dd/yyyy") & "#)"

            If (updateDataSet(strSQL) = -1) Then
                saveTenant = False
                Exit Function
            End If

            ' Reload data
            retrieveTenants()
            ' The list is reloaded before returning True so a changed name shows right away; the
            ' caller then clears the form.
            saveTenant = True

        Catch ex As Exception
            handleError(ex, True)
            ' An exception also yields False, so Save_Button_Click leaves the entered data in
            ' place.
            saveTenant = False
        End Try

    End Function

    ''' <summary>
    ''' Resets to the not-editing state (no selection, id -1, Save hidden, button reading Close) and
    ''' blanks the entry controls in all four panels.
    ''' </summary>
    Private Sub clearFields()
        Dim ctl As Control

        Try
            blnEditingTenant = False

            ListBox1.SelectedIndex = -1
            intSelectedItem = -1
            Save_Button.Visible = False
            Close_Button.Text = "Close"

            'iterate through panel control
            For Each ctl In Panel1.Controls
                ' A control is cleared when its type is the same as, or a base of, the type of
                ' FirstName, EmpState or SSN, so labels and other kinds of control keep their
                ' text.
                If ctl.GetType().IsAssignableFrom(FirstName.GetType) Or ctl.GetType().IsAssignableFrom(EmpState.GetType) Or ctl.GetType().IsAssignableFrom(SSN.GetType) Then
                    ctl.Text = ""
                End If
            Next ctl

            For Each ctl In Panel2.Controls
                If ctl.GetType().IsAssignableFrom(FirstName.GetType) Or ctl.GetType().IsAssignableFrom(EmpState.GetType) Or ctl.GetType().IsAssignableFrom(SSN.GetType) Then
                    ctl.Text = ""
                End If
            Next ctl

            For Each ctl In Panel3.Controls
                If ctl.GetType().IsAssignableFrom(FirstName.GetType) Or ctl.GetType().IsAssignableFrom(EmpState.GetType) Or ctl.GetType().IsAssignableFrom(SSN.GetType) Then
                    ctl.Text = ""
                End If
            Next ctl

            For Each ctl In Panel4.Controls
                If ctl.GetType().IsAssignableFrom(FirstName.GetType) Or ctl.GetType().IsAssignableFrom(EmpState.GetType) Or ctl.GetType().IsAssignableFrom(SSN.GetType) Then
                    ctl.Text = ""
                End If
            Next ctl

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' ListBox1 shows names and ListBox2 holds the ids at the same indexes, e.g. the third name
    ''' (index 2) has its id at ListBox2.Items(2).
    ''' </summary>
    Private Sub ListBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.Click

        Try
            If ListBox1.SelectedIndex > -1 Then
                ' The id is converted to Long and then stored in the Integer field.
                intSelectedItem = CType(ListBox2.Items(ListBox1.SelectedIndex), Long)
                EditContextMenu()
            End If

        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' While editing, this button acts as Cancel: No keeps the edit, and Yes clears the fields and
    ''' leaves the form open; otherwise it closes the form.
    ''' </summary>
    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Dim altsgBox As MsgBoxResult
        Dim strTmp As String

        Try
            If blnEditingTenant = True Then
                strTmp = "Are you sure you wish to cancel editing this tenant?"
                altsgBox = MsgBox(strTmp, MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
                If altsgBox = MsgBoxResult.No Then Exit Sub
                clearFields()
                Exit Sub
            End If
            Me.Close()
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub Save_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click

        Try
            ' Fields are cleared only on a successful save; on failure the user's entries stay for
            ' correcting.
            If saveTenant = True Then
                clearFields()
            End If
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Each state abbreviation, sorted, is added to both the employer and alternate address state
    ''' combos.
    ''' </summary>
    Private Sub retrieveSettings()

        Try
            Call retrieveDataSet("Select * From States order by [StateAbbrev]")

            With objRows
                If Not .IsClosed Then
                    While .Read()
                        EmpState.Items.Add(CStr(objRows("StateAbbrev")))
                        AltState.Items.Add(CStr(objRows("StateAbbrev")))
                    End While
                    .Close()
                End If
            End With
        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    Private Sub retrieveTenants()

        Try
            ' Both lists are emptied together and refilled from the same rows so their indexes
            ' keep matching.
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()

            Call retrieveDataSet("Select * From Tenant_Info order by [LastName], [FirstName]")

            With objRows
                If Not .IsClosed Then
                    While .Read()
                        Dim strTmp As String
                        ' Shown as "Lastname, Firstname" in last-name then first-name order, while
                        ' the id goes to the hidden parallel list.
                        strTmp = objRows("Lastname") & ", " & objRows("Firstname")
                        ListBox1.Items.Add(strTmp)
                        ListBox2.Items.Add(objRows("TenantId"))
                    End While
                    .Close()
                End If
            End With
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Adds fixed choices to the survey combos; the chosen text is what saveTenant stores in
    ''' Tenant_Demo and what retrieveTenantDetails puts back.
    ''' </summary>
    Private Sub attachFlatCombo()

        Try
            TenantType.Items.Add("Married - w/ children")
            TenantType.Items.Add("Married - w/o children")
            TenantType.Items.Add("Single - male")
            TenantType.Items.Add("Single - female")

            Age.Items.Add("Under 21")
            Age.Items.Add("21 - 30")
            Age.Items.Add("31 - 40")
            Age.Items.Add("41 - 50")
            Age.Items.Add("51 - 70")
            Age.Items.Add("71+")

            Income.Items.Add("$0.00 to $14,999.00")
            Income.Items.Add("$15,000.00 to $24,999.00")
            Income.Items.Add("$25,000.00 to $34,999.00")
            Income.Items.Add("$35,000.00 to $49,999.00")
            Income.Items.Add("$50,000.00 to $64,999.00")
            Income.Items.Add("$65,000.00 to $79,999.00")
            Income.Items.Add("$80,000.00+")

            MediaSource.Items.Add("Apartment Guide")
            MediaSource.Items.Add("Drove by")
            MediaSource.Items.Add("Locator")
            MediaSource.Items.Add("Newspaper")
            MediaSource.Items.Add("Other")
            MediaSource.Items.Add("Radio")
            MediaSource.Items.Add("Signage")
            MediaSource.Items.Add("Tenant referral")
            MediaSource.Items.Add("TV")
            MediaSource.Items.Add("Yellow pages")

            MovedFrom.Items.Add("Condo")
            MovedFrom.Items.Add("House")
            MovedFrom.Items.Add("Other apt")
            MovedFrom.Items.Add("Out of state")
            MovedFrom.Items.Add("Parent's home")
            MovedFrom.Items.Add("Penthouse")
            MovedFrom.Items.Add("Ranch")
            MovedFrom.Items.Add("Within 1 mile")
            MovedFrom.Items.Add("Within city")
            MovedFrom.Items.Add("Within state")

            ReasonMove.Items.Add("Activities")
            ReasonMove.Items.Add("Allows families")
            ReasonMove.Items.Add("Allows pets")
            ReasonMove.Items.Add("Attractive floorplan")
            ReasonMove.Items.Add("Close to schools")
            ReasonMove.Items.Add("Close to work")
            ReasonMove.Items.Add("Friend(s) at apartments")
            ReasonMove.Items.Add("Good management")
            ReasonMove.Items.Add("Good rental rate")
            ReasonMove.Items.Add("Other")
            ReasonMove.Items.Add("Security")
            ReasonMove.Items.Add("Separate singles area")

            Employ.Items.Add("Labor")
            Employ.Items.Add("Technical")
            Employ.Items.Add("Professional")
            Employ.Items.Add("Clerical")
            Employ.Items.Add("Sales")
            Employ.Items.Add("Administration")
            Employ.Items.Add("Management")
            Employ.Items.Add("Retired")
            Employ.Items.Add("Student")
            Employ.Items.Add("Military")
            Employ.Items.Add("Other")

        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

End Class
