''' <summary>
''' Each class builds a report by loading a saved layout from an embedded ".rpx" resource and then
''' pointing its own typed fields at the sections and controls that the layout created. The
''' constructor calls InitializeReport, which runs LoadLayout, casts the report's DataSource into
''' the public ds field, looks up sections by name and then picks controls by their position within
''' each section. Because the binding is purely positional, every index has to match the control
''' order stored in the matching .rpx, and the fields hold Nothing until InitializeReport has run.
''' FloorPlanReport adds group header and footer sections to the same header, detail and footer
''' shape.
''' </summary>
Public Class LeaseExpiration
    Inherits DataDynamics.ActiveReports.ActiveReport
    ''' <summary>
    ''' Declared WithEvents so that any Handles clause on these sections attaches when
    ''' InitializeReport assigns them; until then they hold Nothing and no section event handler is
    ''' wired.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    ''' <summary>
    ''' Public so calling code can reach the XML data source after construction; it holds whatever
    ''' DataSource the loaded layout set, or Nothing if the layout set none.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
    ''' <summary>
    ''' These label, text box and line fields are filled only by position in InitializeReport, so
    ''' their numbering says nothing about their place in the layout; the index in each CType call
    ''' does.
    ''' </summary>
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private Label5 As DataDynamics.ActiveReports.Label = Nothing
    Private Field4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label6 As DataDynamics.ActiveReports.Label = Nothing
    Private Label7 As DataDynamics.ActiveReports.Label = Nothing
    Private Label8 As DataDynamics.ActiveReports.Label = Nothing
    Private Label13 As DataDynamics.ActiveReports.Label = Nothing
    Private Field11 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label14 As DataDynamics.ActiveReports.Label = Nothing
    Private Field12 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label15 As DataDynamics.ActiveReports.Label = Nothing
    Private Line3 As DataDynamics.ActiveReports.Line = Nothing
    Private Field1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field13 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtPage As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblPage As DataDynamics.ActiveReports.Label = Nothing
    Private lblOf As DataDynamics.ActiveReports.Label = Nothing
    Private txtPages As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line2 As DataDynamics.ActiveReports.Line = Nothing
    ''' <summary>
    ''' Constructing the report is enough to load and bind its layout, so no separate setup call is
    ''' needed before ds or the section fields are used.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub
    ''' <summary>
    ''' Public, so a caller can run it again; doing so runs LoadLayout again and reassigns every
    ''' field from the sections and controls present after that load.
    ''' </summary>
    Public Sub InitializeReport()
        ' Me.GetType tells LoadLayout which assembly holds the embedded resource, and the string
        ' must match that resource's manifest name exactly.
        Me.LoadLayout(Me.GetType, "TenantMngr.NET.LeaseExpiration.rpx")
        ' Must come after LoadLayout, since the data source comes from the loaded layout; CType
        ' returns Nothing when DataSource is Nothing and throws InvalidCastException when it is
        ' some other kind of data source.
        Me.ds = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        ' Sections are fetched by the names saved in the layout, so renaming a section in the .rpx
        ' means changing these strings; assigning the WithEvents fields here is also the moment
        ' their Handles clauses take effect.
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        ' Page header controls are taken by index 0 through 13 in layout order; inserting,
        ' deleting or reordering a control in the designer shifts every later index, and a change
        ' of control kind at an index makes CType throw InvalidCastException.
        Me.Label1 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label4 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Label5 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.Label)
        Me.Field4 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Label6 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.Label)
        Me.Label7 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
        Me.Label8 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.Label)
        Me.Label13 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Me.Field11 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.TextBox)
        Me.Label14 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        Me.Field12 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.TextBox)
        Me.Label15 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Label)
        Me.Line3 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Line)
        ' The detail section's seven text boxes sit at indices 0 to 6, in the order saved in the
        ' layout.
        Me.Field1 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Field2 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.Field3 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.Field5 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Field6 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Field7 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.Field13 = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        ' Footer controls run from index 0 to 4 as text box, label, label, text box, line;
        ' swapping two controls of the same kind, such as lblPage and lblOf, passes the cast
        ' unnoticed, so only a change of kind is caught here.
        Me.txtPage = CType(Me.PageFooter.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.lblPage = CType(Me.PageFooter.Controls(1), DataDynamics.ActiveReports.Label)
        Me.lblOf = CType(Me.PageFooter.Controls(2), DataDynamics.ActiveReports.Label)
        Me.txtPages = CType(Me.PageFooter.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Line2 = CType(Me.PageFooter.Controls(4), DataDynamics.ActiveReports.Line)
    End Sub

End Class
''' <summary>
''' Follows the same loading pattern as LeaseExpiration but with a grouped layout, so five sections
''' are bound instead of three.
''' </summary>
Public Class FloorPlanReport
    Inherits DataDynamics.ActiveReports.ActiveReport
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    ''' <summary>
    ''' Group sections are WithEvents like the page sections, so handlers can react to their events
    ''' once InitializeReport assigns them.
    ''' </summary>
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private Label5 As DataDynamics.ActiveReports.Label = Nothing
    Private Field4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label6 As DataDynamics.ActiveReports.Label = Nothing
    Private Label7 As DataDynamics.ActiveReports.Label = Nothing
    Private Label8 As DataDynamics.ActiveReports.Label = Nothing
    Private Label9 As DataDynamics.ActiveReports.Label = Nothing
    Private Label13 As DataDynamics.ActiveReports.Label = Nothing
    Private Field11 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label14 As DataDynamics.ActiveReports.Label = Nothing
    Private Field12 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing
    Private Field1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field13 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field14 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line3 As DataDynamics.ActiveReports.Line = Nothing
    Private Label15 As DataDynamics.ActiveReports.Label = Nothing
    Private txtPage As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblPage As DataDynamics.ActiveReports.Label = Nothing
    Private lblOf As DataDynamics.ActiveReports.Label = Nothing
    Private txtPages As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line2 As DataDynamics.ActiveReports.Line = Nothing
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub
    Public Sub InitializeReport()
        ' Loads a different embedded resource from the other two classes; that resource must
        ' contain sections named exactly as looked up below.
        Me.LoadLayout(Me.GetType, "TenantMngr.NET.FloorPlanReport.rpx")
        Me.ds = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        ' The group sections are looked up under the names GroupHeader1 and GroupFooter1; no
        ' controls are bound from GroupHeader1 in this method.
        Me.GroupHeader1 = CType(Me.Sections("GroupHeader1"), DataDynamics.ActiveReports.GroupHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.GroupFooter1 = CType(Me.Sections("GroupFooter1"), DataDynamics.ActiveReports.GroupFooter)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        ' Compared with LeaseExpiration, Label9 takes index 8 here, so Label13 moves from 8 to 9,
        ' Field11 from 9 to 10, and so on up to the line at 13; the same field name can sit at
        ' different indices in different reports.
        Me.Label1 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label4 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Label5 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.Label)
        Me.Field4 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Label6 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.Label)
        Me.Label7 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
        Me.Label8 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.Label)
        Me.Label9 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Me.Label13 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
        Me.Field11 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.TextBox)
        Me.Label14 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
        Me.Field12 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.TextBox)
        Me.Line1 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Line)
        ' Detail again holds seven text boxes at indices 0 to 6, with Field8 at index 6 where
        ' LeaseExpiration has Field13.
        Me.Field1 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Field2 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.Field3 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.Field5 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Field6 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Field7 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.Field8 = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        ' Field13, Field14, Line3 and Label15 come from the group footer rather than the page
        ' header or detail, so they print once per group instead of once per page or record.
        Me.Field13 = CType(Me.GroupFooter1.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Field14 = CType(Me.GroupFooter1.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.Line3 = CType(Me.GroupFooter1.Controls(2), DataDynamics.ActiveReports.Line)
        Me.Label15 = CType(Me.GroupFooter1.Controls(3), DataDynamics.ActiveReports.Label)
        ' Same five-control footer order as in LeaseExpiration, so a layout change to one report's
        ' footer does not move the other's indices.
        Me.txtPage = CType(Me.PageFooter.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.lblPage = CType(Me.PageFooter.Controls(1), DataDynamics.ActiveReports.Label)
        Me.lblOf = CType(Me.PageFooter.Controls(2), DataDynamics.ActiveReports.Label)
        Me.txtPages = CType(Me.PageFooter.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Line2 = CType(Me.PageFooter.Controls(4), DataDynamics.ActiveReports.Line)
    End Sub

End Class
''' <summary>
''' Uses the header, detail and footer shape of LeaseExpiration with more header controls, and adds
''' a handler for the page header's Format event.
''' </summary>
Public Class AdjustmentReceipt
    Inherits DataDynamics.ActiveReports.ActiveReport
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private Field4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label13 As DataDynamics.ActiveReports.Label = Nothing
    Private Field11 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label14 As DataDynamics.ActiveReports.Label = Nothing
    Private Field12 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label16 As DataDynamics.ActiveReports.Label = Nothing
    Private Label17 As DataDynamics.ActiveReports.Label = Nothing
    Private Label19 As DataDynamics.ActiveReports.Label = Nothing
    Private Label20 As DataDynamics.ActiveReports.Label = Nothing
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing
    Private Label21 As DataDynamics.ActiveReports.Label = Nothing
    Private Param61 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label22 As DataDynamics.ActiveReports.Label = Nothing
    Private Param71 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Param11 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Param12 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Param13 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Param14 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Param15 As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' As in the other reports, construction loads and binds the layout, which also wires the
    ''' PageHeader_Format handler below.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub
    Public Sub InitializeReport()
        ' Each report class names its own resource; copying this class for a new report means
        ' changing this string and every index below together.
        Me.LoadLayout(Me.GetType, "TenantMngr.NET.AdjustmentReceipt.rpx")
        Me.ds = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        ' PageFooter is fetched so its WithEvents field is set, though no footer controls are
        ' bound to fields in this class.
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        ' Header controls run from index 0 to 16, seventeen in all, with Line1 at 12 between
        ' labels and two Param text boxes at 14 and 16; each index must match the order saved in
        ' the .rpx.
        Me.Label1 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label4 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Field4 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Label13 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.Label)
        Me.Field11 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.Label14 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
        Me.Field12 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.Label16 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Me.Label17 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
        Me.Label19 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        Me.Label20 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
        Me.Line1 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Line)
        Me.Label21 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Label)
        Me.Param61 = CType(Me.PageHeader.Controls(14), DataDynamics.ActiveReports.TextBox)
        Me.Label22 = CType(Me.PageHeader.Controls(15), DataDynamics.ActiveReports.Label)
        Me.Param71 = CType(Me.PageHeader.Controls(16), DataDynamics.ActiveReports.TextBox)
        ' Detail binds one Field text box at index 0 followed by five Param text boxes at 1
        ' through 5; the Param prefix does not change how they are bound.
        Me.Field1 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Param11 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.Param12 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.Param13 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Param14 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Param15 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
    End Sub

    ''' <summary>
    ''' Bound by its Handles clause to the Format event of PageHeader, so it can run only after
    ''' InitializeReport has assigned that WithEvents field, and then each time the page header is
    ''' formatted.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

    End Sub
End Class
