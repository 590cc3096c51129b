' Lets the user pick a rental unit, see its monthly rent, and list, add, edit and delete the
' monthly credits stored for that unit in Units_Credit. Loading the form fills two parallel lists:
' the visible unit addresses and their UnitIds. Any index chosen in UnitNumber reads its id from
' ComboBox1 at the same position. Picking a unit loads its rent and credits, and clicking the
' credit list records the selected CreditId and row and opens a shared context menu. editCredit
' copies one credit into the entry fields and enters edit mode, Save writes them back with an
' UPDATE, and retrieveCredits reloads the list and leaves edit mode.
Imports AcctControls

Public Class MonthlyCredit
    Inherits System.Windows.Forms.Form
    Private UnitFound As Boolean
    ''' <summary>
    ''' True between editCredit and a successful save, a cancel or a reload; while set, the second
    ''' button reads Cancel and the list selection is frozen.
    ''' </summary>
    Private blnEditingCredit As Boolean = False

    ''' <summary>
    ''' CreditId of the selected list row, taken from its Tag, or 0 when none; saveCredits and
    ''' delCredit use it as the WHERE key.
    ''' </summary>
    Private intSelected As Long
    ''' <summary>
    ''' Position of that row in ListView1, or -1 when none; it decides whether edit and delete
    ''' appear in the context menu.
    ''' </summary>
    Private intIndex As Integer

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'This form is an MDI child.
        'This code simulates the VB6 
        ' functionality of automatically
        ' loading and showing an MDI
        ' child's parent.
        Me.MdiParent = Startup.DefInst
        ' Showing the parent makes sure the MDI container is visible before this child appears
        ' inside it.
        Startup.DefInst.Show()

    End Sub

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As MonthlyCredit
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Returns one shared instance, building a new form when none exists or the last one was
    ''' disposed, so a closed form is rebuilt on next access.
    ''' </summary>
    Public Shared Property DefInstance() As MonthlyCredit
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New MonthlyCredit()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As MonthlyCredit)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Private Sub MonthlyCredit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            ' Zero offsets place the form at the top-left corner of its MDI parent's client area.
            Me.Left = 0
            Me.Top = 0

            UnitFound = False

            retrieveDataSet("Select * From Units order by [Unit]")
            If objRows.IsClosed = False Then
                Do While objRows.Read = True
                    ' Item i here and item i in ComboBox1 describe the same unit, e.g. "12 Oak St,
                    ' 3" and its UnitId, so both lists must be filled in the same order.
                    Dim tmpNumber As String = objRows("Address") & ", " & objRows("Unit")
                    UnitNumber.Items.Add(tmpNumber)
                    ComboBox1.Items.Add(objRows("UnitId"))
                Loop
                objRows.Close()
            End If

            If blnPopupHelp = True Then
                BalloonTip1.Enabled = True
            Else
                BalloonTip1.Enabled = False
            End If
        Catch myException As Exception
            handleError(myException, True)
        End Try
    End Sub

    Private Sub UnitNumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitNumber.SelectedIndexChanged
        Try
            ' The UnitId comes from ComboBox1 at the chosen address's index; if several rows came
            ' back, the last one's rent would remain shown.
            retrieveDataSet("Select * From Units where UnitId = " & ComboBox1.Items(UnitNumber.SelectedIndex))
            If objRows.IsClosed = False Then
                Do While objRows.Read = True
                    ' A Rent of 1234.5 is shown as "1,234.50".
                    MonthlyRent.Text = Format(objRows("Rent"), "###,###,##0.00")
                Loop
                objRows.Close()
            End If

            ' Loading the credits also ends any edit in progress, because retrieveCredits clears
            ' the edit state.
            retrieveCredits()

        Catch myException As Exception
            handleError(myException, True)
        End Try
    End Sub

    Private Sub ListView1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseUp
        Try


            ' While a credit is being edited, Save keeps writing to it, whatever row is clicked.
            If blnEditingCredit = False Then
                ' With no row selected the values stay 0 and -1, which hides edit and delete in
                ' the menu; with several rows selected the last one wins.
                intSelected = 0
                intIndex = -1
                Dim i As Integer
                For i = 0 To ListView1.Items.Count - 1
                    If ListView1.Items(i).Selected = True Then
                        intSelected = CLng(ListView1.Items(i).Tag)
                        intIndex = i
                    End If
                Next
            End If
            ' The menu opens on every mouse-up over the list, whether or not a row was hit.
            EditContextMenu()
        Catch myException As Exception
            handleError(myException, True)
        End Try
    End Sub

    Private Sub retrieveCredits()
        Try
            ' The form returns to browse mode and the selection is cleared, because the rows it
            ' pointed at are about to be replaced.
            Save_Button.Visible = False
            Close_Button.Text = "Close"
            blnEditingCredit = False
            intSelected = 0
            intIndex = -1
            ListView1.Items.Clear()
            retrieveDataSet("Select * From Units_Credit Where UnitId = " & ComboBox1.Items(UnitNumber.SelectedIndex) & " order by [CreditName]")
            If objRows.IsClosed = False Then
                Do While objRows.Read = True
                    Dim itmX As New ListViewItem
                    itmX.Text = objRows("CreditName")
                    itmX.SubItems.Add(Format(objRows("Credit"), "###,###,##0.00"))
                    ' The Tag carries the CreditId that ListView1_MouseUp reads back into
                    ' intSelected.
                    itmX.Tag = objRows("CreditId")
                    ListView1.Items.Add(itmX)
                    itmX = Nothing
                Loop
                objRows.Close()
            End If
        Catch myException As Exception
            handleError(myException, True)
        End Try
    End Sub

    Public Sub EditContextMenu()
        Try


            Dim buttonItem As DevComponents.DotNetBar.ButtonItem
            ' The popup belongs to the parent form's DotNetBar manager and is looked up by key, so
            ' these key names must match the ones defined there.
            buttonItem = CType(Startup.DefInst.DotNetBarManager1.ContextMenus("creditPopup"), DevComponents.DotNetBar.ButtonItem)
            buttonItem.Displayed = False
            ' Change availability of the sub-items
            If intIndex = -1 Then
                buttonItem.SubItems("popEditCredit").Visible = False
                buttonItem.SubItems("popDelCredit").Visible = False
            Else
                buttonItem.SubItems("popEditCredit").Visible = True
                buttonItem.SubItems("popDelCredit").Visible = True
            End If
            buttonItem.PopupMenu(Control.MousePosition)
        Catch myException As Exception
            handleError(myException, True)
        End Try
    End Sub

    Friend Sub addCredit()
        Try


            ' Inserts a placeholder credit for the selected unit (name 'New Credit', empty names,
            ' type 'Employee', amount 0, start and end set to the current time), then reloads so
            ' it appears for editing; with no unit selected the index lookup throws and the error
            ' handler takes over.
            Dim strReceiptCategory As String = "Insert into Units_Credit (CreditName, UnitId, FirstName, LastName, TypeTenant, Credit, StartDate, EndDate) " & _
            "Values ('New Credit', " & ComboBox1.Items(UnitNumber.SelectedIndex) & _
            ", " & "'', " & _
            "'', " & _
            "'Employee', " & _
            "0" & _
            ", '" & _
            Now() & "', " & _
            "'" & Now() & "' )"

            updateDataSet(strReceiptCategory)

            retrieveCredits()
        Catch myException As Exception
            handleError(myException, True)
        End Try
    End Sub

    Friend Sub editCredit()
        Try


            ' The fields stay filled until Save reloads the list or Cancel clears them.
            Save_Button.Visible = True
            Close_Button.Text = "Cancel"
            blnEditingCredit = True
            retrieveDataSet("Select * From Units_Credit WHERE CreditId = " & CStr(intSelected))
            If objRows.IsClosed = False Then
                Do While objRows.Read = True
                    CreditName.Text = objRows("CreditName")
                    TypeTenant.Text = objRows("TypeTenant")
                    FirstName.Text = objRows("FirstName")
                    LastName.Text = objRows("LastName")
                    CreditAmt.Text = Format(objRows("Credit"), "###,###,##0.00")
                    ' Dates are shown as month/day/year, and saveCredits writes this text back as
                    ' it stands.
                    StartDate.Text = Format(objRows("StartDate"), "MM/dd/yyyy")
                    EndDate.Text = Format(objRows("EndDate"), "MM/dd/yyyy")
                Loop
                objRows.Close()
            End If
        Catch myException As Exception
            handleError(myException, True)
        End Try
    End Sub

    Friend Sub delCredit()
        Try


            Dim strSQL As String

            ' intIndex must point at a real row, which holds because the menu hides delete when it
            ' is -1; the list is reloaded whether or not the user confirms.
            If MsgBox("Are you sure that you want to delete this credit, " & ListView1.Items(intIndex).Text & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                strSQL = "DELETE FROM Units_Credit WHERE CreditId = " & CStr(intSelected)
                updateDataSet(strSQL)
            End If

            retrieveCredits()
        Catch myException As Exception
            handleError(myException, True)
        End Try
    End Sub

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try


            ' In edit mode this acts as Cancel. After confirmation it clears every entry field,
            ' the rent included, and the selection, but leaves the credit list as it is.
            If blnEditingCredit = True Then
                If MsgBox("Are you sure you wish to cancel editing this credit?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    Save_Button.Visible = False
                    Close_Button.Text = "Close"
                    blnEditingCredit = False
                    intSelected = 0
                    CreditName.Text = ""
                    FirstName.Text = ""
                    LastName.Text = ""
                    TypeTenant.Text = ""
                    CreditAmt.Text = ""
                    MonthlyRent.Text = ""
                    StartDate.Text = ""
                    EndDate.Text = ""
                    intIndex = -1
                End If
            Else
                Me.Close()
            End If
        Catch myException As Exception
            handleError(myException, True)
        End Try
    End Sub

    Private Sub Save_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try


            ' The list is reloaded, ending edit mode, only when the update succeeded; otherwise
            ' the fields stay for correction.
            If saveCredits() = True Then
                retrieveCredits()
            End If

        Catch myException As Exception
            handleError(myException, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one UPDATE from the entry fields, doubling single quotes so text stays inside its SQL
    ''' literals. Returns False on a blank name, a -1 result from updateDataSet, or any exception.
    ''' </summary>
    Private Function saveCredits()
        Try


            If Trim(CreditName.Text) = "" Then
                MsgBox("Please ensure that all bolded items have been entered in before continuing.", MsgBoxStyle.Exclamation)
                Return False
            End If

            Dim tmpSQLstr As String = "Update Units_Credit Set "
            tmpSQLstr &= "CreditName = '" & Replace(CreditName.Text, "'", "''") & "'"
            tmpSQLstr &= ", FirstName = '" & Replace(FirstName.Text, "'", "''") & "'"
            tmpSQLstr &= ", LastName = '" & Replace(LastName.Text, "'", "''") & "'"
            tmpSQLstr &= ", TypeTenant = '" & Replace(TypeTenant.Text, "'", "''") & "'"

            tmpSQLstr &= ", UnitId = " & ComboBox1.Items(UnitNumber.SelectedIndex)

            ' The amount is reparsed and written without grouping, e.g. "1,234.50" becomes
            ' 1234.50; a non-numeric entry makes CDbl throw, so the method returns False.
            tmpSQLstr &= ", Credit = " & Format(CDbl(CreditAmt.Text), "#########0.00")

            tmpSQLstr &= ", StartDate = '" & Replace(StartDate.Text, "'", "''") & "'"

            tmpSQLstr &= ", EndDate = '" & Replace(EndDate.Text, "'", "''") & "'"

            ' intSelected still names the credit editCredit loaded, since ListView1_MouseUp leaves
            ' it alone while editing.
            tmpSQLstr &= " Where creditId = " & CStr(intSelected)

            Dim retValue As Integer
            retValue = updateDataSet(tmpSQLstr)

            If retValue = -1 Then
                Return False
            Else
                Return True
            End If
        Catch myException As Exception
            handleError(myException, True)
            Return False
        End Try
    End Function
End Class
