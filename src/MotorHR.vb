' Plots field 95 of each non-empty log line against time in a single chart that fills the form.
' The chart is built once when the form loads. While the shared var_Transparents flag is on, the
' digit keys 0 to 5 set the form's opacity in steps of 0.1.
Imports System.Windows.Forms.DataVisualization

Public Class MotorHR

    Private Sub MotorHR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Show()
        Me.Update()
        Me.Icon = Haubtansicht.Icon

        MHR.Dock = DockStyle.Fill


        '--- Statistik ohne Auswahllisten-Event  ----
        StatistikMHRAufbau()

    End Sub

    Private Sub StatistikMHRAufbau()

        Me.Cursor = Cursors.WaitCursor

        Try
            Dim V_MotorDrehzahl() As Single = Nothing
            Dim V_secToTime() As String = Nothing

            ' The upper bound of AnzahlDatensaetze covers the 1-based loop, and index 0 is left
            ' unused.
            ReDim V_MotorDrehzahl(AnzahlDatensaetze)
            ReDim V_secToTime(AnzahlDatensaetze)

            MHR.Series(0).Points.Invalidate()
            MHR.Series(0).Points.Clear()

            Dim g As Integer = 0
            For g = 1 To AnzahlDatensaetze
                akt_Satz = LogZeilen(g)
                If akt_Satz <> "" Then

                    '--- Datensatz am ,-Zeichen zerteilen ---
                    SatzArray = Split(akt_Satz, ",")
                    ' The time label is built the same way as in the acceleration view, from field
                    ' 2 divided by 1000.
                    V_secToTime(g) = SecToTime(Val(SatzArray(2)) / 1000, 0, 0, 0)

                    ' A non-empty line with fewer than 96 fields throws here, which stops the plot
                    ' at that line and shows the error text.
                    V_MotorDrehzahl(g) = Val(SatzArray(95))
                    MHR.Series(0).Points.AddXY(V_secToTime(g), V_MotorDrehzahl(g))
                End If
            Next g

            Call MHR.Update()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
        End Try

        Me.Cursor = Cursors.Default

    End Sub


    Private Sub MotorHR_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        'sender ist in diesem Fall MyForm; e.KeyCode ist dann die gedrückte Taste
        'Fall Transparents Ein
        If var_Transparents Then
            ' KeyValue 48 to 53 are the top-row digit keys 0 to 5. Any other key, keypad digits
            ' included, leaves the opacity as it is.
            Select Case e.KeyValue
                Case 48 '0
                    Me.Opacity = 1.0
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

            End Select
        End If
    End Sub


End Class
