' Builds a paged report whose layout, sections and data source come from a layout file embedded in
' the assembly, then binds typed fields to that layout's controls so code in this class can reach
' them. The constructor runs InitializeReport once. That method loads the layout first, then takes
' the data source and the three sections, then walks each section's Controls collection by
' position. Every field assignment depends on the control order stored in the layout, so the
' layout and this class must be changed together.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document


Public Class TrafficReport
    Inherits DataDynamics.ActiveReports.ActiveReport
''' <summary>
''' The sections are declared WithEvents so that Handles clauses in this class attach to whichever
''' section object is stored here; Detail_Format is hooked only when InitializeReport assigns
''' Detail.
''' </summary>
Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
	''' <summary>
	''' This is public so callers can reach the data source that the loaded layout created; it
	''' refers to the same object the report reads from, not a copy.
	''' </summary>
	Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private Field4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label13 As DataDynamics.ActiveReports.Label = Nothing
    Private Field11 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label14 As DataDynamics.ActiveReports.Label = Nothing
    Private Field12 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label15 As DataDynamics.ActiveReports.Label = Nothing
    Private Label16 As DataDynamics.ActiveReports.Label = Nothing
    Private Label17 As DataDynamics.ActiveReports.Label = Nothing
    Private Label18 As DataDynamics.ActiveReports.Label = Nothing
    Private Label19 As DataDynamics.ActiveReports.Label = Nothing
    Private Label20 As DataDynamics.ActiveReports.Label = Nothing
    Private Label21 As DataDynamics.ActiveReports.Label = Nothing
    Private Line3 As DataDynamics.ActiveReports.Line = Nothing
    Private Field1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Field8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Param71 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Param72 As DataDynamics.ActiveReports.TextBox = Nothing
Private txtPage As DataDynamics.ActiveReports.TextBox = Nothing
Private lblPage As DataDynamics.ActiveReports.Label = Nothing
Private lblOf As DataDynamics.ActiveReports.Label = Nothing
Private txtPages As DataDynamics.ActiveReports.TextBox = Nothing
Private Line2 As DataDynamics.ActiveReports.Line = Nothing

  Public Sub New()
    MyBase.New()
    Me.InitializeReport
  End Sub

''' <summary>
''' Each step needs the one before it: Sections and DataSource are filled only by LoadLayout, and
''' the control lookups need the sections.
''' </summary>
Public Sub InitializeReport()
    ' The string must equal the embedded resource's full manifest name, including the prefix
    ' before the file name, so renaming the layout file or that prefix makes construction fail.
    Me.LoadLayout(Me.GetType, "TenantMngr.NET.TrafficReport.rpx")
' The assignment converts the layout's data source to XMLDataSource; a layout with another kind of
' source makes this line throw.
Me.ds = Me.DataSource
        ' Sections are found by name, so the layout's section names must match these three strings
        ' exactly.
        Me.PageHeader = Me.Sections("PageHeader")
        Me.Detail = Me.Sections("Detail")
        Me.PageFooter = Me.Sections("PageFooter")
        ' Controls are taken by their position in the section. For example, Label1 is the header's
        ' first control and Line3 its sixteenth (index 15). Inserting or reordering a control in
        ' the layout shifts every later index, so a field either gets a control of the wrong type
        ' and throws a cast error, or quietly points at the wrong control of the same type.
        Me.Label1 = Me.PageHeader.Controls(0)
        Me.Label2 = Me.PageHeader.Controls(1)
        Me.Label4 = Me.PageHeader.Controls(2)
        Me.Field4 = Me.PageHeader.Controls(3)
        Me.Label13 = Me.PageHeader.Controls(4)
        Me.Field11 = Me.PageHeader.Controls(5)
        Me.Label14 = Me.PageHeader.Controls(6)
        Me.Field12 = Me.PageHeader.Controls(7)
        Me.Label15 = Me.PageHeader.Controls(8)
        Me.Label16 = Me.PageHeader.Controls(9)
        Me.Label17 = Me.PageHeader.Controls(10)
        Me.Label18 = Me.PageHeader.Controls(11)
        Me.Label19 = Me.PageHeader.Controls(12)
        Me.Label20 = Me.PageHeader.Controls(13)
        Me.Label21 = Me.PageHeader.Controls(14)
        Me.Line3 = Me.PageHeader.Controls(15)
        ' Detail positions run 0 to 8 independently of the field numbers; Field4 sits in the page
        ' header, so Field5 takes index 3 here.
        Me.Field1 = Me.Detail.Controls(0)
        Me.Field2 = Me.Detail.Controls(1)
        Me.Field3 = Me.Detail.Controls(2)
        Me.Field5 = Me.Detail.Controls(3)
        Me.Field6 = Me.Detail.Controls(4)
        Me.Field7 = Me.Detail.Controls(5)
        Me.Field8 = Me.Detail.Controls(6)
        Me.Param71 = Me.Detail.Controls(7)
        Me.Param72 = Me.Detail.Controls(8)
        ' The footer order here is txtPage, lblPage, lblOf, txtPages, Line2, and it must match
        ' this layout's footer exactly.
        Me.txtPage = Me.PageFooter.Controls(0)
        Me.lblPage = Me.PageFooter.Controls(1)
        Me.lblOf = Me.PageFooter.Controls(2)
        Me.txtPages = Me.PageFooter.Controls(3)
        Me.Line2 = Me.PageFooter.Controls(4)
    
End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

    End Sub
End Class
