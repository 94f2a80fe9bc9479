<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.SuspendLayout()
        '
        'ButtonPanel
        '
        Me.ButtonPanel.AutoScroll = True
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonPanel.Name = "ButtonPanel"
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Name = "MainForm"
        Me.Text = "Remote buttons"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents ButtonPanel As System.Windows.Forms.FlowLayoutPanel
End Class
