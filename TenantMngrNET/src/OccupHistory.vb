Option Strict Off
Option Explicit On

''' <summary>
''' Shows a unit's tenants and the postings for the chosen tenant.
''' </summary>
Friend Class OccupHistory
	Inherits System.Windows.Forms.Form

    Private Shared m_vb6FormDefInstance As OccupHistory
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            ' Set while DefInstance builds a new form, so that form becomes the default instance.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Every instance opens as a child of the startup MDI window.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

	Public Shared Property DefInstance() As OccupHistory
        Get
            ' A closed form is disposed, so a new one is built on next use.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New OccupHistory()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As OccupHistory)
            m_vb6FormDefInstance = value
		End Set
	End Property

    Private Sub ResHistory_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Me.Left = 0
        Me.Top = 0

        ' This sort order fixes the index order both unit lists share.
        DataAccess.retrieveDataSet("Select * From Units order by Address, [Unit]")
        ' If there are no records, then ignore the code
        If Not Global_Variables.objRows.IsClosed Then

            While Global_Variables.objRows.Read()

                ' UnitNumber and AddCombo1 are parallel lists: the text at an index in one belongs
                ' to the UnitId at the same index in the other, so both adds must stay paired.
                Dim strUnitNumber As String = Global_Variables.objRows.Item("Address")

                ' A blank unit shows the address alone; otherwise "address, unit".
                If Global_Variables.objRows.Item("Unit") <> "" Then
                    strUnitNumber = strUnitNumber & ", " & Global_Variables.objRows.Item("Unit")
                End If

                ' Add the item to the combo box
                UnitNumber.Items.Add(strUnitNumber)

                'Store the UnitId for later use
                AddCombo1.Items.Add(Global_Variables.objRows.Item("UnitId"))

            End While

            ' Close the database connection
            Global_Variables.objRows.Close()

        End If

    End Sub

    Private Sub UnitNumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitNumber.SelectedIndexChanged

        Dim strStatus As String

        Try

            ' Get the tenants for this unit
            DataAccess.retrieveDataSet( _
                "Select * From Tenant_Info where UnitId = " _
                & AddCombo1.Items.Item(UnitNumber.SelectedIndex))

            ' Make sure no pre-existing items are in the box
            AddList.Items.Clear()
            ' All three lists are cleared together to keep their indexes aligned.
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()

            ' If there are no records, then ignore the code
            If Not Global_Variables.objRows.IsClosed Then

                While Global_Variables.objRows.Read()

                    ' An OccType other than 0, 1 or 2 leaves the status from the previous row.
                    If Global_Variables.objRows.Item("OccType") = 0 Then
                        strStatus = "Potential"

                    ElseIf Global_Variables.objRows.Item("OccType") = 1 Then
                        strStatus = "Current"

                    ElseIf Global_Variables.objRows.Item("OccType") = 2 Then
                        strStatus = "Past"

                    End If

                    ' Draw a more visual item
                    AddList.Items.Add((Global_Variables.objRows.Item("FirstName") _
                        & " " _
                        & Global_Variables.objRows.Item("LastName") & " [" & strStatus & "]"))

                    ' These hidden lists hold the raw names at the same index as AddList, so the
                    ' posting query can match on first and last name without parsing the display
                    ' text.
                    ListBox1.Items.Add(Global_Variables.objRows.Item("FirstName"))
                    ListBox2.Items.Add(Global_Variables.objRows.Item("LastName"))

                End While

                ' Close the database connection
                Global_Variables.objRows.Close()

            End If

            'Make sure that they can't print the History unless they have something
            ' selected.
            Me.Print_Button.Visible = False

        Catch ex As Exception

            ' Display the error to the user.
            ErrorHandler.handleError(ex, True)

        End Try

    End Sub

    Private Sub AddList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AddList.SelectedIndexChanged

        Try

            ' Get rid of everything in the list
            ListView1.Items.Clear()

            ' Nothing more to show while no tenant is selected
            If AddList.SelectedIndex < 0 Then Exit Sub

            ' Collect the transactions done with this tenant
            DataAccess.retrieveDataSet("Select * From Post_Account where UnitId = " _
                & AddCombo1.Items.Item(UnitNumber.SelectedIndex) _
                & " And LastName = '" & Replace("" & ListBox2.Items.Item(AddList.SelectedIndex), "'", "''") _
                & "' And FirstName = '" & Replace("" & ListBox1.Items.Item(AddList.SelectedIndex), "'", "''") & "' order by [Date], PostId")

            Dim itemList As ListViewItem

            ' If there are no records, then ignore the code
            If Not Global_Variables.objRows.IsClosed Then

                ' Rows come oldest first and each is put at the top of the list, so the list shows the
                ' newest first and each row's balance is the balance after that posting. Example: a
                ' debit of 500, then a credit of 200, gives balances $500.00 then $300.00.
                Dim decTotal As Decimal

                ' Go through and add items to the listview
                While Global_Variables.objRows.Read()

                    ' Add the date column
                    itemList = Me.ListView1.Items.Insert(0, (Format(Global_Variables.objRows.Item("Date"), "MM/dd/yyyy")))

                    ' Add the description column
                    itemList.SubItems.Add(Global_Variables.objRows.Item("Desc"))

                    ' If the item is a credit, then add to the credit column.
                    ' Otherwise add to the cash column.
                    If Global_Variables.objRows.Item("PostType") = "Credit" Then

                        ' The blank debit cell keeps the credit under its header; subitems fill
                        ' Debit, Credit, Balance in that order.
                        itemList.SubItems.Add("")
                        itemList.SubItems.Add(Format(Global_Variables.objRows.Item("Currency"), "$###,###,##0.00"))

                        ' The total going down.
                        decTotal = decTotal - Global_Variables.objRows.Item("Currency")

                    Else

                        itemList.SubItems.Add(Format(Global_Variables.objRows.Item("Currency"), "$###,###,##0.00"))
                        itemList.SubItems.Add("")

                        decTotal = decTotal + Global_Variables.objRows.Item("Currency")

                    End If

                    ' Add the total last (order is important)
                    itemList.SubItems.Add(Format(decTotal, "$###,###,##0.00"))

                    itemList = Nothing

                End While

                ' Close the database connection
                Global_Variables.objRows.Close()

            End If

            ' Make sure that they can print the History now that they have something selected
            Me.Print_Button.Visible = True

        Catch ex As Exception

            ' Display the error to the user.
            ErrorHandler.handleError(ex, True)

        End Try

    End Sub

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click

        ' Close the form.

        Try

            Me.Close()

        Catch ex As Exception

            ' Display the error to the user.
            ErrorHandler.handleError(ex, True)

        End Try

    End Sub

    Private Sub Print_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_Button.Click

        Try

            PrintHistory()

        Catch ex As Exception

            ' Display the error to the user.
            ErrorHandler.handleError(ex, True)

        End Try

    End Sub

    Private Sub PrintHistory()

        ' Prints the history the list shows through the report preview, as View payments does:
        ' the unit and resident as the heading, one row per entry with its debit or credit.
        Dim strParams As String = "<ExtraData><Field1>" & safeData(UnitNumber.Text) & "</Field1><Field2>" & safeData(AddList.Text) & "</Field2></ExtraData><ParamBlock>"
        For Each objRow As ListViewItem In ListView1.Items
            strParams &= "<Data><Param1>" & objRow.Text & "</Param1><Param2>" & objRow.SubItems(1).Text & "</Param2>"
            If objRow.SubItems(2).Text <> "" Then
                strParams &= "<Param3>" & objRow.SubItems(2).Text & "</Param3><Param4>Debit</Param4></Data>"
            Else
                strParams &= "<Param3>" & objRow.SubItems(3).Text & "</Param3><Param4>Credit</Param4></Data>"
            End If
        Next
        handleReports("ViewPayment", strParams & "</ParamBlock>", "")

    End Sub
End Class
