' Stand-in for the third-party WinForms controls the screens place: MyXPButton, TD.Eyefinder,
' mdobler.XPCommonControls, LumiSoft.UI.Controls and mkccontrols. No registry serves them; each
' class is a plain subclass of the matching WinForms control with only the members the project's
' files call.
Namespace MyXPButton
    Public Class emunType
        Public Enum BtnShape
            Rectangle
            Ellipse
        End Enum
        Public Enum XPStyle
            [Default]
            Standard
            XP
            Mac
            Office_XP
            OverlappedSystem
            UseWinStyle
            VistaStyle
            VisualStudio2003
            Wvista
        End Enum
    End Class

    Public Class MyXPButton
        Inherits System.Windows.Forms.Button
        Public AdjustImageLocation As Point
        Public BtnShape As emunType.BtnShape
        Public BtnStyle As emunType.XPStyle
    End Class
End Namespace

Namespace TD.Eyefinder
    Public Class HeaderControl
        Inherits System.Windows.Forms.Panel
        Public HeaderFont As Font = SystemFonts.CaptionFont
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawString(Text, HeaderFont, SystemBrushes.ControlText, 4, 2)
        End Sub
    End Class
End Namespace

Namespace mdobler.XPCommonControls
    Public Class XPGradientPanel
        Inherits System.Windows.Forms.Panel
    End Class

    Public Class XPTaskPanel
        Inherits System.Windows.Forms.Panel
    End Class

    ''' <summary>A box with a header bar; Collapse leaves only the header, a click on it toggles.</summary>
    Public Class XPTaskBox
        Inherits System.Windows.Forms.Panel
        Public Icon As Icon
        Public HeaderText As String
        Private Const HEADER_HEIGHT As Integer = 25
        Private intFullHeight As Integer
        Private ReadOnly colHidden As New List(Of Control)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, 0, 0, Width, HEADER_HEIGHT)
            Using objFont As New Font(Font, FontStyle.Bold)
                e.Graphics.DrawString(HeaderText, objFont, SystemBrushes.ActiveCaptionText, 4, 5)
            End Using
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Y >= HEADER_HEIGHT Then Exit Sub
            If intFullHeight > 0 Then Expand() Else Collapse()
        End Sub

        Public Sub Collapse()
            If intFullHeight > 0 Then Exit Sub
            intFullHeight = Height
            ' Layout waits while collapsed, so the anchored contents keep their places.
            SuspendLayout()
            For Each objControl As Control In Controls
                If objControl.Visible Then colHidden.Add(objControl)
                objControl.Visible = False
            Next
            Height = HEADER_HEIGHT
        End Sub

        Public Sub Expand()
            If intFullHeight = 0 Then Exit Sub
            Height = intFullHeight
            intFullHeight = 0
            For Each objControl As Control In colHidden
                objControl.Visible = True
            Next
            colHidden.Clear()
            ResumeLayout(True)
        End Sub
    End Class
End Namespace

Namespace LumiSoft.UI.Controls
    Public Class WComboItem
        Public ReadOnly Text As String
        Public Sub New(ByVal strText As String)
            Text = strText
        End Sub
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class WComboBox
        Inherits System.Windows.Forms.ComboBox
        Implements System.ComponentModel.ISupportInitialize
        Public UseStaticViewStyle As Boolean

        ''' <summary>The selected entry as an item with its display Text, as LumiSoft's items have.</summary>
        Public Shadows ReadOnly Property SelectedItem() As WComboItem
            Get
                If SelectedIndex < 0 Then Return Nothing
                Return New WComboItem(GetItemText(Items(SelectedIndex)))
            End Get
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Property VisibleItems() As Integer
            Get
                Return MaxDropDownItems
            End Get
            Set(ByVal Value As Integer)
                MaxDropDownItems = Value
            End Set
        End Property
    End Class
End Namespace

Namespace LumiSoft.UI.Controls.WDatePicker
    Public Class WDatePicker
        Inherits System.Windows.Forms.DateTimePicker
        Implements System.ComponentModel.ISupportInitialize
        Public Event DateChanged As EventHandler
        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub
        ''' <summary>The size the screens give the pickers they size.</summary>
        Protected Overrides ReadOnly Property DefaultSize() As Size
            Get
                Return New Size(104, 20)
            End Get
        End Property

        ''' <summary>
        ''' The date as short date text, whether or not the control has been shown; "" empties
        ''' the box (shown blank) until a date is set or picked.
        ''' </summary>
        Public Overrides Property Text() As String
            Get
                If Format = DateTimePickerFormat.Custom Then Return ""
                Return Value.ToShortDateString()
            End Get
            Set(ByVal strValue As String)
                If strValue = "" Then
                    CustomFormat = " "
                    Format = DateTimePickerFormat.Custom
                Else
                    Value = Date.Parse(strValue)
                    Format = DateTimePickerFormat.Short
                End If
            End Set
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            Format = DateTimePickerFormat.Short
            MyBase.OnValueChanged(e)
            RaiseEvent DateChanged(Me, e)
        End Sub
    End Class
End Namespace

Namespace mkccontrols.windows.forms.control
    ''' <summary>A progress bar in ProgressBarColor with TextItem written across it.</summary>
    Public Class mkc_ProgressBar
        Inherits System.Windows.Forms.ProgressBar
        Public ProgressBarColor, BorderColor As Color
        Public Border As BorderStyle
        Public TextItem As String
        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub
        ''' <summary>A value past Maximum (days used past the trial) shows as a full bar.</summary>
        Public Shadows Property Value() As Integer
            Get
                Return MyBase.Value
            End Get
            Set(ByVal intValue As Integer)
                MyBase.Value = Math.Min(intValue, Maximum)
            End Set
        End Property
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            Using objBar As New SolidBrush(ProgressBarColor)
                e.Graphics.FillRectangle(objBar, 0, 0, CInt(Width * (Value - Minimum) / Math.Max(1, Maximum - Minimum)), Height)
            End Using
            Using objBorder As New Pen(BorderColor)
                e.Graphics.DrawRectangle(objBorder, 0, 0, Width - 1, Height - 1)
            End Using
            TextRenderer.DrawText(e.Graphics, TextItem, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
