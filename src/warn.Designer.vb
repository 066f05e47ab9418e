<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class warn
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(warn))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.StormWarn = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.NotifyMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DismissCurrentWarningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowForcastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowRadarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SeeThru = New System.Windows.Forms.Label()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.LocationsDataSet1 = New Global.StormWarn.LocationsDataSet()
        Me.AlertEventsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlertEventsTableAdapter = New Global.StormWarn.LocationsDataSetTableAdapters.AlertEventsTableAdapter()
        Me.WarningAreasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WarningAreasTableAdapter = New Global.StormWarn.LocationsDataSetTableAdapters.WarningAreasTableAdapter()
        Me.NotifyMenu.SuspendLayout()
        CType(Me.LocationsDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlertEventsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningAreasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'StormWarn
        '
        Me.StormWarn.ContextMenuStrip = Me.NotifyMenu
        Me.StormWarn.Icon = CType(resources.GetObject("StormWarn.Icon"), System.Drawing.Icon)
        Me.StormWarn.Text = "StormWarn"
        Me.StormWarn.Visible = True
        '
        'NotifyMenu
        '
        Me.NotifyMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DismissCurrentWarningToolStripMenuItem, Me.ShowForcastToolStripMenuItem, Me.ShowRadarToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.tsRefresh, Me.tsExit})
        Me.NotifyMenu.Name = "NotifyMenu"
        Me.NotifyMenu.ShowCheckMargin = True
        Me.NotifyMenu.ShowImageMargin = False
        Me.NotifyMenu.Size = New System.Drawing.Size(203, 136)
        '
        'DismissCurrentWarningToolStripMenuItem
        '
        Me.DismissCurrentWarningToolStripMenuItem.CheckOnClick = True
        Me.DismissCurrentWarningToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DismissCurrentWarningToolStripMenuItem.Name = "DismissCurrentWarningToolStripMenuItem"
        Me.DismissCurrentWarningToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.DismissCurrentWarningToolStripMenuItem.Text = "Dismiss Current Warning"
        '
        'ShowForcastToolStripMenuItem
        '
        Me.ShowForcastToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ShowForcastToolStripMenuItem.Name = "ShowForcastToolStripMenuItem"
        Me.ShowForcastToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ShowForcastToolStripMenuItem.Text = "Show &Forecast"
        '
        'ShowRadarToolStripMenuItem
        '
        Me.ShowRadarToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ShowRadarToolStripMenuItem.Name = "ShowRadarToolStripMenuItem"
        Me.ShowRadarToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ShowRadarToolStripMenuItem.Text = "S&how Radar"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SettingsToolStripMenuItem.Text = "&Settings"
        '
        'tsRefresh
        '
        Me.tsRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsRefresh.Name = "tsRefresh"
        Me.tsRefresh.Size = New System.Drawing.Size(202, 22)
        Me.tsRefresh.Text = "&Refresh"
        '
        'tsExit
        '
        Me.tsExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsExit.Name = "tsExit"
        Me.tsExit.Size = New System.Drawing.Size(202, 22)
        Me.tsExit.Text = "E&xit"
        '
        'SeeThru
        '
        Me.SeeThru.BackColor = System.Drawing.Color.Magenta
        Me.SeeThru.ForeColor = System.Drawing.Color.White
        Me.SeeThru.Location = New System.Drawing.Point(0, -2)
        Me.SeeThru.Name = "SeeThru"
        Me.SeeThru.Size = New System.Drawing.Size(2, 2)
        Me.SeeThru.TabIndex = 2
        '
        'LocationsDataSet1
        '
        Me.LocationsDataSet1.DataSetName = "LocationsDataSet"
        Me.LocationsDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AlertEventsBindingSource1
        '
        Me.AlertEventsBindingSource1.DataMember = "AlertEvents"
        Me.AlertEventsBindingSource1.DataSource = Me.LocationsDataSet1
        '
        'AlertEventsTableAdapter
        '
        Me.AlertEventsTableAdapter.ClearBeforeFill = True
        '
        'WarningAreasBindingSource
        '
        Me.WarningAreasBindingSource.DataMember = "WarningAreas"
        Me.WarningAreasBindingSource.DataSource = Me.LocationsDataSet1
        '
        'WarningAreasTableAdapter
        '
        Me.WarningAreasTableAdapter.ClearBeforeFill = True
        '
        'warn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(658, 41)
        Me.Controls.Add(Me.SeeThru)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "warn"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "StormWarn"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Magenta
        Me.NotifyMenu.ResumeLayout(False)
        CType(Me.LocationsDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlertEventsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningAreasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents StormWarn As System.Windows.Forms.NotifyIcon
    Friend WithEvents NotifyMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowRadarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowForcastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeeThru As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LocationsDataSet1 As Global.StormWarn.LocationsDataSet
    Friend WithEvents AlertEventsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents AlertEventsTableAdapter As Global.StormWarn.LocationsDataSetTableAdapters.AlertEventsTableAdapter
    Friend WithEvents DismissCurrentWarningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WarningAreasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WarningAreasTableAdapter As Global.StormWarn.LocationsDataSetTableAdapters.WarningAreasTableAdapter

End Class
