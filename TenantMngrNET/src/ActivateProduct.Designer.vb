<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivateProduct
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
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents MyXPButton3 As MyXPButton.MyXPButton
    Friend WithEvents MyXPButton2 As MyXPButton.MyXPButton
    Friend WithEvents MyXPButton1 As MyXPButton.MyXPButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ActivateProduct))
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.MyXPButton3 = New MyXPButton.MyXPButton
        Me.MyXPButton2 = New MyXPButton.MyXPButton
        Me.MyXPButton1 = New MyXPButton.MyXPButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Progress1 = New mkccontrols.windows.forms.control.mkc_ProgressBar
        Me.SuspendLayout()
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(64, 8)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(252, 39)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 13
        Me.PictureBox5.TabStop = False
        '
        'MyXPButton3
        '
        Me.MyXPButton3.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MyXPButton3.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MyXPButton3.BtnStyle = MyXPButton.emunType.XPStyle.XP
        Me.MyXPButton3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.MyXPButton3.Location = New System.Drawing.Point(248, 176)
        Me.MyXPButton3.Name = "MyXPButton3"
        Me.MyXPButton3.Size = New System.Drawing.Size(88, 24)
        Me.MyXPButton3.TabIndex = 16
        Me.MyXPButton3.Text = "Close"
        '
        'MyXPButton2
        '
        Me.MyXPButton2.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MyXPButton2.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MyXPButton2.BtnStyle = MyXPButton.emunType.XPStyle.XP
        Me.MyXPButton2.Location = New System.Drawing.Point(16, 176)
        Me.MyXPButton2.Name = "MyXPButton2"
        Me.MyXPButton2.Size = New System.Drawing.Size(88, 24)
        Me.MyXPButton2.TabIndex = 15
        Me.MyXPButton2.Text = "Try"
        '
        'MyXPButton1
        '
        Me.MyXPButton1.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MyXPButton1.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MyXPButton1.BtnStyle = MyXPButton.emunType.XPStyle.XP
        Me.MyXPButton1.Location = New System.Drawing.Point(160, 176)
        Me.MyXPButton1.Name = "MyXPButton1"
        Me.MyXPButton1.Size = New System.Drawing.Size(88, 24)
        Me.MyXPButton1.TabIndex = 14
        Me.MyXPButton1.Text = "Purchase"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(392, 32)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Thank you for choosing to evaluate this product.  We strive to bring the best pro" & _
            "duct to market for consumers such as yourself.  "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Serial Number:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(136, 144)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.TextBox1.TabIndex = 19
        Me.TextBox1.Text = ""
        Me.TextBox1.Visible = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Trial Period:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Progress1
        '
        Me.Progress1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Progress1.Border = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Progress1.BorderColor = System.Drawing.Color.DarkGray
        Me.Progress1.Location = New System.Drawing.Point(136, 112)
        Me.Progress1.Maximum = 30
        Me.Progress1.Minimum = 0
        Me.Progress1.Name = "Progress1"
        Me.Progress1.ProgressBarColor = System.Drawing.Color.Lavender
        Me.Progress1.Size = New System.Drawing.Size(200, 16)
        Me.Progress1.TabIndex = 23
        Me.Progress1.TextItem = "0 Days Left"
        Me.Progress1.Value = 0
        '
        'ActivateProduct
        '
        Me.AcceptButton = Me.MyXPButton2
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Silver
        Me.CancelButton = Me.MyXPButton3
        Me.ClientSize = New System.Drawing.Size(390, 214)
        Me.ControlBox = False
        Me.Controls.Add(Me.Progress1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MyXPButton3)
        Me.Controls.Add(Me.MyXPButton2)
        Me.Controls.Add(Me.MyXPButton1)
        Me.Controls.Add(Me.PictureBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ActivateProduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activate @WorkTools"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Progress1 As mkccontrols.windows.forms.control.mkc_ProgressBar
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
