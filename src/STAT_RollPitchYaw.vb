''' <summary>
''' Plots roll, pitch and yaw from the loaded log lines in three charts docked at the top of the
''' form. On load the form shows itself, takes the icon from Haubtansicht and then fills the charts.
''' It reads the shared AnzahlDatensaetze, LogZeilen, akt_Satz and SatzArray. Each resize gives
''' every chart the same height.
''' </summary>
Public Class STAT_RollPitchYaw

    '#######################################################################################################################################
    Private Sub STAT_RollPitchYaw_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Makes the form visible and painted before the slow chart loop runs.
        Me.Show()
        Me.Update()
        Me.Icon = Haubtansicht.Icon ' übernehme das Icon des Parents als Symbol dieses Forms
        ' Grafikfläche angiessen
        RollArea.Dock = DockStyle.Top
        PitchArea.Dock = DockStyle.Top
        YawArea.Dock = DockStyle.Top
        ' ausfüllen
        Call StatistikRollPitchYawAufbau()
    End Sub

    '###########################################################################################################
    ' Roll, Pitch und Yaw aus den Logzeilen in die Diagramme eintragen
    '###########################################################################################################
    Private Sub StatistikRollPitchYawAufbau()

        Me.Cursor = Cursors.WaitCursor  ' hou-maou, der hats aber eilig

        Try
            Dim WerteRoll As Int32()
            Dim WertePitch As Int32()
            Dim WerteYaw As Int32()
            Dim WerteTimeMM_SS As String()

            ' ReDim bounds are inclusive, so each array has AnzahlDatensaetze+1 slots; slot 0
            ' stays unused because the loop starts at 1.
            ReDim WerteRoll(AnzahlDatensaetze)
            ReDim WertePitch(AnzahlDatensaetze)
            ReDim WerteYaw(AnzahlDatensaetze)
            ReDim WerteTimeMM_SS(AnzahlDatensaetze)

            RollArea.Series(0).Points.Invalidate()
            ' Clearing the series stops a second fill from appending to earlier points.
            RollArea.Series(0).Points.Clear()

            PitchArea.Series(0).Points.Invalidate()
            PitchArea.Series(0).Points.Clear()

            YawArea.Series(0).Points.Invalidate()
            YawArea.Series(0).Points.Clear()


            Dim LineCounter As Integer = 0  ' Zeilencounter mit 0 vorbesetzen
            For LineCounter = 1 To AnzahlDatensaetze ' in ein Array Schleife laden
                akt_Satz = LogZeilen(LineCounter)
                ' An empty line adds no point and leaves its array slots at 0 or Nothing.
                If akt_Satz <> "" Then  ' Leerzeilen überlesen ???
                    SatzArray = Split(akt_Satz, ",")

                    ' Field 2 is divided by 1000 and rounded by CLng, e.g. 125400 gives 125.
                    WerteTimeMM_SS(LineCounter) = SecToTime(CLng(Val(SatzArray(2)) / 1000), 0, 0, 0)

                    ' Fields 30 to 32 are needed, so a line with fewer than 33 fields throws; the
                    ' Catch then ends the loop, and points added so far remain.
                    WerteRoll(LineCounter) = CInt(Val(SatzArray(30)))
                    RollArea.Series(0).Points.AddXY(WerteTimeMM_SS(LineCounter), WerteRoll(LineCounter))

                    WertePitch(LineCounter) = CInt(Val(SatzArray(31)))
                    PitchArea.Series(0).Points.AddXY(WerteTimeMM_SS(LineCounter), WertePitch(LineCounter))

                    WerteYaw(LineCounter) = CInt(Val(SatzArray(32)))
                    YawArea.Series(0).Points.AddXY(WerteTimeMM_SS(LineCounter), WerteYaw(LineCounter))
                End If
            Next

            RollArea.Update()
            PitchArea.Update()
            YawArea.Update()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub AntriebStatistik_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' A form height of 900 gives 300 - 15 = 285 per chart.
        Dim ChartH As Integer = Int(Me.Height / 3) - 15  ' gemessen aus Filter-Log
        RollArea.Height = ChartH
        PitchArea.Height = ChartH
        YawArea.Height = ChartH
        Me.Update()
    End Sub


End Class
