' Plots three speed fields from the comma-separated lines in LogZeilen on three stacked charts,
' with one point per non-empty line. Loading the form docks the charts to the top and fills them
' through StatistikSpeedAufbau. Resizing the form gives each chart a third of the form height.
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing

Public Class Geschwindigkeit
    Private Sub Geschwindigkeit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is shown and painted before the fill loop runs, so it appears while the charts
        ' load.
        MyBase.Show()
        Me.Update()

        Me.Icon = Haubtansicht.Icon

        Speed1.Dock = DockStyle.Top
        Speed2.Dock = DockStyle.Top
        Speed3.Dock = DockStyle.Top

        StatistikSpeedAufbau()

    End Sub

    Private Sub StatistikSpeedAufbau()
        Dim Count As Int32 = 0

        Me.Cursor = Cursors.WaitCursor
        Try
            ' Each array gets an upper bound of Anzahldatensaetze, so it holds that many plus one
            ' elements, and index 0 is never used.
            Dim XAxisData1(Anzahldatensaetze) As Single
            Dim YAxisData2(Anzahldatensaetze) As Single
            Dim YAxisData3(Anzahldatensaetze) As Single
            Dim Y1TimeData(Anzahldatensaetze) As String
            Dim Y2TimeData(Anzahldatensaetze) As String
            Dim XTimeData(Anzahldatensaetze) As String

            ' The old points are cleared so that a rebuild replaces the data instead of appending
            ' to it.
            Speed1.Series(0).Points.Invalidate()
            Speed1.Series(0).Points.Clear()
            Speed2.Series(0).Points.Invalidate()
            Speed2.Series(0).Points.Clear()
            Speed3.Series(0).Points.Invalidate()
            Speed3.Series(0).Points.Clear()

            For Count = 1 To Anzahldatensaetze
                akt_Satz = LogZeilen(Count)
                If akt_Satz <> "" Then

                    SatzArray = Split(akt_Satz, ",")

                    ' Field 2 is divided by 1000 before formatting, so 90500 becomes 90.5. All
                    ' three charts share this X label.
                    Y1TimeData(Count) = SecToTime(Val(SatzArray(2)) / 1000)

                    Y2TimeData(Count) = SecToTime(Val(SatzArray(2)) / 1000)

                    XTimeData(Count) = SecToTime(Val(SatzArray(2)) / 1000)

                    ' Field 26 (Vel:D) feeds the up/down chart, 25 the east chart and 24 the north chart.
                    ' Val gives 0 for non-numeric text, so such a field plots as 0.
                    XAxisData1(Count) = CType(Val(SatzArray(26)), Single) 'Speed1
                    Speed1.Series(0).Points.AddXY(Y1TimeData(Count), XAxisData1(Count))

                    YAxisData2(Count) = CType(Val(SatzArray(25)), Single) 'Speed2
                    Speed2.Series(0).Points.AddXY(Y2TimeData(Count), YAxisData2(Count))

                    YAxisData3(Count) = CType(Val(SatzArray(24)), Single) 'Speed3
                    Speed3.Series(0).Points.AddXY(XTimeData(Count), YAxisData3(Count))

                End If
            Next
            Speed1.Update()
            Speed2.Update()
            Speed3.Update()
        Catch ex As Exception
            ' A line with fewer than 27 fields throws here, which stops the loop. Points already
            ' added stay on the charts.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
        End Try

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Geschwindigkeit_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Height 600 gives 600 / 3 - 15 = 185 for each chart.
        Dim RestHeight As Integer = ((Me.Height / 3) - 15)
        Speed1.Height = RestHeight
        Speed2.Height = RestHeight
        Speed3.Height = RestHeight

        Me.Update()
    End Sub

End Class
