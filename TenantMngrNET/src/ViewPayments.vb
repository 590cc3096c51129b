''' <summary>The report createXMLForReport runs for its builder's rows; the layout is ViewPayments.rpx.</summary>
Public Class ViewPayments
    Inherits LayoutReport
End Class
