' A form that, on load, scales itself, hands its controls to a Resizer once, and shifts the main
' view's scrollbar by one step before refilling its live window. Each later Resize event passes
' the form back to that Resizer. ZeigeStick splits a signed stick value over a pair of bars and
' percentage labels.
Option Explicit On

Public Class Controller
    'Resizer als Klassenvariable anlegen
    Dim rs As New Resizer
    Private Sub Controller_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetDeviceIndependentWindow(Me)
        'einmalig FindAllControls aufrufen, z.B. Form_Load
        rs.FindAllControls(Me)

        'Blick auf Punkt machen
        If Haubtansicht.HScrollBar1.Value < AnzahlDatensaetze Then
            ' The scrollbar moves forward one record if it can, otherwise back one, e.g. value 5
            ' of 5 records becomes 4.
            Haubtansicht.HScrollBar1.Value = Haubtansicht.HScrollBar1.Value + 1
        Else
            If Haubtansicht.HScrollBar1.Value > 1 Then Haubtansicht.HScrollBar1.Value = Haubtansicht.HScrollBar1.Value - 1
        End If
        Haubtansicht.LiveFensterFuellen()


        Update()
    End Sub
    Private Sub Controller_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Depends on FindAllControls having run in Load first.
        rs.ResizeAllControls(Me)
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A maximized window is restored; any other state gets the fixed 590 by 320 size.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal

        Else
            Me.Width = 590
            Me.Height = 320
            Me.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Shows a stick of the log (full deflection ±10000) in the bar and percentage label of its
    ''' direction; the opposite direction shows 0.
    ''' </summary>
    Friend Sub ZeigeStick(ByVal Wert As String, ByVal Plus As ProgressBar, ByVal PlusProzent As Label, ByVal Minus As ProgressBar, ByVal MinusProzent As Label)
        ' Val gives 0 for non-numeric text, so both sides then show 0; "2500" gives 0.25, a
        ' quarter-filled Plus bar and "025.00%".
        Dim Anteil As Double = Val(Wert) / 10000
        Plus.Value = Math.Max(Anteil, 0) * Plus.Maximum
        PlusProzent.Text = Format(Math.Max(Anteil, 0), "000.00%")
        Minus.Value = Math.Max(-Anteil, 0) * Minus.Maximum
        MinusProzent.Text = Format(Math.Max(-Anteil, 0), "000.00%")
    End Sub

    Private Sub Label446_TextChanged(sender As Object, e As EventArgs) Handles Label446.TextChanged
    End Sub


    Private Sub Label447_TextChanged(sender As Object, e As EventArgs) Handles Label447.TextChanged
    End Sub


    Private Sub Label443_TextChanged(sender As Object, e As EventArgs) Handles Label443.TextChanged
    End Sub


    Private Sub Label442_TextChanged(sender As Object, e As EventArgs) Handles Label442.TextChanged
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub Label441_Click(sender As Object, e As EventArgs) Handles Label441.Click

    End Sub

    Private Sub C_NickZuruck_Click(sender As Object, e As EventArgs) Handles C_NickZuruck.Click

    End Sub
End Class
