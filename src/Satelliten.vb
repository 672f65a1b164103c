''' <summary>
''' Charts the satellite count from each shared log record against elapsed time, alongside a flat
''' line at the configured minimum. The load handler shows the form and then builds both chart
''' series from LogZeilen and AnzahlDatensaetze. When var_Transparents is set, digit keys change the
''' window's opacity.
''' </summary>
Public Class Satelliten

    Private Sub Satelitten_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Show()
        Me.Update()

        Me.Icon = Haubtansicht.Icon
        Me.Sats.Dock = DockStyle.Fill


        StatistikSatellitenAufbau()

    End Sub

    Private Sub StatistikSatellitenAufbau()

        Dim zeilenanzahl As Integer

        Dim SatellitenAnzahl() As Integer = Nothing
        Dim minSatellitenAnzahl() As Integer = Nothing
        Dim ZeitReihe() As String = Nothing

        Me.Cursor = Cursors.WaitCursor

        Try

            ' Each array gets AnzahlDatensaetze+1 slots because the loop starts at 1, so slot 0
            ' stays unused.
            ReDim SatellitenAnzahl(AnzahlDatensaetze)
            ReDim minSatellitenAnzahl(AnzahlDatensaetze)
            ReDim ZeitReihe(AnzahlDatensaetze)

            ' Both series are emptied first, so reloading the form never stacks points from an
            ' earlier build.
            Sats.Series(0).Points.Invalidate()
            Sats.Series(0).Points.Clear()
            Sats.Series(1).Points.Invalidate()
            Sats.Series(1).Points.Clear()

            For zeilenanzahl = 1 To AnzahlDatensaetze
                akt_Satz = LogZeilen(zeilenanzahl)

                ' Empty lines are skipped, which leaves their array slots at their defaults and
                ' adds no point to either series.
                If akt_Satz <> "" Then
                    SatzArray = Split(akt_Satz, ",", Compare:=CompareMethod.Binary)
                    ' Field 2 holds milliseconds, so 125000 becomes 125 seconds, and SecToTime
                    ' then formats that as the axis label.
                    ZeitReihe(zeilenanzahl) = SecToTime(Val(SatzArray(2)) / 1000)
                    SatellitenAnzahl(zeilenanzahl) = Val(SatzArray(5))
                    Sats.Series(0).Points.AddXY(ZeitReihe(zeilenanzahl), SatellitenAnzahl(zeilenanzahl))
                    ' The same minimum is added at every timestamp, which draws a horizontal
                    ' threshold line. Val reads only the leading number, so a non-numeric setting
                    ' puts the line at 0.
                    minSatellitenAnzahl(zeilenanzahl) = Val(var_minSatelliten)
                    Sats.Series(1).Points.AddXY(ZeitReihe(zeilenanzahl), minSatellitenAnzahl(zeilenanzahl))
                End If

            Next
            Sats.Update()

        Catch ex As Exception
            ' On any error the cursor is reset and the full exception text is shown. Points added
            ' before the failing line stay on the chart.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally

        End Try

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Satelliten_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Only the top-row digits 0 to 5 act, each lowering opacity by 0.1 from 1.0.
        If var_Transparents Then
            Select Case e.KeyValue
                Case Keys.D0
                    Me.Opacity = 1.0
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
