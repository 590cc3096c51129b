Partial Class PreviewReport
    Inherits System.Windows.Forms.Form

    Friend WithEvents objViewer As DataDynamics.ActiveReports.Viewer.Viewer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.objViewer = New DataDynamics.ActiveReports.Viewer.Viewer
        Me.SuspendLayout()
        '
        'objViewer
        '
        Me.objViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objViewer.Name = "objViewer"
        '
        'PreviewReport
        '
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.objViewer)
        Me.Name = "PreviewReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Preview"
        Me.ResumeLayout(False)
    End Sub

End Class
