''' <summary>
''' Report over the rows its builder in PrintRoutines writes; the layout is the embedded
''' ViewPayments.rpx, and its text boxes show the builder's Param fields.
''' </summary>
Public Class ViewPayments
    Inherits DataDynamics.ActiveReports.ActiveReport
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing

    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub

    Public Sub InitializeReport()
        Me.LoadLayout(Me.GetType, "TenantMngr.NET.ViewPayments.rpx")
        Me.ds = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
    End Sub

End Class
