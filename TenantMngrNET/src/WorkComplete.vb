''' <summary>
''' Keeps one shared default form: DefInstance builds a new one when none is stored or the stored
''' one is disposed, and the constructor registers itself when DefInstance is building it or when
''' this is the start-up form.
''' </summary>
Friend Class WorkComplete
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' The flag is true only inside DefInstance's own New call, so that instance always
			' becomes the default.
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

	Private WorkNumbers As Integer
	Private HoldWorkNumberNow As String

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As WorkComplete
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As WorkComplete
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New WorkComplete
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As WorkComplete)
			' Assigning Nothing makes the next read build a fresh form.
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
End Class
