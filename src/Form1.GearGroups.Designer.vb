Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'NumericUpDown501
        '
        Me.NumericUpDown501.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown501.Location = New System.Drawing.Point(255, 65)
        Me.NumericUpDown501.Name = "NumericUpDown501"
        Me.NumericUpDown501.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown501.TabIndex = 129
        Me.NumericUpDown501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown502
        '
        Me.NumericUpDown502.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown502.Location = New System.Drawing.Point(198, 65)
        Me.NumericUpDown502.Name = "NumericUpDown502"
        Me.NumericUpDown502.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown502.TabIndex = 128
        Me.NumericUpDown502.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown503
        '
        Me.NumericUpDown503.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown503.Location = New System.Drawing.Point(141, 65)
        Me.NumericUpDown503.Name = "NumericUpDown503"
        Me.NumericUpDown503.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown503.TabIndex = 127
        Me.NumericUpDown503.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown504
        '
        Me.NumericUpDown504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown504.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown504.Location = New System.Drawing.Point(369, 39)
        Me.NumericUpDown504.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown504.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown504.Name = "NumericUpDown504"
        Me.NumericUpDown504.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown504.TabIndex = 111
        Me.NumericUpDown504.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown504.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label280.Location = New System.Drawing.Point(544, 41)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(34, 13)
        Me.Label280.TabIndex = 104
        Me.Label280.Text = "RPM"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label281.Location = New System.Drawing.Point(544, 67)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(16, 13)
        Me.Label281.TabIndex = 105
        Me.Label281.Text = "%"
        '
        'NumericUpDown505
        '
        Me.NumericUpDown505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown505.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown505.Location = New System.Drawing.Point(84, 39)
        Me.NumericUpDown505.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown505.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown505.Name = "NumericUpDown505"
        Me.NumericUpDown505.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown505.TabIndex = 106
        Me.NumericUpDown505.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown505.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'NumericUpDown506
        '
        Me.NumericUpDown506.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown506.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown506.Location = New System.Drawing.Point(141, 39)
        Me.NumericUpDown506.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown506.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown506.Name = "NumericUpDown506"
        Me.NumericUpDown506.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown506.TabIndex = 107
        Me.NumericUpDown506.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown506.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown507
        '
        Me.NumericUpDown507.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown507.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown507.Location = New System.Drawing.Point(198, 39)
        Me.NumericUpDown507.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown507.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown507.Name = "NumericUpDown507"
        Me.NumericUpDown507.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown507.TabIndex = 108
        Me.NumericUpDown507.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown507.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'NumericUpDown508
        '
        Me.NumericUpDown508.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown508.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown508.Location = New System.Drawing.Point(255, 39)
        Me.NumericUpDown508.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown508.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown508.Name = "NumericUpDown508"
        Me.NumericUpDown508.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown508.TabIndex = 109
        Me.NumericUpDown508.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown508.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'NumericUpDown509
        '
        Me.NumericUpDown509.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown509.Location = New System.Drawing.Point(84, 65)
        Me.NumericUpDown509.Name = "NumericUpDown509"
        Me.NumericUpDown509.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown509.TabIndex = 126
        Me.NumericUpDown509.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown510
        '
        Me.NumericUpDown510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown510.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown510.Location = New System.Drawing.Point(312, 39)
        Me.NumericUpDown510.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown510.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown510.Name = "NumericUpDown510"
        Me.NumericUpDown510.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown510.TabIndex = 110
        Me.NumericUpDown510.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown510.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'NumericUpDown511
        '
        Me.NumericUpDown511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown511.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown511.Location = New System.Drawing.Point(426, 39)
        Me.NumericUpDown511.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown511.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown511.Name = "NumericUpDown511"
        Me.NumericUpDown511.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown511.TabIndex = 112
        Me.NumericUpDown511.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown511.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'NumericUpDown512
        '
        Me.NumericUpDown512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown512.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown512.Location = New System.Drawing.Point(483, 39)
        Me.NumericUpDown512.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown512.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown512.Name = "NumericUpDown512"
        Me.NumericUpDown512.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown512.TabIndex = 113
        Me.NumericUpDown512.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown512.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label282.Location = New System.Drawing.Point(508, 23)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(40, 13)
        Me.Label282.TabIndex = 123
        Me.Label282.Text = "Point 8"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label283.Location = New System.Drawing.Point(447, 23)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(40, 13)
        Me.Label283.TabIndex = 122
        Me.Label283.Text = "Point 7"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label284.Location = New System.Drawing.Point(386, 23)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(40, 13)
        Me.Label284.TabIndex = 121
        Me.Label284.Text = "Point 6"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label285.Location = New System.Drawing.Point(81, 23)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(40, 13)
        Me.Label285.TabIndex = 116
        Me.Label285.Text = "Point 1"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label286.Location = New System.Drawing.Point(325, 23)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(40, 13)
        Me.Label286.TabIndex = 120
        Me.Label286.Text = "Point 5"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label287.Location = New System.Drawing.Point(142, 23)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(40, 13)
        Me.Label287.TabIndex = 117
        Me.Label287.Text = "Point 2"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label288.Location = New System.Drawing.Point(264, 23)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(40, 13)
        Me.Label288.TabIndex = 119
        Me.Label288.Text = "Point 4"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label289.Location = New System.Drawing.Point(203, 23)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(40, 13)
        Me.Label289.TabIndex = 118
        Me.Label289.Text = "Point 3"
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox23.Controls.Add(Me.Label290)
        Me.GroupBox23.Controls.Add(Me.Label291)
        Me.GroupBox23.Controls.Add(Me.Label292)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown513)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown514)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown515)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown516)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown517)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown518)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown519)
        Me.GroupBox23.Controls.Add(Me.Label293)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown520)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown521)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown522)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown523)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown524)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown525)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown526)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown527)
        Me.GroupBox23.Controls.Add(Me.Label294)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown528)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown529)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown530)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown531)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown532)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown533)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown534)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown535)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown536)
        Me.GroupBox23.Controls.Add(Me.Label295)
        Me.GroupBox23.Controls.Add(Me.Label296)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown537)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown538)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown539)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown540)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown541)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown542)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown543)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown544)
        Me.GroupBox23.Controls.Add(Me.Label297)
        Me.GroupBox23.Controls.Add(Me.Label298)
        Me.GroupBox23.Controls.Add(Me.Label299)
        Me.GroupBox23.Controls.Add(Me.Label300)
        Me.GroupBox23.Controls.Add(Me.Label301)
        Me.GroupBox23.Controls.Add(Me.Label302)
        Me.GroupBox23.Controls.Add(Me.Label303)
        Me.GroupBox23.Controls.Add(Me.Label304)
        Me.GroupBox23.Location = New System.Drawing.Point(6, 387)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox23.TabIndex = 155
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Gear Group 3"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label290.Location = New System.Drawing.Point(6, 119)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(72, 13)
        Me.Label290.TabIndex = 154
        Me.Label290.Text = "TPS 67-100%"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label291.Location = New System.Drawing.Point(6, 93)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(66, 13)
        Me.Label291.TabIndex = 153
        Me.Label291.Text = "TPS 34-66%"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label292.Location = New System.Drawing.Point(6, 67)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(60, 13)
        Me.Label292.TabIndex = 152
        Me.Label292.Text = "TPS 0-33%"
        '
        'NumericUpDown513
        '
        Me.NumericUpDown513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown513.Location = New System.Drawing.Point(483, 117)
        Me.NumericUpDown513.Name = "NumericUpDown513"
        Me.NumericUpDown513.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown513.TabIndex = 151
        Me.NumericUpDown513.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown513.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown514
        '
        Me.NumericUpDown514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown514.Location = New System.Drawing.Point(426, 117)
        Me.NumericUpDown514.Name = "NumericUpDown514"
        Me.NumericUpDown514.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown514.TabIndex = 150
        Me.NumericUpDown514.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown514.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown515
        '
        Me.NumericUpDown515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown515.Location = New System.Drawing.Point(369, 117)
        Me.NumericUpDown515.Name = "NumericUpDown515"
        Me.NumericUpDown515.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown515.TabIndex = 149
        Me.NumericUpDown515.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown515.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown516
        '
        Me.NumericUpDown516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown516.Location = New System.Drawing.Point(312, 117)
        Me.NumericUpDown516.Name = "NumericUpDown516"
        Me.NumericUpDown516.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown516.TabIndex = 148
        Me.NumericUpDown516.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown517
        '
        Me.NumericUpDown517.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown517.Location = New System.Drawing.Point(255, 117)
        Me.NumericUpDown517.Name = "NumericUpDown517"
        Me.NumericUpDown517.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown517.TabIndex = 147
        Me.NumericUpDown517.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown518
        '
        Me.NumericUpDown518.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown518.Location = New System.Drawing.Point(198, 117)
        Me.NumericUpDown518.Name = "NumericUpDown518"
        Me.NumericUpDown518.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown518.TabIndex = 146
        Me.NumericUpDown518.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown519
        '
        Me.NumericUpDown519.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown519.Location = New System.Drawing.Point(141, 117)
        Me.NumericUpDown519.Name = "NumericUpDown519"
        Me.NumericUpDown519.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown519.TabIndex = 145
        Me.NumericUpDown519.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label293.Location = New System.Drawing.Point(544, 119)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(16, 13)
        Me.Label293.TabIndex = 143
        Me.Label293.Text = "%"
        '
        'NumericUpDown520
        '
        Me.NumericUpDown520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown520.Location = New System.Drawing.Point(84, 117)
        Me.NumericUpDown520.Name = "NumericUpDown520"
        Me.NumericUpDown520.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown520.TabIndex = 144
        Me.NumericUpDown520.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown521
        '
        Me.NumericUpDown521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown521.Location = New System.Drawing.Point(483, 91)
        Me.NumericUpDown521.Name = "NumericUpDown521"
        Me.NumericUpDown521.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown521.TabIndex = 142
        Me.NumericUpDown521.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown521.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown522
        '
        Me.NumericUpDown522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown522.Location = New System.Drawing.Point(426, 91)
        Me.NumericUpDown522.Name = "NumericUpDown522"
        Me.NumericUpDown522.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown522.TabIndex = 141
        Me.NumericUpDown522.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown522.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown523
        '
        Me.NumericUpDown523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown523.Location = New System.Drawing.Point(369, 91)
        Me.NumericUpDown523.Name = "NumericUpDown523"
        Me.NumericUpDown523.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown523.TabIndex = 140
        Me.NumericUpDown523.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown523.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown524
        '
        Me.NumericUpDown524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown524.Location = New System.Drawing.Point(312, 91)
        Me.NumericUpDown524.Name = "NumericUpDown524"
        Me.NumericUpDown524.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown524.TabIndex = 139
        Me.NumericUpDown524.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown525
        '
        Me.NumericUpDown525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown525.Location = New System.Drawing.Point(255, 91)
        Me.NumericUpDown525.Name = "NumericUpDown525"
        Me.NumericUpDown525.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown525.TabIndex = 138
        Me.NumericUpDown525.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown526
        '
        Me.NumericUpDown526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown526.Location = New System.Drawing.Point(198, 91)
        Me.NumericUpDown526.Name = "NumericUpDown526"
        Me.NumericUpDown526.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown526.TabIndex = 137
        Me.NumericUpDown526.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown527
        '
        Me.NumericUpDown527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown527.Location = New System.Drawing.Point(141, 91)
        Me.NumericUpDown527.Name = "NumericUpDown527"
        Me.NumericUpDown527.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown527.TabIndex = 136
        Me.NumericUpDown527.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label294.Location = New System.Drawing.Point(544, 93)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(16, 13)
        Me.Label294.TabIndex = 134
        Me.Label294.Text = "%"
        '
        'NumericUpDown528
        '
        Me.NumericUpDown528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown528.Location = New System.Drawing.Point(84, 91)
        Me.NumericUpDown528.Name = "NumericUpDown528"
        Me.NumericUpDown528.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown528.TabIndex = 135
        Me.NumericUpDown528.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown529
        '
        Me.NumericUpDown529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown529.Location = New System.Drawing.Point(483, 65)
        Me.NumericUpDown529.Name = "NumericUpDown529"
        Me.NumericUpDown529.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown529.TabIndex = 133
        Me.NumericUpDown529.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown529.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown530
        '
        Me.NumericUpDown530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown530.Location = New System.Drawing.Point(426, 65)
        Me.NumericUpDown530.Name = "NumericUpDown530"
        Me.NumericUpDown530.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown530.TabIndex = 132
        Me.NumericUpDown530.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown530.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown531
        '
        Me.NumericUpDown531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown531.Location = New System.Drawing.Point(369, 65)
        Me.NumericUpDown531.Name = "NumericUpDown531"
        Me.NumericUpDown531.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown531.TabIndex = 131
        Me.NumericUpDown531.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown531.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown532
        '
        Me.NumericUpDown532.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown532.Location = New System.Drawing.Point(312, 65)
        Me.NumericUpDown532.Name = "NumericUpDown532"
        Me.NumericUpDown532.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown532.TabIndex = 130
        Me.NumericUpDown532.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown533
        '
        Me.NumericUpDown533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown533.Location = New System.Drawing.Point(255, 65)
        Me.NumericUpDown533.Name = "NumericUpDown533"
        Me.NumericUpDown533.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown533.TabIndex = 129
        Me.NumericUpDown533.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown534
        '
        Me.NumericUpDown534.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown534.Location = New System.Drawing.Point(198, 65)
        Me.NumericUpDown534.Name = "NumericUpDown534"
        Me.NumericUpDown534.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown534.TabIndex = 128
        Me.NumericUpDown534.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown535
        '
        Me.NumericUpDown535.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown535.Location = New System.Drawing.Point(141, 65)
        Me.NumericUpDown535.Name = "NumericUpDown535"
        Me.NumericUpDown535.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown535.TabIndex = 127
        Me.NumericUpDown535.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown536
        '
        Me.NumericUpDown536.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown536.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown536.Location = New System.Drawing.Point(369, 39)
        Me.NumericUpDown536.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown536.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown536.Name = "NumericUpDown536"
        Me.NumericUpDown536.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown536.TabIndex = 111
        Me.NumericUpDown536.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown536.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label295.Location = New System.Drawing.Point(544, 41)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(34, 13)
        Me.Label295.TabIndex = 104
        Me.Label295.Text = "RPM"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label296.Location = New System.Drawing.Point(544, 67)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(16, 13)
        Me.Label296.TabIndex = 105
        Me.Label296.Text = "%"
        '
        'NumericUpDown537
        '
        Me.NumericUpDown537.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown537.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown537.Location = New System.Drawing.Point(84, 39)
        Me.NumericUpDown537.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown537.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown537.Name = "NumericUpDown537"
        Me.NumericUpDown537.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown537.TabIndex = 106
        Me.NumericUpDown537.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown537.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'NumericUpDown538
        '
        Me.NumericUpDown538.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown538.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown538.Location = New System.Drawing.Point(141, 39)
        Me.NumericUpDown538.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown538.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown538.Name = "NumericUpDown538"
        Me.NumericUpDown538.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown538.TabIndex = 107
        Me.NumericUpDown538.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown538.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown539
        '
        Me.NumericUpDown539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown539.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown539.Location = New System.Drawing.Point(198, 39)
        Me.NumericUpDown539.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown539.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown539.Name = "NumericUpDown539"
        Me.NumericUpDown539.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown539.TabIndex = 108
        Me.NumericUpDown539.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown539.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'NumericUpDown540
        '
        Me.NumericUpDown540.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown540.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown540.Location = New System.Drawing.Point(255, 39)
        Me.NumericUpDown540.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown540.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown540.Name = "NumericUpDown540"
        Me.NumericUpDown540.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown540.TabIndex = 109
        Me.NumericUpDown540.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown540.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'NumericUpDown541
        '
        Me.NumericUpDown541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown541.Location = New System.Drawing.Point(84, 65)
        Me.NumericUpDown541.Name = "NumericUpDown541"
        Me.NumericUpDown541.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown541.TabIndex = 126
        Me.NumericUpDown541.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown542
        '
        Me.NumericUpDown542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown542.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown542.Location = New System.Drawing.Point(312, 39)
        Me.NumericUpDown542.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown542.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown542.Name = "NumericUpDown542"
        Me.NumericUpDown542.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown542.TabIndex = 110
        Me.NumericUpDown542.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown542.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'NumericUpDown543
        '
        Me.NumericUpDown543.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown543.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown543.Location = New System.Drawing.Point(426, 39)
        Me.NumericUpDown543.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown543.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown543.Name = "NumericUpDown543"
        Me.NumericUpDown543.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown543.TabIndex = 112
        Me.NumericUpDown543.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown543.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'NumericUpDown544
        '
        Me.NumericUpDown544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown544.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown544.Location = New System.Drawing.Point(483, 39)
        Me.NumericUpDown544.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown544.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown544.Name = "NumericUpDown544"
        Me.NumericUpDown544.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown544.TabIndex = 113
        Me.NumericUpDown544.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown544.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label297.Location = New System.Drawing.Point(508, 23)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(40, 13)
        Me.Label297.TabIndex = 123
        Me.Label297.Text = "Point 8"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label298.Location = New System.Drawing.Point(447, 23)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(40, 13)
        Me.Label298.TabIndex = 122
        Me.Label298.Text = "Point 7"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label299.Location = New System.Drawing.Point(386, 23)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(40, 13)
        Me.Label299.TabIndex = 121
        Me.Label299.Text = "Point 6"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label300.Location = New System.Drawing.Point(81, 23)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(40, 13)
        Me.Label300.TabIndex = 116
        Me.Label300.Text = "Point 1"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label301.Location = New System.Drawing.Point(325, 23)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(40, 13)
        Me.Label301.TabIndex = 120
        Me.Label301.Text = "Point 5"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label302.Location = New System.Drawing.Point(142, 23)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(40, 13)
        Me.Label302.TabIndex = 117
        Me.Label302.Text = "Point 2"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label303.Location = New System.Drawing.Point(264, 23)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(40, 13)
        Me.Label303.TabIndex = 119
        Me.Label303.Text = "Point 4"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label304.Location = New System.Drawing.Point(203, 23)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(40, 13)
        Me.Label304.TabIndex = 118
        Me.Label304.Text = "Point 3"
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox24.Controls.Add(Me.Label305)
        Me.GroupBox24.Controls.Add(Me.Label306)
        Me.GroupBox24.Controls.Add(Me.Label307)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown545)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown546)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown547)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown548)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown549)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown550)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown551)
        Me.GroupBox24.Controls.Add(Me.Label308)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown552)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown553)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown554)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown555)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown556)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown557)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown558)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown559)
        Me.GroupBox24.Controls.Add(Me.Label309)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown560)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown561)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown562)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown563)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown564)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown565)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown566)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown567)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown568)
        Me.GroupBox24.Controls.Add(Me.Label310)
        Me.GroupBox24.Controls.Add(Me.Label311)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown569)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown570)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown571)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown572)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown573)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown574)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown575)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown576)
        Me.GroupBox24.Controls.Add(Me.Label312)
        Me.GroupBox24.Controls.Add(Me.Label313)
        Me.GroupBox24.Controls.Add(Me.Label314)
        Me.GroupBox24.Controls.Add(Me.Label315)
        Me.GroupBox24.Controls.Add(Me.Label316)
        Me.GroupBox24.Controls.Add(Me.Label317)
        Me.GroupBox24.Controls.Add(Me.Label318)
        Me.GroupBox24.Controls.Add(Me.Label319)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 63)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox24.TabIndex = 50
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Gear Group 1"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label305.Location = New System.Drawing.Point(6, 119)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(72, 13)
        Me.Label305.TabIndex = 154
        Me.Label305.Text = "TPS 67-100%"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label306.Location = New System.Drawing.Point(6, 93)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(66, 13)
        Me.Label306.TabIndex = 153
        Me.Label306.Text = "TPS 34-66%"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label307.Location = New System.Drawing.Point(6, 67)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(60, 13)
        Me.Label307.TabIndex = 152
        Me.Label307.Text = "TPS 0-33%"
        '
        'NumericUpDown545
        '
        Me.NumericUpDown545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown545.Location = New System.Drawing.Point(483, 117)
        Me.NumericUpDown545.Name = "NumericUpDown545"
        Me.NumericUpDown545.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown545.TabIndex = 151
        Me.NumericUpDown545.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown545.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown546
        '
        Me.NumericUpDown546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown546.Location = New System.Drawing.Point(426, 117)
        Me.NumericUpDown546.Name = "NumericUpDown546"
        Me.NumericUpDown546.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown546.TabIndex = 150
        Me.NumericUpDown546.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown546.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown547
        '
        Me.NumericUpDown547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown547.Location = New System.Drawing.Point(369, 117)
        Me.NumericUpDown547.Name = "NumericUpDown547"
        Me.NumericUpDown547.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown547.TabIndex = 149
        Me.NumericUpDown547.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown547.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown548
        '
        Me.NumericUpDown548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown548.Location = New System.Drawing.Point(312, 117)
        Me.NumericUpDown548.Name = "NumericUpDown548"
        Me.NumericUpDown548.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown548.TabIndex = 148
        Me.NumericUpDown548.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown549
        '
        Me.NumericUpDown549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown549.Location = New System.Drawing.Point(255, 117)
        Me.NumericUpDown549.Name = "NumericUpDown549"
        Me.NumericUpDown549.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown549.TabIndex = 147
        Me.NumericUpDown549.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown550
        '
        Me.NumericUpDown550.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown550.Location = New System.Drawing.Point(198, 117)
        Me.NumericUpDown550.Name = "NumericUpDown550"
        Me.NumericUpDown550.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown550.TabIndex = 146
        Me.NumericUpDown550.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown551
        '
        Me.NumericUpDown551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown551.Location = New System.Drawing.Point(141, 117)
        Me.NumericUpDown551.Name = "NumericUpDown551"
        Me.NumericUpDown551.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown551.TabIndex = 145
        Me.NumericUpDown551.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label308.Location = New System.Drawing.Point(544, 119)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(16, 13)
        Me.Label308.TabIndex = 143
        Me.Label308.Text = "%"
        '
        'NumericUpDown552
        '
        Me.NumericUpDown552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown552.Location = New System.Drawing.Point(84, 117)
        Me.NumericUpDown552.Name = "NumericUpDown552"
        Me.NumericUpDown552.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown552.TabIndex = 144
        Me.NumericUpDown552.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown553
        '
        Me.NumericUpDown553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown553.Location = New System.Drawing.Point(483, 91)
        Me.NumericUpDown553.Name = "NumericUpDown553"
        Me.NumericUpDown553.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown553.TabIndex = 142
        Me.NumericUpDown553.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown553.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown554
        '
        Me.NumericUpDown554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown554.Location = New System.Drawing.Point(426, 91)
        Me.NumericUpDown554.Name = "NumericUpDown554"
        Me.NumericUpDown554.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown554.TabIndex = 141
        Me.NumericUpDown554.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown554.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown555
        '
        Me.NumericUpDown555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown555.Location = New System.Drawing.Point(369, 91)
        Me.NumericUpDown555.Name = "NumericUpDown555"
        Me.NumericUpDown555.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown555.TabIndex = 140
        Me.NumericUpDown555.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown555.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown556
        '
        Me.NumericUpDown556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown556.Location = New System.Drawing.Point(312, 91)
        Me.NumericUpDown556.Name = "NumericUpDown556"
        Me.NumericUpDown556.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown556.TabIndex = 139
        Me.NumericUpDown556.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown557
        '
        Me.NumericUpDown557.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown557.Location = New System.Drawing.Point(255, 91)
        Me.NumericUpDown557.Name = "NumericUpDown557"
        Me.NumericUpDown557.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown557.TabIndex = 138
        Me.NumericUpDown557.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown558
        '
        Me.NumericUpDown558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown558.Location = New System.Drawing.Point(198, 91)
        Me.NumericUpDown558.Name = "NumericUpDown558"
        Me.NumericUpDown558.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown558.TabIndex = 137
        Me.NumericUpDown558.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown559
        '
        Me.NumericUpDown559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown559.Location = New System.Drawing.Point(141, 91)
        Me.NumericUpDown559.Name = "NumericUpDown559"
        Me.NumericUpDown559.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown559.TabIndex = 136
        Me.NumericUpDown559.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label309.Location = New System.Drawing.Point(544, 93)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(16, 13)
        Me.Label309.TabIndex = 134
        Me.Label309.Text = "%"
        '
        'NumericUpDown560
        '
        Me.NumericUpDown560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown560.Location = New System.Drawing.Point(84, 91)
        Me.NumericUpDown560.Name = "NumericUpDown560"
        Me.NumericUpDown560.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown560.TabIndex = 135
        Me.NumericUpDown560.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown561
        '
        Me.NumericUpDown561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown561.Location = New System.Drawing.Point(483, 65)
        Me.NumericUpDown561.Name = "NumericUpDown561"
        Me.NumericUpDown561.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown561.TabIndex = 133
        Me.NumericUpDown561.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown561.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown562
        '
        Me.NumericUpDown562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown562.Location = New System.Drawing.Point(426, 65)
        Me.NumericUpDown562.Name = "NumericUpDown562"
        Me.NumericUpDown562.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown562.TabIndex = 132
        Me.NumericUpDown562.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown562.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown563
        '
        Me.NumericUpDown563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown563.Location = New System.Drawing.Point(369, 65)
        Me.NumericUpDown563.Name = "NumericUpDown563"
        Me.NumericUpDown563.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown563.TabIndex = 131
        Me.NumericUpDown563.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown563.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown564
        '
        Me.NumericUpDown564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown564.Location = New System.Drawing.Point(312, 65)
        Me.NumericUpDown564.Name = "NumericUpDown564"
        Me.NumericUpDown564.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown564.TabIndex = 130
        Me.NumericUpDown564.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown565
        '
        Me.NumericUpDown565.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown565.Location = New System.Drawing.Point(255, 65)
    
    End Sub

End Class
