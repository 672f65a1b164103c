Partial Class Haubtansicht
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Haubtansicht))
        Me.Lab_DatconVersion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_DatconVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_DatconVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_DatconVersion.Location = New System.Drawing.Point(166, 661)
        Me.Lab_DatconVersion.Name = "Lab_DatconVersion"
        Me.Lab_DatconVersion.Size = New System.Drawing.Size(143, 15)
        Me.Lab_DatconVersion.TabIndex = 315
        Me.Lab_DatconVersion.Text = "0"
        Me.Lab_DatconVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lab_DatconVersion.Visible = False
        '
        'Lab_DateTimeLocal
        '
        Me.Lab_DateTimeLocal.BackColor = System.Drawing.Color.Transparent
        Me.Lab_DateTimeLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_DateTimeLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_DateTimeLocal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_DateTimeLocal.Location = New System.Drawing.Point(1004, 484)
        Me.Lab_DateTimeLocal.Name = "Lab_DateTimeLocal"
        Me.Lab_DateTimeLocal.Size = New System.Drawing.Size(214, 15)
        Me.Lab_DateTimeLocal.TabIndex = 314
        Me.Lab_DateTimeLocal.Text = "0"
        Me.Lab_DateTimeLocal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_magmod
        '
        Me.Lab_magmod.BackColor = System.Drawing.Color.Transparent
        Me.Lab_magmod.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_magmod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_magmod.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_magmod.Location = New System.Drawing.Point(200, 452)
        Me.Lab_magmod.Name = "Lab_magmod"
        Me.Lab_magmod.Size = New System.Drawing.Size(143, 15)
        Me.Lab_magmod.TabIndex = 313
        Me.Lab_magmod.Text = "0"
        Me.Lab_magmod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_magmod, " Magnetfeld (Kompass)")
        '
        'Lab_magZ
        '
        Me.Lab_magZ.BackColor = System.Drawing.Color.Transparent
        Me.Lab_magZ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_magZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_magZ.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_magZ.Location = New System.Drawing.Point(200, 436)
        Me.Lab_magZ.Name = "Lab_magZ"
        Me.Lab_magZ.Size = New System.Drawing.Size(143, 15)
        Me.Lab_magZ.TabIndex = 312
        Me.Lab_magZ.Text = "0"
        Me.Lab_magZ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_magY
        '
        Me.Lab_magY.BackColor = System.Drawing.Color.Transparent
        Me.Lab_magY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_magY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_magY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_magY.Location = New System.Drawing.Point(200, 420)
        Me.Lab_magY.Name = "Lab_magY"
        Me.Lab_magY.Size = New System.Drawing.Size(143, 15)
        Me.Lab_magY.TabIndex = 311
        Me.Lab_magY.Text = "0"
        Me.Lab_magY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_magX
        '
        Me.Lab_magX.BackColor = System.Drawing.Color.Transparent
        Me.Lab_magX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_magX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_magX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_magX.Location = New System.Drawing.Point(200, 404)
        Me.Lab_magX.Name = "Lab_magX"
        Me.Lab_magX.Size = New System.Drawing.Size(143, 15)
        Me.Lab_magX.TabIndex = 310
        Me.Lab_magX.Text = "0"
        Me.Lab_magX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_connectedToRC
        '
        Me.Lab_connectedToRC.BackColor = System.Drawing.Color.Transparent
        Me.Lab_connectedToRC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_connectedToRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_connectedToRC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_connectedToRC.Location = New System.Drawing.Point(1004, 520)
        Me.Lab_connectedToRC.Name = "Lab_connectedToRC"
        Me.Lab_connectedToRC.Size = New System.Drawing.Size(155, 15)
        Me.Lab_connectedToRC.TabIndex = 305
        Me.Lab_connectedToRC.Text = "0"
        Me.Lab_connectedToRC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_connectedToRC, " Zeigt Controller Funkverbindungsstatus ")
        '
        'Lab_AccelZ
        '
        Me.Lab_AccelZ.BackColor = System.Drawing.Color.Transparent
        Me.Lab_AccelZ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_AccelZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_AccelZ.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_AccelZ.Location = New System.Drawing.Point(200, 546)
        Me.Lab_AccelZ.Name = "Lab_AccelZ"
        Me.Lab_AccelZ.Size = New System.Drawing.Size(143, 15)
        Me.Lab_AccelZ.TabIndex = 304
        Me.Lab_AccelZ.Text = "0"
        Me.Lab_AccelZ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_AccelY
        '
        Me.Lab_AccelY.BackColor = System.Drawing.Color.Transparent
        Me.Lab_AccelY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_AccelY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_AccelY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_AccelY.Location = New System.Drawing.Point(200, 530)
        Me.Lab_AccelY.Name = "Lab_AccelY"
        Me.Lab_AccelY.Size = New System.Drawing.Size(143, 15)
        Me.Lab_AccelY.TabIndex = 303
        Me.Lab_AccelY.Text = "0"
        Me.Lab_AccelY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_flycCommand
        '
        Me.Lab_flycCommand.BackColor = System.Drawing.Color.Transparent
        Me.Lab_flycCommand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_flycCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_flycCommand.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_flycCommand.Location = New System.Drawing.Point(732, 572)
        Me.Lab_flycCommand.Name = "Lab_flycCommand"
        Me.Lab_flycCommand.Size = New System.Drawing.Size(122, 15)
        Me.Lab_flycCommand.TabIndex = 302
        Me.Lab_flycCommand.Text = "0"
        Me.Lab_flycCommand.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_flycCommand, " Flugbefehle, autonomes Fliegen wird von der Koptersoftware initiiert " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Z.B. Akkuspannung zu gering dann einleiten des RTH oder soforiges Landen. ")
        '
        'Lab_gyro
        '
        Me.Lab_gyro.BackColor = System.Drawing.Color.Transparent
        Me.Lab_gyro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_gyro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_gyro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_gyro.Location = New System.Drawing.Point(200, 367)
        Me.Lab_gyro.Name = "Lab_gyro"
        Me.Lab_gyro.Size = New System.Drawing.Size(143, 15)
        Me.Lab_gyro.TabIndex = 301
        Me.Lab_gyro.Text = "0"
        Me.Lab_gyro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_GyroY
        '
        Me.Lab_GyroY.BackColor = System.Drawing.Color.Transparent
        Me.Lab_GyroY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_GyroY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_GyroY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_GyroY.Location = New System.Drawing.Point(200, 322)
        Me.Lab_GyroY.Name = "Lab_GyroY"
        Me.Lab_GyroY.Size = New System.Drawing.Size(143, 15)
        Me.Lab_GyroY.TabIndex = 292
        Me.Lab_GyroY.Text = "0"
        Me.Lab_GyroY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_gpsSats
        '
        Me.Lab_gpsSats.BackColor = System.Drawing.Color.Transparent
        Me.Lab_gpsSats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_gpsSats.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_gpsSats.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_gpsSats.Location = New System.Drawing.Point(200, 239)
        Me.Lab_gpsSats.Name = "Lab_gpsSats"
        Me.Lab_gpsSats.Size = New System.Drawing.Size(143, 15)
        Me.Lab_gpsSats.TabIndex = 287
        Me.Lab_gpsSats.Text = "0"
        Me.Lab_gpsSats.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Latitude
        '
        Me.Lab_Latitude.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Latitude.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Latitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Latitude.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Latitude.Location = New System.Drawing.Point(200, 176)
        Me.Lab_Latitude.Name = "Lab_Latitude"
        Me.Lab_Latitude.Size = New System.Drawing.Size(143, 15)
        Me.Lab_Latitude.TabIndex = 286
        Me.Lab_Latitude.Text = "0"
        Me.Lab_Latitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Longitude
        '
        Me.Lab_Longitude.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Longitude.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Longitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Longitude.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Longitude.Location = New System.Drawing.Point(200, 160)
        Me.Lab_Longitude.Name = "Lab_Longitude"
        Me.Lab_Longitude.Size = New System.Drawing.Size(143, 15)
        Me.Lab_Longitude.TabIndex = 285
        Me.Lab_Longitude.Text = "0"
        Me.Lab_Longitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_offSetTime
        '
        Me.Lab_offSetTime.BackColor = System.Drawing.Color.Transparent
        Me.Lab_offSetTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_offSetTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_offSetTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_offSetTime.Location = New System.Drawing.Point(1004, 469)
        Me.Lab_offSetTime.Name = "Lab_offSetTime"
        Me.Lab_offSetTime.Size = New System.Drawing.Size(214, 15)
        Me.Lab_offSetTime.TabIndex = 284
        Me.Lab_offSetTime.Text = "0"
        Me.Lab_offSetTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_timestamp
        '
        Me.Lab_timestamp.BackColor = System.Drawing.Color.Transparent
        Me.Lab_timestamp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_timestamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_timestamp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_timestamp.Location = New System.Drawing.Point(1004, 453)
        Me.Lab_timestamp.Name = "Lab_timestamp"
        Me.Lab_timestamp.Size = New System.Drawing.Size(214, 15)
        Me.Lab_timestamp.TabIndex = 283
        Me.Lab_timestamp.Text = "0"
        Me.Lab_timestamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackgroundImage = My.Resources.Resources.plast01
        Me.StatusStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel14, Me.ToolStripStatusLabel6, Me.ViewDS, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel4, Me.FirmeWare, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.FirmwareDate, Me.ToolStripStatusLabel10, Me.MCID, Me.ToolStripStatusLabel12, Me.DateTime})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 705)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.StatusStrip1.TabIndex = 395
        Me.StatusStrip1.Text = "0"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.AutoSize = False
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.LightGray
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(61, 19)
        Me.ToolStripStatusLabel3.Text = " Quelle  :  "
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(450, 19)
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel14
        '
        Me.ToolStripStatusLabel14.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel14.Name = "ToolStripStatusLabel14"
        Me.ToolStripStatusLabel14.Size = New System.Drawing.Size(16, 19)
        Me.ToolStripStatusLabel14.Text = "   "
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.BackColor = System.Drawing.Color.LightGray
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(39, 19)
        Me.ToolStripStatusLabel6.Text = "  DB  : "
        '
        'ViewDS
        '
        Me.ViewDS.AutoSize = False
        Me.ViewDS.AutoToolTip = True
        Me.ViewDS.BackColor = System.Drawing.Color.Transparent
        Me.ViewDS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewDS.ForeColor = System.Drawing.Color.SteelBlue
        Me.ViewDS.Name = "ViewDS"
        Me.ViewDS.Size = New System.Drawing.Size(65, 19)
        Me.ViewDS.Text = "Offen"
        Me.ViewDS.ToolTipText = " Flug ist in Datenbank gespeichert ?"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(34, 19)
        Me.ToolStripStatusLabel2.Text = "         "
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.LightGray
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(32, 19)
        Me.ToolStripStatusLabel4.Text = "FW : "
        Me.ToolStripStatusLabel4.Visible = False
        '
        'FirmeWare
        '
        Me.FirmeWare.AutoSize = False
        Me.FirmeWare.BackColor = System.Drawing.Color.Transparent
        Me.FirmeWare.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirmeWare.ForeColor = System.Drawing.Color.SteelBlue
        Me.FirmeWare.Name = "FirmeWare"
        Me.FirmeWare.Size = New System.Drawing.Size(61, 19)
        Me.FirmeWare.Text = "00.00.0000"
        Me.FirmeWare.Visible = False
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(16, 19)
        Me.ToolStripStatusLabel7.Text = "   "
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.BackColor = System.Drawing.Color.LightGray
        Me.ToolStripStatusLabel8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(58, 19)
        Me.ToolStripStatusLabel8.Text = "FW-Date : "
        '
        'FirmwareDate
        '
        Me.FirmwareDate.AutoSize = False
        Me.FirmwareDate.BackColor = System.Drawing.Color.Transparent
        Me.FirmwareDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirmwareDate.ForeColor = System.Drawing.Color.SteelBlue
        Me.FirmwareDate.Name = "FirmwareDate"
        Me.FirmwareDate.Size = New System.Drawing.Size(70, 19)
        Me.FirmwareDate.Text = "xxx x xxxx   "
        '
        'ToolStripStatusLabel10
        '
        Me.ToolStripStatusLabel10.BackColor = System.Drawing.Color.LightGray
        Me.ToolStripStatusLabel10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        Me.ToolStripStatusLabel10.Size = New System.Drawing.Size(64, 19)
        Me.ToolStripStatusLabel10.Text = "mcID(SN)  : "
        '
        'MCID
        '
        Me.MCID.AutoSize = False
        Me.MCID.BackColor = System.Drawing.Color.Transparent
        Me.MCID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCID.ForeColor = System.Drawing.Color.SteelBlue
        Me.MCID.Name = "MCID"
        Me.MCID.Size = New System.Drawing.Size(100, 19)
        Me.MCID.Text = "00000000000000   "
        '
        'ToolStripStatusLabel12
        '
        Me.ToolStripStatusLabel12.BackColor = System.Drawing.Color.LightGray
        Me.ToolStripStatusLabel12.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.ToolStripStatusLabel12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel12.Name = "ToolStripStatusLabel12"
        Me.ToolStripStatusLabel12.Size = New System.Drawing.Size(38, 19)
        Me.ToolStripStatusLabel12.Text = "LOG : "
        '
        'DateTime
        '
        Me.DateTime.AutoSize = False
        Me.DateTime.BackColor = System.Drawing.Color.Transparent
        Me.DateTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.ForeColor = System.Drawing.Color.SteelBlue
        Me.DateTime.Name = "DateTime"
        Me.DateTime.Size = New System.Drawing.Size(108, 19)
        Me.DateTime.Text = "0000-00-00 00:00:00"
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.SteelBlue
        Me.Label225.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label225.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.White
        Me.Label225.Location = New System.Drawing.Point(0, 24)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(1264, 40)
        Me.Label225.TabIndex = 396
        Me.Label225.Text = "MATRICE100   FLUGDATEN"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.plast01
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(0, 0)
        Me.ToolStrip1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator4, Me.ToolStripButton2, Me.ToolStripButton1, Me.ToolStripSeparator2, Me.ToolStripButton8, Me.ToolStripButton27, Me.ToolStripSeparator7, Me.ToolStripButton16, Me.ToolStripSeparator10, Me.WarntonButton, Me.ToolStripButton24, Me.ToolStripButton23, Me.ToolStripSeparator8, Me.ToolStripButton18, Me.ToolStripSeparator1, Me.ToolStripButton3, Me.SetRange, Me.ToolStripDropDownButton1, Me.ToolStripButton5, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripButton17, Me.ToolStripButton7, Me.ToolStripButton6, Me.ToolStripSeparator6, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripButton15, Me.ToolStripButton22, Me.ToolStripSeparator5, Me.ToolStripButton10, Me.ToolStripSeparator11, Me.ToolStripButton19, Me.ToolStripSeparator12, Me.ToolStripButton21, Me.ToolStripSeparator13, Me.ToolStripButton20, Me.ToolStripSeparator9, Me.ToolStripLabel2, Me.ToolStripButton9, Me.ToolStripButton26, Me.Geschw})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 64)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(1264, 38)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 397
        Me.ToolStrip1.Text = "Symbolpanel"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = My.Resources.Resources.Setting
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 35)
        Me.ToolStripButton2.Text = " Toolleiste "
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoSize = False
        Me.ToolStripButton1.BackgroundImage = My.Resources.Resources.Datei_oeffnen3
        Me.ToolStripButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(40, 35)
        Me.ToolStripButton1.Text = "Laden"
        Me.ToolStripButton1.ToolTipText = "Flugdaten laden"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.AutoSize = False
        Me.ToolStripButton8.BackgroundImage = My.Resources.Resources.DB_klein
        Me.ToolStripButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(32, 28)
        Me.ToolStripButton8.Text = "Daten in DB schreiben"
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.AutoSize = False
        Me.ToolStripButton27.BackgroundImage = My.Resources.Resources.Lizenzlesen
        Me.ToolStripButton27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton27.Enabled = False
        Me.ToolStripButton27.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton27.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Size = New System.Drawing.Size(32, 35)
        Me.ToolStripButton27.Text = "MDaten"
        Me.ToolStripButton27.ToolTipText = " Manuelle DB-Daten eingeben "
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.AutoSize = False
        Me.ToolStripButton16.BackgroundImage = My.Resources.Resources.Setting
        Me.ToolStripButton16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(32, 35)
        Me.ToolStripButton16.Text = "Werkzeug"
        Me.ToolStripButton16.ToolTipText = "Settings"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 38)
        '
        'WarntonButton
        '
        Me.WarntonButton.AutoSize = False
        Me.WarntonButton.CheckOnClick = True
        Me.WarntonButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.WarntonButton.Enabled = False
        Me.WarntonButton.Image = My.Resources.Resources._2017_03_25_15_26_59_
        Me.WarntonButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.WarntonButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.WarntonButton.Name = "WarntonButton"
        Me.WarntonButton.Size = New System.Drawing.Size(40, 35)
        Me.WarntonButton.Text = "                                                      "
        Me.WarntonButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.WarntonButton.ToolTipText = "  Warnton ein/ausschalten                                                     "
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.AutoSize = False
        Me.ToolStripButton24.BackgroundImage = My.Resources.Resources.Suche_S
        Me.ToolStripButton24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton24.Image = CType(resources.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Size = New System.Drawing.Size(40, 35)
        Me.ToolStripButton24.Text = "Schnellanalyse"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.AutoSize = False
        Me.ToolStripButton23.BackgroundImage = My.Resources.Resources.Suche_T
        Me.ToolStripButton23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton23.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Size = New System.Drawing.Size(40, 35)
        Me.ToolStripButton23.Text = "Tiefenanalyse"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.AutoSize = False
        Me.ToolStripButton18.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = My.Resources.Resources.Earth3_transp
        Me.ToolStripButton18.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton18.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Size = New System.Drawing.Size(32, 35)
        Me.ToolStripButton18.Text = "ToolStripButton18"
        Me.ToolStripButton18.ToolTipText = "Kartenansicht öffnen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = My.Resources.Resources.Play_Gr
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(29, 35)
        Me.ToolStripButton3.Text = "Play"
        Me.ToolStripButton3.ToolTipText = "Starte Animation"
        '
        'SetRange
        '
        Me.SetRange.AutoSize = False
        Me.SetRange.BackColor = System.Drawing.Color.Transparent
        Me.SetRange.CheckOnClick = True
        Me.SetRange.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SetRange.Enabled = False
        Me.SetRange.Image = CType(resources.GetObject("SetRange.Image"), System.Drawing.Image)
        Me.SetRange.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SetRange.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SetRange.Name = "SetRange"
        Me.SetRange.Size = New System.Drawing.Size(29, 35)
        Me.SetRange.ToolTipText = " Animation innerhalb einer vom User festgelegten Range abspielen "
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnalyseToolStripMenuItem, Me.NormalToolStripMenuItem, Me.LangsamToolStripMenuItem, Me.TurboToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(13, 35)
        '
        'AnalyseToolStripMenuItem
        '
        Me.AnalyseToolStripMenuItem.Checked = True
        Me.AnalyseToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AnalyseToolStripMenuItem.Name = "AnalyseToolStripMenuItem"
        Me.AnalyseToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.AnalyseToolStripMenuItem.Text = "Analyse         1x"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Checked = True
        Me.NormalToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.NormalToolStripMenuItem.Text = "Schnell          2x"
        '
        'LangsamToolStripMenuItem
        '
        Me.LangsamToolStripMenuItem.Name = "LangsamToolStripMenuItem"
        Me.LangsamToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.LangsamToolStripMenuItem.Text = "Schneller       5x"
        '
        'TurboToolStripMenuItem
        '
        Me.TurboToolStripMenuItem.Name = "TurboToolStripMenuItem"
        Me.TurboToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.TurboToolStripMenuItem.Text = "Turbo          30x"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Enabled = False
        Me.ToolStripButton5.Image = My.Resources.Resources.Pause_GB
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(29, 35)
        Me.ToolStripButton5.Text = "Pause"
        Me.ToolStripButton5.ToolTipText = "Anhalten Animation"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Enabled = False
        Me.ToolStripButton4.Image = My.Resources.Resources.Stop_Rt
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(29, 35)
        Me.ToolStripButton4.Text = "Beenden Animation"
        Me.ToolStripButton4.ToolTipText = "Stop Animation"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton17.CheckOnClick = True
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Enabled = False
        Me.ToolStripButton17.Image = My.Resources.Resources.FluglageDraufsicht1
        Me.ToolStripButton17.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.Goldenrod
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(36, 35)
        Me.ToolStripButton17.Text = "SO"
        Me.ToolStripButton17.ToolTipText = "Flugrichtung"
        Me.ToolStripButton17.Visible = False
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton7.CheckOnClick = True
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Enabled = False
        Me.ToolStripButton7.Image = My.Resources.Resources.FluglageSeitlich1
        Me.ToolStripButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Goldenrod
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(36, 35)
        Me.ToolStripButton7.Text = "FLS"
        Me.ToolStripButton7.ToolTipText = "Seitliche Fluglage"
        Me.ToolStripButton7.Visible = False
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton6.CheckOnClick = True
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Enabled = False
        Me.ToolStripButton6.Image = My.Resources.Resources.VorRueck1
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Goldenrod
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 35)
        Me.ToolStripButton6.Text = "FLV"
        Me.ToolStripButton6.ToolTipText = "Fluglage vor-/rueck"
        Me.ToolStripButton6.Visible = False
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Enabled = False
        Me.ToolStripButton11.Image = My.Resources.Resources.DIAG_Energie
        Me.ToolStripButton11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Goldenrod
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(30, 35)
        Me.ToolStripButton11.Text = "Energie"
        Me.ToolStripButton11.ToolTipText = "    ENERGIE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Akkuspannung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Zellspannungsunterschiede" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - einzelne Zellspannungen        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.AutoSize = False
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Enabled = False
        Me.ToolStripButton12.Image = My.Resources.Resources.DIAG_Motor
        Me.ToolStripButton12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Goldenrod
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(30, 45)
        Me.ToolStripButton12.Text = "Antrieb"
        Me.ToolStripButton12.ToolTipText = "    ANTRIEB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Motordrehzahl VL        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Motordrehzahl VR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Motordrehzahl HR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Motordrehzahl All" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.AutoSize = False
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Enabled = False
        Me.ToolStripButton13.Image = My.Resources.Resources.DIAG_Speed
        Me.ToolStripButton13.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Goldenrod
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(30, 45)
        Me.ToolStripButton13.Text = "Speed"
        Me.ToolStripButton13.ToolTipText = "   Geschwindigkeit        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Enabled = False
        Me.ToolStripButton14.Image = My.Resources.Resources.DIAG_Steuern
        Me.ToolStripButton14.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Goldenrod
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(30, 35)
        Me.ToolStripButton14.Text = "Steuerung"
        Me.ToolStripButton14.ToolTipText = "    STEUERUNG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Aileron          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Elevator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Rudder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Throttle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Roll" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Pitch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Yaw" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Enabled = False
        Me.ToolStripButton15.Image = My.Resources.Resources.DIAG_Strecke
        Me.ToolStripButton15.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Goldenrod
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(30, 35)
        Me.ToolStripButton15.Text = "Strecke"
        Me.ToolStripButton15.ToolTipText = "     STRECKEN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   - Entfernung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   - Aufstiegshöhe        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.AutoSize = False
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Enabled = False
        Me.ToolStripButton22.Image = My.Resources.Resources._2016_05_11_22_22_18_Cortana
        Me.ToolStripButton22.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton22.ImageTransparentColor = System.Drawing.Color.Goldenrod
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Size = New System.Drawing.Size(30, 35)
        Me.ToolStripButton22.Text = "Sonstige"
        Me.ToolStripButton22.ToolTipText = "    SONSTIGE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - IMU Temperatur" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Akku Temperatur         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - GPS Satelliten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Beschleunigung /All" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - Magnetfeld /All" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  - MagMode"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.AutoSize = False
        Me.ToolStripButton10.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton10.BackgroundImage = My.Resources.Resources.funke_3a_kleiner
        Me.ToolStripButton10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = My.Resources.Resources.funke_3a_kleiner
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(40, 40)
        Me.ToolStripButton10.Text = "Controller"
        Me.ToolStripButton10.ToolTipText = "RC Controller"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.AutoSize = False
        Me.ToolStripButton19.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton19.BackgroundImage = My.Resources.Resources.Akku4a
        Me.ToolStripButton19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Size = New System.Drawing.Size(46, 23)
        Me.ToolStripButton19.Text = " Energie "
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.AutoSize = False
        Me.ToolStripButton21.BackgroundImage = My.Resources.Resources.HoeheWeite1_transp1
        Me.ToolStripButton21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(30, 35)
        Me.ToolStripButton21.Text = "Hoehe_Entf"
        Me.ToolStripButton21.ToolTipText = " Strecken "
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.AutoSize = False
        Me.ToolStripButton20.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton20.BackgroundImage = My.Resources.Resources.motor3_transp
        Me.ToolStripButton20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Size = New System.Drawing.Size(42, 38)
        Me.ToolStripButton20.Text = "Antrieb"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.BackgroundImage = My.Resources.Resources.plast01
        Me.ToolStripLabel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.None
        Me.ToolStripLabel2.Enabled = False
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(0, 35)
        Me.ToolStripLabel2.Text = "          "
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.AutoSize = False
        Me.ToolStripButton9.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = My.Resources.Resources.Tuer_Trans_transp
        Me.ToolStripButton9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Goldenrod
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 52)
        Me.ToolStripButton9.Text = "Beenden"
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton26.Enabled = False
        Me.ToolStripButton26.Image = CType(resources.GetObject("ToolStripButton26.Image"), System.Drawing.Image)
        Me.ToolStripButton26.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Size = New System.Drawing.Size(23, 35)
        Me.ToolStripButton26.Text = "ToolStripButton26"
        '
        'Geschw
        '
        Me.Geschw.BackColor = System.Drawing.Color.Transparent
        Me.Geschw.Name = "Geschw"
        Me.Geschw.Size = New System.Drawing.Size(19, 35)
        Me.Geschw.Text = "...."
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(448, 662)
        Me.HScrollBar1.Minimum = 1
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(416, 20)
        Me.HScrollBar1.TabIndex = 398
        Me.HScrollBar1.Value = 1
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'LogDateiBehälter
        '
        Me.LogDateiBehälter.Location = New System.Drawing.Point(1264, 0)
        Me.LogDateiBehälter.Multiline = True
        Me.LogDateiBehälter.Name = "LogDateiBehälter"
        Me.LogDateiBehälter.Size = New System.Drawing.Size(160, 16)
        Me.LogDateiBehälter.TabIndex = 401
        Me.LogDateiBehälter.Tag = "Pufferfeld für Originaldateiinhalt"
        Me.LogDateiBehälter.Text = "Pufferfeld für Originaldateiinhalt"
        Me.LogDateiBehälter.Visible = False
        Me.LogDateiBehälter.WordWrap = False
        '
        'Chk_vertraulich
        '
        Me.Chk_vertraulich.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk_vertraulich.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_vertraulich.Enabled = False
        Me.Chk_vertraulich.Location = New System.Drawing.Point(1124, 74)
        Me.Chk_vertraulich.Name = "Chk_vertraulich"
        Me.Chk_vertraulich.Size = New System.Drawing.Size(113, 17)
        Me.Chk_vertraulich.TabIndex = 402
        Me.Chk_vertraulich.Text = "Daten ausblenden"
        Me.Chk_vertraulich.UseVisualStyleBackColor = False
        '
        'Lab_flightAction
        '
        Me.Lab_flightAction.BackColor = System.Drawing.Color.Transparent
        Me.Lab_flightAction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_flightAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_flightAction.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_flightAction.Location = New System.Drawing.Point(1004, 353)
        Me.Lab_flightAction.Name = "Lab_flightAction"
        Me.Lab_flightAction.Size = New System.Drawing.Size(184, 15)
        Me.Lab_flightAction.TabIndex = 404
        Me.Lab_flightAction.Text = "0"
        Me.Lab_flightAction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10001
        '
        Me.Label10001.BackColor = System.Drawing.Color.Transparent
        Me.Label10001.ForeColor = System.Drawing.Color.Black
        Me.Label10001.Location = New System.Drawing.Point(881, 353)
        Me.Label10001.Name = "Label10001"
        Me.Label10001.Size = New System.Drawing.Size(116, 15)
        Me.Label10001.TabIndex = 403
        Me.Label10001.Text = "flightAction"
        Me.Label10001.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SteelBlue
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(344, 659)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 26)
        Me.Button1.TabIndex = 407
        Me.Button1.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Button1, " Klick legt Startposition der Range fest ")
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.SteelBlue
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(868, 659)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 26)
        Me.Button2.TabIndex = 408
        Me.Button2.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Button2, " Klick legt Endposition der Range fest ")
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Maroon
        Me.Label114.Location = New System.Drawing.Point(448, 685)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(416, 16)
        Me.Label114.TabIndex = 411
        Me.Label114.Text = "0"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label114, " aktuelle Datensatzposition ")
        Me.Label114.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(576, 197)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 15)
        Me.Label7.TabIndex = 419
        Me.Label7.Text = "velD"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label7, " Meter / Sekunde." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Unterschied zwischen der Geschwindigkeit, die aus aufeinanderfolgenden GPS-Koordinaten berechnet wurde," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " und Geschwindigkeit berechnet aus IMU-Sensoren (velH)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(576, 213)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 15)
        Me.Label12.TabIndex = 427
        Me.Label12.Text = "velH"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label12, " Meter / Sekunde." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Unterschied zwischen der Geschwindigkeit, die aus aufeinanderfolgenden GPS-Koordinaten berechnet wurde," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " und Geschwindigkeit berechnet aus IMU-Sensoren (velH)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(576, 229)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 15)
        Me.Label13.TabIndex = 429
        Me.Label13.Text = "velGPS-H"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label13, " Meter / Sekunde." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Unterschied zwischen der Geschwindigkeit, die aus aufeinanderfolgenden GPS-Koordinaten berechnet wurde," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " und Geschwindigkeit berechnet aus IMU-Sensoren (velH)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Lab_velD
        '
        Me.Lab_velD.BackColor = System.Drawing.Color.Transparent
        Me.Lab_velD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_velD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_velD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_velD.Location = New System.Drawing.Point(732, 197)
        Me.Lab_velD.Name = "Lab_velD"
        Me.Lab_velD.Size = New System.Drawing.Size(138, 15)
        Me.Lab_velD.TabIndex = 420
        Me.Lab_velD.Text = "0"
        Me.Lab_velD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_velD, " Sinkgeschwindigkeit in m/s ")
        '
        'Lab_Accel
        '
        Me.Lab_Accel.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Accel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Accel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Accel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Accel.Location = New System.Drawing.Point(200, 561)
        Me.Lab_Accel.Name = "Lab_Accel"
        Me.Lab_Accel.Size = New System.Drawing.Size(143, 15)
        Me.Lab_Accel.TabIndex = 426
        Me.Lab_Accel.Text = "0"
        Me.Lab_Accel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Accel, " Beschleunigung ")
        '
        'Lab_VoltSpread
        '
        Me.Lab_VoltSpread.BackColor = System.Drawing.Color.Transparent
        Me.Lab_VoltSpread.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_VoltSpread.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_VoltSpread.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_VoltSpread.Location = New System.Drawing.Point(445, 513)
        Me.Lab_VoltSpread.Name = "Lab_VoltSpread"
        Me.Lab_VoltSpread.Size = New System.Drawing.Size(122, 15)
        Me.Lab_VoltSpread.TabIndex = 444
        Me.Lab_VoltSpread.Text = "0"
        Me.Lab_VoltSpread.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_VoltSpread, " Zellspannungsunterschied zwischen den Zellen ")
        '
        'Lab_Datcon
        '
        Me.Lab_Datcon.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Datcon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Datcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Datcon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lab_Datcon.Location = New System.Drawing.Point(1004, 149)
        Me.Lab_Datcon.Name = "Lab_Datcon"
        Me.Lab_Datcon.Size = New System.Drawing.Size(140, 15)
        Me.Lab_Datcon.TabIndex = 452
        Me.Lab_Datcon.Text = "unbekannt"
        Me.Lab_Datcon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Lab_Datcon, " Enthlt die DatCon Version mit der die Telemetriedatei konvertiert wurde ")
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(346, 661)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(98, 22)
        Me.Label111.TabIndex = 409
        Me.Label111.Text = "0"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(870, 661)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(98, 22)
        Me.Label113.TabIndex = 410
        Me.Label113.Text = "0"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Statistikabfragedialog
        '
        Me.Statistikabfragedialog.BackColor = System.Drawing.Color.SteelBlue
        Me.Statistikabfragedialog.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Statistikabfragedialog.Controls.Add(Me.PictureBox1)
        Me.Statistikabfragedialog.Controls.Add(Me.CheckBox3)
        Me.Statistikabfragedialog.Controls.Add(Me.CheckBox2)
    End Sub

End Class
