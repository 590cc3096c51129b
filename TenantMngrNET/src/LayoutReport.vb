''' <summary>
''' A report laid out wholly by its embedded layout, TenantMngr.NET.&lt;class name&gt;.rpx, whose text
''' boxes show the Param fields its builder in PrintRoutines writes; ds is the data source the
''' layout defines.
''' </summary>
Public MustInherit Class LayoutReport
    Inherits DataDynamics.ActiveReports.ActiveReport
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing

    Public Sub New()
        MyBase.New()
        Me.LoadLayout(Me.GetType, "TenantMngr.NET." & Me.GetType.Name & ".rpx")
        Me.ds = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
    End Sub

End Class
