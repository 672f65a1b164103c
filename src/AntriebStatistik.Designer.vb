<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AntriebStatistik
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
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.Temp1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.temp2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.temp3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.temp4 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.Temp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.temp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.temp3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.temp4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Temp1
        '
        Me.Temp1.BackColor = System.Drawing.Color.LightGray
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisX.MajorGrid.Interval = 0R
        ChartArea1.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.Title = "Drehzahl ( RPM )"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea1.BackColor = System.Drawing.Color.DarkGray
        ChartArea1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea1.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea1.Name = "ChartArea1"
        Me.Temp1.ChartAreas.Add(ChartArea1)
        Me.Temp1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Temp1.Location = New System.Drawing.Point(0, 0)
        Me.Temp1.Name = "Temp1"
        Me.Temp1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.Blue
        Series1.Name = "Drehzahl"
        Me.Temp1.Series.Add(Series1)
        Me.Temp1.Size = New System.Drawing.Size(742, 154)
        Me.Temp1.TabIndex = 6
        Me.Temp1.Text = "Antrieb1"
        Title1.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.ShadowColor = System.Drawing.Color.Gray
        Title1.ShadowOffset = 1
        Title1.Text = "Motor VL"
        Me.Temp1.Titles.Add(Title1)
        '
        'temp2
        '
        Me.temp2.BackColor = System.Drawing.Color.LightGray
        ChartArea2.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisX.MajorGrid.Interval = 0R
        ChartArea2.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea2.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea2.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea2.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisY.Title = "Drehzahl ( RPM )"
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea2.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea2.BackColor = System.Drawing.Color.DarkGray
        ChartArea2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea2.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea2.Name = "ChartArea1"
        Me.temp2.ChartAreas.Add(ChartArea2)
        Me.temp2.Dock = System.Windows.Forms.DockStyle.Top
        Me.temp2.Location = New System.Drawing.Point(0, 154)
        Me.temp2.Name = "temp2"
        Me.temp2.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Blue
        Series2.Name = "Drehzahl"
        Me.temp2.Series.Add(Series2)
        Me.temp2.Size = New System.Drawing.Size(742, 146)
        Me.temp2.TabIndex = 8
        Me.temp2.Text = "Antrieb2"
        Title2.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.Name = "Title1"
        Title2.ShadowColor = System.Drawing.Color.Gray
        Title2.ShadowOffset = 1
        Title2.Text = "Motor VR"
        Me.temp2.Titles.Add(Title2)
        '
        'temp3
        '
        Me.temp3.BackColor = System.Drawing.Color.LightGray
        ChartArea3.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisX.MajorGrid.Interval = 0R
        ChartArea3.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea3.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea3.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea3.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisY.Title = "Drehzahl ( RPM )"
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea3.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea3.BackColor = System.Drawing.Color.DarkGray
        ChartArea3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea3.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea3.Name = "ChartArea1"
        Me.temp3.ChartAreas.Add(ChartArea3)
        Me.temp3.Dock = System.Windows.Forms.DockStyle.Top
        Me.temp3.Location = New System.Drawing.Point(0, 300)
        Me.temp3.Name = "temp3"
        Me.temp3.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Blue
        Series3.Name = "Drehzahl"
        Me.temp3.Series.Add(Series3)
        Me.temp3.Size = New System.Drawing.Size(742, 146)
        Me.temp3.TabIndex = 9
        Me.temp3.Text = "Antrieb3"
        Title3.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title3.Name = "Title1"
        Title3.ShadowColor = System.Drawing.Color.Gray
        Title3.ShadowOffset = 1
        Title3.Text = "Motor HL"
        Me.temp3.Titles.Add(Title3)
        '
        'temp4
        '
        Me.temp4.BackColor = System.Drawing.Color.LightGray
        ChartArea4.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisX.MajorGrid.Interval = 0R
        ChartArea4.AxisX.Title = "Zeit ( mm:ss )"
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea4.AxisX.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea4.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisY.Title = "Drehzahl ( RPM )"
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.0!)
        ChartArea4.AxisY.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea4.BackColor = System.Drawing.Color.DarkGray
        ChartArea4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea4.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea4.Name = "ChartArea1"
        Me.temp4.ChartAreas.Add(ChartArea4)
        Me.temp4.Dock = System.Windows.Forms.DockStyle.Top
        Me.temp4.Location = New System.Drawing.Point(0, 446)
        Me.temp4.Name = "temp4"
        Me.temp4.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.Blue
        Series4.Name = "Drehzahl"
        Me.temp4.Series.Add(Series4)
        Me.temp4.Size = New System.Drawing.Size(742, 168)
        Me.temp4.TabIndex = 10
        Me.temp4.Text = "Antrieb4"
        Title4.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title4.Name = "Title1"
        Title4.ShadowColor = System.Drawing.Color.Gray
        Title4.ShadowOffset = 1
        Title4.Text = "Motor HR"
        Me.temp4.Titles.Add(Title4)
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
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "GPS LogAnalyzer MAVIC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "©2017 D.Fenvazo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AntriebStatistik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(742, 729)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.temp4)
        Me.Controls.Add(Me.temp3)
        Me.Controls.Add(Me.temp2)
        Me.Controls.Add(Me.Temp1)
        Me.MinimumSize = New System.Drawing.Size(758, 768)
        Me.Name = "AntriebStatistik"
        Me.Text = "Antrieb"
        CType(Me.Temp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.temp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.temp3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.temp4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Temp1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents temp2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents temp3 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents temp4 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
