' Stand-in for DevComponents.DotNetBar, a commercial WinForms library no registry serves.
' DotNetBarManager reads the menu definition named by DefinitionName (an XML resource of the
' form's assembly) and builds a real MenuStrip and ToolStrip in the top dock site and a
' ContextMenuStrip for each context menu; a click raises ItemClick with the ButtonItem as sender.
' BalloonTip shows its caption and text as a WinForms tool tip while it is enabled.
Imports System.Xml

Namespace DevComponents.DotNetBar

    Public Enum eShortcut
        None
        F1
        CtrlA
        CtrlC
        CtrlV
        CtrlX
        CtrlZ
        Del
        Ins
    End Enum

    Public Enum eDotNetBarStyle
        Office2003
    End Enum

    Public Enum eAlertAnimation
        None
        TopToBottom
    End Enum

    Public Enum eImagePosition
        Left
        Top
    End Enum

    Public Class ItemCollection
        Inherits System.Collections.ObjectModel.KeyedCollection(Of String, BaseItem)
        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub
        Protected Overrides Function GetKeyForItem(ByVal item As BaseItem) As String
            Return item.Name
        End Function
    End Class

    Public Class BaseItem
        Public Name As String
        Public ImagePosition As eImagePosition
        Public Displayed As Boolean
        Public ReadOnly SubItems As New ItemCollection
        Friend ToolItem As ToolStripItem
        Friend Menu As ContextMenuStrip
        Private strText As String

        Public Property Text() As String
            Get
                Return strText
            End Get
            Set(ByVal Value As String)
                strText = Value
                If ToolItem IsNot Nothing Then ToolItem.Text = Value
            End Set
        End Property

        Public Property Visible() As Boolean
            Get
                Return ToolItem Is Nothing OrElse ToolItem.Available
            End Get
            Set(ByVal Value As Boolean)
                If ToolItem IsNot Nothing Then ToolItem.Available = Value
            End Set
        End Property

        ''' <summary>Shows this item's sub items as a context menu at a screen point.</summary>
        Public Sub PopupMenu(ByVal pt As Point)
            Menu.Show(pt)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem

        Public Property Checked() As Boolean
            Get
                Dim mi As ToolStripMenuItem = TryCast(ToolItem, ToolStripMenuItem)
                Return mi IsNot Nothing AndAlso mi.Checked
            End Get
            Set(ByVal Value As Boolean)
                Dim mi As ToolStripMenuItem = TryCast(ToolItem, ToolStripMenuItem)
                If mi IsNot Nothing Then mi.Checked = Value
            End Set
        End Property
    End Class

    Public Class Bar
        Public Name As String
        Public ReadOnly Items As New ItemCollection
    End Class

    Public Class BarCollection
        Inherits System.Collections.ObjectModel.KeyedCollection(Of String, Bar)
        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub
        Protected Overrides Function GetKeyForItem(ByVal item As Bar) As String
            Return item.Name
        End Function
    End Class

    Public Class DotNetBarManager
        Inherits System.ComponentModel.Component

        Public Event ItemClick As EventHandler
        ''' <summary>
        ''' AutoDispatchShortcuts, ShowResetButton, ShowShortcutKeysInToolTips and Style are only
        ''' stored: nothing in this stub reads them. DotNetBar applies them to the bars' look and
        ''' shortcut handling, so that look and handling do not happen here.
        ''' </summary>
        Public AutoDispatchShortcuts As New System.Collections.Generic.List(Of eShortcut)
        Public DefinitionName As String
        Public ParentForm As Form
        Public LeftDockSite, RightDockSite, BottomDockSite As DockSite
        Public ShowResetButton, ShowShortcutKeysInToolTips As Boolean
        Public Style As eDotNetBarStyle
        Private objTop As DockSite
        Private colBars As BarCollection
        Private colMenus As ItemCollection

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property TopDockSite() As DockSite
            Get
                Return objTop
            End Get
            Set(ByVal Value As DockSite)
                objTop = Value
                LoadDefinition()
            End Set
        End Property

        Public ReadOnly Property Bars() As BarCollection
            Get
                LoadDefinition()
                Return colBars
            End Get
        End Property

        Public ReadOnly Property ContextMenus() As ItemCollection
            Get
                LoadDefinition()
                Return colMenus
            End Get
        End Property

        ''' <summary>
        ''' Reads the definition once: bars become a MenuStrip (type "menu") or ToolStrip in the
        ''' top dock site, context menus become ContextMenuStrips.
        ''' </summary>
        Private Sub LoadDefinition()
            If colBars IsNot Nothing OrElse ParentForm Is Nothing OrElse objTop Is Nothing Then Exit Sub
            colBars = New BarCollection
            colMenus = New ItemCollection
            Dim asm As System.Reflection.Assembly = ParentForm.GetType().Assembly
            Dim doc As New XmlDocument
            For Each strRes As String In asm.GetManifestResourceNames()
                If strRes.EndsWith(DefinitionName, StringComparison.OrdinalIgnoreCase) Then
                    doc.Load(asm.GetManifestResourceStream(strRes))
                End If
            Next
            If doc.DocumentElement Is Nothing Then Exit Sub
            For Each node As XmlElement In doc.DocumentElement.SelectNodes("bar")
                Dim objBar As New Bar
                objBar.Name = node.GetAttribute("name")
                Dim strip As ToolStrip
                If node.GetAttribute("type") = "menu" Then strip = New MenuStrip Else strip = New ToolStrip
                strip.Dock = DockStyle.Top
                For Each child As XmlElement In node.SelectNodes("item")
                    Dim objItem As BaseItem = BuildItem(child, TypeOf strip Is MenuStrip)
                    objBar.Items.Add(objItem)
                    strip.Items.Add(objItem.ToolItem)
                Next
                colBars.Add(objBar)
                objTop.Controls.Add(strip)
                strip.BringToFront()
            Next
            For Each node As XmlElement In doc.DocumentElement.SelectNodes("contextmenu")
                Dim objMenu As New ButtonItem
                objMenu.Name = node.GetAttribute("name")
                objMenu.Menu = New ContextMenuStrip
                For Each child As XmlElement In node.SelectNodes("item")
                    Dim objItem As BaseItem = BuildItem(child, True)
                    objMenu.SubItems.Add(objItem)
                    objMenu.Menu.Items.Add(objItem.ToolItem)
                Next
                colMenus.Add(objMenu)
            Next
        End Sub

        Private Function BuildItem(ByVal node As XmlElement, ByVal blnMenu As Boolean) As BaseItem
            Dim objItem As New ButtonItem
            If blnMenu Then
                Dim mi As New ToolStripMenuItem
                For Each child As XmlElement In node.SelectNodes("item")
                    Dim objSub As BaseItem = BuildItem(child, True)
                    objItem.SubItems.Add(objSub)
                    mi.DropDownItems.Add(objSub.ToolItem)
                Next
                objItem.ToolItem = mi
            Else
                objItem.ToolItem = New ToolStripButton
            End If
            objItem.ToolItem.Name = node.GetAttribute("name")
            objItem.Name = objItem.ToolItem.Name
            objItem.Text = node.GetAttribute("text")
            If objItem.SubItems.Count = 0 Then
                AddHandler objItem.ToolItem.Click, Sub(s As Object, e As EventArgs) RaiseEvent ItemClick(objItem, e)
            End If
            Return objItem
        End Function
    End Class

    Public Class DockSite
        Inherits System.Windows.Forms.Panel
        Public BackgroundImageAlpha As Byte
    End Class

    Public Class BalloonTip
        Inherits System.ComponentModel.Component

        Public CaptionIcon As Icon
        Public AlertAnimation As eAlertAnimation
        Private ReadOnly objTip As New ToolTip
        Private ReadOnly colCaptions As New System.Collections.Generic.Dictionary(Of Control, String)

        Public Property Enabled() As Boolean
            Get
                Return objTip.Active
            End Get
            Set(ByVal Value As Boolean)
                objTip.Active = Value
            End Set
        End Property

        Public Sub SetBalloonCaption(ByVal ctl As Control, ByVal strCaption As String)
            colCaptions(ctl) = strCaption
        End Sub

        ''' <summary>
        ''' The caption is looked up only during this call, so a caption set later does not appear.
        ''' Caption and text are joined into one plain tool tip, while DotNetBar's BalloonTip shows
        ''' the caption as the balloon's heading. CaptionIcon and AlertAnimation are stored but
        ''' never used here.
        ''' </summary>
        Public Sub SetBalloonText(ByVal ctl As Control, ByVal strText As String)
            Dim strCaption As String = ""
            colCaptions.TryGetValue(ctl, strCaption)
            objTip.SetToolTip(ctl, strCaption & ControlChars.NewLine & strText)
        End Sub
    End Class

End Namespace
