Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ChartArea13 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend13 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea14 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend14 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        GroupBoxIgnMap2.Name = "GroupBoxIgnMap2"
        GroupBoxIgnMap2.Size = New System.Drawing.Size(1214, 255)
        GroupBoxIgnMap2.TabIndex = 195
        GroupBoxIgnMap2.TabStop = False
        GroupBoxIgnMap2.Text = "Ignition Map #2"
        '
        'PanelIgn2_G
        '
        PanelIgn2_G.Controls.Add(CheckBoxIgn2_G5)
        PanelIgn2_G.Controls.Add(CheckBoxIgn2_G4)
        PanelIgn2_G.Controls.Add(LabelIgn2_G)
        PanelIgn2_G.Controls.Add(CheckBoxIgn2_G3)
        PanelIgn2_G.Controls.Add(CheckBoxIgn2_G1)
        PanelIgn2_G.Controls.Add(CheckBoxIgn2_G2)
        PanelIgn2_G.Location = New System.Drawing.Point(6, 85)
        PanelIgn2_G.Name = "PanelIgn2_G"
        PanelIgn2_G.Size = New System.Drawing.Size(37, 124)
        PanelIgn2_G.TabIndex = 624
        '
        'CheckBoxIgn2_G5
        '
        CheckBoxIgn2_G5.AutoSize = True
        CheckBoxIgn2_G5.Checked = True
        CheckBoxIgn2_G5.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxIgn2_G5.Location = New System.Drawing.Point(9, 16)
        CheckBoxIgn2_G5.Name = "CheckBoxIgn2_G5"
        CheckBoxIgn2_G5.Size = New System.Drawing.Size(15, 14)
        CheckBoxIgn2_G5.TabIndex = 618
        CheckBoxIgn2_G5.UseVisualStyleBackColor = True
        '
        'CheckBoxIgn2_G4
        '
        CheckBoxIgn2_G4.AutoSize = True
        CheckBoxIgn2_G4.Checked = True
        CheckBoxIgn2_G4.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxIgn2_G4.Location = New System.Drawing.Point(9, 34)
        CheckBoxIgn2_G4.Name = "CheckBoxIgn2_G4"
        CheckBoxIgn2_G4.Size = New System.Drawing.Size(15, 14)
        CheckBoxIgn2_G4.TabIndex = 617
        CheckBoxIgn2_G4.UseVisualStyleBackColor = True
        '
        'LabelIgn2_G
        '
        LabelIgn2_G.AutoSize = True
        LabelIgn2_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LabelIgn2_G.Location = New System.Drawing.Point(0, 105)
        LabelIgn2_G.Name = "LabelIgn2_G"
        LabelIgn2_G.Size = New System.Drawing.Size(36, 13)
        LabelIgn2_G.TabIndex = 616
        LabelIgn2_G.Text = "Graph"
        '
        'CheckBoxIgn2_G3
        '
        CheckBoxIgn2_G3.AutoSize = True
        CheckBoxIgn2_G3.Checked = True
        CheckBoxIgn2_G3.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxIgn2_G3.Location = New System.Drawing.Point(9, 52)
        CheckBoxIgn2_G3.Name = "CheckBoxIgn2_G3"
        CheckBoxIgn2_G3.Size = New System.Drawing.Size(15, 14)
        CheckBoxIgn2_G3.TabIndex = 613
        CheckBoxIgn2_G3.UseVisualStyleBackColor = True
        '
        'CheckBoxIgn2_G1
        '
        CheckBoxIgn2_G1.AutoSize = True
        CheckBoxIgn2_G1.Checked = True
        CheckBoxIgn2_G1.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxIgn2_G1.Location = New System.Drawing.Point(9, 88)
        CheckBoxIgn2_G1.Name = "CheckBoxIgn2_G1"
        CheckBoxIgn2_G1.Size = New System.Drawing.Size(15, 14)
        CheckBoxIgn2_G1.TabIndex = 615
        CheckBoxIgn2_G1.UseVisualStyleBackColor = True
        '
        'CheckBoxIgn2_G2
        '
        CheckBoxIgn2_G2.AutoSize = True
        CheckBoxIgn2_G2.Checked = True
        CheckBoxIgn2_G2.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxIgn2_G2.Location = New System.Drawing.Point(9, 70)
        CheckBoxIgn2_G2.Name = "CheckBoxIgn2_G2"
        CheckBoxIgn2_G2.Size = New System.Drawing.Size(15, 14)
        CheckBoxIgn2_G2.TabIndex = 614
        CheckBoxIgn2_G2.UseVisualStyleBackColor = True
        '
        'PanelCopyUpDown2
        '
        PanelCopyUpDown2.Controls.Add(CopyDownMap2_5to4)
        PanelCopyUpDown2.Controls.Add(CopyDownMap2_4to3)
        PanelCopyUpDown2.Controls.Add(CopyDownMap2_3to2)
        PanelCopyUpDown2.Controls.Add(CopyDownMap2_2to1)
        PanelCopyUpDown2.Controls.Add(CopyUpMap2_4to5)
        PanelCopyUpDown2.Controls.Add(CopyUpMap2_3to4)
        PanelCopyUpDown2.Controls.Add(CopyUpMap2_2to3)
        PanelCopyUpDown2.Controls.Add(CopyUpMap2_1to2)
        PanelCopyUpDown2.Location = New System.Drawing.Point(1165, 97)
        PanelCopyUpDown2.Name = "PanelCopyUpDown2"
        PanelCopyUpDown2.Size = New System.Drawing.Size(38, 90)
        PanelCopyUpDown2.TabIndex = 623
        '
        'CopyDownMap2_5to4
        '
        CopyDownMap2_5to4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CopyDownMap2_5to4.Image = My.Resources.Resources.arrowDown1
        CopyDownMap2_5to4.Location = New System.Drawing.Point(0, 0)
        CopyDownMap2_5to4.Margin = New System.Windows.Forms.Padding(1)
        CopyDownMap2_5to4.Name = "CopyDownMap2_5to4"
        CopyDownMap2_5to4.Size = New System.Drawing.Size(18, 18)
        CopyDownMap2_5to4.TabIndex = 608
        CopyDownMap2_5to4.UseVisualStyleBackColor = True
        '
        'CopyDownMap2_4to3
        '
        CopyDownMap2_4to3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CopyDownMap2_4to3.Image = My.Resources.Resources.arrowDown1
        CopyDownMap2_4to3.Location = New System.Drawing.Point(0, 18)
        CopyDownMap2_4to3.Margin = New System.Windows.Forms.Padding(1)
        CopyDownMap2_4to3.Name = "CopyDownMap2_4to3"
        CopyDownMap2_4to3.Size = New System.Drawing.Size(18, 18)
        CopyDownMap2_4to3.TabIndex = 609
        CopyDownMap2_4to3.UseVisualStyleBackColor = True
        '
        'CopyDownMap2_3to2
        '
        CopyDownMap2_3to2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CopyDownMap2_3to2.Image = My.Resources.Resources.arrowDown1
        CopyDownMap2_3to2.Location = New System.Drawing.Point(0, 36)
        CopyDownMap2_3to2.Margin = New System.Windows.Forms.Padding(1)
        CopyDownMap2_3to2.Name = "CopyDownMap2_3to2"
        CopyDownMap2_3to2.Size = New System.Drawing.Size(18, 18)
        CopyDownMap2_3to2.TabIndex = 610
        CopyDownMap2_3to2.UseVisualStyleBackColor = True
        '
        'CopyDownMap2_2to1
        '
        CopyDownMap2_2to1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CopyDownMap2_2to1.Image = My.Resources.Resources.arrowDown1
        CopyDownMap2_2to1.Location = New System.Drawing.Point(0, 54)
        CopyDownMap2_2to1.Margin = New System.Windows.Forms.Padding(1)
        CopyDownMap2_2to1.Name = "CopyDownMap2_2to1"
        CopyDownMap2_2to1.Size = New System.Drawing.Size(18, 18)
        CopyDownMap2_2to1.TabIndex = 611
        CopyDownMap2_2to1.UseVisualStyleBackColor = True
        '
        'CopyUpMap2_4to5
        '
        CopyUpMap2_4to5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CopyUpMap2_4to5.Image = CType(resources.GetObject("CopyUpMap2_4to5.Image"), System.Drawing.Image)
        CopyUpMap2_4to5.Location = New System.Drawing.Point(NrOfControls, 18)
        CopyUpMap2_4to5.Margin = New System.Windows.Forms.Padding(1)
        CopyUpMap2_4to5.Name = "CopyUpMap2_4to5"
        CopyUpMap2_4to5.Size = New System.Drawing.Size(18, 18)
        CopyUpMap2_4to5.TabIndex = 615
        CopyUpMap2_4to5.UseVisualStyleBackColor = True
        '
        'CopyUpMap2_3to4
        '
        CopyUpMap2_3to4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CopyUpMap2_3to4.Image = CType(resources.GetObject("CopyUpMap2_3to4.Image"), System.Drawing.Image)
        CopyUpMap2_3to4.Location = New System.Drawing.Point(NrOfControls, 36)
        CopyUpMap2_3to4.Margin = New System.Windows.Forms.Padding(1)
        CopyUpMap2_3to4.Name = "CopyUpMap2_3to4"
        CopyUpMap2_3to4.Size = New System.Drawing.Size(18, 18)
        CopyUpMap2_3to4.TabIndex = 616
        CopyUpMap2_3to4.UseVisualStyleBackColor = True
        '
        'CopyUpMap2_2to3
        '
        CopyUpMap2_2to3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CopyUpMap2_2to3.Image = CType(resources.GetObject("CopyUpMap2_2to3.Image"), System.Drawing.Image)
        CopyUpMap2_2to3.Location = New System.Drawing.Point(NrOfControls, 54)
        CopyUpMap2_2to3.Margin = New System.Windows.Forms.Padding(1)
        CopyUpMap2_2to3.Name = "CopyUpMap2_2to3"
        CopyUpMap2_2to3.Size = New System.Drawing.Size(18, 18)
        CopyUpMap2_2to3.TabIndex = 617
        CopyUpMap2_2to3.UseVisualStyleBackColor = True
        '
        'CopyUpMap2_1to2
        '
        CopyUpMap2_1to2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CopyUpMap2_1to2.Image = CType(resources.GetObject("CopyUpMap2_1to2.Image"), System.Drawing.Image)
        CopyUpMap2_1to2.Location = New System.Drawing.Point(NrOfControls, 72)
        CopyUpMap2_1to2.Margin = New System.Windows.Forms.Padding(1)
        CopyUpMap2_1to2.Name = "CopyUpMap2_1to2"
        CopyUpMap2_1to2.Size = New System.Drawing.Size(18, 18)
        CopyUpMap2_1to2.TabIndex = 618
        CopyUpMap2_1to2.UseVisualStyleBackColor = True
        '
        'RevLimit2
        '
        RevLimit2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RevLimit2.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        RevLimit2.Location = New System.Drawing.Point(532, 21)
        RevLimit2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        RevLimit2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        RevLimit2.Name = "RevLimit2"
        RevLimit2.Size = New System.Drawing.Size(55, NrOfControls)
        RevLimit2.TabIndex = 621
        RevLimit2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        RevLimit2.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'LabelRevLimit2
        '
        LabelRevLimit2.AutoSize = True
        LabelRevLimit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LabelRevLimit2.Location = New System.Drawing.Point(593, 23)
        LabelRevLimit2.Name = "LabelRevLimit2"
        LabelRevLimit2.Size = New System.Drawing.Size(111, 13)
        LabelRevLimit2.TabIndex = 622
        LabelRevLimit2.Text = "[rpm] Rev Limit #2"
        '
        'ButtonIgn2Minus
        '
        ButtonIgn2Minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ButtonIgn2Minus.Image = My.Resources.Resources.minus
        ButtonIgn2Minus.Location = New System.Drawing.Point(1185, 50)
        ButtonIgn2Minus.Margin = New System.Windows.Forms.Padding(1)
        ButtonIgn2Minus.Name = "ButtonIgn2Minus"
        ButtonIgn2Minus.Size = New System.Drawing.Size(18, 18)
        ButtonIgn2Minus.TabIndex = 620
        ButtonIgn2Minus.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label35.Location = New System.Drawing.Point(284, 28)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(143, 13)
        Label35.TabIndex = 188
        Label35.Text = "Copy to Ignition Map #1"
        '
        'ButtonIgn2Plus
        '
        ButtonIgn2Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ButtonIgn2Plus.Image = My.Resources.Resources.plus
        ButtonIgn2Plus.Location = New System.Drawing.Point(1165, 50)
        ButtonIgn2Plus.Margin = New System.Windows.Forms.Padding(1)
        ButtonIgn2Plus.Name = "ButtonIgn2Plus"
        ButtonIgn2Plus.Size = New System.Drawing.Size(18, 18)
        ButtonIgn2Plus.TabIndex = 619
        ButtonIgn2Plus.UseVisualStyleBackColor = True
        '
        'CopyMap2ToMap1
        '
        CopyMap2ToMap1.Location = New System.Drawing.Point(258, 24)
        CopyMap2ToMap1.Name = "CopyMap2ToMap1"
        CopyMap2ToMap1.Size = New System.Drawing.Size(NrOfControls, NrOfControls)
        CopyMap2ToMap1.TabIndex = 187
        CopyMap2ToMap1.UseVisualStyleBackColor = True
        '
        'Label139
        '
        Label139.AutoSize = True
        Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label139.Location = New System.Drawing.Point(118, 28)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(81, 13)
        Label139.TabIndex = 184
        Label139.Text = "No. of Points"
        '
        'NrIgnPointsMap2
        '
        NrIgnPointsMap2.BorderStyle = System.Windows.Forms.BorderStyle.None
        NrIgnPointsMap2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        NrIgnPointsMap2.Location = New System.Drawing.Point(66, 26)
        NrIgnPointsMap2.Maximum = New Decimal(New Integer() {NrOfControls, 0, 0, 0})
        NrIgnPointsMap2.Name = "NrIgnPointsMap2"
        NrIgnPointsMap2.Size = New System.Drawing.Size(46, 16)
        NrIgnPointsMap2.TabIndex = 183
        NrIgnPointsMap2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PowerJet
        '
        PowerJet.Controls.Add(GroupBoxPj2)
        PowerJet.Controls.Add(GroupBoxPj1)
        PowerJet.Location = New System.Drawing.Point(4, 22)
        PowerJet.Name = "PowerJet"
        PowerJet.Padding = New System.Windows.Forms.Padding(3)
        PowerJet.Size = New System.Drawing.Size(1226, 531)
        PowerJet.TabIndex = 5
        PowerJet.Text = "Power Jet"
        PowerJet.UseVisualStyleBackColor = True
        '
        'GroupBoxPj2
        '
        GroupBoxPj2.BackColor = System.Drawing.Color.Silver
        GroupBoxPj2.Controls.Add(LabelPj2G)
        GroupBoxPj2.Controls.Add(CheckBoxPj2_G3)
        GroupBoxPj2.Controls.Add(CheckBoxPj2_G1)
        GroupBoxPj2.Controls.Add(EnablePj2Pwm)
        GroupBoxPj2.Controls.Add(CheckBoxPj2_G2)
        GroupBoxPj2.Controls.Add(ChartPj2)
        GroupBoxPj2.Controls.Add(Pj2Invert)
        GroupBoxPj2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        GroupBoxPj2.Location = New System.Drawing.Point(6, 232)
        GroupBoxPj2.Name = "GroupBoxPj2"
        GroupBoxPj2.Size = New System.Drawing.Size(1214, 220)
        GroupBoxPj2.TabIndex = 245
        GroupBoxPj2.TabStop = False
        GroupBoxPj2.Text = "Power Jet 2"
        '
        'LabelPj2G
        '
        LabelPj2G.AutoSize = True
        LabelPj2G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LabelPj2G.Location = New System.Drawing.Point(1, 160)
        LabelPj2G.Name = "LabelPj2G"
        LabelPj2G.Size = New System.Drawing.Size(36, 13)
        LabelPj2G.TabIndex = 254
        LabelPj2G.Text = "Graph"
        '
        'CheckBoxPj2_G3
        '
        CheckBoxPj2_G3.AutoSize = True
        CheckBoxPj2_G3.Checked = True
        CheckBoxPj2_G3.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxPj2_G3.Location = New System.Drawing.Point(10, 107)
        CheckBoxPj2_G3.Name = "CheckBoxPj2_G3"
        CheckBoxPj2_G3.Size = New System.Drawing.Size(15, 14)
        CheckBoxPj2_G3.TabIndex = 249
        CheckBoxPj2_G3.UseVisualStyleBackColor = True
        '
        'CheckBoxPj2_G1
        '
        CheckBoxPj2_G1.AutoSize = True
        CheckBoxPj2_G1.Checked = True
        CheckBoxPj2_G1.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxPj2_G1.Location = New System.Drawing.Point(10, 143)
        CheckBoxPj2_G1.Name = "CheckBoxPj2_G1"
        CheckBoxPj2_G1.Size = New System.Drawing.Size(15, 14)
        CheckBoxPj2_G1.TabIndex = 253
        CheckBoxPj2_G1.UseVisualStyleBackColor = True
        '
        'EnablePj2Pwm
        '
        EnablePj2Pwm.AutoSize = True
        EnablePj2Pwm.Checked = True
        EnablePj2Pwm.CheckState = System.Windows.Forms.CheckState.Checked
        EnablePj2Pwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        EnablePj2Pwm.Location = New System.Drawing.Point(257, 19)
        EnablePj2Pwm.Name = "EnablePj2Pwm"
        EnablePj2Pwm.Size = New System.Drawing.Size(99, 17)
        EnablePj2Pwm.TabIndex = 248
        EnablePj2Pwm.Text = "Enable PWM"
        EnablePj2Pwm.UseVisualStyleBackColor = True
        '
        'CheckBoxPj2_G2
        '
        CheckBoxPj2_G2.AutoSize = True
        CheckBoxPj2_G2.Checked = True
        CheckBoxPj2_G2.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxPj2_G2.Location = New System.Drawing.Point(10, 125)
        CheckBoxPj2_G2.Name = "CheckBoxPj2_G2"
        CheckBoxPj2_G2.Size = New System.Drawing.Size(15, 14)
        CheckBoxPj2_G2.TabIndex = 252
        CheckBoxPj2_G2.UseVisualStyleBackColor = True
        '
        'ChartPj2
        '
        ChartArea13.Name = "ChartArea1"
        ChartPj2.ChartAreas.Add(ChartArea13)
        Legend13.Name = "Legend1"
        ChartPj2.Legends.Add(Legend13)
        ChartPj2.Location = New System.Drawing.Point(632, 7)
        ChartPj2.Name = "ChartPj2"
        Series13.ChartArea = "ChartArea1"
        Series13.Legend = "Legend1"
        Series13.Name = "Series1"
        ChartPj2.Series.Add(Series13)
        ChartPj2.Size = New System.Drawing.Size(576, 207)
        ChartPj2.TabIndex = 247
        ChartPj2.Text = "Chart3"
        '
        'Pj2Invert
        '
        Pj2Invert.AutoSize = True
        Pj2Invert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Pj2Invert.Location = New System.Drawing.Point(18, 19)
        Pj2Invert.Name = "Pj2Invert"
        Pj2Invert.Size = New System.Drawing.Size(161, 17)
        Pj2Invert.TabIndex = 244
        Pj2Invert.Text = "Reverse PJ 2 Operation"
        Pj2Invert.UseVisualStyleBackColor = True
        '
        'GroupBoxPj1
        '
        GroupBoxPj1.BackColor = System.Drawing.Color.Silver
        GroupBoxPj1.Controls.Add(LabelPj1G)
        GroupBoxPj1.Controls.Add(CheckBoxPj1_G1)
        GroupBoxPj1.Controls.Add(CheckBoxPj1_G2)
        GroupBoxPj1.Controls.Add(CheckBoxPj1_G3)
        GroupBoxPj1.Controls.Add(EnablePj1Pwm)
        GroupBoxPj1.Controls.Add(ChartPj1)
        GroupBoxPj1.Controls.Add(Pj1Invert)
        GroupBoxPj1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        GroupBoxPj1.Location = New System.Drawing.Point(6, 6)
        GroupBoxPj1.Name = "GroupBoxPj1"
        GroupBoxPj1.Size = New System.Drawing.Size(1214, 220)
        GroupBoxPj1.TabIndex = 242
        GroupBoxPj1.TabStop = False
        GroupBoxPj1.Text = "Power Jet 1"
        '
        'LabelPj1G
        '
        LabelPj1G.AutoSize = True
        LabelPj1G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LabelPj1G.Location = New System.Drawing.Point(1, 160)
        LabelPj1G.Name = "LabelPj1G"
        LabelPj1G.Size = New System.Drawing.Size(36, 13)
        LabelPj1G.TabIndex = 251
        LabelPj1G.Text = "Graph"
        '
        'CheckBoxPj1_G1
        '
        CheckBoxPj1_G1.AutoSize = True
        CheckBoxPj1_G1.Checked = True
        CheckBoxPj1_G1.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxPj1_G1.Location = New System.Drawing.Point(10, 143)
        CheckBoxPj1_G1.Name = "CheckBoxPj1_G1"
        CheckBoxPj1_G1.Size = New System.Drawing.Size(15, 14)
        CheckBoxPj1_G1.TabIndex = 250
        CheckBoxPj1_G1.UseVisualStyleBackColor = True
        '
        'CheckBoxPj1_G2
        '
        CheckBoxPj1_G2.AutoSize = True
        CheckBoxPj1_G2.Checked = True
        CheckBoxPj1_G2.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxPj1_G2.Location = New System.Drawing.Point(10, 125)
        CheckBoxPj1_G2.Name = "CheckBoxPj1_G2"
        CheckBoxPj1_G2.Size = New System.Drawing.Size(15, 14)
        CheckBoxPj1_G2.TabIndex = 249
        CheckBoxPj1_G2.UseVisualStyleBackColor = True
        '
        'CheckBoxPj1_G3
        '
        CheckBoxPj1_G3.AutoSize = True
        CheckBoxPj1_G3.Checked = True
        CheckBoxPj1_G3.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxPj1_G3.Location = New System.Drawing.Point(10, 107)
        CheckBoxPj1_G3.Name = "CheckBoxPj1_G3"
        CheckBoxPj1_G3.Size = New System.Drawing.Size(15, 14)
        CheckBoxPj1_G3.TabIndex = 248
        CheckBoxPj1_G3.UseVisualStyleBackColor = True
        '
        'EnablePj1Pwm
        '
        EnablePj1Pwm.AutoSize = True
        EnablePj1Pwm.Checked = True
        EnablePj1Pwm.CheckState = System.Windows.Forms.CheckState.Checked
        EnablePj1Pwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        EnablePj1Pwm.Location = New System.Drawing.Point(257, 19)
        EnablePj1Pwm.Name = "EnablePj1Pwm"
        EnablePj1Pwm.Size = New System.Drawing.Size(99, 17)
        EnablePj1Pwm.TabIndex = 247
        EnablePj1Pwm.Text = "Enable PWM"
        EnablePj1Pwm.UseVisualStyleBackColor = True
        '
        'ChartPj1
        '
        ChartArea4.Name = "ChartArea1"
        ChartPj1.ChartAreas.Add(ChartArea4)
        Legend4.Name = "Legend1"
        ChartPj1.Legends.Add(Legend4)
        ChartPj1.Location = New System.Drawing.Point(632, 7)
        ChartPj1.Name = "ChartPj1"
        Series4.ChartArea = "ChartArea1"
        Series4.Legend = "Legend1"
        Series4.Name = "Series1"
        ChartPj1.Series.Add(Series4)
        ChartPj1.Size = New System.Drawing.Size(576, 207)
        ChartPj1.TabIndex = 246
        ChartPj1.Text = "Chart3"
        '
        'Pj1Invert
        '
        Pj1Invert.AutoSize = True
        Pj1Invert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Pj1Invert.Location = New System.Drawing.Point(18, 19)
        Pj1Invert.Name = "Pj1Invert"
        Pj1Invert.Size = New System.Drawing.Size(161, 17)
        Pj1Invert.TabIndex = 244
        Pj1Invert.Text = "Reverse PJ 1 Operation"
        Pj1Invert.UseVisualStyleBackColor = True
        '
        'PowerValve
        '
        PowerValve.Controls.Add(GroupBoxPv2)
        PowerValve.Controls.Add(PvTestEnable)
        PowerValve.Controls.Add(Deviation)
        PowerValve.Controls.Add(Label8)
        PowerValve.Controls.Add(SetPvClosed)
        PowerValve.Controls.Add(PvClose)
        PowerValve.Controls.Add(Label6)
        PowerValve.Controls.Add(SetPvOpen)
        PowerValve.Controls.Add(PvOpen)
        PowerValve.Controls.Add(Label7)
        PowerValve.Controls.Add(EnablePvMapSwitch)
        PowerValve.Controls.Add(Label5)
        PowerValve.Controls.Add(SelectedPvMap)
        PowerValve.Controls.Add(GroupBoxPv1)
        PowerValve.Location = New System.Drawing.Point(4, 22)
        PowerValve.Name = "PowerValve"
        PowerValve.Padding = New System.Windows.Forms.Padding(3)
        PowerValve.Size = New System.Drawing.Size(1226, 531)
        PowerValve.TabIndex = 6
        PowerValve.Text = "Power Valve"
        PowerValve.UseVisualStyleBackColor = True
        '
        'GroupBoxPv2
        '
        GroupBoxPv2.BackColor = System.Drawing.Color.Silver
        GroupBoxPv2.Controls.Add(LabelPv2G)
        GroupBoxPv2.Controls.Add(CheckBoxPv2_G1)
        GroupBoxPv2.Controls.Add(CheckBoxPv2_G2)
        GroupBoxPv2.Controls.Add(CheckBoxPv2_G3)
        GroupBoxPv2.Controls.Add(ChartPv2)
        GroupBoxPv2.Controls.Add(NrPvPoints2)
        GroupBoxPv2.Controls.Add(Label14)
        GroupBoxPv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        GroupBoxPv2.Location = New System.Drawing.Point(6, 232)
        GroupBoxPv2.Name = "GroupBoxPv2"
        GroupBoxPv2.Size = New System.Drawing.Size(1214, 220)
        GroupBoxPv2.TabIndex = 244
        GroupBoxPv2.TabStop = False
        GroupBoxPv2.Text = "PV Map #2"
        '
        'LabelPv2G
        '
        LabelPv2G.AutoSize = True
        LabelPv2G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LabelPv2G.Location = New System.Drawing.Point(1, 160)
        LabelPv2G.Name = "LabelPv2G"
        LabelPv2G.Size = New System.Drawing.Size(36, 13)
        LabelPv2G.TabIndex = 259
        LabelPv2G.Text = "Graph"
        '
        'CheckBoxPv2_G1
        '
        CheckBoxPv2_G1.AutoSize = True
        CheckBoxPv2_G1.Checked = True
        CheckBoxPv2_G1.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxPv2_G1.Location = New System.Drawing.Point(10, 143)
        CheckBoxPv2_G1.Name = "CheckBoxPv2_G1"
        CheckBoxPv2_G1.Size = New System.Drawing.Size(15, 14)
        CheckBoxPv2_G1.TabIndex = 258
        CheckBoxPv2_G1.UseVisualStyleBackColor = True
        '
        'CheckBoxPv2_G2
        '
        CheckBoxPv2_G2.AutoSize = True
        CheckBoxPv2_G2.Checked = True
        CheckBoxPv2_G2.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxPv2_G2.Location = New System.Drawing.Point(10, 125)
        CheckBoxPv2_G2.Name = "CheckBoxPv2_G2"
        CheckBoxPv2_G2.Size = New System.Drawing.Size(15, 14)
        CheckBoxPv2_G2.TabIndex = 257
        CheckBoxPv2_G2.UseVisualStyleBackColor = True
        '
        'CheckBoxPv2_G3
        '
        CheckBoxPv2_G3.AutoSize = True
        CheckBoxPv2_G3.Checked = True
        CheckBoxPv2_G3.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxPv2_G3.Location = New System.Drawing.Point(10, 107)
        CheckBoxPv2_G3.Name = "CheckBoxPv2_G3"
        CheckBoxPv2_G3.Size = New System.Drawing.Size(15, 14)
        CheckBoxPv2_G3.TabIndex = 256
        CheckBoxPv2_G3.UseVisualStyleBackColor = True
        '
        'ChartPv2
        '
        ChartArea3.Name = "ChartArea1"
        ChartPv2.ChartAreas.Add(ChartArea3)
        Legend3.Name = "Legend1"
        ChartPv2.Legends.Add(Legend3)
        ChartPv2.Location = New System.Drawing.Point(632, 7)
        ChartPv2.Name = "ChartPv2"
        Series3.ChartArea = "ChartArea1"
        Series3.Legend = "Legend1"
        Series3.Name = "Series1"
        ChartPv2.Series.Add(Series3)
        ChartPv2.Size = New System.Drawing.Size(576, 207)
        ChartPv2.TabIndex = 248
        ChartPv2.Text = "Chart4"
        '
        'NrPvPoints2
        '
        NrPvPoints2.BorderStyle = System.Windows.Forms.BorderStyle.None
        NrPvPoints2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        NrPvPoints2.Location = New System.Drawing.Point(30, 22)
        NrPvPoints2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NrPvPoints2.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        NrPvPoints2.Name = "NrPvPoints2"
        NrPvPoints2.Size = New System.Drawing.Size(46, 16)
        NrPvPoints2.TabIndex = 185
        NrPvPoints2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NrPvPoints2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label14.Location = New System.Drawing.Point(82, 23)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(81, 13)
        Label14.TabIndex = 186
        Label14.Text = "No. of Points"
        '
        'PvTestEnable
        '
        PvTestEnable.AutoSize = True
        PvTestEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PvTestEnable.Location = New System.Drawing.Point(36, 491)
        PvTestEnable.Name = "PvTestEnable"
        PvTestEnable.Size = New System.Drawing.Size(151, 17)
        PvTestEnable.TabIndex = 255
        PvTestEnable.Text = "Enable Power-up Test"
        PvTestEnable.UseVisualStyleBackColor = True
        '
        'Deviation
        '
        Deviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Deviation.Location = New System.Drawing.Point(232, 493)
        Deviation.Maximum = New Decimal(New Integer() {NrOfControls, 0, 0, 0})
        Deviation.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Deviation.Name = "Deviation"
        Deviation.Size = New System.Drawing.Size(55, NrOfControls)
        Deviation.TabIndex = 253
        Deviation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Deviation.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label8.Location = New System.Drawing.Point(293, 495)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(61, 13)
        Label8.TabIndex = 254
        Label8.Text = "Deviation"
        '
        'SetPvClosed
        '
        SetPvClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        SetPvClosed.Location = New System.Drawing.Point(573, 465)
        SetPvClosed.Name = "SetPvClosed"
        SetPvClosed.Size = New System.Drawing.Size(75, NrOfControls)
        SetPvClosed.TabIndex = 251
        SetPvClosed.Text = "Set Closed"
        SetPvClosed.UseVisualStyleBackColor = True
        '
        'PvClose
        '
        PvClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PvClose.Location = New System.Drawing.Point(408, 467)
        PvClose.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        PvClose.Name = "PvClose"
        PvClose.Size = New System.Drawing.Size(55, NrOfControls)
        PvClose.TabIndex = 247
        PvClose.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        PvClose.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label6.Location = New System.Drawing.Point(469, 469)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(98, 13)
        Label6.TabIndex = 248
        Label6.Text = "Closed Position "
        '
        'SetPvOpen
        '
        SetPvOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        SetPvOpen.Location = New System.Drawing.Point(573, 491)
        SetPvOpen.Name = "SetPvOpen"
        SetPvOpen.Size = New System.Drawing.Size(75, NrOfControls)
        SetPvOpen.TabIndex = 252
        SetPvOpen.Text = "Set Open"
        SetPvOpen.UseVisualStyleBackColor = True
        '
        'PvOpen
        '
        PvOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PvOpen.Location = New System.Drawing.Point(408, 493)
        PvOpen.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        PvOpen.Name = "PvOpen"
        PvOpen.Size = New System.Drawing.Size(55, NrOfControls)
        PvOpen.TabIndex = 249
        PvOpen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        PvOpen.Value = New Decimal(New Integer() {600, 0, 0, 0})
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label7.Location = New System.Drawing.Point(469, 495)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(86, 13)
        Label7.TabIndex = 250
        Label7.Text = "Open Position"
        '
        'EnablePvMapSwitch
        '
        EnablePvMapSwitch.AutoSize = True
        EnablePvMapSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        EnablePvMapSwitch.Location = New System.Drawing.Point(36, 468)
        EnablePvMapSwitch.Name = "EnablePvMapSwitch"
        EnablePvMapSwitch.Size = New System.Drawing.Size(155, 17)
        EnablePvMapSwitch.TabIndex = 244
        EnablePvMapSwitch.Text = "Enable PV Map Switch"
        EnablePvMapSwitch.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label5.Location = New System.Drawing.Point(293, 469)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(91, 13)
        Label5.TabIndex = 246
        Label5.Text = "Select PV Map"
        '
        'SelectedPvMap
        '
        SelectedPvMap.Location = New System.Drawing.Point(232, 467)
        SelectedPvMap.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        SelectedPvMap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        SelectedPvMap.Name = "SelectedPvMap"
        SelectedPvMap.Size = New System.Drawing.Size(55, NrOfControls)
        SelectedPvMap.TabIndex = 245
        SelectedPvMap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        SelectedPvMap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBoxPv1
        '
        GroupBoxPv1.BackColor = System.Drawing.Color.Silver
        GroupBoxPv1.Controls.Add(LabelPv1G)
        GroupBoxPv1.Controls.Add(CheckBoxPv1_G1)
        GroupBoxPv1.Controls.Add(CheckBoxPv1_G2)
        GroupBoxPv1.Controls.Add(CheckBoxPv1_G3)
        GroupBoxPv1.Controls.Add(ChartPv1)
        GroupBoxPv1.Controls.Add(NrPvPoints1)
        GroupBoxPv1.Controls.Add(Label12)
        GroupBoxPv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        GroupBoxPv1.Location = New System.Drawing.Point(6, 6)
        GroupBoxPv1.Name = "GroupBoxPv1"
        GroupBoxPv1.Size = New System.Drawing.Size(1214, 220)
        GroupBoxPv1.TabIndex = 243
        GroupBoxPv1.TabStop = False
        GroupBoxPv1.Text = "PV Map #1"
        '
        'LabelPv1G
        '
        LabelPv1G.AutoSize = True
        LabelPv1G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LabelPv1G.Location = New System.Drawing.Point(1, 160)
        LabelPv1G.Name = "LabelPv1G"
        LabelPv1G.Size = New System.Drawing.Size(36, 13)
        LabelPv1G.TabIndex = 255
        LabelPv1G.Text = "Graph"
        '
        'CheckBoxPv1_G1
        '
        CheckBoxPv1_G1.AutoSize = True
        CheckBoxPv1_G1.Checked = True
        CheckBoxPv1_G1.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxPv1_G1.Location = New System.Drawing.Point(10, 143)
        CheckBoxPv1_G1.Name = "CheckBoxPv1_G1"
        CheckBoxPv1_G1.Size = New System.Drawing.Size(15, 14)
        CheckBoxPv1_G1.TabIndex = 254
        CheckBoxPv1_G1.UseVisualStyleBackColor = True
        '
        'CheckBoxPv1_G2
        '
        CheckBoxPv1_G2.AutoSize = True
        CheckBoxPv1_G2.Checked = True
        CheckBoxPv1_G2.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxPv1_G2.Location = New System.Drawing.Point(10, 125)
        CheckBoxPv1_G2.Name = "CheckBoxPv1_G2"
        CheckBoxPv1_G2.Size = New System.Drawing.Size(15, 14)
        CheckBoxPv1_G2.TabIndex = 253
        CheckBoxPv1_G2.UseVisualStyleBackColor = True
        '
        'CheckBoxPv1_G3
        '
        CheckBoxPv1_G3.AutoSize = True
        CheckBoxPv1_G3.Checked = True
        CheckBoxPv1_G3.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBoxPv1_G3.Location = New System.Drawing.Point(10, 107)
        CheckBoxPv1_G3.Name = "CheckBoxPv1_G3"
        CheckBoxPv1_G3.Size = New System.Drawing.Size(15, 14)
        CheckBoxPv1_G3.TabIndex = 252
        CheckBoxPv1_G3.UseVisualStyleBackColor = True
        '
        'ChartPv1
        '
        ChartArea14.Name = "ChartArea1"
        ChartPv1.ChartAreas.Add(ChartArea14)
        Legend14.Name = "Legend1"
        ChartPv1.Legends.Add(Legend14)
        ChartPv1.Location = New System.Drawing.Point(632, 7)
        ChartPv1.Name = "ChartPv1"
        Series14.ChartArea = "ChartArea1"
        Series14.Legend = "Legend1"
        Series14.Name = "Series1"
        ChartPv1.Series.Add(Series14)
        ChartPv1.Size = New System.Drawing.Size(576, 207)
        ChartPv1.TabIndex = 247
        ChartPv1.Text = "Chart3"
        '
        'NrPvPoints1
        '
        NrPvPoints1.BorderStyle = System.Windows.Forms.BorderStyle.None
        NrPvPoints1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        NrPvPoints1.Location = New System.Drawing.Point(30, 22)
        NrPvPoints1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NrPvPoints1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        NrPvPoints1.Name = "NrPvPoints1"
        NrPvPoints1.Size = New System.Drawing.Size(46, 16)
        NrPvPoints1.TabIndex = 185
        NrPvPoints1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NrPvPoints1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label12.Location = New System.Drawing.Point(82, 23)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(81, 13)
        Label12.TabIndex = 186
        Label12.Text = "No. of Points"
        '
        'IgnitionTest
        '
        IgnitionTest.Controls.Add(Label3)
        IgnitionTest.Controls.Add(ButtonIgnitionTest)
        IgnitionTest.ForeColor = System.Drawing.SystemColors.WindowText
        IgnitionTest.Location = New System.Drawing.Point(1091, 29)
        IgnitionTest.Name = "IgnitionTest"
        IgnitionTest.Size = New System.Drawing.Size(145, 50)
        IgnitionTest.TabIndex = 73
        IgnitionTest.TabStop = False
        IgnitionTest.Text = "Ignition Test"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(54, 23)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(85, 13)
        Label3.TabIndex = 1
        Label3.Text = "Spark Execution"
        '
        'ButtonIgnitionTest
        '
        ButtonIgnitionTest.Location = New System.Drawing.Point(8, 18)
        ButtonIgnitionTest.Name = "ButtonIgnitionTest"
        ButtonIgnitionTest.Size = New System.Drawing.Size(40, 23)
        ButtonIgnitionTest.TabIndex = 0
        ButtonIgnitionTest.Text = "Test"
        ButtonIgnitionTest.UseVisualStyleBackColor = True
        '
        'EnablePj1
        '
        EnablePj1.AutoSize = True
        EnablePj1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        EnablePj1.Location = New System.Drawing.Point(257, 19)
        EnablePj1.Name = "EnablePj1"
        EnablePj1.Size = New System.Drawing.Size(158, 17)
        EnablePj1.TabIndex = 247
        EnablePj1.Text = "Enable PWM Operation"
        EnablePj1.UseVisualStyleBackColor = True
        '
        'LabelReadProtected
        '
        LabelReadProtected.AutoSize = True
        LabelReadProtected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LabelReadProtected.ForeColor = System.Drawing.Color.Red
        LabelReadProtected.Location = New System.Drawing.Point(1099, 10)
        LabelReadProtected.Name = "LabelReadProtected"
        LabelReadProtected.Size = New System.Drawing.Size(120, 13)
        LabelReadProtected.TabIndex = 74
        LabelReadProtected.Text = "READ PROTECTED"
        LabelReadProtected.Visible = False
        '
        'Form1
        '
        AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        AutoScroll = True
        ClientSize = New System.Drawing.Size(1264, 667)
        Controls.Add(LabelReadProtected)
        Controls.Add(IgnitionTest)
        Controls.Add(GroupBox7)
        Controls.Add(GroupBox1)
        Controls.Add(ProgressBar)
        Controls.Add(LabelReadProgress)
        Controls.Add(LabelProgramProgress)
        Controls.Add(LabelRead)
        Controls.Add(ButtonRead)
        Controls.Add(LabelProgram)
        Controls.Add(ButtonProgram)
        Controls.Add(GroupBox4)
        Controls.Add(GroupBox3)
        Controls.Add(GroupBox2)
        Controls.Add(MenuStrip1)
        Controls.Add(TabControl)
        Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        MainMenuStrip = MenuStrip1
        Name = "Form1"
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Text = "DalveLin PDCI-15VT"
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox3.ResumeLayout(False)
        GroupBox4.ResumeLayout(False)
        GroupBox22.ResumeLayout(False)
        GroupBox22.PerformLayout()
        CType(NumericUpDown481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown482, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown485, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown488, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown490, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown495, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown498, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown499, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown502, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown503, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown504, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown505, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown506, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown507, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown509, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown512, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox23.ResumeLayout(False)
        GroupBox23.PerformLayout()
        CType(NumericUpDown513, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown514, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown515, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown516, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown517, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown518, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown519, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown520, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown521, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown522, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown523, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown526, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown527, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown528, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown529, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown530, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown534, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown535, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown537, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown538, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown543, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown544, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox24.ResumeLayout(False)
        GroupBox24.PerformLayout()
        CType(NumericUpDown545, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown546, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown547, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown548, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown549, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown550, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown552, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown553, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown554, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown555, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown556, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown559, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown560, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown561, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown562, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown563, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown564, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown565, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown566, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown567, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown568, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown569, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown570, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown571, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown572, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown576, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown577, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox1.ResumeLayout(False)
        GroupBox7.ResumeLayout(False)
        Misc.ResumeLayout(False)
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        CType(KillTime, System.ComponentModel.ISupportInitialize).EndInit()
        BoxSparkEnergy.ResumeLayout(False)
        CType(ChartSparkEnergy, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox10.ResumeLayout(False)
        GroupBox10.PerformLayout()
        GroupBox9.ResumeLayout(False)
        GroupBox9.PerformLayout()
        CType(MinStartingRpm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TriggerMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ShiftLight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PulsesPerRev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Advance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StaticAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SelectedIgnitionMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DelayComp, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBoxTps.ResumeLayout(False)
        GroupBoxTps.PerformLayout()
        CType(TpsClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TpsOpen, System.ComponentModel.ISupportInitialize).EndInit()
        TabIgnMap1.ResumeLayout(False)
        CType(Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBoxIgnMap1.ResumeLayout(False)
        GroupBoxIgnMap1.PerformLayout()
        PanelIgn1_G.ResumeLayout(False)
        PanelIgn1_G.PerformLayout()
        PanelCopyUpDown1.ResumeLayout(False)
        CType(RevLimit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NrIgnPointsMap1, System.ComponentModel.ISupportInitialize).EndInit()
        TabControl.ResumeLayout(False)
        TabIgnMap2.ResumeLayout(False)
        CType(Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBoxIgnMap2.ResumeLayout(False)
        GroupBoxIgnMap2.PerformLayout()
        PanelIgn2_G.ResumeLayout(False)
        PanelIgn2_G.PerformLayout()
        PanelCopyUpDown2.ResumeLayout(False)
        CType(RevLimit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NrIgnPointsMap2, System.ComponentModel.ISupportInitialize).EndInit()
        PowerJet.ResumeLayout(False)
        GroupBoxPj2.ResumeLayout(False)
        GroupBoxPj2.PerformLayout()
        CType(ChartPj2, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBoxPj1.ResumeLayout(False)
        GroupBoxPj1.PerformLayout()
        CType(ChartPj1, System.ComponentModel.ISupportInitialize).EndInit()
        PowerValve.ResumeLayout(False)
        PowerValve.PerformLayout()
        GroupBoxPv2.ResumeLayout(False)
        GroupBoxPv2.PerformLayout()
        CType(ChartPv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NrPvPoints2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Deviation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PvClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PvOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SelectedPvMap, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBoxPv1.ResumeLayout(False)
        GroupBoxPv1.PerformLayout()
        CType(ChartPv1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NrPvPoints1, System.ComponentModel.ISupportInitialize).EndInit()
        IgnitionTest.ResumeLayout(False)
        IgnitionTest.PerformLayout()
        ResumeLayout(False)
        PerformLayout()

    End Sub

End Class
