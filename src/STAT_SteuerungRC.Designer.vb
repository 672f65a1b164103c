<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STAT_SteuerungRC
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
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ThrottleArea = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.RudderArea = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Elevatorarea = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.AileronArea = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.ThrottleArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RudderArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Elevatorarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AileronArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "GPS LogAnalyzer MAVIC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "©2017 M.Muster"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ThrottleArea
        '
        Me.ThrottleArea.BackColor = System.Drawing.Color.LightGray
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisX.MajorGrid.Interval = 0.0R
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MinorGrid.Enabled = True
        ChartArea1.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MinorTickMark.Enabled = True
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.Title = "Throttle ( Gaspedal )"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea1.BackColor = System.Drawing.Color.DarkGray
        ChartArea1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea1.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea1.Name = "ChartArea1"
        Me.ThrottleArea.ChartAreas.Add(ChartArea1)
        Me.ThrottleArea.Dock = System.Windows.Forms.DockStyle.Top
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.Name = "Legend1"
        Me.ThrottleArea.Legends.Add(Legend1)
        Me.ThrottleArea.Location = New System.Drawing.Point(0, 446)
        Me.ThrottleArea.Name = "ThrottleArea"
        Me.ThrottleArea.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.OrangeRed
        Series1.Legend = "Legend1"
        Series1.Name = "Throttle"
        Me.ThrottleArea.Series.Add(Series1)
        Me.ThrottleArea.Size = New System.Drawing.Size(742, 168)
        Me.ThrottleArea.TabIndex = 15
        Me.ThrottleArea.Text = "Antrieb4"
        '
        'RudderArea
        '
        Me.RudderArea.BackColor = System.Drawing.Color.LightGray
        ChartArea2.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisX.MajorGrid.Interval = 0.0R
        ChartArea2.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea2.AxisX.MinorGrid.Enabled = True
        ChartArea2.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX.MinorTickMark.Enabled = True
        ChartArea2.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea2.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea2.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea2.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisY.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea2.AxisY.MinorGrid.Enabled = True
        ChartArea2.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.MinorTickMark.Enabled = True
        ChartArea2.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.Title = "Rudder ( Steuerruder )"
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea2.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea2.BackColor = System.Drawing.Color.DarkGray
        ChartArea2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea2.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea2.Name = "ChartArea1"
        Me.RudderArea.ChartAreas.Add(ChartArea2)
        Me.RudderArea.Dock = System.Windows.Forms.DockStyle.Top
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend2.Name = "Legend1"
        Me.RudderArea.Legends.Add(Legend2)
        Me.RudderArea.Location = New System.Drawing.Point(0, 300)
        Me.RudderArea.Name = "RudderArea"
        Me.RudderArea.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.DarkGreen
        Series2.Legend = "Legend1"
        Series2.Name = "Rudder"
        Me.RudderArea.Series.Add(Series2)
        Me.RudderArea.Size = New System.Drawing.Size(742, 146)
        Me.RudderArea.TabIndex = 14
        Me.RudderArea.Text = "Antrieb3"
        '
        'Elevatorarea
        '
        Me.Elevatorarea.BackColor = System.Drawing.Color.LightGray
        ChartArea3.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisX.MajorGrid.Interval = 0.0R
        ChartArea3.AxisX.MinorGrid.Enabled = True
        ChartArea3.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisX.MinorTickMark.Enabled = True
        ChartArea3.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea3.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea3.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea3.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisY.MinorGrid.Enabled = True
        ChartArea3.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisY.MinorTickMark.Enabled = True
        ChartArea3.AxisY.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisY.Title = "Elevator ( Höhenruder )"
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea3.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea3.BackColor = System.Drawing.Color.DarkGray
        ChartArea3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea3.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea3.Name = "ChartArea1"
        Me.Elevatorarea.ChartAreas.Add(ChartArea3)
        Me.Elevatorarea.Dock = System.Windows.Forms.DockStyle.Top
        Legend3.Alignment = System.Drawing.StringAlignment.Center
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend3.Name = "Legend1"
        Me.Elevatorarea.Legends.Add(Legend3)
        Me.Elevatorarea.Location = New System.Drawing.Point(0, 154)
        Me.Elevatorarea.Name = "Elevatorarea"
        Me.Elevatorarea.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Legend1"
        Series3.Name = "Elevator"
        Me.Elevatorarea.Series.Add(Series3)
        Me.Elevatorarea.Size = New System.Drawing.Size(742, 146)
        Me.Elevatorarea.TabIndex = 13
        Me.Elevatorarea.Text = "Elevator"
        '
        'AileronArea
        '
        Me.AileronArea.BackColor = System.Drawing.Color.LightGray
        ChartArea4.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisX.MajorGrid.Interval = 0.0R
        ChartArea4.AxisX.MinorGrid.Enabled = True
        ChartArea4.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX.MinorTickMark.Enabled = True
        ChartArea4.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea4.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea4.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisY.MinorGrid.Enabled = True
        ChartArea4.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY.MinorTickMark.Enabled = True
        ChartArea4.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY.Title = "Aileron (Querruder )"
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea4.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea4.BackColor = System.Drawing.Color.DarkGray
        ChartArea4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea4.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea4.Name = "ChartArea1"
        Me.AileronArea.ChartAreas.Add(ChartArea4)
        Me.AileronArea.Dock = System.Windows.Forms.DockStyle.Top
        Legend4.Alignment = System.Drawing.StringAlignment.Center
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend4.Name = "Legend1"
        Me.AileronArea.Legends.Add(Legend4)
        Me.AileronArea.Location = New System.Drawing.Point(0, 0)
        Me.AileronArea.Name = "AileronArea"
        Me.AileronArea.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.SaddleBrown
        Series4.Legend = "Legend1"
        Series4.Name = "Aileron"
        Me.AileronArea.Series.Add(Series4)
        Me.AileronArea.Size = New System.Drawing.Size(742, 154)
        Me.AileronArea.TabIndex = 12
        Me.AileronArea.Text = "Antrieb1"
        '
        'STAT_SteuerungRC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 729)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ThrottleArea)
        Me.Controls.Add(Me.RudderArea)
        Me.Controls.Add(Me.Elevatorarea)
        Me.Controls.Add(Me.AileronArea)
        Me.MinimumSize = New System.Drawing.Size(758, 768)
        Me.Name = "STAT_SteuerungRC"
        Me.Text = "RC Controller Steuerung"
        CType(Me.ThrottleArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RudderArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Elevatorarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AileronArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents ThrottleArea As DataVisualization.Charting.Chart
    Friend WithEvents RudderArea As DataVisualization.Charting.Chart
    Friend WithEvents Elevatorarea As DataVisualization.Charting.Chart
    Friend WithEvents AileronArea As DataVisualization.Charting.Chart
End Class
