' Edits the four charge columns of one row in the ApplyCharges list view. intItem picks the row
' and must be set before Load runs, because both Load and OK index with it. Load copies sub-items
' 3 to 6 into the late, NSF, miscellaneous and masked text boxes, and OK writes those boxes back
' into the same sub-items before closing. Cancel closes without writing anything. Both handlers
' pass any exception to ErrorHandler.handleError.
Partial Public Class dlgCharge
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region " Access to default instance "

    Private Shared m_vb6FormDefInstance As dlgCharge
    Private Shared m_InitializingDefInstance As Boolean

    ''' <summary>
    ''' Builds a new shared form whenever none exists or the last one was disposed, so a closed
    ''' dialog is replaced on the next access.
    ''' </summary>
    Public Shared Property DefInstance() As dlgCharge
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New dlgCharge
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As dlgCharge)
            m_vb6FormDefInstance = Value
        End Set
    End Property

#End Region

    Friend intItem As Int32
#Region "Form Handling"
    Private Sub dlgCharge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A missing row or too few sub-items throws here, and the text boxes after the failing
            ' line keep their old text.
            LateCharge.Text = ApplyCharges.DefInstance.ListView1.Items(intItem).SubItems(3).Text
            NSFCharge.Text = ApplyCharges.DefInstance.ListView1.Items(intItem).SubItems(4).Text
            MiscCharge.Text = ApplyCharges.DefInstance.ListView1.Items(intItem).SubItems(5).Text
            MaskedTextBox1.Text = ApplyCharges.DefInstance.ListView1.Items(intItem).SubItems(6).Text

            ' Balloon help follows the global blnPopupHelp setting.
            If blnPopupHelp Then
                BalloonTip1.Enabled = True
            Else
                BalloonTip1.Enabled = False
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Try
            ' Writes into the same columns Load read from, so the row changes only when OK is
            ' clicked.
            ApplyCharges.DefInstance.ListView1.Items(intItem).SubItems(3).Text = LateCharge.Text
            ApplyCharges.DefInstance.ListView1.Items(intItem).SubItems(4).Text = NSFCharge.Text
            ApplyCharges.DefInstance.ListView1.Items(intItem).SubItems(5).Text = MiscCharge.Text
            ApplyCharges.DefInstance.ListView1.Items(intItem).SubItems(6).Text = MaskedTextBox1.Text

            Me.Close()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub
#End Region

End Class
