''' <summary>
''' Keeps one shared default instance: DefInstance builds a new form when none exists or the stored
''' one is disposed, and the constructor claims that slot when DefInstance is building it or when
''' this type declares the assembly's entry point.
''' </summary>
Friend Class AddInventory
    Inherits System.Windows.Forms.Form

    Private WorkNumbers As Integer ' instance variable for class

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As AddInventory
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As AddInventory
        Get
            ' Closing disposes a form, so DefInstance then returns a fresh one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' Tells the constructor to store itself before New returns.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New AddInventory()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As AddInventory)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception while reading the entry point is swallowed, leaving the slot
                ' empty.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
