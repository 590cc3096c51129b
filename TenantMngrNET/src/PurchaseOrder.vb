' Holds a shared default instance of this form: DefInstance recreates it when missing or disposed,
' and the constructor claims the slot during that creation or when this is the start-up form.
Option Strict Off
Option Explicit On
Friend Class PurchaseOrder
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' True only inside DefInstance's getter, so the instance it builds becomes the
			' default.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any failure reading the entry point is ignored, leaving no default set.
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

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As PurchaseOrder
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As PurchaseOrder
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PurchaseOrder
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PurchaseOrder)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
End Class
