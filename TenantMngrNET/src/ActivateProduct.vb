' Lets the user activate with a serial number, or close the form through one of two other buttons,
' and leaves the outcome in Global_Variables.intProductTry: 0 after a serial that validates to 2,
' 1 from MyXPButton2 and 2 from MyXPButton3. On load, a progress bar shows
' Global_Variables.intTrialDays against a count of 30. blnStartup decides whether MyXPButton2 is
' hidden or only disabled once that count passes 30, so the caller must set it before the form
' loads.
Imports System.IO
Public Class ActivateProduct
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True by default; set it to False to hide MyXPButton2 on load.
    ''' </summary>
    Friend blnStartup As Boolean = True

#Region " Default Instance "

    'This was added automatically in VB6 to VB.NET conversion
    Private Shared m_vb6FormDefInstance As ActivateProduct
    Private Shared m_InitializingDefInstance As Boolean

    ''' <summary>
    ''' Creates a new form when none exists or the previous one was disposed, so a closed form is
    ''' never returned.
    ''' </summary>
    Public Shared Property DefInst() As ActivateProduct
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New ActivateProduct()
                m_InitializingDefInstance = False
            End If
            Return m_vb6FormDefInstance
        End Get
        Set(ByVal Value As ActivateProduct)
            m_vb6FormDefInstance = Value
        End Set
    End Property

#End Region

    Private Sub MyXPButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyXPButton3.Click
        Try
            Global_Variables.intProductTry = 2
            Me.Close()

        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub MyXPButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyXPButton1.Click
        Try
            ' The first click only shows the serial entry field and relabels the button; the next
            ' click validates the serial.
            If MyXPButton1.Text = "Purchase" Then
                MyXPButton1.Text = "Activate"
                Me.Label2.Visible = True
                Me.TextBox1.Visible = True
                Return
            End If

            Dim retVal As Integer = Globals.validateSerial(Me.TextBox1.Text)
            ' Any other return value leaves the form open with no message.
            If retVal = 2 Then
                DataAccess.editRegKey("Software\DordeTia Software\@WorkTools\Registration", "SerialNum", TextBox1.Text)
                DataAccess.editRegKey("Software\DordeTia Software\@WorkTools\Registration", "FS", "0")
                ' Runs after both registry writes, so if the delete throws, handleError runs,
                ' intProductTry is left unchanged and the form stays open.
                File.Delete(Environment.SystemDirectory & "\msvb43.dll")

                Global_Variables.intProductTry = 0
                Me.Close()
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try

    End Sub

    Private Sub MyXPButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyXPButton2.Click
        Try
            Global_Variables.intProductTry = 1
            Me.Close()

        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub ActivateProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If blnStartup = False Then
                Me.MyXPButton2.Visible = False
                Me.Progress1.Value = Global_Variables.intTrialDays
                ' For example, 12 trial days gives the text "18 Days Left".
                Me.Progress1.TextItem = CStr(30 - Global_Variables.intTrialDays) & " Days Left"
            Else
                ' Beyond 30 days MyXPButton2 stays visible but is disabled.
                If Not Global_Variables.intTrialDays <= 30 Then

                    Me.MyXPButton2.Enabled = False
                End If
                Me.Progress1.Value = Global_Variables.intTrialDays
                Me.Progress1.TextItem = CStr(30 - Global_Variables.intTrialDays) & " Days Left"
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub
End Class
