''' <summary>
''' Runs the main window's read, program and service functions against the bench unit and checks
''' both the window and the unit's memory. Read and Program click their buttons inside Answering
''' with no answers, so they return every message shown and cancel any modal window; an empty list
''' means the operation showed nothing. Filling pass 2 before a read and then checking pass 1 shows
''' that the read replaced what the editors held.
''' </summary>
Public Class UnitTests
    Private Shared Function Read(f As Form1) As List(Of String)
        Return Answering(Sub() f.ButtonRead.PerformClick())
    End Function

    Private Shared Function Program(f As Form1) As List(Of String)
        Return Answering(Sub() f.ButtonProgram.PerformClick())
    End Function

    <Fact>
    Sub ReadOfTheErasedUnitReportsValuesOutsideLimits()
        Run(Sub(f)
                ' The bench starts erased, so the values read fall outside the editors' limits;
                ' the read still ends with ok after the warning.
                Assert.Equal({"Some data points exceeds limits."}, Read(f))
                Assert.Equal("ok", f.LabelRead.Text)
            End Sub)
    End Sub

    <Fact>
    Sub ProgramThenReadGivesTheCalibrationBack()
        Run(Sub(f)
                CalibrationFileTests.Fill(f, 1)
                Assert.Empty(Program(f))
                Assert.Equal("ok", f.LabelProgram.Text)
                ' CollectCalibration gives the calibration as two uppercase hex digits per byte,
                ' and after programming it must equal the first LAST_AVR_ADDR bytes of the unit's
                ' EEPROM. The unit's applied settings must then match the whole EEPROM.
                Assert.Equal(CollectCalibration(), String.Concat(UnitEeprom.Take(LAST_AVR_ADDR).Select(Function(b) b.ToString("X2"))))
                Assert.Equal(UnitEeprom, UnitAppliedSettings)
                ' Overwriting the editors with pass 2 before reading proves that the read put pass
                ' 1 back.
                CalibrationFileTests.Fill(f, 2)
                Assert.Empty(Read(f))
                CalibrationFileTests.AssertFilled(f, 1)

                ' The second pass differs from the first, so the maps keep what they held.
                CalibrationFileTests.Fill(f, 2)
                ' Changing EEPROM byte 0 when the label turns to verifying makes the second read
                ' differ from the first.
                AddHandler f.LabelRead.TextChanged, Sub() If f.LabelRead.Text = "verifying" Then UnitEeprom(0) = 0
                Assert.Empty(Read(f))
                Assert.Equal("error", f.LabelRead.Text)
                Assert.Equal(32D, f.Ign2AngleTps5.Angle(1).Value)
            End Sub)
    End Sub

    <Fact>
    Sub ProgramRefusesPointsThatDoNotRise()
        Run(Sub(f)
                ' Two equal RPM points are refused before anything is written, so byte 0 keeps the
                ' erased value &HFF.
                f.Ign2Rpm.Rpm(2).Value = f.Ign2Rpm.Rpm(1).Value
                Assert.Equal({"Check RPM points in ignition map #2!"}, Program(f))
                Assert.Equal(CByte(&HFF), UnitEeprom(0))
            End Sub)
    End Sub

    <Fact>
    Sub ReadProtectionMakesReadAndProgramRefuseUntilDisabled()
        Run(Sub(f)
                CalibrationFileTests.Fill(f, 1)
                Assert.Empty(Program(f))
                ' Yes confirms the warning; the unit then holds 1 at the read-protect address and
                ' the window shows the protected label.
                Assert.Equal({"Reading data from the CDI will be disabled."}, Answering(Sub() f.EnableReadProtectionToolStripMenuItem1.PerformClick(), Yes))
                Assert.Equal(CByte(1), UnitEeprom(READ_PROTECT_ADDR))
                Assert.True(f.LabelReadProtected.Visible)
                Assert.Equal({"Read Protected"}, Read(f))
                ' While the unit is protected, both reading and programming stop with a message.
                Assert.Equal({"Disable read protection before programming."}, Program(f))

                ' Disabling protection is confirmed with Yes and clears the byte; afterwards
                ' programming and reading work again and bring pass 1 back.
                Assert.Equal({"All data stored in the CDI will be erased."}, Answering(Sub() f.DisableReadProtectionToolStripMenuItem.PerformClick(), Yes))
                Assert.Equal(CByte(0), UnitEeprom(READ_PROTECT_ADDR))
                Assert.False(f.LabelReadProtected.Visible)
                Assert.Empty(Program(f))
                Assert.Empty(Read(f))
                CalibrationFileTests.AssertFilled(f, 1)
            End Sub)
    End Sub

    <Fact>
    Sub MonitorShowsTheUnitsLiveValues()
        Run(Sub(f)
                ' Bytes 0 and 1 hold the RPM low byte first: &HAC + &HD * 256 = 172 + 3328 = 3500.
                ' Byte 2 holds the angle in tenths, so 235 is shown as 23.5.
                UnitLiveData(0) = &HAC ' 3500 rpm
                UnitLiveData(1) = &HD
                UnitLiveData(2) = 235
                UnitLiveData(5) = 42
                UnitLiveData(13) = 1
                f.MonitorToolStripMenuItem.PerformClick()
                Dim monitor = Global.DalveLin.My.MyProject.Forms.FormMonitor
                Raise(monitor, "Timer1_Tick")
                Assert.Equal("3500", monitor.LabelRpm.Text)
                Assert.Equal("23.5", monitor.LabelIgnAngle.Text)
                Assert.Equal("42", monitor.LabelTps.Text)
                Assert.Equal("#1", monitor.LabelIgnMap.Text)
                Assert.Equal("REV LIMIT", monitor.LabelRevLimit.Text)
                ' The main window stays disabled while the monitor is open, and the monitor's exit
                ' button enables it again.
                Assert.False(f.Enabled)
                monitor.Button_Exit.PerformClick()
                Assert.True(f.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub PvDialogsTryAPositionThenKeepItOrRollItBack()
        Run(Sub(f)
                f.TabControl.SelectedTab = f.PowerValve
                ' The unit starts with 300 as the closed position, stored low byte first: &H2C + 1
                ' * 256 = 300.
                UnitEeprom(PV_CLOSED_ADDR) = &H2C ' 300
                UnitEeprom(PV_CLOSED_ADDR + 1) = &H1
                f.PvClose.Value = 250
                f.SetPvClosed.PerformClick()
                Dim closed = Global.DalveLin.My.MyProject.Forms.FormPvClosed
                ' Opening the dialog already writes the main window's 250 to the unit, and Test
                ' then writes the dialog's 320.
                Assert.Equal(250, UnitEeprom(PV_CLOSED_ADDR) + UnitEeprom(PV_CLOSED_ADDR + 1) * 256)
                closed.ClosePosition.Value = 320
                closed.ButtonTest.PerformClick()
                Assert.Equal(320, UnitEeprom(PV_CLOSED_ADDR) + UnitEeprom(PV_CLOSED_ADDR + 1) * 256)
                closed.ButtonCancel.PerformClick()
                ' Cancel puts back the 300 the unit held before the dialog and leaves the main
                ' window at 250; exactly two command bytes reached the unit.
                Assert.Equal(300, UnitEeprom(PV_CLOSED_ADDR) + UnitEeprom(PV_CLOSED_ADDR + 1) * 256)
                Assert.Equal(250D, f.PvClose.Value)
                Assert.Equal(New Byte() {1, 7}, UnitCommands.ToArray())

                f.PvOpen.Value = 900
                f.SetPvOpen.PerformClick()
                Dim opened = Global.DalveLin.My.MyProject.Forms.FormPvOpen
                opened.OpenPosition.Value = 950
                opened.ButtonTest.PerformClick()
                ' OK keeps the tested 950 in the unit and copies it into the main window.
                opened.ButtonOk.PerformClick()
                Assert.Equal(950, UnitEeprom(PV_OPEN_ADDR) + UnitEeprom(PV_OPEN_ADDR + 1) * 256)
                Assert.Equal(950D, f.PvOpen.Value)
                Assert.True(f.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub TpsCalibrationTakesTheSensorReadingOnOkOnly()
        Run(Sub(f)
                f.TabControl.SelectedTab = f.Misc
                f.TpsEnable.Checked = True
                ' The calibration dialog disables the main window until the dialog closes.
                f.ButtonCalibrateTpsClose.PerformClick()
                Dim closed = Global.DalveLin.My.MyProject.Forms.FormCalibrateTpsClose
                Assert.False(f.Enabled)
                Raise(closed, "Timer1_Tick")
                ' The dialog's timer shows the live sensor reading, and OK copies that reading
                ' into TpsClose.
                Assert.Equal("500 mV", closed.LabelTpsValue.Text)
                closed.ButtonOk.PerformClick()
                Assert.Equal(500D, f.TpsClose.Value)
                Assert.True(f.Enabled)

                UnitLiveData(15) = &H84 ' 900 mV, throttle open
                UnitLiveData(16) = &H3
                f.ButtonCalibrateTpsOpen.PerformClick()
                Dim opened = Global.DalveLin.My.MyProject.Forms.FormCalibrateTpsOpen
                Raise(opened, "Timer1_Tick")
                ' Cancel leaves TpsOpen without the new reading; a second dialog closed with OK
                ' takes 900 and leaves TpsClose alone.
                opened.ButtonCancel.PerformClick()
                Assert.NotEqual(900D, f.TpsOpen.Value)
                f.ButtonCalibrateTpsOpen.PerformClick()
                opened = Global.DalveLin.My.MyProject.Forms.FormCalibrateTpsOpen
                Raise(opened, "Timer1_Tick")
                opened.ButtonOk.PerformClick()
                Assert.Equal(900D, f.TpsOpen.Value)
                Assert.Equal(500D, f.TpsClose.Value)
            End Sub)
    End Sub

    <Fact>
    Sub IgnitionTestReachesTheUnit()
        Run(Sub(f)
                f.ButtonIgnitionTest.PerformClick()
                ' The ignition test sends a single command, the byte 0, to the unit.
                Assert.Equal(New Byte() {0}, UnitCommands.ToArray())
            End Sub)
    End Sub
End Class
