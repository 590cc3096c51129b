' Form that exposes one shared default instance through DefInstance. The constructor adopts itself
' as that instance when DefInstance is building it, or when this form's type declares the
' assembly's entry point. On load the form moves to the screen's top-left corner, then runs grid
' setup before loading the list.
Option Strict Off
Option Explicit On
Friend Class InventoryList
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            ' This flag is True only while the DefInstance getter is constructing, so that object
            ' becomes the default.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' EntryPoint is Nothing when there is no entry point, and the resulting
                    ' exception is swallowed, leaving the default unset.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As InventoryList
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As InventoryList
        Get
            ' A missing or disposed form is replaced with a new one, so the getter never returns a
            ' disposed form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New InventoryList()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As InventoryList)
            m_vb6FormDefInstance = value
        End Set
    End Property
#End Region

    Private Sub InventoryList_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Left = 0
            Top = 0
            SetupInventoryGrid()
            LoadInventoryList()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SetupInventoryGrid()
    End Sub

    Private Sub SaveInventoryList()
    End Sub

    Private Sub LoadInventoryList()
    End Sub

End Class
