Partial Class ApplyCharges
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SaveChanges As MyXPButton.MyXPButton
    Friend WithEvents CloseButton As MyXPButton.MyXPButton
    Friend WithEvents MyXPButton2 As MyXPButton.MyXPButton
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip

    'Component object
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ApplyCharges))
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.MyXPButton2 = New MyXPButton.MyXPButton
        Me.CloseButton = New MyXPButton.MyXPButton
        Me.SaveChanges = New MyXPButton.MyXPButton
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.XpGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.Label1)
        Me.XpGradientPanel1.Controls.Add(Me.MyXPButton2)
        Me.XpGradientPanel1.Controls.Add(Me.CloseButton)
        Me.XpGradientPanel1.Controls.Add(Me.SaveChanges)
        Me.XpGradientPanel1.Controls.Add(Me.ListView1)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(568, 278)
        Me.XpGradientPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(544, 56)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "To Apply late charges, click on the Apply Late Fees button.  It will apply the fe" & _
            "e if any unit has a Total Due greater than 0.  To apply fees, double-click on th" & _
            "e individual unit.  A window will appear that will allow you to enter in the amo" & _
            "unt(s) you wish to assess.  To permanently save the changes, click on the Save C" & _
            "hanges button."
        '
        'MyXPButton2
        '
        Me.MyXPButton2.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MyXPButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.MyXPButton2, "Apply late fees button")
        Me.BalloonTip1.SetBalloonText(Me.MyXPButton2, "Click this button to apply late fees to each unit based on your settings in Setup" & _
                ".  Remember: you will still need to click the Save Changes button for these fee" & _
                "s to be saved.")
        Me.MyXPButton2.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MyXPButton2.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.MyXPButton2.Location = New System.Drawing.Point(8, 240)
        Me.MyXPButton2.Name = "MyXPButton2"
        Me.MyXPButton2.Size = New System.Drawing.Size(104, 23)
        Me.MyXPButton2.TabIndex = 58
        Me.MyXPButton2.Text = "Apply Late Fees"
        '
        'CloseButton
        '
        Me.CloseButton.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.CloseButton, "Close button")
        Me.BalloonTip1.SetBalloonText(Me.CloseButton, "Click this button to close this window without saving any changes.")
        Me.CloseButton.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.CloseButton.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(464, 240)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(88, 23)
        Me.CloseButton.TabIndex = 56
        Me.CloseButton.Text = "Close"
        '
        'SaveChanges
        '
        Me.SaveChanges.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.SaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.SaveChanges, "Save changes button")
        Me.BalloonTip1.SetBalloonText(Me.SaveChanges, "Click this button to make permanent the charges that you have applied to each unit" & _
                ".  This window will close once the charges have been saved.")
        Me.SaveChanges.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.SaveChanges.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.SaveChanges.Location = New System.Drawing.Point(368, 240)
        Me.SaveChanges.Name = "SaveChanges"
        Me.SaveChanges.Size = New System.Drawing.Size(88, 23)
        Me.SaveChanges.TabIndex = 55
        Me.SaveChanges.Text = "Save Changes"
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.ListView1, "Show list of Unit(s)")
        Me.BalloonTip1.SetBalloonText(Me.ListView1, "Shows a list of unit(s) that you can apply late fees, charges, etc. to.  Double-c" & _
                "lick to edit an individual unit(s) fees.")
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.Location = New System.Drawing.Point(8, 64)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(544, 168)
        Me.ListView1.TabIndex = 54
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Unit"
        Me.ColumnHeader1.Width = 123
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Rent"
        Me.ColumnHeader2.Width = 52
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Total Due"
        Me.ColumnHeader3.Width = 66
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Late Charges"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "NSF Fees"
        Me.ColumnHeader5.Width = 64
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Misc Charges"
        Me.ColumnHeader6.Width = 81
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Chargeback"
        Me.ColumnHeader7.Width = 70
        '
        'BalloonTip1
        '
        Me.BalloonTip1.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.BalloonTip1.CaptionIcon = CType(resources.GetObject("BalloonTip1.CaptionIcon"), System.Drawing.Icon)
        '
        'ApplyCharges
        '
        Me.AcceptButton = Me.SaveChanges
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(568, 278)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ApplyCharges"
        Me.Text = "Apply Charges"
        Me.XpGradientPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
