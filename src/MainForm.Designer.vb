<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits Form

    Friend WithEvents SettingsGrid As PropertyGrid

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SettingsGrid = New PropertyGrid()
        Me.SuspendLayout()
        Me.SettingsGrid.Dock = DockStyle.Fill
        Me.SettingsGrid.Name = "SettingsGrid"
        Me.SettingsGrid.SelectedObject = My.Settings
        Me.Controls.Add(Me.SettingsGrid)
        Me.Icon = My.Resources._7ExplorerFrameICON1
        Me.Name = "MainForm"
        Me.Text = My.Resources._7ExplorerFrameChanger
        Me.ResumeLayout(False)
    End Sub
End Class
