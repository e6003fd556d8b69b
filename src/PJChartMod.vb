Imports System.Windows.Forms.DataVisualization.Charting.ChartDashStyle

Module PJChartMod
    ''' <summary>
    ''' Set to 1 only at the end of PjChartInit, once both charts hold all three series. Nothing in
    ''' this module reads it.
    ''' </summary>
    Public PjChartInitialized As Byte
    Public Sub PjChartInit()
        Dim NameTps As String
        ' Grid lines fall every 500 rpm and labels every 1000. The X range itself is set on each
        ' redraw in PjDrawChart.
        Form1.ChartPj1.ChartAreas.Item(0).AxisX.Interval = 500
        Form1.ChartPj1.ChartAreas.Item(0).AxisX.LabelStyle.Interval = 1000
        Form1.ChartPj1.ChartAreas.Item(0).AxisX.LineWidth = 2
        Form1.ChartPj1.ChartAreas.Item(0).AxisX.MajorGrid.LineColor = Color.Silver
        Form1.ChartPj1.ChartAreas.Item(0).AxisX.MajorGrid.LineDashStyle = Dot


        Form1.ChartPj1.ChartAreas.Item(0).AxisY.Interval = 10
        Form1.ChartPj1.ChartAreas.Item(0).AxisY.LabelStyle.Interval = 20
        ' The Y range is fixed here at a top of 100, unlike X, which follows the rpm breakpoints.
        Form1.ChartPj1.ChartAreas.Item(0).AxisY.Maximum = 100
        Form1.ChartPj1.ChartAreas.Item(0).AxisY.LineWidth = 2
        Form1.ChartPj1.ChartAreas.Item(0).AxisY.MajorGrid.LineDashStyle = Dot
        Form1.ChartPj1.ChartAreas.Item(0).AxisY.MajorGrid.LineColor = Color.Silver

        Form1.ChartPj1.ChartAreas.Item(0).Area3DStyle.IsRightAngleAxes = True
        For tps As Byte = 0 To 2
            ' Loop index 0-2 maps to the 1-based Tps entries 1-3, so series 0 takes its name from
            ' the first throttle box.
            NameTps = CStr(Form1.Pj1Tps.Tps(tps + 1).Value)
            ' Only series 1 and 2 are added, so series 0 must already be in the chart.
            ' PjChartRename and PjDrawChart rely on all three indexes existing.
            If tps > 0 Then
                Form1.ChartPj1.Series.Add(CStr(tps))
            End If
            ' Example: a first throttle box holding 25 names series 0 "TPS 25%".
            Form1.ChartPj1.Series.Item(tps).Name = "TPS " + NameTps + "%"
            ' With the switch on, points are joined by straight segments; off, StepLine holds each
            ' value flat until the next rpm point. The type is set only here in this module, so a
            ' later change of the switch needs this routine rerun to take effect.
            If Form1.EnablePj1Pwm.Checked = True Then
                Form1.ChartPj1.Series.Item(tps).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
            Else
                Form1.ChartPj1.Series.Item(tps).ChartType = DataVisualization.Charting.SeriesChartType.StepLine
            End If
            Form1.ChartPj1.Series.Item(tps).BorderWidth = 2
        Next tps

        Form1.ChartPj2.ChartAreas.Item(0).AxisX.Interval = 500
        Form1.ChartPj2.ChartAreas.Item(0).AxisX.LabelStyle.Interval = 1000
        Form1.ChartPj2.ChartAreas.Item(0).AxisX.LineWidth = 2
        Form1.ChartPj2.ChartAreas.Item(0).AxisX.MajorGrid.LineColor = Color.Silver
        Form1.ChartPj2.ChartAreas.Item(0).AxisX.MajorGrid.LineDashStyle = Dot

        Form1.ChartPj2.ChartAreas.Item(0).AxisY.Interval = 10
        Form1.ChartPj2.ChartAreas.Item(0).AxisY.LabelStyle.Interval = 20
        Form1.ChartPj2.ChartAreas.Item(0).AxisY.Maximum = 100
        Form1.ChartPj2.ChartAreas.Item(0).AxisY.LineWidth = 2
        Form1.ChartPj2.ChartAreas.Item(0).AxisY.MajorGrid.LineDashStyle = Dot
        Form1.ChartPj2.ChartAreas.Item(0).AxisY.MajorGrid.LineColor = Color.Silver

        Form1.ChartPj2.ChartAreas.Item(0).Area3DStyle.IsRightAngleAxes = True
        ' Same setup for the second channel, reading the Pj2 throttle boxes and switch.
        For tps As Byte = 0 To 2
            NameTps = CStr(Form1.Pj2Tps.Tps(tps + 1).Value)
            If tps > 0 Then
                Form1.ChartPj2.Series.Add(CStr(tps))
            End If
            Form1.ChartPj2.Series.Item(tps).Name = "TPS " + NameTps + "%"
            If Form1.EnablePj2Pwm.Checked = True Then
                Form1.ChartPj2.Series.Item(tps).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
            Else
                Form1.ChartPj2.Series.Item(tps).ChartType = DataVisualization.Charting.SeriesChartType.StepLine
            End If
            Form1.ChartPj2.Series.Item(tps).BorderWidth = 2
        Next tps
        PjChartInitialized = 1
    End Sub
    ''' <summary>
    ''' Rewrites only the series names from the current throttle values, leaving axes and chart
    ''' types alone. It indexes series 1 and 2, so PjChartInit must have run first.
    ''' </summary>
    Public Sub PjChartRename()
        Dim NameTps As String
        For tps As Byte = 0 To 2
            NameTps = CStr(Form1.Pj1Tps.Tps(tps + 1).Value)
            Form1.ChartPj1.Series.Item(tps).Name = "TPS " + NameTps + "%"
        Next tps
        For tps As Byte = 0 To 2
            NameTps = CStr(Form1.Pj2Tps.Tps(tps + 1).Value)
            Form1.ChartPj2.Series.Item(tps).Name = "TPS " + NameTps + "%"
        Next tps
    End Sub
    Public Sub PjDrawChart()
        ' Twelve slots. Slots 1-10 hold the table breakpoints, and slots 0 and 11 are padding
        ' points that stretch each curve out to the axis edges.
        Dim PwM(11) As Decimal
        Dim Rpm(11) As UInt16
        ' pj1
        For i As Byte = 1 To Form1.PjNrOfControls
            Rpm(i) = CUShort(Form1.Pj1Rpm.Rpm(i).Value)
        Next
        ' Pads 500 rpm before the first breakpoint and 1000 after the last. A Rpm(1) below 500 or
        ' a Rpm(10) above 64535 gives a result a UInt16 cannot hold.
        Rpm(0) = Rpm(1) - 500
        Rpm(11) = Rpm(10) + 1000
        ' True when the last breakpoint sits more than 1500 below the first. Example: Rpm(1)=3000
        ' and Rpm(10)=1000 give Rpm(0)=2500 and Rpm(11)=2000, so slots 10 and 11 both become 2500
        ' and the axis spans 2500 to 3500.
        If Rpm(11) < Rpm(0) Then
            Rpm(11) = Rpm(0)
            Rpm(10) = Rpm(0)
        End If
        ' Example: breakpoints 800 to 7000 give an axis from 300 to 8000, so the padding points
        ' land on the axis edges.
        Form1.ChartPj1.ChartAreas.Item(0).AxisX.Minimum = Rpm(0)
        Form1.ChartPj1.ChartAreas.Item(0).AxisX.Maximum = Rpm(10) + 1000

        'tps1
        For i As Byte = 1 To Form1.PjNrOfControls
            PwM(i) = Form1.Pj1PwTps1.Pv(i).Value
        Next
        ' Copies the end values outward so the curve runs flat from each edge to the first and
        ' last breakpoint.
        PwM(0) = PwM(1)
        PwM(11) = PwM(10)
        ' Replaces the series points with the 12 rpm/pulse pairs. The same Rpm array serves all
        ' three throttle series of this chart.
        Form1.ChartPj1.Series(0).Points.DataBindXY(Rpm, PwM)
        'tps2
        For i As Byte = 1 To Form1.PjNrOfControls
            PwM(i) = Form1.Pj1PwTps2.Pv(i).Value
        Next
        PwM(0) = PwM(1)
        PwM(11) = PwM(10)
        ' Every PwM slot is rewritten before each bind, so values from the previous throttle table
        ' never carry into this series.
        Form1.ChartPj1.Series(1).Points.DataBindXY(Rpm, PwM)
        'tps3
        For i As Byte = 1 To Form1.PjNrOfControls
            PwM(i) = Form1.Pj1PwTps3.Pv(i).Value
        Next
        PwM(0) = PwM(1)
        PwM(11) = PwM(10)
        Form1.ChartPj1.Series(2).Points.DataBindXY(Rpm, PwM)

        ' pj2
        ' The second channel repeats the padding and clamping with its own breakpoints,
        ' overwriting the Rpm array that the first chart used.
        For i As Byte = 1 To Form1.PjNrOfControls
            Rpm(i) = CUShort(Form1.Pj2Rpm.Rpm(i).Value)
        Next
        Rpm(0) = Rpm(1) - 500
        Rpm(11) = Rpm(10) + 1000
        If Rpm(11) < Rpm(0) Then
            Rpm(11) = Rpm(0)
            Rpm(10) = Rpm(0)
        End If
        Form1.ChartPj2.ChartAreas.Item(0).AxisX.Minimum = Rpm(0)
        Form1.ChartPj2.ChartAreas.Item(0).AxisX.Maximum = Rpm(10) + 1000

        'tps1
        For i As Byte = 1 To Form1.PjNrOfControls
            PwM(i) = Form1.Pj2PwTps1.Pv(i).Value
        Next
        PwM(0) = PwM(1)
        PwM(11) = PwM(10)
        ' Series 0 to 2 must exist here, which PjChartInit ensures by adding series 1 and 2.
        Form1.ChartPj2.Series(0).Points.DataBindXY(Rpm, PwM)
        'tps2
        For i As Byte = 1 To Form1.PjNrOfControls
            PwM(i) = Form1.Pj2PwTps2.Pv(i).Value
        Next
        PwM(0) = PwM(1)
        PwM(11) = PwM(10)
        Form1.ChartPj2.Series(1).Points.DataBindXY(Rpm, PwM)
        'tps3
        For i As Byte = 1 To Form1.PjNrOfControls
            PwM(i) = Form1.Pj2PwTps3.Pv(i).Value
        Next
        PwM(0) = PwM(1)
        PwM(11) = PwM(10)
        ' Both charts are redrawn on every call, even when only one table changed.
        Form1.ChartPj2.Series(2).Points.DataBindXY(Rpm, PwM)
    End Sub
End Module
