' Plots the value in field 65 of each shared log line against a time label built from field 2, and
' fills the chart once when the form loads. The build walks LogZeilen from index 1 to
' AnzahlDatensaetze. Resize keeps the close button near the lower right corner. When
' var_Transparents is set, the digit keys change opacity.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class StatistikWatt

    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is shown and repainted before the chart is built, so it is visible while the
        ' wait cursor runs.
        Me.Show()
        Me.Update()
        Me.Icon = Haubtansicht.Icon
        WATT.Dock = DockStyle.Fill
        StatistikWattAufbau()
    End Sub

    Private Sub StatistikWattAufbau()
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim deltaTime() As Single = Nothing
            Dim zeitText() As String = Nothing
            ' ReDim's bound is inclusive, so both arrays hold AnzahlDatensaetze + 1 slots and slot
            ' 0 stays unused.
            ReDim deltaTime(AnzahlDatensaetze)
            ReDim zeitText(AnzahlDatensaetze)

            WATT.Series(0).Points.Invalidate()
            WATT.Series(0).Points.Clear()
            SatzArray = Split(LogZeilen(AnzahlDatensaetze), ",")

            For records As Integer = 1 To AnzahlDatensaetze
                akt_Satz = LogZeilen(records)
                ' Empty lines add no chart point.
                If akt_Satz = "" Then
                Else
                    SatzArray = Split(akt_Satz, ",")
                    ' Field 2 is divided by 1000, so "90000" reaches SecToTime as 90.
                    zeitText(records) = SecToTime(Val(SatzArray(2)) / 1000, 0, 0, 0)
                    ' A line with fewer than 66 fields throws; the points added before it stay on
                    ' the chart.
                    deltaTime(records) = Val(SatzArray(65))
                    WATT.Series(0).Points.AddXY(zeitText(records), deltaTime(records))
                End If
            Next
            WATT.Update()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WATT_DoubleClick(sender As Object, e As EventArgs) Handles WATT.DoubleClick
    End Sub

    Private Sub WATT_Click(sender As Object, e As EventArgs) Handles WATT.Click
    End Sub

    Private Sub StatistikEnergie_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Places the button 50 pixels inside the form's bottom and right edges.
        Button1.Top = (Me.Height - 50) - Button1.Height
        Button1.Left = (Me.Width - 50) - Button1.Width
        Button1.Update()
    End Sub

    Private Sub StatistikEnergie_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub StatistikWatt_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If var_Transparents Then
            ' KeyValue 48 to 53 are digits 0 to 5. Each step above 0 lowers opacity by 0.1, so
            ' pressing 3 gives 0.7.
            Select Case e.KeyValue
                Case 48 : Opacity = 1
                Case 49 : Opacity = 0.9
                Case 50 : Opacity = 0.8
                Case 51 : Opacity = 0.7
                Case 52 : Opacity = 0.6
                Case 53 : Opacity = 0.5
            End Select
        End If
    End Sub
End Class
