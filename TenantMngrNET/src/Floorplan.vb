' A form that lists floorplan records in a list view and lets the user add, edit and delete them.
' retrievePlans rebuilds the list and resets the edit state. A mouse-up on the list stores the
' selected row's FloorplanId and position, then opens a shared context menu. The Friend methods
' act on that stored id, so a row must be selected before editFloorplan, delFloorplan or a save.
' Query results are read from Global_Variables.objRows after each DataAccess.retrieveDataSet call.
Option Strict Off
Option Explicit On

Public Class Floorplan
    Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
    ''' <summary>
    ''' Cached instance handed out by DefInstance.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As Floorplan
    ''' <summary>
    ''' True only while DefInstance is constructing a new instance.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As Floorplan
        Get
            ' A closed and disposed form is replaced, so the next access after closing builds a
            ' fresh form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Floorplan()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Floorplan)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' True from editFloorplan until a save or a confirmed cancel; it makes Close_Button cancel the
    ''' edit instead of closing the form.
    ''' </summary>
    Dim blnEditingFloorplan As Boolean = False
    ''' <summary>
    ''' FloorplanId taken from the selected item's Tag; reset to 0, and used in the WHERE clauses
    ''' for load, update and delete.
    ''' </summary>
    Dim intSelected As Long
    ''' <summary>
    ''' List position of the selected item, used only for the delete confirmation text; reset to -1.
    ''' </summary>
    Dim intIndex As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.MdiParent = Startup.DefInst
        ' The form becomes a child of Startup.DefInst, and that parent is shown as well.
        Startup.DefInst.Show()

    End Sub

    Private Sub Floorplan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Top = 0
            Me.Left = 0
            ' The list is filled on every load.
            Call retrievePlans()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the edit fields and selection state, then rebuilds the list from the table sorted by
    ''' name.
    ''' </summary>
    Private Sub retrievePlans()
        Try
            'initialize the labels
            Save_Button.Visible = False
            Close_Button.Text = "Close"
            blnEditingFloorplan = False
            intSelected = 0
            FloorplanName.Text = ""
            Bedrooms.Text = ""
            Bathrooms.Text = ""
            Rent.Text = ""
            Deposit.Text = ""
            Comments.Text = ""
            intIndex = -1

            ListView1.Items.Clear()

            DataAccess.retrieveDataSet("Select * From FloorPlan order by [Floorplan]")

            ' The reader is only consumed when it is open, and it is closed after the last row.
            If Not (Global_Variables.objRows.IsClosed) Then
                Do While Global_Variables.objRows.Read()

                    Dim item As New ListViewItem
                    item.Text = Global_Variables.objRows("Floorplan")
                    item.SubItems.Add(Global_Variables.objRows("Bedrooms"))
                    item.SubItems.Add(Global_Variables.objRows("Bathrooms"))
                    ' For example, a value of 1234.5 is shown as "1,234.50".
                    item.SubItems.Add(Format(Global_Variables.objRows("SquareFoot"), "###,###,##0.00"))
                    item.SubItems.Add(Format(Global_Variables.objRows("Rent"), "###,###,##0.00"))
                    item.SubItems.Add(Format(Global_Variables.objRows("Deposit"), "###,###,##0.00"))
                    item.SubItems.Add(Global_Variables.objRows("Comments"))
                    ' The Tag carries the row key that the mouse-up handler copies into
                    ' intSelected.
                    item.Tag = Global_Variables.objRows("FloorplanId")
                    ListView1.Items.Add(item)
                    item = Nothing

                Loop

                Global_Variables.objRows.Close()

            End If

        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

#Region "Close_Button"

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try
            If blnEditingFloorplan Then
                ' Answering No leaves the fields and edit mode as they are.
                If MsgBox("Are you sure you wish to cancel editing this floorplan?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    Save_Button.Visible = False
                    Close_Button.Text = "Close"
                    blnEditingFloorplan = False
                    intSelected = 0
                    FloorplanName.Text = ""
                    Bedrooms.Text = ""
                    Bathrooms.Text = ""
                    Rent.Text = ""
                    Deposit.Text = ""
                    Comments.Text = ""
                    intIndex = -1
                End If
            Else
                Me.Close()
            End If

        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

#End Region

#Region "Save_Button"

    Private Sub Save_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try
            ' The list is refreshed, which also leaves edit mode, only on success; on failure the
            ' user keeps the entered values.
            If saveFloorplan() = True Then
                retrievePlans()
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one UPDATE for the row in intSelected and returns True only when it runs without a -1
    ''' result.
    ''' </summary>
    Private Function saveFloorplan()
        Try

            'check and make sure there aren't any blank entries
            If Trim(FloorplanName.Text) = "" Then
                MsgBox("Please ensure that all bolded items have been entered in before continuing.", MsgBoxStyle.Exclamation)
                Return False
            End If

            Dim strSQL As String

            strSQL = "Update Floorplan Set "
            strSQL = strSQL & "Floorplan = '" & Replace(FloorplanName.Text, "'", "''") & "'"
            ' CLng rounds and the format drops thousands separators, so "2.6" is written as 3.
            strSQL = strSQL & ", Bedrooms = " & Format(CLng(Bedrooms.Text), "#########0")
            strSQL = strSQL & ", Bathrooms = " & Format(CLng(Bathrooms.Text), "#########0")
            ' The text loaded as "1,200.50" parses back to 1200.5 and is written as 1200.50, a
            ' plain SQL literal.
            strSQL = strSQL & ", SquareFoot = " & Format(CDbl(SquareFoot.Text), "#########0.00")
            strSQL = strSQL & ", Rent = " & Format(CDbl(Rent.Text), "#########0.00")
            strSQL = strSQL & ", Deposit = " & Format(CDbl(Deposit.Text), "#########0.00")
            strSQL = strSQL & ", Comments = '" & Replace(Comments.Text, "'", "''") & "'"
            strSQL = strSQL & " Where FloorplanId = " & intSelected

            ' Only -1 counts as failure; any other result is taken as success.
            If DataAccess.updateDataSet(strSQL) = -1 Then
                Return False
            End If

            Return True

        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
            Return False
        End Try

    End Function

#End Region

    Private Sub ListView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseUp
        Try
            Dim i As Integer
            ' If several items are selected, the last one wins; with none selected, the earlier
            ' values stay.
            For i = 0 To ListView1.Items.Count - 1
                If ListView1.Items(i).Selected Then
                    'save the id of the selected floor plan to modify
                    intSelected = ListView1.Items(i).Tag
                    intIndex = i
                End If
            Next
            ' The menu opens on every mouse-up, whether or not an item is selected.
            Call EditContextMenu()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Public Sub EditContextMenu()
        Try

            ' The popup is looked up by key in the parent form's DotNetBar manager.
            Dim objPopupMenu As DevComponents.DotNetBar.ButtonItem = Startup.DefInst.DotNetBarManager1.ContextMenus.Item("floorplanPopup")

            objPopupMenu.Displayed = False

            ' The popup opens at the current screen cursor position.
            objPopupMenu.PopupMenu(Control.MousePosition)

        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Friend Sub addFloorplan()
        Try
            Dim strSQL As String

            ' The new row gets fixed default values that the user then edits.
            strSQL = "Insert into Floorplan (Floorplan, Bedrooms, Bathrooms, SquareFoot, Rent, Deposit, Comments) Values ('New Plan', 1, 1, 1000, 0, 0, 'New Floorplan' )"

            DataAccess.updateDataSet(strSQL)

            ' The rebuild shows the new row in name order and clears any selection.
            retrievePlans()

        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Friend Sub editFloorplan()
        Try
            ' The form switches to edit mode before the row is loaded.
            Save_Button.Visible = True
            Close_Button.Text = "Cancel"
            blnEditingFloorplan = True

            DataAccess.retrieveDataSet("Select * From Floorplan WHERE FloorplanId = " & intSelected)

            'now fill in those fields
            If Not (Global_Variables.objRows.IsClosed) Then
                ' Only one row is expected; if more came back, the last one's values would remain.
                Do While Global_Variables.objRows.Read()
                    FloorplanName.Text = Global_Variables.objRows("Floorplan")
                    Bedrooms.Text = Global_Variables.objRows("Bedrooms")
                    Bathrooms.Text = Global_Variables.objRows("Bathrooms")
                    ' The thousands separators shown here are accepted by CDbl when saving.
                    SquareFoot.Text = Format(Global_Variables.objRows("SquareFoot"), "###,###,##0.00")
                    Rent.Text = Format(Global_Variables.objRows("Rent"), "###,###,##0.00")
                    Deposit.Text = Format(Global_Variables.objRows("Deposit"), "###,###,##0.00")
                    Comments.Text = Global_Variables.objRows("Comments")
                Loop

                Global_Variables.objRows.Close()
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try

    End Sub

    Friend Sub delFloorplan()
        Try

            ' The confirmation names the item at intIndex.
            If MsgBox("Are you sure that you want to delete this floorplan, " & ListView1.Items(intIndex).Text & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Dim strSQL As String = "DELETE FROM Floorplan WHERE FloorplanId = " & intSelected

                DataAccess.updateDataSet(strSQL)
            End If

            ' The list is rebuilt whether or not the delete was confirmed, which resets the
            ' selection.
            retrievePlans()

        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try

    End Sub

End Class
