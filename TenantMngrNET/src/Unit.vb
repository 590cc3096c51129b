''' <summary>
''' A Windows form for browsing, adding, editing and deleting rental units, reached through the
''' shared DefInstance and shown inside the Startup MDI window. On load it fills the included-item
''' list and the floorplan list from settings tables, then fills the unit list from Units, with each
''' unit row's Tag holding its UnitId. A mouse-up on the unit list records the selected UnitId and
''' row index in intSelected and intIndex, then pops up the "unitPopup" context menu. editUnit,
''' delUnit and saveUnit all act on that recorded UnitId, so a row must be picked before they run.
''' Every query goes through DataAccess, results are read from objRows, and text values are quoted
''' through SqlText.
''' </summary>
Public Class Unit
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Backing field for DefInstance. It stays Nothing until the first read and is rebuilt once the
    ''' form has been disposed, for example after the user closes it.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As Unit
    ''' <summary>
    ''' True only for the span of the constructor call made inside DefInstance.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Returns the single live instance and builds a fresh form whenever the stored one is missing
    ''' or disposed, so callers never get a disposed form back. The setter replaces the stored form
    ''' without those checks.
    ''' </summary>
    Public Shared Property DefInstance() As Unit
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Unit()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Unit)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    ''' <summary>
    ''' Building the form also makes it a child of the Startup window and shows that window, so the
    ''' first read of DefInstance brings up the MDI parent.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

    ''' <summary>
    ''' True from editUnit until a save or cancel. It switches Close_Button between closing the form
    ''' and cancelling the edit.
    ''' </summary>
    Private blnEditingUnits As Boolean = False
    ''' <summary>
    ''' UnitId of the unit picked in ListView1, copied from the row's Tag. clearFields resets it to
    ''' 0.
    ''' </summary>
    Private intSelected As Long
    ''' <summary>
    ''' Position of the picked row in ListView1, used for the unit name in the delete prompt. It is
    ''' -1 after a reset.
    ''' </summary>
    Private intIndex As Integer
    ''' <summary>
    ''' Raised by editUnit while it sets Floorplan.Text, so Floorplan_SelectedIndexChanged does
    ''' nothing during the load.
    ''' </summary>
    Private blnSuspendChange As Boolean = False
    ''' <summary>
    ''' Row index in ListView2 last opened by editInclude. It is Friend, so it is visible to other
    ''' code in the assembly.
    ''' </summary>
    Friend intInclude As Long

    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a quoted SQL literal; for example,
    ''' O'Brien becomes O''Brien.
    ''' </summary>
    Private Function SqlText(ByVal strValue As String) As String
        Return Replace(strValue, "'", "''")
    End Function

    ''' <summary>
    ''' Order matters here: retrieveSettings must build ListView2's rows, each with seven blank
    ''' sub-items, before clearFields walks them by index. Any error in this handler is swallowed,
    ''' which can leave the form partly filled.
    ''' </summary>
    Private Sub Unit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Top = 0
            Me.Left = 0
            retrieveSettings()
            retrieveUnits()
            clearFields()
            attachFlatCombo()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the unit list from scratch, sorted by address and then by unit. Errors are ignored
    ''' silently, so the list may be left partial.
    ''' </summary>
    Private Sub retrieveUnits()
        Dim lvwTemp As ListViewItem
        Try

            ListView1.Items.Clear()
            DataAccess.retrieveDataSet("Select * From Units order by [Address], Unit")

            If Not objRows.IsClosed Then
                Do While objRows.Read()
                    lvwTemp = New ListViewItem

                    lvwTemp.Text = objRows("Address")
                    lvwTemp.SubItems.Add(objRows("Unit"))
                    lvwTemp.SubItems.Add(objRows("Floorplan"))
                    lvwTemp.SubItems.Add(objRows("Comments"))
                    ' The Tag carries the UnitId that MouseUp copies into intSelected. The visible
                    ' columns are only for display.
                    lvwTemp.Tag = objRows("UnitId")


                    ListView1.Items.Add(lvwTemp)
                    lvwTemp = Nothing
                Loop
                objRows.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Scans every row rather than stopping at the first hit, so when several rows are selected the
    ''' last one wins. With none selected, the earlier intSelected and intIndex stay as they were.
    ''' The menu pops up either way.
    ''' </summary>
    Private Sub ListView1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseUp
        Dim lngRow As Integer

        Try
            For lngRow = 0 To ListView1.Items.Count - 1

                If ListView1.Items(lngRow).Selected() Then
                    intSelected = ListView1.Items(lngRow).Tag
                    intIndex = lngRow
                End If

            Next
            EditContextMenu()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub ListView2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.DoubleClick
        Try
            editInclude()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the popup owned by the Startup window's DotNetBarManager and opens it at the cursor
    ''' position in screen coordinates.
    ''' </summary>
    Public Sub EditContextMenu()

        Try
            Dim unitPopup As DevComponents.DotNetBar.ButtonItem
            unitPopup = CType(Startup.DefInst.DotNetBarManager1.ContextMenus("unitPopup"), DevComponents.DotNetBar.ButtonItem)
            unitPopup.Displayed = False

            unitPopup.PopupMenu(Control.MousePosition)
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' With blnReset True (the default), it also leaves edit mode and forgets the picked unit.
    ''' editUnit passes False so that intSelected and intIndex survive while only the fields are
    ''' blanked.
    ''' </summary>
    Private Sub clearFields(Optional ByVal blnReset As Boolean = True)
        Dim lngRow As Integer

        Try
            If blnReset Then
                Save_Button.Visible = False
                Close_Button.Text = "Close"
                blnEditingUnits = False
                intSelected = 0
                intIndex = -1
            End If

            Address.Text = ""
            UnitNumber.Text = ""

            Bathrooms.Text = ""
            Bedrooms.Text = ""
            SquareFoot.Text = ""
            Rent.Text = ""
            Deposit.Text = ""
            PetDeposit.Text = ""
            vacateDate.Text = ""

            ReadyMove.Text = ""
            Occupied.Text = ""

            dateCarpet.Text = ""
            CarpetColor.Text = ""
            Comments.Text = ""

            ' Unchecks every included item and blanks sub-items 1 to 7. This depends on each row
            ' having those seven sub-items, which retrieveSettings adds.
            For lngRow = 0 To ListView2.Items.Count - 1
                ListView2.Items(lngRow).Checked = False
                ListView2.Items(lngRow).SubItems(1).Text = ""
                ListView2.Items(lngRow).SubItems(2).Text = ""
                ListView2.Items(lngRow).SubItems(3).Text = ""
                ListView2.Items(lngRow).SubItems(4).Text = ""
                ListView2.Items(lngRow).SubItems(5).Text = ""
                ListView2.Items(lngRow).SubItems(6).Text = ""
                ListView2.Items(lngRow).SubItems(7).Text = ""
            Next
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try
            ' In edit mode the button reads Cancel and, once confirmed, only leaves edit mode,
            ' keeping the form open. Outside edit mode it closes the form.
            If blnEditingUnits Then
                ' Answering No leaves editing in progress.
                If MsgBox("Are you sure you wish to cancel editing this unit?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = vbYes Then
                    clearFields()
                    Exit Sub
                End If
            Else
                Me.Close()
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    Private Sub Save_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try
            ' Only a successful save clears the fields and reloads the list. On failure the
            ' entered values stay on screen for correction.
            If saveUnit() = True Then
                clearFields()
                retrieveUnits()
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Fills bedrooms, bathrooms, size, rent and deposit from the chosen floorplan's defaults, with
    ''' money and size shown using group separators; for example, 1250 shows as 1,250.00. If several
    ''' Floorplan rows share the name, the last one read wins.
    ''' </summary>
    Private Sub Floorplan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Floorplan.SelectedIndexChanged
        Try
            ' Without this guard, the handler would run its own query through objRows and close it
            ' while editUnit is still reading the unit row from objRows.
            If blnSuspendChange Then Exit Sub
            If intSelected <> -1 Then
                DataAccess.retrieveDataSet("Select * From Floorplan Where Floorplan = '" & SqlText(Floorplan.Text) & "' ")
                If Not objRows.IsClosed Then
                    Do While objRows.Read

                        Bathrooms.Text = objRows("Bathrooms")
                        Bedrooms.Text = objRows("Bedrooms")
                        SquareFoot.Text = Format(objRows("SquareFoot"), "###,###,##0.00")
                        Rent.Text = Format(objRows("Rent"), "###,###,##0.00")
                        Deposit.Text = Format(objRows("Deposit"), "###,###,##0.00")
                    Loop
                    objRows.Close()
                End If
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one UPDATE for the picked unit, then replaces its included items. It returns False on
    ''' a blank address or unit number, on an update result of -1, or on any exception.
    ''' </summary>
    Private Function saveUnit()

        Dim strQuery As String
        Dim lngRow As Integer
        Dim lvwTemp As ListViewItem
        Try
            If Trim(UnitNumber.Text) = "" Or Trim(Address.Text) = "" Then
                MsgBox("Please ensure that all bolded items have been entered in before continuing.", vbExclamation)
                saveUnit = False
                Exit Function
            End If

            strQuery = "Update Units Set "
            strQuery = strQuery & "Unit = '" & SqlText(UnitNumber.Text) & "'"
            strQuery = strQuery & ", Address = '" & SqlText(Address.Text) & "'"
            strQuery = strQuery & ", Floorplan = '" & SqlText(Floorplan.Text) & "'"
            ' Numeric fields are written only when not blank, so clearing one leaves the stored
            ' value unchanged. Each value is parsed back from its display form and reformatted
            ' without separators; under comma grouping, "1,250.00" goes into the SQL as 1250.00.
            ' Non-numeric text throws, and the catch returns False.
            If Bedrooms.Text <> "" Then
                strQuery = strQuery & ", Bedrooms = " & Format(CLng(Bedrooms.Text), "#########0")
            End If
            If Bathrooms.Text <> "" Then
                strQuery = strQuery & ", Bathrooms = " & Format(CLng(Bathrooms.Text), "#########0")
            End If
            If SquareFoot.Text <> "" Then
                strQuery = strQuery & ", SquareFoot = " & Format(CDbl(SquareFoot.Text), "#########0.00")
            End If
            If Rent.Text <> "" Then
                strQuery = strQuery & ", Rent = " & Format(CDbl(Rent.Text), "#########0.00")
            End If
            If Deposit.Text <> "" Then
                strQuery = strQuery & ", Deposit = " & Format(CDbl(Deposit.Text), "#########0.00")
            End If
            ' Comments and CarpetColor are always written, so blanking either one clears it in the
            ' database.
            strQuery = strQuery & ", Comments = '" & SqlText(Comments.Text) & "'"
            If PetDeposit.Text <> "" Then
                strQuery = strQuery & ", PetDeposit = " & Format(CDbl(PetDeposit.Text), "#########0.00")
            End If
            If vacateDate.Text <> "" Then
                strQuery = strQuery & ", VacateDate = '" & SqlText(vacateDate.Text) & "'"
            End If
            ' The combo's index is stored directly: Yes at index 1 writes 1, No writes 0, and no
            ' choice also writes 0.
            If Occupied.SelectedIndex <> -1 Then
                strQuery = strQuery & ", Occupied = " & Occupied.SelectedIndex
            Else
                strQuery = strQuery & ", Occupied = " & 0
            End If
            If ReadyMove.SelectedIndex <> -1 Then
                strQuery = strQuery & ", ReadyMove = " & ReadyMove.SelectedIndex
            Else
                strQuery = strQuery & ", ReadyMove = " & 0
            End If
            strQuery = strQuery & ", CarpetColor = '" & SqlText(CarpetColor.Text) & "'"
            If dateCarpet.Text <> "" Then
                strQuery = strQuery & ", InstallCarpet = '" & SqlText(dateCarpet.Text) & "'"
            End If


            ' Only the unit picked in the list is updated. The dates go in as quoted text, exactly
            ' as they were typed.
            strQuery = strQuery & " Where UnitId = " & intSelected
            If DataAccess.updateDataSet(strQuery) = -1 Then
                saveUnit = False
                Exit Function
            End If

            ' Included items are replaced wholesale. Every old row for the unit is deleted and one
            ' row is inserted per checked item, so unchecking an item drops its details. The
            ' results of these calls are not checked.
            strQuery = "DELETE FROM Units_IncludedItems WHERE UnitId = " & intSelected
            DataAccess.updateDataSet(strQuery)
            For lngRow = 0 To ListView2.CheckedItems.Count - 1
                lvwTemp = ListView2.CheckedItems.Item(lngRow)

                strQuery = "INSERT INTO Units_IncludedItems (UnitId, Include, Acquired, Expires, Warranty, SerialNumber, Model, InHouseNumber, Color) VALUES (" & intSelected & ", '" & SqlText(lvwTemp.Text) & "', '" & SqlText(lvwTemp.SubItems(1).Text) & "', '" & SqlText(lvwTemp.SubItems(2).Text) & "', '" & SqlText(lvwTemp.SubItems(3).Text) & "', '" & SqlText(lvwTemp.SubItems(4).Text) & "', '" & SqlText(lvwTemp.SubItems(5).Text) & "', '" & SqlText(lvwTemp.SubItems(6).Text) & "', '" & SqlText(lvwTemp.SubItems(7).Text) & "' )"
                DataAccess.updateDataSet(strQuery)
                lvwTemp = Nothing
            Next
            saveUnit = True
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
            saveUnit = False
        End Try
    End Function

    ''' <summary>
    ''' Inserts a placeholder unit dated today and finds its new UnitId by matching the placeholder
    ''' address, unit and setup date. It then creates the matching Units_Account row and reloads the
    ''' list.
    ''' </summary>
    Friend Function addUnit() As Boolean
        Dim strQuery As String
        Dim intUnitId As Long
        Dim datTemp As Date

        Try
            ' Captured once so that the insert and the lookup use the same MM/dd/yyyy string.
            datTemp = Now()
            strQuery = "Insert into Units (Address, Unit, Floorplan, Comments, SetupDate, VacateDate) Values ('123 Main Street', '1', 'A', 'New Unit', '" & Format(datTemp, "MM/dd/yyyy") & "', '" & Format(Now(), "MM/dd/yyyy") & "' )"
            If DataAccess.updateDataSet(strQuery) = -1 Then
                addUnit = False
                Exit Function
            End If

            DataAccess.retrieveDataSet("Select UnitId From Units Where Address = '123 Main Street' and Unit = '1' and SetupDate = '" & Format(datTemp, "MM/dd/yyyy") & "' ")
            If Not objRows.IsClosed Then
                ' If several placeholders were added on the same day, the loop keeps the last
                ' UnitId read. If none matches, intUnitId stays 0 and the account row is inserted
                ' with UnitId 0.
                Do While objRows.Read()
                    intUnitId = objRows("UnitId")
                Loop
                objRows.Close()
            End If

            strQuery = "Insert into Units_Account (UnitId) Values (" & intUnitId & ")"
            DataAccess.updateDataSet(strQuery)

            retrieveUnits()
            addUnit = True
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
            addUnit = False
        End Try
    End Function

    ''' <summary>
    ''' Enters edit mode for the picked unit and loads its Units row and included items into the
    ''' fields.
    ''' </summary>
    Friend Sub editUnit()
        Dim lngRow As Integer

        Try
            clearFields(False)
            Save_Button.Visible = True
            Close_Button.Text = "Cancel"
            blnEditingUnits = True

            DataAccess.retrieveDataSet("Select * From Units WHERE UnitId = " & intSelected)

            If Not objRows.IsClosed Then
                Do While objRows.Read()
                    Address.Text = objRows("Address")
                    UnitNumber.Text = objRows("Unit")
                    blnSuspendChange = True
                    Floorplan.Text = objRows("Floorplan")
                    blnSuspendChange = False

                    Bathrooms.Text = objRows("Bathrooms")
                    Bedrooms.Text = objRows("Bedrooms")
                    SquareFoot.Text = objRows("SquareFoot")
                    Rent.Text = objRows("Rent")
                    Deposit.Text = objRows("Deposit")
                    PetDeposit.Text = objRows("PetDeposit")
                    If Not IsDBNull(objRows("VacateDate")) Then
                        vacateDate.Text = Format(objRows("VacateDate"), "MM/dd/yyyy")
                    End If

                    ' The stored 0 or 1 selects No or Yes. This relies on attachFlatCombo having
                    ' filled both combos first.
                    ReadyMove.SelectedIndex = objRows("ReadyMove")
                    Occupied.SelectedIndex = objRows("Occupied")

                    If Not IsDBNull(objRows("InstallCarpet")) Then
                        dateCarpet.Text = Format(objRows("InstallCarpet"), "MM/dd/yyyy")
                    End If
                    CarpetColor.Text = objRows("CarpetColor")
                    Comments.Text = objRows("Comments")
                Loop
                objRows.Close()
            End If

            ' Each included-item row is matched to a ListView2 row by its Include name, and rows
            ' with no matching name are skipped. Dates are shown as MM/dd/yyyy, so saveUnit writes
            ' them back in that form.
            DataAccess.retrieveDataSet("Select * From Units_IncludedItems WHERE UnitId = " & intSelected)

            If Not objRows.IsClosed Then
                Do While objRows.Read()
                    For lngRow = 0 To ListView2.Items.Count - 1
                        If ListView2.Items(lngRow).Text = objRows("Include") Then
                            ListView2.Items(lngRow).Checked = True
                            If Not IsDBNull(objRows("Acquired")) Then
                                ListView2.Items(lngRow).SubItems(1).Text = Format(objRows("Acquired"), "MM/dd/yyyy")
                            End If
                            If Not IsDBNull(objRows("Expires")) Then
                                ListView2.Items(lngRow).SubItems(2).Text = Format(objRows("Expires"), "MM/dd/yyyy")
                            End If
                            ListView2.Items(lngRow).SubItems(3).Text = objRows("Warranty")
                            ListView2.Items(lngRow).SubItems(4).Text = objRows("SerialNumber")
                            ListView2.Items(lngRow).SubItems(5).Text = objRows("Model")
                            ListView2.Items(lngRow).SubItems(6).Text = objRows("InHouseNumber")
                            ListView2.Items(lngRow).SubItems(7).Text = objRows("Color")
                            Exit For
                        End If
                    Next
                Loop
                objRows.Close()
            End If

        Catch ex As Exception
            ' Closes the reader if the failure left it open.
            If Not objRows.IsClosed Then
                objRows.Close()
            End If
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' After a Yes, both the unit and its included items are deleted. The list is reloaded whether
    ''' or not the user confirmed. intIndex must point at the picked row to build the prompt text.
    ''' </summary>
    Friend Sub delUnit()
        Dim strQuery As String

        Try
            If MsgBox("Are you sure that you want to delete this unit, " & ListView1.Items(intIndex).Text & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = vbYes Then
                strQuery = "DELETE FROM Units WHERE UnitId = " & intSelected
                DataAccess.updateDataSet(strQuery)
                strQuery = "DELETE FROM Units_IncludedItems WHERE UnitId = " & intSelected
                DataAccess.updateDataSet(strQuery)
            End If
            retrieveUnits()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the first selected ListView2 row. If none is selected, intInclude keeps its previous
    ''' value, starting at 0, and the dialog opens on that row instead.
    ''' </summary>
    Friend Sub editInclude()
        Dim lngRow As Integer

        Try
            For lngRow = 0 To ListView2.Items.Count - 1

                If ListView2.Items(lngRow).Selected() Then
                    intInclude = lngRow
                    Exit For
                End If

            Next
            ' The dialog shows the row being edited, sub-items 1 to 7 in dialog order.
            Dim objItem As ListViewItem = ListView2.Items(CInt(intInclude))
            With IncludeInfo.DefInstance
                .Acquired.Text = objItem.SubItems(1).Text
                .warrantyExpires.Text = objItem.SubItems(2).Text
                .WarrantyWork.Text = objItem.SubItems(3).Text
                .SerialNumber.Text = objItem.SubItems(4).Text
                .ModelNumber.Text = objItem.SubItems(5).Text
                .InHouse.Text = objItem.SubItems(6).Text
                .Color.Text = objItem.SubItems(7).Text
            End With
            ' Modal: the call returns only when the IncludeInfo dialog closes.
            IncludeInfo.DefInstance.ShowDialog()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one ListView2 row per included-item name, with seven empty sub-items in this order:
    ''' acquired, expires, warranty, serial number, model, in-house number and color. saveUnit
    ''' inserts them in the same order. It then loads the floorplan names into the Floorplan combo.
    ''' </summary>
    Private Sub retrieveSettings()
        Dim lvwTemp As ListViewItem
        Dim strTemp As String
        Try
            ListView2.Items.Clear()
            ' Suspends repainting while rows are added; EndUpdate below resumes it.
            ListView2.BeginUpdate()

            DataAccess.retrieveDataSet("Select * From UnitInclude_Settings order by [Include]")
            If Not objRows.IsClosed Then
                Do While objRows.Read()
                    lvwTemp = New ListViewItem

                    strTemp = objRows("Include")

                    lvwTemp.Text = strTemp
                    lvwTemp.SubItems.Add("")
                    lvwTemp.SubItems.Add("")
                    lvwTemp.SubItems.Add("")
                    lvwTemp.SubItems.Add("")
                    lvwTemp.SubItems.Add("")
                    lvwTemp.SubItems.Add("")
                    lvwTemp.SubItems.Add("")

                    ListView2.Items.Add(lvwTemp)
                    lvwTemp = Nothing
                Loop
                objRows.Close()
            End If
            ListView2.EndUpdate()
            Floorplan.Items.Clear()

            DataAccess.retrieveDataSet("Select * From Floorplan order by [Floorplan]")
            If Not objRows.IsClosed Then
                Do While objRows.Read()
                    strTemp = objRows("Floorplan")
                    Floorplan.Items.Add(strTemp)
                Loop
                objRows.Close()
            End If
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Adds No before Yes so that each choice's index equals the 0 or 1 that saveUnit stores and
    ''' editUnit reads back. It adds the items again on each load of a new form.
    ''' </summary>
    Private Sub attachFlatCombo()
        Try
            Occupied.Items.Add("No")
            Occupied.Items.Add("Yes")
            ReadyMove.Items.Add("No")
            ReadyMove.Items.Add("Yes")
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub
End Class
