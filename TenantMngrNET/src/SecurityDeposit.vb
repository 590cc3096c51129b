''' <summary>The report createXMLForReport runs for its builder's rows; the layout is SecurityDeposit.rpx.</summary>
Public Class SecurityDeposit
    Inherits LayoutReport
End Class
