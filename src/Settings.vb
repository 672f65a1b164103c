''' <summary>
''' Edits the program settings held in fields of Module1 and saves them to EinstellungsDatei
''' whenever the form closes. Loading copies each field into its control, and FormClosing writes the
''' controls back to the fields in the same pairing before anything is written to disk, so the file
''' matches what the form showed. The save then looks up each name in Namen by reflection on Module1
''' and writes one Name=Value line per name, in the order of Namen. A name with no matching public
''' field makes GetField return Nothing, and the save throws.
''' </summary>
Public Class Settings

    'Datei neben dem Programm: je Zeile eine Einstellung aus Module1 als Name=Wert, gelesen beim Start der Haubtansicht
    Public Shared ReadOnly EinstellungsDatei As String = sAppPath & "\Einstellungen.ini"
    ''' <summary>
    ''' Each entry must be the exact name of a public field of Module1, because saving reads it by
    ''' reflection; renaming a field there without changing it here breaks the save.
    ''' </summary>
    Public Shared ReadOnly Namen() As String = {"var_maxZellspannungsunterschiedW1", "var_maxZellspannungsunterschiedW2", "var_maxZellspannungsunterschiedK1", "var_maxZellspannungsunterschiedK2",
        "var_MagnetfeldFehlerW1", "var_MagnetfeldFehlerW2", "var_minSatelliten", "var_maxSinkgeschwindigkeit", "var_minZellspannung",
        "var_maxAkkutemperaturW1", "var_maxAkkutemperaturW2", "var_maxAkkutemperaturW3", "var_maxAkkutemperaturW4", "var_maxAkkutemperaturK1", "var_maxAkkutemperaturK2",
        "var_maxIMUTemperaturW1", "var_maxIMUTemperaturW2", "var_maxDistanceHP", "var_MaxHoehe",
        "var_WarntonEin", "var_Schnellanalyse", "var_Existenzpruefung", "var_Transparents", "var_Flugsymbole",
        "var_WarntonPfad", "Logpfad", "MAPpfad", "KMLGPXpfad", "var_UpdatePfad"}

    Private Sub Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Val reads a leading number with "." as the decimal point and gives 0 for text without
        ' one; a result outside the control's Minimum to Maximum makes the Value setter throw
        ' ArgumentOutOfRangeException, and the form does not finish loading.
        NumericUpDown1.Value = Val(var_maxZellspannungsunterschiedW1)
        NumericUpDown2.Value = Val(var_maxZellspannungsunterschiedW2)
        NumericUpDown3.Value = Val(var_maxZellspannungsunterschiedK1)
        NumericUpDown4.Value = Val(var_maxZellspannungsunterschiedK2)
        NumericUpDown5.Value = Val(var_MagnetfeldFehlerW1)
        NumericUpDown6.Value = Val(var_MagnetfeldFehlerW2)
        NumericUpDown7.Value = Val(var_minSatelliten)
        NumericUpDown8.Value = Val(var_maxSinkgeschwindigkeit)
        NumericUpDown9.Value = Val(var_minZellspannung)
        NumericUpDown10.Value = Val(var_maxAkkutemperaturW1)
        NumericUpDown11.Value = Val(var_maxAkkutemperaturW2)
        NumericUpDown12.Value = Val(var_maxAkkutemperaturW3)
        NumericUpDown13.Value = Val(var_maxAkkutemperaturW4)
        NumericUpDown14.Value = Val(var_maxAkkutemperaturK1)
        NumericUpDown15.Value = Val(var_maxAkkutemperaturK2)
        NumericUpDown16.Value = Val(var_maxIMUTemperaturW1)
        NumericUpDown17.Value = Val(var_maxIMUTemperaturW2)
        NumericUpDown18.Value = Val(var_maxDistanceHP)
        NumericUpDown19.Value = Val(var_MaxHoehe)
        ' A switch is on only for "TRUE" in any letter case; empty or other text leaves the box
        ' unticked.
        CheckBox1.Checked = UCase(var_WarntonEin) = "TRUE"
        CheckBox2.Checked = UCase(var_Schnellanalyse) = "TRUE"
        CheckBox3.Checked = UCase(var_Existenzpruefung) = "TRUE"
        CheckBox4.Checked = UCase(var_Transparents) = "TRUE"
        CheckBox5.Checked = UCase(var_Flugsymbole) = "TRUE"
        TextBox1.Text = var_WarntonPfad
        TextBox2.Text = Logpfad
        TextBox3.Text = MAPpfad
        TextBox4.Text = KMLGPXpfad
        TextBox5.Text = var_UpdatePfad
    End Sub

    ''' <summary>
    ''' Rounds to the places the control shows and formats with the invariant culture: a value of
    ''' 3.456 in a field with two decimals is saved as "3.46", never "3,46", which Val would read
    ''' back as 3.
    ''' </summary>
    Private Function Zahl(ByVal Feld As NumericUpDown) As String
        'Text, wie Val ihn liest: "." als Dezimalpunkt, ohne Nachkommastellen eine ganze Zahl
        Return Math.Round(Feld.Value, Feld.DecimalPlaces).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub Settings_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        var_maxZellspannungsunterschiedW1 = Zahl(NumericUpDown1)
        var_maxZellspannungsunterschiedW2 = Zahl(NumericUpDown2)
        var_maxZellspannungsunterschiedK1 = Zahl(NumericUpDown3)
        var_maxZellspannungsunterschiedK2 = Zahl(NumericUpDown4)
        var_MagnetfeldFehlerW1 = Zahl(NumericUpDown5)
        var_MagnetfeldFehlerW2 = Zahl(NumericUpDown6)
        var_minSatelliten = Zahl(NumericUpDown7)
        var_maxSinkgeschwindigkeit = Zahl(NumericUpDown8)
        var_minZellspannung = Zahl(NumericUpDown9)
        var_maxAkkutemperaturW1 = Zahl(NumericUpDown10)
        var_maxAkkutemperaturW2 = Zahl(NumericUpDown11)
        var_maxAkkutemperaturW3 = Zahl(NumericUpDown12)
        var_maxAkkutemperaturW4 = Zahl(NumericUpDown13)
        var_maxAkkutemperaturK1 = Zahl(NumericUpDown14)
        var_maxAkkutemperaturK2 = Zahl(NumericUpDown15)
        var_maxIMUTemperaturW1 = Zahl(NumericUpDown16)
        var_maxIMUTemperaturW2 = Zahl(NumericUpDown17)
        var_maxDistanceHP = Zahl(NumericUpDown18)
        var_MaxHoehe = Zahl(NumericUpDown19)
        'Schalter als "TRUE"/"FALSE" in Großbuchstaben
        var_WarntonEin = UCase(CheckBox1.Checked.ToString)
        var_Schnellanalyse = UCase(CheckBox2.Checked.ToString)
        var_Existenzpruefung = UCase(CheckBox3.Checked.ToString)
        var_Transparents = UCase(CheckBox4.Checked.ToString)
        var_Flugsymbole = UCase(CheckBox5.Checked.ToString)
        var_WarntonPfad = TextBox1.Text
        'Die Ordner werden direkt mit Dateinamen verbunden
        Logpfad = AddBackSlash(TextBox2.Text)
        MAPpfad = AddBackSlash(TextBox3.Text)
        KMLGPXpfad = AddBackSlash(TextBox4.Text)
        var_UpdatePfad = TextBox5.Text

        ' Concatenation turns a field holding Nothing into an empty value after "=", and
        ' WriteAllLines replaces the whole file, so lines for names not in Namen are not kept.
        IO.File.WriteAllLines(EinstellungsDatei, Namen.Select(Function(n) n & "=" & CStr(GetType(Module1).GetField(n).GetValue(Nothing))))
    End Sub

    ''' <summary>
    ''' Cancelling the dialog leaves the current sound path in TextBox1 unchanged.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Nur eine vorhandene Datei: unter Mono beendet das Abspielen eines fehlenden Pfads das Programm
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then TextBox1.Text = OpenFileDialog1.FileName
    End Sub

End Class
