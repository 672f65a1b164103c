<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Energie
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Energie))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ProgressBar5 = New System.Windows.Forms.ProgressBar()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Volt5 = New System.Windows.Forms.ProgressBar()
        Me.Volt6 = New System.Windows.Forms.ProgressBar()
        Me.Volt4 = New System.Windows.Forms.ProgressBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.TempZeiger = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Volt2 = New System.Windows.Forms.ProgressBar()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Volt3 = New System.Windows.Forms.ProgressBar()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Volt1 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar8 = New System.Windows.Forms.ProgressBar()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Panel61)
        Me.GroupBox4.Controls.Add(Me.PictureBox1)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.ProgressBar1)
        Me.GroupBox4.Controls.Add(Me.ProgressBar2)
        Me.GroupBox4.Controls.Add(Me.ProgressBar3)
        Me.GroupBox4.Controls.Add(Me.Panel17)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Panel18)
        Me.GroupBox4.Controls.Add(Me.Panel19)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Panel20)
        Me.GroupBox4.Controls.Add(Me.Panel21)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Panel22)
        Me.GroupBox4.Controls.Add(Me.Panel33)
        Me.GroupBox4.Controls.Add(Me.Panel38)
        Me.GroupBox4.Controls.Add(Me.Panel39)
        Me.GroupBox4.Controls.Add(Me.Panel40)
        Me.GroupBox4.Controls.Add(Me.Panel41)
        Me.GroupBox4.Controls.Add(Me.Panel42)
        Me.GroupBox4.Controls.Add(Me.Panel43)
        Me.GroupBox4.Controls.Add(Me.Panel44)
        Me.GroupBox4.Controls.Add(Me.Panel45)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.ProgressBar4)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.ProgressBar5)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.ProgressBar6)
        Me.GroupBox4.Controls.Add(Me.Panel46)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Panel47)
        Me.GroupBox4.Controls.Add(Me.Panel48)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Panel49)
        Me.GroupBox4.Controls.Add(Me.Panel50)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Panel51)
        Me.GroupBox4.Controls.Add(Me.Panel52)
        Me.GroupBox4.Controls.Add(Me.Panel53)
        Me.GroupBox4.Controls.Add(Me.Panel54)
        Me.GroupBox4.Controls.Add(Me.Panel55)
        Me.GroupBox4.Controls.Add(Me.Panel56)
        Me.GroupBox4.Controls.Add(Me.Panel57)
        Me.GroupBox4.Controls.Add(Me.Panel58)
        Me.GroupBox4.Controls.Add(Me.Panel59)
        Me.GroupBox4.Controls.Add(Me.Panel60)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Volt5)
        Me.GroupBox4.Controls.Add(Me.Volt6)
        Me.GroupBox4.Controls.Add(Me.Volt4)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Panel1)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Panel3)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Panel4)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Panel5)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Panel6)
        Me.GroupBox4.Controls.Add(Me.Panel7)
        Me.GroupBox4.Controls.Add(Me.Panel8)
        Me.GroupBox4.Controls.Add(Me.Panel9)
        Me.GroupBox4.Controls.Add(Me.Panel10)
        Me.GroupBox4.Controls.Add(Me.Panel11)
        Me.GroupBox4.Controls.Add(Me.Panel12)
        Me.GroupBox4.Controls.Add(Me.Panel13)
        Me.GroupBox4.Controls.Add(Me.Panel15)
        Me.GroupBox4.Controls.Add(Me.Panel16)
        Me.GroupBox4.Controls.Add(Me.TempZeiger)
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.Label287)
        Me.GroupBox4.Controls.Add(Me.Label270)
        Me.GroupBox4.Controls.Add(Me.Label269)
        Me.GroupBox4.Controls.Add(Me.Label166)
        Me.GroupBox4.Controls.Add(Me.Label167)
        Me.GroupBox4.Controls.Add(Me.PictureBox8)
        Me.GroupBox4.Controls.Add(Me.Volt2)
        Me.GroupBox4.Controls.Add(Me.Label230)
        Me.GroupBox4.Controls.Add(Me.Volt3)
        Me.GroupBox4.Controls.Add(Me.Label231)
        Me.GroupBox4.Controls.Add(Me.Volt1)
        Me.GroupBox4.Controls.Add(Me.ProgressBar8)
        Me.GroupBox4.Controls.Add(Me.Label201)
        Me.GroupBox4.Controls.Add(Me.Panel34)
        Me.GroupBox4.Controls.Add(Me.Label200)
        Me.GroupBox4.Controls.Add(Me.Panel35)
        Me.GroupBox4.Controls.Add(Me.Label199)
        Me.GroupBox4.Controls.Add(Me.Panel36)
        Me.GroupBox4.Controls.Add(Me.Label198)
        Me.GroupBox4.Controls.Add(Me.Panel37)
        Me.GroupBox4.Controls.Add(Me.Label197)
        Me.GroupBox4.Controls.Add(Me.Panel29)
        Me.GroupBox4.Controls.Add(Me.Label196)
        Me.GroupBox4.Controls.Add(Me.Panel30)
        Me.GroupBox4.Controls.Add(Me.Panel31)
        Me.GroupBox4.Controls.Add(Me.Panel32)
        Me.GroupBox4.Controls.Add(Me.Panel14)
        Me.GroupBox4.Controls.Add(Me.Panel24)
        Me.GroupBox4.Controls.Add(Me.Panel23)
        Me.GroupBox4.Controls.Add(Me.Panel25)
        Me.GroupBox4.Controls.Add(Me.Panel26)
        Me.GroupBox4.Controls.Add(Me.Panel28)
        Me.GroupBox4.Controls.Add(Me.Panel27)
        Me.GroupBox4.Controls.Add(Me.Label194)
        Me.GroupBox4.Controls.Add(Me.Label195)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(9, 10)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(493, 544)
        Me.GroupBox4.TabIndex = 288
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Akkus"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(285, 355)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 403
        Me.Label13.Text = "Zelle4"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(285, 386)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 404
        Me.Label15.Text = "Zelle5"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(285, 418)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 405
        Me.Label17.Text = "Zelle6"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(285, 257)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 400
        Me.Label24.Text = "Zelle1"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(285, 288)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.TabIndex = 401
        Me.Label26.Text = "Zelle2"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(285, 320)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(45, 13)
        Me.Label28.TabIndex = 402
        Me.Label28.Text = "Zelle3"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.Maroon
        Me.Panel61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel61.Location = New System.Drawing.Point(286, 166)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(2, 40)
        Me.Panel61.TabIndex = 399
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Temperatur2grau
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Location = New System.Drawing.Point(276, 152)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(184, 74)
        Me.PictureBox1.TabIndex = 398
        Me.PictureBox1.TabStop = False
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label30.Location = New System.Drawing.Point(390, 228)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 13)
        Me.Label30.TabIndex = 397
        Me.Label30.Text = "0"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(276, 228)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(108, 13)
        Me.Label31.TabIndex = 396
        Me.Label31.Text = "batteryTemp(C)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightCoral
        Me.Label10.Location = New System.Drawing.Point(269, 418)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 12)
        Me.Label10.TabIndex = 395
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Gold
        Me.Label11.Location = New System.Drawing.Point(269, 384)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 12)
        Me.Label11.TabIndex = 394
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label12.Location = New System.Drawing.Point(269, 354)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 12)
        Me.Label12.TabIndex = 393
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar1.Location = New System.Drawing.Point(366, 380)
        Me.ProgressBar1.Maximum = 4400
        Me.ProgressBar1.Minimum = 3000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 377
        Me.ProgressBar1.Value = 3000
        '
        'ProgressBar2
        '
        Me.ProgressBar2.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar2.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar2.Location = New System.Drawing.Point(366, 412)
        Me.ProgressBar2.Maximum = 4400
        Me.ProgressBar2.Minimum = 3000
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar2.Step = 1
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 379
        Me.ProgressBar2.Value = 3000
        '
        'ProgressBar3
        '
        Me.ProgressBar3.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar3.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar3.Location = New System.Drawing.Point(366, 348)
        Me.ProgressBar3.Maximum = 4400
        Me.ProgressBar3.Minimum = 3000
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar3.Step = 1
        Me.ProgressBar3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar3.TabIndex = 375
        Me.ProgressBar3.Value = 3000
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Orange
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel17.Location = New System.Drawing.Point(404, 370)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(10, 5)
        Me.Panel17.TabIndex = 392
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label14.Location = New System.Drawing.Point(318, 354)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 13)
        Me.Label14.TabIndex = 370
        Me.Label14.Text = "0,00"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Lime
        Me.Panel18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel18.Location = New System.Drawing.Point(432, 370)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(39, 5)
        Me.Panel18.TabIndex = 391
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Green
        Me.Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel19.Location = New System.Drawing.Point(413, 370)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(20, 5)
        Me.Panel19.TabIndex = 390
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label16.Location = New System.Drawing.Point(318, 386)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 13)
        Me.Label16.TabIndex = 372
        Me.Label16.Text = "0,00"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Red
        Me.Panel20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel20.Location = New System.Drawing.Point(367, 370)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(39, 5)
        Me.Panel20.TabIndex = 389
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Orange
        Me.Panel21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel21.Location = New System.Drawing.Point(404, 402)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(10, 5)
        Me.Panel21.TabIndex = 388
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label18.Location = New System.Drawing.Point(318, 418)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 13)
        Me.Label18.TabIndex = 374
        Me.Label18.Text = "0,00"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Lime
        Me.Panel22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel22.Location = New System.Drawing.Point(432, 402)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(39, 5)
        Me.Panel22.TabIndex = 387
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Green
        Me.Panel33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel33.Location = New System.Drawing.Point(413, 402)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(20, 5)
        Me.Panel33.TabIndex = 386
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Red
        Me.Panel38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel38.Location = New System.Drawing.Point(367, 402)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(39, 5)
        Me.Panel38.TabIndex = 385
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Gray
        Me.Panel39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel39.Location = New System.Drawing.Point(467, 355)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(10, 11)
        Me.Panel39.TabIndex = 376
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Orange
        Me.Panel40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel40.Location = New System.Drawing.Point(403, 435)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(10, 5)
        Me.Panel40.TabIndex = 384
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.Gray
        Me.Panel41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel41.Location = New System.Drawing.Point(467, 387)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(10, 11)
        Me.Panel41.TabIndex = 378
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Lime
        Me.Panel42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel42.Location = New System.Drawing.Point(431, 435)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(39, 5)
        Me.Panel42.TabIndex = 383
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.Green
        Me.Panel43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel43.Location = New System.Drawing.Point(412, 435)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(20, 5)
        Me.Panel43.TabIndex = 382
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Gray
        Me.Panel44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel44.Location = New System.Drawing.Point(467, 419)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(10, 11)
        Me.Panel44.TabIndex = 380
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.Red
        Me.Panel45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel45.Location = New System.Drawing.Point(366, 435)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(39, 5)
        Me.Panel45.TabIndex = 381
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.IndianRed
        Me.Label19.Location = New System.Drawing.Point(270, 320)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 12)
        Me.Label19.TabIndex = 368
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Khaki
        Me.Label20.Location = New System.Drawing.Point(270, 286)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 12)
        Me.Label20.TabIndex = 367
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.LightBlue
        Me.Label21.Location = New System.Drawing.Point(270, 256)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 12)
        Me.Label21.TabIndex = 366
        '
        'ProgressBar4
        '
        Me.ProgressBar4.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar4.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar4.Location = New System.Drawing.Point(367, 282)
        Me.ProgressBar4.Maximum = 4400
        Me.ProgressBar4.Minimum = 3000
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar4.Step = 1
        Me.ProgressBar4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar4.TabIndex = 350
        Me.ProgressBar4.Value = 3000
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label22.Location = New System.Drawing.Point(372, 458)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 27)
        Me.Label22.TabIndex = 347
        Me.Label22.Text = "0"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar5
        '
        Me.ProgressBar5.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar5.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar5.Location = New System.Drawing.Point(367, 314)
        Me.ProgressBar5.Maximum = 4400
        Me.ProgressBar5.Minimum = 3000
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar5.Step = 1
        Me.ProgressBar5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar5.TabIndex = 352
        Me.ProgressBar5.Value = 3000
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(290, 458)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(75, 28)
        Me.Label23.TabIndex = 346
        Me.Label23.Text = "AKKU 2 voltSpread"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar6
        '
        Me.ProgressBar6.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar6.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar6.Location = New System.Drawing.Point(367, 250)
        Me.ProgressBar6.Maximum = 4400
        Me.ProgressBar6.Minimum = 3000
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar6.Step = 1
        Me.ProgressBar6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar6.TabIndex = 348
        Me.ProgressBar6.Value = 3000
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Orange
        Me.Panel46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel46.Location = New System.Drawing.Point(405, 272)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(10, 5)
        Me.Panel46.TabIndex = 365
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label25.Location = New System.Drawing.Point(319, 256)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 13)
        Me.Label25.TabIndex = 341
        Me.Label25.Text = "0,00"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.Lime
        Me.Panel47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel47.Location = New System.Drawing.Point(433, 272)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(39, 5)
        Me.Panel47.TabIndex = 364
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Green
        Me.Panel48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel48.Location = New System.Drawing.Point(414, 272)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(20, 5)
        Me.Panel48.TabIndex = 363
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label27.Location = New System.Drawing.Point(319, 288)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(46, 13)
        Me.Label27.TabIndex = 343
        Me.Label27.Text = "0,00"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.Red
        Me.Panel49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel49.Location = New System.Drawing.Point(368, 272)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(39, 5)
        Me.Panel49.TabIndex = 362
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.Orange
        Me.Panel50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel50.Location = New System.Drawing.Point(405, 304)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(10, 5)
        Me.Panel50.TabIndex = 361
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label29.Location = New System.Drawing.Point(319, 320)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(46, 13)
        Me.Label29.TabIndex = 345
        Me.Label29.Text = "0,00"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.Lime
        Me.Panel51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel51.Location = New System.Drawing.Point(433, 304)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(39, 5)
        Me.Panel51.TabIndex = 360
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.Green
        Me.Panel52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel52.Location = New System.Drawing.Point(414, 304)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(20, 5)
        Me.Panel52.TabIndex = 359
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.Red
        Me.Panel53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel53.Location = New System.Drawing.Point(368, 304)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(39, 5)
        Me.Panel53.TabIndex = 358
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.Gray
        Me.Panel54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel54.Location = New System.Drawing.Point(468, 257)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(10, 11)
        Me.Panel54.TabIndex = 349
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.Orange
        Me.Panel55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel55.Location = New System.Drawing.Point(404, 337)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(10, 5)
        Me.Panel55.TabIndex = 357
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.Gray
        Me.Panel56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel56.Location = New System.Drawing.Point(468, 289)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(10, 11)
        Me.Panel56.TabIndex = 351
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.Lime
        Me.Panel57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel57.Location = New System.Drawing.Point(432, 337)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(39, 5)
        Me.Panel57.TabIndex = 356
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.Green
        Me.Panel58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel58.Location = New System.Drawing.Point(413, 337)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(20, 5)
        Me.Panel58.TabIndex = 355
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.Gray
        Me.Panel59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel59.Location = New System.Drawing.Point(468, 321)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(10, 11)
        Me.Panel59.TabIndex = 353
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.Red
        Me.Panel60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel60.Location = New System.Drawing.Point(367, 337)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(39, 5)
        Me.Panel60.TabIndex = 354
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Firebrick
        Me.Label1.Location = New System.Drawing.Point(17, 420)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 12)
        Me.Label1.TabIndex = 339
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label2.Location = New System.Drawing.Point(17, 386)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 12)
        Me.Label2.TabIndex = 338
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(17, 356)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 12)
        Me.Label3.TabIndex = 337
        '
        'Volt5
        '
        Me.Volt5.BackColor = System.Drawing.Color.DimGray
        Me.Volt5.ForeColor = System.Drawing.Color.Lime
        Me.Volt5.Location = New System.Drawing.Point(114, 382)
        Me.Volt5.Maximum = 4400
        Me.Volt5.Minimum = 3000
        Me.Volt5.Name = "Volt5"
        Me.Volt5.Size = New System.Drawing.Size(105, 22)
        Me.Volt5.Step = 1
        Me.Volt5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt5.TabIndex = 321
        Me.Volt5.Value = 3000
        '
        'Volt6
        '
        Me.Volt6.BackColor = System.Drawing.Color.DimGray
        Me.Volt6.ForeColor = System.Drawing.Color.Lime
        Me.Volt6.Location = New System.Drawing.Point(114, 414)
        Me.Volt6.Maximum = 4400
        Me.Volt6.Minimum = 3000
        Me.Volt6.Name = "Volt6"
        Me.Volt6.Size = New System.Drawing.Size(105, 22)
        Me.Volt6.Step = 1
        Me.Volt6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt6.TabIndex = 323
        Me.Volt6.Value = 3000
        '
        'Volt4
        '
        Me.Volt4.BackColor = System.Drawing.Color.DimGray
        Me.Volt4.ForeColor = System.Drawing.Color.Lime
        Me.Volt4.Location = New System.Drawing.Point(114, 350)
        Me.Volt4.Maximum = 4400
        Me.Volt4.Minimum = 3000
        Me.Volt4.Name = "Volt4"
        Me.Volt4.Size = New System.Drawing.Size(105, 22)
        Me.Volt4.Step = 1
        Me.Volt4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt4.TabIndex = 319
        Me.Volt4.Value = 3000
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(31, 356)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 313
        Me.Label4.Text = "Zelle4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Orange
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.Location = New System.Drawing.Point(152, 372)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(10, 5)
        Me.Panel1.TabIndex = 336
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label5.Location = New System.Drawing.Point(66, 356)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 314
        Me.Label5.Text = "0,00"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lime
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel2.Location = New System.Drawing.Point(180, 372)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(39, 5)
        Me.Panel2.TabIndex = 335
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(31, 387)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 315
        Me.Label6.Text = "Zelle5"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Green
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel3.Location = New System.Drawing.Point(161, 372)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(20, 5)
        Me.Panel3.TabIndex = 334
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label7.Location = New System.Drawing.Point(66, 388)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 316
        Me.Label7.Text = "0,00"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Red
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel4.Location = New System.Drawing.Point(115, 372)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(39, 5)
        Me.Panel4.TabIndex = 333
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(31, 419)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 13)
        Me.Label8.TabIndex = 317
        Me.Label8.Text = "Zelle6"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Orange
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel5.Location = New System.Drawing.Point(152, 404)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(10, 5)
        Me.Panel5.TabIndex = 332
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label9.Location = New System.Drawing.Point(66, 420)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 318
        Me.Label9.Text = "0,00"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Lime
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel6.Location = New System.Drawing.Point(180, 404)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(39, 5)
        Me.Panel6.TabIndex = 331
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Green
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel7.Location = New System.Drawing.Point(161, 404)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(20, 5)
        Me.Panel7.TabIndex = 330
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Red
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel8.Location = New System.Drawing.Point(115, 404)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(39, 5)
        Me.Panel8.TabIndex = 329
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Gray
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel9.Location = New System.Drawing.Point(215, 357)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(10, 11)
        Me.Panel9.TabIndex = 320
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Orange
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel10.Location = New System.Drawing.Point(151, 437)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(10, 5)
        Me.Panel10.TabIndex = 328
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Gray
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel11.Location = New System.Drawing.Point(215, 389)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(10, 11)
        Me.Panel11.TabIndex = 322
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Lime
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel12.Location = New System.Drawing.Point(179, 437)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(39, 5)
        Me.Panel12.TabIndex = 327
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Green
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel13.Location = New System.Drawing.Point(160, 437)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(20, 5)
        Me.Panel13.TabIndex = 326
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Gray
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel15.Location = New System.Drawing.Point(215, 421)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(10, 11)
        Me.Panel15.TabIndex = 324
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Red
        Me.Panel16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel16.Location = New System.Drawing.Point(114, 437)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(39, 5)
        Me.Panel16.TabIndex = 325
        '
        'TempZeiger
        '
        Me.TempZeiger.BackColor = System.Drawing.Color.Maroon
        Me.TempZeiger.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TempZeiger.Location = New System.Drawing.Point(40, 166)
        Me.TempZeiger.Name = "TempZeiger"
        Me.TempZeiger.Size = New System.Drawing.Size(2, 40)
        Me.TempZeiger.TabIndex = 312
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(216, 502)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 32)
        Me.Button1.TabIndex = 309
        Me.Button1.Text = "Schließen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.Red
        Me.Label287.Location = New System.Drawing.Point(18, 322)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(14, 12)
        Me.Label287.TabIndex = 299
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.Orange
        Me.Label270.Location = New System.Drawing.Point(18, 288)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(14, 12)
        Me.Label270.TabIndex = 298
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label269.Location = New System.Drawing.Point(18, 258)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(14, 12)
        Me.Label269.TabIndex = 297
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label166.Location = New System.Drawing.Point(210, 123)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(66, 22)
        Me.Label166.TabIndex = 291
        Me.Label166.Text = "0"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(210, 107)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(66, 13)
        Me.Label167.TabIndex = 290
        Me.Label167.Text = "totalVolts"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.Temperatur2grau
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox8.Location = New System.Drawing.Point(29, 152)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(184, 74)
        Me.PictureBox8.TabIndex = 287
        Me.PictureBox8.TabStop = False
        '
        'Volt2
        '
        Me.Volt2.BackColor = System.Drawing.Color.DimGray
        Me.Volt2.ForeColor = System.Drawing.Color.Lime
        Me.Volt2.Location = New System.Drawing.Point(115, 284)
        Me.Volt2.Maximum = 4400
        Me.Volt2.Minimum = 3000
        Me.Volt2.Name = "Volt2"
        Me.Volt2.Size = New System.Drawing.Size(105, 22)
        Me.Volt2.Step = 1
        Me.Volt2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt2.TabIndex = 259
        Me.Volt2.Value = 3000
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label230.Location = New System.Drawing.Point(120, 460)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(108, 27)
        Me.Label230.TabIndex = 238
        Me.Label230.Text = "0"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Volt3
        '
        Me.Volt3.BackColor = System.Drawing.Color.DimGray
        Me.Volt3.ForeColor = System.Drawing.Color.Lime
        Me.Volt3.Location = New System.Drawing.Point(115, 316)
        Me.Volt3.Maximum = 4400
        Me.Volt3.Minimum = 3000
        Me.Volt3.Name = "Volt3"
        Me.Volt3.Size = New System.Drawing.Size(105, 22)
        Me.Volt3.Step = 1
        Me.Volt3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt3.TabIndex = 263
        Me.Volt3.Value = 3000
        '
        'Label231
        '
        Me.Label231.ForeColor = System.Drawing.Color.Black
        Me.Label231.Location = New System.Drawing.Point(38, 460)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(75, 28)
        Me.Label231.TabIndex = 237
        Me.Label231.Text = "AKKU 1 voltSpread"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Volt1
        '
        Me.Volt1.BackColor = System.Drawing.Color.DimGray
        Me.Volt1.ForeColor = System.Drawing.Color.Lime
        Me.Volt1.Location = New System.Drawing.Point(115, 252)
        Me.Volt1.Maximum = 4400
        Me.Volt1.Minimum = 3000
        Me.Volt1.Name = "Volt1"
        Me.Volt1.Size = New System.Drawing.Size(105, 22)
        Me.Volt1.Step = 1
        Me.Volt1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt1.TabIndex = 255
        Me.Volt1.Value = 3000
        '
        'ProgressBar8
        '
        Me.ProgressBar8.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar8.ForeColor = System.Drawing.Color.Gold
        Me.ProgressBar8.Location = New System.Drawing.Point(22, 48)
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(448, 30)
        Me.ProgressBar8.Step = 1
        Me.ProgressBar8.TabIndex = 286
        Me.ProgressBar8.Value = 100
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.Location = New System.Drawing.Point(31, 258)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(45, 13)
        Me.Label201.TabIndex = 183
        Me.Label201.Text = "Zelle1"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Orange
        Me.Panel34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel34.Location = New System.Drawing.Point(153, 274)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(10, 5)
        Me.Panel34.TabIndex = 285
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label200.Location = New System.Drawing.Point(67, 258)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(46, 13)
        Me.Label200.TabIndex = 184
        Me.Label200.Text = "0,00"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Lime
        Me.Panel35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel35.Location = New System.Drawing.Point(181, 274)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(39, 5)
        Me.Panel35.TabIndex = 284
        '
        'Label199
        '
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.Black
        Me.Label199.Location = New System.Drawing.Point(31, 289)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(45, 13)
        Me.Label199.TabIndex = 185
        Me.Label199.Text = "Zelle2"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Green
        Me.Panel36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel36.Location = New System.Drawing.Point(162, 274)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(20, 5)
        Me.Panel36.TabIndex = 283
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label198.Location = New System.Drawing.Point(67, 290)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(46, 13)
        Me.Label198.TabIndex = 186
        Me.Label198.Text = "0,00"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Red
        Me.Panel37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel37.Location = New System.Drawing.Point(116, 274)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(39, 5)
        Me.Panel37.TabIndex = 282
        '
        'Label197
        '
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.Location = New System.Drawing.Point(31, 321)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(45, 13)
        Me.Label197.TabIndex = 187
        Me.Label197.Text = "Zelle3"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Orange
        Me.Panel29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel29.Location = New System.Drawing.Point(153, 306)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(10, 5)
        Me.Panel29.TabIndex = 281
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label196.Location = New System.Drawing.Point(67, 322)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(46, 13)
        Me.Label196.TabIndex = 188
        Me.Label196.Text = "0,00"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Lime
        Me.Panel30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel30.Location = New System.Drawing.Point(181, 306)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(39, 5)
        Me.Panel30.TabIndex = 280
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Green
        Me.Panel31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel31.Location = New System.Drawing.Point(162, 306)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(20, 5)
        Me.Panel31.TabIndex = 279
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Red
        Me.Panel32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel32.Location = New System.Drawing.Point(116, 306)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(39, 5)
        Me.Panel32.TabIndex = 278
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Gray
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel14.Location = New System.Drawing.Point(216, 259)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(10, 11)
        Me.Panel14.TabIndex = 256
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Orange
        Me.Panel24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel24.Location = New System.Drawing.Point(152, 339)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(10, 5)
        Me.Panel24.TabIndex = 277
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Gray
        Me.Panel23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel23.Location = New System.Drawing.Point(216, 291)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(10, 11)
        Me.Panel23.TabIndex = 260
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Lime
        Me.Panel25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel25.Location = New System.Drawing.Point(180, 339)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(39, 5)
        Me.Panel25.TabIndex = 276
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Green
        Me.Panel26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel26.Location = New System.Drawing.Point(161, 339)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(20, 5)
        Me.Panel26.TabIndex = 275
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Gray
        Me.Panel28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel28.Location = New System.Drawing.Point(216, 323)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(10, 11)
        Me.Panel28.TabIndex = 264
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Red
        Me.Panel27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel27.Location = New System.Drawing.Point(115, 339)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(39, 5)
        Me.Panel27.TabIndex = 274
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label194.Location = New System.Drawing.Point(140, 228)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(70, 13)
        Me.Label194.TabIndex = 190
        Me.Label194.Text = "0"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label195
        '
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.Location = New System.Drawing.Point(26, 228)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(108, 13)
        Me.Label195.TabIndex = 189
        Me.Label195.Text = "batteryTemp(C)"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(208, 33)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(66, 13)
        Me.Label32.TabIndex = 406
        Me.Label32.Text = "Kapazität (mAh)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Energie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(510, 564)
        Me.Controls.Add(Me.GroupBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(453, 456)
        Me.Name = "Energie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Energie"
        Me.TopMost = True
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Volt2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Volt3 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Volt1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar8 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TempZeiger As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Volt5 As System.Windows.Forms.ProgressBar
    Friend WithEvents Volt6 As System.Windows.Forms.ProgressBar
    Friend WithEvents Volt4 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar5 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar6 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
End Class
