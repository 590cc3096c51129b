Imports System.ComponentModel

Friend Class EnterPayment
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As EnterPayment
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As EnterPayment
		Get
			' A new form is created when the previous default instance has been closed and
			' disposed.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New EnterPayment()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
    Private UnitFound As Boolean

    Dim FirstName As String
    Dim LastName As String

    Public Sub New()
        MyBase.New()

        ' An instance becomes the default when DefInstance's getter creates it, or when it is the
        ' application's entry form.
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
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The form always opens as an MDI child of Startup.DefInst, and that parent is shown
        ' first.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

	Private Sub EnterPayment_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			
			'Okay, let's position us
			Me.Left = 0
			Me.Top = 0

			'Initialize our form variable to FALSE since we haven't verified a unit number yet.
			UnitFound = False
			DatePayment.Text = Format(Today, "MM/dd/yyyy")

			retrieveDataSet("Select * From Units order by [Unit]")
			' retrieveDataSet leaves its results in the shared reader objRows. Each handler must
			' close it after reading.
			If Not objRows.IsClosed Then
				Do While objRows.Read
					' UnitNumber and ComboBox1 are filled in step, so the same index gives the
					' display text and its UnitId. Every later lookup by UnitNumber.SelectedIndex
					' depends on this.
					Dim strName As String = objRows("Address") & ", " & objRows("Unit")
					UnitNumber.Items.Add(strName)
					ComboBox1.Items.Add(objRows("UnitId"))
				Loop
				objRows.Close()
			End If

			If blnPopupHelp = True Then
				BalloonTip1.Enabled = True
			Else
				BalloonTip1.Enabled = False
			End If

		Catch ex As Exception
            handleError(ex, True)
        End Try
	End Sub

	Private Sub UnitNumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitNumber.SelectedIndexChanged
		Try

			Dim TypeName As String

			AddList.Items.Clear()
			ListBox1.Items.Clear()
			ListBox2.Items.Clear()
			' No resident is selected in the new list, so Save and Print wait for one.
			Command0.Visible = False
			Command1.Visible = False

			If UnitNumber.SelectedIndex < 0 Then Exit Sub

			'Okay, let's find the tenants associated with this apartment unit
			retrieveDataSet("Select * From Tenant_Info where UnitId = " & ComboBox1.Items(UnitNumber.SelectedIndex))

			If Not objRows.IsClosed Then
				Do While objRows.Read
					If objRows("OccType") = 0 Then
						TypeName = "Potential"
					ElseIf objRows("OccType") = 1 Then 
						TypeName = "Current"
					ElseIf objRows("OccType") = 2 Then 
						TypeName = "Past"
					End If
					' AddList, ListBox1 and ListBox2 must stay index-aligned, because
					' AddList_SelectedIndexChanged reads the names by AddList's index.
					AddList.Items.Add(objRows("FirstName") & " " & objRows("LastName") & " [" & TypeName & "]")
					ListBox1.Items.Add(objRows("FirstName"))
					ListBox2.Items.Add(objRows("LastName"))
						
				Loop
				objRows.Close()
           End If	
				
		Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

	Private Sub AddList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddList.SelectedIndexChanged
		Try
			' SelectedIndex is -1 when nothing is selected, for example after the list is cleared.
			If AddList.SelectedIndex > -1 And AddList.SelectedIndex < AddList.Items.Count Then

				'Get the first and last name for this found entry
				FirstName = ListBox1.Items.Item(AddList.SelectedIndex)
				LastName = ListBox2.Items.Item(AddList.SelectedIndex)

				'Here, we will perform the lookup for the account information
				retrieveDataSet("Select Rent, Deposit, LateFees, Other, (Rent+Deposit+LateFees+Other) as Total  From Units_Account where UnitId = " & ComboBox1.Items(UnitNumber.SelectedIndex))

				If Not objRows.IsClosed Then
                    Do While objRows.Read

                        'Format these values to xxx,xxx,xx0.00 for thousands and hundreds of dollars
                        _Label2_0.Text = Format(objRows("Rent"), "$###,###,##0.00")
                        _Label2_1.Text = Format(objRows("Deposit"), "$###,###,##0.00")
                        _Label2_2.Text = Format(objRows("LateFees"), "$###,###,##0.00")
                        _Label2_3.Text = Format(objRows("Other"), "$###,###,##0.00")
                        _Label2_4.Text = Format(objRows("Total"), "$###,###,##0.00")

                    Loop
					objRows.Close()
				End If

			End If

			'Show the command buttons
			Command0.Visible = True
			Command1.Visible = True
			Command2.Text = "Cancel"

		Catch ex As Exception
            handleError(ex, True)
        End Try
	End Sub

	Private Sub PrintReceiptNow()

		'Okay, inserted some new formatting changes or routines to print all the figures as currency.

		Try
			'First thing we need to do is build out a block of parameters that will talk to the report and feed it everything
			'that its asking for.
			Dim paramBlock As String

			'Set up the paramblock
			paramBlock = ""
            paramBlock = paramBlock & "<ParamBlock>"
            paramBlock = paramBlock & "<Data>"

            'For each parameter, we will have to set up a tag encased between our params.

            paramBlock = paramBlock & "<Param1>" & safeData(UnitNumber.Text) & "</Param1>"    'FullName
            ' Param1 carries the unit text and Param2 the selected resident line, including its
            ' [type] suffix.
            paramBlock = paramBlock & "<Param2>" & safeData(CStr(AddList.SelectedItem)) & "</Param2>"  'Unit Num
            paramBlock = paramBlock & "<Param3>" & Format(CDec(RentPaid.Text), "$###,###,##0.00") & "</Param3>"				   'Rent Due
            paramBlock = paramBlock & "<Param4>" & Format(CDec(DepositPaid.Text), "$###,###,##0.00") & "</Param4>"				   'Deposit Due
            paramBlock = paramBlock & "<Param5>" & Format(CDec(LateCharge.Text), "$###,###,##0.00") & "</Param5>"					   'Late Charge
            paramBlock = paramBlock & "<Param6>" & Format(CDec(OtherPaid.Text), "$###,###,##0.00") & "</Param6>" 			   'Other
            paramBlock = paramBlock & "<Param7>" & Format(CDec(TotalPaid.Text), "$###,###,##0.00") & "</Param7>" 			   'Total
            paramBlock = paramBlock & "<Param8>" & Format(CDate(DatePayment.Text), "MM/dd/yyyy") & "</Param8>"	 'Date Paid
            paramBlock = paramBlock & "<Param9>" & CheckNo.Text & "</Param9>" 			   'Check No.

            paramBlock = paramBlock & "</Data>"
            paramBlock = paramBlock & "</ParamBlock>"


            'Okay, now call our subroutine that will handle running the actual report.
            handleReports("PaymentReceipt", paramBlock, "")

		Catch ex As Exception
            handleError(ex, True)
        End Try
	End Sub

	Private Function SavePayment() As Boolean
		Try
			Dim strSql As String

			strSql = "Update Units_Account Set "
			' Str always writes a period as the decimal separator, so the amounts stay valid in
			' SQL whatever the regional settings.
			strSql = strSql & "Other = Other - " & Str(CDec(OtherPaid.Text)) & ", "
			strSql = strSql & "Rent = Rent - " & Str(CDec(RentPaid.Text)) & ", "
			strSql = strSql & "Deposit = Deposit - " & Str(CDec(DepositPaid.Text)) & ", "

			'Set the deposit date only if there was any amount taken off of rent.
			If Val(Strip_Char(RentPaid.Text)) > 0 Then
				strSql = strSql & "DepositDate = #" & Today.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#, "
			End If

			'Reset the date.  Here, we want to see whether we've paid the FULL amount due.  That
			'is, whatever it says is the *rent due* on the screen is what we are looking at right here
			If Val(Strip_Char(RentPaid.Text)) = Val(Strip_Char(_Label2_0.Text)) Then
				' This is the first day of next month. A payment made on 15 March sets DateDue to
				' 04/01; on 31 January, DateAdd gives the end of February, so the result is 02/01.
				strSql = strSql & "DateDue = #" & DateAdd(DateInterval.Month, 1, Today).ToString("MM/01/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#, "
			End If

			' LateFees is appended last so the optional date clauses above can each end with ", "
			' and still leave valid SQL.
			strSql = strSql & "LateFees = LateFees - " & Str(CDec(LateCharge.Text))

			strSql = strSql & " Where UnitId = " & ComboBox1.Items(UnitNumber.SelectedIndex)

			' A return of -1 from updateDataSet is treated as failure, and no posting is written
			' after it.
			If updateDataSet(strSql) = -1 Then
				SavePayment = False
				Exit Function
			End If

			SavePayment = True

		Catch ex As Exception
            handleError(ex, True)
            SavePayment = False
        End Try
	End Function

	Private Function SavePostAccount() As Boolean
		Try
			Dim strSql As String

			' Apostrophes in the names and the check number are doubled for the SQL string
			' literals. The posting date is DatePayment, and the amount posted is TotalPaid.
			strSql = "Insert into Post_Account (UnitId, FirstName, LastName, [Date], [Desc], PostType, Currency, CheckNo) VALUES (" & ComboBox1.Items(UnitNumber.SelectedIndex) & ", '" & Replace(FirstName, "'", "''") & "', '" & Replace(LastName, "'", "''") & "', '" & CDate(DatePayment.Text).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "', '" & "Received a payment from " & Replace(FirstName, "'", "''") & " " & Replace(LastName, "'", "''") & ".', " & "'Debit', " & Str(CDec(TotalPaid.Text)) & ", '" & Replace(CheckNo.Text, "'", "''") & "') "

			If updateDataSet(strSql) = -1 Then
				SavePostAccount = False
				Exit Function
			End If

			SavePostAccount = True

		Catch ex As Exception
            handleError(ex, True)
            SavePostAccount = False
        End Try
	End Function

	Private Sub clearAllNow()
		Try
			UnitNumber.SelectedIndex = -1
			AddList.Items.Clear()

			'ALL OF THESE FIELDS WILL RESET TO "0.00" NOT "0".
			RentPaid.Text = "0.00"
			DepositPaid.Text = "0.00"
			LateCharge.Text = "0.00"
			OtherPaid.Text = "0.00"
			TotalPaid.Text = "0.00"
			'ALL OF THE FIELDS BESIDES THE LABELS (WHICH ARE READ ONLY) AND THE ADD-LIST ARE SUPPOSED TO BE CLEARED
			CheckNo.Text = ""
			_Label2_0.Text = "$0.00"
			_Label2_1.Text = "$0.00"
			_Label2_2.Text = "$0.00"
			_Label2_3.Text = "$0.00"
			_Label2_4.Text = "$0.00"
			Amount.Text = "0.00"
			' The payment date goes back to today after every save or cancel.
			DatePayment.Text = Format(Today, "MM/dd/yyyy")
			Command1.Visible = False
			Command0.Visible = False
			Command2.Text = "Close"

			'Set Focus
			UnitNumber.Focus()
		Catch ex As Exception
            handleError(ex, True)
        End Try
	End Sub

	Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
		Try
			'Okay, do we wish to just close the screen, if blank?
			If Command2.Text = "Close" Then
				Me.Close()
			Else
				clearAllNow()
			End If
		Catch ex As Exception
            handleError(ex, True)
        End Try
	End Sub

	Private Sub Command0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command0.Click
		Try

			'We need to make sure that the total they entered equals the total amount received.
			If CDec(Amount.Text) <> CDec(TotalPaid.Text) Then
                MsgBox("Please ensure that the amount received and total paid equal.")
                Exit Sub
			End If

			'First, update the account level system as to how much we are still owed.  We update the post level
			'sytem after, but we always are trying to keep in whole numbers, so if we have an error in updating
			'the post level system, at least we've adjusted the accounts and we wouldn't over-bill for this.
			If SavePayment() = False Then Exit Sub

			'Now, update the post level system.
			If SavePostAccount() = False Then Exit Sub

			'Okay, the Post-data table to keep the history of events on the account has been updated.  Now, we ask if they wish to
			'print a receipt.

			If MsgBox("Do you wish to print a receipt for the tenant.", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
				PrintReceiptNow()
			End If

			clearAllNow()

		Catch ex As Exception
            handleError(ex, True)
        End Try
	End Sub

	Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
		Try
			PrintReceiptNow()
		Catch ex As Exception
            handleError(ex, True)
        End Try
	End Sub
	
	Private Sub totalDetermined(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RentPaid.LostFocus, DepositPaid.LostFocus, LateCharge.LostFocus, OtherPaid.LostFocus
		Try
			' This runs on LostFocus of the four split fields only; editing Amount does not
			' trigger it.
			TotalPaid.Text = Format((CDec(RentPaid.Text) + CDec(DepositPaid.Text) + CDec(LateCharge.Text) + CDec(OtherPaid.Text)), "$###,###,##0.00")
		Catch ex As Exception
            handleError(ex, True)
        End Try
	End Sub
End Class
