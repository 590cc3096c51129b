' Keeps one shared default instance of this form, built on demand, and makes every new instance a
' child of the startup MDI parent, which it also shows.
Option Strict Off
Option Explicit On
Partial Friend Class CorrectPMEdit
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' The flag is true only while the DefInstance getter is constructing, so that instance
			' is recorded as the default.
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
        Me.MdiParent = TenantMngr.NET.Startup.DefInst
        TenantMngr.NET.Startup.DefInst.Show()
	End Sub
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As CorrectPMEdit
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As CorrectPMEdit
		Get
			' Rebuilds the default when none exists or the previous form was disposed, such as
			' after being closed.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New CorrectPMEdit
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As CorrectPMEdit)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
End Class
