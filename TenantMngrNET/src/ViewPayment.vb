' Lets the user pick a unit, then one of its tenants, and lists that tenant's posted account
' entries newest first, with a button that sends the list to a report. Loading fills the visible
' unit list and, at the same indexes, a list of unit ids. Choosing a unit fills the tenant list
' and two lists of first and last names at matching indexes. Choosing a tenant runs a query by
' unit id and name. Each query goes through retrieveDataSet and is read row by row from objRows,
' which every handler closes once it has read all rows.
Option Strict Off
Option Explicit On
Public Class ViewPayment
    Inherits System.Windows.Forms.Form

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As ViewPayment
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Creates a new form when none exists or the held one has been disposed, so a closed form is
    ''' replaced on next access; the initializing flag is true only while that constructor runs.
    ''' </summary>
    Public Shared Property DefInstance() As ViewPayment
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New ViewPayment()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As ViewPayment)
            m_vb6FormDefInstance = Value
        End Set
    End Property

#End Region

#Region "Regional Variables"
    Dim UnitFound As Boolean
    Dim FirstName As String
    Dim LastName As String
#End Region

    Private Sub ViewPayment_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Try


            ' Puts the form in the top-left corner of the screen.
            Left = 0 : Top = 0

            UnitFound = False

            Call retrieveDataSet("Select * From Units order by [Unit]")

            ' Make sure the is still a query set
            If Not objRows.IsClosed Then
                ' Get the data
                Do While objRows.Read
                    ' Each unit shows as "Address, Unit" in UnitNumber while its UnitId goes into
                    ' ComboBox1 at the same position, so the id of the third unit listed is
                    ' ComboBox1.Items(2).
                    Dim strAddress As String = objRows("Address") & ", " & objRows("Unit")
                    UnitNumber.Items.Add(strAddress)
                    ComboBox1.Items.Add(objRows("UnitId"))
                Loop

                objRows.Close()
            End If

            ' Check to see if the helpbox is to be shown
            If blnPopupHelp Then
                ' The help balloon follows the blnPopupHelp setting each time the form loads.
                BalloonTip1.Enabled = True
            Else
                BalloonTip1.Enabled = False
            End If

        Catch ex As Exception
            Call handleError(ex, True)
        End Try
    End Sub

    Private Sub AddList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AddList.SelectedIndexChanged
        Try
            ' Clear the display box
            ListView1.Items.Clear()
            ' SelectedIndex is -1 when nothing is chosen, for example right after the tenant list
            ' is cleared, so no query runs then.
            If AddList.SelectedIndex > -1 And AddList.SelectedIndex < AddList.Items.Count Then
                ' Get the first and last name
                FirstName = ListBox1.Items.Item(AddList.SelectedIndex)
                LastName = ListBox2.Items.Item(AddList.SelectedIndex)

                ' Retrieve a data set of all the payments for this particular property
                Call retrieveDataSet("Select * From Post_Account where UnitId = " & ComboBox1.Items(UnitNumber.SelectedIndex) & " AND FirstName = '" & Replace(FirstName, "'", "''") & "' AND LastName = '" & Replace(LastName, "'", "''") & "' order by [Date] desc")

                ' Make sure the is still a query set
                If Not objRows.IsClosed Then
                    ' Get the data
                    Do While objRows.Read
                        Dim ListBoxRow As New System.Windows.Forms.ListViewItem
                        ListBoxRow.Text = Format(objRows("Date"), "MM/dd/yyyy")
                        ListBoxRow.SubItems.Add(objRows("Desc"))
                        ' An amount of 1234.5 shows as $1,234.50.
                        ListBoxRow.SubItems.Add(Format(objRows("Currency"), "$###,###,##0.00"))
                        ListBoxRow.SubItems.Add(objRows("PostType"))
                        ' PrintHistory reads these four columns by position, so their order must
                        ' stay date, description, amount, post type.
                        ListView1.Items.Add(ListBoxRow)
                        ListBoxRow = Nothing
                    Loop

                    objRows.Close()
                End If


            End If
        Catch ex As Exception
            Call handleError(ex, True)
        End Try
    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Try
            Me.Close()
        Catch ex As Exception
            Call handleError(ex, True)
        End Try
    End Sub

    Private Sub UnitNumber_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UnitNumber.SelectedIndexChanged
        Dim strOccType As String

        Try


            ' Clear the display box
            ListView1.Items.Clear()

            ' Retrieve a data set of all the people living there
            Call retrieveDataSet("Select * From Tenant_Info where UnitId = " & ComboBox1.Items(UnitNumber.SelectedIndex))

            ' Empty both lists
            AddList.Items.Clear()
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()

            ' Make sure the is still a query set
            If Not objRows.IsClosed Then
                ' Get the data
                Do While objRows.Read

                    ' OccType 0, 1 and 2 become the labels Potential, Current and Past in the
                    ' visible tenant entry.
                    If objRows("OccType") = 0 Then
                        strOccType = "Potential"
                    ElseIf objRows("OccType") = 1 Then
                        strOccType = "Current"
                    ElseIf objRows("OccType") = 2 Then
                        strOccType = "Past"
                    End If

                    AddList.Items.Add(objRows("FirstName") & " " & objRows("LastName") & " [" & strOccType & "]")
                    ' These adds must stay in step with AddList so one index finds the same tenant
                    ' in all three lists.
                    ListBox1.Items.Add(objRows("FirstName"))
                    ListBox2.Items.Add(objRows("LastName"))

                Loop

                objRows.Close()
            End If
        Catch ex As Exception
            Call handleError(ex, True)
        End Try


    End Sub

    ''' <summary>
    ''' Builds a tagged string for the report. ExtraData holds the unit text and the tenant name,
    ''' both passed through safeData. ParamBlock holds one Data element per list-view row, with
    ''' Param1 to Param4 taken from the four columns.
    ''' </summary>
    Private Sub PrintHistory()
        Dim A As Integer
        Try

            Dim strParams As String = ""
            Dim li As ListViewItem

            ' Add an invisible paramater for the display of who we ran this history for


            ' Get the first and last name
            FirstName = ListBox1.Items.Item(AddList.SelectedIndex)
            LastName = ListBox2.Items.Item(AddList.SelectedIndex)

            strParams = strParams & "<ExtraData>"
            strParams += "<Field1>" & safeData(UnitNumber.SelectedItem.Text) & "</Field1>"
            strParams += "<Field2>" & safeData(FirstName & " " & LastName) & "</Field2>"
            strParams += "</ExtraData>"

            strParams += "<ParamBlock>"

            ' With no rows listed, ParamBlock stays empty and the report gets only the header
            ' data.
            For A = 0 To ListView1.Items.Count - 1

                li = ListView1.Items(A)
                strParams = strParams & "<Data>"
                strParams += "<Param1>" & li.Text & "</Param1>"
                strParams += "<Param2>" & li.SubItems(1).Text & "</Param2>"
                strParams += "<Param3>" & li.SubItems(2).Text & "</Param3>"
                strParams += "<Param4>" & li.SubItems(3).Text & "</Param4>"

                strParams = strParams & "</Data>"

            Next A

            strParams = strParams & "</ParamBlock>"

            ' "ViewPayment" selects the report that handleReports builds from the tagged string.
            Call handleReports("ViewPayment", strParams, "")

        Catch ex As Exception
            Call handleError(ex, True)
        End Try

    End Sub
    Private Sub MyXPButton1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyXPButton1.Click
        Try
            ' Prints whatever the list view shows at this moment, with no new query.
            Call PrintHistory()
        Catch ex As Exception
            Call handleError(ex, True)
        End Try
    End Sub
End Class
