' Provides a lazily created shared default EditInventory form and makes each instance an MDI child
' of Startup's default form.
Option Strict Off
Option Explicit On

Friend Class EditInventory
	Inherits System.Windows.Forms.Form
	Private Shared m_vb6FormDefInstance As EditInventory
	Private Shared m_InitializingDefInstance As Boolean
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' This flag is set while DefInstance's getter constructs, so the new form claims the
			' default slot.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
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
        ' Showing the parent gives the child a visible container.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub
    Public Shared Property DefInstance() As EditInventory
        Get
            ' A disposed form is replaced with a fresh instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New EditInventory()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As EditInventory)
            ' Assigning Nothing makes the next Get create a new form.
            m_vb6FormDefInstance = Value
        End Set
    End Property
End Class
