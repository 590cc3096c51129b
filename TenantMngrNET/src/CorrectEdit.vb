' Keeps a shared default instance of this form, which the DefInstance getter creates again
' whenever it is missing or disposed. Each new instance becomes an MDI child of Startup's default
' instance and shows that parent.
Partial Friend Class CorrectEdit
	Inherits System.Windows.Forms.Form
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
		Me.MdiParent = Startup.DefInst
		Startup.DefInst.Show
    End Sub
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As CorrectEdit
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As CorrectEdit
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' While this flag is set, the constructor stores itself as the default instance
				' before InitializeComponent runs.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New CorrectEdit
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
End Class
