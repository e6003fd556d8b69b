''' <summary>
''' Checks the main window as Run leaves it after showing it and polling the link once. The first
''' test covers the five tabs, the editors placed in each map's group box, the initial chart series,
''' and the labels and menus the poll sets from the bench's cable and unit state. The second test
''' changes the bench between manual Timer1_Tick calls to step through an unsupported device, a
''' read-protected unit, an unpowered unit and a missing cable.
''' </summary>
Public Class StartTests
    <Fact>
    Sub WindowOpensWithItsTabsEditorsAndCharts()
        Run(Sub(f)
                Assert.Equal({"Ignition Map #1", "Ignition Map #2", "Power Jet", "Power Valve", "Misc"}, f.TabControl.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
                ' Editor arrays may hold Nothing slots, so only existing controls parented to the
                ' group are counted: 20 RPM columns, 5 TPS rows and 10 power valve points.
                Assert.Equal(20, f.Ign1Rpm.Rpm.Count(Function(c) c IsNot Nothing AndAlso c.Parent Is f.GroupBoxIgnMap1))
                Assert.Equal(5, f.Ign2Tps.Tps.Count(Function(c) c IsNot Nothing AndAlso c.Parent Is f.GroupBoxIgnMap2))
                Assert.Equal(10, f.Pv2AngleTps1.Pv.Count(Function(c) c IsNot Nothing AndAlso c.Parent Is f.GroupBoxPv2))
                Assert.Equal(22, f.Chart1.Series(4).Points.Count)
                Assert.Equal("TPS 25%", f.Chart2.Series(1).Name)
                Assert.Equal(12, f.ChartPj1.Series(2).Points.Count)
                Assert.Equal(12, f.ChartPv2.Series(0).Points.Count)
                Assert.Equal(10, f.ChartSparkEnergy.Series(0).Points.Count)
            End Sub)
    End Sub

    <Fact>
    Sub LinkPollingShowsCableUnitAndFirmware()
        Run(Sub(f)
                Assert.Equal("connected", f.LabelFTconnect.Text)
                Assert.Equal("PDCI-15VT", f.LabelAVRconnect.Text)
                Assert.Equal("v1.05", f.LabelSoftwareVer.Text)
                ' A successful first poll enables the File menu and the read button and hides the
                ' read-protection label.
                Assert.True(f.FileToolStripMenuItem.Enabled)
                Assert.True(f.ButtonRead.Enabled)
                Assert.False(f.LabelReadProtected.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub LinkPollingRefusesOtherDevicesAndShowsProtectionAndMissingCable()
        Run(Sub(f)
                ' avrConnectStatus is cleared as ResetBench clears it before the first poll. The
                ' tick then reports the unknown device code as not supported and disables reading
                ' and programming.
                UnitDeviceCode = &H100
                avrConnectStatus = 0
                Raise(f, "Timer1_Tick")
                Assert.Equal("not supported", f.LabelAVRconnect.Text)
                Assert.False(f.ButtonRead.Enabled)
                Assert.False(f.ButtonProgram.Enabled)

                UnitDeviceCode = DEVICE_CODE
                ' A set read-protect byte in the unit's EEPROM shows the read-protected label
                ' after the next poll.
                UnitEeprom(READ_PROTECT_ADDR) = 1
                avrConnectStatus = 0
                Raise(f, "Timer1_Tick")
                Assert.True(f.LabelReadProtected.Visible)

                UnitPowered = False
                Raise(f, "Timer1_Tick")
                Assert.Equal("not connected", f.LabelAVRconnect.Text)
                Assert.False(f.ButtonRead.Enabled)
                ' Without the cable, the File menu is disabled as well.
                CableAttached = False
                Raise(f, "Timer1_Tick")
                Assert.Equal("not connected", f.LabelFTconnect.Text)
                Assert.False(f.FileToolStripMenuItem.Enabled)
            End Sub)
        ' The bench action runs before the window is shown, so here the cable is missing from the
        ' very first poll.
        Run(Sub(f)
                Assert.Equal("not connected", f.LabelFTconnect.Text)
                Assert.False(f.FileToolStripMenuItem.Enabled)
            End Sub, Sub() CableAttached = False)
    End Sub
End Class
