<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Geschwindigkeit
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.Speed3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Speed2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Speed1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.Speed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Speed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Speed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Speed3
        '
        Me.Speed3.BackColor = System.Drawing.Color.LightGray
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisX.MajorGrid.Interval = 0R
        ChartArea1.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.Title = "Velocity ( m/s )"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea1.BackColor = System.Drawing.Color.DarkGray
        ChartArea1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea1.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea1.Name = "ChartArea1"
        Me.Speed3.ChartAreas.Add(ChartArea1)
        Me.Speed3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Speed3.Location = New System.Drawing.Point(0, 458)
        Me.Speed3.Name = "Speed3"
        Me.Speed3.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.Blue
        Series1.Name = "Geschwindigkeit"
        Me.Speed3.Series.Add(Series1)
        Me.Speed3.Size = New System.Drawing.Size(729, 228)
        Me.Speed3.TabIndex = 14
        Me.Speed3.Text = "Antrieb3"
        Title1.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.ShadowColor = System.Drawing.Color.Gray
        Title1.ShadowOffset = 1
        Title1.Text = "Speed North (vorwärts/rückwarts)"
        Me.Speed3.Titles.Add(Title1)
        '
        'Speed2
        '
        Me.Speed2.BackColor = System.Drawing.Color.LightGray
        ChartArea2.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisX.MajorGrid.Interval = 0R
        ChartArea2.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea2.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea2.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea2.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisY.Title = "Velocity ( m/s )"
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea2.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea2.BackColor = System.Drawing.Color.DarkGray
        ChartArea2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea2.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea2.Name = "ChartArea1"
        Me.Speed2.ChartAreas.Add(ChartArea2)
        Me.Speed2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Speed2.Location = New System.Drawing.Point(0, 224)
        Me.Speed2.Name = "Speed2"
        Me.Speed2.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Blue
        Series2.Name = "Geschwindigkeit"
        Me.Speed2.Series.Add(Series2)
        Me.Speed2.Size = New System.Drawing.Size(729, 234)
        Me.Speed2.TabIndex = 13
        Me.Speed2.Text = "Antrieb2"
        Title2.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.Name = "Title1"
        Title2.ShadowColor = System.Drawing.Color.Gray
        Title2.ShadowOffset = 1
        Title2.Text = "Speed Eath (rechts/links)"
        Me.Speed2.Titles.Add(Title2)
        '
        'Speed1
        '
        Me.Speed1.BackColor = System.Drawing.Color.LightGray
        ChartArea3.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisX.MajorGrid.Interval = 0R
        ChartArea3.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea3.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea3.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea3.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisY.Title = "Velocity ( m/s )"
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea3.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea3.BackColor = System.Drawing.Color.DarkGray
        ChartArea3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea3.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea3.Name = "ChartArea1"
        Me.Speed1.ChartAreas.Add(ChartArea3)
        Me.Speed1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Speed1.Location = New System.Drawing.Point(0, 0)
        Me.Speed1.Name = "Speed1"
        Me.Speed1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Blue
        Series3.Name = "Seschwindigkeit"
        Me.Speed1.Series.Add(Series3)
        Me.Speed1.Size = New System.Drawing.Size(729, 224)
        Me.Speed1.TabIndex = 11
        Me.Speed1.Text = "Antrieb1"
        Title3.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title3.Name = "Title1"
        Title3.ShadowColor = System.Drawing.Color.Gray
        Title3.ShadowOffset = 1
        Title3.Text = "Speed up/down"
        Me.Speed1.Titles.Add(Title3)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(6, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "GPS LogAnalyzer MAVIC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "©2017 J.Doe"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Geschwindigkeit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(729, 729)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Speed3)
        Me.Controls.Add(Me.Speed2)
        Me.Controls.Add(Me.Speed1)
        Me.MinimumSize = New System.Drawing.Size(707, 768)
        Me.Name = "Geschwindigkeit"
        Me.Text = "Geschwindigkeiten"
        CType(Me.Speed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Speed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Speed1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Speed3 As DataVisualization.Charting.Chart
    Friend WithEvents Speed2 As DataVisualization.Charting.Chart
    Friend WithEvents Speed1 As DataVisualization.Charting.Chart
    Friend WithEvents Label1 As Label
End Class
