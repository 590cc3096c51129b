' Builds a paged report whose layout is loaded from an embedded layout file, then binds typed
' fields to the loaded data source, sections and controls. The constructor calls InitializeReport.
' That method must load the layout before reading anything else, because the sections, their
' controls and the data source exist only after loading. Controls are fetched by index, so each
' field depends on the order in which the layout stores its controls. Detail is WithEvents, and
' its Format handler attaches once the section is assigned.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Public Class VacancyReport
    Inherits DataDynamics.ActiveReports.ActiveReport
    ''' <summary>
    ''' WithEvents lets the Handles clause below connect to the Detail section object that
    ''' InitializeReport assigns from the layout.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    ''' <summary>
    ''' This is public so callers can reach the data source object created by the layout; it is read
    ''' from the report after loading, so it is Nothing until InitializeReport has run.
    ''' </summary>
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
    Private Label10 As DataDynamics.ActiveReports.Label = Nothing
    Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    Private Label13 As DataDynamics.ActiveReports.Label = Nothing
    Private Field11 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label14 As DataDynamics.ActiveReports.Label = Nothing
    Private Field12 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label15 As DataDynamics.ActiveReports.Label = Nothing
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing
    Private Field1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field9 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field10 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field13 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtPage As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblPage As DataDynamics.ActiveReports.Label = Nothing
    Private lblOf As DataDynamics.ActiveReports.Label = Nothing
    Private txtPages As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line2 As DataDynamics.ActiveReports.Line = Nothing

    Public Sub New()
        MyBase.New()
        Me.InitializeReport()
    End Sub
    ''' <summary>
    ''' The constructor calls this; its steps depend on LoadLayout having filled Sections and
    ''' DataSource first.
    ''' </summary>
    Public Sub InitializeReport()
        ' The string names a manifest resource in this type's assembly; a mismatch with the
        ' embedded file's name fails construction.
        Me.LoadLayout(Me.GetType, "TenantMngr.NET.VacancyReport.rpx")
        ' The conversion to XMLDataSource throws if the layout defines a different kind of data
        ' source.
        Me.ds = Me.DataSource
        ' Assigning Detail here is what connects Detail_Format, so this lookup must happen before
        ' the report runs.
        Me.PageHeader = Me.Sections("PageHeader")
        Me.Detail = Me.Sections("Detail")
        Me.PageFooter = Me.Sections("PageFooter")
        ' This header holds seventeen controls, indexed 0 to 16: Label15 is at 15 and Line1 is
        ' last at 16. Adding, removing or reordering a header control in the layout shifts these
        ' indexes, causing cast errors or wrong bindings.
        Me.Label1 = Me.PageHeader.Controls(0)
        Me.Label2 = Me.PageHeader.Controls(1)
        Me.Label4 = Me.PageHeader.Controls(2)
        Me.Label5 = Me.PageHeader.Controls(3)
        Me.Field4 = Me.PageHeader.Controls(4)
        Me.Label6 = Me.PageHeader.Controls(5)
        Me.Label7 = Me.PageHeader.Controls(6)
        Me.Label8 = Me.PageHeader.Controls(7)
        Me.Label9 = Me.PageHeader.Controls(8)
        Me.Label10 = Me.PageHeader.Controls(9)
        Me.Label11 = Me.PageHeader.Controls(10)
        Me.Label13 = Me.PageHeader.Controls(11)
        Me.Field11 = Me.PageHeader.Controls(12)
        Me.Label14 = Me.PageHeader.Controls(13)
        Me.Field12 = Me.PageHeader.Controls(14)
        Me.Label15 = Me.PageHeader.Controls(15)
        Me.Line1 = Me.PageHeader.Controls(16)
        ' The detail section has ten text boxes at indexes 0 to 9; Field4 lives in the header, so
        ' Field5 is at 3 and Field13 is last at 9.
        Me.Field1 = Me.Detail.Controls(0)
        Me.Field2 = Me.Detail.Controls(1)
        Me.Field3 = Me.Detail.Controls(2)
        Me.Field5 = Me.Detail.Controls(3)
        Me.Field6 = Me.Detail.Controls(4)
        Me.Field7 = Me.Detail.Controls(5)
        Me.Field8 = Me.Detail.Controls(6)
        Me.Field9 = Me.Detail.Controls(7)
        Me.Field10 = Me.Detail.Controls(8)
        Me.Field13 = Me.Detail.Controls(9)
        ' The footer order is txtPage, lblPage, lblOf, txtPages, Line2, matching this layout's
        ' footer positions 0 to 4.
        Me.txtPage = Me.PageFooter.Controls(0)
        Me.lblPage = Me.PageFooter.Controls(1)
        Me.lblOf = Me.PageFooter.Controls(2)
        Me.txtPages = Me.PageFooter.Controls(3)
        Me.Line2 = Me.PageFooter.Controls(4)

    End Sub
    ''' <summary>
    ''' Runs each time the Detail section is formatted, because Detail is WithEvents and is assigned
    ''' in InitializeReport.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

    End Sub
End Class
