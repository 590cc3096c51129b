Partial Class PurchaseEdit
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents _AddCombo_0 As System.Windows.Forms.ComboBox
    Public WithEvents _Command2_1 As System.Windows.Forms.Button
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents _Line1_5 As System.Windows.Forms.Label
    Public WithEvents _Line1_4 As System.Windows.Forms.Label
    Public WithEvents _Line1_3 As System.Windows.Forms.Label
    Public WithEvents _Line1_2 As System.Windows.Forms.Label
    Public WithEvents _Line1_1 As System.Windows.Forms.Label
    Public WithEvents _Line1_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PurchaseEdit))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._AddCombo_0 = New System.Windows.Forms.ComboBox
        Me._Command2_1 = New System.Windows.Forms.Button
        Me.Command3 = New System.Windows.Forms.Button
        Me._Line1_5 = New System.Windows.Forms.Label
        Me._Line1_4 = New System.Windows.Forms.Label
        Me._Line1_3 = New System.Windows.Forms.Label
        Me._Line1_2 = New System.Windows.Forms.Label
        Me._Line1_1 = New System.Windows.Forms.Label
        Me._Line1_0 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        '_AddCombo_0
        '
        Me._AddCombo_0.BackColor = System.Drawing.SystemColors.Window
        Me._AddCombo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._AddCombo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._AddCombo_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddCombo_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddCombo_0.Items.AddRange(New Object() {""})
        Me._AddCombo_0.Location = New System.Drawing.Point(56, 40)
        Me._AddCombo_0.Name = "_AddCombo_0"
        Me._AddCombo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddCombo_0.Size = New System.Drawing.Size(185, 22)
        Me._AddCombo_0.TabIndex = 3
        '
        '_Command2_1
        '
        Me._Command2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command2_1.Location = New System.Drawing.Point(480, 40)
        Me._Command2_1.Name = "_Command2_1"
        Me._Command2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command2_1.Size = New System.Drawing.Size(73, 22)
        Me._Command2_1.TabIndex = 2
        Me._Command2_1.Text = "C&lear"
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(480, 328)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(73, 22)
        Me.Command3.TabIndex = 0
        Me.Command3.Text = "&Close"
        '
        '_Line1_5
        '
        Me._Line1_5.BackColor = System.Drawing.Color.White
        Me._Line1_5.Location = New System.Drawing.Point(104, 313)
        Me._Line1_5.Name = "_Line1_5"
        Me._Line1_5.Size = New System.Drawing.Size(448, 1)
        Me._Line1_5.TabIndex = 4
        '
        '_Line1_4
        '
        Me._Line1_4.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_4.Location = New System.Drawing.Point(104, 312)
        Me._Line1_4.Name = "_Line1_4"
        Me._Line1_4.Size = New System.Drawing.Size(448, 1)
        Me._Line1_4.TabIndex = 5
        '
        '_Line1_3
        '
        Me._Line1_3.BackColor = System.Drawing.Color.White
        Me._Line1_3.Location = New System.Drawing.Point(112, 81)
        Me._Line1_3.Name = "_Line1_3"
        Me._Line1_3.Size = New System.Drawing.Size(440, 1)
        Me._Line1_3.TabIndex = 6
        '
        '_Line1_2
        '
        Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_2.Location = New System.Drawing.Point(112, 80)
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_2.Size = New System.Drawing.Size(440, 1)
        Me._Line1_2.TabIndex = 7
        '
        '_Line1_1
        '
        Me._Line1_1.BackColor = System.Drawing.Color.White
        Me._Line1_1.Location = New System.Drawing.Point(104, 25)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.Size = New System.Drawing.Size(448, 1)
        Me._Line1_1.TabIndex = 8
        '
        '_Line1_0
        '
        Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_0.Location = New System.Drawing.Point(104, 24)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.Size = New System.Drawing.Size(448, 1)
        Me._Line1_0.TabIndex = 9
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(16, 72)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(104, 17)
        Me._Label1_1.TabIndex = 6
        Me._Label1_1.Text = "Purchase order(s)"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(33, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Filter:"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(16, 16)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(88, 17)
        Me._Label1_0.TabIndex = 1
        Me._Label1_0.Text = "Filter information"
        '
        'PurchaseEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(575, 363)
        Me.Controls.Add(Me._AddCombo_0)
        Me.Controls.Add(Me._Command2_1)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me._Line1_5)
        Me.Controls.Add(Me._Line1_4)
        Me.Controls.Add(Me._Line1_3)
        Me.Controls.Add(Me._Line1_2)
        Me.Controls.Add(Me._Line1_1)
        Me.Controls.Add(Me._Line1_0)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me._Label1_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 19)
        Me.MaximizeBox = False
        Me.Name = "PurchaseEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Edit Purchase Orders"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
