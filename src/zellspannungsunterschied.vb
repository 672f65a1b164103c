''' <summary>
''' Builds a chart from the shared log lines once the form loads: for each non-empty line, field 2
''' becomes a time label and field 64 becomes a plotted value, and two more series draw the values
''' of var_maxZellspannungsunterschiedW1 and var_maxZellspannungsunterschiedK1 as flat reference
''' lines. The line count, the lines themselves and the split buffers (akt_Satz, SatzArray) live
''' outside this class. Resizing keeps the close button pinned near the bottom-right corner. When
''' var_Transparents is set, digit keys change the window's opacity.
''' </summary>
Public Class zellspannungsunterschied
    Private Sub zellspannungsunterschied_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Showing and repainting first lets the empty window appear before the chart loop runs.
        Me.Show()
        Me.Update()

        Me.Icon = Haubtansicht.Icon

        ZSPUnterschied.Dock = DockStyle.Fill

        Call StatistikUnterschiedAufbau()
    End Sub

    Private Sub StatistikUnterschiedAufbau()
        Me.Cursor = Cursors.WaitCursor

        Try
            Dim ZSPunterschiedsArray() As Single = Nothing
            Dim ZSPunterschiedsArrayWarnung() As Single = Nothing
            Dim ZSPunterschiedsArrayKritisch() As Single = Nothing
            Dim ZSPunterschiedsObjX() As String = Nothing
            ' ReDim takes an upper bound, so each array has AnzahlDatensaetze+1 slots; the loop
            ' starts at 1, so slot 0 stays empty.
            ReDim ZSPunterschiedsArray(AnzahlDatensaetze)
            ReDim ZSPunterschiedsArrayWarnung(AnzahlDatensaetze)
            ReDim ZSPunterschiedsArrayKritisch(AnzahlDatensaetze)
            ReDim ZSPunterschiedsObjX(AnzahlDatensaetze)

            ' Clearing all three series means a rebuild replaces old points instead of appending
            ' to them.
            ZSPUnterschied.Series(0).Points.Invalidate()
            ZSPUnterschied.Series(0).Points.Clear()
            ZSPUnterschied.Series(1).Points.Invalidate()
            ZSPUnterschied.Series(1).Points.Clear()
            ZSPUnterschied.Series(2).Points.Invalidate()
            ZSPUnterschied.Series(2).Points.Clear()

            For SatzLaufIndex As Integer = 1 To AnzahlDatensaetze
                '+++Zeile ausgeben +++
                akt_Satz = LogZeilen(SatzLaufIndex)

                '---Time---
                If akt_Satz <> "" Then
                    ' Fields are split on plain commas. Field 2 is read as milliseconds: "125500"
                    ' gives 125.5, and CLng rounds that to the even value 126 before SecToTime. A
                    ' line with fewer than 65 fields throws, which ends the whole loop in the
                    ' Catch.
                    SatzArray = Split(akt_Satz, ",")

                    ZSPunterschiedsObjX(SatzLaufIndex) = SecToTime(CLng(Val(SatzArray(2)) / 1000), 0, 0, 0)

                    ZSPunterschiedsArray(SatzLaufIndex) = Val(SatzArray(64))


                    ZSPUnterschied.Series(0).Points.AddXY(ZSPunterschiedsObjX(SatzLaufIndex), ZSPunterschiedsArray(SatzLaufIndex))
                    ' Every x gets the same threshold value, so these two series draw horizontal
                    ' lines; Val yields 0 for non-numeric text.
                    ZSPUnterschied.Series(1).Points.AddXY(ZSPunterschiedsObjX(SatzLaufIndex), Val(var_maxZellspannungsunterschiedW1))
                    ZSPUnterschied.Series(2).Points.AddXY(ZSPunterschiedsObjX(SatzLaufIndex), Val(var_maxZellspannungsunterschiedK1))

                End If '---ende Zeile Ausgabe
            Next

        Catch EX As Exception
            ' The cursor is reset before the message box so the dialog does not show the busy
            ' cursor.
            Me.Cursor = Cursors.Default
            MsgBox(EX.ToString)

        Finally
        End Try

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub StatistikEnergie_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Uses the outer form size, so the gap is measured from the window frame.
        Button1.Top = Me.Height - 50 - Button1.Height
        Button1.Left = Me.Width - 50 - Button1.Width
        Button1.Update()
    End Sub

    Private Sub StatistikEnergie_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub test()
        ' Scans the screen row at half the form height, one pixel at a time through a 1x1 bitmap,
        ' until a DarkGray pixel is found; the reported position is zl-1.
        Dim DiaHoehe As Integer = Int(Me.Height / 2)

        Dim zl As Integer = 0
        While zl < Me.Width
            Dim bm As Bitmap = New Bitmap(1, 1)
            Dim gr As Graphics = Graphics.FromImage(bm)

            '                oberste Zeile ..  zähler..   Breite und Höhe
            zl += 1
            gr.CopyFromScreen(zl, DiaHoehe, 0, 0, bm.Size)


            Dim clr As Color = bm.GetPixel(0, 0)
            Me.Label9.BackColor = clr
            Me.Label9.Update()

            Debug.WriteLine(Format(zl, "000000") & "   " & clr.ToArgb)

            DIAGcursor.Left = zl - 5
            DIAGcursor.Top = DiaHoehe
            DIAGcursor.Update()

            '--- wenn die anzeige darkgray hat -- dann anzeigen
            If Me.Label9.BackColor = Color.DarkGray Then
                Me.Label9.Text = "Diagrammanfangsposition = " & Format(zl - 1, "####0")
                Me.Label9.Update()

                Stop
            End If
        End While

    End Sub


    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub zellspannungsunterschied_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If var_Transparents Then
            ' Key values &H30 to &H35 are the digit keys 0 to 5, which step the opacity down from
            ' 1 to 0.5; other keys change nothing.
            Select Case e.KeyValue
                Case &H30
                    Me.Opacity = 1
                Case &H31
                    Me.Opacity = 0.9
                Case &H32
                    Me.Opacity = 0.8
                Case &H33
                    Me.Opacity = 0.7
                Case &H34
                    Me.Opacity = 0.6
                Case &H35
                    Me.Opacity = 0.5
            End Select
        End If
    End Sub
End Class
