' Lets the user renew the lease on a rental unit: choosing a unit lists its tenants, loads the
' current lease dates and amounts, and pre-fills proposed new values. Save writes the new values
' to Units_Account and Units, can also record when rent was applied and for which month, and then
' offers to print a renewal agreement. The hidden combobox1 holds each unit's UnitId at the same
' index as its display text in UnitNumber, and every query takes the UnitId from there. Reads go
' through retrieveDataSet and then the objRows reader, writes go through updateDataSet, and each
' handler sends exceptions to handleError.
Imports System.Data.OleDb
Imports System.Globalization


Public Class LeaseRenewal
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The form becomes an MDI child of Startup.DefInst, and that parent is shown so the child
        ' has a visible container.
        MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

#End Region

    Private Shared m_vb6FormDefInstance As LeaseRenewal
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Lazily creates the shared instance and recreates it once the previous form has been
    ''' disposed, so callers always get a usable form.
    ''' </summary>
    Public Shared Property DefInstance() As LeaseRenewal
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New LeaseRenewal()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As LeaseRenewal)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    ''' <summary>
    ''' The order matters: clearSettings resets and disables the inputs, retrieveSettings fills the
    ''' unit list, and then the term choices are added.
    ''' </summary>
    Private Sub TransferTenant_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Left = 0
            Me.Top = 0
            clearSettings()
            retrieveSettings()
            attachComboItems()


        Catch ex As Exception
            handleError(ex, True)
        End Try


    End Sub
   
    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try
            Me.Close()
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' printRenewal runs before clearSettings because it reads UnitNumber.SelectedIndex, which
    ''' clearSettings sets to -1. The result of applyRent is not checked, so a failed rent
    ''' application still leads to the print prompt and the reset.
    ''' </summary>
    Private Sub Save_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try
            If SaveRenewal() Then
                ' applyRent runs only after the renewal has saved successfully, and it writes the
                ' renewal columns again along with RentApplied and RentForMonth.
                If ApplyImmed.Checked Then
                    applyRent()
                End If
                If MsgBox("Would you like to print a lease renewal form at this time?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    printRenewal()
                End If
                clearSettings()
            End If
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub Print_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_Button.Click
        Try
            printRenewal()
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub
    Private Sub printRenewal()
        Try
            ' The report receives the selected unit's UnitId, taken from combobox1 at the same
            ' index as the visible unit choice.
            handleReports("LeaseRenewalAgreement", CStr(Me.combobox1.Items(Me.UnitNumber.SelectedIndex)), "")
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub UnitNumber_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitNumber.SelectedIndexChanged
        Try

            Dim found As Boolean = False
            Dim strFullName As String
            Dim strSQL As String

            Listbox1.Items.Clear()
            ListBox2.Items.Clear()
            ' clearSettings sets the index to -1, which also fires this handler; this exit stops
            ' it there after the tenant lists are emptied.
            If Me.UnitNumber.SelectedIndex < 0 Then
                Exit Sub
            End If
            ' The UnitId comes from the parallel combobox1 list and is placed into the SQL without
            ' quotes, as a numeric value.
            strSQL = "Select * From Tenant_Info Where UnitId = " & Me.combobox1.Items(Me.UnitNumber.SelectedIndex)
            retrieveDataSet(strSQL)
            If Not objRows.IsClosed Then
                Do While objRows.Read
                    found = True
                    strFullName = objRows("Firstname") & " " & objRows("Lastname")
                    Listbox1.Items.Add(strFullName)
                    ' ListBox2 keeps each TenantId at the same index as the name shown in
                    ' Listbox1.
                    ListBox2.Items.Add(objRows("TenantId"))
                Loop
                objRows.Close()
            End If
            ' When a unit has no tenants, a placeholder row with id "-1" is added and the method
            ' exits early. The lease group stays disabled in that case and no lease data is
            ' loaded.
            If Not found Then
                Listbox1.Items.Add("There are no individuals in this unit.")
                ListBox2.Items.Add("-1")
                Exit Sub
            End If
            For Each ct As Control In Me.LeaseGroup.Controls
                ct.Enabled = True
            Next
            ' The old-value fields are disabled again right after the whole group is enabled, so
            ' they show the current lease as read-only while the new-value fields stay editable.
            oldLeaseStart.Enabled = False
            oldLeaseExpire.Enabled = False
            oldRent.Enabled = False
            oldDeposit.Enabled = False
            oldPetDeposit.Enabled = False
            Save_Button.Visible = True
            Print_Button.Visible = True

            LoadRenewal()


        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub
    Private Sub clearSettings()
        Try
            UnitNumber.SelectedIndex = -1
            UnitNumber.Text = ""
            Listbox1.Items.Clear()
            ListBox2.Items.Clear()
            LeaseTerm.SelectedIndex = -1
            ' Each date picker is reset to today, so the form shows no lease from an earlier unit.
            oldLeaseStart.Value = Format(Now, "MM/dd/yyyy")
            newLeasestart.Value = Format(Now, "MM/dd/yyyy")
            oldLeaseExpire.Value = Format(Now, "MM/dd/yyyy")
            newLeaseExpire.Value = Format(Now, "MM/dd/yyyy")
            oldRent.Text = ""
            newRent.Text = ""
            oldDeposit.Text = ""
            newDeposit.Text = ""
            oldPetDeposit.Text = ""
            newPetDeposit.Text = ""
            Save_Button.Visible = False
            Print_Button.Visible = False
            ' Every control in the lease group is disabled until a unit that has tenants is
            ' chosen.
            For Each ct As Control In Me.LeaseGroup.Controls
                ct.Enabled = False
            Next
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub
    Private Sub retrieveSettings()
        Try


            Dim strSQL As String
            UnitNumber.Items.Clear()
            combobox1.Items.Clear()

            ' Units are sorted by address and then unit, and the UnitId for each entry is added to
            ' combobox1 in the same loop so both lists keep the same indexes.
            strSQL = "Select * From Units order by [Address], [Unit]"
            retrieveDataSet(strSQL)
            If Not objRows.IsClosed Then
                Do While objRows.Read
                    Dim strOutput As String = objRows("Address") & ", " & objRows("Unit")
                    UnitNumber.Items.Add(strOutput)
                    combobox1.Items.Add(objRows("UnitId"))
                Loop
                objRows.Close()
            End If
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub
    Private Sub attachComboItems()
        'This subroutine puts the appropriate items into the combo boxes
        Try
            ' These values are month counts; LoadRenewal adds the stored term to the old
            ' expiration using DateInterval.Month.
            LeaseTerm.Items.Add("1")
            LeaseTerm.Items.Add("3")
            LeaseTerm.Items.Add("7")
            LeaseTerm.Items.Add("12")
            LeaseTerm.Items.Add("24")


        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub Listbox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Listbox1.SelectedIndexChanged
        Try



        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub
    Private Sub LoadRenewal()
        Try
            ' Dates are loaded only when the stored LeaseTerm is greater than zero; otherwise the
            ' date pickers keep the values they already had.
            retrieveDataSet("Select * From Units_Account where UnitId = " & CLng(Me.combobox1.Items(Me.UnitNumber.SelectedIndex)))
            If Not objRows.IsClosed Then
                Do While objRows.Read
                    LeaseTerm.Text = objRows("LeaseTerm")
                    If objRows("LeaseTerm") > 0 Then
                        oldLeaseStart.Value = IIf(IsDate(objRows("LeaseBegins")), Format(objRows("LeaseBegins"), "MM/dd/yyyy"), Format(Now(), "MM/dd/yyyy"))
                        ' The new lease starts on the first day of the month after the old
                        ' expiration. For example, an expiration on the 15th of one month gives a
                        ' new start on the 1st of the next month.
                        newLeasestart.Value = IIf(IsDate(objRows("LeaseExpiration")), Format(DateAdd(DateInterval.Month, 1, CDate(objRows("LeaseExpiration"))), "MM/01/yyyy"), Format(Now(), "MM/dd/yyyy"))
                        oldLeaseExpire.Value = IIf(IsDate(objRows("LeaseExpiration")), Format(objRows("LeaseExpiration"), "MM/dd/yyyy"), Format(Now(), "MM/dd/yyyy"))
                        ' The new expiration is the old expiration plus LeaseTerm months. For
                        ' example, a 12-month term moves the expiration forward by one year to the
                        ' same day of the month.
                        newLeaseExpire.Value = IIf(IsDate(objRows("LeaseExpiration")), Format(DateAdd(DateInterval.Month, CInt(objRows("LeaseTerm")), CDate(objRows("LeaseExpiration"))), "MM/dd/yyyy"), Format(Now(), "MM/dd/yyyy"))
                    End If
                Loop
                objRows.Close()
            End If
            retrieveDataSet("Select * From Units where UnitId = " & CLng(Me.combobox1.Items(Me.UnitNumber.SelectedIndex)))
            If Not objRows.IsClosed Then
                Do While objRows.Read
                    oldRent.Text = objRows("Rent")
                    oldDeposit.Text = objRows("Deposit")
                    oldPetDeposit.Text = objRows("PetDeposit")
                    ' The new amounts start out equal to the current rent, deposit and pet
                    ' deposit, so the user only needs to edit the values that change.
                    newRent.Text = objRows("Rent")
                    newDeposit.Text = objRows("Deposit")
                    newPetDeposit.Text = objRows("PetDeposit")
                Loop
                objRows.Close()
            End If
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

  
    ''' <summary>
    ''' Returns True only when both updates succeed. A -1 from updateDataSet counts as failure and
    ''' stops the method; if the first update fails, Units is not touched. An amount that cannot be
    ''' parsed makes sqlAmount throw while the SQL is still being built, so no update runs and the
    ''' method returns False.
    ''' </summary>
    Private Function SaveRenewal() As Boolean
        Try
            Dim intTrans As Integer
            Dim sSQL As String

            sSQL = "Update Units_Account Set "
            sSQL = sSQL & "LeaseTerm = '" & Replace(LeaseTerm.Text, "'", "''") & "'"
            sSQL = sSQL & ", LeaseBegins = '" & newLeasestart.Value & "'"
            sSQL = sSQL & ", LeaseExpiration = '" & newLeaseExpire.Value & "'"
            sSQL = sSQL & ", Rent = " & sqlAmount(newRent.Text)
            sSQL = sSQL & ", Deposit = " & sqlAmount(newDeposit.Text)
            sSQL = sSQL & ", PetDeposit = " & sqlAmount(newPetDeposit.Text)
            sSQL = sSQL & " Where UnitId = " & Me.combobox1.Items(Me.UnitNumber.SelectedIndex)
            intTrans = updateDataSet(sSQL)
            If intTrans = -1 Then
                SaveRenewal = False
                Exit Function
            End If
            ' Units also gets the new amounts, so the values LoadRenewal reads from this table
            ' later match the renewal.
            sSQL = "Update Units Set "
            sSQL = sSQL & "Rent = " & sqlAmount(newRent.Text)
            sSQL = sSQL & ", Deposit = " & sqlAmount(newDeposit.Text)
            sSQL = sSQL & ", PetDeposit = " & sqlAmount(newPetDeposit.Text)
            sSQL = sSQL & " Where UnitId = " & Me.combobox1.Items(Me.UnitNumber.SelectedIndex)
            intTrans = updateDataSet(sSQL)
            If intTrans = -1 Then
                SaveRenewal = False
                Exit Function
            End If

            SaveRenewal = True
        Catch ex As Exception
            handleError(ex, True)
            SaveRenewal = False
        End Try
    End Function
    Private Function applyRent() As Boolean
        Try
            Dim intTrans As Integer
            Dim sSQL As String

            sSQL = "Update Units_Account Set "
            sSQL = sSQL & "LeaseTerm = '" & Replace(LeaseTerm.Text, "'", "''") & "'"
            sSQL = sSQL & ", LeaseBegins = '" & newLeasestart.Value & "'"
            sSQL = sSQL & ", LeaseExpiration = '" & newLeaseExpire.Value & "'"
            sSQL = sSQL & ", Rent = " & sqlAmount(newRent.Text)
            sSQL = sSQL & ", Deposit = " & sqlAmount(newDeposit.Text)
            sSQL = sSQL & ", PetDeposit = " & sqlAmount(newPetDeposit.Text)
            sSQL = sSQL & ", RentApplied = '" & Format(Now, "MM/dd/yyyy") & "'"
            ' The month chosen in MonthApply is stored as the first day of that month, whatever
            ' day was picked.
            sSQL = sSQL & ", RentForMonth = '" & Format(MonthApply.Value, "MM/01/yyyy") & "'"
            sSQL = sSQL & " Where UnitId = " & Me.combobox1.Items(Me.UnitNumber.SelectedIndex)
            intTrans = updateDataSet(sSQL)
            If intTrans = -1 Then
                applyRent = False
                Exit Function
            End If
           
            applyRent = True
        Catch ex As Exception
            handleError(ex, True)
            applyRent = False
        End Try
    End Function
    Private Function sqlAmount(ByVal text As String) As String
        ' Reads currency-formatted text in the current culture and writes it back in invariant
        ' form so the SQL always uses a period as the decimal point. For example, in a US culture
        ' "$1,250.50" becomes "1250.50". Empty or non-numeric text raises an exception that the
        ' caller's Try block handles.
        Return Decimal.Parse(text, NumberStyles.Currency, CultureInfo.CurrentCulture).ToString(CultureInfo.InvariantCulture)
    End Function
    Private Sub ApplyImmed_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ApplyImmed.CheckedChanged
        Try
            ' The month picker is shown only while immediate application is checked, because only
            ' applyRent reads its value.
            MonthApply.Visible = ApplyImmed.Checked
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

End Class
