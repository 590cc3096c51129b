<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TenantFound
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MoveTenantOut As MyXPButton.MyXPButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MyXPButton1 As MyXPButton.MyXPButton
    Friend WithEvents MyXPButton2 As MyXPButton.MyXPButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Me.MyXPButton2 = New MyXPButton.MyXPButton
        Me.MyXPButton1 = New MyXPButton.MyXPButton
        Me.MoveTenantOut = New MyXPButton.MyXPButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.XpGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.MyXPButton2)
        Me.XpGradientPanel1.Controls.Add(Me.MyXPButton1)
        Me.XpGradientPanel1.Controls.Add(Me.MoveTenantOut)
        Me.XpGradientPanel1.Controls.Add(Me.Label1)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(360, 134)
        Me.XpGradientPanel1.TabIndex = 0
        '
        'MyXPButton2
        '
        Me.MyXPButton2.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MyXPButton2.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MyXPButton2.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.MyXPButton2.Location = New System.Drawing.Point(184, 88)
        Me.MyXPButton2.Name = "MyXPButton2"
        Me.MyXPButton2.Size = New System.Drawing.Size(160, 23)
        Me.MyXPButton2.TabIndex = 4
        Me.MyXPButton2.Text = "Leave tenant(s), leave lease"
        '
        'MyXPButton1
        '
        Me.MyXPButton1.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MyXPButton1.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MyXPButton1.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.MyXPButton1.Location = New System.Drawing.Point(184, 56)
        Me.MyXPButton1.Name = "MyXPButton1"
        Me.MyXPButton1.Size = New System.Drawing.Size(160, 23)
        Me.MyXPButton1.TabIndex = 3
        Me.MyXPButton1.Text = "Leave tenant(s), change lease"
        '
        'MoveTenantOut
        '
        Me.MoveTenantOut.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MoveTenantOut.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MoveTenantOut.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.MoveTenantOut.Location = New System.Drawing.Point(184, 16)
        Me.MoveTenantOut.Name = "MoveTenantOut"
        Me.MoveTenantOut.Size = New System.Drawing.Size(160, 23)
        Me.MoveTenantOut.TabIndex = 1
        Me.MoveTenantOut.Text = "Move old tenant(s) out"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 88)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "A tenant was found in the unit.  What would you like to do?"
        '
        'TenantFound
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(360, 134)
        Me.ControlBox = False
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Name = "TenantFound"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tenant Found"
        Me.XpGradientPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
