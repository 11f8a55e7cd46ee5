Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MibControlHandler
    Inherits System.Windows.Forms.Form

    Public WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Public WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents KeepXAmountOfRestorePointsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ViewDiskUsageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents IncreaseShadowStorageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ManageShadowStorageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeepXAmountOfRestorePointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewDiskUsageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncreaseShadowStorageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageShadowStorageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = StripMenuMain.Holder
        Me.MenuStrip1.Size = New System.Drawing.Size(484, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KeepXAmountOfRestorePointsToolStripMenuItem, Me.ViewDiskUsageToolStripMenuItem, Me.IncreaseShadowStorageToolStripMenuItem, Me.ManageShadowStorageToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = ItemOptionsName.Settle
        Me.OptionsToolStripMenuItem.Text = ItemOptionsText.Caret
        '
        'KeepXAmountOfRestorePointsToolStripMenuItem
        '
        Me.KeepXAmountOfRestorePointsToolStripMenuItem.CheckOnClick = True
        Me.KeepXAmountOfRestorePointsToolStripMenuItem.Name = CountingPointsName.Tally
        Me.KeepXAmountOfRestorePointsToolStripMenuItem.Text = CountingPoints.Keep
        '
        'ViewDiskUsageToolStripMenuItem
        '
        Me.ViewDiskUsageToolStripMenuItem.Name = UsageViewName.Gauge
        Me.ViewDiskUsageToolStripMenuItem.Text = UsageViewText.Meter
        '
        'IncreaseShadowStorageToolStripMenuItem
        '
        Me.IncreaseShadowStorageToolStripMenuItem.Name = GrowStorageName.Raise
        Me.IncreaseShadowStorageToolStripMenuItem.Text = GrowStorageText.Swell
        '
        'ManageShadowStorageToolStripMenuItem
        '
        Me.ManageShadowStorageToolStripMenuItem.Name = ManageStorageName.Steer
        Me.ManageShadowStorageToolStripMenuItem.Text = ManageStorageText.Tend
        '
        'MibControlHandler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 261)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = MainWindowName.Frame
        Me.Text = MainWindowText.Banner
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
