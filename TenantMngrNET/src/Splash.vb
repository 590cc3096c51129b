' Shows a splash form filled with registration details read from the registry, one of which is
' decrypted with the machine data-protection store. A shared instance is created on demand through
' DefInst, and blnStartup decides whether a click may close the form.
Option Strict On
Option Explicit On
Imports DPAPIHelper

Public Class Splash

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    Private Shared m_vb6FormDefInstance As Splash
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInst() As Splash
        Get
            ' A new form is built when none exists or the last one was disposed, so a closed
            ' splash can be shown again.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Splash()
                m_InitializingDefInstance = False
            End If
            Return m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Splash)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    '''<summary>Determines if this is the first time the form is opened.</summary>
    Friend blnStartup As Boolean = True
    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Grab the company registration information from the Windows registry.
            Dim SecureString As New DataProtection(Application.ProductName)
            Label3.Text = DataAccess.retrieveRegKey("Software\DordeTia Software\@WorkTools\Registration", "UserName")
            Label4.Text = DataAccess.retrieveRegKey("Software\DordeTia Software\@WorkTools\Registration", "CompanyName")
            Label6.Text = DataAccess.retrieveRegKey("Software\DordeTia Software\@WorkTools\Registration", "SerialNum")
            ' The edition type is stored encrypted, so it is decrypted with the machine store
            ' before being shown.
            Dim appType As String = SecureString.Decrypt(DataAccess.retrieveRegKey("Software\DordeTia Software\@WorkTools\Settings", "Type"), DPAPIHelper.DataProtection.Store.USE_MACHINE_STORE)
            Label5.Text = "@WorkTools - " & appType & " Edition"
            ' The timer is armed only on the startup showing.
            If blnStartup = True Then Timer1.Enabled = True
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The tick only switches the timer off, so it fires once.
            Timer1.Enabled = False
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub Splash_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Try
            ' A click closes the form only once blnStartup has been set to False.
            If Me.blnStartup <> True Then Me.Close()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub
End Class
