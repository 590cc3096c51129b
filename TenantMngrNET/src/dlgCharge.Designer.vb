Imports MyXPButton

Partial Public Class dlgCharge
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel
    Friend WithEvents NSFCharge As AcctControls.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MiscCharge As AcctControls.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LateCharge As AcctControls.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OKButton As MyXPButton.MyXPButton
    Friend WithEvents Cancel_Button As MyXPButton.MyXPButton
    Friend WithEvents MaskedTextBox1 As AcctControls.MaskedTextBox
    Friend WithEvents Chargeback As System.Windows.Forms.Label
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(dlgCharge))
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Me.MaskedTextBox1 = New AcctControls.MaskedTextBox
        Me.Chargeback = New System.Windows.Forms.Label
        Me.OKButton = New MyXPButton.MyXPButton
        Me.Cancel_Button = New MyXPButton.MyXPButton
        Me.LateCharge = New AcctControls.MaskedTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.MiscCharge = New AcctControls.MaskedTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.NSFCharge = New AcctControls.MaskedTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.XpGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.MaskedTextBox1)
        Me.XpGradientPanel1.Controls.Add(Me.Chargeback)
        Me.XpGradientPanel1.Controls.Add(Me.OKButton)
        Me.XpGradientPanel1.Controls.Add(Me.Cancel_Button)
        Me.XpGradientPanel1.Controls.Add(Me.LateCharge)
        Me.XpGradientPanel1.Controls.Add(Me.Label3)
        Me.XpGradientPanel1.Controls.Add(Me.MiscCharge)
        Me.XpGradientPanel1.Controls.Add(Me.Label2)
        Me.XpGradientPanel1.Controls.Add(Me.NSFCharge)
        Me.XpGradientPanel1.Controls.Add(Me.Label1)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(226, 176)
        Me.XpGradientPanel1.TabIndex = 0
        '
        'MaskedTextBox1
        '
        Me.BalloonTip1.SetBalloonCaption(Me.MaskedTextBox1, "Chargeback amount")
        Me.BalloonTip1.SetBalloonText(Me.MaskedTextBox1, "Enter in the chargeback amount that you wish to apply to this unit.  This is used" & _
                " when an NSF fee has occurred and you wish to chargeback the rent or some other " & _
                "credit to the unit.")
        Me.MaskedTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox1.Location = New System.Drawing.Point(96, 96)
        Me.MaskedTextBox1.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.MaskedTextBox1.MaxLength = 15
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.TabIndex = 8
        Me.MaskedTextBox1.Text = "0.00"
        '
        'Chargeback
        '
        Me.Chargeback.BackColor = System.Drawing.Color.Transparent
        Me.Chargeback.Location = New System.Drawing.Point(24, 96)
        Me.Chargeback.Name = "Chargeback"
        Me.Chargeback.Size = New System.Drawing.Size(88, 16)
        Me.Chargeback.TabIndex = 9
        Me.Chargeback.Text = "Chargeback:"
        '
        'OKButton
        '
        Me.OKButton.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.BalloonTip1.SetBalloonCaption(Me.OKButton, "OK button")
        Me.BalloonTip1.SetBalloonText(Me.OKButton, "Click on this button to accept the changes that you have made.")
        Me.OKButton.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.OKButton.BtnStyle = MyXPButton.emunType.XPStyle.UseWinStyle
        Me.OKButton.Location = New System.Drawing.Point(40, 136)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.TabIndex = 7
        Me.OKButton.Text = "&OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.BalloonTip1.SetBalloonCaption(Me.Cancel_Button, "Cancel button")
        Me.BalloonTip1.SetBalloonText(Me.Cancel_Button, "Click on this button to cancel the changes that you have made.")
        Me.Cancel_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Cancel_Button.BtnStyle = MyXPButton.emunType.XPStyle.UseWinStyle
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(120, 136)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.TabIndex = 6
        Me.Cancel_Button.Text = "&Cancel"
        '
        'LateCharge
        '
        Me.BalloonTip1.SetBalloonCaption(Me.LateCharge, "Late charge")
        Me.BalloonTip1.SetBalloonText(Me.LateCharge, "Enter in the late charge amount that you wish to apply to this unit.")
        Me.LateCharge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LateCharge.Location = New System.Drawing.Point(96, 24)
        Me.LateCharge.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.LateCharge.MaxLength = 15
        Me.LateCharge.Name = "LateCharge"
        Me.LateCharge.TabIndex = 4
        Me.LateCharge.Text = "0.00"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(24, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Late Charge:"
        '
        'MiscCharge
        '
        Me.BalloonTip1.SetBalloonCaption(Me.MiscCharge, "Misc charge")
        Me.BalloonTip1.SetBalloonText(Me.MiscCharge, "Enter in the misc. charge amount that you wish to apply to this unit.")
        Me.MiscCharge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MiscCharge.Location = New System.Drawing.Point(96, 72)
        Me.MiscCharge.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.MiscCharge.MaxLength = 15
        Me.MiscCharge.Name = "MiscCharge"
        Me.MiscCharge.TabIndex = 2
        Me.MiscCharge.Text = "0.00"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(24, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Misc Charge:"
        '
        'NSFCharge
        '
        Me.BalloonTip1.SetBalloonCaption(Me.NSFCharge, "Non-sufficient funds charge")
        Me.BalloonTip1.SetBalloonText(Me.NSFCharge, "Enter in the NSF fee amount that you wish to apply to this unit.")
        Me.NSFCharge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NSFCharge.Location = New System.Drawing.Point(96, 48)
        Me.NSFCharge.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.NSFCharge.MaxLength = 15
        Me.NSFCharge.Name = "NSFCharge"
        Me.NSFCharge.TabIndex = 0
        Me.NSFCharge.Text = "0.00"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(24, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "NSF Charge:"
        '
        'BalloonTip1
        '
        Me.BalloonTip1.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.BalloonTip1.CaptionIcon = CType(resources.GetObject("BalloonTip1.CaptionIcon"), System.Drawing.Icon)
        '
        'dlgCharge
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(226, 176)
        Me.ControlBox = False
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "dlgCharge"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Individual Charge"
        Me.XpGradientPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
