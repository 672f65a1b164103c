' Stand-in for Chart (and ChartElementCollection, BorderSkin) of
' System.Windows.Forms.DataVisualization.Charting, the MS Chart control, which Mono ships
' unimplemented. It keeps the series and paints them plainly: the titles on top, the legend
' below them, then the first chart area with each series as a line over an automatic Y range and
' the X labels thinned to fit.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As ChartElementCollection(Of ChartArea)
        Public ReadOnly Property Legends As ChartElementCollection(Of Legend)
        Public ReadOnly Property Series As ChartElementCollection(Of Charting.Series)
        Public ReadOnly Property Titles As ChartElementCollection(Of Title)
        Public Property Palette As ChartColorPalette
        Public ReadOnly Property BorderSkin As New BorderSkin

        Public Sub New()
            ChartAreas = New ChartElementCollection(Of ChartArea)(Function() Me)
            Legends = New ChartElementCollection(Of Legend)(Function() Me)
            Series = New ChartElementCollection(Of Charting.Series)(Function() Me)
            Titles = New ChartElementCollection(Of Title)(Function() Me)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        ' The designers set everything between these two; painting reads the settings when it happens.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim Mitte As New StringFormat With {.Alignment = StringAlignment.Center}
            Dim r As Rectangle = ClientRectangle
            r.Inflate(-5, -5)

            ' Titel oben, jeder auf einer Zeile
            For Each t As Title In Titles
                Dim f As Font = If(t.Font, Font)
                Dim h As Integer = CInt(g.MeasureString(t.Text, f).Height)
                If t.ShadowOffset > 0 Then
                    Using b As New SolidBrush(t.ShadowColor)
                        g.DrawString(t.Text, f, b, New RectangleF(r.X + t.ShadowOffset, r.Y + t.ShadowOffset, r.Width, h), Mitte)
                    End Using
                End If
                Using b As New SolidBrush(ForeColor)
                    g.DrawString(t.Text, f, b, New RectangleF(r.X, r.Y, r.Width, h), Mitte)
                End Using
                r = Rectangle.FromLTRB(r.Left, r.Top + h, r.Right, r.Bottom)
            Next

            ' Legende darunter: Farbstrich und Name jeder Serie, die sie nennt
            If Legends.Count > 0 Then
                ' Only the first legend is drawn, always above the chart area whatever its
                ' Docking, and its BorderColor is never painted; the real control draws every
                ' legend at its docking side, with its border.
                Dim l As Legend = Legends(0)
                Dim Eintraege = Series.Where(Function(s) s.Legend = l.Name).ToList()
                If Eintraege.Count > 0 Then
                    Dim h As Integer = Font.Height + 4
                    Dim Breite As Integer = Eintraege.Sum(Function(s) CInt(g.MeasureString(s.Name, Font).Width) + 30)
                    Dim x As Integer = r.Left + Math.Max(0, r.Width - Breite) * CInt(l.Alignment) \ 2
                    If Not l.BackColor.IsEmpty Then
                        Using b As New SolidBrush(l.BackColor)
                            g.FillRectangle(b, x, r.Top, Breite, h)
                        End Using
                    End If
                    For Each s In Eintraege
                        Using p As New Pen(Farbe(s), 3)
                            g.DrawLine(p, x + 6, r.Top + h \ 2, x + 22, r.Top + h \ 2)
                        End Using
                        Using b As New SolidBrush(ForeColor)
                            g.DrawString(s.Name, Font, b, x + 26, r.Top + 2)
                        End Using
                        x += CInt(g.MeasureString(s.Name, Font).Width) + 30
                    Next
                    r = Rectangle.FromLTRB(r.Left, r.Top + h + 4, r.Right, r.Bottom)
                End If
            End If

            If ChartAreas.Count = 0 Then Return
            ' Only the first chart area is drawn; the real control lays out and paints every area
            ' in ChartAreas.
            Dim a As ChartArea = ChartAreas(0)
            Dim Serien = Series.Where(Function(s) s.ChartArea = a.Name OrElse s.ChartArea = "").ToList()

            ' Y-Bereich automatisch: ab 0 bis über den größten Wert, in runden Schritten
            Dim Werte = Serien.SelectMany(Function(s) s.Points).Select(Function(p) p.YValues(0)).ToList()
            Dim yMin As Double = Math.Min(0, If(Werte.Count > 0, Werte.Min(), 0))
            Dim yMax As Double = Math.Max(0, If(Werte.Count > 0, Werte.Max(), 0))
            If yMax = yMin Then yMax = yMin + 1
            Dim Roh As Double = (yMax - yMin) / 5
            Dim Zehner As Double = 10 ^ Math.Floor(Math.Log10(Roh))
            Dim Schritt As Double = Zehner * If(Roh / Zehner > 5, 10, If(Roh / Zehner > 2, 5, If(Roh / Zehner > 1, 2, 1)))
            yMin = Math.Floor(yMin / Schritt) * Schritt
            yMax = Math.Ceiling(yMax / Schritt) * Schritt

            Dim fx As Font = If(a.AxisX.TitleFont, Font)
            Dim fy As Font = If(a.AxisY.TitleFont, Font)
            Dim LabelBreite As Integer = CInt(Math.Max(g.MeasureString(yMin.ToString("0.###"), Font).Width, g.MeasureString(yMax.ToString("0.###"), Font).Width))
            Dim Flaeche As Rectangle = Rectangle.FromLTRB(r.Left + fy.Height + LabelBreite + 8, r.Top, r.Right - 10, r.Bottom - Font.Height - fx.Height - 8)
            If Flaeche.Width < 10 OrElse Flaeche.Height < 10 Then Return

            Using b As New SolidBrush(a.BackColor)
                g.FillRectangle(b, Flaeche)
            End Using
            Using p As New Pen(a.BorderColor)
                g.DrawRectangle(p, Flaeche)
            End Using

            Using Schrift As New SolidBrush(ForeColor), Gitter As New Pen(a.AxisY.MajorGrid.LineColor)
                ' No tick marks are drawn here, although MajorTickMark starts enabled, and
                ' Grid.Interval is ignored; the real control draws enabled tick marks and honours
                ' a set interval.
                For v As Double = yMin To yMax + Schritt / 2 Step Schritt
                    Dim y As Single = CSng(Flaeche.Bottom - (v - yMin) / (yMax - yMin) * Flaeche.Height)
                    If a.AxisY.MajorGrid.Enabled Then g.DrawLine(Gitter, Flaeche.Left, y, Flaeche.Right, y)
                    Dim t As String = v.ToString("0.###")
                    g.DrawString(t, Font, Schrift, Flaeche.Left - g.MeasureString(t, Font).Width - 2, y - Font.Height / 2.0F)
                Next
            End Using

            ' X: die Punkte nach ihrem Index, Beschriftung ("mm:ss") so ausgedünnt, dass sie passt
            Dim Anzahl As Integer = If(Serien.Count > 0, Serien.Max(Function(s) s.Points.Count), 0)
            Dim Xpos = Function(i As Integer) CSng(Flaeche.Left + (i + 1) * Flaeche.Width / (Anzahl + 1))
            If Anzahl > 0 Then
                Dim Beschriftet = Serien.First(Function(s) s.Points.Count = Anzahl)
                Dim Abstand As Integer = CInt(Math.Max(1, Math.Ceiling(Anzahl * (g.MeasureString("00:00", Font).Width + 8) / Flaeche.Width)))
                Using Schrift As New SolidBrush(ForeColor), Gitter As New Pen(a.AxisX.MajorGrid.LineColor)
                    For i As Integer = 0 To Anzahl - 1 Step Abstand
                        If a.AxisX.MajorGrid.Enabled Then g.DrawLine(Gitter, Xpos(i), Flaeche.Top, Xpos(i), Flaeche.Bottom)
                        g.DrawString(Beschriftet.Points(i).AxisLabel, Font, Schrift, Xpos(i), Flaeche.Bottom + 2, Mitte)
                    Next
                End Using
            End If

            ' Achsentitel: X unter der Beschriftung, Y gedreht links
            Using b As New SolidBrush(a.AxisX.TitleForeColor)
                g.DrawString(a.AxisX.Title, fx, b, Flaeche.Left + Flaeche.Width / 2.0F, Flaeche.Bottom + Font.Height + 4, Mitte)
            End Using
            Using b As New SolidBrush(a.AxisY.TitleForeColor)
                Dim Zustand = g.Save()
                g.TranslateTransform(r.Left, Flaeche.Top + Flaeche.Height / 2.0F)
                g.RotateTransform(-90)
                g.DrawString(a.AxisY.Title, fy, b, 0, 0, Mitte)
                g.Restore(Zustand)
            End Using

            ' Jede Serie als Linie in ihrer Farbe und Breite
            For Each s In Serien
                Dim Punkte = s.Points.Select(Function(p, i) New PointF(Xpos(i), CSng(Flaeche.Bottom - (p.YValues(0) - yMin) / (yMax - yMin) * Flaeche.Height))).ToArray()
                Using p As New Pen(Farbe(s), s.BorderWidth)
                    If Punkte.Length > 1 Then g.DrawLines(p, Punkte)
                    If Punkte.Length = 1 Then g.DrawEllipse(p, Punkte(0).X - 2, Punkte(0).Y - 2, 4, 4)
                End Using
            Next
        End Sub

        Private Function Farbe(ByVal s As Series) As Color
            Return If(s.Color.IsEmpty, ForeColor, s.Color)
        End Function
    End Class

    ''' <summary>The chart's collections (ChartAreas, Legends, Series, Titles, a series' Points):
    ''' a change repaints the chart.</summary>
    Public Class ChartElementCollection(Of T)
        Inherits Collection(Of T)

        Private ReadOnly Besitzer As Func(Of Chart)

        Friend Sub New(ByVal Besitzer As Func(Of Chart))
            Me.Besitzer = Besitzer
        End Sub

        Public Sub Invalidate()
            Dim c As Chart = Besitzer()
            If c IsNot Nothing Then c.Invalidate()
        End Sub

        ''' <summary>
        ''' Only inserting and clearing repaint the chart; removing or replacing an item does not,
        ''' whereas the real control repaints on those changes too.
        ''' </summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            Dim s = TryCast(item, Series)
            If s IsNot Nothing Then s.Chart = Besitzer()
            Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Invalidate()
        End Sub
    End Class

    ''' <summary>The frame settings; as with the real control, no frame is drawn without a skin style.</summary>
    Public Class BorderSkin
        Public Property BackColor As Color = Color.White
        Public Property BorderColor As Color = Color.Black
    End Class

End Namespace
