<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRemoteViewer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRemoteViewer))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkPlayerListRefreshEnabled = New System.Windows.Forms.CheckBox()
        Me.txtRemoteGameServerPort = New System.Windows.Forms.TextBox()
        Me.nudPlayerListRefreshInterval = New System.Windows.Forms.NumericUpDown()
        Me.dgPlayerList = New System.Windows.Forms.DataGridView()
        Me.PName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PScore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeConnected = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtRemoteGameServerIP = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblPlayerCount = New System.Windows.Forms.Label()
        Me.lblPlayerList = New System.Windows.Forms.Label()
        Me.tmrPlayerList = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbSaveSettings = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox3.SuspendLayout()
        CType(Me.nudPlayerListRefreshInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPlayerList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.chkPlayerListRefreshEnabled)
        Me.GroupBox3.Controls.Add(Me.txtRemoteGameServerPort)
        Me.GroupBox3.Controls.Add(Me.nudPlayerListRefreshInterval)
        Me.GroupBox3.Controls.Add(Me.dgPlayerList)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtRemoteGameServerIP)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.lblPlayerCount)
        Me.GroupBox3.Controls.Add(Me.lblPlayerList)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(362, 501)
        Me.GroupBox3.TabIndex = 84
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Game Status Viewer"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(169, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 13)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "Refresh every"
        '
        'chkPlayerListRefreshEnabled
        '
        Me.chkPlayerListRefreshEnabled.AutoSize = True
        Me.chkPlayerListRefreshEnabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPlayerListRefreshEnabled.Location = New System.Drawing.Point(191, 29)
        Me.chkPlayerListRefreshEnabled.Name = "chkPlayerListRefreshEnabled"
        Me.chkPlayerListRefreshEnabled.Size = New System.Drawing.Size(156, 17)
        Me.chkPlayerListRefreshEnabled.TabIndex = 19
        Me.chkPlayerListRefreshEnabled.Text = "Player List Refresh Enabled"
        Me.chkPlayerListRefreshEnabled.UseVisualStyleBackColor = True
        '
        'txtRemoteGameServerPort
        '
        Me.txtRemoteGameServerPort.Location = New System.Drawing.Point(79, 53)
        Me.txtRemoteGameServerPort.Name = "txtRemoteGameServerPort"
        Me.txtRemoteGameServerPort.Size = New System.Drawing.Size(66, 20)
        Me.txtRemoteGameServerPort.TabIndex = 16
        Me.txtRemoteGameServerPort.Text = "27016"
        '
        'nudPlayerListRefreshInterval
        '
        Me.nudPlayerListRefreshInterval.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudPlayerListRefreshInterval.Location = New System.Drawing.Point(248, 54)
        Me.nudPlayerListRefreshInterval.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.nudPlayerListRefreshInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudPlayerListRefreshInterval.Name = "nudPlayerListRefreshInterval"
        Me.nudPlayerListRefreshInterval.Size = New System.Drawing.Size(43, 20)
        Me.nudPlayerListRefreshInterval.TabIndex = 20
        Me.nudPlayerListRefreshInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudPlayerListRefreshInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'dgPlayerList
        '
        Me.dgPlayerList.AllowUserToAddRows = False
        Me.dgPlayerList.AllowUserToDeleteRows = False
        Me.dgPlayerList.AllowUserToOrderColumns = True
        Me.dgPlayerList.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.dgPlayerList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPlayerList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PName, Me.PScore, Me.TimeConnected})
        Me.dgPlayerList.Location = New System.Drawing.Point(16, 103)
        Me.dgPlayerList.Name = "dgPlayerList"
        Me.dgPlayerList.ReadOnly = True
        Me.dgPlayerList.RowHeadersVisible = False
        Me.dgPlayerList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPlayerList.Size = New System.Drawing.Size(331, 386)
        Me.dgPlayerList.TabIndex = 22
        '
        'PName
        '
        Me.PName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PName.HeaderText = "Player Name"
        Me.PName.Name = "PName"
        Me.PName.ReadOnly = True
        '
        'PScore
        '
        Me.PScore.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PScore.DefaultCellStyle = DataGridViewCellStyle1
        Me.PScore.HeaderText = "Score"
        Me.PScore.Name = "PScore"
        Me.PScore.ReadOnly = True
        Me.PScore.Width = 60
        '
        'TimeConnected
        '
        Me.TimeConnected.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TimeConnected.HeaderText = "Connected (H:M:S)"
        Me.TimeConnected.Name = "TimeConnected"
        Me.TimeConnected.ReadOnly = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(297, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "Minute(s)"
        '
        'txtRemoteGameServerIP
        '
        Me.txtRemoteGameServerIP.Location = New System.Drawing.Point(79, 27)
        Me.txtRemoteGameServerIP.Name = "txtRemoteGameServerIP"
        Me.txtRemoteGameServerIP.Size = New System.Drawing.Size(106, 20)
        Me.txtRemoteGameServerIP.TabIndex = 15
        Me.txtRemoteGameServerIP.Text = "10.0.0.97"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 84
        Me.Label9.Text = "Query Port"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(22, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 13)
        Me.Label8.TabIndex = 83
        Me.Label8.Text = "Server IP"
        '
        'lblPlayerCount
        '
        Me.lblPlayerCount.Location = New System.Drawing.Point(302, 87)
        Me.lblPlayerCount.Name = "lblPlayerCount"
        Me.lblPlayerCount.Size = New System.Drawing.Size(45, 13)
        Me.lblPlayerCount.TabIndex = 79
        Me.lblPlayerCount.Text = "0/0"
        Me.lblPlayerCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayerList
        '
        Me.lblPlayerList.Location = New System.Drawing.Point(16, 84)
        Me.lblPlayerList.Name = "lblPlayerList"
        Me.lblPlayerList.Size = New System.Drawing.Size(331, 13)
        Me.lblPlayerList.TabIndex = 77
        Me.lblPlayerList.Text = "Player List"
        Me.lblPlayerList.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrPlayerList
        '
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSaveSettings})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(391, 25)
        Me.ToolStrip1.TabIndex = 85
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbSaveSettings
        '
        Me.tsbSaveSettings.Image = CType(resources.GetObject("tsbSaveSettings.Image"), System.Drawing.Image)
        Me.tsbSaveSettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSaveSettings.Name = "tsbSaveSettings"
        Me.tsbSaveSettings.Size = New System.Drawing.Size(96, 22)
        Me.tsbSaveSettings.Text = "Save Settings"
        '
        'frmRemoteViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 543)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRemoteViewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Remote Viewer"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.nudPlayerListRefreshInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPlayerList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents chkPlayerListRefreshEnabled As CheckBox
    Friend WithEvents txtRemoteGameServerPort As TextBox
    Friend WithEvents nudPlayerListRefreshInterval As NumericUpDown
    Friend WithEvents dgPlayerList As DataGridView
    Friend WithEvents PName As DataGridViewTextBoxColumn
    Friend WithEvents PScore As DataGridViewTextBoxColumn
    Friend WithEvents TimeConnected As DataGridViewTextBoxColumn
    Friend WithEvents Label7 As Label
    Friend WithEvents txtRemoteGameServerIP As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents lblPlayerCount As Label
    Friend WithEvents lblPlayerList As Label
    Friend WithEvents tmrPlayerList As Timer
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsbSaveSettings As ToolStripButton
End Class
