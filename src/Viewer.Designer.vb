<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Viewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FlugkennungLabel As System.Windows.Forms.Label
        Dim FlugOrtLabel As System.Windows.Forms.Label
        Dim AEStatusLabel As System.Windows.Forms.Label
        Dim AENrLabel As System.Windows.Forms.Label
        Dim AufstiegsgrundLabel As System.Windows.Forms.Label
        Dim WetterLabel As System.Windows.Forms.Label
        Dim KopterSNrLabel As System.Windows.Forms.Label
        Dim PilotLabel As System.Windows.Forms.Label
        Dim VorNameLabel As System.Windows.Forms.Label
        Dim NachNameLabel As System.Windows.Forms.Label
        Dim WohnOrtLabel As System.Windows.Forms.Label
        Dim MPersAuswLabel As System.Windows.Forms.Label
        Dim MVornameLabel As System.Windows.Forms.Label
        Dim MWohnortLabel As System.Windows.Forms.Label
        Dim BesonderheitLabel As System.Windows.Forms.Label
        Dim ProblemeLabel As System.Windows.Forms.Label
        Dim BemerkungLabel As System.Windows.Forms.Label
        Dim AnzahlDSLabel As System.Windows.Forms.Label
        Dim FlugDatumLabel As System.Windows.Forms.Label
        Dim FlugUhrzeitLabel As System.Windows.Forms.Label
        Dim FlugDauerLabel As System.Windows.Forms.Label
        Dim FlugStreckeLabel As System.Windows.Forms.Label
        Dim MaxDistanceLabel As System.Windows.Forms.Label
        Dim MaxHoeheLabel As System.Windows.Forms.Label
        Dim MaxSpeedLabel As System.Windows.Forms.Label
        Dim MaxSatsLabel As System.Windows.Forms.Label
        Dim FollowMeLabel As System.Windows.Forms.Label
        Dim HotPointLabel As System.Windows.Forms.Label
        Dim GoHomeLabel As System.Windows.Forms.Label
        Dim WayPointLabel As System.Windows.Forms.Label
        Dim FirmWareLabel As System.Windows.Forms.Label
        Dim DatConVerLabel As System.Windows.Forms.Label
        Dim LogAnalVerLabel As System.Windows.Forms.Label
        Dim HPLatitudeLabel As System.Windows.Forms.Label
        Dim HPLongitudeLabel As System.Windows.Forms.Label
        Dim ProblRCLabel As System.Windows.Forms.Label
        Dim ProblTempAkkuLabel As System.Windows.Forms.Label
        Dim ProblTempIMULabel As System.Windows.Forms.Label
        Dim BildPfadNameLabel As System.Windows.Forms.Label
        Dim LogPfadLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Viewer))
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LogAnalyzerMatrice100DataSet = New LogAnalyzerMatrice100.LogAnalyzerMatrice100DataSet()
        Me.TblManuellBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblManuellTableAdapter = New LogAnalyzerMatrice100.LogAnalyzerMatrice100DataSetTableAdapters.tblManuellTableAdapter()
        Me.TableAdapterManager = New LogAnalyzerMatrice100.LogAnalyzerMatrice100DataSetTableAdapters.TableAdapterManager()
        Me.TblManuellBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TblManuellBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel10 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel11 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel9 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FlugortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.FlugortToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AufstiegsgrundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindstärkeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WetterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UmgebungstemperaturToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KopterSNrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PilotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VornameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NachnameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EingangEinsatzmeldungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.FlugdatumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlugdauerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlugstreckeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlugmodusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FollowMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HotpointToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WaypointToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoHomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaxEntfernungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaxFlughöheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaxGeschwindigkeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BesonderheitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BemerkungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AkkuTemperaturProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMUTemperaturProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RCSignalverlustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.LogdateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SUIN = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.TblManuellDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FlugkennungTextBox = New System.Windows.Forms.TextBox()
        Me.FlugOrtTextBox = New System.Windows.Forms.TextBox()
        Me.AEStatusTextBox = New System.Windows.Forms.TextBox()
        Me.AENrTextBox = New System.Windows.Forms.TextBox()
        Me.AufstiegsgrundTextBox = New System.Windows.Forms.TextBox()
        Me.WetterTextBox = New System.Windows.Forms.TextBox()
        Me.KopterSNrTextBox = New System.Windows.Forms.TextBox()
        Me.PilotTextBox = New System.Windows.Forms.TextBox()
        Me.VorNameTextBox = New System.Windows.Forms.TextBox()
        Me.NachNameTextBox = New System.Windows.Forms.TextBox()
        Me.WohnOrtTextBox = New System.Windows.Forms.TextBox()
        Me.WindstaerkeTextBox = New System.Windows.Forms.TextBox()
        Me.BaroTextBox = New System.Windows.Forms.TextBox()
        Me.UmgebungTextBox = New System.Windows.Forms.TextBox()
        Me.EingangTextBox = New System.Windows.Forms.TextBox()
        Me.BesonderheitTextBox = New System.Windows.Forms.TextBox()
        Me.ProblemeTextBox = New System.Windows.Forms.TextBox()
        Me.BemerkungTextBox = New System.Windows.Forms.TextBox()
        Me.AnzahlDSTextBox = New System.Windows.Forms.TextBox()
        Me.FlugDatumTextBox = New System.Windows.Forms.TextBox()
        Me.FlugUhrzeitTextBox = New System.Windows.Forms.TextBox()
        Me.LogPfadTextBox = New System.Windows.Forms.TextBox()
        Me.LogNameTextBox = New System.Windows.Forms.TextBox()
        Me.BildPfadNameTextBox = New System.Windows.Forms.TextBox()
        Me.MaxDistanceTextBox = New System.Windows.Forms.TextBox()
        Me.MaxHoeheTextBox = New System.Windows.Forms.TextBox()
        Me.MaxSpeedTextBox = New System.Windows.Forms.TextBox()
        Me.MaxSatsTextBox = New System.Windows.Forms.TextBox()
        Me.FlugDauerTextBox = New System.Windows.Forms.TextBox()
        Me.FlugStreckeTextBox = New System.Windows.Forms.TextBox()
        Me.HPLatitudeTextBox = New System.Windows.Forms.TextBox()
        Me.HPLongitudeTextBox = New System.Windows.Forms.TextBox()
        Me.DatConVerTextBox = New System.Windows.Forms.TextBox()
        Me.LogAnalVerTextBox = New System.Windows.Forms.TextBox()
        Me.FollowMeTextBox = New System.Windows.Forms.TextBox()
        Me.HotPointTextBox = New System.Windows.Forms.TextBox()
        Me.GoHomeTextBox = New System.Windows.Forms.TextBox()
        Me.WayPointTextBox = New System.Windows.Forms.TextBox()
        Me.FirmWareTextBox = New System.Windows.Forms.TextBox()
        Me.ProblRCTextBox = New System.Windows.Forms.TextBox()
        Me.ProblTempAkkuTextBox = New System.Windows.Forms.TextBox()
        Me.ProblTempIMUTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel12 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel13 = New System.Windows.Forms.ToolStripLabel()
        FlugkennungLabel = New System.Windows.Forms.Label()
        FlugOrtLabel = New System.Windows.Forms.Label()
        AEStatusLabel = New System.Windows.Forms.Label()
        AENrLabel = New System.Windows.Forms.Label()
        AufstiegsgrundLabel = New System.Windows.Forms.Label()
        WetterLabel = New System.Windows.Forms.Label()
        KopterSNrLabel = New System.Windows.Forms.Label()
        PilotLabel = New System.Windows.Forms.Label()
        VorNameLabel = New System.Windows.Forms.Label()
        NachNameLabel = New System.Windows.Forms.Label()
        WohnOrtLabel = New System.Windows.Forms.Label()
        MPersAuswLabel = New System.Windows.Forms.Label()
        MVornameLabel = New System.Windows.Forms.Label()
        MWohnortLabel = New System.Windows.Forms.Label()
        BesonderheitLabel = New System.Windows.Forms.Label()
        ProblemeLabel = New System.Windows.Forms.Label()
        BemerkungLabel = New System.Windows.Forms.Label()
        AnzahlDSLabel = New System.Windows.Forms.Label()
        FlugDatumLabel = New System.Windows.Forms.Label()
        FlugUhrzeitLabel = New System.Windows.Forms.Label()
        FlugDauerLabel = New System.Windows.Forms.Label()
        FlugStreckeLabel = New System.Windows.Forms.Label()
        MaxDistanceLabel = New System.Windows.Forms.Label()
        MaxHoeheLabel = New System.Windows.Forms.Label()
        MaxSpeedLabel = New System.Windows.Forms.Label()
        MaxSatsLabel = New System.Windows.Forms.Label()
        FollowMeLabel = New System.Windows.Forms.Label()
        HotPointLabel = New System.Windows.Forms.Label()
        GoHomeLabel = New System.Windows.Forms.Label()
        WayPointLabel = New System.Windows.Forms.Label()
        FirmWareLabel = New System.Windows.Forms.Label()
        DatConVerLabel = New System.Windows.Forms.Label()
        LogAnalVerLabel = New System.Windows.Forms.Label()
        HPLatitudeLabel = New System.Windows.Forms.Label()
        HPLongitudeLabel = New System.Windows.Forms.Label()
        ProblRCLabel = New System.Windows.Forms.Label()
        ProblTempAkkuLabel = New System.Windows.Forms.Label()
        ProblTempIMULabel = New System.Windows.Forms.Label()
        BildPfadNameLabel = New System.Windows.Forms.Label()
        LogPfadLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogAnalyzerMatrice100DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblManuellBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblManuellBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblManuellBindingNavigator.SuspendLayout()
        CType(Me.TblManuellDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlugkennungLabel
        '
        FlugkennungLabel.BackColor = System.Drawing.Color.Transparent
        FlugkennungLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FlugkennungLabel.Location = New System.Drawing.Point(7, 217)
        FlugkennungLabel.Name = "FlugkennungLabel"
        FlugkennungLabel.Size = New System.Drawing.Size(142, 13)
        FlugkennungLabel.TabIndex = 2
        FlugkennungLabel.Text = "Flugkennung:"
        FlugkennungLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlugOrtLabel
        '
        FlugOrtLabel.BackColor = System.Drawing.Color.Transparent
        FlugOrtLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FlugOrtLabel.Location = New System.Drawing.Point(331, 218)
        FlugOrtLabel.Name = "FlugOrtLabel"
        FlugOrtLabel.Size = New System.Drawing.Size(89, 14)
        FlugOrtLabel.TabIndex = 4
        FlugOrtLabel.Text = "'Flug Ort:"
        FlugOrtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AEStatusLabel
        '
        AEStatusLabel.BackColor = System.Drawing.Color.Transparent
        AEStatusLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AEStatusLabel.Location = New System.Drawing.Point(7, 257)
        AEStatusLabel.Name = "AEStatusLabel"
        AEStatusLabel.Size = New System.Drawing.Size(142, 13)
        AEStatusLabel.TabIndex = 6
        AEStatusLabel.Text = "*AE Status:"
        AEStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AENrLabel
        '
        AENrLabel.BackColor = System.Drawing.Color.Transparent
        AENrLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AENrLabel.Location = New System.Drawing.Point(7, 278)
        AENrLabel.Name = "AENrLabel"
        AENrLabel.Size = New System.Drawing.Size(142, 13)
        AENrLabel.TabIndex = 8
        AENrLabel.Text = "*AE Nr:"
        AENrLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AufstiegsgrundLabel
        '
        AufstiegsgrundLabel.BackColor = System.Drawing.Color.Transparent
        AufstiegsgrundLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AufstiegsgrundLabel.Location = New System.Drawing.Point(7, 297)
        AufstiegsgrundLabel.Name = "AufstiegsgrundLabel"
        AufstiegsgrundLabel.Size = New System.Drawing.Size(142, 13)
        AufstiegsgrundLabel.TabIndex = 10
        AufstiegsgrundLabel.Text = "*Aufstiegsgrund:"
        AufstiegsgrundLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WetterLabel
        '
        WetterLabel.BackColor = System.Drawing.Color.Transparent
        WetterLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        WetterLabel.Location = New System.Drawing.Point(7, 316)
        WetterLabel.Name = "WetterLabel"
        WetterLabel.Size = New System.Drawing.Size(142, 13)
        WetterLabel.TabIndex = 12
        WetterLabel.Text = "*Wetter:"
        WetterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KopterSNrLabel
        '
        KopterSNrLabel.BackColor = System.Drawing.Color.Transparent
        KopterSNrLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KopterSNrLabel.Location = New System.Drawing.Point(7, 337)
        KopterSNrLabel.Name = "KopterSNrLabel"
        KopterSNrLabel.Size = New System.Drawing.Size(142, 13)
        KopterSNrLabel.TabIndex = 14
        KopterSNrLabel.Text = "*Kopter SNr:"
        KopterSNrLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PilotLabel
        '
        PilotLabel.BackColor = System.Drawing.Color.Transparent
        PilotLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PilotLabel.Location = New System.Drawing.Point(7, 358)
        PilotLabel.Name = "PilotLabel"
        PilotLabel.Size = New System.Drawing.Size(142, 13)
        PilotLabel.TabIndex = 16
        PilotLabel.Text = "*Pilot:"
        PilotLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VorNameLabel
        '
        VorNameLabel.BackColor = System.Drawing.Color.Transparent
        VorNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VorNameLabel.Location = New System.Drawing.Point(7, 377)
        VorNameLabel.Name = "VorNameLabel"
        VorNameLabel.Size = New System.Drawing.Size(142, 13)
        VorNameLabel.TabIndex = 18
        VorNameLabel.Text = "*Vorname:"
        VorNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NachNameLabel
        '
        NachNameLabel.BackColor = System.Drawing.Color.Transparent
        NachNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NachNameLabel.Location = New System.Drawing.Point(7, 396)
        NachNameLabel.Name = "NachNameLabel"
        NachNameLabel.Size = New System.Drawing.Size(142, 13)
        NachNameLabel.TabIndex = 20
        NachNameLabel.Text = "*Nachname:"
        NachNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WohnOrtLabel
        '
        WohnOrtLabel.BackColor = System.Drawing.Color.Transparent
        WohnOrtLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        WohnOrtLabel.Location = New System.Drawing.Point(7, 416)
        WohnOrtLabel.Name = "WohnOrtLabel"
        WohnOrtLabel.Size = New System.Drawing.Size(142, 13)
        WohnOrtLabel.TabIndex = 22
        WohnOrtLabel.Text = "*Wohnort:"
        WohnOrtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MPersAuswLabel
        '
        MPersAuswLabel.BackColor = System.Drawing.Color.Transparent
        MPersAuswLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MPersAuswLabel.Location = New System.Drawing.Point(7, 436)
        MPersAuswLabel.Name = "MPersAuswLabel"
        MPersAuswLabel.Size = New System.Drawing.Size(142, 13)
        MPersAuswLabel.TabIndex = 24
        MPersAuswLabel.Text = "*Windstärke"
        MPersAuswLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MVornameLabel
        '
        MVornameLabel.BackColor = System.Drawing.Color.Transparent
        MVornameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MVornameLabel.Location = New System.Drawing.Point(7, 457)
        MVornameLabel.Name = "MVornameLabel"
        MVornameLabel.Size = New System.Drawing.Size(142, 13)
        MVornameLabel.TabIndex = 26
        MVornameLabel.Text = "Baro Höhe"
        MVornameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MWohnortLabel
        '
        MWohnortLabel.BackColor = System.Drawing.Color.Transparent
        MWohnortLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MWohnortLabel.Location = New System.Drawing.Point(7, 496)
        MWohnortLabel.Name = "MWohnortLabel"
        MWohnortLabel.Size = New System.Drawing.Size(142, 13)
        MWohnortLabel.TabIndex = 28
        MWohnortLabel.Text = "*Eingang Einsatzmeldung"
        MWohnortLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BesonderheitLabel
        '
        BesonderheitLabel.BackColor = System.Drawing.Color.Transparent
        BesonderheitLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BesonderheitLabel.Location = New System.Drawing.Point(7, 521)
        BesonderheitLabel.Name = "BesonderheitLabel"
        BesonderheitLabel.Size = New System.Drawing.Size(142, 13)
        BesonderheitLabel.TabIndex = 30
        BesonderheitLabel.Text = "*Besonderheit:"
        BesonderheitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProblemeLabel
        '
        ProblemeLabel.BackColor = System.Drawing.Color.Transparent
        ProblemeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProblemeLabel.Location = New System.Drawing.Point(7, 578)
        ProblemeLabel.Name = "ProblemeLabel"
        ProblemeLabel.Size = New System.Drawing.Size(142, 13)
        ProblemeLabel.TabIndex = 32
        ProblemeLabel.Text = "*Probleme/Handlung:"
        ProblemeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BemerkungLabel
        '
        BemerkungLabel.AutoSize = True
        BemerkungLabel.BackColor = System.Drawing.Color.Transparent
        BemerkungLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BemerkungLabel.Location = New System.Drawing.Point(455, 511)
        BemerkungLabel.Name = "BemerkungLabel"
        BemerkungLabel.Size = New System.Drawing.Size(68, 14)
        BemerkungLabel.TabIndex = 34
        BemerkungLabel.Text = "*Bemerkung:"
        '
        'AnzahlDSLabel
        '
        AnzahlDSLabel.BackColor = System.Drawing.Color.Transparent
        AnzahlDSLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AnzahlDSLabel.Location = New System.Drawing.Point(7, 238)
        AnzahlDSLabel.Name = "AnzahlDSLabel"
        AnzahlDSLabel.Size = New System.Drawing.Size(142, 13)
        AnzahlDSLabel.TabIndex = 36
        AnzahlDSLabel.Text = "Anzahl DS:"
        AnzahlDSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlugDatumLabel
        '
        FlugDatumLabel.BackColor = System.Drawing.Color.Transparent
        FlugDatumLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FlugDatumLabel.Location = New System.Drawing.Point(331, 237)
        FlugDatumLabel.Name = "FlugDatumLabel"
        FlugDatumLabel.Size = New System.Drawing.Size(89, 14)
        FlugDatumLabel.TabIndex = 38
        FlugDatumLabel.Text = "Flug Datum:"
        FlugDatumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlugUhrzeitLabel
        '
        FlugUhrzeitLabel.BackColor = System.Drawing.Color.Transparent
        FlugUhrzeitLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FlugUhrzeitLabel.Location = New System.Drawing.Point(331, 257)
        FlugUhrzeitLabel.Name = "FlugUhrzeitLabel"
        FlugUhrzeitLabel.Size = New System.Drawing.Size(89, 14)
        FlugUhrzeitLabel.TabIndex = 40
        FlugUhrzeitLabel.Text = "Flug Uhrzeit:"
        FlugUhrzeitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlugDauerLabel
        '
        FlugDauerLabel.BackColor = System.Drawing.Color.Transparent
        FlugDauerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FlugDauerLabel.Location = New System.Drawing.Point(331, 276)
        FlugDauerLabel.Name = "FlugDauerLabel"
        FlugDauerLabel.Size = New System.Drawing.Size(89, 14)
        FlugDauerLabel.TabIndex = 42
        FlugDauerLabel.Text = "Flug Dauer:"
        FlugDauerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlugStreckeLabel
        '
        FlugStreckeLabel.BackColor = System.Drawing.Color.Transparent
        FlugStreckeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FlugStreckeLabel.Location = New System.Drawing.Point(331, 296)
        FlugStreckeLabel.Name = "FlugStreckeLabel"
        FlugStreckeLabel.Size = New System.Drawing.Size(89, 14)
        FlugStreckeLabel.TabIndex = 44
        FlugStreckeLabel.Text = "Flug Strecke:"
        FlugStreckeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaxDistanceLabel
        '
        MaxDistanceLabel.BackColor = System.Drawing.Color.Transparent
        MaxDistanceLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MaxDistanceLabel.Location = New System.Drawing.Point(1097, 219)
        MaxDistanceLabel.Name = "MaxDistanceLabel"
        MaxDistanceLabel.Size = New System.Drawing.Size(90, 13)
        MaxDistanceLabel.TabIndex = 46
        MaxDistanceLabel.Text = "max Distance:"
        MaxDistanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaxHoeheLabel
        '
        MaxHoeheLabel.BackColor = System.Drawing.Color.Transparent
        MaxHoeheLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MaxHoeheLabel.Location = New System.Drawing.Point(1097, 239)
        MaxHoeheLabel.Name = "MaxHoeheLabel"
        MaxHoeheLabel.Size = New System.Drawing.Size(90, 13)
        MaxHoeheLabel.TabIndex = 48
        MaxHoeheLabel.Text = "max Hoehe:"
        MaxHoeheLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaxSpeedLabel
        '
        MaxSpeedLabel.BackColor = System.Drawing.Color.Transparent
        MaxSpeedLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MaxSpeedLabel.Location = New System.Drawing.Point(1097, 258)
        MaxSpeedLabel.Name = "MaxSpeedLabel"
        MaxSpeedLabel.Size = New System.Drawing.Size(90, 13)
        MaxSpeedLabel.TabIndex = 50
        MaxSpeedLabel.Text = "max Speed:"
        MaxSpeedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaxSatsLabel
        '
        MaxSatsLabel.BackColor = System.Drawing.Color.Transparent
        MaxSatsLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MaxSatsLabel.Location = New System.Drawing.Point(1097, 277)
        MaxSatsLabel.Name = "MaxSatsLabel"
        MaxSatsLabel.Size = New System.Drawing.Size(90, 13)
        MaxSatsLabel.TabIndex = 52
        MaxSatsLabel.Text = "max Sats:"
        MaxSatsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FollowMeLabel
        '
        FollowMeLabel.BackColor = System.Drawing.Color.Transparent
        FollowMeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FollowMeLabel.Location = New System.Drawing.Point(1097, 319)
        FollowMeLabel.Name = "FollowMeLabel"
        FollowMeLabel.Size = New System.Drawing.Size(90, 13)
        FollowMeLabel.TabIndex = 54
        FollowMeLabel.Text = "FollowMe Mode"
        FollowMeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HotPointLabel
        '
        HotPointLabel.BackColor = System.Drawing.Color.Transparent
        HotPointLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HotPointLabel.Location = New System.Drawing.Point(1097, 338)
        HotPointLabel.Name = "HotPointLabel"
        HotPointLabel.Size = New System.Drawing.Size(90, 13)
        HotPointLabel.TabIndex = 56
        HotPointLabel.Text = "HotPoint Mode"
        HotPointLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GoHomeLabel
        '
        GoHomeLabel.BackColor = System.Drawing.Color.Transparent
        GoHomeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GoHomeLabel.Location = New System.Drawing.Point(1097, 357)
        GoHomeLabel.Name = "GoHomeLabel"
        GoHomeLabel.Size = New System.Drawing.Size(90, 13)
        GoHomeLabel.TabIndex = 58
        GoHomeLabel.Text = "GoHome Mode"
        GoHomeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WayPointLabel
        '
        WayPointLabel.BackColor = System.Drawing.Color.Transparent
        WayPointLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        WayPointLabel.Location = New System.Drawing.Point(1097, 377)
        WayPointLabel.Name = "WayPointLabel"
        WayPointLabel.Size = New System.Drawing.Size(90, 13)
        WayPointLabel.TabIndex = 60
        WayPointLabel.Text = "WayPoint Mode"
        WayPointLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FirmWareLabel
        '
        FirmWareLabel.BackColor = System.Drawing.Color.Transparent
        FirmWareLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FirmWareLabel.Location = New System.Drawing.Point(331, 332)
        FirmWareLabel.Name = "FirmWareLabel"
        FirmWareLabel.Size = New System.Drawing.Size(89, 14)
        FirmWareLabel.TabIndex = 62
        FirmWareLabel.Text = "APP Firmware:"
        FirmWareLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DatConVerLabel
        '
        DatConVerLabel.BackColor = System.Drawing.Color.Transparent
        DatConVerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DatConVerLabel.Location = New System.Drawing.Point(331, 351)
        DatConVerLabel.Name = "DatConVerLabel"
        DatConVerLabel.Size = New System.Drawing.Size(89, 13)
        DatConVerLabel.TabIndex = 64
        DatConVerLabel.Text = "DatCon Ver:"
        DatConVerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LogAnalVerLabel
        '
        LogAnalVerLabel.BackColor = System.Drawing.Color.Transparent
        LogAnalVerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LogAnalVerLabel.Location = New System.Drawing.Point(319, 371)
        LogAnalVerLabel.Name = "LogAnalVerLabel"
        LogAnalVerLabel.Size = New System.Drawing.Size(101, 14)
        LogAnalVerLabel.TabIndex = 66
        LogAnalVerLabel.Text = "LogAnalyzer Ver:"
        LogAnalVerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HPLatitudeLabel
        '
        HPLatitudeLabel.AutoSize = True
        HPLatitudeLabel.BackColor = System.Drawing.Color.Transparent
        HPLatitudeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HPLatitudeLabel.Location = New System.Drawing.Point(571, 472)
        HPLatitudeLabel.Name = "HPLatitudeLabel"
        HPLatitudeLabel.Size = New System.Drawing.Size(101, 14)
        HPLatitudeLabel.TabIndex = 69
        HPLatitudeLabel.Text = "HomePoint Latitude:"
        '
        'HPLongitudeLabel
        '
        HPLongitudeLabel.AutoSize = True
        HPLongitudeLabel.BackColor = System.Drawing.Color.Transparent
        HPLongitudeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HPLongitudeLabel.Location = New System.Drawing.Point(823, 472)
        HPLongitudeLabel.Name = "HPLongitudeLabel"
        HPLongitudeLabel.Size = New System.Drawing.Size(110, 14)
        HPLongitudeLabel.TabIndex = 71
        HPLongitudeLabel.Text = "HomePoint Longitude:"
        '
        'ProblRCLabel
        '
        ProblRCLabel.BackColor = System.Drawing.Color.Transparent
        ProblRCLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProblRCLabel.Location = New System.Drawing.Point(1080, 492)
        ProblRCLabel.Name = "ProblRCLabel"
        ProblRCLabel.Size = New System.Drawing.Size(108, 13)
        ProblRCLabel.TabIndex = 73
        ProblRCLabel.Text = "Problem RC:"
        ProblRCLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProblTempAkkuLabel
        '
        ProblTempAkkuLabel.BackColor = System.Drawing.Color.Transparent
        ProblTempAkkuLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProblTempAkkuLabel.Location = New System.Drawing.Point(1067, 511)
        ProblTempAkkuLabel.Name = "ProblTempAkkuLabel"
        ProblTempAkkuLabel.Size = New System.Drawing.Size(121, 13)
        ProblTempAkkuLabel.TabIndex = 83
        ProblTempAkkuLabel.Text = "Problem Temp Akku:"
        ProblTempAkkuLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProblTempIMULabel
        '
        ProblTempIMULabel.BackColor = System.Drawing.Color.Transparent
        ProblTempIMULabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProblTempIMULabel.Location = New System.Drawing.Point(1069, 530)
        ProblTempIMULabel.Name = "ProblTempIMULabel"
        ProblTempIMULabel.Size = New System.Drawing.Size(119, 13)
        ProblTempIMULabel.TabIndex = 85
        ProblTempIMULabel.Text = "Problem Temp IMU:"
        ProblTempIMULabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BildPfadNameLabel
        '
        BildPfadNameLabel.BackColor = System.Drawing.Color.Transparent
        BildPfadNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BildPfadNameLabel.Location = New System.Drawing.Point(7, 639)
        BildPfadNameLabel.Name = "BildPfadNameLabel"
        BildPfadNameLabel.Size = New System.Drawing.Size(142, 13)
        BildPfadNameLabel.TabIndex = 87
        BildPfadNameLabel.Text = "*MAPs Bildpfad:"
        BildPfadNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LogPfadLabel
        '
        LogPfadLabel.BackColor = System.Drawing.Color.Transparent
        LogPfadLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LogPfadLabel.Location = New System.Drawing.Point(7, 661)
        LogPfadLabel.Name = "LogPfadLabel"
        LogPfadLabel.Size = New System.Drawing.Size(142, 13)
        LogPfadLabel.TabIndex = 89
        LogPfadLabel.Text = "*Logpfad:"
        LogPfadLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Gray
        Label1.Location = New System.Drawing.Point(1022, 566)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(208, 13)
        Label1.TabIndex = 94
        Label1.Text = "* Diese Felder sind editierbar"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(7, 476)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(142, 13)
        Label2.TabIndex = 115
        Label2.Text = "*Umgebungs,.Temp"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(321, 391)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(99, 14)
        Label4.TabIndex = 125
        Label4.Text = "Logname :"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.NoMapFoundMatrice
        Me.PictureBox1.Location = New System.Drawing.Point(574, 214)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(512, 252)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 68
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1105, 653)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "Copyright ©2017"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(1083, 639)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(136, 13)
        Me.LinkLabel1.TabIndex = 93
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "https://www.vendor.example"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1091, 666)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(121, 13)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "Alle Rechte vorbehalten"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(1058, 597)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(178, 32)
        Me.PictureBox2.TabIndex = 99
        Me.PictureBox2.TabStop = False
        '
        'LogAnalyzerMatrice100DataSet
        '
        Me.LogAnalyzerMatrice100DataSet.DataSetName = "LogAnalyzerMatrice100DataSet"
        Me.LogAnalyzerMatrice100DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblManuellBindingSource
        '
        Me.TblManuellBindingSource.DataMember = "tblManuell"
        Me.TblManuellBindingSource.DataSource = Me.LogAnalyzerMatrice100DataSet
        '
        'TblManuellTableAdapter
        '
        Me.TblManuellTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblManuellTableAdapter = Me.TblManuellTableAdapter
        Me.TableAdapterManager.UpdateOrder = LogAnalyzerMatrice100.LogAnalyzerMatrice100DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblManuellBindingNavigator
        '
        Me.TblManuellBindingNavigator.AddNewItem = Nothing
        Me.TblManuellBindingNavigator.BackColor = System.Drawing.Color.DimGray
        Me.TblManuellBindingNavigator.BindingSource = Me.TblManuellBindingSource
        Me.TblManuellBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblManuellBindingNavigator.DeleteItem = Nothing
        Me.TblManuellBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TblManuellBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblManuellBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.ToolStripLabel2, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.TblManuellBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel4, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.ToolStripLabel6, Me.ToolStripLabel7, Me.ToolStripLabel10, Me.ToolStripSeparator5, Me.ToolStripLabel11, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripLabel9, Me.ToolStripSeparator2, Me.ToolStripDropDownButton1, Me.SUIN, Me.ToolStripLabel8, Me.ToolStripSeparator3, Me.ToolStripLabel12, Me.ToolStripLabel5, Me.ToolStripButton6, Me.ToolStripLabel13, Me.ToolStripButton1})
        Me.TblManuellBindingNavigator.Location = New System.Drawing.Point(0, 690)
        Me.TblManuellBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblManuellBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblManuellBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblManuellBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblManuellBindingNavigator.Name = "TblManuellBindingNavigator"
        Me.TblManuellBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblManuellBindingNavigator.Size = New System.Drawing.Size(1264, 39)
        Me.TblManuellBindingNavigator.TabIndex = 100
        Me.TblManuellBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.BackColor = System.Drawing.Color.Silver
        Me.BindingNavigatorCountItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(0, 36)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 36)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        Me.BindingNavigatorDeleteItem.ToolTipText = " Lösche aktuell selektierten Datensatz "
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.AutoSize = False
        Me.ToolStripLabel3.Enabled = False
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripLabel3.Text = "                         "
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.BackColor = System.Drawing.Color.DimGray
        Me.BindingNavigatorPositionItem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BindingNavigatorPositionItem.ForeColor = System.Drawing.Color.Goldenrod
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(60, 39)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Enabled = False
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(82, 36)
        Me.ToolStripLabel2.Text = "                         "
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'TblManuellBindingNavigatorSaveItem
        '
        Me.TblManuellBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblManuellBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblManuellBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblManuellBindingNavigatorSaveItem.Name = "TblManuellBindingNavigatorSaveItem"
        Me.TblManuellBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 36)
        Me.TblManuellBindingNavigatorSaveItem.Text = "Daten speichern"
        Me.TblManuellBindingNavigatorSaveItem.ToolTipText = " geänderte Daten speichern "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.AutoSize = False
        Me.ToolStripLabel4.Enabled = False
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(30, 36)
        Me.ToolStripLabel4.Text = "                         "
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(52, 36)
        Me.ToolStripLabel1.Text = "Suchtext"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripTextBox1.MaxLength = 255
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(200, 39)
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(0, 36)
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.AutoSize = False
        Me.ToolStripLabel7.Enabled = False
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Size = New System.Drawing.Size(15, 36)
        Me.ToolStripLabel7.Text = "      "
        '
        'ToolStripLabel10
        '
        Me.ToolStripLabel10.AutoSize = False
        Me.ToolStripLabel10.Enabled = False
        Me.ToolStripLabel10.Name = "ToolStripLabel10"
        Me.ToolStripLabel10.Size = New System.Drawing.Size(15, 36)
        Me.ToolStripLabel10.Text = "      "
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripLabel11
        '
        Me.ToolStripLabel11.AutoSize = False
        Me.ToolStripLabel11.Enabled = False
        Me.ToolStripLabel11.Name = "ToolStripLabel11"
        Me.ToolStripLabel11.Size = New System.Drawing.Size(18, 36)
        Me.ToolStripLabel11.Text = "          "
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.AutoSize = False
        Me.ToolStripButton2.Checked = True
        Me.ToolStripButton2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(35, 36)
        Me.ToolStripButton2.Text = "LIKE"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolStripButton2.ToolTipText = " irgendwo enthalten "
        Me.ToolStripButton2.Visible = False
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.AutoSize = False
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 36)
        Me.ToolStripButton3.Text = "="
        Me.ToolStripButton3.ToolTipText = " gleich "
        Me.ToolStripButton3.Visible = False
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.AutoSize = False
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 36)
        Me.ToolStripButton4.Text = ">"
        Me.ToolStripButton4.ToolTipText = " grösser "
        Me.ToolStripButton4.Visible = False
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.AutoSize = False
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 36)
        Me.ToolStripButton5.Text = "<"
        Me.ToolStripButton5.ToolTipText = " kleiner "
        Me.ToolStripButton5.Visible = False
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.AutoSize = False
        Me.ToolStripLabel9.Enabled = False
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripLabel9.Size = New System.Drawing.Size(15, 36)
        Me.ToolStripLabel9.Text = "      "
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripSeparator2.Visible = False
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FlugortToolStripMenuItem, Me.ToolStripMenuItem5, Me.FlugortToolStripMenuItem1, Me.AufstiegsgrundToolStripMenuItem, Me.WindstärkeToolStripMenuItem, Me.WetterToolStripMenuItem, Me.UmgebungstemperaturToolStripMenuItem, Me.KopterSNrToolStripMenuItem, Me.PilotToolStripMenuItem, Me.VornameToolStripMenuItem, Me.NachnameToolStripMenuItem, Me.EingangEinsatzmeldungToolStripMenuItem, Me.ToolStripMenuItem4, Me.FlugdatumToolStripMenuItem, Me.FlugdauerToolStripMenuItem, Me.FlugstreckeToolStripMenuItem, Me.FlugmodusToolStripMenuItem, Me.MaxEntfernungToolStripMenuItem, Me.MaxFlughöheToolStripMenuItem, Me.MaxGeschwindigkeitToolStripMenuItem, Me.ToolStripMenuItem3, Me.ProblemToolStripMenuItem, Me.BesonderheitToolStripMenuItem, Me.BemerkungToolStripMenuItem, Me.ToolStripMenuItem2, Me.AkkuTemperaturProblemToolStripMenuItem, Me.IMUTemperaturProblemToolStripMenuItem, Me.RCSignalverlustToolStripMenuItem, Me.ToolStripMenuItem1, Me.LogdateiToolStripMenuItem})
        Me.ToolStripDropDownButton1.ForeColor = System.Drawing.Color.White
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(99, 36)
        Me.ToolStripDropDownButton1.Text = "Suchen in ........"
        '
        'FlugortToolStripMenuItem
        '
        Me.FlugortToolStripMenuItem.BackColor = System.Drawing.Color.LemonChiffon
        Me.FlugortToolStripMenuItem.Name = "FlugortToolStripMenuItem"
        Me.FlugortToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.FlugortToolStripMenuItem.Text = "Alles"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(210, 6)
        '
        'FlugortToolStripMenuItem1
        '
        Me.FlugortToolStripMenuItem1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FlugortToolStripMenuItem1.Name = "FlugortToolStripMenuItem1"
        Me.FlugortToolStripMenuItem1.Size = New System.Drawing.Size(213, 22)
        Me.FlugortToolStripMenuItem1.Text = "Flugort"
        '
        'AufstiegsgrundToolStripMenuItem
        '
        Me.AufstiegsgrundToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AufstiegsgrundToolStripMenuItem.Name = "AufstiegsgrundToolStripMenuItem"
        Me.AufstiegsgrundToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.AufstiegsgrundToolStripMenuItem.Text = "Aufstiegsgrund"
        '
        'WindstärkeToolStripMenuItem
        '
        Me.WindstärkeToolStripMenuItem.BackColor = System.Drawing.Color.PowderBlue
        Me.WindstärkeToolStripMenuItem.Name = "WindstärkeToolStripMenuItem"
        Me.WindstärkeToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.WindstärkeToolStripMenuItem.Text = "Windstärke"
        '
        'WetterToolStripMenuItem
        '
        Me.WetterToolStripMenuItem.BackColor = System.Drawing.Color.PowderBlue
        Me.WetterToolStripMenuItem.Name = "WetterToolStripMenuItem"
        Me.WetterToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.WetterToolStripMenuItem.Text = "Wetter"
        '
        'UmgebungstemperaturToolStripMenuItem
        '
        Me.UmgebungstemperaturToolStripMenuItem.BackColor = System.Drawing.Color.PowderBlue
        Me.UmgebungstemperaturToolStripMenuItem.Name = "UmgebungstemperaturToolStripMenuItem"
        Me.UmgebungstemperaturToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.UmgebungstemperaturToolStripMenuItem.Text = "Umgebungstemperatur"
        '
        'KopterSNrToolStripMenuItem
        '
        Me.KopterSNrToolStripMenuItem.BackColor = System.Drawing.Color.PeachPuff
        Me.KopterSNrToolStripMenuItem.Name = "KopterSNrToolStripMenuItem"
        Me.KopterSNrToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.KopterSNrToolStripMenuItem.Text = "Kopter SNr."
        '
        'PilotToolStripMenuItem
        '
        Me.PilotToolStripMenuItem.BackColor = System.Drawing.Color.LightSalmon
        Me.PilotToolStripMenuItem.Name = "PilotToolStripMenuItem"
        Me.PilotToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.PilotToolStripMenuItem.Text = "Pilot"
        '
        'VornameToolStripMenuItem
        '
        Me.VornameToolStripMenuItem.BackColor = System.Drawing.Color.LightSalmon
        Me.VornameToolStripMenuItem.Name = "VornameToolStripMenuItem"
        Me.VornameToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.VornameToolStripMenuItem.Text = "Vorname"
        '
        'NachnameToolStripMenuItem
        '
        Me.NachnameToolStripMenuItem.BackColor = System.Drawing.Color.LightSalmon
        Me.NachnameToolStripMenuItem.Name = "NachnameToolStripMenuItem"
        Me.NachnameToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.NachnameToolStripMenuItem.Text = "Nachname"
        '
        'EingangEinsatzmeldungToolStripMenuItem
        '
        Me.EingangEinsatzmeldungToolStripMenuItem.BackColor = System.Drawing.Color.Coral
        Me.EingangEinsatzmeldungToolStripMenuItem.Name = "EingangEinsatzmeldungToolStripMenuItem"
        Me.EingangEinsatzmeldungToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.EingangEinsatzmeldungToolStripMenuItem.Text = "Eingang Einsatzmeldung"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(210, 6)
        '
        'FlugdatumToolStripMenuItem
        '
        Me.FlugdatumToolStripMenuItem.BackColor = System.Drawing.Color.LawnGreen
        Me.FlugdatumToolStripMenuItem.Name = "FlugdatumToolStripMenuItem"
        Me.FlugdatumToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.FlugdatumToolStripMenuItem.Text = "Flugdatum"
        '
        'FlugdauerToolStripMenuItem
        '
        Me.FlugdauerToolStripMenuItem.BackColor = System.Drawing.Color.LawnGreen
        Me.FlugdauerToolStripMenuItem.Name = "FlugdauerToolStripMenuItem"
        Me.FlugdauerToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.FlugdauerToolStripMenuItem.Text = "Flugdauer"
        '
        'FlugstreckeToolStripMenuItem
        '
        Me.FlugstreckeToolStripMenuItem.BackColor = System.Drawing.Color.LawnGreen
        Me.FlugstreckeToolStripMenuItem.Name = "FlugstreckeToolStripMenuItem"
        Me.FlugstreckeToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.FlugstreckeToolStripMenuItem.Text = "Flugstrecke"
        '
        'FlugmodusToolStripMenuItem
        '
        Me.FlugmodusToolStripMenuItem.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.FlugmodusToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FollowMeToolStripMenuItem, Me.HotpointToolStripMenuItem, Me.WaypointToolStripMenuItem, Me.GoHomeToolStripMenuItem})
        Me.FlugmodusToolStripMenuItem.Name = "FlugmodusToolStripMenuItem"
        Me.FlugmodusToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.FlugmodusToolStripMenuItem.Text = "Flugmodus"
        '
        'FollowMeToolStripMenuItem
        '
        Me.FollowMeToolStripMenuItem.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.FollowMeToolStripMenuItem.Name = "FollowMeToolStripMenuItem"
        Me.FollowMeToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.FollowMeToolStripMenuItem.Text = "FollowMe"
        '
        'HotpointToolStripMenuItem
        '
        Me.HotpointToolStripMenuItem.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.HotpointToolStripMenuItem.Name = "HotpointToolStripMenuItem"
        Me.HotpointToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.HotpointToolStripMenuItem.Text = "HotPoint"
        '
        'WaypointToolStripMenuItem
        '
        Me.WaypointToolStripMenuItem.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.WaypointToolStripMenuItem.Name = "WaypointToolStripMenuItem"
        Me.WaypointToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.WaypointToolStripMenuItem.Text = "WayPoint"
        '
        'GoHomeToolStripMenuItem
        '
        Me.GoHomeToolStripMenuItem.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GoHomeToolStripMenuItem.Name = "GoHomeToolStripMenuItem"
        Me.GoHomeToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.GoHomeToolStripMenuItem.Text = "GoHome"
        '
        'MaxEntfernungToolStripMenuItem
        '
        Me.MaxEntfernungToolStripMenuItem.BackColor = System.Drawing.Color.GreenYellow
        Me.MaxEntfernungToolStripMenuItem.Name = "MaxEntfernungToolStripMenuItem"
        Me.MaxEntfernungToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.MaxEntfernungToolStripMenuItem.Text = "max.Entfernung"
        '
        'MaxFlughöheToolStripMenuItem
        '
        Me.MaxFlughöheToolStripMenuItem.BackColor = System.Drawing.Color.GreenYellow
        Me.MaxFlughöheToolStripMenuItem.Name = "MaxFlughöheToolStripMenuItem"
        Me.MaxFlughöheToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.MaxFlughöheToolStripMenuItem.Text = "max. Flughöhe"
        '
        'MaxGeschwindigkeitToolStripMenuItem
        '
        Me.MaxGeschwindigkeitToolStripMenuItem.BackColor = System.Drawing.Color.GreenYellow
        Me.MaxGeschwindigkeitToolStripMenuItem.Name = "MaxGeschwindigkeitToolStripMenuItem"
        Me.MaxGeschwindigkeitToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.MaxGeschwindigkeitToolStripMenuItem.Text = "max. Geschwindigkeit"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(210, 6)
        '
        'ProblemToolStripMenuItem
        '
        Me.ProblemToolStripMenuItem.BackColor = System.Drawing.Color.Khaki
        Me.ProblemToolStripMenuItem.Name = "ProblemToolStripMenuItem"
        Me.ProblemToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ProblemToolStripMenuItem.Text = "Problem"
        '
        'BesonderheitToolStripMenuItem
        '
        Me.BesonderheitToolStripMenuItem.BackColor = System.Drawing.Color.Khaki
        Me.BesonderheitToolStripMenuItem.Name = "BesonderheitToolStripMenuItem"
        Me.BesonderheitToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.BesonderheitToolStripMenuItem.Text = "Besonderheit"
        '
        'BemerkungToolStripMenuItem
        '
        Me.BemerkungToolStripMenuItem.BackColor = System.Drawing.Color.Khaki
        Me.BemerkungToolStripMenuItem.Name = "BemerkungToolStripMenuItem"
        Me.BemerkungToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.BemerkungToolStripMenuItem.Text = "Bemerkung"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(210, 6)
        '
        'AkkuTemperaturProblemToolStripMenuItem
        '
        Me.AkkuTemperaturProblemToolStripMenuItem.BackColor = System.Drawing.Color.OrangeRed
        Me.AkkuTemperaturProblemToolStripMenuItem.Name = "AkkuTemperaturProblemToolStripMenuItem"
        Me.AkkuTemperaturProblemToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.AkkuTemperaturProblemToolStripMenuItem.Text = "Akku Temperatur Problem"
        '
        'IMUTemperaturProblemToolStripMenuItem
        '
        Me.IMUTemperaturProblemToolStripMenuItem.BackColor = System.Drawing.Color.OrangeRed
        Me.IMUTemperaturProblemToolStripMenuItem.Name = "IMUTemperaturProblemToolStripMenuItem"
        Me.IMUTemperaturProblemToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.IMUTemperaturProblemToolStripMenuItem.Text = "IMU Temperatur Problem"
        '
        'RCSignalverlustToolStripMenuItem
        '
        Me.RCSignalverlustToolStripMenuItem.BackColor = System.Drawing.Color.OrangeRed
        Me.RCSignalverlustToolStripMenuItem.Name = "RCSignalverlustToolStripMenuItem"
        Me.RCSignalverlustToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.RCSignalverlustToolStripMenuItem.Text = "RC Signalverlust"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(210, 6)
        '
        'LogdateiToolStripMenuItem
        '
        Me.LogdateiToolStripMenuItem.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LogdateiToolStripMenuItem.Name = "LogdateiToolStripMenuItem"
        Me.LogdateiToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.LogdateiToolStripMenuItem.Text = "Logpfad"
        '
        'SUIN
        '
        Me.SUIN.AutoSize = False
        Me.SUIN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SUIN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SUIN.ForeColor = System.Drawing.Color.White
        Me.SUIN.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SUIN.Name = "SUIN"
        Me.SUIN.Size = New System.Drawing.Size(230, 22)
        Me.SUIN.Text = "  Alles                       "
        Me.SUIN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SUIN.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.BackColor = System.Drawing.Color.DimGray
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Size = New System.Drawing.Size(0, 36)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.AutoSize = False
        Me.ToolStripLabel5.Enabled = False
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(18, 36)
        Me.ToolStripLabel5.Text = "          "
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.Tuer_Trans_transp
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'TblManuellDataGridView
        '
        Me.TblManuellDataGridView.AllowUserToAddRows = False
        Me.TblManuellDataGridView.AllowUserToDeleteRows = False
        Me.TblManuellDataGridView.AllowUserToResizeRows = False
        Me.TblManuellDataGridView.AutoGenerateColumns = False
        Me.TblManuellDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblManuellDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblManuellDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87})
        Me.TblManuellDataGridView.DataSource = Me.TblManuellBindingSource
        Me.TblManuellDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.TblManuellDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.TblManuellDataGridView.GridColor = System.Drawing.Color.Black
        Me.TblManuellDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TblManuellDataGridView.MultiSelect = False
        Me.TblManuellDataGridView.Name = "TblManuellDataGridView"
        Me.TblManuellDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.TblManuellDataGridView.RowHeadersWidth = 15
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TblManuellDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.TblManuellDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblManuellDataGridView.Size = New System.Drawing.Size(1264, 194)
        Me.TblManuellDataGridView.TabIndex = 100
        Me.TblManuellDataGridView.VirtualMode = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "FlugDatum"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn68.DefaultCellStyle = DataGridViewCellStyle61
        Me.DataGridViewTextBoxColumn68.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        Me.DataGridViewTextBoxColumn68.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn68.ToolTipText = " Datum des Fluges "
        Me.DataGridViewTextBoxColumn68.Width = 70
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "FlugUhrzeit"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn69.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn69.HeaderText = "Uhrzeit"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        Me.DataGridViewTextBoxColumn69.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn69.ToolTipText = " Uhrzeit des Fluges "
        Me.DataGridViewTextBoxColumn69.Width = 70
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "Eingang"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn63.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn63.HeaderText = "Eingang der Meldung"
        Me.DataGridViewTextBoxColumn63.MaxInputLength = 25
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ToolTipText = "  Eingangszeit der Einsatzmeldung ddmmyyyy hh:mm "
        Me.DataGridViewTextBoxColumn63.Width = 140
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Aufstiegsgrund"
        Me.DataGridViewTextBoxColumn53.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn53.HeaderText = "Aufstiegsgrund"
        Me.DataGridViewTextBoxColumn53.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ToolTipText = " Grund des Aufstiegs"
        Me.DataGridViewTextBoxColumn53.Width = 200
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Pilot"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Pilot"
        Me.DataGridViewTextBoxColumn56.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ToolTipText = "Vor und Zuname des Piloten "
        Me.DataGridViewTextBoxColumn56.Width = 200
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Wetter"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Wetter"
        Me.DataGridViewTextBoxColumn54.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ToolTipText = " Wetterverhältnis am Flugtag "
        Me.DataGridViewTextBoxColumn54.Visible = False
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Windstaerke"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn60.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn60.HeaderText = "Wind"
        Me.DataGridViewTextBoxColumn60.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn60.ToolTipText = " Windstärke am Flugtag "
        Me.DataGridViewTextBoxColumn60.Width = 60
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Umgebung"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn62.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn62.HeaderText = "Umgebung Temp."
        Me.DataGridViewTextBoxColumn62.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn62.ToolTipText = " Umgebungstemperatur in Grad Celsius "
        Me.DataGridViewTextBoxColumn62.Width = 70
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Baro"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn61.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn61.HeaderText = "Baro Höhe"
        Me.DataGridViewTextBoxColumn61.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn61.ToolTipText = " Höhe nach Barometer "
        Me.DataGridViewTextBoxColumn61.Width = 60
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "maxHoehe"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn74.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn74.HeaderText = "max Hoehe"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        Me.DataGridViewTextBoxColumn74.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn74.ToolTipText = " maximal erreichte Aufstiegshöhe "
        Me.DataGridViewTextBoxColumn74.Width = 60
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "maxDistance"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn73.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn73.HeaderText = "max. Distance"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        Me.DataGridViewTextBoxColumn73.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn73.ToolTipText = " maximale Entfernung zum Homepoint "
        Me.DataGridViewTextBoxColumn73.Width = 60
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "maxSpeed"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn75.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn75.HeaderText = "max. Speed"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn75.ToolTipText = " maximal erreichte Fluggeschwindigkeit "
        Me.DataGridViewTextBoxColumn75.Width = 60
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "KopterSNr"
        Me.DataGridViewTextBoxColumn55.HeaderText = "KopterSNr"
        Me.DataGridViewTextBoxColumn55.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ToolTipText = " Seriennummer des Kopter "
        Me.DataGridViewTextBoxColumn55.Visible = False
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "problRC"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn88.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn88.HeaderText = "RC Problem"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.ReadOnly = True
        Me.DataGridViewTextBoxColumn88.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn88.ToolTipText = " Problem beim Empfang des RC festgestellt "
        Me.DataGridViewTextBoxColumn88.Width = 60
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "problTempAkku"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn89.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn89.HeaderText = "Akku Problem"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        Me.DataGridViewTextBoxColumn89.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn89.ToolTipText = " Temperatur des Akku liegt über Limit "
        Me.DataGridViewTextBoxColumn89.Width = 60
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "problTempIMU"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn90.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn90.HeaderText = "IMU  Problem"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.ReadOnly = True
        Me.DataGridViewTextBoxColumn90.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn90.ToolTipText = " Temperatur des Prozessors liegt über Limit "
        Me.DataGridViewTextBoxColumn90.Width = 60
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "AEStatus"
        Me.DataGridViewTextBoxColumn51.HeaderText = "AEStatus"
        Me.DataGridViewTextBoxColumn51.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ToolTipText = " Aufstiegsgenehmigung "
        Me.DataGridViewTextBoxColumn51.Visible = False
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "AENr"
        Me.DataGridViewTextBoxColumn52.HeaderText = "AENr"
        Me.DataGridViewTextBoxColumn52.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ToolTipText = " Aufstiegsgenehmigungs-Nr "
        Me.DataGridViewTextBoxColumn52.Visible = False
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn48.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn48.Visible = False
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "Flugkennung"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Flugkennung"
        Me.DataGridViewTextBoxColumn49.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.ToolTipText = " eindeutige Flugkennung"
        Me.DataGridViewTextBoxColumn49.Visible = False
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "VorName"
        Me.DataGridViewTextBoxColumn57.HeaderText = "VorName"
        Me.DataGridViewTextBoxColumn57.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ToolTipText = " Vorname des Besitzers "
        Me.DataGridViewTextBoxColumn57.Visible = False
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "NachName"
        Me.DataGridViewTextBoxColumn58.HeaderText = "NachName"
        Me.DataGridViewTextBoxColumn58.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ToolTipText = " Nachname des Besitzers "
        Me.DataGridViewTextBoxColumn58.Visible = False
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "WohnOrt"
        Me.DataGridViewTextBoxColumn59.HeaderText = "WohnOrt"
        Me.DataGridViewTextBoxColumn59.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ToolTipText = " Wohnort des Besitzers"
        Me.DataGridViewTextBoxColumn59.Visible = False
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "Besonderheit"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Besonderheit"
        Me.DataGridViewTextBoxColumn64.MaxInputLength = 255
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ToolTipText = " Besonderheiten während des Fluges in Stichworten "
        Me.DataGridViewTextBoxColumn64.Visible = False
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "Probleme"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Probleme"
        Me.DataGridViewTextBoxColumn65.MaxInputLength = 255
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ToolTipText = " Probleme während des Fluges in Stichworten "
        Me.DataGridViewTextBoxColumn65.Visible = False
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "Bemerkung"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Bemerkung"
        Me.DataGridViewTextBoxColumn66.MaxInputLength = 255
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Visible = False
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "AnzahlDS"
        Me.DataGridViewTextBoxColumn67.HeaderText = "AnzahlDS"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.Visible = False
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "LogPfad"
        Me.DataGridViewTextBoxColumn70.HeaderText = "LogPfad"
        Me.DataGridViewTextBoxColumn70.MaxInputLength = 255
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn70.ToolTipText = " Speicherort der eigentlichen Telemetriedatei  "
        Me.DataGridViewTextBoxColumn70.Visible = False
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "LogName"
        Me.DataGridViewTextBoxColumn71.HeaderText = "LogName"
        Me.DataGridViewTextBoxColumn71.MaxInputLength = 255
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ToolTipText = " Name der eigentlichen Telemetriedatei auf dem Datenträger "
        Me.DataGridViewTextBoxColumn71.Visible = False
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "BildPfadName"
        Me.DataGridViewTextBoxColumn72.HeaderText = "BildPfadName"
        Me.DataGridViewTextBoxColumn72.MaxInputLength = 255
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ToolTipText = " Speicherort der Bilddatei der Flugkarte "
        Me.DataGridViewTextBoxColumn72.Visible = False
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "maxSats"
        Me.DataGridViewTextBoxColumn76.HeaderText = "maxSats"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        Me.DataGridViewTextBoxColumn76.ToolTipText = " Anzahl der gefundenen Satelliten "
        Me.DataGridViewTextBoxColumn76.Visible = False
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "HPLatitude"
        Me.DataGridViewTextBoxColumn79.HeaderText = "HPLatitude"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        Me.DataGridViewTextBoxColumn79.ToolTipText = " gesetzte Startkoordinate Latitude "
        Me.DataGridViewTextBoxColumn79.Visible = False
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "HPLongitude"
        Me.DataGridViewTextBoxColumn80.HeaderText = "HPLongitude"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        Me.DataGridViewTextBoxColumn80.ToolTipText = " gesetzte Startkoordinate Longitude "
        Me.DataGridViewTextBoxColumn80.Visible = False
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "DatConVer"
        Me.DataGridViewTextBoxColumn81.HeaderText = "DatConVer"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        Me.DataGridViewTextBoxColumn81.ToolTipText = " Konverter Version "
        Me.DataGridViewTextBoxColumn81.Visible = False
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "LogAnalVer"
        Me.DataGridViewTextBoxColumn82.HeaderText = "LogAnalVer"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        Me.DataGridViewTextBoxColumn82.ToolTipText = " LogAnalyzer Version "
        Me.DataGridViewTextBoxColumn82.Visible = False
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "FollowMe"
        Me.DataGridViewTextBoxColumn83.HeaderText = "FollowMe"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        Me.DataGridViewTextBoxColumn83.ToolTipText = " Teilstrecken im Modus FollowMe geflogen "
        Me.DataGridViewTextBoxColumn83.Visible = False
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "HotPoint"
        Me.DataGridViewTextBoxColumn84.HeaderText = "HotPoint"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        Me.DataGridViewTextBoxColumn84.ToolTipText = " Teilstrecken im Modus HotPoint geflogen "
        Me.DataGridViewTextBoxColumn84.Visible = False
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "GoHome"
        Me.DataGridViewTextBoxColumn85.HeaderText = "GoHome"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        Me.DataGridViewTextBoxColumn85.ToolTipText = " Teilstrecken im Modus GoHome geflogen "
        Me.DataGridViewTextBoxColumn85.Visible = False
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "WayPoint"
        Me.DataGridViewTextBoxColumn86.HeaderText = "WayPoint"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        Me.DataGridViewTextBoxColumn86.ToolTipText = " Teilstrecken im Modus WayPoint geflogen "
        Me.DataGridViewTextBoxColumn86.Visible = False
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "FirmWare"
        Me.DataGridViewTextBoxColumn87.HeaderText = "FirmWare"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.ReadOnly = True
        Me.DataGridViewTextBoxColumn87.ToolTipText = " Firmware Version "
        Me.DataGridViewTextBoxColumn87.Visible = False
        '
        'FlugkennungTextBox
        '
        Me.FlugkennungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "Flugkennung", True))
        Me.FlugkennungTextBox.Location = New System.Drawing.Point(150, 214)
        Me.FlugkennungTextBox.Name = "FlugkennungTextBox"
        Me.FlugkennungTextBox.ReadOnly = True
        Me.FlugkennungTextBox.Size = New System.Drawing.Size(145, 20)
        Me.FlugkennungTextBox.TabIndex = 101
        '
        'FlugOrtTextBox
        '
        Me.FlugOrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "FlugOrt", True))
        Me.FlugOrtTextBox.Location = New System.Drawing.Point(421, 214)
        Me.FlugOrtTextBox.Name = "FlugOrtTextBox"
        Me.FlugOrtTextBox.Size = New System.Drawing.Size(142, 20)
        Me.FlugOrtTextBox.TabIndex = 102
        '
        'AEStatusTextBox
        '
        Me.AEStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "AEStatus", True))
        Me.AEStatusTextBox.Location = New System.Drawing.Point(150, 254)
        Me.AEStatusTextBox.Name = "AEStatusTextBox"
        Me.AEStatusTextBox.Size = New System.Drawing.Size(125, 20)
        Me.AEStatusTextBox.TabIndex = 103
        '
        'AENrTextBox
        '
        Me.AENrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "AENr", True))
        Me.AENrTextBox.Location = New System.Drawing.Point(150, 274)
        Me.AENrTextBox.Name = "AENrTextBox"
        Me.AENrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AENrTextBox.TabIndex = 104
        '
        'AufstiegsgrundTextBox
        '
        Me.AufstiegsgrundTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "Aufstiegsgrund", True))
        Me.AufstiegsgrundTextBox.Location = New System.Drawing.Point(150, 294)
        Me.AufstiegsgrundTextBox.Name = "AufstiegsgrundTextBox"
        Me.AufstiegsgrundTextBox.Size = New System.Drawing.Size(145, 20)
        Me.AufstiegsgrundTextBox.TabIndex = 105
        '
        'WetterTextBox
        '
        Me.WetterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "Wetter", True))
        Me.WetterTextBox.Location = New System.Drawing.Point(150, 314)
        Me.WetterTextBox.Name = "WetterTextBox"
        Me.WetterTextBox.Size = New System.Drawing.Size(145, 20)
        Me.WetterTextBox.TabIndex = 106
        '
        'KopterSNrTextBox
        '
        Me.KopterSNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "KopterSNr", True))
        Me.KopterSNrTextBox.Location = New System.Drawing.Point(150, 334)
        Me.KopterSNrTextBox.Name = "KopterSNrTextBox"
        Me.KopterSNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KopterSNrTextBox.TabIndex = 107
        '
        'PilotTextBox
        '
        Me.PilotTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "Pilot", True))
        Me.PilotTextBox.Location = New System.Drawing.Point(150, 354)
        Me.PilotTextBox.Name = "PilotTextBox"
        Me.PilotTextBox.Size = New System.Drawing.Size(143, 20)
        Me.PilotTextBox.TabIndex = 108
        '
        'VorNameTextBox
        '
        Me.VorNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "VorName", True))
        Me.VorNameTextBox.Location = New System.Drawing.Point(150, 374)
        Me.VorNameTextBox.Name = "VorNameTextBox"
        Me.VorNameTextBox.Size = New System.Drawing.Size(143, 20)
        Me.VorNameTextBox.TabIndex = 109
        '
        'NachNameTextBox
        '
        Me.NachNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "NachName", True))
        Me.NachNameTextBox.Location = New System.Drawing.Point(150, 394)
        Me.NachNameTextBox.Name = "NachNameTextBox"
        Me.NachNameTextBox.Size = New System.Drawing.Size(143, 20)
        Me.NachNameTextBox.TabIndex = 110
        '
        'WohnOrtTextBox
        '
        Me.WohnOrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "WohnOrt", True))
        Me.WohnOrtTextBox.Location = New System.Drawing.Point(150, 414)
        Me.WohnOrtTextBox.Name = "WohnOrtTextBox"
        Me.WohnOrtTextBox.Size = New System.Drawing.Size(143, 20)
        Me.WohnOrtTextBox.TabIndex = 111
        '
        'WindstaerkeTextBox
        '
        Me.WindstaerkeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "Windstaerke", True))
        Me.WindstaerkeTextBox.Location = New System.Drawing.Point(150, 434)
        Me.WindstaerkeTextBox.Name = "WindstaerkeTextBox"
        Me.WindstaerkeTextBox.Size = New System.Drawing.Size(59, 20)
        Me.WindstaerkeTextBox.TabIndex = 112
        '
        'BaroTextBox
        '
        Me.BaroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "Baro", True))
        Me.BaroTextBox.Location = New System.Drawing.Point(150, 454)
        Me.BaroTextBox.Name = "BaroTextBox"
        Me.BaroTextBox.ReadOnly = True
        Me.BaroTextBox.Size = New System.Drawing.Size(73, 20)
        Me.BaroTextBox.TabIndex = 113
        '
        'UmgebungTextBox
        '
        Me.UmgebungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "Umgebung", True))
        Me.UmgebungTextBox.Location = New System.Drawing.Point(150, 474)
        Me.UmgebungTextBox.Name = "UmgebungTextBox"
        Me.UmgebungTextBox.Size = New System.Drawing.Size(51, 20)
        Me.UmgebungTextBox.TabIndex = 114
        '
        'EingangTextBox
        '
        Me.EingangTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "Eingang", True))
        Me.EingangTextBox.Location = New System.Drawing.Point(150, 494)
        Me.EingangTextBox.Name = "EingangTextBox"
        Me.EingangTextBox.Size = New System.Drawing.Size(189, 20)
        Me.EingangTextBox.TabIndex = 116
        '
        'BesonderheitTextBox
        '
        Me.BesonderheitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "Besonderheit", True))
        Me.BesonderheitTextBox.Location = New System.Drawing.Point(150, 522)
        Me.BesonderheitTextBox.Multiline = True
        Me.BesonderheitTextBox.Name = "BesonderheitTextBox"
        Me.BesonderheitTextBox.Size = New System.Drawing.Size(297, 52)
        Me.BesonderheitTextBox.TabIndex = 117
        '
        'ProblemeTextBox
        '
        Me.ProblemeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "Probleme", True))
        Me.ProblemeTextBox.Location = New System.Drawing.Point(150, 579)
        Me.ProblemeTextBox.Multiline = True
        Me.ProblemeTextBox.Name = "ProblemeTextBox"
        Me.ProblemeTextBox.Size = New System.Drawing.Size(297, 55)
        Me.ProblemeTextBox.TabIndex = 118
        '
        'BemerkungTextBox
        '
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox.Location = New System.Drawing.Point(533, 514)
        Me.BemerkungTextBox.Multiline = True
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        Me.BemerkungTextBox.Size = New System.Drawing.Size(486, 122)
        Me.BemerkungTextBox.TabIndex = 119
        '
        'AnzahlDSTextBox
        '
        Me.AnzahlDSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "AnzahlDS", True))
        Me.AnzahlDSTextBox.Location = New System.Drawing.Point(150, 234)
        Me.AnzahlDSTextBox.Name = "AnzahlDSTextBox"
        Me.AnzahlDSTextBox.ReadOnly = True
        Me.AnzahlDSTextBox.Size = New System.Drawing.Size(71, 20)
        Me.AnzahlDSTextBox.TabIndex = 120
        '
        'FlugDatumTextBox
        '
        Me.FlugDatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "FlugDatum", True))
        Me.FlugDatumTextBox.Location = New System.Drawing.Point(421, 234)
        Me.FlugDatumTextBox.Name = "FlugDatumTextBox"
        Me.FlugDatumTextBox.ReadOnly = True
        Me.FlugDatumTextBox.Size = New System.Drawing.Size(72, 20)
        Me.FlugDatumTextBox.TabIndex = 121
        '
        'FlugUhrzeitTextBox
        '
        Me.FlugUhrzeitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "FlugUhrzeit", True))
        Me.FlugUhrzeitTextBox.Location = New System.Drawing.Point(421, 254)
        Me.FlugUhrzeitTextBox.Name = "FlugUhrzeitTextBox"
        Me.FlugUhrzeitTextBox.ReadOnly = True
        Me.FlugUhrzeitTextBox.Size = New System.Drawing.Size(72, 20)
        Me.FlugUhrzeitTextBox.TabIndex = 122
        '
        'LogPfadTextBox
        '
        Me.LogPfadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "LogPfad", True))
        Me.LogPfadTextBox.Location = New System.Drawing.Point(150, 660)
        Me.LogPfadTextBox.Name = "LogPfadTextBox"
        Me.LogPfadTextBox.Size = New System.Drawing.Size(872, 20)
        Me.LogPfadTextBox.TabIndex = 123
        '
        'LogNameTextBox
        '
        Me.LogNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "LogName", True))
        Me.LogNameTextBox.Location = New System.Drawing.Point(421, 388)
        Me.LogNameTextBox.Name = "LogNameTextBox"
        Me.LogNameTextBox.ReadOnly = True
        Me.LogNameTextBox.Size = New System.Drawing.Size(142, 20)
        Me.LogNameTextBox.TabIndex = 124
        '
        'BildPfadNameTextBox
        '
        Me.BildPfadNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "BildPfadName", True))
        Me.BildPfadNameTextBox.Location = New System.Drawing.Point(150, 640)
        Me.BildPfadNameTextBox.Name = "BildPfadNameTextBox"
        Me.BildPfadNameTextBox.Size = New System.Drawing.Size(872, 20)
        Me.BildPfadNameTextBox.TabIndex = 126
        '
        'MaxDistanceTextBox
        '
        Me.MaxDistanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "maxDistance", True))
        Me.MaxDistanceTextBox.Location = New System.Drawing.Point(1188, 215)
        Me.MaxDistanceTextBox.Name = "MaxDistanceTextBox"
        Me.MaxDistanceTextBox.ReadOnly = True
        Me.MaxDistanceTextBox.Size = New System.Drawing.Size(48, 20)
        Me.MaxDistanceTextBox.TabIndex = 127
        '
        'MaxHoeheTextBox
        '
        Me.MaxHoeheTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "maxHoehe", True))
        Me.MaxHoeheTextBox.Location = New System.Drawing.Point(1188, 235)
        Me.MaxHoeheTextBox.Name = "MaxHoeheTextBox"
        Me.MaxHoeheTextBox.ReadOnly = True
        Me.MaxHoeheTextBox.Size = New System.Drawing.Size(48, 20)
        Me.MaxHoeheTextBox.TabIndex = 128
        '
        'MaxSpeedTextBox
        '
        Me.MaxSpeedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "maxSpeed", True))
        Me.MaxSpeedTextBox.Location = New System.Drawing.Point(1188, 255)
        Me.MaxSpeedTextBox.Name = "MaxSpeedTextBox"
        Me.MaxSpeedTextBox.ReadOnly = True
        Me.MaxSpeedTextBox.Size = New System.Drawing.Size(48, 20)
        Me.MaxSpeedTextBox.TabIndex = 129
        '
        'MaxSatsTextBox
        '
        Me.MaxSatsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "maxSats", True))
        Me.MaxSatsTextBox.Location = New System.Drawing.Point(1188, 275)
        Me.MaxSatsTextBox.Name = "MaxSatsTextBox"
        Me.MaxSatsTextBox.ReadOnly = True
        Me.MaxSatsTextBox.Size = New System.Drawing.Size(48, 20)
        Me.MaxSatsTextBox.TabIndex = 130
        '
        'FlugDauerTextBox
        '
        Me.FlugDauerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "FlugDauer", True))
        Me.FlugDauerTextBox.Location = New System.Drawing.Point(421, 274)
        Me.FlugDauerTextBox.Name = "FlugDauerTextBox"
        Me.FlugDauerTextBox.ReadOnly = True
        Me.FlugDauerTextBox.Size = New System.Drawing.Size(60, 20)
        Me.FlugDauerTextBox.TabIndex = 131
        '
        'FlugStreckeTextBox
        '
        Me.FlugStreckeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "FlugStrecke", True))
        Me.FlugStreckeTextBox.Location = New System.Drawing.Point(421, 294)
        Me.FlugStreckeTextBox.Name = "FlugStreckeTextBox"
        Me.FlugStreckeTextBox.ReadOnly = True
        Me.FlugStreckeTextBox.Size = New System.Drawing.Size(60, 20)
        Me.FlugStreckeTextBox.TabIndex = 132
        '
        'HPLatitudeTextBox
        '
        Me.HPLatitudeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "HPLatitude", True))
        Me.HPLatitudeTextBox.Location = New System.Drawing.Point(670, 468)
        Me.HPLatitudeTextBox.Name = "HPLatitudeTextBox"
        Me.HPLatitudeTextBox.ReadOnly = True
        Me.HPLatitudeTextBox.Size = New System.Drawing.Size(133, 20)
        Me.HPLatitudeTextBox.TabIndex = 133
        Me.HPLatitudeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HPLongitudeTextBox
        '
        Me.HPLongitudeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "HPLongitude", True))
        Me.HPLongitudeTextBox.Location = New System.Drawing.Point(930, 468)
        Me.HPLongitudeTextBox.Name = "HPLongitudeTextBox"
        Me.HPLongitudeTextBox.ReadOnly = True
        Me.HPLongitudeTextBox.Size = New System.Drawing.Size(147, 20)
        Me.HPLongitudeTextBox.TabIndex = 134
        Me.HPLongitudeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatConVerTextBox
        '
        Me.DatConVerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "DatConVer", True))
        Me.DatConVerTextBox.Location = New System.Drawing.Point(421, 348)
        Me.DatConVerTextBox.Name = "DatConVerTextBox"
        Me.DatConVerTextBox.ReadOnly = True
        Me.DatConVerTextBox.Size = New System.Drawing.Size(72, 20)
        Me.DatConVerTextBox.TabIndex = 135
        '
        'LogAnalVerTextBox
        '
        Me.LogAnalVerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "LogAnalVer", True))
        Me.LogAnalVerTextBox.Location = New System.Drawing.Point(421, 368)
        Me.LogAnalVerTextBox.Name = "LogAnalVerTextBox"
        Me.LogAnalVerTextBox.ReadOnly = True
        Me.LogAnalVerTextBox.Size = New System.Drawing.Size(64, 20)
        Me.LogAnalVerTextBox.TabIndex = 136
        '
        'FollowMeTextBox
        '
        Me.FollowMeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "FollowMe", True))
        Me.FollowMeTextBox.Location = New System.Drawing.Point(1188, 315)
        Me.FollowMeTextBox.Name = "FollowMeTextBox"
        Me.FollowMeTextBox.ReadOnly = True
        Me.FollowMeTextBox.Size = New System.Drawing.Size(48, 20)
        Me.FollowMeTextBox.TabIndex = 137
        '
        'HotPointTextBox
        '
        Me.HotPointTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "HotPoint", True))
        Me.HotPointTextBox.Location = New System.Drawing.Point(1188, 335)
        Me.HotPointTextBox.Name = "HotPointTextBox"
        Me.HotPointTextBox.ReadOnly = True
        Me.HotPointTextBox.Size = New System.Drawing.Size(48, 20)
        Me.HotPointTextBox.TabIndex = 138
        '
        'GoHomeTextBox
        '
        Me.GoHomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "GoHome", True))
        Me.GoHomeTextBox.Location = New System.Drawing.Point(1188, 355)
        Me.GoHomeTextBox.Name = "GoHomeTextBox"
        Me.GoHomeTextBox.ReadOnly = True
        Me.GoHomeTextBox.Size = New System.Drawing.Size(48, 20)
        Me.GoHomeTextBox.TabIndex = 139
        '
        'WayPointTextBox
        '
        Me.WayPointTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "WayPoint", True))
        Me.WayPointTextBox.Location = New System.Drawing.Point(1188, 375)
        Me.WayPointTextBox.Name = "WayPointTextBox"
        Me.WayPointTextBox.ReadOnly = True
        Me.WayPointTextBox.Size = New System.Drawing.Size(48, 20)
        Me.WayPointTextBox.TabIndex = 140
        '
        'FirmWareTextBox
        '
        Me.FirmWareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "FirmWare", True))
        Me.FirmWareTextBox.Location = New System.Drawing.Point(421, 328)
        Me.FirmWareTextBox.Name = "FirmWareTextBox"
        Me.FirmWareTextBox.ReadOnly = True
        Me.FirmWareTextBox.Size = New System.Drawing.Size(76, 20)
        Me.FirmWareTextBox.TabIndex = 141
        '
        'ProblRCTextBox
        '
        Me.ProblRCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "problRC", True))
        Me.ProblRCTextBox.Location = New System.Drawing.Point(1189, 488)
        Me.ProblRCTextBox.Name = "ProblRCTextBox"
        Me.ProblRCTextBox.ReadOnly = True
        Me.ProblRCTextBox.Size = New System.Drawing.Size(47, 20)
        Me.ProblRCTextBox.TabIndex = 142
        '
        'ProblTempAkkuTextBox
        '
        Me.ProblTempAkkuTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "problTempAkku", True))
        Me.ProblTempAkkuTextBox.Location = New System.Drawing.Point(1189, 508)
        Me.ProblTempAkkuTextBox.Name = "ProblTempAkkuTextBox"
        Me.ProblTempAkkuTextBox.ReadOnly = True
        Me.ProblTempAkkuTextBox.Size = New System.Drawing.Size(47, 20)
        Me.ProblTempAkkuTextBox.TabIndex = 143
        '
        'ProblTempIMUTextBox
        '
        Me.ProblTempIMUTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblManuellBindingSource, "problTempIMU", True))
        Me.ProblTempIMUTextBox.Location = New System.Drawing.Point(1189, 528)
        Me.ProblTempIMUTextBox.Name = "ProblTempIMUTextBox"
        Me.ProblTempIMUTextBox.ReadOnly = True
        Me.ProblTempIMUTextBox.Size = New System.Drawing.Size(47, 20)
        Me.ProblTempIMUTextBox.TabIndex = 144
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 194)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1264, 8)
        Me.Panel1.TabIndex = 145
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.Datei_oeffnen3
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Enabled = False
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(1024, 661)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(18, 18)
        Me.Button3.TabIndex = 146
        Me.Button3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button3, " Lade Telemetriedaten in LogAnalyzer ")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label6.Location = New System.Drawing.Point(1058, 628)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(178, 8)
        Me.Label6.TabIndex = 147
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label7.Location = New System.Drawing.Point(1058, 593)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(178, 8)
        Me.Label7.TabIndex = 148
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.AutoSize = False
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ToolStripButton6.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(40, 19)
        Me.ToolStripButton6.Text = " NKOO "
        Me.ToolStripButton6.ToolTipText = " Koordinaten ausblenden "
        '
        'ToolStripLabel12
        '
        Me.ToolStripLabel12.AutoSize = False
        Me.ToolStripLabel12.Enabled = False
        Me.ToolStripLabel12.Name = "ToolStripLabel12"
        Me.ToolStripLabel12.Size = New System.Drawing.Size(15, 36)
        Me.ToolStripLabel12.Text = "      "
        '
        'ToolStripLabel13
        '
        Me.ToolStripLabel13.AutoSize = False
        Me.ToolStripLabel13.Enabled = False
        Me.ToolStripLabel13.Name = "ToolStripLabel13"
        Me.ToolStripLabel13.Size = New System.Drawing.Size(15, 36)
        Me.ToolStripLabel13.Text = "      "
        '
        'Viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.Mavic_6_blass
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1264, 729)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ProblTempIMUTextBox)
        Me.Controls.Add(Me.ProblTempAkkuTextBox)
        Me.Controls.Add(Me.ProblRCTextBox)
        Me.Controls.Add(Me.FirmWareTextBox)
        Me.Controls.Add(Me.WayPointTextBox)
        Me.Controls.Add(Me.GoHomeTextBox)
        Me.Controls.Add(Me.HotPointTextBox)
        Me.Controls.Add(Me.FollowMeTextBox)
        Me.Controls.Add(Me.LogAnalVerTextBox)
        Me.Controls.Add(Me.DatConVerTextBox)
        Me.Controls.Add(Me.HPLongitudeTextBox)
        Me.Controls.Add(Me.HPLatitudeTextBox)
        Me.Controls.Add(Me.FlugStreckeTextBox)
        Me.Controls.Add(Me.FlugDauerTextBox)
        Me.Controls.Add(Me.MaxSatsTextBox)
        Me.Controls.Add(Me.MaxSpeedTextBox)
        Me.Controls.Add(Me.MaxHoeheTextBox)
        Me.Controls.Add(Me.MaxDistanceTextBox)
        Me.Controls.Add(Me.BildPfadNameTextBox)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.LogNameTextBox)
        Me.Controls.Add(Me.LogPfadTextBox)
        Me.Controls.Add(Me.FlugUhrzeitTextBox)
        Me.Controls.Add(Me.FlugDatumTextBox)
        Me.Controls.Add(Me.AnzahlDSTextBox)
        Me.Controls.Add(Me.BemerkungTextBox)
        Me.Controls.Add(Me.ProblemeTextBox)
        Me.Controls.Add(Me.BesonderheitTextBox)
        Me.Controls.Add(Me.EingangTextBox)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.UmgebungTextBox)
        Me.Controls.Add(Me.BaroTextBox)
        Me.Controls.Add(Me.WindstaerkeTextBox)
        Me.Controls.Add(Me.WohnOrtTextBox)
        Me.Controls.Add(Me.NachNameTextBox)
        Me.Controls.Add(Me.VorNameTextBox)
        Me.Controls.Add(Me.PilotTextBox)
        Me.Controls.Add(Me.KopterSNrTextBox)
        Me.Controls.Add(Me.WetterTextBox)
        Me.Controls.Add(Me.AufstiegsgrundTextBox)
        Me.Controls.Add(Me.AENrTextBox)
        Me.Controls.Add(Me.AEStatusTextBox)
        Me.Controls.Add(Me.FlugOrtTextBox)
        Me.Controls.Add(Me.FlugkennungTextBox)
        Me.Controls.Add(Me.TblManuellDataGridView)
        Me.Controls.Add(Me.TblManuellBindingNavigator)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(LogPfadLabel)
        Me.Controls.Add(BildPfadNameLabel)
        Me.Controls.Add(ProblTempIMULabel)
        Me.Controls.Add(ProblTempAkkuLabel)
        Me.Controls.Add(ProblRCLabel)
        Me.Controls.Add(HPLongitudeLabel)
        Me.Controls.Add(HPLatitudeLabel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(LogAnalVerLabel)
        Me.Controls.Add(DatConVerLabel)
        Me.Controls.Add(FirmWareLabel)
        Me.Controls.Add(WayPointLabel)
        Me.Controls.Add(GoHomeLabel)
        Me.Controls.Add(HotPointLabel)
        Me.Controls.Add(FollowMeLabel)
        Me.Controls.Add(MaxSatsLabel)
        Me.Controls.Add(MaxSpeedLabel)
        Me.Controls.Add(MaxHoeheLabel)
        Me.Controls.Add(MaxDistanceLabel)
        Me.Controls.Add(FlugStreckeLabel)
        Me.Controls.Add(FlugDauerLabel)
        Me.Controls.Add(FlugUhrzeitLabel)
        Me.Controls.Add(FlugDatumLabel)
        Me.Controls.Add(AnzahlDSLabel)
        Me.Controls.Add(BemerkungLabel)
        Me.Controls.Add(ProblemeLabel)
        Me.Controls.Add(BesonderheitLabel)
        Me.Controls.Add(MWohnortLabel)
        Me.Controls.Add(MVornameLabel)
        Me.Controls.Add(MPersAuswLabel)
        Me.Controls.Add(WohnOrtLabel)
        Me.Controls.Add(NachNameLabel)
        Me.Controls.Add(VorNameLabel)
        Me.Controls.Add(PilotLabel)
        Me.Controls.Add(KopterSNrLabel)
        Me.Controls.Add(WetterLabel)
        Me.Controls.Add(AufstiegsgrundLabel)
        Me.Controls.Add(AENrLabel)
        Me.Controls.Add(AEStatusLabel)
        Me.Controls.Add(FlugOrtLabel)
        Me.Controls.Add(FlugkennungLabel)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1280, 768)
        Me.MinimumSize = New System.Drawing.Size(1280, 768)
        Me.Name = "Viewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GPS LogAnalyzer DATENVIEWER"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogAnalyzerMatrice100DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblManuellBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblManuellBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblManuellBindingNavigator.ResumeLayout(False)
        Me.TblManuellBindingNavigator.PerformLayout()
        CType(Me.TblManuellDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
