Imports System.IO
Imports System.Xml
Imports System.Windows.Forms
Module PrintRoutines

#Region " Declares "
    ''' <summary>
    ''' strXMLBlock is the hand-off between the builder subs and createXMLForReport. Each builder
    ''' replaces it, and createXMLForReport reads it after its first Select Case. A report name that
    ''' matches no Case leaves the value from the previous call in place.
    ''' </summary>
    Private strXMLBlock As String

#End Region

#Region " Functions "
    ''' <summary>
    ''' Builds the &lt;InitialData&gt; block that heads every report. Any error jumps to L0 and
    ''' returns "", so the report gets no InitialData block while the rest of the XML still builds.
    ''' It also sets strReportFileName to the name plus ".rpx".
    ''' </summary>
    Public Function createInitialData(ByRef strReportName As String) As String

        On Error GoTo L0

        Dim strXMLInitial As String

        'set the report name
        strReportFileName = strReportName & ".rpx"

        'Allocate the xml data string
        strXMLInitial = "<InitialData>"

        'build the initial data block - the remaining data after this block is built
        'from the createXMLForReport sub
        strXMLInitial = strXMLInitial & "<Company>" & safeData(strCompanyName) & "</Company>"

        'retrieve the Company Information
        retrieveDataSet("Select * From Company_Info where CompanyName = '" & Replace(strCompanyName, "'", "''") & "'")
        ' One set of address elements is written per matching Company_Info row. With no match, or
        ' with objRows closed, only Company, Report and the date and time elements appear.
        If Not objRows.IsClosed Then
            Do While objRows.Read()
                strXMLInitial = strXMLInitial & "<Addr1>" & safeData(CType(objRows("Address1"), String)) & "</Addr1>"
                strXMLInitial = strXMLInitial & "<Addr2>" & safeData(CType(objRows("Address2"), String)) & "</Addr2>"

                strXMLInitial = strXMLInitial & "<CityState>" & safeData(CType(objRows("City"), String)) & ", " & safeData(CType(objRows("State"), String)) & " " & safeData(CType(objRows("ZipCode"), String)) & "</CityState>"

                Dim strAddr As String

                strAddr = ""

                ' Blank address lines are left out of CompleteAddr. For example, Address1 "10 Elm
                ' St", an empty Address2, City "Town", State "ST" and ZipCode "12345" give "10 Elm
                ' St", a CRLF, then "Town, ST 12345".
                If Trim(CType(objRows.Item("Address1"), String)) <> "" Then
                    strAddr = strAddr & safeData(CType(objRows("Address1"), String)) & vbCrLf
                End If

                If Trim(CType(objRows.Item("Address2"), String)) <> "" Then
                    strAddr = strAddr & safeData(CType(objRows("Address2"), String)) & vbCrLf
                End If

                strAddr = strAddr & safeData(CType(objRows("City"), String)) & ", " & safeData(CType(objRows("State"), String)) & " " & safeData(CType(objRows("ZipCode"), String))

                strXMLInitial = strXMLInitial & "<CompleteAddr>" & strAddr & "</CompleteAddr>"
                strXMLInitial = strXMLInitial & "<Phone>" & safeData(CType(objRows("WorkPhone"), String)) & "</Phone>"
                strXMLInitial = strXMLInitial & "<Fax>" & safeData(CType(objRows("FaxPhone"), String)) & "</Fax>"
            Loop
            objRows.Close()
        End If

        'report stuff
        strXMLInitial = strXMLInitial & "<Report>" & safeData(strReportName) & "</Report>"
        ' "/" and ":" in these patterns are the current culture's separators. "hh" with "tt" is a
        ' 12-hour clock, giving for example "02:05:09 PM". DateTime puts two spaces between the
        ' date and the time.
        strXMLInitial = strXMLInitial & "<Date>" & Format(Now(), "MM/dd/yyyy") & "</Date>"
        strXMLInitial = strXMLInitial & "<Time>" & Format(TimeOfDay(), "hh:mm:ss tt") & "</Time>"
        strXMLInitial = strXMLInitial & "<DateTime>" & Format(Now(), "MM/dd/yyyy") & "  " & Format(TimeOfDay(), "hh:mm:ss tt") & "</DateTime>"

        'close off our intial Data string
        strXMLInitial = strXMLInitial & "</InitialData>"

        'return the initial Data string
        Return strXMLInitial

L0:
        Return ""
    End Function

    ''' <summary>
    ''' Only "&amp;" and "&lt;" are rewritten, as "&amp;amp;" and "&amp;lt;". Every other character
    ''' passes through unchanged.
    ''' </summary>
    Public Function safeData(ByVal strText As String) As String

        'this function is used to sanitize/encode the Data for the xml
        'document so that it won't mess with the xml

        On Error Resume Next

        Return Replace(Replace(strText, "&", "&amp;"), "<", "&lt;")

    End Function
#End Region

#Region " Subs "

    Public Sub createXMLForReport(Optional ByRef strReportName As String = "", Optional ByVal extraData1 As String = "")

        'this sub is used to create the data params as well as it is used to call
        'the actual printing engine

        '==============================================================================================================

        'Here, we will set the report name to be passed in the heading of the initial
        'data part of the xml document.  To access the initial data from the report
        'editor, simply drag and drop the global code field to the report from the
        'global section of the reports field menu, then, edit the field to change
        'the name of the global variable to 'InitialData.Company'.  this way, we
        'will always be able to see the company that is currently being reported

        Try

            Dim strRptName As String

            'set the report name with a spaced title
            Select Case strReportName
                ' The two Select Case blocks must list the same names. This one fills strXMLBlock
                ' and the second picks the report class that loads it. Builders catch and report
                ' their own errors, so a failed query still reaches the second block with whatever
                ' was appended before the failure.
                Case "FloorPlanReport"
                    strRptName = "Floorplan Report"
                    floorplanReport()
                Case "TenantInfo"
                    strRptName = "Tenant Information Report"
                    tenantInfo()
                Case "LeaseRenewalAgreement"
                    strRptName = "Lease Renewal Agreement"
                    reportLeaseRenewalAgreement(extraData1)
                Case "UnitInfo"
                    strRptName = "Unit Information Report"
                    reportUnitInfo()
                Case "TenantBalance"
                    strRptName = "Tenant Balance Report"
                    tenantMoney()
                Case "VacancyReport"
                    strRptName = "Vacancy Report"
                    vacancyReport()
                Case "SecurityDeposit"
                    strRptName = "Security Deposit Report"
                    securityDeposit()
                Case "LeaseExpiration"
                    strRptName = "Lease Expiration Report"
                    leaseExpiration()
                Case "RentDue"
                    strRptName = "Rent Due Report"
                    rentDue()
                Case "PaymentReceipt"
                    strRptName = "Payment Receipt"
                    reportGenerics(extraData1)
                Case "ViewPayment"
                    strRptName = "View Payments"
                    reportGenerics(extraData1)
                Case "AdjustmentReceipt"
                    strRptName = "Adjustment Receipt"
                    reportGenerics(extraData1)
                Case "NoticeGiven"
                    strRptName = "Notice Given Report"
                    reportNoticeGiven()
                Case "TrafficReport"
                    strRptName = "Traffic Report"
                    trafficReport()

            End Select

            'This next section handles printing of a report.  The report
            'can be a one page or total report pack.  The only requirement
            'is that every report data block must be terminated with the
            'report name tag that corresponds to this case statement.  if
            'we set the case 'clientData', then all data must terminate
            'with a closing 'ClientData' statement

            '-------------------------------------------------------------

            strReportXML = "<ReportXML>"                'Create the XML Header for the report

            'This will build the initialization data block.  All company specific information
            'and report specific information goes into this block.  The params are set up
            'and encoded so that ampersands are handled.

            strReportXML = strReportXML & createInitialData(strRptName)                 'Add the initializer to the header

            'we have added the initialData block.  now we need to add all of the
            'data blocks.  create the data blocks needed for all of the totals and
            'include them in the strReportXML string.  Remember to close each block
            'with the appropriate block terminator tag


            ' The report's data block was built earlier in strXMLBlock
            strReportXML = strReportXML & strXMLBlock

            strReportXML = strReportXML & "</ReportXML>"    'close the xml string

            'we are now ready to select a report instance based upon a passed string
            Select Case strReportName
                Case "FloorPlanReport"
                    Dim rptFloorPlan As New FloorPlanReport

                    'load the report Data
                    rptFloorPlan.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptFloorPlan.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptFloorPlan.Document
                Case "TenantInfo"
                    Dim rptTenantInfo As New TenantInfoReport

                    'load the report Data
                    rptTenantInfo.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptTenantInfo.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptTenantInfo.Document
                Case "LeaseRenewalAgreement"
                    Dim rptLeaseRenewal As New LeaseRenewalAgreement

                    'load the report Data
                    rptLeaseRenewal.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptLeaseRenewal.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptLeaseRenewal.Document
                Case "UnitInfo"
                    Dim rptUnitInfo As New UnitInfoReport

                    'load the report Data
                    rptUnitInfo.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptUnitInfo.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptUnitInfo.Document
                Case "TenantBalance"
                    Dim rptTenantBalDue As New TenantBalDue

                    'load the report Data
                    rptTenantBalDue.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptTenantBalDue.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptTenantBalDue.Document
                Case "VacancyReport"
                    Dim rptVacancy As New VacancyReport

                    'load the report Data
                    rptVacancy.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptVacancy.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptVacancy.Document
                Case "SecurityDeposit"
                    Dim rptSecurityDeposit As New SecurityDeposit

                    'load the report Data
                    rptSecurityDeposit.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptSecurityDeposit.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptSecurityDeposit.Document
                Case "LeaseExpiration"
                    Dim rptLeaseExpiration As New LeaseExpiration

                    'load the report Data
                    rptLeaseExpiration.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptLeaseExpiration.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptLeaseExpiration.Document
                Case "RentDue"
                    Dim rptRentDue As New RentDue

                    'load the report Data
                    rptRentDue.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptRentDue.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptRentDue.Document
                Case "PaymentReceipt"
                    Dim rptPaymentReceipt As New PaymentReceipt

                    'load the report Data
                    rptPaymentReceipt.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptPaymentReceipt.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptPaymentReceipt.Document
                Case "ViewPayment"
                    Dim rptViewPayments As New ViewPayments

                    'load the report Data
                    rptViewPayments.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptViewPayments.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptViewPayments.Document
                Case "AdjustmentReceipt"
                    Dim rptAdjustmentReceipt As New AdjustmentReceipt

                    'load the report Data
                    rptAdjustmentReceipt.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptAdjustmentReceipt.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptAdjustmentReceipt.Document
                Case "NoticeGiven"
                    Dim rptMoveOutNotices As New MoveOutNotices

                    'load the report Data
                    rptMoveOutNotices.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptMoveOutNotices.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptMoveOutNotices.Document
                Case "TrafficReport"
                    Dim rptTraffic As New TrafficReport

                    'load the report Data
                    rptTraffic.ds.LoadXML(strReportXML)

                    'run the report and send it to the preview window
                    rptTraffic.Run()

                    'we now have loaded the report into a new instance.  next, we
                    'need to hook in the previewing window's viewer control to the report
                    'we have already loaded
                    PreviewReport.DefInstance.objViewer.Document = rptTraffic.Document


            End Select

            ' reset the cursor on the calling program
            Startup.DefInst.Cursor = Cursors.Default


            ' The cursor is reset first because ShowDialog is modal and doesn't return until the
            ' preview window closes.
            PreviewReport.DefInstance.ShowDialog()

        Catch ex As Exception

            ' reset the cursor on the calling program
            Startup.DefInst.Cursor = Cursors.Default

            'call the central error handler
            handleError(ex, True)

        End Try

    End Sub     'print report subroutine

    ''' <summary>
    ''' Sets the wait cursor. createXMLForReport puts it back to the default on both its success and
    ''' error paths.
    ''' </summary>
    Public Sub handleReports(ByVal strReportName As String, Optional ByVal extraData1 As String = "", Optional ByVal extraData2 As String = "")

        Try

            ' set the mouse cursor
            Startup.DefInst.Cursor = Cursors.WaitCursor

            'create XML for a report
            createXMLForReport(strReportName, extraData1)

        Catch ex As Exception

            ' reset the cursor on the calling program
            Startup.DefInst.Cursor = Cursors.Default

            'call the central error handler
            handleError(ex, True)

        End Try

    End Sub

    Private Sub reportUnitInfo()

        Try

            ' Each builder resets strXMLBlock and wraps its rows as <ParamBlock><Data><Param1>...
            ' When objRows is closed, the loop is skipped and the block stays an empty ParamBlock.
            strXMLBlock = ""                                    'Create the XML Header for the report
            strXMLBlock = strXMLBlock & "<ParamBlock>"

            ' RentSqFt is rent per square foot, e.g. 1200 / 800 = 1.50.
            retrieveDataSet("Select Address + ', ' + Unit as Addr, Rent, SquareFoot, Bedrooms, Bathrooms, CarpetColor, (Rent/SquareFoot) as RentSqFt, Floorplan From Units order by Address, [Unit]")
            If Not objRows.IsClosed Then
                Do While objRows.Read()

                    strXMLBlock = strXMLBlock & "<Data>"
                    strXMLBlock = strXMLBlock & "<Param1>" & safeData(objRows("Addr").ToString) & "</Param1>"
                    ' "$###,###,##0.00" turns 1234.5 into "$1,234.50" and zero into "$0.00". The
                    ' pattern without "$" gives "1,234.50".
                    strXMLBlock = strXMLBlock & "<Param2>" & Format(objRows("Rent"), "$###,###,##0.00") & "</Param2>"
                    strXMLBlock = strXMLBlock & "<Param3>" & Format(objRows("SquareFoot"), "###,###,##0.00") & "</Param3>"
                    strXMLBlock = strXMLBlock & "<Param4>" & objRows("Bedrooms") & "</Param4>"
                    strXMLBlock = strXMLBlock & "<Param5>" & objRows("Bathrooms") & "</Param5>"
                    strXMLBlock = strXMLBlock & "<Param6>" & objRows("CarpetColor") & "</Param6>"
                    strXMLBlock = strXMLBlock & "<Param7>" & Format(objRows("RentSqFt"), "###,###,##0.00") & "</Param7>"
                    strXMLBlock = strXMLBlock & "<Param8>" & objRows("Floorplan") & "</Param8>"
                    strXMLBlock = strXMLBlock & "</Data>"

                Loop
                objRows.Close()
            End If

            strXMLBlock = strXMLBlock & "</ParamBlock>"

        Catch ex As Exception

            handleError(ex, True)

        End Try

    End Sub

    Private Sub tenantInfo()

        Try

            strXMLBlock = ""                                    'Create the XML Header for the report
            strXMLBlock = strXMLBlock & "<ParamBlock>"

            retrieveDataSet("SELECT Tenant_Info.FirstName + ' ' + Tenant_Info.LastName AS Name, Units.Address + ', ' + Units.Unit AS Addr, Units_Account.LeaseBegins, Units_Account.LeaseExpiration, Units_Account.LeaseTerm, Units.Rent, Units.Deposit, Tenant_Info.HomePhone, Tenant_Info.WorkPhone FROM ((Tenant_Info INNER JOIN Units ON Tenant_Info.UnitId = Units.UnitId) INNER JOIN Units_Account ON Units.UnitId = Units_Account.UnitId) WHERE     (Tenant_Info.OccType = 1) ORDER BY Tenant_Info.LastName")
            If Not objRows.IsClosed Then
                Do While objRows.Read()

                    strXMLBlock = strXMLBlock & "<Data>"
                    strXMLBlock = strXMLBlock & "<Param1>" & safeData(objRows("Name").ToString) & "</Param1>"
                    strXMLBlock = strXMLBlock & "<Param2>" & safeData(objRows("Addr").ToString) & "</Param2>"
                    strXMLBlock = strXMLBlock & "<Param3>" & Format(objRows("LeaseBegins"), "MM/dd/yyyy") & "</Param3>"
                    strXMLBlock = strXMLBlock & "<Param4>" & Format(objRows("LeaseExpiration"), "MM/dd/yyyy") & "</Param4>"
                    strXMLBlock = strXMLBlock & "<Param5>" & objRows("LeaseTerm") & "</Param5>"
                    strXMLBlock = strXMLBlock & "<Param6>" & Format(objRows("Rent"), "$###,###,##0.00") & "</Param6>"
                    strXMLBlock = strXMLBlock & "<Param7>" & Format(objRows("Deposit"), "$###,###,##0.00") & "</Param7>"
                    strXMLBlock = strXMLBlock & "<Param8>" & objRows("HomePhone") & "</Param8>"
                    strXMLBlock = strXMLBlock & "<Param9>" & objRows("WorkPhone") & "</Param9>"
                    strXMLBlock = strXMLBlock & "</Data>"

                Loop
                objRows.Close()
            End If

            strXMLBlock = strXMLBlock & "</ParamBlock>"

        Catch ex As Exception

            handleError(ex, True)

        End Try

    End Sub

    Private Sub tenantMoney()

        Try

            strXMLBlock = ""                                    'Create the XML Header for the report
            strXMLBlock = strXMLBlock & "<ParamBlock>"

            ' Only current tenants are listed. Inside the brackets AND binds tighter than OR, so
            ' the DateDue test only pairs with Other > 0. A row with any positive Rent, Deposit or
            ' LateFees is listed whatever its DateDue.
            ' PetDeposit counts toward Total but not toward the filter. The date literal comes
            ' from Format, whose "/" is the current culture's date separator, and it has to parse
            ' under datevalue.
            retrieveDataSet("SELECT Tenant_Info.FirstName + ' ' + Tenant_Info.LastName AS Name, Units.Address + ', ' + Units.Unit AS Addr, Units_Account.Rent, Units_Account.Deposit, Units_Account.PetDeposit, Units_Account.LateFees, Units_Account.Other, Units_Account.Rent + Units_Account.PetDeposit + Units_Account.Deposit + Units_Account.LateFees + Units_Account.Other AS Total FROM ((Units_Account INNER JOIN Tenant_Info ON Units_Account.UnitId = Tenant_Info.UnitId) INNER JOIN Units ON Units_Account.UnitId = Units.UnitId) WHERE Tenant_Info.OccType = 1 AND ((Units_Account.Rent > 0) OR (Units_Account.Deposit > 0) OR (Units_Account.LateFees > 0) OR (Units_Account.Other > 0) And DateDue < datevalue('" & Format(Now(), "MM/dd/yyyy") & "'))")
            If Not objRows.IsClosed Then
                Do While objRows.Read()

                    strXMLBlock = strXMLBlock & "<Data>"
                    strXMLBlock = strXMLBlock & "<Param1>" & safeData(objRows("Name").ToString) & "</Param1>"
                    strXMLBlock = strXMLBlock & "<Param2>" & safeData(objRows("Addr").ToString) & "</Param2>"
                    strXMLBlock = strXMLBlock & "<Param3>" & Format(objRows("Rent"), "###,###,##0.00") & "</Param3>"
                    strXMLBlock = strXMLBlock & "<Param4>" & Format(objRows("Deposit"), "###,###,##0.00") & "</Param4>"
                    strXMLBlock = strXMLBlock & "<Param5>" & Format(objRows("PetDeposit"), "###,###,##0.00") & "</Param5>"
                    strXMLBlock = strXMLBlock & "<Param6>" & Format(objRows("LateFees"), "###,###,##0.00") & "</Param6>"
                    strXMLBlock = strXMLBlock & "<Param7>" & Format(objRows("Other"), "###,###,##0.00") & "</Param7>"
                    strXMLBlock = strXMLBlock & "<Param8>" & Format(objRows("Total"), "###,###,##0.00") & "</Param8>"
                    strXMLBlock = strXMLBlock & "</Data>"

                Loop
                objRows.Close()
            End If

            strXMLBlock = strXMLBlock & "</ParamBlock>"

        Catch ex As Exception

            handleError(ex, True)

        End Try

    End Sub

    ''' <summary>
    ''' Fills LeaseRenewal.rtf from the startup folder with company, unit, lease and occupant values
    ''' and writes the result to tempLease.rtf.
    ''' </summary>
    Private Sub reportLeaseRenewalAgreement(ByVal strUnitId As String)

        Try

            Dim objTextStream As StreamWriter

            'retrieve all of the date formating info
            Dim objDateFormat As New System.Globalization.DateTimeFormatInfo

            'open the file template
            Dim objReadFile As StreamReader = _
            New StreamReader(Application.StartupPath & "\LeaseRenewal.rtf")

            Dim strLine As String = ""
            Dim strFile As String = ""

            'simply read all of the bytes from the file, 1 line per cylce until completed
            Do
                ' Every pass appends vbNewLine, including the last one where ReadLine returns
                ' Nothing, so the text ends with one extra line break.
                strLine = objReadFile.ReadLine()
                strFile &= strLine & vbNewLine
            Loop While Not strLine Is Nothing

            'release the file
            objReadFile.Close()

            ' set the date replacement string
            strFile = strFile.Replace("\{Date\}", Format(Now(), "MM/dd/yyyy"))

            ' Placeholders carry backslashes because RTF escapes literal braces, so {CompanyName}
            ' typed in the template is stored as \{CompanyName\}. String.Replace is a plain text
            ' match and replaces every occurrence.
            strFile = strFile.Replace("\{CompanyName\}", strCompanyName)

            ' Each Replace consumes its placeholder, so if several Company_Info rows match, the
            ' first row's values are the ones that land in the text.
            retrieveDataSet("Select * From Company_Info where CompanyName = '" & Replace(strCompanyName, "'", "''") & "'")
            If Not objRows.IsClosed Then
                Do While objRows.Read()
                    strFile = strFile.Replace("\{BusAddr1\}", CType(objRows("Address1"), String))
                    strFile = strFile.Replace("\{BusAddr2\}", CType(objRows("Address2"), String))
                    strFile = strFile.Replace("\{BusCity\}", CType(objRows("City"), String))
                    strFile = strFile.Replace("\{BusState\}", CType(objRows("State"), String))
                    strFile = strFile.Replace("\{BusZipCode\}", CType(objRows("ZipCode"), String))
                Loop
                objRows.Close()
            End If

            ' Val stops at the first non-numeric character, so "12abc" gives 12 and a non-numeric
            ' id gives 0. When no unit matches, the unit and lease placeholders stay in the text
            ' as written.
            retrieveDataSet("Select Address, Unit, Units_Account.Rent, LeaseBegins, LeaseExpiration, LeaseTerm FROM Units INNER JOIN Units_Account ON Units.UnitId = Units_Account.UnitId where Units.UnitId = " & CLng(Val(strUnitId)))
            If Not objRows.IsClosed Then
                Do While objRows.Read()
                    strFile = strFile.Replace("\{Address\}", CType(objRows("Address"), String))
                    strFile = strFile.Replace("\{Unit\}", CType(objRows("Unit"), String))
                    strFile = strFile.Replace("\{Rent\}", Format(objRows("Rent"), "$###,###,##0.00"))
                    strFile = strFile.Replace("\{LeaseExpiration\}", Format(objRows("LeaseExpiration"), "MM/dd/yyy"))
                    strFile = strFile.Replace("\{LeaseTerm\}", CType(objRows("LeaseTerm"), String))
                    ' "dd" always gives two digits, so a 5th becomes "05".
                    strFile = strFile.Replace("\{LeaseBeginDay\}", Format(objRows("LeaseBegins"), "dd"))
                    strFile = strFile.Replace("\{LeaseEndDay\}", Format(objRows("LeaseExpiration"), "dd"))
                    ' A DateTimeFormatInfo made with New uses the invariant culture, so month
                    ' names come out in English whatever the machine's culture. For example "03"
                    ' becomes 3, which gives "March".
                    strFile = strFile.Replace("\{LeaseBeginMonth\}", objDateFormat.GetMonthName(CType(Format(objRows("LeaseBegins"), "MM"), Integer)))
                    strFile = strFile.Replace("\{LeaseEndMonth\}", objDateFormat.GetMonthName(CType(Format(objRows("LeaseExpiration"), "MM"), Integer)))

                Loop
                objRows.Close()
            End If

            ' TOP 2 caps occupants at two. intSpot 1 fills the first name pair and any later row
            ' fills the second. With one occupant the second pair is blanked afterwards. With
            ' none, the first pair's placeholders are left as they are.
            Dim intSpot As Integer = 1

            'build the occupant section
            retrieveDataSet("Select TOP 2 * FROM Tenant_INfo where OccType = 1 AND UnitId = " & CLng(Val(strUnitId)) & " order by Lastname, FirstName")
            If Not objRows.IsClosed Then
                Do While objRows.Read()

                    If intSpot = 1 Then
                        strFile = strFile.Replace("\{FirstName1\}", CType(objRows("FirstName"), String))
                        strFile = strFile.Replace("\{LastName1\}", CType(objRows("LastName"), String))
                    Else
                        strFile = strFile.Replace("\{FirstName2\}", CType(objRows("FirstName"), String))
                        strFile = strFile.Replace("\{LastName2\}", CType(objRows("LastName"), String))
                    End If

                    intSpot = intSpot + 1

                Loop
                objRows.Close()
            End If

            'set the final data pieces
            strFile = strFile.Replace("\{FirstName2\}", "")
            strFile = strFile.Replace("\{LastName2\}", "")

            'create a new file to use with the report
            objTextStream = File.CreateText(Application.StartupPath & "\tempLease.rtf")
            ' File.CreateText overwrites any earlier tempLease.rtf in the startup folder, so each
            ' run replaces the previous agreement.
            objTextStream.Write(strFile)
            objTextStream.Close()

            ' The lease text goes to the file, not into the XML. This block carries a single empty
            ' Data row.
            strXMLBlock = ""                                    'Create the XML Header for the report
            strXMLBlock = strXMLBlock & "<ParamBlock>"

            strXMLBlock = strXMLBlock & "<Data>"
            strXMLBlock = strXMLBlock & "<Param1>" & "</Param1>"
            strXMLBlock = strXMLBlock & "</Data>"

            strXMLBlock = strXMLBlock & "</ParamBlock>"

        Catch ex As Exception

            handleError(ex, True)

        End Try

    End Sub

    Private Sub floorplanReport()

        Try

            strXMLBlock = ""                                    'Create the XML Header for the report
            strXMLBlock = strXMLBlock & "<ParamBlock>"

            retrieveDataSet("Select * From FloorPlan order by [Floorplan], [Bedrooms], [Bathrooms], [SquareFoot]")
            If Not objRows.IsClosed Then
                Do While objRows.Read()

                    strXMLBlock = strXMLBlock & "<Data>"
                    strXMLBlock = strXMLBlock & "<Param1>" & objRows("Floorplan") & "</Param1>"
                    strXMLBlock = strXMLBlock & "<Param2>" & objRows("Bedrooms") & "</Param2>"
                    strXMLBlock = strXMLBlock & "<Param3>" & objRows("Bathrooms") & "</Param3>"
                    strXMLBlock = strXMLBlock & "<Param4>" & Format(objRows("SquareFoot"), "###,###,##0.00") & "</Param4>"
                    strXMLBlock = strXMLBlock & "<Param5>" & Format(objRows("Rent"), "$###,###,##0.00") & "</Param5>"
                    ' This column is square feet divided by rent, e.g. 900 / 1200 = 0.75. That is
                    ' the reverse of RentSqFt in the unit report.
                    strXMLBlock = strXMLBlock & "<Param6>" & Format(objRows("SquareFoot") / objRows("Rent"), "###,###,##0.00") & "</Param6>"
                    strXMLBlock = strXMLBlock & "<Param7>" & safeData(objRows("Comments").ToString) & "</Param7>"
                    strXMLBlock = strXMLBlock & "</Data>"

                Loop
                objRows.Close()
            End If

            strXMLBlock = strXMLBlock & "</ParamBlock>"

        Catch ex As Exception

            handleError(ex, True)

        End Try

    End Sub

    Private Sub securityDeposit()

        Try

            strXMLBlock = ""                                    'Create the XML Header for the report
            strXMLBlock = strXMLBlock & "<ParamBlock>"

            ' Units_Account.Deposit is what is still owed: Transfer writes the full deposit there
            ' and Enter payment subtracts what is paid, so DepPaid is the unit's deposit minus it,
            ' e.g. 500 - 300 = 200. OccType < 2 takes 0 and
            ' 1, which are labeled Potential and Current below.
            retrieveDataSet("SELECT Tenant_Info.FirstName + ' ' + Tenant_Info.LastName AS Name, OccType, (Units.Deposit - Units_Account.Deposit) AS DepPaid, Units_Account.Deposit AS DepOwed, Units.Deposit, Units.Address + ', ' + Units.Unit AS Addr FROM Units INNER JOIN (Tenant_Info INNER JOIN Units_Account ON Tenant_Info.UnitId = Units_Account.UnitId) ON Units.UnitId = Units_Account.UnitId WHERE (((Tenant_Info.OccType)<2)) order by address, unit")
            If Not objRows.IsClosed Then
                Do While objRows.Read()

                    strXMLBlock = strXMLBlock & "<Data>"
                    strXMLBlock = strXMLBlock & "<Param1>" & safeData(objRows("Addr").ToString) & "</Param1>"
                    strXMLBlock = strXMLBlock & "<Param2>" & safeData(objRows("Name").ToString) & "</Param2>"
                    If objRows("OccType") = 0 Then
                        strXMLBlock = strXMLBlock & "<Param3>" & "Potential" & "</Param3>"
                    Else
                        strXMLBlock = strXMLBlock & "<Param3>" & "Current" & "</Param3>"
                    End If
                    strXMLBlock = strXMLBlock & "<Param4>" & Format(objRows("Deposit"), "###,###,##0.00") & "</Param4>"
                    strXMLBlock = strXMLBlock & "<Param5>" & Format(objRows("DepPaid"), "$###,###,##0.00") & "</Param5>"
                    strXMLBlock = strXMLBlock & "<Param6>" & Format(objRows("DepOwed"), "###,###,##0.00") & "</Param6>"
                    strXMLBlock = strXMLBlock & "</Data>"

                Loop
                objRows.Close()
            End If

            strXMLBlock = strXMLBlock & "</ParamBlock>"

        Catch ex As Exception

            handleError(ex, True)

        End Try

    End Sub

    Private Sub vacancyReport()

        Try

            strXMLBlock = ""                                    'Create the XML Header for the report
            strXMLBlock = strXMLBlock & "<ParamBlock>"

            retrieveDataSet("Select UnitId, Address + ', ' + Unit as Addr, Rent, SquareFoot, Bedrooms, Bathrooms, Floorplan, VacateDate From Units where Occupied = 0 order by [Address], [Unit]")

            If Not objRows.IsClosed Then
                Do While objRows.Read()

                    Dim dteVacate As Date

                    strXMLBlock = strXMLBlock & "<Data>"
                    strXMLBlock = strXMLBlock & "<Param1>" & safeData(objRows("Addr").ToString) & "</Param1>"
                    strXMLBlock = strXMLBlock & "<Param2>" & Format(objRows("Rent"), "$###,###,##0.00") & "</Param2>"

                    ' A null VacateDate falls back to now, which makes the days-vacant figure 0.
                    If Not IsDBNull(objRows("VacateDate")) Then
                        dteVacate = CType(objRows("VacateDate"), Date)
                    Else
                        dteVacate = Now()
                    End If

                    strXMLBlock = strXMLBlock & "<Param3>" & Format(dteVacate, "MM/dd/yyyy") & "</Param3>"

                    Dim bolNoRes As Boolean = False

                    ' objRows is still open on the outer row, so this lookup goes through the
                    ' second reader, objRows2. TOP 1 keeps at most one prospect pair per unit.
                    retrieveDataSet2("SELECT TOP 1 Tenant_Info.UnitId, Tenant_UnitInfo.MoveIn, Tenant_Info.FirstName + ' ' + Tenant_Info.LastName AS Name, Tenant_Info.OccType FROM Tenant_Info INNER JOIN Tenant_UnitInfo ON Tenant_Info.TenantId = Tenant_UnitInfo.TenantId WHERE (((Tenant_Info.UnitId)=" & objRows("UnitId") & ") AND ((Tenant_Info.OccType)=0)) order by Tenant_Info.LastName")

                    If Not objRows2.IsClosed Then
                        Do While objRows2.Read()
                            bolNoRes = True
                            strXMLBlock = strXMLBlock & "<Param4>" & Format(objRows2("MoveIn"), "MM/dd/yyyy") & "</Param4>"
                            strXMLBlock = strXMLBlock & "<Param5>" & safeData(objRows2("Name").ToString) & "</Param5>"
                        Loop
                        objRows2.Close()
                    End If

                    ' bolNoRes is set True once a prospect row is read. Otherwise empty Param4 and
                    ' Param5 are written, so every Data element has the same elements.
                    If bolNoRes = False Then
                        strXMLBlock = strXMLBlock & "<Param4>" & "" & "</Param4>"
                        strXMLBlock = strXMLBlock & "<Param5>" & "" & "</Param5>"
                    End If

                    ' Counts whole days from the vacate date to now, so a unit vacated ten days
                    ' ago gives 10. A future VacateDate gives a negative count.
                    strXMLBlock = strXMLBlock & "<Param6>" & DateDiff(DateInterval.Day, dteVacate, Now()) & "</Param6>"

                    strXMLBlock = strXMLBlock & "<Param7>" & objRows("Bedrooms") & "</Param7>"
                    strXMLBlock = strXMLBlock & "<Param8>" & objRows("Bathrooms") & "</Param8>"
                    strXMLBlock = strXMLBlock & "<Param9>" & Format(objRows("SquareFoot"), "###,###,##0.00") & "</Param9>"
                    strXMLBlock = strXMLBlock & "<Param10>" & objRows("Floorplan") & "</Param10>"
                    strXMLBlock = strXMLBlock & "</Data>"

                Loop
                objRows.Close()
            End If

            strXMLBlock = strXMLBlock & "</ParamBlock>"

        Catch ex As Exception

            handleError(ex, True)

        End Try

    End Sub

    Private Sub leaseExpiration()

        Try

            strXMLBlock = ""                                    'Create the XML Header for the report
            strXMLBlock = strXMLBlock & "<ParamBlock>"

            retrieveDataSet("SELECT Units_Account.LeaseExpiration, Units.Floorplan, Units.Bedrooms, Units.Bathrooms, Units.Address + ', ' + Units.Unit AS Addr, Tenant_Info.FirstName + ' ' + Tenant_Info.LastName AS Name, Units.Rent FROM Units_Account INNER JOIN (Tenant_Info INNER JOIN Units ON Tenant_Info.UnitId = Units.UnitId) ON Units_Account.UnitId = Units.UnitId WHERE OccType = 1 order by Address, Unit")

            If Not objRows.IsClosed Then
                Do While objRows.Read()

                    strXMLBlock = strXMLBlock & "<Data>"
                    strXMLBlock = strXMLBlock & "<Param1>" & safeData(objRows("Addr").ToString) & "</Param1>"
                    strXMLBlock = strXMLBlock & "<Param2>" & safeData(objRows("Name").ToString) & "</Param2>"
                    strXMLBlock = strXMLBlock & "<Param3>" & Format(objRows("LeaseExpiration"), "MM/dd/yyyy") & "</Param3>"
                    strXMLBlock = strXMLBlock & "<Param4>" & Format(objRows("Rent"), "###,###,##0.00") & "</Param4>"
                    strXMLBlock = strXMLBlock & "<Param5>" & objRows("Floorplan") & "</Param5>"
                    strXMLBlock = strXMLBlock & "<Param6>" & objRows("Bedrooms") & "</Param6>"
                    strXMLBlock = strXMLBlock & "<Param7>" & objRows("Bathrooms") & "</Param7>"
                    strXMLBlock = strXMLBlock & "</Data>"

                Loop
                objRows.Close()
            End If

            strXMLBlock = strXMLBlock & "</ParamBlock>"

        Catch ex As Exception

            handleError(ex, True)

        End Try

    End Sub

    Private Sub rentDue()

        Try

            strXMLBlock = ""                                    'Create the XML Header for the report
            strXMLBlock = strXMLBlock & "<ParamBlock>"

            ' Total adds Deposit and PetDeposit to Rent, Other and LateFees. For example 900 + 0 +
            ' 25 + 100 + 0 = 1025.
            retrieveDataSet("SELECT Units.Address+', '+Units.Unit AS Addr, Units_Account.Rent, Units_Account.Other, Units_Account.Rent+Units_Account.Other+Units_Account.LateFees+Units_Account.Deposit+Units_Account.PetDeposit AS Total, Tenant_Info.FirstName + ' ' + Tenant_Info.LastName AS Name, Tenant_Info.OccType FROM Tenant_Info INNER JOIN (Units INNER JOIN Units_Account ON Units.UnitId = Units_Account.UnitId) ON Tenant_Info.UnitId = Units.UnitId Where Tenant_Info.OccType < 2")

            If Not objRows.IsClosed Then
                Do While objRows.Read()

                    strXMLBlock = strXMLBlock & "<Data>"
                    strXMLBlock = strXMLBlock & "<Param1>" & safeData(objRows("Addr").ToString) & "</Param1>"
                    strXMLBlock = strXMLBlock & "<Param2>" & safeData(objRows("Name").ToString) & "</Param2>"
                    ' OccType 0 rows print as Vacant with zero amounts, so account figures only
                    ' appear for OccType 1.
                    If objRows("OccType") = 0 Then
                        strXMLBlock = strXMLBlock & "<Param3>" & "Vacant" & "</Param3>"
                        strXMLBlock = strXMLBlock & "<Param4>" & "0.00" & "</Param4>"
                        strXMLBlock = strXMLBlock & "<Param5>" & "0.00" & "</Param5>"
                        strXMLBlock = strXMLBlock & "<Param6>" & "0.00" & "</Param6>"
                    Else
                        strXMLBlock = strXMLBlock & "<Param3>" & "Occupied" & "</Param3>"
                        strXMLBlock = strXMLBlock & "<Param4>" & Format(objRows("Rent"), "###,###,##0.00") & "</Param4>"
                        strXMLBlock = strXMLBlock & "<Param5>" & Format(objRows("Other"), "###,###,##0.00") & "</Param5>"
                        strXMLBlock = strXMLBlock & "<Param6>" & Format(objRows("Total"), "###,###,##0.00") & "</Param6>"
                    End If

                    strXMLBlock = strXMLBlock & "</Data>"

                Loop
                objRows.Close()
            End If

            strXMLBlock = strXMLBlock & "</ParamBlock>"

        Catch ex As Exception

            handleError(ex, True)

        End Try

    End Sub

    ''' <summary>
    ''' For the receipt and payment reports the caller passes the whole data block, including its
    ''' own &lt;ParamBlock&gt; wrapper, and it is inserted exactly as given.
    ''' </summary>
    Private Sub reportGenerics(ByVal strParam As String)

        Try

            strXMLBlock = strParam

        Catch ex As Exception

            handleError(ex, True)

        End Try

    End Sub

    Private Sub reportNoticeGiven()

        Try

            strXMLBlock = ""                                    'Create the XML Header for the report
            strXMLBlock = strXMLBlock & "<ParamBlock>"

            ' NoticeGiven is matched as the text 'Yes', and Name here is the last name only.
            retrieveDataSet("SELECT Units.UnitId, Tenant_Info.LastName as Name, Units.Address + ', ' + Units.Unit as Addr, NoticeDate, MoveOut FROM (Tenant_Info INNER JOIN Tenant_UnitInfo ON Tenant_Info.TenantId = Tenant_UnitInfo.TenantId) INNER JOIN Units ON Tenant_Info.UnitId = Units.UnitId Where OccType = 1 and NoticeGiven = 'Yes' order by Units.Address, Units.Unit, Tenant_Info.LastName")

            If Not objRows.IsClosed Then
                Do While objRows.Read()

                    strXMLBlock = strXMLBlock & "<Data>"
                    strXMLBlock = strXMLBlock & "<Param1>" & safeData(objRows("Addr").ToString) & "</Param1>"
                    strXMLBlock = strXMLBlock & "<Param2>" & Format(objRows("MoveOut"), "MM/dd/yyyy") & "</Param2>"
                    strXMLBlock = strXMLBlock & "<Param3>" & safeData(objRows("Name").ToString) & "</Param3>"

                    Dim bolNoRes As Boolean = False

                    ' There is no TOP here, so each OccType 0 row for the unit adds another
                    ' Param4/Param5 pair inside the same Data element. "None" in Param4 marks a
                    ' unit without one.
                    retrieveDataSet2("SELECT Tenant_Info.LastName as Name, MoveIn FROM (Tenant_Info INNER JOIN Tenant_UnitInfo ON Tenant_Info.TenantId = Tenant_UnitInfo.TenantId) Where OccType = 0 and Tenant_Info.UnitId = " & objRows("UnitId") & " order by Tenant_Info.LastName")

                    If Not objRows2.IsClosed Then
                        Do While objRows2.Read()
                            bolNoRes = True
                            strXMLBlock = strXMLBlock & "<Param4>" & safeData(objRows2("Name").ToString) & "</Param4>"
                            strXMLBlock = strXMLBlock & "<Param5>" & Format(objRows2("MoveIn"), "MM/dd/yyyy") & "</Param5>"
                        Loop
                        objRows2.Close()
                    End If

                    If bolNoRes = False Then
                        strXMLBlock = strXMLBlock & "<Param4>" & "None" & "</Param4>"
                        strXMLBlock = strXMLBlock & "<Param5>" & "" & "</Param5>"
                    End If

                    ' objRows2 is reused for the unit lookup after the prospect reader has been
                    ' closed. ReadyMove 0 prints "No" and any other value prints "Yes".
                    retrieveDataSet2("SELECT * FROM Units Where UnitId = " & objRows("UnitId"))

                    If Not objRows2.IsClosed Then
                        Do While objRows2.Read()
                            strXMLBlock = strXMLBlock & "<Param6>" & Format(objRows2("Rent"), "$###,###,##0.00") & "</Param6>"
                            strXMLBlock = strXMLBlock & "<Param7>" & objRows2("Bedrooms") & "</Param7>"
                            strXMLBlock = strXMLBlock & "<Param8>" & objRows2("Bathrooms") & "</Param8>"
                            If objRows2("ReadyMove") = 0 Then
                                strXMLBlock = strXMLBlock & "<Param9>" & "No" & "</Param9>"
                            Else
                                strXMLBlock = strXMLBlock & "<Param9>" & "Yes" & "</Param9>"
                            End If

                        Loop
                        objRows2.Close()
                    End If

                    strXMLBlock = strXMLBlock & "</Data>"

                Loop
                objRows.Close()
            End If

            strXMLBlock = strXMLBlock & "</ParamBlock>"

        Catch ex As Exception

            handleError(ex, True)

        End Try

    End Sub

    Private Sub trafficReport()

        Try

            strXMLBlock = ""                                    'Create the XML Header for the report
            strXMLBlock = strXMLBlock & "<ParamBlock>"

            ' Tenant_Demo rows come back unsorted. With + concatenation a null first or last name
            ' yields a null name, which switches to the Tenant_Info lookup below.
            retrieveDataSet("SELECT TenantId, Firstname + ' ' + LastName AS name, Date, Needed, unitwanted, Type, Age, Media, Income, Moved, Reason, Employment, Phone FROM Tenant_Demo")

            If Not objRows.IsClosed Then
                Do While objRows.Read()

                    strXMLBlock = strXMLBlock & "<Data>"
                    strXMLBlock = strXMLBlock & "<Param1>" & Format(objRows("Date"), "MM/dd/yyyy") & "</Param1>"

                    'see if there is no tenant name
                    If IsDBNull(objRows("name")) Then

                        'retrieve the name from the database
                        retrieveDataSet2("SELECT Firstname + ' ' + LastName as name, homephone FROM Tenant_Info Where TenantId = " & objRows("TenantId"))

                        ' If no Tenant_Info row matches, Param2 and Param3 are left out of this
                        ' Data element.
                        If Not objRows2.IsClosed Then
                            Do While objRows2.Read()
                                strXMLBlock = strXMLBlock & "<Param2>" & safeData(objRows2("name").ToString) & "</Param2>"
                                strXMLBlock = strXMLBlock & "<Param3>" & objRows2("homephone") & "</Param3>"
                            Loop
                            objRows2.Close()
                        End If

                    Else
                        strXMLBlock = strXMLBlock & "<Param2>" & safeData(objRows("name").ToString) & "</Param2>"
                        strXMLBlock = strXMLBlock & "<Param3>" & objRows("phone") & "</Param3>"
                    End If

                    strXMLBlock = strXMLBlock & "<Param4>" & objRows("unitwanted") & "</Param4>"
                    strXMLBlock = strXMLBlock & "<Param5>" & objRows("media") & "</Param5>"
                    strXMLBlock = strXMLBlock & "<Param6>" & objRows("moved") & "</Param6>"
                    strXMLBlock = strXMLBlock & "<Param7>" & Format(objRows("needed"), "MM/dd/yyyy") & "</Param7>"

                    strXMLBlock = strXMLBlock & "<Param8>" & objRows("income") & "</Param8>"
                    ' Param9 is always written empty, and Param8 takes income as read,
                    ' unformatted.
                    strXMLBlock = strXMLBlock & "<Param9>" & "" & "</Param9>"
                    strXMLBlock = strXMLBlock & "</Data>"

                Loop
                objRows.Close()
            End If

            strXMLBlock = strXMLBlock & "</ParamBlock>"

        Catch ex As Exception

            handleError(ex, True)

        End Try

    End Sub


#End Region


End Module
