''' <summary>
''' Drives the settings window, the update check and the exit button of the main window through
''' Gui.Run, checking both the global variables and the settings file they produce. The first test
''' also closes and reopens the main window to show that values are read back from the file on load.
''' The settings file and the globals are shared by all tests, so each test restores them and
''' deletes the file in a Finally block, whether its assertions pass or not.
''' </summary>
Public Class EinstellungenTests

    <Fact>
    Public Sub GrenzwertWirdGespeichertBeimStartGelesenUndFaerbtAnzeige()
        Dim Datei = Global.LogAnalyzerMatrice100.Settings.EinstellungsDatei
        Gui.Run(Sub()
                    Try
                        Dim h = Forms.Haubtansicht
                        h.Show()
                        ' "7" is not below the current minimum, so the label stays transparent.
                        h.Lab_gpsSats.Text = "7"
                        Assert.Equal(Color.Transparent, h.Lab_gpsSats.BackColor)
                        Forms.Settings.Show()
                        Forms.Settings.NumericUpDown7.Value = 8
                        Forms.Settings.TextBox2.Text = "C:\Logs"
                        ' Closing the settings window copies its values into the globals and
                        ' writes the file.
                        Forms.Settings.Close()
                        Assert.Equal("8", var_minSatelliten)
                        ' The log path gets a trailing backslash appended.
                        Assert.Equal("C:\Logs\", Logpfad)
                        Dim Zeilen = File.ReadAllLines(Datei)
                        Assert.Contains("var_minSatelliten=8", Zeilen)
                        ' Values not touched in the window are written too, with their current
                        ' values.
                        Assert.Contains("var_minZellspannung=3.5", Zeilen)
                        Assert.Contains("var_Flugsymbole=TRUE", Zeilen)
                        ' Changing the text re-colours the label: 7 is now below the minimum of 8,
                        ' so it turns red, and the text "7.0" is accepted as a number.
                        h.Lab_gpsSats.Text = "7.0"
                        Assert.Equal(Color.Red, h.Lab_gpsSats.BackColor)
                        ' Neustart: das Schließen des Hauptfensters speichert, das neue liest beim Laden
                        var_WarntonEin = "TRUE"
                        h.Close()
                        ' Changed after closing, so the checks after reopening can only pass if
                        ' the values come from the file.
                        var_WarntonEin = "FALSE"
                        var_minSatelliten = "6"
                        Forms.Haubtansicht.Show()
                        Assert.Equal("8", var_minSatelliten)
                        Assert.True(Forms.Haubtansicht.WarntonButton.Enabled)
                        Assert.True(Forms.Haubtansicht.WarntonButton.Checked)
                    Finally
                        ' Removes the file and resets the globals so later tests start from the
                        ' same values.
                        File.Delete(Datei)
                        var_minSatelliten = "6"
                        var_WarntonEin = "FALSE"
                        Logpfad = sAppPath & "\"
                    End Try
                End Sub)
    End Sub

    <Fact>
    Public Sub UpdatePruefungMeldetNeuereUndAktuelleVersion()
        Dim Datei = Path.GetTempFileName()
        Gui.Run(Sub()
                    Try
                        File.WriteAllText(Datei, "V1.0.10" & vbCrLf)
                        ' A file URI works as update location.
                        var_UpdatePfad = New Uri(Datei).AbsoluteUri
                        Forms.Haubtansicht.AufUpdatePrüfenToolStripMenuItem.PerformClick()
                        Assert.StartsWith("Es gibt eine neuere Version: V1.0.10", Gui.Meldungen.Last())
                        ' With the program's own version in the file, the check reports the
                        ' current version.
                        File.WriteAllText(Datei, PRG_Version)
                        ' A plain file path works as well as the URI.
                        var_UpdatePfad = Datei
                        UpdateCheck()
                        Assert.Equal("Sie verwenden die aktuelle Version V1.0.0.", Gui.Meldungen.Last())
                        ' An empty location makes the check report that it could not run.
                        var_UpdatePfad = ""
                        UpdateCheck()
                        Assert.Equal("Die Prüfung auf eine neuere Version war nicht möglich.", Gui.Meldungen.Last())
                    Finally
                        File.Delete(Datei)
                        var_UpdatePfad = ""
                    End Try
                End Sub)
    End Sub

    <Fact>
    Public Sub BeendenKnopfFragtUndSchliesst()
        Gui.Run(Sub()
                    Try
                        Dim h = Forms.Haubtansicht
                        h.Show()
                        ' The confirmation box is answered with No, so the window must stay open.
                        Gui.Antwort = DialogResult.No
                        h.ToolStripButton9.PerformClick()
                        Assert.False(h.IsDisposed)
                        Gui.Antwort = DialogResult.Yes
                        h.ToolStripButton9.PerformClick()
                        Assert.Equal("Soll die Anwendung wirklich geschlossen werden?", Gui.Meldungen.Last())
                        Assert.True(h.IsDisposed)
                        ' Once the form is disposed, the My.Forms default instance returns a new
                        ' form.
                        Assert.NotSame(h, Forms.Haubtansicht)
                    Finally
                        Gui.Antwort = DialogResult.Yes
                        ' Closing the main window writes the settings file, so it is removed here.
                        File.Delete(Global.LogAnalyzerMatrice100.Settings.EinstellungsDatei)
                    End Try
                End Sub)
    End Sub

End Class
