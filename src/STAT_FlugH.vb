''' <summary>
''' Height chart window. It refills the five designer series from the log rows each time it loads.
''' </summary>
Public Class STAT_FlugH
    ' Datenbereiche für Platzhalter
    Dim Diagrammdaten0() As Integer
    Dim DiagrammXBeschriftung() As String


    Private Sub stat_flugh_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is shown and painted first, so the wait cursor is visible while rows are added.
        Me.Show()
        Me.Update()
        Me.Icon = Haubtansicht.Icon                 ' Anwendungs-Icon
        FlugHArea.Dock = DockStyle.Fill             ' Diagramm an FormGröße anpassen

        StatistikHoeheAufbau()
    End Sub

    ''' <summary>
    ''' Series indexes follow the designer order: 0 height, 1 user limit, 2 limit without AE, 3
    ''' limit before April 2017, 4 return height. Reordering the series there breaks this.
    ''' </summary>
    Private Sub StatistikHoeheAufbau()
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Rückkehrhoehe default auf 30 gesetzt, da dies auch der default am Markanten ist
            If var_GoHomeHoehe = "" Then var_GoHomeHoehe = "30"

            Dim maxHoeheAmLB, maxFlugHoeheAmLB, maxHoehe As Integer
            maxHoeheAmLB = 100                          '  Max-Höhe ohne AE
            maxFlugHoeheAmLB = 300                      '  Max-Höhe vor April 2017
            maxHoehe = Val(var_MaxHoehe)             '  Max-Höhe user-defined

            ' The upper bound equals the row count, so 500 rows give indices 0 to 500. Index 0
            ' stays unused because rows start at 1.
            ReDim Diagrammdaten0(AnzahlDatensaetze)           ' Datendimension für alle Datensätze
            ReDim DiagrammXBeschriftung(AnzahlDatensaetze)    ' je Datenart eine eigene Beschriftung ereugen, weil bei Indexverschiebung es sonst nicht stimmt

            Me.FlugHArea.Series(0).Points.Invalidate()  ' Flughöhe
            Me.FlugHArea.Series(0).Points.Clear()       ' eventuell vorhandene Werte löschen
            Me.FlugHArea.Series(1).Points.Invalidate()  ' User bestimmte max Höhe
            Me.FlugHArea.Series(1).Points.Clear()       ' eventuell vorhandene Werte löschen
            Me.FlugHArea.Series(2).Points.Invalidate()  ' maximale Höhe ohne AE
            Me.FlugHArea.Series(2).Points.Clear()       ' eventuell vorhandene Werte löschen
            Me.FlugHArea.Series(3).Points.Invalidate()  ' max Höhe vor April 2017
            Me.FlugHArea.Series(3).Points.Clear()       ' eventuell vorhandene Werte löschen
            Me.FlugHArea.Series(4).Points.Invalidate()  ' Rueckkehr Hoehe
            Me.FlugHArea.Series(4).Points.Clear()       ' eventuell vorhandene Werte löschen

            SatzArray = Split(LogZeilen(AnzahlDatensaetze), ",")
            For i As Integer = 1 To AnzahlDatensaetze ' Counter, alle Datensätze in Variablen schreiben
                akt_Satz = LogZeilen(i)

                ' Empty rows add no point to any series, so all five lines keep the same number of
                ' points.
                If Not akt_Satz = "" Then                   ' Zeile nicht leer
                    SatzArray = Split(akt_Satz, ",")        ' In Array umwandeln               

                    ' Column 2 holds milliseconds, so 95000 becomes 95 seconds. A string X value
                    ' makes the chart plot points in order with text labels.
                    DiagrammXBeschriftung(i) = SecToTime(Val(SatzArray(2)) / 1000, 0, 0, 0)

                    ' Val returns a Double, so the height is rounded to whole metres. Non-numeric
                    ' text gives 0.
                    Diagrammdaten0(i) = Val(SatzArray(10))

                    Me.FlugHArea.Series(0).Points.AddXY(DiagrammXBeschriftung(i), Diagrammdaten0(i))
                    ' Each limit gets one point per row, so its constant line spans the same time
                    ' range as the height curve.
                    Me.FlugHArea.Series(4).Points.AddXY(DiagrammXBeschriftung(i), Val(var_GoHomeHoehe))
                    Me.FlugHArea.Series(2).Points.AddXY(DiagrammXBeschriftung(i), maxHoeheAmLB) ' Max-Höhe ohne AE
                    Me.FlugHArea.Series(3).Points.AddXY(DiagrammXBeschriftung(i), maxFlugHoeheAmLB) ' Max-Höhe vor April 2017
                    Me.FlugHArea.Series(1).Points.AddXY(DiagrammXBeschriftung(i), maxHoehe) ' Max-Höhe vom User bestimmt
                End If
            Next

            Me.FlugHArea.Update()

        Catch ex As Exception
            ' Reset before the modal message, so the wait cursor is not shown while the message is
            ' open.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally

        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Flughoehe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Easter Egg
        If var_Transparents Then
            ' Only the top-row digit keys 0 to 5 match here. Number pad keys send other codes.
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


    Private Sub stat_FlugH_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the row-sized arrays once the window is closed.
        Diagrammdaten0 = Nothing
        DiagrammXBeschriftung = Nothing
    End Sub
End Class
