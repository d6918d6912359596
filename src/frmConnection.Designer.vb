<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConnection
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConnection))
        Me.txtIPAddress = New System.Windows.Forms.TextBox
        Me.lblHost = New System.Windows.Forms.Label
        Me.lblPort = New System.Windows.Forms.Label
        Me.txtPort = New System.Windows.Forms.TextBox
        Me.btnConnect = New System.Windows.Forms.Button
        Me.btnDisconnect = New System.Windows.Forms.Button
        Me.txtLog = New System.Windows.Forms.TextBox
        Me.btnSend = New System.Windows.Forms.Button
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.ToolStripStatusConnection = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusPaused = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusAccel = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnTimeAccel1x = New System.Windows.Forms.Button
        Me.btnTimeAccel100x = New System.Windows.Forms.Button
        Me.lblRate = New System.Windows.Forms.Label
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.lblMS = New System.Windows.Forms.Label
        Me.tmrTelemetryUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.SuspendLayout()
        '
        'txtIPAddress
        '
        Me.txtIPAddress.Location = New System.Drawing.Point(44, 9)
        Me.txtIPAddress.Name = "txtIPAddress"
        Me.txtIPAddress.Size = New System.Drawing.Size(93, 20)
        Me.txtIPAddress.TabIndex = 0
        Me.txtIPAddress.Text = "10.0.0.19"
        Me.txtIPAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHost
        '
        Me.lblHost.AutoSize = True
        Me.lblHost.Location = New System.Drawing.Point(13, 12)
        Me.lblHost.Name = "lblHost"
        Me.lblHost.Size = New System.Drawing.Size(32, 13)
        Me.lblHost.TabIndex = 1
        Me.lblHost.Text = "Host:"
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.Location = New System.Drawing.Point(13, 38)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(29, 13)
        Me.lblPort.TabIndex = 2
        Me.lblPort.Text = "Port:"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(44, 35)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(93, 20)
        Me.txtPort.TabIndex = 1
        Me.txtPort.Text = "37777"
        Me.txtPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnConnect
        '
        Me.btnConnect.Location = New System.Drawing.Point(16, 61)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(75, 23)
        Me.btnConnect.TabIndex = 3
        Me.btnConnect.Text = "Connect"
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'btnDisconnect
        '
        Me.btnDisconnect.Enabled = False
        Me.btnDisconnect.Location = New System.Drawing.Point(97, 61)
        Me.btnDisconnect.Name = "btnDisconnect"
        Me.btnDisconnect.Size = New System.Drawing.Size(75, 23)
        Me.btnDisconnect.TabIndex = 4
        Me.btnDisconnect.Text = "Disconnect"
        Me.btnDisconnect.UseVisualStyleBackColor = True
        '
        'txtLog
        '
        Me.txtLog.Location = New System.Drawing.Point(7, 116)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.Size = New System.Drawing.Size(252, 114)
        Me.txtLog.TabIndex = 11
        '
        'btnSend
        '
        Me.btnSend.Enabled = False
        Me.btnSend.Location = New System.Drawing.Point(184, 90)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(75, 23)
        Me.btnSend.TabIndex = 10
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'txtMessage
        '
        Me.txtMessage.Enabled = False
        Me.txtMessage.Location = New System.Drawing.Point(7, 90)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(171, 20)
        Me.txtMessage.TabIndex = 9
        '
        'ToolStripStatusConnection
        '
        Me.ToolStripStatusConnection.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusConnection.Name = "ToolStripStatusConnection"
        Me.ToolStripStatusConnection.Size = New System.Drawing.Size(83, 17)
        Me.ToolStripStatusConnection.Spring = True
        Me.ToolStripStatusConnection.Text = "Disconnected"
        Me.ToolStripStatusConnection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusConnection.ToolTipText = "Connection status"
        '
        'ToolStripStatusPaused
        '
        Me.ToolStripStatusPaused.Name = "ToolStripStatusPaused"
        Me.ToolStripStatusPaused.Size = New System.Drawing.Size(83, 17)
        Me.ToolStripStatusPaused.Spring = True
        Me.ToolStripStatusPaused.Text = "N/A"
        '
        'ToolStripStatusAccel
        '
        Me.ToolStripStatusAccel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusAccel.Name = "ToolStripStatusAccel"
        Me.ToolStripStatusAccel.Size = New System.Drawing.Size(83, 17)
        Me.ToolStripStatusAccel.Spring = True
        Me.ToolStripStatusAccel.Text = "N/A"
        Me.ToolStripStatusAccel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnTimeAccel1x
        '
        Me.btnTimeAccel1x.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTimeAccel1x.Location = New System.Drawing.Point(103, 236)
        Me.btnTimeAccel1x.Name = "btnTimeAccel1x"
        Me.btnTimeAccel1x.Size = New System.Drawing.Size(75, 23)
        Me.btnTimeAccel1x.TabIndex = 17
        Me.btnTimeAccel1x.Text = "1x"
        Me.btnTimeAccel1x.UseVisualStyleBackColor = True
        '
        'btnTimeAccel100x
        '
        Me.btnTimeAccel100x.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTimeAccel100x.Location = New System.Drawing.Point(184, 236)
        Me.btnTimeAccel100x.Name = "btnTimeAccel100x"
        Me.btnTimeAccel100x.Size = New System.Drawing.Size(75, 23)
        Me.btnTimeAccel100x.TabIndex = 16
        Me.btnTimeAccel100x.Text = "100x"
        Me.btnTimeAccel100x.UseVisualStyleBackColor = True
        '
        'lblRate
        '
        Me.lblRate.AutoSize = True
        Me.lblRate.Location = New System.Drawing.Point(161, 12)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(33, 13)
        Me.lblRate.TabIndex = 18
        Me.lblRate.Text = "Rate:"
        '
        'txtRate
        '
        Me.txtRate.Location = New System.Drawing.Point(191, 9)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(48, 20)
        Me.txtRate.TabIndex = 19
        Me.txtRate.Text = "750"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMS
        '
        Me.lblMS.AutoSize = True
        Me.lblMS.Location = New System.Drawing.Point(240, 12)
        Me.lblMS.Name = "lblMS"
        Me.lblMS.Size = New System.Drawing.Size(20, 13)
        Me.lblMS.TabIndex = 20
        Me.lblMS.Text = "ms"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusConnection, Me.ToolStripStatusPaused, Me.ToolStripStatusAccel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 262)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(265, 22)
        Me.StatusStrip1.TabIndex = 21
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'frmConnection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(265, 284)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblMS)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.lblRate)
        Me.Controls.Add(Me.btnTimeAccel1x)
        Me.Controls.Add(Me.btnTimeAccel100x)
        Me.Controls.Add(Me.txtLog)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.btnDisconnect)
        Me.Controls.Add(Me.btnConnect)
        Me.Controls.Add(Me.lblPort)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.lblHost)
        Me.Controls.Add(Me.txtIPAddress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConnection"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Orbiter Connection"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblHost As System.Windows.Forms.Label
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents btnConnect As System.Windows.Forms.Button
    Friend WithEvents btnDisconnect As System.Windows.Forms.Button
    Friend WithEvents txtLog As System.Windows.Forms.TextBox
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripStatusConnection As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusPaused As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusAccel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnTimeAccel1x As System.Windows.Forms.Button
    Friend WithEvents btnTimeAccel100x As System.Windows.Forms.Button
    Friend WithEvents lblRate As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lblMS As System.Windows.Forms.Label
    Friend WithEvents tmrTelemetryUpdate As System.Windows.Forms.Timer
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
End Class
