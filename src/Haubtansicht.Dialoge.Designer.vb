Partial Class Haubtansicht
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()


        Statistikabfragedialog.Controls.Add(CheckBox1)
        Statistikabfragedialog.Controls.Add(Button4)
        Statistikabfragedialog.Controls.Add(Button3)
        Statistikabfragedialog.Controls.Add(Label115)

        '
        'Statistikabfragedialog
        '

        Statistikabfragedialog.Location = New System.Drawing.Point(1152, 171)
        Statistikabfragedialog.Name = "Statistikabfragedialog"
        Statistikabfragedialog.Size = New System.Drawing.Size(430, 216)
        Statistikabfragedialog.TabIndex = 412
        Statistikabfragedialog.Visible = False
        '
        'PictureBox1
        '
        PictureBox1.BackColor = System.Drawing.Color.LightBlue
        PictureBox1.BackgroundImage = My.Resources.Resources.DIAG_Energie
        PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PictureBox1.Location = New System.Drawing.Point(106, 20)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New System.Drawing.Size(26, 26)
        PictureBox1.TabIndex = 6
        PictureBox1.TabStop = False
        '
        'CheckBox3
        '
        CheckBox3.AutoSize = True
        CheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox3.ForeColor = System.Drawing.Color.White
        CheckBox3.Location = New System.Drawing.Point(102, 110)
        CheckBox3.Name = "CheckBox3"
        CheckBox3.Size = New System.Drawing.Size(169, 17)
        CheckBox3.TabIndex = 4
        CheckBox3.Text = "Zellspannungsunterschied ( V )"
        CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        CheckBox2.AutoSize = True
        CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox2.ForeColor = System.Drawing.Color.White
        CheckBox2.Location = New System.Drawing.Point(102, 84)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New System.Drawing.Size(101, 17)
        CheckBox2.TabIndex = 3
        CheckBox2.Text = "Leistung ( Watt )"
        CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        CheckBox1.AutoSize = True
        CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox1.ForeColor = System.Drawing.Color.White
        CheckBox1.Location = New System.Drawing.Point(102, 58)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(224, 17)
        CheckBox1.TabIndex = 2
        CheckBox1.Text = "Akkuspannung ( V ) , Zellspannungen ( V )"
        CheckBox1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Button4.BackColor = System.Drawing.Color.Gainsboro
        Button4.Location = New System.Drawing.Point(205, 174)
        Button4.Name = "Button4"
        Button4.Size = New System.Drawing.Size(86, 30)
        Button4.TabIndex = 1
        Button4.Text = "Abbruch"
        Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Button3.BackColor = System.Drawing.Color.Gainsboro
        Button3.Location = New System.Drawing.Point(134, 174)
        Button3.Name = "Button3"
        Button3.Size = New System.Drawing.Size(68, 30)
        Button3.TabIndex = 0
        Button3.Text = "OK"
        Button3.UseVisualStyleBackColor = False
        '
        'Label115
        '
        Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label115.ForeColor = System.Drawing.Color.Khaki
        Label115.Location = New System.Drawing.Point(16, 20)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(396, 24)
        Label115.TabIndex = 7
        Label115.Text = "ENERGIE DIAGRAMME"
        Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatistikabfrageStreckenDialog
        '
        StatistikabfrageStreckenDialog.BackColor = System.Drawing.Color.SteelBlue
        StatistikabfrageStreckenDialog.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        StatistikabfrageStreckenDialog.Controls.Add(PictureBox2)
        StatistikabfrageStreckenDialog.Controls.Add(CheckBox7)
        StatistikabfrageStreckenDialog.Controls.Add(CheckBox8)
        StatistikabfrageStreckenDialog.Controls.Add(Button5)
        StatistikabfrageStreckenDialog.Controls.Add(Button6)
        StatistikabfrageStreckenDialog.Controls.Add(Label116)
        StatistikabfrageStreckenDialog.Location = New System.Drawing.Point(1152, 387)
        StatistikabfrageStreckenDialog.Name = "StatistikabfrageStreckenDialog"
        StatistikabfrageStreckenDialog.Size = New System.Drawing.Size(430, 216)
        StatistikabfrageStreckenDialog.TabIndex = 413
        StatistikabfrageStreckenDialog.Visible = False
        '
        'PictureBox2
        '
        PictureBox2.BackColor = System.Drawing.Color.LightBlue
        PictureBox2.BackgroundImage = My.Resources.Resources.DIAG_Strecke
        PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PictureBox2.Location = New System.Drawing.Point(106, 18)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New System.Drawing.Size(26, 26)
        PictureBox2.TabIndex = 6
        PictureBox2.TabStop = False
        '
        'CheckBox7
        '
        CheckBox7.AutoSize = True
        CheckBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox7.ForeColor = System.Drawing.Color.White
        CheckBox7.Location = New System.Drawing.Point(102, 84)
        CheckBox7.Name = "CheckBox7"
        CheckBox7.Size = New System.Drawing.Size(119, 17)
        CheckBox7.TabIndex = 3
        CheckBox7.Text = "Aufstiegshoehe ( m )"
        CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        CheckBox8.AutoSize = True
        CheckBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox8.ForeColor = System.Drawing.Color.White
        CheckBox8.Location = New System.Drawing.Point(102, 58)
        CheckBox8.Name = "CheckBox8"
        CheckBox8.Size = New System.Drawing.Size(138, 17)
        CheckBox8.TabIndex = 2
        CheckBox8.Text = "Entfernung zum HP ( m )"
        CheckBox8.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Button5.BackColor = System.Drawing.Color.Gainsboro
        Button5.Location = New System.Drawing.Point(205, 176)
        Button5.Name = "Button5"
        Button5.Size = New System.Drawing.Size(86, 30)
        Button5.TabIndex = 1
        Button5.Text = "Abbruch"
        Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Button6.BackColor = System.Drawing.Color.Gainsboro
        Button6.Location = New System.Drawing.Point(133, 176)
        Button6.Name = "Button6"
        Button6.Size = New System.Drawing.Size(68, 30)
        Button6.TabIndex = 0
        Button6.Text = "OK"
        Button6.UseVisualStyleBackColor = False
        '
        'Label116
        '
        Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label116.ForeColor = System.Drawing.Color.Khaki
        Label116.Location = New System.Drawing.Point(16, 20)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(396, 24)
        Label116.TabIndex = 7
        Label116.Text = "STRECKEN DIAGRAMME"
        Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatistikabfrageSontigeDialog
        '
        StatistikabfrageSontigeDialog.BackColor = System.Drawing.Color.SteelBlue
        StatistikabfrageSontigeDialog.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        StatistikabfrageSontigeDialog.Controls.Add(CheckBox17)
        StatistikabfrageSontigeDialog.Controls.Add(CheckBox16)
        StatistikabfrageSontigeDialog.Controls.Add(CheckBox15)
        StatistikabfrageSontigeDialog.Controls.Add(CheckBox14)
        StatistikabfrageSontigeDialog.Controls.Add(CheckBox4)
        StatistikabfrageSontigeDialog.Controls.Add(PictureBox3)
        StatistikabfrageSontigeDialog.Controls.Add(CheckBox5)
        StatistikabfrageSontigeDialog.Controls.Add(CheckBox10)
        StatistikabfrageSontigeDialog.Controls.Add(Button7)
        StatistikabfrageSontigeDialog.Controls.Add(Button8)
        StatistikabfrageSontigeDialog.Controls.Add(Label117)
        StatistikabfrageSontigeDialog.Location = New System.Drawing.Point(1378, 517)
        StatistikabfrageSontigeDialog.Name = "StatistikabfrageSontigeDialog"
        StatistikabfrageSontigeDialog.Size = New System.Drawing.Size(430, 216)
        StatistikabfrageSontigeDialog.TabIndex = 414
        StatistikabfrageSontigeDialog.Visible = False
        '
        'CheckBox17
        '
        CheckBox17.AutoSize = True
        CheckBox17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox17.ForeColor = System.Drawing.Color.White
        CheckBox17.Location = New System.Drawing.Point(44, 127)
        CheckBox17.Name = "CheckBox17"
        CheckBox17.Size = New System.Drawing.Size(143, 17)
        CheckBox17.TabIndex = 12
        CheckBox17.Text = "Speed ( Sinken/Steigen )"
        CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        CheckBox16.AutoSize = True
        CheckBox16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox16.ForeColor = System.Drawing.Color.White
        CheckBox16.Location = New System.Drawing.Point(44, 110)
        CheckBox16.Name = "CheckBox16"
        CheckBox16.Size = New System.Drawing.Size(65, 17)
        CheckBox16.TabIndex = 11
        CheckBox16.Text = "MagMod"
        CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        CheckBox15.AutoSize = True
        CheckBox15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox15.ForeColor = System.Drawing.Color.White
        CheckBox15.Location = New System.Drawing.Point(217, 81)
        CheckBox15.Name = "CheckBox15"
        CheckBox15.Size = New System.Drawing.Size(95, 17)
        CheckBox15.TabIndex = 10
        CheckBox15.Text = "Magnetfeld /All"
        CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        CheckBox14.AutoSize = True
        CheckBox14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox14.ForeColor = System.Drawing.Color.White
        CheckBox14.Location = New System.Drawing.Point(217, 59)
        CheckBox14.Name = "CheckBox14"
        CheckBox14.Size = New System.Drawing.Size(118, 17)
        CheckBox14.TabIndex = 9
        CheckBox14.Text = "Beschleunigung /All"
        CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        CheckBox4.AutoSize = True
        CheckBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox4.ForeColor = System.Drawing.Color.White
        CheckBox4.Location = New System.Drawing.Point(44, 93)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New System.Drawing.Size(91, 17)
        CheckBox4.TabIndex = 8
        CheckBox4.Text = "GPS Satelliten"
        CheckBox4.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        PictureBox3.BackColor = System.Drawing.Color.LightBlue
        PictureBox3.BackgroundImage = My.Resources.Resources._2016_05_11_22_22_18_Cortana
        PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PictureBox3.Location = New System.Drawing.Point(106, 20)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New System.Drawing.Size(26, 26)
        PictureBox3.TabIndex = 6
        PictureBox3.TabStop = False
        '
        'CheckBox5
        '
        CheckBox5.AutoSize = True
        CheckBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox5.ForeColor = System.Drawing.Color.White
        CheckBox5.Location = New System.Drawing.Point(44, 76)
        CheckBox5.Name = "CheckBox5"
        CheckBox5.Size = New System.Drawing.Size(131, 17)
        CheckBox5.TabIndex = 5
        CheckBox5.Text = "Akku Temperatur ( °C )"
        CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        CheckBox10.AutoSize = True
        CheckBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox10.ForeColor = System.Drawing.Color.White
        CheckBox10.Location = New System.Drawing.Point(44, 59)
        CheckBox10.Name = "CheckBox10"
        CheckBox10.Size = New System.Drawing.Size(126, 17)
        CheckBox10.TabIndex = 2
        CheckBox10.Text = "IMU Temperatur ( °C )"
        CheckBox10.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Button7.BackColor = System.Drawing.Color.Gainsboro
        Button7.Location = New System.Drawing.Point(206, 174)
        Button7.Name = "Button7"
        Button7.Size = New System.Drawing.Size(86, 30)
        Button7.TabIndex = 1
        Button7.Text = "Abbruch"
        Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Button8.BackColor = System.Drawing.Color.Gainsboro
        Button8.Location = New System.Drawing.Point(135, 174)
        Button8.Name = "Button8"
        Button8.Size = New System.Drawing.Size(68, 30)
        Button8.TabIndex = 0
        Button8.Text = "OK"
        Button8.UseVisualStyleBackColor = False
        '
        'Label117
        '
        Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label117.ForeColor = System.Drawing.Color.Khaki
        Label117.Location = New System.Drawing.Point(16, 20)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(396, 24)
        Label117.TabIndex = 7
        Label117.Text = "SONSTIGE DIAGRAMME"
        Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatistkAntriebDialog
        '
        StatistkAntriebDialog.BackColor = System.Drawing.Color.SteelBlue
        StatistkAntriebDialog.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        StatistkAntriebDialog.Controls.Add(CheckBox13)
        StatistkAntriebDialog.Controls.Add(CheckBox11)
        StatistkAntriebDialog.Controls.Add(CheckBox12)
        StatistkAntriebDialog.Controls.Add(PictureBox4)
        StatistkAntriebDialog.Controls.Add(CheckBox6)
        StatistkAntriebDialog.Controls.Add(CheckBox9)
        StatistkAntriebDialog.Controls.Add(Button9)
        StatistkAntriebDialog.Controls.Add(Button10)
        StatistkAntriebDialog.Controls.Add(Label118)
        StatistkAntriebDialog.Location = New System.Drawing.Point(1356, 68)
        StatistkAntriebDialog.Name = "StatistkAntriebDialog"
        StatistkAntriebDialog.Size = New System.Drawing.Size(430, 216)
        StatistkAntriebDialog.TabIndex = 415
        StatistkAntriebDialog.Visible = False
        '
        'CheckBox13
        '
        CheckBox13.AutoSize = True
        CheckBox13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox13.ForeColor = System.Drawing.Color.White
        CheckBox13.Location = New System.Drawing.Point(216, 58)
        CheckBox13.Name = "CheckBox13"
        CheckBox13.Size = New System.Drawing.Size(117, 17)
        CheckBox13.TabIndex = 10
        CheckBox13.Text = "Motordrehzahl /ALL"
        CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        CheckBox11.AutoSize = True
        CheckBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox11.ForeColor = System.Drawing.Color.White
        CheckBox11.Location = New System.Drawing.Point(44, 136)
        CheckBox11.Name = "CheckBox11"
        CheckBox11.Size = New System.Drawing.Size(112, 17)
        CheckBox11.TabIndex = 9
        CheckBox11.Text = "Motordrehzahl  HR"
        CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        CheckBox12.AutoSize = True
        CheckBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox12.ForeColor = System.Drawing.Color.White
        CheckBox12.Location = New System.Drawing.Point(44, 110)
        CheckBox12.Name = "CheckBox12"
        CheckBox12.Size = New System.Drawing.Size(111, 17)
        CheckBox12.TabIndex = 8
        CheckBox12.Text = "Motordrehzahl  VR"
        CheckBox12.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        PictureBox4.BackColor = System.Drawing.Color.LightSkyBlue
        PictureBox4.BackgroundImage = My.Resources.Resources.DIAG_Motor
        PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PictureBox4.Location = New System.Drawing.Point(103, 18)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New System.Drawing.Size(26, 26)
        PictureBox4.TabIndex = 6
        PictureBox4.TabStop = False
        '
        'CheckBox6
        '
        CheckBox6.AutoSize = True
        CheckBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox6.ForeColor = System.Drawing.Color.White
        CheckBox6.Location = New System.Drawing.Point(44, 84)
        CheckBox6.Name = "CheckBox6"
        CheckBox6.Size = New System.Drawing.Size(110, 17)
        CheckBox6.TabIndex = 3
        CheckBox6.Text = "Motordrehzahl  HL"
        CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        CheckBox9.AutoSize = True
        CheckBox9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox9.ForeColor = System.Drawing.Color.White
        CheckBox9.Location = New System.Drawing.Point(44, 58)
        CheckBox9.Name = "CheckBox9"
        CheckBox9.Size = New System.Drawing.Size(109, 17)
        CheckBox9.TabIndex = 2
        CheckBox9.Text = "Motordrehzahl  VL"
        CheckBox9.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Button9.BackColor = System.Drawing.Color.Gainsboro
        Button9.Location = New System.Drawing.Point(202, 176)
        Button9.Name = "Button9"
        Button9.Size = New System.Drawing.Size(86, 30)
        Button9.TabIndex = 1
        Button9.Text = "Abbruch"
        Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Button10.BackColor = System.Drawing.Color.Gainsboro
        Button10.Location = New System.Drawing.Point(130, 176)
        Button10.Name = "Button10"
        Button10.Size = New System.Drawing.Size(68, 30)
        Button10.TabIndex = 0
        Button10.Text = "OK"
        Button10.UseVisualStyleBackColor = False
        '
        'Label118
        '
        Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label118.ForeColor = System.Drawing.Color.Khaki
        Label118.Location = New System.Drawing.Point(16, 20)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(396, 24)
        Label118.TabIndex = 7
        Label118.Text = "ANTRIEB DIAGRAMME"
        Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatistkSteuerungDialog
        '
        StatistkSteuerungDialog.BackColor = System.Drawing.Color.SteelBlue
        StatistkSteuerungDialog.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        StatistkSteuerungDialog.Controls.Add(PictureBox5)
        StatistkSteuerungDialog.Controls.Add(CheckBox18)
        StatistkSteuerungDialog.Controls.Add(CheckBox19)
        StatistkSteuerungDialog.Controls.Add(Button11)
        StatistkSteuerungDialog.Controls.Add(Button12)
        StatistkSteuerungDialog.Controls.Add(Label119)
        StatistkSteuerungDialog.Location = New System.Drawing.Point(1351, 256)
        StatistkSteuerungDialog.Name = "StatistkSteuerungDialog"
        StatistkSteuerungDialog.Size = New System.Drawing.Size(430, 216)
        StatistkSteuerungDialog.TabIndex = 416
        StatistkSteuerungDialog.Visible = False
        '
        'PictureBox5
        '
        PictureBox5.BackColor = System.Drawing.Color.LightBlue
        PictureBox5.BackgroundImage = My.Resources.Resources.DIAG_Steuern
        PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PictureBox5.Location = New System.Drawing.Point(106, 18)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New System.Drawing.Size(26, 26)
        PictureBox5.TabIndex = 6
        PictureBox5.TabStop = False
        '
        'CheckBox18
        '
        CheckBox18.AutoSize = True
        CheckBox18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox18.ForeColor = System.Drawing.Color.White
        CheckBox18.Location = New System.Drawing.Point(102, 84)
        CheckBox18.Name = "CheckBox18"
        CheckBox18.Size = New System.Drawing.Size(118, 17)
        CheckBox18.TabIndex = 3
        CheckBox18.Text = "Roll/Pitch/Yaw  /All"
        CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        CheckBox19.AutoSize = True
        CheckBox19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox19.ForeColor = System.Drawing.Color.White
        CheckBox19.Location = New System.Drawing.Point(102, 58)
        CheckBox19.Name = "CheckBox19"
        CheckBox19.Size = New System.Drawing.Size(196, 17)
        CheckBox19.TabIndex = 2
        CheckBox19.Text = "Aileron,Elevator,Rudder,Throttle  /All"
        CheckBox19.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Button11.BackColor = System.Drawing.Color.Gainsboro
        Button11.Location = New System.Drawing.Point(205, 176)
        Button11.Name = "Button11"
        Button11.Size = New System.Drawing.Size(86, 30)
        Button11.TabIndex = 1
        Button11.Text = "Abbruch"
        Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Button12.BackColor = System.Drawing.Color.Gainsboro
        Button12.Location = New System.Drawing.Point(133, 176)
        Button12.Name = "Button12"
        Button12.Size = New System.Drawing.Size(68, 30)
        Button12.TabIndex = 0
        Button12.Text = "OK"
        Button12.UseVisualStyleBackColor = False
        '
        'Label119
        '
        Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label119.ForeColor = System.Drawing.Color.Khaki
        Label119.Location = New System.Drawing.Point(16, 20)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(396, 24)
        Label119.TabIndex = 7
        Label119.Text = "Steuerung DIAGRAMME"
        Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AlleObjekteFuerTiefenanalyse
        '
        AlleObjekteFuerTiefenanalyse.BackColor = System.Drawing.Color.LightGray
        AlleObjekteFuerTiefenanalyse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        AlleObjekteFuerTiefenanalyse.Controls.Add(FlugberichtGo)
        AlleObjekteFuerTiefenanalyse.Controls.Add(ListView3)
        AlleObjekteFuerTiefenanalyse.Location = New System.Drawing.Point(1598, 136)
        AlleObjekteFuerTiefenanalyse.Name = "AlleObjekteFuerTiefenanalyse"
        AlleObjekteFuerTiefenanalyse.Size = New System.Drawing.Size(693, 438)
        AlleObjekteFuerTiefenanalyse.TabIndex = 417
        AlleObjekteFuerTiefenanalyse.Visible = False
        '
        'FlugberichtGo
        '
        FlugberichtGo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        FlugberichtGo.Location = New System.Drawing.Point(10, 158)
        FlugberichtGo.Multiline = True
        FlugberichtGo.Name = "FlugberichtGo"
        FlugberichtGo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        FlugberichtGo.Size = New System.Drawing.Size(670, 188)
        FlugberichtGo.TabIndex = 418
        FlugberichtGo.WordWrap = False
        '
        'ListView3
        '
        ListView3.Location = New System.Drawing.Point(8, 30)
        ListView3.Name = "ListView3"
        ListView3.Size = New System.Drawing.Size(672, 122)
        ListView3.TabIndex = 0
        ListView3.UseCompatibleStateImageBehavior = False
        '
        'KMLGPXContainer
        '
        KMLGPXContainer.BackColor = System.Drawing.Color.SteelBlue
        KMLGPXContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        KMLGPXContainer.Controls.Add(ProzessPanel)
        KMLGPXContainer.Controls.Add(GPXtext)
        KMLGPXContainer.Controls.Add(KMLtext)
        KMLGPXContainer.Controls.Add(Button14)
        KMLGPXContainer.Controls.Add(Label120)
        KMLGPXContainer.Location = New System.Drawing.Point(1787, 159)
        KMLGPXContainer.Name = "KMLGPXContainer"
        KMLGPXContainer.Size = New System.Drawing.Size(800, 500)
        KMLGPXContainer.TabIndex = 418
        KMLGPXContainer.Visible = False
        '
        'ProzessPanel
        '
        ProzessPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ProzessPanel.Controls.Add(ProgressBar1)
        ProzessPanel.Controls.Add(Label121)
        ProzessPanel.Location = New System.Drawing.Point(72, 208)
        ProzessPanel.Name = "ProzessPanel"
        ProzessPanel.Size = New System.Drawing.Size(638, 96)
        ProzessPanel.TabIndex = 10
        '
        'ProgressBar1
        '
        ProgressBar1.ForeColor = System.Drawing.Color.Orange
        ProgressBar1.Location = New System.Drawing.Point(18, 58)
        ProgressBar1.Name = "ProgressBar1"
        ProgressBar1.Size = New System.Drawing.Size(600, 24)
        ProgressBar1.Step = 5
        ProgressBar1.TabIndex = 1
        '
        'Label121
        '
        Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label121.ForeColor = System.Drawing.Color.Khaki
        Label121.Location = New System.Drawing.Point(20, 16)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(598, 24)
        Label121.TabIndex = 0
        Label121.Text = "WORKING ..... Bitte etwas Geduld"
        Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPXtext
        '
        GPXtext.BackColor = System.Drawing.Color.SteelBlue
        GPXtext.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        GPXtext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GPXtext.ForeColor = System.Drawing.Color.White
        GPXtext.Location = New System.Drawing.Point(616, 152)
        GPXtext.Multiline = True
        GPXtext.Name = "GPXtext"
        GPXtext.ReadOnly = True
        GPXtext.ScrollBars = System.Windows.Forms.ScrollBars.Both
        GPXtext.ShortcutsEnabled = False
        GPXtext.Size = New System.Drawing.Size(764, 410)
        GPXtext.TabIndex = 9
        GPXtext.Visible = False
        '
        'KMLtext
        '
        KMLtext.BackColor = System.Drawing.Color.SteelBlue
        KMLtext.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        KMLtext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KMLtext.ForeColor = System.Drawing.Color.White
        KMLtext.Location = New System.Drawing.Point(690, 42)
        KMLtext.Multiline = True
        KMLtext.Name = "KMLtext"
        KMLtext.ReadOnly = True
        KMLtext.ScrollBars = System.Windows.Forms.ScrollBars.Both
        KMLtext.ShortcutsEnabled = False
        KMLtext.Size = New System.Drawing.Size(764, 410)
        KMLtext.TabIndex = 8
        KMLtext.Visible = False
        '
        'Button14
        '
        Button14.BackColor = System.Drawing.Color.Gainsboro
        Button14.Location = New System.Drawing.Point(382, 454)
        Button14.Name = "Button14"
        Button14.Size = New System.Drawing.Size(68, 30)
        Button14.TabIndex = 0
        Button14.Text = "OK"
        Button14.UseVisualStyleBackColor = False
        '
        'Label120
        '
        Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label120.ForeColor = System.Drawing.Color.Khaki
        Label120.Location = New System.Drawing.Point(16, 0)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(766, 24)
        Label120.TabIndex = 7
        Label120.Text = "KML"
        Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_Ticks
        '
        Lab_Ticks.BackColor = System.Drawing.Color.Transparent
        Lab_Ticks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_Ticks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_Ticks.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_Ticks.Location = New System.Drawing.Point(200, 145)
        Lab_Ticks.Name = "Lab_Ticks"
        Lab_Ticks.Size = New System.Drawing.Size(143, 15)
        Lab_Ticks.TabIndex = 422
        Lab_Ticks.Text = "0"
        Lab_Ticks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(68, 145)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(126, 15)
        Label8.TabIndex = 421
        Label8.Text = "Ticks"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_GyroZ
        '
        Lab_GyroZ.BackColor = System.Drawing.Color.Transparent
        Lab_GyroZ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_GyroZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_GyroZ.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_GyroZ.Location = New System.Drawing.Point(200, 337)
        Lab_GyroZ.Name = "Lab_GyroZ"
        Lab_GyroZ.Size = New System.Drawing.Size(143, 15)
        Lab_GyroZ.TabIndex = 424
        Lab_GyroZ.Text = "0"
        Lab_GyroZ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.ForeColor = System.Drawing.Color.Black
        Label9.Location = New System.Drawing.Point(67, 337)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(126, 15)
        Label9.TabIndex = 423
        Label9.Text = "GyroZ"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.ForeColor = System.Drawing.Color.Black
        Label10.Location = New System.Drawing.Point(78, 561)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(117, 15)
        Label10.TabIndex = 425
        Label10.Text = "Accel"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_velH
        '
        Lab_velH.BackColor = System.Drawing.Color.Transparent
        Lab_velH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_velH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_velH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_velH.Location = New System.Drawing.Point(732, 213)
        Lab_velH.Name = "Lab_velH"
        Lab_velH.Size = New System.Drawing.Size(138, 15)
        Lab_velH.TabIndex = 428
        Lab_velH.Text = "0"
        Lab_velH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_velGPSH
        '
        Lab_velGPSH.BackColor = System.Drawing.Color.Transparent
        Lab_velGPSH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_velGPSH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_velGPSH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_velGPSH.Location = New System.Drawing.Point(732, 229)
        Lab_velGPSH.Name = "Lab_velGPSH"
        Lab_velGPSH.Size = New System.Drawing.Size(138, 15)
        Lab_velGPSH.TabIndex = 430
        Lab_velGPSH.Text = "0"
        Lab_velGPSH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_totalGyroZ
        '
        Lab_totalGyroZ.BackColor = System.Drawing.Color.Transparent
        Lab_totalGyroZ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_totalGyroZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_totalGyroZ.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_totalGyroZ.Location = New System.Drawing.Point(200, 352)
        Lab_totalGyroZ.Name = "Lab_totalGyroZ"
        Lab_totalGyroZ.Size = New System.Drawing.Size(143, 15)
        Lab_totalGyroZ.TabIndex = 432
        Lab_totalGyroZ.Text = "0"
        Lab_totalGyroZ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.ForeColor = System.Drawing.Color.Black
        Label14.Location = New System.Drawing.Point(43, 352)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(150, 15)
        Label14.TabIndex = 431
        Label14.Text = "totalGyroZ"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_magYaw
        '
        Lab_magYaw.BackColor = System.Drawing.Color.Transparent
        Lab_magYaw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_magYaw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_magYaw.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_magYaw.Location = New System.Drawing.Point(200, 467)
        Lab_magYaw.Name = "Lab_magYaw"
        Lab_magYaw.Size = New System.Drawing.Size(143, 15)
        Lab_magYaw.TabIndex = 434
        Lab_magYaw.Text = "0"
        Lab_magYaw.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.ForeColor = System.Drawing.Color.Black
        Label15.Location = New System.Drawing.Point(68, 467)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(126, 15)
        Label15.TabIndex = 433
        Label15.Text = "magYaw"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Yaw360
        '
        Lab_Yaw360.BackColor = System.Drawing.Color.Transparent
        Lab_Yaw360.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_Yaw360.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_Yaw360.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_Yaw360.Location = New System.Drawing.Point(445, 223)
        Lab_Yaw360.Name = "Lab_Yaw360"
        Lab_Yaw360.Size = New System.Drawing.Size(122, 15)
        Lab_Yaw360.TabIndex = 436
        Lab_Yaw360.Text = "0"
        Lab_Yaw360.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Location = New System.Drawing.Point(340, 223)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(101, 15)
        Label16.TabIndex = 435
        Label16.Text = "Yaw(360)"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_vpsHeight
        '
        Lab_vpsHeight.BackColor = System.Drawing.Color.Transparent
        Lab_vpsHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_vpsHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_vpsHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_vpsHeight.Location = New System.Drawing.Point(200, 254)
        Lab_vpsHeight.Name = "Lab_vpsHeight"
        Lab_vpsHeight.Size = New System.Drawing.Size(143, 15)
        Lab_vpsHeight.TabIndex = 438
        Lab_vpsHeight.Text = "0"
        Lab_vpsHeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.ForeColor = System.Drawing.Color.Black
        Label17.Location = New System.Drawing.Point(68, 254)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(126, 15)
        Label17.TabIndex = 437
        Label17.Text = "vpsHeight"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_CurrentMax
        '
        Lab_CurrentMax.BackColor = System.Drawing.Color.Transparent
        Lab_CurrentMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_CurrentMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_CurrentMax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_CurrentMax.Location = New System.Drawing.Point(445, 277)
        Lab_CurrentMax.Name = "Lab_CurrentMax"
        Lab_CurrentMax.Size = New System.Drawing.Size(122, 15)
        Lab_CurrentMax.TabIndex = 440
        Lab_CurrentMax.Text = "0"
        Lab_CurrentMax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Label18.BackColor = System.Drawing.Color.Transparent
        Label18.ForeColor = System.Drawing.Color.Black
        Label18.Location = New System.Drawing.Point(348, 277)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(91, 15)
        Label18.TabIndex = 439
        Label18.Text = "Current max"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_CurrentAvg
        '
        Lab_CurrentAvg.BackColor = System.Drawing.Color.Transparent
        Lab_CurrentAvg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_CurrentAvg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_CurrentAvg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_CurrentAvg.Location = New System.Drawing.Point(445, 292)
        Lab_CurrentAvg.Name = "Lab_CurrentAvg"
        Lab_CurrentAvg.Size = New System.Drawing.Size(122, 15)
        Lab_CurrentAvg.TabIndex = 442
        Lab_CurrentAvg.Text = "0"
        Lab_CurrentAvg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.ForeColor = System.Drawing.Color.Black
        Label25.Location = New System.Drawing.Point(348, 292)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(91, 15)
        Label25.TabIndex = 441
        Label25.Text = "Current avg"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Label19.BackColor = System.Drawing.Color.Transparent
        Label19.ForeColor = System.Drawing.Color.Black
        Label19.Location = New System.Drawing.Point(324, 513)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(117, 15)
        Label19.TabIndex = 443
        Label19.Text = "Volt Spread"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_VoltMin
        '
        Lab_VoltMin.BackColor = System.Drawing.Color.Transparent
        Lab_VoltMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_VoltMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_VoltMin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_VoltMin.Location = New System.Drawing.Point(445, 468)
        Lab_VoltMin.Name = "Lab_VoltMin"
        Lab_VoltMin.Size = New System.Drawing.Size(122, 15)
        Lab_VoltMin.TabIndex = 446
        Lab_VoltMin.Text = "0"
        Lab_VoltMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Label26.BackColor = System.Drawing.Color.Transparent
        Label26.ForeColor = System.Drawing.Color.Black
        Label26.Location = New System.Drawing.Point(324, 468)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(117, 15)
        Label26.TabIndex = 445
        Label26.Text = "Volt Min"
        Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_VoltAvg
        '
        Lab_VoltAvg.BackColor = System.Drawing.Color.Transparent
        Lab_VoltAvg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_VoltAvg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_VoltAvg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_VoltAvg.Location = New System.Drawing.Point(445, 483)
        Lab_VoltAvg.Name = "Lab_VoltAvg"
        Lab_VoltAvg.Size = New System.Drawing.Size(122, 15)
        Lab_VoltAvg.TabIndex = 448
        Lab_VoltAvg.Text = "0"
        Lab_VoltAvg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Label28.BackColor = System.Drawing.Color.Transparent
        Label28.ForeColor = System.Drawing.Color.Black
        Label28.Location = New System.Drawing.Point(324, 483)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(117, 15)
        Label28.TabIndex = 447
        Label28.Text = "Volt avg"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_koptertyp
        '
        Lab_koptertyp.BackColor = System.Drawing.Color.Transparent
        Lab_koptertyp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Lab_koptertyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_koptertyp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Lab_koptertyp.Location = New System.Drawing.Point(1004, 164)
        Lab_koptertyp.Name = "Lab_koptertyp"
        Lab_koptertyp.Size = New System.Drawing.Size(142, 15)
        Lab_koptertyp.TabIndex = 450
        Lab_koptertyp.Text = "unbekannt"
        Lab_koptertyp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Label27.BackColor = System.Drawing.Color.Transparent
        Label27.ForeColor = System.Drawing.Color.Black
        Label27.Location = New System.Drawing.Point(880, 164)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(117, 15)
        Label27.TabIndex = 449
        Label27.Text = "Kopter-Typ"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Label36.BackColor = System.Drawing.Color.Transparent
        Label36.ForeColor = System.Drawing.Color.Black
        Label36.Location = New System.Drawing.Point(880, 149)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(117, 15)
        Label36.TabIndex = 451
        Label36.Text = "DatCon Version"
        Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Haubtansicht
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BackgroundImage = My.Resources.Resources.matrice100_2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1264, 729)
        Me.Controls.Add(AlleObjekteFuerTiefenanalyse)
        Me.Controls.Add(StatistkAntriebDialog)
        Me.Controls.Add(StatistkSteuerungDialog)
        Me.Controls.Add(KMLGPXContainer)
        Me.Controls.Add(StatistikabfrageSontigeDialog)
        Me.Controls.Add(StatistikabfrageStreckenDialog)
        Me.Controls.Add(Label36)
        Me.Controls.Add(Label27)
        Me.Controls.Add(Lab_VoltAvg)
    End Sub

End Class
