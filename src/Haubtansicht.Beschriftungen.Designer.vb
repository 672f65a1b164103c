Partial Class Haubtansicht
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(576, 166)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(150, 15)
        Me.Label49.TabIndex = 49
        Me.Label49.Text = "velN"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(576, 182)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(150, 15)
        Me.Label50.TabIndex = 50
        Me.Label50.Text = "velE"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label50, " Meter / Sekunde." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Unterschied zwischen der Geschwindigkeit, die aus aufeinanderfolgenden G" &
        "PS-Koordinaten berechnet wurde," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " und Geschwindigkeit berechnet aus IMU-Sensoren (" &
        "velH)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(44, 192)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(150, 15)
        Me.Label51.TabIndex = 51
        Me.Label51.Text = "homePointLongitude"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(44, 209)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(150, 15)
        Me.Label52.TabIndex = 52
        Me.Label52.Text = "homePointLatitude"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(576, 268)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(150, 15)
        Me.Label53.TabIndex = 53
        Me.Label53.Text = "directionOfTravel mag"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(881, 369)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(115, 15)
        Me.Label54.TabIndex = 54
        Me.Label54.Text = "flightTime"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(576, 315)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(150, 15)
        Me.Label55.TabIndex = 55
        Me.Label55.Text = "distanceHP"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(44, 269)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(150, 15)
        Me.Label57.TabIndex = 57
        Me.Label57.Text = "relativeHeight"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(576, 284)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(150, 15)
        Me.Label59.TabIndex = 59
        Me.Label59.Text = "directionOfTravel true"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(576, 300)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(150, 15)
        Me.Label60.TabIndex = 60
        Me.Label60.Text = "distanceTravelled"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(576, 448)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(150, 15)
        Me.Label61.TabIndex = 61
        Me.Label61.Text = "Control.Aileron"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(576, 464)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(150, 15)
        Me.Label62.TabIndex = 62
        Me.Label62.Text = "Control.Elevator"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(576, 480)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(150, 15)
        Me.Label63.TabIndex = 63
        Me.Label63.Text = "Control.Throttle"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(576, 496)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(150, 15)
        Me.Label64.TabIndex = 64
        Me.Label64.Text = "Control.Rudder"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(576, 512)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(150, 15)
        Me.Label65.TabIndex = 65
        Me.Label65.Text = "Control.ModeSwitch"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(881, 289)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(115, 15)
        Me.Label66.TabIndex = 66
        Me.Label66.Text = "flyCState"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(880, 305)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(117, 15)
        Me.Label67.TabIndex = 67
        Me.Label67.Text = "flyCState.String"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(880, 337)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(117, 15)
        Me.Label68.TabIndex = 68
        Me.Label68.Text = "flightmode"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(978, 671)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(117, 15)
        Me.Label69.TabIndex = 69
        Me.Label69.Text = "???"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label69.Visible = False
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(880, 255)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(117, 15)
        Me.Label71.TabIndex = 71
        Me.Label71.Text = "APP-Firmware Version"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(324, 453)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(117, 15)
        Me.Label72.TabIndex = 72
        Me.Label72.Text = "Volt.Max"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(356, 248)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(83, 15)
        Me.Label73.TabIndex = 73
        Me.Label73.Text = "Current"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label73, " Strom ")
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(356, 327)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(83, 15)
        Me.Label74.TabIndex = 74
        Me.Label74.Text = "Volt1"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(356, 343)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(83, 15)
        Me.Label75.TabIndex = 75
        Me.Label75.Text = "Volt2"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(356, 359)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(83, 15)
        Me.Label76.TabIndex = 76
        Me.Label76.Text = "Volt3"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(356, 498)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(83, 15)
        Me.Label77.TabIndex = 77
        Me.Label77.Text = "totalVolt"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(356, 407)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(83, 15)
        Me.Label81.TabIndex = 81
        Me.Label81.Text = "Volt6"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(356, 375)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(83, 15)
        Me.Label82.TabIndex = 82
        Me.Label82.Text = "Volt4"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(356, 391)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(83, 15)
        Me.Label83.TabIndex = 83
        Me.Label83.Text = "Volt5"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(348, 262)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(91, 15)
        Me.Label84.TabIndex = 84
        Me.Label84.Text = "Current min"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(344, 560)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(95, 15)
        Me.Label88.TabIndex = 88
        Me.Label88.Text = "Akku Temperatur"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(848, 536)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(150, 15)
        Me.Label89.TabIndex = 89
        Me.Label89.Text = "lowVoltage"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(576, 556)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(150, 15)
        Me.Label90.TabIndex = 90
        Me.Label90.Text = "nonGPSCause"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(979, 656)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(116, 15)
        Me.Label91.TabIndex = 91
        Me.Label91.Text = "????"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label91.Visible = False
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(9, 676)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(150, 15)
        Me.Label92.TabIndex = 92
        Me.Label92.Text = "Drohnentyp"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label92.Visible = False
        '
        'label2000
        '
        Me.label2000.BackColor = System.Drawing.Color.Transparent
        Me.label2000.ForeColor = System.Drawing.Color.Black
        Me.label2000.Location = New System.Drawing.Point(43, 306)
        Me.label2000.Name = "label2000"
        Me.label2000.Size = New System.Drawing.Size(150, 15)
        Me.label2000.TabIndex = 93
        Me.label2000.Text = "GyroX"
        Me.label2000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(341, 577)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(98, 15)
        Me.Label94.TabIndex = 94
        Me.Label94.Text = "IMU Temperatur"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(880, 179)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(117, 15)
        Me.Label107.TabIndex = 107
        Me.Label107.Text = "mcID(SN)"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(880, 209)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(117, 15)
        Me.Label108.TabIndex = 108
        Me.Label108.Text = "Flug-Datum"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(880, 240)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(117, 15)
        Me.Label109.TabIndex = 109
        Me.Label109.Text = "APP-Firmwaredatum"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(880, 194)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(117, 15)
        Me.Label110.TabIndex = 110
        Me.Label110.Text = "mcVer"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_MCVER
        '
        Me.Lab_MCVER.BackColor = System.Drawing.Color.Transparent
        Me.Lab_MCVER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_MCVER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_MCVER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_MCVER.Location = New System.Drawing.Point(1004, 194)
        Me.Lab_MCVER.Name = "Lab_MCVER"
        Me.Lab_MCVER.Size = New System.Drawing.Size(214, 15)
        Me.Lab_MCVER.TabIndex = 391
        Me.Lab_MCVER.Text = "keine Daten"
        Me.Lab_MCVER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Firmware
        '
        Me.Lab_Firmware.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Firmware.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Firmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Firmware.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Firmware.Location = New System.Drawing.Point(1004, 240)
        Me.Lab_Firmware.Name = "Lab_Firmware"
        Me.Lab_Firmware.Size = New System.Drawing.Size(140, 15)
        Me.Lab_Firmware.TabIndex = 390
        Me.Lab_Firmware.Text = "keine Daten"
        Me.Lab_Firmware.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_FlugDatum
        '
        Me.Lab_FlugDatum.BackColor = System.Drawing.Color.Transparent
        Me.Lab_FlugDatum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_FlugDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_FlugDatum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_FlugDatum.Location = New System.Drawing.Point(1004, 209)
        Me.Lab_FlugDatum.Name = "Lab_FlugDatum"
        Me.Lab_FlugDatum.Size = New System.Drawing.Size(132, 15)
        Me.Lab_FlugDatum.TabIndex = 389
        Me.Lab_FlugDatum.Text = "keine Daten"
        Me.Lab_FlugDatum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_MCID
        '
        Me.Lab_MCID.BackColor = System.Drawing.Color.Transparent
        Me.Lab_MCID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_MCID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_MCID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_MCID.Location = New System.Drawing.Point(1004, 179)
        Me.Lab_MCID.Name = "Lab_MCID"
        Me.Lab_MCID.Size = New System.Drawing.Size(138, 15)
        Me.Lab_MCID.TabIndex = 388
        Me.Lab_MCID.Text = "keine Daten"
        Me.Lab_MCID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_MCID, " Seriennummer der Steuerungseinheit ")
        '
        'Lab_IMUtemp
        '
        Me.Lab_IMUtemp.BackColor = System.Drawing.Color.Transparent
        Me.Lab_IMUtemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_IMUtemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_IMUtemp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_IMUtemp.Location = New System.Drawing.Point(445, 577)
        Me.Lab_IMUtemp.Name = "Lab_IMUtemp"
        Me.Lab_IMUtemp.Size = New System.Drawing.Size(122, 15)
        Me.Lab_IMUtemp.TabIndex = 375
        Me.Lab_IMUtemp.Text = "0"
        Me.Lab_IMUtemp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_IMUtemp, " aktuelle Flugprozessor Temperatur in Grad Celsius ")
        '
        'Lab_GyroX
        '
        Me.Lab_GyroX.BackColor = System.Drawing.Color.Transparent
        Me.Lab_GyroX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_GyroX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_GyroX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_GyroX.Location = New System.Drawing.Point(200, 306)
        Me.Lab_GyroX.Name = "Lab_GyroX"
        Me.Lab_GyroX.Size = New System.Drawing.Size(143, 15)
        Me.Lab_GyroX.TabIndex = 374
        Me.Lab_GyroX.Text = "0"
        Me.Lab_GyroX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Drohnentyp
        '
        Me.Lab_Drohnentyp.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Drohnentyp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Drohnentyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Drohnentyp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Drohnentyp.Location = New System.Drawing.Point(166, 676)
        Me.Lab_Drohnentyp.Name = "Lab_Drohnentyp"
        Me.Lab_Drohnentyp.Size = New System.Drawing.Size(143, 15)
        Me.Lab_Drohnentyp.TabIndex = 373
        Me.Lab_Drohnentyp.Text = "0"
        Me.Lab_Drohnentyp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lab_Drohnentyp.Visible = False
        '
        'Lab_dischargeCount
        '
        Me.Lab_dischargeCount.BackColor = System.Drawing.Color.Transparent
        Me.Lab_dischargeCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_dischargeCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_dischargeCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_dischargeCount.Location = New System.Drawing.Point(1102, 656)
        Me.Lab_dischargeCount.Name = "Lab_dischargeCount"
        Me.Lab_dischargeCount.Size = New System.Drawing.Size(138, 15)
        Me.Lab_dischargeCount.TabIndex = 372
        Me.Lab_dischargeCount.Text = "0"
        Me.Lab_dischargeCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lab_dischargeCount.Visible = False
        '
        'Lab_nonGPSCause
        '
        Me.Lab_nonGPSCause.BackColor = System.Drawing.Color.Transparent
        Me.Lab_nonGPSCause.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_nonGPSCause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_nonGPSCause.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_nonGPSCause.Location = New System.Drawing.Point(732, 556)
        Me.Lab_nonGPSCause.Name = "Lab_nonGPSCause"
        Me.Lab_nonGPSCause.Size = New System.Drawing.Size(126, 15)
        Me.Lab_nonGPSCause.TabIndex = 371
        Me.Lab_nonGPSCause.Text = "0"
        Me.Lab_nonGPSCause.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_lowVoltage
        '
        Me.Lab_lowVoltage.BackColor = System.Drawing.Color.Transparent
        Me.Lab_lowVoltage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_lowVoltage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_lowVoltage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_lowVoltage.Location = New System.Drawing.Point(1004, 536)
        Me.Lab_lowVoltage.Name = "Lab_lowVoltage"
        Me.Lab_lowVoltage.Size = New System.Drawing.Size(126, 15)
        Me.Lab_lowVoltage.TabIndex = 370
        Me.Lab_lowVoltage.Text = "0"
        Me.Lab_lowVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_lowVoltage, " Zeigt Warnung wenn Akkuspannung zu niedrig ")
        '
        'Lab_batteryTemp
        '
        Me.Lab_batteryTemp.BackColor = System.Drawing.Color.Transparent
        Me.Lab_batteryTemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_batteryTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_batteryTemp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_batteryTemp.Location = New System.Drawing.Point(445, 560)
        Me.Lab_batteryTemp.Name = "Lab_batteryTemp"
        Me.Lab_batteryTemp.Size = New System.Drawing.Size(122, 15)
        Me.Lab_batteryTemp.TabIndex = 369
        Me.Lab_batteryTemp.Text = "0"
        Me.Lab_batteryTemp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_batteryTemp, " aktuelle Akku Temperatur in Grad Celsius ")
        '
        'Lab_totalVolt
        '
        Me.Lab_totalVolt.BackColor = System.Drawing.Color.Transparent
        Me.Lab_totalVolt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_totalVolt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_totalVolt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_totalVolt.Location = New System.Drawing.Point(445, 498)
        Me.Lab_totalVolt.Name = "Lab_totalVolt"
        Me.Lab_totalVolt.Size = New System.Drawing.Size(122, 15)
        Me.Lab_totalVolt.TabIndex = 365
        Me.Lab_totalVolt.Text = "0"
        Me.Lab_totalVolt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_totalVolt, " aktuelle Akkuspannung ")
        '
        'Lab_Volt5
        '
        Me.Lab_Volt5.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Volt5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Volt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Volt5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Volt5.Location = New System.Drawing.Point(445, 391)
        Me.Lab_Volt5.Name = "Lab_Volt5"
        Me.Lab_Volt5.Size = New System.Drawing.Size(122, 15)
        Me.Lab_Volt5.TabIndex = 364
        Me.Lab_Volt5.Text = "0"
        Me.Lab_Volt5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Volt5, "  aktuelle Akku Zellspannungen ")
        '
        'Lab_Volt4
        '
        Me.Lab_Volt4.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Volt4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Volt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Volt4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Volt4.Location = New System.Drawing.Point(445, 375)
        Me.Lab_Volt4.Name = "Lab_Volt4"
        Me.Lab_Volt4.Size = New System.Drawing.Size(122, 15)
        Me.Lab_Volt4.TabIndex = 363
        Me.Lab_Volt4.Text = "0"
        Me.Lab_Volt4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Volt4, "  aktuelle Akku Zellspannungen ")
        '
        'Lab_Volt6
        '
        Me.Lab_Volt6.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Volt6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Volt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Volt6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Volt6.Location = New System.Drawing.Point(445, 407)
        Me.Lab_Volt6.Name = "Lab_Volt6"
        Me.Lab_Volt6.Size = New System.Drawing.Size(122, 15)
        Me.Lab_Volt6.TabIndex = 362
        Me.Lab_Volt6.Text = "0"
        Me.Lab_Volt6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Volt6, "  aktuelle Akku Zellspannungen ")
        '
        'Lab_currentMin
        '
        Me.Lab_currentMin.BackColor = System.Drawing.Color.Transparent
        Me.Lab_currentMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_currentMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_currentMin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_currentMin.Location = New System.Drawing.Point(445, 262)
        Me.Lab_currentMin.Name = "Lab_currentMin"
        Me.Lab_currentMin.Size = New System.Drawing.Size(122, 15)
        Me.Lab_currentMin.TabIndex = 358
        Me.Lab_currentMin.Text = "0"
        Me.Lab_currentMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Volt3
        '
        Me.Lab_Volt3.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Volt3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Volt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Volt3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Volt3.Location = New System.Drawing.Point(445, 359)
        Me.Lab_Volt3.Name = "Lab_Volt3"
        Me.Lab_Volt3.Size = New System.Drawing.Size(122, 15)
        Me.Lab_Volt3.TabIndex = 357
        Me.Lab_Volt3.Text = "0"
        Me.Lab_Volt3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Volt3, "  aktuelle Akku Zellspannungen ")
        '
        'Lab_Volt2
        '
        Me.Lab_Volt2.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Volt2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Volt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Volt2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Volt2.Location = New System.Drawing.Point(445, 343)
        Me.Lab_Volt2.Name = "Lab_Volt2"
        Me.Lab_Volt2.Size = New System.Drawing.Size(122, 15)
        Me.Lab_Volt2.TabIndex = 356
        Me.Lab_Volt2.Text = "0"
        Me.Lab_Volt2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Volt2, "  aktuelle Akku Zellspannungen ")
        '
        'Lab_Volt1
        '
        Me.Lab_Volt1.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Volt1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Volt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Volt1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Volt1.Location = New System.Drawing.Point(445, 327)
        Me.Lab_Volt1.Name = "Lab_Volt1"
        Me.Lab_Volt1.Size = New System.Drawing.Size(122, 15)
        Me.Lab_Volt1.TabIndex = 355
        Me.Lab_Volt1.Text = "0"
        Me.Lab_Volt1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Volt1, "  aktuelle Akku Zellspannungen ")
        '
        'Lab_Current
        '
        Me.Lab_Current.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Current.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Current.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Current.Location = New System.Drawing.Point(445, 248)
        Me.Lab_Current.Name = "Lab_Current"
        Me.Lab_Current.Size = New System.Drawing.Size(122, 15)
        Me.Lab_Current.TabIndex = 354
        Me.Lab_Current.Text = "0"
        Me.Lab_Current.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Current, " ")
        '
        'Lab_VoltMax
        '
        Me.Lab_VoltMax.BackColor = System.Drawing.Color.Transparent
        Me.Lab_VoltMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_VoltMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_VoltMax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_VoltMax.Location = New System.Drawing.Point(445, 453)
        Me.Lab_VoltMax.Name = "Lab_VoltMax"
        Me.Lab_VoltMax.Size = New System.Drawing.Size(122, 15)
        Me.Lab_VoltMax.TabIndex = 353
        Me.Lab_VoltMax.Text = "0"
        Me.Lab_VoltMax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_CenterBattSNr
        '
        Me.Lab_CenterBattSNr.BackColor = System.Drawing.Color.Transparent
        Me.Lab_CenterBattSNr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_CenterBattSNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_CenterBattSNr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_CenterBattSNr.Location = New System.Drawing.Point(1004, 255)
        Me.Lab_CenterBattSNr.Name = "Lab_CenterBattSNr"
        Me.Lab_CenterBattSNr.Size = New System.Drawing.Size(132, 15)
        Me.Lab_CenterBattSNr.TabIndex = 352
        Me.Lab_CenterBattSNr.Text = "unbekannt"
        Me.Lab_CenterBattSNr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_isMotorsOn
        '
        Me.Lab_isMotorsOn.BackColor = System.Drawing.Color.Transparent
        Me.Lab_isMotorsOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_isMotorsOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_isMotorsOn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_isMotorsOn.Location = New System.Drawing.Point(1102, 671)
        Me.Lab_isMotorsOn.Name = "Lab_isMotorsOn"
        Me.Lab_isMotorsOn.Size = New System.Drawing.Size(214, 15)
        Me.Lab_isMotorsOn.TabIndex = 350
        Me.Lab_isMotorsOn.Text = "0"
        Me.Lab_isMotorsOn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lab_isMotorsOn.Visible = False
        '
        'Lab_flightmode
        '
        Me.Lab_flightmode.BackColor = System.Drawing.Color.Transparent
        Me.Lab_flightmode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_flightmode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_flightmode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_flightmode.Location = New System.Drawing.Point(1004, 337)
        Me.Lab_flightmode.Name = "Lab_flightmode"
        Me.Lab_flightmode.Size = New System.Drawing.Size(214, 15)
        Me.Lab_flightmode.TabIndex = 349
        Me.Lab_flightmode.Text = "0"
        Me.Lab_flightmode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_flyStateString
        '
        Me.Lab_flyStateString.BackColor = System.Drawing.Color.Transparent
        Me.Lab_flyStateString.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_flyStateString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_flyStateString.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_flyStateString.Location = New System.Drawing.Point(1004, 305)
        Me.Lab_flyStateString.Name = "Lab_flyStateString"
        Me.Lab_flyStateString.Size = New System.Drawing.Size(214, 15)
        Me.Lab_flyStateString.TabIndex = 348
        Me.Lab_flyStateString.Text = "keine Daten"
        Me.Lab_flyStateString.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_flyStateString, " aktueller Flugstatus")
        '
        'Lab_flyState
        '
        Me.Lab_flyState.BackColor = System.Drawing.Color.Transparent
        Me.Lab_flyState.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_flyState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_flyState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_flyState.Location = New System.Drawing.Point(1004, 289)
        Me.Lab_flyState.Name = "Lab_flyState"
        Me.Lab_flyState.Size = New System.Drawing.Size(214, 15)
        Me.Lab_flyState.TabIndex = 347
        Me.Lab_flyState.Text = "0"
        Me.Lab_flyState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_ControlModeSwitch
        '
        Me.Lab_ControlModeSwitch.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ControlModeSwitch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_ControlModeSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_ControlModeSwitch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_ControlModeSwitch.Location = New System.Drawing.Point(732, 512)
        Me.Lab_ControlModeSwitch.Name = "Lab_ControlModeSwitch"
        Me.Lab_ControlModeSwitch.Size = New System.Drawing.Size(126, 15)
        Me.Lab_ControlModeSwitch.TabIndex = 346
        Me.Lab_ControlModeSwitch.Text = "0"
        Me.Lab_ControlModeSwitch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_ControlModeSwitch, " Flugmodus P/S ")
        '
        'Lab_ControlRudder
        '
        Me.Lab_ControlRudder.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ControlRudder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_ControlRudder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_ControlRudder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_ControlRudder.Location = New System.Drawing.Point(732, 496)
        Me.Lab_ControlRudder.Name = "Lab_ControlRudder"
        Me.Lab_ControlRudder.Size = New System.Drawing.Size(126, 15)
        Me.Lab_ControlRudder.TabIndex = 345
        Me.Lab_ControlRudder.Text = "0"
        Me.Lab_ControlRudder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_ControlRudder, "Stickschub, drehen rechts/links um Hochachse ")
        '
        'Lab_ControlThrottle
        '
        Me.Lab_ControlThrottle.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ControlThrottle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_ControlThrottle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_ControlThrottle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_ControlThrottle.Location = New System.Drawing.Point(732, 480)
        Me.Lab_ControlThrottle.Name = "Lab_ControlThrottle"
        Me.Lab_ControlThrottle.Size = New System.Drawing.Size(126, 15)
        Me.Lab_ControlThrottle.TabIndex = 344
        Me.Lab_ControlThrottle.Text = "0"
        Me.Lab_ControlThrottle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_ControlThrottle, " Stickschub, Gas geben/steigen,sinken")
        '
        'Lab_ControlElevator
        '
        Me.Lab_ControlElevator.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ControlElevator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_ControlElevator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_ControlElevator.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_ControlElevator.Location = New System.Drawing.Point(732, 464)
        Me.Lab_ControlElevator.Name = "Lab_ControlElevator"
        Me.Lab_ControlElevator.Size = New System.Drawing.Size(126, 15)
        Me.Lab_ControlElevator.TabIndex = 343
        Me.Lab_ControlElevator.Text = "0"
        Me.Lab_ControlElevator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_ControlElevator, " Stickschub,  vor-/rückwärts Schub ")
        '
        'Lab_ControlAileron
        '
        Me.Lab_ControlAileron.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ControlAileron.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_ControlAileron.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_ControlAileron.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_ControlAileron.Location = New System.Drawing.Point(732, 448)
        Me.Lab_ControlAileron.Name = "Lab_ControlAileron"
        Me.Lab_ControlAileron.Size = New System.Drawing.Size(126, 15)
        Me.Lab_ControlAileron.TabIndex = 342
        Me.Lab_ControlAileron.Text = "0"
        Me.Lab_ControlAileron.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_ControlAileron, "Stickschub,  seitenlichen Schub rechts/links")
        '
        'Lab_distanceTravelled
        '
        Me.Lab_distanceTravelled.BackColor = System.Drawing.Color.Transparent
        Me.Lab_distanceTravelled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_distanceTravelled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_distanceTravelled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_distanceTravelled.Location = New System.Drawing.Point(732, 300)
        Me.Lab_distanceTravelled.Name = "Lab_distanceTravelled"
        Me.Lab_distanceTravelled.Size = New System.Drawing.Size(138, 15)
        Me.Lab_distanceTravelled.TabIndex = 341
        Me.Lab_distanceTravelled.Text = "0"
        Me.Lab_distanceTravelled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_distanceTravelled, " Gesamte geflogene Strecke in Meter ")
        '
        'Lab_directionOfTravelTrue
        '
        Me.Lab_directionOfTravelTrue.BackColor = System.Drawing.Color.Transparent
        Me.Lab_directionOfTravelTrue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_directionOfTravelTrue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_directionOfTravelTrue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_directionOfTravelTrue.Location = New System.Drawing.Point(732, 284)
        Me.Lab_directionOfTravelTrue.Name = "Lab_directionOfTravelTrue"
        Me.Lab_directionOfTravelTrue.Size = New System.Drawing.Size(138, 15)
        Me.Lab_directionOfTravelTrue.TabIndex = 340
        Me.Lab_directionOfTravelTrue.Text = "0"
        Me.Lab_directionOfTravelTrue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_relativeHeight
        '
        Me.Lab_relativeHeight.BackColor = System.Drawing.Color.Transparent
        Me.Lab_relativeHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_relativeHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_relativeHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_relativeHeight.Location = New System.Drawing.Point(200, 269)
        Me.Lab_relativeHeight.Name = "Lab_relativeHeight"
        Me.Lab_relativeHeight.Size = New System.Drawing.Size(126, 15)
        Me.Lab_relativeHeight.TabIndex = 338
        Me.Lab_relativeHeight.Text = "0"
        Me.Lab_relativeHeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_relativeHeight, "Flughöhe , ohne Berücksichtigung des Meeresspiegels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Flughöhe mit Berücksichti" &
        "gung des Meeresspiegel entspricht " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Flughöhe des BAROMETER + REALE Flughöhe")
        '
        'Lab_distanceHP
        '
        Me.Lab_distanceHP.BackColor = System.Drawing.Color.Transparent
        Me.Lab_distanceHP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_distanceHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_distanceHP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_distanceHP.Location = New System.Drawing.Point(732, 315)
        Me.Lab_distanceHP.Name = "Lab_distanceHP"
        Me.Lab_distanceHP.Size = New System.Drawing.Size(138, 15)
        Me.Lab_distanceHP.TabIndex = 336
        Me.Lab_distanceHP.Text = "0"
        Me.Lab_distanceHP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_distanceHP, "aktuelle  Entfernung zum HomePoint in Meter ")
        '
        'Lab_flightTime
        '
        Me.Lab_flightTime.BackColor = System.Drawing.Color.Transparent
        Me.Lab_flightTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_flightTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_flightTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_flightTime.Location = New System.Drawing.Point(1004, 369)
        Me.Lab_flightTime.Name = "Lab_flightTime"
        Me.Lab_flightTime.Size = New System.Drawing.Size(155, 15)
        Me.Lab_flightTime.TabIndex = 335
        Me.Lab_flightTime.Text = "0"
        Me.Lab_flightTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_flightTime, " aktuelle Flugzeit in Minuten")
        '
        'Lab_directionOfTravelMag
        '
        Me.Lab_directionOfTravelMag.BackColor = System.Drawing.Color.Transparent
        Me.Lab_directionOfTravelMag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_directionOfTravelMag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_directionOfTravelMag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_directionOfTravelMag.Location = New System.Drawing.Point(732, 268)
        Me.Lab_directionOfTravelMag.Name = "Lab_directionOfTravelMag"
        Me.Lab_directionOfTravelMag.Size = New System.Drawing.Size(138, 15)
        Me.Lab_directionOfTravelMag.TabIndex = 334
        Me.Lab_directionOfTravelMag.Text = "0"
        Me.Lab_directionOfTravelMag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_homepointlatitude
        '
        Me.Lab_homepointlatitude.BackColor = System.Drawing.Color.Transparent
        Me.Lab_homepointlatitude.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_homepointlatitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_homepointlatitude.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_homepointlatitude.Location = New System.Drawing.Point(200, 209)
        Me.Lab_homepointlatitude.Name = "Lab_homepointlatitude"
        Me.Lab_homepointlatitude.Size = New System.Drawing.Size(143, 15)
        Me.Lab_homepointlatitude.TabIndex = 333
        Me.Lab_homepointlatitude.Text = "0"
        Me.Lab_homepointlatitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_homepointlatitude, " Im Kopter gespeicherter HomePoint (Breitengrad)")
        '
        'Lab_homepointlongitude
        '
        Me.Lab_homepointlongitude.BackColor = System.Drawing.Color.Transparent
        Me.Lab_homepointlongitude.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_homepointlongitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_homepointlongitude.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_homepointlongitude.Location = New System.Drawing.Point(200, 193)
        Me.Lab_homepointlongitude.Name = "Lab_homepointlongitude"
        Me.Lab_homepointlongitude.Size = New System.Drawing.Size(143, 15)
        Me.Lab_homepointlongitude.TabIndex = 332
        Me.Lab_homepointlongitude.Text = "0"
        Me.Lab_homepointlongitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_homepointlongitude, " Im Kopter gespeicherter HomePoint (Längengrad)")
        '
        'Lab_velE
        '
        Me.Lab_velE.BackColor = System.Drawing.Color.Transparent
        Me.Lab_velE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_velE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_velE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_velE.Location = New System.Drawing.Point(732, 182)
        Me.Lab_velE.Name = "Lab_velE"
        Me.Lab_velE.Size = New System.Drawing.Size(138, 15)
        Me.Lab_velE.TabIndex = 331
        Me.Lab_velE.Text = "0"
        Me.Lab_velE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_velN
        '
        Me.Lab_velN.BackColor = System.Drawing.Color.Transparent
        Me.Lab_velN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_velN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_velN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_velN.Location = New System.Drawing.Point(732, 166)
        Me.Lab_velN.Name = "Lab_velN"
        Me.Lab_velN.Size = New System.Drawing.Size(138, 15)
        Me.Lab_velN.TabIndex = 330
        Me.Lab_velN.Text = "0"
        Me.Lab_velN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_vel
        '
        Me.Lab_vel.BackColor = System.Drawing.Color.Transparent
        Me.Lab_vel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_vel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_vel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_vel.Location = New System.Drawing.Point(732, 150)
        Me.Lab_vel.Name = "Lab_vel"
        Me.Lab_vel.Size = New System.Drawing.Size(138, 15)
        Me.Lab_vel.TabIndex = 329
        Me.Lab_vel.Text = "0"
        Me.Lab_vel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_vel, " Fluggeschwindigkeit in m/s ")
        '
        'Lab_FlugUhrzeit
        '
        Me.Lab_FlugUhrzeit.BackColor = System.Drawing.Color.Transparent
        Me.Lab_FlugUhrzeit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_FlugUhrzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_FlugUhrzeit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_FlugUhrzeit.Location = New System.Drawing.Point(1004, 225)
        Me.Lab_FlugUhrzeit.Name = "Lab_FlugUhrzeit"
        Me.Lab_FlugUhrzeit.Size = New System.Drawing.Size(132, 15)
        Me.Lab_FlugUhrzeit.TabIndex = 328
        Me.Lab_FlugUhrzeit.Text = "keine Daten"
        Me.Lab_FlugUhrzeit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_AccelX
        '
        Me.Lab_AccelX.BackColor = System.Drawing.Color.Transparent
        Me.Lab_AccelX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_AccelX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_AccelX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_AccelX.Location = New System.Drawing.Point(200, 515)
        Me.Lab_AccelX.Name = "Lab_AccelX"
        Me.Lab_AccelX.Size = New System.Drawing.Size(143, 15)
        Me.Lab_AccelX.TabIndex = 327
        Me.Lab_AccelX.Text = "0"
        Me.Lab_AccelX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_WattMax
        '
        Me.Lab_WattMax.BackColor = System.Drawing.Color.Transparent
        Me.Lab_WattMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_WattMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_WattMax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_WattMax.Location = New System.Drawing.Point(732, 389)
        Me.Lab_WattMax.Name = "Lab_WattMax"
        Me.Lab_WattMax.Size = New System.Drawing.Size(126, 15)
        Me.Lab_WattMax.TabIndex = 326
        Me.Lab_WattMax.Text = "0"
        Me.Lab_WattMax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_WattAvg
        '
        Me.Lab_WattAvg.BackColor = System.Drawing.Color.Transparent
        Me.Lab_WattAvg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_WattAvg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_WattAvg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_WattAvg.Location = New System.Drawing.Point(732, 405)
        Me.Lab_WattAvg.Name = "Lab_WattAvg"
        Me.Lab_WattAvg.Size = New System.Drawing.Size(126, 15)
        Me.Lab_WattAvg.TabIndex = 325
        Me.Lab_WattAvg.Text = "0"
        Me.Lab_WattAvg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_WattMin
        '
        Me.Lab_WattMin.BackColor = System.Drawing.Color.Transparent
        Me.Lab_WattMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_WattMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_WattMin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_WattMin.Location = New System.Drawing.Point(732, 373)
        Me.Lab_WattMin.Name = "Lab_WattMin"
        Me.Lab_WattMin.Size = New System.Drawing.Size(126, 15)
        Me.Lab_WattMin.TabIndex = 324
        Me.Lab_WattMin.Text = "0"
        Me.Lab_WattMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Watts
        '
        Me.Lab_Watts.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Watts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Watts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Watts.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Watts.Location = New System.Drawing.Point(732, 357)
        Me.Lab_Watts.Name = "Lab_Watts"
        Me.Lab_Watts.Size = New System.Drawing.Size(126, 15)
        Me.Lab_Watts.TabIndex = 323
        Me.Lab_Watts.Text = "0"
        Me.Lab_Watts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Watts, " aktuelle Leistungsabfrage ")
        '
        'Lab_pressure
        '
        Me.Lab_pressure.BackColor = System.Drawing.Color.Transparent
        Me.Lab_pressure.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_pressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_pressure.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_pressure.Location = New System.Drawing.Point(445, 145)
        Me.Lab_pressure.Name = "Lab_pressure"
        Me.Lab_pressure.Size = New System.Drawing.Size(122, 15)
        Me.Lab_pressure.TabIndex = 322
        Me.Lab_pressure.Text = "0"
        Me.Lab_pressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_pressure, " Barometer-Höhe ")
        '
        'Lab_Yaw
        '
        Me.Lab_Yaw.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Yaw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Yaw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Yaw.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Yaw.Location = New System.Drawing.Point(445, 207)
        Me.Lab_Yaw.Name = "Lab_Yaw"
        Me.Lab_Yaw.Size = New System.Drawing.Size(122, 15)
        Me.Lab_Yaw.TabIndex = 321
        Me.Lab_Yaw.Text = "0"
        Me.Lab_Yaw.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Yaw, " Flugrichtung in Grad ")
        '
        'Lab_Pitch
        '
        Me.Lab_Pitch.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Pitch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Pitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Pitch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Pitch.Location = New System.Drawing.Point(445, 192)
        Me.Lab_Pitch.Name = "Lab_Pitch"
        Me.Lab_Pitch.Size = New System.Drawing.Size(122, 15)
        Me.Lab_Pitch.TabIndex = 320
        Me.Lab_Pitch.Text = "0"
        Me.Lab_Pitch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Pitch, " Bewegung um die Querachse ")
        '
        'Lab_Roll
        '
        Me.Lab_Roll.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Roll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Roll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Roll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Roll.Location = New System.Drawing.Point(445, 176)
        Me.Lab_Roll.Name = "Lab_Roll"
        Me.Lab_Roll.Size = New System.Drawing.Size(122, 15)
        Me.Lab_Roll.TabIndex = 319
        Me.Lab_Roll.Text = "0"
        Me.Lab_Roll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Roll, " Bewegung um die Längsachse ")
        '
        'Lab_DatconVersion
        '
        Me.Lab_DatconVersion.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
