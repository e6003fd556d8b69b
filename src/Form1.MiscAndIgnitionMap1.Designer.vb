Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend9 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint35 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend10 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ChartArea11 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend11 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        '
        'NumericUpDown565
        '
        Me.NumericUpDown565.Name = "NumericUpDown565"
        Me.NumericUpDown565.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown565.TabIndex = 129
        Me.NumericUpDown565.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown566
        '
        Me.NumericUpDown566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown566.Location = New System.Drawing.Point(198, 65)
        Me.NumericUpDown566.Name = "NumericUpDown566"
        Me.NumericUpDown566.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown566.TabIndex = 128
        Me.NumericUpDown566.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown567
        '
        Me.NumericUpDown567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown567.Location = New System.Drawing.Point(141, 65)
        Me.NumericUpDown567.Name = "NumericUpDown567"
        Me.NumericUpDown567.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown567.TabIndex = 127
        Me.NumericUpDown567.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown568
        '
        Me.NumericUpDown568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown568.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown568.Location = New System.Drawing.Point(369, 39)
        Me.NumericUpDown568.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown568.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown568.Name = "NumericUpDown568"
        Me.NumericUpDown568.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown568.TabIndex = 111
        Me.NumericUpDown568.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown568.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label310.Location = New System.Drawing.Point(544, 41)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(34, 13)
        Me.Label310.TabIndex = 104
        Me.Label310.Text = "RPM"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label311.Location = New System.Drawing.Point(544, 67)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(16, 13)
        Me.Label311.TabIndex = 105
        Me.Label311.Text = "%"
        '
        'NumericUpDown569
        '
        Me.NumericUpDown569.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown569.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown569.Location = New System.Drawing.Point(84, 39)
        Me.NumericUpDown569.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown569.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown569.Name = "NumericUpDown569"
        Me.NumericUpDown569.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown569.TabIndex = 106
        Me.NumericUpDown569.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown569.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'NumericUpDown570
        '
        Me.NumericUpDown570.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown570.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown570.Location = New System.Drawing.Point(141, 39)
        Me.NumericUpDown570.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown570.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown570.Name = "NumericUpDown570"
        Me.NumericUpDown570.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown570.TabIndex = 107
        Me.NumericUpDown570.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown570.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown571
        '
        Me.NumericUpDown571.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown571.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown571.Location = New System.Drawing.Point(198, 39)
        Me.NumericUpDown571.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown571.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown571.Name = "NumericUpDown571"
        Me.NumericUpDown571.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown571.TabIndex = 108
        Me.NumericUpDown571.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown571.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'NumericUpDown572
        '
        Me.NumericUpDown572.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown572.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown572.Location = New System.Drawing.Point(255, 39)
        Me.NumericUpDown572.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown572.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown572.Name = "NumericUpDown572"
        Me.NumericUpDown572.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown572.TabIndex = 109
        Me.NumericUpDown572.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown572.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'NumericUpDown573
        '
        Me.NumericUpDown573.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown573.Location = New System.Drawing.Point(84, 65)
        Me.NumericUpDown573.Name = "NumericUpDown573"
        Me.NumericUpDown573.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown573.TabIndex = 126
        Me.NumericUpDown573.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown574
        '
        Me.NumericUpDown574.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown574.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown574.Location = New System.Drawing.Point(312, 39)
        Me.NumericUpDown574.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown574.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown574.Name = "NumericUpDown574"
        Me.NumericUpDown574.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown574.TabIndex = 110
        Me.NumericUpDown574.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown574.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'NumericUpDown575
        '
        Me.NumericUpDown575.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown575.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown575.Location = New System.Drawing.Point(426, 39)
        Me.NumericUpDown575.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown575.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown575.Name = "NumericUpDown575"
        Me.NumericUpDown575.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown575.TabIndex = 112
        Me.NumericUpDown575.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown575.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'NumericUpDown576
        '
        Me.NumericUpDown576.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown576.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown576.Location = New System.Drawing.Point(483, 39)
        Me.NumericUpDown576.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown576.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown576.Name = "NumericUpDown576"
        Me.NumericUpDown576.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown576.TabIndex = 113
        Me.NumericUpDown576.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown576.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label312.Location = New System.Drawing.Point(508, 23)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(40, 13)
        Me.Label312.TabIndex = 123
        Me.Label312.Text = "Point 8"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label313.Location = New System.Drawing.Point(447, 23)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(40, 13)
        Me.Label313.TabIndex = 122
        Me.Label313.Text = "Point 7"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label314.Location = New System.Drawing.Point(386, 23)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(40, 13)
        Me.Label314.TabIndex = 121
        Me.Label314.Text = "Point 6"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label315.Location = New System.Drawing.Point(81, 23)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(40, 13)
        Me.Label315.TabIndex = 116
        Me.Label315.Text = "Point 1"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label316.Location = New System.Drawing.Point(325, 23)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(40, 13)
        Me.Label316.TabIndex = 120
        Me.Label316.Text = "Point 5"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label317.Location = New System.Drawing.Point(142, 23)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(40, 13)
        Me.Label317.TabIndex = 117
        Me.Label317.Text = "Point 2"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label318.Location = New System.Drawing.Point(264, 23)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(40, 13)
        Me.Label318.TabIndex = 119
        Me.Label318.Text = "Point 4"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label319.Location = New System.Drawing.Point(203, 23)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(40, 13)
        Me.Label319.TabIndex = 118
        Me.Label319.Text = "Point 3"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label320.Location = New System.Drawing.Point(76, 30)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(78, 13)
        Me.Label320.TabIndex = 73
        Me.Label320.Text = "Nr. of Points"
        '
        'NumericUpDown577
        '
        Me.NumericUpDown577.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown577.Location = New System.Drawing.Point(15, 28)
        Me.NumericUpDown577.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown577.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown577.Name = "NumericUpDown577"
        Me.NumericUpDown577.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown577.TabIndex = 72
        Me.NumericUpDown577.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown577.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'LabelProgramProgress
        '
        Me.LabelProgramProgress.AutoSize = True
        Me.LabelProgramProgress.Location = New System.Drawing.Point(950, 31)
        Me.LabelProgramProgress.Name = "LabelProgramProgress"
        Me.LabelProgramProgress.Size = New System.Drawing.Size(0, 13)
        Me.LabelProgramProgress.TabIndex = 55
        '
        'LabelReadProgress
        '
        Me.LabelReadProgress.AutoSize = True
        Me.LabelReadProgress.Location = New System.Drawing.Point(950, 61)
        Me.LabelReadProgress.Name = "LabelReadProgress"
        Me.LabelReadProgress.Size = New System.Drawing.Size(0, 13)
        Me.LabelReadProgress.TabIndex = 56
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(908, 48)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(78, 10)
        Me.ProgressBar.TabIndex = 57
        Me.ProgressBar.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelFileName)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox1.Location = New System.Drawing.Point(18, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(219, 50)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "File Name"
        '
        'LabelFileName
        '
        Me.LabelFileName.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelFileName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFileName.Location = New System.Drawing.Point(14, NrOfControls)
        Me.LabelFileName.Name = "LabelFileName"
        Me.LabelFileName.Size = New System.Drawing.Size(191, NrOfControls)
        Me.LabelFileName.TabIndex = 21
        Me.LabelFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LabelDescription)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox7.Location = New System.Drawing.Point(243, 27)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(163, 50)
        Me.GroupBox7.TabIndex = 59
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Description"
        '
        'LabelDescription
        '
        Me.LabelDescription.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelDescription.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelDescription.Location = New System.Drawing.Point(14, NrOfControls)
        Me.LabelDescription.Name = "LabelDescription"
        Me.LabelDescription.Size = New System.Drawing.Size(135, NrOfControls)
        Me.LabelDescription.TabIndex = 21
        Me.LabelDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Misc
        '
        Me.Misc.Controls.Add(Me.GroupBox5)
        Me.Misc.Controls.Add(Me.BoxSparkEnergy)
        Me.Misc.Controls.Add(Me.GroupBox10)
        Me.Misc.Controls.Add(Me.GroupBox9)
        Me.Misc.Controls.Add(Me.GroupBoxTps)
        Me.Misc.Location = New System.Drawing.Point(4, 22)
        Me.Misc.Name = "Misc"
        Me.Misc.Padding = New System.Windows.Forms.Padding(3)
        Me.Misc.Size = New System.Drawing.Size(1226, 531)
        Me.Misc.TabIndex = 3
        Me.Misc.Text = "Misc"
        Me.Misc.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Silver
        Me.GroupBox5.Controls.Add(Me.SmartShift)
        Me.GroupBox5.Controls.Add(Me.KillTime)
        Me.GroupBox5.Controls.Add(Me.LabelKillTime)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(285, 369)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(247, 90)
        Me.GroupBox5.TabIndex = 241
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Quick Shift"
        '
        'SmartShift
        '
        Me.SmartShift.AutoSize = True
        Me.SmartShift.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SmartShift.Location = New System.Drawing.Point(6, 28)
        Me.SmartShift.Name = "SmartShift"
        Me.SmartShift.Size = New System.Drawing.Size(88, 17)
        Me.SmartShift.TabIndex = 246
        Me.SmartShift.Text = "Smart Shift"
        Me.SmartShift.UseVisualStyleBackColor = True
        '
        'KillTime
        '
        Me.KillTime.Location = New System.Drawing.Point(6, 51)
        Me.KillTime.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.KillTime.Name = "KillTime"
        Me.KillTime.Size = New System.Drawing.Size(55, NrOfControls)
        Me.KillTime.TabIndex = 239
        Me.KillTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KillTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'LabelKillTime
        '
        Me.LabelKillTime.AutoSize = True
        Me.LabelKillTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelKillTime.Location = New System.Drawing.Point(67, 53)
        Me.LabelKillTime.Name = "LabelKillTime"
        Me.LabelKillTime.Size = New System.Drawing.Size(116, 13)
        Me.LabelKillTime.TabIndex = 240
        Me.LabelKillTime.Text = "[ms] Shift Kill Time "
        '
        'BoxSparkEnergy
        '
        Me.BoxSparkEnergy.BackColor = System.Drawing.Color.NavajoWhite
        Me.BoxSparkEnergy.Controls.Add(Me.ChartSparkEnergy)
        Me.BoxSparkEnergy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BoxSparkEnergy.Location = New System.Drawing.Point(538, 8)
        Me.BoxSparkEnergy.Name = "BoxSparkEnergy"
        Me.BoxSparkEnergy.Size = New System.Drawing.Size(526, 451)
        Me.BoxSparkEnergy.TabIndex = 243
        Me.BoxSparkEnergy.TabStop = False
        Me.BoxSparkEnergy.Text = "Spark Energy"
        '
        'ChartSparkEnergy
        '
        Me.ChartSparkEnergy.BackColor = System.Drawing.Color.NavajoWhite
        ChartArea9.AxisX.Minimum = 0R
        ChartArea9.Name = "ChartArea1"
        Me.ChartSparkEnergy.ChartAreas.Add(ChartArea9)
        Legend9.Enabled = False
        Legend9.Name = "Legend1"
        Me.ChartSparkEnergy.Legends.Add(Legend9)
        Me.ChartSparkEnergy.Location = New System.Drawing.Point(0, 153)
        Me.ChartSparkEnergy.Name = "ChartSparkEnergy"
        Series9.BorderWidth = 2
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series9.Color = System.Drawing.Color.Red
        Series9.Legend = "Legend1"
        Series9.Name = "Spark Energy"
        Series9.Points.Add(DataPoint35)
        Me.ChartSparkEnergy.Series.Add(Series9)
        Me.ChartSparkEnergy.Size = New System.Drawing.Size(514, 263)
        Me.ChartSparkEnergy.TabIndex = 245
        Me.ChartSparkEnergy.Text = "ChartSparkEnergy"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Silver
        Me.GroupBox10.Controls.Add(Me.HighLevelStop)
        Me.GroupBox10.Controls.Add(Me.LowLevelStop)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(6, 369)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(273, 90)
        Me.GroupBox10.TabIndex = 240
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Stop Switch Mode"
        '
        'HighLevelStop
        '
        Me.HighLevelStop.AutoSize = True
        Me.HighLevelStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HighLevelStop.Location = New System.Drawing.Point(16, 53)
        Me.HighLevelStop.Name = "HighLevelStop"
        Me.HighLevelStop.Size = New System.Drawing.Size(117, 17)
        Me.HighLevelStop.TabIndex = 227
        Me.HighLevelStop.Text = "High-Level Stop"
        Me.HighLevelStop.UseVisualStyleBackColor = True
        '
        'LowLevelStop
        '
        Me.LowLevelStop.AutoSize = True
        Me.LowLevelStop.Checked = True
        Me.LowLevelStop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LowLevelStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LowLevelStop.Location = New System.Drawing.Point(16, 30)
        Me.LowLevelStop.Name = "LowLevelStop"
        Me.LowLevelStop.Size = New System.Drawing.Size(114, 17)
        Me.LowLevelStop.TabIndex = 226
        Me.LowLevelStop.Text = "Low-Level Stop"
        Me.LowLevelStop.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Silver
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.MinStartingRpm)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.TriggerMode)
        Me.GroupBox9.Controls.Add(Me.ShiftLight)
        Me.GroupBox9.Controls.Add(Me.Label4)
        Me.GroupBox9.Controls.Add(Me.InvertPickupPolarity)
        Me.GroupBox9.Controls.Add(Me.LabelPulsesPerRev)
        Me.GroupBox9.Controls.Add(Me.PulsesPerRev)
        Me.GroupBox9.Controls.Add(Me.Advance)
        Me.GroupBox9.Controls.Add(Me.MapSwitch)
        Me.GroupBox9.Controls.Add(Me.StaticAngle)
        Me.GroupBox9.Controls.Add(Me.Label89)
        Me.GroupBox9.Controls.Add(Me.Label82)
        Me.GroupBox9.Controls.Add(Me.Label86)
        Me.GroupBox9.Controls.Add(Me.SelectedIgnitionMap)
        Me.GroupBox9.Controls.Add(Me.DelayComp)
        Me.GroupBox9.Controls.Add(Me.Label84)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(526, 228)
        Me.GroupBox9.TabIndex = 238
        Me.GroupBox9.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(161, 200)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 13)
        Me.Label10.TabIndex = 252
        Me.Label10.Text = "2 - both edges"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(161, 187)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 13)
        Me.Label9.TabIndex = 251
        Me.Label9.Text = "1 - single edge"
        '
        'MinStartingRpm
        '
        Me.MinStartingRpm.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MinStartingRpm.Location = New System.Drawing.Point(15, 153)
        Me.MinStartingRpm.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.MinStartingRpm.Name = "MinStartingRpm"
        Me.MinStartingRpm.Size = New System.Drawing.Size(55, NrOfControls)
        Me.MinStartingRpm.TabIndex = 249
        Me.MinStartingRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MinStartingRpm.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(76, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 13)
        Me.Label2.TabIndex = 250
        Me.Label2.Text = "[rpm] Min Starting Rpm"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(76, 192)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 248
        Me.Label1.Text = "Trigger Mode"
        '
        'TriggerMode
        '
        Me.TriggerMode.Location = New System.Drawing.Point(15, 190)
        Me.TriggerMode.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.TriggerMode.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TriggerMode.Name = "TriggerMode"
        Me.TriggerMode.Size = New System.Drawing.Size(55, NrOfControls)
        Me.TriggerMode.TabIndex = 247
        Me.TriggerMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TriggerMode.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'ShiftLight
        '
        Me.ShiftLight.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ShiftLight.Location = New System.Drawing.Point(315, 77)
        Me.ShiftLight.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.ShiftLight.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ShiftLight.Name = "ShiftLight"
        Me.ShiftLight.Size = New System.Drawing.Size(55, NrOfControls)
        Me.ShiftLight.TabIndex = 244
        Me.ShiftLight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShiftLight.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(376, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 13)
        Me.Label4.TabIndex = 245
        Me.Label4.Text = "[rpm] Shift Light"
        '
        'InvertPickupPolarity
        '
        Me.InvertPickupPolarity.AutoSize = True
        Me.InvertPickupPolarity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InvertPickupPolarity.Location = New System.Drawing.Point(16, 130)
        Me.InvertPickupPolarity.Name = "InvertPickupPolarity"
        Me.InvertPickupPolarity.Size = New System.Drawing.Size(162, 17)
        Me.InvertPickupPolarity.TabIndex = 243
        Me.InvertPickupPolarity.Text = "Reverse Pickup Polarity"
        Me.InvertPickupPolarity.UseVisualStyleBackColor = True
        '
        'LabelPulsesPerRev
        '
        Me.LabelPulsesPerRev.AutoSize = True
        Me.LabelPulsesPerRev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPulsesPerRev.Location = New System.Drawing.Point(76, 105)
        Me.LabelPulsesPerRev.Name = "LabelPulsesPerRev"
        Me.LabelPulsesPerRev.Size = New System.Drawing.Size(94, 13)
        Me.LabelPulsesPerRev.TabIndex = 242
        Me.LabelPulsesPerRev.Text = "Pulses Per Rev"
        '
        'PulsesPerRev
        '
        Me.PulsesPerRev.Location = New System.Drawing.Point(15, 103)
        Me.PulsesPerRev.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.PulsesPerRev.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PulsesPerRev.Name = "PulsesPerRev"
        Me.PulsesPerRev.Size = New System.Drawing.Size(55, NrOfControls)
        Me.PulsesPerRev.TabIndex = 241
        Me.PulsesPerRev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PulsesPerRev.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Advance
        '
        Me.Advance.DecimalPlaces = 1
        Me.Advance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance.Location = New System.Drawing.Point(15, 51)
        Me.Advance.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Advance.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.Advance.Name = "Advance"
        Me.Advance.Size = New System.Drawing.Size(55, NrOfControls)
        Me.Advance.TabIndex = 234
        Me.Advance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MapSwitch
        '
        Me.MapSwitch.AutoSize = True
        Me.MapSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MapSwitch.Location = New System.Drawing.Point(315, 26)
        Me.MapSwitch.Name = "MapSwitch"
        Me.MapSwitch.Size = New System.Drawing.Size(181, 17)
        Me.MapSwitch.TabIndex = 225
        Me.MapSwitch.Text = "Enable Ignition Map Switch"
        Me.MapSwitch.UseVisualStyleBackColor = True
        '
        'StaticAngle
        '
        Me.StaticAngle.DecimalPlaces = 1
        Me.StaticAngle.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.StaticAngle.Location = New System.Drawing.Point(15, 25)
        Me.StaticAngle.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.StaticAngle.Name = "StaticAngle"
        Me.StaticAngle.Size = New System.Drawing.Size(55, NrOfControls)
        Me.StaticAngle.TabIndex = 228
        Me.StaticAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StaticAngle.Value = New Decimal(New Integer() {34, 0, 0, 0})
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.Location = New System.Drawing.Point(76, 53)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(78, 13)
        Me.Label89.TabIndex = 235
        Me.Label89.Text = "[°] Advance "
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.Location = New System.Drawing.Point(76, 27)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(97, 13)
        Me.Label82.TabIndex = 227
        Me.Label82.Text = "[°] Static Angle "
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label86.Location = New System.Drawing.Point(376, 53)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(117, 13)
        Me.Label86.TabIndex = 233
        Me.Label86.Text = "Select Ignition Map"
        '
        'SelectedIgnitionMap
        '
        Me.SelectedIgnitionMap.Location = New System.Drawing.Point(315, 51)
        Me.SelectedIgnitionMap.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.SelectedIgnitionMap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SelectedIgnitionMap.Name = "SelectedIgnitionMap"
        Me.SelectedIgnitionMap.Size = New System.Drawing.Size(55, NrOfControls)
        Me.SelectedIgnitionMap.TabIndex = 232
        Me.SelectedIgnitionMap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SelectedIgnitionMap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DelayComp
        '
        Me.DelayComp.Location = New System.Drawing.Point(15, 77)
        Me.DelayComp.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.DelayComp.Name = "DelayComp"
        Me.DelayComp.Size = New System.Drawing.Size(55, NrOfControls)
        Me.DelayComp.TabIndex = 230
        Me.DelayComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DelayComp.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(76, 79)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(151, 13)
        Me.Label84.TabIndex = 231
        Me.Label84.Text = "[us] Delay Compensation "
        '
        'GroupBoxTps
        '
        Me.GroupBoxTps.BackColor = System.Drawing.Color.Silver
        Me.GroupBoxTps.Controls.Add(Me.TctMode)
        Me.GroupBoxTps.Controls.Add(Me.TpsEnable)
        Me.GroupBoxTps.Controls.Add(Me.ButtonCalibrateTpsClose)
        Me.GroupBoxTps.Controls.Add(Me.TpsClose)
        Me.GroupBoxTps.Controls.Add(Me.Label371)
        Me.GroupBoxTps.Controls.Add(Me.ButtonCalibrateTpsOpen)
        Me.GroupBoxTps.Controls.Add(Me.TpsOpen)
        Me.GroupBoxTps.Controls.Add(Me.Label370)
        Me.GroupBoxTps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxTps.Location = New System.Drawing.Point(6, 242)
        Me.GroupBoxTps.Name = "GroupBoxTps"
        Me.GroupBoxTps.Size = New System.Drawing.Size(526, 121)
        Me.GroupBoxTps.TabIndex = 222
        Me.GroupBoxTps.TabStop = False
        Me.GroupBoxTps.Text = "Throttle Position Sensor"
        '
        'TctMode
        '
        Me.TctMode.AutoSize = True
        Me.TctMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TctMode.Location = New System.Drawing.Point(215, 24)
        Me.TctMode.Name = "TctMode"
        Me.TctMode.Size = New System.Drawing.Size(85, 17)
        Me.TctMode.TabIndex = 245
        Me.TctMode.Text = "TCT Mode"
        Me.TctMode.UseVisualStyleBackColor = True
        '
        'TpsEnable
        '
        Me.TpsEnable.AutoSize = True
        Me.TpsEnable.Checked = True
        Me.TpsEnable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TpsEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TpsEnable.Location = New System.Drawing.Point(16, 24)
        Me.TpsEnable.Name = "TpsEnable"
        Me.TpsEnable.Size = New System.Drawing.Size(93, 17)
        Me.TpsEnable.TabIndex = 244
        Me.TpsEnable.Text = "TPS Enable"
        Me.TpsEnable.UseVisualStyleBackColor = True
        '
        'ButtonCalibrateTpsClose
        '
        Me.ButtonCalibrateTpsClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateTpsClose.Location = New System.Drawing.Point(16, 60)
        Me.ButtonCalibrateTpsClose.Name = "ButtonCalibrateTpsClose"
        Me.ButtonCalibrateTpsClose.Size = New System.Drawing.Size(60, NrOfControls)
        Me.ButtonCalibrateTpsClose.TabIndex = 198
        Me.ButtonCalibrateTpsClose.Text = "Calibrate"
        Me.ButtonCalibrateTpsClose.UseVisualStyleBackColor = True
        '
        'TpsClose
        '
        Me.TpsClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TpsClose.Location = New System.Drawing.Point(82, 60)
        Me.TpsClose.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.TpsClose.Name = "TpsClose"
        Me.TpsClose.Size = New System.Drawing.Size(55, NrOfControls)
        Me.TpsClose.TabIndex = 194
        Me.TpsClose.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TpsClose.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label371.Location = New System.Drawing.Point(143, 62)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(93, 13)
        Me.Label371.TabIndex = 195
        Me.Label371.Text = "TPS close (0%)"
        '
        'ButtonCalibrateTpsOpen
        '
        Me.ButtonCalibrateTpsOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateTpsOpen.Location = New System.Drawing.Point(16, 86)
        Me.ButtonCalibrateTpsOpen.Name = "ButtonCalibrateTpsOpen"
        Me.ButtonCalibrateTpsOpen.Size = New System.Drawing.Size(60, NrOfControls)
        Me.ButtonCalibrateTpsOpen.TabIndex = 199
        Me.ButtonCalibrateTpsOpen.Text = "Calibrate"
        Me.ButtonCalibrateTpsOpen.UseVisualStyleBackColor = True
        '
        'TpsOpen
        '
        Me.TpsOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TpsOpen.Location = New System.Drawing.Point(82, 86)
        Me.TpsOpen.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.TpsOpen.Name = "TpsOpen"
        Me.TpsOpen.Size = New System.Drawing.Size(55, NrOfControls)
        Me.TpsOpen.TabIndex = 196
        Me.TpsOpen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TpsOpen.Value = New Decimal(New Integer() {700, 0, 0, 0})
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label370.Location = New System.Drawing.Point(143, 88)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(119, 13)
        Me.Label370.TabIndex = 197
        Me.Label370.Text = "TPS opened (100%)"
        '
        'TabIgnMap1
        '
        Me.TabIgnMap1.Controls.Add(Me.Chart1)
        Me.TabIgnMap1.Controls.Add(Me.GroupBoxIgnMap1)
        Me.TabIgnMap1.Location = New System.Drawing.Point(4, 22)
        Me.TabIgnMap1.Name = "TabIgnMap1"
        Me.TabIgnMap1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIgnMap1.Size = New System.Drawing.Size(1226, 531)
        Me.TabIgnMap1.TabIndex = 0
        Me.TabIgnMap1.Text = "Ignition Map #1"
        Me.TabIgnMap1.UseVisualStyleBackColor = True
        '
        'Chart1
        '
        ChartArea10.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea10)
        Legend10.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend10)
        Me.Chart1.Location = New System.Drawing.Point(6, 267)
        Me.Chart1.Name = "Chart1"
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series10.Legend = "Legend1"
        Series10.Name = "Series1"
        Me.Chart1.Series.Add(Series10)
        Me.Chart1.Size = New System.Drawing.Size(1214, 258)
        Me.Chart1.TabIndex = 185
        Me.Chart1.Text = "Chart1"
        '
        'GroupBoxIgnMap1
        '
        Me.GroupBoxIgnMap1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GroupBoxIgnMap1.Controls.Add(Me.PanelIgn1_G)
        Me.GroupBoxIgnMap1.Controls.Add(Me.PanelCopyUpDown1)
        Me.GroupBoxIgnMap1.Controls.Add(Me.RevLimit1)
        Me.GroupBoxIgnMap1.Controls.Add(Me.LabelRevLimit1)
        Me.GroupBoxIgnMap1.Controls.Add(Me.ButtonIgn1Minus)
        Me.GroupBoxIgnMap1.Controls.Add(Me.Label384)
        Me.GroupBoxIgnMap1.Controls.Add(Me.ButtonIgn1Plus)
        Me.GroupBoxIgnMap1.Controls.Add(Me.CopyMap1ToMap2)
        Me.GroupBoxIgnMap1.Controls.Add(Me.NrIgnPointsMap1)
        Me.GroupBoxIgnMap1.Controls.Add(Me.Label13)
        Me.GroupBoxIgnMap1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxIgnMap1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxIgnMap1.Name = "GroupBoxIgnMap1"
        Me.GroupBoxIgnMap1.Size = New System.Drawing.Size(1214, 255)
        Me.GroupBoxIgnMap1.TabIndex = 183
        Me.GroupBoxIgnMap1.TabStop = False
        Me.GroupBoxIgnMap1.Text = "Ignition Map #1"
        '
        'PanelIgn1_G
        '
        Me.PanelIgn1_G.Controls.Add(Me.CheckBoxIgn1_G5)
        Me.PanelIgn1_G.Controls.Add(Me.CheckBoxIgn1_G4)
        Me.PanelIgn1_G.Controls.Add(Me.LabelIgn1_G)
        Me.PanelIgn1_G.Controls.Add(Me.CheckBoxIgn1_G3)
        Me.PanelIgn1_G.Controls.Add(Me.CheckBoxIgn1_G1)
        Me.PanelIgn1_G.Controls.Add(Me.CheckBoxIgn1_G2)
        Me.PanelIgn1_G.Location = New System.Drawing.Point(6, 85)
        Me.PanelIgn1_G.Name = "PanelIgn1_G"
        Me.PanelIgn1_G.Size = New System.Drawing.Size(37, 124)
        Me.PanelIgn1_G.TabIndex = 612
        '
        'CheckBoxIgn1_G5
        '
        Me.CheckBoxIgn1_G5.AutoSize = True
        Me.CheckBoxIgn1_G5.Checked = True
        Me.CheckBoxIgn1_G5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIgn1_G5.Location = New System.Drawing.Point(9, 16)
        Me.CheckBoxIgn1_G5.Name = "CheckBoxIgn1_G5"
        Me.CheckBoxIgn1_G5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxIgn1_G5.TabIndex = 618
        Me.CheckBoxIgn1_G5.UseVisualStyleBackColor = True
        '
        'CheckBoxIgn1_G4
        '
        Me.CheckBoxIgn1_G4.AutoSize = True
        Me.CheckBoxIgn1_G4.Checked = True
        Me.CheckBoxIgn1_G4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIgn1_G4.Location = New System.Drawing.Point(9, 34)
        Me.CheckBoxIgn1_G4.Name = "CheckBoxIgn1_G4"
        Me.CheckBoxIgn1_G4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxIgn1_G4.TabIndex = 617
        Me.CheckBoxIgn1_G4.UseVisualStyleBackColor = True
        '
        'LabelIgn1_G
        '
        Me.LabelIgn1_G.AutoSize = True
        Me.LabelIgn1_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelIgn1_G.Location = New System.Drawing.Point(0, 105)
        Me.LabelIgn1_G.Name = "LabelIgn1_G"
        Me.LabelIgn1_G.Size = New System.Drawing.Size(36, 13)
        Me.LabelIgn1_G.TabIndex = 616
        Me.LabelIgn1_G.Text = "Graph"
        '
        'CheckBoxIgn1_G3
        '
        Me.CheckBoxIgn1_G3.AutoSize = True
        Me.CheckBoxIgn1_G3.Checked = True
        Me.CheckBoxIgn1_G3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIgn1_G3.Location = New System.Drawing.Point(9, 52)
        Me.CheckBoxIgn1_G3.Name = "CheckBoxIgn1_G3"
        Me.CheckBoxIgn1_G3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxIgn1_G3.TabIndex = 613
        Me.CheckBoxIgn1_G3.UseVisualStyleBackColor = True
        '
        'CheckBoxIgn1_G1
        '
        Me.CheckBoxIgn1_G1.AutoSize = True
        Me.CheckBoxIgn1_G1.Checked = True
        Me.CheckBoxIgn1_G1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIgn1_G1.Location = New System.Drawing.Point(9, 88)
        Me.CheckBoxIgn1_G1.Name = "CheckBoxIgn1_G1"
        Me.CheckBoxIgn1_G1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxIgn1_G1.TabIndex = 615
        Me.CheckBoxIgn1_G1.UseVisualStyleBackColor = True
        '
        'CheckBoxIgn1_G2
        '
        Me.CheckBoxIgn1_G2.AutoSize = True
        Me.CheckBoxIgn1_G2.Checked = True
        Me.CheckBoxIgn1_G2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIgn1_G2.Location = New System.Drawing.Point(9, 70)
        Me.CheckBoxIgn1_G2.Name = "CheckBoxIgn1_G2"
        Me.CheckBoxIgn1_G2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxIgn1_G2.TabIndex = 614
        Me.CheckBoxIgn1_G2.UseVisualStyleBackColor = True
        '
        'PanelCopyUpDown1
        '
        Me.PanelCopyUpDown1.Controls.Add(Me.CopyDownMap1_5to4)
        Me.PanelCopyUpDown1.Controls.Add(Me.CopyDownMap1_4to3)
        Me.PanelCopyUpDown1.Controls.Add(Me.CopyDownMap1_3to2)
        Me.PanelCopyUpDown1.Controls.Add(Me.CopyDownMap1_2to1)
        Me.PanelCopyUpDown1.Controls.Add(Me.CopyUpMap1_4to5)
        Me.PanelCopyUpDown1.Controls.Add(Me.CopyUpMap1_3to4)
        Me.PanelCopyUpDown1.Controls.Add(Me.CopyUpMap1_1to2)
        Me.PanelCopyUpDown1.Controls.Add(Me.CopyUpMap1_2to3)
        Me.PanelCopyUpDown1.Location = New System.Drawing.Point(1165, 97)
        Me.PanelCopyUpDown1.Name = "PanelCopyUpDown1"
        Me.PanelCopyUpDown1.Size = New System.Drawing.Size(38, 90)
        Me.PanelCopyUpDown1.TabIndex = 611
        '
        'CopyDownMap1_5to4
        '
        Me.CopyDownMap1_5to4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyDownMap1_5to4.Image = My.Resources.Resources.arrowDown1
        Me.CopyDownMap1_5to4.Location = New System.Drawing.Point(0, 0)
        Me.CopyDownMap1_5to4.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyDownMap1_5to4.Name = "CopyDownMap1_5to4"
        Me.CopyDownMap1_5to4.Size = New System.Drawing.Size(18, 18)
        Me.CopyDownMap1_5to4.TabIndex = 595
        Me.CopyDownMap1_5to4.UseVisualStyleBackColor = True
        '
        'CopyDownMap1_4to3
        '
        Me.CopyDownMap1_4to3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyDownMap1_4to3.Image = My.Resources.Resources.arrowDown1
        Me.CopyDownMap1_4to3.Location = New System.Drawing.Point(0, 18)
        Me.CopyDownMap1_4to3.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyDownMap1_4to3.Name = "CopyDownMap1_4to3"
        Me.CopyDownMap1_4to3.Size = New System.Drawing.Size(18, 18)
        Me.CopyDownMap1_4to3.TabIndex = 596
        Me.CopyDownMap1_4to3.UseVisualStyleBackColor = True
        '
        'CopyDownMap1_3to2
        '
        Me.CopyDownMap1_3to2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyDownMap1_3to2.Image = My.Resources.Resources.arrowDown1
        Me.CopyDownMap1_3to2.Location = New System.Drawing.Point(0, 36)
        Me.CopyDownMap1_3to2.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyDownMap1_3to2.Name = "CopyDownMap1_3to2"
        Me.CopyDownMap1_3to2.Size = New System.Drawing.Size(18, 18)
        Me.CopyDownMap1_3to2.TabIndex = 597
        Me.CopyDownMap1_3to2.UseVisualStyleBackColor = True
        '
        'CopyDownMap1_2to1
        '
        Me.CopyDownMap1_2to1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyDownMap1_2to1.Image = My.Resources.Resources.arrowDown1
        Me.CopyDownMap1_2to1.Location = New System.Drawing.Point(0, 54)
        Me.CopyDownMap1_2to1.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyDownMap1_2to1.Name = "CopyDownMap1_2to1"
        Me.CopyDownMap1_2to1.Size = New System.Drawing.Size(18, 18)
        Me.CopyDownMap1_2to1.TabIndex = 598
        Me.CopyDownMap1_2to1.UseVisualStyleBackColor = True
        '
        'CopyUpMap1_4to5
        '
        Me.CopyUpMap1_4to5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyUpMap1_4to5.Image = CType(resources.GetObject("CopyUpMap1_4to5.Image"), System.Drawing.Image)
        Me.CopyUpMap1_4to5.Location = New System.Drawing.Point(NrOfControls, 18)
        Me.CopyUpMap1_4to5.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyUpMap1_4to5.Name = "CopyUpMap1_4to5"
        Me.CopyUpMap1_4to5.Size = New System.Drawing.Size(18, 18)
        Me.CopyUpMap1_4to5.TabIndex = 602
        Me.CopyUpMap1_4to5.UseVisualStyleBackColor = True
        '
        'CopyUpMap1_3to4
        '
        Me.CopyUpMap1_3to4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyUpMap1_3to4.Image = CType(resources.GetObject("CopyUpMap1_3to4.Image"), System.Drawing.Image)
        Me.CopyUpMap1_3to4.Location = New System.Drawing.Point(NrOfControls, 36)
        Me.CopyUpMap1_3to4.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyUpMap1_3to4.Name = "CopyUpMap1_3to4"
        Me.CopyUpMap1_3to4.Size = New System.Drawing.Size(18, 18)
        Me.CopyUpMap1_3to4.TabIndex = 603
        Me.CopyUpMap1_3to4.UseVisualStyleBackColor = True
        '
        'CopyUpMap1_1to2
        '
        Me.CopyUpMap1_1to2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyUpMap1_1to2.Image = CType(resources.GetObject("CopyUpMap1_1to2.Image"), System.Drawing.Image)
        Me.CopyUpMap1_1to2.Location = New System.Drawing.Point(NrOfControls, 72)
        Me.CopyUpMap1_1to2.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyUpMap1_1to2.Name = "CopyUpMap1_1to2"
        Me.CopyUpMap1_1to2.Size = New System.Drawing.Size(18, 18)
        Me.CopyUpMap1_1to2.TabIndex = 605
        Me.CopyUpMap1_1to2.UseVisualStyleBackColor = True
        '
        'CopyUpMap1_2to3
        '
        Me.CopyUpMap1_2to3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyUpMap1_2to3.Image = CType(resources.GetObject("CopyUpMap1_2to3.Image"), System.Drawing.Image)
        Me.CopyUpMap1_2to3.Location = New System.Drawing.Point(NrOfControls, 54)
        Me.CopyUpMap1_2to3.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyUpMap1_2to3.Name = "CopyUpMap1_2to3"
        Me.CopyUpMap1_2to3.Size = New System.Drawing.Size(18, 18)
        Me.CopyUpMap1_2to3.TabIndex = 604
        Me.CopyUpMap1_2to3.UseVisualStyleBackColor = True
        '
        'RevLimit1
        '
        Me.RevLimit1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RevLimit1.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.RevLimit1.Location = New System.Drawing.Point(532, 21)
        Me.RevLimit1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.RevLimit1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RevLimit1.Name = "RevLimit1"
        Me.RevLimit1.Size = New System.Drawing.Size(55, NrOfControls)
        Me.RevLimit1.TabIndex = 608
        Me.RevLimit1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RevLimit1.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'LabelRevLimit1
        '
        Me.LabelRevLimit1.AutoSize = True
        Me.LabelRevLimit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevLimit1.Location = New System.Drawing.Point(593, 23)
        Me.LabelRevLimit1.Name = "LabelRevLimit1"
        Me.LabelRevLimit1.Size = New System.Drawing.Size(111, 13)
        Me.LabelRevLimit1.TabIndex = 609
        Me.LabelRevLimit1.Text = "[rpm] Rev Limit #1"
        '
        'ButtonIgn1Minus
        '
        Me.ButtonIgn1Minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonIgn1Minus.Image = My.Resources.Resources.minus
        Me.ButtonIgn1Minus.Location = New System.Drawing.Point(1185, 50)
        Me.ButtonIgn1Minus.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonIgn1Minus.Name = "ButtonIgn1Minus"
        Me.ButtonIgn1Minus.Size = New System.Drawing.Size(18, 18)
        Me.ButtonIgn1Minus.TabIndex = 607
        Me.ButtonIgn1Minus.UseVisualStyleBackColor = True
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label384.Location = New System.Drawing.Point(284, 28)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(143, 13)
        Me.Label384.TabIndex = 188
        Me.Label384.Text = "Copy to Ignition Map #2"
        '
        'ButtonIgn1Plus
        '
        Me.ButtonIgn1Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonIgn1Plus.Image = My.Resources.Resources.plus
        Me.ButtonIgn1Plus.Location = New System.Drawing.Point(1165, 50)
        Me.ButtonIgn1Plus.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonIgn1Plus.Name = "ButtonIgn1Plus"
        Me.ButtonIgn1Plus.Size = New System.Drawing.Size(18, 18)
        Me.ButtonIgn1Plus.TabIndex = 606
        Me.ButtonIgn1Plus.UseVisualStyleBackColor = True
        '
        'CopyMap1ToMap2
        '
        Me.CopyMap1ToMap2.Location = New System.Drawing.Point(258, 24)
        Me.CopyMap1ToMap2.Name = "CopyMap1ToMap2"
        Me.CopyMap1ToMap2.Size = New System.Drawing.Size(NrOfControls, NrOfControls)
        Me.CopyMap1ToMap2.TabIndex = 187
        Me.CopyMap1ToMap2.UseVisualStyleBackColor = True
        '
        'NrIgnPointsMap1
        '
        Me.NrIgnPointsMap1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NrIgnPointsMap1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NrIgnPointsMap1.Location = New System.Drawing.Point(66, 26)
        Me.NrIgnPointsMap1.Maximum = New Decimal(New Integer() {NrOfControls, 0, 0, 0})
        Me.NrIgnPointsMap1.Name = "NrIgnPointsMap1"
        Me.NrIgnPointsMap1.Size = New System.Drawing.Size(46, 16)
        Me.NrIgnPointsMap1.TabIndex = 183
        Me.NrIgnPointsMap1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(118, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 13)
        Me.Label13.TabIndex = 184
        Me.Label13.Text = "No. of Points"
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabIgnMap1)
        Me.TabControl.Controls.Add(Me.TabIgnMap2)
        Me.TabControl.Controls.Add(Me.PowerJet)
        Me.TabControl.Controls.Add(Me.PowerValve)
        Me.TabControl.Controls.Add(Me.Misc)
        Me.TabControl.Location = New System.Drawing.Point(18, 90)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(1234, 557)
        Me.TabControl.TabIndex = 45
        '
        'TabIgnMap2
        '
        Me.TabIgnMap2.Controls.Add(Me.Chart2)
        Me.TabIgnMap2.Controls.Add(Me.GroupBoxIgnMap2)
        Me.TabIgnMap2.Location = New System.Drawing.Point(4, 22)
        Me.TabIgnMap2.Name = "TabIgnMap2"
        Me.TabIgnMap2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIgnMap2.Size = New System.Drawing.Size(1226, 531)
        Me.TabIgnMap2.TabIndex = 4
        Me.TabIgnMap2.Text = "Ignition Map #2"
        Me.TabIgnMap2.UseVisualStyleBackColor = True
        '
        'Chart2
        '
        ChartArea11.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea11)
        Legend11.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend11)
        Me.Chart2.Location = New System.Drawing.Point(6, 267)
        Me.Chart2.Name = "Chart2"
        Series11.ChartArea = "ChartArea1"
        Series11.Legend = "Legend1"
        Series11.Name = "Series1"
        Me.Chart2.Series.Add(Series11)
        Me.Chart2.Size = New System.Drawing.Size(1214, 258)
        Me.Chart2.TabIndex = 197
        Me.Chart2.Text = "Chart2"
        '
        'GroupBoxIgnMap2
        '
        Me.GroupBoxIgnMap2.BackColor = System.Drawing.Color.SandyBrown
        Me.GroupBoxIgnMap2.Controls.Add(Me.PanelIgn2_G)
        Me.GroupBoxIgnMap2.Controls.Add(Me.PanelCopyUpDown2)
        Me.GroupBoxIgnMap2.Controls.Add(Me.RevLimit2)
        Me.GroupBoxIgnMap2.Controls.Add(Me.LabelRevLimit2)
        Me.GroupBoxIgnMap2.Controls.Add(Me.ButtonIgn2Minus)
        Me.GroupBoxIgnMap2.Controls.Add(Me.Label35)
        Me.GroupBoxIgnMap2.Controls.Add(Me.ButtonIgn2Plus)
        Me.GroupBoxIgnMap2.Controls.Add(Me.CopyMap2ToMap1)
        Me.GroupBoxIgnMap2.Controls.Add(Me.Label139)
        Me.GroupBoxIgnMap2.Controls.Add(Me.NrIgnPointsMap2)
        Me.GroupBoxIgnMap2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxIgnMap2.Location = New System.Drawing.Point(6, 6)
    End Sub
End Class
