' Plots column 93 of each shared log line against its time in series 0 of the MVL chart. The Load
' handler makes the form visible, docks the chart and calls StatistikmvlAufbau, which walks
' LogZeilen from index 1 and adds one point per non-empty line, and KeyDown sets opacity while
' var_Transparents is true.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class MotorVL

    Private Sub MotorVL_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Show()
        Me.Update()
        ' Hauptsymbol für Formular verwenden
        Me.Icon = My.Forms.Haubtansicht.Icon

        MVL.Dock = DockStyle.Fill

        StatistikmvlAufbau()

    End Sub

    Private Sub StatistikmvlAufbau()

        Cursor = Cursors.WaitCursor
        Try
            Dim MVLWertNeu() As Single
            Dim MVLZeit() As String
            ' ReDim uses AnzahlDatensaetze as the upper bound, so loop indexes 1 to
            ' AnzahlDatensaetze fit and slot 0 is never written.
            ReDim MVLWertNeu(AnzahlDatensaetze)
            ReDim MVLZeit(AnzahlDatensaetze)

            MVL.Series(0).Points.Invalidate()
            MVL.Series(0).Points.Clear()   'leert die Messwerte

            Dim i As Integer = 0
            For i = 1 To AnzahlDatensaetze

                akt_Satz = LogZeilen(i)
                ' Empty lines add no point, so their array slots keep the default values.
                If akt_Satz <> "" Then
                    SatzArray = Split(akt_Satz, ",")


                    MVLZeit(i) = SecToTime(Val(SatzArray(2)) / 1000, 0, 0, 0)
                    ' If a line has fewer than 94 fields, this index throws and the remaining
                    ' lines are not plotted.
                    MVLWertNeu(i) = Val(SatzArray(93))
                    MVL.Series(0).Points.AddXY(MVLZeit(i), MVLWertNeu(i))

                End If
            Next

            MVL.Update()
        Catch ex As Exception
            ' The cursor is restored before the blocking message box, then set again after the Try
            ' for the normal path.
            Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
            'Hier können Objekte geschlossen werden.
        End Try
        Cursor = Cursors.Default

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

        Me.Close()
    End Sub


    Private Sub MotorVL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If var_Transparents Then
            ' Key values D0 to D5 map to opacity 1 down to 0.5.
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
