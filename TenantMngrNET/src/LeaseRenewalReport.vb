Public Class LeaseRenewalReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()

        '
        'Required for Windows Form Designer support
        '
        InitializeReport()
    End Sub

#Region "ActiveReports Designer generated code"
    Private Sub InitializeReport()
        ' The layout resource is named by the root namespace and the embedded layout file.
        LoadLayout(Me.GetType(), "TenantMngr.NET.LeaseRenewal.rpx")
    End Sub
#End Region

End Class
