''' <summary>
''' Plots four log columns as time series in four stacked charts, one series per chart. On load the
''' form is shown, the charts are docked to the top and StatistikRCAufbau fills them from LogZeilen
''' and AnzahlDatensaetze. Each record is split at commas: field 2 becomes the time label and fields
''' 51 to 54 become the Y values. Resizing gives each chart a quarter of the form height.
''' </summary>
Public Class STAT_SteuerungRC
    Private Sub STAT_SteuerungRC_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Showing and repainting before the chart build keeps the form visible during that
        ' blocking loop.
        Show()                                                              'lade Form
        Update()
        Icon = Haubtansicht.Icon

        AileronArea.Dock = DockStyle.Top
        Elevatorarea.Dock = DockStyle.Top
        RudderArea.Dock = DockStyle.Top
        ThrottleArea.Dock = DockStyle.Top
        StatistikRCAufbau()
    End Sub
    Private Sub StatistikRCAufbau()

        Cursor = Cursors.WaitCursor                                     'Warte-Cursor anzeigen

        Try

            Dim intdata() As Integer = Nothing                          'Speicher
            Dim intdata2() As Integer = Nothing
            Dim intdata3() As Integer = Nothing
            Dim intdata4() As Integer = Nothing
            Dim ZeitArray() As String = Nothing

            ' ReDim sets the upper bound, so each array holds AnzahlDatensaetze + 1 slots; index 0
            ' stays unused because the loop starts at 1.
            ReDim intdata(CInt(AnzahlDatensaetze))                      'Dimensionieren der Arrays
            ReDim intdata2(CInt(AnzahlDatensaetze))
            ReDim intdata3(CInt(AnzahlDatensaetze))
            ReDim intdata4(CInt(AnzahlDatensaetze))
            ReDim ZeitArray(CInt(AnzahlDatensaetze))

            With AileronArea.Series                                     ' Punkte löschen – Die Punkte müssen vorher per Invalidate ungültig gemacht werden!
                ' Clearing first means a repeated build replaces the points instead of appending
                ' to them.
                .Item(0).Points.Invalidate()
                .Item(0).Points.Clear()
            End With

            With Elevatorarea.Series
                .Item(0).Points.Invalidate()
                .Item(0).Points.Clear()
            End With

            With RudderArea.Series
                .Item(0).Points.Invalidate()
                .Item(0).Points.Clear()
            End With

            With ThrottleArea.Series
                .Item(0).Points.Invalidate()
                .Item(0).Points.Clear()
            End With

            Dim Z As Integer = 0

            For Z = 1 To CInt(AnzahlDatensaetze)                        'Schleife für jeden Datensatz
                akt_Satz = LogZeilen(Z)                                 'aktueller Satz
                ' Empty lines add no points and leave their array slots at 0 or Nothing.
                If akt_Satz <> "" Then

                    SatzArray = Split(akt_Satz, ",")                    'Split
                    ' Field 2 is divided by 1000 and rounded: 125400 gives 125 seconds for
                    ' SecToTime. Val returns 0 for non-numeric text.
                    ZeitArray(Z) = SecToTime(CLng(Val(SatzArray(2)) / 1000), 0, 0, 0)             'Zeit
                    ' A record with fewer than 55 fields throws here, and the Catch ends the loop,
                    ' so later records are never plotted.
                    intdata(Z) = CInt(Val(SatzArray(51)))
                    AileronArea.Series(0).Points.AddXY(ZeitArray(Z), intdata(Z))

                    intdata2(Z) = CInt(Val(SatzArray(52)))
                    Elevatorarea.Series(0).Points.AddXY(ZeitArray(Z), intdata2(Z))

                    intdata3(Z) = CInt(Val(SatzArray(53)))
                    RudderArea.Series(0).Points.AddXY(ZeitArray(Z), intdata3(Z))

                    intdata4(Z) = CInt(Val(SatzArray(54)))
                    ThrottleArea.Series(0).Points.AddXY(ZeitArray(Z), intdata4(Z))
                End If

            Next Z

            AileronArea.Update()
            Elevatorarea.Update()
            RudderArea.Update()
            ThrottleArea.Update()

        Catch ex As Exception                                           'Fehler!
            Cursor = Cursors.Default                                    'Cursor reset
            MsgBox(ex.ToString)
        Finally

        End Try

        Cursor = Cursors.Default                                        'Cursor reset
    End Sub
    Private Sub AntriebStatistik_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The 15 pixels are subtracted per chart; a height of 800 gives 185 each.
        Dim hh As Integer = CInt((Height / 4) - 15)
        AileronArea.Height = hh
        Elevatorarea.Height = hh
        RudderArea.Height = hh
        ThrottleArea.Height = hh
        Update()

    End Sub


End Class
