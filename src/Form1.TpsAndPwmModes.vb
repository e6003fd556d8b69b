Imports System.IO.Ports
Imports System.Windows.Forms.DataVisualization.Charting
Imports OfficeOpenXml
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows or hides every TPS-dependent editor when TpsEnable changes. The same steps are applied
    ''' in turn to the IGN1, IGN2, PJ1, PJ2, PV1 and PV2 editor groups. Each group has its map
    ''' cells, the cell header label, the TPS breakpoint fields and the chart series. Each
    ''' ClassDrawIgnMap exposes its cells through indexed Angle, Pv, Tps and txt members starting at
    ''' 1.
    ''' </summary>
    Private Sub TpsEnable_CheckedChanged(sender As Object, e As EventArgs) Handles TpsEnable.CheckedChanged
        Dim k As Byte
        Dim j As Byte

        ' While FormLoadInit is 0 the handler returns at once, so setting TpsEnable.Checked during
        ' start-up leaves every editor and chart series as the designer or loader set them.
        If FormLoadInit = 0 Then
            Exit Sub
        End If
        ' TPS mode makes the throttle calibration controls usable and reveals the extra
        ' per-throttle maps.
        If TpsEnable.Checked Then
            ' The two calibration buttons, the closed and open TPS fields and TctMode are only
            ' editable while TPS mode is on; the Else branch disables all five again.
            ButtonCalibrateTpsClose.Enabled = True
            ButtonCalibrateTpsOpen.Enabled = True
            TpsClose.Enabled = True
            TpsOpen.Enabled = True
            TctMode.Enabled = True
            'IGN1
            PanelCopyUpDown1.Visible = True
            PanelIgn1_G.Visible = True
            ' Series 0 to 4 of Chart1 are switched on here, one curve per TPS breakpoint map, so
            ' all five are drawn together.
            Chart1.Series(0).Enabled = True
            Chart1.Series(1).Enabled = True
            Chart1.Series(2).Enabled = True
            Chart1.Series(3).Enabled = True
            Chart1.Series(4).Enabled = True
            ' Setting Checked to True raises each box's CheckedChanged handler if the box was
            ' cleared, so any per-curve logic tied to these boxes runs again here.
            CheckBoxIgn1_G1.Checked = True
            CheckBoxIgn1_G2.Checked = True
            CheckBoxIgn1_G3.Checked = True
            CheckBoxIgn1_G4.Checked = True
            CheckBoxIgn1_G5.Checked = True


            ' Each of the four IGN1 angle maps has 20 cells, indexed 1 to 20 through Angle; all
            ' four are revealed in the same pass.
            For k = 1 To NrOfControls
                Ign1AngleTps1.Angle(k).Visible = True
                Ign1AngleTps2.Angle(k).Visible = True
                Ign1AngleTps3.Angle(k).Visible = True
                Ign1AngleTps4.Angle(k).Visible = True
            Next
            ' Only txt(1) of each map is toggled, which is the single label these maps show beside
            ' their cells.
            Ign1AngleTps1.txt(1).Visible = True
            Ign1AngleTps2.txt(1).Visible = True
            Ign1AngleTps3.txt(1).Visible = True
            Ign1AngleTps4.txt(1).Visible = True
            Ign1Tps.txt(1).Visible = True
            ' Ign1Tps holds the five throttle breakpoints, Tps(1) to Tps(5), one for each IGN1
            ' curve.
            For j = 1 To TpsNrOfControls
                Ign1Tps.Tps(j).Visible = True
            Next
            For j = 0 To 3
                Chart1.Series(j).Enabled = True
            Next
            Dim ValueStr As String
            ' Assigning the Decimal Value to a String relies on implicit conversion; a breakpoint
            ' of 80 gives "80", so the legend reads "TPS 80%".
            ValueStr = Ign1Tps.Tps(5).Value
            ' Series 4 is renamed after the highest breakpoint, because in TPS mode it is one of
            ' five curves rather than the only one.
            Chart1.Series(4).Name = "TPS " + ValueStr + "%"
            'IGN2
            PanelCopyUpDown2.Visible = True
            PanelIgn2_G.Visible = True
            Chart2.Series(0).Enabled = True
            Chart2.Series(1).Enabled = True
            Chart2.Series(2).Enabled = True
            Chart2.Series(3).Enabled = True
            Chart2.Series(4).Enabled = True
            CheckBoxIgn2_G1.Checked = True
            CheckBoxIgn2_G2.Checked = True
            CheckBoxIgn2_G3.Checked = True
            CheckBoxIgn2_G4.Checked = True
            CheckBoxIgn2_G5.Checked = True

            ' The IGN2 angle maps get the same pass as the IGN1 maps.
            For k = 1 To NrOfControls
                Ign2AngleTps1.Angle(k).Visible = True
                Ign2AngleTps2.Angle(k).Visible = True
                Ign2AngleTps3.Angle(k).Visible = True
                Ign2AngleTps4.Angle(k).Visible = True
            Next
            Ign2AngleTps1.txt(1).Visible = True
            Ign2AngleTps2.txt(1).Visible = True
            Ign2AngleTps3.txt(1).Visible = True
            Ign2AngleTps4.txt(1).Visible = True
            Ign2Tps.txt(1).Visible = True
            For j = 1 To TpsNrOfControls
                Ign2Tps.Tps(j).Visible = True
            Next
            For j = 0 To 3
                Chart2.Series(j).Enabled = True
            Next
            ValueStr = Ign2Tps.Tps(5).Value
            ' As for Chart1, the legend of Chart2 series 4 takes the value of Tps(5), e.g. "TPS
            ' 100%" for a breakpoint of 100.
            Chart2.Series(4).Name = "TPS " + ValueStr + "%"
            'PJ1
            CheckBoxPj1_G3.Visible = True
            CheckBoxPj1_G2.Visible = True
            CheckBoxPj1_G1.Visible = True
            LabelPj1G.Visible = True

            ' Ticking the three boxes raises their CheckedChanged handlers where the state
            ' changes, in the same way as the IGN1 boxes above.
            CheckBoxPj1_G3.Checked = True
            CheckBoxPj1_G2.Checked = True
            CheckBoxPj1_G1.Checked = True

            ' Pv(1) to Pv(10) are the ten cells of each PJ1 map; only the maps for the first two
            ' breakpoints are toggled here.
            For j = 1 To PjNrOfControls
                Pj1PwTps1.Pv(j).Visible = True
                Pj1PwTps2.Pv(j).Visible = True
            Next
            Pj1PwTps1.txt(1).Visible = True
            Pj1PwTps2.txt(1).Visible = True
            Pj1Tps.txt(1).Visible = True
            ' Pj1Tps carries three breakpoints, so its Tps fields run 1 to 3.
            For j = 1 To PjTpsNrOfControls
                Pj1Tps.Tps(j).Visible = True
            Next
            For j = 0 To 2
                ChartPj1.Series(j).Enabled = True
            Next
            ValueStr = Pj1Tps.Tps(3).Value
            ' The PJ1 series 2 legend is built from Tps(3) the same way as the ignition charts; a
            ' value of 60 gives "TPS 60%".
            ChartPj1.Series(2).Name = "TPS " + ValueStr + "%"

            'PJ2
            CheckBoxPj2_G3.Visible = True
            CheckBoxPj2_G2.Visible = True
            CheckBoxPj2_G1.Visible = True
            LabelPj2G.Visible = True

            For j = 1 To PjNrOfControls
                Pj2PwTps1.Pv(j).Visible = True
                Pj2PwTps2.Pv(j).Visible = True
            Next
            Pj2PwTps1.txt(1).Visible = True
            Pj2PwTps2.txt(1).Visible = True
            Pj2Tps.txt(1).Visible = True
            For j = 1 To PjTpsNrOfControls
                Pj2Tps.Tps(j).Visible = True
            Next
            For j = 0 To 1
                ChartPj2.Series(j).Enabled = True
            Next
            ValueStr = Pj2Tps.Tps(3).Value
            ' The PJ2 legend is taken from its own third breakpoint, Pj2Tps.Tps(3).
            ChartPj2.Series(2).Name = "TPS " + ValueStr + "%"
            'PV1
            CheckBoxPv1_G3.Visible = True
            CheckBoxPv1_G2.Visible = True
            CheckBoxPv1_G1.Visible = True
            LabelPv1G.Visible = True

            For j = 1 To PvNrOfControls
                Pv1AngleTps1.Pv(j).Visible = True
                Pv1AngleTps2.Pv(j).Visible = True
            Next
            Pv1AngleTps1.txt(1).Visible = True
            Pv1AngleTps2.txt(1).Visible = True
            Pv1Tps.txt(1).Visible = True
            For j = 1 To PvTpsNrOfControls
                Pv1Tps.Tps(j).Visible = True
            Next
            For j = 0 To 1
                ChartPv1.Series(j).Enabled = True
            Next
            ValueStr = Pv1Tps.Tps(3).Value
            ' The PV1 series 2 legend takes its text from Pv1Tps.Tps(3).
            ChartPv1.Series(2).Name = "TPS " + ValueStr + "%"

            'PV2
            CheckBoxPv2_G3.Visible = True
            CheckBoxPv2_G2.Visible = True
            CheckBoxPv2_G1.Visible = True
            LabelPv2G.Visible = True

            For j = 1 To PvNrOfControls
                Pv2AngleTps1.Pv(j).Visible = True
                Pv2AngleTps2.Pv(j).Visible = True
            Next
            Pv2AngleTps1.txt(1).Visible = True
            Pv2AngleTps2.txt(1).Visible = True
            Pv2Tps.txt(1).Visible = True
            For j = 1 To PvTpsNrOfControls
                Pv2Tps.Tps(j).Visible = True
            Next
            For j = 0 To 1
                ChartPv2.Series(j).Enabled = True
            Next
            ValueStr = Pv2Tps.Tps(3).Value
            ChartPv2.Series(2).Name = "TPS " + ValueStr + "%"
        Else
            ButtonCalibrateTpsClose.Enabled = False
            ButtonCalibrateTpsOpen.Enabled = False
            TpsClose.Enabled = False
            TpsOpen.Enabled = False
            TctMode.Enabled = False
            PanelCopyUpDown1.Visible = False
            PanelIgn1_G.Visible = False
            ' Series 4 stays enabled in both branches; it is the curve that remains drawn when TPS
            ' mode is off.
            Chart1.Series(4).Enabled = True
            ' The same 4 × 20 IGN1 cells shown in the other branch are hidden here, so the two
            ' branches stay symmetrical.
            For k = 1 To NrOfControls
                Ign1AngleTps1.Angle(k).Visible = False
                Ign1AngleTps2.Angle(k).Visible = False
                Ign1AngleTps3.Angle(k).Visible = False
                Ign1AngleTps4.Angle(k).Visible = False
            Next
            Ign1AngleTps1.txt(1).Visible = False
            Ign1AngleTps2.txt(1).Visible = False
            Ign1AngleTps3.txt(1).Visible = False
            Ign1AngleTps4.txt(1).Visible = False
            Ign1Tps.txt(1).Visible = False
            For j = 1 To TpsNrOfControls
                Ign1Tps.Tps(j).Visible = False
            Next
            ' Only series 0 to 3 are switched off, leaving series 4 as the sole IGN1 curve.
            For j = 0 To 3
                Chart1.Series(j).Enabled = False
            Next
            ' Without TPS mode, series 4 no longer represents a throttle breakpoint, so its legend
            ' falls back to the fixed text "#1".
            Chart1.Series(4).Name = "#1"
            'IGN2
            PanelCopyUpDown2.Visible = False
            PanelIgn2_G.Visible = False
            Chart2.Series(4).Enabled = True
            For k = 1 To NrOfControls
                Ign2AngleTps1.Angle(k).Visible = False
                Ign2AngleTps2.Angle(k).Visible = False
                Ign2AngleTps3.Angle(k).Visible = False
                Ign2AngleTps4.Angle(k).Visible = False
            Next
            Ign2AngleTps1.txt(1).Visible = False
            Ign2AngleTps2.txt(1).Visible = False
            Ign2AngleTps3.txt(1).Visible = False
            Ign2AngleTps4.txt(1).Visible = False
            Ign2Tps.txt(1).Visible = False
            For j = 1 To TpsNrOfControls
                Ign2Tps.Tps(j).Visible = False
            Next
            For j = 0 To 3
                Chart2.Series(j).Enabled = False
            Next
            Chart2.Series(4).Name = "#2"
            'PJ1
            CheckBoxPj1_G3.Visible = False
            CheckBoxPj1_G2.Visible = False
            CheckBoxPj1_G1.Visible = False
            LabelPj1G.Visible = False

            For j = 1 To PjNrOfControls
                Pj1PwTps1.Pv(j).Visible = False
                Pj1PwTps2.Pv(j).Visible = False
            Next
            Pj1PwTps1.txt(1).Visible = False
            Pj1PwTps2.txt(1).Visible = False
            Pj1Tps.txt(1).Visible = False
            For j = 1 To PjTpsNrOfControls
                Pj1Tps.Tps(j).Visible = False
            Next
            ' Series 0 and 1 are switched off, and the remaining series 2 gets the plain "PJ 1"
            ' legend.
            For j = 0 To 1
                ChartPj1.Series(j).Enabled = False
            Next
            ChartPj1.Series(2).Name = "PJ 1"
            'PJ2
            CheckBoxPj2_G3.Visible = False
            CheckBoxPj2_G2.Visible = False
            CheckBoxPj2_G1.Visible = False
            LabelPj2G.Visible = False

            For j = 1 To PjNrOfControls
                Pj2PwTps1.Pv(j).Visible = False
                Pj2PwTps2.Pv(j).Visible = False
            Next
            Pj2PwTps1.txt(1).Visible = False
            Pj2PwTps2.txt(1).Visible = False
            Pj2Tps.txt(1).Visible = False
            For j = 1 To PjTpsNrOfControls
                Pj2Tps.Tps(j).Visible = False
            Next
            For j = 0 To 1
                ChartPj2.Series(j).Enabled = False
            Next
            ChartPj2.Series(2).Name = "PJ 2"
            'Pv1
            CheckBoxPv1_G3.Visible = False
            CheckBoxPv1_G2.Visible = False
            CheckBoxPv1_G1.Visible = False
            LabelPv1G.Visible = False

            For j = 1 To PvNrOfControls
                Pv1AngleTps1.Pv(j).Visible = False
                Pv1AngleTps2.Pv(j).Visible = False
            Next
            Pv1AngleTps1.txt(1).Visible = False
            Pv1AngleTps2.txt(1).Visible = False
            Pv1Tps.txt(1).Visible = False
            For j = 1 To PvTpsNrOfControls
                Pv1Tps.Tps(j).Visible = False
            Next
            For j = 0 To 1
                ChartPv1.Series(j).Enabled = False
            Next
            ChartPv1.Series(2).Name = "PV 1"
            'Pv2
            CheckBoxPv2_G3.Visible = False
            CheckBoxPv2_G2.Visible = False
            CheckBoxPv2_G1.Visible = False
            LabelPv2G.Visible = False

            For j = 1 To PvNrOfControls
                Pv2AngleTps1.Pv(j).Visible = False
                Pv2AngleTps2.Pv(j).Visible = False
            Next
            Pv2AngleTps1.txt(1).Visible = False
            Pv2AngleTps2.txt(1).Visible = False
            Pv2Tps.txt(1).Visible = False
            For j = 1 To PvTpsNrOfControls
                Pv2Tps.Tps(j).Visible = False
            Next
            For j = 0 To 1
                ChartPv2.Series(j).Enabled = False
            Next
            ChartPv2.Series(2).Name = "PV 2"
        End If
    End Sub

    ''' <summary>
    ''' Show opens the window modelessly, so this handler returns at once and the main form stays
    ''' usable while the window is open.
    ''' </summary>
    Private Sub SetPvClosed_Click(sender As Object, e As EventArgs) Handles SetPvClosed.Click
        FormPvClosed.Show()
    End Sub

    Private Sub SetPvOpen_Click(sender As Object, e As EventArgs) Handles SetPvOpen.Click
        FormPvOpen.Show()
    End Sub

    ''' <summary>
    ''' Passes command code 0 to AVR_SendCommand; the click does nothing else on the form.
    ''' </summary>
    Private Sub ButtonIgnitionTest_Click(sender As Object, e As EventArgs) Handles ButtonIgnitionTest.Click
        AVR_SendCommand(0)
    End Sub

    ''' <summary>
    ''' Switches the three PJ1 injector maps between a proportional PWM mode and an on/off mode. In
    ''' PWM mode the ChartPj1 curves are drawn as straight lines and the cells step by 1. In on/off
    ''' mode the curves are drawn as steps and every cell is forced to 0 or 100. Pj1PwTps3 is
    ''' included here alongside the first two maps.
    ''' </summary>
    Private Sub EnablePj1Pwm_CheckedChanged(sender As Object, e As EventArgs) Handles EnablePj1Pwm.CheckedChanged
        Dim i As Byte
        Dim j As Byte
        Dim cell As NumericUpDown
        ' Until PjChartInitialized is set, the series and cells may not be ready, so changes to
        ' the box before then are ignored.
        If PjChartInitialized = 0 Then
            Exit Sub
        End If
        ' Series 0 to 2 each get their chart type in turn. The cell updates below do not depend on
        ' i, and once snapped a cell stays at 0 or 100, so later passes change nothing.
        For i = 0 To 2
            If EnablePj1Pwm.Checked Then
                ' FastLine joins the points directly, which suits a duty value that varies
                ' smoothly across the ten cells.
                ChartPj1.Series(i).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                For j = 1 To PjNrOfControls
                    Pj1PwTps1.Pv(j).Increment = 1
                    Pj1PwTps2.Pv(j).Increment = 1
                    Pj1PwTps3.Pv(j).Increment = 1
                Next
            Else
                ' StepLine draws each value as a flat level with a vertical jump, which matches
                ' cells that hold only 0 or 100.
                ChartPj1.Series(i).ChartType = DataVisualization.Charting.SeriesChartType.StepLine
                For j = 1 To PjNrOfControls
                    cell = Pj1PwTps1.Pv(j)
                    ' An increment of 100 makes the spin arrows jump straight between the two
                    ' on/off values.
                    cell.Increment = 100
                    ' Cells are rounded to the nearer end with 50 going up; for example, 49
                    ' becomes 0, 50 becomes 100 and 73 becomes 100. Changing Value raises the
                    ' control's ValueChanged event when the number differs.
                    If cell.Value < 50 Then
                        cell.Value = 0
                    Else
                        cell.Value = 100
                    End If
                    ' The second and third maps are snapped by the same rule, so all 30 PJ1 cells
                    ' end as 0 or 100.
                    cell = Pj1PwTps2.Pv(j)
                    cell.Increment = 100
                    If cell.Value < 50 Then
                        cell.Value = 0
                    Else
                        cell.Value = 100
                    End If
                    cell = Pj1PwTps3.Pv(j)
                    cell.Increment = 100
                    If cell.Value < 50 Then
                        cell.Value = 0
                    Else
                        cell.Value = 100
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same mode switch as for PJ1, applied to ChartPj2 and the three Pj2 maps.
    ''' </summary>
    Private Sub EnablePj2Pwm_CheckedChanged(sender As Object, e As EventArgs) Handles EnablePj2Pwm.CheckedChanged
        Dim i As Byte
        Dim j As Byte
        Dim cell As NumericUpDown
        ' Like the PJ1 handler, this one does nothing until PjChartInitialized is nonzero.
        If PjChartInitialized = 0 Then
            Exit Sub
        End If
        For i = 0 To 2
            If EnablePj2Pwm.Checked Then
                ChartPj2.Series(i).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                For j = 1 To PjNrOfControls
                    Pj2PwTps1.Pv(j).Increment = 1
                    Pj2PwTps2.Pv(j).Increment = 1
                    Pj2PwTps3.Pv(j).Increment = 1
                Next
            Else
                ' On/off mode draws the PJ2 curves as steps, and the loop below snaps every cell.
                ChartPj2.Series(i).ChartType = DataVisualization.Charting.SeriesChartType.StepLine
                For j = 1 To PjNrOfControls
                    cell = Pj2PwTps1.Pv(j)
                    cell.Increment = 100
                    ' The threshold is the same as for PJ1: values below 50 become 0, others
                    ' become 100.
                    If cell.Value < 50 Then
                        cell.Value = 0
                    Else
                        cell.Value = 100
                    End If
                    cell = Pj2PwTps2.Pv(j)
                    cell.Increment = 100
                    If cell.Value < 50 Then
                        cell.Value = 0
                    Else
                        cell.Value = 100
                    End If
                    cell = Pj2PwTps3.Pv(j)
                    cell.Increment = 100
                    If cell.Value < 50 Then
                        cell.Value = 0
                    Else
                        cell.Value = 100
                    End If
                Next
            End If
        Next
    End Sub

End Class
