' A Windows form for recording a Credit or Debit adjustment against a rental unit's account.
' Loading the form fills a unit list, and choosing a unit lists its residents. Choosing a resident
' shows the unit's current balances and reveals the Save and Print buttons. Saving first updates
' Units_Account, then inserts a Post_Account record, then offers a receipt and resets the form.
' The form keeps unit ids and resident names in hidden lists that match the visible lists by
' index, and it reads query results through the shared objRows reader after each retrieveDataSet
' call.
Option Strict Off
Option Explicit On
Public Class Adjustments

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Not read or written anywhere in this form.
    ''' </summary>
    Dim UnitFound As Boolean
    ''' <summary>
    ''' Set from ListBox1 and ListBox2 when a resident is picked, and later used by SavePostAccount
    ''' for the name columns and description.
    ''' </summary>
    Dim FirstName As String
    Dim LastName As String

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Makes the form a child of the startup MDI window and shows that window, so the child has
        ' a visible parent.
        Me.MdiParent = Startup.DefInst
        CType(Startup.DefInst, System.Windows.Forms.Form).Show()
    End Sub
    Private Sub Adjustments_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            ' Places the form at the top-left of the MDI client area.
            Me.Left = 0
            Me.Top = 0
            UnitFound = False
            Me.DatePayment.Text = Format(Today, "MM/dd/yyyy")
            ' Each unit adds an "Address, Unit" label to UnitNumber and its UnitId to ComboBox1 at
            ' the same index. All later queries find the unit's id by reading ComboBox1 at
            ' UnitNumber.SelectedIndex.
            retrieveDataSet("Select * From Units order by [Unit]")
            If Not objRows.IsClosed Then
                While objRows.Read()
                    Dim tmpString As String = objRows.Item("Address") & ", " & objRows.Item("Unit")
                    UnitNumber.Items.Add(tmpString)
                    ComboBox1.Items.Add(objRows.Item("UnitId"))
                End While
                objRows.Close()
            End If

            ' Credit is added at index 0 and Debit at index 1. Because of this order,
            ' clearAllNow's SelectedIndex = 0 resets the type to Credit.
            AdjustmentType.Items.Clear()
            Dim strAdd As String
            strAdd = "Credit"
            Me.AdjustmentType.Items.Add(strAdd)
            strAdd = "Debit"
            Me.AdjustmentType.Items.Add(strAdd)

            ' The global blnPopupHelp setting turns the balloon tips on or off.
            If blnPopupHelp = True Then
                BalloonTip1.Enabled = True
            Else
                BalloonTip1.Enabled = False
            End If

        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub
#End Region

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As Adjustments
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As Adjustments
        Get
            ' Builds the instance on first use, and builds a new one once the previous form has
            ' been disposed, for example after it was closed.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Adjustments()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Adjustments)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Private Sub UnitNumber_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitNumber.SelectedIndexChanged
        Dim Occu As String
        Try
            ' Ignores a cleared selection, which clearAllNow causes by setting SelectedIndex to
            ' -1.
            If Me.UnitNumber.SelectedIndex < 0 Then
                Exit Sub
            End If
            retrieveDataSet("Select * From Tenant_Info where UnitId = " & ComboBox1.Items(Me.UnitNumber.SelectedIndex))
            Me.AddList.Items.Clear()
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()
            ' No resident is selected in the new list, so Save and Print wait for one.
            Command0.Visible = False
            Command1.Visible = False
            If Not objRows.IsClosed Then
                While objRows.Read()
                    ' Codes 0, 1 and 2 map to Potential, Current and Past. Occu is declared
                    ' outside the loop, so any other code reuses the previous row's label, or is
                    ' empty on the first row.
                    If objRows.Item("OccType") = 0 Then
                        Occu = "Potential"
                    ElseIf objRows.Item("OccType") = 1 Then
                        Occu = "Current"
                    ElseIf objRows.Item("OccType") = 2 Then
                        Occu = "Past"
                    End If
                    ' AddList, ListBox1 and ListBox2 grow together, so one index finds a
                    ' resident's display text, first name and last name.
                    AddList.Items.Add(objRows.Item("FirstName") & " " & objRows.Item("LastName") & " [" & Occu & "]")
                    ListBox1.Items.Add(objRows.Item("FirstName"))
                    ListBox2.Items.Add(objRows.Item("LastName"))
                End While
                objRows.Close()
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub AddList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddList.SelectedIndexChanged
        Try
            ' Reads the names from the hidden lists at the same index as the visible entry.
            If AddList.SelectedIndex > -1 And AddList.SelectedIndex < AddList.Items.Count Then
                Me.FirstName = ListBox1.Items(AddList.SelectedIndex)
                Me.LastName = ListBox2.Items(AddList.SelectedIndex)

                'Go out to the database and grab the current rent, deposit, latefees, other and Total
                retrieveDataSet("Select Rent, Deposit, LateFees, Other, (Rent+Deposit+LateFees+Other) as Total  From Units_Account where UnitId = " & ComboBox1.Items(Me.UnitNumber.SelectedIndex))
                If Not objRows.IsClosed Then
                    While objRows.Read()
                        _Label2_0.Text = Format(objRows.Item("Rent"), "$###,###,##0.00")
                        _Label2_1.Text = Format(objRows.Item("Deposit"), "$###,###,##0.00")
                        _Label2_2.Text = Format(objRows.Item("LateFees"), "$###,###,##0.00")
                        _Label2_3.Text = Format(objRows.Item("Other"), "$###,###,##0.00")
                        _Label2_4.Text = Format(objRows.Item("Total"), "$###,###,##0.00")
                    End While
                    objRows.Close()
                End If
            End If
            ' These lines sit outside the If, so any selection change shows the buttons. The later
            ' hiding in the unit handler and in clearAllNow runs after their list clears, so that
            ' hiding takes effect.
            Command0.Visible = True
            Command1.Visible = True
            ' Changes the Close button to Cancel, so Command2_Click resets the form instead of
            ' closing it.
            Command2.Text = "Cancel"
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub
    Private Sub PrintReceiptNow()
        Try

            'Create data string to send to report
            Dim strData As String = ""
            ' Builds an XML-style parameter block. The text fields pass through safeData, and the
            ' amounts are converted with CDec and formatted as currency. A non-numeric amount or
            ' date throws, and the handler below reports it.
            strData += "<ParamBlock>"
            strData += "<Data>"
            strData += "<Param1>" & safeData(Me.UnitNumber.Text) & "</Param1>"
            strData = strData & ("<Param2>" & safeData(AddList.SelectedItem) & "</Param2>")

            strData += "<Param3>" & Format(CDec(Me.RentPaid.Text), "$###,###,##0.00") & "</Param3>"
            strData += "<Param4>" & Format(CDec(Me.DepositPaid.Text), "$###,###,##0.00") & "</Param4>"
            strData += "<Param5>" & Format(CDec(Me.LateCharge.Text), "$###,###,##0.00") & "</Param5>"
            strData += "<Param6>" & Format(CDec(Me.OtherPaid.Text), "$###,###,##0.00") & "</Param6>"
            strData += "<Param7>" & Format(CDec(Me.TotalPaid.Text), "$###,###,##0.00") & "</Param7>"
            strData += "<Param8>" & Format(CDate(Me.DatePayment.Text), "MM/dd/yyyy") & "</Param8>"
            strData += "</Data>"
            strData += "</ParamBlock>"
            ' Passes the parameter block to handleReports under the report name AdjustmentReceipt.
            handleReports("AdjustmentReceipt", strData, "")
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    'This function will get the data entered in from screen and update the Units_Account table accordingly
    Private Function SaveAdjustment() As Boolean
        Try
            Dim strOperator As String
            ' A Credit subtracts the entered amounts from the balances, and a Debit adds them. For
            ' example, a Credit with Rent at 500 and RentPaid 100 leaves Rent at 400.
            If AdjustmentType.SelectedItem.Text = "Credit" Then
                strOperator = "-"
            Else
                strOperator = "+"
            End If
            Dim strUpdate As String
            strUpdate = "Update Units_Account Set "
            ' InvariantCulture forces a period as the decimal separator in the SQL text, whatever
            ' the user's locale.
            strUpdate = strUpdate & "Other = Other " & strOperator & " " & CDec(OtherPaid.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
            strUpdate = strUpdate & "Rent = Rent " & strOperator & " " & CDec(RentPaid.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
            strUpdate = strUpdate & "Deposit = Deposit " & strOperator & " " & CDec(DepositPaid.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
            strUpdate = strUpdate & "LateFees = LateFees " & strOperator & " " & CDec(LateCharge.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)

            strUpdate = strUpdate & " Where UnitId = " & ComboBox1.Items(UnitNumber.SelectedIndex)
            ' updateDataSet returning -1 counts as failure. Command0_Click then stops before
            ' anything is posted.
            If DataAccess.updateDataSet(strUpdate) = -1 Then
                Return False
            End If
            Return True

        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
            Return False
        End Try
    End Function
    'this function will save the post account table of when the person made their payment
    Private Function SavePostAccount() As Boolean
        Try
            Dim strType As String
            If AdjustmentType.SelectedItem.Text = "Credit" Then
                strType = "Credit"
            Else
                strType = "Debit"
            End If

            ' Single quotes in the names are doubled before being embedded in SQL. The date is
            ' written as MM/dd/yyyy in the invariant culture, and the posted amount comes from
            ' TotalPaid, not from the separate fields.
            Dim insert As String = "Insert into Post_Account (UnitId, FirstName, LastName, [Date], [Desc], PostType, Currency, CheckNo) VALUES (" & ComboBox1.Items(Me.UnitNumber.SelectedIndex) & ", '" & Replace(Me.FirstName, "'", "''") & "', '" & Replace(Me.LastName, "'", "''") & "', '" & CDate(Me.DatePayment.Text).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "', 'Received a payment from " & Replace(Me.FirstName, "'", "''") & " " & Replace(Me.LastName, "'", "''") & ".', '" & strType & "', " & CDec(Me.TotalPaid.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", '') "

            If DataAccess.updateDataSet(insert) = -1 Then
                Return False
            End If

            Return True
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
            Return False
        End Try
    End Function

    Private Sub clearAllNow()
        Try


            'Clear all fields
            UnitNumber.SelectedIndex = -1
            AddList.Items.Clear()
            ' The amount boxes reset to "0.00" so that CDec can parse them. The balance labels
            ' reset to "$0.00".
            Me.RentPaid.Text = "0.00"
            Me.DepositPaid.Text = "0.00"
            Me.LateCharge.Text = "0.00"
            Me.OtherPaid.Text = "0.00"
            Me.TotalPaid.Text = "0.00"
            _Label2_0.Text = "$0.00"
            _Label2_1.Text = "$0.00"
            _Label2_2.Text = "$0.00"
            _Label2_3.Text = "$0.00"
            _Label2_4.Text = "$0.00"
            AdjustmentType.SelectedIndex = 0
            Me.DatePayment.Text = Format(Today, "MM/dd/yyyy")
            Command1.Visible = False
            Command0.Visible = False
            ' Returns Command2 to Close, so the next click closes the form.
            Command2.Text = "Close"
            UnitNumber.Focus()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    'This would be used in the Cancel or Close buttons depending on if they filled anything out or not
    Private Sub Command2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command2.Click
        Try
            ' The caption acts as the state. "Cancel" means a resident was picked, so the form is
            ' reset; "Close" closes the form.
            If Command2.Text = "Close" Then
                Me.Close()
            Else
                clearAllNow()
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    'This will be the Save Adjustment button that will update the unit account and ask if the user wishes to print a receipt.
    Private Sub Command0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command0.Click
        Try
            ' The account update runs before the posting record. If SaveAdjustment fails, nothing
            ' is posted. If SavePostAccount fails, the balances have already changed, and the form
            ' keeps its fields because clearAllNow is skipped.
            If Not SaveAdjustment() Then
                Exit Sub
            End If
            If Not SavePostAccount() Then
                Exit Sub
            End If
            ' The receipt is built from the field values before they are cleared, so printing has
            ' to come before clearAllNow.
            If MsgBox("Do you wish to print a receipt for the tenant.", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                PrintReceiptNow()
            End If

            'Clear all fields
            clearAllNow()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub
    'This button will print a receipt
    Private Sub Command1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command1.Click
        Try
            ' Reprints from the current field values without saving anything.
            PrintReceiptNow()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub
    'Whenever the LostFocus event occurs on the textbox, this sub will automatically suggest the total to be payed
    Private Sub totalDetermined(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RentPaid.LostFocus, DepositPaid.LostFocus, LateCharge.LostFocus, OtherPaid.LostFocus
        Try
            ' Fires when any of the four amount boxes loses focus. For example, 100, 0, 25 and 0
            ' give "$125.00". A box holding non-numeric text makes CDec throw, and TotalPaid keeps
            ' its previous value.
            TotalPaid.Text = Format(CDec(RentPaid.Text) + CDec(DepositPaid.Text) + CDec(LateCharge.Text) + CDec(OtherPaid.Text), "$###,###,##0.00")
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub


End Class
