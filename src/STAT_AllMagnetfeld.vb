Imports System.Windows.Forms.DataVisualization.Charting

Public Class STAT_AllMagnetfeld
    ''' <summary>
    ''' The form is shown and repainted before the charts are filled, so the window is already
    ''' visible while the log lines are parsed.
    ''' </summary>
    Private Sub STAT_AllMagnetfeld_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Show()
        Me.Update()

        Me.Icon = Haubtansicht.Icon
        magY.Dock = DockStyle.Top
        magY.Dock = DockStyle.Top
        magZ.Dock = DockStyle.Top

        StatistikMAGAufbau()
    End Sub
    Private Sub StatistikMAGAufbau()
        Dim i As Integer


        Me.Cursor = Cursors.WaitCursor
        Try
            Dim magX_Array() As Single
            Dim magY_Array() As Single
            Dim magZ_Array() As Single
            Dim Zeit_Array() As String

            ' The arrays get AnzahlDatensaetze + 1 slots, and index 0 stays unused because the
            ' loop starts at 1.
            ReDim magX_Array(AnzahlDatensaetze)
            ReDim magY_Array(AnzahlDatensaetze)
            ReDim magZ_Array(AnzahlDatensaetze)
            ReDim Zeit_Array(AnzahlDatensaetze)

            ' Each chart's points are cleared first, so refilling the charts shows the log once
            ' rather than appending to old data.
            magX.Series(0).Points.Invalidate()
            magX.Series(0).Points.Clear()

            magY.Series(0).Points.Invalidate()
            magY.Series(0).Points.Clear()

            magZ.Series(0).Points.Invalidate()
            magZ.Series(0).Points.Clear()

            For i = 1 To AnzahlDatensaetze

                akt_Satz = LogZeilen(i)
                ' Blank log lines are skipped and leave their array slots at their defaults.
                If akt_Satz = "" Then Continue For

                SatzArray = Split(akt_Satz, ",")

                ' Field 2 is divided by 1000 before SecToTime, and the result becomes the X label
                ' for all three charts.
                Zeit_Array(i) = SecToTime(Val(SatzArray(2)) / 1000, 0, 0, 0)

                ' Fields 20, 21 and 22 feed the X, Y and Z charts, and Val gives 0 for non-numeric
                ' text.
                magX_Array(i) = Val(SatzArray(20))
                magX.Series(0).Points.AddXY(Zeit_Array(i), magX_Array(i))


                magY_Array(i) = Val(SatzArray(21))
                magY.Series(0).Points.AddXY(Zeit_Array(i), magY_Array(i))

                magZ_Array(i) = Val(SatzArray(22))
                magZ.Series(0).Points.AddXY(Zeit_Array(i), magZ_Array(i))

            Next

            magX.Update()

            magY.Update()

            magZ.Update()


        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FormAccel_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Dim newHeigh As Integer
        ' Each chart gets a third of the form height minus 15, so a 600-pixel form gives 185.
        newHeigh = Int(Me.Height / 3) - 15

        magX.Height = newHeigh
        magY.Height = newHeigh
        magZ.Height = newHeigh

        Me.Update()
    End Sub
End Class
