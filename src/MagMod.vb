' Plots field 23 of each stored log line as series 0 between two flat tolerance lines from
' var_MagnetfeldFehlerW1 (series 1) and var_MagnetfeldFehlerW2 (series 2), all against a time
' label built from field 2 divided by 1000. Loading shows the form, docks the chart and runs
' StatistikMagModAufbau over LogZeilen indices 1 to AnzahlDatensaetze.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class MagMod
  
    Private Sub MagMod_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Show()
        Update()
        Icon = Haubtansicht.Icon

        MagModArea.Dock = DockStyle.Fill

        StatistikMagModAufbau()
    End Sub
    Private Sub StatistikMagModAufbau()

        ' The cursor is reset in the Catch and again after the Try, so the wait cursor ends on
        ' success and on failure.
        Me.Cursor = Cursors.WaitCursor
        Try

            Dim MagModWerte() As Single = Nothing
            Dim UntereToleranz() As Single = Nothing
            Dim ObereToleranz() As Single = Nothing
            Dim X_datum() As String = Nothing

            ReDim MagModWerte(AnzahlDatensaetze)
            ReDim UntereToleranz(AnzahlDatensaetze)
            ReDim ObereToleranz(AnzahlDatensaetze)
            ReDim X_datum(AnzahlDatensaetze)

            ' The chart must already hold three series, and all are cleared so a rebuild does not
            ' append to old points.
            MagModArea.Series(0).Points.Invalidate()
            MagModArea.Series(0).Points.Clear()
            MagModArea.Series(1).Points.Invalidate()
            MagModArea.Series(1).Points.Clear()
            MagModArea.Series(2).Points.Invalidate()
            MagModArea.Series(2).Points.Clear()

            Dim i As Integer = 0
            For i = 1 To AnzahlDatensaetze

                akt_Satz = LogZeilen(i)

                ' Empty lines add no point, so the three series stay equal in length.
                If akt_Satz <> "" Then
                    ' With fewer than 24 fields, reading field 23 throws; the loop ends with a
                    ' message box and earlier points stay.
                    SatzArray = Split(akt_Satz, ",")
                    X_datum(i) = SecToTime(Val(SatzArray(2)) / 1000, 0, 0, 0)

                    '--------------------------------------------------------------------------
                    'Diagramm MagMod (Spalte 23)
                    MagModWerte(i) = Val(SatzArray(23))
                    MagModArea.Series(0).Points.AddXY(X_datum(i), MagModWerte(i))

                    ' Both limits are reread for each line, giving one constant Y value per
                    ' tolerance series; Val returns 0 for non-numeric text.
                    UntereToleranz(i) = Val(var_MagnetfeldFehlerW1)
                    MagModArea.Series(1).Points.AddXY(X_datum(i), UntereToleranz(i)) 'untere Toleranz

                    ObereToleranz(i) = Val(var_MagnetfeldFehlerW2)
                    MagModArea.Series(2).Points.AddXY(X_datum(i), ObereToleranz(i)) 'Obere Toleranz
                    '--------------------------------------------------------------------------

                End If

            Next i
            MagModArea.Update()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally

        End Try
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub MotorVL_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If var_Transparents Then
            ' Key n maps to opacity 1 - n/10, so key 5 gives 0.5; keys outside 0 to 5 are ignored.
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

    Private Sub MagMod_MenuComplete(sender As Object, e As EventArgs) Handles MyBase.MenuComplete

    End Sub
End Class
