''' <summary>
''' Plots one value from each shared log record against elapsed time, in a chart that fills the
''' window. The load handler shows the form and then builds the chart from LogZeilen and
''' AnzahlDatensaetze. When var_Transparents is set, digit keys change the window's opacity.
''' </summary>
Public Class MotorVR

    Private Sub MotorVr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The window is shown and repainted before the slow chart build, so it is visible while
        ' the wait cursor is up.
        Me.Show()
        Me.Update()
        Me.Icon = Haubtansicht.Icon
        Me.MVR.Dock = DockStyle.Fill

        StatistikmvrAufbau()

    End Sub

    Private Sub StatistikmvrAufbau()

        Dim zeilenanzahl As Integer

        Dim MotorGeschwindigkeit() As Single = Nothing
        Dim ZeitReihe() As String = Nothing

        Me.Cursor = Cursors.WaitCursor

        Try

            ' Each array gets AnzahlDatensaetze+1 slots because the loop starts at 1, so slot 0
            ' stays unused.
            ReDim MotorGeschwindigkeit(AnzahlDatensaetze)
            ReDim ZeitReihe(AnzahlDatensaetze)

            MVR.Series(0).Points.Invalidate()
            MVR.Series(0).Points.Clear()

            For zeilenanzahl = 1 To AnzahlDatensaetze
                akt_Satz = LogZeilen(zeilenanzahl)

                If akt_Satz <> "" Then
                    SatzArray = Split(akt_Satz, ",", Compare:=CompareMethod.Binary)
                    ' Field 2 holds milliseconds, so 125000 becomes 125 seconds before SecToTime
                    ' formats it. If a line has too few fields, the catch below stops plotting.
                    ZeitReihe(zeilenanzahl) = SecToTime(Val(SatzArray(2)) / 1000)
                    MotorGeschwindigkeit(zeilenanzahl) = Val(SatzArray(92))
                    MVR.Series(0).Points.AddXY(ZeitReihe(zeilenanzahl), MotorGeschwindigkeit(zeilenanzahl))
                End If

            Next
            MVR.Update()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally

        End Try

        Me.Cursor = Cursors.Default

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub MotorVR_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Only the top-row digits 0 to 5 act, each lowering opacity by 0.1 from 1.0. Every other
        ' key is ignored.
        If var_Transparents Then
            Select Case e.KeyValue
                Case Keys.D0
                    Me.Opacity = 1.0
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
