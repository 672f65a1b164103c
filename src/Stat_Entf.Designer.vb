<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stat_Entf
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EntfArea = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.EntfArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 20)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "GPS LogAnalyzer MAVIC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "©2017 D.Fenvazo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EntfArea
        '
        Me.EntfArea.BackColor = System.Drawing.Color.LightGray
        ChartArea4.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisX.MajorGrid.Interval = 0R
        ChartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX.MinorGrid.Enabled = True
        ChartArea4.AxisX.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea4.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY.MinorGrid.Enabled = True
        ChartArea4.AxisY.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY.MinorTickMark.Enabled = True
        ChartArea4.AxisY.MinorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY.Title = "Distance to HP"
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea4.BackColor = System.Drawing.Color.DarkGray
        ChartArea4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea4.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea4.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea4.Name = "ChartArea1"
        Me.EntfArea.ChartAreas.Add(ChartArea4)
        Me.EntfArea.Dock = System.Windows.Forms.DockStyle.Fill
        Legend4.Alignment = System.Drawing.StringAlignment.Center
        Legend4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend4.IsDockedInsideChartArea = False
        Legend4.ItemColumnSeparator = System.Windows.Forms.DataVisualization.Charting.LegendSeparatorStyle.DoubleLine
        Legend4.MaximumAutoSize = 100.0!
        Legend4.Name = "Legend1"
        Legend4.ShadowOffset = 1
        Me.EntfArea.Legends.Add(Legend4)
        Me.EntfArea.Location = New System.Drawing.Point(0, 0)
        Me.EntfArea.Name = "EntfArea"
        Me.EntfArea.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series16.Color = System.Drawing.Color.Blue
        Series16.Legend = "Legend1"
        Series16.Name = "Entfernung"
        Series17.BorderWidth = 2
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series17.Color = System.Drawing.Color.Yellow
        Series17.Legend = "Legend1"
        Series17.Name = "User bestimmte max. Entf."
        Me.EntfArea.Series.Add(Series16)
        Me.EntfArea.Series.Add(Series17)
        Me.EntfArea.Size = New System.Drawing.Size(742, 344)
        Me.EntfArea.TabIndex = 12
        Me.EntfArea.Text = "Entfstatistik"
        Title4.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title4.Name = "Title1"
        Title4.ShadowColor = System.Drawing.Color.Gray
        Title4.ShadowOffset = 1
        Title4.Text = "Entfernung"
        Me.EntfArea.Titles.Add(Title4)
        '
        'Stat_Entf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 344)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EntfArea)
        Me.MinimumSize = New System.Drawing.Size(758, 383)
        Me.Name = "Stat_Entf"
        Me.Text = "Entfernung"
        CType(Me.EntfArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents EntfArea As DataVisualization.Charting.Chart
End Class
