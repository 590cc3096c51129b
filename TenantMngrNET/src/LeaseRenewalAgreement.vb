''' <summary>
''' Loads an embedded layout whose single detail section holds one rich text box, and fills that box
''' from tempLease.rtf in the application's startup folder just before the section prints.
''' </summary>
Public Class LeaseRenewalAgreement
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()

        '
        'Required for Windows Form Designer support
        '
        InitializeReport()
    End Sub

#Region "ActiveReports Designer generated code"
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource

    Public Sub InitializeReport()
        LoadLayout(Me.GetType(), "TenantMngr.NET.LeaseRenewalAgreement.rpx")
        ds = Me.DataSource
        Me.Detail = Me.Sections("Detail")
        ' CType throws InvalidCastException unless the first control of the detail section is a
        ' RichTextBox.
        Me.RichTextBox1 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.RichTextBox)
    End Sub

    Private RichTextBox1 As DataDynamics.ActiveReports.RichTextBox

#End Region

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format


    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint
        ' The file is read at print time rather than in the constructor, so it must already exist
        ' when the report runs.
        RichTextBox1.LoadFile(Application.StartupPath & "\tempLease.rtf")
    End Sub
End Class
