''' <summary>
''' Opens Antrieb, Energie, Controller, FlugDiagramm and Info from the main window's toolbar and
''' menu and checks that they mirror it. Zeige loads Flug1, moves HScrollBar1 to record n and
''' returns that file line's CSV fields as expected values. Before clicking, a test disposes the
''' window's default instance, so a new form reads the current record on load; later scrollbar moves
''' must update it while it is open. The Controller tests also check that its layout and font scale
''' with its client size.
''' </summary>
Public Class LiveFensterTests

    <Fact>
    Public Sub AntriebEnergieUndControllerOeffnenAusDerWerkzeugleiste()
        Gui.Run(Sub()
                    Dim h = Forms.Haubtansicht
                    h.Show()
                    ' Button 10 toggles the controller, so if an earlier test left it open, the
                    ' first click would close it.
                    If Forms.Controller.Visible Then Forms.Controller.Close()
                    h.ToolStripButton20.PerformClick()
                    Assert.True(Forms.Antrieb.Visible)
                    h.ToolStripButton19.PerformClick()
                    Assert.True(Forms.Energie.Visible)
                    Assert.NotNull(Forms.Energie.Icon)
                    h.ToolStripButton10.PerformClick()
                    Dim c = Forms.Controller
                    Assert.True(c.Visible)
                    h.ToolStripButton10.PerformClick()
                    ' The second click closes and disposes it.
                    Assert.True(c.IsDisposed)
                End Sub)
    End Sub

    <Fact>
    Public Sub ControllerBehaeltNachGroessenaenderungDieVerhaeltnisse()
        Gui.Run(Sub()
                    'vor Load (Resize aus InitializeComponent) ist nichts gemerkt: nichts wird verschoben
                    Dim Neu As New Controller()
                    Dim Vorher = Neu.Label366.Bounds
                    Neu.ClientSize = New Size(900, 500)
                    Assert.Equal(Vorher, Neu.Label366.Bounds)
                    Neu.Dispose()

                    If Forms.Controller.Visible Then Forms.Controller.Close()
                    Forms.Haubtansicht.ToolStripButton10.PerformClick()
                    Dim c = Forms.Controller
                    Dim w0 = c.ClientSize.Width, h0 = c.ClientSize.Height
                    Dim l = c.Label366.Bounds, p = c.Funkkontakt_verloren.Bounds, k = c.Label457.Bounds
                    Dim Schrift = c.Label366.Font.Size
                    ' Width doubles and height grows by half with integer division: 400 becomes
                    ' 600.
                    c.ClientSize = New Size(w0 * 2, h0 * 3 \ 2)
                    Application.DoEvents()
                    'je Wert höchstens 2 Pixel Rundung; Label457 liegt im Panel Funkkontakt_verloren
                    Dim Skaliert = Sub(a As Rectangle, b As Rectangle) Assert.True(Math.Abs(a.X * 2 - b.X) <= 2 AndAlso Math.Abs(a.Width * 2 - b.Width) <= 2 AndAlso Math.Abs(a.Y * 1.5 - b.Y) <= 2 AndAlso Math.Abs(a.Height * 1.5 - b.Height) <= 2, $"{a} -> {b}")
                    Skaliert(l, c.Label366.Bounds)
                    Skaliert(p, c.Funkkontakt_verloren.Bounds)
                    Skaliert(k, c.Label457.Bounds)
                    ' The font follows the height factor of 1.5 and is compared to one decimal
                    ' place.
                    Assert.Equal(Schrift * 1.5, c.Label366.Font.Size, 1)
                    c.Close()
                End Sub)
    End Sub

    <Fact>
    Public Sub ControllerSpiegeltHoeheUndMarkierungenDesHauptfensters()
        Gui.Run(Sub()
                    Dim h = Forms.Haubtansicht
                    h.Show()
                    ' Only clicked when hidden, because the same button would close it.
                    If Not Forms.Controller.Visible Then h.ToolStripButton10.PerformClick()
                    Dim c = Forms.Controller
                    h.Lab_relativeHeight.Text = "37"
                    ' With height 37 and flyState 15 both markers are green; with 0 and 6 they are
                    ' transparent.
                    h.Lab_flyState.Text = "15"
                    Assert.Equal("37", c.Label366.Text)
                    Assert.Equal(Color.LimeGreen, c.Label279.BackColor)
                    Assert.Equal(Color.LimeGreen, c.Label341.BackColor)
                    h.Lab_relativeHeight.Text = "0"
                    h.Lab_flyState.Text = "6"
                    Assert.Equal("0", c.Label366.Text)
                    Assert.Equal(Color.Transparent, c.Label279.BackColor)
                    Assert.Equal(Color.Transparent, c.Label341.BackColor)
                    c.Close()
                End Sub)
    End Sub

    <Fact>
    Public Sub InfoZeigtVersionUndSperrtHauptfensterBisZumSchliessen()
        Gui.Run(Sub()
                    Dim h = Forms.Haubtansicht
                    h.Show()
                    h.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.PerformClick()
                    Dim i = Forms.Info
                    ' Label6 shows the version of the program's assembly, not of the tests.
                    Assert.Equal(GetType(Haubtansicht).Assembly.GetName().Version.ToString(), i.Label6.Text)
                    Assert.Equal(Application.StartupPath, i.Startuppfad.Text)
                    ' While Info is open, the main window's toolbar and menu are disabled; closing
                    ' Info enables them again.
                    Assert.False(h.ToolStrip1.Enabled)
                    Assert.False(h.MainMenuStrip.Enabled)
                    i.Close()
                    Assert.True(h.ToolStrip1.Enabled)
                    Assert.True(h.MainMenuStrip.Enabled)
                End Sub)
    End Sub

    ''' <summary>Lädt Flug1, zeigt den Datensatz n und gibt seine Felder.</summary>
    Private Shared Function Zeige(ByVal n As Integer) As String()
        var_Existenzpruefung = "FALSE"
        Gui.LadeLog("Flug1.csv")
        Forms.Haubtansicht.HScrollBar1.Value = n
        Return File.ReadAllLines(Gui.Datenpfad("Flug1.csv"))(n).Split(","c)
    End Function

    <Fact>
    Public Sub ControllerZeigtSticksVerbindungUndModusDesDatensatzes()
        Gui.Run(Sub()
                    Dim h = Forms.Haubtansicht
                    Zeige(10)
                    ' neu geöffnet rückt er auf 11 vor; Höhenruder 5000, Connected und P gleichen Datensatz 10
                    Forms.Controller.Dispose()
                    h.ToolStripButton10.PerformClick()
                    Dim c = Forms.Controller
                    ' The "%" in the format multiplies by 100, so 0.5 gives "050.00%".
                    Dim Prozent = Function(v As Double) Format(v, "000.00%")
                    ' In each pair of bars only one is filled in these records: ProgressBar2 at 50
                    ' here, ProgressBar9 at 40 after moving to 14.
                    Assert.Equal({50, 0}, {c.ProgressBar2.Value, c.ProgressBar9.Value})
                    Assert.Equal({Prozent(0.5), Prozent(0)}, {c.Label443.Text, c.Label442.Text})
                    Assert.Equal({"60.0", "Connected", "P"}, {c.Label366.Text, c.connected.Text, c.PMode.Text})
                    Assert.Equal(Color.LimeGreen, c.Label279.BackColor)
                    ' Moving the scrollbar updates the open controller at once.
                    h.HScrollBar1.Value = 14
                    Assert.Equal({0, 40}, {c.ProgressBar2.Value, c.ProgressBar9.Value})
                    Assert.Equal(Prozent(0.4), c.Label442.Text)
                    h.HScrollBar1.Value = 17
                    Assert.Equal({30, 0}, {c.ProgressBar6.Value, c.ProgressBar7.Value})
                    h.HScrollBar1.Value = 30
                    Assert.Equal({20, 0}, {c.ProgressBar11.Value, c.ProgressBar12.Value})
                    h.HScrollBar1.Value = 33
                    Assert.Equal({0, 30}, {c.ProgressBar13.Value, c.ProgressBar10.Value})
                    Assert.Equal(Prozent(0.3), c.Label441.Text)
                    c.Close()
                End Sub)
    End Sub

    <Fact>
    Public Sub AntriebZeigtSticksUndModusDesDatensatzes()
        Gui.Run(Sub()
                    Zeige(10)
                    ' Disposed so the click makes a new instance that reads the current record on
                    ' load.
                    Forms.Antrieb.Dispose()
                    Forms.Haubtansicht.ToolStripButton20.PerformClick()
                    Dim a = Forms.Antrieb
                    Assert.Equal({"5000", "P"}, {a.Label124.Text, a.Label12.Text})
                    Assert.True(a.PictureBox9.Visible)
                    Forms.Haubtansicht.HScrollBar1.Value = 33
                    ' At record 33 the two stick labels show 0 and -3000.
                    Assert.Equal({"0", "-3000"}, {a.Label124.Text, a.Label132.Text})
                    a.Close()
                End Sub)
    End Sub

    <Fact>
    Public Sub EnergieZeigtZellenTemperaturSpannungUndSpreizungDesDatensatzes()
        Gui.Run(Sub()
                    Dim f = Zeige(25)
                    Forms.Energie.Dispose()
                    Forms.Haubtansicht.ToolStripButton19.PerformClick()
                    Dim en = Forms.Energie
                    ' Columns 55 to 60 are shown as they stand.
                    Assert.Equal({f(55), f(56), f(57), f(58), f(59), f(60)}, {en.Label200.Text, en.Label198.Text, en.Label196.Text, en.Label5.Text, en.Label7.Text, en.Label9.Text})
                    Assert.Equal(3300, en.Volt3.Value)
                    ' Changing the label text updates Volt1 at once; "4.5" gives 4400, as
                    ' asserted.
                    en.Label200.Text = "4.5"
                    Assert.Equal(4400, en.Volt1.Value)
                    Assert.Equal({f(62), f(63), f(64)}, {en.Label166.Text, en.Label194.Text, en.Label230.Text})
                    en.Close()
                End Sub)
    End Sub

    <Fact>
    Public Sub HoeheUndEntfernungZeigtBeimOeffnenDenDatensatz()
        Gui.Run(Sub()
                    Dim f = Zeige(20)
                    Forms.FlugDiagramm.Dispose()
                    Forms.Haubtansicht.ToolStripButton21.PerformClick()
                    With Forms.FlugDiagramm
                        ' Label2 and Label6 show columns 10 and 8 as they stand; columns 36 and 39
                        ' are cut to their integer part by Int(Val(...)), so "12.7" gives "12".
                        Assert.Equal({f(10), f(8), Format(Int(Val(f(36))), "###0"), Format(Int(Val(f(39))), "###0")}, {.Label2.Text, .Label6.Text, .Label8.Text, .Label10.Text})
                    End With
                    Forms.FlugDiagramm.Close()
                End Sub)
    End Sub

End Class
