''' <summary>
''' Builds a grouped report from an embedded layout, with a page header, a group header and footer
''' around the detail rows, and a page footer. The constructor calls InitializeReport, which loads
''' the layout and then looks up each section by name and its controls by position. Controls are
''' bound from the page header, the detail section and the group footer. The group header and page
''' footer sections are bound, but none of their controls are. Nothing here sets the grouping.
''' </summary>
Public Class RentDue
    Inherits DataDynamics.ActiveReports.ActiveReport


#Region "ActiveReports Designer generated code"
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    ''' <summary>
    ''' These fields are declared out of page order, but since the lookups are by name, the order of
    ''' the declarations has no effect.
    ''' </summary>
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader

    ''' <summary>
    ''' Public so outside code can reach it; it stays Nothing until InitializeReport copies the
    ''' layout's DataSource into it.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource

    Public Sub InitializeReport()
        LoadLayout(Me.GetType(), "TenantMngr.NET.RentDue.rpx")
        ds = Me.DataSource
        Me.PageHeader = Me.Sections("PageHeader")
        ' The lookups follow the sections' page order. Any order works as long as each name
        ' matches the layout and each lookup comes before its Controls calls.
        Me.GroupHeader1 = Me.Sections("GroupHeader1")
        Me.Detail = Me.Sections("Detail")
        Me.GroupFooter1 = Me.Sections("GroupFooter1")
        Me.PageFooter = Me.Sections("PageFooter")
        ' Header indexes 0 to 12 must match the layout's control order and types, or CType throws
        ' InvalidCastException.
        Me.Label1 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label4 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Field4 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Label13 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.Label)
        Me.Field11 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.Label14 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
        Me.Field12 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.Label15 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Me.Label16 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
        Me.Label17 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        Me.Label18 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
        Me.Line1 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Line)
        ' Detail indexes 0 to 5 bind one Field and five Param text boxes, the same arrangement
        ' PaymentReceipt binds in its detail section.
        Me.Field1 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Param11 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.Param12 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.Param13 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Param14 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Param15 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        ' The group footer's controls at indexes 0 to 4 are three text boxes, a label and a line,
        ' and reading them relies on GroupFooter1 being assigned above.
        Me.Param41 = CType(Me.GroupFooter1.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Param42 = CType(Me.GroupFooter1.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.Param43 = CType(Me.GroupFooter1.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.Label19 = CType(Me.GroupFooter1.Controls(3), DataDynamics.ActiveReports.Label)
        Me.Line2 = CType(Me.GroupFooter1.Controls(4), DataDynamics.ActiveReports.Line)
    End Sub

    Private Label1 As DataDynamics.ActiveReports.Label
    Private Label2 As DataDynamics.ActiveReports.Label
    Private Label4 As DataDynamics.ActiveReports.Label
    Private Field4 As DataDynamics.ActiveReports.TextBox
    Private Label13 As DataDynamics.ActiveReports.Label
    Private Field11 As DataDynamics.ActiveReports.TextBox
    Private Label14 As DataDynamics.ActiveReports.Label
    Private Field12 As DataDynamics.ActiveReports.TextBox
    Private Label15 As DataDynamics.ActiveReports.Label
    Private Label16 As DataDynamics.ActiveReports.Label
    Private Label17 As DataDynamics.ActiveReports.Label
    Private Label18 As DataDynamics.ActiveReports.Label
    Private Line1 As DataDynamics.ActiveReports.Line
    Private Field1 As DataDynamics.ActiveReports.TextBox
    Private Param11 As DataDynamics.ActiveReports.TextBox
    Private Param12 As DataDynamics.ActiveReports.TextBox
    Private Param13 As DataDynamics.ActiveReports.TextBox
    Private Param14 As DataDynamics.ActiveReports.TextBox
    Private Param15 As DataDynamics.ActiveReports.TextBox
    Private Param41 As DataDynamics.ActiveReports.TextBox
    Private Param42 As DataDynamics.ActiveReports.TextBox
    Private Param43 As DataDynamics.ActiveReports.TextBox
    Private Label19 As DataDynamics.ActiveReports.Label
    Private Line2 As DataDynamics.ActiveReports.Line

#End Region

    ''' <summary>
    ''' Calls InitializeReport right after the base constructor, so every section and control field
    ''' is set before a caller gets the object.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '
        'Required for Windows Form Designer support
        '
        InitializeReport()
    End Sub

End Class
