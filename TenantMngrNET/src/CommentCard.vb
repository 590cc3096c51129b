' Collects a prospective tenant's demographic answers from drop-down lists and text boxes, and
' stores them as one row in Tenant_Demo. Loading the form moves it to the top-left corner and
' fills the drop-downs. The Save button builds an insert statement from the controls' current text
' and closes the form only when the insert reports success. A shared default instance lets callers
' reuse one form and recreates it after disposal. Each event handler catches exceptions and passes
' them to ErrorHandler.handleError.
Imports System.Data.SqlClient
Public Class CommentCard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the shared form returned by DefInstance. It is replaced whenever it is Nothing or has
    ''' been disposed.
    ''' </summary>
    Shared m_vb6FormDefInstance As CommentCard
    ''' <summary>
    ''' True only while DefInstance is constructing a new form.
    ''' </summary>
    Shared m_InitializingDefInstance As Boolean

    Public Shared Property DefInstance() As CommentCard
        Get
            ' A closed form is disposed, so the next access builds a fresh one rather than
            ' returning a dead window.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New CommentCard()
                m_InitializingDefInstance = False
            End If
            Return m_vb6FormDefInstance
        End Get
        Set(ByVal Value As CommentCard)
            ' Assigning Nothing here makes the next Get create a new form.
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub CommentCard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Places the form at the top-left of its parent's client area.
            Me.Left = 0
            Me.Top = 0
            ' Load runs once per form instance, so each list is filled exactly once even when the
            ' form is reopened through DefInstance.
            attachFlatCombo()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        MdiParent = Startup.DefInst
        ' The form was just made a child of Startup.DefInst. Showing that parent gives the child a
        ' visible container.
        Startup.DefInst.Show()
    End Sub

    ''' <summary>
    ''' Fills seven drop-downs with fixed choices. saveComments stores each control's displayed
    ''' text, not an item index, so these strings are what reach the database.
    ''' </summary>
    Private Sub attachFlatCombo()
        Try

            TenantType.Items.Add("Married - w/ children")
            TenantType.Items.Add("Married - w/o children")
            TenantType.Items.Add("Single - male")
            TenantType.Items.Add("Single - female")

            Age.Items.Add("Under 21")
            Age.Items.Add("21 - 30")
            Age.Items.Add("31 - 40")
            Age.Items.Add("41 - 50")
            Age.Items.Add("51 - 70")
            Age.Items.Add("71+")

            Income.Items.Add("$0.00 to $14,999.00")
            Income.Items.Add("$15,000.00 to $24,999.00")
            Income.Items.Add("$25,000.00 to $34,999.00")
            Income.Items.Add("$35,000.00 to $49,999.00")
            Income.Items.Add("$50,000.00 to $64,999.00")
            Income.Items.Add("$65,000.00 to $79,999.00")
            Income.Items.Add("$80,000.00+")

            MediaSource.Items.Add("Apartment Guide")
            MediaSource.Items.Add("Drove by")
            MediaSource.Items.Add("Locator")
            MediaSource.Items.Add("Newspaper")
            MediaSource.Items.Add("Other")
            MediaSource.Items.Add("Radio")
            MediaSource.Items.Add("Signage")
            MediaSource.Items.Add("Tenant referral")
            MediaSource.Items.Add("TV")
            MediaSource.Items.Add("Yellow pages")

            MovedFrom.Items.Add("Condo")
            MovedFrom.Items.Add("House")
            MovedFrom.Items.Add("Other apt")
            MovedFrom.Items.Add("Out of state")
            MovedFrom.Items.Add("Parent's home")
            MovedFrom.Items.Add("Penthouse")
            MovedFrom.Items.Add("Ranch")
            MovedFrom.Items.Add("Within 1 mile")
            MovedFrom.Items.Add("Within city")
            MovedFrom.Items.Add("Within state")

            ReasonMove.Items.Add("Activities")
            ReasonMove.Items.Add("Allows families")
            ReasonMove.Items.Add("Allows pets")
            ReasonMove.Items.Add("Attractive floorplan")
            ReasonMove.Items.Add("Close to schools")
            ReasonMove.Items.Add("Close to work")
            ReasonMove.Items.Add("Friend(s) at apartments")
            ReasonMove.Items.Add("Good management")
            ReasonMove.Items.Add("Good rental rate")
            ReasonMove.Items.Add("Other")
            ReasonMove.Items.Add("Security")
            ReasonMove.Items.Add("Separate singles area")

            Employ.Items.Add("Labor")
            Employ.Items.Add("Technical")
            Employ.Items.Add("Professional")
            Employ.Items.Add("Clerical")
            Employ.Items.Add("Sales")
            Employ.Items.Add("Administration")
            Employ.Items.Add("Management")
            Employ.Items.Add("Retired")
            Employ.Items.Add("Student")
            Employ.Items.Add("Military")
            Employ.Items.Add("Other")

        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the insert succeeds. Returns False when updateDataSet reports -1, or after
    ''' reporting a caught exception.
    ''' </summary>
    Private Function saveComments() As Boolean
        Try
            Dim sql As String
            ' Each single quote in the text values is doubled, so "Parent's home" stays inside its
            ' quoted literal. TenantId is always 0. Both dates are wrapped in # delimiters: the
            ' needed date is inserted exactly as typed, and the current date is formatted as
            ' two-digit month, two-digit day and four-digit year.
            sql = "Insert into Tenant_Demo (TenantId, [Type], Age, Income, Media, Moved, Reason, Employment, Firstname, Lastname, Phone, Needed, [Date]) Values (0, '" & Replace(TenantType.Text, "'", "''") & "', '" & Replace(Age.Text, "'", "''") & "', '" & Replace(Income.Text, "'", "''") & "', '" & Replace(MediaSource.Text, "'", "''") & "', '" & Replace(MovedFrom.Text, "'", "''") & "', '" & Replace(ReasonMove.Text, "'", "''") & "', '" & Replace(Employ.Text, "'", "''") & "', '" & Replace(firstname.Text, "'", "''") & "', '" & Replace(lastname.Text, "'", "''") & "', '" & Replace(phonenumber.Text, "'", "''") & "', #" & dateneeded.Text & "#, #" & Format(Now(), "MM/dd/yyyy") & "#)"
            ' A result of -1 is treated as failure, and any other value as success.
            If DataAccess.updateDataSet(sql) = -1 Then : Return False
            Else : Return True
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
            Return False
        End Try
    End Function

    Private Sub Save_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try
            ' On failure the form stays open, so the entries remain and the user can try again.
            If saveComments() = True Then : Me.Close()
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try
            ' Closes without saving, and the entered values are discarded.
            Me.Close()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub
End Class
