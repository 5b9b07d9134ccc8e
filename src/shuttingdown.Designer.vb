<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class shuttingdown
    Inherits DevComponents.DotNetBar.Office2007Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Text = "Uw documenten worden versleuteld. Een moment geduld, het programma sluit daarna vanzelf af."
        Me.LabelX1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'shuttingdown
        '
        Me.ClientSize = New System.Drawing.Size(360, 90)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelX1)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "shuttingdown"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Afsluiten"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
End Class
