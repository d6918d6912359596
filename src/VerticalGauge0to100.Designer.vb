<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VerticalGauge0to100
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBoxWhite = New System.Windows.Forms.PictureBox()
        Me.PictureBoxBlack = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBoxWhite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LineShape8
        '
        Me.LineShape8.BorderColor = System.Drawing.Color.Black
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 28
        Me.LineShape8.X2 = 38
        Me.LineShape8.Y1 = 26
        Me.LineShape8.Y2 = 26
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.Color.Black
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 29
        Me.LineShape7.X2 = 39
        Me.LineShape7.Y1 = 41
        Me.LineShape7.Y2 = 41
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.Color.Black
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 29
        Me.LineShape6.X2 = 39
        Me.LineShape6.Y1 = 56
        Me.LineShape6.Y2 = 56
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.Color.Black
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 29
        Me.LineShape5.X2 = 39
        Me.LineShape5.Y1 = 71
        Me.LineShape5.Y2 = 71
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.Black
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 29
        Me.LineShape4.X2 = 39
        Me.LineShape4.Y1 = 86
        Me.LineShape4.Y2 = 86
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.Black
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 28
        Me.LineShape3.X2 = 38
        Me.LineShape3.Y1 = 11
        Me.LineShape3.Y2 = 11
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.Black
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 29
        Me.LineShape2.X2 = 39
        Me.LineShape2.Y1 = 101
        Me.LineShape2.Y2 = 101
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Black
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 38
        Me.LineShape1.X2 = 39
        Me.LineShape1.Y1 = 2
        Me.LineShape1.Y2 = 111
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.LineShape2, Me.LineShape3, Me.LineShape4, Me.LineShape5, Me.LineShape6, Me.LineShape7, Me.LineShape8})
        Me.ShapeContainer1.Size = New System.Drawing.Size(140, 112)
        Me.ShapeContainer1.TabIndex = 52
        Me.ShapeContainer1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(7, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 64
        Me.Label6.Text = "85"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(7, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "70"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(7, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "55"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(7, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 13)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "40"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(7, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "25"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(7, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "10"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(-1, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "100"
        '
        'PictureBoxWhite
        '
        Me.PictureBoxWhite.BackColor = System.Drawing.Color.White
        Me.PictureBoxWhite.Location = New System.Drawing.Point(50, 11)
        Me.PictureBoxWhite.MaximumSize = New System.Drawing.Size(55, 100)
        Me.PictureBoxWhite.MinimumSize = New System.Drawing.Size(55, 0)
        Me.PictureBoxWhite.Name = "PictureBoxWhite"
        Me.PictureBoxWhite.Size = New System.Drawing.Size(55, 100)
        Me.PictureBoxWhite.TabIndex = 48
        Me.PictureBoxWhite.TabStop = False
        '
        'PictureBoxBlack
        '
        Me.PictureBoxBlack.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxBlack.BackgroundImage = Global.MissionControl.My.Resources.Resources.gaubg
        Me.PictureBoxBlack.Location = New System.Drawing.Point(50, 11)
        Me.PictureBoxBlack.MaximumSize = New System.Drawing.Size(55, 100)
        Me.PictureBoxBlack.MinimumSize = New System.Drawing.Size(55, 0)
        Me.PictureBoxBlack.Name = "PictureBoxBlack"
        Me.PictureBoxBlack.Size = New System.Drawing.Size(55, 100)
        Me.PictureBoxBlack.TabIndex = 51
        Me.PictureBoxBlack.TabStop = False
        '
        'VerticalGauge0to100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.PictureBoxWhite)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBoxBlack)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "VerticalGauge0to100"
        Me.Size = New System.Drawing.Size(140, 112)
        CType(Me.PictureBoxWhite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBlack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBoxWhite As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBlack As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
