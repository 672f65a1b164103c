''' <summary>
''' Plots field 26 of each stored log line against a time label built from field 2 divided by 1000.
''' Loading the form docks the chart and runs StatistikSpeedSSAufbau, which fills series 0 with that
''' field and series 1 with var_maxSinkgeschwindigkeit as a flat reference line. Digit keys 0 to 5
''' set the opacity while var_Transparents is true.
''' </summary>
Public Class GeschwSS


    Private Sub GeschwSS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Showing and repainting first lets the window appear before the chart loop runs.
        Show()
        Update()
        Icon = Haubtansicht.Icon

        SpeedArea1.Dock = DockStyle.Fill

        StatistikSpeedSSAufbau()
    End Sub
    Private Sub StatistikSpeedSSAufbau()

        Me.Cursor = Cursors.WaitCursor
        Try

            Dim SteigSinkWerte() As Single = Nothing
            Dim MaxSinkWerte() As Single = Nothing
            Dim X_datum() As String = Nothing

            ' Each array gets AnzahlDatensaetze + 1 elements, but the loop starts at 1, so element
            ' 0 is never filled.
            ReDim SteigSinkWerte(AnzahlDatensaetze)
            ReDim MaxSinkWerte(AnzahlDatensaetze)
            ReDim X_datum(AnzahlDatensaetze)

            SpeedArea1.Series(0).Points.Invalidate()
            SpeedArea1.Series(0).Points.Clear()
            SpeedArea1.Series(1).Points.Invalidate()
            SpeedArea1.Series(1).Points.Clear()

            Dim i As Integer = 0
            For i = 1 To AnzahlDatensaetze

                akt_Satz = LogZeilen(i)

                If akt_Satz <> "" Then
                    ' A line with fewer than 27 fields throws on a field read below, and the Catch
                    ' shows the exception while keeping the points already added.
                    SatzArray = Split(akt_Satz, ",")
                    X_datum(i) = SecToTime(Val(SatzArray(2)) / 1000, 0, 0, 0)

                    '--------------------------------------------------------------------------
                    'Diagramm Spalte 26 Speed Sinken/Steigen m/s ( positive Zahl steigen )
                    SteigSinkWerte(i) = Val(SatzArray(26))
                    SpeedArea1.Series(0).Points.AddXY(X_datum(i), SteigSinkWerte(i))
                    '--------------------------------------------------------------------------
                    'Diagramm max. Sinkgeschwindigkeit Linie (Rot)
                    MaxSinkWerte(i) = Val(var_maxSinkgeschwindigkeit)
                    ' Every line reads the same setting, so series 1 draws as a flat line; Val
                    ' gives 0 if the setting is not numeric.
                    SpeedArea1.Series(1).Points.AddXY(X_datum(i), MaxSinkWerte(i))
                    '--------------------------------------------------------------------------

                End If

            Next i
            SpeedArea1.Update()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally

        End Try
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub MotorVL_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown


        ' Key n sets opacity to 1 - n/10, so key 3 gives 0.7; other keys, or a false
        ' var_Transparents, leave it unchanged.
        If var_Transparents Then
            Select Case e.KeyValue
                Case Keys.D0
                    Me.Opacity = 1
                Case Keys.D1
                    Me.Opacity = 0.9
                Case Keys.D2
                    Me.Opacity = 0.8
                Case Keys.D3
                    Me.Opacity = 0.7
                Case Keys.D4
                    Me.Opacity = 0.6
                Case Keys.D5
                    Me.Opacity = 0.5
            End Select
        End If
    End Sub

End Class
