''' <summary>
''' Plots fields 92 to 95 of each stored comma-separated log line as four stacked charts against a
''' time label built from field 2. The log comes from the shared LogZeilen and AnzahlDatensaetze,
''' which must be filled before the form loads. Loading shows the form, docks the charts to the top
''' and then fills them. Resizing gives each chart a quarter of the form height.
''' </summary>
Public Class AntriebStatistik

    Private Sub AntriebStatistik_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Show()
        Me.Update()
        Me.Icon = My.Forms.Haubtansicht.Icon
        Temp1.Dock = DockStyle.Top
        temp2.Dock = DockStyle.Top
        temp3.Dock = DockStyle.Top
        temp4.Dock = DockStyle.Top
        Call StatistikAntriebAufbau()
    End Sub

    Private Sub StatistikAntriebAufbau()
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim DrehzahlVL() As Integer
            Dim DrehzahlVR() As Integer
            Dim DrehzahlHL() As Integer
            Dim DrehzahlHR() As Integer

            Dim Zeit() As String

            ReDim DrehzahlVL(AnzahlDatensaetze)
            ReDim DrehzahlVR(AnzahlDatensaetze)
            ReDim DrehzahlHL(AnzahlDatensaetze)
            ReDim DrehzahlHR(AnzahlDatensaetze)
            ReDim Zeit(AnzahlDatensaetze)

            ' Each series is emptied first, so only points from this pass are plotted.
            Temp1.Series.Item(0).Points.Invalidate()
            Temp1.Series.Item(0).Points.Clear()

            temp2.Series.Item(0).Points.Invalidate()
            temp2.Series.Item(0).Points.Clear()

            temp3.Series.Item(0).Points.Invalidate()
            temp3.Series.Item(0).Points.Clear()

            temp4.Series.Item(0).Points.Invalidate()
            temp4.Series.Item(0).Points.Clear()
            ' Index 0 is never used. Empty lines are skipped and add no point. A line with fewer
            ' than 96 fields throws, and the Catch handles it.
            For Zeile As Integer = 1 To AnzahlDatensaetze
                akt_Satz = LogZeilen(Zeile)
                If akt_Satz <> "" Then
                    SatzArray = Split(akt_Satz, ",")
                    ' Val gives 0 for non-numeric text instead of throwing. For example, "5000"
                    ' becomes 5 seconds before SecToTime formats it.
                    Zeit(Zeile) = SecToTime(Val(SatzArray(2)) / 1000)
                    DrehzahlVL(Zeile) = Val(SatzArray(92))
                    Temp1.Series.Item(0).Points.AddXY(Zeit(Zeile), DrehzahlVL(Zeile))
                    DrehzahlVR(Zeile) = Val(SatzArray(93))
                    temp2.Series.Item(0).Points.AddXY(Zeit(Zeile), DrehzahlVR(Zeile))
                    DrehzahlHL(Zeile) = Val(SatzArray(94))
                    temp3.Series.Item(0).Points.AddXY(Zeit(Zeile), DrehzahlHL(Zeile))
                    DrehzahlHR(Zeile) = Val(SatzArray(95))
                    temp4.Series.Item(0).Points.AddXY(Zeit(Zeile), DrehzahlHR(Zeile))
                End If
            Next Zeile
            Temp1.Update()
        Catch ex As Exception
            ' The cursor is reset before the message box, so the wait cursor does not stay up
            ' while the error is shown.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        End Try
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub AntriebStatistik_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Dim Hoehe As Integer
        ' For example, a height of 815 gives 815 / 4 - 15 = 188.75, which CInt rounds to 189.
        Hoehe = CInt((Me.Height / 4) - 15)
        Temp1.Height = Hoehe
        temp2.Height = Hoehe
        temp3.Height = Hoehe
        temp4.Height = Hoehe
        Me.Update()
    End Sub
End Class
