Imports System.Text.RegularExpressions

''' <summary>
''' Drives the main window and the report form on the UI thread through Gui.Run, loads sample logs
''' and checks fixed lines of the report text; tests share the forms, which is why parallel test
''' runs are switched off for the assembly.
''' </summary>
Public Class BerichtTests

    ''' <summary>
    ''' The report form's text box, read by the tests after each menu or toolbar click.
    ''' </summary>
    Private Shared Function Bericht() As String
        Return Forms.Berichtanzeige.Bericht.Text
    End Function

    <Fact>
    Public Sub MenueBerichtZeigtStartHoehenblockSticksUndRecordEnde()
        Gui.Run(Sub()
                    Gui.LadeLog("Flug1.csv")
                    Forms.Haubtansicht.BerichtToolStripMenuItem.PerformClick()
                    Assert.True(Forms.Berichtanzeige.Visible)
                    Dim Text = Bericht()
                    ' Only the 400 characters from the first "Flug-Start" are searched, so these
                    ' start values must appear in that block; if the heading were missing, IndexOf
                    ' would give -1 and Substring would throw.
                    Dim Start = Text.Substring(Text.IndexOf("Flug-Start"), 400)
                    For Each Zeile In {"gefundene Satelliten     :  9 SAT's", "gesetzter HP Longitude   :  8.500000", "gesetzter HP Latitude    :  50.100000", "Akkutemperatur           :  30.0 °C"}
                        Assert.Contains(Zeile, Start)
                    Next
                    ' A warning block is its title, a CRLF and 35 spaces, then the from-to time
                    ' range; here the height limit of 900 m is exceeded from 00:15 to 00:18.
                    Assert.Contains("Flughöhe > Limit (900 m )" & vbCrLf & Space(35) & "00:15 - 00:18", Text)
                    ' Format uses the current culture, as the expected report text does, so 950
                    ' becomes "950.00" or "950,00" to match.
                    Assert.Contains("hoechste Height (m)         : " & Format(950, "###0.00"), Text)
                    For Each Stick In {"00:08  Vorwärts-Flug", "00:11  Rückwärts-Flug", "00:13  Rechts-Flug"}
                        Assert.Contains(Stick, Text)
                    Next
                    ' Everything from "RECORD-ENDE" to the end of the text is searched for the
                    ' end-of-log summary.
                    Dim Ende = Text.Substring(Text.IndexOf("RECORD-ENDE"))
                    For Each Zeile In {"00:35   (mm:ss)", "akt. Longitude           :  8.503500", "maximale Entfernung zum HP   : 420m", "gesamte Flugstrecke          : 525m", "maximale erreichte Flughöhe  : 950m", "P-Mode (Positioning ) : 390m", "S-Mode (Sport)        : 0m"}
                        Assert.Contains(Zeile, Ende)
                    Next
                End Sub)
    End Sub

    <Fact>
    Public Sub WarnbloeckeUmfassenDieEpisodeBisZumFensterendeMitIhrenWerten()
        Gui.Run(Sub()
                    ' Satelliten und Akkutemperatur ab 00:15 bis zum Ende auffällig: je ein Block, der am letzten Datensatz des Fensters (00:26) schließt
                    Gui.LadeLog(SchnellanalyseTests.Abwandlung("Auffaellig", 20, 40, "5.0", 5, 63))
                    Forms.Haubtansicht.BerichtToolStripMenuItem.PerformClick()
                    Dim Text = Bericht()
                    ' Exactly one match means the low-satellite episode is reported as one block
                    ' and not once per record.
                    Assert.Single(Regex.Matches(Text, "WENIG SATELLITEN"))
                    Assert.Contains("WENIG SATELLITEN" & vbCrLf & Space(35) & "00:15 - ", Text)
                    Assert.Contains("Akkutemperatur WARNUNG > Limit (15 )" & vbCrLf & Space(35) & "00:15 - 00:26", Text)
                    Gui.LadeLog(SchnellanalyseTests.Abwandlung("Unterspannung", 20, 22, "9.50", 62))
                    Forms.Haubtansicht.BerichtToolStripMenuItem.PerformClick()
                    Text = Bericht()
                    Assert.Contains("GESAMTSPANNUNG KRITISCH" & vbCrLf & Space(35) & "00:15 - 00:18", Text)
                    Assert.Contains("akt. Akku-Spannung (V)      : " & Format(9.5, "00.00") & " V", Text)
                    ' Zeitstempel in Millisekunden: Magnetfeldfehler ab 11000, die Warnung fällt nach mehr als 2 s (13100)
                    Dim Pfad = SchnellanalyseTests.Abwandlung("Kompass", 10, 10, "1000", 23)
                    ' Multiplies the second field of each line that starts with a number by 1000
                    ' and rounds it, so "3,10.5,..." becomes "3,10500,..."; other lines such as
                    ' the header stay as they are, and a final CRLF is added.
                    File.WriteAllText(Pfad, String.Join(vbCrLf, File.ReadAllLines(Pfad).Select(Function(z) Regex.Replace(z, "^(\d+),([\d.]+)", Function(m) m.Groups(1).Value & "," & CInt(Val(m.Groups(2).Value) * 1000)))) & vbCrLf)
                    Gui.LadeLog(Pfad)
                    Forms.Haubtansicht.BerichtToolStripMenuItem.PerformClick()
                    Assert.Contains("magMod>1700  [ " & Format(2.1, "#0.0") & "s ]", Bericht())
                End Sub)
    End Sub

    <Fact>
    Public Sub VertraulichMaskiertKoordinaten_WerkzeugleisteErsetztFruherenBericht()
        ' The Finally clears the confidential checkbox even when an assertion fails, so later
        ' tests see real coordinates again.
        Try
            Gui.Run(Sub()
                        Gui.LadeLog("Flug1.csv")
                        Forms.Haubtansicht.Chk_vertraulich.Checked = True
                        ' Clicking twice checks that the second report replaces the first: exactly
                        ' one "Flug-Start" may remain.
                        Forms.Haubtansicht.ToolStripButton23.PerformClick()
                        Forms.Haubtansicht.ToolStripButton23.PerformClick()
                        Dim Text = Bericht()
                        Assert.Single(Regex.Matches(Text, "Flug-Start"))
                        Assert.Contains("akt. Longitude           :  #.##########", Text)
                        ' Neither the log's longitude 8.50 nor its latitude 50.10 may appear
                        ' anywhere once the coordinates are masked.
                        Assert.DoesNotContain("8.50", Text)
                        Assert.DoesNotContain("50.10", Text)
                    End Sub)
        Finally
            Gui.Run(Sub() Forms.Haubtansicht.Chk_vertraulich.Checked = False)
        End Try
    End Sub

    <Fact>
    Public Sub EntfernungZumHomePointUeberLimitLiestDistanceHP()
        Gui.Run(Sub()
                    Gui.LadeLog(SchnellanalyseTests.Abwandlung("WeitWeg", 20, 22, "1500.0", 36))
                    Forms.Haubtansicht.BerichtToolStripMenuItem.PerformClick()
                    Dim Text = Bericht()
                    Assert.Contains("Entfernung zum HomePoint > Limit (1000 m )" & vbCrLf & Space(35) & "00:15 - 00:18", Text)
                    Assert.Contains("hoechste Distance (m)       : " & Format(1500, "###0.00"), Text)
                    Assert.Contains("maximale Flugobjektentfernung wurde um 500 Meter", Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub DruckenSchreibtBerichtAlsPdf()
        ' The report is printed through the CUPS printer named PDF; only PDFs written in this
        ' folder from one second before the test onward count, and the newest of them is checked.
        Dim Ordner = If(Environment.GetEnvironmentVariable("CUPS_PDF_OUT"), "/tmp/cups-pdf-out")
        Dim Beginn = Date.Now.AddSeconds(-1)
        Dim Text As String = ""
        Gui.Run(Sub()
                    ' eine Kopie unter kurzem Pfad, damit auch die Zeile mit dem Logpfad auf das Blatt passt
                    Gui.LadeLog(SchnellanalyseTests.Abwandlung("Druck", 1, 0, ""))
                    Forms.Haubtansicht.BerichtToolStripMenuItem.PerformClick()
                    Text = Bericht()
                    Forms.Berichtanzeige.Button1.PerformClick()
                End Sub)
        Dim Bis = Date.Now.AddSeconds(60)
        ' Waits up to 60 s while lpstat still lists jobs for the PDF printer; if none finishes in
        ' time, no new file may exist and Last throws.
        Do While Ausgabe("lpstat", "-o PDF") <> "" And Date.Now < Bis
            Threading.Thread.Sleep(250)
        Loop
        Dim Pdf = New DirectoryInfo(Ordner).GetFiles("*.pdf").Where(Function(f) f.LastWriteTime >= Beginn).OrderBy(Function(f) f.LastWriteTime).Last()
        Dim Gedruckt = Regex.Replace(Ausgabe("pdftotext", "-layout """ & Pdf.FullName & """ -").Replace("ﬀ", "ff").Replace("ﬁ", "fi").Replace("ﬂ", "fl"), "\s+", " ")
        Assert.Contains("Tiefenanalyse", Gedruckt)
        ' jede Zeile des Berichts vollständig und in ihrer Reihenfolge, über alle Seitenenden hinweg (pdftotext gibt ff/fi/fl als Ligaturen)
        Dim Stelle = 0
        For Each Zeile In Text.Split({vbCrLf}, StringSplitOptions.None).Select(Function(z) Regex.Replace(z, "\s+", " ").Trim()).Where(Function(z) z <> "")
            ' Searching from the end of the previous match enforces the line order; the ordinal
            ' comparison keeps umlauts and symbols exact.
            Dim Gefunden = Gedruckt.IndexOf(Zeile, Stelle, StringComparison.Ordinal)
            Assert.True(Gefunden >= 0, "fehlt: " & Zeile)
            Stelle = Gefunden + Zeile.Length
        Next
    End Sub

    Private Shared Function Ausgabe(Programm As String, Argumente As String) As String
        ' Runs a program and returns its standard output decoded as UTF-8; reading to the end
        ' before WaitForExit keeps the child from blocking on a full output pipe.
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo(Programm, Argumente) With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8})
        Dim Inhalt = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return Inhalt
    End Function

End Class
