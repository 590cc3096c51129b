' Windows Forms window that keeps one shared default instance, created lazily by DefInstance or
' claimed by the constructor, so callers can reach a form without holding their own reference.
Option Strict Off
Option Explicit On
Friend Class CorrectAdd
	Inherits System.Windows.Forms.Form

    Dim WorkNumbers As Integer
    Dim HoldWorkNumberNow As String

	Public Sub New()
		MyBase.New()
		' A new form claims the default slot only while it is Nothing; DefInstance replaces a
		' disposed default.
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

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As CorrectAdd
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As CorrectAdd
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag makes the constructor store this new form as the default.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New CorrectAdd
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
