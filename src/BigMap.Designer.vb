<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BigMap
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Cap_Label3 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Cap_Label8 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Cap_Label38 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Cap_Label155 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Cap_Label221 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Cap_Label222 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Cap_YawBuffer = New System.Windows.Forms.Label()
        Me.YawBuffer = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Fadenkreuz_h = New System.Windows.Forms.Label()
        Me.Fadenkreuz_v = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 20)
        Me.Label2.Text = "Akkutemperatur (°C)"
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(184, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.Text = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = False
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(12, 34)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(170, 20)
        Me.Label13.Text = "Zelle 1 (V)"
        '
        'Label12
        '
        Me.Label12.AutoSize = False
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(184, 34)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 20)
        Me.Label12.Text = ""
        '
        'Label15
        '
        Me.Label15.AutoSize = False
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(12, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(170, 20)
        Me.Label15.Text = "Zelle 2 (V)"
        '
        'Label14
        '
        Me.Label14.AutoSize = False
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(184, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 20)
        Me.Label14.Text = ""
        '
        'Label17
        '
        Me.Label17.AutoSize = False
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(12, 78)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(170, 20)
        Me.Label17.Text = "Zelle 3 (V)"
        '
        'Label16
        '
        Me.Label16.AutoSize = False
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(184, 78)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 20)
        Me.Label16.Text = ""
        '
        'Label21
        '
        Me.Label21.AutoSize = False
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(12, 100)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(170, 20)
        Me.Label21.Text = "Zelle 4 (V)"
        '
        'Label20
        '
        Me.Label20.AutoSize = False
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(184, 100)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 20)
        Me.Label20.Text = ""
        '
        'Label19
        '
        Me.Label19.AutoSize = False
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(12, 122)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(170, 20)
        Me.Label19.Text = "Zelle 5 (V)"
        '
        'Label18
        '
        Me.Label18.AutoSize = False
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(184, 122)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 20)
        Me.Label18.Text = ""
        '
        'Label25
        '
        Me.Label25.AutoSize = False
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(12, 144)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(170, 20)
        Me.Label25.Text = "Zelle 6 (V)"
        '
        'Label22
        '
        Me.Label22.AutoSize = False
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(184, 144)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 20)
        Me.Label22.Text = ""
        '
        'Label35
        '
        Me.Label35.AutoSize = False
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(12, 166)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(170, 20)
        Me.Label35.Text = "Entfernung HomePoint (m)"
        '
        'Label34
        '
        Me.Label34.AutoSize = False
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(184, 166)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(90, 20)
        Me.Label34.Text = ""
        '
        'Label41
        '
        Me.Label41.AutoSize = False
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(12, 188)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(170, 20)
        Me.Label41.Text = "Sinkgeschwindigkeit (m/s)"
        '
        'Label40
        '
        Me.Label40.AutoSize = False
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(184, 188)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(90, 20)
        Me.Label40.Text = ""
        '
        'Label43
        '
        Me.Label43.AutoSize = False
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(12, 210)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(170, 20)
        Me.Label43.Text = "Magnetfeld"
        '
        'Label42
        '
        Me.Label42.AutoSize = False
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(184, 210)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(90, 20)
        Me.Label42.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(12, 232)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 20)
        Me.Label6.Text = "Satelliten"
        '
        'Label220
        '
        Me.Label220.AutoSize = False
        Me.Label220.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label220.ForeColor = System.Drawing.Color.White
        Me.Label220.Location = New System.Drawing.Point(184, 232)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(90, 20)
        Me.Label220.Text = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = False
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(12, 254)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(170, 20)
        Me.Label9.Text = "Flughöhe (m)"
        '
        'Label217
        '
        Me.Label217.AutoSize = False
        Me.Label217.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label217.ForeColor = System.Drawing.Color.White
        Me.Label217.Location = New System.Drawing.Point(184, 254)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(90, 20)
        Me.Label217.Text = ""
        '
        'Cap_Label3
        '
        Me.Cap_Label3.AutoSize = False
        Me.Cap_Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Cap_Label3.ForeColor = System.Drawing.Color.White
        Me.Cap_Label3.Location = New System.Drawing.Point(12, 276)
        Me.Cap_Label3.Name = "Cap_Label3"
        Me.Cap_Label3.Size = New System.Drawing.Size(170, 20)
        Me.Cap_Label3.Text = "Flugstrecke (m)"
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(184, 276)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.Text = ""
        '
        'Cap_Label8
        '
        Me.Cap_Label8.AutoSize = False
        Me.Cap_Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Cap_Label8.ForeColor = System.Drawing.Color.White
        Me.Cap_Label8.Location = New System.Drawing.Point(12, 298)
        Me.Cap_Label8.Name = "Cap_Label8"
        Me.Cap_Label8.Size = New System.Drawing.Size(170, 20)
        Me.Cap_Label8.Text = "Flugzeit"
        '
        'Label8
        '
        Me.Label8.AutoSize = False
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(184, 298)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.Text = ""
        '
        'Cap_Label38
        '
        Me.Cap_Label38.AutoSize = False
        Me.Cap_Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Cap_Label38.ForeColor = System.Drawing.Color.White
        Me.Cap_Label38.Location = New System.Drawing.Point(12, 320)
        Me.Cap_Label38.Name = "Cap_Label38"
        Me.Cap_Label38.Size = New System.Drawing.Size(170, 20)
        Me.Cap_Label38.Text = "Leistung (W)"
        '
        'Label38
        '
        Me.Label38.AutoSize = False
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(184, 320)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(90, 20)
        Me.Label38.Text = ""
        '
        'Cap_Label155
        '
        Me.Cap_Label155.AutoSize = False
        Me.Cap_Label155.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Cap_Label155.ForeColor = System.Drawing.Color.White
        Me.Cap_Label155.Location = New System.Drawing.Point(12, 342)
        Me.Cap_Label155.Name = "Cap_Label155"
        Me.Cap_Label155.Size = New System.Drawing.Size(170, 20)
        Me.Cap_Label155.Text = "Geschwindigkeit (km/h)"
        '
        'Label155
        '
        Me.Label155.AutoSize = False
        Me.Label155.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Location = New System.Drawing.Point(184, 342)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(90, 20)
        Me.Label155.Text = ""
        '
        'Cap_Label221
        '
        Me.Cap_Label221.AutoSize = False
        Me.Cap_Label221.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Cap_Label221.ForeColor = System.Drawing.Color.White
        Me.Cap_Label221.Location = New System.Drawing.Point(12, 364)
        Me.Cap_Label221.Name = "Cap_Label221"
        Me.Cap_Label221.Size = New System.Drawing.Size(170, 20)
        Me.Cap_Label221.Text = "Breitengrad"
        '
        'Label221
        '
        Me.Label221.AutoSize = False
        Me.Label221.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label221.ForeColor = System.Drawing.Color.White
        Me.Label221.Location = New System.Drawing.Point(184, 364)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(90, 20)
        Me.Label221.Text = ""
        '
        'Cap_Label222
        '
        Me.Cap_Label222.AutoSize = False
        Me.Cap_Label222.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Cap_Label222.ForeColor = System.Drawing.Color.White
        Me.Cap_Label222.Location = New System.Drawing.Point(12, 386)
        Me.Cap_Label222.Name = "Cap_Label222"
        Me.Cap_Label222.Size = New System.Drawing.Size(170, 20)
        Me.Cap_Label222.Text = "Längengrad"
        '
        'Label222
        '
        Me.Label222.AutoSize = False
        Me.Label222.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label222.ForeColor = System.Drawing.Color.White
        Me.Label222.Location = New System.Drawing.Point(184, 386)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(90, 20)
        Me.Label222.Text = ""
        '
        'Cap_YawBuffer
        '
        Me.Cap_YawBuffer.AutoSize = False
        Me.Cap_YawBuffer.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Cap_YawBuffer.ForeColor = System.Drawing.Color.White
        Me.Cap_YawBuffer.Location = New System.Drawing.Point(12, 408)
        Me.Cap_YawBuffer.Name = "Cap_YawBuffer"
        Me.Cap_YawBuffer.Size = New System.Drawing.Size(170, 20)
        Me.Cap_YawBuffer.Text = "Luftdruck"
        '
        'YawBuffer
        '
        Me.YawBuffer.AutoSize = False
        Me.YawBuffer.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YawBuffer.ForeColor = System.Drawing.Color.White
        Me.YawBuffer.Location = New System.Drawing.Point(184, 408)
        Me.YawBuffer.Name = "YawBuffer"
        Me.YawBuffer.Size = New System.Drawing.Size(90, 20)
        Me.YawBuffer.Text = ""
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.Location = New System.Drawing.Point(470, 190)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(40, 40)
        '
        'Fadenkreuz_h
        '
        Me.Fadenkreuz_h.AutoSize = False
        Me.Fadenkreuz_h.BackColor = System.Drawing.Color.Red
        Me.Fadenkreuz_h.Location = New System.Drawing.Point(290, 210)
        Me.Fadenkreuz_h.Name = "Fadenkreuz_h"
        Me.Fadenkreuz_h.Size = New System.Drawing.Size(400, 1)
        '
        'Fadenkreuz_v
        '
        Me.Fadenkreuz_v.AutoSize = False
        Me.Fadenkreuz_v.BackColor = System.Drawing.Color.Red
        Me.Fadenkreuz_v.Location = New System.Drawing.Point(490, 12)
        Me.Fadenkreuz_v.Name = "Fadenkreuz_v"
        Me.Fadenkreuz_v.Size = New System.Drawing.Size(1, 400)
        '
        'Button1
        '
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Location = New System.Drawing.Point(12, 440)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 26)
        Me.Button1.Text = "Play"
        '
        'Button2
        '
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Location = New System.Drawing.Point(102, 440)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 26)
        Me.Button2.Text = "Pause"
        '
        'Button3
        '
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Location = New System.Drawing.Point(192, 440)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 26)
        Me.Button3.Text = "Stop"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "0 / 0"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'BigMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(700, 500)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label220)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label217)
        Me.Controls.Add(Me.Cap_Label3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Cap_Label8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Cap_Label38)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Cap_Label155)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.Cap_Label221)
        Me.Controls.Add(Me.Label221)
        Me.Controls.Add(Me.Cap_Label222)
        Me.Controls.Add(Me.Label222)
        Me.Controls.Add(Me.Cap_YawBuffer)
        Me.Controls.Add(Me.YawBuffer)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Fadenkreuz_h)
        Me.Controls.Add(Me.Fadenkreuz_v)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "BigMap"
        Me.Text = "Kartenansicht"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label3 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label8 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label38 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label155 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label221 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label222 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Cap_YawBuffer As System.Windows.Forms.Label
    Friend WithEvents YawBuffer As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Fadenkreuz_h As System.Windows.Forms.Label
    Friend WithEvents Fadenkreuz_v As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
End Class
