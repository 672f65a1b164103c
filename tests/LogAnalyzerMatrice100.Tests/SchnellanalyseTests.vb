''' <summary>
''' Checks the quick-analysis window and the flight report against the Flug1.csv test log.
''' Abwandlung writes a copy of that log to the temp folder with chosen columns overwritten in a
''' range of rows, and a test then loads that copy through Gui.LadeLog. JaMerker and Zaehler turn
''' the window's state into values a test can compare: the sorted names of every label showing "JA",
''' and the texts of six counter labels. One test changes eight global threshold settings and
''' restores them in a Finally block, because those globals outlive the test.
''' </summary>
Public Class SchnellanalyseTests

    ''' <summary>Schreibt Flug1.csv als Temp-Datei, in den Datenzeilen Von..Bis stehen die Spalten auf Wert.</summary>
    Friend Shared Function Abwandlung(Name As String, Von As Integer, Bis As Integer, Wert As String, ParamArray Spalten() As Integer) As String
        Dim Zeilen = File.ReadAllLines(Gui.Datenpfad("Flug1.csv"))
        For i = Von To Bis
            ' The split is a plain comma split with no quote handling, so a column index beyond
            ' the row's field count throws.
            Dim Felder = Zeilen(i).Split(","c)
            For Each s In Spalten
                Felder(s) = Wert
            Next
            Zeilen(i) = String.Join(",", Felder)
        Next
        ' The path depends only on the name, so a second call with the same name overwrites the
        ' earlier file.
        Dim Pfad = Path.Combine(Path.GetTempPath(), Name & ".csv")
        File.WriteAllText(Pfad, String.Join(vbCrLf, Zeilen) & vbCrLf)
        Return Pfad
    End Function

    Private Shared Function JaMerker() As String()
        ' OrderBy compares text, not numbers, so "Label157" sorts before "Label31"; the expected
        ' arrays in the tests follow that order.
        Return Forms.Schnellanalyse.Controls.OfType(Of Label)().Where(Function(l) l.Text = "JA").Select(Function(l) l.Name).OrderBy(Function(n) n).ToArray()
    End Function

    Private Shared Function Zaehler() As String
        Dim s = Forms.Schnellanalyse
        ' The six labels are joined in a fixed order with single spaces, for example "1 1 1 0 1 1"
        ' for the unaltered log.
        Return String.Join(" ", {s.Label153, s.Label98, s.Label100, s.Label102, s.Label103, s.Label104}.Select(Function(l) l.Text))
    End Function

    <Fact>
    Public Sub FensterZeigtMaximaBefundeUndStickbewegungen_BerichtNenntSie()
        Gui.Run(Sub()
                    Gui.LadeLog("Flug1.csv")
                    Forms.Haubtansicht.ToolStripButton24.PerformClick()
                    Dim s = Forms.Schnellanalyse
                    Assert.True(s.Visible)
                    Assert.Equal("420", s.Label55.Text)
                    Assert.Equal("950", s.Label54.Text)
                    ' Zelle 3, HomePoint fehlt, Sinkrate, Zellspannungsdifferenz, Satelliten
                    Assert.Equal({"Label157", "Label31", "Label33", "Label34", "Label38"}, JaMerker())
                    Assert.Equal("1 1 1 0 1 1", Zaehler())

                    Forms.Haubtansicht.BerichtToolStripMenuItem.PerformClick()
                    Dim Bericht = Forms.Berichtanzeige.Bericht.Text
                    ' Only the report text from this heading on is searched; if the heading is
                    ' missing, IndexOf gives -1 and Substring throws.
                    Dim Block = Bericht.Substring(Bericht.IndexOf("Auffälligkeiten während des Fluges"))
                    ' Format uses the current culture, so the expected height text has the same
                    ' decimal separator that the report writes.
                    For Each Befund In {"Zelle 3 befindet sich auf einen kritischen Stand", "maximale Flughoehe wurde um " & Format(50, "###.0") & "m",
                                        "keine HomePoint-Koordinaten", "überhöhte Sinkgeschwindigkeiten", "Zellspannungsdifferenzen", "Satelliten-Signalabbrüche"}
                        Assert.Contains(Befund, Block)
                    Next
                    Assert.DoesNotContain("Stickbewegungen", Block)
                End Sub)
    End Sub

    <Fact>
    Public Sub GrenzwerteKommenAusDenEinstellungen()
        ' All eight values are saved before any is changed, because the Finally block writes every
        ' one of them back, even when an assertion fails.
        Dim Alt = {var_minZellspannung, var_maxSinkgeschwindigkeit, var_minSatelliten, var_maxZellspannungsunterschiedK1, var_MagnetfeldFehlerW2, var_maxIMUTemperaturW1, var_maxAkkutemperaturW1, var_maxAkkutemperaturW2}
        Try
            var_minZellspannung = "4.2" : var_maxSinkgeschwindigkeit = "4.5" : var_minSatelliten = "4" : var_maxZellspannungsunterschiedK1 = ".81"
            var_MagnetfeldFehlerW2 = "1499" : var_maxIMUTemperaturW1 = "40" : var_maxAkkutemperaturW1 = "30" : var_maxAkkutemperaturW2 = "30"
            Gui.Run(Sub()
                        Gui.LadeLog("Flug1.csv")
                        Forms.Haubtansicht.SchnellanalyseToolStripMenuItem1.PerformClick()
                        Assert.Equal({"Label157", "Label175", "Label176", "Label177", "Label29", "Label30", "Label31", "Label35", "Label39", "Label50"}, JaMerker())
                    End Sub)
        Finally
            var_minZellspannung = Alt(0) : var_maxSinkgeschwindigkeit = Alt(1) : var_minSatelliten = Alt(2) : var_maxZellspannungsunterschiedK1 = Alt(3)
            var_MagnetfeldFehlerW2 = Alt(4) : var_maxIMUTemperaturW1 = Alt(5) : var_maxAkkutemperaturW1 = Alt(6) : var_maxAkkutemperaturW2 = Alt(7)
        End Try
    End Sub

    <Fact>
    Public Sub OhneStickbewegungenZaehlerNullUndHinweisImBericht()
        Gui.Run(Sub()
                    ' Sets columns 51 to 54, which are ControlAileron to ControlThrottle in the
                    ' column list of WiedergabeTests, to 0 in data rows 1 to 40.
                    Gui.LadeLog(Abwandlung("OhneSticks", 1, 40, "0", 51, 52, 53, 54))
                    Forms.Haubtansicht.ToolStripButton24.PerformClick()
                    Assert.Equal("0 0 0 0 0 0", Zaehler())
                    Forms.Haubtansicht.BerichtToolStripMenuItem.PerformClick()
                    Assert.Contains("keinerlei Stickbewegungen protokolliert", Forms.Berichtanzeige.Bericht.Text)
                End Sub)
    End Sub

End Class
