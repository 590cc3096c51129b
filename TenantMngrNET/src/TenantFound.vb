''' <summary>
''' A dialog with three buttons, each of which stores its own choice code (0, 1 or 2) in intStep on
''' the shared TransferTenant form and then closes this form.
''' </summary>
Public Class TenantFound
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As TenantFound
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As TenantFound
        Get
            ' Builds a new form when none exists yet or the previous one was disposed, so callers
            ' of DefInstance never receive a disposed instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag is true only while the constructor runs, marking construction through
                ' this property.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New TenantFound()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As TenantFound)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region


    Friend strUnit As String


    Private Sub MoveTenantOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveTenantOut.Click
        ' The step code is stored before Close, so the choice is already recorded by the time the
        ' form closes.
        TransferTenant.DefInstance.intStep = 0
        Me.Close()
    End Sub

    Private Sub MyXPButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyXPButton1.Click
        ' Codes 1 and 2 set the two other buttons apart from Move Tenant Out's 0.
        TransferTenant.DefInstance.intStep = 1
        Me.Close()
    End Sub

    Private Sub MyXPButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyXPButton2.Click
        TransferTenant.DefInstance.intStep = 2
        Me.Close()
    End Sub
End Class
