' Plots column 94 of each shared log line against its time in series 0 of the MHL chart. Loading
' shows and docks the form, then StatistikmhlAufbau fills the chart, and KeyDown changes the
' window opacity while var_Transparents is set.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class MotorHL

    Private Sub MotorHL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Showing and repainting first lets the window appear before the chart is filled under the
        ' wait cursor.
        Me.Show()
        Me.Update()
        ' Hauptsymbol für Formular verwenden
        Me.Icon = My.Forms.Haubtansicht.Icon

        MHL.Dock = DockStyle.Fill

        StatistikmhlAufbau()

    End Sub

    Private Sub StatistikmhlAufbau()

        Cursor = Cursors.WaitCursor
        Try
            Dim MHLWertNeu() As Single
            Dim MHLZeit() As String
            ReDim MHLWertNeu(AnzahlDatensaetze)
            ReDim MHLZeit(AnzahlDatensaetze)

            MHL.Series(0).Points.Invalidate()
            MHL.Series(0).Points.Clear()   'leert die Messwerte

            Dim i As Integer = 0
            For i = 1 To AnzahlDatensaetze

                akt_Satz = LogZeilen(i)
                If akt_Satz <> "" Then
                    SatzArray = Split(akt_Satz, ",")


                    ' Column 2 is divided by 1000 before SecToTime, so "12500" gives 12.5, and Val
                    ' turns non-numeric text into 0.
                    MHLZeit(i) = SecToTime(Val(SatzArray(2)) / 1000, 0, 0, 0)
                    ' A line with fewer than 95 fields throws at this index, and the Catch then
                    ' shows the error while points already added stay on the chart.
                    MHLWertNeu(i) = Val(SatzArray(94))
                    MHL.Series(0).Points.AddXY(MHLZeit(i), MHLWertNeu(i))

                End If
            Next

            MHL.Update()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
            'Hier können Objekte geschlossen werden.
        End Try
        Cursor = Cursors.Default
    End Sub

    Private Sub MotorHL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If var_Transparents Then
            ' Digits 0 to 5 lower the opacity from 1 to 0.5 in steps of 0.1, and any other key
            ' changes nothing.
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
