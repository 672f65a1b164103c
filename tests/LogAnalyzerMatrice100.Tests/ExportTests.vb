Imports System.Text.RegularExpressions

Public Class ExportTests
    Implements IDisposable

    ''' <summary>
    ''' A new GUID folder for each test instance keeps exports apart; Dispose removes it with its
    ''' contents.
    ''' </summary>
    Private ReadOnly Ordner As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())

    Public Sub New()
        Directory.CreateDirectory(Ordner)
        ' The trailing backslash is needed because Exportiere appends the file name directly.
        KMLGPXpfad = Ordner & "\"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Ordner, True)
    End Sub

    ''' <summary>Die Zeilen der Datei mit Koordinaten, in Zeilenfolge.</summary>
    Private Shared Function MitKoordinaten(ByVal Datei As String) As List(Of String())
        ' Skips the header line and keeps only rows with a non-empty column 3, so rows without a
        ' position are left out; the plain comma split assumes no quoted commas.
        Return File.ReadAllLines(Gui.Datenpfad(Datei)).Skip(1).Select(Function(z) z.Split(","c)).Where(Function(f) f(3) <> "").ToList()
    End Function

    ''' <summary>Lädt das Log und exportiert es über den Menüpunkt; gibt den Inhalt der geschriebenen Datei.</summary>
    Private Shared Function Exportiere(ByVal Datei As String, ByVal Menue As ToolStripMenuItem, ByVal Endung As String) As String
        Gui.LadeLog(Datei)
        Menue.PerformClick()
        ' The export file is named after Flugdatenkennung, set by loading the log, plus the
        ' extension.
        Return File.ReadAllText(KMLGPXpfad & Flugdatenkennung & Endung)
    End Function

    Private Shared Function TrackPunkte(ByVal Gpx As String) As List(Of String)
        ' Each match gives its five groups joined by "|": lat '1' lon '2', ele 3, speed 4, sat 5
        ' gives "1|2|3|4|5"; Skip(1) drops group 0, the whole match.
        Return Regex.Matches(Gpx, "<trkpt lat='(.*)' lon='(.*)'>\s*<ele>(.*)</ele>\s*<speed>(.*)</speed>\s*<sat>(.*)</sat>").Cast(Of Match).Select(Function(m) String.Join("|", m.Groups.Cast(Of Group).Skip(1).Select(Function(g) g.Value))).ToList()
    End Function

    Private Shared Function Erwartet(ByVal Datei As String) As List(Of String)
        ' The column order follows the GPX groups: column 4 as lat, 3 as lon, 10 as elevation, 27
        ' as speed, 5 as satellites.
        Return MitKoordinaten(Datei).Select(Function(f) String.Join("|", f(4), f(3), f(10), f(27), f(5))).ToList()
    End Function

    <Fact>
    Public Sub KmlUndGpxEnthaltenJedeZeileMitKoordinatenAusDenRichtigenSpalten()
        Gui.Run(Sub()
                    ' With the existence check off, loading does not depend on any database.
                    var_Existenzpruefung = "FALSE"
                    Dim Kml = Exportiere("Flug1.csv", Forms.Haubtansicht.FlugdatenInKLMKonvertierenToolStripMenuItem, ".kml")
                    ' Takes the text between the coordinates tags and splits it into one entry per
                    ' CRLF line, dropping empty entries.
                    Dim Koordinaten = Kml.Split({"<coordinates>", "</coordinates>"}, StringSplitOptions.None)(1).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                    ' KML lists longitude, latitude and height, that is columns 3, 4 and 10.
                    Assert.Equal(MitKoordinaten("Flug1.csv").Select(Function(f) f(3) & "," & f(4) & "," & f(10)), Koordinaten)
                    ' die Linie trägt den Stil, den das Dokument festlegt
                    Assert.Contains($"<Style id='{Regex.Match(Kml, "<styleUrl>#(.*)</styleUrl>").Groups(1).Value}'>", Kml)
                    Dim Gpx = Exportiere("Flug1.csv", Forms.Haubtansicht.FlugdatenInGPXKonvertierenToolStripMenuItem, ".gpx")
                    Assert.Equal(Erwartet("Flug1.csv"), TrackPunkte(Gpx))
                End Sub)
    End Sub

    <Fact>
    Public Sub GpxNachDemLadenEinesZweitenLogsZeigtDessenTrack()
        Gui.Run(Sub()
                    var_Existenzpruefung = "FALSE"
                    ' This first export only sets up state; the second must not still hold Flug1's
                    ' points.
                    Exportiere("Flug1.csv", Forms.Haubtansicht.FlugdatenInGPXKonvertierenToolStripMenuItem, ".gpx")
                    Dim Gpx = Exportiere("Flug2.csv", Forms.Haubtansicht.FlugdatenInGPXKonvertierenToolStripMenuItem, ".gpx")
                    Assert.Equal(Erwartet("Flug2.csv"), TrackPunkte(Gpx))
                End Sub)
    End Sub

End Class
