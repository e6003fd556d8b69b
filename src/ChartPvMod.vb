Module ChartPvMod
    ''' <summary>
    ''' Set to 1 once PvChartInit has configured both charts; nothing in this module sets it back.
    ''' </summary>
    Public PvChartInitialized As Byte

    ''' <summary>
    ''' Sets up both charts the same way and makes sure each has three series. It assumes each chart
    ''' already holds one series at index 0 and adds two more, so indices 0 to 2 exist for
    ''' PvChartRename and PvDrawChart.
    ''' </summary>
    Public Sub PvChartInit()
        With Form1.ChartPv1.ChartAreas.Item(0)

            ' A grid line every 500 rpm with a label on every second one, that is every 1000 rpm.
            .AxisX.Interval = 500
            .AxisX.LabelStyle.Interval = 1000
            .AxisX.LineWidth = 2

            .AxisX.MajorGrid.LineColor = Drawing.Color.Silver
            .AxisX.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot

            .AxisY.Interval = 10
            .AxisY.LabelStyle.Interval = 20

            ' Only the top of the advance axis is fixed at 100; the minimum is left to the chart.
            .AxisY.Maximum = 100
            .AxisY.LineWidth = 2
            .AxisY.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot
            .AxisY.MajorGrid.LineColor = Drawing.Color.Silver

            .Area3DStyle.IsRightAngleAxes = True

        End With

        Dim PvTpsText As String

        For i As Byte = 0 To 2 Step 1

            ' The Tps controls are indexed from 1, so series i takes throttle control i + 1.
            ' The control's Decimal value is converted implicitly to text for the series name.
            PvTpsText = Form1.Pv1Tps.Tps(i + 1).Value

            ' The new series is first named "1" or "2" and is renamed just below.
            If i > 0 Then Form1.ChartPv1.Series.Add(CStr(i))

            With Form1.ChartPv1.Series(i)
                ' A throttle value of 25, for example, gives the name "TPS 25%", which appears in
                ' the legend.
                .Name = "TPS " & PvTpsText & "%"
                .ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                .BorderWidth = 2
            End With

        Next

        With Form1.ChartPv2.ChartAreas.Item(0)

            .AxisX.Interval = 500
            .AxisX.LabelStyle.Interval = 1000
            .AxisX.LineWidth = 2

            .AxisX.MajorGrid.LineColor = Drawing.Color.Silver
            .AxisX.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot

            .AxisY.Interval = 10
            .AxisY.LabelStyle.Interval = 20

            .AxisY.Maximum = 100
            .AxisY.LineWidth = 2
            .AxisY.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot
            .AxisY.MajorGrid.LineColor = Drawing.Color.Silver

            .Area3DStyle.IsRightAngleAxes = True

        End With

        For i As Byte = 0 To 2 Step 1

            PvTpsText = Form1.Pv2Tps.Tps(i + 1).Value

            If i > 0 Then Form1.ChartPv2.Series.Add(CStr(i))

            With Form1.ChartPv2.Series(i)
                .Name = "TPS " & PvTpsText & "%"
                .ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                .BorderWidth = 2
            End With

        Next

        PvChartInitialized = 1
    End Sub

    ''' <summary>
    ''' Only refreshes the legend names after throttle values change. It indexes Series(0) to
    ''' Series(2), so PvChartInit must have run first.
    ''' </summary>
    Public Sub PvChartRename()

        Dim PvTpsText As String

        For i As Byte = 0 To 2 Step 1
            PvTpsText = Form1.Pv1Tps.Tps(i + 1).Value
            With Form1.ChartPv1.Series(i)
                .Name = "TPS " & PvTpsText & "%"
            End With
        Next
        For i As Byte = 0 To 2 Step 1
            PvTpsText = Form1.Pv2Tps.Tps(i + 1).Value
            With Form1.ChartPv2.Series(i)
                .Name = "TPS " & PvTpsText & "%"
            End With
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the X values from the rpm controls and the Y values from the angle controls, then
    ''' binds them to each chart's three series. Both charts follow the same steps.
    ''' </summary>
    Public Sub PvDrawChart()


        ' Holds 12 entries. Index 0 and index NrPvPoints1 + 1 are padding points around the real
        ' rpm points in 1..NrPvPoints1.
        Dim PvGraphRpm(11) As UInt16


        For i As Byte = 1 To Form1.NrPvPoints1.Value Step 1
            PvGraphRpm(i) = Form1.Pv1Rpm.Rpm(i).Value
        Next

        ' Adds a padding point 500 rpm below the first real point. For example, a first rpm of
        ' 1500 puts the padding point at 1000.
        PvGraphRpm(0) = PvGraphRpm(1) - 500
        ' A padding point 1000 rpm above the last real point.
        PvGraphRpm(Form1.NrPvPoints1.Value + 1) = PvGraphRpm(Form1.NrPvPoints1.Value) + 1000
        ' If the last point is lower than the left padding point, both the last point and the
        ' right padding point are set to the left padding value. For example, with a first rpm of
        ' 2000 and a last rpm of 0, the left padding is 1500. The right padding would be 1000, so
        ' both become 1500.
        If PvGraphRpm(Form1.NrPvPoints1.Value + 1) < PvGraphRpm(0) Then
            PvGraphRpm(Form1.NrPvPoints1.Value + 1) = PvGraphRpm(0)
            PvGraphRpm(Form1.NrPvPoints1.Value) = PvGraphRpm(0)
        End If

        With Form1.ChartPv1.ChartAreas.Item(0)
            .AxisX.Minimum = PvGraphRpm(0)
            ' This matches the right padding point unless the clamp above changed it.
            .AxisX.Maximum = PvGraphRpm(Form1.NrPvPoints1.Value) + 1000
        End With

        Dim PvAngleValue(11) As Decimal


        ' Ten angle values are always read, whatever NrPvPoints1 is. Pv is indexed from 1.
        For i As Byte = 1 To Form1.PvNrOfControls Step 1
            PvAngleValue(i) = Form1.Pv1AngleTps1.Pv(i).Value
        Next

        ' The end values are copied so that each curve runs flat out to its padding points.
        PvAngleValue(0) = PvAngleValue(1)
        PvAngleValue(11) = PvAngleValue(10)

        ' DataBindXY pairs the two arrays index by index. The same rpm array serves all three
        ' throttle curves of the chart.
        Form1.ChartPv1.Series(0).Points.DataBindXY(PvGraphRpm, PvAngleValue)


        For i As Byte = 1 To Form1.PvNrOfControls Step 1
            PvAngleValue(i) = Form1.Pv1AngleTps2.Pv(i).Value
        Next

        PvAngleValue(0) = PvAngleValue(1)
        PvAngleValue(11) = PvAngleValue(10)

        Form1.ChartPv1.Series(1).Points.DataBindXY(PvGraphRpm, PvAngleValue)


        For i As Byte = 1 To Form1.PvNrOfControls Step 1
            PvAngleValue(i) = Form1.Pv1AngleTps3.Pv(i).Value
        Next

        PvAngleValue(0) = PvAngleValue(1)
        PvAngleValue(11) = PvAngleValue(10)

        Form1.ChartPv1.Series(2).Points.DataBindXY(PvGraphRpm, PvAngleValue)

        ' The rpm array is reused for the second chart; entries 1 to NrPvPoints2 and the padding
        ' points are overwritten.

        For i As Byte = 1 To Form1.NrPvPoints2.Value Step 1
            PvGraphRpm(i) = Form1.Pv2Rpm.Rpm(i).Value
        Next

        PvGraphRpm(0) = PvGraphRpm(1) - 500
        PvGraphRpm(Form1.NrPvPoints2.Value + 1) = PvGraphRpm(Form1.NrPvPoints2.Value) + 1000
        If PvGraphRpm(Form1.NrPvPoints2.Value + 1) < PvGraphRpm(0) Then
            PvGraphRpm(Form1.NrPvPoints2.Value + 1) = PvGraphRpm(0)
            PvGraphRpm(Form1.NrPvPoints2.Value) = PvGraphRpm(0)
        End If

        With Form1.ChartPv2.ChartAreas.Item(0)
            .AxisX.Minimum = PvGraphRpm(0)
            .AxisX.Maximum = PvGraphRpm(Form1.NrPvPoints2.Value) + 1000
        End With

        ' The angle array is refilled for each of the second chart's series in the same way as for
        ' the first chart.

        For i As Byte = 1 To Form1.PvNrOfControls Step 1
            PvAngleValue(i) = Form1.Pv2AngleTps1.Pv(i).Value
        Next

        PvAngleValue(0) = PvAngleValue(1)
        PvAngleValue(11) = PvAngleValue(10)

        Form1.ChartPv2.Series(0).Points.DataBindXY(PvGraphRpm, PvAngleValue)


        For i As Byte = 1 To Form1.PvNrOfControls Step 1
            PvAngleValue(i) = Form1.Pv2AngleTps2.Pv(i).Value
        Next

        PvAngleValue(0) = PvAngleValue(1)
        PvAngleValue(11) = PvAngleValue(10)

        Form1.ChartPv2.Series(1).Points.DataBindXY(PvGraphRpm, PvAngleValue)


        For i As Byte = 1 To Form1.PvNrOfControls Step 1
            PvAngleValue(i) = Form1.Pv2AngleTps3.Pv(i).Value
        Next

        PvAngleValue(0) = PvAngleValue(1)
        PvAngleValue(11) = PvAngleValue(10)

        Form1.ChartPv2.Series(2).Points.DataBindXY(PvGraphRpm, PvAngleValue)

    End Sub

End Module
