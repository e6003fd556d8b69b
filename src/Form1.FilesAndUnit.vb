Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim WithEvents printDocument1 As New System.Drawing.Printing.PrintDocument
    Dim pageSetupDialog1 As New PageSetupDialog()
    Dim PrintDialog1 As New PrintDialog()
    ''' <summary>
    ''' Path of the last file saved or opened. Only its file name is shown in LabelFileName, and a
    ''' successful device read clears that label.
    ''' </summary>
    Dim strFilename As String = ""
    Dim cnt As Integer = 0
    Dim rxData(0 To 256) As Byte

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Builds every map editor at run time. DrawPointLabel is given a position 18 px above each
    ''' grid, and each CreateMapLine call adds one row of up-down controls. It returns the row
    ''' object that the rest of the form reads through Rpm, Pv and Tps. Rows sit at fixed offsets
    ''' from ypos: with ypos = 80 the ignition RPM row is at 80 and the angle rows at 100, 118, 136,
    ''' 154 and 172, with TPS5 on top.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim xpos = 90, ypos = 80
        Dim drawigmap As New ClassDrawIgnMap
        drawigmap.DrawPointLabel(GroupBoxIgnMap1, xpos - 3, ypos - 18, NrOfControls)
        Ign1Rpm = CreateMapLine("rpm", GroupBoxIgnMap1, xpos, ypos, NrOfControls)
        Ign1AngleTps5 = CreateMapLine("angle", GroupBoxIgnMap1, xpos, ypos + 18 + 2, NrOfControls)
        Ign1AngleTps4 = CreateMapLine("angle", GroupBoxIgnMap1, xpos, ypos + 36 + 2, NrOfControls)
        Ign1AngleTps3 = CreateMapLine("angle", GroupBoxIgnMap1, xpos, ypos + 54 + 2, NrOfControls)
        Ign1AngleTps2 = CreateMapLine("angle", GroupBoxIgnMap1, xpos, ypos + 72 + 2, NrOfControls)
        Ign1AngleTps1 = CreateMapLine("angle", GroupBoxIgnMap1, xpos, ypos + 90 + 2, NrOfControls)
        ' The TPS column is placed 48 px left of the grid, starts level with the first angle row
        ' and gets five entries, one per angle row.
        Ign1Tps = CreateMapLine("tps", GroupBoxIgnMap1, xpos - 48, ypos + (18 + 2), TpsNrOfControls)
        ' Each ignition map starts with 20 active points and cannot be set below 4.
        NrIgnPointsMap1.Value = NrOfControls
        NrIgnPointsMap1.Minimum = 4

        drawigmap.DrawPointLabel(GroupBoxIgnMap2, xpos - 3, ypos - 18, NrOfControls)
        Ign2Rpm = CreateMapLine("rpm", GroupBoxIgnMap2, xpos, ypos, NrOfControls)
        Ign2AngleTps5 = CreateMapLine("angle", GroupBoxIgnMap2, xpos, ypos + 18 + 2, NrOfControls)
        Ign2AngleTps4 = CreateMapLine("angle", GroupBoxIgnMap2, xpos, ypos + 36 + 2, NrOfControls)
        Ign2AngleTps3 = CreateMapLine("angle", GroupBoxIgnMap2, xpos, ypos + 54 + 2, NrOfControls)
        Ign2AngleTps2 = CreateMapLine("angle", GroupBoxIgnMap2, xpos, ypos + 72 + 2, NrOfControls)
        Ign2AngleTps1 = CreateMapLine("angle", GroupBoxIgnMap2, xpos, ypos + 90 + 2, NrOfControls)
        Ign2Tps = CreateMapLine("tps", GroupBoxIgnMap2, xpos - 48, ypos + (18 + 2), TpsNrOfControls)
        NrIgnPointsMap2.Value = NrOfControls
        NrIgnPointsMap2.Minimum = 4

        xpos = 80
        ypos = 85
        drawigmap.DrawPointLabel(GroupBoxPj1, xpos - 3, ypos - 18, PjNrOfControls)
        Pj1Rpm = CreateMapLine("rpm", GroupBoxPj1, xpos, ypos, PjNrOfControls)
        Pj1PwTps3 = CreateMapLine("pv", GroupBoxPj1, xpos, ypos + 18 + 2, PjNrOfControls)
        Pj1PwTps2 = CreateMapLine("pv", GroupBoxPj1, xpos, ypos + 36 + 2, PjNrOfControls)
        Pj1PwTps1 = CreateMapLine("pv", GroupBoxPj1, xpos, ypos + 54 + 2, PjNrOfControls)
        Pj1Tps = CreateMapLine("tps", GroupBoxPj1, xpos - 48, ypos + (18 + 2), PjTpsNrOfControls)
        ' TPS controls are indexed from 1, and these three rows default to 0, 50 and 100.
        With Pj1Tps
            .Tps(1).Value = 0
            .Tps(2).Value = 50
            .Tps(3).Value = 100
        End With

        xpos = 80
        ypos = 85
        drawigmap.DrawPointLabel(GroupBoxPj2, xpos - 3, ypos - 18, PjNrOfControls)
        Pj2Rpm = CreateMapLine("rpm", GroupBoxPj2, xpos, ypos, PjNrOfControls)
        Pj2PwTps3 = CreateMapLine("pv", GroupBoxPj2, xpos, ypos + 18 + 2, PjNrOfControls)
        Pj2PwTps2 = CreateMapLine("pv", GroupBoxPj2, xpos, ypos + 36 + 2, PjNrOfControls)
        Pj2PwTps1 = CreateMapLine("pv", GroupBoxPj2, xpos, ypos + 54 + 2, PjNrOfControls)
        Pj2Tps = CreateMapLine("tps", GroupBoxPj2, xpos - 48, ypos + (18 + 2), PjTpsNrOfControls)
        With Pj2Tps
            .Tps(1).Value = 0
            .Tps(2).Value = 50
            .Tps(3).Value = 100
        End With

        xpos = 80
        ypos = 85
        drawigmap.DrawPointLabel(GroupBoxPv1, xpos - 3, ypos - 18, PvNrOfControls)
        Pv1Rpm = CreateMapLine("rpm", GroupBoxPv1, xpos, ypos, PvNrOfControls)
        Pv1AngleTps3 = CreateMapLine("pv", GroupBoxPv1, xpos, ypos + 18 + 2, PvNrOfControls)
        Pv1AngleTps2 = CreateMapLine("pv", GroupBoxPv1, xpos, ypos + 36 + 2, PvNrOfControls)
        Pv1AngleTps1 = CreateMapLine("pv", GroupBoxPv1, xpos, ypos + 54 + 2, PvNrOfControls)
        Pv1Tps = CreateMapLine("tps", GroupBoxPv1, xpos - 48, ypos + (18 + 2), PvTpsNrOfControls)
        With Pv1Tps
            .Tps(1).Value = 0
            .Tps(2).Value = 50
            .Tps(3).Value = 100
        End With

        xpos = 80
        ypos = 85
        drawigmap.DrawPointLabel(GroupBoxPv2, xpos - 3, ypos - 18, PvNrOfControls)
        Pv2Rpm = CreateMapLine("rpm", GroupBoxPv2, xpos, ypos, PvNrOfControls)
        Pv2AngleTps3 = CreateMapLine("pv", GroupBoxPv2, xpos, ypos + 18 + 2, PvNrOfControls)
        Pv2AngleTps2 = CreateMapLine("pv", GroupBoxPv2, xpos, ypos + 36 + 2, PvNrOfControls)
        Pv2AngleTps1 = CreateMapLine("pv", GroupBoxPv2, xpos, ypos + 54 + 2, PvNrOfControls)
        Pv2Tps = CreateMapLine("tps", GroupBoxPv2, xpos - 48, ypos + (18 + 2), PvTpsNrOfControls)
        With Pv2Tps
            .Tps(1).Value = 0
            .Tps(2).Value = 50
            .Tps(3).Value = 100
        End With

        xpos = 50
        ypos = 70
        drawigmap.DrawPointLabel(BoxSparkEnergy, xpos - 3, ypos - 18, NrOfSparkControls)
        SparkRpm = CreateMapLine("rpm", BoxSparkEnergy, xpos, ypos, NrOfSparkControls)
        SparkEnergy = CreateMapLine("pv", BoxSparkEnergy, xpos, ypos + 17, NrOfSparkControls)

        ' Spark-energy RPM breakpoints default to 1000 rpm steps: i = 1 gives 8000 and i = 8 gives
        ' 15000.
        With SparkRpm
            For i = 1 To NrOfSparkControls
                .Rpm(i).Value = 7000 + (i * 1000)
            Next i
        End With

        With SparkEnergy
            For i = 1 To NrOfSparkControls
                ' The limits are set before Value because NumericUpDown rejects a Value outside
                ' its Minimum to Maximum range.
                .Pv(i).Minimum = 30
                .Pv(i).Maximum = 120
                .Pv(i).Value = 100
            Next i
        End With

        ' Charts are created before FormLoadInit is set and drawn only afterwards, once every map
        ' row exists.
        ChartInit()
        PjChartInit()
        PvChartInit()
        SparkEnergyChartInit()

        ' Until this flag is 1 the NrPvPoints ValueChanged handlers return at once. The Pv rows
        ' they touch are still Nothing while the form is being built.
        FormLoadInit = 1 'variable to confirm Form init

        DrawIgnChart() 'ChartMode
        PjDrawChart()
        PvDrawChart()
        DrawSparkEnergyChart()

    End Sub

    ''' <summary>
    ''' Refuses to save unless every Control* check returns 0. A return of 1 names the map to fix
    ''' and leaves the file untouched.
    ''' </summary>
    Private Sub SaveToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem1.Click
        If ControlTpsPoints() = 1 Then
            MsgBox("Check TPS points in ignition map #1!", vbOKOnly, "Error!")
        ElseIf ControlRpmPointsMap1() = 1 Then
            MsgBox("Check RPM points in ignition map #1!", vbOKOnly, "Error!")
        ElseIf ControlRpmPointsMap2() = 1 Then
            MsgBox("Check RPM points in ignition map #2!", vbOKOnly, "Error!")
        Else
            ' The file is plain text: the device type, a semicolon, the text of
            ' LabelSoftwareVer, a colon, then the string from CollectCalibration.
            ' OpenToolStripMenuItem_Click splits it on those same two delimiters.
            Dim strData As String = DEVICE_NAME & ";" & LabelSoftwareVer.Text & ":"
            strData = strData & CollectCalibration()
            If strData = Nothing Then
                MsgBox("Nothing to save!", vbOKOnly, "Error!")
                Exit Sub
            End If


            With SaveFileDialog1
                .DefaultExt = "zee"                         'Default file extension
                .FileName = "*.zee"
                .Filter = "*.zee|*.zee"                  'Filter files by extension
                .FilterIndex = 1                            'Index to filter
                .InitialDirectory = ""
                .OverwritePrompt = True                    'Prompt if overwriting
                .Title = "Save .zee File"
                .RestoreDirectory = True                'Restores current directory
            End With

            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                strFilename = SaveFileDialog1.FileName
                LabelFileName.Text = System.IO.Path.GetFileName(strFilename)
                ' False overwrites any existing file instead of appending to it.
                With New StreamWriter(strFilename, False)
                    .Write(strData)
                    .Close()
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads a file in the save handler's format. It checks that both header delimiters exist and
    ''' requires the text before the first ";" to be exactly PDCI-15VT. It then drops everything up
    ''' to the first ":" and passes the rest to ShowCalibration.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Dim strData As String = ""
        Dim ptr As UInteger
        Dim deviceType As String

        ' Cleared at once, so it is empty even when the dialog is cancelled or the file is
        ' rejected.
        flashDataString = ""

        With OpenFileDialog1
            .FileName = "*.zee"
            .Filter = "*.zee|*.zee"              'Filter files by extension
            .FilterIndex = 1                        'Index to filter
            .InitialDirectory = ""
            .Title = "Open .zee File"
            .RestoreDirectory = True                    'Restores current directory
        End With

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            strFilename = OpenFileDialog1.FileName
            LabelFileName.Text = System.IO.Path.GetFileName(strFilename)
            With New StreamReader(strFilename)
                strData = .ReadToEnd
                .Close()
            End With
        End If

        ' A cancelled dialog or an empty file leaves strData empty, and the handler ends with
        ' nothing else changed.
        If strData.Length = 0 Then Exit Sub

        ' Both scanning loops below stop only on their delimiter, so this check keeps them from
        ' running past the end of the string.
        If strData.IndexOf(";"c) < 0 OrElse strData.IndexOf(":"c) < 0 Then
            MsgBox("Incompatible data!", vbOKOnly, "Error!")
            Exit Sub
        End If

        'Remove software version and device type from from file
        ptr = 0
        Do While Not strData.Substring(ptr, 1) = ";"
            ptr = ptr + 1
        Loop

        deviceType = strData.Substring(0, ptr)

        If Not deviceType = DEVICE_NAME Then
            MsgBox("Incompatible data!", vbOKOnly, "Error!")
            Exit Sub
        End If

        ' Example: for "PDCI-15VT;v:ABCD" the semicolon is at index 9 and the colon at index 11,
        ' and "ABCD" is passed on. The first colon always ends the header.
        ptr = 0
        Do While Not strData.Substring(ptr, 1) = ":"
            ptr = ptr + 1
        Loop
        strData = strData.Substring(ptr + 1, strData.Length - (ptr + 1))

        ShowCalibration(strData)

    End Sub

    ''' <summary>
    ''' Writes the on-screen calibration to the device EEPROM byte by byte from address 0. It then
    ''' reads the data back and applies it only if the read-back matches.
    ''' </summary>
    Private Sub ButtonProgram_Click(sender As Object, e As EventArgs) Handles ButtonProgram.Click
        Dim strData As String = ""
        Dim i As UInteger
        Dim j As UInteger
        Dim counter As Byte
        Dim buffer(0 To 2048) As Byte

        ' A value of 1 in the byte at READ_PROTECT_ADDR is treated as read protection, and
        ' programming is refused while it is set.
        AVR_SetAddress(READ_PROTECT_ADDR)
        If AVR_ReadEeprom() = 1 Then
            LabelReadProtected.Visible = True
            MsgBox("Disable read protection before programming.", vbOKOnly, "")
            Exit Sub
        End If

        ' The jump to endsub skips the transfer and only hides the progress bar and restarts the
        ' timer.
        If ftConnectStatus = 0 Then GoTo endsub

        If ControlTpsPoints() = 1 Then
            MsgBox("Check TPS points in ignition map #1!", vbOKOnly, "Error!")
            Exit Sub
        End If
        If ControlRpmPointsMap1() = 1 Then
            MsgBox("Check RPM points in ignition map #1!", vbOKOnly, "Error!")
            Exit Sub
        End If
        If ControlRpmPointsMap2() = 1 Then
            MsgBox("Check RPM points in ignition map #2!", vbOKOnly, "Error!")
            Exit Sub
        End If

        ' Application.DoEvents runs inside the transfer, so the polling timer and all user
        ' controls are stopped first. Otherwise a tick or a click could send commands to the
        ' device mid-write.
        Timer1.Enabled = False

        EnableAllFunctions(False)

        ProgressBar.Value = 0
        ProgressBar.Visible = True

        counter = 0

        'Write CalibrationArray to avr memory
        strData = CollectCalibration()

        ' Each two-character group of the calibration string becomes one byte in dataArray. When
        ' the loop ends, i holds the byte count, one past the last index. A 6-character string
        ' fills indices 0 to 2 and leaves i = 3, which bounds the write loop below.
        For i = 0 To ((strData.Length / 2) - 1)
            dataArray(i) = ConvertStrToDec(strData.Substring((i * 2), 2))
        Next i

        LabelRead.Text = "---"
        LabelRead.BackColor = Color.Gainsboro

        LabelProgram.BackColor = Color.Khaki
        LabelProgram.Text = "programming"
        Application.DoEvents()

        ' The address is set only here and on a retry, so the writes in between take consecutive
        ' addresses from 0.
        AVR_SetAddress(0)

        j = 0

        ' After a failed write the address is reset to j and the same byte is tried again. counter
        ' resets after each success, so three consecutive failures on one byte abort with comErr =
        ' 1.
        Do While j < i
            AVR_WriteEeprom(dataArray(j))

            If comErr = 0 Then
                j = j + 1
                counter = 0
            Else
                AVR_SetAddress(j)
                counter = counter + 1
                If counter = 3 Then
                    comErr = 1
                    Exit Do
                End If
            End If

            ' Progress is the share of bytes written: j = 392 of i = 784 shows 50.
            ProgressBar.Value = CInt((j / i) * 100)
            Application.DoEvents()
        Loop

        If comErr = 1 Then
            GoTo comerror
        End If

        'Verify write cylce
        LabelProgram.BackColor = Color.Gold
        LabelProgram.Text = "verifying"
        Application.DoEvents()

        ' Reads back LAST_AVR_ADDR (784) bytes and compares them as a string with what was written,
        ' so a match also requires the calibration to be that long. Only a match lets
        ' AVR_ApplyNewSettings run.
        If strData = ReadAllEep(LAST_AVR_ADDR) Then
            AVR_ApplyNewSettings()
        Else
            comErr = 1
        End If

' Reached both by the jump after a failed write and by falling through after verification. The
' labels show comErr as it stands here.
comerror:
        If comErr = 0 Then
            LabelProgram.BackColor = Color.LightGreen
            LabelProgram.Text = "ok"
        End If

        If comErr = 1 Then
            LabelProgram.BackColor = Color.Salmon
            LabelProgram.Text = "error"
        End If

        EnableAllFunctions(True)

endsub:
        ProgressBar.Visible = False
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads the calibration from the device twice and accepts it only when both reads are equal,
    ''' then shows it in the map controls.
    ''' </summary>
    Private Sub ButtonRead_Click(sender As Object, e As EventArgs) Handles ButtonRead.Click
        Dim strData As String

        If ftConnectStatus = 0 Then GoTo endsub

        ' The description is read before the read-protection check, so it is shown even when the
        ' read is refused.
        LabelDescription.Text = ReadDescriptionFromAvr()

        AVR_SetAddress(READ_PROTECT_ADDR)
        ' A protected device ends the handler here, before the timer and controls are disabled, so
        ' nothing has to be restored.
        If AVR_ReadEeprom() = 1 Then
            LabelReadProtected.Visible = True
            MsgBox("Read Protected", vbOKOnly, "")
            Exit Sub
        End If

        Timer1.Enabled = False

        EnableAllFunctions(False)

        ProgressBar.Value = 0
        ProgressBar.Visible = True

        LabelProgram.Text = "---"
        LabelProgram.BackColor = Color.Gainsboro

        LabelRead.BackColor = Color.Khaki
        LabelRead.Text = "reading"
        Application.DoEvents()

        strData = ReadAllEep(LAST_AVR_ADDR)

        If comErr = 1 Then
            GoTo comerror
        End If

        'Verify read data integrity
        LabelRead.BackColor = Color.Gold
        LabelRead.Text = "verifying"
        Application.DoEvents()
        ' A second full read must match the first exactly, and any difference counts as a
        ' communication error.
        If Not strData = ReadAllEep(LAST_AVR_ADDR) Then
            comErr = 1
        End If

        If comErr = 0 Then
            LabelDescription.Text = ReadDescriptionFromAvr()
            LabelRead.BackColor = Color.LightGreen
            LabelRead.Text = "ok"
            ' Clears the file name because the maps now hold device data rather than file data.
            LabelFileName.Text = ""
        Else
            GoTo comerror
        End If


comerror:
        If comErr = 1 Then
            LabelRead.BackColor = Color.Salmon
            LabelRead.Text = "error"
        End If

        ' Only a verified read reaches the controls; after an error they keep what they held.
        If comErr = 0 Then ShowCalibration(strData)

        EnableAllFunctions(True)

endsub:
        ProgressBar.Visible = False
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Polls the link on every tick. It first opens the FTDI device, then checks that it is still
    ''' present and waits for CTS before identifying the ignition unit. Last, it updates the status
    ''' boxes and buttons.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim ftTemp As FT_STATUS
        Dim txt As String

        ' A failed connect or a lost link goes straight to end_tmr, so the status boxes show it.
        If ftConnectStatus = 0 Then
            AVR_FT_Connect()
            If comErr = 1 Then GoTo end_tmr
            Call AVR_SetRTS(0)
        Else
            ftTemp = FT_GetStatus(ftHandle, rxSize, txSize, bW)
            ' Any nonzero status from FT_GetStatus counts as a lost link. Both connection flags
            ' drop to 0, so the next tick reconnects from the start.
            If Not ftTemp = 0 Then
                ftConnectStatus = 0
                avrConnectStatus = 0
                GoTo end_tmr
            End If
        End If

        ' With CTS low, avrConnectStatus drops to 0, a single zero byte is sent and the status boxes
        ' show it. Once a unit is identified, later ticks stop here and do not query it again.
        If AVR_GetCTS() = 0 Then
            avrConnectStatus = 0
            txt = Chr(0)
            FT_Write(ftHandle, txt, 1, bW)
            GoTo end_tmr
        Else
            If avrConnectStatus = 1 Then Exit Sub
        End If

        ' Stale bytes in the receive buffer are discarded so the identification reply is read from
        ' a clean start.
        If Not FT_Purge(ftHandle, D2XX_mod.FT_PURGE_RX) = 0 Then
            comErr = 1
            GoTo end_tmr
        End If

        AVR_SetAddress(READ_PROTECT_ADDR)
        If AVR_ReadEeprom() = 1 Then
            LabelReadProtected.Visible = True
        End If

        '*begin CONNECT-----------------------------------------------------------------------------
        EnableAllFunctions(False)
        ' User controls are locked during identification. Its result is shown below from
        ' AvrDeviceVerTxt and AvrSoftwareVer, and failure is reported through comErr.
        AVR_ReadDeviceIdent()
        EnableAllFunctions(True)
        If comErr = 1 Then
            avrConnectStatus = 0
        Else
            avrConnectStatus = 1
        End If

        '*end CONNECT-------------------------------------------------------------------------------

end_tmr:
        If ftConnectStatus = 0 Then
            FileToolStripMenuItem.Enabled = False
            LabelFTconnect.BackColor = Color.Salmon
            LabelFTconnect.Text = "not connected"
        End If

        If ftConnectStatus = 1 Then
            FileToolStripMenuItem.Enabled = True
            LabelFTconnect.BackColor = Color.LightGreen
            LabelFTconnect.Text = "connected"
        End If

        If avrConnectStatus = 0 Then
            LabelAVRconnect.BackColor = Color.Salmon
            LabelAVRconnect.Text = "not connected"
            LabelSoftwareVer.BackColor = Color.Gainsboro
            LabelSoftwareVer.Text = ""
            ButtonRead.Enabled = False
            ButtonProgram.Enabled = False
            AvrDeviceVerTxt = ""
            AvrSoftwareVer = ""
            LabelProgram.Text = ""
            LabelRead.Text = ""
            LabelProgram.BackColor = Color.Gainsboro
            LabelRead.BackColor = Color.Gainsboro
            LabelReadProtected.Visible = False
            ReadProtectionToolStripMenuItem.Enabled = False
        End If

        If avrConnectStatus = 1 Then
            LabelAVRconnect.BackColor = Color.SkyBlue

            ' Only a unit reporting PDCI-15VT gets read, program and read-protection access.
            ' Calibration files require the same type.
            If AvrDeviceVerTxt = DEVICE_NAME Then
                LabelAVRconnect.Text = AvrDeviceVerTxt
                ButtonRead.Enabled = True
                ButtonProgram.Enabled = True
                ReadProtectionToolStripMenuItem.Enabled = True
            End If

            If Not AvrDeviceVerTxt = DEVICE_NAME Then
                LabelAVRconnect.Text = "not supported"
                ButtonRead.Enabled = False
                ButtonProgram.Enabled = False
                ReadProtectionToolStripMenuItem.Enabled = False
            End If

            LabelSoftwareVer.BackColor = Color.SkyBlue
            LabelSoftwareVer.Text = AvrSoftwareVer
        End If
    End Sub

    ''' <summary>
    ''' Locks or unlocks both transfer buttons, the map tabs, the menu and IgnitionTest together.
    ''' This way a transfer cannot be started twice and the maps cannot be edited during one.
    ''' </summary>
    Public Sub EnableAllFunctions(ByVal _Enable As Boolean)
        If _Enable = False Then
            ButtonProgram.Enabled = False
            ButtonRead.Enabled = False
            TabControl.Enabled = False
            MenuStrip1.Enabled = False
            IgnitionTest.Enabled = False
        End If
        If _Enable = True Then
            ButtonProgram.Enabled = True
            ButtonRead.Enabled = True
            TabControl.Enabled = True
            MenuStrip1.Enabled = True
            IgnitionTest.Enabled = True
        End If
    End Sub

    Private Sub ConnectToolStripMenuItem_Click(sender As Object, e As EventArgs)
        FormMonitor.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        FormAbout.Show()
    End Sub

    ''' <summary>
    ''' The TPS calibration windows open only while a unit is identified.
    ''' </summary>
    Private Sub ButtonCalibrateTpsClose_Click(sender As Object, e As EventArgs) Handles ButtonCalibrateTpsClose.Click
        If avrConnectStatus = 1 Then
            FormCalibrateTpsClose.Show()
        End If
    End Sub

    Private Sub ButtonCalibrateTpsOpen_Click(sender As Object, e As EventArgs) Handles ButtonCalibrateTpsOpen.Click
        If avrConnectStatus = 1 Then
            FormCalibrateTpsOpen.Show()
        End If
    End Sub

    ''' <summary>
    ''' Enables the first NrPvPoints1.Value columns of power-valve map 1, disables the rest and
    ''' redraws the chart. The loop runs from 11 down to Value + 1 and skips 11, so only indices 10
    ''' and below change. Value = 6 disables 10 to 7 and enables 1 to 6, while Value = 10 disables
    ''' none.
    ''' </summary>
    Private Sub NrPvPoints1_ValueChanged(sender As Object, e As EventArgs) Handles NrPvPoints1.ValueChanged
        If FormLoadInit = 0 Then Exit Sub

        Dim t As Integer = NrPvPoints1.Value + 1
        For i = 11 To t Step -1
            If i < 11 Then
                With Pv1Rpm
                    .Rpm(i).Enabled = False
                End With

                With Pv1AngleTps1
                    .Pv(i).Enabled = False
                End With

                With Pv1AngleTps2
                    .Pv(i).Enabled = False
                End With

                With Pv1AngleTps3
                    .Pv(i).Enabled = False
                End With
            End If
        Next

        For i = 1 To CInt(NrPvPoints1.Value)
            With Pv1Rpm
                .Rpm(i).Enabled = True
            End With

            With Pv1AngleTps1
                .Pv(i).Enabled = True
            End With

            With Pv1AngleTps2
                .Pv(i).Enabled = True
            End With

            With Pv1AngleTps3
                .Pv(i).Enabled = True
            End With

            Pv1AngleTps3.Pv(i).Enabled = True
        Next

        PvDrawChart()
    End Sub

    ''' <summary>
    ''' Same column rule as NrPvPoints1_ValueChanged, applied to the rows of power-valve map 2.
    ''' </summary>
    Private Sub NrPvPoints2_ValueChanged(sender As Object, e As EventArgs) Handles NrPvPoints2.ValueChanged
        If FormLoadInit = 0 Then Exit Sub

        Dim t As Integer = NrPvPoints2.Value + 1
        For i = 11 To t Step -1
            If i < 11 Then
                With Pv2Rpm
                    .Rpm(i).Enabled = False
                End With

                With Pv2AngleTps1
                    .Pv(i).Enabled = False
                End With

                With Pv2AngleTps2
                    .Pv(i).Enabled = False
                End With

                With Pv2AngleTps3
                    .Pv(i).Enabled = False
                End With
            End If
        Next

        For i = 1 To CInt(NrPvPoints2.Value)
            With Pv2Rpm
                .Rpm(i).Enabled = True
            End With

            With Pv2AngleTps1
                .Pv(i).Enabled = True
            End With

            With Pv2AngleTps2
                .Pv(i).Enabled = True
            End With

            With Pv2AngleTps3
                .Pv(i).Enabled = True
            End With

            Pv2AngleTps3.Pv(i).Enabled = True
        Next

        PvDrawChart()
    End Sub
End Class
