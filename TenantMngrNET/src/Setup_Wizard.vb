''' <summary>
''' Edits the company setup. It fills the state list and, when a company already exists
''' (intCompanyId above zero), loads that company's details and the admin sign-in from Company_Info
''' and Users. Next runs saveSetup, which checks the entries, replaces the Admin user when sign-in
''' is on, and replaces the Company_Info row by a delete and an insert. It then reads the row back
''' into the shared company values and the Startup caption. Every query fills the shared objRows
''' reader, and each loop closes it before the next query runs. One instance is shared through
''' DefInst.
''' </summary>
Public Class Setup_Wizard

    Private intStep As Integer = 0
    Private intTotalSteps As Integer = 5

    Private Shared m_vb6FormDefInstance As Setup_Wizard
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Shared Property DefInst() As Setup_Wizard
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Setup_Wizard()
                m_InitializingDefInstance = False
            End If
            Dim objInstance As Setup_Wizard = m_vb6FormDefInstance
            ' Every access restores and raises the form, even one made only to close it.
            objInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
            objInstance.BringToFront()
            Return objInstance
        End Get
        Set(ByVal Value As Setup_Wizard)
            m_vb6FormDefInstance = Value
        End Set
    End Property

#Region "Setup WIzard code"
    Private Sub Setup_Wizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors while loading are skipped here; retrieveSettings reports its own.
        On Error Resume Next
        retrieveSettings()
    End Sub

    Private Sub retrieveSettings()

        Try
            objState.Items.Clear()
            DataAccess.retrieveDataSet("Select * From States order by StateAbbrev")
            If Not objRows.IsClosed Then
                Do While objRows.Read()
                    objState.Items.Add(objRows.Item("StateAbbrev"))
                Loop
                objRows.Close()
            End If

            ' Zero or below means no company is saved yet, so the fields stay blank apart from the
            ' state list.
            If intCompanyId > 0 Then
                ' Get the company information for the edit.
                DataAccess.retrieveDataSet("Select * From Company_Info Where CompanyId = " & intCompanyId)
                If Not objRows.IsClosed Then
                    Do While objRows.Read()
                        CoName.Text = objRows.Item("CompanyName")
                        CoAddr1.Text = objRows.Item("Address1")
                        CoAddr2.Text = objRows.Item("Address2")
                        CoCity.Text = objRows.Item("City")
                        objState.Text = objRows.Item("State")
                        ZipCode.Text = objRows.Item("ZipCode")
                        CoPhone.Text = objRows.Item("WorkPhone")
                        CoFax.Text = objRows.Item("FaxPhone")
                        CoEmail.Text = objRows.Item("Email")
                        ' For example, 1234.5 shows as 1,234.50.
                        LateAmt.Text = Format$(objRows.Item("LateCharge"), "###,###,##0.00")
                        LateDay.Value = objRows.Item("LateChargeDay")

                        ' Only 1 checks the sign-in box; any other value clears it.
                        If CInt(objRows.Item("UseSecurity")) = 1 Then
                            blnLogon.Checked = True
                        Else
                            blnLogon.Checked = False
                        End If

                    Loop
                    objRows.Close()
                End If
                DataAccess.retrieveDataSet("Select * From Users Where UserType = 'Admin' ")
                If Not objRows.IsClosed Then
                    Do While objRows.Read()
                        ' With several Admin rows, the last one read fills the boxes.
                        UserName.Text = objRows.Item("User")
                        Dim strPassword As String
                        strPassword = CryptoClass.DecryptTripleDES(objRows.Item("Password"))
                        Password.Text = strPassword
                    Loop
                    objRows.Close()
                End If
            End If
        Catch excError As Exception
            handleError(excError, True)
        End Try
    End Sub

    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        On Error Resume Next
        ' The form closes only when saveSetup returns True; on False it stays open with the
        ' entries as typed.
        If saveSetup() Then
            Setup_Wizard.DefInst.Close()
        End If
    End Sub

    Private Function saveSetup() As Boolean
        Dim strUseSecurity As String
        Dim strSQL As String
        Dim strPassword As String
        Dim strEncrypt As String
        Dim strTrans As String
        Dim strLateAmt As String

        Try
            If CoName.Text = "" Then
                MsgBox("Please make sure that you have entered in the name of your company.")
                Return False
            End If

            ' The Admin user is replaced only when sign-in is on; with it off, existing Admin rows
            ' are left as they are.
            If blnLogon.Checked Then
                If UserName.Text = "" Then
                    MsgBox("Please enter in the administrative username for this file.")
                    Return False
                End If
                If Password.Text = "" Then
                    MsgBox("Please enter in the administrative password for this file.")
                    Return False
                End If

                strSQL = "Delete From Users Where UserType = 'Admin' "
                If DataAccess.updateDataSet(strSQL) = -1 Then
                    Return False
                End If

                strEncrypt = CryptoClass.EncryptTripleDES(Password.Text)
                ' The encrypted text may contain quotes, and doubling them keeps the SQL literal
                ' whole.
                strPassword = strEncrypt.Replace("'", "''")

                ' The new admin's transactions are All, kept encrypted like the password; Login
                ' decrypts this column into securityTransactions.
                strEncrypt = CryptoClass.EncryptTripleDES("All")
                strTrans = strEncrypt.Replace("'", "''")

                strSQL = "INSERT INTO Users ([User], [Password], UserType, Firstname, Lastname, Transactions) "
                strSQL = strSQL & "Values('" & UserName.Text.Replace("'", "''") & "', '" & strPassword & "', 'Admin', 'Admin', 'User', '" & strTrans & "')"
                If updateDataSet(strSQL) = -1 Then
                    Return False
                End If
            End If

            If blnLogon.Checked Then
                strUseSecurity = "1"
            Else
                strUseSecurity = "0"
            End If

            If LateAmt.Text = "" Then LateAmt.Text = "0.00"
            ' The invariant culture puts a period in the SQL whatever the locale: 1,234.50 typed
            ' under a US locale becomes 1234.50.
            strLateAmt = CDec(LateAmt.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)

            ' All rows go first, so after the insert the table holds just this company.
            strSQL = "Delete From Company_Info"
            If updateDataSet(strSQL) = -1 Then
                Return False
            End If

            strSQL = "INSERT INTO Company_Info (CompanyName, Address1, Address2, City, State, ZipCode, WorkPhone, FaxPhone, Email, LateCharge, LateChargeDay, UseSecurity, LastRentRoll, LastLateFees) "
            ' The # marks make the two dates date literals; they carry over the values already
            ' held in dtRentRoll and dtLateFees.
            strSQL = strSQL & "Values('" & CoName.Text.Replace("'", "''") & "', '" & CoAddr1.Text.Replace("'", "''") & "', '" & CoAddr2.Text.Replace("'", "''") & "', '" & CoCity.Text.Replace("'", "''") & "', '" & objState.Text.Replace("'", "''") & "', '" & ZipCode.Text.Replace("'", "''") & "', '" & CoPhone.Text.Replace("'", "''") & "', '" & CoFax.Text.Replace("'", "''") & "', '" & CoEmail.Text.Replace("'", "''") & "', " & strLateAmt & ", " & LateDay.Value & ", " & strUseSecurity & ", #" & dtRentRoll & "#, #" & dtLateFees & "# )"
            If updateDataSet(strSQL) = -1 Then
                Return False
            End If

            ' Reading back fetches the CompanyId the database assigned, along with the stored
            ' values.
            DataAccess.retrieveDataSet("Select * From Company_Info")
            If Not objRows.IsClosed Then
                Do While objRows.Read()
                    intCompanyId = CType(objRows.Item("CompanyId"), Integer)
                    strCompanyName = objRows.Item("CompanyName")
                    ' This becomes True only when UseSecurity is 1.
                    blnUseSecurity = IIf(objRows.Item("UseSecurity") = 1, True, False)
                    curLateChargeAmt = objRows.Item("LateCharge")
                    intLateChargeDay = CType(objRows.Item("LateChargeDay"), Integer)
                    dtRentRoll = CType(objRows.Item("LastRentRoll"), Date)
                    dtLateFees = CType(objRows.Item("LastLateFees"), Date)
                    newSetup = False
                    Startup.DefInst.Text = "@WorkTools [" & strCompanyName & "]"
                Loop
                objRows.Close()
            End If

            Return True

        Catch excError As Exception
            handleError(excError, True)
            ' False keeps the wizard open after the error is reported.
            Return False
        End Try

    End Function

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try
            Me.Close()
        Catch excError As Exception
            handleError(excError, True)
        End Try
    End Sub
#End Region

End Class
