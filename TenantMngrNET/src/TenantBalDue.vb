''' <summary>The report createXMLForReport runs for its builder's rows; the layout is TenantBalDue.rpx.</summary>
Public Class TenantBalDue
    Inherits LayoutReport
End Class
