Imports System.Reflection

Public Class LadenTests

    <Fact>
    Public Sub LadenAusDerDatenbankFuelltDieLabelsUndAnalysiert()
        Gui.Run(Sub()
                    var_Existenzpruefung = "FALSE"
                    Gui.LadeLog("Flug1.csv")
                    Dim h = Forms.Haubtansicht
                    ' Flug1 holds 40 records, and Button2 shows that count.
                    Assert.Equal(40, AnzahlDatensaetze)
                    Assert.Equal("40", h.Button2.Text)
                    Assert.Equal("2016-05-11 14:23:05", h.DateTime.Text)
                    Assert.Equal("2016-05-11", h.Lab_FlugDatum.Text)
                    ' Each pair checks that both labels showing a value agree.
                    Assert.Equal({"03.01.0100", "03.01.0100"}, {h.Lab_Firmware.Text, h.FirmeWare.Text})
                    Assert.Equal({"0A1B2C3D4E", "03.02.44.07"}, {h.Lab_MCID.Text, h.Lab_MCVER.Text})
                    Assert.Equal({"Matrice100", "Matrice100"}, {h.Lab_koptertyp.Text, h.Lab_Drohnentyp.Text})
                    Assert.Equal({"3.5.0", "3.5.0"}, {h.Lab_Datcon.Text, h.Lab_DatconVersion.Text})
                    ' The highest satellite count from the analysis, kept as a string.
                    Assert.Equal("9", db_maxSats)
                    Assert.True(h.ToolStripButton3.Enabled)
                    ' vertraulich an und wieder aus: das Datum kommt zurück
                    h.Chk_vertraulich.Checked = True
                    h.Chk_vertraulich.Checked = False
                    Assert.Equal("2016-05-11 14:23:05", h.DateTime.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub DateiOhneKopfOderUnlesbarGibtFormatfehler()
        ' A header that is not the log header makes the file fail to load.
        Dim Datei As String = Path.GetTempFileName()
        File.WriteAllText(Datei, "a,b,c" & vbCrLf & "1,2,3" & vbCrLf)
        Gui.Run(Sub()
                    var_Existenzpruefung = "FALSE"
                    ' Two failing inputs: the wrong header and a path that does not exist.
                    For Each Pfad In {Datei, Datei & ".fehlt.csv"}
                        ' A valid load comes first, so the checks show the failure resetting the
                        ' state it left.
                        Gui.LadeLog("Flug1.csv")
                        Gui.Meldungen.Clear()
                        ' Tag together with db_LadenAusDB makes the button load this path without
                        ' the file dialog.
                        Forms.Haubtansicht.ToolStripButton1.Tag = Pfad
                        db_LadenAusDB = True
                        Forms.Haubtansicht.ToolStripButton1.PerformClick()
                        ' Both cases give the same single message about the file being opened
                        ' elsewhere.
                        Assert.Contains("bereits anderweitig geöffnet", Gui.Meldungen.Single())
                        Assert.False(Forms.Haubtansicht.ToolStripButton3.Enabled)
                        Assert.False(Forms.Haubtansicht.Chk_vertraulich.Enabled)
                        Assert.Equal("0", Forms.Haubtansicht.Button2.Text)
                    Next
                End Sub)
        File.Delete(Datei)
    End Sub

    <Fact>
    Public Sub NachDemLadenAusDerDatenbankFragtDerDialogUndWeistNichtCsvZurueck()
        Dim Datei As String = Path.GetTempFileName()
        Gui.Run(Sub()
                    var_Existenzpruefung = "FALSE"
                    Gui.LadeLog("Flug1.csv")
                    ' Loading through the database path clears the flag, so the next click opens
                    ' the dialog.
                    Assert.False(db_LadenAusDB)
                    ' Der Dateidialog von Mono bekommt den Namen eingetragen und "Öffnen" gedrückt
                    Dim Dialog As FileDialog = Forms.Haubtansicht.OpenFileDialog1
                    ' Reads Mono's private FileDialog fields by name: the dialog form, the file
                    ' name box and the open button.
                    Dim Feld = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Dialog)
                    Dim Gesehen As Boolean = False
                    ' The timer ticks on this thread while the modal dialog runs its own loop; it
                    ' waits until the dialog is visible and then stops itself, so it acts only
                    ' once.
                    Dim Uhr As New Timer With {.Interval = 100}
                    AddHandler Uhr.Tick, Sub()
                                             If Not CType(Feld("form"), Form).Visible Then Exit Sub
                                             Uhr.Stop()
                                             Gesehen = True
                                             CType(Feld("fileNameComboBox"), ComboBox).Text = Datei
                                             CType(Feld("openSaveButton"), Button).PerformClick()
                                         End Sub
                    Uhr.Start()
                    Gui.Meldungen.Clear()
                    Forms.Haubtansicht.ToolStripButton1.PerformClick()
                    Assert.True(Gesehen)
                    ' GetTempFileName gives an empty .tmp file; the dialog accepts it, but loading
                    ' rejects its format.
                    Assert.Contains("Ungültiges Dateiformat!", Gui.Meldungen.Single())
                    Assert.False(Forms.Haubtansicht.Chk_vertraulich.Enabled)
                    ' Logfile keeps the previous log after the rejected file.
                    Assert.Equal(Gui.Datenpfad("Flug1.csv"), Logfile)
                End Sub)
        File.Delete(Datei)
    End Sub

End Class
