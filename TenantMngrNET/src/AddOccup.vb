' A six-step wizard form that collects a new tenant's details and writes them to the database. The
' form starts on Panel0, and each Next or Back click moves intStep by one through setPanel, which
' shows the matching panel. On the last step, Next calls saveTenant instead of moving on.
' saveTenant inserts the core Tenant_Info row, reads back its TenantId, and uses that id to fill
' in the remaining columns and add rows to Tenant_Demo and Tenant_UnitInfo, deleting what it wrote
' when a step fails. Lookups and the id read-back share the reader Global_Variables.objRows, which
' DataAccess.retrieveDataSet fills.
Option Strict Off
Option Explicit On
Friend Class AddOccup
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
   ''' <summary>
   ''' The single shared form that the rest of the program reaches through DefInstance.
   ''' </summary>
   Private Shared m_vb6FormDefInstance As AddOccup
   ''' <summary>
   ''' Raised only while the DefInstance getter is constructing, so that New stores the new form as
   ''' the default before InitializeComponent runs.
   ''' </summary>
   Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' The getter builds a fresh form when none exists or the old one was disposed, so asking for
	''' it again after the wizard closes gives a new form starting at step 0.
	''' </summary>
	Public Shared Property DefInstance() As AddOccup
      Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
            m_InitializingDefInstance = True
            m_vb6FormDefInstance = New AddOccup()
            m_InitializingDefInstance = False
         End If
			DefInstance = m_vb6FormDefInstance
      End Get
		Set(ByVal Value As AddOccup)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	''' <summary>
	''' Current wizard step, kept from 0 (the intro panel) to intTotalSteps - 1 (the final panel).
	''' </summary>
	Dim intStep As Integer = 0
	''' <summary>
	''' Number of panels, Panel0 to Panel5, so the last step index is 5.
	''' </summary>
	Dim intTotalSteps As Integer = 6
	'I N I T I A L I Z E   V A R I A B L E S
	Private Sub AddOccup_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Any failure while laying out or filling the form skips to the next statement, so the
		' wizard still opens.
		On Error Resume Next
		' Setting 1 and then stepping back through setPanel(False) lands on step 0, so the Back
		' logic itself shows Panel0, hides TopPanel and disables BackButton.
		intStep = 1
		setPanel(False)
		Me.Width = 504
		Me.Height = 440
		Me.Left = 0
		Me.Top = 0
		' retrieveSettings fills the two state lists from the database, and attachFlatCombo then
		' adds the fixed choice lists.
		retrieveSettings()
		attachFlatCombo()
   End Sub
   Public Sub New()

      ' Only the first instance can become the default; later instances leave the stored one in
      ' place.
      If m_vb6FormDefInstance Is Nothing Then
         If m_InitializingDefInstance Then
            m_vb6FormDefInstance = Me
         Else
            Try
               'For the start-up form, the first instance created is the default instance.
               If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                  m_vb6FormDefInstance = Me
               End If
            Catch
            End Try
         End If
      End If

      ' This call is required by the Windows Form Designer.
      InitializeComponent()

      ' Add any initialization after the InitializeComponent() call.

      Me.MdiParent = Startup.DefInst
      ' After it is parented to the MDI window, constructing the form also shows both that window
      ' and the wizard, so simply reaching DefInstance brings the wizard on screen.
      Startup.DefInst.Show()
      Me.Show()
   End Sub
   ''' <summary>
   ''' blnNext True moves one step forward and False one step back. intStep stays within 0 to 5
   ''' because Back is disabled at 0, and Next at step 5 saves instead of coming here.
   ''' </summary>
   Private Sub setPanel(ByVal blnNext As Boolean)
		On Error Resume Next
		Dim strTitle As String
		Dim strInstructions As String
		If blnNext = True Then
			intStep = intStep + 1
			' Reaching step 5 relabels Next as "Finished", and any backward step puts "Next >"
			' back. For example, Next at step 4 gives intStep 5, shows Panel5 and labels the
			' button Finished.
			If intStep = intTotalSteps - 1 Then
				NextButton.Text = "Finished"
			End If
			BackButton.Enabled = True
		Else
			intStep = intStep - 1
			If intStep = 0 Then
				BackButton.Enabled = False
			End If
			NextButton.Text = "Next >"
		End If
		' All six panels are hidden first and then only the one for intStep is shown. TopPanel
		' stays visible except on steps 0 and 5.
		Panel0.Visible = False
		Panel1.Visible = False
		Panel2.Visible = False
		Panel3.Visible = False
		Panel4.Visible = False
		Panel5.Visible = False
		TopPanel.Visible = True
		' Steps 0 and 5 set no title or instructions, and both hide TopPanel.
		Select Case intStep
			Case 0
				Panel0.Visible = True
				TopPanel.Visible = False
			Case 1
            Panel1.Visible = True
                    strTitle = "General Information"
                    strInstructions = "Enter in the general information for this tenant.  Click next to continue."
                Case 2
                    Panel2.Visible = True
                    strTitle = "Alternate Address"
                    strInstructions = "Enter in the tenant's alternate address, if one is given.  Click next to continue."
                Case 3
                    Panel3.Visible = True
                    strTitle = "Misc. Information"
                    strInstructions = "Enter in miscellaneous information associated with this tenant.  Click next to continue."
                Case 4
                    Panel4.Visible = True
                    strTitle = "Demo Information"
                    strInstructions = "Enter in the demographics information for the proposed tenant.  Click next to continue."
                Case 5
                    Panel5.Visible = True
                    TopPanel.Visible = False
            End Select
            Label26.Text = strTitle
            Label1.Text = strInstructions
        End Sub

   Private Sub NextButton_Click(ByVal sender As System.Object, _
							 ByVal e As System.EventArgs) Handles NextButton.Click
        On Error Resume Next
        ' The form closes only when saveTenant returns True, so a missing field or a failed insert
        ' leaves the user on the final panel with their entries intact.
        If intStep = intTotalSteps - 1 Then
            If saveTenant() = True Then
                AddOccup.DefInstance.Close()
            End If
        Else
            setPanel(True)
        End If
   End Sub
   Private Sub BackButton_Click(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs) Handles BackButton.Click
        On Error Resume Next
        setPanel(False)
   End Sub

   Private Sub Close_Button_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles Close_Button.Click
      Try
         ' The wizard closes only on Yes.
         If MsgBox("Are you sure you wish to cancel this wizard?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = vbYes Then Me.Close()
      Catch ex As Exception

      End Try
   End Sub
   Private Function sqlQuote(ByVal strValue As String) As String
        ' Doubles single quotes so a value can be placed inside a SQL string literal
        Return Replace(strValue, "'", "''")
   End Function
   ''' <summary>
   ''' Returns True once the core insert, the detail update and the demographics insert all report
   ''' something other than -1. It returns False on a missing required field, on a failed step, or
   ''' on any exception.
   ''' </summary>
   Private Function saveTenant() As Object
        Dim lngTenantID As Integer
        Dim strSQL As String
        Try
            ' Captured once and used as SetupDate.
            Dim dtTime As Date = Now
            ' Only first name, last name and SSN are required, and whitespace alone counts as
            ' empty; every other field may be saved as an empty string.
            If Trim(FirstName.Text) = "" Or Trim(LastName.Text) = "" Or Trim(SSN.Text) = "" Then
                MsgBox("Please ensure that all bolded items have been entered in before continuing.", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation)
                Return False
            Else
                ' Only the identifying columns go in here; TenantId is not supplied and is read
                ' back afterwards.
                strSQL = "Insert into Tenant_Info (SSN, FirstName, LastName, SetupDate) Values ('" & sqlQuote(SSN.Text) & "', '" & sqlQuote(FirstName.Text) & "', '" & sqlQuote(LastName.Text) & "', '" & dtTime & "')"
                ' updateDataSet returning -1 is treated as failure; nothing has been written yet,
                ' so there is nothing to undo.
                If DataAccess.updateDataSet(strSQL) = -1 Then
                    Return False
                End If
                ' The new row is found again by SSN plus both names. If several rows match, the
                ' loop leaves the highest TenantId, the row just inserted.
                DataAccess.retrieveDataSet("Select TenantId From Tenant_Info Where SSN = '" & sqlQuote(SSN.Text) & "' and " & _
                "FirstName = '" & sqlQuote(FirstName.Text) & "' and " & _
                "LastName = '" & sqlQuote(LastName.Text) & "' Order By TenantId")
                ' If the reader comes back closed, lngTenantID keeps its default of 0 for the
                ' statements below.
                If Global_Variables.objRows.IsClosed = False Then
                    Do While Global_Variables.objRows.Read
                        lngTenantID = Global_Variables.objRows.Item("TenantId")
                    Loop
                    Global_Variables.objRows.Close()
                End If
                ' Writes every optional field from the general, alternate-address and misc panels
                ' onto the new row. Each value goes through sqlQuote, so O'Neil is sent as
                ' O''Neil.
                strSQL = "Update Tenant_Info Set "
                strSQL = strSQL & "AltAddr1 = '" & sqlQuote(AltAddr1.Text) & "'"
                strSQL = strSQL & ", AltAddr2 = '" & sqlQuote(AltAddr2.Text) & "'"
                strSQL = strSQL & ", AltCity = '" & sqlQuote(AltCity.Text) & "'"
                strSQL = strSQL & ", AltState = '" & sqlQuote(AltState.Text) & "'"
                strSQL = strSQL & ", AltZip = '" & sqlQuote(AltZip.Text) & "'"
                strSQL = strSQL & ", HomePhone = '" & sqlQuote(HomePhone.Text) & "'"
                strSQL = strSQL & ", CellPhone = '" & sqlQuote(CellPhone.Text) & "'"
                strSQL = strSQL & ", WorkPhone = '" & sqlQuote(EmpWorkPhone.Text) & "'"
                strSQL = strSQL & ", Employer = '" & sqlQuote(EmpCompany.Text) & "'"
                strSQL = strSQL & ", EmpAddr1 = '" & sqlQuote(EmpAddr1.Text) & "'"
                strSQL = strSQL & ", EmpCity = '" & sqlQuote(EmpCity.Text) & "'"
                strSQL = strSQL & ", EmpState = '" & sqlQuote(EmpState.Text) & "'"
                strSQL = strSQL & ", EmpZip = '" & sqlQuote(EmpZip.Text) & "'"
                strSQL = strSQL & ", Auto1 = '" & sqlQuote(Auto1.Text) & "'"
                strSQL = strSQL & ", Auto2 = '" & sqlQuote(Auto2.Text) & "'"
                strSQL = strSQL & ", Lic1 = '" & sqlQuote(License1.Text) & "'"
                strSQL = strSQL & ", Lic2 = '" & sqlQuote(License2.Text) & "'"
                strSQL = strSQL & ", DriverLicense = '" & sqlQuote(DriverLic.Text) & "'"
                strSQL = strSQL & ", Notes = '" & sqlQuote(Notes.Text) & "'"
                strSQL = strSQL & " Where TenantId = " & lngTenantID
                ' A failed update removes the Tenant_Info row, so no half-filled tenant is left
                ' behind.
                If DataAccess.updateDataSet(strSQL) = -1 Then
                    strSQL = "Delete from Tenant_Info Where TenantId = " & lngTenantID
                    DataAccess.updateDataSet(strSQL) 'Clean things up if we get an error
                    Return False
                End If
                ' Links the demographics to the tenant by TenantId. Both Date and Needed get
                ' today's date as #-delimited literals in MM/dd/yyyy form.
                strSQL = "Insert into Tenant_Demo (TenantId, [Type], Age, Income, Media, Moved, Reason, Employment, [Date], Needed) Values (" & lngTenantID & ", '" & sqlQuote(TenantType.Text) & "', " & _
                                        "'" & sqlQuote(Age.Text) & "', '" & sqlQuote(Income.Text) & "', '" & _
                                        sqlQuote(MediaSource.Text) & "', '" & sqlQuote(MovedFrom.Text) & "', '" & _
                                        sqlQuote(ReasonMove.Text) & "', '" & sqlQuote(Employ.Text) & "', " & _
                                        "#" & Format(Now, "MM/dd/yyyy") & "#, " & _
                                        "#" & Format(Now, "MM/dd/yyyy") & "#)"
                ' Only Tenant_Info needs undoing here, because the Tenant_Demo insert is the step
                ' that failed.
                If DataAccess.updateDataSet(strSQL) = -1 Then
                    strSQL = "Delete from Tenant_Info Where TenantId = " & lngTenantID
                    DataAccess.updateDataSet(strSQL) 'Clean things up if we get an error
                    Return False
                End If
                ' The tenant's unit and lease row, which Transfer tenant fills in.
                DataAccess.updateDataSet("Insert into Tenant_UnitInfo (TenantId) Values (?)", lngTenantID)
                ' The result of the Tenant_UnitInfo insert is not checked before reporting
                ' success.
                Return True
            End If
        Catch ex As Exception
            ' After an exception, rows in both tables are deleted by the id found so far, which is
            ' still 0 if the failure came before the lookup.
            strSQL = "Delete from Tenant_Demo Where TenantId = " & lngTenantID
            DataAccess.updateDataSet(strSQL) 'Clean things up if we get an error
            strSQL = "Delete from Tenant_Info Where TenantId = " & lngTenantID
            DataAccess.updateDataSet(strSQL) 'Clean things up if we get an error
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
    Private Sub retrieveSettings()
        ' This sub will retrieve settings for this form
        Try
            ' Each abbreviation, in alphabetical order, goes into both the employer and the
            ' alternate-address state lists. On any error the exception is swallowed and the lists
            ' stay empty.
            DataAccess.retrieveDataSet("Select * From States order by [StateAbbrev]")
            If Global_Variables.objRows.IsClosed = False Then
                Do While Global_Variables.objRows.Read()
                    EmpState.Items.Add(Global_Variables.objRows.Item("StateAbbrev"))
                    AltState.Items.Add(Global_Variables.objRows.Item("StateAbbrev"))
                Loop
                Global_Variables.objRows.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
   Private Sub attachFlatCombo()
      ' Sets up the flat combo boxes
      Try
         ' These fixed choices feed saveTenant, which stores the selected text as-is in
         ' Tenant_Demo, so rewording an entry changes the values stored from then on.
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

         ' Income bands are stored as these exact strings in the Income column, not as numbers.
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

         ' Stored as the Moved column of Tenant_Demo.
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

         ' Stored as the Reason column of Tenant_Demo.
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

         ' Stored as the Employment column of Tenant_Demo.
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

      End Try

   End Sub
End Class
