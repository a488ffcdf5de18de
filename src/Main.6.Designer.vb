Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1000.0R, 12.8R)
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(7000.0R, 12.8R)
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1000.0R, 14.0R)
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1500.0R, 14.0R)
        Dim DataPoint5 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(2000.0R, 13.5R)
        Dim DataPoint6 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(2500.0R, 12.7R)
        Dim DataPoint7 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(3000.0R, 12.8R)
        Dim DataPoint8 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(3500.0R, 12.2R)
        Dim DataPoint9 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(4000.0R, 13.0R)
        Dim DataPoint10 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(6000.0R, 12.0R)
        Dim DataPoint11 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(7000.0R, 12.5R)
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series23 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series24 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series25 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series26 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series43 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint12 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(500.0R, 100.0R)
        Dim DataPoint13 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1000.0R, 0.0R)
        Dim Series44 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series45 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series46 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series47 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series48 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series49 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series50 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series51 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series52 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series53 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series54 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        LabelS1.Size = New System.Drawing.Size(25, 25)
        LabelS1.TabIndex = 14
        LabelS1.Text = "0"
        LabelS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        LabelS1.Visible = False
        LabelS0.AutoSize = True
        LabelS0.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelS0.ForeColor = System.Drawing.Color.DeepSkyBlue
        LabelS0.Location = New System.Drawing.Point(1752, 544)
        LabelS0.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelS0.Name = "LabelS0"
        LabelS0.Size = New System.Drawing.Size(25, 25)
        LabelS0.TabIndex = 13
        LabelS0.Text = "0"
        LabelS0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        LabelS0.Visible = False
        LabelT1T.AutoSize = True
        LabelT1T.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelT1T.ForeColor = System.Drawing.Color.Orange
        LabelT1T.Location = New System.Drawing.Point(1752, 434)
        LabelT1T.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelT1T.Name = "LabelT1T"
        LabelT1T.Size = New System.Drawing.Size(25, 25)
        LabelT1T.TabIndex = 12
        LabelT1T.Text = "0"
        LabelT1T.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        LabelT1T.Visible = False
        LabelP1T.AutoSize = True
        LabelP1T.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelP1T.ForeColor = System.Drawing.Color.DeepSkyBlue
        LabelP1T.Location = New System.Drawing.Point(1752, 407)
        LabelP1T.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelP1T.Name = "LabelP1T"
        LabelP1T.Size = New System.Drawing.Size(25, 25)
        LabelP1T.TabIndex = 11
        LabelP1T.Text = "0"
        LabelP1T.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        LabelP1T.Visible = False
        LabelT3.AutoSize = True
        LabelT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelT3.ForeColor = System.Drawing.Color.Khaki
        LabelT3.Location = New System.Drawing.Point(122, 222)
        LabelT3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelT3.Name = "LabelT3"
        LabelT3.Size = New System.Drawing.Size(131, 37)
        LabelT3.TabIndex = 10
        LabelT3.Text = "Label35"
        LabelP3.AutoSize = True
        LabelP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelP3.ForeColor = System.Drawing.Color.SeaGreen
        LabelP3.Location = New System.Drawing.Point(122, 185)
        LabelP3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelP3.Name = "LabelP3"
        LabelP3.Size = New System.Drawing.Size(129, 37)
        LabelP3.TabIndex = 9
        LabelP3.Text = "Label15"
        LabelT2.AutoSize = True
        LabelT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelT2.ForeColor = System.Drawing.Color.OrangeRed
        LabelT2.Location = New System.Drawing.Point(122, 148)
        LabelT2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelT2.Name = "LabelT2"
        LabelT2.Size = New System.Drawing.Size(131, 37)
        LabelT2.TabIndex = 8
        LabelT2.Text = "Label29"
        LabelP2.AutoSize = True
        LabelP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelP2.ForeColor = System.Drawing.Color.MediumOrchid
        LabelP2.Location = New System.Drawing.Point(122, 111)
        LabelP2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelP2.Name = "LabelP2"
        LabelP2.Size = New System.Drawing.Size(129, 37)
        LabelP2.TabIndex = 7
        LabelP2.Text = "Label15"
        LabelT1.AutoSize = True
        LabelT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelT1.ForeColor = System.Drawing.Color.Orange
        LabelT1.Location = New System.Drawing.Point(122, 74)
        LabelT1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelT1.Name = "LabelT1"
        LabelT1.Size = New System.Drawing.Size(129, 37)
        LabelT1.TabIndex = 6
        LabelT1.Text = "Label15"
        LabelP1.AutoSize = True
        LabelP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelP1.ForeColor = System.Drawing.Color.DeepSkyBlue
        LabelP1.Location = New System.Drawing.Point(122, 38)
        LabelP1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelP1.Name = "LabelP1"
        LabelP1.Size = New System.Drawing.Size(129, 37)
        LabelP1.TabIndex = 5
        LabelP1.Text = "Label15"
        Chart2.BackColor = System.Drawing.Color.Black
        Chart2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        Chart2.BackSecondaryColor = System.Drawing.Color.DimGray
        ChartArea3.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea3.AxisX.Interval = 500.0R
        ChartArea3.AxisX.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea3.AxisX.LineColor = System.Drawing.Color.White
        ChartArea3.AxisX.MajorGrid.LineColor = System.Drawing.Color.LightGray
        ChartArea3.AxisX.MajorTickMark.Enabled = False
        ChartArea3.AxisX.Maximum = 7500.0R
        ChartArea3.AxisX.Minimum = 0.0R
        ChartArea3.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea3.AxisX2.LineColor = System.Drawing.Color.Transparent
        ChartArea3.AxisX2.Maximum = 7500.0R
        ChartArea3.AxisX2.Minimum = 0.0R
        ChartArea3.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea3.AxisY.IsStartedFromZero = False
        ChartArea3.AxisY.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea3.AxisY.LineColor = System.Drawing.Color.White
        ChartArea3.AxisY.MajorGrid.LineColor = System.Drawing.Color.White
        ChartArea3.AxisY.MajorTickMark.Enabled = False
        ChartArea3.AxisY.TitleForeColor = System.Drawing.Color.White
        ChartArea3.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea3.AxisY2.IsStartedFromZero = False
        ChartArea3.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea3.AxisY2.LineColor = System.Drawing.Color.DarkOrange
        ChartArea3.AxisY2.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkOrange
        ChartArea3.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY2.MajorTickMark.Enabled = False
        ChartArea3.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.White
        ChartArea3.AxisY2.TitleForeColor = System.Drawing.Color.White
        ChartArea3.BackColor = System.Drawing.Color.Black
        ChartArea3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea3.BackSecondaryColor = System.Drawing.Color.DimGray
        ChartArea3.InnerPlotPosition.Auto = False
        ChartArea3.InnerPlotPosition.Height = 88.4641!
        ChartArea3.InnerPlotPosition.Width = 95.25419!
        ChartArea3.InnerPlotPosition.X = 3.55263!
        ChartArea3.InnerPlotPosition.Y = 2.79255!
        ChartArea3.Name = "ChartArea1"
        ChartArea3.Position.Auto = False
        ChartArea3.Position.Height = 94.0!
        ChartArea3.Position.Width = 85.0!
        ChartArea3.Position.X = 3.0!
        ChartArea3.Position.Y = 3.0!
        Chart2.ChartAreas.Add(ChartArea3)
        Chart2.Cursor = System.Windows.Forms.Cursors.Cross
        Legend3.BackColor = System.Drawing.Color.Black
        Legend3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Legend3.ForeColor = System.Drawing.Color.White
        Legend3.IsTextAutoFit = False
        Legend3.Name = "Legend1"
        Legend3.Position.Auto = False
        Legend3.Position.Height = 80.0!
        Legend3.Position.Width = 12.0!
        Legend3.Position.X = 88.0!
        Legend3.Position.Y = 3.0!
        Chart2.Legends.Add(Legend3)
        Chart2.Location = New System.Drawing.Point(3, 672)
        Chart2.Name = "Chart2"
        Series18.BackSecondaryColor = System.Drawing.Color.Black
        Series18.BorderColor = System.Drawing.Color.Black
        Series18.BorderWidth = 3
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series18.Color = System.Drawing.Color.DeepSkyBlue
        Series18.CustomProperties = "LineTension=0.2"
        Series18.Legend = "Legend1"
        Series18.MarkerBorderWidth = 5
        Series18.MarkerStep = 5
        Series18.Name = "(0)"
        Series18.Points.Add(DataPoint1)
        Series18.Points.Add(DataPoint2)
        Series18.ShadowOffset = 2
        Series19.BorderWidth = 3
        Series19.ChartArea = "ChartArea1"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series19.Color = System.Drawing.Color.Orange
        Series19.CustomProperties = "LineTension=0.2"
        Series19.Legend = "Legend1"
        Series19.Name = "(1)"
        Series19.Points.Add(DataPoint3)
        Series19.Points.Add(DataPoint4)
        Series19.Points.Add(DataPoint5)
        Series19.Points.Add(DataPoint6)
        Series19.Points.Add(DataPoint7)
        Series19.Points.Add(DataPoint8)
        Series19.Points.Add(DataPoint9)
        Series19.Points.Add(DataPoint10)
        Series19.Points.Add(DataPoint11)
        Series19.ShadowOffset = 2
        Series19.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series20.BorderWidth = 3
        Series20.ChartArea = "ChartArea1"
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series20.Color = System.Drawing.Color.PowderBlue
        Series20.CustomProperties = "LineTension=0.2"
        Series20.Legend = "Legend1"
        Series20.MarkerBorderWidth = 5
        Series20.Name = "(2)"
        Series20.ShadowOffset = 2
        Series20.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series21.BorderWidth = 3
        Series21.ChartArea = "ChartArea1"
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series21.Color = System.Drawing.Color.DarkOrchid
        Series21.CustomProperties = "LineTension=0.2"
        Series21.Legend = "Legend1"
        Series21.Name = "(3)"
        Series21.ShadowOffset = 2
        Series22.BorderWidth = 3
        Series22.ChartArea = "ChartArea1"
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series22.Color = System.Drawing.Color.OrangeRed
        Series22.CustomProperties = "LineTension=0.2"
        Series22.Legend = "Legend1"
        Series22.Name = "(4)"
        Series22.ShadowOffset = 2
        Series22.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series23.BorderWidth = 3
        Series23.ChartArea = "ChartArea1"
        Series23.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series23.Color = System.Drawing.Color.Orchid
        Series23.CustomProperties = "LineTension=0.2"
        Series23.Legend = "Legend1"
        Series23.MarkerBorderWidth = 5
        Series23.Name = "(5)"
        Series23.ShadowOffset = 1
        Series23.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series24.BorderWidth = 3
        Series24.ChartArea = "ChartArea1"
        Series24.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series24.Color = System.Drawing.Color.SeaGreen
        Series24.CustomProperties = "LineTension=0.2"
        Series24.Legend = "Legend1"
        Series24.Name = "(6)"
        Series24.ShadowOffset = 2
        Series25.BorderWidth = 3
        Series25.ChartArea = "ChartArea1"
        Series25.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series25.Color = System.Drawing.Color.Khaki
        Series25.CustomProperties = "LineTension=0.2"
        Series25.Legend = "Legend1"
        Series25.Name = "(7)"
        Series25.ShadowOffset = 2
        Series25.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series26.BorderWidth = 3
        Series26.ChartArea = "ChartArea1"
        Series26.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series26.Color = System.Drawing.Color.SpringGreen
        Series26.CustomProperties = "LineTension=0.2"
        Series26.Legend = "Legend1"
        Series26.MarkerBorderWidth = 5
        Series26.Name = "(8)"
        Series26.ShadowOffset = 1
        Series26.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Chart2.Series.Add(Series18)
        Chart2.Series.Add(Series19)
        Chart2.Series.Add(Series20)
        Chart2.Series.Add(Series21)
        Chart2.Series.Add(Series22)
        Chart2.Series.Add(Series23)
        Chart2.Series.Add(Series24)
        Chart2.Series.Add(Series25)
        Chart2.Series.Add(Series26)
        Chart2.Size = New System.Drawing.Size(1901, 351)
        Chart2.TabIndex = 4
        Chart2.Text = "Chart2"
        Chart1.BackColor = System.Drawing.Color.Black
        Chart1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        Chart1.BackSecondaryColor = System.Drawing.Color.DimGray
        ChartArea4.AxisX.Interval = 500.0R
        ChartArea4.AxisX.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea4.AxisX.LineColor = System.Drawing.Color.White
        ChartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.LightGray
        ChartArea4.AxisX.MajorTickMark.Enabled = False
        ChartArea4.AxisX.Maximum = 7500.0R
        ChartArea4.AxisX.Minimum = 0.0R
        ChartArea4.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea4.AxisY.Interval = 50.0R
        ChartArea4.AxisY.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea4.AxisY.LineColor = System.Drawing.Color.White
        ChartArea4.AxisY.MajorGrid.LineColor = System.Drawing.Color.White
        ChartArea4.AxisY.MajorTickMark.Enabled = False
        ChartArea4.AxisY.TitleForeColor = System.Drawing.Color.White
        ChartArea4.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea4.AxisY2.LineColor = System.Drawing.Color.White
        ChartArea4.AxisY2.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.AxisY2.MajorTickMark.Enabled = False
        ChartArea4.AxisY2.TitleForeColor = System.Drawing.Color.White
        ChartArea4.BackColor = System.Drawing.Color.Black
        ChartArea4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea4.BackSecondaryColor = System.Drawing.Color.DimGray
        ChartArea4.InnerPlotPosition.Auto = False
        ChartArea4.InnerPlotPosition.Height = 92.65293!
        ChartArea4.InnerPlotPosition.Width = 95.25419!
        ChartArea4.InnerPlotPosition.X = 3.55263!
        ChartArea4.InnerPlotPosition.Y = 1.67553!
        ChartArea4.Name = "ChartArea1"
        ChartArea4.Position.Auto = False
        ChartArea4.Position.Height = 94.0!
        ChartArea4.Position.Width = 85.0!
        ChartArea4.Position.X = 3.0!
        ChartArea4.Position.Y = 3.0!
        Chart1.ChartAreas.Add(ChartArea4)
        Chart1.Cursor = System.Windows.Forms.Cursors.Cross
        Legend4.BackColor = System.Drawing.Color.Black
        Legend4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend4.ForeColor = System.Drawing.Color.White
        Legend4.IsTextAutoFit = False
        Legend4.Name = "Legend1"
        Legend4.Position.Auto = False
        Legend4.Position.Height = 50.0!
        Legend4.Position.Width = 12.0!
        Legend4.Position.X = 88.0!
        Chart1.Legends.Add(Legend4)
        Chart1.Location = New System.Drawing.Point(3, 3)
        Chart1.Name = "Chart1"
        Series43.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series43.BorderWidth = 3
        Series43.ChartArea = "ChartArea1"
        Series43.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series43.Color = System.Drawing.Color.Transparent
        Series43.CustomProperties = "LineTension=0.2"
        Series43.Legend = "Legend1"
        Series43.MarkerBorderWidth = 10
        Series43.MarkerSize = 50
        Series43.Name = "Raw Power 1"
        Series43.Points.Add(DataPoint12)
        Series43.Points.Add(DataPoint13)
        Series44.BackSecondaryColor = System.Drawing.Color.Black
        Series44.BorderColor = System.Drawing.Color.Black
        Series44.BorderWidth = 3
        Series44.ChartArea = "ChartArea1"
        Series44.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series44.Color = System.Drawing.Color.DeepSkyBlue
        Series44.CustomProperties = "LineTension=0.2"
        Series44.Legend = "Legend1"
        Series44.MarkerBorderWidth = 5
        Series44.MarkerStep = 5
        Series44.Name = "Power 1"
        Series44.ShadowOffset = 2
        Series45.BorderWidth = 3
        Series45.ChartArea = "ChartArea1"
        Series45.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series45.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Series45.CustomProperties = "LineTension=0.2"
        Series45.Legend = "Legend1"
        Series45.Name = "Torque 1"
        Series45.ShadowOffset = 2
        Series46.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series46.BorderWidth = 3
        Series46.ChartArea = "ChartArea1"
        Series46.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series46.Color = System.Drawing.Color.DeepSkyBlue
        Series46.CustomProperties = "LineTension=2"
        Series46.Legend = "Legend1"
        Series46.Name = "Losses 1"
        Series46.ShadowOffset = 2
        Series47.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series47.BorderWidth = 3
        Series47.ChartArea = "ChartArea1"
        Series47.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series47.Color = System.Drawing.Color.Transparent
        Series47.CustomProperties = "LineTension=0.2"
        Series47.Legend = "Legend1"
        Series47.Name = "Raw Power 2"
        Series48.BorderWidth = 3
        Series48.ChartArea = "ChartArea1"
        Series48.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series48.Color = System.Drawing.Color.MediumOrchid
        Series48.CustomProperties = "LineTension=0.2"
        Series48.Legend = "Legend1"
        Series48.Name = "Power 2"
        Series48.ShadowOffset = 2
        Series49.BorderWidth = 3
        Series49.ChartArea = "ChartArea1"
        Series49.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series49.Color = System.Drawing.Color.OrangeRed
        Series49.CustomProperties = "LineTension=0.2"
        Series49.Legend = "Legend1"
        Series49.Name = "Torque 2"
        Series49.ShadowOffset = 2
        Series50.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series50.BorderWidth = 3
        Series50.ChartArea = "ChartArea1"
        Series50.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series50.Color = System.Drawing.Color.MediumOrchid
        Series50.CustomProperties = "LineTension=0.2"
        Series50.Legend = "Legend1"
        Series50.Name = "Losses 2"
        Series50.ShadowOffset = 2
        Series51.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series51.BorderWidth = 3
        Series51.ChartArea = "ChartArea1"
        Series51.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series51.Color = System.Drawing.Color.Transparent
        Series51.CustomProperties = "LineTension=0.2"
        Series51.Legend = "Legend1"
        Series51.Name = "Raw Power 3"
        Series52.BorderWidth = 3
        Series52.ChartArea = "ChartArea1"
        Series52.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series52.Color = System.Drawing.Color.SeaGreen
        Series52.CustomProperties = "LineTension=0.2"
        Series52.Legend = "Legend1"
        Series52.Name = "Power 3"
        Series52.ShadowOffset = 2
        Series53.BorderWidth = 3
        Series53.ChartArea = "ChartArea1"
        Series53.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series53.Color = System.Drawing.Color.Khaki
        Series53.CustomProperties = "LineTension=0.2"
        Series53.Legend = "Legend1"
        Series53.Name = "Torque 3"
        Series53.ShadowOffset = 2
        Series54.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series54.BorderWidth = 3
        Series54.ChartArea = "ChartArea1"
        Series54.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series54.Color = System.Drawing.Color.SeaGreen
        Series54.CustomProperties = "LineTension=0.2"
        Series54.Legend = "Legend1"
        Series54.Name = "Losses 3"
        Series54.ShadowOffset = 2
        Chart1.Series.Add(Series43)
        Chart1.Series.Add(Series44)
        Chart1.Series.Add(Series45)
        Chart1.Series.Add(Series46)
        Chart1.Series.Add(Series47)
        Chart1.Series.Add(Series48)
        Chart1.Series.Add(Series49)
        Chart1.Series.Add(Series50)
        Chart1.Series.Add(Series51)
        Chart1.Series.Add(Series52)
        Chart1.Series.Add(Series53)
        Chart1.Series.Add(Series54)
        Chart1.Size = New System.Drawing.Size(1901, 669)
        Chart1.TabIndex = 3
        Chart1.Text = "Chart1"
        Label107.AutoSize = True
        Label107.BackColor = System.Drawing.Color.Transparent
        Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label107.ForeColor = System.Drawing.Color.DodgerBlue
        Label107.Location = New System.Drawing.Point(302, 57)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(376, 29)
        Label107.TabIndex = 2
        Label107.Text = "Max Power: 293,5 PS @8687RPM"
        Label106.AutoSize = True
        Label106.BackColor = System.Drawing.Color.Transparent
        Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Label106.Location = New System.Drawing.Point(302, 28)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(391, 29)
        Label106.TabIndex = 1
        Label106.Text = "Max Torque: 264,9 Nm @7323RPM"
        TabValues.BackColor = System.Drawing.Color.Black
        TabValues.Controls.Add(Me.DataGridView1)
        TabValues.Location = New System.Drawing.Point(4, 34)
        TabValues.Margin = New System.Windows.Forms.Padding(2)
        TabValues.Name = "TabValues"
        TabValues.Size = New System.Drawing.Size(1909, 1019)
        TabValues.TabIndex = 16
        TabValues.Text = "TabValues"
        DataGridView1.BackgroundColor = System.Drawing.Color.Black
        DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Time, Me.RPMHub1, Me.RPMHub2, Me.RPMHub3, Me.RPMHub4, Me.EngRPM, Me.LoadHub1, Me.LoadHub2, Me.LoadHub3, Me.LoadHub4, Me.Mixture, Me.Analog1Raw, Me.Analog1Conv, Me.Analog2Raw, Me.Analog2Conv, Me.Analog3Raw, Me.Analog3Conv, Me.Analog4Raw, Me.Analog4Conv})
        DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        DataGridView1.Enabled = False
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.GridColor = System.Drawing.Color.White
        DataGridView1.Location = New System.Drawing.Point(12, 13)
        DataGridView1.MultiSelect = False
        DataGridView1.Name = "DataGridView1"
        DataGridView1.ReadOnly = True
        DataGridView1.RowHeadersVisible = False
        DataGridView1.RowHeadersWidth = 82
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle3
        DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        DataGridView1.Size = New System.Drawing.Size(1880, 992)
        DataGridView1.TabIndex = 0
        Time.HeaderText = "Time"
        Time.MinimumWidth = 10
        Time.Name = "Time"
        Time.ReadOnly = True
        Time.Width = 200
        RPMHub1.HeaderText = "RPM Hub1"
        RPMHub1.MinimumWidth = 10
        RPMHub1.Name = "RPMHub1"
        RPMHub1.ReadOnly = True
        RPMHub1.Width = 200
        RPMHub2.HeaderText = "RPM Hub2"
        RPMHub2.MinimumWidth = 10
        RPMHub2.Name = "RPMHub2"
        RPMHub2.ReadOnly = True
        RPMHub2.Width = 200
        RPMHub3.HeaderText = "RPM Hub3"
        RPMHub3.MinimumWidth = 10
        RPMHub3.Name = "RPMHub3"
        RPMHub3.ReadOnly = True
        RPMHub3.Width = 200
        RPMHub4.HeaderText = "RPM Hub4"
        RPMHub4.MinimumWidth = 10
        RPMHub4.Name = "RPMHub4"
        RPMHub4.ReadOnly = True
        RPMHub4.Width = 200
        EngRPM.HeaderText = "Engine RPM"
        EngRPM.MinimumWidth = 10
        EngRPM.Name = "EngRPM"
        EngRPM.ReadOnly = True
        EngRPM.Width = 200
        LoadHub1.HeaderText = "Load Hub1"
        LoadHub1.MinimumWidth = 10
        LoadHub1.Name = "LoadHub1"
        LoadHub1.ReadOnly = True
        LoadHub1.Width = 200
        LoadHub2.HeaderText = "Load Hub2"
        LoadHub2.MinimumWidth = 10
        LoadHub2.Name = "LoadHub2"
        LoadHub2.ReadOnly = True
        LoadHub2.Width = 200
        LoadHub3.HeaderText = "Load Hub3"
        LoadHub3.MinimumWidth = 10
        LoadHub3.Name = "LoadHub3"
        LoadHub3.ReadOnly = True
        LoadHub3.Width = 200
        LoadHub4.HeaderText = "Load Hub4"
        LoadHub4.MinimumWidth = 10
        LoadHub4.Name = "LoadHub4"
        LoadHub4.ReadOnly = True
        LoadHub4.Width = 200
        Mixture.HeaderText = "Mixture"
        Mixture.MinimumWidth = 10
        Mixture.Name = "Mixture"
        Mixture.ReadOnly = True
        Mixture.Width = 80
        Analog1Raw.HeaderText = "Analog1 Raw"
        Analog1Raw.MinimumWidth = 10
        Analog1Raw.Name = "Analog1Raw"
        Analog1Raw.ReadOnly = True
        Analog1Raw.Width = 200
        Analog1Conv.HeaderText = "Analog1 Converted"
        Analog1Conv.MinimumWidth = 10
        Analog1Conv.Name = "Analog1Conv"
        Analog1Conv.ReadOnly = True
        Analog1Conv.Width = 200
        Analog2Raw.HeaderText = "Analog2 Raw"
        Analog2Raw.MinimumWidth = 10
        Analog2Raw.Name = "Analog2Raw"
        Analog2Raw.ReadOnly = True
        Analog2Raw.Width = 200
        Analog2Conv.HeaderText = "Analog2 Converted"
        Analog2Conv.MinimumWidth = 10
        Analog2Conv.Name = "Analog2Conv"
        Analog2Conv.ReadOnly = True
        Analog2Conv.Width = 200
        Analog3Raw.HeaderText = "Analog3 Raw"
        Analog3Raw.MinimumWidth = 10
        Analog3Raw.Name = "Analog3Raw"
        Analog3Raw.ReadOnly = True
        Analog3Raw.Width = 200
        Analog3Conv.HeaderText = "Analog3 Converted"
        Analog3Conv.MinimumWidth = 10
        Analog3Conv.Name = "Analog3Conv"
        Analog3Conv.ReadOnly = True
        Analog3Conv.Width = 200
        Analog4Raw.HeaderText = "Analog4 Raw"
        Analog4Raw.MinimumWidth = 10
        Analog4Raw.Name = "Analog4Raw"
        Analog4Raw.ReadOnly = True
        Analog4Raw.Width = 200
        Analog4Conv.HeaderText = "Analog4 Converted"
        Analog4Conv.MinimumWidth = 10
        Analog4Conv.Name = "Analog4Conv"
        Analog4Conv.ReadOnly = True
        Analog4Conv.Width = 200
        TabF5.BackColor = System.Drawing.Color.Black
        TabF5.Controls.Add(Me.GroupBox46)
        TabF5.Controls.Add(Me.GroupBox47)
        TabF5.Controls.Add(Me.GroupBox40)
        TabF5.Controls.Add(Me.GroupBox28)
        TabF5.Location = New System.Drawing.Point(4, 34)
        TabF5.Name = "TabF5"
        TabF5.Size = New System.Drawing.Size(1909, 1019)
        TabF5.TabIndex = 14
        TabF5.Text = "TabF5"
        GroupBox46.BackColor = System.Drawing.Color.Black
        GroupBox46.Controls.Add(Me.Label17)
        GroupBox46.Controls.Add(Me.CheckBox1)
        GroupBox46.Controls.Add(Me.TextBoxEngineMaxPower)
        GroupBox46.Controls.Add(Me.Label29)
        GroupBox46.Controls.Add(Me.TextBoxRegMin)
        GroupBox46.Controls.Add(Me.Label15)
        GroupBox46.Controls.Add(Me.TextBoxWaitingTime)
        GroupBox46.Controls.Add(Me.TextBoxEngineMaxRPM)
        GroupBox46.Controls.Add(Me.Label114)
        GroupBox46.Controls.Add(Me.Label148)
        GroupBox46.Controls.Add(Me.Label28)
        GroupBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        GroupBox46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        GroupBox46.Location = New System.Drawing.Point(975, 612)
        GroupBox46.Name = "GroupBox46"
        GroupBox46.Size = New System.Drawing.Size(600, 248)
        GroupBox46.TabIndex = 131
        GroupBox46.TabStop = False
        GroupBox46.Text = "Other Settings"
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.White
        Label17.Location = New System.Drawing.Point(28, 346)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(395, 31)
        Label17.TabIndex = 34
        Label17.Text = "Engine Power (graph only,put 0 for auto)"
        CheckBox1.AutoSize = True
        CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        CheckBox1.ForeColor = System.Drawing.Color.White
        CheckBox1.Location = New System.Drawing.Point(20, 210)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(399, 29)
        CheckBox1.TabIndex = 33
        CheckBox1.Text = "Do not calculate losses on coast down"
        CheckBox1.UseVisualStyleBackColor = True
        TextBoxEngineMaxPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        TextBoxEngineMaxPower.Location = New System.Drawing.Point(396, 132)
        TextBoxEngineMaxPower.Name = "TextBoxEngineMaxPower"
        TextBoxEngineMaxPower.Size = New System.Drawing.Size(79, 35)
        TextBoxEngineMaxPower.TabIndex = 32
        TextBoxEngineMaxPower.Text = "16"
        TextBoxEngineMaxPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.White
        Label29.Location = New System.Drawing.Point(14, 137)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(395, 31)
        Label29.TabIndex = 31
        Label29.Text = "Eng. Power (graph only, put 0 for auto)"
        TextBoxRegMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        TextBoxRegMin.Location = New System.Drawing.Point(396, 89)
        TextBoxRegMin.Name = "TextBoxRegMin"
        TextBoxRegMin.Size = New System.Drawing.Size(79, 35)
        TextBoxRegMin.TabIndex = 30
        TextBoxRegMin.Text = "10"
        TextBoxRegMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.White
        Label15.Location = New System.Drawing.Point(14, 97)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(371, 31)
        Label15.TabIndex = 29
        Label15.Text = "Engine Min RPM (for graph only)"
        TextBoxWaitingTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        TextBoxWaitingTime.Location = New System.Drawing.Point(396, 174)
        TextBoxWaitingTime.Name = "TextBoxWaitingTime"
        TextBoxWaitingTime.Size = New System.Drawing.Size(79, 35)
        TextBoxWaitingTime.TabIndex = 28
        TextBoxWaitingTime.Text = "1500"
        TextBoxWaitingTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxEngineMaxRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        TextBoxEngineMaxRPM.Location = New System.Drawing.Point(396, 47)
        TextBoxEngineMaxRPM.Name = "TextBoxEngineMaxRPM"
        TextBoxEngineMaxRPM.Size = New System.Drawing.Size(79, 35)
        TextBoxEngineMaxRPM.TabIndex = 27
        TextBoxEngineMaxRPM.Text = "7000"
        TextBoxEngineMaxRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label114.ForeColor = System.Drawing.Color.White
        Label114.Location = New System.Drawing.Point(32, 355)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(403, 56)
        Label114.TabIndex = 24
        Label114.Text = "Losses calculation start under (RPM):"
        Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label148.ForeColor = System.Drawing.Color.White
        Label148.Location = New System.Drawing.Point(14, 40)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(371, 99)
        Label148.TabIndex = 22
        Label148.Text = "Engine Max RPM (used for graph and gauge only):"
        Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.ForeColor = System.Drawing.Color.White
        Label28.Location = New System.Drawing.Point(14, 174)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(395, 31)
        Label28.TabIndex = 35
        Label28.Text = "Calculate losses under this RPM:"
        GroupBox47.BackColor = System.Drawing.Color.Black
        GroupBox47.Controls.Add(Me.Label124)
        GroupBox47.Controls.Add(Me.TextBoxBrakeMaxRPM)
        GroupBox47.Controls.Add(Me.TextBoxDValue)
        GroupBox47.Controls.Add(Me.TextBoxIValue)
        GroupBox47.Controls.Add(Me.Label200)
        GroupBox47.Controls.Add(Me.Label201)
        GroupBox47.Controls.Add(Me.Label202)
        GroupBox47.Controls.Add(Me.TextBoxPValue)
        GroupBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        GroupBox47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        GroupBox47.Location = New System.Drawing.Point(334, 612)
        GroupBox47.Name = "GroupBox47"
        GroupBox47.Size = New System.Drawing.Size(600, 248)
        GroupBox47.TabIndex = 130
        GroupBox47.TabStop = False
        GroupBox47.Text = "Brake Regulation"
        Label124.AutoSize = True
        Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!)
        Label124.ForeColor = System.Drawing.Color.White
        Label124.Location = New System.Drawing.Point(20, 196)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(287, 31)
        Label124.TabIndex = 30
        Label124.Text = "Engine Maximum RPM"
        TextBoxBrakeMaxRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        TextBoxBrakeMaxRPM.Location = New System.Drawing.Point(374, 193)
        TextBoxBrakeMaxRPM.Name = "TextBoxBrakeMaxRPM"
        TextBoxBrakeMaxRPM.Size = New System.Drawing.Size(79, 35)
        TextBoxBrakeMaxRPM.TabIndex = 29
        TextBoxBrakeMaxRPM.Tag = "65535"
        TextBoxBrakeMaxRPM.Text = "666"
        TextBoxBrakeMaxRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxDValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        TextBoxDValue.Location = New System.Drawing.Point(374, 144)
        TextBoxDValue.Name = "TextBoxDValue"
        TextBoxDValue.Size = New System.Drawing.Size(79, 35)
        TextBoxDValue.TabIndex = 28
        TextBoxDValue.Tag = "655"
        TextBoxDValue.Text = "30"
        TextBoxDValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxIValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        TextBoxIValue.Location = New System.Drawing.Point(374, 95)
        TextBoxIValue.Name = "TextBoxIValue"
        TextBoxIValue.Size = New System.Drawing.Size(79, 35)
        TextBoxIValue.TabIndex = 27
        TextBoxIValue.Tag = "655"
        TextBoxIValue.Text = "10"
        TextBoxIValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label200.AutoSize = True
        Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!)
        Label200.ForeColor = System.Drawing.Color.White
        Label200.Location = New System.Drawing.Point(20, 146)
        Label200.Name = "Label200"
        Label200.Size = New System.Drawing.Size(265, 31)
        Label200.TabIndex = 24
        Label200.Text = "PID Derivative Value"
        Label201.AutoSize = True
        Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!)
        Label201.ForeColor = System.Drawing.Color.White
        Label201.Location = New System.Drawing.Point(20, 46)
        Label201.Name = "Label201"
        Label201.Size = New System.Drawing.Size(289, 31)
        Label201.TabIndex = 23
        Label201.Text = "PID Proportional Value"
        Label202.AutoSize = True
        Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!)
        Label202.ForeColor = System.Drawing.Color.White
        Label202.Location = New System.Drawing.Point(20, 96)
        Label202.Name = "Label202"
        Label202.Size = New System.Drawing.Size(234, 31)
        Label202.TabIndex = 22
        Label202.Text = "PID Integral Value"
        TextBoxPValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        TextBoxPValue.Location = New System.Drawing.Point(374, 46)
        TextBoxPValue.Name = "TextBoxPValue"
        TextBoxPValue.Size = New System.Drawing.Size(79, 35)
        TextBoxPValue.TabIndex = 3
        TextBoxPValue.Tag = "655"
        TextBoxPValue.Text = "40"
        TextBoxPValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GroupBox40.BackColor = System.Drawing.Color.Black
        GroupBox40.Controls.Add(Me.NumericUpDownExternalRPMMathVal)
        GroupBox40.Controls.Add(Me.ComboBoxExternalRPMMathSel)
        GroupBox40.Controls.Add(Me.ComboBoxExternalRPMSource)
        GroupBox40.Controls.Add(Me.Label143)
        GroupBox40.Controls.Add(Me.Label133)
        GroupBox40.Controls.Add(Me.LabelExternalRPMChannel)
        GroupBox40.Controls.Add(Me.Label33)
        GroupBox40.Controls.Add(Me.Label98)
        GroupBox40.Controls.Add(Me.NumericUpDownRatio)
        GroupBox40.Controls.Add(Me.NumericUpDownTargetRPM)
        GroupBox40.Controls.Add(Me.LabelRPMChannel)
        GroupBox40.Controls.Add(Me.ButtonRatio)
        GroupBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        GroupBox40.Location = New System.Drawing.Point(975, 158)
        GroupBox40.Name = "GroupBox40"
        GroupBox40.Size = New System.Drawing.Size(600, 437)
        GroupBox40.TabIndex = 129
        GroupBox40.TabStop = False
        GroupBox40.Text = "RPM Channel"
        NumericUpDownExternalRPMMathVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumericUpDownExternalRPMMathVal.ForeColor = System.Drawing.Color.Black
        NumericUpDownExternalRPMMathVal.Location = New System.Drawing.Point(358, 116)
        NumericUpDownExternalRPMMathVal.Margin = New System.Windows.Forms.Padding(2)
        NumericUpDownExternalRPMMathVal.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NumericUpDownExternalRPMMathVal.Name = "NumericUpDownExternalRPMMathVal"
        NumericUpDownExternalRPMMathVal.Size = New System.Drawing.Size(106, 35)
        NumericUpDownExternalRPMMathVal.TabIndex = 132
        NumericUpDownExternalRPMMathVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDownExternalRPMMathVal.Visible = False
        ComboBoxExternalRPMMathSel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBoxExternalRPMMathSel.FormattingEnabled = True
        ComboBoxExternalRPMMathSel.Items.AddRange(New Object() {"No Math Enabled", "Divide RPM By", "Multiply RPM By"})
        ComboBoxExternalRPMMathSel.Location = New System.Drawing.Point(94, 118)
        ComboBoxExternalRPMMathSel.Name = "ComboBoxExternalRPMMathSel"
        ComboBoxExternalRPMMathSel.Size = New System.Drawing.Size(249, 33)
        ComboBoxExternalRPMMathSel.TabIndex = 135
        ComboBoxExternalRPMSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBoxExternalRPMSource.FormattingEnabled = True
        ComboBoxExternalRPMSource.Items.AddRange(New Object() {"None", "Selvilia EXT RPM", "Plex CAN"})
        ComboBoxExternalRPMSource.Location = New System.Drawing.Point(356, 59)
        ComboBoxExternalRPMSource.Name = "ComboBoxExternalRPMSource"
        ComboBoxExternalRPMSource.Size = New System.Drawing.Size(238, 37)
        ComboBoxExternalRPMSource.TabIndex = 132
        Label143.AutoSize = True
        Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label143.ForeColor = System.Drawing.Color.White
        Label143.Location = New System.Drawing.Point(6, 62)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(351, 29)
        Label143.TabIndex = 134
        Label143.Text = "Measured Engine RPM Source:"
        Label133.AutoSize = True
        Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label133.Location = New System.Drawing.Point(16, 228)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(541, 31)
        Label133.TabIndex = 133
        Label133.Text = "Calculated Engine RPM From Hubs Speeds"
        LabelExternalRPMChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelExternalRPMChannel.ForeColor = System.Drawing.Color.White
        LabelExternalRPMChannel.Location = New System.Drawing.Point(3, 168)
        LabelExternalRPMChannel.Name = "LabelExternalRPMChannel"
        LabelExternalRPMChannel.Size = New System.Drawing.Size(591, 51)
        LabelExternalRPMChannel.TabIndex = 132
        LabelExternalRPMChannel.Text = "Measured Real-time RPM: ---"
        LabelExternalRPMChannel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.Color.White
        Label33.Location = New System.Drawing.Point(17, 326)
        Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(293, 25)
        Label33.TabIndex = 105
        Label33.Text = "Total Engine/Hub RPM Ratio:"
        Label98.AutoSize = True
        Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label98.ForeColor = System.Drawing.Color.White
        Label98.Location = New System.Drawing.Point(17, 283)
        Label98.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(209, 25)
        Label98.TabIndex = 104
        Label98.Text = "Target Engine Rpm: "
        NumericUpDownRatio.DecimalPlaces = 2
        NumericUpDownRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumericUpDownRatio.ForeColor = System.Drawing.Color.Black
        NumericUpDownRatio.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDownRatio.Location = New System.Drawing.Point(311, 320)
        NumericUpDownRatio.Margin = New System.Windows.Forms.Padding(2)
        NumericUpDownRatio.Name = "NumericUpDownRatio"
        NumericUpDownRatio.Size = New System.Drawing.Size(108, 31)
        NumericUpDownRatio.TabIndex = 103
        NumericUpDownRatio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDownRatio.Value = New Decimal(New Integer() {4, 0, 0, 0})
        NumericUpDownTargetRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumericUpDownTargetRPM.ForeColor = System.Drawing.Color.Black
        NumericUpDownTargetRPM.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        NumericUpDownTargetRPM.Location = New System.Drawing.Point(311, 281)
        NumericUpDownTargetRPM.Margin = New System.Windows.Forms.Padding(2)
        NumericUpDownTargetRPM.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        NumericUpDownTargetRPM.Name = "NumericUpDownTargetRPM"
        NumericUpDownTargetRPM.Size = New System.Drawing.Size(108, 31)
        NumericUpDownTargetRPM.TabIndex = 102
        NumericUpDownTargetRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDownTargetRPM.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        LabelRPMChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelRPMChannel.ForeColor = System.Drawing.Color.White
        LabelRPMChannel.Location = New System.Drawing.Point(3, 363)
        LabelRPMChannel.Name = "LabelRPMChannel"
        LabelRPMChannel.Size = New System.Drawing.Size(591, 54)
        LabelRPMChannel.TabIndex = 55
        LabelRPMChannel.Text = "Calculated Real-time RPM: ---"
        LabelRPMChannel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ButtonRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonRatio.ForeColor = System.Drawing.Color.Black
        ButtonRatio.Location = New System.Drawing.Point(429, 265)
        ButtonRatio.Margin = New System.Windows.Forms.Padding(2)
        ButtonRatio.Name = "ButtonRatio"
        ButtonRatio.Size = New System.Drawing.Size(143, 90)
        ButtonRatio.TabIndex = 98
        ButtonRatio.TabStop = False
        ButtonRatio.Text = "Calculate Ratio (F12)"
        ButtonRatio.UseVisualStyleBackColor = True
        GroupBox28.BackColor = System.Drawing.Color.Black
        GroupBox28.Controls.Add(Me.Label25)
        GroupBox28.Controls.Add(Me.TextBoxRPMStep)
        GroupBox28.Controls.Add(Me.TextBoxBrakeRamp)
        GroupBox28.Controls.Add(Me.MultipointRampRadioButton15)
        GroupBox28.Controls.Add(Me.DrivesSimulationRadioButton16)
        GroupBox28.Controls.Add(Me.Label96)
        GroupBox28.Controls.Add(Me.RadioButton17)
        GroupBox28.Controls.Add(Me.Label24)
        GroupBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        GroupBox28.Location = New System.Drawing.Point(334, 158)
        GroupBox28.Name = "GroupBox28"
        GroupBox28.Size = New System.Drawing.Size(600, 437)
        GroupBox28.TabIndex = 128
        GroupBox28.TabStop = False
    End Sub

End Class
