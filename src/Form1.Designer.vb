Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportExcelFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportExcelFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintIgnitionMap1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintIgnitionMap2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMiscToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPowerJetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPowerValveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DescriptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonitorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadProtectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableReadProtectionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisableReadProtectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.LabelFTconnect = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelAVRconnect = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelSoftwareVer = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ButtonProgram = New System.Windows.Forms.Button()
        Me.LabelProgram = New System.Windows.Forms.Label()
        Me.LabelRead = New System.Windows.Forms.Label()
        Me.ButtonRead = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.NumericUpDown481 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown482 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown483 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown484 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown485 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown486 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown487 = New System.Windows.Forms.NumericUpDown()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.NumericUpDown488 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown489 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown490 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown491 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown492 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown493 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown494 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown495 = New System.Windows.Forms.NumericUpDown()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.NumericUpDown496 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown497 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown498 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown499 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown500 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown501 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown502 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown503 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown504 = New System.Windows.Forms.NumericUpDown()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.NumericUpDown505 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown506 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown507 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown508 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown509 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown510 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown511 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown512 = New System.Windows.Forms.NumericUpDown()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.NumericUpDown513 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown514 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown515 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown516 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown517 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown518 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown519 = New System.Windows.Forms.NumericUpDown()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.NumericUpDown520 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown521 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown522 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown523 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown524 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown525 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown526 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown527 = New System.Windows.Forms.NumericUpDown()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.NumericUpDown528 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown529 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown530 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown531 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown532 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown533 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown534 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown535 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown536 = New System.Windows.Forms.NumericUpDown()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.NumericUpDown537 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown538 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown539 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown540 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown541 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown542 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown543 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown544 = New System.Windows.Forms.NumericUpDown()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label298 = New System.Windows.Forms.Label()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.NumericUpDown545 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown546 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown547 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown548 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown549 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown550 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown551 = New System.Windows.Forms.NumericUpDown()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.NumericUpDown552 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown553 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown554 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown555 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown556 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown557 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown558 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown559 = New System.Windows.Forms.NumericUpDown()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.NumericUpDown560 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown561 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown562 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown563 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown564 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown565 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown566 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown567 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown568 = New System.Windows.Forms.NumericUpDown()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.NumericUpDown569 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown570 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown571 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown572 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown573 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown574 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown575 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown576 = New System.Windows.Forms.NumericUpDown()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.NumericUpDown577 = New System.Windows.Forms.NumericUpDown()
        Me.LabelProgramProgress = New System.Windows.Forms.Label()
        Me.LabelReadProgress = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelFileName = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.LabelDescription = New System.Windows.Forms.Label()
        Me.Misc = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.SmartShift = New System.Windows.Forms.CheckBox()
        Me.KillTime = New System.Windows.Forms.NumericUpDown()
        Me.LabelKillTime = New System.Windows.Forms.Label()
        Me.BoxSparkEnergy = New System.Windows.Forms.GroupBox()
        Me.ChartSparkEnergy = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.HighLevelStop = New System.Windows.Forms.CheckBox()
        Me.LowLevelStop = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MinStartingRpm = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TriggerMode = New System.Windows.Forms.NumericUpDown()
        Me.ShiftLight = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InvertPickupPolarity = New System.Windows.Forms.CheckBox()
        Me.LabelPulsesPerRev = New System.Windows.Forms.Label()
        Me.PulsesPerRev = New System.Windows.Forms.NumericUpDown()
        Me.Advance = New System.Windows.Forms.NumericUpDown()
        Me.MapSwitch = New System.Windows.Forms.CheckBox()
        Me.StaticAngle = New System.Windows.Forms.NumericUpDown()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.SelectedIgnitionMap = New System.Windows.Forms.NumericUpDown()
        Me.DelayComp = New System.Windows.Forms.NumericUpDown()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.GroupBoxTps = New System.Windows.Forms.GroupBox()
        Me.TctMode = New System.Windows.Forms.CheckBox()
        Me.TpsEnable = New System.Windows.Forms.CheckBox()
        Me.ButtonCalibrateTpsClose = New System.Windows.Forms.Button()
        Me.TpsClose = New System.Windows.Forms.NumericUpDown()
        Me.Label371 = New System.Windows.Forms.Label()
        Me.ButtonCalibrateTpsOpen = New System.Windows.Forms.Button()
        Me.TpsOpen = New System.Windows.Forms.NumericUpDown()
        Me.Label370 = New System.Windows.Forms.Label()
        Me.TabIgnMap1 = New System.Windows.Forms.TabPage()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBoxIgnMap1 = New System.Windows.Forms.GroupBox()
        Me.PanelIgn1_G = New System.Windows.Forms.Panel()
        Me.CheckBoxIgn1_G5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIgn1_G4 = New System.Windows.Forms.CheckBox()
        Me.LabelIgn1_G = New System.Windows.Forms.Label()
        Me.CheckBoxIgn1_G3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIgn1_G1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIgn1_G2 = New System.Windows.Forms.CheckBox()
        Me.PanelCopyUpDown1 = New System.Windows.Forms.Panel()
        Me.CopyDownMap1_5to4 = New System.Windows.Forms.Button()
        Me.CopyDownMap1_4to3 = New System.Windows.Forms.Button()
        Me.CopyDownMap1_3to2 = New System.Windows.Forms.Button()
        Me.CopyDownMap1_2to1 = New System.Windows.Forms.Button()
        Me.CopyUpMap1_4to5 = New System.Windows.Forms.Button()
        Me.CopyUpMap1_3to4 = New System.Windows.Forms.Button()
        Me.CopyUpMap1_1to2 = New System.Windows.Forms.Button()
        Me.CopyUpMap1_2to3 = New System.Windows.Forms.Button()
        Me.RevLimit1 = New System.Windows.Forms.NumericUpDown()
        Me.LabelRevLimit1 = New System.Windows.Forms.Label()
        Me.ButtonIgn1Minus = New System.Windows.Forms.Button()
        Me.Label384 = New System.Windows.Forms.Label()
        Me.ButtonIgn1Plus = New System.Windows.Forms.Button()
        Me.CopyMap1ToMap2 = New System.Windows.Forms.Button()
        Me.NrIgnPointsMap1 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabIgnMap2 = New System.Windows.Forms.TabPage()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBoxIgnMap2 = New System.Windows.Forms.GroupBox()
        Me.PanelIgn2_G = New System.Windows.Forms.Panel()
        Me.CheckBoxIgn2_G5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIgn2_G4 = New System.Windows.Forms.CheckBox()
        Me.LabelIgn2_G = New System.Windows.Forms.Label()
        Me.CheckBoxIgn2_G3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIgn2_G1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIgn2_G2 = New System.Windows.Forms.CheckBox()
        Me.PanelCopyUpDown2 = New System.Windows.Forms.Panel()
        Me.CopyDownMap2_5to4 = New System.Windows.Forms.Button()
        Me.CopyDownMap2_4to3 = New System.Windows.Forms.Button()
        Me.CopyDownMap2_3to2 = New System.Windows.Forms.Button()
        Me.CopyDownMap2_2to1 = New System.Windows.Forms.Button()
        Me.CopyUpMap2_4to5 = New System.Windows.Forms.Button()
        Me.CopyUpMap2_3to4 = New System.Windows.Forms.Button()
        Me.CopyUpMap2_2to3 = New System.Windows.Forms.Button()
        Me.CopyUpMap2_1to2 = New System.Windows.Forms.Button()
        Me.RevLimit2 = New System.Windows.Forms.NumericUpDown()
        Me.LabelRevLimit2 = New System.Windows.Forms.Label()
        Me.ButtonIgn2Minus = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ButtonIgn2Plus = New System.Windows.Forms.Button()
        Me.CopyMap2ToMap1 = New System.Windows.Forms.Button()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.NrIgnPointsMap2 = New System.Windows.Forms.NumericUpDown()
        Me.PowerJet = New System.Windows.Forms.TabPage()
        Me.GroupBoxPj2 = New System.Windows.Forms.GroupBox()
        Me.LabelPj2G = New System.Windows.Forms.Label()
        Me.CheckBoxPj2_G3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPj2_G1 = New System.Windows.Forms.CheckBox()
        Me.EnablePj2Pwm = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPj2_G2 = New System.Windows.Forms.CheckBox()
        Me.ChartPj2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Pj2Invert = New System.Windows.Forms.CheckBox()
        Me.GroupBoxPj1 = New System.Windows.Forms.GroupBox()
        Me.LabelPj1G = New System.Windows.Forms.Label()
        Me.CheckBoxPj1_G1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPj1_G2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPj1_G3 = New System.Windows.Forms.CheckBox()
        Me.EnablePj1Pwm = New System.Windows.Forms.CheckBox()
        Me.ChartPj1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Pj1Invert = New System.Windows.Forms.CheckBox()
        Me.PowerValve = New System.Windows.Forms.TabPage()
        Me.GroupBoxPv2 = New System.Windows.Forms.GroupBox()
        Me.LabelPv2G = New System.Windows.Forms.Label()
        Me.CheckBoxPv2_G1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPv2_G2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPv2_G3 = New System.Windows.Forms.CheckBox()
        Me.ChartPv2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.NrPvPoints2 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PvTestEnable = New System.Windows.Forms.CheckBox()
        Me.Deviation = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SetPvClosed = New System.Windows.Forms.Button()
        Me.PvClose = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SetPvOpen = New System.Windows.Forms.Button()
        Me.PvOpen = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.EnablePvMapSwitch = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SelectedPvMap = New System.Windows.Forms.NumericUpDown()
        Me.GroupBoxPv1 = New System.Windows.Forms.GroupBox()
        Me.LabelPv1G = New System.Windows.Forms.Label()
        Me.CheckBoxPv1_G1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPv1_G2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPv1_G3 = New System.Windows.Forms.CheckBox()
        Me.ChartPv1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.NrPvPoints1 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.IgnitionTest = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonIgnitionTest = New System.Windows.Forms.Button()
        Me.EnablePj1 = New System.Windows.Forms.CheckBox()
        Me.LabelReadProtected = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.NumericUpDown481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown482, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown485, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown490, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown498, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown502, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown512, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.NumericUpDown513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown519, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown520, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown521, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown522, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown529, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown535, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown543, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown544, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        CType(Me.NumericUpDown545, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown547, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown550, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown552, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown553, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown554, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown555, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown556, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown559, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown560, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown561, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown563, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown564, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown565, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown566, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown567, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown568, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown569, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown570, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown571, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown572, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown576, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown577, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Misc.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.KillTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxSparkEnergy.SuspendLayout()
        CType(Me.ChartSparkEnergy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.MinStartingRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TriggerMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftLight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PulsesPerRev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Advance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaticAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectedIgnitionMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelayComp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTps.SuspendLayout()
        CType(Me.TpsClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TpsOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabIgnMap1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxIgnMap1.SuspendLayout()
        Me.PanelIgn1_G.SuspendLayout()
        Me.PanelCopyUpDown1.SuspendLayout()
        CType(Me.RevLimit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NrIgnPointsMap1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.TabIgnMap2.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxIgnMap2.SuspendLayout()
        Me.PanelIgn2_G.SuspendLayout()
        Me.PanelCopyUpDown2.SuspendLayout()
        CType(Me.RevLimit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NrIgnPointsMap2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PowerJet.SuspendLayout()
        Me.GroupBoxPj2.SuspendLayout()
        CType(Me.ChartPj2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPj1.SuspendLayout()
        CType(Me.ChartPj1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PowerValve.SuspendLayout()
        Me.GroupBoxPv2.SuspendLayout()
        CType(Me.ChartPv2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NrPvPoints2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Deviation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PvClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PvOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectedPvMap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPv1.SuspendLayout()
        CType(Me.ChartPv1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NrPvPoints1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IgnitionTest.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.DescriptionToolStripMenuItem, Me.MonitorToolStripMenuItem, Me.ReadProtectionToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip1.TabIndex = 37
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem1, Me.ToolStripSeparator1, Me.ExportExcelFileToolStripMenuItem, Me.ImportExcelFileToolStripMenuItem, Me.PrintToolStripMenuItem})
        Me.FileToolStripMenuItem.Enabled = False
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, NrOfControls)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.SaveToolStripMenuItem1.Text = "Save As"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(111, 6)
        '
        'ExportExcelFileToolStripMenuItem
        '
        Me.ExportExcelFileToolStripMenuItem.Name = "ExportExcelFileToolStripMenuItem"
        Me.ExportExcelFileToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ExportExcelFileToolStripMenuItem.Text = "Export Excel File"
        '
        'ImportExcelFileToolStripMenuItem
        '
        Me.ImportExcelFileToolStripMenuItem.Name = "ImportExcelFileToolStripMenuItem"
        Me.ImportExcelFileToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ImportExcelFileToolStripMenuItem.Text = "Import Excel File"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintIgnitionMap1ToolStripMenuItem, Me.PrintIgnitionMap2ToolStripMenuItem, Me.PrintMiscToolStripMenuItem, Me.PrintPowerJetToolStripMenuItem, Me.PrintPowerValveToolStripMenuItem})
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'PrintIgnitionMap1ToolStripMenuItem
        '
        Me.PrintIgnitionMap1ToolStripMenuItem.Name = "PrintIgnitionMap1ToolStripMenuItem"
        Me.PrintIgnitionMap1ToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrintIgnitionMap1ToolStripMenuItem.Text = "Print Ignition Map #1"
        '
        'PrintIgnitionMap2ToolStripMenuItem
        '
        Me.PrintIgnitionMap2ToolStripMenuItem.Name = "PrintIgnitionMap2ToolStripMenuItem"
        Me.PrintIgnitionMap2ToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrintIgnitionMap2ToolStripMenuItem.Text = "Print Ignition Map #2"
        '
        'PrintMiscToolStripMenuItem
        '
        Me.PrintMiscToolStripMenuItem.Name = "PrintMiscToolStripMenuItem"
        Me.PrintMiscToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrintMiscToolStripMenuItem.Text = "Print Misc"
        '
        'PrintPowerJetToolStripMenuItem
        '
        Me.PrintPowerJetToolStripMenuItem.Name = "PrintPowerJetToolStripMenuItem"
        Me.PrintPowerJetToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrintPowerJetToolStripMenuItem.Text = "Print Power Jet"
        '
        'PrintPowerValveToolStripMenuItem
        '
        Me.PrintPowerValveToolStripMenuItem.Name = "PrintPowerValveToolStripMenuItem"
        Me.PrintPowerValveToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrintPowerValveToolStripMenuItem.Text = "Print Power Valve"
        '
        'DescriptionToolStripMenuItem
        '
        Me.DescriptionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem})
        Me.DescriptionToolStripMenuItem.Name = "DescriptionToolStripMenuItem"
        Me.DescriptionToolStripMenuItem.Size = New System.Drawing.Size(79, NrOfControls)
        Me.DescriptionToolStripMenuItem.Text = "Description"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'MonitorToolStripMenuItem
        '
        Me.MonitorToolStripMenuItem.Name = "MonitorToolStripMenuItem"
        Me.MonitorToolStripMenuItem.Size = New System.Drawing.Size(62, NrOfControls)
        Me.MonitorToolStripMenuItem.Text = "Monitor"
        '
        'ReadProtectionToolStripMenuItem
        '
        Me.ReadProtectionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableReadProtectionToolStripMenuItem1, Me.DisableReadProtectionToolStripMenuItem})
        Me.ReadProtectionToolStripMenuItem.Name = "ReadProtectionToolStripMenuItem"
        Me.ReadProtectionToolStripMenuItem.Size = New System.Drawing.Size(103, NrOfControls)
        Me.ReadProtectionToolStripMenuItem.Text = "Read Protection"
        '
        'EnableReadProtectionToolStripMenuItem1
        '
        Me.EnableReadProtectionToolStripMenuItem1.Name = "EnableReadProtectionToolStripMenuItem1"
        Me.EnableReadProtectionToolStripMenuItem1.Size = New System.Drawing.Size(199, 22)
        Me.EnableReadProtectionToolStripMenuItem1.Text = "Enable Read Protection"
        '
        'DisableReadProtectionToolStripMenuItem
        '
        Me.DisableReadProtectionToolStripMenuItem.Name = "DisableReadProtectionToolStripMenuItem"
        Me.DisableReadProtectionToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.DisableReadProtectionToolStripMenuItem.Text = "Disable Read Protection"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, NrOfControls)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'LabelFTconnect
        '
        Me.LabelFTconnect.BackColor = System.Drawing.Color.Salmon
        Me.LabelFTconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFTconnect.Location = New System.Drawing.Point(14, NrOfControls)
        Me.LabelFTconnect.Name = "LabelFTconnect"
        Me.LabelFTconnect.Size = New System.Drawing.Size(100, NrOfControls)
        Me.LabelFTconnect.TabIndex = 21
        Me.LabelFTconnect.Text = "not connected"
        Me.LabelFTconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelFTconnect)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox2.Location = New System.Drawing.Point(412, 29)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Programmer"
        '
        'LabelAVRconnect
        '
        Me.LabelAVRconnect.BackColor = System.Drawing.Color.Salmon
        Me.LabelAVRconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelAVRconnect.Location = New System.Drawing.Point(14, NrOfControls)
        Me.LabelAVRconnect.Name = "LabelAVRconnect"
        Me.LabelAVRconnect.Size = New System.Drawing.Size(100, NrOfControls)
        Me.LabelAVRconnect.TabIndex = 21
        Me.LabelAVRconnect.Text = "not connected"
        Me.LabelAVRconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelAVRconnect)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox3.Location = New System.Drawing.Point(546, 29)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Product"
        '
        'LabelSoftwareVer
        '
        Me.LabelSoftwareVer.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelSoftwareVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSoftwareVer.Location = New System.Drawing.Point(14, NrOfControls)
        Me.LabelSoftwareVer.Name = "LabelSoftwareVer"
        Me.LabelSoftwareVer.Size = New System.Drawing.Size(100, NrOfControls)
        Me.LabelSoftwareVer.TabIndex = 21
        Me.LabelSoftwareVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelSoftwareVer)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox4.Location = New System.Drawing.Point(680, 29)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Firmware"
        '
        'ButtonProgram
        '
        Me.ButtonProgram.Location = New System.Drawing.Point(827, 28)
        Me.ButtonProgram.Name = "ButtonProgram"
        Me.ButtonProgram.Size = New System.Drawing.Size(75, 23)
        Me.ButtonProgram.TabIndex = 52
        Me.ButtonProgram.Text = "Program"
        Me.ButtonProgram.UseVisualStyleBackColor = True
        '
        'LabelProgram
        '
        Me.LabelProgram.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelProgram.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelProgram.Location = New System.Drawing.Point(908, 29)
        Me.LabelProgram.Name = "LabelProgram"
        Me.LabelProgram.Size = New System.Drawing.Size(80, NrOfControls)
        Me.LabelProgram.TabIndex = 22
        Me.LabelProgram.Text = "---"
        Me.LabelProgram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRead
        '
        Me.LabelRead.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelRead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRead.Location = New System.Drawing.Point(908, 58)
        Me.LabelRead.Name = "LabelRead"
        Me.LabelRead.Size = New System.Drawing.Size(80, NrOfControls)
        Me.LabelRead.TabIndex = 53
        Me.LabelRead.Text = "---"
        Me.LabelRead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonRead
        '
        Me.ButtonRead.Location = New System.Drawing.Point(827, 57)
        Me.ButtonRead.Name = "ButtonRead"
        Me.ButtonRead.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRead.TabIndex = 54
        Me.ButtonRead.Text = "Read"
        Me.ButtonRead.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox22.Controls.Add(Me.Label275)
        Me.GroupBox22.Controls.Add(Me.Label276)
        Me.GroupBox22.Controls.Add(Me.Label277)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown481)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown482)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown483)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown484)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown485)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown486)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown487)
        Me.GroupBox22.Controls.Add(Me.Label278)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown488)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown489)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown490)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown491)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown492)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown493)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown494)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown495)
        Me.GroupBox22.Controls.Add(Me.Label279)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown496)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown497)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown498)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown499)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown500)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown501)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown502)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown503)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown504)
        Me.GroupBox22.Controls.Add(Me.Label280)
        Me.GroupBox22.Controls.Add(Me.Label281)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown505)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown506)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown507)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown508)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown509)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown510)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown511)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown512)
        Me.GroupBox22.Controls.Add(Me.Label282)
        Me.GroupBox22.Controls.Add(Me.Label283)
        Me.GroupBox22.Controls.Add(Me.Label284)
        Me.GroupBox22.Controls.Add(Me.Label285)
        Me.GroupBox22.Controls.Add(Me.Label286)
        Me.GroupBox22.Controls.Add(Me.Label287)
        Me.GroupBox22.Controls.Add(Me.Label288)
        Me.GroupBox22.Controls.Add(Me.Label289)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 225)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox22.TabIndex = 156
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Gear Group 2"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label275.Location = New System.Drawing.Point(6, 119)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(72, 13)
        Me.Label275.TabIndex = 154
        Me.Label275.Text = "TPS 67-100%"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label276.Location = New System.Drawing.Point(6, 93)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(66, 13)
        Me.Label276.TabIndex = 153
        Me.Label276.Text = "TPS 34-66%"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label277.Location = New System.Drawing.Point(6, 67)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(60, 13)
        Me.Label277.TabIndex = 152
        Me.Label277.Text = "TPS 0-33%"
        '
        'NumericUpDown481
        '
        Me.NumericUpDown481.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown481.Location = New System.Drawing.Point(483, 117)
        Me.NumericUpDown481.Name = "NumericUpDown481"
        Me.NumericUpDown481.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown481.TabIndex = 151
        Me.NumericUpDown481.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown481.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown482
        '
        Me.NumericUpDown482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown482.Location = New System.Drawing.Point(426, 117)
        Me.NumericUpDown482.Name = "NumericUpDown482"
        Me.NumericUpDown482.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown482.TabIndex = 150
        Me.NumericUpDown482.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown482.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown483
        '
        Me.NumericUpDown483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown483.Location = New System.Drawing.Point(369, 117)
        Me.NumericUpDown483.Name = "NumericUpDown483"
        Me.NumericUpDown483.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown483.TabIndex = 149
        Me.NumericUpDown483.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown483.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown484
        '
        Me.NumericUpDown484.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown484.Location = New System.Drawing.Point(312, 117)
        Me.NumericUpDown484.Name = "NumericUpDown484"
        Me.NumericUpDown484.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown484.TabIndex = 148
        Me.NumericUpDown484.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown485
        '
        Me.NumericUpDown485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown485.Location = New System.Drawing.Point(255, 117)
        Me.NumericUpDown485.Name = "NumericUpDown485"
        Me.NumericUpDown485.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown485.TabIndex = 147
        Me.NumericUpDown485.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown486
        '
        Me.NumericUpDown486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown486.Location = New System.Drawing.Point(198, 117)
        Me.NumericUpDown486.Name = "NumericUpDown486"
        Me.NumericUpDown486.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown486.TabIndex = 146
        Me.NumericUpDown486.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown487
        '
        Me.NumericUpDown487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown487.Location = New System.Drawing.Point(141, 117)
        Me.NumericUpDown487.Name = "NumericUpDown487"
        Me.NumericUpDown487.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown487.TabIndex = 145
        Me.NumericUpDown487.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label278.Location = New System.Drawing.Point(544, 119)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(16, 13)
        Me.Label278.TabIndex = 143
        Me.Label278.Text = "%"
        '
        'NumericUpDown488
        '
        Me.NumericUpDown488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown488.Location = New System.Drawing.Point(84, 117)
        Me.NumericUpDown488.Name = "NumericUpDown488"
        Me.NumericUpDown488.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown488.TabIndex = 144
        Me.NumericUpDown488.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown489
        '
        Me.NumericUpDown489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown489.Location = New System.Drawing.Point(483, 91)
        Me.NumericUpDown489.Name = "NumericUpDown489"
        Me.NumericUpDown489.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown489.TabIndex = 142
        Me.NumericUpDown489.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown489.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown490
        '
        Me.NumericUpDown490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown490.Location = New System.Drawing.Point(426, 91)
        Me.NumericUpDown490.Name = "NumericUpDown490"
        Me.NumericUpDown490.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown490.TabIndex = 141
        Me.NumericUpDown490.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown490.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown491
        '
        Me.NumericUpDown491.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown491.Location = New System.Drawing.Point(369, 91)
        Me.NumericUpDown491.Name = "NumericUpDown491"
        Me.NumericUpDown491.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown491.TabIndex = 140
        Me.NumericUpDown491.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown491.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown492
        '
        Me.NumericUpDown492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown492.Location = New System.Drawing.Point(312, 91)
        Me.NumericUpDown492.Name = "NumericUpDown492"
        Me.NumericUpDown492.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown492.TabIndex = 139
        Me.NumericUpDown492.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown493
        '
        Me.NumericUpDown493.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown493.Location = New System.Drawing.Point(255, 91)
        Me.NumericUpDown493.Name = "NumericUpDown493"
        Me.NumericUpDown493.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown493.TabIndex = 138
        Me.NumericUpDown493.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown494
        '
        Me.NumericUpDown494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown494.Location = New System.Drawing.Point(198, 91)
        Me.NumericUpDown494.Name = "NumericUpDown494"
        Me.NumericUpDown494.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown494.TabIndex = 137
        Me.NumericUpDown494.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown495
        '
        Me.NumericUpDown495.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown495.Location = New System.Drawing.Point(141, 91)
        Me.NumericUpDown495.Name = "NumericUpDown495"
        Me.NumericUpDown495.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown495.TabIndex = 136
        Me.NumericUpDown495.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label279.Location = New System.Drawing.Point(544, 93)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(16, 13)
        Me.Label279.TabIndex = 134
        Me.Label279.Text = "%"
        '
        'NumericUpDown496
        '
        Me.NumericUpDown496.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown496.Location = New System.Drawing.Point(84, 91)
        Me.NumericUpDown496.Name = "NumericUpDown496"
        Me.NumericUpDown496.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown496.TabIndex = 135
        Me.NumericUpDown496.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown497
        '
        Me.NumericUpDown497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown497.Location = New System.Drawing.Point(483, 65)
        Me.NumericUpDown497.Name = "NumericUpDown497"
        Me.NumericUpDown497.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown497.TabIndex = 133
        Me.NumericUpDown497.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown497.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown498
        '
        Me.NumericUpDown498.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown498.Location = New System.Drawing.Point(426, 65)
        Me.NumericUpDown498.Name = "NumericUpDown498"
        Me.NumericUpDown498.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown498.TabIndex = 132
        Me.NumericUpDown498.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown498.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown499
        '
        Me.NumericUpDown499.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown499.Location = New System.Drawing.Point(369, 65)
        Me.NumericUpDown499.Name = "NumericUpDown499"
        Me.NumericUpDown499.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown499.TabIndex = 131
        Me.NumericUpDown499.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown499.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown500
        '
        Me.NumericUpDown500.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown500.Location = New System.Drawing.Point(312, 65)
        Me.NumericUpDown500.Name = "NumericUpDown500"
        Me.NumericUpDown500.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown500.TabIndex = 130
        Me.NumericUpDown500.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
