''' <summary>
''' Turns numeric label text into the levels of six bars (Volt1 to Volt6) and into the horizontal
''' position of TempZeiger. Each value is handled in its label's TextChanged event, so bars and
''' pointer follow whatever text other code writes into those labels. No state is kept between
''' events: each handler reads only the label that fired it. On load the form calls
''' Haubtansicht.LiveFensterFuellen, and Button1 closes it.
''' </summary>
Public Class Energie

    Private Sub Label200_Click(sender As Object, e As EventArgs) Handles Label200.Click

    End Sub
    Private Sub Label200_TextChanged(sender As Object, e As EventArgs) Handles Label200.TextChanged
        Dim wert As Double = Val(Label200.Text) * 1000
        ' The bars run from 3000 to 4400: readings under 3000 are skipped, readings above 4400
        ' fill the bar. Example: 3.85 V gives 3850. Empty text reads as 0 and leaves the bar
        ' unchanged.
        If wert >= Volt1.Minimum Then Volt1.Value = Math.Min(wert, Volt1.Maximum)
    End Sub

    Private Sub Label198_Click(sender As Object, e As EventArgs) Handles Label198.Click

    End Sub

    Private Sub Label198_TextChanged(sender As Object, e As EventArgs) Handles Label198.TextChanged
        ' Same scaling and clamping as the first bar, here driving Volt2.
        Dim wert As Double = Val(Label198.Text) * 1000
        If wert >= Volt2.Minimum Then Volt2.Value = Math.Min(wert, Volt2.Maximum)
    End Sub

    Private Sub Label196_Click(sender As Object, e As EventArgs) Handles Label196.Click

    End Sub
    Private Sub Label196_TextChanged(sender As Object, e As EventArgs) Handles Label196.TextChanged
        ' Same scaling and clamping as the first bar, here driving Volt3.
        Dim wert As Double = Val(Label196.Text) * 1000
        If wert >= Volt3.Minimum Then Volt3.Value = Math.Min(wert, Volt3.Maximum)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub GroupBox4_Enter(sender As Object, e As EventArgs) Handles GroupBox4.Enter

    End Sub

    Private Sub Label194_Click(sender As Object, e As EventArgs) Handles Label194.Click

    End Sub

    Private Sub Label194_TextChanged(sender As Object, e As EventArgs) Handles Label194.TextChanged
        ' The pointer moves 1.48 pixels per unit from a left edge of 40. Example: "10" gives 40 +
        ' 14.8 = 54.8, which Int floors to 54. Empty or non-numeric text reads as 0 and puts it at
        ' 40.
        TempZeiger.Left = Int(40 + (Val(Label194.Text) * 1.48))

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label5_TextChanged(sender As Object, e As EventArgs) Handles Label5.TextChanged
        ' Same scaling and clamping as the first bar, here driving Volt4.
        Dim wert As Double = Val(Label5.Text) * 1000
        If wert >= Volt4.Minimum Then Volt4.Value = Math.Min(wert, Volt4.Maximum)
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub

    Private Sub Label7_TextChanged(sender As Object, e As EventArgs) Handles Label7.TextChanged
        ' Same scaling and clamping as the first bar, here driving Volt5.
        Dim wert As Double = Val(Label7.Text) * 1000
        If wert >= Volt5.Minimum Then Volt5.Value = Math.Min(wert, Volt5.Maximum)

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub Label9_TextChanged(sender As Object, e As EventArgs) Handles Label9.TextChanged
        ' Same scaling and clamping as the first bar, here driving Volt6.
        Dim wert As Double = Val(Label9.Text) * 1000
        If wert >= Volt6.Minimum Then Volt6.Value = Math.Min(wert, Volt6.Maximum)

    End Sub

    Private Sub Energie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load fires once, before the form is first shown, so this call runs before the user sees
        ' the form.
        Haubtansicht.LiveFensterFuellen()
    End Sub

    Private Sub Label166_Click(sender As Object, e As EventArgs) Handles Label166.Click

    End Sub

    Private Sub Label166_TextChanged(sender As Object, e As EventArgs) Handles Label166.TextChanged
        Dim zahl As Single
        ' Ignores Label166's own text and divides two labels on Haubtansicht, for example 120 / 48
        ' = 2.5. This is floating-point division, so a total of 0 volts gives infinity or NaN
        ' rather than an exception.
        zahl = Val(Haubtansicht.Lab_WattAvg.Text) / Val(Haubtansicht.Lab_totalVolt.Text)
        Debug.WriteLine(zahl, "####0.0##")
    End Sub
End Class
