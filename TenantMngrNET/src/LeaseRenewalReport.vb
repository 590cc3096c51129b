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
        ' Resolves the layout resource relative to this type, so the name must match the embedded
        ' layout file.
        LoadLayout(Me.GetType(), "LeaseRenewal.rpx")
    End Sub
#End Region

End Class
