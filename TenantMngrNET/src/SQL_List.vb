Option Strict On
Option Explicit On
Imports SQLAdmin

''' <summary>
''' Lists the database servers found and writes the chosen name into SelectDatabase's serverName
''' box.
''' </summary>
Public Class SQL_List

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " VB6 Form Window Instance Management "
    '''***************************************************************
    '''* NOTE: Because you have used a startup form other than the 
    '''*       default instance of Form1, the following code was 
    '''*       inserted to ensure correct visibility and life-time
    '''*       management of the default instance of the startup
    '''*       form.
    '''*
    '''* It is recommended that you always refer to the default 
    '''* instance identifier (in this case, 'Form1.'). If the 
    '''* default instance of the startup form is overridden by a 
    '''* variable (eg, 'Dim Form1 As New Form1'), the default 
    '''* instance identifier will still refer to the original default
    '''* instance created by Windows Forms (though not necessarily
    '''* the active instance!). To remove the extra code block that 
    '''* follows, either revert back to using default instance 
    '''* identifiers (eg, 'Form1.') or specify a startup form other 
    '''* than Form1 in Project Properties.
    '''***************************************************************
    Private Shared m_vb6FormDefInstance As SQL_List
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Unlike Splash, every access also restores the window and brings it to the front.
    ''' </summary>
    Public Shared Property DefInst() As SQL_List
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New SQL_List()
                m_InitializingDefInstance = False
            End If
            m_vb6FormDefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
            m_vb6FormDefInstance.BringToFront()
            Return m_vb6FormDefInstance
        End Get
        Set(ByVal Value As SQL_List)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Private Sub SQL_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim listServers() As Object, serverNum As Long
            listServers = SqlLocator.GetServers
            ' Clear first so the list holds only this lookup's results.
            ListBox1.Items.Clear()
            ' Uses the array's own bounds, so a non-zero lower bound works and an empty array adds
            ' nothing. A Nothing result throws here and goes to the handler.
            For serverNum = listServers.GetLowerBound(0) To listServers.GetUpperBound(0)
                ' Array indices are Integer, so narrowing the Long counter cannot overflow.
                ListBox1.Items.Add(listServers(CInt(serverNum)))
            Next
        Catch ex As System.Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try
            Me.Close()
        Catch ex As System.Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub Save_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try
            ' SelectedItem is Nothing when no row is chosen, and that is passed on as the server
            ' name.
            SelectDatabase.DefInst.serverName.Text = CStr(ListBox1.SelectedItem)
            Me.Close()
        Catch ex As System.Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        Try
            ' Same effect as Accept; keep the two handlers in step.
            SelectDatabase.DefInst.serverName.Text = CStr(ListBox1.SelectedItem)
            Me.Close()
        Catch ex As System.Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub
End Class
