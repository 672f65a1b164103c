' Plots the X, Y and Z acceleration columns of the log lines as three charts docked to the top,
' all sharing one time axis. On load the form fills the charts once from the shared LogZeilen
' records, from index 1 up to AnzahlDatensaetze. Resizing only gives each chart a third of the
' form height, so the data is not re-read when the form changes size.
Imports System.Windows.Forms.DataVisualization


Public Class FormAccel


    Private Sub accelform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Showing and repainting the form before filling the charts lets it appear while the wait
        ' cursor is up during the loop.
        Me.Show()
        Me.Update()
        Me.Icon = Haubtansicht.Icon

        ACCELx.Dock = DockStyle.Top
        AccelY.Dock = DockStyle.Top
        AccelZ.Dock = DockStyle.Top

        '--- Statistik ohne Auswahllisten-Event  ----
        StatistikAccelAufbau()

    End Sub




    Private Sub StatistikAccelAufbau()

        Cursor = Cursors.WaitCursor

        Try
            Dim V_AccelX() As Single = Nothing
            Dim V_AccelY() As Single = Nothing
            Dim V_AccelZ() As Single = Nothing
            Dim V_PunkteX() As String = Nothing

            ' ReDim with upper bound AnzahlDatensaetze gives indices 0 to N, so the 1-based loop
            ' below fits and index 0 stays unused.
            ReDim V_AccelX(AnzahlDatensaetze)
            ReDim V_AccelY(AnzahlDatensaetze)
            ReDim V_AccelZ(AnzahlDatensaetze)
            ReDim V_PunkteX(AnzahlDatensaetze)


            ' Clearing first means a repeated call does not pile new points on top of old ones.
            ACCELx.Series(0).Points.Invalidate()
            ACCELx.Series(0).Points.Clear()

            AccelY.Series(0).Points.Invalidate()
            AccelY.Series(0).Points.Clear()

            AccelZ.Series(0).Points.Invalidate()
            AccelZ.Series(0).Points.Clear()

            Dim g As Integer = 0
            For g = 1 To AnzahlDatensaetze
                akt_Satz = LogZeilen(g)
                ' Empty lines add no point, and their array slots keep 0 or Nothing.
                If akt_Satz <> "" Then
                    '--- Werte aus aktuellem Datensatz ermitteln ---
                    '--- Datensatz am ,-Zeichen zerteilen ---
                    SatzArray = Split(akt_Satz, ",")
                    ' Field 2 divided by 1000 goes to SecToTime for the X label, so 125000 is
                    ' passed as 125. A line with fewer than 15 fields throws here or below, which
                    ' lands in the Catch after the earlier points are already plotted.
                    V_PunkteX(g) = SecToTime(Val(SatzArray(2)) / 1000, 0, 0, 0)

                    ' Fields 12, 13 and 14 hold X, Y and Z, and Val gives 0 for text that does not
                    ' start with a number.
                    V_AccelX(g) = Val(SatzArray(12))
                    ACCELx.Series(0).Points.AddXY(V_PunkteX(g), V_AccelX(g))

                    V_AccelY(g) = Val(SatzArray(13))
                    AccelY.Series(0).Points.AddXY(V_PunkteX(g), V_AccelY(g))

                    V_AccelZ(g) = Val(SatzArray(14))
                    AccelZ.Series(0).Points.AddXY(V_PunkteX(g), V_AccelZ(g))


                End If
            Next g

            Call ACCELx.Update()
            Call AccelY.Update()
            Call AccelZ.Update()


        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
        End Try

        Cursor = Cursors.Default

    End Sub


    Private Sub FormAccel_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Each chart gets a third of the form height less 15, so a 600-pixel form gives 185 each.
        Dim halbeformgröße As Integer = CInt(Me.Height / 3 - 15)
        ACCELx.Height = halbeformgröße
        AccelY.Height = halbeformgröße
        AccelZ.Height = halbeformgröße

        Call Me.Update()
    End Sub

End Class
