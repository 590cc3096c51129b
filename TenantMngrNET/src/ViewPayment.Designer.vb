<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewPayment
#Region "Windows Forms Designer generated code "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents ListBox2 As System.Windows.Forms.ListBox
    Public WithEvents ListBox1 As System.Windows.Forms.ListBox
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents AddList As System.Windows.Forms.ListBox
    Public WithEvents UnitNumber As LumiSoft.UI.Controls.WComboBox
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    
    
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip

    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Public WithEvents Command2 As MyXPButton.MyXPButton
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Public WithEvents MyXPButton1 As MyXPButton.MyXPButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ViewPayment))
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Me.MyXPButton1 = New MyXPButton.MyXPButton
        Me.Command2 = New MyXPButton.MyXPButton
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.AddList = New System.Windows.Forms.ListBox
        Me.UnitNumber = New LumiSoft.UI.Controls.WComboBox
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.XpGradientPanel1.SuspendLayout()
        CType(Me.UnitNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.MyXPButton1)
        Me.XpGradientPanel1.Controls.Add(Me.Command2)
        Me.XpGradientPanel1.Controls.Add(Me.ListView1)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox2)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox1)
        Me.XpGradientPanel1.Controls.Add(Me.ComboBox1)
        Me.XpGradientPanel1.Controls.Add(Me.AddList)
        Me.XpGradientPanel1.Controls.Add(Me.UnitNumber)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_0)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_3)
        Me.XpGradientPanel1.Controls.Add(Me.Label3)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(384, 302)
        Me.XpGradientPanel1.TabIndex = 0
        '
        'MyXPButton1
        '
        Me.MyXPButton1.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MyXPButton1.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.MyXPButton1, "Print History button")
        Me.BalloonTip1.SetBalloonText(Me.MyXPButton1, "Click on this button to print the history for this particular individual.")
        Me.MyXPButton1.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MyXPButton1.BtnStyle = MyXPButton.emunType.XPStyle.Standard
        Me.MyXPButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MyXPButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.MyXPButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyXPButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyXPButton1.Location = New System.Drawing.Point(176, 264)
        Me.MyXPButton1.Name = "MyXPButton1"
        Me.MyXPButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MyXPButton1.Size = New System.Drawing.Size(89, 24)
        Me.MyXPButton1.TabIndex = 106
        Me.MyXPButton1.Text = "Print History"
        '
        'Command2
        '
        Me.Command2.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.Command2, "Close button")
        Me.BalloonTip1.SetBalloonText(Me.Command2, "Click on this button to close this screen.")
        Me.Command2.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Command2.BtnStyle = MyXPButton.emunType.XPStyle.Standard
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(280, 264)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(89, 24)
        Me.Command2.TabIndex = 105
        Me.Command2.Text = "Close"
        '
        'ListView1
        '
        Me.BalloonTip1.SetBalloonCaption(Me.ListView1, "Payment list")
        Me.BalloonTip1.SetBalloonText(Me.ListView1, "This box displays all the payments that have been made by this individual for thi" & _
        "s particular unit.")
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.Location = New System.Drawing.Point(32, 120)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(336, 128)
        Me.ListView1.TabIndex = 103
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Date"
        Me.ColumnHeader1.Width = 68
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Desc"
        Me.ColumnHeader2.Width = 147
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Amount"
        Me.ColumnHeader3.Width = 63
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Type"
        Me.ColumnHeader4.Width = 54
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox2.Location = New System.Drawing.Point(368, 80)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox2.Size = New System.Drawing.Size(29, 28)
        Me.ListBox2.TabIndex = 102
        Me.ListBox2.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox1.Location = New System.Drawing.Point(368, 72)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox1.Size = New System.Drawing.Size(29, 28)
        Me.ListBox1.TabIndex = 101
        Me.ListBox1.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.Location = New System.Drawing.Point(336, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox1.TabIndex = 100
        Me.ComboBox1.Visible = False
        '
        'AddList
        '
        Me.AddList.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.AddList, "Resident(s) List")
        Me.BalloonTip1.SetBalloonText(Me.AddList, "Select the individual that you wish to view the history of payments on.")
        Me.AddList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddList.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AddList.Location = New System.Drawing.Point(120, 64)
        Me.AddList.Name = "AddList"
        Me.AddList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddList.Size = New System.Drawing.Size(249, 41)
        Me.AddList.TabIndex = 96
        '
        'UnitNumber
        '
        Me.BalloonTip1.SetBalloonCaption(Me.UnitNumber, "Unit Number")
        Me.BalloonTip1.SetBalloonText(Me.UnitNumber, "Select the unit number that you wish to view history on.")
        Me.UnitNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnitNumber.DropDownWidth = 248
        Me.UnitNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitNumber.Location = New System.Drawing.Point(120, 40)
        Me.UnitNumber.Name = "UnitNumber"
        Me.UnitNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitNumber.SelectedIndex = -1
        Me.UnitNumber.Size = New System.Drawing.Size(248, 21)
        Me.UnitNumber.TabIndex = 95
        Me.UnitNumber.VisibleItems = 10
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(16, 64)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(104, 17)
        Me._Label1_0.TabIndex = 99
        Me._Label1_0.Text = "Resident(s):"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(16, 40)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(104, 17)
        Me._Label1_3.TabIndex = 98
        Me._Label1_3.Text = "Unit number:"
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(120, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(120, 17)
        Me.Label3.TabIndex = 97
        Me.Label3.Text = "Unit information"
        '
        'BalloonTip1
        '
        Me.BalloonTip1.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.BalloonTip1.CaptionIcon = CType(resources.GetObject("BalloonTip1.CaptionIcon"), System.Drawing.Icon)
        '
        'ViewPayment
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(384, 302)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ViewPayment"
        Me.Text = "View Payment(s)"
        Me.XpGradientPanel1.ResumeLayout(False)
        CType(Me.UnitNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
