''' <summary>
''' Distance chart window. Series 0 is the distance from the home point and series 1 the user
''' maximum, in designer order.
''' </summary>
Public Class Stat_Entf
    Private Sub stat_entf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Show()
        Me.Update()
        Me.Icon = Haubtansicht.Icon                 ' Anwendungs-Icon
        EntfArea.Dock = DockStyle.Fill             ' Diagramm an FormGröße anpassen

        StatistikEntfAufbau()
    End Sub

    Private Sub StatistikEntfAufbau()
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim Entfernung As Integer
            ' An empty setting gives 0. The Integer variable rounds the setting to a whole number.
            Entfernung = Val(var_maxDistanceHP)      'user  max Entfernung
            Dim EntfDaten() As Single = Nothing                  'Diagramm-Daten definieren
            Dim EntfBeschriftung() As String = Nothing           'Diagramm-Beschriftung definieren

            ' The upper bound equals the row count. Index 0 stays unused because rows start at 1.
            ReDim EntfDaten(AnzahlDatensaetze)              ' Datendimension für alle Datensätze
            ReDim EntfBeschriftung(AnzahlDatensaetze)       ' je Diagramm eine eigene Beschriftung ereugen, weil bei Indexverschiebung es sonst nicht stimmt

            Me.EntfArea.Series(0).Points.Invalidate()       'Entfernung
            Me.EntfArea.Series(0).Points.Clear()            ' eventuell vorhandene Werte löschen
            Me.EntfArea.Series(1).Points.Invalidate()       'UmkehrEntfernung (User)
            Me.EntfArea.Series(1).Points.Clear()            ' eventuell vorhandene Werte löschen

            SatzArray = Split(LogZeilen(AnzahlDatensaetze), ",")
            For i As Integer = 1 To AnzahlDatensaetze ' Counter, alle Datensätze in Variablen schreiben
                akt_Satz = LogZeilen(i)
                If Not akt_Satz = "" Then                   ' Zeile nicht leer
                    SatzArray = Split(akt_Satz, ",")        ' In Array umwandeln
                    ' Column 2 holds milliseconds, so 61500 gives 61.5 seconds.
                    EntfBeschriftung(i) = SecToTime(Val(SatzArray(2)) / 1000, 0, 0, 0)
                    ' Column 36 is stored as Single, so fractional distances are kept, unlike the
                    ' whole-metre height chart.
                    EntfDaten(i) = Val(SatzArray(36))

                    EntfArea.Series(0).Points.AddXY(EntfBeschriftung(i), EntfDaten(i))              ' Entfernung                    
                    ' The user limit gets a point per row, so it is drawn as a flat line across
                    ' the whole flight.
                    EntfArea.Series(1).Points.AddXY(EntfBeschriftung(i), Entfernung)    ' User max. Entfernung
                End If
            Next

            Me.EntfArea.Update()

        Catch ex As Exception
            ' Reset before the modal message, so the wait cursor is not shown while the message is
            ' open.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally

        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Entfernung_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Easter Egg
        If var_Transparents Then
            ' Only the top-row digits 0 to 5 match here. Key 5 makes the window half transparent.
            Select Case e.KeyValue
                Case 48 '0
                    Me.Opacity = 1
                Case 49 '1
                    Me.Opacity = 0.9
                Case 50 '2
                    Me.Opacity = 0.8
                Case 51 '3
                    Me.Opacity = 0.7
                Case 52 '4
                    Me.Opacity = 0.6
                Case 53 '5
                    Me.Opacity = 0.5
                Case Else
                    ' keine Reaktion
            End Select
        End If

    End Sub

End Class
