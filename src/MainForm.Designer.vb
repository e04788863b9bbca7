<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SettingsGrid = New System.Windows.Forms.PropertyGrid()
        Me.SuspendLayout()
        '
        'SettingsGrid
        '
        Me.SettingsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SettingsGrid.Name = "SettingsGrid"
        Me.SettingsGrid.TabIndex = 0
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(400, 420)
        Me.Controls.Add(Me.SettingsGrid)
        Me.Name = "MainForm"
        Me.Text = "Settings"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents SettingsGrid As System.Windows.Forms.PropertyGrid
End Class
