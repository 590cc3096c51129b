''' <summary>
''' Login dialog shown at start when Company_Info.UseSecurity is 1. A user name and password
''' that match a row of Users set blnLoginSuccess and the user's transactions.
''' </summary>
Public Class Login
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Shared m_vb6FormDefInstance As Login
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInst() As Login
        Get
            ' A new form is built only when none exists or the last one was disposed; otherwise
            ' every caller gets the same instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Login()
                m_InitializingDefInstance = False
            End If
            DefInst = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Login)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub Login_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag is cleared each time a dialog loads, so it reflects only the attempts made in
        ' that dialog.
        blnLoginSuccess = False
    End Sub

    Private Sub Login_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Login_Button.Click
        Try
            ' The typed name goes in as a query parameter, and the matching rows come back through
            ' the shared objRows reader.
            retrieveDataSet("Select * From Users Where [User] = ?", userName.Text)
            If Not objRows.IsClosed Then
                While objRows.Read()
                    ' Every row with that name is tried. A row whose decrypted password equals the
                    ' typed text exactly sets success, and the last such row supplies
                    ' securityTransactions.
                    If CryptoClass.DecryptTripleDES(objRows("Password")) = password.Text Then
                        blnLoginSuccess = True
                        securityTransactions = CryptoClass.DecryptTripleDES(objRows("Transactions"))
                    End If
                End While
                objRows.Close()
            End If

            If blnLoginSuccess Then
                Me.Close()
            Else
                MsgBox("Your user name or password is incorrect.  Please try again.")
            End If
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

End Class
