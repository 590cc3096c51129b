' Edits one row of Unit's ListView2: Save copies the seven text boxes into subitems 1 through 7 of
' the row whose index is in Unit.DefInstance.intInclude, then closes the form. A shared default
' instance is kept and recreated after disposal.
Option Strict Off
Option Explicit On
Public Class IncludeInfo

#Region "Constructor"
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
#End Region

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As IncludeInfo
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Builds a new form when none is stored or the stored one is disposed, so access after Close
    ''' yields a fresh, empty form.
    ''' </summary>
    Public Shared Property DefInstance() As IncludeInfo
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New IncludeInfo()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As IncludeInfo)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

#Region "Form Events"
    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Include Data"
    Private Sub Save_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try
            ' The index must name an existing row with at least eight subitems. If it names a row
            ' with only five subitems, subitems 1 through 4 are written before the exception, and
            ' the form stays open.
            Dim item As Integer = Unit.DefInstance.intInclude
            With Unit.DefInstance
                .ListView2.Items.Item(item).SubItems.Item(1).Text = Me.Acquired.Text
                .ListView2.Items.Item(item).SubItems.Item(2).Text = Me.warrantyExpires.Text
                .ListView2.Items.Item(item).SubItems.Item(3).Text = Me.WarrantyWork.Text
                .ListView2.Items.Item(item).SubItems.Item(4).Text = Me.SerialNumber.Text
                .ListView2.Items.Item(item).SubItems.Item(5).Text = Me.ModelNumber.Text
                .ListView2.Items.Item(item).SubItems.Item(6).Text = Me.InHouse.Text
                .ListView2.Items.Item(item).SubItems.Item(7).Text = Me.Color.Text
            End With
            ' Reached only after all seven writes succeed.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
#End Region
End Class
