' Builds one record of flight data and saves it as a row in the tblManuell table of an Access
' database in the program's startup folder. Load copies values read from the log (the db_ globals
' and the Haubtansicht form) into the fields and sets empty flag globals to "Nein". The save
' button fills the remaining empty fields with defaults, inserts the row with positional
' parameters and, only after a successful insert, writes the captured map image as a PNG file. The
' map button puts that capture into PictureBox1, and two buttons slide Panel1 between the
' manual-entry view and the log-data view.
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Text.RegularExpressions

Public Class DBFormular

    ''' <summary>
    ''' Saves the form as a new tblManuell row, then on success saves the map picture and closes the
    ''' form; on failure the form stays open.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim recordsChanged As Integer

        Dim strFile As String
        ' The database is looked up next to the executable, not in the current working directory.
        strFile = Path.Combine(Application.StartupPath, "LogAnalyzerMatrice100.accdb")
        Debug.WriteLine(strFile)

        Dim dbCon As New OleDb.OleDbConnection
        Dim sqlCmd As New OleDb.OleDbCommand

        ' vor dem Schreiben in die DB auf Inhalt prüfen und entsprechend füllen DBNull stört!
        If TextBox1.Text = "" Then TextBox1.Text = "NoData"                                 ' FlugOrt
        If ComboBox1.Text = "" Then ComboBox1.Text = "wurde nicht benötigt"                                 ' AE vorhanden ?
        If TextBox2.Text = "" Then TextBox2.Text = "NoData"                                 ' AE-Nummer
        If ComboBox3.Text = "" Then ComboBox3.Text = "NoData"                                 ' Aufstiegsgrund
        If ComboBox2.Text = "" Then ComboBox2.Text = "NoData"                                  ' Wetter
        If TextBox6.Text = "" Then TextBox6.Text = "NoData"                                 ' Pilot
        If TextBox7.Text = "" Then TextBox7.Text = "NoData"                                 ' Vorname
        If TextBox8.Text = "" Then TextBox8.Text = "NoData"                                 ' Nachname
        If TextBox9.Text = "" Then TextBox9.Text = "NoData"                                 ' Wohnort
        If Wind.Text = "" Then Wind.Text = "NoData"                                 ' Windstärke Aufnahme
        If Barometer.Text = "" Then Barometer.Text = ""                                 ' Barometer Aufnahme
        If TextBox38.Text = "" Then TextBox38.Text = ""                                 ' Temperatur Aufnahme

        If TextBox37.Text = "" Then TextBox37.Text = ""                                 ' Einsatzmeldung

        If TextBox13.Text = "" Then TextBox13.Text = "Keine Besonderheiten"                 ' Besonderheiten
        If ComboBox4.Text = "" Then ComboBox4.Text = "Keine Probleme"                 ' Probleme
        If TextBox11.Text = "" Then TextBox11.Text = "Keine Bemerkungen"                                 ' Bemerkungen

        ' These flag fields are only for display; the FollowMe, Hotpoint, GoHome and Waypoint
        ' values that are inserted come from the db_ globals, which Load has already set to "Nein"
        ' when they were empty.
        If TextBox25.Text = "" Then TextBox25.Text = "Nein"                                 ' FollowMe
        If TextBox24.Text = "" Then TextBox24.Text = "Nein"                                 ' HotPoint
        If TextBox23.Text = "" Then TextBox23.Text = "Nein"                                 ' GoHome
        If TextBox22.Text = "" Then TextBox22.Text = "Nein"                                 ' WayPoint

        If TextBox32.Text = "" Then TextBox32.Text = "Nein"                                 ' MotorVL
        If TextBox31.Text = "" Then TextBox31.Text = "Nein"                                 ' MotorVR
        If TextBox29.Text = "" Then TextBox29.Text = "Nein"                                 ' MotorHL
        If TextBox28.Text = "" Then TextBox28.Text = "Nein"                                 ' MotorHR

        If TextBox34.Text = "" Then TextBox34.Text = "Nein"                                 ' TempAkku
        If TextBox30.Text = "" Then TextBox30.Text = "Nein"                                 ' TempIMU
        If TextBox35.Text = "" Then TextBox35.Text = "Nein"                                 ' RC

        If TextBox10.Text = "" Then TextBox10.Text = "NoData"                                 ' Kartenverweis
        If TextBox36.Text = "" Then TextBox36.Text = "NoData"                                 ' Logdatei

        If TextBox1.Text = "" Then TextBox1.Text = "NoData"

        ' Opening this connection needs the Access database engine OLE DB provider on the machine.
        dbCon.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & strFile & ";"
        sqlCmd.Connection = dbCon

        sqlCmd.CommandText = "SELECT * FROM tblManuell"

        '  Aktualisieren der DB

        Try
            dbCon.Open()
            ' The order must match the column list below exactly, 42 entries each. The speed is
            ' rounded to a whole number, so 12.6 becomes "13". The record count has 9 subtracted,
            ' so 1009 is stored as "1000" and 9 as "0".
            Dim values As Object() = {TextBox1.Text, ComboBox1.Text, TextBox2.Text, ComboBox3.Text, ComboBox2.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox8.Text, TextBox9.Text, Wind.Text, Barometer.Text, TextBox38.Text, TextBox37.Text, TextBox13.Text, ComboBox4.Text, TextBox4.Text, TextBox11.Text, db_maxDistance, db_maxHoehe, Format(Val(db_maxSpeed), "##0"), db_maxSats, db_gesFlugDauer, db_gesFlugStrecke, db_HomePointLatitude, db_Homepointlongitude, TextBox14.Text, TextBox15.Text, db_FollowMe, db_Hotpoint, db_Gohome, db_Waypoint, db_Firmware, Format(AnzahlDatensaetze - 9, "#####0"), TextBox16.Text, TextBox3.Text, db_PfadLog, db_Filename, MAPpfad + TextBox4.Text + ".PNG", db_ProblRC, db_ProblTempAkku, db_ProblTempIMU}
            ' One "?" is generated per value, so when a column is added, the column list and the
            ' values array must change together.
            sqlCmd.CommandText = "INSERT INTO tblManuell (FlugOrt, AEStatus, AENr, Aufstiegsgrund, Wetter , KopterSNr, Pilot, Vorname, Nachname, Wohnort, Windstaerke, Baro, Umgebung, Eingang, Besonderheit, Probleme, Flugkennung, Bemerkung, maxDistance, maxHoehe, maxSpeed, maxSats, Flugdauer, FlugStrecke, HPLatitude, HPLongitude, DatConVer, LogAnalVer, FollowMe, Hotpoint, GoHome, Waypoint, Firmware,  AnzahlDS, FlugDatum, FlugUhrzeit, LogPfad, LogName, BildPfadName, problRC, problTempAkku, problTempIMU) values (" & String.Join(", ", Enumerable.Repeat("?", values.Length)) & ")"
            For Each value As Object In values
                ' OleDb binds "?" markers by position and ignores the parameter name; a Nothing
                ' value is sent as an empty string.
                sqlCmd.Parameters.AddWithValue("?", If(value, ""))
            Next

            ' If the insert throws, recordsChanged keeps its initial 0, so the image save and the
            ' closing of the form below are skipped.
            recordsChanged = sqlCmd.ExecuteNonQuery
            Haubtansicht.ViewDS.Text = "vorhanden"

        Catch ex As Exception
            Debug.WriteLine(ex.Message)
            ' InStr returns the match position, and any non-zero position counts as True. An error
            ' whose message contains "Prim" is treated as a duplicate-key rejection, so the record
            ' is marked as already present.
            If InStr(ex.Message, "Prim") Then
                MessageBox.Show("Diese Flugdaten wurden bereits in die Datenbank aufgenommen!" + Chr(13) + Chr(10) + "Doppelte Einträge sind nicht zulässig.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Haubtansicht.ViewDS.Text = "vorhanden"
            Else
                Haubtansicht.ViewDS.Text = "offen"
                MessageBox.Show(ex.Message)
            End If
        End Try

        dbCon.Close()

        ' Only reached when at least one row was inserted.
        If recordsChanged > 0 Then
            Try
                'pfad Name für Bild zum Upload - PNG Ausschnitt
                ' Written through File, so the path resolves like the program's other file paths.
                Dim Bild As New MemoryStream
                ' If PictureBox1 has no image, Save throws, the empty Catch swallows the error and
                ' the form still closes. The file name built here is the same path stored in the
                ' BildPfadName column.
                PictureBox1.Image.Save(Bild, ImageFormat.Png)
                File.WriteAllBytes(MAPpfad + TextBox4.Text + ".PNG", Bild.ToArray())
                MessageBox.Show(Text:="Neuer Datensatz und MAP-Bild erfolgreich gespeichert!", caption:="Neuer Datensatz", buttons:=MessageBoxButtons.OK, icon:=MessageBoxIcon.Asterisk)
            Catch
            End Try
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Encodes the text as ASCII and returns each byte as eight binary digits separated by single
    ''' spaces, so "AB" gives "01000001 01000010". Characters outside ASCII become the byte for "?".
    ''' The function has no As clause, so it returns Object.
    ''' </summary>
    Public Function TextZuBinary(txt As String)
        Dim myBinary As String = Nothing

        Dim sb As New System.Text.StringBuilder()

        Dim bytes As Byte() = System.Text.Encoding.ASCII.GetBytes(txt)


        For Each _byte As Byte In bytes
            sb.Append(Convert.ToString((_byte), 2).PadLeft(8, "0"c))
            sb.Append(" ")

        Next

        ' Removes the trailing space left by the loop. Empty input leaves the builder empty, and
        ' Substring(0, -1) then throws.
        myBinary = (sb.ToString().Substring(0, sb.ToString().Length - 1))
        Return myBinary
    End Function

    ''' <summary>
    ''' Reverses TextZuBinary: every character other than 0 and 1 is removed, and the remaining
    ''' digits are read in 8-bit groups as ASCII.
    ''' </summary>
    Public Function BinaryZuText(txt As String)
        Dim myString As String = Nothing

        Dim input As String = Regex.Replace(txt, "[^01]", "")
        ' This is the upper bound, not the length: 16 digits give 16/8-1 = 1, so two bytes. With
        ' empty input the bound is -1, giving an empty array and an empty result string.
        Dim lbHex(CInt(input.Length / 8 - 1)) As Byte
        For i As Integer = 0 To lbHex.Length - 1
            lbHex(i) = Convert.ToByte(input.Substring((i * 8), 8), 2)
        Next

        myString = System.Text.Encoding.ASCII.GetString(lbHex)
        Return myString
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Copies the log values into the display fields before the user edits or saves anything.
    ''' </summary>
    Private Sub DBFormular_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim Assem As Reflection.AssemblyName = Reflection.Assembly.GetExecutingAssembly().GetName()

        Dim Ver As String = Assem.Version.ToString()
        ' Stored as LogAnalVer when the record is saved.
        TextBox15.Text = Ver

        ' The flight ID is cut from the formatted date text by position. For text shaped like
        ' "DD.MM.YYYY" it becomes YYYY, then DD, then MM, followed by the record count minus 9.
        ' The "#####" format drops a zero count, unlike the "#####0" used when saving.
        TextBox4.Text = Strings.Right(Format(Haubtansicht.DateTime.Text, "short Date"), 4) + Strings.Left(Format(Haubtansicht.DateTime.Text, "short Date"), 2) + Mid(Format(Haubtansicht.DateTime.Text, "short Date"), 4, 2) + Format(AnzahlDatensaetze - 9, "#####")

        TextBox16.Text = Format(Haubtansicht.DateTime.Text, "short Date")
        ' TextBox3 is assigned again from db_Uhrzeit further down, and that later value is the one
        ' that is shown and saved.
        TextBox3.Text = Strings.Right(Haubtansicht.DateTime.Text, 8)

        TextBox21.Text = db_maxSats
        TextBox20.Text = db_maxDistance
        TextBox18.Text = db_maxSpeed
        TextBox19.Text = db_maxHoehe
        TextBox17.Text = db_gesFlugStrecke
        TextBox12.Text = db_gesFlugDauer

        ' When the global is empty, only the global is set to "Nein" and the text box stays empty;
        ' the save button later puts "Nein" into the box as well.
        If db_FollowMe = "" Then
            db_FollowMe = "Nein"
        Else
            TextBox25.Text = db_FollowMe
        End If

        If db_Hotpoint = "" Then
            db_Hotpoint = "Nein"
        Else
            TextBox24.Text = db_Hotpoint
        End If

        If db_Waypoint = "" Then
            db_Waypoint = "Nein"
        Else
            TextBox22.Text = db_Waypoint
        End If

        If db_Gohome = "" Then
            db_Gohome = "Nein"
        Else
            TextBox23.Text = db_Gohome
        End If
        TextBox33.Text = db_Firmware
        TextBox26.Text = db_HomePointLatitude
        TextBox27.Text = db_Homepointlongitude

        TextBox3.Text = db_Uhrzeit
        TextBox14.Text = Haubtansicht.Lab_Datcon.Text

        Barometer.Text = db_baro

        If db_ProblTempAkku = "" Then
            db_ProblTempAkku = "Nein"
        Else
            TextBox34.Text = db_ProblTempAkku
        End If

        If db_ProblTempIMU = "" Then
            db_ProblTempIMU = "Nein"
        Else
            TextBox30.Text = db_ProblTempIMU
        End If

        If db_ProblRC = "" Then
            db_ProblRC = "Nein"
        Else
            TextBox35.Text = db_ProblRC
        End If

        TextBox10.Text = db_PfadBild
        TextBox36.Text = db_PfadLog

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This also runs when Load assigns the ID, so a "#" coming from the log data shows the warning
    ''' as soon as the form opens.
    ''' </summary>
    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        If InStr(TextBox4.Text, "#") Then MessageBox.Show(Text:="Unerlaubte Zeichen in der Flugkennung" + Chr(13) + Chr(10) + "Vermutlich wurde die Option 'Daten ausblenden' aktiviert.", caption:="Eingabefehler", buttons:=MessageBoxButtons.OK, icon:=MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Moves Panel1 left one pixel per step from 450 to 10 and changes the window title.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        Me.Text = "ermittelte Daten"

        Dim x As Integer = 0
        x = 450
        Do
            Panel1.Left = x
            If x < 10 Then
                x = 10
                Panel1.Left = x
                Exit Do
            End If
            x -= 1
        Loop While x >= 10
    End Sub

    ''' <summary>
    ''' Moves Panel1 right one pixel per step from 10 back to 450.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Text = "manuelle Dateneingabe"
        Dim x As Integer = 0

        x = 10            ' hier steht PANEL1 / ganz links im Bild
        Do
            Panel1.Left = x
            If x > 450 Then
                x = 450
                Panel1.Left = x
                Exit Do
            End If
            x += 1
        Loop While x <= 450

    End Sub

    ''' <summary>
    ''' Shows BigMap and captures it into PictureBox1, which the save button later writes to disk.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        BigMap.Show()
        ' The division gives a Double that is converted to the integer scroll value, so 7 records
        ' give 3.5, which is rounded to 4.
        Haubtansicht.HScrollBar1.Value = AnzahlDatensaetze / 2
        ' Each click toggles the crosshairs, so their visibility in the captured image alternates
        ' from one click to the next.
        BigMap.Fadenkreuz_h.Visible = Not BigMap.Fadenkreuz_h.Visible
        BigMap.Fadenkreuz_v.Visible = Not BigMap.Fadenkreuz_v.Visible


        ' The bitmap has the form's full size, and DrawToBitmap renders the whole window, title
        ' bar and border included.
        Dim bitmap As New Bitmap(BigMap.Bounds.Width, BigMap.Bounds.Height)

        BigMap.DrawToBitmap(bitmap, New System.Drawing.Rectangle(0, 0, BigMap.Width, BigMap.Height))
        PictureBox1.Image = bitmap
    End Sub

End Class
