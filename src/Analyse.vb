''' <summary>
''' Builds the detailed flight report for a loaded flight log. One pass over the comma-separated
''' rows in LogZeilen tracks running maxima, detects the flight start, follows stick actions, limit
''' events and mode changes, and appends text to several report parts. Event blocks go straight into
''' Haubtansicht.FlugberichtGo, mode and control changes into KomplettFlugBericht, stick actions
''' into KomplettSteuerung, and the start and end summaries into the header and footer fields. After
''' the pass, the quick analysis on the Schnellanalyse form runs and its flag labels become notes in
''' the footer. The parts are then joined in a fixed order into Berichtanzeige.Bericht, and several
''' db_ fields are filled along the way.
''' </summary>
Module Analyse

    'Berichtsteile und Zustand der Tiefenanalyse
    Public KomplettFlugBericht As String = ""
    ''' <summary>
    ''' The header, footer and KomplettFlugBericht strings are only ever appended to in this module,
    ''' so any text they hold before a run stays in front of the new text. The header is written
    ''' once, at the detected flight start. The footer is written on the last row and then extended
    ''' with the quick-analysis notes.
    ''' </summary>
    Public KomplettFlugBerichtHeader As String = ""
    ''' <summary>
    ''' Receives the end-of-record summary, the maximum values and the per-mode distances from the
    ''' last row. After the loop it also gets one note line for each flag raised by the quick
    ''' analysis.
    ''' </summary>
    Public KomplettFlugBerichtFuss As String = ""
    ''' <summary>
    ''' Stick-action log. A column heading is appended at the start of each run, then one line for
    ''' each finished stick action. Each line carries the time at which the stick returned to 0, not
    ''' the time the action began.
    ''' </summary>
    Public KomplettSteuerung As String = ""
    Public AnalyseMode As Integer = 0
    ''' <summary>
    ''' Set back to 0 once the row pass and the quick analysis are finished, before the report text
    ''' is assembled.
    ''' </summary>
    Public T_Flag As Integer = 0
    Public var_AnalyseArt As Integer = 0
    Public FlugProtokoll As Boolean = False

    ''' <summary>
    ''' Walks all log rows once and builds the complete detail report. The work runs in this order:
    ''' clear the db_ fields, process the rows (per-row extremes, flight start, events inside the
    ''' analysis window, coordinate gaps, mode and control changes, compass and CSC checks, footer
    ''' on the last row), run the quick analysis for the footer notes, then assemble the report on
    ''' Berichtanzeige and show it.
    ''' </summary>
    Public Sub DetailiertenAnalyseberichtErstellenGo(Max)

        ' Every db_ field is emptied first because several of them are written only when something
        ' is found. The "JA" flags are set only on a hit, and the home point only when the
        ' confidentiality box is unticked. Without this, a value left over from an earlier log
        ' would survive into the new one.
        db_maxSats = ""
        db_maxDistance = ""
        db_maxSpeed = ""
        db_maxHoehe = ""
        db_gesFlugStrecke = ""
        db_gesFlugDauer = ""
        db_FollowMe = ""
        db_Hotpoint = ""
        db_Waypoint = ""
        db_Gohome = ""
        db_Firmware = ""
        db_HomePointLatitude = ""
        db_Homepointlongitude = ""
        db_Uhrzeit = ""
        db_baro = ""
        db_ProblTempAkku = ""
        db_ProblTempIMU = ""
        db_ProblRC = ""
        db_PfadLog = ""
        db_PfadBild = ""
        db_Filename = ""

        Dim n As Integer = 0
        Dim Datensaetze As Integer = 0
        Dim SeparateDatensatz As String = ""
        Dim CSV() As String = Nothing
        Dim tempConction As Single = 0
        ' Max arrives untyped and is turned into a Long with CLng, which rounds fractional values
        ' and throws on text that is not numeric.
        Dim MaxDS As Long = CLng(Max)
        Dim Hilfswert As Integer = 0
        Dim minSat As Integer = 30
        Dim MaxSats As Integer = 0
        Dim MaxVSpeed As Integer = 0
        Dim Height As Integer = 0
        Dim Strecke As Integer = 0
        Dim Distance As Integer = 0
        Dim MaxSpeed As Long = 0
        Dim Sats As Integer = 0
        Dim SatsStart As Integer = 0
        Dim SatsEnde As Integer = 0
        Dim GPSwert As Integer = 0
        Dim StartTime As String = ""
        Dim GPSstart As String = ""
        Dim GPSende As String = ""
        Dim Latitudestart As String = ""
        Dim Longitudestart As String = ""
        Dim AkkuTemperaturStart As String = ""
        Dim AkkuTemperaturEnde As String = ""
        Dim IMUTemperaturWarnung As String = ""
        Dim IMUTemperaturEnde As String = ""
        Dim IMUTemperaturStart As String = ""
        Dim SpeedStart As String = ""
        Dim SpeedEnde As String = ""
        Dim TempMaxHeight As Integer = 0
        Dim TempMinHeight As Integer = 0
        Dim TempMaxDistance As Integer = 0
        Dim TempMaxSpeed As Integer = 0
        Dim StartMinSat As String = ""
        Dim EndeMinSats As String = ""
        Dim MinSatWert As Integer = 0
        Dim AkkuTemperaturKritisch As String = ""
        Dim AkkuTemperaturWarnung As String = ""
        Dim AkkuTempWert As Integer = 0
        Dim IMUproblemStart As String = ""
        Dim IMUproblemEnde As String = ""
        Dim IMUprozessorWarnung As Integer = 0
        Dim RCdisconnectAnzahl As Integer = 0
        Dim RCdisconnectStart As String = ""
        Dim RCdisconnectEnde As String = ""
        Dim AnzahlGoHome As Integer = 0
        Dim StartGoHome As String = ""
        Dim EndeGoHome As String = ""
        Dim HeightStart As String = ""
        Dim HeightEnde As String = ""
        Dim TempMaxHoehe As Integer = 0
        Dim DistanzStart As String = ""
        Dim DistanzEnde As String = ""
        Dim TempMaxDistanz As Integer = 0
        Dim BatteriellowVoltageStart As String = ""
        Dim BatteriellowVoltageEnde As String = ""
        Dim BatteriellowVoltageAlarm As Integer = 0
        Dim GroundMaxDistanceStart As String = ""
        Dim GroundMaxDistanceEnde As String = ""
        Dim GroundmaxDistance As Integer = 0
        Dim BatteriewarnungAlarm As Integer = 0
        ' Last logged flight action. At the flight start it is replaced by the numeric mode code
        ' as text. After that it is replaced by the trimmed action text each time a change line is
        ' written.
        Dim TempFlightAction As String = "GPS"
        ' Last logged control mode, compared with each row's controlMode so that a change produces
        ' a line in KomplettFlugBericht. It is overwritten with the start row's control mode once
        ' the flight start is found.
        Dim TempControMode As String = "P"
        ' The per-mode distance blocks in the analysis window use trios of values: a state flag
        ' that is 1 while the mode is active, a start distance that is 0 while no segment is open,
        ' and an accumulated distance that is shown in the footer.
        Dim FollowMe_state As Integer = 0
        Dim FollowMe_Tempstart As Double = 0
        Dim FollowMe_distance As Double = 0
        Dim WayPoint_state As Integer = 0
        Dim WayPoint_Tempstart As Double = 0
        Dim WayPoint_distance As Double = 0
        Dim Auto_state As Integer = 0
        Dim Auto_Tempstart As Double = 0
        Dim Auto_distance As Double = 0
        Dim HotPoint_state As Integer = 0
        Dim HotPoint_Tempstart As Double = 0
        Dim HotPoint_distance As Double = 0
        Dim GOHome_state As Integer = 0
        Dim GOHome_Tempstart As Double = 0
        Dim GOHome_distance As Double = 0
        Dim Atti_state As Integer = 0
        Dim Atti_Tempstart As Double = 0
        Dim Atti_distance As Double = 0
        Dim GPS_ATTI_state As Integer = 0
        Dim GPS_ATTIStart As Double = 0
        Dim GPS_ATTI_distance As Double = 0
        Dim Sport_state As Integer = 0
        Dim Sport_Tempstart As Double = 0
        Dim Sport_distance As Double = 0
        Dim Homelock_state As Integer = 0
        Dim Homelock_Tempstart As Double = 0
        Dim Homelock_distance As Double = 0
        Dim Smode_state As Integer = 0
        Dim Smode_Tempstart As Double = 0
        Dim Smode_distance As Double = 0
        Dim Pmode_state As Integer = 0
        Dim Pmode_Tempstart As Double = 0
        Dim Pmode_distance As Double = 0
        ' Stick-action tracking, kept for each axis: an opening time (empty while no action is
        ' open), the value on the opening row, and the most extreme value seen since then. An
        ' action closes on the first row where that axis reads exactly 0.
        Dim STick_StartUP As Integer = 0
        Dim STick_MaxUP As Integer = 0
        Dim STick_StartDown As Integer = 0
        Dim STick_MaxDown As Integer = 0
        Dim STICKmovementUPstart As String = ""
        Dim STICKmovementDOWNstart As String = ""
        Dim STICKmovementUPende As String = ""
        Dim STICKmovementDOWNende As String = ""
        Dim STick_StartRIGHT As Integer = 0
        Dim STick_MaxRIGHT As Integer = 0
        Dim STick_StartLEFT As Integer = 0
        Dim STick_MaxLEFT As Integer = 0
        Dim STICKmovementRIGHTstart As String = ""
        Dim STICKmovementRIGHTende As String = ""
        Dim STICK_StartRUDDER_RIGHT As Integer = 0
        Dim STICK_MaxRUDDER_RIGHT As Integer = 0
        Dim STICK_StartRUDDER_LEFT As Integer = 0
        Dim STICK_MaxRUDDER_LEFT As Integer = 0
        Dim STICKmovementRUDDERstart As String = ""
        Dim STICKmovementRUDDERende As String = ""
        Dim STICK_StartTHROTTLE_UP As Integer = 0
        Dim STICK_MaxTHROTTLE_UP As Integer = 0
        Dim STICK_StartTHROTTLE_DOWN As Integer = 0
        Dim STICK_MaxTHROTTLE_DOWN As Integer = 0
        Dim STICKmovementTHROTTLEstart As String = ""
        Dim STICKmovementTHROTTLEende As String = ""
        Dim StickElevatorText As String = ""
        Dim StickAileronText As String = ""
        Dim StickRudderText As String = ""
        Dim StickThrottleText As String = ""
        Dim hoverStatus As String = ""
        Dim StickLEFTstart As String = ""
        Dim StickLEFTende As String = ""
        Dim StickZaehlerHoch As Integer = 0
        Dim StickZaehlerRunter As Integer = 0
        ' Replaced by the two-digit battery temperature of the start row once the flight start is
        ' found.
        Dim AkkuTempStart As String = "No Support"
        ' Makes sure the flight-start header block runs only for the first qualifying row of a
        ' run.
        Dim StartErkannt As Boolean = False
        ' Open compass check. magcheck stays True from the row where MagMod left the band between
        ' the two limits, and magStart holds that row's Zeitstempel value for as long as the check
        ' is open.
        Dim magcheck As Boolean = False
        Dim magStart As Long = 0
        ' CSC flag. It is set on rows where the CSC stick condition below holds and cleared on
        ' every other row.
        Dim CSCActive As Boolean = False
        ' Time at which the current stretch of rows without coordinates began. It is empty while
        ' coordinates are present.
        Dim GPSstatus As String = ""

        'Header im Textfeld/Bericht für das Flugverhalten (zu Steuerungsmodus und Status-Message) belegen
        KomplettSteuerung = KomplettSteuerung & "mm:ss  Stick-Aktion                     Schub      Speed   auf/ab   Höhe   FMode" & vbCrLf
        ' Section rules throughout the report are 92 dashes wide, and the Space() offsets in front
        ' of titles roughly centre them within that width.
        KomplettSteuerung = KomplettSteuerung & StrDup(92, "-") & vbCrLf


        '###############################################################################################################################################################################################
        '###############################################################################################################################################################################################

        With Haubtansicht
            ' Rows 1 to AnzahlDatensaetze of LogZeilen are read in order. The loop index n also
            ' drives the flight-start test (n > 1), the bounds of the analysis window and the
            ' footer written on the last row.
            For n = 1 To AnzahlDatensaetze
                SeparateDatensatz = LogZeilen(n)

                ' Empty rows are skipped completely. If the last row is empty, the footer block
                ' tied to n = AnzahlDatensaetze is never written.
                If SeparateDatensatz <> "" Then
                    'den Datensatz auseinanderfriemeln und in die UserVariabeln übergeben
                    CSV = Split(SeparateDatensatz, ",")
                    ' Val reads the leading number of a field and gives 0 for text that does not
                    ' start with one. Assigning the result to Long or Integer rounds it, so "12.7"
                    ' becomes 13 and "abc" becomes 0.
                    Dim moment As Long = Val(CSV(0))
                    Dim Zeitstempel As String = CSV(1)
                    Dim RealTime As Long = Val(CSV(2))
                    Dim longitude As String = CSV(3)
                    Dim latitude As String = CSV(4)
                    Dim satellites As Long = Val(CSV(5))
                    Dim Altitude As Long = Val(CSV(8))
                    ' RelativeAlt is the height used for the altitude limit, the hover test, the
                    ' stick lines and the footer maximum.
                    Dim RelativeAlt As Integer = Val(CSV(10))
                    Dim BatteryRem As Long = Val(CSV(12))
                    Dim BatteryTem As Long = Val(CSV(13))
                    Dim BatteryVol As Long = Val(CSV(14))
                    Dim RCconnect As Long = Val(CSV(16))
                    Dim controlModeApp As String = CSV(17)
                    Dim modeSwitch As String = CSV(18)
                    Dim MagnetfeldX As Long = Val(CSV(20))
                    Dim MagnetfeldY As Long = Val(CSV(21))
                    Dim MagnetfeldZ As Long = Val(CSV(22))
                    Dim MagMod As Long = Val(CSV(23))
                    Dim flightActionText As String = CSV(24)
                    Dim flycStateString As String = CSV(25)
                    Dim VSpeed As Long = Val(CSV(26))
                    Dim Speed As Long = Val(CSV(27))
                    Dim distanceToHome2d As Long = Val(CSV(30))
                    Dim TOTALdistance As Long = Val(CSV(31))
                    Dim SpeedWert As Long = Val(CSV(32))
                    Dim Distanz As Integer = Val(CSV(36))
                    Dim Flugstrecke As Integer = Val(CSV(39))
                    Dim CellTemperature As String = CSV(61)
                    Dim BatteryCell1 As String = CSV(55)
                    Dim BatteryCell2 As String = CSV(56)
                    Dim BatteryCell3 As String = CSV(57)
                    Dim BatteryCell4 As String = CSV(58)
                    Dim BatteryCell5 As String = CSV(59)
                    Dim BatteryCell6 As String = CSV(60)
                    Dim BatteryVolts As String = CSV(62)
                    Dim xmagnit As Long = Val(CSV(64))
                    Dim ymagnit As Long = Val(CSV(65))
                    Dim AkkuTemperatur As String = CSV(63)
                    Dim compass As Long = Val(CSV(66))
                    Dim RC_Elevator As Long = Val(CSV(67))
                    Dim RC_Aileron As Long = Val(CSV(68))
                    Dim RC_Rudder As Single = Val(CSV(69))
                    Dim RC_Throttle As Single = Val(CSV(70))
                    Dim magModus As Single = Val(CSV(71))
                    Dim magX As Single = Val(CSV(72))
                    Dim magY As Single = Val(CSV(73))
                    Dim magZ As Single = Val(CSV(74))
                    Dim stickAileron As Integer = Val(CSV(51))
                    Dim stickElevator As Integer = Val(CSV(52))
                    Dim stickThrottle As Integer = Val(CSV(54))
                    Dim stickRudder As Integer = Val(CSV(53))
                    Dim controlMode As String = CSV(50)
                    Dim IMUTemperatur As Integer = Val(CSV(42))
                    Dim FlugModusNr As Integer = Val(CSV(43))
                    Dim FlightAction As String = CSV(44)
                    Dim RCStatus As String = CSV(48)
                    Dim batteryPercentage As String = CSV(46)
                    Dim flightLimitState As String = CSV(47)
                    Dim flightLimitState2 As String = CSV(47)
                    Dim HomeLongitude As String = CSV(37)
                    Dim HomeLatitude As String = CSV(38)
                    ' RealTime is divided by 1000 as if it were milliseconds. For example, 65400
                    ' gives 65.4, and the Long assignment rounds that to 65 seconds. SecToTime
                    ' turns the value into the Stoppuhr text that stamps every report line written
                    ' for this row.
                    Dim Sekunden As Long = RealTime / 1000
                    Dim Stunden As Long = 0
                    Dim Minuten As Long = 0
                    Dim Sek As Long = 0
                    Dim Stoppuhr As String = SecToTime(Sekunden, Stunden, Minuten, Sek)
                    ' Thresholds for the CSC check further down: all four sticks must lie beyond
                    ' these values on the same row.
                    Dim STICKresetMaxValue As Integer = 9000
                    Dim STICKresetMinValue As Integer = -9000
                    ' Merk_Longitude and Merk_Latitude are overwritten on every non-empty row.
                    ' After the loop they hold the raw coordinate fields of the last such row,
                    ' even when those fields are empty.
                    Merk_Longitude = CSV(3)
                    Merk_Latitude = CSV(4)

                    'Maximale und minimale Werte feststellen
                    If satellites > MaxSats Then MaxSats = satellites
                    ' These running extremes cover every non-empty row, including rows outside the
                    ' analysis window. Satellite counts of 0 never lower minSat. Height, Distance,
                    ' Strecke and MaxSpeed feed the maximum-value section of the footer.
                    If satellites < minSat And satellites > 0 Then minSat = satellites
                    If RelativeAlt > Height Then Height = RelativeAlt
                    If Distanz > Distance Then Distance = Distanz
                    If Flugstrecke > Strecke Then Strecke = Flugstrecke
                    If Speed > MaxSpeed Then MaxSpeed = Speed

                    'Userdatenbank wird leicht mit gefüllt (Analyse Batterie)
                    If db_baro = "" And Val(CSV(8)) <> 0 Then db_baro = Left(CSV(8), 7)

                    ' Flight start is the first row after row 1 with a positive RealTime.
                    ' StartErkannt ensures this block runs once, so the header describes that
                    ' single row.
                    If n > 1 And RealTime > 0 And StartErkannt = False Then

                        StartErkannt = True
                        ' Moves the main view's scroll bar to the start row, but only when the row
                        ' number lies below the bar's maximum. The footer block does the same for
                        ' the last row and then resets the bar to 1.
                        If Haubtansicht.HScrollBar1.Maximum > n Then Haubtansicht.HScrollBar1.Value = n
                        ' Pattern "00" rounds and pads to two digits. A field of "7.6" becomes
                        ' "08".
                        AkkuTempStart = Format(Val(AkkuTemperatur), "00")

                        'Flugbericht-Header formatieren und belegen (ErsterDatensatz Bedingt)
                        KomplettFlugBerichtHeader &= StrDup(92, "-") & vbCrLf
                        KomplettFlugBerichtHeader &= Space(41) & "Flug-Start" & vbCrLf
                        ' The last eight characters of the DateTime text serve as the start clock
                        ' time, both in the header and in db_Uhrzeit.
                        KomplettFlugBerichtHeader &= Space(40) & Microsoft.VisualBasic.Right(Haubtansicht.DateTime.Text, 8) & " Uhr " & vbCrLf
                        db_Uhrzeit = Microsoft.VisualBasic.Right(Haubtansicht.DateTime.Text, 8)

                        KomplettFlugBerichtHeader &= StrDup(92, "-") & vbCrLf
                        ' With pattern "#0", a count of 0 still prints as "0".
                        KomplettFlugBerichtHeader &= "gefundene Satelliten     : " & " " & Format(satellites, "#0") & " SAT's" & vbCrLf
                        ' With the confidentiality box ticked, every coordinate in the report is
                        ' replaced by a fixed placeholder pattern. The db_ home point fields then
                        ' stay empty because they are filled only in the unticked branch.
                        If Haubtansicht.Chk_vertraulich.Checked = False Then
                            KomplettFlugBerichtHeader &= "gesetzter HP Longitude   : " & " " & HomeLongitude & vbCrLf
                            db_Homepointlongitude = HomeLongitude
                            KomplettFlugBerichtHeader &= "gesetzter HP Latitude    : " & " " & HomeLatitude & vbCrLf
                            db_HomePointLatitude = HomeLatitude
                        Else
                            KomplettFlugBerichtHeader &= "akt. Longitude           : " & " " & "#.##########" & vbCrLf
                            KomplettFlugBerichtHeader &= "akt. Latitude            : " & " " & "##.#########" & vbCrLf
                        End If
                        ' The raw temperature text is shown here, unlike AkkuTempStart, which
                        ' holds the rounded two-digit form.
                        KomplettFlugBerichtHeader &= "Akkutemperatur           : " & " " & AkkuTemperatur & " °C" & vbCrLf

                        ' Voltages pass through Val and a fixed pattern, so an empty or
                        ' non-numeric cell field shows as " 0.00 V".
                        KomplettFlugBerichtHeader &= "Akkuspannung             : " & " " & Format(Val(BatteryVolts), "00.00") & " V" & vbCrLf
                        KomplettFlugBerichtHeader &= "Zelle 1                  : " & " " & Format(Val(BatteryCell1), " 0.00") & " V" & vbCrLf
                        KomplettFlugBerichtHeader &= "Zelle 2                  : " & " " & Format(Val(BatteryCell2), " 0.00") & " V" & vbCrLf
                        KomplettFlugBerichtHeader &= "Zelle 3                  : " & " " & Format(Val(BatteryCell3), " 0.00") & " V" & vbCrLf
                        KomplettFlugBerichtHeader &= "Zelle 4                  : " & " " & Format(Val(BatteryCell4), " 0.00") & " V" & vbCrLf
                        KomplettFlugBerichtHeader &= "Zelle 5                  : " & " " & Format(Val(BatteryCell5), " 0.00") & " V" & vbCrLf
                        KomplettFlugBerichtHeader &= "Zelle 6                  : " & " " & Format(Val(BatteryCell6), " 0.00") & " V" & vbCrLf
                        ' IMUTemperatur is an Integer, so pattern "##0.0#" prints a reading of 45
                        ' as "45.0".
                        KomplettFlugBerichtHeader &= "IMU-Temperatur           : " & " " & Format(IMUTemperatur, "##0.0#") & " °C" & vbCrLf
                        ' The "#####" pattern prints a value of 0 as an empty string, because "#"
                        ' suppresses zero digits.
                        KomplettFlugBerichtHeader &= "Magnetfeld(X)            : " & " " & Format(MagnetfeldX, "#####") & vbCrLf
                        KomplettFlugBerichtHeader &= "Magnetfeld(Y)            : " & " " & Format(MagnetfeldY, "#####") & vbCrLf
                        KomplettFlugBerichtHeader &= "Magnetfeld(Z)            : " & " " & Format(MagnetfeldZ, "#####") & vbCrLf
                        KomplettFlugBerichtHeader &= "ReturnToHome Höhe (rth)  : " & " " & Format(Val(var_GoHomeHoehe), "###0") & " m" & vbCrLf
                        ' The flight action of the start row is shown exactly as logged, before
                        ' any padding is applied.
                        KomplettFlugBerichtHeader &= "Flug Modus               : " & " " & FlightAction & vbCrLf & vbCrLf
                        ' Marks the start row's time in the header. The event blocks and action
                        ' lines later in the report use the same Stoppuhr clock.
                        KomplettFlugBerichtHeader &= Stoppuhr & "  Beginn der Aufzeichnung " & vbCrLf

                        KomplettFlugBerichtHeader &= " " & vbCrLf
                        KomplettFlugBerichtHeader &= " " & vbCrLf

                        'Startwerte festhalten
                        TempFlightAction = CStr(FlugModusNr)
                        TempControMode = controlMode

                    End If
                    '###############################################################################################################################################################################################
                    '###############################################################################################################################################################################################
                    'Tiefenanalyse für alle Flugverhalten

                    If n > 2 And n <= AnzahlDatensaetze - 9 Then

                        'Vorwärts-/Rückwärtsflug (Elevator)
                        If stickElevator > 0 And STICKmovementUPstart = "" Then
                            STICKmovementUPstart = Stoppuhr
                            STick_StartUP = stickElevator
                        End If
                        If stickElevator < 0 And STICKmovementDOWNstart = "" Then
                            STICKmovementDOWNstart = Stoppuhr
                            STick_StartDown = stickElevator
                        End If
                        ' This test also runs on the opening row, so the opening value already
                        ' counts toward the maximum.
                        If stickElevator > 0 And STICKmovementUPstart <> "" Then
                            If stickElevator > STick_MaxUP Then STick_MaxUP = stickElevator
                        End If
                        If stickElevator < 0 And STICKmovementDOWNstart <> "" Then
                            ' STick_MaxDown starts at 0, so it only ever holds the most negative
                            ' value seen while a backward action is open.
                            If stickElevator < STick_MaxDown Then STick_MaxDown = stickElevator
                        End If

                        'Ende der Stickaktion feststellen 
                        If stickElevator = 0 And STICKmovementUPstart <> "" Then
                            STICKmovementUPende = Stoppuhr

                            'Wenn Angaben vorhanden dann aufzeichnen
                            If STICKmovementUPstart <> "" And STICKmovementUPende <> "" Then
                                ' Vertical speed is shown as an absolute value, so climbing and
                                ' sinking look alike in this column.
                                If VSpeed < 0 Then VSpeed = VSpeed * -1
                                ' The percentage is the maximum divided by 100 with pattern
                                ' "000.00", so a maximum of 6600 prints as "066.00". Speed,
                                ' vertical speed, height and control mode are taken from the
                                ' closing row.
                                If STick_StartUP > 0 Then KomplettSteuerung &= Stoppuhr & "  Vorwärts-Flug                 [ " & Format((STick_MaxUP / 100), "000.00") & "% ]   " & Format(Speed, "00") & "m/s    " & Format(VSpeed, "0") & "m/s    " & Format(RelativeAlt, "0000") & "m    " & controlMode & vbCrLf
                                ' Clearing all four values lets the next positive reading open a
                                ' new action.
                                STick_MaxUP = 0
                                STick_StartUP = 0
                                STICKmovementUPstart = ""
                                STICKmovementUPende = ""
                            End If
                        End If
                        If stickElevator = 0 And STICKmovementDOWNstart <> "" Then
                            STICKmovementDOWNende = Stoppuhr
                            If STICKmovementDOWNstart <> "" And STICKmovementDOWNende <> "" Then
                                If VSpeed < 0 Then VSpeed = VSpeed * -1
                                ' The negative maximum is turned positive for display, so -4250
                                ' prints as "042.50".
                                If STick_StartDown < 0 Then KomplettSteuerung &= Stoppuhr & "  Rückwärts-Flug                [ " & Format((STick_MaxDown / 100) * -1, "000.00") & "% ]   " & Format(Speed, "00") & "m/s    " & Format(VSpeed, "0") & "m/s    " & Format(RelativeAlt, "0000") & "m    " & controlMode & vbCrLf
                                STick_MaxDown = 0
                                STick_StartDown = 0
                                STICKmovementDOWNstart = ""
                                STICKmovementDOWNende = ""
                            End If
                        End If

                        'Rechts-/Linksflug (Aileron)____________________________________________________________ 
                        If stickAileron > 0 And STICKmovementRIGHTstart = "" Then
                            STICKmovementRIGHTstart = Stoppuhr
                            STick_StartRIGHT = stickAileron
                        ElseIf stickAileron < 0 And STICKmovementRIGHTstart = "" Then
                            STICKmovementRIGHTstart = Stoppuhr
                            STick_StartLEFT = stickAileron
                        ElseIf stickAileron > 0 And STICKmovementRIGHTstart <> "" Then
                            If stickAileron > STick_MaxRIGHT Then STick_MaxRIGHT = stickAileron
                        ElseIf stickAileron < 0 And STICKmovementRIGHTstart <> "" Then
                            If stickAileron < STick_MaxLEFT Then STick_MaxLEFT = stickAileron
                        End If

                        'Ende der Stickaktion feststellen - hier Rechts-/Linksflug
                        If stickAileron = 0 And STICKmovementRIGHTstart <> "" Then
                            STICKmovementRIGHTende = Stoppuhr

                            'Wenn Angaben vorhanden dann aufzeichnen
                            If STICKmovementRIGHTstart <> "" And STICKmovementRIGHTende <> "" Then
                                If VSpeed < 0 Then VSpeed = VSpeed * -1
                                ' A right line is written only when the action was opened by a
                                ' positive value, because only that branch sets STick_StartRIGHT.
                                If STick_StartRIGHT > 0 Then _
                                KomplettSteuerung &= Stoppuhr & "  Rechts-Flug                   [ " & Format((STick_MaxRIGHT / 100), "000.00") & "% ]   " & Format(Speed, "00") & "m/s    " & Format(VSpeed, "0") & "m/s    " & Format(RelativeAlt, "0000") & "m    " & controlMode & vbCrLf
                                If STick_StartLEFT < 0 Then _
                                KomplettSteuerung &= Stoppuhr & "  Links-Flug                    [ " & Format((STick_MaxLEFT / 100) * -1, "000.00") & "% ]   " & Format(Speed, "00") & "m/s    " & Format(VSpeed, "0") & "m/s    " & Format(RelativeAlt, "0000") & "m    " & controlMode & vbCrLf
                                STick_MaxRIGHT = 0
                                STick_MaxLEFT = 0
                                STick_StartRIGHT = 0
                                STick_StartLEFT = 0
                                STICKmovementRIGHTstart = ""
                                STICKmovementRIGHTende = ""
                            End If
                        End If

                        'Drehung um eigene Achse (Rudder)____________________
                        If stickRudder > 0 And STICKmovementRUDDERstart = "" Then
                            STICKmovementRUDDERstart = Stoppuhr
                            STICK_StartRUDDER_RIGHT = stickRudder
                        ElseIf stickRudder < 0 And STICKmovementRUDDERstart = "" Then
                            STICKmovementRUDDERstart = Stoppuhr
                            STICK_StartRUDDER_LEFT = stickRudder
                        ElseIf stickRudder > 0 And STICKmovementRUDDERstart <> "" Then
                            If stickRudder > STICK_MaxRUDDER_RIGHT Then STICK_MaxRUDDER_RIGHT = stickRudder
                        ElseIf stickRudder < 0 And STICKmovementRUDDERstart <> "" Then
                            If stickRudder < STICK_MaxRUDDER_LEFT Then STICK_MaxRUDDER_LEFT = stickRudder
                        End If

                        'Ende der Stickaktion feststellen - hier Drehung
                        If stickRudder = 0 And STICKmovementRUDDERstart <> "" Then
                            STICKmovementRUDDERende = Stoppuhr

                            'Wenn Angaben vorhanden dann aufzeichnen
                            If STICKmovementRUDDERstart <> "" And STICKmovementRUDDERende <> "" Then
                                If VSpeed < 0 Then VSpeed = VSpeed * -1
                                If STICK_StartRUDDER_RIGHT > 0 Then _
                                KomplettSteuerung &= Stoppuhr & "  Rechtsdrehung um eigene Achse [ " & Format((STICK_MaxRUDDER_RIGHT / 100), "000.00") & "% ]   " & Format(Speed, "00") & "m/s    " & Format(VSpeed, "0") & "m/s    " & Format(RelativeAlt, "0000") & "m    " & controlMode & vbCrLf
                                If STICK_StartRUDDER_LEFT < 0 Then _
                                KomplettSteuerung &= Stoppuhr & "  Linksdrehung um eigene Achse  [ " & Format((STICK_MaxRUDDER_LEFT / 100) * -1, "000.00") & "% ]   " & Format(Speed, "00") & "m/s    " & Format(VSpeed, "0") & "m/s    " & Format(RelativeAlt, "0000") & "m    " & controlMode & vbCrLf
                                STICK_MaxRUDDER_RIGHT = 0
                                STICK_MaxRUDDER_LEFT = 0
                                STICK_StartRUDDER_RIGHT = 0
                                STICK_StartRUDDER_LEFT = 0
                                STICKmovementRUDDERstart = ""
                                STICKmovementRUDDERende = ""
                            End If
                        End If

                        'Steigen/Sinken (Throttle)_______________________________________________
                        If stickThrottle > 0 And STICKmovementTHROTTLEstart = "" Then
                            STICKmovementTHROTTLEstart = Stoppuhr
                            STICK_StartTHROTTLE_UP = stickThrottle
                        ElseIf stickThrottle < 0 And STICKmovementTHROTTLEstart = "" Then
                            STICKmovementTHROTTLEstart = Stoppuhr
                            STICK_StartTHROTTLE_DOWN = stickThrottle
                        ElseIf stickThrottle > 0 And STICKmovementTHROTTLEstart <> "" Then
                            If stickThrottle > STICK_MaxTHROTTLE_UP Then STICK_MaxTHROTTLE_UP = stickThrottle
                        ElseIf stickThrottle < 0 And STICKmovementTHROTTLEstart <> "" Then
                            If stickThrottle < STICK_MaxTHROTTLE_DOWN Then STICK_MaxTHROTTLE_DOWN = stickThrottle
                        End If

                        'Ende der Stickaktion feststellen
                        If stickThrottle = 0 And STICKmovementTHROTTLEstart <> "" Then
                            STICKmovementTHROTTLEende = Stoppuhr

                            'Wenn Angaben vorhanden dann aufzeichnen
                            If STICKmovementTHROTTLEstart <> "" And STICKmovementTHROTTLEende <> "" Then
                                If VSpeed < 0 Then VSpeed = VSpeed * -1
                                If STICK_StartTHROTTLE_UP > 0 Then KomplettSteuerung &= Stoppuhr & "  Steigen                       [ " & Format((STICK_MaxTHROTTLE_UP / 100), "000.00") & "% ]   " & Format(Speed, "00") & "m/s    " & Format(VSpeed, "0") & "m/s    " & Format(RelativeAlt, "0000") & "m    " & controlMode & vbCrLf
                                If STICK_StartTHROTTLE_DOWN < 0 Then KomplettSteuerung &= Stoppuhr & "  Sinken                        [ " & Format((STICK_MaxTHROTTLE_DOWN / 100) * -1, "000.00") & "% ]   " & Format(Speed, "00") & "m/s    " & Format(VSpeed, "0") & "m/s    " & Format(RelativeAlt, "0000") & "m    " & controlMode & vbCrLf
                                STICK_MaxTHROTTLE_UP = 0
                                STICK_MaxTHROTTLE_DOWN = 0
                                STICK_StartTHROTTLE_UP = 0
                                STICK_StartTHROTTLE_DOWN = 0
                                STICKmovementTHROTTLEstart = ""
                                STICKmovementTHROTTLEende = ""
                            End If
                        End If

                        'Schwebeflug feststellen
                        If stickThrottle = 0 And stickAileron = 0 And stickElevator = 0 And stickRudder = 0 And RelativeAlt > 2 Then
                            hoverStatus = "TRUE "
                        Else
                            hoverStatus = "FALSE"
                        End If

                        'Flugstrecken je Modus ermitteln
                        If controlMode = "P" And n < AnzahlDatensaetze - 9 Then
                            ' Flight distance per mode. On entering a mode, the current
                            ' Flugstrecke plus 0.1 is stored. A stored value of 0 means no open
                            ' segment, and the 0.1 keeps the value above 0 even when the mode
                            ' starts at distance 0. On leaving, the difference is added: entered
                            ' at 120 m and left at 450 m adds 450 - 120.1 = 329.9 m. The last row
                            ' of the window closes a segment that is still open.
                            If Pmode_state = 0 Then Pmode_Tempstart = Flugstrecke + 0.1
                            Pmode_state = 1
                        Else
                            If Pmode_Tempstart > 0 Then
                                Pmode_distance += Flugstrecke - Pmode_Tempstart
                                Pmode_Tempstart = 0
                            End If
                            Pmode_state = 0
                        End If

                        ' The S block keys on the control mode text "S" rather than on the flight
                        ' action, and it has no end-of-window condition of its own, so its segment
                        ' closes on a row with another control mode.
                        If controlMode = "S" Then
                            If Smode_state = 0 Then Atti_Tempstart = Flugstrecke + 0.1
                            Smode_state = 1
                        Else
                            If Atti_Tempstart > 0 Then
                                Smode_distance += Flugstrecke - Atti_Tempstart
                                Atti_Tempstart = 0
                            End If
                            Smode_state = 0
                        End If

                        ' Each flight-mode block matches either a numeric code in FlugModusNr or a
                        ' keyword in the upper-cased FlightAction. InStr returns a position above
                        ' 0 on a hit, and Or treats that as True. As in the P block, the last
                        ' window row fails the n test and closes an open segment.
                        If (FlugModusNr = 2 Or InStr(UCase(FlightAction), "WAYPOINT")) And n < AnzahlDatensaetze - 9 Then
                            If WayPoint_state = 0 Then WayPoint_Tempstart = Flugstrecke + 0.1
                            WayPoint_state = 1
                        Else
                            If WayPoint_Tempstart > 0 Then
                                WayPoint_distance += Flugstrecke - WayPoint_Tempstart
                                WayPoint_Tempstart = 0
                            End If
                            WayPoint_state = 0
                        End If

                        ' FollowMe segments feed the footer distance and, when positive, the
                        ' db_FollowMe flag.
                        If (FlugModusNr = 20 Or InStr(UCase(FlightAction), "FOLLOWME")) And n < AnzahlDatensaetze - 9 Then
                            If FollowMe_state = 0 Then FollowMe_Tempstart = Flugstrecke + 0.1
                            FollowMe_state = 1
                        Else
                            If FollowMe_Tempstart > 0 Then
                                FollowMe_distance += Flugstrecke - FollowMe_Tempstart
                                FollowMe_Tempstart = 0
                            End If
                            FollowMe_state = 0
                        End If

                        ' HotPoint segments feed the footer distance and, when positive, the
                        ' db_Hotpoint flag.
                        If (FlugModusNr = 9 Or InStr(UCase(FlightAction), "HOTPOINT")) And n < AnzahlDatensaetze - 9 Then
                            If HotPoint_state = 0 Then HotPoint_Tempstart = Flugstrecke + 0.1
                            HotPoint_state = 1
                        Else
                            If HotPoint_Tempstart > 0 Then
                                HotPoint_distance += Flugstrecke - HotPoint_Tempstart
                                HotPoint_Tempstart = 0
                            End If
                            HotPoint_state = 0
                        End If

                        ' The GoHome distance matches code 15 or the keyword. The separate GoHome
                        ' event block further down keys on code 15 alone.
                        If (FlugModusNr = 15 Or InStr(UCase(FlightAction), "GOHOME")) And n < AnzahlDatensaetze - 9 Then
                            If GOHome_state = 0 Then GOHome_Tempstart = Flugstrecke + 0.1
                            GOHome_state = 1
                        Else
                            If GOHome_Tempstart > 0 Then
                                GOHome_distance += Flugstrecke - GOHome_Tempstart
                                GOHome_Tempstart = 0
                            End If
                            GOHome_state = 0
                        End If

                        ' And binds tighter than Or, so the test reads: mode code 1, or ATTI in
                        ' the text without GPS-ATTI. The exclusion leaves GPS-ATTI rows to the
                        ' next block only.
                        If (FlugModusNr = 1 Or InStr(UCase(FlightAction), "ATTI") And InStr(UCase(FlightAction), "GPS-ATTI") = 0) And n < AnzahlDatensaetze - 9 Then
                            If Atti_state = 0 Then Atti_Tempstart = Flugstrecke + 0.1
                            Atti_state = 1
                        Else
                            If Atti_Tempstart > 0 Then
                                Atti_distance += Flugstrecke - Atti_Tempstart
                                Atti_Tempstart = 0
                            End If
                            Atti_state = 0
                        End If

                        ' GPS-ATTI is matched with a hyphen here, by code 6 or by that text.
                        If (FlugModusNr = 6 Or InStr(UCase(FlightAction), "GPS-ATTI")) And n < AnzahlDatensaetze - 9 Then
                            If GPS_ATTI_state = 0 Then GPS_ATTIStart = Flugstrecke + 0.1
                            GPS_ATTI_state = 1
                        Else
                            If GPS_ATTIStart > 0 Then
                                GPS_ATTI_distance += Flugstrecke - GPS_ATTIStart
                                GPS_ATTIStart = 0
                            End If
                            GPS_ATTI_state = 0
                        End If

                        ' The Sport distance is what the footer prints on its S-Mode line.
                        If (FlugModusNr = 31 Or InStr(UCase(FlightAction), "SPORT")) And n < AnzahlDatensaetze - 9 Then
                            If Sport_state = 0 Then Sport_Tempstart = Flugstrecke + 0.1
                            Sport_state = 1
                        Else
                            If Sport_Tempstart > 0 Then
                                Sport_distance += Flugstrecke - Sport_Tempstart
                                Sport_Tempstart = 0
                            End If
                            Sport_state = 0
                        End If

                        '###############################################################################################################################################################################################
                        'Wenig Satelliten
                        If satellites < Val(var_minSatelliten) And satellites > 1 Then

                            If StartMinSat = "" Then
                                StartMinSat = Stoppuhr
                                MinSatWert = satellites
                            End If
                        ElseIf StartMinSat <> "" Then
                            EndeMinSats = Stoppuhr
                        End If
                        ' An event is written on the row that closes it, or on the last window row
                        ' with an empty end time if it is still open. Fields marked akt. come from
                        ' the writing row, not the opening row. The IMU, height, distance, voltage
                        ' and RC blocks follow the same pattern.
                        If StartMinSat <> "" And (EndeMinSats <> "" Or n = AnzahlDatensaetze - 9) Then

                            ' Event blocks are appended straight to the FlugberichtGo text box on
                            ' the main view. That box's whole text is later copied into the report
                            ' right after the header.
                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= Space(38) & UCase("Wenig Satelliten") & vbCrLf
                            .FlugberichtGo.Text &= Space(35) & StartMinSat & " - " & EndeMinSats & "   (mm:ss)" & vbCrLf
                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= "niedrigste Anzahl Satelliten: " & Format(MinSatWert, "00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Flugzeit (min:sek)     : " & Stoppuhr & vbCrLf
                            If Haubtansicht.Chk_vertraulich.Checked = False Then
                                .FlugberichtGo.Text &= "akt. Longitude              : " & longitude & vbCrLf
                                .FlugberichtGo.Text &= "akt. Latitude               : " & latitude & vbCrLf
                            Else
                                .FlugberichtGo.Text &= "akt. Longitude              : " & "#.##########" & vbCrLf
                                .FlugberichtGo.Text &= "akt. Latitude               : " & "##.#########" & vbCrLf
                            End If
                            .FlugberichtGo.Text &= "akt. Height (m)             : " & Format(RelativeAlt, "###0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Distance (m)           : " & Format(Distanz, "###0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Speed (km/h)           : " & Format(Speed, "##0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Flugmodus              : " & FlightAction & vbCrLf
                            .FlugberichtGo.Text &= "is hovering                 : " & hoverStatus & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf

                            ' Clearing the three values lets a later drop open a fresh event.
                            StartMinSat = ""
                            EndeMinSats = ""
                            MinSatWert = 0
                        End If


                        '###############################################################################################################################################################################################
                        'Akkutemperatur
                        Select Case Val(AkkuTemperatur)
                            Case Is > var_maxAkkutemperaturK2

                                ' The db flag is set on every matching row, whether or not a block
                                ' is written.
                                db_ProblTempAkku = "JA"
                                If AkkuTemperaturKritisch = "" Then
                                    AkkuTemperaturKritisch = Stoppuhr
                                    AkkuTempWert = Val(AkkuTemperatur)
                                End If

                                ' A battery-temperature block is written only on the last window
                                ' row, never when the temperature falls back. The range therefore
                                ' runs from the first crossing to that row, and a block appears
                                ' only if that row's own temperature still falls into a case.
                                If n = AnzahlDatensaetze - 9 And AkkuTemperaturKritisch <> "" Then
                                    AkkuTemperaturWarnung = Stoppuhr

                                    .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                                    .FlugberichtGo.Text &= Space(26) & "Akkutemperatur KRITISCH > Limit (" & var_maxAkkutemperaturK2 & " )" & vbCrLf
                                    .FlugberichtGo.Text &= Space(35) & AkkuTemperaturKritisch & " - " & AkkuTemperaturWarnung & "   (mm:ss)" & vbCrLf
                                    .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                                    .FlugberichtGo.Text &= "erkannte Satelliten         :  " & Format(satellites, "00") & vbCrLf
                                    .FlugberichtGo.Text &= "akt. Flugzeit (min:sek)     : " & Stoppuhr & vbCrLf
                                    If Haubtansicht.Chk_vertraulich.Checked = False Then
                                        .FlugberichtGo.Text &= "akt. Longitude              : " & longitude & vbCrLf
                                        .FlugberichtGo.Text &= "akt. Latitude               : " & latitude & vbCrLf
                                    Else
                                        .FlugberichtGo.Text &= "akt. Longitude              : " & "#.##########" & vbCrLf
                                        .FlugberichtGo.Text &= "akt. Latitude               : " & "##.#########" & vbCrLf
                                    End If
                                    .FlugberichtGo.Text &= "akt. Height (m)             : " & Format(RelativeAlt, "###0.00") & vbCrLf
                                    .FlugberichtGo.Text &= "akt. Distance (m)           : " & Format(Distanz, "###0.00") & vbCrLf
                                    .FlugberichtGo.Text &= "akt. Speed (km/h)           : " & Format(Speed, "##0.00") & vbCrLf
                                    .FlugberichtGo.Text &= "akt. Flugmodus              : " & FlightAction & vbCrLf
                                    .FlugberichtGo.Text &= "akt. Akku-Spannung (V)      : " & Format(Val(BatteryVolts), "00.00") & " V" & vbCrLf
                                    ' The temperature shown is the one saved on the opening row,
                                    ' not the current reading.
                                    .FlugberichtGo.Text &= "akt. Akku-Temperatur (°C)   : " & Format(AkkuTempWert, "##0.00") & vbCrLf
                                    .FlugberichtGo.Text &= "is hovering                 : " & hoverStatus & vbCrLf
                                    .FlugberichtGo.Text &= " " & vbCrLf
                                    .FlugberichtGo.Text &= " " & vbCrLf

                                    AkkuTemperaturKritisch = ""
                                    AkkuTemperaturWarnung = ""
                                    AkkuTempWert = 0
                                End If
                            ' The range is inclusive at both ends, so a reading of exactly
                            ' var_maxAkkutemperaturK1 counts as a warning.
                            Case 1 To var_maxAkkutemperaturK1
                                db_ProblTempAkku = "JA"
                                If AkkuTemperaturKritisch = "" Then
                                    AkkuTemperaturKritisch = Stoppuhr
                                    AkkuTempWert = Val(AkkuTemperatur)
                                End If

                                If n = AnzahlDatensaetze - 9 And AkkuTemperaturKritisch <> "" Then
                                    AkkuTemperaturWarnung = Stoppuhr

                                    .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                                    .FlugberichtGo.Text &= Space(26) & "Akkutemperatur WARNUNG > Limit (" & var_maxAkkutemperaturK1 & " )" & vbCrLf
                                    .FlugberichtGo.Text &= Space(35) & AkkuTemperaturKritisch & " - " & AkkuTemperaturWarnung & "   (mm:ss)" & vbCrLf
                                    .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                                    .FlugberichtGo.Text &= "erkannte Satelliten         :  " & Format(satellites, "00") & vbCrLf
                                    .FlugberichtGo.Text &= "akt. Flugzeit (min:sek)     : " & Stoppuhr & vbCrLf
                                    If Haubtansicht.Chk_vertraulich.Checked = False Then
                                        .FlugberichtGo.Text &= "akt. Longitude              : " & longitude & vbCrLf
                                        .FlugberichtGo.Text &= "akt. Latitude               : " & latitude & vbCrLf
                                    Else
                                        .FlugberichtGo.Text &= "akt. Longitude              : " & "#.##########" & vbCrLf
                                        .FlugberichtGo.Text &= "akt. Latitude               : " & "##.#########" & vbCrLf
                                    End If
                                    .FlugberichtGo.Text &= "akt. Height (m)             : " & Format(RelativeAlt, "###0.00") & vbCrLf
                                    .FlugberichtGo.Text &= "akt. Distance (m)           : " & Format(Distanz, "###0.00") & vbCrLf
                                    .FlugberichtGo.Text &= "akt. Speed (km/h)           : " & Format(Speed, "##0.00") & vbCrLf
                                    .FlugberichtGo.Text &= "akt. Akku-Spannung (V)      : " & Format(Val(BatteryVolts), "00.00") & " V" & vbCrLf
                                    .FlugberichtGo.Text &= "akt. Akku-Temperatur (°C)   : " & Format(AkkuTempWert, "##0.00") & vbCrLf
                                    .FlugberichtGo.Text &= "is hovering                 : " & hoverStatus & vbCrLf
                                    .FlugberichtGo.Text &= " " & vbCrLf
                                    .FlugberichtGo.Text &= " " & vbCrLf
                                    AkkuTemperaturKritisch = ""
                                    AkkuTemperaturWarnung = ""
                                    AkkuTempWert = 0
                                End If
                        End Select

                        '###############################################################################################################################################################################################
                        'IMU-Temperatur
                        If IMUTemperatur > Val(var_maxIMUTemperaturW2) And IMUTemperatur > 0 Then
                            db_ProblTempIMU = "JA"
                            If IMUproblemStart = "" Then
                                IMUproblemStart = Stoppuhr
                                IMUprozessorWarnung = IMUTemperatur
                            End If
                            ' IMUprozessorWarnung keeps the highest temperature reached while the
                            ' event is open, and the block reports that value.
                            If IMUTemperatur > IMUprozessorWarnung Then IMUprozessorWarnung = IMUTemperatur
                        ElseIf IMUproblemStart <> "" Then
                            ' The first row at or below the limit closes the event, and the block
                            ' is written on that same row.
                            IMUproblemEnde = Stoppuhr
                        End If

                        If IMUproblemStart <> "" And (IMUproblemEnde <> "" Or n = AnzahlDatensaetze - 9) Then

                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= Space(31) & "IMU-Temperatur > Limit (" & var_maxIMUTemperaturW2 & " °C )" & vbCrLf
                            .FlugberichtGo.Text &= Space(35) & IMUproblemStart & " - " & IMUproblemEnde & "   (mm:ss)" & vbCrLf
                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= "erkannte Satelliten         : " & Format(satellites, "00") & vbCrLf
                            .FlugberichtGo.Text &= "Flugzeit (min:sek)          : " & Stoppuhr & vbCrLf
                            If Haubtansicht.Chk_vertraulich.Checked = False Then
                                .FlugberichtGo.Text &= "akt. Longitude              : " & longitude & vbCrLf
                                .FlugberichtGo.Text &= "akt. Latitude               : " & latitude & vbCrLf

                            Else
                                .FlugberichtGo.Text &= "akt. Longitude              : " & "#.##########" & vbCrLf
                                .FlugberichtGo.Text &= "akt. Latitude               : " & "##.#########" & vbCrLf
                            End If
                            .FlugberichtGo.Text &= "akt. Height (m)             : " & Format(RelativeAlt, "###0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Distance (m)           : " & Format(Distanz, "###0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Speed (km/h)           : " & Format(Speed, "##0.00") & vbCrLf
                            .FlugberichtGo.Text &= "hoechste IMU-Temperatur (°C): " & Format(IMUprozessorWarnung, "##0.00") & vbCrLf
                            .FlugberichtGo.Text &= "is hovering                 : " & hoverStatus & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf
                            IMUproblemStart = ""
                            IMUproblemEnde = ""
                            IMUprozessorWarnung = 0

                        End If

                        '###############################################################################################################################################################################################
                        'Höhenüberschreitung
                        If RelativeAlt > Val(var_MaxHoehe) Then
                            If HeightStart = "" Then
                                HeightStart = Stoppuhr
                                TempMaxHoehe = RelativeAlt
                            End If
                            If RelativeAlt > TempMaxHoehe Then TempMaxHoehe = RelativeAlt
                        ElseIf HeightStart <> "" Then
                            HeightEnde = Stoppuhr
                        End If

                        If HeightStart <> "" And (HeightEnde <> "" Or n = AnzahlDatensaetze - 9) Then

                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= Space(35) & "Flughöhe > Limit (" & var_MaxHoehe & " m )" & vbCrLf
                            .FlugberichtGo.Text &= Space(35) & HeightStart & " - " & HeightEnde & "   (mm:ss)" & vbCrLf
                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= "erkannte Satelliten         : " & Format(satellites, "00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Flugzeit (min:sek)     : " & Stoppuhr & vbCrLf
                            If Haubtansicht.Chk_vertraulich.Checked = False Then
                                .FlugberichtGo.Text &= "akt. Longitude              : " & longitude & vbCrLf
                                .FlugberichtGo.Text &= "akt. Latitude               : " & latitude & vbCrLf
                            Else
                                .FlugberichtGo.Text &= "akt. Longitude              : " & "#.##########" & vbCrLf
                                .FlugberichtGo.Text &= "akt. Latitude               : " & "##.#########" & vbCrLf
                            End If
                            .FlugberichtGo.Text &= "hoechste Height (m)         : " & Format(TempMaxHoehe, "###0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Distance (m)           : " & Format(Distanz, "###0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Speed (km/h)           : " & Format(Speed, "##0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Flugmodus              : " & FlightAction & vbCrLf
                            .FlugberichtGo.Text &= "is hovering                 : " & hoverStatus & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf
                            HeightStart = ""
                            HeightEnde = ""
                            TempMaxHoehe = 0

                        End If

                        '###############################################################################################################################################################################################
                        'Distanz HomePoint überschritten
                        If Distanz > Val(var_maxDistanceHP) And Distanz > 1 Then
                            If DistanzStart = "" Then
                                DistanzStart = Stoppuhr
                                TempMaxDistanz = Distanz
                            End If
                            If Distanz > TempMaxDistanz Then TempMaxDistanz = Distanz
                        ElseIf DistanzStart <> "" Then
                            DistanzEnde = Stoppuhr
                        End If

                        If DistanzStart <> "" And (DistanzEnde <> "" Or n = AnzahlDatensaetze - 9) Then

                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= Space(26) & "Entfernung zum HomePoint > Limit (" & var_maxDistanceHP & " m )" & vbCrLf
                            .FlugberichtGo.Text &= Space(35) & DistanzStart & " - " & DistanzEnde & "   (mm:ss)" & vbCrLf
                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= "erkannte Satelliten         : " & Format(satellites, "00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Flugzeit (min:sek)     : " & Stoppuhr & vbCrLf
                            If Haubtansicht.Chk_vertraulich.Checked = False Then
                                .FlugberichtGo.Text &= "akt. Longitude              : " & longitude & vbCrLf
                                .FlugberichtGo.Text &= "akt. Latitude               : " & latitude & vbCrLf
                            Else
                                .FlugberichtGo.Text &= "akt. Longitude              : " & "#.##########" & vbCrLf
                                .FlugberichtGo.Text &= "akt. Latitude               : " & "##.#########" & vbCrLf
                            End If
                            .FlugberichtGo.Text &= "akt. Height (m)             : " & Format(RelativeAlt, "###0.00") & vbCrLf
                            ' The block reports the largest distance of the event, while height
                            ' and speed come from the writing row.
                            .FlugberichtGo.Text &= "hoechste Distance (m)       : " & Format(TempMaxDistanz, "###0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Speed (km/h)           : " & Format(Speed, "##0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Flugmodus              : " & FlightAction & vbCrLf
                            .FlugberichtGo.Text &= "is hovering                 : " & hoverStatus & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf
                            DistanzStart = ""
                            DistanzEnde = ""
                            TempMaxDistanz = 0
                        End If

                        '###############################################################################################################################################################################################
                        'BattSpannung
                        If Val(BatteryVolts) < 3 * Val(var_minZellspannung) And Val(BatteryVolts) > 0 Then
                            If BatteriellowVoltageStart = "" Then
                                BatteriellowVoltageStart = Stoppuhr
                                ' The voltage is kept in thousandths inside an Integer: 10.43 V is
                                ' stored as 10430 and shown again as 10.43 by the division below.
                                ' Only the opening row's voltage is kept.
                                BatteriellowVoltageAlarm = Val(BatteryVolts) * 1000
                            End If
                        ElseIf BatteriellowVoltageStart <> "" Then
                            BatteriellowVoltageEnde = Stoppuhr
                        End If

                        If (BatteriellowVoltageStart <> "" And (BatteriellowVoltageEnde <> "" Or n = AnzahlDatensaetze - 9)) Then

                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= Space(35) & UCase("Gesamtspannung kritisch") & vbCrLf
                            .FlugberichtGo.Text &= Space(35) & BatteriellowVoltageStart & " - " & BatteriellowVoltageEnde & "   (mm:ss)" & vbCrLf
                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= "erkannte Satelliten         : " & Format(satellites, "00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Flugzeit (min:sek)     : " & Stoppuhr & vbCrLf
                            If Haubtansicht.Chk_vertraulich.Checked = False Then
                                .FlugberichtGo.Text &= "akt. Longitude              : " & longitude & vbCrLf
                                .FlugberichtGo.Text &= "akt. Latitude               : " & latitude & vbCrLf
                            Else
                                .FlugberichtGo.Text &= "akt. Longitude              : " & "#.##########" & vbCrLf
                                .FlugberichtGo.Text &= "akt. Latitude               : " & "##.#########" & vbCrLf
                            End If
                            .FlugberichtGo.Text &= "akt. Height (m)             : " & Format(RelativeAlt, "###0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Distance (m)           : " & Format(Distanz, "###0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Speed (km/h)           : " & Format(Speed, "##0.0#") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Akku-Spannung (V)      : " & Format(Val(BatteriellowVoltageAlarm) / 1000, "00.00") & " V" & vbCrLf
                            .FlugberichtGo.Text &= "akt. Akku-Temperatur (°C)   : " & AkkuTemperatur & vbCrLf
                            .FlugberichtGo.Text &= "is hovering                 : " & hoverStatus & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf
                            BatteriellowVoltageStart = ""
                            BatteriellowVoltageEnde = ""
                            BatteriellowVoltageAlarm = 0
                        End If

                        '###############################################################################################################################################################################################
                        'RC Verbindungsabbruch
                        If RCStatus <> "Connected" And RealTime > 0 Then

                            db_ProblRC = "JA"
                            If RCdisconnectStart = "" Then RCdisconnectStart = Stoppuhr
                            RCdisconnectAnzahl = RCdisconnectAnzahl + 1
                        ElseIf RCdisconnectStart <> "" Then
                            RCdisconnectEnde = Stoppuhr
                        End If

                        If RCdisconnectStart <> "" And (RCdisconnectEnde <> "" Or n = AnzahlDatensaetze - 9) Then
                            ' The end time is set again here, so an event still open on the last
                            ' window row shows that row's time as its end.
                            RCdisconnectEnde = Stoppuhr
                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= Space(35) & UCase("RC Controller Signalverlust") & vbCrLf
                            .FlugberichtGo.Text &= Space(35) & RCdisconnectStart & " - " & RCdisconnectEnde & "   (mm:ss)" & vbCrLf
                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= "erkannte Satelliten         : " & Format(satellites, "00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Flugzeit (min:sek)     : " & Stoppuhr & vbCrLf
                            If Haubtansicht.Chk_vertraulich.Checked = False Then
                                .FlugberichtGo.Text &= "akt. Longitude              : " & longitude & vbCrLf
                                .FlugberichtGo.Text &= "akt. Latitude               : " & latitude & vbCrLf
                            Else
                                .FlugberichtGo.Text &= "akt. Longitude              : " & "#.##########" & vbCrLf
                                .FlugberichtGo.Text &= "akt. Latitude               : " & "##.#########" & vbCrLf
                            End If
                            .FlugberichtGo.Text &= "akt. Height (m)             : " & Format(RelativeAlt, "###0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Distance (m)           : " & Format(Distanz, "###0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Speed (km/h)           : " & Format(Speed, "##0.00") & vbCrLf
                            .FlugberichtGo.Text &= "akt. Flugmodus              : " & FlightAction & vbCrLf
                            .FlugberichtGo.Text &= "akt. Akku-Spannung (V)      : " & Format(Val(BatteryVolts), "00.00") & " V" & vbCrLf
                            .FlugberichtGo.Text &= "akt. Akku-Temperatur (°C)   : " & AkkuTemperatur & vbCrLf
                            .FlugberichtGo.Text &= "akt. IMU-Temperatur (°C)    : " & Format(IMUTemperatur, "##0.00") & vbCrLf
                            .FlugberichtGo.Text &= "Control:modeSwitch          : " & controlMode & vbCrLf
                            .FlugberichtGo.Text &= "Stick_Elevator              : " & StickElevatorText & vbCrLf
                            .FlugberichtGo.Text &= "Stick_Aileron               : " & StickAileronText & vbCrLf
                            .FlugberichtGo.Text &= "Stick_Rudder                : " & StickRudderText & vbCrLf
                            .FlugberichtGo.Text &= "Stick_Throttle              : " & StickThrottleText & vbCrLf
                            .FlugberichtGo.Text &= "is hovering                 : " & hoverStatus & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf

                            RCdisconnectStart = ""
                            RCdisconnectEnde = ""
                            RCdisconnectAnzahl = 0
                        End If

                        '###############################################################################################################################################################################################
                        'GoHomeStatus 
                        If FlugModusNr = 15 Then
                            AnzahlGoHome = AnzahlGoHome + 1
                            If AnzahlGoHome = 1 Then StartGoHome = Stoppuhr
                        Else

                            If StartGoHome <> "" Then
                                EndeGoHome = Stoppuhr
                                .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                                .FlugberichtGo.Text &= Space(37) & UCase("Flug im GoHome-Mode") & vbCrLf
                                .FlugberichtGo.Text &= Space(35) & StartGoHome & " - " & EndeGoHome & "   (mm:ss)" & vbCrLf
                                .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                                .FlugberichtGo.Text &= "erkannte Satelliten         : " & Format(satellites, "00") & vbCrLf
                                .FlugberichtGo.Text &= "akt. Flugzeit (min:sek)     : " & Stoppuhr & vbCrLf
                                If Haubtansicht.Chk_vertraulich.Checked = False Then
                                    .FlugberichtGo.Text &= "akt. Longitude              : " & longitude & vbCrLf
                                    .FlugberichtGo.Text &= "akt. Latitude               : " & latitude & vbCrLf
                                Else
                                    .FlugberichtGo.Text &= "akt. Longitude              : " & "#.##########" & vbCrLf
                                    .FlugberichtGo.Text &= "akt. Latitude               : " & "##.#########" & vbCrLf
                                End If
                                .FlugberichtGo.Text &= "akt. Height (m)             : " & Format(RelativeAlt, "###0.00") & vbCrLf
                                .FlugberichtGo.Text &= "akt. Distance (m)           : " & Format(Distanz, "###0.00") & vbCrLf
                                .FlugberichtGo.Text &= "akt. Speed (km/h)           : " & Format(Speed, "##0.00") & vbCrLf
                                .FlugberichtGo.Text &= "akt. Flugmodus              : " & FlightAction & vbCrLf
                                .FlugberichtGo.Text &= "akt. Akku-Spannung (V)      : " & Format(Val(BatteryVolts), "00.00") & " V" & vbCrLf
                                .FlugberichtGo.Text &= "akt. Akku-Temperatur (°C)   : " & AkkuTemperatur & vbCrLf
                                .FlugberichtGo.Text &= "akt. IMU-Temperatur (°C)    : " & Format(IMUTemperatur, "##0.00") & vbCrLf
                                .FlugberichtGo.Text &= "Stick_Elevator              : " & StickElevatorText & vbCrLf
                                .FlugberichtGo.Text &= "Stick_Aileron               : " & StickAileronText & vbCrLf
                                .FlugberichtGo.Text &= "Stick_Rudder                : " & StickRudderText & vbCrLf
                                .FlugberichtGo.Text &= "Stick_Throttle              : " & StickThrottleText & vbCrLf
                                .FlugberichtGo.Text &= "is hovering                 : " & hoverStatus & vbCrLf
                                .FlugberichtGo.Text &= " " & vbCrLf
                                .FlugberichtGo.Text &= " " & vbCrLf
                            End If
                            ' These three values are cleared on every row without code 15, whether
                            ' or not a block was written.
                            StartGoHome = ""
                            EndeGoHome = ""
                            AnzahlGoHome = 0
                        End If

                    End If
                    '###############################################################################################################################################################################################
                    'Ausgabe Koordinaten

                    If CSV(3) = "" And CSV(4) = "" Then
                        If GPSstatus = "" Then GPSstatus = Stoppuhr
                    Else
                        ' The next row with any coordinate writes the block, covering the gap's
                        ' start time to the current row's time, and then clears the gap.
                        If GPSstatus <> "" Or n = AnzahlDatensaetze And GPSstatus <> "" Then
                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= Space(30) & UCase("Keine GPS-Koordinaten verfügbar") & vbCrLf
                            .FlugberichtGo.Text &= Space(35) & GPSstatus & " - " & Stoppuhr & "   (mm:ss)" & vbCrLf
                            .FlugberichtGo.Text &= StrDup(92, "-") & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf
                            .FlugberichtGo.Text &= " " & vbCrLf
                            GPSstatus = ""
                        End If
                    End If

                    '###############################################################################################################################################################################################
                    'Steuerungskommandos mit dazugehörigen Flugkommando

                    If FlightAction <> TempFlightAction Then
                        If Len(FlightAction) <= 14 Then FlightAction = FlightAction & Space(14 - Len(FlightAction))
                        If Len(TempFlightAction) <= 14 Then TempFlightAction = TempFlightAction & Space(14 - Len(TempFlightAction))

                        ' A line is written, and the stored action replaced, only when the new
                        ' action contains one of the listed keywords. A change to any other action
                        ' leaves TempFlightAction as it was, padded, so the comparison differs
                        ' again on each following row until a listed action appears.
                        If InStr(UCase(FlightAction), "WAYPOINT") <> 0 Then
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "        Flugmodus von " & TempFlightAction & " ---> " & FlightAction & "  [ H: " & Format(RelativeAlt, "0000") & "m , D: " & Format(Distanz, "0000") & "m ]" & vbCrLf
                            TempFlightAction = Trim(FlightAction)
                        ElseIf InStr(UCase(FlightAction), "HOTPOINT") <> 0 Then
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "        Flugmodus von " & TempFlightAction & " ---> " & FlightAction & "  [ H: " & Format(RelativeAlt, "0000") & "m , D: " & Format(Distanz, "0000") & "m ]" & vbCrLf
                            TempFlightAction = Trim(FlightAction)
                        ElseIf InStr(UCase(FlightAction), "FOLLOWME") <> 0 Then
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "        Flugmodus von " & TempFlightAction & " ---> " & FlightAction & "  [ H: " & Format(RelativeAlt, "0000") & "m , D: " & Format(Distanz, "0000") & "m ]" & vbCrLf
                            TempFlightAction = Trim(FlightAction)
                        ElseIf (InStr(UCase(FlightAction), "ATTI") And InStr(UCase(FlightAction), "GPS") = 0) Then
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "        Flugmodus von " & TempFlightAction & " ---> " & FlightAction & "  [ H: " & Format(RelativeAlt, "0000") & "m , D: " & Format(Distanz, "0000") & "m ]" & vbCrLf
                            TempFlightAction = Trim(FlightAction)
                        ElseIf InStr(UCase(FlightAction), "GPS_ATTI") Then 'WARNUNG
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "        Flugmodus von " & TempFlightAction & " ---> " & FlightAction & "  [ H: " & Format(RelativeAlt, "0000") & "m , D: " & Format(Distanz, "0000") & "m ]" & vbCrLf
                            TempFlightAction = Trim(FlightAction)
                        ElseIf InStr(UCase(FlightAction), "GOHOME") Then 'WARNUNG
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "        Flugmodus von " & TempFlightAction & " ---> " & FlightAction & "  [ H: " & Format(RelativeAlt, "0000") & "m , D: " & Format(Distanz, "0000") & "m ]" & vbCrLf
                            TempFlightAction = Trim(FlightAction)
                        ElseIf InStr(UCase(FlightAction), "AUTO") Then
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "        Flugmodus von " & TempFlightAction & " ---> " & FlightAction & "  [ H: " & Format(RelativeAlt, "0000") & "m , D: " & Format(Distanz, "0000") & "m ]" & vbCrLf
                            TempFlightAction = Trim(FlightAction)
                        ElseIf InStr(UCase(FlightAction), "TAKE") Then 'WARNUNG
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "        Flugmodus von " & TempFlightAction & " ---> " & FlightAction & "  [ H: " & Format(RelativeAlt, "0000") & "m , D: " & Format(Distanz, "0000") & "m ]" & vbCrLf
                            TempFlightAction = Trim(FlightAction)
                        ElseIf InStr(UCase(FlightAction), "HOMELOCK") Then
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "        Flugmodus von " & TempFlightAction & " ---> " & FlightAction & "  [ H: " & Format(RelativeAlt, "0000") & "m , D: " & Format(Distanz, "0000") & "m ]" & vbCrLf
                            TempFlightAction = Trim(FlightAction)
                        ElseIf InStr(UCase(FlightAction), "GPS_CL") Then 'WARNUNG
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "        Flugmodus von " & TempFlightAction & " ---> " & FlightAction & "  [ H: " & Format(RelativeAlt, "0000") & "m , D: " & Format(Distanz, "0000") & "m ]" & vbCrLf
                            TempFlightAction = Trim(FlightAction)
                        ElseIf InStr(UCase(FlightAction), "HOVER") Then 'WARNUNG
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "        Flugmodus von " & TempFlightAction & " ---> " & FlightAction & "  [ H: " & Format(RelativeAlt, "0000") & "m , D: " & Format(Distanz, "0000") & "m ]" & vbCrLf
                            TempFlightAction = Trim(FlightAction)
                        End If
                    End If
                    ' Every control mode change is logged. Both names are padded to 14 characters,
                    ' so a change from P to S shows each letter followed by thirteen spaces before
                    ' the height and distance of the current row.
                    If controlMode <> TempControMode Then
                        If Len(controlMode) <= 14 Then controlMode = controlMode & Space(14 - Len(controlMode))
                        If Len(TempControMode) <= 14 Then TempControMode = TempControMode & Space(14 - Len(TempControMode))
                        KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "  Steuerungsmodus von " & TempControMode & " ---> " & controlMode & "  [ H: " & Format(RelativeAlt, "0000") & "m , D: " & Format(Distanz, "0000") & "m ]" & vbCrLf

                        ' The trimmed value is stored so the next comparison is made against the
                        ' text as it appears in the log.
                        TempControMode = Trim(controlMode)

                    End If
                    ' A check opens on the first row whose MagMod lies below
                    ' var_MagnetfeldFehlerW1 or above var_MagnetfeldFehlerW2. magStart records
                    ' that row's Zeitstempel value.
                    If (Val(MagMod) < Val(var_MagnetfeldFehlerW1) Or Val(MagMod) > Val(var_MagnetfeldFehlerW2)) And magcheck = False Then
                        magcheck = True
                        magStart = Val(Zeitstempel)

                    ElseIf (Val(MagMod) > Val(var_MagnetfeldFehlerW1) Or Val(MagMod) < Val(var_MagnetfeldFehlerW2)) And magcheck = True Then
                        ' While a check is open, a row matching the second condition writes the
                        ' warning only if the Zeitstempel difference divided by 1000 exceeds 2. A
                        ' start of 15000 and a current value of 18500 give 3.5, so two lines are
                        ' logged with "[ 3.5s ]" and the check closes. At 2 or less, the check
                        ' stays open with its original start.
                        If (Val(Zeitstempel) - magStart) / 1000 > 2 Then
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "  KOMPASS - Warnung : Magnetfeld Fehler für eine Dauer >2s oder magMod<" & Format(Val(var_MagnetfeldFehlerW1), "###0") & " oder magMod>" & Format(Val(var_MagnetfeldFehlerW2), "###0") & "  [ " & Format(((Val(Zeitstempel) - magStart) / 1000), "#0.0") & "s ]" & vbCrLf
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "  KOMPASS - Warnung wurde aufgehoben " & vbCrLf
                            magcheck = False
                        End If
                    End If

                    ' Two stick patterns with every stick beyond ±9000 are recognised as CSC:
                    ' throttle and elevator low with rudder and aileron high, or all four low.
                    If (stickThrottle < STICKresetMinValue And stickRudder > STICKresetMaxValue And stickElevator < STICKresetMinValue And stickAileron > STICKresetMaxValue) Or (stickElevator < STICKresetMinValue And stickThrottle < STICKresetMinValue And stickRudder < STICKresetMinValue And stickAileron < STICKresetMinValue) And CSCActive = False Then
                        CSCActive = True

                        ' A relative altitude above 1 chooses the in-flight text about stopping
                        ' the motors; otherwise the text about starting them is logged.
                        If RelativeAlt > 1 Then
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "  CSC, zum stoppen der Motoren im Flug, getätigt! " & vbCrLf
                        Else
                            KomplettFlugBericht = KomplettFlugBericht & Stoppuhr & "  CSC, zum starten der Motoren, getätigt! " & vbCrLf
                        End If
                    Else
                        CSCActive = False
                    End If

                    ' The footer is built only on the last row. It uses that row's readings for
                    ' the current values and the running extremes for the maximum section.
                    If n = AnzahlDatensaetze Then

                        If .HScrollBar1.Maximum > n Then .HScrollBar1.Value = n

                        ' The footer opens with two blank lines and the RECORD-ENDE title, stamped
                        ' with the last row's Stoppuhr value.
                        KomplettFlugBerichtFuss &= vbCrLf & vbCrLf
                        KomplettFlugBerichtFuss &= StrDup(92, "-") & vbCrLf
                        KomplettFlugBerichtFuss &= Space(41) & "RECORD-ENDE" & vbCrLf
                        KomplettFlugBerichtFuss &= Space(39) & Stoppuhr & "   (mm:ss)" & vbCrLf
                        KomplettFlugBerichtFuss &= StrDup(92, "-") & vbCrLf
                        ' Current readings in this block come from the last row, which lies
                        ' outside the analysis window.
                        KomplettFlugBerichtFuss &= "gefundene Satelliten     : " & " " & Format(satellites, "#0") & " SAT's" & vbCrLf
                        If Haubtansicht.Chk_vertraulich.Checked = False Then
                            KomplettFlugBerichtFuss &= "akt. Longitude           : " & " " & longitude & vbCrLf
                            KomplettFlugBerichtFuss &= "akt. Latitude            : " & " " & latitude & vbCrLf
                        Else
                            KomplettFlugBerichtFuss &= "akt. Longitude           : " & " " & "#.##########" & vbCrLf
                            KomplettFlugBerichtFuss &= "akt. Latitude            : " & " " & "##.#########" & vbCrLf
                        End If
                        KomplettFlugBerichtFuss &= "Akkutemperatur           : " & " " & Format(Val(AkkuTemperatur), "#0.00") & " °C" & vbCrLf

                        KomplettFlugBerichtFuss &= "Akkuspannung             : " & " " & Format(Val(BatteryVolts), "00.00") & " V" & vbCrLf
                        KomplettFlugBerichtFuss &= "Zelle 1                  : " & " " & Format(Val(BatteryCell1), " 0.00") & " V" & vbCrLf
                        KomplettFlugBerichtFuss &= "Zelle 2                  : " & " " & Format(Val(BatteryCell2), " 0.00") & " V" & vbCrLf
                        KomplettFlugBerichtFuss &= "Zelle 3                  : " & " " & Format(Val(BatteryCell3), " 0.00") & " V" & vbCrLf
                        KomplettFlugBerichtFuss &= "Zelle 4                  : " & " " & Format(Val(BatteryCell4), " 0.00") & " V" & vbCrLf
                        KomplettFlugBerichtFuss &= "Zelle 5                  : " & " " & Format(Val(BatteryCell5), " 0.00") & " V" & vbCrLf
                        KomplettFlugBerichtFuss &= "Zelle 6                  : " & " " & Format(Val(BatteryCell6), " 0.00") & " V" & vbCrLf

                        KomplettFlugBerichtFuss &= "IMU-Temperatur           : " & " " & Format(IMUTemperatur, "##0.00") & " °C" & vbCrLf
                        KomplettFlugBerichtFuss &= "Magnetfeld(X)            : " & " " & Format(MagnetfeldX, "#####") & vbCrLf
                        KomplettFlugBerichtFuss &= "Magnetfeld(Y)            : " & " " & Format(MagnetfeldY, "#####") & vbCrLf
                        KomplettFlugBerichtFuss &= "Magnetfeld(Z)            : " & " " & Format(MagnetfeldZ, "#####") & vbCrLf
                        KomplettFlugBerichtFuss &= "Flug Modus               : " & " " & FlightAction & vbCrLf
                        KomplettFlugBerichtFuss &= "max. Hoehe               :  " & Format(Height, "###0") & " m" & vbCrLf
                        KomplettFlugBerichtFuss &= "Geschwindigkeit          :  " & Format(MaxSpeed, "###0") & " km/h" & vbCrLf
                        KomplettFlugBerichtFuss &= "Endfernung               :  " & Format(Distance, "###0") & " m" & vbCrLf
                        KomplettFlugBerichtFuss &= "Flugzeit                 : " & " " & Stoppuhr & " min" & vbCrLf
                        ' db_gesFlugDauer takes the last row's Stoppuhr text as the total flight
                        ' time.
                        db_gesFlugDauer = Stoppuhr

                        ' Flugstrecke here is the last row's value, while the maximum section
                        ' below uses the running maximum Strecke.
                        KomplettFlugBerichtFuss &= "Flugstrecke              : " & " " & Format(Flugstrecke, "####0.00") & " m" & vbCrLf

                        KomplettFlugBerichtFuss &= vbCrLf
                        KomplettFlugBerichtFuss &= " " & vbCrLf
                        KomplettFlugBerichtFuss &= " " & vbCrLf

                        KomplettFlugBerichtFuss &= StrDup(92, "-") & vbCrLf
                        KomplettFlugBerichtFuss &= Space(30) & "Maximale Werte während des Fluges" & vbCrLf
                        KomplettFlugBerichtFuss &= StrDup(92, "-") & vbCrLf
                        KomplettFlugBerichtFuss &= "maximal gefundene Satelliten : " & Format(MaxSats, "#0") & vbCrLf
                        ' The db_ fields receive the same values as the footer lines, some with
                        ' wider patterns.
                        db_maxSats = Format(MaxSats, "#0")
                        KomplettFlugBerichtFuss &= "maximale Entfernung zum HP   : " & Format(Distance, "#0") & "m" & vbCrLf
                        db_maxDistance = Format(Distance, "####0")
                        KomplettFlugBerichtFuss &= "gesamte Flugstrecke          : " & Format(Strecke, "#0") & "m" & vbCrLf
                        db_gesFlugStrecke = Format(Strecke, "######0")
                        KomplettFlugBerichtFuss &= "maximale erreichte Flughöhe  : " & Format(Height, "#0") & "m" & vbCrLf
                        db_maxHoehe = Format(Height, "###0")

                        ' MaxSpeed is multiplied by 3600 and divided by 1000, so a MaxSpeed of 12
                        ' gives 43.20 km/h.
                        KomplettFlugBerichtFuss &= "maximal erreichter Speed     : " & Format(((MaxSpeed * 60 * 60) / 1000), "##0.00") & "km/h" & vbCrLf
                        db_maxSpeed = Format(((MaxSpeed * 60 * 60) / 1000), "##0.00")
                        KomplettFlugBerichtFuss &= " " & vbCrLf
                        KomplettFlugBerichtFuss &= " " & vbCrLf
                        KomplettFlugBerichtFuss &= StrDup(92, "-") & vbCrLf
                        KomplettFlugBerichtFuss &= Space(41) & "Sonstiges" & vbCrLf
                        KomplettFlugBerichtFuss &= StrDup(92, "-") & vbCrLf
                        ' Mode distances come from segments closed inside the analysis window,
                        ' since the per-mode blocks run only there.
                        KomplettFlugBerichtFuss &= "Flugstrecke im P-Mode (Positioning ) : " & Format(Pmode_distance, "####0") & "m" & vbCrLf
                        KomplettFlugBerichtFuss &= "Flugstrecke im S-Mode (Sport)        : " & Format(Sport_distance, "####0") & "m" & vbCrLf

                        KomplettFlugBerichtFuss &= "Flugstrecke im FollowMe-Mode         : " & Format(FollowMe_distance, "####0") & "m" & vbCrLf
                        ' A mode flag becomes "JA" only for a positive total. A segment entered
                        ' and left at the same Flugstrecke adds -0.1 and leaves the flag empty.
                        If FollowMe_distance > 0 Then db_FollowMe = "JA"

                        KomplettFlugBerichtFuss &= "Flugstrecke im HotPoint-Mode         : " & Format(HotPoint_distance, "####0") & "m" & vbCrLf
                        If HotPoint_distance > 0 Then db_Hotpoint = "JA"

                        KomplettFlugBerichtFuss &= "Flugstrecke im GoHome-Mode           : " & Format(GOHome_distance, "####0") & "m" & vbCrLf
                        If GOHome_distance > 0 Then db_Gohome = "JA"

                        KomplettFlugBerichtFuss &= "Flugstrecke im WayPoint-Mode         : " & Format(WayPoint_distance, "####0") & "m" & vbCrLf
                        If WayPoint_distance > 0 Then db_Waypoint = "JA"

                        KomplettFlugBerichtFuss &= vbCrLf
                        KomplettFlugBerichtFuss &= " " & vbCrLf
                        KomplettFlugBerichtFuss &= " " & vbCrLf
                        ' The scroll bar is set back to the first row once the footer is built.
                        .HScrollBar1.Value = 1

                    End If

                End If

            Next
            '###############################################################################################################################################################################################
            'Ende des Recordabschnitts -> Übergabe des Fusses des Textes als Zusammenfassung zum Flugbericht

            If AnzahlDatensaetze > 1 Then

                'Preausgabe aller CSV Daten zu Schnellanalyse
                Schnellanalyse.Hide()

                ' The quick analysis fills labels on the hidden Schnellanalyse form, and the notes
                ' below read those labels. This call must therefore come before the reads, and the
                ' form is closed only after the last label has been read.
                SchnellanalyseDurchführen()


                ' Notes section: each label that reads "JA", or each numeric label over a limit,
                ' adds one line.
                KomplettFlugBerichtFuss &= StrDup(92, "-") & vbCrLf
                KomplettFlugBerichtFuss &= Space(29) & "Auffälligkeiten während des Fluges" & vbCrLf
                KomplettFlugBerichtFuss &= StrDup(92, "-") & vbCrLf & vbCrLf

                ' Label55 is compared with the distance limit. A value of 620 against a limit of
                ' 500 gives a note of 120 metres.
                If Val(Schnellanalyse.Label55.Text) > var_maxDistanceHP Then
                    KomplettFlugBerichtFuss &= "HINWEIS : Die von ihnen festgelegte maximale Flugobjektentfernung wurde um " & Format(Val(Schnellanalyse.Label55.Text) - var_maxDistanceHP, "###0") & " Meter zum gesetzten" & vbCrLf
                    KomplettFlugBerichtFuss &= "HomePoint überschritten." & vbCrLf & vbCrLf
                End If
                If Schnellanalyse.Label36.Text = "JA" Then KomplettFlugBerichtFuss &= "WARNUNG : Es wurde festgestellt das die Gesamtspannung auffällig niedrig war." & vbCrLf
                If Schnellanalyse.Label29.Text = "JA" Then KomplettFlugBerichtFuss &= "KRITISCH : Die Spannung der Zelle 1 befindet sich auf einen kritischen Stand." & vbCrLf
                If Schnellanalyse.Label30.Text = "JA" Then KomplettFlugBerichtFuss &= "KRITISCH : Die Spannung der Zelle 2 befindet sich auf einen kritischen Stand." & vbCrLf
                If Schnellanalyse.Label31.Text = "JA" Then KomplettFlugBerichtFuss &= "KRITISCH : Die Spannung der Zelle 3 befindet sich auf einen kritischen Stand." & vbCrLf
                If Schnellanalyse.Label177.Text = "JA" Then KomplettFlugBerichtFuss &= "KRITISCH : Die Spannung der Zelle 4 befindet sich auf einen kritischen Stand." & vbCrLf
                If Schnellanalyse.Label176.Text = "JA" Then KomplettFlugBerichtFuss &= "KRITISCH : Die Spannung der Zelle 5 befindet sich auf einen kritischen Stand." & vbCrLf
                If Schnellanalyse.Label175.Text = "JA" Then KomplettFlugBerichtFuss &= "KRITISCH : Die Spannung der Zelle 6 befindet sich auf einen kritischen Stand." & vbCrLf
                ' The height excess uses pattern "###.0": 135.4 against a limit of 120 prints as
                ' "15.4".
                If Val(Schnellanalyse.Label54.Text) > var_MaxHoehe Then KomplettFlugBerichtFuss &= "HINWEIS : Die von ihnen festgelegte maximale Flughoehe wurde um " & Format(Val(Schnellanalyse.Label54.Text) - var_MaxHoehe, "###.0") & "m überschritten." & vbCrLf
                If Schnellanalyse.Label157.Text = "JA" Then KomplettFlugBerichtFuss &= "WARNUNG : Es wurde festgestellt das teilweise keine HomePoint-Koordinaten gesetzt wurden." & vbCrLf
                If Schnellanalyse.Label39.Text = "JA" Then KomplettFlugBerichtFuss &= "KRITISCH : Während des Fluges wurden Magnetfeldfehler festgestellt. " & vbCrLf
                If Schnellanalyse.Label34.Text = "JA" Then KomplettFlugBerichtFuss &= "KRITISCH : Während des Fluges wurden überhöhte Sinkgeschwindigkeiten festgestellt. " & vbCrLf

                If Schnellanalyse.Label88.Text = "JA" Then KomplettFlugBerichtFuss &= "WARNUNG : Es wurden überhöhte Akkutemperaturen festgestellt. " & vbCrLf
                If Schnellanalyse.Label35.Text = "JA" Then KomplettFlugBerichtFuss &= "WARNUNG : Es wurden zu kühle Akkutemperaturen festgestellt. " & vbCrLf
                If Schnellanalyse.Label96.Text = "JA" Then KomplettFlugBerichtFuss &= "KRITISCH : Es wurden hoch kritische Akkutemperaturen >69 festgestellt. " & vbCrLf
                If Schnellanalyse.Label92.Text = "JA" Then KomplettFlugBerichtFuss &= "KRITISCH : Es wurden auffällig kühle Akkutemperaturen <15 festgestellt. " & vbCrLf

                If Schnellanalyse.Label38.Text = "JA" Then KomplettFlugBerichtFuss &= "KRITISCH : Es wurden auffällige Zellspannungsdifferenzen festgestellt. " & vbCrLf
                If Schnellanalyse.Label42.Text = "JA" Then KomplettFlugBerichtFuss &= "WARNUNG : In den Flugdaten wurden Verbindungsabbrüche RC/Kopter festgestellt" & vbCrLf
                If Schnellanalyse.Label50.Text = "JA" Then KomplettFlugBerichtFuss &= "WARNUNG : In den Flugdaten wurden auffällige Prozessor(IMU) Temperaturen festgestellt. " & vbCrLf
                If Schnellanalyse.Label122.Text = "JA" Then KomplettFlugBerichtFuss &= "KRITISCH : Während des Fluges wurde das Kommando CSC am Controller durchgeführt. " & vbCrLf
                If Schnellanalyse.Label33.Text = "JA" Then KomplettFlugBerichtFuss &= "WARNUNG : Während des Fluges wurden Satelliten-Signalabbrüche festgestellt. " & vbCrLf

                ' The no-stick-movement note appears only when all six labels read 0, which also
                ' covers empty or non-numeric labels because Val gives 0 for them.
                If Val(Schnellanalyse.Label153.Text) = 0 And Val(Schnellanalyse.Label98.Text) = 0 And Val(Schnellanalyse.Label100.Text) = 0 And Val(Schnellanalyse.Label102.Text) = 0 And Val(Schnellanalyse.Label103.Text) = 0 And Val(Schnellanalyse.Label104.Text) = 0 Then KomplettFlugBerichtFuss &= "HINWEIS : Es wurden in der gesamten Flugphase keinerlei Stickbewegungen protokolliert!" & vbCrLf


                KomplettFlugBerichtFuss &= vbCrLf & "Alle Angaben ohne Gewähr! " & vbCrLf

                Schnellanalyse.Close()
            End If
        End With

        ' The flag is cleared after the row pass and the quick analysis, before the report text is
        ' assembled.
        T_Flag = 0


        'Zusammenstellung des Berichtes und Uebergabe des Flugberichtes an die Anzeige
        With Berichtanzeige
            ' The report form stays hidden while its text is rebuilt. The text is replaced here
            ' rather than appended, starting with a blank line.
            .Hide()
            .Bericht.Text = vbCrLf
            .Bericht.Text &= StrDup(92, "-") & vbCrLf
            .Bericht.Text &= Space(41) & "BASISDATEN" & vbCrLf
            .Bericht.Text &= StrDup(92, "-") & vbCrLf
            .Bericht.Text &= ""
            .Bericht.Text &= "App                        : DJI Go App " & vbCrLf
            .Bericht.Text &= "LogAnalyzer Version        : " & PRG_Version & vbCrLf
            .Bericht.Text &= "Firmware                   : " & Haubtansicht.FirmeWare.Text & vbCrLf
            ' db_Firmware is copied from the main view's firmware field.
            db_Firmware = Haubtansicht.FirmeWare.Text
            .Bericht.Text &= "Firmware Datum             : " & Haubtansicht.FirmwareDate.Text & vbCrLf
            .Bericht.Text &= "Flug vom                   : " & Format(Haubtansicht.DateTime.Text, "Long Date") & vbCrLf
            .Bericht.Text &= "Flugbericht erstellt am    : " & Format(Now, "long Date") & vbCrLf
            .Bericht.Text &= "Flugbericht von Logfile    : " & Haubtansicht.ToolStripStatusLabel1.Text & vbCrLf
            .Bericht.Text &= "mcID(SN)                   : " & Haubtansicht.MCID.Text & vbCrLf
            ' The record count leaves out the same nine rows the analysis window skips, so 100
            ' rows show as 91.
            .Bericht.Text &= "Anzahl Datensätze          : " & Format(AnzahlDatensaetze - 9, "####0") & vbCrLf
            .Bericht.Text &= "Fluggerätebezeichnung      : DJI MAVIC PRO" & vbCrLf
            .Bericht.Text &= "Datenbank Flugkennung      : " & Flugdatenkennung & vbCrLf
            .Bericht.Text &= vbCrLf

            ' The parts are joined in this order: base data, start header, event blocks from
            ' FlugberichtGo, mode and control changes, stick actions, then the footer with its
            ' notes.
            .Bericht.Text &= KomplettFlugBerichtHeader
            .Bericht.Text &= Haubtansicht.FlugberichtGo.Text

            .Bericht.Text &= StrDup(92, "-") & vbCrLf
            .Bericht.Text &= Space(37) & UCase("AKTIONEN/STEUERUNGSBEFEHLE") & vbCrLf
            .Bericht.Text &= StrDup(92, "-") & vbCrLf
            .Bericht.Text &= KomplettFlugBericht
            .Bericht.Text &= " " & vbCrLf
            .Bericht.Text &= " " & vbCrLf
            .Bericht.Text &= StrDup(92, "-") & vbCrLf
            .Bericht.Text &= Space(37) & UCase("Stickbewegungen") & vbCrLf
            .Bericht.Text &= StrDup(92, "-") & vbCrLf
            .Bericht.Text &= KomplettSteuerung
            .Bericht.Text &= " " & vbCrLf
            .Bericht.Text &= " " & vbCrLf

            .Bericht.Text &= KomplettFlugBerichtFuss
            .Bericht.Text &= vbCrLf
            .Bericht.Text &= " " & vbCrLf
            .Bericht.Text &= " " & vbCrLf
            .Bericht.Text &= StrDup(92, "-") & vbCrLf
            .Bericht.Text &= Space(35) & "Ende der Tiefenanalyse" & vbCrLf
            .Bericht.Text &= Space(39) & "Copyright ©2017" & vbCrLf
            .Bericht.Text &= StrDup(92, "-") & vbCrLf

            'Vorbereitung zur Ausgabe
            Dim RRMMJJ As String = Microsoft.VisualBasic.Right(Format(Haubtansicht.DateTime.Text, "short Date"), 4) & Microsoft.VisualBasic.Left(Format(Haubtansicht.DateTime.Text, "short Date"), 2) & Mid(Format(Haubtansicht.DateTime.Text, "short Date"), 4, 2) & Format(AnzahlDatensaetze - 9, "#####")
            ' db_Filename is the log name returned by FileOnly with ".csv" appended, while
            ' db_PfadLog keeps the full text of the status label.
            db_Filename = FileOnly(Haubtansicht.ToolStripStatusLabel1.Text, True) & ".csv"
            db_PfadLog = Haubtansicht.ToolStripStatusLabel1.Text

            ' The image path is MAPpfad followed by the date-and-count key and ".JPG".
            db_PfadBild = MAPpfad + RRMMJJ + ".JPG"
            ' Setting ZeigeNoBericht to True stops the form from being shown. The report text and
            ' the db_ fields are filled either way.
            If ZeigeNoBericht = False Then
                .Show()
            End If
        End With
    End Sub

End Module
