' Stand-in for DataDynamics.ActiveReports, a report renderer no registry serves. LoadLayout reads a
' report's .rpx layout (the project's own XML, embedded in its assembly): sections in print order,
' each with its controls. Run lays the sections out as lines of text over the records of the
' XMLDataSource, raising each section's Format and BeforePrint events, and breaks them into the
' pages of Document. The Viewer control draws those pages. Only the members the program calls.
Imports System.Xml

Namespace DataDynamics.ActiveReports

    Public Class ActiveReport
        Public DataSource As Object
        Public ReadOnly Document As New DataDynamics.ActiveReports.Document.Document
        Private ReadOnly colSections As New List(Of Section)
        ''' <summary>
        ''' Pages break after a fixed count of text lines here, with the body stopping two lines
        ''' short to leave room before the footer. ActiveReports instead breaks pages by the printed
        ''' height of sections against the page size.
        ''' </summary>
        Private Const LINES_PER_PAGE As Integer = 60

        ''' <summary>Reads the layout from the embedded resource of that name in the type's assembly.</summary>
        Public Sub LoadLayout(ByVal t As Type, ByVal strResource As String)
            Dim objStream As System.IO.Stream = t.Assembly.GetManifestResourceStream(strResource)
            If objStream Is Nothing Then Throw New System.IO.FileNotFoundException("Layout resource not found: " & strResource)
            Dim doc As New XmlDocument
            doc.Load(objStream)
            Dim ds As New DataSources.XMLDataSource
            ds.RecordsetPattern = doc.DocumentElement.GetAttribute("RecordsetPattern")
            If ds.RecordsetPattern = "" Then ds.RecordsetPattern = "//Data"
            DataSource = ds
            For Each node As XmlElement In doc.DocumentElement.SelectNodes("Section")
                Dim objSection As Section
                Select Case node.GetAttribute("Type")
                    Case "PageHeader" : objSection = New PageHeader
                    Case "PageFooter" : objSection = New PageFooter
                    Case "GroupHeader" : objSection = New GroupHeader
                    Case "GroupFooter" : objSection = New GroupFooter
                    Case Else : objSection = New Detail
                End Select
                objSection.Name = node.GetAttribute("Name")
                objSection.DataField = node.GetAttribute("DataField")
                For Each child As XmlElement In node.ChildNodes.OfType(Of XmlElement)()
                    Dim objControl As ARControl
                    Select Case child.Name
                        Case "Label" : objControl = New Label
                        Case "TextBox" : objControl = New TextBox
                        Case "Line" : objControl = New Line
                        Case Else : objControl = New RichTextBox
                    End Select
                    objControl.Name = child.GetAttribute("Name")
                    objControl.Text = child.GetAttribute("Text")
                    objControl.DataField = child.GetAttribute("DataField")
                    objControl.SummaryType = child.GetAttribute("SummaryType")
                    ' Top, Left and Width are read as text rows and character columns here,
                    ' whereas an ActiveReports layout gives them as physical measurements.
                    objControl.Top = Val(child.GetAttribute("Top"))
                    objControl.Left = Val(child.GetAttribute("Left"))
                    objControl.Width = Math.Max(1, Val(child.GetAttribute("Width")))
                    objSection.Controls.Add(objControl)
                Next
                colSections.Add(objSection)
            Next
        End Sub

        Public Function Sections(ByVal strName As String) As Section
            Return colSections.FirstOrDefault(Function(s) s.Name = strName)
        End Function

        ''' <summary>
        ''' Lays the report out: the page header on each page, a group header where its field
        ''' changes, the detail once per record, a group footer closing each group, and the page
        ''' footer with the page number and count.
        ''' </summary>
        Public Sub Run()
            Dim ds As DataSources.XMLDataSource = DataSource
            Dim colRecords As List(Of XmlNode) = ds.Records()
            Dim objHeader As Section = colSections.FirstOrDefault(Function(s) TypeOf s Is PageHeader)
            Dim objFooter As Section = colSections.FirstOrDefault(Function(s) TypeOf s Is PageFooter)
            Dim colBody As List(Of Section) = colSections.Where(Function(s) Not TypeOf s Is PageHeader AndAlso Not TypeOf s Is PageFooter).ToList()
            Dim colLines As New List(Of String)
            Dim colPages As New List(Of List(Of String))
            Dim objFirst As XmlNode = colRecords.FirstOrDefault()

            Dim newPage As Action = Sub()
                              colLines = New List(Of String)
                              colPages.Add(colLines)
                              If objHeader IsNot Nothing Then colLines.AddRange(objHeader.Render(ds, objFirst))
                          End Sub
            Dim emit As Action(Of Section, XmlNode) = Sub(objSection As Section, objRecord As XmlNode)
                           Dim colOut As List(Of String) = objSection.Render(ds, objRecord)
                           If colLines.Count + colOut.Count > LINES_PER_PAGE - 2 AndAlso colLines.Count > 0 Then newPage()
                           colLines.AddRange(colOut)
                       End Sub

            newPage()
            Dim strGroup As String = Nothing
            Dim objPrevious As XmlNode = Nothing
            For Each objRecord As XmlNode In colRecords
                For Each objSection As Section In colBody
                    If TypeOf objSection Is GroupHeader Then
                        Dim strValue As String = ds.FieldValue(objRecord, objSection.DataField)
                        If objPrevious IsNot Nothing AndAlso strValue <> strGroup Then
                            For Each objGroupFooter As Section In colBody.Where(Function(s) TypeOf s Is GroupFooter)
                                emit(objGroupFooter, objPrevious)
                                objGroupFooter.ResetTotals()
                            Next
                        End If
                        If objPrevious Is Nothing OrElse strValue <> strGroup Then emit(objSection, objRecord)
                        strGroup = strValue
                    ElseIf TypeOf objSection Is Detail Then
                        emit(objSection, objRecord)
                        For Each objTotals As Section In colSections
                            objTotals.AddToTotals(ds, objRecord)
                        Next
                    End If
                Next
                objPrevious = objRecord
            Next
            If objPrevious IsNot Nothing Then
                For Each objGroupFooter As Section In colBody.Where(Function(s) TypeOf s Is GroupFooter)
                    emit(objGroupFooter, objPrevious)
                Next
            End If

            Document.Pages.Clear()
            For i As Integer = 0 To colPages.Count - 1
                Dim objPage As New DataDynamics.ActiveReports.Document.Page
                objPage.Lines.AddRange(colPages(i))
                If objFooter IsNot Nothing Then
                    objPage.Lines.Add("")
                    For Each strLine As String In objFooter.Render(ds, objFirst)
                        objPage.Lines.Add(strLine.Replace(Section.PAGE_NUMBER, CStr(i + 1)).Replace(Section.PAGE_COUNT, CStr(colPages.Count)))
                    Next
                End If
                Document.Pages.Add(objPage)
            Next
        End Sub
    End Class

    Public Class Section
        Friend Const PAGE_NUMBER As String = ChrW(1)
        Friend Const PAGE_COUNT As String = ChrW(2)
        Public Name As String
        Public DataField As String
        Public ReadOnly Controls As New List(Of ARControl)
        Public Event Format As EventHandler
        Public Event BeforePrint As EventHandler

        ''' <summary>Raises Format and BeforePrint, then lays the controls out on lines of text.</summary>
        Friend Function Render(ByVal ds As DataSources.XMLDataSource, ByVal objRecord As XmlNode) As List(Of String)
            For Each objControl As ARControl In Controls
                If TypeOf objControl Is TextBox Then
                    Select Case objControl.SummaryType
                        Case "PageNumber" : objControl.Text = PAGE_NUMBER
                        Case "PageCount" : objControl.Text = PAGE_COUNT
                        Case "SubTotal", "GrandTotal" : objControl.Text = objControl.Total.ToString("###,###,##0.00")
                        Case Else : objControl.Text = ds.FieldValue(objRecord, objControl.DataField)
                    End Select
                End If
            Next
            ' Both events are raised back to back before layout here. ActiveReports raises Format
            ' before a section is laid out and BeforePrint after, just before it prints.
            RaiseEvent Format(Me, EventArgs.Empty)
            RaiseEvent BeforePrint(Me, EventArgs.Empty)

            ' Each control stands at its row (Top) and column (Left), Width characters wide.
            Dim colRows As New SortedDictionary(Of Integer, System.Text.StringBuilder)
            For Each objControl As ARControl In Controls
                Dim arrLines As String() = {If(objControl.Text, "")}
                If TypeOf objControl Is Line Then
                    arrLines = {New String("-"c, objControl.Width)}
                ElseIf TypeOf objControl Is RichTextBox OrElse TypeOf objControl Is TextBox Then
                    arrLines = Wrap(arrLines(0).Replace(vbCr, ""), objControl.Width)
                End If
                For i As Integer = 0 To arrLines.Length - 1
                    If Not colRows.ContainsKey(objControl.Top + i) Then colRows(objControl.Top + i) = New System.Text.StringBuilder
                    Dim sb As System.Text.StringBuilder = colRows(objControl.Top + i)
                    Dim strText As String = arrLines(i).Replace(vbLf, " ")
                    If strText.Length > objControl.Width Then strText = strText.Substring(0, objControl.Width)
                    If sb.Length < objControl.Left Then sb.Append(" "c, objControl.Left - sb.Length)
                    sb.Remove(objControl.Left, Math.Min(strText.Length, sb.Length - objControl.Left))
                    sb.Insert(objControl.Left, strText)
                Next
            Next
            Return colRows.Values.Select(Function(sb) sb.ToString().TrimEnd()).ToList()
        End Function

        ''' <summary>A text or rich text box's paragraphs broken at spaces into lines of at most intWidth characters (text boxes grow).</summary>
        Private Shared Function Wrap(ByVal strText As String, ByVal intWidth As Integer) As String()
            Dim colLines As New List(Of String)
            For Each strLine As String In strText.Split(ChrW(10))
                Do While strLine.Length > intWidth
                    Dim intBreak As Integer = strLine.LastIndexOf(" "c, intWidth)
                    If intBreak <= 0 Then intBreak = intWidth
                    colLines.Add(strLine.Substring(0, intBreak).TrimEnd())
                    strLine = strLine.Substring(intBreak).TrimStart()
                Loop
                colLines.Add(strLine)
            Next
            Return colLines.ToArray()
        End Function

        Friend Sub AddToTotals(ByVal ds As DataSources.XMLDataSource, ByVal objRecord As XmlNode)
            For Each objControl As ARControl In Controls
                If objControl.SummaryType = "SubTotal" OrElse objControl.SummaryType = "GrandTotal" Then
                    Dim strValue As String = ds.FieldValue(objRecord, objControl.DataField).Replace("$", "").Replace(",", "")
                    If IsNumeric(strValue) Then objControl.Total += CDec(strValue)
                End If
            Next
        End Sub

        Friend Sub ResetTotals()
            For Each objControl As ARControl In Controls
                If objControl.SummaryType = "SubTotal" Then objControl.Total = 0
            Next
        End Sub
    End Class

    Public Class PageHeader
        Inherits Section
    End Class
    Public Class PageFooter
        Inherits Section
    End Class
    Public Class Detail
        Inherits Section
    End Class
    Public Class GroupHeader
        Inherits Section
    End Class
    Public Class GroupFooter
        Inherits Section
    End Class

    Public Class ARControl
        Public Name, Text, DataField, SummaryType As String
        Public Top, Left, Width As Integer
        Friend Total As Decimal
    End Class
    Public Class Label
        Inherits ARControl
    End Class
    Public Class TextBox
        Inherits ARControl
    End Class
    Public Class Line
        Inherits ARControl
    End Class

    Public Class RichTextBox
        Inherits ARControl
        ''' <summary>Loads an RTF file; its plain text is what the report prints.</summary>
        Public Sub LoadFile(ByVal strFile As String)
            Using rtb As New System.Windows.Forms.RichTextBox
                ' Only the plain text is kept, and backslashes become slashes. ActiveReports'
                ' RichTextBox instead prints the file's formatting.
                rtb.LoadFile(strFile.Replace("\"c, "/"c))
                Text = rtb.Text
            End Using
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.DataSources
    Public Class XMLDataSource
        Public RecordsetPattern As String = "//Data"
        Private objDoc As New XmlDocument

        Public Sub LoadXML(ByVal strXML As String)
            objDoc = New XmlDocument
            objDoc.LoadXml(strXML)
        End Sub

        Friend Function Records() As List(Of XmlNode)
            If objDoc.DocumentElement Is Nothing Then Return New List(Of XmlNode)
            Return objDoc.SelectNodes(RecordsetPattern).Cast(Of XmlNode)().ToList()
        End Function

        ''' <summary>A field of the record, else of the InitialData or ExtraData block.</summary>
        Friend Function FieldValue(ByVal objRecord As XmlNode, ByVal strField As String) As String
            If String.IsNullOrEmpty(strField) OrElse objDoc.DocumentElement Is Nothing Then Return ""
            Dim objNode As XmlNode = Nothing
            If objRecord IsNot Nothing Then objNode = objRecord.SelectSingleNode(strField)
            If objNode Is Nothing Then objNode = objDoc.SelectSingleNode("//InitialData/" & strField)
            If objNode Is Nothing Then objNode = objDoc.SelectSingleNode("//ExtraData/" & strField)
            If objNode Is Nothing Then Return ""
            Return objNode.InnerText
        End Function
    End Class
End Namespace

Namespace DataDynamics.ActiveReports.Document
    Public Class Page
        Public ReadOnly Lines As New List(Of String)
    End Class

    Public Class Document
        Public ReadOnly Pages As New List(Of Page)

        ''' <summary>All pages as text, one line per printed line.</summary>
        Public Function Text() As String
            Return String.Join(vbLf, Pages.SelectMany(Function(p) p.Lines))
        End Function
    End Class
End Namespace

Namespace DataDynamics.ActiveReports.Viewer
    ''' <summary>Shows the pages of a report document one under the other, as text on white pages.</summary>
    Public Class Viewer
        Inherits System.Windows.Forms.Panel

        Private objDocument As DataDynamics.ActiveReports.Document.Document
        Private ReadOnly objFont As New Font(FontFamily.GenericMonospace, 8)
        Private Const PAGE_MARGIN As Integer = 20

        Public Sub New()
            AutoScroll = True
            BackColor = SystemColors.AppWorkspace
            DoubleBuffered = True
        End Sub

        Public Property Document() As DataDynamics.ActiveReports.Document.Document
            Get
                Return objDocument
            End Get
            Set(ByVal Value As DataDynamics.ActiveReports.Document.Document)
                objDocument = Value
                AutoScrollMinSize = New Size(PageSize().Width + 2 * PAGE_MARGIN, (PageSize().Height + PAGE_MARGIN) * Value.Pages.Count + PAGE_MARGIN)
                Invalidate()
            End Set
        End Property

        Private Function PageSize() As Size
            Return New Size(CInt(objFont.Height * 0.62 * 104), objFont.Height * 64)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If objDocument Is Nothing Then Exit Sub
            Dim sz As Size = PageSize()
            For i As Integer = 0 To objDocument.Pages.Count - 1
                Dim rc As New Rectangle(PAGE_MARGIN + AutoScrollPosition.X, PAGE_MARGIN + i * (sz.Height + PAGE_MARGIN) + AutoScrollPosition.Y, sz.Width, sz.Height)
                e.Graphics.FillRectangle(Brushes.White, rc)
                e.Graphics.DrawRectangle(Pens.Black, rc)
                For j As Integer = 0 To objDocument.Pages(i).Lines.Count - 1
                    ' Pages are drawn as monospace text lines, unlike the ActiveReports viewer,
                    ' which draws the rendered report pages.
                    e.Graphics.DrawString(objDocument.Pages(i).Lines(j), objFont, Brushes.Black, rc.Left + 10, rc.Top + 10 + j * objFont.Height)
                Next
            Next
        End Sub
    End Class
End Namespace
