<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMap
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMap))
        Me.tmrMap = New System.Windows.Forms.Timer(Me.components)
        Me.btnCapeCanaveral = New System.Windows.Forms.Button()
        Me.btnHawaii = New System.Windows.Forms.Button()
        Me.btnSriLanka = New System.Windows.Forms.Button()
        Me.pictureCSM = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.tmrGUI = New System.Windows.Forms.Timer(Me.components)
        Me.btnFullScreen = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.lineEarthMoonDistance = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.shapeMoon = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.shapeEarth = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        CType(Me.pictureCSM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tmrMap
        '
        Me.tmrMap.Interval = 1000
        '
        'btnCapeCanaveral
        '
        Me.btnCapeCanaveral.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCapeCanaveral.Location = New System.Drawing.Point(110, 452)
        Me.btnCapeCanaveral.Name = "btnCapeCanaveral"
        Me.btnCapeCanaveral.Size = New System.Drawing.Size(92, 23)
        Me.btnCapeCanaveral.TabIndex = 5
        Me.btnCapeCanaveral.Text = "Cape Canaveral"
        Me.btnCapeCanaveral.UseVisualStyleBackColor = True
        Me.btnCapeCanaveral.Visible = False
        '
        'btnHawaii
        '
        Me.btnHawaii.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHawaii.Location = New System.Drawing.Point(12, 452)
        Me.btnHawaii.Name = "btnHawaii"
        Me.btnHawaii.Size = New System.Drawing.Size(92, 23)
        Me.btnHawaii.TabIndex = 6
        Me.btnHawaii.Text = "Hawaii"
        Me.btnHawaii.UseVisualStyleBackColor = True
        Me.btnHawaii.Visible = False
        '
        'btnSriLanka
        '
        Me.btnSriLanka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSriLanka.Location = New System.Drawing.Point(208, 452)
        Me.btnSriLanka.Name = "btnSriLanka"
        Me.btnSriLanka.Size = New System.Drawing.Size(92, 23)
        Me.btnSriLanka.TabIndex = 7
        Me.btnSriLanka.Text = "Sri Lanka"
        Me.btnSriLanka.UseVisualStyleBackColor = True
        Me.btnSriLanka.Visible = False
        '
        'pictureCSM
        '
        Me.pictureCSM.BackColor = System.Drawing.Color.Transparent
        Me.pictureCSM.BackgroundImage = My.Resources.Resources.csm1
        Me.pictureCSM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pictureCSM.Location = New System.Drawing.Point(-1, 471)
        Me.pictureCSM.Name = "pictureCSM"
        Me.pictureCSM.Size = New System.Drawing.Size(48, 21)
        Me.pictureCSM.TabIndex = 8
        Me.pictureCSM.TabStop = False
        Me.pictureCSM.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Coral
        Me.Label2.Location = New System.Drawing.Point(239, 433)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 17)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "HR MIN SEC"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTime
        '
        Me.lblTime.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblTime.BackColor = System.Drawing.Color.Transparent
        Me.lblTime.Font = New System.Drawing.Font("Lucida Console", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.Coral
        Me.lblTime.Location = New System.Drawing.Point(235, 412)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(225, 21)
        Me.lblTime.TabIndex = 13
        Me.lblTime.Text = "HHH:MM:SS"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tmrGUI
        '
        Me.tmrGUI.Interval = 250
        '
        'btnFullScreen
        '
        Me.btnFullScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFullScreen.Location = New System.Drawing.Point(669, 452)
        Me.btnFullScreen.Name = "btnFullScreen"
        Me.btnFullScreen.Size = New System.Drawing.Size(75, 23)
        Me.btnFullScreen.TabIndex = 32
        Me.btnFullScreen.Text = "Enter Full"
        Me.btnFullScreen.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.lineEarthMoonDistance, Me.shapeMoon, Me.shapeEarth})
        Me.ShapeContainer1.Size = New System.Drawing.Size(756, 487)
        Me.ShapeContainer1.TabIndex = 33
        Me.ShapeContainer1.TabStop = False
        '
        'lineEarthMoonDistance
        '
        Me.lineEarthMoonDistance.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lineEarthMoonDistance.BorderColor = System.Drawing.Color.White
        Me.lineEarthMoonDistance.Name = "lineEarthMoonDistance"
        Me.lineEarthMoonDistance.X1 = 84
        Me.lineEarthMoonDistance.X2 = 284
        Me.lineEarthMoonDistance.Y1 = 79
        Me.lineEarthMoonDistance.Y2 = 79
        '
        'shapeMoon
        '
        Me.shapeMoon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.shapeMoon.BackColor = System.Drawing.Color.Transparent
        Me.shapeMoon.BorderColor = System.Drawing.Color.White
        Me.shapeMoon.Location = New System.Drawing.Point(281, 76)
        Me.shapeMoon.Name = "shapeMoon"
        Me.shapeMoon.Size = New System.Drawing.Size(6, 6)
        '
        'shapeEarth
        '
        Me.shapeEarth.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.shapeEarth.BackColor = System.Drawing.Color.Transparent
        Me.shapeEarth.BorderColor = System.Drawing.Color.White
        Me.shapeEarth.Location = New System.Drawing.Point(72, 69)
        Me.shapeEarth.Name = "shapeEarth"
        Me.shapeEarth.Size = New System.Drawing.Size(21, 21)
        '
        'frmMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.map4
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(756, 487)
        Me.Controls.Add(Me.btnFullScreen)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pictureCSM)
        Me.Controls.Add(Me.btnSriLanka)
        Me.Controls.Add(Me.btnHawaii)
        Me.Controls.Add(Me.btnCapeCanaveral)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMap"
        Me.Text = "Map"
        CType(Me.pictureCSM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrMap As System.Windows.Forms.Timer
    Friend WithEvents btnCapeCanaveral As System.Windows.Forms.Button
    Friend WithEvents btnHawaii As System.Windows.Forms.Button
    Friend WithEvents btnSriLanka As System.Windows.Forms.Button
    Friend WithEvents pictureCSM As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents tmrGUI As System.Windows.Forms.Timer
    Friend WithEvents btnFullScreen As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents shapeMoon As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shapeEarth As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents lineEarthMoonDistance As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
