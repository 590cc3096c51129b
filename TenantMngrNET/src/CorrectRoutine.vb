' Holds a shared default instance of this form, which DefInstance builds on first use or the
' constructor adopts. The constructor adopts itself only while DefInstance is building it, or when
' this form's type declares the program entry point.
Option Strict Off
Option Explicit On
Friend Class CorrectRoutine
	Inherits System.Windows.Forms.Form
	Private Shared m_vb6FormDefInstance As CorrectRoutine
	Private Shared m_InitializingDefInstance As Boolean
	Dim WorkNumbers As Integer
    Dim HoldWorkNumberNow As String

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub

	Public Shared Property DefInstance() As CorrectRoutine
		Get
			' A closed and disposed form is replaced by a new one on the next access.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New CorrectRoutine()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As CorrectRoutine)
			m_vb6FormDefInstance = Value
		End Set
	End Property
End Class
