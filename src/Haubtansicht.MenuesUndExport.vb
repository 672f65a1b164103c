' Runs the main window's menus and toolbar. It toggles five statistics panels, and opening one
' from the toolbar hides the other four. It opens the chart forms ticked in a panel, sets the
' playback step, and exports the loaded log rows in LogZeilen as KML and GPX tracks. Both exports
' share one container that holds a label and two text boxes, and each writes a file named after
' Flugdatenkennung into KMLGPXpfad; a format is only rebuilt while its text box is empty. Voltage,
' distance and pressure labels copy their text into BigMap, Energie and FlugDiagramm, and a cell
' voltage below var_minZellspannung turns red and may play a warning sound. Settings are read into
' Module1 fields on load, and the Settings form is shown and closed when the window closes.
Partial Public Class Haubtansicht
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label


    ''' <summary>
    ''' Toggles the route statistics panel. Opening it first hides the other four statistics panels,
    ''' so the toolbar never leaves two of them visible, and BringToFront lifts it above overlapping
    ''' controls. A second click hides it again.
    ''' </summary>
    Private Sub ToolStripButton15_Click(sender As Object, e As EventArgs) Handles ToolStripButton15.Click
        If StatistikabfrageStreckenDialog.Visible = False Then

            If StatistkAntriebDialog.Visible = True Then StatistkAntriebDialog.Visible = False
            If StatistikabfrageSontigeDialog.Visible = True Then StatistikabfrageSontigeDialog.Visible = False
            If Statistikabfragedialog.Visible = True Then Statistikabfragedialog.Visible = False
            If StatistkSteuerungDialog.Visible = True Then StatistkSteuerungDialog.Visible = False
            StatistikabfrageStreckenDialog.Visible = True
            StatistikabfrageStreckenDialog.BringToFront()
            ' Update repaints the panel at once instead of waiting for the next paint message.
            StatistikabfrageStreckenDialog.Update()

        Else
            StatistikabfrageStreckenDialog.Visible = False
            StatistikabfrageStreckenDialog.Update()
        End If
    End Sub

    ''' <summary>
    ''' Hides the panel without opening any chart.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        StatistikabfrageStreckenDialog.Visible = False
        StatistikabfrageStreckenDialog.Update()

    End Sub

    ''' <summary>
    ''' Opens one form per ticked check box, then hides the panel. With no box ticked it only hides
    ''' the panel.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If CheckBox8.Checked = True Then Stat_Entf.Show()
        If CheckBox7.Checked = True Then STAT_FlugH.Show()
        StatistikabfrageStreckenDialog.Visible = False
        StatistikabfrageStreckenDialog.Update()
    End Sub

    ''' <summary>
    ''' Same pattern for the miscellaneous panel: up to seven chart forms open, one per ticked box,
    ''' in the order listed, then the panel closes.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If CheckBox10.Checked = True Then IMUTemperatur.Show()
        If CheckBox5.Checked = True Then Temperaturen.Show()
        If CheckBox4.Checked = True Then Satelliten.Show()
        If CheckBox14.Checked = True Then FormAccel.Show()
        If CheckBox15.Checked = True Then STAT_AllMagnetfeld.Show()
        If CheckBox16.Checked = True Then MagMod.Show()
        If CheckBox17.Checked = True Then GeschwSS.Show()
        StatistikabfrageSontigeDialog.Visible = False
        StatistikabfrageSontigeDialog.Update()


    End Sub

    ''' <summary>
    ''' Toggles the miscellaneous panel the same way, hiding the other four panels before showing
    ''' it.
    ''' </summary>
    Private Sub ToolStripButton22_Click(sender As Object, e As EventArgs) Handles ToolStripButton22.Click
        If StatistikabfrageSontigeDialog.Visible = False Then
            If StatistkAntriebDialog.Visible = True Then StatistkAntriebDialog.Visible = False
            If StatistikabfrageStreckenDialog.Visible = True Then StatistikabfrageStreckenDialog.Visible = False
            If Statistikabfragedialog.Visible = True Then Statistikabfragedialog.Visible = False
            If StatistkSteuerungDialog.Visible = True Then StatistkSteuerungDialog.Visible = False
            StatistikabfrageSontigeDialog.Visible = True
            StatistikabfrageSontigeDialog.BringToFront()
            StatistikabfrageSontigeDialog.Update()

        Else
            StatistikabfrageSontigeDialog.Visible = False
            StatistikabfrageSontigeDialog.Update()
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        StatistikabfrageSontigeDialog.Visible = False
        StatistikabfrageSontigeDialog.Update()

    End Sub

    ''' <summary>
    ''' Opens the drive summary and the four per-motor forms whose boxes are ticked, then hides the
    ''' drive panel.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If CheckBox13.Checked = True Then AntriebStatistik.Show()
        If CheckBox9.Checked = True Then MotorVL.Show()
        If CheckBox6.Checked = True Then MotorHL.Show()
        If CheckBox12.Checked = True Then MotorVR.Show()
        If CheckBox11.Checked = True Then MotorHR.Show()
        StatistkAntriebDialog.Visible = False
        StatistkAntriebDialog.Update()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        StatistkAntriebDialog.Visible = False
        StatistkAntriebDialog.Update()
    End Sub

    ''' <summary>
    ''' Toggles the control statistics panel, hiding the other four first.
    ''' </summary>
    Private Sub ToolStripButton14_Click(sender As Object, e As EventArgs) Handles ToolStripButton14.Click
        If StatistkSteuerungDialog.Visible = False Then
            If StatistkAntriebDialog.Visible = True Then StatistkAntriebDialog.Visible = False
            If StatistikabfrageStreckenDialog.Visible = True Then StatistikabfrageStreckenDialog.Visible = False
            If Statistikabfragedialog.Visible = True Then Statistikabfragedialog.Visible = False
            If StatistikabfrageSontigeDialog.Visible = True Then StatistikabfrageSontigeDialog.Visible = False
            StatistkSteuerungDialog.Visible = True
            StatistkSteuerungDialog.BringToFront()
            StatistkSteuerungDialog.Update()

        Else
            StatistkSteuerungDialog.Visible = False
            StatistkSteuerungDialog.Update()
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If CheckBox19.Checked = True Then STAT_SteuerungRC.Show()
        If CheckBox18.Checked = True Then STAT_RollPitchYaw.Show()
        StatistkSteuerungDialog.Visible = False
        StatistkSteuerungDialog.Update()
    End Sub

    ''' <summary>
    ''' Each playback speed item writes a fixed value into the shared var_Step and names the chosen
    ''' speed in Geschw, so the label always shows the last item picked.
    ''' </summary>
    Private Sub Schnell2xToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Schnell2xToolStripMenuItem.Click
        var_Step = 2 'Step für Wiedergabegeschwindigkeit

        Geschw.Text = "Schnell 2x"
    End Sub

    Private Sub Analyse1xToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Analyse1xToolStripMenuItem.Click
        var_Step = 1 'Step für Wiedergabegeschwindigkeit

        Geschw.Text = "Analyse 1x"

    End Sub

    Private Sub Schneller5xToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Schneller5xToolStripMenuItem.Click
        var_Step = 5 'Step für Wiedergabegeschwindigkeit

        Geschw.Text = "Schneller 5x"
    End Sub

    Private Sub Turbo0xToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Turbo0xToolStripMenuItem.Click
        var_Step = 30 'Step für Wiedergabegeschwindigkeit

        Geschw.Text = "Turbo 30x"
    End Sub

    ''' <summary>
    ''' These menu items show their panel without hiding the others, unlike the toolbar buttons, so
    ''' several panels can be visible together.
    ''' </summary>
    Private Sub StatistikSteuerungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatistikSteuerungToolStripMenuItem.Click
        StatistkSteuerungDialog.Visible = True
    End Sub

    Private Sub StatistikMotorToolStripMenuItem_Click(sender As Object, e As EventArgs)
        StatistkAntriebDialog.Visible = True
    End Sub

    Private Sub DiagrammeSonstigesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiagrammeSonstigesToolStripMenuItem.Click
        StatistikabfrageSontigeDialog.Visible = True
    End Sub

    Private Sub StatistikEnergieToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatistikEnergieToolStripMenuItem.Click
        Statistikabfragedialog.Visible = True
    End Sub

    Private Sub StatistikStreckeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatistikStreckeToolStripMenuItem.Click
        StatistikabfrageStreckenDialog.Visible = True
    End Sub

    Private Sub StatistikSpeedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatistikSpeedToolStripMenuItem.Click
        Geschwindigkeit.Show()
    End Sub

    ''' <summary>
    ''' Returns without opening the entry form while no records are loaded.
    ''' </summary>
    Private Sub ManuelleDatenEinpflegenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManuelleDatenEinpflegenToolStripMenuItem.Click
        If AnzahlDatensaetze < 1 Then Exit Sub
        DBFormular.Show()
        DBFormular.BringToFront()
    End Sub

    ''' <summary>
    ''' Flips the visibility of AlleObjekteFuerTiefenanalyse on each call, then repaints it.
    ''' </summary>
    Private Sub MainTestenToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If AlleObjekteFuerTiefenanalyse.Visible = True Then
            AlleObjekteFuerTiefenanalyse.Visible = False
        Else
            AlleObjekteFuerTiefenanalyse.Visible = True
        End If
        AlleObjekteFuerTiefenanalyse.Update()
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Lab_flightTime_Click(sender As Object, e As EventArgs)
    End Sub


    Private Sub AufUpdatePrüfenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AufUpdatePrüfenToolStripMenuItem.Click
        UpdateCheck()

    End Sub

    ''' <summary>
    ''' Builds a KML line track from all loaded rows, writes it to KMLGPXpfad plus Flugdatenkennung
    ''' plus ".kml", and shows the text in the shared export container. If KMLtext already holds
    ''' text, no file is written and the click only swaps the visible text box to the KML one.
    ''' </summary>
    Private Sub FlugdatenInKLMKonvertierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FlugdatenInKLMKonvertierenToolStripMenuItem.Click
        ' The first row is read before the loop, so at least one record must be loaded.
        If AnzahlDatensaetze < 1 Then Exit Sub

        KMLGPXContainer.Visible = True
        KMLGPXContainer.Update()
        ' Label120 tells the user which format the shared container is showing.
        Label120.Text = "KML"
        Label120.Update()

        If KMLtext.Text <> "" Then

            GPXtext.Visible = False
            KMLtext.Visible = True

        Else

            ' Appends a missing trailing backslash so the file name joins as a path: "C:\Export"
            ' becomes "C:\Export\". An empty path becomes "\", and the file then lands in the root
            ' of the current drive. The change is kept in the shared KMLGPXpfad.
            If Microsoft.VisualBasic.Right(KMLGPXpfad, 1) <> "\" Then
                KMLGPXpfad = KMLGPXpfad + "\"
            End If

            Dim progpfad As String = System.AppDomain.CurrentDomain.BaseDirectory
            Dim KLMtext As String
            ' FileMode.Create replaces a file of the same name. The file is opened here but only
            ' written after the loop, once the whole text is built.
            Dim SW As New IO.FileStream(KMLGPXpfad + Flugdatenkennung + ".kml", IO.FileMode.Create)
            ' A StreamWriter on a stream writes UTF-8 by default, matching the encoding declared
            ' in the XML header.
            Dim KMLDatei As New IO.StreamWriter(SW)

            ' Reads the first row once before the loop; the loop overwrites these values for every
            ' row.
            SatzArray = Split(LogZeilen(1), ",")
            Dim counter As Integer
            Dim SatLatitude As String = SatzArray(4)
            Dim SatLongnitude As String = SatzArray(3)
            ' Format with "###0" rounds to a whole number, so a field of "35.6" gives "36".
            Dim SatAltitude As String = Format(Val(SatzArray(10)), "###0")

            KLMtext = KLMtext & "<?xml version=" + Chr(34) + "1.0" + Chr(34) + " encoding=" + Chr(34) + "UTF-8" + Chr(34) & "?>" + vbCrLf

            KLMtext = KLMtext & "<kml xmlns=" + Chr(34) + "http://www.opengis.net/kml/2.2" + Chr(34) &
                    " xmlns:gx=" + Chr(34) + "http://www.google.com/kml/ext/2.2" + Chr(34) & ">" + vbCrLf

            KLMtext = KLMtext & "<Document>" + vbCrLf
            KLMtext = KLMtext & "<name>GPS LogAnalyzer MAVIC</name>" + vbCrLf
            ' The snippet takes its timestamp from DateTime.Text, and the description names the
            ' Flugdatenkennung that also forms the file name.
            KLMtext = KLMtext & "<Snippet>Created " & DateTime.Text & "</Snippet>" + vbCrLf
            KLMtext = KLMtext & "<description>" + "Flugdatenkennung : " & Flugdatenkennung & "</description>" + vbCrLf
            KLMtext = KLMtext & "<Style id='red'>" + vbCrLf
            KLMtext = KLMtext & "<LineStyle>" + vbCrLf
            ' KML colours are ordered alpha, blue, green, red, so ff0000ff is opaque red, matching
            ' the style id.
            KLMtext = KLMtext & "<color>ff0000ff</color>" + vbCrLf
            KLMtext = KLMtext & "<width>3</width>" + vbCrLf
            KLMtext = KLMtext & "</LineStyle>" + vbCrLf
            KLMtext = KLMtext & "</Style>" + vbCrLf
            KLMtext = KLMtext & "<Placemark>" + vbCrLf
            KLMtext = KLMtext & "<styleUrl>#red</styleUrl>" + vbCrLf
            KLMtext = KLMtext & "<LineString>" + vbCrLf
            ' Tessellation asks viewers to drape the line over the terrain.
            KLMtext = KLMtext & "<tessellate>1</tessellate>" + vbCrLf
            KLMtext = KLMtext & "<coordinates>" + vbCrLf

            'Flugdaten in Koordinatenliste übertragen
            ProgressBar1.Maximum = CInt(AnzahlDatensaetze)
            ' Both text boxes are hidden and the progress panel is shown while the rows are
            ' converted.
            GPXtext.Visible = False
            KMLtext.Visible = False
            ProzessPanel.Visible = True
            ProzessPanel.Update()

            Dim Msg As MsgBoxResult

            ' Rows are read from LogZeilen(1) up to LogZeilen(AnzahlDatensaetze), so the array
            ' must be filled from index 1. Each row needs at least eleven comma-separated fields.
            For counter = 1 To CInt(AnzahlDatensaetze)

                ' The maximum equals the row count, so counter never exceeds it. Update repaints
                ' the bar because the loop runs on the UI thread, and no paint messages are
                ' handled until it ends.
                ProgressBar1.Value = counter
                ProgressBar1.Update()

                SatzArray = Split(LogZeilen(counter), ",")
                SatLatitude = SatzArray(4)
                SatLongnitude = SatzArray(3)
                SatAltitude = Format(Val(SatzArray(10)), "###0")

                ' Rows missing either coordinate are skipped, so the line joins the neighbouring
                ' valid points. Example: a row with 8.5 in field 3, 49.1 in field 4 and 35.2 in
                ' field 10 adds the line "8.5,49.1,35.2".
                If SatLatitude <> "" And SatLongnitude <> "" Then
                    ' KML coordinates are longitude,latitude,altitude: fields 3, 4 and 10
                    ' (relativeHeight) of the log row.
                    KLMtext = KLMtext & SatLongnitude & "," & SatLatitude & "," & SatzArray(10) + vbCrLf
                End If

            Next

            ' Closes the elements opened before the loop, in reverse order.
            KLMtext = KLMtext & "</coordinates>" + vbCrLf
            KLMtext = KLMtext & "</LineString>" + vbCrLf
            KLMtext = KLMtext & "</Placemark>" + vbCrLf
            KLMtext = KLMtext & "</Document>" + vbCrLf
            KLMtext = KLMtext & "</kml>"

            ProzessPanel.Visible = False
            ' Filling KMLtext makes later clicks skip the conversion and just show this text.
            KMLtext.Text = KLMtext
            KMLtext.Visible = True
            ' WriteLine adds a line break after the closing tag. Close flushes the writer and
            ' closes the underlying FileStream.
            KMLDatei.WriteLine(KLMtext)
            KMLDatei.Close()
            KMLGPXContainer.Update()

            KLMtext = Nothing

            Msg = MsgBox("KML-Datei wurde erfolgreich erstellt und unter" + vbCrLf + vbCrLf + KMLGPXpfad + Flugdatenkennung + ".kml" + vbCrLf + vbCrLf + "gespeichert.", vbOKOnly, " Erzeuge KML-Datei")
        End If

    End Sub

    ''' <summary>
    ''' Hides the shared export container; its text boxes keep their text.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

        KMLGPXContainer.Visible = False

    End Sub

    ''' <summary>
    ''' Same flow as the KML export, but builds a GPX 1.0 track with one trkpt per row that has a
    ''' position, and writes it with the ".gpx" extension. An already filled GPXtext is only shown
    ''' again.
    ''' </summary>
    Private Sub FlugdatenInGPXKonvertierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FlugdatenInGPXKonvertierenToolStripMenuItem.Click
        If AnzahlDatensaetze < 1 Then Exit Sub

        KMLGPXContainer.Visible = True
        KMLGPXContainer.Update()
        Label120.Text = "GPX"
        Label120.Update()

        If GPXtext.Text <> "" Then
            KMLtext.Visible = False
            GPXtext.Visible = True
        Else

            Dim xmltext As String = ""
            Dim counter As Integer
            Dim Punkte As Integer
            Dim SatLatitude As String
            Dim SatLongnitude As String
            Dim Msg As MsgBoxResult
            Dim progpfad As String = System.AppDomain.CurrentDomain.BaseDirectory

            ' Same trailing backslash rule as the KML export.
            If Microsoft.VisualBasic.Right(KMLGPXpfad, 1) <> "\" Then
                KMLGPXpfad = KMLGPXpfad + "\"
            End If

            Dim SW As New IO.FileStream(KMLGPXpfad + Flugdatenkennung + ".gpx", IO.FileMode.Create)
            Dim GPXDatei As New IO.StreamWriter(SW)

            ' The header declares no encoding, so XML readers assume UTF-8, which is what the
            ' StreamWriter writes by default.
            xmltext = xmltext & "<?xml version=" + Chr(34) + "1.0" + Chr(34) & " ?>" + vbCrLf

            ' Declares the GPX 1.0 namespace and schema location, which must agree with the
            ' version attribute.
            xmltext = xmltext & "<gpx creator=" + Chr(34) + "GPS LogAnalyzer MAVIC https://www.flugdaten.example/" + Chr(34) &
                    " version=" + Chr(34) + "1.0" + Chr(34) & " xmlns=" + Chr(34) + "http://www.topografix.com/GPX/1/0" + Chr(34) &
                    " xmlns:xsi=" + Chr(34) + "http://www.w3.org/2001/XMLSchema-instance" + Chr(34) &
                    " xsi:schemaLocation=" + Chr(34) + "http://www.topografix.com/GPX/1/0 http://www.topografix.com/GPX/1/0/gpx.xsd" + Chr(34) & ">" +
                    vbCrLf

            ' Same progress display as the KML export.
            ProgressBar1.Maximum = CInt(AnzahlDatensaetze)

            GPXtext.Visible = False
            KMLtext.Visible = False
            ProzessPanel.Visible = True
            ProzessPanel.Update()

            Punkte = CInt(AnzahlDatensaetze)

            For counter = 1 To Punkte

                ProgressBar1.Value = counter
                ProgressBar1.Update()

                SatzArray = Split(LogZeilen(counter), ",")
                SatLatitude = SatzArray(4)
                SatLongnitude = SatzArray(3)

                ' The track and segment open at the first row, before its position check. They are
                ' therefore opened exactly once, even if that row has no coordinates, and the
                ' guard at the top ensures the loop runs at least once.
                If counter = 1 Then
                    xmltext = xmltext & "<trk>" & vbCrLf
                    xmltext = xmltext & "<name>GPS Flugdaten Mavic Pro</name>" & vbCrLf
                    xmltext = xmltext & "<trkseg>" & vbCrLf
                End If

                ' Rows missing latitude or longitude produce no point.
                If SatLatitude <> "" And SatLongnitude <> "" Then
                    ' GPX takes latitude and longitude as named attributes, so their order need
                    ' not follow the log row. Single-quoted attribute values are valid XML.
                    xmltext = xmltext + "<trkpt lat='" + SatLatitude + "' lon='" + SatLongnitude + "'>" & vbCrLf
                    ' Elevation is the unrounded text of field 10.
                    xmltext = xmltext + "<ele>" + SatzArray(10) + "</ele>" & vbCrLf
                    ' Fields 27 (Vel:Composite) and 5 (numSats) of the row become speed and
                    ' satellite count. Every row with a position must therefore have at least 28
                    ' comma-separated fields, or the index is out of range.
                    xmltext = xmltext + "<speed>" + SatzArray(27) + "</speed>" & vbCrLf
                    xmltext = xmltext + "<sat>" + SatzArray(5) + "</sat>" & vbCrLf
                    xmltext = xmltext + "</trkpt>" & vbCrLf

                End If

            Next

            ' Closes segment, track and document in reverse order of opening.
            xmltext = xmltext & "</trkseg>" & vbCrLf
            xmltext = xmltext & "</trk>" & vbCrLf
            xmltext = xmltext & "</gpx>"

            ProzessPanel.Visible = False
            ' Filling GPXtext makes later clicks reuse this text without writing a new file.
            GPXtext.Text = xmltext
            GPXtext.Visible = True
            GPXDatei.WriteLine(xmltext)
            GPXDatei.Close()
            KMLGPXContainer.Update()

            xmltext = Nothing

            Msg = MsgBox("GPX-Datei wurde erfolgreich erstellt und unter" + vbCrLf + vbCrLf + KMLGPXpfad + Flugdatenkennung + ".gpx" + vbCrLf + vbCrLf + "gespeichert.", vbOKOnly, " Erzeuge GPX-Datei")

        End If
    End Sub

    Private Sub LizenzvereinbarungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LizenzvereinbarungToolStripMenuItem.Click
        Lizenz.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds the detailed flight report. Every report string and flag is reset first, because the
    ''' check after the call decides from empty strings whether anything was produced. Leftover text
    ''' from an earlier run would hide an analysis that produced nothing.
    ''' </summary>
    Private Sub BerichtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BerichtToolStripMenuItem.Click
        If AnzahlDatensaetze < 1 Then Exit Sub
        AnalyseMode = 1 'Tiefenanalyse
        ' ListView3 is cleared so the analysis starts with an empty list.
        ListView3.Clear()
        T_Flag = 0
        var_AnalyseArt = 0
        FlugProtokoll = True
        KomplettFlugBericht = ""
        KomplettFlugBerichtHeader = ""
        KomplettFlugBerichtFuss = ""
        FlugberichtGo.Text = ""
        KomplettSteuerung = ""

        Me.UseWaitCursor = True

        DetailiertenAnalyseberichtErstellenGo(AnzahlDatensaetze) 'central in Analyse.vb gehostert

        ' When the analysis produced neither report text nor FlugberichtGo text,
        ' KomplettFlugBericht receives a fallback message saying no report could be made.
        If KomplettFlugBericht = "" And FlugberichtGo.Text = "" Then
            KomplettFlugBericht = "Es konnten kein Flugbericht erstellt werden da nicht genügend Daten zur Verfügung standen!" & vbCrLf & vbCrLf & vbTab & "FERTIG"
        End If

        Me.UseWaitCursor = False

    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        Viewer.ShowDialog()

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        StatistkSteuerungDialog.Visible = False
        StatistkSteuerungDialog.Update()

    End Sub

    Private Sub Label24_Click(sender As Object, e As EventArgs) Handles Label24.Click

    End Sub


    Private Sub Lab_Volt3_Click(sender As Object, e As EventArgs) Handles Lab_Volt3.Click

    End Sub

    Private Sub Lab_Volt4_Click(sender As Object, e As EventArgs) Handles Lab_Volt4.Click

    End Sub

    ''' <summary>
    ''' Copies the cell voltage into BigMap and, once this form has been created, into Energie, then
    ''' colours it. Val reads only a leading number with a period as the decimal point, so "3.25"
    ''' gives 3.25 while "3,25" gives 3. Zero or non-numeric text leaves the colours unchanged.
    ''' </summary>
    Private Sub Lab_Volt4_TextChanged(sender As Object, e As EventArgs) Handles Lab_Volt4.TextChanged
        BigMap.Label20.Text = Lab_Volt4.Text
        If Created Then Energie.Label5.Text = Lab_Volt4.Text
        If Val(Lab_Volt4.Text) > 0 Then
            ' Example: with var_minZellspannung "3.3" and text "3.25", the label and
            ' BigMap.Label21 turn red. The sound plays only when var_WarntonEin reads "true" in
            ' any letter case. Background playback returns at once, so each further change below
            ' the limit starts the sound again.
            If Val(Lab_Volt4.Text) < Val(var_minZellspannung) Then
                Lab_Volt4.BackColor = Color.Red
                BigMap.Label21.BackColor = Lab_Volt4.BackColor
                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If
            Else
                ' At or above the limit the label turns transparent, and the BigMap label takes
                ' BigMap.Label20's colour.
                Lab_Volt4.BackColor = Color.Transparent
                BigMap.Label21.BackColor = BigMap.Label20.BackColor
            End If
        End If
    End Sub

    Private Sub Lab_Volt5_Click(sender As Object, e As EventArgs) Handles Lab_Volt5.Click

    End Sub

    ''' <summary>
    ''' Same rule as for Lab_Volt4: the text goes to BigMap.Label18 and Energie.Label7, and the
    ''' colour to BigMap.Label19.
    ''' </summary>
    Private Sub Lab_Volt5_TextChanged(sender As Object, e As EventArgs) Handles Lab_Volt5.TextChanged
        BigMap.Label18.Text = Lab_Volt5.Text
        If Created Then Energie.Label7.Text = Lab_Volt5.Text
        If Val(Lab_Volt5.Text) > 0 Then
            If Val(Lab_Volt5.Text) < Val(var_minZellspannung) Then
                Lab_Volt5.BackColor = Color.Red
                BigMap.Label19.BackColor = Lab_Volt5.BackColor
                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If
            Else
                Lab_Volt5.BackColor = Color.Transparent
                BigMap.Label19.BackColor = BigMap.Label20.BackColor
            End If
        End If
    End Sub

    Private Sub Lab_Volt6_Click(sender As Object, e As EventArgs) Handles Lab_Volt6.Click

    End Sub

    ''' <summary>
    ''' Same rule for Lab_Volt6: the text goes to BigMap.Label22 and Energie.Label9, and the colour
    ''' to BigMap.Label25.
    ''' </summary>
    Private Sub Lab_Volt6_TextChanged(sender As Object, e As EventArgs) Handles Lab_Volt6.TextChanged
        BigMap.Label22.Text = Lab_Volt6.Text
        If Created Then Energie.Label9.Text = Lab_Volt6.Text
        If Val(Lab_Volt6.Text) > 0 Then

            If Val(Lab_Volt6.Text) < Val(var_minZellspannung) Then
                Lab_Volt6.BackColor = Color.Red
                BigMap.Label25.BackColor = Lab_Volt6.BackColor
                If UCase(var_WarntonEin) = "TRUE" Then
                    My.Computer.Audio.Play(var_WarntonPfad, AudioPlayMode.Background)
                End If
            Else
                Lab_Volt6.BackColor = Color.Transparent
                BigMap.Label25.BackColor = BigMap.Label20.BackColor
            End If
        End If
    End Sub

    Private Sub Lab_Volt1_Click(sender As Object, e As EventArgs) Handles Lab_Volt1.Click

    End Sub


    Private Sub Lab_flightTime_Click_1(sender As Object, e As EventArgs) Handles Lab_flightTime.Click

    End Sub

    Private Sub Lab_distanceTravelled_Click(sender As Object, e As EventArgs) Handles Lab_distanceTravelled.Click

    End Sub

    ''' <summary>
    ''' Only visible forms are updated. FlugDiagramm gets the whole-number part: "1234.8" becomes
    ''' 1234 through Int, then "1234" through Format.
    ''' </summary>
    Private Sub Lab_distanceTravelled_TextChanged(sender As Object, e As EventArgs) Handles Lab_distanceTravelled.TextChanged
        If BigMap.Visible = True Then
            BigMap.Label3.Text = Lab_distanceTravelled.Text
        End If
        If FlugDiagramm.Visible = True Then
            FlugDiagramm.Label10.Text = Format(Int(Val(Lab_distanceTravelled.Text)), "###0")

        End If
    End Sub

    Private Sub Lab_connectedToRC_Click(sender As Object, e As EventArgs) Handles Lab_connectedToRC.Click

    End Sub

    Private Sub Lab_connectedToRC_MouseEnter(sender As Object, e As EventArgs) Handles Lab_connectedToRC.MouseEnter

    End Sub

    Private Sub Lab_velD_Click_1(sender As Object, e As EventArgs) Handles Lab_velD.Click

    End Sub

    Private Sub Lab_IMUtemp_Click_1(sender As Object, e As EventArgs) Handles Lab_IMUtemp.Click

    End Sub

    Private Sub Lab_flyStateString_Click(sender As Object, e As EventArgs) Handles Lab_flyStateString.Click

    End Sub

    Private Sub Lab_flightAction_Click_1(sender As Object, e As EventArgs) Handles Lab_flightAction.Click

    End Sub

    Private Sub Lab_flycCommand_Click(sender As Object, e As EventArgs) Handles Lab_flycCommand.Click

    End Sub

    Private Sub Lab_flycCommand_TextChanged(sender As Object, e As EventArgs) Handles Lab_flycCommand.TextChanged

    End Sub

    Private Sub Lab_Watts_Click(sender As Object, e As EventArgs) Handles Lab_Watts.Click

    End Sub

    Private Sub Lab_magmod_Layout(sender As Object, e As LayoutEventArgs) Handles Lab_magmod.Layout

    End Sub

    Private Sub Lab_distanceHP_MouseClick(sender As Object, e As MouseEventArgs) Handles Lab_distanceHP.MouseClick


    End Sub
    Private Sub Lab_VoltSpread_Click_1(sender As Object, e As EventArgs) Handles Lab_VoltSpread.Click

    End Sub

    Private Sub Lab_CenterBattSNr_Click(sender As Object, e As EventArgs) Handles Lab_CenterBattSNr.Click

    End Sub

    Private Sub Lab_Yaw360_Click_1(sender As Object, e As EventArgs) Handles Lab_Yaw360.Click

    End Sub

    Private Sub Lab_pressure_Click(sender As Object, e As EventArgs) Handles Lab_pressure.Click

    End Sub

    ''' <summary>
    ''' Copies the pressure text to FlugDiagramm without checking visibility, unlike the distance
    ''' handler.
    ''' </summary>
    Private Sub Lab_pressure_TextChanged(sender As Object, e As EventArgs) Handles Lab_pressure.TextChanged
        FlugDiagramm.Label6.Text = Lab_pressure.Text
    End Sub

    ''' <summary>
    ''' The two slow-motion items follow the same pattern with larger step values.
    ''' </summary>
    Private Sub VerlangsamenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VerlangsamenToolStripMenuItem.Click
        var_Step = 300 'Step für Wiedergabegeschwindigkeit

        Geschw.Text = "Zeitlupe 1/30"
    End Sub

    Private Sub Zeitlupe1100ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Zeitlupe1100ToolStripMenuItem.Click
        var_Step = 1000 'Step für Wiedergabegeschwindigkeit

        Geschw.Text = "Zeitlupe 1/100"
    End Sub

    Private Sub Lab_ControlRudder_Click(sender As Object, e As EventArgs) Handles Lab_ControlRudder.Click

    End Sub

    Private Sub Lab_ControlThrottle_Click(sender As Object, e As EventArgs) Handles Lab_ControlThrottle.Click

    End Sub

    Private Sub ViewDS_Click(sender As Object, e As EventArgs) Handles ViewDS.Click

    End Sub

    ''' <summary>
    ''' "vorhanden" disables manual data entry and skips the record check below. Any other text
    ''' enables the menu item only when records are loaded.
    ''' </summary>
    Private Sub ViewDS_TextChanged(sender As Object, e As EventArgs) Handles ViewDS.TextChanged
        Dim Vorhanden = ViewDS.Text

        Select Case Vorhanden

            Case "vorhanden"
                ManuelleDatenEinpflegenToolStripMenuItem.Enabled = False
                Exit Sub

            Case Else

        End Select

        ' Without loaded records the item stays disabled, in line with its click handler, which
        ' returns while AnzahlDatensaetze is below one.
        If AnzahlDatensaetze > 0 Then
            ManuelleDatenEinpflegenToolStripMenuItem.Enabled = True
        Else
            ManuelleDatenEinpflegenToolStripMenuItem.Enabled = False
        End If

    End Sub

    Private Sub DatenbankAnzeigenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DatenbankAnzeigenToolStripMenuItem.Click
        Viewer.ShowDialog()
    End Sub

    Private Sub Haubtansicht_Closed(sender As Object, e As EventArgs)

    End Sub

    Private Sub Haubtansicht_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Gespeicherte Einstellungen einmal lesen; ohne Datei bleiben die Vorgaben aus Module1
        If IO.File.Exists(Settings.EinstellungsDatei) Then
            ' Each line must read name=value, where name is a public field of Module1 that accepts
            ' a String; the value is stored as text.
            For Each Zeile As String In IO.File.ReadAllLines(Settings.EinstellungsDatei)
                ' The limit of two parts keeps any further equals signs in the value, so "a=b=c"
                ' gives name "a" and value "b=c".
                Dim Teil() As String = Split(Zeile, "=", 2)
                ' SetValue gets Nothing as its target because the fields of a module are shared.
                GetType(Module1).GetField(Teil(0)).SetValue(Nothing, Teil(1))
            Next
        End If
        WarntonButton.Enabled = True
        ' The button shows the loaded value, so the settings must be read before this line; only
        ' "true" in any letter case checks it.
        WarntonButton.Checked = UCase(var_WarntonEin) = "TRUE"
    End Sub

    ''' <summary>
    ''' Showing Settings and then closing it runs its load and closing events before the main window
    ''' goes away, even if the user never opened it.
    ''' </summary>
    Private Sub Haubtansicht_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Settings.Show()
        Settings.Close()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer-owned components are disposed only on an explicit Dispose. The base call sits
        ' in Finally, so it runs even if that disposal throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
