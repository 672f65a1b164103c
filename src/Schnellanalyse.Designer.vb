<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Schnellanalyse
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
        Me.Cap_Label55 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Cap_Label54 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Cap_Label36 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Cap_Label29 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Cap_Label30 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Cap_Label31 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Cap_Label177 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Cap_Label176 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Cap_Label175 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Cap_Label157 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Cap_Label39 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Cap_Label34 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Cap_Label88 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Cap_Label35 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Cap_Label96 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Cap_Label92 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Cap_Label38 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Cap_Label42 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Cap_Label50 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Cap_Label122 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Cap_Label33 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Cap_Label153 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Cap_Label98 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Cap_Label100 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Cap_Label102 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Cap_Label103 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Cap_Label104 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Cap_Label55
        '
        Me.Cap_Label55.AutoSize = False
        Me.Cap_Label55.Location = New System.Drawing.Point(12, 12)
        Me.Cap_Label55.Name = "Cap_Label55"
        Me.Cap_Label55.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label55.Text = "Größte Entfernung zum HomePoint (m)"
        '
        'Label55
        '
        Me.Label55.AutoSize = False
        Me.Label55.Location = New System.Drawing.Point(312, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(80, 18)
        Me.Label55.Text = ""
        '
        'Cap_Label54
        '
        Me.Cap_Label54.AutoSize = False
        Me.Cap_Label54.Location = New System.Drawing.Point(412, 12)
        Me.Cap_Label54.Name = "Cap_Label54"
        Me.Cap_Label54.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label54.Text = "Größte Flughöhe (m)"
        '
        'Label54
        '
        Me.Label54.AutoSize = False
        Me.Label54.Location = New System.Drawing.Point(712, 12)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(80, 18)
        Me.Label54.Text = ""
        '
        'Cap_Label36
        '
        Me.Cap_Label36.AutoSize = False
        Me.Cap_Label36.Location = New System.Drawing.Point(12, 34)
        Me.Cap_Label36.Name = "Cap_Label36"
        Me.Cap_Label36.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label36.Text = "Gesamtspannung unter Limit"
        '
        'Label36
        '
        Me.Label36.AutoSize = False
        Me.Label36.Location = New System.Drawing.Point(312, 34)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 18)
        Me.Label36.Text = ""
        '
        'Cap_Label29
        '
        Me.Cap_Label29.AutoSize = False
        Me.Cap_Label29.Location = New System.Drawing.Point(412, 34)
        Me.Cap_Label29.Name = "Cap_Label29"
        Me.Cap_Label29.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label29.Text = "Zelle 1 unter Mindestspannung"
        '
        'Label29
        '
        Me.Label29.AutoSize = False
        Me.Label29.Location = New System.Drawing.Point(712, 34)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 18)
        Me.Label29.Text = ""
        '
        'Cap_Label30
        '
        Me.Cap_Label30.AutoSize = False
        Me.Cap_Label30.Location = New System.Drawing.Point(12, 56)
        Me.Cap_Label30.Name = "Cap_Label30"
        Me.Cap_Label30.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label30.Text = "Zelle 2 unter Mindestspannung"
        '
        'Label30
        '
        Me.Label30.AutoSize = False
        Me.Label30.Location = New System.Drawing.Point(312, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 18)
        Me.Label30.Text = ""
        '
        'Cap_Label31
        '
        Me.Cap_Label31.AutoSize = False
        Me.Cap_Label31.Location = New System.Drawing.Point(412, 56)
        Me.Cap_Label31.Name = "Cap_Label31"
        Me.Cap_Label31.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label31.Text = "Zelle 3 unter Mindestspannung"
        '
        'Label31
        '
        Me.Label31.AutoSize = False
        Me.Label31.Location = New System.Drawing.Point(712, 56)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 18)
        Me.Label31.Text = ""
        '
        'Cap_Label177
        '
        Me.Cap_Label177.AutoSize = False
        Me.Cap_Label177.Location = New System.Drawing.Point(12, 78)
        Me.Cap_Label177.Name = "Cap_Label177"
        Me.Cap_Label177.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label177.Text = "Zelle 4 unter Mindestspannung"
        '
        'Label177
        '
        Me.Label177.AutoSize = False
        Me.Label177.Location = New System.Drawing.Point(312, 78)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(80, 18)
        Me.Label177.Text = ""
        '
        'Cap_Label176
        '
        Me.Cap_Label176.AutoSize = False
        Me.Cap_Label176.Location = New System.Drawing.Point(412, 78)
        Me.Cap_Label176.Name = "Cap_Label176"
        Me.Cap_Label176.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label176.Text = "Zelle 5 unter Mindestspannung"
        '
        'Label176
        '
        Me.Label176.AutoSize = False
        Me.Label176.Location = New System.Drawing.Point(712, 78)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(80, 18)
        Me.Label176.Text = ""
        '
        'Cap_Label175
        '
        Me.Cap_Label175.AutoSize = False
        Me.Cap_Label175.Location = New System.Drawing.Point(12, 100)
        Me.Cap_Label175.Name = "Cap_Label175"
        Me.Cap_Label175.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label175.Text = "Zelle 6 unter Mindestspannung"
        '
        'Label175
        '
        Me.Label175.AutoSize = False
        Me.Label175.Location = New System.Drawing.Point(312, 100)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(80, 18)
        Me.Label175.Text = ""
        '
        'Cap_Label157
        '
        Me.Cap_Label157.AutoSize = False
        Me.Cap_Label157.Location = New System.Drawing.Point(412, 100)
        Me.Cap_Label157.Name = "Cap_Label157"
        Me.Cap_Label157.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label157.Text = "HomePoint fehlt"
        '
        'Label157
        '
        Me.Label157.AutoSize = False
        Me.Label157.Location = New System.Drawing.Point(712, 100)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(80, 18)
        Me.Label157.Text = ""
        '
        'Cap_Label39
        '
        Me.Cap_Label39.AutoSize = False
        Me.Cap_Label39.Location = New System.Drawing.Point(12, 122)
        Me.Cap_Label39.Name = "Cap_Label39"
        Me.Cap_Label39.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label39.Text = "Magnetfeld außerhalb der Grenzen"
        '
        'Label39
        '
        Me.Label39.AutoSize = False
        Me.Label39.Location = New System.Drawing.Point(312, 122)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(80, 18)
        Me.Label39.Text = ""
        '
        'Cap_Label34
        '
        Me.Cap_Label34.AutoSize = False
        Me.Cap_Label34.Location = New System.Drawing.Point(412, 122)
        Me.Cap_Label34.Name = "Cap_Label34"
        Me.Cap_Label34.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label34.Text = "Sinkgeschwindigkeit über Limit"
        '
        'Label34
        '
        Me.Label34.AutoSize = False
        Me.Label34.Location = New System.Drawing.Point(712, 122)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 18)
        Me.Label34.Text = ""
        '
        'Cap_Label88
        '
        Me.Cap_Label88.AutoSize = False
        Me.Cap_Label88.Location = New System.Drawing.Point(12, 144)
        Me.Cap_Label88.Name = "Cap_Label88"
        Me.Cap_Label88.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label88.Text = "Akkutemperatur im oberen Warnbereich"
        '
        'Label88
        '
        Me.Label88.AutoSize = False
        Me.Label88.Location = New System.Drawing.Point(312, 144)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(80, 18)
        Me.Label88.Text = ""
        '
        'Cap_Label35
        '
        Me.Cap_Label35.AutoSize = False
        Me.Cap_Label35.Location = New System.Drawing.Point(412, 144)
        Me.Cap_Label35.Name = "Cap_Label35"
        Me.Cap_Label35.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label35.Text = "Akkutemperatur im unteren Warnbereich"
        '
        'Label35
        '
        Me.Label35.AutoSize = False
        Me.Label35.Location = New System.Drawing.Point(712, 144)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 18)
        Me.Label35.Text = ""
        '
        'Cap_Label96
        '
        Me.Cap_Label96.AutoSize = False
        Me.Cap_Label96.Location = New System.Drawing.Point(12, 166)
        Me.Cap_Label96.Name = "Cap_Label96"
        Me.Cap_Label96.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label96.Text = "Akkutemperatur über kritischem Wert"
        '
        'Label96
        '
        Me.Label96.AutoSize = False
        Me.Label96.Location = New System.Drawing.Point(312, 166)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(80, 18)
        Me.Label96.Text = ""
        '
        'Cap_Label92
        '
        Me.Cap_Label92.AutoSize = False
        Me.Cap_Label92.Location = New System.Drawing.Point(412, 166)
        Me.Cap_Label92.Name = "Cap_Label92"
        Me.Cap_Label92.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label92.Text = "Akkutemperatur unter kritischem Wert"
        '
        'Label92
        '
        Me.Label92.AutoSize = False
        Me.Label92.Location = New System.Drawing.Point(712, 166)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(80, 18)
        Me.Label92.Text = ""
        '
        'Cap_Label38
        '
        Me.Cap_Label38.AutoSize = False
        Me.Cap_Label38.Location = New System.Drawing.Point(12, 188)
        Me.Cap_Label38.Name = "Cap_Label38"
        Me.Cap_Label38.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label38.Text = "Zellspannungsunterschied kritisch"
        '
        'Label38
        '
        Me.Label38.AutoSize = False
        Me.Label38.Location = New System.Drawing.Point(312, 188)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 18)
        Me.Label38.Text = ""
        '
        'Cap_Label42
        '
        Me.Cap_Label42.AutoSize = False
        Me.Cap_Label42.Location = New System.Drawing.Point(412, 188)
        Me.Cap_Label42.Name = "Cap_Label42"
        Me.Cap_Label42.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label42.Text = "RC-Verbindung unterbrochen"
        '
        'Label42
        '
        Me.Label42.AutoSize = False
        Me.Label42.Location = New System.Drawing.Point(712, 188)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(80, 18)
        Me.Label42.Text = ""
        '
        'Cap_Label50
        '
        Me.Cap_Label50.AutoSize = False
        Me.Cap_Label50.Location = New System.Drawing.Point(12, 210)
        Me.Cap_Label50.Name = "Cap_Label50"
        Me.Cap_Label50.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label50.Text = "IMU-Temperatur im Warnbereich"
        '
        'Label50
        '
        Me.Label50.AutoSize = False
        Me.Label50.Location = New System.Drawing.Point(312, 210)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(80, 18)
        Me.Label50.Text = ""
        '
        'Cap_Label122
        '
        Me.Cap_Label122.AutoSize = False
        Me.Cap_Label122.Location = New System.Drawing.Point(412, 210)
        Me.Cap_Label122.Name = "Cap_Label122"
        Me.Cap_Label122.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label122.Text = "CSC-Stickkombination (Motorstart/-stopp)"
        '
        'Label122
        '
        Me.Label122.AutoSize = False
        Me.Label122.Location = New System.Drawing.Point(712, 210)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(80, 18)
        Me.Label122.Text = ""
        '
        'Cap_Label33
        '
        Me.Cap_Label33.AutoSize = False
        Me.Cap_Label33.Location = New System.Drawing.Point(12, 232)
        Me.Cap_Label33.Name = "Cap_Label33"
        Me.Cap_Label33.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label33.Text = "Zu wenige Satelliten"
        '
        'Label33
        '
        Me.Label33.AutoSize = False
        Me.Label33.Location = New System.Drawing.Point(312, 232)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(80, 18)
        Me.Label33.Text = ""
        '
        'Cap_Label153
        '
        Me.Cap_Label153.AutoSize = False
        Me.Cap_Label153.Location = New System.Drawing.Point(412, 232)
        Me.Cap_Label153.Name = "Cap_Label153"
        Me.Cap_Label153.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label153.Text = "Stickbewegungen vorwärts"
        '
        'Label153
        '
        Me.Label153.AutoSize = False
        Me.Label153.Location = New System.Drawing.Point(712, 232)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(80, 18)
        Me.Label153.Text = ""
        '
        'Cap_Label98
        '
        Me.Cap_Label98.AutoSize = False
        Me.Cap_Label98.Location = New System.Drawing.Point(12, 254)
        Me.Cap_Label98.Name = "Cap_Label98"
        Me.Cap_Label98.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label98.Text = "Stickbewegungen rückwärts"
        '
        'Label98
        '
        Me.Label98.AutoSize = False
        Me.Label98.Location = New System.Drawing.Point(312, 254)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(80, 18)
        Me.Label98.Text = ""
        '
        'Cap_Label100
        '
        Me.Cap_Label100.AutoSize = False
        Me.Cap_Label100.Location = New System.Drawing.Point(412, 254)
        Me.Cap_Label100.Name = "Cap_Label100"
        Me.Cap_Label100.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label100.Text = "Stickbewegungen rechts"
        '
        'Label100
        '
        Me.Label100.AutoSize = False
        Me.Label100.Location = New System.Drawing.Point(712, 254)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(80, 18)
        Me.Label100.Text = ""
        '
        'Cap_Label102
        '
        Me.Cap_Label102.AutoSize = False
        Me.Cap_Label102.Location = New System.Drawing.Point(12, 276)
        Me.Cap_Label102.Name = "Cap_Label102"
        Me.Cap_Label102.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label102.Text = "Stickbewegungen links"
        '
        'Label102
        '
        Me.Label102.AutoSize = False
        Me.Label102.Location = New System.Drawing.Point(312, 276)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(80, 18)
        Me.Label102.Text = ""
        '
        'Cap_Label103
        '
        Me.Cap_Label103.AutoSize = False
        Me.Cap_Label103.Location = New System.Drawing.Point(412, 276)
        Me.Cap_Label103.Name = "Cap_Label103"
        Me.Cap_Label103.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label103.Text = "Drehungen"
        '
        'Label103
        '
        Me.Label103.AutoSize = False
        Me.Label103.Location = New System.Drawing.Point(712, 276)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(80, 18)
        Me.Label103.Text = ""
        '
        'Cap_Label104
        '
        Me.Cap_Label104.AutoSize = False
        Me.Cap_Label104.Location = New System.Drawing.Point(12, 298)
        Me.Cap_Label104.Name = "Cap_Label104"
        Me.Cap_Label104.Size = New System.Drawing.Size(300, 18)
        Me.Cap_Label104.Text = "Steigen / Sinken"
        '
        'Label104
        '
        Me.Label104.AutoSize = False
        Me.Label104.Location = New System.Drawing.Point(312, 298)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(80, 18)
        Me.Label104.Text = ""
        '
        'Schnellanalyse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 330)
        Me.Controls.Add(Me.Cap_Label55)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Cap_Label54)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Cap_Label36)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Cap_Label29)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Cap_Label30)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Cap_Label31)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Cap_Label177)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.Cap_Label176)
        Me.Controls.Add(Me.Label176)
        Me.Controls.Add(Me.Cap_Label175)
        Me.Controls.Add(Me.Label175)
        Me.Controls.Add(Me.Cap_Label157)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.Cap_Label39)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Cap_Label34)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Cap_Label88)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Cap_Label35)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Cap_Label96)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Cap_Label92)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Cap_Label38)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Cap_Label42)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Cap_Label50)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Cap_Label122)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Cap_Label33)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Cap_Label153)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.Cap_Label98)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Cap_Label100)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Cap_Label102)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Cap_Label103)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Cap_Label104)
        Me.Controls.Add(Me.Label104)
        Me.Name = "Schnellanalyse"
        Me.Text = "Schnellanalyse"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Cap_Label55 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label54 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label36 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label29 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label30 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label31 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label177 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label176 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label175 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label157 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label39 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label34 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label88 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label35 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label96 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label92 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label38 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label42 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label50 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label122 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label33 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label153 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label98 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label100 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label102 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label103 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Cap_Label104 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
End Class
