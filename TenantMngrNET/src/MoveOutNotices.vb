''' <summary>
''' Builds a three-section report (page header, detail and page footer) from an embedded layout, and
''' binds each control that layout defines to a private field. The constructor calls
''' InitializeReport, which loads the layout first because the data source, the sections and their
''' controls are all read from it afterwards. Sections are found by name and controls by their
''' position inside each section, so every assignment depends on the layout keeping those names and
''' that control order.
''' </summary>
Public Class MoveOutNotices
    Inherits DataDynamics.ActiveReports.ActiveReport


#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class attach to the section's events, and the field
    ''' is set only in InitializeReport.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    ''' <summary>
    ''' Public so code outside the class can reach it; it stays Nothing until InitializeReport
    ''' copies in the DataSource the loaded layout carries.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource

    Public Sub InitializeReport()
        LoadLayout(Me.GetType(), "TenantMngr.NET.MoveOutNotices.rpx")
        ds = Me.DataSource
        Me.PageHeader = Me.Sections("PageHeader")
        Me.Detail = Me.Sections("Detail")
        Me.PageFooter = Me.Sections("PageFooter")
        ' Page header controls are taken by index 0 to 15 in this exact order. Adding or removing
        ' one in the layout shifts every later index, and a control whose type differs from the
        ' CType target throws InvalidCastException.
        Me.Label1 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label4 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Label5 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.Label)
        Me.Field4 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Label6 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.Label)
        Me.Label7 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
        Me.Label8 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.Label)
        Me.Label9 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Me.Label10 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
        Me.Label11 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        Me.Label13 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
        Me.Field11 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.TextBox)
        Me.Label14 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Label)
        Me.Field12 = CType(Me.PageHeader.Controls(14), DataDynamics.ActiveReports.TextBox)
        Me.Line1 = CType(Me.PageHeader.Controls(15), DataDynamics.ActiveReports.Line)
        ' The detail section holds nine text boxes at indexes 0 to 8. Field4, Field11 and Field12
        ' sit in the page header, so the numbering skips them here.
        Me.Field1 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Field2 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.Field3 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.Field5 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Field6 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.Field7 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.Field8 = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.Field9 = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.Field10 = CType(Me.Detail.Controls(8), DataDynamics.ActiveReports.TextBox)
        ' Footer indexes 0 to 4 are two text boxes, two labels and a line, and nothing in this
        ' class sets their values.
        Me.txtPage = CType(Me.PageFooter.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.lblPage = CType(Me.PageFooter.Controls(1), DataDynamics.ActiveReports.Label)
        Me.lblOf = CType(Me.PageFooter.Controls(2), DataDynamics.ActiveReports.Label)
        Me.txtPages = CType(Me.PageFooter.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Line2 = CType(Me.PageFooter.Controls(4), DataDynamics.ActiveReports.Line)
    End Sub

    ''' <summary>
    ''' Each field below stays Nothing until InitializeReport assigns it.
    ''' </summary>
    Private Label1 As DataDynamics.ActiveReports.Label
    Private Label2 As DataDynamics.ActiveReports.Label
    Private Label4 As DataDynamics.ActiveReports.Label
    Private Label5 As DataDynamics.ActiveReports.Label
    Private Field4 As DataDynamics.ActiveReports.TextBox
    Private Label6 As DataDynamics.ActiveReports.Label
    Private Label7 As DataDynamics.ActiveReports.Label
    Private Label8 As DataDynamics.ActiveReports.Label
    Private Label9 As DataDynamics.ActiveReports.Label
    Private Label10 As DataDynamics.ActiveReports.Label
    Private Label11 As DataDynamics.ActiveReports.Label
    Private Label13 As DataDynamics.ActiveReports.Label
    Private Field11 As DataDynamics.ActiveReports.TextBox
    Private Label14 As DataDynamics.ActiveReports.Label
    Private Field12 As DataDynamics.ActiveReports.TextBox
    Private Line1 As DataDynamics.ActiveReports.Line
    Private Field1 As DataDynamics.ActiveReports.TextBox
    Private Field2 As DataDynamics.ActiveReports.TextBox
    Private Field3 As DataDynamics.ActiveReports.TextBox
    Private Field5 As DataDynamics.ActiveReports.TextBox
    Private Field6 As DataDynamics.ActiveReports.TextBox
    Private Field7 As DataDynamics.ActiveReports.TextBox
    Private Field8 As DataDynamics.ActiveReports.TextBox
    Private Field9 As DataDynamics.ActiveReports.TextBox
    Private Field10 As DataDynamics.ActiveReports.TextBox
    Private txtPage As DataDynamics.ActiveReports.TextBox
    Private lblPage As DataDynamics.ActiveReports.Label
    Private lblOf As DataDynamics.ActiveReports.Label
    Private txtPages As DataDynamics.ActiveReports.TextBox
    Private Line2 As DataDynamics.ActiveReports.Line

#End Region

    ''' <summary>
    ''' Calls InitializeReport right after the base constructor, so all fields are set before a
    ''' caller gets the object.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '
        'Required for Windows Form Designer support
        '
        InitializeReport()
    End Sub

End Class
