Partial Class RentChange
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UnitNumber As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents combobox1 As System.Windows.Forms.ComboBox
    Friend WithEvents oldRent As AcctControls.MaskedTextBox
    Friend WithEvents newRent As AcctControls.MaskedTextBox
    Friend WithEvents Save_Button As MyXPButton.MyXPButton
    Friend WithEvents Close_Button As MyXPButton.MyXPButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.UnitNumber = New LumiSoft.UI.Controls.WComboBox
        Me.combobox1 = New System.Windows.Forms.ComboBox
        Me.oldRent = New AcctControls.MaskedTextBox
        Me.newRent = New AcctControls.MaskedTextBox
        Me.Save_Button = New MyXPButton.MyXPButton
        Me.Close_Button = New MyXPButton.MyXPButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.Text = "Unit:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.Text = "Current rent:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.Text = "New rent:"
        '
        'UnitNumber
        '
        Me.UnitNumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitNumber.Location = New System.Drawing.Point(104, 16)
        Me.UnitNumber.Name = "UnitNumber"
        Me.UnitNumber.Size = New System.Drawing.Size(280, 20)
        Me.UnitNumber.TabIndex = 0
        Me.UnitNumber.VisibleItems = 10
        '
        'combobox1
        '
        Me.combobox1.Name = "combobox1"
        Me.combobox1.Visible = False
        '
        'oldRent
        '
        Me.oldRent.Enabled = False
        Me.oldRent.Location = New System.Drawing.Point(104, 48)
        Me.oldRent.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.oldRent.Name = "oldRent"
        Me.oldRent.Size = New System.Drawing.Size(100, 20)
        Me.oldRent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'newRent
        '
        Me.newRent.Location = New System.Drawing.Point(104, 80)
        Me.newRent.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.newRent.Name = "newRent"
        Me.newRent.Size = New System.Drawing.Size(100, 20)
        Me.newRent.TabIndex = 1
        Me.newRent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Save_Button
        '
        Me.Save_Button.Location = New System.Drawing.Point(228, 116)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(75, 24)
        Me.Save_Button.TabIndex = 2
        Me.Save_Button.Text = "Save"
        '
        'Close_Button
        '
        Me.Close_Button.Location = New System.Drawing.Point(309, 116)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(75, 24)
        Me.Close_Button.TabIndex = 3
        Me.Close_Button.Text = "Close"
        '
        'RentChange
        '
        Me.ClientSize = New System.Drawing.Size(400, 156)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.UnitNumber)
        Me.Controls.Add(Me.combobox1)
        Me.Controls.Add(Me.oldRent)
        Me.Controls.Add(Me.newRent)
        Me.Controls.Add(Me.Save_Button)
        Me.Controls.Add(Me.Close_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "RentChange"
        Me.Text = "Rent Change"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
