Option Strict Off
Option Explicit On
Public Class Security
    Inherits System.Windows.Forms.Form
    Dim intSelected As Long
    Dim intIndex As Long
    Dim blnEditingUser As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()

    End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As Security
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As Security
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Security
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Security)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

    Private Sub Security_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Try

            'set position for this form
            Me.Top = 0
            Me.Left = 0

            'get all of the current users
            retrieveUsers()

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    Private Sub retrieveUsers()

        Try
            Dim strUser As String

            'clear out the current fields
            clearFields()

            'clear out the current list
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()

            'retrieve all the users
            retrieveDataSet("Select * From Users where [usertype] <> 'admin' " & _
                            "order by LastName, FirstName")

            If objRows.IsClosed = False Then
                While objRows.Read()

                    'put the users into the lists
                    strUser = objRows("FirstName") & " " & objRows("LastName")
                    ListBox1.Items.Add(strUser)

                    strUser = objRows("UserId")
                    ListBox2.Items.Add(strUser)
                End While

                objRows.Close()
            End If

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    Private Sub ListBox1_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseUp

        Dim intIndex As Long

        Try

            'find the currectly selected item
            For intIndex = 0 To ListBox1.Items.Count - 1

                If ListBox1.SelectedIndex = intIndex Then
                    intSelected = CLng(ListBox2.Items.Item(intIndex))
                    Me.intIndex = intIndex
                End If
            Next intIndex

            'enable the edit text
            EditContextMenu()

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    Public Sub EditContextMenu()

        Try

            Dim MenuItm As DevComponents.DotNetBar.ButtonItem

            MenuItm = CType(Startup.DefInst.DotNetBarManager1.ContextMenus.Item("userPopup"), DevComponents.DotNetBar.ButtonItem)
            MenuItm.Displayed = False
            MenuItm.PopupMenu(MousePosition)

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub


    Private Sub clearFields()

        Try

            'hide the save button
            Save_Button.Visible = False

            'set the close to close
            Close_Button.Text = "Close"

            blnEditingUser = False

            intSelected = 0
            intIndex = -1

            'clear out the current fields
            firstName.Text = ""
            lastName.Text = ""
            userName.Text = ""
            password.Text = ""

            'clear out all of the access levels
            populateAccess()

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    Friend Sub retrieveUserSettings()

        Try
            Dim strAccess As String
            Dim intLooper As Integer

            'show the save button
            Save_Button.Visible = True

            'set the close to cancel
            Close_Button.Text = "Cancel"

            blnEditingUser = True

            'clear out the current fields
            firstName.Text = ""
            lastName.Text = ""
            userName.Text = ""
            password.Text = ""

            'load up the default settings with no access
            populateAccess()

            'retrieve the selected user
            retrieveDataSet("Select * From Users WHERE UserId = " & intSelected)

            If objRows.IsClosed = False Then
                While objRows.Read()

                    'set the first name
                    firstName.Text = objRows("firstname")

                    'set the last name
                    lastName.Text = objRows("lastname")

                    'set the user name
                    userName.Text = objRows("user")

                    'set the password
                    password.Text = CryptoClass.DecryptTripleDES(objRows("password"))

                    'set up the access
                    strAccess = CryptoClass.DecryptTripleDES(objRows("Transactions"))

                End While

                objRows.Close()
            End If

            'move any that are active to the granted list
            For intLooper = ListBox3.Items.Count - 1 To 0 Step -1

                'if it is found then add the value
                If InStr(1, strAccess, ListBox3.Items(intLooper), CompareMethod.Text) > 0 Then
                    ListBox4.Items.Add(ListBox3.Items(intLooper))
                    ListBox3.Items.RemoveAt(intLooper)
                End If
            Next intLooper

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub


    Friend Sub deleteUser()

        Dim strSQL As String

        Try


            If MsgBox("Are you sure that you want to delete this user?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                'create the delete string
                strSQL = "Delete from Users Where UserId = " & intSelected

                'update the dataset
                updateDataSet(strSQL)

                'clear out all of the fields
                clearFields()

                'refresh all of the users
                retrieveUsers()

            End If

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub


    Friend Sub addUser()

        Dim strSQL, strPass As String

        Try

            'encrypt the password
            strPass = CryptoClass.EncryptTripleDES("password")
            strPass = strPass.Replace("'", "''")

            'create the insert string
            strSQL = "INSERT INTO Users (FirstName, LastName, [User], Password, UserType, Transactions)" & _
                     " VALUES ('New', 'User', 'newuser', '" & strPass & "', 'user', '')"

            'update the dataset
            updateDataSet(strSQL)

            'clear out all of the fields
            clearFields()

            'refresh all of the users
            retrieveUsers()

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    Private Sub populateAccess()

        Try

            'clear out all the current items
            ListBox3.Items.Clear()
            ListBox4.Items.Clear()

            'add all of matrix names
            ListBox3.Items.Add("AddTenant")
            ListBox3.Items.Add("EditTenant")
            ListBox3.Items.Add("DeleteTenant")
            ListBox3.Items.Add("ViewMessages")
            ListBox3.Items.Add("MoveOut")
            ListBox3.Items.Add("RentRoll")
            ListBox3.Items.Add("MoveIn")
            ListBox3.Items.Add("TransferTenant")
            ListBox3.Items.Add("LeaseExpires")
            ListBox3.Items.Add("EditFloorplan")
            ListBox3.Items.Add("EditUnit")
            ListBox3.Items.Add("RentChange")
            ListBox3.Items.Add("CommentCard")
            ListBox3.Items.Add("TenantHistory")
            ListBox3.Items.Add("Adjustments")
            ListBox3.Items.Add("MonthlyCredit")
            ListBox3.Items.Add("EnterPayment")
            ListBox3.Items.Add("ViewPayments")
            ListBox3.Items.Add("ApplyCharges")
            ListBox3.Items.Add("ExportHistory")
            ListBox3.Items.Add("NewProperty")
            ListBox3.Items.Add("BackupProperty")

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    Private Sub MyXPButton1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyXPButton1.Click
        Dim intList As Long

        Try

            'add all of the remaining items to the granted list
            For intList = ListBox3.Items.Count - 1 To 0 Step -1
                ListBox4.Items.Add(ListBox3.Items.Item(CInt(intList)))
                ListBox3.Items.RemoveAt(CInt(intList))
            Next intList

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    Private Sub MyXPButton2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyXPButton2.Click
        Dim intList As Long

        Try

            'move all of the granted items back to the available list
            For intList = ListBox4.Items.Count - 1 To 0 Step -1
                ListBox3.Items.Add(ListBox4.Items.Item(CInt(intList)))
                ListBox4.Items.RemoveAt(CInt(intList))
            Next intList

        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Function saveUser() As Boolean

        Dim strAccess, strSQL As String
        Dim intLooper As Long
        Dim strPass As String

        Try

            'ensure that all of the fields were entered in
            If Trim(userName.Text) = "" Or Trim(password.Text) = "" Then
                MsgBox("Please ensure that all bolded items have been entered in before continuing.", MsgBoxStyle.Exclamation)
                saveUser = False
                Exit Function
            End If

            'encrypt the password
            strPass = password.Text
            strPass = CryptoClass.EncryptTripleDES(strPass)
            strPass = strPass.Replace("'", "''")

            'set up the access string
            For intLooper = 0 To ListBox4.Items.Count - 1
                strAccess = strAccess & ListBox4.Items(intLooper) & "|"
            Next intLooper

            'encrypt the access
            strAccess = CryptoClass.EncryptTripleDES(strAccess)
            strAccess = strAccess.Replace("'", "''")

            'create the update string
            strSQL = "Update Users Set "
            strSQL = strSQL & "FirstName = '" & firstName.Text.Replace("'", "''") & "'"
            strSQL = strSQL & ", LastName = '" & lastName.Text.Replace("'", "''") & "'"
            strSQL = strSQL & ", [User] = '" & userName.Text.Replace("'", "''") & "'"
            strSQL = strSQL & ", Password = '" & strPass & "'"
            strSQL = strSQL & ", Transactions = '" & strAccess & "'"
            strSQL = strSQL & " Where UserId = " & intSelected

            'update the dataset
            If updateDataSet(strSQL) = -1 Then
                saveUser = False
                Exit Function
            End If

            'refresh all of the users
            retrieveUsers()

            saveUser = True

        Catch ex As Exception
            handleError(ex, True)
            saveUser = False
        End Try


    End Function

    Private Sub Save_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Save_Button.Click

        Try

            'save the user
            If saveUser() Then
                clearFields()
            End If

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    Private Sub Close_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Close_Button.Click

        Try

            'are they editing the user
            If blnEditingUser Then

                'do they really want to cancel
                If MsgBox("Are you sure you wish to cancel editing this user?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    'clear out the fields
                    clearFields()
                End If

            Else
                'not editing, so just close
                Me.Close()
            End If

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    Private Sub ListBox4_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListBox4.DoubleClick

        Try

            ListBox3.Items.Add(ListBox4.SelectedItem)
            ListBox4.Items.RemoveAt(ListBox4.SelectedIndex)

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

    Private Sub ListBox3_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListBox3.DoubleClick

        Try

            ListBox4.Items.Add(ListBox3.SelectedItem)
            ListBox3.Items.RemoveAt(ListBox3.SelectedIndex)

        Catch ex As Exception
            handleError(ex, True)
        End Try

    End Sub

End Class
