''' <summary>Datensatzanzeige über die Scrollbar und Fluganimation (Play/Pause/Stop, Range, Tempo).</summary>
Public Class WiedergabeTests

    ' Spalte → Label laut Kopf von LadeFlugdaten ("-" = nicht angezeigt)
    Private Const LabelNamen As String = "Ticks offSetTime flightTime Longitude Latitude gpsSats - - pressure vpsHeight relativeHeight - AccelX AccelY AccelZ Accel GyroX GyroY GyroZ gyro magX magY magZ magmod velN velE velD vel velH velGPSH Roll Pitch Yaw Yaw360 totalGyroZ magYaw distanceHP homepointlongitude homepointlatitude distanceTravelled directionOfTravelMag directionOfTravelTrue IMUtemp flyState flyStateString flycCommand flightAction nonGPSCause connectedToRC lowVoltage ControlModeSwitch ControlAileron ControlElevator ControlRudder ControlThrottle Volt1 Volt2 Volt3 Volt4 Volt5 Volt6 Current totalVolt batteryTemp VoltSpread Watts currentMin CurrentMax CurrentAvg VoltMin VoltMax VoltAvg WattMin WattMax WattAvg"

    ''' <summary>
    ''' The default forms and these globals keep their state across tests, so the existence check
    ''' and warning sound are turned off before loading, and range mode and masking are cleared
    ''' afterwards.
    ''' </summary>
    Private Shared Function Geladen() As Haubtansicht
        var_Existenzpruefung = "FALSE"
        var_WarntonEin = "FALSE"
        Gui.LadeLog("Flug1.csv")
        Dim h = Forms.Haubtansicht
        h.SetRange.Checked = False
        h.Chk_vertraulich.Checked = False
        Return h
    End Function

    <Fact>
    Public Sub ScrollbarZeigtDatensatzInLabelsUndKarteMitWarnfarbeUndMaske()
        Gui.Run(Sub()
                    Dim h = Geladen()
                    h.HScrollBar1.Value = 25
                    Dim Feld = File.ReadAllLines(Gui.Datenpfad("Flug1.csv"))(25).Split(","c)
                    Dim Namen = LabelNamen.Split(" "c)
                    For i = 0 To 74
                        ' Each named column must match the text of its Lab_ label, which is
                        ' searched for in all nested controls; a missing label makes Find(...)(0)
                        ' throw.
                        If Namen(i) <> "-" Then Assert.True(Feld(i) = h.Controls.Find("Lab_" & Namen(i), True)(0).Text, "Spalte " & i)
                    Next
                    Assert.Equal("25", h.Label111.Text)
                    ' Row 25 turns the Volt3 label red; at row 26 it must go back to Transparent,
                    ' and BigMap's Label17 must take on Label12's color.
                    Assert.Equal(Color.Red, h.Lab_Volt3.BackColor)
                    With Forms.BigMap
                        Assert.Equal("3.30", .Label16.Text)
                        Assert.Equal(Color.Red, .Label17.BackColor)
                        Assert.Equal("50.102000", .Label221.Text)
                        Assert.Equal("120.0", .Label217.Text)
                        Assert.Equal("240.0", .Label34.Text)
                    End With
                    h.HScrollBar1.Value = 26
                    Assert.Equal(Color.Transparent, h.Lab_Volt3.BackColor)
                    Assert.Equal(Forms.BigMap.Label12.BackColor, Forms.BigMap.Label17.BackColor)

                    ' vertraulich: Koordinaten bleiben maskiert, der Rest folgt
                    h.Chk_vertraulich.Checked = True
                    ' Masking applies to the next record shown: at row 30 the coordinates become
                    ' 15 "#", while flightTime still shows 25000.
                    h.HScrollBar1.Value = 30
                    Assert.Equal("###############", h.Lab_Longitude.Text)
                    Assert.Equal("###############", h.Lab_homepointlatitude.Text)
                    Assert.Equal("25000", h.Lab_flightTime.Text)
                    h.Chk_vertraulich.Checked = False
                    ' Unchecking the box restores the coordinates at once, without moving the
                    ' scrollbar.
                    Assert.Equal("8.502500", h.Lab_Longitude.Text)

                    ' leere Höhe (vor dem Start) darf den Vergleich > 0.5 nicht werfen lassen
                    h.Lab_relativeHeight.Text = ""
                    ' Only the label text changes and no record is loaded; Controller's Label279
                    ' must stay Transparent and nothing may throw.
                    Assert.Equal(Color.Transparent, Forms.Controller.Label279.BackColor)
                End Sub)
    End Sub

    <Fact>
    Public Sub PlayUeberRangeEndetAmRangeendeUndGibtRangeFrei()
        Gui.Run(Sub()
                    Dim h = Geladen()
                    Forms.BigMap.Show()
                    Dim Gesehen As New List(Of Integer)
                    Dim Merken As EventHandler = Sub(s, e) Gesehen.Add(h.HScrollBar1.Value)
                    h.Button1.Text = "10"
                    h.Button2.Text = "27"
                    ' Button1 and Button2 hold the range start and end as text; SetRange jumps to
                    ' the start, 10.
                    h.SetRange.PerformClick()
                    Assert.Equal(10, h.HScrollBar1.Value)
                    AddHandler h.HScrollBar1.ValueChanged, Merken
                    var_Step = 5
                    h.ToolStripButton3.PerformClick()
                    ' With var_Step 5, playback goes 10 to 15, 20 and 25, then stops at the range
                    ' end 27 rather than 30.
                    Assert.Equal({15, 20, 25, 27}, Gesehen)
                    Assert.Equal("27", h.Label114.Text)
                    Assert.Equal("27/27", Forms.BigMap.ToolStripStatusLabel1.Text)
                    Assert.True(h.SetRange.Enabled And h.Button1.Enabled And h.Button2.Enabled)
                    Assert.True(AniStop And Not AniPause And Not Animation)

                    ' Zeitlupe 1/30: ein Datensatz je Schritt, 300 ms Pause; nach dem Ende beginnt Play am Range-Anfang
                    Gesehen.Clear()
                    h.Button1.Text = "20"
                    h.Button2.Text = "23"
                    var_Step = 300
                    Dim Uhr = Diagnostics.Stopwatch.StartNew()
                    h.ToolStripButton3.PerformClick()
                    Assert.Equal({20, 21, 22, 23}, Gesehen)
                    ' Four records from 20 to 23 leave three 300 ms pauses, hence at least 900 ms.
                    Assert.True(Uhr.ElapsedMilliseconds >= 900)
                    RemoveHandler h.HScrollBar1.ValueChanged, Merken
                    ' var_Step and SetRange are shared state, so they are reset for the tests that
                    ' follow.
                    var_Step = 5
                    h.SetRange.Checked = False
                End Sub)
    End Sub

    <Fact>
    Public Sub PauseHaeltPositionUndPlaySetztDortFortStopBeginntVorn()
        Gui.Run(Sub()
                    Dim h = Geladen()
                    Forms.BigMap.Show()
                    Forms.FlugDiagramm.Show()
                    var_Step = 1
                    Dim Gesehen As New List(Of Integer)
                    Dim Merken As EventHandler = Sub(s, e)
                                                     Gesehen.Add(h.HScrollBar1.Value)
                                                     ' Pauses playback from inside it, through BigMap's
                                                     ' Button2, once record 15 is shown.
                                                     If h.HScrollBar1.Value = 15 Then Forms.BigMap.Button2.PerformClick()
                                                 End Sub
                    h.HScrollBar1.Value = 20
                    ' The handler is attached after the jump to 20, so that value is not recorded.
                    AddHandler h.HScrollBar1.ValueChanged, Merken
                    h.BeendeFluiganimationToolStripMenuItem.PerformClick()
                    Forms.FlugDiagramm.Button4.PerformClick()
                    Assert.Equal(15, h.HScrollBar1.Value)
                    Assert.True(AniPause And Not AniStop And Not Animation And h.SetRange.Enabled)
                    h.StarteFluganimationToolStripMenuItem.PerformClick()
                    RemoveHandler h.HScrollBar1.ValueChanged, Merken
                    ' Trace: stopping moves from 20 to 1, FlugDiagramm's Button4 plays 2 to 15 and
                    ' the handler pauses there, then the menu's play resumes at 16 and runs to 40,
                    ' giving exactly 1 to 40.
                    Assert.Equal(Enumerable.Range(1, 40), Gesehen)
                    Assert.True(AniStop And Not Animation)
                    var_Step = 5
                End Sub)
    End Sub

    <Fact>
    Public Sub ScrollbarReichtBisZumLetztenDatensatz_KuerzeresLogDanachOhneFehler()
        Dim Zeilen = File.ReadAllLines(Gui.Datenpfad("Flug1.csv"))
        Dim Lang = Path.Combine(Path.GetTempPath(), "Lang.csv")
        ' Keeps the header and repeats the data rows three times, so this log has three times as
        ' many records as Flug1.csv.
        File.WriteAllText(Lang, String.Join(vbCrLf, {Zeilen(0)}.Concat(Enumerable.Repeat(Zeilen.Skip(1), 3).SelectMany(Function(z) z))) & vbCrLf)
        Gui.Run(Sub()
                    Dim h = Geladen()
                    ' der Nutzer erreicht mit Maus und Pfeilen höchstens Maximum - LargeChange + 1
                    Assert.Equal(AnzahlDatensaetze, h.HScrollBar1.Maximum - h.HScrollBar1.LargeChange + 1)
                    h.HScrollBar1.Value = AnzahlDatensaetze
                    ' The highest value the scrollbar can take shows the last line of the file.
                    Assert.Equal(Zeilen(40).Split(","c)(0), h.Lab_Ticks.Text)
                    ' weit hinten im langen Log, dann das kürzere laden: Maximum kappt Value über dessen Ende
                    Gui.LadeLog(Lang)
                    ' This is beyond the end of Flug1.csv; reloading Flug1.csv must not throw and
                    ' must leave the scrollbar at 1.
                    h.HScrollBar1.Value = 120
                    Gui.LadeLog("Flug1.csv")
                    Assert.Equal(1, h.HScrollBar1.Value)
                End Sub)
    End Sub

End Class
