Module ChartSparkEnergyMod
    ''' <summary>
    ''' Styles the single spark energy series, which must already exist as series 0; unlike the
    ''' ignition charts, the Y axis gets a fixed top of 120.
    ''' </summary>
    Sub SparkEnergyChartInit()
        Form1.ChartSparkEnergy.ChartAreas(0).AxisX.Interval = 500                 ' Set the Interval of each points to be 500
        Form1.ChartSparkEnergy.ChartAreas(0).AxisX.LabelStyle.Interval = 1000     ' Put the text every 1000
        Form1.ChartSparkEnergy.ChartAreas(0).AxisX.LineWidth = 2
        Form1.ChartSparkEnergy.ChartAreas(0).AxisX.MajorGrid.LineColor = Color.Silver
        Form1.ChartSparkEnergy.ChartAreas(0).AxisX.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot

        Form1.ChartSparkEnergy.ChartAreas(0).AxisY.Interval = 10                         ' Set the Interval of each points
        Form1.ChartSparkEnergy.ChartAreas(0).AxisY.LabelStyle.Interval = 20              ' Put the text
        Form1.ChartSparkEnergy.ChartAreas(0).AxisY.Maximum = 120
        Form1.ChartSparkEnergy.ChartAreas(0).AxisY.LineWidth = 2
        Form1.ChartSparkEnergy.ChartAreas(0).AxisY.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot
        Form1.ChartSparkEnergy.ChartAreas(0).AxisY.MajorGrid.LineColor = Color.Silver

        'No 3D graph. Circular timing
        Form1.ChartSparkEnergy.ChartAreas(0).Area3DStyle.IsRightAngleAxes = True

        ' Change the properties of the spark energy series
        Form1.ChartSparkEnergy.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
        Form1.ChartSparkEnergy.Series(0).BorderWidth = 2
    End Sub

    Sub DrawSparkEnergyChart()
        ' Slots 0 and 9 hold padding points around the eight fixed speed and energy values.
        Dim pulses(9) As Decimal, rpms(9) As UInt16
        Dim i As Byte

        'Copy first values to another array because the CHART interface problemes
        ' The count is fixed at eight here, not taken from a user setting, so all ten slots are
        ' rewritten on every call.
        For i = 1 To Form1.NrOfSparkControls
            rpms(i) = Form1.SparkRpm.Rpm(i).Value
        Next

        rpms(0) = rpms(1) - 500
        rpms(9) = rpms(8) + 1000
        ' Same guard as the ignition curves: with a first speed of 3000 and a last of 0, slot 0 is
        ' 2500 and slot 9 only 1000, so slots 8 and 9 are both raised to 2500.
        If rpms(9) < rpms(0) Then
            rpms(9) = rpms(0)
            rpms(8) = rpms(0)
        End If

        Form1.ChartSparkEnergy.ChartAreas(0).AxisX.Minimum = rpms(0)
        Form1.ChartSparkEnergy.ChartAreas(0).AxisX.Maximum = rpms(8) + 1000

        For i = 1 To Form1.NrOfSparkControls
            pulses(i) = Form1.SparkEnergy.Pv(i).Value
        Next
        ' The first and last energy values are repeated at the padding speeds so the line runs
        ' flat to both axis ends.
        pulses(0) = pulses(1)
        pulses(9) = pulses(8)
        Form1.ChartSparkEnergy.Series(0).Points.DataBindXY(rpms, pulses)
    End Sub

End Module
