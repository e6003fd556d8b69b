''' <summary>
''' Drives the map editors on the main window and checks what the form keeps in step with each edit.
''' A point count enables the RPM and value columns up to that count and disables the rest. Copy
''' buttons move whole maps or single TPS rows, and plus and minus buttons shift every angle of one
''' map within limits. Check boxes show, hide or lock editors and chart series, and each value
''' change reaches its chart. Columns are addressed from 1 up to 20, and each test starts from the
''' fresh window that Run provides.
''' </summary>
Public Class MapEditingTests
    <Fact>
    Sub PointCountsEnableAndDisableColumns()
        Run(Sub(f)
                ' With 12 points, column 12 stays enabled while columns 13 and above are disabled
                ' in the RPM row and in the TPS angle rows checked here.
                f.NrIgnPointsMap1.Value = 12
                Assert.True(f.Ign1Rpm.Rpm(12).Enabled)
                Assert.False(f.Ign1Rpm.Rpm(13).Enabled)
                Assert.False(f.Ign1AngleTps1.Angle(20).Enabled)
                Assert.False(f.Ign1AngleTps5.Angle(13).Enabled)
                ' The chart's X axis ends 1000 above the last enabled RPM point, so it follows the
                ' point count as well as the RPM values.
                Assert.Equal(f.Ign1Rpm.Rpm(12).Value + 1000, CDec(f.Chart1.ChartAreas(0).AxisX.Maximum))
                f.NrIgnPointsMap1.Value = 20
                Assert.True(f.Ign1AngleTps5.Angle(20).Enabled)

                ' Map 2 has its own count: 8 disables column 9 there and keeps column 8 enabled.
                f.NrIgnPointsMap2.Value = 8
                Assert.False(f.Ign2Rpm.Rpm(9).Enabled)
                Assert.True(f.Ign2AngleTps3.Angle(8).Enabled)

                ' Power valve maps are addressed up to column 10, so a count of 6 disables columns
                ' 7 and 10, and a count of 10 enables column 10 again.
                f.NrPvPoints1.Value = 6
                Assert.False(f.Pv1Rpm.Rpm(7).Enabled)
                Assert.False(f.Pv1AngleTps2.Pv(10).Enabled)
                Assert.True(f.Pv1AngleTps3.Pv(6).Enabled)
                f.NrPvPoints2.Value = 4
                Assert.False(f.Pv2AngleTps1.Pv(5).Enabled)
                f.NrPvPoints2.Value = 10
                Assert.True(f.Pv2AngleTps1.Pv(10).Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub CopiesMapsAndRows()
        Run(Sub(f)
                f.Ign1AngleTps2.Angle(7).Value = 33.5D
                f.Ign1Rpm.Rpm(20).Value = 15000
                f.NrIgnPointsMap1.Value = 16
                ' Copying map 1 to map 2 takes the angles, the RPM points and the point count
                ' together.
                f.CopyMap1ToMap2.PerformClick()
                Assert.Equal(33.5D, f.Ign2AngleTps2.Angle(7).Value)
                Assert.Equal(15000D, f.Ign2Rpm.Rpm(20).Value)
                Assert.Equal(16D, f.NrIgnPointsMap2.Value)

                f.Ign2AngleTps4.Angle(1).Value = 44
                ' The reverse copy is clicked with map 2's tab selected, the way a user would
                ' reach that button.
                f.TabControl.SelectedTab = f.TabIgnMap2
                f.CopyMap2ToMap1.PerformClick()
                Assert.Equal(44D, f.Ign1AngleTps4.Angle(1).Value)
                f.TabControl.SelectedTab = f.TabIgnMap1

                ' Row copies are exercised with TPS enabled, since row 1's editors are hidden when
                ' TpsEnable is off.
                f.TpsEnable.Checked = True
                f.Ign1AngleTps1.Angle(3).Value = 12
                f.CopyUpMap1_1to2.PerformClick()
                Assert.Equal(12D, f.Ign1AngleTps2.Angle(3).Value)
                f.Ign1AngleTps5.Angle(3).Value = 55
                f.CopyDownMap1_5to4.PerformClick()
                Assert.Equal(55D, f.Ign1AngleTps4.Angle(3).Value)
                ' Copying row 5 down to row 4 leaves row 2, set by the earlier copy up, as it was.
                Assert.Equal(12D, f.Ign1AngleTps2.Angle(3).Value)
            End Sub)
    End Sub

    <Fact>
    Sub PlusAndMinusShiftEveryAngleWithinLimits()
        Run(Sub(f)
                ' Values near both ends show the limits: 84.8 plus one 0.5 step stops at 85 rather
                ' than 85.3, and 0.2 after two steps down stops at 0 rather than -0.8.
                f.Ign1AngleTps3.Angle(4).Value = 84.8D
                f.Ign1AngleTps1.Angle(20).Value = 0.2D
                f.ButtonIgn1Plus.PerformClick()
                Assert.Equal(85D, f.Ign1AngleTps3.Angle(4).Value)
                ' An untouched angle goes from 10 to 10.5, which shows the step size, while map
                ' 2's matching angle stays at 10, so the map 1 button shifts only map 1.
                Assert.Equal(10.5D, f.Ign1AngleTps5.Angle(1).Value)
                Assert.Equal(10D, f.Ign2AngleTps5.Angle(1).Value)
                f.ButtonIgn1Minus.PerformClick()
                f.ButtonIgn1Minus.PerformClick()
                Assert.Equal(0D, f.Ign1AngleTps1.Angle(20).Value)
                ' Two steps down from 10.5 give 9.5, so minus uses the same 0.5 step.
                Assert.Equal(9.5D, f.Ign1AngleTps5.Angle(1).Value)

                f.TabControl.SelectedTab = f.TabIgnMap2
                f.ButtonIgn2Plus.PerformClick()
                Assert.Equal(10.5D, f.Ign2AngleTps2.Angle(9).Value)
                f.ButtonIgn2Minus.PerformClick()
                Assert.Equal(10D, f.Ign2AngleTps2.Angle(9).Value)
            End Sub)
    End Sub

    <Fact>
    Sub SwitchesShowHideAndLock()
        Run(Sub(f)
                ' With TPS off, row 1's angle editor, TPS value and label are hidden while row 5
                ' stays visible. Series 0 is disabled, and series 4 is named #1 instead of TPS
                ' 100%.
                f.TpsEnable.Checked = False
                Assert.False(f.Ign1AngleTps1.Angle(1).Visible)
                Assert.False(f.Ign1Tps.Tps(1).Visible)
                Assert.False(f.Ign1Tps.txt(1).Visible)
                Assert.True(f.Ign1AngleTps5.Angle(1).Visible)
                Assert.False(f.Chart1.Series(0).Enabled)
                Assert.Equal("#1", f.Chart1.Series(4).Name)
                f.TpsEnable.Checked = True
                Assert.True(f.Ign1AngleTps4.Angle(20).Visible)
                Assert.True(f.Chart1.Series(3).Enabled)
                Assert.Equal("TPS 100%", f.Chart1.Series(4).Name)

                f.CheckBoxIgn1_G2.Checked = False
                Assert.False(f.Chart1.Series(1).Enabled)
                f.CheckBoxIgn1_G2.Checked = True
                Assert.True(f.Chart1.Series(1).Enabled)

                f.Pj1PwTps1.Pv(2).Value = 73
                f.Pj1PwTps3.Pv(5).Value = 20
                ' Turning PWM off makes power jet map 1 on/off only: the chart draws steps, 73
                ' becomes 100, 20 becomes 0, and edits move in steps of 100. Turning it back on
                ' restores line drawing and an increment of 1.
                f.EnablePj1Pwm.Checked = False
                Assert.Equal(DataVisualization.Charting.SeriesChartType.StepLine, f.ChartPj1.Series(0).ChartType)
                Assert.Equal(100D, f.Pj1PwTps1.Pv(2).Value)
                Assert.Equal(0D, f.Pj1PwTps3.Pv(5).Value)
                Assert.Equal(100D, f.Pj1PwTps3.Pv(5).Increment)
                f.EnablePj1Pwm.Checked = True
                Assert.Equal(DataVisualization.Charting.SeriesChartType.FastLine, f.ChartPj1.Series(2).ChartType)
                Assert.Equal(1D, f.Pj1PwTps3.Pv(5).Increment)

                ' Enabling the map switch disables the manual map choice, and the power valve
                ' switch does the same for its own choice.
                f.MapSwitch.Checked = True
                Assert.False(f.SelectedIgnitionMap.Enabled)
                f.MapSwitch.Checked = False
                Assert.True(f.SelectedIgnitionMap.Enabled)
                f.EnablePvMapSwitch.Checked = True
                Assert.False(f.SelectedPvMap.Enabled)

                ' The two stop levels act as a pair: checking one clears the other, and clearing
                ' one sets the other.
                f.HighLevelStop.Checked = True
                Assert.False(f.LowLevelStop.Checked)
                f.HighLevelStop.Checked = False
                Assert.True(f.LowLevelStop.Checked)
            End Sub)
    End Sub

    <Fact>
    Sub ChartsFollowEveryEdit()
        Run(Sub(f)
                ' Here column 5 of TPS row 3 lands as point 5 of series 2.
                f.Ign1AngleTps3.Angle(5).Value = 30
                Assert.Equal(30.0, f.Chart1.Series(2).Points(5).YValues(0))
                f.Ign2Rpm.Rpm(1).Value = 800
                ' The X axis starts 500 below the first RPM point, so 800 gives 300.
                Assert.Equal(300.0, f.Chart2.ChartAreas(0).AxisX.Minimum)
                ' Text below the editor's range leaves it at its lowest value, 500, which puts the
                ' axis start at 0.
                f.Ign2Rpm.Rpm(1).Text = "400"
                Assert.Equal(500D, f.Ign2Rpm.Rpm(1).Value)
                Assert.Equal(0.0, f.Chart2.ChartAreas(0).AxisX.Minimum)
                ' Changing a TPS value renames that row's series to TPS followed by the new
                ' percentage, on each map's chart.
                f.Ign1Tps.Tps(2).Value = 30
                Assert.Equal("TPS 30%", f.Chart1.Series(1).Name)
                f.Pj2PwTps2.Pv(3).Value = 66
                Assert.Equal(66.0, f.ChartPj2.Series(1).Points(3).YValues(0))
                f.Pj1Tps.Tps(2).Value = 40
                Assert.Equal("TPS 40%", f.ChartPj1.Series(1).Name)
                f.Pv1AngleTps1.Pv(10).Value = 77
                Assert.Equal(77.0, f.ChartPv1.Series(0).Points(10).YValues(0))
                f.Pv2Tps.Tps(2).Value = 60
                Assert.Equal("TPS 60%", f.ChartPv2.Series(1).Name)
                f.SparkEnergy.Pv(8).Value = 45
                Assert.Equal(45.0, f.ChartSparkEnergy.Series(0).Points(8).YValues(0))
            End Sub)
    End Sub
End Class
