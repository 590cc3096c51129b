''' <summary>The report createXMLForReport runs for its builder's rows; the layout is TenantInfoReport.rpx.</summary>
Public Class TenantInfoReport
    Inherits LayoutReport
End Class
