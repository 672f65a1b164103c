Imports LogAnalyzerMatrice100.LogAnalyzerMatrice100DataSetTableAdapters

''' <summary>Flugregister: jeder Test beginnt mit einer neuen Datenbank neben dem Programm.</summary>
Public Class DatenbankTests
    Private ReadOnly Datenbank As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LogAnalyzerMatrice100.accdb")

    Public Sub New()
        ' xUnit makes a new instance of the class for each test, so this delete runs before every
        ' test and Zeilen() only sees rows written by the current one.
        File.Delete(Datenbank)
        Dim Karten As String = Path.Combine(Path.GetTempPath(), "DatenbankTests")
        Directory.CreateDirectory(Karten)
        ' The trailing backslash is needed because the stored image path is expected as MAPpfad
        ' directly followed by "2016110531.PNG".
        MAPpfad = Karten & "\"
        ' Meldungen is module state shared by all tests; clearing it lets the assertion on the
        ' full message list hold.
        Gui.Meldungen.Clear()
        ' With the existence check on, loading a log sets ViewDS to "Offen" or "vorhanden"
        ' depending on the database, which the tests below read.
        var_Existenzpruefung = "TRUE"
    End Sub

    ''' <summary>DBFormular über die Werkzeugleiste: Karte holen, dann "Neue Daten in DB schreiben".</summary>
    Private Sub Speichere()
        Forms.Haubtansicht.ToolStripButton27.PerformClick()
        ' This place is the value later checked in FlugOrt and matched by the viewer's place
        ' filter.
        Forms.DBFormular.TextBox1.Text = "Bergwiese"
        Forms.DBFormular.Button1.PerformClick()
        Forms.DBFormular.Button3.PerformClick()
    End Sub

    Private Function Zeilen() As LogAnalyzerMatrice100DataSet.tblManuellDataTable
        ' A new table filled by the adapter on every call reads the database as it is now, so
        ' deletes and failed writes show up.
        Zeilen = New LogAnalyzerMatrice100DataSet.tblManuellDataTable
        Call New tblManuellTableAdapter().Fill(Zeilen)
    End Function

    <Fact>
    Public Sub SpeichernLegtDenFlugMitSeinenWertenUndDemKartenbildAb()
        Gui.Run(Sub()
                    Gui.LadeLog("Flug1.csv")
                    Speichere()
                    Dim Flug = Zeilen().Single()
                    ' Every stored field is compared as a string: id, place, max height, max
                    ' distance, route, duration, record count, date and log name.
                    Assert.Equal({"2016110531", "Bergwiese", "950", "420", "525", "00:35", "31", "11.05.2016", "Flug1.csv"}, {Flug.Flugkennung, Flug.FlugOrt, Flug.maxHoehe, Flug.maxDistance, Flug.FlugStrecke, Flug.FlugDauer, Flug.AnzahlDS, Flug.FlugDatum, Flug.LogName})
                    Assert.Equal(MAPpfad & "2016110531.PNG", Flug.BildPfadName)
                    Assert.True(File.Exists(Flug.BildPfadName))
                    ' Exactly one message, so the save opens no other box.
                    Assert.Equal({"Neuer Datensatz und MAP-Bild erfolgreich gespeichert!"}, Gui.Meldungen)
                    Assert.Equal("vorhanden", Forms.Haubtansicht.ViewDS.Text)
                    Assert.False(Forms.Haubtansicht.ManuelleDatenEinpflegenToolStripMenuItem.Enabled)
                End Sub)
    End Sub

    <Fact>
    Public Sub ZweitesSpeichernIstEinDoppelUndEinFehlschlagLaesstDenFlugOffen()
        Gui.Run(Sub()
                    Gui.LadeLog("Flug1.csv")
                    Speichere()
                    Speichere()
                    ' Only the last message is checked, because the first save already added its
                    ' success message.
                    Assert.StartsWith("Diese Flugdaten wurden bereits in die Datenbank aufgenommen!", Gui.Meldungen.Last())
                    Assert.Equal(1, Zeilen().Count)
                    Assert.Equal("vorhanden", Forms.Haubtansicht.ViewDS.Text)
                    ' Overwriting the database with plain text makes the next write fail, so
                    ' Button3 goes into its error path.
                    File.WriteAllText(Datenbank, "keine Datenbank")
                    Forms.DBFormular.Button3.PerformClick()
                    Forms.DBFormular.Close()
                    ' After the failed write and closing the form, ViewDS reads "offen" in lower
                    ' case, unlike the "Offen" of other paths.
                    Assert.Equal("offen", Forms.Haubtansicht.ViewDS.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub ViewerZeigtFiltertUndLoeschtDauerhaft()
        Gui.Run(Sub()
                    Gui.LadeLog("Flug1.csv")
                    Speichere()
                    Dim v = Forms.Viewer
                    v.Show()
                    Assert.Equal(1, v.TblManuellDataGridView.RowCount)
                    Assert.Equal("Bergwiese", v.FlugOrtTextBox.Text)
                    ' The shown image is compared with the stored PNG by size only.
                    Assert.Equal(New Bitmap(File.OpenRead(MAPpfad & "2016110531.PNG")).Size, v.PictureBox1.Image.Size)
                    v.FlugortToolStripMenuItem1.PerformClick()
                    ' The place filter reacts to text changes: "Tal" matches nothing, while
                    ' "wiese" matches as part of "Bergwiese".
                    v.ToolStripTextBox1.Text = "Tal"
                    Assert.Equal(0, v.TblManuellBindingSource.Count)
                    v.ToolStripTextBox1.Text = "wiese"
                    Assert.Equal(1, v.TblManuellBindingSource.Count)
                    ' Deleting the only row sets the main window's status back to "Offen".
                    v.BindingNavigatorDeleteItem.PerformClick()
                    Assert.Equal("Offen", Forms.Haubtansicht.ViewDS.Text)
                    v.FlugortToolStripMenuItem.PerformClick()
                    v.Close()
                    ' Reopening the viewer loads from the database again, so an empty grid shows
                    ' the delete was written.
                    Forms.Viewer.Show()
                    Assert.Equal(0, Forms.Viewer.TblManuellDataGridView.RowCount)
                    Forms.Viewer.Close()
                    Assert.Empty(Zeilen())
                End Sub)
    End Sub

    <Fact>
    Public Sub EinGespeicherterFlugIstBeimLadenAusDemViewerVorhanden()
        Gui.Run(Sub()
                    Gui.LadeLog("Flug1.csv")
                    Assert.Equal("Offen", Forms.Haubtansicht.ViewDS.Text)
                    Speichere()
                    ' Reset by hand so the final "vorhanden" can only come from loading through
                    ' the viewer.
                    Forms.Haubtansicht.ViewDS.Text = "Offen"
                    Forms.Viewer.Show()
                    Forms.Viewer.Button3.PerformClick()
                    ' The viewer asks before loading; Gui answers with its default Yes.
                    Assert.Contains("Logdatei wirklich einlesen?", Gui.Meldungen)
                    ' The status bar shows the full path under Data, while the row holds only the
                    ' file name.
                    Assert.Equal(Gui.Datenpfad("Flug1.csv"), Forms.Haubtansicht.ToolStripStatusLabel1.Text)
                    Assert.Equal("vorhanden", Forms.Haubtansicht.ViewDS.Text)
                End Sub)
    End Sub
End Class
