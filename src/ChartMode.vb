Module ChartMode
    ''' <summary>
    ''' Set to 1 only at the end of ChartInit, so it stays 0 until that has run; nothing in this
    ''' module sets it back.
    ''' </summary>
    Public IgnChartInitialized As Byte

    Sub ChartInit()
        Form1.Chart1.ChartAreas(0).AxisX.Interval = 500                 ' Set the Interval of each points to be 500
        Form1.Chart1.ChartAreas(0).AxisX.LabelStyle.Interval = 1000     ' Put the text every 1000
        Form1.Chart1.ChartAreas(0).AxisX.LineWidth = 2
        Form1.Chart1.ChartAreas(0).AxisX.MajorGrid.LineColor = Color.Silver
        Form1.Chart1.ChartAreas(0).AxisX.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot

        Form1.Chart1.ChartAreas(0).AxisY.Interval = 2.5                 ' Set the Interval of each points to be 2.5
        Form1.Chart1.ChartAreas(0).AxisY.LabelStyle.Interval = 5        ' Put the text every 5
        Form1.Chart1.ChartAreas(0).AxisY.LineWidth = 2
        Form1.Chart1.ChartAreas(0).AxisY.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot
        Form1.Chart1.ChartAreas(0).AxisY.MajorGrid.LineColor = Color.Silver

        'No 3D graph. Circular timing
        Form1.Chart1.ChartAreas(0).Area3DStyle.IsRightAngleAxes = True

        ' Add the different TPS series of data and change it properties
        Dim tpsStr As String
        ' Series index k pairs with throttle control Tps(k + 1), so series 0 to 4 follow controls
        ' 1 to 5 of Ign1Tps.
        For k As Byte = 0 To 4
            tpsStr = Form1.Ign1Tps.Tps(k + 1).Value
            ' Each call adds four series, so running ChartInit a second time would leave the chart
            ' with more than five; DrawIgnChart only ever fills series 0 to 4.
            If k > 0 Then Form1.Chart1.Series.Add(CStr(k)) 'First one, created already -->  Do not create a new one
            ' The Decimal control value is turned into text, so a throttle point of 25 gives the
            ' name "TPS 25%"; two throttle points with the same value would give two series the
            ' same name, which the chart's series collection does not accept.
            Form1.Chart1.Series(k).Name = "TPS " + tpsStr + "%"
            Form1.Chart1.Series(k).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
            Form1.Chart1.Series(k).BorderWidth = 2
        Next

        '' MAP 2

        Form1.Chart2.ChartAreas(0).AxisX.Interval = 500                 ' Set the Interval of each points to be 500
        Form1.Chart2.ChartAreas(0).AxisX.LabelStyle.Interval = 1000     ' Put the text every 1000
        Form1.Chart2.ChartAreas(0).AxisX.LineWidth = 2
        Form1.Chart2.ChartAreas(0).AxisX.MajorGrid.LineColor = Color.Silver
        Form1.Chart2.ChartAreas(0).AxisX.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot

        Form1.Chart2.ChartAreas(0).AxisY.Interval = 2.5                 ' Set the Interval of each points to be 2.5
        Form1.Chart2.ChartAreas(0).AxisY.LabelStyle.Interval = 5        ' Put the text every 5
        Form1.Chart2.ChartAreas(0).AxisY.LineWidth = 2
        Form1.Chart2.ChartAreas(0).AxisY.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot
        Form1.Chart2.ChartAreas(0).AxisY.MajorGrid.LineColor = Color.Silver

        'No 3D graph. Circular timing
        Form1.Chart2.ChartAreas(0).Area3DStyle.IsRightAngleAxes = True

        ' Add the different TPS series of data and change it properties - MAP 2
        For k As Byte = 0 To 4
            tpsStr = Form1.Ign2Tps.Tps(k + 1).Value
            If k > 0 Then Form1.Chart2.Series.Add(CStr(k)) 'First one, created already -->  Do not create a new one
            Form1.Chart2.Series(k).Name = "TPS " + tpsStr + "%"
            Form1.Chart2.Series(k).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
            Form1.Chart2.Series(k).BorderWidth = 2
        Next

        IgnChartInitialized = 1
    End Sub

    'Rename chart series after custom TPS points 
    Sub IgnChartRename()
        ' Only renames, so ChartInit must already have created all five series in both charts;
        ' point data and styling are left as they are.
        Dim tpsStr As String
        For k As Byte = 0 To 4
            tpsStr = Form1.Ign1Tps.Tps(k + 1).Value
            Form1.Chart1.Series(k).Name = "TPS " + tpsStr + "%"
        Next

        For k As Byte = 0 To 4
            tpsStr = Form1.Ign2Tps.Tps(k + 1).Value
            Form1.Chart2.Series(k).Name = "TPS " + tpsStr + "%"
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds every curve of both maps from the form's controls: one engine-speed array per map,
    ''' padded at both ends, then five angle arrays bound against it, one per throttle series.
    ''' </summary>
    Sub DrawIgnChart()
        ' Index 0 and the slot after the last speed hold padding points around the user's values,
        ' hence 22 slots for 20 angle controls.
        Dim angles(21) As Decimal, rpms(21) As UInt16
        Dim i As Byte

        ' Until FormLoadInit becomes nonzero nothing is read or bound, so the charts keep whatever
        ' points they already had.
        If Form1.FormLoadInit = 0 Then Return

        'Copy first values to another array because the CHART interface problemes
        ' Only the first N speed controls are read, N being the point count set by the user; slots
        ' past N + 1 are not rewritten here.
        For i = 1 To CByte(Form1.NrIgnPointsMap1.Value)
            rpms(i) = Form1.Ign1Rpm.Rpm(i).Value
        Next

        ' The padding point sits 500 rpm below the first speed, so a first speed of 1000 puts slot
        ' 0 at 500.
        rpms(0) = rpms(1) - 500
        rpms(CInt(Form1.NrIgnPointsMap1.Value + 1)) = rpms(CInt(Form1.NrIgnPointsMap1.Value)) + 1000
        ' Guards against a last speed far below the first: with a first speed of 6000 and a last
        ' of 0, slot 0 is 5500 and slot N + 1 only 1000, so both the last speed and its padding
        ' are raised to 5500.
        If rpms(CInt(Form1.NrIgnPointsMap1.Value + 1)) < rpms(0) Then
            rpms(CInt(Form1.NrIgnPointsMap1.Value + 1)) = rpms(0)
            rpms(CInt(Form1.NrIgnPointsMap1.Value)) = rpms(0)
        End If

        Form1.Chart1.ChartAreas(0).AxisX.Minimum = rpms(0)
        ' Ends 1000 rpm past the last speed, which matches slot N + 1 unless the guard above
        ' raised it.
        Form1.Chart1.ChartAreas(0).AxisX.Maximum = rpms(CInt(Form1.NrIgnPointsMap1.Value)) + 1000

        ''
        ' Draw degrees at different TPS levels
        ''

        ' TPS 0%
        ' Angles are always read from all 20 controls, whatever the speed point count, and slot i
        ' of the angle array is plotted at slot i of the speed array.
        For i = 1 To Form1.NrOfControls
            angles(i) = Form1.Ign1AngleTps1.Angle(i).Value
        Next
        ' Copying the edge angles flattens the curve out to the padding speeds; for a first angle
        ' of 10, slot 0 plots 10 at the left padding speed.
        angles(0) = angles(1)
        angles(21) = angles(20)
        ' Binding replaces the series' points with all 22 pairs of the two arrays; the angle array
        ' is then refilled for the next throttle series.
        Form1.Chart1.Series(0).Points.DataBindXY(rpms, angles)

        ' TPS 25%
        For i = 1 To Form1.NrOfControls
            angles(i) = Form1.Ign1AngleTps2.Angle(i).Value
        Next
        angles(0) = angles(1)
        angles(21) = angles(20)
        Form1.Chart1.Series(1).Points.DataBindXY(rpms, angles)

        ' TPS 50%
        For i = 1 To Form1.NrOfControls
            angles(i) = Form1.Ign1AngleTps3.Angle(i).Value
        Next
        angles(0) = angles(1)
        angles(21) = angles(20)
        Form1.Chart1.Series(2).Points.DataBindXY(rpms, angles)

        ' TPS 75%
        For i = 1 To Form1.NrOfControls
            angles(i) = Form1.Ign1AngleTps4.Angle(i).Value
        Next
        angles(0) = angles(1)
        angles(21) = angles(20)
        Form1.Chart1.Series(3).Points.DataBindXY(rpms, angles)

        ' TPS 100%
        For i = 1 To Form1.NrOfControls
            angles(i) = Form1.Ign1AngleTps5.Angle(i).Value
        Next
        angles(0) = angles(1)
        angles(21) = angles(20)
        Form1.Chart1.Series(4).Points.DataBindXY(rpms, angles)

        ''
        '' MAP 2
        ''

        'Copy first values to another array because the CHART interface problemes
        ' The same speed array is reused for map 2, so any slot this map's loop and padding do not
        ' reach still holds map 1's value.
        For i = 1 To CByte(Form1.NrIgnPointsMap2.Value)
            rpms(i) = Form1.Ign2Rpm.Rpm(i).Value
        Next

        rpms(0) = rpms(1) - 500
        rpms(CInt(Form1.NrIgnPointsMap2.Value + 1)) = rpms(CInt(Form1.NrIgnPointsMap2.Value)) + 1000
        If rpms(CInt(Form1.NrIgnPointsMap2.Value + 1)) < rpms(0) Then
            rpms(CInt(Form1.NrIgnPointsMap2.Value + 1)) = rpms(0)
            rpms(CInt(Form1.NrIgnPointsMap2.Value)) = rpms(0)
        End If

        Form1.Chart2.ChartAreas(0).AxisX.Minimum = rpms(0)
        Form1.Chart2.ChartAreas(0).AxisX.Maximum = rpms(CInt(Form1.NrIgnPointsMap2.Value)) + 1000

        ''
        ' Draw degrees at different TPS levels - MAP 2
        ''

        ' TPS 0%
        For i = 1 To Form1.NrOfControls
            angles(i) = Form1.Ign2AngleTps1.Angle(i).Value
        Next
        angles(0) = angles(1)
        angles(21) = angles(20)
        ' Map 2 keeps the same order: series k of Chart2 takes Ign2AngleTps(k + 1).
        Form1.Chart2.Series(0).Points.DataBindXY(rpms, angles)

        ' TPS 25%
        For i = 1 To Form1.NrOfControls
            angles(i) = Form1.Ign2AngleTps2.Angle(i).Value
        Next
        angles(0) = angles(1)
        angles(21) = angles(20)
        Form1.Chart2.Series(1).Points.DataBindXY(rpms, angles)

        ' TPS 50%
        For i = 1 To Form1.NrOfControls
            angles(i) = Form1.Ign2AngleTps3.Angle(i).Value
        Next
        angles(0) = angles(1)
        angles(21) = angles(20)
        Form1.Chart2.Series(2).Points.DataBindXY(rpms, angles)

        ' TPS 75%
        For i = 1 To Form1.NrOfControls
            angles(i) = Form1.Ign2AngleTps4.Angle(i).Value
        Next
        angles(0) = angles(1)
        angles(21) = angles(20)
        Form1.Chart2.Series(3).Points.DataBindXY(rpms, angles)

        ' TPS 100%
        For i = 1 To Form1.NrOfControls
            angles(i) = Form1.Ign2AngleTps5.Angle(i).Value
        Next
        angles(0) = angles(1)
        angles(21) = angles(20)
        Form1.Chart2.Series(4).Points.DataBindXY(rpms, angles)

    End Sub
End Module
