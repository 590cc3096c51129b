Partial Class OccupHistory
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(OccupHistory))
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Me.AddList = New System.Windows.Forms.ListBox
        Me.Print_Button = New MyXPButton.MyXPButton
        Me.Close_Button = New MyXPButton.MyXPButton
        Me.UnitNumber = New LumiSoft.UI.Controls.WComboBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.AddCombo1 = New System.Windows.Forms.ComboBox
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.XpGradientPanel1.SuspendLayout()
        CType(Me.UnitNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.AddList)
        Me.XpGradientPanel1.Controls.Add(Me.Print_Button)
        Me.XpGradientPanel1.Controls.Add(Me.Close_Button)
        Me.XpGradientPanel1.Controls.Add(Me.UnitNumber)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox2)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox1)
        Me.XpGradientPanel1.Controls.Add(Me.ListView1)
        Me.XpGradientPanel1.Controls.Add(Me.AddCombo1)
        Me.XpGradientPanel1.Controls.Add(Me._Label2_1)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_0)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_3)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(552, 294)
        Me.XpGradientPanel1.TabIndex = 0
        '
        'AddList
        '
        Me.AddList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddList.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.AddList, "Tenant(s)")
        Me.BalloonTip1.SetBalloonText(Me.AddList, "Select the tenant you wish to view history on.")
        Me.AddList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddList.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddList.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AddList.ItemHeight = 14
        Me.AddList.Location = New System.Drawing.Point(96, 39)
        Me.AddList.Name = "AddList"
        Me.AddList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddList.Size = New System.Drawing.Size(416, 44)
        Me.AddList.TabIndex = 27
        '
        'Print_Button
        '
        Me.Print_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Print_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Print_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Print_Button.BtnStyle = MyXPButton.emunType.XPStyle.Standard
        Me.Print_Button.Location = New System.Drawing.Point(344, 255)
        Me.Print_Button.Name = "Print_Button"
        Me.Print_Button.Size = New System.Drawing.Size(80, 24)
        Me.Print_Button.TabIndex = 36
        Me.Print_Button.Text = "Print renewal"
        Me.Print_Button.Visible = False
        '
        'Close_Button
        '
        Me.Close_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Close_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.Close_Button, "Close Button")
        Me.BalloonTip1.SetBalloonText(Me.Close_Button, "Click on this button to close the window.")
        Me.Close_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Close_Button.BtnStyle = MyXPButton.emunType.XPStyle.Standard
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Location = New System.Drawing.Point(432, 255)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(80, 24)
        Me.Close_Button.TabIndex = 37
        Me.Close_Button.Text = "Close"
        '
        'UnitNumber
        '
        Me.UnitNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.UnitNumber, "Unit")
        Me.BalloonTip1.SetBalloonText(Me.UnitNumber, "Select the unit you wish to view history for.")
        Me.UnitNumber.DropDownWidth = 416
        Me.UnitNumber.Location = New System.Drawing.Point(96, 15)
        Me.UnitNumber.Name = "UnitNumber"
        Me.UnitNumber.SelectedIndex = -1
        Me.UnitNumber.Size = New System.Drawing.Size(416, 20)
        Me.UnitNumber.TabIndex = 35
        Me.UnitNumber.VisibleItems = 10
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox2.ItemHeight = 14
        Me.ListBox2.Location = New System.Drawing.Point(512, 39)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox2.Size = New System.Drawing.Size(27, 44)
        Me.ListBox2.TabIndex = 34
        Me.ListBox2.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(496, 39)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox1.Size = New System.Drawing.Size(27, 44)
        Me.ListBox1.TabIndex = 33
        Me.ListBox1.Visible = False
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.ListView1, "Tenant History")
        Me.BalloonTip1.SetBalloonText(Me.ListView1, "This box contains a history of transactions that has been saved under this tenant" & _
                " for this unit.")
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.Location = New System.Drawing.Point(96, 95)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(416, 152)
        Me.ListView1.TabIndex = 32
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Date"
        Me.ColumnHeader1.Width = 75
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Description"
        Me.ColumnHeader2.Width = 131
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Debit"
        Me.ColumnHeader3.Width = 70
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Credit"
        Me.ColumnHeader4.Width = 68
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Balance"
        Me.ColumnHeader5.Width = 70
        '
        'AddCombo1
        '
        Me.AddCombo1.BackColor = System.Drawing.SystemColors.Window
        Me.AddCombo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddCombo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AddCombo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddCombo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AddCombo1.Location = New System.Drawing.Point(472, 15)
        Me.AddCombo1.Name = "AddCombo1"
        Me.AddCombo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddCombo1.Size = New System.Drawing.Size(72, 22)
        Me.AddCombo1.TabIndex = 31
        Me.AddCombo1.Visible = False
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.Transparent
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_1.Location = New System.Drawing.Point(8, 95)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(80, 17)
        Me._Label2_1.TabIndex = 30
        Me._Label2_1.Text = "Tenant history:"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(24, 39)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(65, 17)
        Me._Label1_0.TabIndex = 29
        Me._Label1_0.Text = "Resident(s):"
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(24, 15)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(65, 17)
        Me._Label1_3.TabIndex = 28
        Me._Label1_3.Text = "Unit:"
        '
        'OccupHistory
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(552, 294)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 19)
        Me.MaximizeBox = False
        Me.Name = "OccupHistory"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "Tenant History"
        Me.XpGradientPanel1.ResumeLayout(False)
        CType(Me.UnitNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

	Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel

    Public WithEvents AddList As System.Windows.Forms.ListBox
    Friend WithEvents Print_Button As MyXPButton.MyXPButton
    Friend WithEvents Close_Button As MyXPButton.MyXPButton
    Friend WithEvents UnitNumber As LumiSoft.UI.Controls.WComboBox
    Public WithEvents ListBox2 As System.Windows.Forms.ListBox
    Public WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Public WithEvents AddCombo1 As System.Windows.Forms.ComboBox
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
#End Region
End Class
