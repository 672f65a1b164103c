<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STAT_AllMagnetfeld
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.magZ = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.magY = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.magX = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.magZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.magY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.magX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(12, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 20)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "GPS LogAnalyzer MAVIC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "©2017 J.Sample"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'magZ
        '
        Me.magZ.BackColor = System.Drawing.Color.LightGray
        ChartArea3.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisX.MajorGrid.Interval = 0.0R
        ChartArea3.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea3.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea3.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea3.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisY.Title = "magZ"
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea3.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea3.BackColor = System.Drawing.Color.DarkGray
        ChartArea3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea3.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea3.Name = "ChartArea1"
        Me.magZ.ChartAreas.Add(ChartArea3)
        Me.magZ.Dock = System.Windows.Forms.DockStyle.Top
        Legend3.Alignment = System.Drawing.StringAlignment.Center
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend3.Name = "Legend1"
        Me.magZ.Legends.Add(Legend3)
        Me.magZ.Location = New System.Drawing.Point(0, 486)
        Me.magZ.Name = "magZ"
        Me.magZ.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Sienna
        Series3.Legend = "Legend1"
        Series3.Name = "magZ"
        Me.magZ.Series.Add(Series3)
        Me.magZ.Size = New System.Drawing.Size(729, 242)
        Me.magZ.TabIndex = 22
        Me.magZ.Text = "Antrieb3"
        '
        'magY
        '
        Me.magY.BackColor = System.Drawing.Color.LightGray
        ChartArea4.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisX.MajorGrid.Interval = 0.0R
        ChartArea4.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea4.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea4.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisY.Title = "magY"
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea4.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea4.BackColor = System.Drawing.Color.DarkGray
        ChartArea4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea4.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea4.Name = "ChartArea1"
        Me.magY.ChartAreas.Add(ChartArea4)
        Me.magY.Dock = System.Windows.Forms.DockStyle.Top
        Legend4.Alignment = System.Drawing.StringAlignment.Center
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend4.Name = "Legend1"
        Me.magY.Legends.Add(Legend4)
        Me.magY.Location = New System.Drawing.Point(0, 236)
        Me.magY.Name = "magY"
        Me.magY.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.Green
        Series4.Legend = "Legend1"
        Series4.Name = "magY"
        Me.magY.Series.Add(Series4)
        Me.magY.Size = New System.Drawing.Size(729, 250)
        Me.magY.TabIndex = 21
        Me.magY.Text = "Antrieb2"
        '
        'magX
        '
        Me.magX.BackColor = System.Drawing.Color.LightGray
        ChartArea5.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea5.AxisX.MajorGrid.Interval = 0.0R
        ChartArea5.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea5.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea5.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea5.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea5.AxisY.Title = "magX"
        ChartArea5.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea5.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea5.BackColor = System.Drawing.Color.DarkGray
        ChartArea5.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea5.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea5.Name = "ChartArea1"
        Me.magX.ChartAreas.Add(ChartArea5)
        Me.magX.Dock = System.Windows.Forms.DockStyle.Top
        Legend5.Alignment = System.Drawing.StringAlignment.Center
        Legend5.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend5.Name = "Legend1"
        Me.magX.Legends.Add(Legend5)
        Me.magX.Location = New System.Drawing.Point(0, 0)
        Me.magX.Name = "magX"
        Me.magX.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.Blue
        Series5.Legend = "Legend1"
        Series5.Name = "magX"
        Me.magX.Series.Add(Series5)
        Me.magX.Size = New System.Drawing.Size(729, 236)
        Me.magX.TabIndex = 20
        Me.magX.Text = "Magnetfeld All"
        '
        'STAT_AllMagnetfeld
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 729)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.magZ)
        Me.Controls.Add(Me.magY)
        Me.Controls.Add(Me.magX)
        Me.MinimumSize = New System.Drawing.Size(745, 768)
        Me.Name = "STAT_AllMagnetfeld"
        Me.Text = "Magnetfeld"
        CType(Me.magZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.magY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.magX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents magZ As DataVisualization.Charting.Chart
    Friend WithEvents magY As DataVisualization.Charting.Chart
    Friend WithEvents magX As DataVisualization.Charting.Chart
End Class
