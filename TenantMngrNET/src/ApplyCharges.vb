' Lists each unit that has a current tenant (OccType 1) with its rent and account total, lets the
' user stage charges per unit, and writes them to Units_Account. Each ListView row holds the
' address, rent and total owed, then a late fee, two amounts added to Other, and a rent charge,
' with the UnitId kept in its Tag. The late-charge button fills the late fee column for units that
' owe money and sets accessFees, which makes saving also record the late-fee date and refresh the
' startup form's date links.
Imports System.Data.SqlClient

Public Class ApplyCharges
    Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
	End Sub

#Region " Upgrade Support "
	Private Shared m_vb6FormDefInstance As ApplyCharges
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As ApplyCharges
		Get
			' Creates a new form when none exists or the previous one was closed and disposed, so
			' callers always get an instance they can show.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New ApplyCharges
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As ApplyCharges)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

    Private UnitFound As Boolean
    Private FirstName As String
    Private LastName As String
    Private itmX As ListViewItem
    Private accessFees As Boolean = False

    Private Sub ApplyCharges_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'places the window in the top left corner
            Me.Left = 0
            Me.Top = 0

            'initialize the variables
            Me.UnitFound = False

            'retrieve the data, one row per unit however many current tenants it has
            retrieveDataSet("SELECT DISTINCT Units.Address + ', ' + Units.Unit AS Addr, Units.Rent, Units.UnitID, Units_Account.Rent + Units_Account.Deposit + Units_Account.PetDeposit + Units_Account.LateFees + Units_Account.Other AS TotalAmt, Units.Address, Units.Unit FROM ((Tenant_Info INNER JOIN Units ON Tenant_Info.UnitId = Units.UnitId) INNER JOIN Units_Account ON Units.UnitId = Units_Account.UnitId) WHERE (Tenant_Info.OccType = 1) ORDER BY units.Address, units.unit")
            ' Rows are read from objRows, the reader that retrieveDataSet fills. All four charge
            ' columns start at 0.00.
            If Not objRows.IsClosed Then
                Do While objRows.Read
                    Dim HomeAddr As String = objRows("Addr")
                    itmX = New ListViewItem()
                    itmX.Text = HomeAddr
                    ' The format adds thousands separators and two decimals, so 1234.5 becomes
                    ' 1,234.50, which CDbl later reads back as a number.
                    itmX.SubItems.Add(Format(objRows("Rent"), "###,###,##0.00"))
                    itmX.SubItems.Add(Format(objRows("TotalAmt"), "###,###,##0.00"))
                    itmX.SubItems.Add("0.00")
                    itmX.SubItems.Add("0.00")
                    itmX.SubItems.Add("0.00")
                    itmX.SubItems.Add("0.00")
                    ' The UnitId in Tag is what SaveChanges puts in each row's WHERE clause.
                    itmX.Tag = objRows("UnitId")
                    ListView1.Items.Add(itmX)
                    itmX = Nothing
                Loop
                objRows.Close()
            End If

            'set the popup help
            If blnPopupHelp = True Then
                BalloonTip1.Enabled = True
            Else
                BalloonTip1.Enabled = False
            End If
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Try
            If ListView1.SelectedItems(0).Index > -1 Then
                ' The selected row's index is passed to dlgCharge before it is shown modally. With
                ' no row selected, SelectedItems(0) throws and handleError reports it.
                dlgCharge.DefInstance.intItem = ListView1.SelectedItems(0).Index
                dlgCharge.DefInstance.ShowDialog()
            End If
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub MyXPButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyXPButton2.Click
        Try
            Dim x As Integer
            For x = 0 To ListView1.Items.Count - 1 Step 1
                ' Only units whose total owed is above zero get the late charge, so a unit showing
                ' 0.00 is skipped. The late fee column is overwritten rather than added to, so
                ' pressing the button twice does not double the fee.
                If CDbl(ListView1.Items(x).SubItems(2).Text) > 0 Then
                    ListView1.Items(x).SubItems(3).Text = Format(curLateChargeAmt, "###,###,##0.00")
                End If
            Next
            ' Records that late fees were assessed so that SaveChanges also stores the date.
            accessFees = True
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        'Close the window without applying any fees
        Me.Close()
    End Sub

    Private Sub SaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveChanges.Click
        Try
            Dim x As Integer
            Dim Str As String
            For x = 0 To ListView1.Items.Count - 1 Step 1
                'add the charges to the unit's account
                Str = "Update Units_Account Set "
                ' Because & binds more loosely than +, columns 4 and 5 are summed first: 25.00 and
                ' 10.00 produce "Other = Other + 35".
                Str = Str & "Other = Other + " & CDbl(ListView1.Items(x).SubItems(4).Text) + CDbl(ListView1.Items(x).SubItems(5).Text) & ", "
                Str = Str & "Rent = Rent + " & CDbl(ListView1.Items(x).SubItems(6).Text) & ", "
                Str = Str & "LateFees = LateFees + " & CDbl(ListView1.Items(x).SubItems(3).Text)
                Str = Str & " Where UnitId = " & ListView1.Items(x).Tag
                ' A result of -1 stops the loop and leaves the window open. Rows already written
                ' have had their charges cleared, so saving again applies only the rest.
                If updateDataSet(Str) = -1 Then
                    Exit Sub
                End If
                ' A saved unit's charges are cleared so that saving again does not re-add them.
                ListView1.Items(x).SubItems(3).Text = "0.00"
                ListView1.Items(x).SubItems(4).Text = "0.00"
                ListView1.Items(x).SubItems(5).Text = "0.00"
                ListView1.Items(x).SubItems(6).Text = "0.00"
            Next
            ' Runs only when late charges were applied. It stores the current time as
            ' LastLateFees, sets dtLateFees to match, and has the startup form recompute its date
            ' links.
            If accessFees = True Then
                Str = "Update Company_Info Set "
                Str = Str & "LastLateFees = '" & Now & "'"
                Str = Str & " Where CompanyId = " & intCompanyId
                If updateDataSet(Str) = -1 Then
                    Exit Sub
                End If
                dtLateFees = Now
                Startup.DefInst.determineDateLinks()
            End If
            'close this window
            Me.Close()
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub
End Class
