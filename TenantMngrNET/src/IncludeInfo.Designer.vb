Partial Public Class IncludeInfo
    Inherits System.Windows.Forms.Form

#Region "Dispose"
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
#End Region

#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Close_Button As MyXPButton.MyXPButton
    Friend WithEvents Save_Button As MyXPButton.MyXPButton
    Public WithEvents WarrantyWork As System.Windows.Forms.TextBox
    Public WithEvents SerialNumber As System.Windows.Forms.TextBox
    Public WithEvents ModelNumber As System.Windows.Forms.TextBox
    Public WithEvents InHouse As System.Windows.Forms.TextBox
    Public WithEvents Color As System.Windows.Forms.TextBox
    Friend WithEvents warrantyExpires As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents Acquired As LumiSoft.UI.Controls.WDatePicker.WDatePicker
#End Region

#Region "Windows Form Designer generated code "
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.WarrantyWork = New System.Windows.Forms.TextBox
        Me.SerialNumber = New System.Windows.Forms.TextBox
        Me.ModelNumber = New System.Windows.Forms.TextBox
        Me.InHouse = New System.Windows.Forms.TextBox
        Me.Color = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Close_Button = New MyXPButton.MyXPButton
        Me.Save_Button = New MyXPButton.MyXPButton
        Me.warrantyExpires = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.Acquired = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        CType(Me.warrantyExpires, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Acquired, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WarrantyWork
        '
        Me.WarrantyWork.AcceptsReturn = True
        Me.WarrantyWork.AutoSize = False
        Me.WarrantyWork.BackColor = System.Drawing.SystemColors.Window
        Me.WarrantyWork.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarrantyWork.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WarrantyWork.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarrantyWork.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WarrantyWork.Location = New System.Drawing.Point(112, 72)
        Me.WarrantyWork.MaxLength = 40
        Me.WarrantyWork.Name = "WarrantyWork"
        Me.WarrantyWork.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WarrantyWork.Size = New System.Drawing.Size(105, 19)
        Me.WarrantyWork.TabIndex = 3
        Me.WarrantyWork.Text = ""
        '
        'SerialNumber
        '
        Me.SerialNumber.AcceptsReturn = True
        Me.SerialNumber.AutoSize = False
        Me.SerialNumber.BackColor = System.Drawing.SystemColors.Window
        Me.SerialNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerialNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SerialNumber.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SerialNumber.Location = New System.Drawing.Point(112, 104)
        Me.SerialNumber.MaxLength = 16
        Me.SerialNumber.Name = "SerialNumber"
        Me.SerialNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SerialNumber.Size = New System.Drawing.Size(105, 19)
        Me.SerialNumber.TabIndex = 4
        Me.SerialNumber.Text = ""
        '
        'ModelNumber
        '
        Me.ModelNumber.AcceptsReturn = True
        Me.ModelNumber.AutoSize = False
        Me.ModelNumber.BackColor = System.Drawing.SystemColors.Window
        Me.ModelNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModelNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ModelNumber.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ModelNumber.Location = New System.Drawing.Point(112, 128)
        Me.ModelNumber.MaxLength = 30
        Me.ModelNumber.Name = "ModelNumber"
        Me.ModelNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ModelNumber.Size = New System.Drawing.Size(105, 19)
        Me.ModelNumber.TabIndex = 5
        Me.ModelNumber.Text = ""
        '
        'InHouse
        '
        Me.InHouse.AcceptsReturn = True
        Me.InHouse.AutoSize = False
        Me.InHouse.BackColor = System.Drawing.SystemColors.Window
        Me.InHouse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InHouse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InHouse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InHouse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InHouse.Location = New System.Drawing.Point(112, 152)
        Me.InHouse.MaxLength = 16
        Me.InHouse.Name = "InHouse"
        Me.InHouse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InHouse.Size = New System.Drawing.Size(105, 19)
        Me.InHouse.TabIndex = 6
        Me.InHouse.Text = ""
        '
        'Color
        '
        Me.Color.AcceptsReturn = True
        Me.Color.AutoSize = False
        Me.Color.BackColor = System.Drawing.SystemColors.Window
        Me.Color.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Color.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Color.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Color.Location = New System.Drawing.Point(112, 184)
        Me.Color.MaxLength = 20
        Me.Color.Name = "Color"
        Me.Color.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Color.Size = New System.Drawing.Size(105, 19)
        Me.Color.TabIndex = 7
        Me.Color.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(57, 17)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Acquired:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(96, 17)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Warranty expires:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(89, 17)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Warranty work:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 17)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Serial number:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(89, 17)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Model number:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(16, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(96, 17)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "In-house number:"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(16, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(56, 17)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Color:"
        '
        'Close_Button
        '
        Me.Close_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Close_Button.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.Close_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Close_Button.BtnStyle = MyXPButton.emunType.XPStyle.XP
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Location = New System.Drawing.Point(136, 224)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(80, 24)
        Me.Close_Button.TabIndex = 9
        Me.Close_Button.Text = "Cancel"
        '
        'Save_Button
        '
        Me.Save_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Save_Button.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.Save_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Save_Button.BtnStyle = MyXPButton.emunType.XPStyle.XP
        Me.Save_Button.Location = New System.Drawing.Point(48, 224)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(80, 24)
        Me.Save_Button.TabIndex = 8
        Me.Save_Button.Text = "Accept"
        '
        'warrantyExpires
        '
        Me.warrantyExpires.Location = New System.Drawing.Point(112, 48)
        Me.warrantyExpires.Name = "warrantyExpires"
        Me.warrantyExpires.TabIndex = 38
        Me.warrantyExpires.Value = New Date(2004, 7, 27, 0, 0, 0, 0)
        '
        'Acquired
        '
        Me.Acquired.Location = New System.Drawing.Point(112, 16)
        Me.Acquired.Name = "Acquired"
        Me.Acquired.TabIndex = 39
        Me.Acquired.Value = New Date(2004, 7, 27, 0, 0, 0, 0)
        '
        'IncludeInfo
        '
        Me.AcceptButton = Me.Save_Button
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.Close_Button
        Me.ClientSize = New System.Drawing.Size(238, 262)
        Me.ControlBox = False
        Me.Controls.Add(Me.Acquired)
        Me.Controls.Add(Me.warrantyExpires)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.Save_Button)
        Me.Controls.Add(Me.WarrantyWork)
        Me.Controls.Add(Me.SerialNumber)
        Me.Controls.Add(Me.ModelNumber)
        Me.Controls.Add(Me.InHouse)
        Me.Controls.Add(Me.Color)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "IncludeInfo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TopMost = True
        CType(Me.warrantyExpires, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Acquired, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
