' Keeps one shared default instance of this form, as VB6 did: DefInstance builds it on first use
' and again after disposal. The constructor makes the new form that instance when DefInstance is
' building it, or when no instance exists yet and this is the program's start-up form.
Option Strict Off
Option Explicit On
Friend Class AddVendor
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As AddVendor
	''' <summary>
	''' True only while the DefInstance getter runs New, so the constructor claims the default slot.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As AddVendor
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New AddVendor
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As AddVendor)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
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
	End Sub
#End Region 
End Class
