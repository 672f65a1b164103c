''' <summary>
''' A form that charts battery voltages read from log lines held in shared state (LogZeilen,
''' AnzahlDatensaetze, var_minZellspannung). On load it shows itself and then fills nine chart
''' series: total pack voltage, six cell-voltage columns and two flat warning lines. Resizing keeps
''' the close button near the bottom-right corner. When var_Transparents is set, the digit keys 0 to
''' 5 change the window opacity.
''' </summary>
Public Class StatistikEnergie

    Private Sub Form14_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Showing and repainting the form before the chart is built lets it appear while the wait
        ' cursor is up.
        Show()
        Update()

        Icon = Haubtansicht.Icon

        Energie.Dock = DockStyle.Fill

        StatistikEnergieAufbau()

    End Sub

    Private Sub StatistikEnergieAufbau()

        ' The cursor is reset both in the Catch and after the Try block, so it returns to normal
        ' whether or not parsing fails. Points added before a failure stay in the chart.
        Cursor = Cursors.WaitCursor
        Try

            Dim aktV() As Single '' Akkuspannung gesamt in Volt
            Dim z_1V() As Single '' aktuelle Zelle in Volt
            Dim z_2V() As Single '' aktuelle Zelle in Volt
            Dim z_3V() As Single '' aktuelle Zelle in Volt
            Dim z_4V() As Single '' aktuelle Zelle in Volt
            Dim z_5V() As Single '' aktuelle Zelle in Volt
            Dim z_6V() As Single '' aktuelle Zelle in Volt
            Dim warnungakku() As Single '' Warungsmarker für die Akkuspannung
            Dim warnungzelle() As Single '' Warungsmarker für die Zellenspannung
            Dim aktZeile() As String '' Hilfsvariable

            ' ReDim takes the upper bound, so each array has AnzahlDatensaetze + 1 slots. Slot 0
            ' stays unused because the loop starts at 1.
            ReDim aktV(AnzahlDatensaetze)  '' aktuelle Spannung
            ReDim z_1V(AnzahlDatensaetze)  '' aktuelle Zelle in Volt 1
            ReDim z_2V(AnzahlDatensaetze)  '' aktuelle Zelle in Volt 2
            ReDim z_3V(AnzahlDatensaetze)  '' aktuelle Zelle in Volt 3
            ReDim z_4V(AnzahlDatensaetze)  '' aktuelle Zelle in Volt 4
            ReDim z_5V(AnzahlDatensaetze)  '' aktuelle Zelle in Volt 5
            ReDim z_6V(AnzahlDatensaetze)  '' aktuelle Zelle in Volt 6
            ReDim warnungakku(AnzahlDatensaetze) '' Warnungsmarker für die Akkuspannung
            ReDim warnungzelle(AnzahlDatensaetze) '' Warnungsmarker für die Zelle
            ReDim aktZeile(AnzahlDatensaetze) '' Hilfsvariable

            ' All nine series are cleared first so a rebuild does not append to old points. Series
            ' 0 to 8 must already exist on the chart.
            Energie.Series(0).Points.Invalidate()
            Energie.Series(0).Points.Clear()
            Energie.Series(1).Points.Invalidate()
            Energie.Series(1).Points.Clear()
            Energie.Series(2).Points.Invalidate()
            Energie.Series(2).Points.Clear()
            Energie.Series(3).Points.Invalidate()
            Energie.Series(3).Points.Clear()
            Energie.Series(4).Points.Invalidate()
            Energie.Series(4).Points.Clear()
            Energie.Series(5).Points.Invalidate()
            Energie.Series(5).Points.Clear()
            Energie.Series(6).Points.Invalidate()
            Energie.Series(6).Points.Clear()
            Energie.Series(7).Points.Invalidate()
            Energie.Series(7).Points.Clear()
            Energie.Series(8).Points.Invalidate()
            Energie.Series(8).Points.Clear()

            For r As Integer = 1 To CInt(AnzahlDatensaetze)

                akt_Satz = LogZeilen(r)
                ' Empty log lines are skipped, so they add no point to any series.
                If akt_Satz <> "" Then

                    ' Fields 2, 55 to 60 and 62 are read. A line with fewer than 63 fields raises
                    ' an index error, which the Catch reports.
                    SatzArray = Split(akt_Satz, ",")

                    ' Field 2 holds milliseconds. Dividing by 1000 gives seconds, and CLng rounds
                    ' half to even, so 90500 gives 90 and 91500 gives 92. The resulting string is
                    ' the X value shared by all nine series for this row.
                    aktZeile(r) = SecToTime(CLng(Val(SatzArray(2)) / 1000), 0, 0, 0)
                    ' Val reads only the leading numeric part of the field and gives 0 for text
                    ' that does not start with a number.
                    aktV(r) = Val(SatzArray(62)) '' gesamte Akkuspannung
                    Energie.Series(0).Points.AddXY(aktZeile(r), aktV(r))

                    z_1V(r) = Val(SatzArray(55)) '' kumulative Zellenspannung
                    Energie.Series(1).Points.AddXY(aktZeile(r), z_1V(r))
                    z_2V(r) = Val(SatzArray(56)) '' kumulative Zellenspannung
                    Energie.Series(2).Points.AddXY(aktZeile(r), z_2V(r))
                    z_3V(r) = Val(SatzArray(57)) '' kumulative Zellenspannung
                    Energie.Series(3).Points.AddXY(aktZeile(r), z_3V(r))
                    z_4V(r) = Val(SatzArray(58)) '' kumulative Zellenspannung
                    Energie.Series(4).Points.AddXY(aktZeile(r), z_4V(r))
                    z_5V(r) = Val(SatzArray(59)) '' kumulative Zellenspannung
                    Energie.Series(5).Points.AddXY(aktZeile(r), z_5V(r))
                    z_6V(r) = Val(SatzArray(60)) '' kumulative Zellenspannung
                    Energie.Series(6).Points.AddXY(aktZeile(r), z_6V(r))

                    ' The pack warning is the minimum cell voltage times six cells, for example
                    ' 3.3 gives 19.8. It is the same for every row, so it draws as a flat line.
                    warnungakku(r) = Val(var_minZellspannung) * 6
                    Energie.Series(7).Points.AddXY(aktZeile(r), warnungakku(r)) '' Warnung Akkuspannung
                    warnungzelle(r) = Val(var_minZellspannung)
                    Energie.Series(8).Points.AddXY(aktZeile(r), warnungzelle(r))

                End If

            Next r

        Catch ex As Exception

            Cursor = Cursors.Default
            MsgBox(ex.ToString)

        Finally

        End Try

        ' Redraws the chart once all points are added, or after an error has been shown.
        Energie.Update()

        Cursor = Cursors.Default

    End Sub

    Private Sub Energie_DoubleClick(sender As Object, e As EventArgs) Handles Energie.DoubleClick

    End Sub

    Private Sub Energie_Click(sender As Object, e As EventArgs) Handles Energie.Click

    End Sub

    Private Sub StatistikEnergie_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

        ' Keeps a 50-pixel margin from the form's outer size. For example, a height of 600 with a
        ' 23-pixel button puts the button's top at 527.
        Button1.Top = Me.Height - 50 - Button1.Height
        Button1.Left = Me.Width - 50 - Button1.Width
        Button1.Update()

    End Sub
    Private Sub StatistikEnergie_ResizeEnd(sender As Object, e As EventArgs) Handles MyBase.ResizeEnd
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub StatistikEnergie_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        If var_Transparents Then

            Select Case e.KeyValue

                ' Key codes 48 to 53 are the top-row digits 0 to 5, and each step lowers opacity
                ' by 10 percent, so key 3 (51) gives 0.7. Other keys leave opacity unchanged.
                Case 48 ''  Taste 0:   Darstellung 100%
                    Me.Opacity = 100 / 100
                Case 49
                    Me.Opacity = 90 / 100
                Case 50
                    Me.Opacity = 80 / 100
                Case 51
                    Me.Opacity = 70 / 100
                Case 52
                    Me.Opacity = 60 / 100
                Case 53
                    Me.Opacity = 50 / 100
            End Select

        End If

    End Sub

End Class
