''' <summary>
''' Builds a report from an embedded layout with page header, detail and page footer sections, and
''' binds the layout's controls to private fields. The constructor calls InitializeReport, which
''' loads the layout before reading the data source, sections and controls from it. Controls are
''' taken by position: nineteen from the page header and six from the detail section. The page
''' footer section is bound, but none of its controls are.
''' </summary>
Public Class PaymentReceipt
    Inherits DataDynamics.ActiveReports.ActiveReport


#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' Declared WithEvents, so the PageHeader_Format handler below is attached once
    ''' InitializeReport assigns this field.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    ''' <summary>
    ''' Public so outside code can reach it; it is set from the layout's DataSource and is Nothing
    ''' before InitializeReport runs.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource

    Public Sub InitializeReport()
        LoadLayout(Me.GetType(), "TenantMngr.NET.PaymentReceipt.rpx")
        ds = Me.DataSource
        ' These names must match the section names in the layout. The three lookups may run in any
        ' order, but each must come before the Controls calls that use it.
        Me.PageHeader = Me.Sections("PageHeader")
        Me.Detail = Me.Sections("Detail")
        Me.PageFooter = Me.Sections("PageFooter")
        ' Header indexes 0 to 18 must follow the layout's control order. A different type at any
        ' index makes CType throw InvalidCastException, and an inserted control shifts all later
        ' indexes.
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
        Me.Label23 = CType(Me.PageHeader.Controls(17), DataDynamics.ActiveReports.Label)
        Me.Param72 = CType(Me.PageHeader.Controls(18), DataDynamics.ActiveReports.TextBox)
        ' Only indexes 0 to 5 of the detail section are bound, so any controls past index 5 in the
        ' layout get no field.
        Me.Field1 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Param11 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.Param12 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.Param13 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Param14 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Param15 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
    End Sub

    ''' <summary>
    ''' Each stays Nothing until InitializeReport assigns it.
    ''' </summary>
    Private Label1 As DataDynamics.ActiveReports.Label
    Private Label2 As DataDynamics.ActiveReports.Label
    Private Label4 As DataDynamics.ActiveReports.Label
    Private Field4 As DataDynamics.ActiveReports.TextBox
    Private Label13 As DataDynamics.ActiveReports.Label
    Private Field11 As DataDynamics.ActiveReports.TextBox
    Private Label14 As DataDynamics.ActiveReports.Label
    Private Field12 As DataDynamics.ActiveReports.TextBox
    Private Label16 As DataDynamics.ActiveReports.Label
    Private Label17 As DataDynamics.ActiveReports.Label
    Private Label19 As DataDynamics.ActiveReports.Label
    Private Label20 As DataDynamics.ActiveReports.Label
    Private Line1 As DataDynamics.ActiveReports.Line
    Private Label21 As DataDynamics.ActiveReports.Label
    Private Param61 As DataDynamics.ActiveReports.TextBox
    Private Label22 As DataDynamics.ActiveReports.Label
    Private Param71 As DataDynamics.ActiveReports.TextBox
    Private Label23 As DataDynamics.ActiveReports.Label
    Private Param72 As DataDynamics.ActiveReports.TextBox
    Private Field1 As DataDynamics.ActiveReports.TextBox
    Private Param11 As DataDynamics.ActiveReports.TextBox
    Private Param12 As DataDynamics.ActiveReports.TextBox
    Private Param13 As DataDynamics.ActiveReports.TextBox
    Private Param14 As DataDynamics.ActiveReports.TextBox
    Private Param15 As DataDynamics.ActiveReports.TextBox

#End Region

    ''' <summary>
    ''' Calls InitializeReport after the base constructor, and assigning PageHeader there also wires
    ''' PageHeader_Format through the WithEvents field.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '
        'Required for Windows Form Designer support
        '
        InitializeReport()
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

    End Sub

End Class
