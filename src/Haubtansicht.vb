' Loads a flight-log CSV into the main window and lets the user step or animate through its
' records. Each record's values are mirrored into labels here and in the BigMap, Controller,
' Energie, FlugDiagramm and Vorwaerts windows. LadeFlugdaten reads the whole file and checks it
' for one fixed header line. It then splits the file into the shared sLines array, pulls metadata
' from tagged rows and moves the scroll bar to the first record. Each scroll bar change splits
' that record into the shared SatzArray and fills the labels, whose TextChanged handlers forward
' the values, colour them against configured limits and can play a warning sound.
' PlayFlugAnimation drives the scroll bar in a loop that the Start, Pause and Stop handlers steer
' through the shared Animation, AniPause and AniStop flags.
Imports System.Math
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports GMap
Imports System.Data.OleDb

Partial Public Class Haubtansicht
    Inherits System.Windows.Forms.Form

    'Gierwinkel der aktuellen Anzeige
    Dim angle As Integer

    ''' <summary>
    ''' Fills sLines, LogZeilen and AnzahlDatensaetze from a log file and sets up the controls for
    ''' it. The path comes from the file dialog, or from ToolStripButton1.Tag when db_LadenAusDB is
    ''' set. Cancel or a non-.csv name returns before the wait cursor is set. A file without the
    ''' expected header gets an error message, and the analysis controls are disabled.
    ''' </summary>
    Private Sub LadeFlugdaten()

        LogDateiBehälter.Text = ""


        If db_LadenAusDB = False Then

            ' An empty Logpfad falls back to the program folder, so the dialog has a start
            ' directory.
            If Logpfad = "" Then
                Logpfad = Application.StartupPath
            End If

            OpenFileDialog1.InitialDirectory = Logpfad
            OpenFileDialog1.Filter = "Flugdaten (*.csv)|*.csv"
            OpenFileDialog1.FilterIndex = 2
            OpenFileDialog1.RestoreDirectory = True

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ToolStripStatusLabel1.Text = ""
                Exit Sub

            ElseIf OpenFileDialog1.FileName = "" Or UCase(Strings.Right(OpenFileDialog1.FileName, 4)) <> ".CSV" Then

                ' The extension test upper-cases the last four characters, so "flug.CSV" and
                ' "flug.csv" pass while "flug.csv.bak" (".BAK") is refused.
                MsgBox("Ungültiges Dateiformat!" & vbNewLine & "Das Laden dieser Datei ist nicht möglich.")

                ToolStripStatusLabel1.Text = ""
                Chk_vertraulich.Enabled = False
                Exit Sub
            Else
                ToolStripStatusLabel1.Text = OpenFileDialog1.FileName
                Logfile = OpenFileDialog1.FileName
            End If

        Else
            ' The path is taken from ToolStripButton1.Tag, and the flag is cleared at once so the
            ' next load goes through the file dialog again.
            Logfile = ToolStripButton1.Tag
            db_LadenAusDB = False
        End If


        Me.Cursor = Cursors.WaitCursor
        LogDateiBehälter.Text = Nothing
        LogDateiBehälter.Tag = Logfile
        ToolStripStatusLabel1.Text = Logfile
        ' The whole file is read as one string into the text box. Its Tag keeps the path, and
        ' GesamteFlugDaten keeps a copy for the header check.
        LogDateiBehälter.Text = GetFileContents(Logfile)
        LogDateiBehälter.Update()
        GesamteFlugDaten = LogDateiBehälter.Text


        ' The log is accepted only when this complete header text occurs in the file character for
        ' character. A renamed, added or reordered column up to the last listed name rejects the
        ' file, while text after that name is allowed. The header fixes the column numbers used
        ' below: field 75 is the attribute/value column read by the metadata tests, and field 76
        ' follows it.
        If InStr(GesamteFlugDaten, "Tick#,offsetTime,flightTime,Longitude,Latitude,numSats,gpsHealth,Barometer:Raw,Barometer:Smooth,vpsHeight,relativeHeight,absoluteHeight,Accel:X,Accel:Y,Accel:Z,Accel:Composite,Gyro:X,Gyro:Y,Gyro:Z,Gyro:Composite,Mag:X,Mag:Y,Mag:Z,Mag:Mod,Vel:N,Vel:E,Vel:D,Vel:Composite,Vel:H,Vel:GPS-H,Roll,Pitch,Yaw,Yaw(360),totalGyroZ,magYaw,distanceHP,Longitude:HP,Latitude:HP,distanceTravelled,directionOfTravel:mag,directionOfTravel:true,ImuTemp,flycState,flyCState,flycCommand,flightAction,nonGPSCause,connectedToRC,lowVoltage,rcModeSwitch,RC:Aileron,RC:Elevator,RC:Rudder,RC:Throttle,cellVolts:1,cellVolts:2,cellVolts:3,cellVolts:4,cellVolts:5,cellVolts:6,current,volts:total,batteryTemp,volts:spread,watts,current:min,current:max,current:avg,volts:min,volts:max,volts:avg,watts:min,watts:max,watts:avg,Attribute|Value,Matrice100") Then

            var_CSC = False

            SetRange.Enabled = True
            ToolStripButton3.Enabled = True
            ToolStripButton5.Enabled = True
            ToolStripButton4.Enabled = True
            ToolStripButton11.Enabled = True
            ToolStripButton13.Enabled = True
            ToolStripButton14.Enabled = True
            ToolStripButton15.Enabled = True
            ToolStripButton22.Enabled = True
            StatistikSpeedToolStripMenuItem.Enabled = True
            StatistikStreckeToolStripMenuItem.Enabled = True
            StatistikEnergieToolStripMenuItem.Enabled = True
            DiagrammeSonstigesToolStripMenuItem.Enabled = True
            StatistikSteuerungToolStripMenuItem.Enabled = True


            Try
                sLines = Nothing
                ReDim sLines(AnzahlDatensaetze)
                ' GetTxTLines supplies the lines of the text box, with index 0 being the header.
                ' The array dimensioned just above is replaced by the returned one.
                sLines = GetTxTLines(LogDateiBehälter)

            Catch

            End Try

            Try
                LogZeilen = Nothing
                ReDim LogZeilen(UBound(sLines))
                ' LogZeilen ends up referring to the same array as sLines, so both names index the
                ' same lines.
                LogZeilen = sLines

            Catch

            End Try
            AnzahlDatensaetze = UBound(sLines) - 1

            HScrollBar1.Minimum = 1                 'muss größer '0' sein
            ' The user reaches at most Maximum - LargeChange + 1 (LargeChange 50 below), so the last
            ' record is the end of the bar. Code sets Value only up to AnzahlDatensaetze; the one
            ' exception is noted in HScrollBar1_ValueChanged.
            HScrollBar1.Maximum = AnzahlDatensaetze + 49
            HScrollBar1.SmallChange = 1
            HScrollBar1.LargeChange = 50

            Label111.Text = "0"
            ' Label113 and the ids built further down use the record count minus 9; for 1000
            ' records this shows 991.
            Label113.Text = Format(AnzahlDatensaetze - 9, "####0")

            Dim i As Long = 1
            ' Button1 and Button2 hold the first and last record number, and PlayFlugAnimation
            ' reads them as bounds when SetRange is checked.
            Button1.Text = 1
            Button2.Text = Format(AnzahlDatensaetze, "######")

            akt_Satz = sLines(1)
            ' Spalten is the highest field index of record 1, e.g. 76 for a line with 77
            ' comma-separated fields.
            Spalten = UBound(Split(akt_Satz, ","))

            SatzArray = Nothing
            ReDim SatzArray(Spalten + 1)

            Dim Log_KopterTyp As String = ""
            Dim Log_DatConVer As String = ""
            Dim Log_Firmware As String = ""
            Dim Log_DateTime As String = ""
            Dim Log_mcVer As String = ""
            Dim Log_mcIDSN As String = ""


            ' Scans from the header onward for six metadata values. The loop stops once all six
            ' are filled; otherwise it reads the whole log, and any value not found stays empty.
            For i = 0 To AnzahlDatensaetze
                akt_Satz = sLines(i)
                SatzArray = Split(akt_Satz, ",")

                If i = 0 Then
                    ' Only the header row supplies fields 76 and 77.
                    Log_KopterTyp = SatzArray(76)
                    Log_DatConVer = SatzArray(77)

                    Lab_Datcon.Text = Log_DatConVer
                    Lab_koptertyp.Text = Log_KopterTyp

                End If

                ' Matrice Start : APP_CUSTOM_TAG : DateTime

                If InStr(UCase(akt_Satz), "DATETIME") > 0 Then
                    ' Each tag test searches the whole upper-cased line but cuts its value from
                    ' field 75, so a line matching several tags is handled by each test. Mid from
                    ' position 10 keeps everything after the first 9 characters: for a
                    ' 28-character field, characters 10 to 28. If a dot remains anywhere, only the
                    ' final character is removed.
                    Dim temp_DateTime As String = Mid(SatzArray(75), 10, Len(SatzArray(75)) - 9)

                    If InStr(temp_DateTime, ".") <> 0 Then
                        temp_DateTime = Strings.Left(temp_DateTime, Len(temp_DateTime) - 1)
                    End If

                    ' var_DateTime keeps the unmasked value for Chk_vertraulich_CheckedChanged,
                    ' because DateTime.Text is overwritten with a mask while the box is checked.
                    Log_DateTime = temp_DateTime
                    DateTime.Text = Log_DateTime
                    var_DateTime = Log_DateTime
                    ' Time is taken as the last 8 characters and the date as the first 10,
                    ' trimmed, so the value must put the date first and the time last.
                    Lab_FlugUhrzeit.Text = Strings.Right(Log_DateTime, 8)
                    Lab_FlugDatum.Text = Trim(Strings.Left(Log_DateTime, 10))

                End If


                ' Matrice APP_CUSTOM_TAG : MCVER

                If InStr(UCase(akt_Satz), "MCVER") > 0 Then
                    ' Right with Len minus 7 keeps all but the first 7 characters of field 75.
                    Dim temp_mcVer As String = Strings.Right(SatzArray(75), Len(SatzArray(75)) - 7)
                    Log_mcVer = temp_mcVer
                    Lab_MCVER.Text = Log_mcVer
                End If

                ' Matrice APP_CUSTOM_TAG : MCID(SN)

                If InStr(UCase(akt_Satz), "MCID(SN)") > 0 Then

                    ' The same cut with 9 characters. The result is also kept in var_mcID so that
                    ' unmasking can restore it.
                    Dim temp_mcIDSN As String = Strings.Right(SatzArray(75), Len(SatzArray(75)) - 9)

                    Log_mcIDSN = temp_mcIDSN
                    Lab_MCID.Text = Log_mcIDSN
                    MCID.Text = Log_mcIDSN
                    var_mcID = Log_mcIDSN


                End If

                '   /APP_CUSTOM_TAG: Firmware: 03.01.0100
                '   / SnapShot Custom Logged. 1 entries logged."

                If InStr(UCase(akt_Satz), "FIRMWARE") > 0 Then

                    Dim temp_Firmware As String = SatzArray(75)

                    ' Drops the first 14 characters and trims surrounding spaces; FirmwareDate
                    ' receives the same text.
                    temp_Firmware = Trim(Strings.Right(temp_Firmware, Len(temp_Firmware) - 14))
                    Log_Firmware = temp_Firmware
                    Lab_Firmware.Text = Log_Firmware
                    FirmwareDate.Text = Log_Firmware

                End If


                ' / SnapShot Custom Logged. 1 entries logged."
                ' "Custom Tag Logged. [ 1 of 2]
                ' "Custom Tag: DatCon Ver: 01.03.0100"
                ' / SnapShot Custom Logged. 1 entries logged.


                If Log_KopterTyp <> "" And Log_DatConVer <> "" And Log_DateTime <> "" And Log_mcVer <> "" And Log_mcIDSN <> "" And Log_Firmware <> "" Then
                    ' Debug output appears only with a listener attached; the Exit For below is
                    ' what ends the scan early.
                    Debug.WriteLine("Log_KopterTyp : " & Log_KopterTyp)
                    Debug.WriteLine("Log_DatConVer : " & Log_DatConVer)
                    Debug.WriteLine("Log_Firmware  : " & Log_Firmware)
                    Debug.WriteLine("Log_DateTime  : " & Log_DateTime)
                    Debug.WriteLine("Log_DateTime  : " & Log_DateTime)
                    Debug.WriteLine("Log_mcVer     : " & Log_mcVer)
                    Debug.WriteLine("Log_mcIDSN    : " & Log_mcIDSN)
                    Exit For
                End If


            Next i


            ' Setting Value raises HScrollBar1_ValueChanged, so record 1 is shown and SatzArray
            ' holds it from here on.
            HScrollBar1.Value = 1


            ' With var_StepKoor set, the view starts at the first record whose field 3 (Longitude)
            ' passes the test below. If none passes, the bar ends on record 1.
            If var_StepKoor = True Then

                For Start As Long = 1 To AnzahlDatensaetze
                    akt_Satz = sLines(Start)
                    SatzArray = Split(akt_Satz, ",")

                    If SatzArray(3) IsNot "" Then

                        HScrollBar1.Value = Start
                        HScrollBar1.Update()
                        Exit For

                    Else
                        HScrollBar1.Value = 1
                    End If

                Next Start
                ' These flags mark the animation as paused, so PlayFlugAnimation later continues
                ' from this record instead of rewinding to the range start.
                AniStop = False
                AniPause = True
                Animation = False

            End If

            ' The mask box becomes usable only after an accepted load, since unchecking it reads
            ' SatzArray.
            Chk_vertraulich.Enabled = True

            ' This is an exact comparison with "TRUE", unlike the UCase checks used for the other
            ' settings.
            If var_Flugsymbole = "TRUE" Then
                BigMap.PictureBox5.Image = My.Resources.FlugSymbol_Trans5
            Else
                BigMap.PictureBox5.Image = My.Resources.FlugSymbol_Neu_klein2
            End If


            HoleZusatzinfos()

            ' The export boxes are emptied on every accepted load, so no converted text from an
            ' earlier log remains.
            KMLtext.Text = ""
            GPXtext.Text = ""

            ' The date part takes the last 4 characters of the formatted date, then its first 2,
            ' then characters 4 and 5; the record count minus 9 is appended next. Example:
            ' "05.03.2016" with 1009 records gives "2016" & "05" & "03" & "1000" = "201605031000".
            DatumMod = Strings.Right(Format(DateTime.Text, "short Date"), 4) & Strings.Left(Format(DateTime.Text, "short Date"), 2) & Mid(Format(DateTime.Text, "short Date"), 4, 2)
            Flugdatenkennung = DatumMod & Format(AnzahlDatensaetze - 9, "#####0")
            ZeigeNoBericht = True
            ' ZeigeNoBericht is True only for this call and is reset right after it, as it also is
            ' in the error branch.
            Analyse.DetailiertenAnalyseberichtErstellenGo(AnzahlDatensaetze)
            ZeigeNoBericht = False


            If AnzahlDatensaetze > 0 Then
                ToolStripButton27.Enabled = True    'Speichern von Einzelbericht

            End If


            If UCase(var_Existenzpruefung) = "TRUE" Then

                ' db_Kennung repeats the Flugdatenkennung pattern but formats the count with
                ' "#####", so a count of exactly 0 adds nothing instead of "0".
                db_Kennung = Strings.Right(Format(DateTime.Text, "short Date"), 4) & Strings.Left(Format(DateTime.Text, "short Date"), 2) & Mid(Format(DateTime.Text, "short Date"), 4, 2) & Format(AnzahlDatensaetze - 9, "#####")

                Debug.WriteLine("nach laden : " & db_Kennung)

                db_VisibleFlag = True
                Viewer.WindowState = FormWindowState.Minimized
                ' Viewer is shown minimized only to receive db_Kennung and report its grid's row
                ' count; db_VisibleFlag is True for that span.
                Viewer.Show()
                Viewer.ToolStripTextBox1.Text = db_Kennung

                ' The row count is read right after the text is set, so it reflects what Viewer
                ' has done with db_Kennung by then.
                If Viewer.TblManuellDataGridView.RowCount > 0 Then
                    ViewDS.Text = "vorhanden"
                Else
                    ViewDS.Text = "Offen"
                End If


                Viewer.Close()
                Viewer.WindowState = FormWindowState.Normal
                db_VisibleFlag = False

            Else
                db_Kennung = Strings.Right(Format(DateTime.Text, "short Date"), 4) & Strings.Left(Format(DateTime.Text, "short Date"), 2) & Mid(Format(DateTime.Text, "short Date"), 4, 2) & Format(AnzahlDatensaetze - 9, "#####")

            End If


            ' The export, animation and map entries need at least one record.
            If AnzahlDatensaetze > 0 Then
                FlugdatenInKLMKonvertierenToolStripMenuItem.Enabled = True
                FlugdatenInGPXKonvertierenToolStripMenuItem.Enabled = True
                StarteFluganimationToolStripMenuItem.Enabled = True
                PauseFluganimationToolStripMenuItem.Enabled = True
                BeendeFluiganimationToolStripMenuItem.Enabled = True
                BingHybridMapToolStripMenuItem1.Enabled = True
            Else
                FlugdatenInKLMKonvertierenToolStripMenuItem.Enabled = False
                FlugdatenInGPXKonvertierenToolStripMenuItem.Enabled = False
                StarteFluganimationToolStripMenuItem.Enabled = False
                PauseFluganimationToolStripMenuItem.Enabled = False
                BeendeFluiganimationToolStripMenuItem.Enabled = False
                BingHybridMapToolStripMenuItem1.Enabled = False
            End If

            ' With quick analysis enabled, it runs on the freshly loaded data and its window is
            ' then shown.
            If var_Schnellanalyse Then
                SchnellanalyseDurchführen()
                Schnellanalyse.Show()

            End If

        Else
            ' On a rejected file, sLines and AnzahlDatensaetze keep the values of the last
            ' accepted log, while the text box, status label and Logfile already name the rejected
            ' file.
            MsgBox("Bei der ausgewählten Datei handelt es sich nicht um eine Matrice100 Flugdatendatei " & vbNewLine & "oder" & vbNewLine & "Flugdatei wurde nicht mit DatCon V2.5.1 umgewandelt." & vbNewLine & "oder" & vbNewLine & "ausgewählte Datei wurde bereits anderweitig geöffnet!", vbOKCancel Or vbInformation, "Formatfehler")
            ZeigeNoBericht = False
            Chk_vertraulich.Enabled = False

            Button1.Text = "0"
            Button2.Text = "0"

            SetRange.Enabled = False
            SetRange.Checked = False
            ToolStripButton3.Enabled = False
            ToolStripButton5.Enabled = False
            ToolStripButton4.Enabled = False
            ToolStripButton11.Enabled = False
            ToolStripButton12.Enabled = False
            ToolStripButton13.Enabled = False
            ToolStripButton14.Enabled = False
            ToolStripButton15.Enabled = False
            ToolStripButton22.Enabled = False


            StatistikSpeedToolStripMenuItem.Enabled = False
            StatistikStreckeToolStripMenuItem.Enabled = False
            StatistikEnergieToolStripMenuItem.Enabled = False
            DiagrammeSonstigesToolStripMenuItem.Enabled = False
            StatistikSteuerungToolStripMenuItem.Enabled = False

        End If
        ' Both the accept and reject paths end here; the early Exit Subs above leave before the
        ' wait cursor is set.
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem2.Click

        LadeFlugdaten()

    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton1.Click

        LadeFlugdaten()

    End Sub

    Private Sub BingSatelitenMapToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        BigMap.Show()
    End Sub


    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BeendenToolStripMenuItem.Click, ToolStripButton9.Click
        Dim Beenden As String

        Beenden = MsgBox("Soll die Anwendung wirklich geschlossen werden?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Anwendung beenden")
        ' The form closes only when the question is answered with Yes.
        If Beenden = vbYes Then 'User chose Yes.
            Me.Close()
        End If


    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton3.Click, StarteFluganimationToolStripMenuItem.Click
        ' SetRange and the range buttons are locked so the bounds cannot change while the loop
        ' runs; PlayFlugAnimation unlocks them when its loop ends.
        SetRange.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = False
        PlayFlugAnimation()

    End Sub


    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton4.Click, BeendeFluiganimationToolStripMenuItem.Click
        SetRange.Enabled = True
        Button1.Enabled = True
        Button2.Enabled = True
        ' Stop: clearing Animation ends PlayFlugAnimation's loop at its next check. AniPause False
        ' makes the next start begin at the range start again.
        AniStop = True
        AniPause = False
        Animation = False
    End Sub


    Private Sub ToolStripButton5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton5.Click, PauseFluganimationToolStripMenuItem.Click
        SetRange.Enabled = True
        Button1.Enabled = True
        Button2.Enabled = True
        ' Pause: the loop exits the same way, but AniPause True makes the next start continue from
        ' the current record.
        AniStop = False
        AniPause = True
        Animation = False
    End Sub

    ''' <summary>
    ''' Unchecking restores the coordinates from SatzArray, which holds the record last shown, and
    ''' restores the path, MCID and date kept at load time. Checking writes masks, which the
    ''' Longitude and Latitude TextChanged handlers also copy into BigMap. HScrollBar1_ValueChanged
    ''' leaves the coordinate labels alone while the box is checked.
    ''' </summary>
    Private Sub Chk_vertraulich_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Chk_vertraulich.CheckedChanged
        If Chk_vertraulich.Checked = False Then

            Lab_Longitude.Text = SatzArray(3)
            Lab_Latitude.Text = SatzArray(4)
            Lab_homepointlongitude.Text = SatzArray(37)
            Lab_homepointlatitude.Text = SatzArray(38)
            ToolStripStatusLabel1.Text = Logfile
            Lab_MCID.Text = var_mcID
            DateTime.Text = var_DateTime


        Else
            Lab_Longitude.Text = "###############"
            Lab_Latitude.Text = "###############"
            Lab_homepointlongitude.Text = "###############"
            Lab_homepointlatitude.Text = "###############"
            ToolStripStatusLabel1.Text = "########### vertraulich ############"
            Lab_MCID.Text = "#########"
            DateTime.Text = "##########"

        End If
    End Sub

    Private Sub GoogleSatellitenMapToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub


    Private Sub BingHybridMapToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BingHybridMapToolStripMenuItem1.Click
        BigMap.Show()
    End Sub


    Private Sub Lab_Longitude_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Lab_Longitude.TextChanged
        BigMap.Label222.Text = Lab_Longitude.Text

    End Sub

    Private Sub Lab_Latitude_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Lab_Latitude.TextChanged
        BigMap.Label221.Text = Lab_Latitude.Text

    End Sub

    Private Sub Lab_gpsSats_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Lab_gpsSats.TextChanged
        BigMap.Label220.Text = Lab_gpsSats.Text

        ' Only values above 0 are judged, so empty, non-numeric or zero text keeps the colours of
        ' the previous record. A count below var_minSatelliten (e.g. 5 against 6) turns red, and
        ' the sound, if enabled, plays each time the handler runs below the limit.
        If Val(Lab_gpsSats.Text) > 0 Then
            If Val(Lab_gpsSats.Text) < Val(var_minSatelliten) Then
                Lab_gpsSats.BackColor = System.Drawing.Color.Red
                BigMap.Label6.BackColor = Lab_gpsSats.BackColor

                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If

            Else
                Lab_gpsSats.BackColor = Color.Transparent
                ' BigMap.Label6 takes Label20's background as its normal colour.
                BigMap.Label6.BackColor = BigMap.Label20.BackColor

            End If
        End If

    End Sub

    Private Sub Lab_relativeHeight_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Lab_relativeHeight.TextChanged

        BigMap.Label217.Text = Lab_relativeHeight.Text
        Controller.Label366.Text = Lab_relativeHeight.Text

        ' A height above 0 is compared with var_MaxHoehe and turns orange above it. At 0 or below,
        ' the colours of the previous record stay.
        If Val(Lab_relativeHeight.Text) > 0 Then

            If Val(Lab_relativeHeight.Text) > Val(var_MaxHoehe) Then
                Lab_relativeHeight.BackColor = System.Drawing.Color.Orange
                BigMap.Label9.BackColor = Lab_relativeHeight.BackColor
                FlugDiagramm.Label2.ForeColor = Color.Orange
            Else
                Lab_relativeHeight.BackColor = Color.Transparent
                BigMap.Label9.BackColor = BigMap.Label20.BackColor
                FlugDiagramm.Label2.ForeColor = Color.White

            End If
        End If
        ' This test is independent of the limit test: Label279 is green only above 0.5 and turns
        ' transparent again at 0.5 or less, including negative heights.
        If Val(Lab_relativeHeight.Text) > 0.5 Then
            Controller.Label279.BackColor = Color.LimeGreen
        Else
            Controller.Label279.BackColor = Color.Transparent

        End If

        ' The ForeColor above is set even when FlugDiagramm is hidden; only the text waits until
        ' it is visible.
        If FlugDiagramm.Visible = True Then
            FlugDiagramm.Label2.Text = Lab_relativeHeight.Text
        End If


    End Sub

    Private Sub Lab_batteryTemp_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Lab_batteryTemp.TextChanged
        BigMap.Label1.Text = Lab_batteryTemp.Text
        ' Energie is fed only once this form exists, for the reason given in
        ' Lab_Volt1_TextChanged.
        If Created Then Energie.Label194.Text = Lab_batteryTemp.Text

        ' Temperatures of 0 or below are never judged and keep the last colour.
        If Val(Lab_batteryTemp.Text) > 0 Then

            Dim tempBatterieTemperatur As Double = Val(Lab_batteryTemp.Text)

            ' The warning bands W1 to W2 and W3 to W4 (inclusive) are tested before the K limits,
            ' so a value inside a band is orange even if it also lies outside K1 to K2. Example:
            ' with W1=50, W2=60 and K2=55, a temperature of 58 is orange, not red.
            If (tempBatterieTemperatur >= Val(var_maxAkkutemperaturW1) And tempBatterieTemperatur <= Val(var_maxAkkutemperaturW2)) Or (tempBatterieTemperatur >= Val(var_maxAkkutemperaturW3) And tempBatterieTemperatur <= Val(var_maxAkkutemperaturW4)) Then

                Lab_batteryTemp.BackColor = System.Drawing.Color.Orange
                BigMap.Label2.BackColor = Lab_batteryTemp.BackColor

                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If


            ElseIf (tempBatterieTemperatur < Val(var_maxAkkutemperaturK1) Or tempBatterieTemperatur > Val(var_maxAkkutemperaturK2)) Then

                Lab_batteryTemp.BackColor = System.Drawing.Color.Red
                BigMap.Label2.BackColor = Lab_batteryTemp.BackColor

                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If


            Else

                Lab_batteryTemp.BackColor = Color.Transparent
                BigMap.Label2.BackColor = BigMap.Label20.BackColor

            End If

        End If

    End Sub

    Private Sub Lab_flightTime_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Lab_flightTime.TextChanged
        Try
            ' Reads field 2 from SatzArray rather than the label text; HScrollBar1_ValueChanged
            ' splits the record before setting the label, so both match. The value is divided by
            ' 1000 before SecToTime, e.g. 125000 becomes 125. Any exception leaves Label8
            ' unchanged.
            BigMap.Label8.Text = SecToTime(Val(SatzArray(2)) / 1000, 0, 0, 0)
        Catch
        End Try
    End Sub


    Private Sub ToolStripButton18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton18.Click
        BigMap.Show()
        BigMap.BringToFront()

    End Sub

    Private Sub Lab_vel_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Lab_vel.TextChanged
        ' Field 27 is multiplied by 3600/1000, i.e. 3.6, and shown without decimals: 10 gives 36,
        ' and 12.5 gives 45.
        BigMap.Label155.Text = Format(Val(Lab_vel.Text) * 60 * 60 / 1000, "###0")
        If Vorwaerts.Visible Then
            Vorwaerts.WertHoehenruder.Text = Format(Val(Lab_vel.Text) * 60 * 60 / 1000, "###0")
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Lab_Volt1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Lab_Volt1.TextChanged
        BigMap.Label12.Text = Lab_Volt1.Text
        ' Energie bekommt Werte erst, wenn dieses Fenster steht: beim Aufbau fragt es nach ihm, und
        ' die Vorgaben dieser Labels melden sich schon während des eigenen Aufbaus
        If Created Then Energie.Label200.Text = Lab_Volt1.Text

        ' Zero, empty or non-numeric text is not judged. Below var_minZellspannung, the label and
        ' BigMap.Label13 turn red and the sound plays if enabled; this handler checks only
        ' Lab_Volt1.
        If Val(Lab_Volt1.Text) > 0 Then
            If Val(Lab_Volt1.Text) < Val(var_minZellspannung) Then

                Lab_Volt1.BackColor = System.Drawing.Color.Red
                BigMap.Label13.BackColor = Color.Red

                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If

            Else
                Lab_Volt1.BackColor = Color.Transparent
                BigMap.Label13.BackColor = BigMap.Label12.BackColor
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows the record at the scroll bar position in the value labels (column numbers as in the
    ''' header of LadeFlugdaten). Also fires when code sets Value.
    ''' </summary>
    Private Sub HScrollBar1_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar1.ValueChanged
        ' Mono meldet schon das Setzen von Minimum im Designer; vor dem Laden gibt es keinen Datensatz.
        ' Über dem letzten Datensatz steht die Scrollbar nur kurz, wenn Maximum beim Laden eines kürzeren Logs Value kappt
        If AnzahlDatensaetze = 0 Or HScrollBar1.Value > AnzahlDatensaetze Then Exit Sub
        ' SatzArray is replaced before any label is set, because handlers such as
        ' Lab_flightTime_TextChanged and Chk_vertraulich_CheckedChanged read it. Every record
        ' needs at least 75 fields (0 to 74); fields 6, 7 and 11 are not shown.
        akt_Satz = sLines(HScrollBar1.Value)
        SatzArray = Split(akt_Satz, ",")

        ' Each assignment can run the matching TextChanged handler above, which forwards the value
        ' to other windows and applies the limit colours and sounds.
        Lab_Ticks.Text = SatzArray(0)
        Lab_offSetTime.Text = SatzArray(1)
        Lab_flightTime.Text = SatzArray(2)
        ' Bei "vertraulich" bleiben die Koordinaten maskiert
        If Chk_vertraulich.Checked = False Then
            Lab_Longitude.Text = SatzArray(3)
            Lab_Latitude.Text = SatzArray(4)
            Lab_homepointlongitude.Text = SatzArray(37)
            Lab_homepointlatitude.Text = SatzArray(38)
        End If
        Lab_gpsSats.Text = SatzArray(5)
        Lab_pressure.Text = SatzArray(8)
        Lab_vpsHeight.Text = SatzArray(9)
        Lab_relativeHeight.Text = SatzArray(10)
        Lab_AccelX.Text = SatzArray(12)
        Lab_AccelY.Text = SatzArray(13)
        Lab_AccelZ.Text = SatzArray(14)
        Lab_Accel.Text = SatzArray(15)
        Lab_GyroX.Text = SatzArray(16)
        Lab_GyroY.Text = SatzArray(17)
        Lab_GyroZ.Text = SatzArray(18)
        Lab_gyro.Text = SatzArray(19)
        Lab_magX.Text = SatzArray(20)
        Lab_magY.Text = SatzArray(21)
        Lab_magZ.Text = SatzArray(22)
        Lab_magmod.Text = SatzArray(23)
        Lab_velN.Text = SatzArray(24)
        Lab_velE.Text = SatzArray(25)
        Lab_velD.Text = SatzArray(26)
        Lab_vel.Text = SatzArray(27)
        Lab_velH.Text = SatzArray(28)
        Lab_velGPSH.Text = SatzArray(29)
        Lab_Roll.Text = SatzArray(30)
        Lab_Pitch.Text = SatzArray(31)
        Lab_Yaw.Text = SatzArray(32)
        Lab_Yaw360.Text = SatzArray(33)
        Lab_totalGyroZ.Text = SatzArray(34)
        Lab_magYaw.Text = SatzArray(35)
        Lab_distanceHP.Text = SatzArray(36)
        Lab_distanceTravelled.Text = SatzArray(39)
        Lab_directionOfTravelMag.Text = SatzArray(40)
        Lab_directionOfTravelTrue.Text = SatzArray(41)
        Lab_IMUtemp.Text = SatzArray(42)
        Lab_flyState.Text = SatzArray(43)
        Lab_flyStateString.Text = SatzArray(44)
        Lab_flycCommand.Text = SatzArray(45)
        Lab_flightAction.Text = SatzArray(46)
        Lab_nonGPSCause.Text = SatzArray(47)
        Lab_connectedToRC.Text = SatzArray(48)
        Lab_lowVoltage.Text = SatzArray(49)
        Lab_ControlModeSwitch.Text = SatzArray(50)
        Lab_ControlAileron.Text = SatzArray(51)
        Lab_ControlElevator.Text = SatzArray(52)
        Lab_ControlRudder.Text = SatzArray(53)
        Lab_ControlThrottle.Text = SatzArray(54)
        Lab_Volt1.Text = SatzArray(55)
        Lab_Volt2.Text = SatzArray(56)
        Lab_Volt3.Text = SatzArray(57)
        Lab_Volt4.Text = SatzArray(58)
        Lab_Volt5.Text = SatzArray(59)
        Lab_Volt6.Text = SatzArray(60)
        Lab_Current.Text = SatzArray(61)
        Lab_totalVolt.Text = SatzArray(62)
        Lab_batteryTemp.Text = SatzArray(63)
        Lab_VoltSpread.Text = SatzArray(64)
        Lab_Watts.Text = SatzArray(65)
        Lab_currentMin.Text = SatzArray(66)
        Lab_CurrentMax.Text = SatzArray(67)
        Lab_CurrentAvg.Text = SatzArray(68)
        Lab_VoltMin.Text = SatzArray(69)
        Lab_VoltMax.Text = SatzArray(70)
        Lab_VoltAvg.Text = SatzArray(71)
        Lab_WattMin.Text = SatzArray(72)
        Lab_WattMax.Text = SatzArray(73)
        Lab_WattAvg.Text = SatzArray(74)

        ' Label114 zuerst, denn Label111_TextChanged gibt im Range-Modus Label114 an BigMap weiter
        If SetRange.Checked Then Label114.Text = Format(HScrollBar1.Value, "#######0")
        Label111.Text = Format(HScrollBar1.Value, "#######0")
    End Sub

    ''' <summary>
    ''' Steps the scroll bar through the range (Button1..Button2 with SetRange, else the whole
    ''' log). After Pause it goes on at the current position, otherwise at the range start.
    ''' var_Step 1/2/5/30 is the stride; 300 and 1000 (Zeitlupe) step one record and wait that many
    ''' milliseconds. DoEvents lets Pause, Stop and speed changes act during the run.
    ''' </summary>
    Private Sub PlayFlugAnimation()
        ' A second start while the loop is running, which DoEvents makes possible, returns at
        ' once, so only one loop drives the bar.
        If Animation Then Exit Sub

        Dim Start As Long = 1
        Dim Ende As Long = AnzahlDatensaetze
        If SetRange.Checked Then
            ' The bounds come from the button texts, and Val of non-numeric text is 0.
            Start = Val(Button1.Text)
            Ende = Val(Button2.Text)
        End If
        ' Only a non-paused start rewinds to Start. After Pause, or after a load with
        ' var_StepKoor, the current position is kept.
        If AniPause = False Then HScrollBar1.Value = Start

        AniStop = False
        AniPause = False
        Animation = True

        ' Runs until Stop or Pause clears Animation or the bar reaches Ende; a position already at
        ' or past Ende runs no step.
        Do While Animation And HScrollBar1.Value < Ende
            If var_Step >= 300 Then
                HScrollBar1.Value = HScrollBar1.Value + 1
                ' Slow mode shows one record, then waits while polling every 5 ms with DoEvents.
                ' With var_Step 300, each record stays about 300 ms, and Stop or Pause ends the
                ' wait early.
                Dim Warten As Date = Now.AddMilliseconds(var_Step)
                Do While Animation And Now < Warten
                    Application.DoEvents()
                    Threading.Thread.Sleep(5)
                Loop
            Else
                ' Min caps the stride at Ende, so the last step lands exactly there: from 98 with
                ' stride 5 and Ende 100, the bar goes to 100.
                HScrollBar1.Value = Min(HScrollBar1.Value + var_Step, Ende)
            End If
            ' Lets clicks and repaints through between steps; the buttons can end the loop only
            ' through this.
            Application.DoEvents()
        Loop

        ' Am Ende und nach Stop ist die Animation beendet; nach Pause bleiben die Flags der Pause
        SetRange.Enabled = True
        Button1.Enabled = True
        Button2.Enabled = True
        If AniPause = False Then AniStop = True
        Animation = False
    End Sub

End Class
