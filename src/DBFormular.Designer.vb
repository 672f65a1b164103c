<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DBFormular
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DBFormular))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Wind = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Barometer = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Khaki
        Me.TextBox1.Location = New System.Drawing.Point(190, 9)
        Me.TextBox1.MaxLength = 30
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(226, 20)
        Me.TextBox1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(116, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Flugort :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(14, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(172, 18)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "*AE vorhanden :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Khaki
        Me.TextBox2.Location = New System.Drawing.Point(190, 52)
        Me.TextBox2.MaxLength = 30
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(226, 20)
        Me.TextBox2.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(14, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(172, 18)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "*Aufstiegsgrund :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(14, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(172, 18)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Wetter :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(14, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(172, 18)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Kopterkennung/SNr. :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Khaki
        Me.TextBox5.Location = New System.Drawing.Point(190, 117)
        Me.TextBox5.MaxLength = 20
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(226, 20)
        Me.TextBox5.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(14, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(172, 18)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Pilot :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Khaki
        Me.TextBox6.Location = New System.Drawing.Point(190, 138)
        Me.TextBox6.MaxLength = 30
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(226, 20)
        Me.TextBox6.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(14, 159)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(172, 18)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Vorname  :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Khaki
        Me.TextBox7.Location = New System.Drawing.Point(190, 159)
        Me.TextBox7.MaxLength = 30
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(226, 20)
        Me.TextBox7.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(14, 180)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(172, 18)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Nachname :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Khaki
        Me.TextBox8.Location = New System.Drawing.Point(190, 180)
        Me.TextBox8.MaxLength = 30
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(226, 20)
        Me.TextBox8.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(14, 201)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(172, 18)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Wohnort :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.Khaki
        Me.TextBox9.Location = New System.Drawing.Point(190, 201)
        Me.TextBox9.MaxLength = 30
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(226, 20)
        Me.TextBox9.TabIndex = 12
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Khaki
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Ja", "Nein", "wurde nicht benötigt"})
        Me.ComboBox1.Location = New System.Drawing.Point(190, 30)
        Me.ComboBox1.MaxLength = 30
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(226, 21)
        Me.ComboBox1.TabIndex = 4
        Me.ComboBox1.Text = "wurde nicht benötigt"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.Khaki
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"", "sonnig und Windstill", "sonnig mit klarer Sicht", "sonnig mit leichter Prise", "sonnig mit Windboehen", "sonnig über 30 Grad", "teilweise Bewölkt", "bewölkt", "bewölkt mit leichter Prise", "bewölkt mit Wind über 10km/h", "nebelig", "Winter mit leichten Schneefall", "Winter super klare Sicht", "Kühl deutlich über Gefrierpunkt", "Kalt um den Gefrierpunkt", "kalt deutlich unter den Gefrierpunkt"})
        Me.ComboBox2.Location = New System.Drawing.Point(190, 95)
        Me.ComboBox2.MaxLength = 50
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(226, 21)
        Me.ComboBox2.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(2, 534)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 18)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Bemerkungstext :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.Khaki
        Me.TextBox11.Location = New System.Drawing.Point(100, 536)
        Me.TextBox11.MaxLength = 255
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox11.Size = New System.Drawing.Size(316, 113)
        Me.TextBox11.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.TextBox11, " max. 255 Zeichen ")
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(14, 371)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(172, 18)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "*Handlungen/Probleme :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(14, 349)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(172, 18)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Besonderheiten :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.Khaki
        Me.TextBox13.Location = New System.Drawing.Point(190, 349)
        Me.TextBox13.MaxLength = 255
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(226, 20)
        Me.TextBox13.TabIndex = 18
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(14, 244)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(172, 18)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "*DatCon Version :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.Khaki
        Me.TextBox14.Enabled = False
        Me.TextBox14.Location = New System.Drawing.Point(190, 244)
        Me.TextBox14.MaxLength = 8
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(58, 20)
        Me.TextBox14.TabIndex = 16
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(14, 223)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(172, 18)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "LogAnalyzer Version :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.Khaki
        Me.TextBox15.Enabled = False
        Me.TextBox15.Location = New System.Drawing.Point(190, 223)
        Me.TextBox15.MaxLength = 8
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(58, 20)
        Me.TextBox15.TabIndex = 14
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.Khaki
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"", "Freizeit und Hobby", "Gebäudeinspektion", "Tierbeobachtung", "Rettungseinsatz", "Personensuche", "Testflug", "Schulung", "Erkundung"})
        Me.ComboBox3.Location = New System.Drawing.Point(190, 73)
        Me.ComboBox3.MaxLength = 50
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(226, 21)
        Me.ComboBox3.TabIndex = 6
        Me.ComboBox3.Text = "Rettungseinsatz"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(14, 52)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(172, 18)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "AE-Nr. :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(266, 245)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 18)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "Flug Uhrzeit :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Khaki
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(342, 244)
        Me.TextBox3.MaxLength = 8
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(74, 20)
        Me.TextBox3.TabIndex = 17
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(266, 224)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 18)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "Flug Datum :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.Khaki
        Me.TextBox16.Enabled = False
        Me.TextBox16.Location = New System.Drawing.Point(342, 223)
        Me.TextBox16.MaxLength = 12
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(74, 20)
        Me.TextBox16.TabIndex = 15
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Wind
        '
        Me.Wind.BackColor = System.Drawing.Color.Khaki
        Me.Wind.Location = New System.Drawing.Point(190, 265)
        Me.Wind.MaxLength = 30
        Me.Wind.Name = "Wind"
        Me.Wind.Size = New System.Drawing.Size(58, 20)
        Me.Wind.TabIndex = 68
        Me.ToolTip1.SetToolTip(Me.Wind, " Wird ausschließlich vom System vergeben ")
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(260, 502)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 24)
        Me.Button1.TabIndex = 71
        Me.Button1.Text = "Hole Karte"
        Me.ToolTip1.SetToolTip(Me.Button1, " Holt einen Kartenausschnitt ")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.SteelBlue
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(338, 660)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 28)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Schließen"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.Khaki
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"", "Einzelbilder fotografiert", "Panorama fotografiert", "Video gefilmt", "FollowMe gefilmt", "WayPoints abgeflogen", "WayPoints abgeflogen und gefilmt", "Test Geschwindigkeit", "Test FollowMe", "Test WayPoint", "Test CourseLock", "Test HomeLock", "Test GoHome Funktion"})
        Me.ComboBox4.Location = New System.Drawing.Point(190, 370)
        Me.ComboBox4.MaxLength = 255
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(226, 21)
        Me.ComboBox4.TabIndex = 19
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label20.Location = New System.Drawing.Point(14, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(94, 18)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "* Standartauswahl"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(21, 392)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(168, 18)
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "Flugkennung : "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Khaki
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(190, 392)
        Me.TextBox4.MaxLength = 15
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(226, 20)
        Me.TextBox4.TabIndex = 20
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.SteelBlue
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(132, 660)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 28)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "Neue Daten in DB schreiben"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox36)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.TextBox35)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.TextBox30)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.TextBox34)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.TextBox28)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.TextBox29)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.TextBox31)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.TextBox32)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.TextBox33)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.TextBox22)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.TextBox23)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.TextBox24)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.TextBox25)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.TextBox26)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.TextBox27)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.TextBox12)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.TextBox17)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.TextBox18)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.TextBox19)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.TextBox20)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.TextBox21)
        Me.Panel1.Location = New System.Drawing.Point(450, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(414, 652)
        Me.Panel1.TabIndex = 47
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.Khaki
        Me.TextBox36.Enabled = False
        Me.TextBox36.Location = New System.Drawing.Point(13, 539)
        Me.TextBox36.MaxLength = 120
        Me.TextBox36.Multiline = True
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(388, 40)
        Me.TextBox36.TabIndex = 73
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.Khaki
        Me.TextBox10.Enabled = False
        Me.TextBox10.Location = New System.Drawing.Point(13, 481)
        Me.TextBox10.MaxLength = 120
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(388, 40)
        Me.TextBox10.TabIndex = 72
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(13, 521)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(74, 18)
        Me.Label48.TabIndex = 71
        Me.Label48.Text = "Logdatei"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(13, 463)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(74, 18)
        Me.Label44.TabIndex = 70
        Me.Label44.Text = "Karte"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(4, 438)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(172, 18)
        Me.Label43.TabIndex = 68
        Me.Label43.Text = "RC Signal verloren"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.Khaki
        Me.TextBox35.Enabled = False
        Me.TextBox35.Location = New System.Drawing.Point(180, 438)
        Me.TextBox35.MaxLength = 5
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(46, 20)
        Me.TextBox35.TabIndex = 67
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(4, 416)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(172, 18)
        Me.Label41.TabIndex = 66
        Me.Label41.Text = "IMU Temperaturrproblem"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.Khaki
        Me.TextBox30.Enabled = False
        Me.TextBox30.Location = New System.Drawing.Point(180, 416)
        Me.TextBox30.MaxLength = 5
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(46, 20)
        Me.TextBox30.TabIndex = 64
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(6, 395)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(170, 18)
        Me.Label42.TabIndex = 65
        Me.Label42.Text = "Akku Temperaturproblem"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.Khaki
        Me.TextBox34.Enabled = False
        Me.TextBox34.Location = New System.Drawing.Point(180, 395)
        Me.TextBox34.MaxLength = 5
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(46, 20)
        Me.TextBox34.TabIndex = 63
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(4, 374)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(172, 18)
        Me.Label36.TabIndex = 62
        Me.Label36.Text = "Motor Problem HR"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.Khaki
        Me.TextBox28.Enabled = False
        Me.TextBox28.Location = New System.Drawing.Point(180, 374)
        Me.TextBox28.MaxLength = 5
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(46, 20)
        Me.TextBox28.TabIndex = 60
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(4, 353)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(172, 18)
        Me.Label40.TabIndex = 61
        Me.Label40.Text = "Motor Problem HL"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.Khaki
        Me.TextBox29.Enabled = False
        Me.TextBox29.Location = New System.Drawing.Point(180, 353)
        Me.TextBox29.MaxLength = 5
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(46, 20)
        Me.TextBox29.TabIndex = 59
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.SteelBlue
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(176, 590)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(78, 34)
        Me.Button4.TabIndex = 58
        Me.Button4.Text = "Ausblenden"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(22, 4)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(366, 18)
        Me.Label34.TabIndex = 56
        Me.Label34.Text = "automatisch ermittelte Daten"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(5, 332)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(171, 18)
        Me.Label37.TabIndex = 55
        Me.Label37.Text = "Motor Problem VR"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.Khaki
        Me.TextBox31.Enabled = False
        Me.TextBox31.Location = New System.Drawing.Point(180, 332)
        Me.TextBox31.MaxLength = 5
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(46, 20)
        Me.TextBox31.TabIndex = 49
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(3, 311)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(173, 18)
        Me.Label38.TabIndex = 54
        Me.Label38.Text = "Motor Problem VL"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.Khaki
        Me.TextBox32.Enabled = False
        Me.TextBox32.Location = New System.Drawing.Point(180, 311)
        Me.TextBox32.MaxLength = 5
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(46, 20)
        Me.TextBox32.TabIndex = 48
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(36, 290)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(140, 18)
        Me.Label39.TabIndex = 52
        Me.Label39.Text = "APP Firmware"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.Khaki
        Me.TextBox33.Enabled = False
        Me.TextBox33.Location = New System.Drawing.Point(180, 290)
        Me.TextBox33.MaxLength = 15
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(82, 20)
        Me.TextBox33.TabIndex = 47
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(34, 269)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(142, 18)
        Me.Label28.TabIndex = 46
        Me.Label28.Text = "beinhaltet WayPoint Mode"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.Khaki
        Me.TextBox22.Enabled = False
        Me.TextBox22.Location = New System.Drawing.Point(180, 269)
        Me.TextBox22.MaxLength = 5
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(46, 20)
        Me.TextBox22.TabIndex = 41
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(34, 248)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(142, 18)
        Me.Label29.TabIndex = 45
        Me.Label29.Text = "beinhaltet GoHome Mode"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.Khaki
        Me.TextBox23.Enabled = False
        Me.TextBox23.Location = New System.Drawing.Point(180, 248)
        Me.TextBox23.MaxLength = 5
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(46, 20)
        Me.TextBox23.TabIndex = 39
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(34, 227)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(142, 18)
        Me.Label30.TabIndex = 44
        Me.Label30.Text = "beinhaltet HotPoint Mode"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.Khaki
        Me.TextBox24.Enabled = False
        Me.TextBox24.Location = New System.Drawing.Point(180, 227)
        Me.TextBox24.MaxLength = 5
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(46, 20)
        Me.TextBox24.TabIndex = 38
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(34, 206)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(142, 18)
        Me.Label31.TabIndex = 43
        Me.Label31.Text = "beinhaltet FollowMe Mode"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.Khaki
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(180, 206)
        Me.TextBox25.MaxLength = 5
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(46, 20)
        Me.TextBox25.TabIndex = 37
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(34, 185)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(142, 18)
        Me.Label32.TabIndex = 42
        Me.Label32.Text = "Startkoordinate Latitude"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.Khaki
        Me.TextBox26.Enabled = False
        Me.TextBox26.Location = New System.Drawing.Point(180, 185)
        Me.TextBox26.MaxLength = 25
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(130, 20)
        Me.TextBox26.TabIndex = 36
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(36, 164)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(140, 18)
        Me.Label33.TabIndex = 40
        Me.Label33.Text = "Startkoordinate Longitude"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.Khaki
        Me.TextBox27.Enabled = False
        Me.TextBox27.Location = New System.Drawing.Point(180, 164)
        Me.TextBox27.MaxLength = 25
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(130, 20)
        Me.TextBox27.TabIndex = 35
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(60, 142)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(116, 18)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "ges. Flugdauer"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.Khaki
        Me.TextBox12.Enabled = False
        Me.TextBox12.Location = New System.Drawing.Point(180, 142)
        Me.TextBox12.MaxLength = 8
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(60, 20)
        Me.TextBox12.TabIndex = 29
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(60, 121)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(116, 18)
        Me.Label23.TabIndex = 33
        Me.Label23.Text = "ges. Flugstrecke"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.Khaki
        Me.TextBox17.Enabled = False
        Me.TextBox17.Location = New System.Drawing.Point(180, 121)
        Me.TextBox17.MaxLength = 6
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(60, 20)
        Me.TextBox17.TabIndex = 27
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(60, 100)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(116, 18)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "max. Geschwindigkeit"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.Khaki
        Me.TextBox18.Enabled = False
        Me.TextBox18.Location = New System.Drawing.Point(180, 100)
        Me.TextBox18.MaxLength = 3
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(50, 20)
        Me.TextBox18.TabIndex = 26
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(60, 79)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(116, 18)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "max. Höhe"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.Khaki
        Me.TextBox19.Enabled = False
        Me.TextBox19.Location = New System.Drawing.Point(180, 79)
        Me.TextBox19.MaxLength = 5
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(42, 20)
        Me.TextBox19.TabIndex = 25
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(60, 58)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(116, 18)
        Me.Label26.TabIndex = 30
        Me.Label26.Text = "max. Entfernung"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.Khaki
        Me.TextBox20.Enabled = False
        Me.TextBox20.Location = New System.Drawing.Point(180, 58)
        Me.TextBox20.MaxLength = 6
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(42, 20)
        Me.TextBox20.TabIndex = 24
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(60, 37)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(116, 18)
        Me.Label27.TabIndex = 28
        Me.Label27.Text = "max. Sats"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.Khaki
        Me.TextBox21.Enabled = False
        Me.TextBox21.Location = New System.Drawing.Point(180, 37)
        Me.TextBox21.MaxLength = 2
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(42, 20)
        Me.TextBox21.TabIndex = 23
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Button5.Location = New System.Drawing.Point(14, 664)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(50, 24)
        Me.Button5.TabIndex = 59
        Me.Button5.TabStop = False
        Me.Button5.Text = "Info"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(14, 328)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(172, 18)
        Me.Label45.TabIndex = 66
        Me.Label45.Text = "Eingang Einsatzmeldung : "
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.Khaki
        Me.TextBox37.Location = New System.Drawing.Point(190, 328)
        Me.TextBox37.MaxLength = 30
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(226, 20)
        Me.TextBox37.TabIndex = 62
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(14, 307)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(172, 18)
        Me.Label46.TabIndex = 65
        Me.Label46.Text = "Umgebungstemperatur :"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.Khaki
        Me.TextBox38.Location = New System.Drawing.Point(190, 307)
        Me.TextBox38.MaxLength = 30
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(58, 20)
        Me.TextBox38.TabIndex = 61
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(14, 286)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(172, 18)
        Me.Label47.TabIndex = 64
        Me.Label47.Text = "BARO-Höhe : "
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Barometer
        '
        Me.Barometer.BackColor = System.Drawing.Color.Khaki
        Me.Barometer.Location = New System.Drawing.Point(190, 286)
        Me.Barometer.MaxLength = 30
        Me.Barometer.Name = "Barometer"
        Me.Barometer.ReadOnly = True
        Me.Barometer.Size = New System.Drawing.Size(58, 20)
        Me.Barometer.TabIndex = 60
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(14, 266)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(172, 18)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "Windstärke : "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(72, 412)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 18)
        Me.Label11.TabIndex = 70
        Me.Label11.Text = "MAP :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(88, 460)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(94, 20)
        Me.TextBox40.TabIndex = 72
        Me.TextBox40.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(190, 414)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(226, 118)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 69
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, " TIP:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Den Inhalt des geöffneten Kartenfensters können sie vor dem" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " speichern/holen beliebig p" &
        "ositionieren ,zoomen und damit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " den relevanten Flugausschnitt bestimmen.")
        '
        'DBFormular
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(455, 694)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Wind)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Barometer)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(471, 733)
        Me.MinimumSize = New System.Drawing.Size(471, 733)
        Me.Name = "DBFormular"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manuelle Dateneingabe "
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button4 As Button
    Friend WithEvents Label34 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents Button5 As Button
    Friend WithEvents Label41 As Label
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents Label43 As Label
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents Label45 As Label
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents Label46 As Label
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Barometer As TextBox
    Friend WithEvents Wind As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents Label48 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents TextBox40 As TextBox
End Class
