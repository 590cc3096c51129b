''' <summary>The reports and the lease agreement: each report built, laid out and shown in the preview.</summary>
<Collection("Program")>
Public Class ReportTests

    ''' <summary>Runs a report as the Reports menu does and returns the text of the pages the preview shows.</summary>
    Private Function Preview(ByVal strReport As String, Optional ByVal strExtra As String = "") As String
        ' strText stays Nothing unless the callback runs on the form that appears. The callback
        ' reads the preview's document text and then closes the preview, so no later test finds it
        ' open.
        Dim strText As String = Nothing
        Answering(DialogResult.OK, Sub() handleReports(strReport, strExtra, ""), Nothing,
                  Sub(f)
                      strText = CType(f, PreviewReport).objViewer.Document.Text()
                      f.Close()
                  End Sub)
        Return strText
    End Function

    ''' <summary>
    ''' Unit 101 let to Ann Lee, who gave notice and has paid 300 of the 500 deposit (Ed Fox moved
    ''' out of it); unit 2 vacant ten days, Bo Park moving in (his demographics as Add tenant writes
    ''' them); Di Ray to move into unit 101. Both units have long street addresses. Ann's and Bo's first
    ''' names and the company's second address line hold an &amp;, a floorplan comment a &lt;.
    ''' </summary>
    Private Sub PropertyWithTenants()
        ' Every insert leaves the key column to the database and then refers to ids 1, 2 and 3.
        ' This only holds on the fresh property NewProperty makes, and with the inserts kept in
        ' this order.
        NewProperty()
        ' MM/dd/yyyy inside # … # is the date-literal form these SQL statements use, here for the
        ' second tenant's move-in today.
        Dim strToday As String = Format(Today, "MM/dd/yyyy")
        Exec("INSERT INTO Floorplan (Floorplan, Bedrooms, Bathrooms, SquareFoot, Rent, Deposit, Comments) VALUES ('A', 1, 1, 800, 1200, 500, 'Corner <2nd floor>')")
        Exec("INSERT INTO Units (Address, Unit, Floorplan, Rent, SquareFoot, Bedrooms, Bathrooms, Deposit, Occupied, CarpetColor) VALUES ('1234 Evergreen Terrace Boulevard', '101', 'A', 1200, 800, 1, 1, 500, 1, 'Blue')")
        ' Unit 2 was vacated ten days before today. VacancyReport therefore shows 10 in its days
        ' column, and {vacated} in the expected line is replaced by that same date.
        Exec("INSERT INTO Units (Address, Unit, Floorplan, Rent, SquareFoot, Occupied, VacateDate) VALUES ('5678 Evergreen Terrace Boulevard', '2', 'B', 900, 600, 0, #" & Format(DateAdd(DateInterval.Day, -10, Today), "MM/dd/yyyy") & "#)")
        ' Unit 1's account holds 200 against the 500 deposit. SecurityDeposit then shows 500.00,
        ' $300.00 paid (500 − 200) and 200.00, and TenantBalance adds 1,200.00 + 200.00 =
        ' 1,400.00.
        Exec("INSERT INTO Units_Account (UnitId, Rent, Deposit, LeaseBegins, LeaseExpiration, LeaseTerm, DateDue) VALUES (1, 1200, 200, #01/01/2026#, #12/31/2026#, 12, #12/01/2026#)")
        Exec("INSERT INTO Units_Account (UnitId) VALUES (2)")
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType, HomePhone) VALUES (1, 'Ann & Al', 'Lee', 1, '(555)123-4567')")
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType, HomePhone) VALUES (2, 'Bo & Cy', 'Park', 0, '(555)765-4321')")
        Exec("INSERT INTO Tenant_UnitInfo (TenantId, UnitId, NoticeGiven, MoveOut) VALUES (1, 1, 'Yes', #01/31/2027#)")
        Exec("INSERT INTO Tenant_UnitInfo (TenantId, UnitId, MoveIn) VALUES (2, 2, #" & strToday & "#)")
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (1, 'Di', 'Ray', 0)")
        Exec("INSERT INTO Tenant_UnitInfo (TenantId, UnitId, MoveIn) VALUES (3, 1, #02/01/2027#)")
        ' A fourth tenant with OccType 2 and no Tenant_UnitInfo row. Every report test asserts
        ' that this last name does not appear.
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (1, 'Ed', 'Fox', 2)")
        ' The doubled quote is how SQL stores a single apostrophe in the Moved value.
        Exec("INSERT INTO Tenant_Demo (TenantId, Media, Moved, Income) VALUES (2, 'Apartment Guide', 'Parent''s home', '$25,000.00 to $34,999.00')")
        Exec("UPDATE Company_Info SET Address1 = '1 Main St', Address2 = 'Suite 2 & 3', City = 'Springfield', State = 'IL', ZipCode = '62701'")
        ' The main window opens only after seeding, so what it reads at start includes these rows.
        OpenMainWindow()
    End Sub

    <Theory>
    <InlineData("UnitInfo", "1234 Evergreen Terrace $1,200.00   800.00     1     1      Blue       1.50       A|Boulevard, 101")>
    <InlineData("TenantInfo", "Ann & Al Lee     1234 Evergreen Terrace         01/01/2026 12/31/2026 12   $1,200.00  $500.00    (555)123-4567|                 Boulevard, 101")>
    <InlineData("TenantBalance", "Ann & Al Lee       1234 Evergreen     1,200.00   200.00     0.00       0.00       0.00       1,400.00|                   Terrace Boulevard,|                   101")>
    <InlineData("FloorPlanReport", "Total                                 800.00      1,200.00")>
    <InlineData("VacancyReport", "5678 Evergreen       $900.00     {vacated}  {today}  Bo & Cy Park    10    0     0      600.00    B|Terrace Boulevard, 2")>
    <InlineData("SecurityDeposit", "1234 Evergreen Terrace Ann & Al Lee           Current    500.00       $300.00      200.00|Boulevard, 101")>
    <InlineData("LeaseExpiration", "1234 Evergreen Terrace Ann & Al Lee         12/31/2026  1,200.00    A            1     1|Boulevard, 101")>
    <InlineData("RentDue", "1234 Evergreen Terrace   Ann & Al Lee           Occupied   1,200.00     0.00         1,400.00")>
    <InlineData("NoticeGiven", "1234 Evergreen       01/31/2027  Lee           Ray           02/01/2027  $1,200.00   1     1      No")>
    <InlineData("TrafficReport", "{today}  Bo & Cy Park       (555)765-4321               Apartment Guide Parent's home {today}  $25,000.00 to $34,999.00")>
    Public Sub EachReportShowsTheRowsItsBuilderRead(ByVal strReport As String, ByVal strLine As String)
        PropertyWithTenants()
        Dim strText As String = Preview(strReport)
        ' The property name set by NewProperty heads every report, so its presence shows the
        ' header was laid out.
        Assert.Contains("Maple Court", strText)
        ' Long addresses wrap onto the section's next lines (| in strLine); a past tenant is in no report.
        Assert.Contains(strLine.Replace("{today}", Format(Today, "MM/dd/yyyy")).Replace("{vacated}", Format(DateAdd(DateInterval.Day, -10, Today), "MM/dd/yyyy")).Replace("|", ChrW(10)), strText)
        Assert.DoesNotContain("Fox", strText)
    End Sub

    <Fact>
    Public Sub AnEmptyPropertyGivesTheHeadingsAndNoRows()
        NewProperty()
        OpenMainWindow()
        ' Splitting on line feeds gives one entry per printed line: title, property, column
        ' headings, rule, row area, rule and page footer.
        Dim arrLines As String() = Preview("UnitInfo").Split(ChrW(10))
        Assert.StartsWith("Unit Information Report", arrLines(0))
        Assert.StartsWith("Maple Court", arrLines(1))
        Assert.StartsWith("Address", arrLines(2))
        Assert.StartsWith("-----", arrLines(3))
        ' With no units, the row area is a single empty line between the two rules, so no row is
        ' emitted.
        Assert.Equal("", arrLines(4))
        Assert.StartsWith("-----", arrLines(5))
        Assert.EndsWith("Page 1    of 1", arrLines(6))
    End Sub

    <Fact>
    Public Sub TheLeaseAgreementHasEveryPlaceholderFilled()
        PropertyWithTenants()
        ' A second current tenant (OccType 1) in unit 1, so the Resident(s) line must list two
        ' names.
        Exec("INSERT INTO Tenant_Info (UnitId, FirstName, LastName, OccType) VALUES (1, 'Cy', 'Moss', 1)")
        ' The extra argument "1" is UnitId 1, unit 101, which the Premises line confirms. Line
        ' feeds become spaces so phrases that wrap across lines still match.
        Dim strText As String = Preview("LeaseRenewalAgreement", "1").Replace(ChrW(10), " ")
        Assert.Contains("1 Main St Suite 2 & 3", strText)
        Assert.Contains("Springfield, IL 62701", strText)
        Assert.Contains("Resident(s): Ann & Al Lee   Cy Moss", strText)
        Assert.Contains("Premises: 1234 Evergreen Terrace Boulevard, Unit 101", strText)
        ' The day, month name and date in parentheses all come from LeaseExpiration 12/31/2026,
        ' and the rent from the unit's 1200.
        Assert.Contains("ending on the 31 day of December (12/31/2026), at a monthly rent of $1,200.00", strText)
        ' No brace left in the text shows every template placeholder was replaced.
        Assert.DoesNotContain("{", strText)
    End Sub

End Class
