' Copies telemetry values from labels on the main window onto the other windows (BigMap, Energie,
' Controller, Antrieb, FlugDiagramm). It also colors labels whose readings cross limits held in
' the var_ setting strings, and plays the warning sound when that is switched on. Data moves
' through TextChanged handlers: any code that sets a label's text fires the copy and the limit
' check, so the other windows only see values that change. LiveFensterFuellen calls those handlers
' directly to fill a window that has just opened. The other handlers open windows from menus and
' the toolbar, set the replay step, manage a start and end range picked with the scroll bar, and
' pass toolbar enabled states on to BigMap and FlugDiagramm.
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Media
Imports System.Math

Partial Public Class Haubtansicht
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Val reads only the leading number of the text. Text of 0, or text that is not a number,
    ''' skips the limit check and keeps the previous color. Example with var_minZellspannung "3.5":
    ''' "3.41" turns both labels red and may sound the warning, while "3.62" clears them.
    ''' </summary>
    Private Sub Lab_Volt2_TextChanged(sender As Object, e As EventArgs) Handles Lab_Volt2.TextChanged
        BigMap.Label14.Text = Lab_Volt2.Text
        ' Created is this form's own Control.Created. Text changes made before the form's handle
        ' exists therefore do not write into Energie.
        If Created Then Energie.Label198.Text = Lab_Volt2.Text
        If Val(Lab_Volt2.Text) > 0 Then
            If Val(Lab_Volt2.Text) < Val(var_minZellspannung) Then
                Lab_Volt2.BackColor = Color.Red
                BigMap.Label15.BackColor = Color.Red
                ' The warning switch is a string compared case-insensitively with "TRUE";
                ' WarntonButton_Click sets it. Background play returns at once, and every
                ' qualifying text change starts the sound again.
                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If
            Else
                Lab_Volt2.BackColor = Color.Transparent
                ' Label12's background on BigMap is used as the neutral color to restore.
                BigMap.Label15.BackColor = BigMap.Label12.BackColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like the cell 2 handler, but for cell 3, BigMap labels 16 and 17, and Energie's
    ''' Label196.
    ''' </summary>
    Private Sub Lab_Volt3_TextChanged(sender As Object, e As EventArgs) Handles Lab_Volt3.TextChanged
        BigMap.Label16.Text = Lab_Volt3.Text
        If Created Then Energie.Label196.Text = Lab_Volt3.Text
        If Val(Lab_Volt3.Text) > 0 Then
            If Val(Lab_Volt3.Text) < Val(var_minZellspannung) Then
                Lab_Volt3.BackColor = Color.Red
                BigMap.Label17.BackColor = Color.Red
                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If
            Else
                Lab_Volt3.BackColor = Color.Transparent
                BigMap.Label17.BackColor = BigMap.Label12.BackColor
            End If
        End If
    End Sub

    Private Sub Lab_currentMin_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Lab_currentMin.TextChanged


    End Sub

    Private Sub Lab_Watts_TextChanged(sender As Object, e As EventArgs) Handles Lab_Watts.TextChanged
        ' BigMap only gets the value while it is visible. A value that arrives while BigMap is
        ' hidden shows up there at the next change.
        If BigMap.Visible Then
            BigMap.Label38.Text = Lab_Watts.Text
        End If
    End Sub

    Private Sub Lab_Yaw_TextChanged(sender As Object, e As EventArgs) Handles Lab_Yaw.TextChanged
        BigMap.YawBuffer.Text = Val(Lab_pressure.Text)
        ' angle is a shared field fed from the yaw text. Non-numeric text gives 0.
        angle = Val(Lab_Yaw.Text)
        If Not Draufsicht.IsDisposed Then
            If Draufsicht.Visible Then
                With Draufsicht
                End With
            End If
        End If
    End Sub

    Private Sub Lab_flyStateString_TextChanged(sender As Object, e As EventArgs) Handles Lab_flyStateString.TextChanged

    End Sub

    Private Sub ControllerRCToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ControllerRCToolStripMenuItem1.Click
        Controller.Show()
    End Sub

    Private Sub Lab_ControlThrottle_TextChanged(sender As Object, e As EventArgs) Handles Lab_ControlThrottle.TextChanged
        ' Each stick handler passes its raw text to Controller.ZeigeStick, together with its own
        ' two progress bar and label pairs. It also copies the text onto a matching label in
        ' Antrieb.
        Controller.ZeigeStick(Lab_ControlThrottle.Text, Controller.ProgressBar13, Controller.Label440, Controller.ProgressBar10, Controller.Label441)
        Antrieb.Label132.Text = Lab_ControlThrottle.Text
    End Sub

    Private Sub Lab_ControlRudder_TextChanged(sender As Object, e As EventArgs) Handles Lab_ControlRudder.TextChanged
        Controller.ZeigeStick(Lab_ControlRudder.Text, Controller.ProgressBar11, Controller.Label445, Controller.ProgressBar12, Controller.Label444)
        Antrieb.Label33.Text = Lab_ControlRudder.Text
    End Sub

    Private Sub Lab_ControlAileron_TextChanged(sender As Object, e As EventArgs) Handles Lab_ControlAileron.TextChanged
        Controller.ZeigeStick(Lab_ControlAileron.Text, Controller.ProgressBar6, Controller.Label446, Controller.ProgressBar7, Controller.Label447)
        Antrieb.Label116.Text = Lab_ControlAileron.Text
    End Sub

    Private Sub Lab_ControlModeSwitch_TextChanged(sender As Object, e As EventArgs) Handles Lab_ControlModeSwitch.TextChanged
        Controller.PMode.Text = Lab_ControlModeSwitch.Text
        Antrieb.Label12.Text = Lab_ControlModeSwitch.Text
    End Sub

    ''' <summary>
    ''' Hands the shown record to a live window that has just opened: the handlers below pass values
    ''' on only when they change.
    ''' </summary>
    Friend Sub LiveFensterFuellen()
        ' Passing Nothing works because none of the handlers shown here read sender or e. Each one
        ' pushes its label's current text again and reapplies its limit colors, so a value already
        ' below a limit can sound the warning again.
        Lab_relativeHeight_TextChanged(Nothing, Nothing)
        Lab_distanceHP_TextChanged(Nothing, Nothing)
        Lab_distanceTravelled_TextChanged(Nothing, Nothing)
        Lab_pressure_TextChanged(Nothing, Nothing)
        Lab_flyState_TextChanged(Nothing, Nothing)
        Lab_connectedToRC_TextChanged(Nothing, Nothing)
        Lab_ControlModeSwitch_TextChanged(Nothing, Nothing)
        Lab_ControlThrottle_TextChanged(Nothing, Nothing)
        Lab_ControlRudder_TextChanged(Nothing, Nothing)
        Lab_ControlAileron_TextChanged(Nothing, Nothing)
        Lab_ControlElevator_TextChanged(Nothing, Nothing)
        Lab_Volt1_TextChanged(Nothing, Nothing)
        Lab_Volt2_TextChanged(Nothing, Nothing)
        Lab_Volt3_TextChanged(Nothing, Nothing)
        Lab_Volt4_TextChanged(Nothing, Nothing)
        Lab_Volt5_TextChanged(Nothing, Nothing)
        Lab_Volt6_TextChanged(Nothing, Nothing)
        Lab_batteryTemp_TextChanged(Nothing, Nothing)
        Lab_totalVolt_TextChanged(Nothing, Nothing)
        Lab_VoltSpread_TextChanged(Nothing, Nothing)
    End Sub

    Private Sub Lab_ControlElevator_Click(sender As Object, e As EventArgs) Handles Lab_ControlElevator.Click

    End Sub

    Private Sub Lab_flyState_TextChanged(sender As Object, e As EventArgs) Handles Lab_flyState.TextChanged
        ' Only a numeric fly state of exactly 15 marks Label341 green. Every other value,
        ' including non-numeric text (Val gives 0), clears it.
        If Val(Lab_flyState.Text) = 15 Then
            Controller.Label341.BackColor = Color.LimeGreen
        Else
            Controller.Label341.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub Lab_connectedToRC_TextChanged(sender As Object, e As EventArgs) Handles Lab_connectedToRC.TextChanged
        ' The match is exact and case-sensitive. Any other text, including an empty one, shows the
        ' red "No Connected" state.
        If Lab_connectedToRC.Text = "Connected" Then
            Controller.connected.Text = "Connected"
            Controller.connected.BackColor = Color.LimeGreen
        Else
            Controller.connected.Text = "No Connected"
            Controller.connected.BackColor = Color.Red
        End If
    End Sub

    Private Sub ToolStripButton17_Click(sender As Object, e As EventArgs) Handles ToolStripButton17.Click
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
    End Sub

    Private Sub Lab_Yaw_Click(sender As Object, e As EventArgs) Handles Lab_Yaw.Click
    End Sub

    Private Sub Lab_ControlAileron_Click(sender As Object, e As EventArgs) Handles Lab_ControlAileron.Click
    End Sub

    Private Sub Lab_ControlElevator_TextChanged(sender As Object, e As EventArgs) Handles Lab_ControlElevator.TextChanged
        Controller.ZeigeStick(Lab_ControlElevator.Text, Controller.ProgressBar2, Controller.Label443, Controller.ProgressBar9, Controller.Label442)
        Antrieb.Label124.Text = Lab_ControlElevator.Text
    End Sub

    Private Sub Lab_Yaw360_TextChanged(sender As Object, e As EventArgs) Handles Lab_Yaw360.TextChanged
    End Sub

    Private Sub Lab_vel_Click(sender As Object, e As EventArgs) Handles Lab_vel.Click
    End Sub

    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        ' Acts as a toggle. Close disposes a form that was opened with Show, and the default
        ' instance is created again on the next Show.
        If Controller.Visible Then
            Controller.Close()
        Else
            Controller.Show()
            Controller.BringToFront()
        End If
    End Sub

    Private Sub Lab_flightAction_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Lab_flightAction_TextChanged(sender As Object, e As EventArgs) Handles Lab_flightAction.TextChanged
        ' The warning sound plays only for these exact action names. Every other action, and an
        ' empty string, does nothing.
        Select Case Lab_flightAction.Text
            Case "WARNING_POWER_GOHOME", "WARNING_POWER_LANDING", "SMART_POWER_GOHOME", "SMART_POWER_LANDING", "LOW_VOLTAGE_LANDING", "LOW_VOLTAGE_GOHOME", "SERIOUS_LOW_VOLTAGE_LANDING"
                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If
            Case Else
        End Select
    End Sub

    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll
        ' The format gives a whole number with at least one digit. Update repaints the label right
        ' away, so it follows the thumb while it is dragged.
        Label114.Text = Format(HScrollBar1.Value, "#######0")
        Label114.Update()
    End Sub

    Private Sub ToolStripButton19_Click(sender As Object, e As EventArgs) Handles ToolStripButton19.Click
        Energie.Show()
        Energie.BringToFront()
    End Sub

    Private Sub ToolStripButton20_Click(sender As Object, e As EventArgs) Handles ToolStripButton20.Click
        Antrieb.Show()
        Antrieb.BringToFront()
    End Sub

    Private Sub SchnellanalyseToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SchnellanalyseToolStripMenuItem1.Click
        ' With no loaded records the quick analysis window is not opened.
        If AnzahlDatensaetze < 1 Then
            Exit Sub
        End If
        Schnellanalyse.Show()
    End Sub

    Private Sub ToolStripButton21_Click(sender As Object, e As EventArgs) Handles ToolStripButton21.Click
        FlugDiagramm.Show()
        FlugDiagramm.BringToFront()
    End Sub

    Private Sub Lab_batteryTemp_Click(sender As Object, e As EventArgs) Handles Lab_batteryTemp.Click

    End Sub

    Private Sub Lab_avgCurrent_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Lab_avgCurrent_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Lab_lowVoltage_Click(sender As Object, e As EventArgs) Handles Lab_lowVoltage.Click

    End Sub

    Private Sub Lab_lowVoltage_TextChanged(sender As Object, e As EventArgs) Handles Lab_lowVoltage.TextChanged

    End Sub

    Private Sub Lab_totalVolt_TextChanged(sender As Object, e As EventArgs) Handles Lab_totalVolt.TextChanged
        If Created Then Energie.Label166.Text = Lab_totalVolt.Text
        If Val(Lab_totalVolt.Text) > 0 Then
            ' The pack limit is the minimum cell voltage plus 3. Example: minimum "3.5" gives 6.5,
            ' so a total of 6.4 turns red and 6.6 clears. Zero or non-numeric text leaves the
            ' color unchanged.
            If Val(Lab_totalVolt.Text) < Val(var_minZellspannung) + 3 Then
                Lab_totalVolt.BackColor = Color.Red
                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If
            Else
                Lab_totalVolt.BackColor = Color.Transparent
            End If
        End If
    End Sub

    Private Sub Lab_voltSpread_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Lab_VoltSpread_TextChanged(sender As Object, e As EventArgs) Handles Lab_VoltSpread.TextChanged
        If Created Then Energie.Label230.Text = Lab_VoltSpread.Text
        ' Zero or non-numeric spread keeps the previous color. The warning band W1..W2 is tested
        ' before the critical band K1..K2, so where the bands overlap, orange wins. Example with W
        ' 0.1..0.2 and K 0.2..1.0: 0.2 gives orange, 0.25 gives red, 1.5 gives transparent.
        If Val(Lab_VoltSpread.Text) <> 0 Then
            Dim z As Double = Val(Lab_VoltSpread.Text)
            If z >= Val(var_maxZellspannungsunterschiedW1) AndAlso z <= Val(var_maxZellspannungsunterschiedW2) Then
                Lab_VoltSpread.BackColor = Color.Orange
                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If
            ElseIf z >= Val(var_maxZellspannungsunterschiedK1) AndAlso z <= Val(var_maxZellspannungsunterschiedK2) Then
                Lab_VoltSpread.BackColor = Color.Red
                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If
            Else
                Lab_VoltSpread.BackColor = Color.Transparent
            End If
        End If
    End Sub

    Private Sub ToolStripButton24_Click(sender As Object, e As EventArgs) Handles ToolStripButton24.Click
        ' The window opens only when more than one record is loaded. Otherwise a message says that
        ' no log file has been loaded yet.
        If AnzahlDatensaetze > 1 Then
            Schnellanalyse.Show()
            Schnellanalyse.BringToFront()
        Else
            MsgBox("Es wurde noch keine Logdatei geladen!", vbOKOnly + vbInformation, "Funktionsaufruf fehlgeschlagen")
        End If
    End Sub

    Private Sub Lab_baroAltitude_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Lab_baroAltitude_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Lab_gpsAltitude_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Lab_gpsAltitude_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Lab_relativeHeight_Click(sender As Object, e As EventArgs) Handles Lab_relativeHeight.Click

    End Sub

    Private Sub Lab_distanceHP_Click(sender As Object, e As EventArgs) Handles Lab_distanceHP.Click

    End Sub

    Private Sub Lab_distanceHP_TextChanged(sender As Object, e As EventArgs) Handles Lab_distanceHP.TextChanged
        BigMap.Label34.Text = Lab_distanceHP.Text
        If FlugDiagramm.Visible Then
            ' Int cuts off the fraction before formatting, so 123.9 shows as "123". The label text
            ' is only written while FlugDiagramm is visible, but the color lines below run in both
            ' cases.
            FlugDiagramm.Label8.Text = Format(Int(Val(Lab_distanceHP.Text)), "###0")
        End If
        ' A distance of 0 or above the limit var_maxDistanceHP is handled here. Example with limit
        ' "500": 620 turns orange on all three labels, 480 restores the neutral colors, and 0
        ' leaves them as they were.
        If Val(Lab_distanceHP.Text) > 0 Then
            If Val(Lab_distanceHP.Text) > Val(var_maxDistanceHP) Then
                Lab_distanceHP.BackColor = Color.Orange
                BigMap.Label35.BackColor = Lab_distanceHP.BackColor
                FlugDiagramm.Label8.ForeColor = Color.Orange
            Else
                Lab_distanceHP.BackColor = Color.Transparent
                BigMap.Label35.BackColor = BigMap.Label20.BackColor
                FlugDiagramm.Label8.ForeColor = Color.White
            End If
        End If
    End Sub

    Private Sub Lab_distanceTraveled_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Lab_vpsHeight_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Lab_vpsHeight_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Lab_baroAltitude_FontChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub ToolStripButton16_Click(sender As Object, e As EventArgs) Handles ToolStripButton16.Click
        Settings.Show()
        Settings.BringToFront()
    End Sub

    Private Sub AkkuToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AkkuToolStripMenuItem1.Click
        Energie.Show()
    End Sub

    Private Sub AntriebToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AntriebToolStripMenuItem1.Click
        Antrieb.Show()
    End Sub

    Private Sub HöheUndEntfernungToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HöheUndEntfernungToolStripMenuItem1.Click
        FlugDiagramm.Show()
    End Sub

    Private Sub InfoÜberGPSLocAnalyzerMavicToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.Click
        Info.Show()
    End Sub

    Private Sub FeedbackSendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackSendenToolStripMenuItem.Click
        OeffneAdresse("https://www.feedback.example/kontakte.php")
    End Sub

    Private Sub NormalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NormalToolStripMenuItem.Click
        ' Each speed menu item sets var_Step and shows the matching factor text. This one sets 2,
        ' the others set 5, 30 and 1. The captions come from the code, not from the menu item
        ' names.
        var_Step = 2
        Geschw.Text = "Schnell 2x"
    End Sub

    Private Sub LangsamToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LangsamToolStripMenuItem.Click
        var_Step = 5
        Geschw.Text = "Schneller 5x"
    End Sub

    Private Sub TurboToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TurboToolStripMenuItem.Click
        var_Step = 30
        Geschw.Text = "Turbo 30x"
    End Sub

    Private Sub AnalyseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnalyseToolStripMenuItem.Click
        var_Step = 1
        Geschw.Text = "Analyse 1x"
    End Sub

    Private Sub ToolStripButton23_Click(sender As Object, e As EventArgs) Handles ToolStripButton23.Click
        ' Clears the shared report strings and flags so the detailed analysis starts from an empty
        ' state, and sets AnalyseMode to 1 for it.
        AnalyseMode = 1
        ListView3.Clear()
        T_Flag = 0
        var_AnalyseArt = 0
        FlugProtokoll = True
        KomplettFlugBericht = ""
        KomplettFlugBerichtHeader = ""
        KomplettFlugBerichtFuss = ""
        FlugberichtGo.Text = ""
        KomplettSteuerung = ""
        ' The wait cursor stays on for the whole synchronous analysis call below.
        UseWaitCursor = True

        Analyse.DetailiertenAnalyseberichtErstellenGo(AnzahlDatensaetze)
        ' If the analysis produced neither report text nor text in FlugberichtGo, a fallback
        ' message takes the place of the report.
        If KomplettFlugBericht = "" And FlugberichtGo.Text = "" Then
            KomplettFlugBericht = "Es konnten kein Flugbericht erstellt werden da nicht genügend Daten zur Verfügung standen!" + vbCrLf + vbCrLf + vbTab + "FERTIG"
        End If
        UseWaitCursor = False
    End Sub

    Private Sub ToolStripButton27_Click(sender As Object, e As EventArgs) Handles ToolStripButton27.Click
        ' The database window needs at least one loaded record.
        If AnzahlDatensaetze < 1 Then Exit Sub
        DBFormular.Show()
        DBFormular.BringToFront()
    End Sub

    Private Sub Lab_FlugUhrzeit_Click(sender As Object, e As EventArgs) Handles Lab_FlugUhrzeit.Click

    End Sub

    Private Sub Lab_velD_TextChanged(sender As Object, e As EventArgs) Handles Lab_velD.TextChanged

        BigMap.Label40.Text = Lab_velD.Text
        ' This handler has no check for values above zero, so 0 or negative sink rates clear the
        ' color (unless the limit itself is negative). Example with limit "3": 4.2 turns red and
        ' may sound the warning.
        If Val(Lab_velD.Text) > Val(var_maxSinkgeschwindigkeit) Then
            Lab_velD.BackColor = Color.Red
            BigMap.Label41.BackColor = Lab_velD.BackColor
            If UCase(var_WarntonEin) = "TRUE" Then
                My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
            End If
        Else
            Lab_velD.BackColor = Color.Transparent
            BigMap.Label41.BackColor = BigMap.Label20.BackColor
        End If
    End Sub

    Private Sub Lab_gpsSats_Click(sender As Object, e As EventArgs) Handles Lab_gpsSats.Click

    End Sub

    Private Sub Lab_IMUTemp_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Lab_IMUtemp_TextChanged(sender As Object, e As EventArgs) Handles Lab_IMUtemp.TextChanged
        ' Only temperatures inside the inclusive band W1..W2 are flagged. Values on either side of
        ' it, including 0 from non-numeric text, are shown transparent.
        Dim T As Double = Val(Lab_IMUtemp.Text)
        If T >= Val(var_maxIMUTemperaturW1) AndAlso T <= Val(var_maxIMUTemperaturW2) Then
            Lab_IMUtemp.BackColor = Color.OrangeRed
            If UCase(var_WarntonEin) = "TRUE" Then
                My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
            End If
        Else
            Lab_IMUtemp.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub Lab_magMod_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Lab_magmod_TextChanged(sender As Object, e As EventArgs) Handles Lab_magmod.TextChanged
        BigMap.Label42.Text = Lab_magmod.Text
        Dim z As Double = Val(Lab_magmod.Text)
        ' Here the band W1..W2 is the normal range. Values outside it are flagged only when above
        ' 0, and zero or negative values keep the previous color. Example with band 0.9..1.1: 1.0
        ' is neutral, 1.3 is flagged, 0 is left unchanged.
        If z >= Val(var_MagnetfeldFehlerW1) AndAlso z <= Val(var_MagnetfeldFehlerW2) Then
            Lab_magmod.BackColor = Color.Transparent
            BigMap.Label43.BackColor = BigMap.Label20.BackColor
        Else
            If Val(Lab_magmod.Text) > 0 Then
                Lab_magmod.BackColor = Color.OrangeRed
                BigMap.Label43.BackColor = Lab_magmod.BackColor
                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If
            End If
        End If
    End Sub

    Private Sub Lab_Volt2_Click(sender As Object, e As EventArgs) Handles Lab_Volt2.Click

    End Sub

    Private Sub Lab_totalVolt_Click(sender As Object, e As EventArgs) Handles Lab_totalVolt.Click

    End Sub

    Private Sub EinstellungenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EinstellungenToolStripMenuItem.Click
        Settings.Show()
    End Sub

    Private Sub StatusStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked
    End Sub

    Private Sub StatusStrip1_Resize(sender As Object, e As EventArgs) Handles StatusStrip1.Resize
        StatusStrip1.Update()
    End Sub

    Private Sub SetRange_Click(sender As Object, e As EventArgs) Handles SetRange.Click

        ' Keeps Button1 as the lower bound by swapping the texts when needed, then moves the
        ' scroll bar to the start. Val of empty text is 0. The value must lie within the scroll
        ' bar's Minimum..Maximum, or the assignment throws.
        If Val(Button2.Text) < Val(Button1.Text) Then
            Dim t As String = Button1.Text
            Button1.Text = Button2.Text
            Button2.Text = t
        End If
        HScrollBar1.Value = Val(Button1.Text)
    End Sub

    Private Sub SetRange_CheckedChanged(sender As Object, e As EventArgs) Handles SetRange.CheckedChanged
        ' Switching range mode in either direction stops a running animation and leaves it paused.
        AniStop = False
        AniPause = True
        Animation = False

        ' In range mode the start and end buttons and the position label Label114 are shown, and
        ' the two normal counters are hidden. Leaving range mode reverses this.
        If SetRange.Checked Then
            Button1.Visible = True
            Button2.Visible = True
            Label111.Visible = False
            Label113.Visible = False
            Label114.Visible = True
        Else
            Button1.Visible = False
            Button2.Visible = False
            Label111.Visible = True
            Label113.Visible = True
            Label114.Visible = False
        End If
    End Sub

    Private Sub TextBox1_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub TextBox1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TextBox2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub TextBox2_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub WarntonButton_Click(sender As Object, e As EventArgs) Handles WarntonButton.Click
        ' The switch is stored as the string "TRUE" or "FALSE", which every sound check in this
        ' class reads through UCase.
        If WarntonButton.Checked Then
            var_WarntonEin = "TRUE"
        Else
            var_WarntonEin = "FALSE"
        End If
    End Sub

    Private Sub DatenbankAktivierenToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SetAniStart_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub SetAniStart_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SetAniEnde_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub SetAniEnde_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Takes the current scroll position as the start, then keeps the start at or below the
        ' end. Example: end "100" with the thumb at 250 gives start "250", which is swapped to
        ' start "100" and end "250", and the thumb jumps back to 100.
        Button1.Text = Format(HScrollBar1.Value, "######0")
        If Val(Button2.Text) < Val(Button1.Text) Then
            Dim t As String = Button1.Text
            Button1.Text = Button2.Text
            Button2.Text = t
        End If
        HScrollBar1.Value = Val(Button1.Text)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Takes the current scroll position as the end, keeps the range in order in the same way,
        ' and moves the thumb back to the start.
        Button2.Text = Format(HScrollBar1.Value, "######0")
        If Val(Button2.Text) < Val(Button1.Text) Then
            Dim t As String = Button1.Text
            Button1.Text = Button2.Text
            Button2.Text = t
        End If
        HScrollBar1.Value = Val(Button1.Text)
    End Sub

    Private Sub Label111_Click(sender As Object, e As EventArgs) Handles Label111.Click
    End Sub

    Private Sub Label111_TextChanged(sender As Object, e As EventArgs) Handles Label111.TextChanged
        ' BigMap's status shows position and total while BigMap is visible. In range mode it shows
        ' the scroll position and the range end instead.
        If BigMap.Visible Then
            If SetRange.Checked = False Then
                BigMap.ToolStripStatusLabel1.Text = Label111.Text + "/" + Label113.Text
            Else
                BigMap.ToolStripStatusLabel1.Text = Label114.Text + "/" + Button2.Text
            End If
        End If
    End Sub

    Private Sub ToolStripButton3_EnabledChanged(sender As Object, e As EventArgs) Handles ToolStripButton3.EnabledChanged
        ' Each of these three handlers passes one toolbar button's enabled state on to the
        ' matching buttons on BigMap and FlugDiagramm, so they follow the main toolbar.
        BigMap.Button1.Enabled = ToolStripButton3.Enabled
        FlugDiagramm.Button4.Enabled = ToolStripButton3.Enabled
    End Sub

    Private Sub ToolStripButton5_EnabledChanged(sender As Object, e As EventArgs) Handles ToolStripButton5.EnabledChanged
        BigMap.Button2.Enabled = ToolStripButton5.Enabled
        FlugDiagramm.Button2.Enabled = ToolStripButton5.Enabled
    End Sub

    Private Sub ToolStripButton4_EnabledChanged(sender As Object, e As EventArgs) Handles ToolStripButton4.EnabledChanged
        BigMap.Button3.Enabled = ToolStripButton4.Enabled
        FlugDiagramm.Button3.Enabled = ToolStripButton4.Enabled
    End Sub

    Private Sub Label225_Click(sender As Object, e As EventArgs) Handles Label225.Click
    End Sub

    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        ' Acts as a toggle. Before showing the energy statistics dialog, the other four statistics
        ' dialogs are hidden so that only one is open. Update repaints at once.
        If Statistikabfragedialog.Visible = False Then
            If StatistkAntriebDialog.Visible Then StatistkAntriebDialog.Visible = False
            If StatistikabfrageStreckenDialog.Visible Then StatistikabfrageStreckenDialog.Visible = False
            If StatistikabfrageSontigeDialog.Visible Then StatistikabfrageSontigeDialog.Visible = False
            If StatistkSteuerungDialog.Visible Then StatistkSteuerungDialog.Visible = False
            Statistikabfragedialog.Visible = True
            Statistikabfragedialog.BringToFront()
            Statistikabfragedialog.Update()
        Else
            Statistikabfragedialog.Visible = False
            Statistikabfragedialog.Update()
        End If
    End Sub

    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click
        Geschwindigkeit.Show()
    End Sub

    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        Dim antwort As String
        ' The button only shows a notice that this function is not available.
        antwort = MsgBox("In dieser Version nicht verfügbar da die Motordaten nicht in den Flugdaten enthalten sind!", MsgBoxStyle.OkCancel, "Hinweis zur Funktion")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Each checked box opens its own statistics window, so several can open together. The
        ' dialog is then hidden whatever was chosen.
        If CheckBox1.Checked Then
            StatistikEnergie.Show()
        End If
        If CheckBox2.Checked Then
            StatistikWatt.Show()
        End If
        If CheckBox3.Checked Then
            zellspannungsunterschied.Show()
        End If
        Statistikabfragedialog.Visible = False
        Statistikabfragedialog.Update()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Cancel hides the dialog without opening any statistics.
        Statistikabfragedialog.Visible = False
        Statistikabfragedialog.Update()
    End Sub

End Class
