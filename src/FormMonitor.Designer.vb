<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMonitor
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMonitor))
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelRpm = New System.Windows.Forms.Label()
        Me.LabelIgnAngle = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelRevLimit = New System.Windows.Forms.Label()
        Me.LabelTps = New System.Windows.Forms.Label()
        Me.LabelTps1 = New System.Windows.Forms.Label()
        Me.LabelIgnMap = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelPowerJet1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelShiftLight = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelPvErr = New System.Windows.Forms.Label()
        Me.LabelPvAngle = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelPowerJet2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LabelTps2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelPvMap = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button_Exit
        '
        Me.Button_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Exit.Location = New System.Drawing.Point(268, 301)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(88, 23)
        Me.Button_Exit.TabIndex = 45
        Me.Button_Exit.Text = "Exit"
        Me.Button_Exit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(83, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 24)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "RPM:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(46, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 24)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "IGNITION:"
        '
        'LabelRpm
        '
        Me.LabelRpm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelRpm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRpm.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRpm.ForeColor = System.Drawing.Color.Blue
        Me.LabelRpm.Location = New System.Drawing.Point(145, 35)
        Me.LabelRpm.Name = "LabelRpm"
        Me.LabelRpm.Size = New System.Drawing.Size(80, 30)
        Me.LabelRpm.TabIndex = 49
        Me.LabelRpm.Text = "0"
        Me.LabelRpm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelIgnAngle
        '
        Me.LabelIgnAngle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelIgnAngle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelIgnAngle.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelIgnAngle.ForeColor = System.Drawing.Color.Blue
        Me.LabelIgnAngle.Location = New System.Drawing.Point(145, 65)
        Me.LabelIgnAngle.Name = "LabelIgnAngle"
        Me.LabelIgnAngle.Size = New System.Drawing.Size(80, 30)
        Me.LabelIgnAngle.TabIndex = 52
        Me.LabelIgnAngle.Text = "0"
        Me.LabelIgnAngle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(231, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 17)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "[deg]"
        '
        'LabelRevLimit
        '
        Me.LabelRevLimit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRevLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevLimit.ForeColor = System.Drawing.Color.Red
        Me.LabelRevLimit.Location = New System.Drawing.Point(268, 43)
        Me.LabelRevLimit.Name = "LabelRevLimit"
        Me.LabelRevLimit.Size = New System.Drawing.Size(85, 22)
        Me.LabelRevLimit.TabIndex = 62
        Me.LabelRevLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTps
        '
        Me.LabelTps.BackColor = System.Drawing.Color.Khaki
        Me.LabelTps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTps.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelTps.ForeColor = System.Drawing.Color.Black
        Me.LabelTps.Location = New System.Drawing.Point(145, 143)
        Me.LabelTps.Name = "LabelTps"
        Me.LabelTps.Size = New System.Drawing.Size(60, 22)
        Me.LabelTps.TabIndex = 72
        Me.LabelTps.Text = "100"
        Me.LabelTps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTps1
        '
        Me.LabelTps1.AutoSize = True
        Me.LabelTps1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelTps1.Location = New System.Drawing.Point(97, 147)
        Me.LabelTps1.Name = "LabelTps1"
        Me.LabelTps1.Size = New System.Drawing.Size(41, 16)
        Me.LabelTps1.TabIndex = 73
        Me.LabelTps1.Text = "TPS:"
        '
        'LabelIgnMap
        '
        Me.LabelIgnMap.BackColor = System.Drawing.Color.Khaki
        Me.LabelIgnMap.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelIgnMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelIgnMap.ForeColor = System.Drawing.Color.Black
        Me.LabelIgnMap.Location = New System.Drawing.Point(145, 241)
        Me.LabelIgnMap.Name = "LabelIgnMap"
        Me.LabelIgnMap.Size = New System.Drawing.Size(60, 22)
        Me.LabelIgnMap.TabIndex = 75
        Me.LabelIgnMap.Text = "#1"
        Me.LabelIgnMap.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(68, 245)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 16)
        Me.Label6.TabIndex = 74
        Me.Label6.Text = "Ign. map:"
        '
        'LabelPowerJet1
        '
        Me.LabelPowerJet1.BackColor = System.Drawing.Color.Khaki
        Me.LabelPowerJet1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPowerJet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPowerJet1.ForeColor = System.Drawing.Color.Black
        Me.LabelPowerJet1.Location = New System.Drawing.Point(145, 165)
        Me.LabelPowerJet1.Name = "LabelPowerJet1"
        Me.LabelPowerJet1.Size = New System.Drawing.Size(60, 22)
        Me.LabelPowerJet1.TabIndex = 77
        Me.LabelPowerJet1.Text = "0"
        Me.LabelPowerJet1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(48, 169)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 16)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "Power Jet 1:"
        '
        'LabelShiftLight
        '
        Me.LabelShiftLight.BackColor = System.Drawing.Color.Khaki
        Me.LabelShiftLight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelShiftLight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelShiftLight.ForeColor = System.Drawing.Color.Black
        Me.LabelShiftLight.Location = New System.Drawing.Point(145, 209)
        Me.LabelShiftLight.Name = "LabelShiftLight"
        Me.LabelShiftLight.Size = New System.Drawing.Size(60, 22)
        Me.LabelShiftLight.TabIndex = 79
        Me.LabelShiftLight.Text = "OFF"
        Me.LabelShiftLight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(60, 213)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 16)
        Me.Label7.TabIndex = 78
        Me.Label7.Text = "Shift Light:"
        '
        'LabelPvErr
        '
        Me.LabelPvErr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPvErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPvErr.ForeColor = System.Drawing.Color.Red
        Me.LabelPvErr.Location = New System.Drawing.Point(268, 103)
        Me.LabelPvErr.Name = "LabelPvErr"
        Me.LabelPvErr.Size = New System.Drawing.Size(85, 22)
        Me.LabelPvErr.TabIndex = 82
        Me.LabelPvErr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPvAngle
        '
        Me.LabelPvAngle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPvAngle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPvAngle.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPvAngle.ForeColor = System.Drawing.Color.Blue
        Me.LabelPvAngle.Location = New System.Drawing.Point(145, 95)
        Me.LabelPvAngle.Name = "LabelPvAngle"
        Me.LabelPvAngle.Size = New System.Drawing.Size(80, 30)
        Me.LabelPvAngle.TabIndex = 81
        Me.LabelPvAngle.Text = "0"
        Me.LabelPvAngle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(83, 100)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 24)
        Me.Label9.TabIndex = 80
        Me.Label9.Text = "PV:"
        '
        'LabelPowerJet2
        '
        Me.LabelPowerJet2.BackColor = System.Drawing.Color.Khaki
        Me.LabelPowerJet2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPowerJet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPowerJet2.ForeColor = System.Drawing.Color.Black
        Me.LabelPowerJet2.Location = New System.Drawing.Point(145, 187)
        Me.LabelPowerJet2.Name = "LabelPowerJet2"
        Me.LabelPowerJet2.Size = New System.Drawing.Size(60, 22)
        Me.LabelPowerJet2.TabIndex = 84
        Me.LabelPowerJet2.Text = "0"
        Me.LabelPowerJet2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(48, 191)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 16)
        Me.Label11.TabIndex = 83
        Me.Label11.Text = "Power Jet 2:"
        '
        'LabelTps2
        '
        Me.LabelTps2.AutoSize = True
        Me.LabelTps2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelTps2.Location = New System.Drawing.Point(211, 146)
        Me.LabelTps2.Name = "LabelTps2"
        Me.LabelTps2.Size = New System.Drawing.Size(28, 17)
        Me.LabelTps2.TabIndex = 85
        Me.LabelTps2.Text = "[%]"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(211, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 17)
        Me.Label13.TabIndex = 86
        Me.Label13.Text = "[%]"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(211, 190)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 17)
        Me.Label14.TabIndex = 87
        Me.Label14.Text = "[%]"
        '
        'LabelPvMap
        '
        Me.LabelPvMap.BackColor = System.Drawing.Color.Khaki
        Me.LabelPvMap.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPvMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPvMap.ForeColor = System.Drawing.Color.Black
        Me.LabelPvMap.Location = New System.Drawing.Point(145, 263)
        Me.LabelPvMap.Name = "LabelPvMap"
        Me.LabelPvMap.Size = New System.Drawing.Size(60, 22)
        Me.LabelPvMap.TabIndex = 89
        Me.LabelPvMap.Text = "#1"
        Me.LabelPvMap.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(74, 267)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 16)
        Me.Label16.TabIndex = 88
        Me.Label16.Text = "PV map:"
        '
        'FormMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 336)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelPvMap)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.LabelTps2)
        Me.Controls.Add(Me.LabelPowerJet2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LabelPvErr)
        Me.Controls.Add(Me.LabelPvAngle)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LabelShiftLight)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LabelPowerJet1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelIgnMap)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LabelTps1)
        Me.Controls.Add(Me.LabelTps)
        Me.Controls.Add(Me.LabelRevLimit)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelIgnAngle)
        Me.Controls.Add(Me.LabelRpm)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_Exit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormMonitor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Monitor - JALVEZO Performance Ignition Systems"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelRpm As System.Windows.Forms.Label
    Friend WithEvents LabelIgnAngle As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelRevLimit As System.Windows.Forms.Label
    Friend WithEvents LabelTps As System.Windows.Forms.Label
    Friend WithEvents LabelTps1 As System.Windows.Forms.Label
    Friend WithEvents LabelIgnMap As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelPowerJet1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelShiftLight As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelPvErr As System.Windows.Forms.Label
    Friend WithEvents LabelPvAngle As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelPowerJet2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelTps2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelPvMap As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
