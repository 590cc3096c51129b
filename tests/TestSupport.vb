Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite

''' <summary>
''' What the tests share: the installer stand-in run as an install leaves the machine, a property
''' made from Databases\NewBlank.mwt and opened the way the program opens it, dialogs answered, and
''' plain reads of a property file.
''' </summary>
Module TestSupport

    Public ReadOnly Root As String = Path.GetFullPath(Path.Combine(Application.StartupPath, "..", "..", ".."))

    ''' <summary>Runs the installer stand-in; the trial marker of an earlier run is removed first.</summary>
    Public Sub Install(Optional ByVal strType As String = "Access")
        File.Delete("/msvb43.dll")
        Dim objInfo As New ProcessStartInfo("mono", """" & Path.Combine(Root, "stubs", "Installer", "bin", "Debug", "Installer.exe") & """ " & strType)
        objInfo.UseShellExecute = False
        objInfo.RedirectStandardOutput = True
        ' Its output, not its exit code: Mono's timer thread may throw as the process ends.
        Using objProcess As Process = Process.Start(objInfo)
            Assert.Contains("installed.", objProcess.StandardOutput.ReadToEnd())
            objProcess.WaitForExit()
        End Using
    End Sub

    ''' <summary>
    ''' Copies the blank property to a new file, names it in the config as the property to open, and
    ''' opens it; with a company name, Company_Info gets a row whose last rent roll and late fees
    ''' were last month.
    ''' </summary>
    Public Function NewProperty(Optional ByVal strCompany As String = "Maple Court") As String
        Install()
        Dim strFile As String = Path.Combine(Path.GetTempPath(), "wt-" & Guid.NewGuid().ToString("N") & ".mwt")
        File.Copy(Path.Combine(Application.StartupPath, "Databases", "NewBlank.mwt"), strFile)
        objConfig.SetAppSetting("DatabaseType", "Access", True)
        objConfig.SetAppSetting("DatabaseName", strFile, True)
        openDatabase(strFile)
        strDatabaseLocation = strFile
        If strCompany <> "" Then
            Dim strLast As String = Format(DateAdd(DateInterval.Month, -1, Today), "MM/01/yyyy")
            Exec("INSERT INTO Company_Info (CompanyName, LateCharge, LateChargeDay, UseSecurity, LastRentRoll, LastLateFees) VALUES ('" & strCompany & "', 25, 5, 0, #" & strLast & "#, #" & strLast & "#)")
        End If
        Return strFile
    End Function

    ''' <summary>A new property with security turned on, and an administrator whose password is "secret".</summary>
    Public Function SecuredProperty() As String
        Dim strFile As String = NewProperty()
        Exec("UPDATE Company_Info SET UseSecurity = 1")
        Exec("INSERT INTO Users ([User], [Password], UserType, Transactions) VALUES ('admin', '" & CryptoClass.EncryptTripleDES("secret") & "', 'Admin', '" & CryptoClass.EncryptTripleDES("All") & "')")
        Return strFile
    End Function

    ''' <summary>Answers the login dialog with each password in turn until it closes.</summary>
    Public Function LogIn(ByVal strUser As String, ByVal ParamArray arrPasswords As String()) As Action(Of Form)
        Return Sub(f)
                   Dim dlg As Login = f
                   For Each strPassword As String In arrPasswords
                       dlg.userName.Text = strUser
                       dlg.password.Text = strPassword
                       dlg.Login_Button.PerformClick()
                       If Not dlg.Visible Then Exit For
                   Next
               End Sub
    End Function

    ''' <summary>Runs a statement through the program's own data access; it must succeed.</summary>
    Public Sub Exec(ByVal strSQL As String)
        Assert.NotEqual(-1, updateDataSet(strSQL))
    End Sub

    ''' <summary>
    ''' Runs an action while the dialogs it opens are answered: message boxes with objAnswer (their
    ''' texts come back), a file dialog with strFile (Cancel without one), any other modal form by
    ''' objOnForm.
    ''' </summary>
    Public Function Answering(ByVal objAnswer As DialogResult, ByVal objAction As Action, Optional ByVal strFile As String = Nothing, Optional ByVal objOnForm As Action(Of Form) = Nothing) As List(Of String)
        Dim colTexts As New List(Of String)
        Dim colSeen As New List(Of Form)
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Using objTimer As New Timer
            objTimer.Interval = 50
            AddHandler objTimer.Tick, Sub()
                                          For Each objForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                              If Not objForm.Visible OrElse colSeen.Contains(objForm) Then Continue For
                                              Select Case objForm.GetType().Name
                                                  Case "MessageBoxForm"
                                                      colTexts.Add(CStr(objForm.GetType().GetField("msgbox_text", flags).GetValue(objForm)))
                                                      objForm.DialogResult = objAnswer
                                                  Case "DialogForm"
                                                      Dim objDialog As FileDialog = objForm.GetType().GetField("owner", flags).GetValue(objForm)
                                                      If strFile Is Nothing Then
                                                          objForm.DialogResult = DialogResult.Cancel
                                                      Else
                                                          CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(objDialog), ComboBox).Text = strFile
                                                          CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(objDialog), Button).PerformClick()
                                                      End If
                                                  Case Else
                                                      If objOnForm Is Nothing OrElse Not objForm.Modal Then Continue For
                                                      colSeen.Add(objForm)
                                                      ' A timer of its own runs the handler, so this timer goes on answering the dialogs it opens.
                                                      Dim objOnce As New Timer With {.Interval = 10}
                                                      AddHandler objOnce.Tick, Sub()
                                                                                   objOnce.Dispose()
                                                                                   objOnForm(objForm)
                                                                               End Sub
                                                      objOnce.Start()
                                              End Select
                                          Next
                                      End Sub
            objTimer.Start()
            objAction()
        End Using
        Return colTexts
    End Function

    ''' <summary>
    ''' Shows the main window with the property the config names. The first time, the window's
    ''' own start runs: the licence check, where the trial's Try is chosen, and the property opens.
    ''' Other dialogs of the start (the login) go to objOnForm; the messages come back.
    ''' </summary>
    Public Function OpenMainWindow(Optional ByVal objOnForm As Action(Of Form) = Nothing) As List(Of String)
        Dim objHandler As Action(Of Form) = Sub(f)
                                                If TypeOf f Is ActivateProduct Then
                                                    CType(f, ActivateProduct).MyXPButton2.PerformClick()
                                                ElseIf objOnForm IsNot Nothing Then
                                                    objOnForm(f)
                                                End If
                                            End Sub
        If Startup.DefInst.Created Then Return Answering(DialogResult.OK, Sub() Startup.DefInst.processPage(), Nothing, objHandler)
        Return Answering(DialogResult.OK, Sub() Startup.DefInst.Show(), Nothing, objHandler)
    End Function

    ''' <summary>Clicks a menu or tool bar item of the main window, as the user does.</summary>
    Public Sub ClickItem(ByVal strName As String)
        Dim colItems As New List(Of ToolStripItem)
        For Each objStrip As ToolStrip In Startup.DefInst.barTopDockSite.Controls.OfType(Of ToolStrip)()
            colItems.AddRange(objStrip.Items.Cast(Of ToolStripItem)())
        Next
        While colItems.Count > 0
            Dim objItem As ToolStripItem = colItems(0)
            colItems.RemoveAt(0)
            If objItem.Name = strName Then
                objItem.PerformClick()
                Exit Sub
            End If
            If TypeOf objItem Is ToolStripMenuItem Then colItems.AddRange(CType(objItem, ToolStripMenuItem).DropDownItems.Cast(Of ToolStripItem)())
        End While
        Throw New ArgumentException("No menu item " & strName)
    End Sub

    ''' <summary>Clicks a button of one of the main window's task boxes, opening the box first as the user does.</summary>
    Public Function ClickTask(ByVal objBox As mdobler.XPCommonControls.XPTaskBox, ByVal objButton As Button) As List(Of String)
        objBox.Expand()
        Return Answering(DialogResult.Yes, Sub() objButton.PerformClick())
    End Function

    ''' <summary>Clicks an item of one of the main window's context menus, as the user does on a popup.</summary>
    Public Sub ClickPopup(ByVal strMenu As String, ByVal strItem As String)
        Startup.DefInst.DotNetBarManager1.ContextMenus(strMenu).SubItems(strItem).ToolItem.PerformClick()
    End Sub

    ''' <summary>Raises a control's event as the user's mouse would (Click, DoubleClick, MouseUp).</summary>
    Public Sub Raise(ByVal objControl As Control, ByVal strEvent As String, Optional ByVal e As EventArgs = Nothing)
        If e Is Nothing Then e = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
        objControl.GetType().GetMethod("On" & strEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {If(strEvent = "MouseUp", GetType(MouseEventArgs), GetType(EventArgs))}, Nothing).Invoke(objControl, {e})
    End Sub

    ''' <summary>Runs an action that prints a report, answering Yes to its questions; returns the preview's text.</summary>
    Public Function Printed(ByVal objAction As Action) As String
        Dim strText As String = Nothing
        Answering(DialogResult.Yes, objAction, Nothing,
                  Sub(f)
                      If Not TypeOf f Is PreviewReport Then Exit Sub
                      strText = CType(f, PreviewReport).objViewer.Document.Text()
                      f.Close()
                  End Sub)
        Return strText
    End Function

    <StructLayout(LayoutKind.Sequential, Size:=192)>
    Private Structure XClientMessageEvent
        Public Type As Integer
        Public Serial As IntPtr
        Public SendEvent As Integer
        Public Display As IntPtr
        Public Window As IntPtr
        Public MessageType As IntPtr
        Public Format As Integer
        Public Data0, Data1, Data2, Data3, Data4 As IntPtr
    End Structure

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal strName As IntPtr) As IntPtr
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal objDisplay As IntPtr) As Integer
    Private Declare Function XDefaultRootWindow Lib "libX11.so.6" (ByVal objDisplay As IntPtr) As IntPtr
    Private Declare Function XQueryTree Lib "libX11.so.6" (ByVal objDisplay As IntPtr, ByVal objWindow As IntPtr, ByRef objRoot As IntPtr, ByRef objParent As IntPtr, ByRef ptrChildren As IntPtr, ByRef intCount As Integer) As Integer
    Private Declare Function XFetchName Lib "libX11.so.6" (ByVal objDisplay As IntPtr, ByVal objWindow As IntPtr, ByRef ptrName As IntPtr) As Integer
    Private Declare Function XFree Lib "libX11.so.6" (ByVal ptrData As IntPtr) As Integer
    Private Declare Ansi Function XInternAtom Lib "libX11.so.6" (ByVal objDisplay As IntPtr, ByVal strName As String, ByVal blnOnlyIfExists As Boolean) As IntPtr
    Private Declare Function XSendEvent Lib "libX11.so.6" (ByVal objDisplay As IntPtr, ByVal objWindow As IntPtr, ByVal blnPropagate As Boolean, ByVal lngMask As IntPtr, ByRef objEvent As XClientMessageEvent) As Integer
    Private Declare Function XFlush Lib "libX11.so.6" (ByVal objDisplay As IntPtr) As Integer
    Private Declare Function XGetWindowAttributes Lib "libX11.so.6" (ByVal objDisplay As IntPtr, ByVal objWindow As IntPtr, ByVal ptrAttributes As IntPtr) As Integer

    ''' <summary>The shown window under objWindow with the title, or IntPtr.Zero.</summary>
    Private Function FindWindow(ByVal objDisplay As IntPtr, ByVal objWindow As IntPtr, ByVal strTitle As String) As IntPtr
        Dim ptrName As IntPtr
        If XFetchName(objDisplay, objWindow, ptrName) <> 0 Then
            Dim strName As String = Marshal.PtrToStringAnsi(ptrName)
            XFree(ptrName)
            ' map_state of XWindowAttributes (at byte 92): 2 is shown. This process's own hidden dialogs are not.
            Dim ptrAttributes As IntPtr = Marshal.AllocHGlobal(256)
            Dim intMapState As Integer = If(XGetWindowAttributes(objDisplay, objWindow, ptrAttributes) <> 0, Marshal.ReadInt32(ptrAttributes, 92), 0)
            Marshal.FreeHGlobal(ptrAttributes)
            If strName = strTitle AndAlso intMapState = 2 Then Return objWindow
        End If
        Dim objRoot, objParent, ptrChildren As IntPtr
        Dim intCount As Integer
        If XQueryTree(objDisplay, objWindow, objRoot, objParent, ptrChildren, intCount) = 0 Then Return IntPtr.Zero
        Try
            For i As Integer = 0 To intCount - 1
                Dim objFound As IntPtr = FindWindow(objDisplay, Marshal.ReadIntPtr(ptrChildren, i * IntPtr.Size), strTitle)
                If objFound <> IntPtr.Zero Then Return objFound
            Next
        Finally
            If ptrChildren <> IntPtr.Zero Then XFree(ptrChildren)
        End Try
        Return IntPtr.Zero
    End Function

    ''' <summary>
    ''' Asks another program's window to close as a window manager does (WM_DELETE_WINDOW, what
    ''' the title bar's close box and Alt+F4 send), once it shows within intSeconds.
    ''' </summary>
    Public Function CloseWindow(ByVal strTitle As String, ByVal intSeconds As Integer) As Boolean
        Dim objDisplay As IntPtr = XOpenDisplay(IntPtr.Zero)
        Try
            For i As Integer = 1 To intSeconds * 10
                Dim objWindow As IntPtr = FindWindow(objDisplay, XDefaultRootWindow(objDisplay), strTitle)
                If objWindow <> IntPtr.Zero Then
                    Dim objEvent As New XClientMessageEvent With {.Type = 33, .Window = objWindow, .Format = 32,
                        .MessageType = XInternAtom(objDisplay, "WM_PROTOCOLS", False), .Data0 = XInternAtom(objDisplay, "WM_DELETE_WINDOW", False)}
                    XSendEvent(objDisplay, objWindow, False, IntPtr.Zero, objEvent)
                    XFlush(objDisplay)
                    Return True
                End If
                Threading.Thread.Sleep(100)
            Next
            Return False
        Finally
            XCloseDisplay(objDisplay)
        End Try
    End Function

    ''' <summary>The first column of the first row of a query on a property file, read apart from the program.</summary>
    Public Function Scalar(ByVal strFile As String, ByVal strSQL As String) As Object
        Using objConn As New SqliteConnection("Data Source=" & strFile & ";Version=3;")
            objConn.Open()
            Using objCmd As New SqliteCommand(strSQL, objConn)
                Return objCmd.ExecuteScalar()
            End Using
        End Using
    End Function

End Module
