<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblSimTime = New System.Windows.Forms.Label()
        Me.tmrGUI = New System.Windows.Forms.Timer(Me.components)
        Me.lblShipCount = New System.Windows.Forms.Label()
        Me.lblFuelMass = New System.Windows.Forms.Label()
        Me.lblPropMass = New System.Windows.Forms.Label()
        Me.lblPropFlowRate = New System.Windows.Forms.Label()
        Me.lblSimDateTime = New System.Windows.Forms.Label()
        Me.lblAltitude = New System.Windows.Forms.Label()
        Me.lblFuelMaxMass = New System.Windows.Forms.Label()
        Me.lblFuelFlowRate = New System.Windows.Forms.Label()
        Me.lblEngineLevel = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.lblClassName = New System.Windows.Forms.Label()
        Me.lblShipMass = New System.Windows.Forms.Label()
        Me.lblAirSpd = New System.Windows.Forms.Label()
        Me.lblAccel = New System.Windows.Forms.Label()
        Me.lblVAccel = New System.Windows.Forms.Label()
        Me.lblIndSpd = New System.Windows.Forms.Label()
        Me.lblOrbSpd = New System.Windows.Forms.Label()
        Me.btnFullScreen = New System.Windows.Forms.Button()
        Me.lblAoA = New System.Windows.Forms.Label()
        Me.lblYaw = New System.Windows.Forms.Label()
        Me.lblPitch = New System.Windows.Forms.Label()
        Me.lblRoll = New System.Windows.Forms.Label()
        Me.lblTemperature = New System.Windows.Forms.Label()
        Me.lblDensity = New System.Windows.Forms.Label()
        Me.lblPressure = New System.Windows.Forms.Label()
        Me.lblDynPressure = New System.Windows.Forms.Label()
        Me.lblMachNBR = New System.Windows.Forms.Label()
        Me.lblPerDis = New System.Windows.Forms.Label()
        Me.lblApoDis = New System.Windows.Forms.Label()
        Me.lblRefBody = New System.Windows.Forms.Label()
        Me.lblOrbitPeriod = New System.Windows.Forms.Label()
        Me.lblEccentricity = New System.Windows.Forms.Label()
        Me.lblHeading = New System.Windows.Forms.Label()
        Me.tmrVariables = New System.Windows.Forms.Timer(Me.components)
        Me.lblLatitude = New System.Windows.Forms.Label()
        Me.lblLongitude = New System.Windows.Forms.Label()
        Me.lblFuelTankCount = New System.Windows.Forms.Label()
        Me.lblThrusterCount = New System.Windows.Forms.Label()
        Me.lblEngGrpCount = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblGlobalPosEarthX = New System.Windows.Forms.Label()
        Me.lblGlobalPosEarthY = New System.Windows.Forms.Label()
        Me.lblGlobalPosEarthZ = New System.Windows.Forms.Label()
        Me.lblGlobalPosMoonZ = New System.Windows.Forms.Label()
        Me.lblGlobalPosMoonY = New System.Windows.Forms.Label()
        Me.lblGlobalPosMoonX = New System.Windows.Forms.Label()
        Me.gauFuelLevel = New MissionControl.VerticalGauge0to100()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblGlobalPosShipZ = New System.Windows.Forms.Label()
        Me.lblGlobalPosShipY = New System.Windows.Forms.Label()
        Me.lblGlobalPosShipX = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.White
        Me.lblName.Location = New System.Drawing.Point(13, 26)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(48, 16)
        Me.lblName.TabIndex = 3
        Me.lblName.Text = "Name"
        '
        'lblSimTime
        '
        Me.lblSimTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSimTime.BackColor = System.Drawing.Color.Transparent
        Me.lblSimTime.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimTime.ForeColor = System.Drawing.Color.White
        Me.lblSimTime.Location = New System.Drawing.Point(841, 49)
        Me.lblSimTime.Name = "lblSimTime"
        Me.lblSimTime.Size = New System.Drawing.Size(339, 23)
        Me.lblSimTime.TabIndex = 4
        Me.lblSimTime.Text = "SimTime"
        Me.lblSimTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tmrGUI
        '
        Me.tmrGUI.Interval = 250
        '
        'lblShipCount
        '
        Me.lblShipCount.AutoSize = True
        Me.lblShipCount.BackColor = System.Drawing.Color.Transparent
        Me.lblShipCount.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipCount.ForeColor = System.Drawing.Color.White
        Me.lblShipCount.Location = New System.Drawing.Point(23, 96)
        Me.lblShipCount.Name = "lblShipCount"
        Me.lblShipCount.Size = New System.Drawing.Size(108, 16)
        Me.lblShipCount.TabIndex = 9
        Me.lblShipCount.Text = "Ship Count"
        '
        'lblFuelMass
        '
        Me.lblFuelMass.AutoSize = True
        Me.lblFuelMass.BackColor = System.Drawing.Color.Transparent
        Me.lblFuelMass.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFuelMass.ForeColor = System.Drawing.Color.White
        Me.lblFuelMass.Location = New System.Drawing.Point(307, 160)
        Me.lblFuelMass.Name = "lblFuelMass"
        Me.lblFuelMass.Size = New System.Drawing.Size(98, 16)
        Me.lblFuelMass.TabIndex = 10
        Me.lblFuelMass.Text = "Fuel Mass"
        '
        'lblPropMass
        '
        Me.lblPropMass.AutoSize = True
        Me.lblPropMass.BackColor = System.Drawing.Color.Transparent
        Me.lblPropMass.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropMass.ForeColor = System.Drawing.Color.White
        Me.lblPropMass.Location = New System.Drawing.Point(307, 112)
        Me.lblPropMass.Name = "lblPropMass"
        Me.lblPropMass.Size = New System.Drawing.Size(158, 16)
        Me.lblPropMass.TabIndex = 11
        Me.lblPropMass.Text = "Propellant Mass"
        '
        'lblPropFlowRate
        '
        Me.lblPropFlowRate.AutoSize = True
        Me.lblPropFlowRate.BackColor = System.Drawing.Color.Transparent
        Me.lblPropFlowRate.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropFlowRate.ForeColor = System.Drawing.Color.White
        Me.lblPropFlowRate.Location = New System.Drawing.Point(307, 128)
        Me.lblPropFlowRate.Name = "lblPropFlowRate"
        Me.lblPropFlowRate.Size = New System.Drawing.Size(208, 16)
        Me.lblPropFlowRate.TabIndex = 12
        Me.lblPropFlowRate.Text = "Propellant Flow Rate"
        '
        'lblSimDateTime
        '
        Me.lblSimDateTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSimDateTime.BackColor = System.Drawing.Color.Transparent
        Me.lblSimDateTime.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimDateTime.ForeColor = System.Drawing.Color.White
        Me.lblSimDateTime.Location = New System.Drawing.Point(967, 26)
        Me.lblSimDateTime.Name = "lblSimDateTime"
        Me.lblSimDateTime.Size = New System.Drawing.Size(215, 23)
        Me.lblSimDateTime.TabIndex = 13
        Me.lblSimDateTime.Text = "Sim Date/Time"
        Me.lblSimDateTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAltitude
        '
        Me.lblAltitude.AutoSize = True
        Me.lblAltitude.BackColor = System.Drawing.Color.Transparent
        Me.lblAltitude.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltitude.ForeColor = System.Drawing.Color.White
        Me.lblAltitude.Location = New System.Drawing.Point(23, 144)
        Me.lblAltitude.Name = "lblAltitude"
        Me.lblAltitude.Size = New System.Drawing.Size(88, 16)
        Me.lblAltitude.TabIndex = 16
        Me.lblAltitude.Text = "Altitude"
        '
        'lblFuelMaxMass
        '
        Me.lblFuelMaxMass.AutoSize = True
        Me.lblFuelMaxMass.BackColor = System.Drawing.Color.Transparent
        Me.lblFuelMaxMass.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFuelMaxMass.ForeColor = System.Drawing.Color.White
        Me.lblFuelMaxMass.Location = New System.Drawing.Point(307, 176)
        Me.lblFuelMaxMass.Name = "lblFuelMaxMass"
        Me.lblFuelMaxMass.Size = New System.Drawing.Size(138, 16)
        Me.lblFuelMaxMass.TabIndex = 17
        Me.lblFuelMaxMass.Text = "Fuel Max Mass"
        '
        'lblFuelFlowRate
        '
        Me.lblFuelFlowRate.AutoSize = True
        Me.lblFuelFlowRate.BackColor = System.Drawing.Color.Transparent
        Me.lblFuelFlowRate.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFuelFlowRate.ForeColor = System.Drawing.Color.White
        Me.lblFuelFlowRate.Location = New System.Drawing.Point(307, 192)
        Me.lblFuelFlowRate.Name = "lblFuelFlowRate"
        Me.lblFuelFlowRate.Size = New System.Drawing.Size(148, 16)
        Me.lblFuelFlowRate.TabIndex = 18
        Me.lblFuelFlowRate.Text = "Fuel Flow Rate"
        '
        'lblEngineLevel
        '
        Me.lblEngineLevel.AutoSize = True
        Me.lblEngineLevel.BackColor = System.Drawing.Color.Transparent
        Me.lblEngineLevel.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEngineLevel.ForeColor = System.Drawing.Color.White
        Me.lblEngineLevel.Location = New System.Drawing.Point(307, 96)
        Me.lblEngineLevel.Name = "lblEngineLevel"
        Me.lblEngineLevel.Size = New System.Drawing.Size(128, 16)
        Me.lblEngineLevel.TabIndex = 19
        Me.lblEngineLevel.Text = "Engine Level"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6, Me.RectangleShape5, Me.OvalShape1, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1192, 613)
        Me.ShapeContainer1.TabIndex = 23
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BorderColor = System.Drawing.Color.White
        Me.RectangleShape6.FillColor = System.Drawing.Color.Transparent
        Me.RectangleShape6.Location = New System.Drawing.Point(19, 357)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.SelectionColor = System.Drawing.Color.Transparent
        Me.RectangleShape6.Size = New System.Drawing.Size(283, 79)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BorderColor = System.Drawing.Color.White
        Me.RectangleShape5.FillColor = System.Drawing.Color.Transparent
        Me.RectangleShape5.Location = New System.Drawing.Point(545, 90)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.SelectionColor = System.Drawing.Color.Transparent
        Me.RectangleShape5.Size = New System.Drawing.Size(338, 322)
        '
        'OvalShape1
        '
        Me.OvalShape1.BorderColor = System.Drawing.Color.White
        Me.OvalShape1.Location = New System.Drawing.Point(582, 217)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(100, 100)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BorderColor = System.Drawing.Color.White
        Me.RectangleShape4.FillColor = System.Drawing.Color.Transparent
        Me.RectangleShape4.Location = New System.Drawing.Point(19, 261)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.SelectionColor = System.Drawing.Color.Transparent
        Me.RectangleShape4.Size = New System.Drawing.Size(283, 96)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BorderColor = System.Drawing.Color.White
        Me.RectangleShape3.FillColor = System.Drawing.Color.Transparent
        Me.RectangleShape3.Location = New System.Drawing.Point(19, 134)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.SelectionColor = System.Drawing.Color.Transparent
        Me.RectangleShape3.Size = New System.Drawing.Size(283, 127)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.White
        Me.RectangleShape2.FillColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.Location = New System.Drawing.Point(19, 90)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.SelectionColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.Size = New System.Drawing.Size(283, 44)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BorderColor = System.Drawing.Color.White
        Me.RectangleShape1.FillColor = System.Drawing.Color.Transparent
        Me.RectangleShape1.Location = New System.Drawing.Point(302, 90)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.SelectionColor = System.Drawing.Color.Transparent
        Me.RectangleShape1.Size = New System.Drawing.Size(243, 298)
        '
        'lblClassName
        '
        Me.lblClassName.AutoSize = True
        Me.lblClassName.BackColor = System.Drawing.Color.Transparent
        Me.lblClassName.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClassName.ForeColor = System.Drawing.Color.White
        Me.lblClassName.Location = New System.Drawing.Point(13, 49)
        Me.lblClassName.Name = "lblClassName"
        Me.lblClassName.Size = New System.Drawing.Size(108, 16)
        Me.lblClassName.TabIndex = 24
        Me.lblClassName.Text = "Class Name"
        '
        'lblShipMass
        '
        Me.lblShipMass.AutoSize = True
        Me.lblShipMass.BackColor = System.Drawing.Color.Transparent
        Me.lblShipMass.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipMass.ForeColor = System.Drawing.Color.White
        Me.lblShipMass.Location = New System.Drawing.Point(23, 112)
        Me.lblShipMass.Name = "lblShipMass"
        Me.lblShipMass.Size = New System.Drawing.Size(98, 16)
        Me.lblShipMass.TabIndex = 25
        Me.lblShipMass.Text = "Ship Mass"
        '
        'lblAirSpd
        '
        Me.lblAirSpd.AutoSize = True
        Me.lblAirSpd.BackColor = System.Drawing.Color.Transparent
        Me.lblAirSpd.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirSpd.ForeColor = System.Drawing.Color.White
        Me.lblAirSpd.Location = New System.Drawing.Point(23, 160)
        Me.lblAirSpd.Name = "lblAirSpd"
        Me.lblAirSpd.Size = New System.Drawing.Size(88, 16)
        Me.lblAirSpd.TabIndex = 26
        Me.lblAirSpd.Text = "Airspeed"
        '
        'lblAccel
        '
        Me.lblAccel.AutoSize = True
        Me.lblAccel.BackColor = System.Drawing.Color.Transparent
        Me.lblAccel.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccel.ForeColor = System.Drawing.Color.White
        Me.lblAccel.Location = New System.Drawing.Point(23, 224)
        Me.lblAccel.Name = "lblAccel"
        Me.lblAccel.Size = New System.Drawing.Size(58, 16)
        Me.lblAccel.TabIndex = 27
        Me.lblAccel.Text = "Accel"
        '
        'lblVAccel
        '
        Me.lblVAccel.AutoSize = True
        Me.lblVAccel.BackColor = System.Drawing.Color.Transparent
        Me.lblVAccel.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAccel.ForeColor = System.Drawing.Color.White
        Me.lblVAccel.Location = New System.Drawing.Point(23, 240)
        Me.lblVAccel.Name = "lblVAccel"
        Me.lblVAccel.Size = New System.Drawing.Size(68, 16)
        Me.lblVAccel.TabIndex = 28
        Me.lblVAccel.Text = "VAccel"
        '
        'lblIndSpd
        '
        Me.lblIndSpd.AutoSize = True
        Me.lblIndSpd.BackColor = System.Drawing.Color.Transparent
        Me.lblIndSpd.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndSpd.ForeColor = System.Drawing.Color.White
        Me.lblIndSpd.Location = New System.Drawing.Point(23, 176)
        Me.lblIndSpd.Name = "lblIndSpd"
        Me.lblIndSpd.Size = New System.Drawing.Size(88, 16)
        Me.lblIndSpd.TabIndex = 29
        Me.lblIndSpd.Text = "Indspeed"
        '
        'lblOrbSpd
        '
        Me.lblOrbSpd.AutoSize = True
        Me.lblOrbSpd.BackColor = System.Drawing.Color.Transparent
        Me.lblOrbSpd.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrbSpd.ForeColor = System.Drawing.Color.White
        Me.lblOrbSpd.Location = New System.Drawing.Point(23, 208)
        Me.lblOrbSpd.Name = "lblOrbSpd"
        Me.lblOrbSpd.Size = New System.Drawing.Size(88, 16)
        Me.lblOrbSpd.TabIndex = 30
        Me.lblOrbSpd.Text = "Orbspeed"
        '
        'btnFullScreen
        '
        Me.btnFullScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFullScreen.Location = New System.Drawing.Point(1117, 590)
        Me.btnFullScreen.Name = "btnFullScreen"
        Me.btnFullScreen.Size = New System.Drawing.Size(75, 23)
        Me.btnFullScreen.TabIndex = 31
        Me.btnFullScreen.Text = "Enter Full"
        Me.btnFullScreen.UseVisualStyleBackColor = True
        '
        'lblAoA
        '
        Me.lblAoA.AutoSize = True
        Me.lblAoA.BackColor = System.Drawing.Color.Transparent
        Me.lblAoA.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAoA.ForeColor = System.Drawing.Color.White
        Me.lblAoA.Location = New System.Drawing.Point(23, 272)
        Me.lblAoA.Name = "lblAoA"
        Me.lblAoA.Size = New System.Drawing.Size(38, 16)
        Me.lblAoA.TabIndex = 32
        Me.lblAoA.Text = "AoA"
        '
        'lblYaw
        '
        Me.lblYaw.AutoSize = True
        Me.lblYaw.BackColor = System.Drawing.Color.Transparent
        Me.lblYaw.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYaw.ForeColor = System.Drawing.Color.White
        Me.lblYaw.Location = New System.Drawing.Point(23, 288)
        Me.lblYaw.Name = "lblYaw"
        Me.lblYaw.Size = New System.Drawing.Size(38, 16)
        Me.lblYaw.TabIndex = 33
        Me.lblYaw.Text = "Yaw"
        '
        'lblPitch
        '
        Me.lblPitch.AutoSize = True
        Me.lblPitch.BackColor = System.Drawing.Color.Transparent
        Me.lblPitch.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPitch.ForeColor = System.Drawing.Color.White
        Me.lblPitch.Location = New System.Drawing.Point(23, 304)
        Me.lblPitch.Name = "lblPitch"
        Me.lblPitch.Size = New System.Drawing.Size(58, 16)
        Me.lblPitch.TabIndex = 34
        Me.lblPitch.Text = "Pitch"
        '
        'lblRoll
        '
        Me.lblRoll.AutoSize = True
        Me.lblRoll.BackColor = System.Drawing.Color.Transparent
        Me.lblRoll.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoll.ForeColor = System.Drawing.Color.White
        Me.lblRoll.Location = New System.Drawing.Point(23, 320)
        Me.lblRoll.Name = "lblRoll"
        Me.lblRoll.Size = New System.Drawing.Size(48, 16)
        Me.lblRoll.TabIndex = 35
        Me.lblRoll.Text = "Roll"
        '
        'lblTemperature
        '
        Me.lblTemperature.AutoSize = True
        Me.lblTemperature.BackColor = System.Drawing.Color.Transparent
        Me.lblTemperature.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.ForeColor = System.Drawing.Color.White
        Me.lblTemperature.Location = New System.Drawing.Point(23, 365)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(118, 16)
        Me.lblTemperature.TabIndex = 36
        Me.lblTemperature.Text = "Temperature"
        '
        'lblDensity
        '
        Me.lblDensity.AutoSize = True
        Me.lblDensity.BackColor = System.Drawing.Color.Transparent
        Me.lblDensity.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDensity.ForeColor = System.Drawing.Color.White
        Me.lblDensity.Location = New System.Drawing.Point(23, 381)
        Me.lblDensity.Name = "lblDensity"
        Me.lblDensity.Size = New System.Drawing.Size(78, 16)
        Me.lblDensity.TabIndex = 37
        Me.lblDensity.Text = "Density"
        '
        'lblPressure
        '
        Me.lblPressure.AutoSize = True
        Me.lblPressure.BackColor = System.Drawing.Color.Transparent
        Me.lblPressure.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPressure.ForeColor = System.Drawing.Color.White
        Me.lblPressure.Location = New System.Drawing.Point(23, 397)
        Me.lblPressure.Name = "lblPressure"
        Me.lblPressure.Size = New System.Drawing.Size(88, 16)
        Me.lblPressure.TabIndex = 38
        Me.lblPressure.Text = "Pressure"
        '
        'lblDynPressure
        '
        Me.lblDynPressure.AutoSize = True
        Me.lblDynPressure.BackColor = System.Drawing.Color.Transparent
        Me.lblDynPressure.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDynPressure.ForeColor = System.Drawing.Color.White
        Me.lblDynPressure.Location = New System.Drawing.Point(23, 413)
        Me.lblDynPressure.Name = "lblDynPressure"
        Me.lblDynPressure.Size = New System.Drawing.Size(118, 16)
        Me.lblDynPressure.TabIndex = 39
        Me.lblDynPressure.Text = "DynPressure"
        '
        'lblMachNBR
        '
        Me.lblMachNBR.AutoSize = True
        Me.lblMachNBR.BackColor = System.Drawing.Color.Transparent
        Me.lblMachNBR.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachNBR.ForeColor = System.Drawing.Color.White
        Me.lblMachNBR.Location = New System.Drawing.Point(23, 192)
        Me.lblMachNBR.Name = "lblMachNBR"
        Me.lblMachNBR.Size = New System.Drawing.Size(78, 16)
        Me.lblMachNBR.TabIndex = 40
        Me.lblMachNBR.Text = "MachNBR"
        '
        'lblPerDis
        '
        Me.lblPerDis.AutoSize = True
        Me.lblPerDis.BackColor = System.Drawing.Color.Transparent
        Me.lblPerDis.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerDis.ForeColor = System.Drawing.Color.White
        Me.lblPerDis.Location = New System.Drawing.Point(554, 128)
        Me.lblPerDis.Name = "lblPerDis"
        Me.lblPerDis.Size = New System.Drawing.Size(188, 16)
        Me.lblPerDis.TabIndex = 41
        Me.lblPerDis.Text = "Periapsis Distance"
        '
        'lblApoDis
        '
        Me.lblApoDis.AutoSize = True
        Me.lblApoDis.BackColor = System.Drawing.Color.Transparent
        Me.lblApoDis.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApoDis.ForeColor = System.Drawing.Color.White
        Me.lblApoDis.Location = New System.Drawing.Point(554, 144)
        Me.lblApoDis.Name = "lblApoDis"
        Me.lblApoDis.Size = New System.Drawing.Size(178, 16)
        Me.lblApoDis.TabIndex = 42
        Me.lblApoDis.Text = "Apoapsis Distance"
        '
        'lblRefBody
        '
        Me.lblRefBody.AutoSize = True
        Me.lblRefBody.BackColor = System.Drawing.Color.Transparent
        Me.lblRefBody.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefBody.ForeColor = System.Drawing.Color.White
        Me.lblRefBody.Location = New System.Drawing.Point(554, 96)
        Me.lblRefBody.Name = "lblRefBody"
        Me.lblRefBody.Size = New System.Drawing.Size(88, 16)
        Me.lblRefBody.TabIndex = 43
        Me.lblRefBody.Text = "Ref Body"
        '
        'lblOrbitPeriod
        '
        Me.lblOrbitPeriod.AutoSize = True
        Me.lblOrbitPeriod.BackColor = System.Drawing.Color.Transparent
        Me.lblOrbitPeriod.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrbitPeriod.ForeColor = System.Drawing.Color.White
        Me.lblOrbitPeriod.Location = New System.Drawing.Point(554, 160)
        Me.lblOrbitPeriod.Name = "lblOrbitPeriod"
        Me.lblOrbitPeriod.Size = New System.Drawing.Size(128, 16)
        Me.lblOrbitPeriod.TabIndex = 44
        Me.lblOrbitPeriod.Text = "Orbit Period"
        '
        'lblEccentricity
        '
        Me.lblEccentricity.AutoSize = True
        Me.lblEccentricity.BackColor = System.Drawing.Color.Transparent
        Me.lblEccentricity.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEccentricity.ForeColor = System.Drawing.Color.White
        Me.lblEccentricity.Location = New System.Drawing.Point(554, 112)
        Me.lblEccentricity.Name = "lblEccentricity"
        Me.lblEccentricity.Size = New System.Drawing.Size(188, 16)
        Me.lblEccentricity.TabIndex = 45
        Me.lblEccentricity.Text = "Orbit Eccentricity"
        '
        'lblHeading
        '
        Me.lblHeading.AutoSize = True
        Me.lblHeading.BackColor = System.Drawing.Color.Transparent
        Me.lblHeading.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.ForeColor = System.Drawing.Color.White
        Me.lblHeading.Location = New System.Drawing.Point(23, 336)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Size = New System.Drawing.Size(78, 16)
        Me.lblHeading.TabIndex = 46
        Me.lblHeading.Text = "Heading"
        '
        'tmrVariables
        '
        Me.tmrVariables.Interval = 250
        '
        'lblLatitude
        '
        Me.lblLatitude.AutoSize = True
        Me.lblLatitude.BackColor = System.Drawing.Color.Transparent
        Me.lblLatitude.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatitude.ForeColor = System.Drawing.Color.White
        Me.lblLatitude.Location = New System.Drawing.Point(554, 176)
        Me.lblLatitude.Name = "lblLatitude"
        Me.lblLatitude.Size = New System.Drawing.Size(88, 16)
        Me.lblLatitude.TabIndex = 49
        Me.lblLatitude.Text = "Latitude"
        '
        'lblLongitude
        '
        Me.lblLongitude.AutoSize = True
        Me.lblLongitude.BackColor = System.Drawing.Color.Transparent
        Me.lblLongitude.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongitude.ForeColor = System.Drawing.Color.White
        Me.lblLongitude.Location = New System.Drawing.Point(554, 192)
        Me.lblLongitude.Name = "lblLongitude"
        Me.lblLongitude.Size = New System.Drawing.Size(98, 16)
        Me.lblLongitude.TabIndex = 50
        Me.lblLongitude.Text = "Longitude"
        '
        'lblFuelTankCount
        '
        Me.lblFuelTankCount.AutoSize = True
        Me.lblFuelTankCount.BackColor = System.Drawing.Color.Transparent
        Me.lblFuelTankCount.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFuelTankCount.ForeColor = System.Drawing.Color.White
        Me.lblFuelTankCount.Location = New System.Drawing.Point(307, 336)
        Me.lblFuelTankCount.Name = "lblFuelTankCount"
        Me.lblFuelTankCount.Size = New System.Drawing.Size(108, 16)
        Me.lblFuelTankCount.TabIndex = 51
        Me.lblFuelTankCount.Text = "Fuel tanks"
        '
        'lblThrusterCount
        '
        Me.lblThrusterCount.AutoSize = True
        Me.lblThrusterCount.BackColor = System.Drawing.Color.Transparent
        Me.lblThrusterCount.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThrusterCount.ForeColor = System.Drawing.Color.White
        Me.lblThrusterCount.Location = New System.Drawing.Point(307, 352)
        Me.lblThrusterCount.Name = "lblThrusterCount"
        Me.lblThrusterCount.Size = New System.Drawing.Size(98, 16)
        Me.lblThrusterCount.TabIndex = 52
        Me.lblThrusterCount.Text = "Thrusters"
        '
        'lblEngGrpCount
        '
        Me.lblEngGrpCount.AutoSize = True
        Me.lblEngGrpCount.BackColor = System.Drawing.Color.Transparent
        Me.lblEngGrpCount.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEngGrpCount.ForeColor = System.Drawing.Color.White
        Me.lblEngGrpCount.Location = New System.Drawing.Point(307, 368)
        Me.lblEngGrpCount.Name = "lblEngGrpCount"
        Me.lblEngGrpCount.Size = New System.Drawing.Size(138, 16)
        Me.lblEngGrpCount.TabIndex = 53
        Me.lblEngGrpCount.Text = "Engine Groups"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(330, 470)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 16)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Earth"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(498, 470)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Moon"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(255, 499)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 16)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "X"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(255, 515)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 16)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "Y"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(255, 531)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 16)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Z"
        '
        'lblGlobalPosEarthX
        '
        Me.lblGlobalPosEarthX.AutoSize = True
        Me.lblGlobalPosEarthX.BackColor = System.Drawing.Color.Transparent
        Me.lblGlobalPosEarthX.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalPosEarthX.ForeColor = System.Drawing.Color.White
        Me.lblGlobalPosEarthX.Location = New System.Drawing.Point(329, 499)
        Me.lblGlobalPosEarthX.Name = "lblGlobalPosEarthX"
        Me.lblGlobalPosEarthX.Size = New System.Drawing.Size(18, 16)
        Me.lblGlobalPosEarthX.TabIndex = 59
        Me.lblGlobalPosEarthX.Text = "X"
        '
        'lblGlobalPosEarthY
        '
        Me.lblGlobalPosEarthY.AutoSize = True
        Me.lblGlobalPosEarthY.BackColor = System.Drawing.Color.Transparent
        Me.lblGlobalPosEarthY.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalPosEarthY.ForeColor = System.Drawing.Color.White
        Me.lblGlobalPosEarthY.Location = New System.Drawing.Point(329, 515)
        Me.lblGlobalPosEarthY.Name = "lblGlobalPosEarthY"
        Me.lblGlobalPosEarthY.Size = New System.Drawing.Size(18, 16)
        Me.lblGlobalPosEarthY.TabIndex = 60
        Me.lblGlobalPosEarthY.Text = "Y"
        '
        'lblGlobalPosEarthZ
        '
        Me.lblGlobalPosEarthZ.AutoSize = True
        Me.lblGlobalPosEarthZ.BackColor = System.Drawing.Color.Transparent
        Me.lblGlobalPosEarthZ.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalPosEarthZ.ForeColor = System.Drawing.Color.White
        Me.lblGlobalPosEarthZ.Location = New System.Drawing.Point(330, 531)
        Me.lblGlobalPosEarthZ.Name = "lblGlobalPosEarthZ"
        Me.lblGlobalPosEarthZ.Size = New System.Drawing.Size(18, 16)
        Me.lblGlobalPosEarthZ.TabIndex = 61
        Me.lblGlobalPosEarthZ.Text = "Z"
        '
        'lblGlobalPosMoonZ
        '
        Me.lblGlobalPosMoonZ.AutoSize = True
        Me.lblGlobalPosMoonZ.BackColor = System.Drawing.Color.Transparent
        Me.lblGlobalPosMoonZ.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalPosMoonZ.ForeColor = System.Drawing.Color.White
        Me.lblGlobalPosMoonZ.Location = New System.Drawing.Point(499, 531)
        Me.lblGlobalPosMoonZ.Name = "lblGlobalPosMoonZ"
        Me.lblGlobalPosMoonZ.Size = New System.Drawing.Size(18, 16)
        Me.lblGlobalPosMoonZ.TabIndex = 64
        Me.lblGlobalPosMoonZ.Text = "Z"
        '
        'lblGlobalPosMoonY
        '
        Me.lblGlobalPosMoonY.AutoSize = True
        Me.lblGlobalPosMoonY.BackColor = System.Drawing.Color.Transparent
        Me.lblGlobalPosMoonY.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalPosMoonY.ForeColor = System.Drawing.Color.White
        Me.lblGlobalPosMoonY.Location = New System.Drawing.Point(498, 515)
        Me.lblGlobalPosMoonY.Name = "lblGlobalPosMoonY"
        Me.lblGlobalPosMoonY.Size = New System.Drawing.Size(18, 16)
        Me.lblGlobalPosMoonY.TabIndex = 63
        Me.lblGlobalPosMoonY.Text = "Y"
        '
        'lblGlobalPosMoonX
        '
        Me.lblGlobalPosMoonX.AutoSize = True
        Me.lblGlobalPosMoonX.BackColor = System.Drawing.Color.Transparent
        Me.lblGlobalPosMoonX.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalPosMoonX.ForeColor = System.Drawing.Color.White
        Me.lblGlobalPosMoonX.Location = New System.Drawing.Point(498, 499)
        Me.lblGlobalPosMoonX.Name = "lblGlobalPosMoonX"
        Me.lblGlobalPosMoonX.Size = New System.Drawing.Size(18, 16)
        Me.lblGlobalPosMoonX.TabIndex = 62
        Me.lblGlobalPosMoonX.Text = "X"
        '
        'gauFuelLevel
        '
        Me.gauFuelLevel.BackColor = System.Drawing.Color.White
        Me.gauFuelLevel.Location = New System.Drawing.Point(310, 215)
        Me.gauFuelLevel.Name = "gauFuelLevel"
        Me.gauFuelLevel.Size = New System.Drawing.Size(139, 111)
        Me.gauFuelLevel.TabIndex = 47
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(694, 470)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Ship"
        '
        'lblGlobalPosShipZ
        '
        Me.lblGlobalPosShipZ.AutoSize = True
        Me.lblGlobalPosShipZ.BackColor = System.Drawing.Color.Transparent
        Me.lblGlobalPosShipZ.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalPosShipZ.ForeColor = System.Drawing.Color.White
        Me.lblGlobalPosShipZ.Location = New System.Drawing.Point(695, 531)
        Me.lblGlobalPosShipZ.Name = "lblGlobalPosShipZ"
        Me.lblGlobalPosShipZ.Size = New System.Drawing.Size(18, 16)
        Me.lblGlobalPosShipZ.TabIndex = 68
        Me.lblGlobalPosShipZ.Text = "Z"
        '
        'lblGlobalPosShipY
        '
        Me.lblGlobalPosShipY.AutoSize = True
        Me.lblGlobalPosShipY.BackColor = System.Drawing.Color.Transparent
        Me.lblGlobalPosShipY.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalPosShipY.ForeColor = System.Drawing.Color.White
        Me.lblGlobalPosShipY.Location = New System.Drawing.Point(694, 515)
        Me.lblGlobalPosShipY.Name = "lblGlobalPosShipY"
        Me.lblGlobalPosShipY.Size = New System.Drawing.Size(18, 16)
        Me.lblGlobalPosShipY.TabIndex = 67
        Me.lblGlobalPosShipY.Text = "Y"
        '
        'lblGlobalPosShipX
        '
        Me.lblGlobalPosShipX.AutoSize = True
        Me.lblGlobalPosShipX.BackColor = System.Drawing.Color.Transparent
        Me.lblGlobalPosShipX.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalPosShipX.ForeColor = System.Drawing.Color.White
        Me.lblGlobalPosShipX.Location = New System.Drawing.Point(694, 499)
        Me.lblGlobalPosShipX.Name = "lblGlobalPosShipX"
        Me.lblGlobalPosShipX.Size = New System.Drawing.Size(18, 16)
        Me.lblGlobalPosShipX.TabIndex = 66
        Me.lblGlobalPosShipX.Text = "X"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.blackbg
        Me.ClientSize = New System.Drawing.Size(1192, 613)
        Me.Controls.Add(Me.lblGlobalPosShipZ)
        Me.Controls.Add(Me.lblGlobalPosShipY)
        Me.Controls.Add(Me.lblGlobalPosShipX)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblGlobalPosMoonZ)
        Me.Controls.Add(Me.lblGlobalPosMoonY)
        Me.Controls.Add(Me.lblGlobalPosMoonX)
        Me.Controls.Add(Me.lblGlobalPosEarthZ)
        Me.Controls.Add(Me.lblGlobalPosEarthY)
        Me.Controls.Add(Me.lblGlobalPosEarthX)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblEngGrpCount)
        Me.Controls.Add(Me.lblThrusterCount)
        Me.Controls.Add(Me.lblFuelTankCount)
        Me.Controls.Add(Me.lblLongitude)
        Me.Controls.Add(Me.lblLatitude)
        Me.Controls.Add(Me.gauFuelLevel)
        Me.Controls.Add(Me.lblHeading)
        Me.Controls.Add(Me.lblEccentricity)
        Me.Controls.Add(Me.lblOrbitPeriod)
        Me.Controls.Add(Me.lblRefBody)
        Me.Controls.Add(Me.lblApoDis)
        Me.Controls.Add(Me.lblPerDis)
        Me.Controls.Add(Me.lblMachNBR)
        Me.Controls.Add(Me.lblDynPressure)
        Me.Controls.Add(Me.lblPressure)
        Me.Controls.Add(Me.lblDensity)
        Me.Controls.Add(Me.lblTemperature)
        Me.Controls.Add(Me.lblRoll)
        Me.Controls.Add(Me.lblPitch)
        Me.Controls.Add(Me.lblYaw)
        Me.Controls.Add(Me.lblAoA)
        Me.Controls.Add(Me.btnFullScreen)
        Me.Controls.Add(Me.lblOrbSpd)
        Me.Controls.Add(Me.lblIndSpd)
        Me.Controls.Add(Me.lblVAccel)
        Me.Controls.Add(Me.lblAccel)
        Me.Controls.Add(Me.lblAirSpd)
        Me.Controls.Add(Me.lblShipMass)
        Me.Controls.Add(Me.lblClassName)
        Me.Controls.Add(Me.lblEngineLevel)
        Me.Controls.Add(Me.lblFuelFlowRate)
        Me.Controls.Add(Me.lblFuelMaxMass)
        Me.Controls.Add(Me.lblAltitude)
        Me.Controls.Add(Me.lblSimDateTime)
        Me.Controls.Add(Me.lblPropFlowRate)
        Me.Controls.Add(Me.lblPropMass)
        Me.Controls.Add(Me.lblFuelMass)
        Me.Controls.Add(Me.lblShipCount)
        Me.Controls.Add(Me.lblSimTime)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "Mission Control"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblSimTime As System.Windows.Forms.Label
    Friend WithEvents tmrGUI As System.Windows.Forms.Timer
    Friend WithEvents lblShipCount As System.Windows.Forms.Label
    Friend WithEvents lblFuelMass As System.Windows.Forms.Label
    Friend WithEvents lblPropMass As System.Windows.Forms.Label
    Friend WithEvents lblPropFlowRate As System.Windows.Forms.Label
    Friend WithEvents lblSimDateTime As System.Windows.Forms.Label
    Friend WithEvents lblAltitude As System.Windows.Forms.Label
    Friend WithEvents lblFuelMaxMass As System.Windows.Forms.Label
    Friend WithEvents lblFuelFlowRate As System.Windows.Forms.Label
    Friend WithEvents lblEngineLevel As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents lblClassName As System.Windows.Forms.Label
    Friend WithEvents lblShipMass As System.Windows.Forms.Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents lblAirSpd As System.Windows.Forms.Label
    Friend WithEvents lblAccel As System.Windows.Forms.Label
    Friend WithEvents lblVAccel As System.Windows.Forms.Label
    Friend WithEvents lblIndSpd As System.Windows.Forms.Label
    Friend WithEvents lblOrbSpd As System.Windows.Forms.Label
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents btnFullScreen As System.Windows.Forms.Button
    Friend WithEvents lblAoA As System.Windows.Forms.Label
    Friend WithEvents lblYaw As System.Windows.Forms.Label
    Friend WithEvents lblPitch As System.Windows.Forms.Label
    Friend WithEvents lblRoll As System.Windows.Forms.Label
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents lblTemperature As System.Windows.Forms.Label
    Friend WithEvents lblDensity As System.Windows.Forms.Label
    Friend WithEvents lblPressure As System.Windows.Forms.Label
    Friend WithEvents lblDynPressure As System.Windows.Forms.Label
    Friend WithEvents lblMachNBR As System.Windows.Forms.Label
    Friend WithEvents lblPerDis As System.Windows.Forms.Label
    Friend WithEvents lblApoDis As System.Windows.Forms.Label
    Friend WithEvents lblRefBody As System.Windows.Forms.Label
    Friend WithEvents lblOrbitPeriod As System.Windows.Forms.Label
    Friend WithEvents lblEccentricity As System.Windows.Forms.Label
    Friend WithEvents lblHeading As System.Windows.Forms.Label
    Friend WithEvents gauFuelLevel As VerticalGauge0to100
    Friend WithEvents tmrVariables As System.Windows.Forms.Timer
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents lblLatitude As System.Windows.Forms.Label
    Friend WithEvents lblLongitude As System.Windows.Forms.Label
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents lblFuelTankCount As System.Windows.Forms.Label
    Friend WithEvents lblThrusterCount As System.Windows.Forms.Label
    Friend WithEvents lblEngGrpCount As System.Windows.Forms.Label
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblGlobalPosEarthX As System.Windows.Forms.Label
    Friend WithEvents lblGlobalPosEarthY As System.Windows.Forms.Label
    Friend WithEvents lblGlobalPosEarthZ As System.Windows.Forms.Label
    Friend WithEvents lblGlobalPosMoonZ As System.Windows.Forms.Label
    Friend WithEvents lblGlobalPosMoonY As System.Windows.Forms.Label
    Friend WithEvents lblGlobalPosMoonX As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblGlobalPosShipZ As System.Windows.Forms.Label
    Friend WithEvents lblGlobalPosShipY As System.Windows.Forms.Label
    Friend WithEvents lblGlobalPosShipX As System.Windows.Forms.Label

End Class
