Imports System.Windows.Forms.DataVisualization.Charting

Public Class StatistikTests

    ''' <summary>The toolbar button shows the panel; its ticked boxes and OK open the chart windows and hide it.</summary>
    Private Shared Sub Oeffne(ByVal Knopf As ToolStripButton, ByVal Ok As Button, ParamArray Haken() As CheckBox)
        Knopf.PerformClick()
        Assert.True(Ok.Parent.Visible)
        ' The boxes are ticked just before OK so that exactly these charts open.
        For Each c In Haken : c.Checked = True : Next
        Ok.PerformClick()
        Assert.False(Ok.Parent.Visible)
        ' The boxes are cleared again so that later calls start with every box unticked.
        For Each c In Haken : c.Checked = False : Next
    End Sub

    Private Shared Function Sp(ByVal n As Integer) As Func(Of String(), Double)
        ' Val reads column n of a split log row; it does not depend on culture and yields 0 for an
        ' empty field.
        Return Function(f) Val(f(n))
    End Function

    Private Shared Function Wert(ByVal v As Double) As Func(Of String(), Double)
        ' Gives the same value for every row, as a limit line does.
        Return Function(f) v
    End Function

    <Fact>
    Public Sub StatistikFensterZeigenJedeLogZeileZuIhrerZeitMitGrenzlinien()
        ' The header is skipped, so Zeilen(k) is compared with point k of each series.
        Dim Zeilen = File.ReadAllLines(Gui.Datenpfad("Flug1.csv")).Skip(1).Select(Function(z) z.Split(","c)).ToList()
        Gui.Run(Sub()
                    Gui.LadeLog("Flug1.csv")
                    Dim h = Forms.Haubtansicht
                    ' The message count is taken before any chart opens; the check after opening
                    ' requires that no message was added.
                    Dim Meldungen = Gui.Meldungen.Count
                    Oeffne(h.ToolStripButton11, h.Button3, h.CheckBox1, h.CheckBox2, h.CheckBox3)
                    h.ToolStripButton13.PerformClick()
                    Oeffne(h.ToolStripButton14, h.Button12, h.CheckBox19, h.CheckBox18)
                    Oeffne(h.ToolStripButton15, h.Button6, h.CheckBox8, h.CheckBox7)
                    Oeffne(h.ToolStripButton22, h.Button8, h.CheckBox10, h.CheckBox5, h.CheckBox4, h.CheckBox14, h.CheckBox15, h.CheckBox16, h.CheckBox17)

                    ' Je Diagramm, was jede Serie an einer Logzeile zeigt: eine Spalte oder eine Grenzlinie.
                    Dim Erwartet As New Dictionary(Of Chart, Func(Of String(), Double)()) From {
                        {Forms.StatistikEnergie.Energie, {Sp(62), Sp(55), Sp(56), Sp(57), Sp(58), Sp(59), Sp(60), Wert(6 * Val(var_minZellspannung)), Wert(Val(var_minZellspannung))}},
                        {Forms.StatistikWatt.WATT, {Sp(65)}},
                        {Forms.zellspannungsunterschied.ZSPUnterschied, {Sp(64), Wert(Val(var_maxZellspannungsunterschiedW1)), Wert(Val(var_maxZellspannungsunterschiedK1))}},
                        {Forms.Geschwindigkeit.Speed1, {Sp(26)}}, {Forms.Geschwindigkeit.Speed2, {Sp(25)}}, {Forms.Geschwindigkeit.Speed3, {Sp(24)}},
                        {Forms.STAT_SteuerungRC.AileronArea, {Sp(51)}}, {Forms.STAT_SteuerungRC.Elevatorarea, {Sp(52)}},
                        {Forms.STAT_SteuerungRC.RudderArea, {Sp(53)}}, {Forms.STAT_SteuerungRC.ThrottleArea, {Sp(54)}},
                        {Forms.STAT_RollPitchYaw.RollArea, {Sp(30)}}, {Forms.STAT_RollPitchYaw.PitchArea, {Sp(31)}}, {Forms.STAT_RollPitchYaw.YawArea, {Sp(32)}},
                        {Forms.Stat_Entf.EntfArea, {Sp(36), Wert(Val(var_maxDistanceHP))}},
                        {Forms.STAT_FlugH.FlugHArea, {Sp(10), Wert(Val(var_MaxHoehe)), Wert(100), Wert(300), Wert(Val(var_GoHomeHoehe))}},
                        {Forms.IMUTemperatur.IMUTemp, {Sp(42), Wert(Val(var_maxIMUTemperaturW1)), Wert(Val(var_maxIMUTemperaturW2))}},
                        {Forms.Temperaturen.Temperatur, {Sp(63), Wert(Val(var_maxAkkutemperaturW3)), Wert(Val(var_maxAkkutemperaturW2)), Wert(Val(var_maxAkkutemperaturK2)), Wert(Val(var_maxAkkutemperaturK1))}},
                        {Forms.Satelliten.Sats, {Sp(5), Wert(Val(var_minSatelliten))}},
                        {Forms.FormAccel.ACCELx, {Sp(12)}}, {Forms.FormAccel.AccelY, {Sp(13)}}, {Forms.FormAccel.AccelZ, {Sp(14)}},
                        {Forms.STAT_AllMagnetfeld.magX, {Sp(20)}}, {Forms.STAT_AllMagnetfeld.magY, {Sp(21)}}, {Forms.STAT_AllMagnetfeld.magZ, {Sp(22)}},
                        {Forms.MagMod.MagModArea, {Sp(23), Wert(Val(var_MagnetfeldFehlerW1)), Wert(Val(var_MagnetfeldFehlerW2))}},
                        {Forms.GeschwSS.SpeedArea1, {Sp(26), Wert(Val(var_maxSinkgeschwindigkeit))}}}
                    Assert.Equal(Meldungen, Gui.Meldungen.Count)
                    For Each d In Erwartet
                        Assert.True(d.Key.Visible, d.Key.Name)
                        For s As Integer = 0 To d.Value.Length - 1
                            ' The loop variable is copied so that each lambda uses a fixed series
                            ' index.
                            Dim i = s
                            ' Each row and each point become "name(series) mm:ss value". The time
                            ' is column 2 divided by 1000, so 25000 gives "00:25", and values are
                            ' rounded to three decimals, so smaller differences pass. Comparing
                            ' whole sequences checks the row count, the order, the time label and
                            ' the value at once. Series beyond the expected list are not checked.
                            Assert.Equal(Zeilen.Select(Function(f) $"{d.Key.Name}({i}) {TimeSpan.FromSeconds(Val(f(2)) / 1000):mm\:ss} {d.Value(i)(f):0.###}"),
                                         d.Key.Series(i).Points.Select(Function(p) $"{d.Key.Name}({i}) {p.AxisLabel} {p.YValues(0):0.###}"))
                        Next
                    Next
                    ' FindForm can return Nothing, hence the ?. before Close.
                    For Each c In Erwartet.Keys : c.FindForm()?.Close() : Next
                End Sub)
    End Sub

End Class
