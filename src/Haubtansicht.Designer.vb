<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Haubtansicht
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlugdatenAusDBLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WerkzeugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlugdatenInKLMKonvertierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlugdatenInGPXKonvertierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.FlugdatenAufnehmenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManuelleDatenEinpflegenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.DatenbankKomprimierenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenbankReparierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StarteFluganimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PauseFluganimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendeFluiganimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.AnimationsgeschwindigkeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Analyse1xToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Schnell2xToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Schneller5xToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Turbo0xToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.VerlangsamenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Zeitlupe1100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KartenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.BingHybridMapToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FensterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FensterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllerRCToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AkkuToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AntriebToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HöheUndEntfernungToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalysierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchnellanalyseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BerichtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatistikEnergieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatistikSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatistikSteuerungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatistikStreckeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagrammeSonstigesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ArchivToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenbankAnzeigenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.DatenbankStatistikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenbankInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AufUpdatePrüfenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackSendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.LizenzvereinbarungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.label2000 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Lab_MCVER = New System.Windows.Forms.Label()
        Me.Lab_Firmware = New System.Windows.Forms.Label()
        Me.Lab_FlugDatum = New System.Windows.Forms.Label()
        Me.Lab_MCID = New System.Windows.Forms.Label()
        Me.Lab_IMUtemp = New System.Windows.Forms.Label()
        Me.Lab_GyroX = New System.Windows.Forms.Label()
        Me.Lab_Drohnentyp = New System.Windows.Forms.Label()
        Me.Lab_dischargeCount = New System.Windows.Forms.Label()
        Me.Lab_nonGPSCause = New System.Windows.Forms.Label()
        Me.Lab_lowVoltage = New System.Windows.Forms.Label()
        Me.Lab_batteryTemp = New System.Windows.Forms.Label()
        Me.Lab_totalVolt = New System.Windows.Forms.Label()
        Me.Lab_Volt5 = New System.Windows.Forms.Label()
        Me.Lab_Volt4 = New System.Windows.Forms.Label()
        Me.Lab_Volt6 = New System.Windows.Forms.Label()
        Me.Lab_currentMin = New System.Windows.Forms.Label()
        Me.Lab_Volt3 = New System.Windows.Forms.Label()
        Me.Lab_Volt2 = New System.Windows.Forms.Label()
        Me.Lab_Volt1 = New System.Windows.Forms.Label()
        Me.Lab_Current = New System.Windows.Forms.Label()
        Me.Lab_VoltMax = New System.Windows.Forms.Label()
        Me.Lab_CenterBattSNr = New System.Windows.Forms.Label()
        Me.Lab_isMotorsOn = New System.Windows.Forms.Label()
        Me.Lab_flightmode = New System.Windows.Forms.Label()
        Me.Lab_flyStateString = New System.Windows.Forms.Label()
        Me.Lab_flyState = New System.Windows.Forms.Label()
        Me.Lab_ControlModeSwitch = New System.Windows.Forms.Label()
        Me.Lab_ControlRudder = New System.Windows.Forms.Label()
        Me.Lab_ControlThrottle = New System.Windows.Forms.Label()
        Me.Lab_ControlElevator = New System.Windows.Forms.Label()
        Me.Lab_ControlAileron = New System.Windows.Forms.Label()
        Me.Lab_distanceTravelled = New System.Windows.Forms.Label()
        Me.Lab_directionOfTravelTrue = New System.Windows.Forms.Label()
        Me.Lab_relativeHeight = New System.Windows.Forms.Label()
        Me.Lab_distanceHP = New System.Windows.Forms.Label()
        Me.Lab_flightTime = New System.Windows.Forms.Label()
        Me.Lab_directionOfTravelMag = New System.Windows.Forms.Label()
        Me.Lab_homepointlatitude = New System.Windows.Forms.Label()
        Me.Lab_homepointlongitude = New System.Windows.Forms.Label()
        Me.Lab_velE = New System.Windows.Forms.Label()
        Me.Lab_velN = New System.Windows.Forms.Label()
        Me.Lab_vel = New System.Windows.Forms.Label()
        Me.Lab_FlugUhrzeit = New System.Windows.Forms.Label()
        Me.Lab_AccelX = New System.Windows.Forms.Label()
        Me.Lab_WattMax = New System.Windows.Forms.Label()
        Me.Lab_WattAvg = New System.Windows.Forms.Label()
        Me.Lab_WattMin = New System.Windows.Forms.Label()
        Me.Lab_Watts = New System.Windows.Forms.Label()
        Me.Lab_pressure = New System.Windows.Forms.Label()
        Me.Lab_Yaw = New System.Windows.Forms.Label()
        Me.Lab_Pitch = New System.Windows.Forms.Label()
        Me.Lab_Roll = New System.Windows.Forms.Label()
        Me.Lab_DatconVersion = New System.Windows.Forms.Label()
        Me.Lab_DateTimeLocal = New System.Windows.Forms.Label()
        Me.Lab_magmod = New System.Windows.Forms.Label()
        Me.Lab_magZ = New System.Windows.Forms.Label()
        Me.Lab_magY = New System.Windows.Forms.Label()
        Me.Lab_magX = New System.Windows.Forms.Label()
        Me.Lab_connectedToRC = New System.Windows.Forms.Label()
        Me.Lab_AccelZ = New System.Windows.Forms.Label()
        Me.Lab_AccelY = New System.Windows.Forms.Label()
        Me.Lab_flycCommand = New System.Windows.Forms.Label()
        Me.Lab_gyro = New System.Windows.Forms.Label()
        Me.Lab_GyroY = New System.Windows.Forms.Label()
        Me.Lab_gpsSats = New System.Windows.Forms.Label()
        Me.Lab_Latitude = New System.Windows.Forms.Label()
        Me.Lab_Longitude = New System.Windows.Forms.Label()
        Me.Lab_offSetTime = New System.Windows.Forms.Label()
        Me.Lab_timestamp = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel14 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ViewDS = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FirmeWare = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FirmwareDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MCID = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel12 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.DateTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.WarntonButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.SetRange = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AnalyseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LangsamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TurboToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.Geschw = New System.Windows.Forms.ToolStripLabel()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.LogDateiBehälter = New System.Windows.Forms.TextBox()
        Me.Chk_vertraulich = New System.Windows.Forms.CheckBox()
        Me.Lab_flightAction = New System.Windows.Forms.Label()
        Me.Label10001 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Lab_velD = New System.Windows.Forms.Label()
        Me.Lab_Accel = New System.Windows.Forms.Label()
        Me.Lab_VoltSpread = New System.Windows.Forms.Label()
        Me.Lab_Datcon = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Statistikabfragedialog = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.StatistikabfrageStreckenDialog = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.StatistikabfrageSontigeDialog = New System.Windows.Forms.Panel()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.StatistkAntriebDialog = New System.Windows.Forms.Panel()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.StatistkSteuerungDialog = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.AlleObjekteFuerTiefenanalyse = New System.Windows.Forms.Panel()
        Me.FlugberichtGo = New System.Windows.Forms.TextBox()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.KMLGPXContainer = New System.Windows.Forms.Panel()
        Me.ProzessPanel = New System.Windows.Forms.Panel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.GPXtext = New System.Windows.Forms.TextBox()
        Me.KMLtext = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Lab_Ticks = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Lab_GyroZ = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Lab_velH = New System.Windows.Forms.Label()
        Me.Lab_velGPSH = New System.Windows.Forms.Label()
        Me.Lab_totalGyroZ = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Lab_magYaw = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Lab_Yaw360 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Lab_vpsHeight = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Lab_CurrentMax = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Lab_CurrentAvg = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Lab_VoltMin = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Lab_VoltAvg = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Lab_koptertyp = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Statistikabfragedialog.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatistikabfrageStreckenDialog.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatistikabfrageSontigeDialog.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatistkAntriebDialog.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatistkSteuerungDialog.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AlleObjekteFuerTiefenanalyse.SuspendLayout()
        Me.KMLGPXContainer.SuspendLayout()
        Me.ProzessPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.WerkzeugToolStripMenuItem, Me.AnimationToolStripMenuItem, Me.KartenToolStripMenuItem, Me.FensterToolStripMenuItem, Me.AnalysierenToolStripMenuItem, Me.ArchivToolStripMenuItem, Me.ToolStripMenuItem15, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "0"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.FlugdatenAusDBLadenToolStripMenuItem, Me.ToolStripMenuItem3, Me.BeendenToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(46, 20)
        Me.ToolStripMenuItem1.Text = "&Datei"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.Datei_oeffnen
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem2.Text = "Flugdaten &laden"
        '
        'FlugdatenAusDBLadenToolStripMenuItem
        '
        Me.FlugdatenAusDBLadenToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.FlugdatenAusDBLadenToolStripMenuItem.Enabled = False
        Me.FlugdatenAusDBLadenToolStripMenuItem.Image = My.Resources.Resources.speichern
        Me.FlugdatenAusDBLadenToolStripMenuItem.Name = "FlugdatenAusDBLadenToolStripMenuItem"
        Me.FlugdatenAusDBLadenToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.FlugdatenAusDBLadenToolStripMenuItem.Text = "Flugdaten aus DB laden"
        Me.FlugdatenAusDBLadenToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(198, 6)
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Image = My.Resources.Resources.Tuer
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.BeendenToolStripMenuItem.Text = "&Beenden"
        '
        'WerkzeugToolStripMenuItem
        '
        Me.WerkzeugToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FlugdatenInKLMKonvertierenToolStripMenuItem, Me.FlugdatenInGPXKonvertierenToolStripMenuItem, Me.ToolStripMenuItem6, Me.FlugdatenAufnehmenToolStripMenuItem, Me.ManuelleDatenEinpflegenToolStripMenuItem, Me.ToolStripMenuItem12, Me.DatenbankKomprimierenToolStripMenuItem1, Me.DatenbankReparierenToolStripMenuItem})
        Me.WerkzeugToolStripMenuItem.Name = "WerkzeugToolStripMenuItem"
        Me.WerkzeugToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.WerkzeugToolStripMenuItem.Text = "&Werkzeuge"
        '
        'FlugdatenInKLMKonvertierenToolStripMenuItem
        '
        Me.FlugdatenInKLMKonvertierenToolStripMenuItem.Enabled = False
        Me.FlugdatenInKLMKonvertierenToolStripMenuItem.Name = "FlugdatenInKLMKonvertierenToolStripMenuItem"
        Me.FlugdatenInKLMKonvertierenToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.FlugdatenInKLMKonvertierenToolStripMenuItem.Text = "Flugdaten in &KLM konvertieren"
        '
        'FlugdatenInGPXKonvertierenToolStripMenuItem
        '
        Me.FlugdatenInGPXKonvertierenToolStripMenuItem.Enabled = False
        Me.FlugdatenInGPXKonvertierenToolStripMenuItem.Name = "FlugdatenInGPXKonvertierenToolStripMenuItem"
        Me.FlugdatenInGPXKonvertierenToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.FlugdatenInGPXKonvertierenToolStripMenuItem.Text = "Flugdaten in &GPX konvertieren"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(276, 6)
        '
        'FlugdatenAufnehmenToolStripMenuItem
        '
        Me.FlugdatenAufnehmenToolStripMenuItem.Enabled = False
        Me.FlugdatenAufnehmenToolStripMenuItem.Image = My.Resources.Resources.DB_klein
        Me.FlugdatenAufnehmenToolStripMenuItem.Name = "FlugdatenAufnehmenToolStripMenuItem"
        Me.FlugdatenAufnehmenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.FlugdatenAufnehmenToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.FlugdatenAufnehmenToolStripMenuItem.Text = "Flugdaten in Datenbank schreiben"
        Me.FlugdatenAufnehmenToolStripMenuItem.Visible = False
        '
        'ManuelleDatenEinpflegenToolStripMenuItem
        '
        Me.ManuelleDatenEinpflegenToolStripMenuItem.Enabled = False
        Me.ManuelleDatenEinpflegenToolStripMenuItem.Image = My.Resources.Resources.Lizenzlesen
        Me.ManuelleDatenEinpflegenToolStripMenuItem.Name = "ManuelleDatenEinpflegenToolStripMenuItem"
        Me.ManuelleDatenEinpflegenToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.ManuelleDatenEinpflegenToolStripMenuItem.Text = "User-Daten manuell einpflegen"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(276, 6)
        '
        'DatenbankKomprimierenToolStripMenuItem1
        '
        Me.DatenbankKomprimierenToolStripMenuItem1.Enabled = False
        Me.DatenbankKomprimierenToolStripMenuItem1.Name = "DatenbankKomprimierenToolStripMenuItem1"
        Me.DatenbankKomprimierenToolStripMenuItem1.Size = New System.Drawing.Size(279, 22)
        Me.DatenbankKomprimierenToolStripMenuItem1.Text = "Datenbank komprimieren"
        Me.DatenbankKomprimierenToolStripMenuItem1.Visible = False
        '
        'DatenbankReparierenToolStripMenuItem
        '
        Me.DatenbankReparierenToolStripMenuItem.Enabled = False
        Me.DatenbankReparierenToolStripMenuItem.Name = "DatenbankReparierenToolStripMenuItem"
        Me.DatenbankReparierenToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.DatenbankReparierenToolStripMenuItem.Text = "Datenbank reparieren"
        Me.DatenbankReparierenToolStripMenuItem.Visible = False
        '
        'AnimationToolStripMenuItem
        '
        Me.AnimationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StarteFluganimationToolStripMenuItem, Me.PauseFluganimationToolStripMenuItem, Me.BeendeFluiganimationToolStripMenuItem, Me.ToolStripMenuItem11, Me.AnimationsgeschwindigkeitToolStripMenuItem})
        Me.AnimationToolStripMenuItem.Name = "AnimationToolStripMenuItem"
        Me.AnimationToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.AnimationToolStripMenuItem.Text = "&Animation"
        '
        'StarteFluganimationToolStripMenuItem
        '
        Me.StarteFluganimationToolStripMenuItem.Enabled = False
        Me.StarteFluganimationToolStripMenuItem.Image = My.Resources.Resources.Play_Gr
        Me.StarteFluganimationToolStripMenuItem.Name = "StarteFluganimationToolStripMenuItem"
        Me.StarteFluganimationToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.StarteFluganimationToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.StarteFluganimationToolStripMenuItem.Text = "&Run Fluganimation"
        '
        'PauseFluganimationToolStripMenuItem
        '
        Me.PauseFluganimationToolStripMenuItem.Enabled = False
        Me.PauseFluganimationToolStripMenuItem.Image = My.Resources.Resources.Pause_GB
        Me.PauseFluganimationToolStripMenuItem.Name = "PauseFluganimationToolStripMenuItem"
        Me.PauseFluganimationToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PauseFluganimationToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.PauseFluganimationToolStripMenuItem.Text = "&Pause Fluganimation"
        '
        'BeendeFluiganimationToolStripMenuItem
        '
        Me.BeendeFluiganimationToolStripMenuItem.Enabled = False
        Me.BeendeFluiganimationToolStripMenuItem.Image = My.Resources.Resources.Stop_Rt
        Me.BeendeFluiganimationToolStripMenuItem.Name = "BeendeFluiganimationToolStripMenuItem"
        Me.BeendeFluiganimationToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.BeendeFluiganimationToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.BeendeFluiganimationToolStripMenuItem.Text = "&Stop Fluganimation"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(225, 6)
        '
        'AnimationsgeschwindigkeitToolStripMenuItem
        '
        Me.AnimationsgeschwindigkeitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Analyse1xToolStripMenuItem, Me.Schnell2xToolStripMenuItem, Me.Schneller5xToolStripMenuItem, Me.Turbo0xToolStripMenuItem, Me.ToolStripMenuItem16, Me.VerlangsamenToolStripMenuItem, Me.Zeitlupe1100ToolStripMenuItem})
        Me.AnimationsgeschwindigkeitToolStripMenuItem.Name = "AnimationsgeschwindigkeitToolStripMenuItem"
        Me.AnimationsgeschwindigkeitToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.AnimationsgeschwindigkeitToolStripMenuItem.Text = "Animationsgeschwindigkeit"
        '
        'Analyse1xToolStripMenuItem
        '
        Me.Analyse1xToolStripMenuItem.Name = "Analyse1xToolStripMenuItem"
        Me.Analyse1xToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.Analyse1xToolStripMenuItem.Text = "Analyse        1x"
        '
        'Schnell2xToolStripMenuItem
        '
        Me.Schnell2xToolStripMenuItem.Name = "Schnell2xToolStripMenuItem"
        Me.Schnell2xToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.Schnell2xToolStripMenuItem.Text = "Schnell         2x"
        '
        'Schneller5xToolStripMenuItem
        '
        Me.Schneller5xToolStripMenuItem.Name = "Schneller5xToolStripMenuItem"
        Me.Schneller5xToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.Schneller5xToolStripMenuItem.Text = "Schneller      5x"
        '
        'Turbo0xToolStripMenuItem
        '
        Me.Turbo0xToolStripMenuItem.Name = "Turbo0xToolStripMenuItem"
        Me.Turbo0xToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.Turbo0xToolStripMenuItem.Text = "Turbo         30x"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(161, 6)
        '
        'VerlangsamenToolStripMenuItem
        '
        Me.VerlangsamenToolStripMenuItem.Name = "VerlangsamenToolStripMenuItem"
        Me.VerlangsamenToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.VerlangsamenToolStripMenuItem.Text = "Zeitlupe      1/30"
        '
        'Zeitlupe1100ToolStripMenuItem
        '
        Me.Zeitlupe1100ToolStripMenuItem.Name = "Zeitlupe1100ToolStripMenuItem"
        Me.Zeitlupe1100ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.Zeitlupe1100ToolStripMenuItem.Text = "Zeitlupe      1/100"
        '
        'KartenToolStripMenuItem
        '
        Me.KartenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10, Me.BingHybridMapToolStripMenuItem1})
        Me.KartenToolStripMenuItem.Name = "KartenToolStripMenuItem"
        Me.KartenToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.KartenToolStripMenuItem.Text = "&Karten"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(167, 6)
        '
        'BingHybridMapToolStripMenuItem1
        '
        Me.BingHybridMapToolStripMenuItem1.Enabled = False
        Me.BingHybridMapToolStripMenuItem1.Image = My.Resources.Resources.Earth2
        Me.BingHybridMapToolStripMenuItem1.Name = "BingHybridMapToolStripMenuItem1"
        Me.BingHybridMapToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.BingHybridMapToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.BingHybridMapToolStripMenuItem1.Text = "Karte anzeigen"
        '
        'FensterToolStripMenuItem
        '
        Me.FensterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FensterToolStripMenuItem1, Me.ToolStripMenuItem14, Me.EinstellungenToolStripMenuItem})
        Me.FensterToolStripMenuItem.Name = "FensterToolStripMenuItem"
        Me.FensterToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.FensterToolStripMenuItem.Text = "&Extras"
        '
        'FensterToolStripMenuItem1
        '
        Me.FensterToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ControllerRCToolStripMenuItem1, Me.AkkuToolStripMenuItem1, Me.AntriebToolStripMenuItem1, Me.HöheUndEntfernungToolStripMenuItem1, Me.ToolStripMenuItem5})
        Me.FensterToolStripMenuItem1.Name = "FensterToolStripMenuItem1"
        Me.FensterToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.FensterToolStripMenuItem1.Text = "Fenster"
        '
        'ControllerRCToolStripMenuItem1
        '
        Me.ControllerRCToolStripMenuItem1.Image = My.Resources.Resources.Controller
        Me.ControllerRCToolStripMenuItem1.Name = "ControllerRCToolStripMenuItem1"
        Me.ControllerRCToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.ControllerRCToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.ControllerRCToolStripMenuItem1.Text = "Controller/RC"
        '
        'AkkuToolStripMenuItem1
        '
        Me.AkkuToolStripMenuItem1.Image = My.Resources.Resources.Akku
        Me.AkkuToolStripMenuItem1.Name = "AkkuToolStripMenuItem1"
        Me.AkkuToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.AkkuToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.AkkuToolStripMenuItem1.Text = "Akku"
        '
        'AntriebToolStripMenuItem1
        '
        Me.AntriebToolStripMenuItem1.Name = "AntriebToolStripMenuItem1"
        Me.AntriebToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.AntriebToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.AntriebToolStripMenuItem1.Text = "Antrieb"
        '
        'HöheUndEntfernungToolStripMenuItem1
        '
        Me.HöheUndEntfernungToolStripMenuItem1.Name = "HöheUndEntfernungToolStripMenuItem1"
        Me.HöheUndEntfernungToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.HöheUndEntfernungToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.HöheUndEntfernungToolStripMenuItem1.Text = "Höhe und Entfernung"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(205, 6)
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(167, 6)
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.Image = My.Resources.Resources.Setting
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.EinstellungenToolStripMenuItem.Text = "Einstellungen"
        '
        'AnalysierenToolStripMenuItem
        '
        Me.AnalysierenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchnellanalyseToolStripMenuItem1, Me.BerichtToolStripMenuItem, Me.ToolStripMenuItem8, Me.StatistikEnergieToolStripMenuItem, Me.StatistikSpeedToolStripMenuItem, Me.StatistikSteuerungToolStripMenuItem, Me.StatistikStreckeToolStripMenuItem, Me.DiagrammeSonstigesToolStripMenuItem, Me.ToolStripMenuItem7})
        Me.AnalysierenToolStripMenuItem.Name = "AnalysierenToolStripMenuItem"
        Me.AnalysierenToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.AnalysierenToolStripMenuItem.Text = "&Analyse"
        '
        'SchnellanalyseToolStripMenuItem1
        '
        Me.SchnellanalyseToolStripMenuItem1.Name = "SchnellanalyseToolStripMenuItem1"
        Me.SchnellanalyseToolStripMenuItem1.Size = New System.Drawing.Size(293, 22)
        Me.SchnellanalyseToolStripMenuItem1.Text = "Schnellanalyse"
        '
        'BerichtToolStripMenuItem
        '
        Me.BerichtToolStripMenuItem.Image = My.Resources.Resources.Suche
        Me.BerichtToolStripMenuItem.Name = "BerichtToolStripMenuItem"
        Me.BerichtToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.BerichtToolStripMenuItem.Text = "Tiefenanalyse"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(290, 6)
        '
        'StatistikEnergieToolStripMenuItem
        '
        Me.StatistikEnergieToolStripMenuItem.Enabled = False
        Me.StatistikEnergieToolStripMenuItem.Image = My.Resources.Resources.DIAG_Energie
        Me.StatistikEnergieToolStripMenuItem.Name = "StatistikEnergieToolStripMenuItem"
        Me.StatistikEnergieToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.StatistikEnergieToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.StatistikEnergieToolStripMenuItem.Text = "Diagramme Energie"
        '
        'StatistikSpeedToolStripMenuItem
        '
        Me.StatistikSpeedToolStripMenuItem.Enabled = False
        Me.StatistikSpeedToolStripMenuItem.Image = My.Resources.Resources.DIAG_Speed
        Me.StatistikSpeedToolStripMenuItem.Name = "StatistikSpeedToolStripMenuItem"
        Me.StatistikSpeedToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.StatistikSpeedToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.StatistikSpeedToolStripMenuItem.Text = "Diagramme Speed ( Direktaufruf )"
        '
        'StatistikSteuerungToolStripMenuItem
        '
        Me.StatistikSteuerungToolStripMenuItem.Enabled = False
        Me.StatistikSteuerungToolStripMenuItem.Image = My.Resources.Resources.DIAG_Steuern
        Me.StatistikSteuerungToolStripMenuItem.Name = "StatistikSteuerungToolStripMenuItem"
        Me.StatistikSteuerungToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.StatistikSteuerungToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.StatistikSteuerungToolStripMenuItem.Text = "Diagramme Steuerung"
        '
        'StatistikStreckeToolStripMenuItem
        '
        Me.StatistikStreckeToolStripMenuItem.Enabled = False
        Me.StatistikStreckeToolStripMenuItem.Image = My.Resources.Resources.DIAG_Strecke
        Me.StatistikStreckeToolStripMenuItem.Name = "StatistikStreckeToolStripMenuItem"
        Me.StatistikStreckeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.StatistikStreckeToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.StatistikStreckeToolStripMenuItem.Text = "Diagramme Strecke"
        '
        'DiagrammeSonstigesToolStripMenuItem
        '
        Me.DiagrammeSonstigesToolStripMenuItem.Enabled = False
        Me.DiagrammeSonstigesToolStripMenuItem.Image = My.Resources.Resources._2016_05_11_22_22_18_Cortana
        Me.DiagrammeSonstigesToolStripMenuItem.Name = "DiagrammeSonstigesToolStripMenuItem"
        Me.DiagrammeSonstigesToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.DiagrammeSonstigesToolStripMenuItem.Text = "Diagramme Sonstiges"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(290, 6)
        '
        'ArchivToolStripMenuItem
        '
        Me.ArchivToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatenbankAnzeigenToolStripMenuItem, Me.ToolStripMenuItem13, Me.DatenbankStatistikToolStripMenuItem, Me.DatenbankInfoToolStripMenuItem})
        Me.ArchivToolStripMenuItem.Name = "ArchivToolStripMenuItem"
        Me.ArchivToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.ArchivToolStripMenuItem.Text = "Archi&v"
        '
        'DatenbankAnzeigenToolStripMenuItem
        '
        Me.DatenbankAnzeigenToolStripMenuItem.Name = "DatenbankAnzeigenToolStripMenuItem"
        Me.DatenbankAnzeigenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.DatenbankAnzeigenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DatenbankAnzeigenToolStripMenuItem.Text = "Daten anzeigen"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(177, 6)
        '
        'DatenbankStatistikToolStripMenuItem
        '
        Me.DatenbankStatistikToolStripMenuItem.Enabled = False
        Me.DatenbankStatistikToolStripMenuItem.Image = My.Resources.Resources.Diagramm
        Me.DatenbankStatistikToolStripMenuItem.Name = "DatenbankStatistikToolStripMenuItem"
        Me.DatenbankStatistikToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DatenbankStatistikToolStripMenuItem.Text = "Datenbank Statistik"
        '
        'DatenbankInfoToolStripMenuItem
        '
        Me.DatenbankInfoToolStripMenuItem.Enabled = False
        Me.DatenbankInfoToolStripMenuItem.Name = "DatenbankInfoToolStripMenuItem"
        Me.DatenbankInfoToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DatenbankInfoToolStripMenuItem.Text = "Datenbank Info"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Enabled = False
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(31, 20)
        Me.ToolStripMenuItem15.Text = "    "
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AufUpdatePrüfenToolStripMenuItem, Me.FeedbackSendenToolStripMenuItem, Me.ToolStripMenuItem9, Me.LizenzvereinbarungToolStripMenuItem, Me.ToolStripMenuItem4, Me.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "&Hilfe"
        '
        'AufUpdatePrüfenToolStripMenuItem
        '
        Me.AufUpdatePrüfenToolStripMenuItem.Name = "AufUpdatePrüfenToolStripMenuItem"
        Me.AufUpdatePrüfenToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.AufUpdatePrüfenToolStripMenuItem.Text = "Auf Update prüfen"
        '
        'FeedbackSendenToolStripMenuItem
        '
        Me.FeedbackSendenToolStripMenuItem.Name = "FeedbackSendenToolStripMenuItem"
        Me.FeedbackSendenToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.FeedbackSendenToolStripMenuItem.Text = "Feedback senden"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(245, 6)
        '
        'LizenzvereinbarungToolStripMenuItem
        '
        Me.LizenzvereinbarungToolStripMenuItem.Image = My.Resources.Resources.Lizenzlesen
        Me.LizenzvereinbarungToolStripMenuItem.Name = "LizenzvereinbarungToolStripMenuItem"
        Me.LizenzvereinbarungToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.LizenzvereinbarungToolStripMenuItem.Text = "Lizenzvereinbarung"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(245, 6)
        '
        'InfoÜberGPSLocAnalyzerMavicToolStripMenuItem
        '
        Me.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.Name = "InfoÜberGPSLocAnalyzerMavicToolStripMenuItem"
        Me.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.Text = "Info über GPS LocAnalyzer Mavic"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(883, 453)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "timestamp"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(883, 469)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "offSetTime"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(68, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Longitude"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(68, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(126, 15)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Latitude"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(68, 239)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(126, 15)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Sats"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(67, 322)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 15)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "GyroY"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(67, 367)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(126, 15)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "RCgyro"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(609, 572)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(117, 15)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "flyCommand"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(78, 530)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(117, 15)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "AccelY"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(78, 546)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(117, 15)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "AccelZ"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(883, 519)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(113, 15)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "connectedToRC"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(68, 404)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(126, 15)
        Me.Label29.TabIndex = 29
        Me.Label29.Text = "magX"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(68, 420)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(126, 15)
        Me.Label30.TabIndex = 30
        Me.Label30.Text = "magY"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(68, 436)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(126, 15)
        Me.Label31.TabIndex = 31
        Me.Label31.Text = "magZ"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(68, 452)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(126, 15)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "magMod"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(883, 484)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(114, 15)
        Me.Label33.TabIndex = 33
        Me.Label33.Text = "datetime local"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(34, 660)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(126, 15)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "DatConVersion"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label34.Visible = False
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(356, 176)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(83, 15)
        Me.Label38.TabIndex = 38
        Me.Label38.Text = "Roll"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(356, 192)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(83, 15)
        Me.Label39.TabIndex = 39
        Me.Label39.Text = "Pitch"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(356, 207)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(83, 15)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = "yaw"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(338, 145)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(101, 15)
        Me.Label41.TabIndex = 41
        Me.Label41.Text = "Barometer.Smooth"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(576, 357)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(150, 15)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = "Watt"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(576, 373)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(150, 15)
        Me.Label43.TabIndex = 43
        Me.Label43.Text = "Watt min"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(576, 405)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(150, 15)
        Me.Label44.TabIndex = 44
        Me.Label44.Text = "Watt avg"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label44, " Schubwinkel ")
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(576, 389)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(150, 15)
        Me.Label45.TabIndex = 45
        Me.Label45.Text = "Watt max"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(44, 515)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(150, 15)
        Me.Label46.TabIndex = 46
        Me.Label46.Text = "AccelX"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(881, 225)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(116, 15)
        Me.Label47.TabIndex = 47
        Me.Label47.Text = "Flug Uhrzeit"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(576, 150)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(150, 15)
        Me.Label48.TabIndex = 48
        Me.Label48.Text = "vel"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
