<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ExportItems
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Cancel_Button As MyXPButton.MyXPButton
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Cancel_Butt As MyXPButton.MyXPButton
    Friend WithEvents PopupWindow As MyXPButton.MyXPButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FileLocation As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EndingDate As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents StartingDate As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents ExportButton As MyXPButton.MyXPButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ExportItems))
        Me.Cancel_Button = New MyXPButton.MyXPButton
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Cancel_Butt = New MyXPButton.MyXPButton
        Me.PopupWindow = New MyXPButton.MyXPButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.FileLocation = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.EndingDate = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.StartingDate = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.ExportButton = New MyXPButton.MyXPButton
        Me.XpGradientPanel1.SuspendLayout()
        CType(Me.EndingDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartingDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Cancel_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Cancel_Button.BtnStyle = MyXPButton.emunType.XPStyle.XP
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(248, 240)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'SaveDialog
        '
        Me.SaveDialog.DefaultExt = "mwt"
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.Label4)
        Me.XpGradientPanel1.Controls.Add(Me.Cancel_Butt)
        Me.XpGradientPanel1.Controls.Add(Me.PopupWindow)
        Me.XpGradientPanel1.Controls.Add(Me.Label3)
        Me.XpGradientPanel1.Controls.Add(Me.FileLocation)
        Me.XpGradientPanel1.Controls.Add(Me.Label2)
        Me.XpGradientPanel1.Controls.Add(Me.Label1)
        Me.XpGradientPanel1.Controls.Add(Me.EndingDate)
        Me.XpGradientPanel1.Controls.Add(Me.StartingDate)
        Me.XpGradientPanel1.Controls.Add(Me.ExportButton)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(344, 254)
        Me.XpGradientPanel1.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(320, 88)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "This page allows you to export all the monetary transactions that you have done t" & _
            "hrough @WorkTools.  Select the date range that you wish to export.  Enter or sele" & _
            "ct the path and name of the file where you would like it placed.  Once exported, " & _
            "you can load the file into your favorite accounting package."
        '
        'Cancel_Butt
        '
        Me.Cancel_Butt.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Cancel_Butt.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Cancel_Butt.BtnStyle = MyXPButton.emunType.XPStyle.XP
        Me.Cancel_Butt.Location = New System.Drawing.Point(248, 208)
        Me.Cancel_Butt.Name = "Cancel_Butt"
        Me.Cancel_Butt.TabIndex = 20
        Me.Cancel_Butt.Text = "Cancel"
        '
        'PopupWindow
        '
        Me.PopupWindow.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.PopupWindow.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.PopupWindow.BtnStyle = MyXPButton.emunType.XPStyle.XP
        Me.PopupWindow.Location = New System.Drawing.Point(304, 104)
        Me.PopupWindow.Name = "PopupWindow"
        Me.PopupWindow.Size = New System.Drawing.Size(17, 23)
        Me.PopupWindow.TabIndex = 19
        Me.PopupWindow.Text = "..."
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Save to:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FileLocation
        '
        Me.FileLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FileLocation.Location = New System.Drawing.Point(120, 104)
        Me.FileLocation.Name = "FileLocation"
        Me.FileLocation.Size = New System.Drawing.Size(184, 20)
        Me.FileLocation.TabIndex = 17
        Me.FileLocation.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(16, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "End Date:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Start Date:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndingDate
        '
        Me.EndingDate.Location = New System.Drawing.Point(120, 160)
        Me.EndingDate.Name = "EndingDate"
        Me.EndingDate.Size = New System.Drawing.Size(104, 20)
        Me.EndingDate.TabIndex = 14
        Me.EndingDate.Value = New Date(2004, 7, 27, 0, 0, 0, 0)
        '
        'StartingDate
        '
        Me.StartingDate.Location = New System.Drawing.Point(120, 136)
        Me.StartingDate.Name = "StartingDate"
        Me.StartingDate.Size = New System.Drawing.Size(104, 20)
        Me.StartingDate.TabIndex = 13
        Me.StartingDate.Value = New Date(2004, 7, 27, 0, 0, 0, 0)
        '
        'ExportButton
        '
        Me.ExportButton.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.ExportButton.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.ExportButton.BtnStyle = MyXPButton.emunType.XPStyle.XP
        Me.ExportButton.Location = New System.Drawing.Point(168, 208)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.TabIndex = 12
        Me.ExportButton.Text = "Export"
        '
        'ExportItems
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(344, 254)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ExportItems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Export"
        Me.XpGradientPanel1.ResumeLayout(False)
        CType(Me.EndingDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartingDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
