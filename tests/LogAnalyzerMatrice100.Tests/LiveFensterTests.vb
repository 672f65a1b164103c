Public Class LiveFensterTests

    <Fact>
    Public Sub AntriebEnergieUndControllerOeffnenAusDerWerkzeugleiste()
        Gui.Run(Sub()
                    Dim h = Forms.Haubtansicht
                    h.Show()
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
                    c.ClientSize = New Size(w0 * 2, h0 * 3 \ 2)
                    Application.DoEvents()
                    'je Wert höchstens 2 Pixel Rundung; Label457 liegt im Panel Funkkontakt_verloren
                    Dim Skaliert = Sub(a As Rectangle, b As Rectangle) Assert.True(Math.Abs(a.X * 2 - b.X) <= 2 AndAlso Math.Abs(a.Width * 2 - b.Width) <= 2 AndAlso Math.Abs(a.Y * 1.5 - b.Y) <= 2 AndAlso Math.Abs(a.Height * 1.5 - b.Height) <= 2, $"{a} -> {b}")
                    Skaliert(l, c.Label366.Bounds)
                    Skaliert(p, c.Funkkontakt_verloren.Bounds)
                    Skaliert(k, c.Label457.Bounds)
                    Assert.Equal(Schrift * 1.5, c.Label366.Font.Size, 1)
                    c.Close()
                End Sub)
    End Sub

    <Fact>
    Public Sub ControllerSpiegeltHoeheUndMarkierungenDesHauptfensters()
        Gui.Run(Sub()
                    Dim h = Forms.Haubtansicht
                    h.Show()
                    If Not Forms.Controller.Visible Then h.ToolStripButton10.PerformClick()
                    Dim c = Forms.Controller
                    h.Lab_relativeHeight.Text = "37"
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
                    Assert.Equal(GetType(Haubtansicht).Assembly.GetName().Version.ToString(), i.Label6.Text)
                    Assert.Equal(Application.StartupPath, i.Startuppfad.Text)
                    Assert.False(h.ToolStrip1.Enabled)
                    Assert.False(h.MainMenuStrip.Enabled)
                    i.Close()
                    Assert.True(h.ToolStrip1.Enabled)
                    Assert.True(h.MainMenuStrip.Enabled)
                End Sub)
    End Sub

End Class
