<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Controller
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ProgressBar10 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar11 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar12 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar13 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar9 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar7 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Funkkontakt_verloren = New System.Windows.Forms.Panel()
        Me.Label457 = New System.Windows.Forms.Label()
        Me.Label456 = New System.Windows.Forms.Label()
        Me.Label447 = New System.Windows.Forms.Label()
        Me.Label446 = New System.Windows.Forms.Label()
        Me.Label445 = New System.Windows.Forms.Label()
        Me.Label444 = New System.Windows.Forms.Label()
        Me.Label443 = New System.Windows.Forms.Label()
        Me.Label442 = New System.Windows.Forms.Label()
        Me.Label441 = New System.Windows.Forms.Label()
        Me.Label440 = New System.Windows.Forms.Label()
        Me.connected = New System.Windows.Forms.Label()
        Me.Label367 = New System.Windows.Forms.Label()
        Me.Label366 = New System.Windows.Forms.Label()
        Me.Label365 = New System.Windows.Forms.Label()
        Me.Label364 = New System.Windows.Forms.Label()
        Me.Label363 = New System.Windows.Forms.Label()
        Me.Label362 = New System.Windows.Forms.Label()
        Me.Label361 = New System.Windows.Forms.Label()
        Me.Label360 = New System.Windows.Forms.Label()
        Me.Label359 = New System.Windows.Forms.Label()
        Me.Label354 = New System.Windows.Forms.Label()
        Me.Label341 = New System.Windows.Forms.Label()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PfeilRotLinks = New System.Windows.Forms.PictureBox()
        Me.R8 = New System.Windows.Forms.PictureBox()
        Me.C_Auf = New System.Windows.Forms.PictureBox()
        Me.C_NickVor = New System.Windows.Forms.PictureBox()
        Me.L5 = New System.Windows.Forms.PictureBox()
        Me.R2 = New System.Windows.Forms.PictureBox()
        Me.R10 = New System.Windows.Forms.PictureBox()
        Me.R5 = New System.Windows.Forms.PictureBox()
        Me.L2 = New System.Windows.Forms.PictureBox()
        Me.L8 = New System.Windows.Forms.PictureBox()
        Me.L10 = New System.Windows.Forms.PictureBox()
        Me.C_NickZuruck = New System.Windows.Forms.PictureBox()
        Me.C_ab = New System.Windows.Forms.PictureBox()
        Me.C_NeigRechts = New System.Windows.Forms.PictureBox()
        Me.C_GierRechts = New System.Windows.Forms.PictureBox()
        Me.C_NeigLinks = New System.Windows.Forms.PictureBox()
        Me.C_GierLinks = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PfeilRotRechts = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.WHinweis = New System.Windows.Forms.Label()
        Me.Voltagelow = New System.Windows.Forms.Label()
        Me.PMode = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Funkkontakt_verloren.SuspendLayout()
        CType(Me.PfeilRotLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Auf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_NickVor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_NickZuruck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_ab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_NeigRechts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_GierRechts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_NeigLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_GierLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PfeilRotRechts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressBar10
        '
        Me.ProgressBar10.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar10.Location = New System.Drawing.Point(21, 220)
        Me.ProgressBar10.Name = "ProgressBar10"
        Me.ProgressBar10.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar10.Step = 1
        Me.ProgressBar10.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar10.TabIndex = 378
        '
        'ProgressBar11
        '
        Me.ProgressBar11.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar11.Location = New System.Drawing.Point(21, 190)
        Me.ProgressBar11.Name = "ProgressBar11"
        Me.ProgressBar11.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar11.Step = 1
        Me.ProgressBar11.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar11.TabIndex = 377
        '
        'ProgressBar12
        '
        Me.ProgressBar12.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar12.Location = New System.Drawing.Point(21, 160)
        Me.ProgressBar12.Name = "ProgressBar12"
        Me.ProgressBar12.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar12.Step = 1
        Me.ProgressBar12.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar12.TabIndex = 376
        '
        'ProgressBar13
        '
        Me.ProgressBar13.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar13.Location = New System.Drawing.Point(21, 130)
        Me.ProgressBar13.Name = "ProgressBar13"
        Me.ProgressBar13.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar13.Step = 1
        Me.ProgressBar13.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar13.TabIndex = 375
        '
        'ProgressBar9
        '
        Me.ProgressBar9.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar9.Location = New System.Drawing.Point(418, 220)
        Me.ProgressBar9.Name = "ProgressBar9"
        Me.ProgressBar9.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar9.Step = 1
        Me.ProgressBar9.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar9.TabIndex = 374
        '
        'ProgressBar7
        '
        Me.ProgressBar7.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar7.Location = New System.Drawing.Point(418, 190)
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar7.Step = 1
        Me.ProgressBar7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar7.TabIndex = 373
        '
        'ProgressBar6
        '
        Me.ProgressBar6.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar6.Location = New System.Drawing.Point(418, 160)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar6.Step = 1
        Me.ProgressBar6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar6.TabIndex = 372
        '
        'ProgressBar2
        '
        Me.ProgressBar2.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar2.Location = New System.Drawing.Point(418, 130)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar2.Step = 1
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 371
        '
        'Funkkontakt_verloren
        '
        Me.Funkkontakt_verloren.BackColor = System.Drawing.Color.Khaki
        Me.Funkkontakt_verloren.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Funkkontakt_verloren.Controls.Add(Me.Label457)
        Me.Funkkontakt_verloren.Controls.Add(Me.Label456)
        Me.Funkkontakt_verloren.Location = New System.Drawing.Point(402, 4)
        Me.Funkkontakt_verloren.Name = "Funkkontakt_verloren"
        Me.Funkkontakt_verloren.Size = New System.Drawing.Size(130, 94)
        Me.Funkkontakt_verloren.TabIndex = 328
        Me.Funkkontakt_verloren.Visible = False
        '
        'Label457
        '
        Me.Label457.BackColor = System.Drawing.Color.Transparent
        Me.Label457.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.ForeColor = System.Drawing.Color.Black
        Me.Label457.Location = New System.Drawing.Point(12, 42)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(104, 38)
        Me.Label457.TabIndex = 319
        Me.Label457.Text = "Funkkontakt verloren "
        Me.Label457.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label456
        '
        Me.Label456.BackColor = System.Drawing.Color.Red
        Me.Label456.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.ForeColor = System.Drawing.Color.Khaki
        Me.Label456.Location = New System.Drawing.Point(4, 12)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(120, 29)
        Me.Label456.TabIndex = 318
        Me.Label456.Text = "WARNUNG"
        Me.Label456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label447
        '
        Me.Label447.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.ForeColor = System.Drawing.Color.Black
        Me.Label447.Location = New System.Drawing.Point(416, 178)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(40, 13)
        Me.Label447.TabIndex = 362
        Me.Label447.Text = "000.00%"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label446
        '
        Me.Label446.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.ForeColor = System.Drawing.Color.Black
        Me.Label446.Location = New System.Drawing.Point(416, 148)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(40, 13)
        Me.Label446.TabIndex = 361
        Me.Label446.Text = "000.00%"
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label445
        '
        Me.Label445.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.ForeColor = System.Drawing.Color.Black
        Me.Label445.Location = New System.Drawing.Point(103, 178)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(40, 13)
        Me.Label445.TabIndex = 360
        Me.Label445.Text = "000.00%"
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label444
        '
        Me.Label444.BackColor = System.Drawing.Color.Transparent
        Me.Label444.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.ForeColor = System.Drawing.Color.Black
        Me.Label444.Location = New System.Drawing.Point(103, 148)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(40, 13)
        Me.Label444.TabIndex = 359
        Me.Label444.Text = "000.00%"
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label443
        '
        Me.Label443.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.ForeColor = System.Drawing.Color.Black
        Me.Label443.Location = New System.Drawing.Point(416, 118)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(40, 13)
        Me.Label443.TabIndex = 358
        Me.Label443.Text = "000.00%"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label442
        '
        Me.Label442.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label442.ForeColor = System.Drawing.Color.Black
        Me.Label442.Location = New System.Drawing.Point(416, 208)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(40, 13)
        Me.Label442.TabIndex = 357
        Me.Label442.Text = "000.00%"
        Me.Label442.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label441
        '
        Me.Label441.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.ForeColor = System.Drawing.Color.Black
        Me.Label441.Location = New System.Drawing.Point(103, 208)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(40, 13)
        Me.Label441.TabIndex = 356
        Me.Label441.Text = "000.00%"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label440
        '
        Me.Label440.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.ForeColor = System.Drawing.Color.Black
        Me.Label440.Location = New System.Drawing.Point(103, 118)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(40, 13)
        Me.Label440.TabIndex = 355
        Me.Label440.Text = "000.00%"
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'connected
        '
        Me.connected.BackColor = System.Drawing.Color.Red
        Me.connected.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.connected.ForeColor = System.Drawing.Color.Khaki
        Me.connected.Location = New System.Drawing.Point(239, 101)
        Me.connected.Name = "connected"
        Me.connected.Size = New System.Drawing.Size(90, 20)
        Me.connected.TabIndex = 354
        Me.connected.Text = "No Connected"
        Me.connected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label367
        '
        Me.Label367.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.Location = New System.Drawing.Point(265, 70)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(42, 13)
        Me.Label367.TabIndex = 353
        Me.Label367.Text = "Height"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label366
        '
        Me.Label366.BackColor = System.Drawing.Color.Black
        Me.Label366.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label366.Location = New System.Drawing.Point(255, 83)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(62, 18)
        Me.Label366.TabIndex = 352
        Me.Label366.Text = "000"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label365
        '
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.Black
        Me.Label365.Location = New System.Drawing.Point(469, 206)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(96, 13)
        Me.Label365.TabIndex = 351
        Me.Label365.Text = "Höhenr. rückw"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label364
        '
        Me.Label364.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.Black
        Me.Label364.Location = New System.Drawing.Point(469, 177)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(90, 13)
        Me.Label364.TabIndex = 350
        Me.Label364.Text = "Querr. links"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label363
        '
        Me.Label363.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.ForeColor = System.Drawing.Color.Black
        Me.Label363.Location = New System.Drawing.Point(469, 146)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(90, 13)
        Me.Label363.TabIndex = 349
        Me.Label363.Text = "Querr. rechts"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label362
        '
        Me.Label362.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.Black
        Me.Label362.Location = New System.Drawing.Point(469, 116)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(90, 13)
        Me.Label362.TabIndex = 348
        Me.Label362.Text = "Höhenr. vorw"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label361
        '
        Me.Label361.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.Black
        Me.Label361.Location = New System.Drawing.Point(12, 206)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(84, 13)
        Me.Label361.TabIndex = 347
        Me.Label361.Text = "Sinken"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label360
        '
        Me.Label360.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.Black
        Me.Label360.Location = New System.Drawing.Point(12, 176)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(84, 13)
        Me.Label360.TabIndex = 346
        Me.Label360.Text = "Drehe rechts"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label359
        '
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.ForeColor = System.Drawing.Color.Black
        Me.Label359.Location = New System.Drawing.Point(12, 146)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(84, 13)
        Me.Label359.TabIndex = 345
        Me.Label359.Text = "Drehe links"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label354
        '
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.ForeColor = System.Drawing.Color.Black
        Me.Label354.Location = New System.Drawing.Point(12, 115)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(84, 13)
        Me.Label354.TabIndex = 344
        Me.Label354.Text = "Steigen"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label341
        '
        Me.Label341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label341.Location = New System.Drawing.Point(281, 216)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(40, 29)
        Me.Label341.TabIndex = 343
        Me.Label341.Text = "HP"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label279
        '
        Me.Label279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label279.Location = New System.Drawing.Point(237, 216)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(42, 29)
        Me.Label279.TabIndex = 342
        Me.Label279.Text = "FLY"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label278
        '
        Me.Label278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label278.Location = New System.Drawing.Point(191, 216)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(44, 29)
        Me.Label278.TabIndex = 341
        Me.Label278.Text = "ON"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label278, " Record Start ")
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = My.Resources.Resources.Standart2
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 48)
        Me.Button1.TabIndex = 381
        Me.ToolTip1.SetToolTip(Me.Button1, " Setzt Fenster auf Standartgröße ")
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(323, 216)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 29)
        Me.Label1.TabIndex = 382
        Me.Label1.Text = "AUTO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PfeilRotLinks
        '
        Me.PfeilRotLinks.BackgroundImage = My.Resources.Resources.Pfeil3rotrechts_transp
        Me.PfeilRotLinks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PfeilRotLinks.Location = New System.Drawing.Point(240, 168)
        Me.PfeilRotLinks.Name = "PfeilRotLinks"
        Me.PfeilRotLinks.Size = New System.Drawing.Size(30, 25)
        Me.PfeilRotLinks.TabIndex = 380
        Me.PfeilRotLinks.TabStop = False
        Me.PfeilRotLinks.Visible = False
        '
        'R8
        '
        Me.R8.BackgroundImage = My.Resources.Resources.Pfeil3blau
        Me.R8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.R8.Location = New System.Drawing.Point(299, 168)
        Me.R8.Name = "R8"
        Me.R8.Size = New System.Drawing.Size(28, 26)
        Me.R8.TabIndex = 369
        Me.R8.TabStop = False
        Me.R8.Visible = False
        '
        'C_Auf
        '
        Me.C_Auf.BackColor = System.Drawing.Color.Transparent
        Me.C_Auf.BackgroundImage = My.Resources.Resources.Pfeile6blau
        Me.C_Auf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C_Auf.Location = New System.Drawing.Point(220, 102)
        Me.C_Auf.Name = "C_Auf"
        Me.C_Auf.Size = New System.Drawing.Size(25, 38)
        Me.C_Auf.TabIndex = 337
        Me.C_Auf.TabStop = False
        Me.C_Auf.Visible = False
        '
        'C_NickVor
        '
        Me.C_NickVor.BackgroundImage = My.Resources.Resources.Pfeile6blau
        Me.C_NickVor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C_NickVor.Location = New System.Drawing.Point(327, 102)
        Me.C_NickVor.Name = "C_NickVor"
        Me.C_NickVor.Size = New System.Drawing.Size(22, 38)
        Me.C_NickVor.TabIndex = 338
        Me.C_NickVor.TabStop = False
        Me.C_NickVor.Visible = False
        '
        'L5
        '
        Me.L5.BackgroundImage = My.Resources.Resources.Pfeil1blau
        Me.L5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.L5.Location = New System.Drawing.Point(240, 168)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(30, 25)
        Me.L5.TabIndex = 363
        Me.L5.TabStop = False
        Me.L5.Visible = False
        '
        'R2
        '
        Me.R2.BackgroundImage = My.Resources.Resources.Pfeile7blau
        Me.R2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.R2.Location = New System.Drawing.Point(350, 122)
        Me.R2.Name = "R2"
        Me.R2.Size = New System.Drawing.Size(26, 24)
        Me.R2.TabIndex = 370
        Me.R2.TabStop = False
        Me.R2.Visible = False
        '
        'R10
        '
        Me.R10.BackgroundImage = My.Resources.Resources.Pfeile5blau
        Me.R10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.R10.Location = New System.Drawing.Point(299, 122)
        Me.R10.Name = "R10"
        Me.R10.Size = New System.Drawing.Size(28, 24)
        Me.R10.TabIndex = 368
        Me.R10.TabStop = False
        Me.R10.Visible = False
        '
        'R5
        '
        Me.R5.BackgroundImage = My.Resources.Resources.Pfeil1blau
        Me.R5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.R5.Location = New System.Drawing.Point(346, 168)
        Me.R5.Name = "R5"
        Me.R5.Size = New System.Drawing.Size(30, 25)
        Me.R5.TabIndex = 367
        Me.R5.TabStop = False
        Me.R5.Visible = False
        '
        'L2
        '
        Me.L2.BackgroundImage = My.Resources.Resources.Pfeile7blau
        Me.L2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.L2.Location = New System.Drawing.Point(243, 122)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(26, 24)
        Me.L2.TabIndex = 366
        Me.L2.TabStop = False
        Me.L2.Visible = False
        '
        'L8
        '
        Me.L8.BackgroundImage = My.Resources.Resources.Pfeil3blau
        Me.L8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.L8.Location = New System.Drawing.Point(193, 168)
        Me.L8.Name = "L8"
        Me.L8.Size = New System.Drawing.Size(28, 26)
        Me.L8.TabIndex = 365
        Me.L8.TabStop = False
        Me.L8.Visible = False
        '
        'L10
        '
        Me.L10.BackgroundImage = My.Resources.Resources.Pfeile5blau
        Me.L10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.L10.Location = New System.Drawing.Point(194, 122)
        Me.L10.Name = "L10"
        Me.L10.Size = New System.Drawing.Size(28, 24)
        Me.L10.TabIndex = 364
        Me.L10.TabStop = False
        Me.L10.Visible = False
        '
        'C_NickZuruck
        '
        Me.C_NickZuruck.BackgroundImage = My.Resources.Resources.Pfeil2blau
        Me.C_NickZuruck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C_NickZuruck.Location = New System.Drawing.Point(322, 175)
        Me.C_NickZuruck.Name = "C_NickZuruck"
        Me.C_NickZuruck.Size = New System.Drawing.Size(28, 38)
        Me.C_NickZuruck.TabIndex = 340
        Me.C_NickZuruck.TabStop = False
        Me.C_NickZuruck.Visible = False
        '
        'C_ab
        '
        Me.C_ab.BackgroundImage = My.Resources.Resources.Pfeil2blau
        Me.C_ab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C_ab.Location = New System.Drawing.Point(218, 176)
        Me.C_ab.Name = "C_ab"
        Me.C_ab.Size = New System.Drawing.Size(28, 38)
        Me.C_ab.TabIndex = 339
        Me.C_ab.TabStop = False
        Me.C_ab.Visible = False
        '
        'C_NeigRechts
        '
        Me.C_NeigRechts.BackgroundImage = My.Resources.Resources.Pfeile8blau
        Me.C_NeigRechts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C_NeigRechts.Location = New System.Drawing.Point(352, 146)
        Me.C_NeigRechts.Name = "C_NeigRechts"
        Me.C_NeigRechts.Size = New System.Drawing.Size(38, 24)
        Me.C_NeigRechts.TabIndex = 336
        Me.C_NeigRechts.TabStop = False
        Me.C_NeigRechts.Visible = False
        '
        'C_GierRechts
        '
        Me.C_GierRechts.BackgroundImage = My.Resources.Resources.Pfeile8blau
        Me.C_GierRechts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C_GierRechts.Location = New System.Drawing.Point(246, 146)
        Me.C_GierRechts.Name = "C_GierRechts"
        Me.C_GierRechts.Size = New System.Drawing.Size(38, 24)
        Me.C_GierRechts.TabIndex = 335
        Me.C_GierRechts.TabStop = False
        Me.C_GierRechts.Visible = False
        '
        'C_NeigLinks
        '
        Me.C_NeigLinks.BackgroundImage = My.Resources.Resources.Pfeil4blau
        Me.C_NeigLinks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C_NeigLinks.Location = New System.Drawing.Point(284, 146)
        Me.C_NeigLinks.Name = "C_NeigLinks"
        Me.C_NeigLinks.Size = New System.Drawing.Size(38, 24)
        Me.C_NeigLinks.TabIndex = 334
        Me.C_NeigLinks.TabStop = False
        Me.C_NeigLinks.Visible = False
        '
        'C_GierLinks
        '
        Me.C_GierLinks.BackgroundImage = My.Resources.Resources.Pfeil4blau
        Me.C_GierLinks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C_GierLinks.Location = New System.Drawing.Point(180, 146)
        Me.C_GierLinks.Name = "C_GierLinks"
        Me.C_GierLinks.Size = New System.Drawing.Size(38, 24)
        Me.C_GierLinks.TabIndex = 333
        Me.C_GierLinks.TabStop = False
        Me.C_GierLinks.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.funke_grau_transp
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(160, 16)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(248, 244)
        Me.PictureBox4.TabIndex = 327
        Me.PictureBox4.TabStop = False
        '
        'PfeilRotRechts
        '
        Me.PfeilRotRechts.BackgroundImage = My.Resources.Resources.Pfeil3rotlinks_transp
        Me.PfeilRotRechts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PfeilRotRechts.Location = New System.Drawing.Point(299, 168)
        Me.PfeilRotRechts.Name = "PfeilRotRechts"
        Me.PfeilRotRechts.Size = New System.Drawing.Size(28, 26)
        Me.PfeilRotRechts.TabIndex = 379
        Me.PfeilRotRechts.TabStop = False
        Me.PfeilRotRechts.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.SteelBlue
        Me.Button2.Location = New System.Drawing.Point(238, 292)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 26)
        Me.Button2.TabIndex = 383
        Me.Button2.Text = "&Schließen"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'WHinweis
        '
        Me.WHinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WHinweis.Location = New System.Drawing.Point(20, 264)
        Me.WHinweis.Name = "WHinweis"
        Me.WHinweis.Size = New System.Drawing.Size(524, 20)
        Me.WHinweis.TabIndex = 384
        Me.WHinweis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Voltagelow
        '
        Me.Voltagelow.BackColor = System.Drawing.Color.OrangeRed
        Me.Voltagelow.ForeColor = System.Drawing.Color.Gold
        Me.Voltagelow.Location = New System.Drawing.Point(248, 195)
        Me.Voltagelow.Name = "Voltagelow"
        Me.Voltagelow.Size = New System.Drawing.Size(72, 19)
        Me.Voltagelow.TabIndex = 385
        Me.Voltagelow.Text = "Voltage Low"
        Me.Voltagelow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Voltagelow.Visible = False
        '
        'PMode
        '
        Me.PMode.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMode.ForeColor = System.Drawing.Color.ForestGreen
        Me.PMode.Location = New System.Drawing.Point(66, 50)
        Me.PMode.Name = "PMode"
        Me.PMode.Size = New System.Drawing.Size(32, 38)
        Me.PMode.TabIndex = 386
        Me.PMode.Text = "P"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(62, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 387
        Me.Label3.Text = "Mode"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Controller
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(571, 324)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PMode)
        Me.Controls.Add(Me.Voltagelow)
        Me.Controls.Add(Me.WHinweis)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PfeilRotRechts)
        Me.Controls.Add(Me.PfeilRotLinks)
        Me.Controls.Add(Me.R8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.C_Auf)
        Me.Controls.Add(Me.C_NickVor)
        Me.Controls.Add(Me.connected)
        Me.Controls.Add(Me.L5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ProgressBar10)
        Me.Controls.Add(Me.ProgressBar11)
        Me.Controls.Add(Me.ProgressBar12)
        Me.Controls.Add(Me.ProgressBar13)
        Me.Controls.Add(Me.ProgressBar9)
        Me.Controls.Add(Me.ProgressBar7)
        Me.Controls.Add(Me.ProgressBar6)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.Funkkontakt_verloren)
        Me.Controls.Add(Me.Label447)
        Me.Controls.Add(Me.Label446)
        Me.Controls.Add(Me.Label445)
        Me.Controls.Add(Me.Label444)
        Me.Controls.Add(Me.Label443)
        Me.Controls.Add(Me.Label442)
        Me.Controls.Add(Me.Label441)
        Me.Controls.Add(Me.Label440)
        Me.Controls.Add(Me.Label367)
        Me.Controls.Add(Me.Label366)
        Me.Controls.Add(Me.Label365)
        Me.Controls.Add(Me.Label364)
        Me.Controls.Add(Me.Label363)
        Me.Controls.Add(Me.Label362)
        Me.Controls.Add(Me.Label361)
        Me.Controls.Add(Me.Label360)
        Me.Controls.Add(Me.Label359)
        Me.Controls.Add(Me.Label354)
        Me.Controls.Add(Me.Label341)
        Me.Controls.Add(Me.Label279)
        Me.Controls.Add(Me.Label278)
        Me.Controls.Add(Me.R2)
        Me.Controls.Add(Me.R10)
        Me.Controls.Add(Me.R5)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.L8)
        Me.Controls.Add(Me.L10)
        Me.Controls.Add(Me.C_NickZuruck)
        Me.Controls.Add(Me.C_ab)
        Me.Controls.Add(Me.C_NeigRechts)
        Me.Controls.Add(Me.C_GierRechts)
        Me.Controls.Add(Me.C_NeigLinks)
        Me.Controls.Add(Me.C_GierLinks)
        Me.Controls.Add(Me.PictureBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(430, 240)
        Me.Name = "Controller"
        Me.Text = "Controller"
        Me.TopMost = True
        Me.Funkkontakt_verloren.ResumeLayout(False)
        CType(Me.PfeilRotLinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Auf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_NickVor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_NickZuruck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_ab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_NeigRechts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_GierRechts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_NeigLinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_GierLinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PfeilRotRechts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PfeilRotLinks As PictureBox
    Friend WithEvents PfeilRotRechts As PictureBox
    Friend WithEvents ProgressBar10 As ProgressBar
    Friend WithEvents ProgressBar11 As ProgressBar
    Friend WithEvents ProgressBar12 As ProgressBar
    Friend WithEvents ProgressBar13 As ProgressBar
    Friend WithEvents ProgressBar9 As ProgressBar
    Friend WithEvents ProgressBar7 As ProgressBar
    Friend WithEvents ProgressBar6 As ProgressBar
    Friend WithEvents ProgressBar2 As ProgressBar
    Friend WithEvents Funkkontakt_verloren As Panel
    Friend WithEvents Label457 As Label
    Friend WithEvents Label456 As Label
    Friend WithEvents Label447 As Label
    Friend WithEvents Label446 As Label
    Friend WithEvents Label445 As Label
    Friend WithEvents Label444 As Label
    Friend WithEvents Label443 As Label
    Friend WithEvents Label442 As Label
    Friend WithEvents Label441 As Label
    Friend WithEvents Label440 As Label
    Friend WithEvents connected As Label
    Friend WithEvents Label367 As Label
    Friend WithEvents Label366 As Label
    Friend WithEvents Label365 As Label
    Friend WithEvents Label364 As Label
    Friend WithEvents Label363 As Label
    Friend WithEvents Label362 As Label
    Friend WithEvents Label361 As Label
    Friend WithEvents Label360 As Label
    Friend WithEvents Label359 As Label
    Friend WithEvents Label354 As Label
    Friend WithEvents Label341 As Label
    Friend WithEvents Label279 As Label
    Friend WithEvents Label278 As Label
    Friend WithEvents R2 As PictureBox
    Friend WithEvents R8 As PictureBox
    Friend WithEvents R10 As PictureBox
    Friend WithEvents R5 As PictureBox
    Friend WithEvents L2 As PictureBox
    Friend WithEvents L8 As PictureBox
    Friend WithEvents L10 As PictureBox
    Friend WithEvents L5 As PictureBox
    Friend WithEvents C_NickZuruck As PictureBox
    Friend WithEvents C_ab As PictureBox
    Friend WithEvents C_NickVor As PictureBox
    Friend WithEvents C_Auf As PictureBox
    Friend WithEvents C_NeigRechts As PictureBox
    Friend WithEvents C_GierRechts As PictureBox
    Friend WithEvents C_NeigLinks As PictureBox
    Friend WithEvents C_GierLinks As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label1 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents WHinweis As Label
    Friend WithEvents Voltagelow As Label
    Friend WithEvents PMode As Label
    Friend WithEvents Label3 As Label
End Class
