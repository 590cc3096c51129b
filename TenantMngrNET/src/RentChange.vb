''' <summary>
''' Changes the rent of a unit: the unit is picked from the list, its current rent is shown, and
''' Save writes the new rent to Units.
''' </summary>
Public Class RentChange
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The form opens as an MDI child of the Startup window, and Startup is shown so the child
        ' has a visible parent.
        MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

    Private Shared m_vb6FormDefInstance As RentChange
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As RentChange
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New RentChange()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As RentChange)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub RentChange_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each time it loads, the form is placed at the top left of the parent's client area.
            Me.Left = 0
            Me.Top = 0
            retrieveSettings()
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub retrieveSettings()
        Try
            ' combobox1 holds each unit's UnitId at the same index as its text in UnitNumber.
            UnitNumber.Items.Clear()
            combobox1.Items.Clear()
            oldRent.Text = ""
            newRent.Text = ""
            retrieveDataSet("Select * From Units order by [Address], [Unit]")
            If Not objRows.IsClosed Then
                Do While objRows.Read
                    ' Each row adds to both lists in the same pass, so an index in UnitNumber
                    ' always finds that unit's UnitId in combobox1. Adding to only one list would
                    ' shift every later unit.
                    UnitNumber.Items.Add(objRows("Address") & ", " & objRows("Unit"))
                    combobox1.Items.Add(objRows("UnitId"))
                Loop
                objRows.Close()
            End If
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub UnitNumber_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitNumber.SelectedIndexChanged
        Try
            ' An index of -1 means no unit is selected, and using it on combobox1 would throw.
            If UnitNumber.SelectedIndex < 0 Then Exit Sub
            retrieveDataSet("Select Rent From Units Where UnitId = ?", combobox1.Items(UnitNumber.SelectedIndex))
            If Not objRows.IsClosed Then
                Do While objRows.Read
                    ' If more than one row matched, the rent of the last one read would be shown.
                    oldRent.setText(objRows("Rent"))
                Loop
                objRows.Close()
            End If
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub Save_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try
            ' The money box shows an emptied entry as 0.00.
            If UnitNumber.SelectedIndex < 0 OrElse newRent.Text = "" OrElse CDbl(newRent.Text) = 0 Then
                ' A value of 0, such as the 0.00 an emptied box shows, gets this prompt. Text that
                ' is not a number makes CDbl throw into handleError instead.
                MsgBox("Please select a unit and enter in its new rent.")
                Exit Sub
            End If
            ' A result of -1 is taken as failure: the method leaves without the success message
            ' and keeps the entries.
            If updateDataSet("Update Units Set Rent = ? Where UnitId = ?", CDbl(newRent.Text), combobox1.Items(UnitNumber.SelectedIndex)) = -1 Then
                Exit Sub
            End If
            MsgBox("The rent has been changed.")
            ' Reloading clears the selection and both rent boxes, ready for the next change.
            retrieveSettings()
        Catch ex As Exception
            handleError(ex, True)
        End Try
    End Sub

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Me.Close()
    End Sub

End Class
