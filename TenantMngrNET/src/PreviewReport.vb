''' <summary>
''' Preview window for the reports: createXMLForReport hands the laid-out report document to
''' objViewer and shows this form as a dialog.
''' </summary>
Public Class PreviewReport
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Shared m_vb6FormDefInstance As PreviewReport
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As PreviewReport
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PreviewReport()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PreviewReport)
            m_vb6FormDefInstance = Value
        End Set
    End Property

End Class
