<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DelTenant
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents Close_Button As MyXPButton.MyXPButton
    Friend WithEvents Save_Button As MyXPButton.MyXPButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DelTenant))
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.Close_Button = New MyXPButton.MyXPButton
        Me.Save_Button = New MyXPButton.MyXPButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.XpGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.Close_Button)
        Me.XpGradientPanel1.Controls.Add(Me.Save_Button)
        Me.XpGradientPanel1.Controls.Add(Me.Label2)
        Me.XpGradientPanel1.Controls.Add(Me.Label1)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox1)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox2)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(472, 342)
        Me.XpGradientPanel1.TabIndex = 810
        '
        'Close_Button
        '
        Me.Close_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Close_Button.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BalloonTip1.SetBalloonCaption(Me.Close_Button, "Close Button")
        Me.BalloonTip1.SetBalloonText(Me.Close_Button, "Click on this button to close the window without saving the changes.")
        Me.Close_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Close_Button.BtnStyle = MyXPButton.emunType.XPStyle.VisualStudio2003
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Location = New System.Drawing.Point(368, 303)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(80, 24)
        Me.Close_Button.TabIndex = 813
        Me.Close_Button.Text = "Close"
        '
        'Save_Button
        '
        Me.Save_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Save_Button.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BalloonTip1.SetBalloonCaption(Me.Save_Button, "Delete Button")
        Me.BalloonTip1.SetBalloonText(Me.Save_Button, "Click on this button to delete all the individuals that you have highlighted.")
        Me.Save_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Save_Button.BtnStyle = MyXPButton.emunType.XPStyle.VisualStudio2003
        Me.Save_Button.Location = New System.Drawing.Point(280, 303)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(80, 24)
        Me.Save_Button.TabIndex = 814
        Me.Save_Button.Text = "Delete"
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(24, 239)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(424, 48)
        Me.Label2.TabIndex = 812
        Me.Label2.Text = "Please select the tenant(s) you wish to delete.  Using the CTRL or SHIFT key will " & _
            "allow you to select multiple tenants.  Remember, you cannot delete a current ten" & _
            "ant until you have moved them out of a unit."
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(24, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 811
        Me.Label1.Text = "Select Tenant(s):"
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.ListBox1, "Select Tenant(s)")
        Me.BalloonTip1.SetBalloonText(Me.ListBox1, "Highlight the tenant or tenants that you wish to delete all at once.")
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Location = New System.Drawing.Point(24, 31)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox1.Size = New System.Drawing.Size(424, 197)
        Me.ListBox1.TabIndex = 810
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(392, 31)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(48, 69)
        Me.ListBox2.TabIndex = 815
        Me.ListBox2.Visible = False
        '
        'DelTenant
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(472, 342)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DelTenant"
        Me.Text = "Delete Tenant"
        Me.XpGradientPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
