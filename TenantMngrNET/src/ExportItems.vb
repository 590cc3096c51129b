' Lets the user export bank postings in a date range to a QIF text file. The browse button fills
' FileLocation from a save dialog, and ExportButton calls exportQIF, which reads the path from
' that box. exportQIF calls DataAccess.retrieveDataSet with a date-range query, then reads rows
' from the shared Global_Variables.objRows, writing one QIF record per row. The form closes only
' when the export succeeds. DefInst hands out one reusable instance of the form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Public Class ExportItems
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Shared m_vb6FormDefInstance As ExportItems
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Each read creates a new form if none exists or the last one was disposed. It then restores
    ''' the window to normal state and brings it to the front.
    ''' </summary>
    Public Shared Property DefInst() As ExportItems
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New ExportItems
                m_InitializingDefInstance = False
            End If
            DefInst = m_vb6FormDefInstance
            With m_vb6FormDefInstance
                .WindowState = System.Windows.Forms.FormWindowState.Normal
                .BringToFront()
            End With
        End Get
        Set(ByVal Value As ExportItems)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The save dialog fills FileLocation, and exportQIF reads the box, typed text included.
    ''' </summary>
    Dim strLocation As String

    Private Sub PopupWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupWindow.Click
        Try
            SaveDialog.Title = "Select Save Location"
            SaveDialog.DefaultExt = "qif"
            SaveDialog.OverwritePrompt = True
            SaveDialog.Filter = "QIF Files|*.qif|All Files|*.*"
            SaveDialog.InitialDirectory = Application.StartupPath & "\Databases\Backups\"
            SaveDialog.ShowDialog()
            ' An empty FileName clears strLocation and leaves the text box unchanged.
            If SaveDialog.FileName = "" Then
                strLocation = ""
                Exit Sub
            End If
            strLocation = SaveDialog.FileName
            FileLocation.Text = strLocation
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try

    End Sub
    Private Function exportQIF() As Boolean
        Dim objBTXT As IO.StreamWriter = Nothing
        Try
            ' Reading the box rather than strLocation means a path typed by hand is also used.
            strLocation = FileLocation.Text
            If strLocation = "" Then
                MsgBox("Please select the location where you want to save the exported file.")
                exportQIF = False
                Exit Function
            End If
            ' CreateText replaces any existing file at this path.
            objBTXT = IO.File.CreateText(strLocation)
            Dim strData As String
            objBTXT.WriteLine("!Type:Bank")
            ' Both dates use the invariant culture, so the slashes inside the # delimiters are
            ' literal and the MM/dd/yyyy order does not change with locale. The range includes
            ' both end dates, and rows come back in date order.
            DataAccess.retrieveDataSet("SELECT * FROM Post_Account Where #" & StartingDate.Value.ToString("MM'/'dd'/'yyyy", Globalization.CultureInfo.InvariantCulture) & "# <= Date AND #" & EndingDate.Value.ToString("MM'/'dd'/'yyyy", Globalization.CultureInfo.InvariantCulture) & "# >= Date order by Date")
            If Global_Variables.objRows.IsClosed = False Then
                While Global_Variables.objRows.Read

                    ' Writes the month and day without leading zeros, then an apostrophe, then the
                    ' four-digit year.
                    strData = "D" & Format(Global_Variables.objRows.Item("Date"), "M/d") & "'" & Format(Global_Variables.objRows.Item("Date"), "yyyy")

                    objBTXT.WriteLine(strData)
                    ' Only PostType "Debit" gets a minus sign. For example, a Debit with Currency
                    ' 1234.5 writes T-1,234.50, while any other type writes T1,234.50.
                    If Global_Variables.objRows.Item("PostType") = "Debit" Then
                        strData = "T-" & Format(Global_Variables.objRows.Item("Currency"), "###,###,###,##0.00")
                    Else
                        strData = "T" & Format(Global_Variables.objRows.Item("Currency"), "###,###,###,##0.00")
                    End If
                    objBTXT.WriteLine(strData)
                    ' The N line is written only when CheckNo holds a value.
                    If Not IsDBNull(Global_Variables.objRows.Item("CheckNo")) Then
                        strData = "N" & Global_Variables.objRows.Item("CheckNo")
                        objBTXT.WriteLine(strData)
                    End If
                    strData = "P" & Global_Variables.objRows.Item("Desc")
                    objBTXT.WriteLine(strData)
                    ' Writes an empty category line, then ^ to end the record.
                    strData = "L"
                    objBTXT.WriteLine(strData)
                    strData = "^"
                    objBTXT.WriteLine(strData)
                End While
                Global_Variables.objRows.Close()
            End If
            objBTXT.Close()
            exportQIF = True
        Catch ex As Exception
            ' Closes the reader and the writer so a failed export does not leave either open. It
            ' returns False so the form stays open.
            exportQIF = False
            If Global_Variables.objRows IsNot Nothing AndAlso Not Global_Variables.objRows.IsClosed Then
                Global_Variables.objRows.Close()
            End If
            If objBTXT IsNot Nothing Then objBTXT.Close()
            ErrorHandler.handleError(ex, True)
        End Try
    End Function

    Private Sub ExportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportButton.Click
        Try
            ' The form closes only when exportQIF returns True, so after a missing path or an
            ' error the user can retry.
            If exportQIF() Then Me.Close()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try

    End Sub

    Private Sub Cancel_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Butt.Click
        Try

            Me.Close()
        Catch ex As Exception
            ErrorHandler.handleError(ex, True)
        End Try
    End Sub
End Class
