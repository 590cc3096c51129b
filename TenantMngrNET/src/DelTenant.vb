' Lists tenants whose OccType is not 1 and deletes the ones the user selects. On load the form
' moves to the top-left corner and fills two parallel list boxes: ListBox1 shows "LastName,
' FirstName" and ListBox2 holds the TenantId at the same index. After a Yes/No prompt, the delete
' button maps each selected ListBox1 index to its ListBox2 id, removes that tenant's rows from
' Tenant_Demo and Tenant_Info, and then refills both lists. A shared DefInstance keeps one live
' form at a time.
Imports MyXPButton

Public Class DelTenant

    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The form opens as an MDI child of Startup.DefInst, and that parent is shown so the child
        ' has a visible container.
        MdiParent = Startup.DefInst
        DirectCast(Startup.DefInst, Form).Show()
    End Sub

#End Region

    Private Shared m_vb6FormDefInstance As DelTenant
    Private Shared m_InitializingDefInstance As Boolean

    Public Shared Property DefInstance() As DelTenant
        Get
            ' A new form is built when none exists or the last one was closed and disposed, so
            ' callers never receive a disposed instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New DelTenant()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As DelTenant)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub DelTenant_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Me.Top = 0 'Force it to the top corner
            Me.Left = 0 'Force it to the left corner
            retrieveSettings()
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

    Private Sub Save_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try
            If MsgBox("Are you sure that you want to delete these tenant(s)?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                ' This only works while the two lists stay index-aligned: selecting rows 0 and 2
                ' deletes the ids stored at ListBox2 positions 0 and 2.
                For i As Integer = 0 To ListBox1.SelectedItems.Count - 1
                    Dim TenantID As Integer = CInt(ListBox2.Items.Item(ListBox1.SelectedIndices(i)))
                    Dim FillData As String

                    FillData = "Delete from Tenant_Demo Where TenantId = " & CStr(TenantID)
                    Call updateDataSet(FillData)
                    FillData = "Delete from Tenant_Info Where TenantId = " & CStr(TenantID)
                    Call updateDataSet(FillData)

                Next

                ' Reloading drops the deleted names and realigns both lists.
                retrieveSettings()
            End If
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub retrieveSettings()
        Try
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()
            'Take a look at the tenant_Info table and find every tenant with an OccType other than 1
            Call retrieveDataSet("Select * From Tenant_Info Where OccType <> 1 order by [LastName], [FirstName]")
            ' A closed reader leaves both lists empty.
            If objRows.IsClosed Then
                Exit Sub
            End If
            While objRows.Read
                Dim customer As String = CStr(objRows.Item("Lastname") & ", " & objRows.Item("Firstname"))
                ListBox1.Items.Add(customer) 'List the last and first names in the visible Listbox
                ListBox2.Items.Add(objRows.Item("TenantId")) 'List the tenantId in a hidden Listbox underneath the last and first name Listbox
            End While
            objRows.Close()
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

End Class
