''' <summary>
''' One line of a map editor: its NumericUpDown cells, indexed from 1, in the array of its kind
''' (Rpm, Angle, Pv or Tps), and txt(1), the label shown beside the line.
''' </summary>
Public Class ClassDrawIgnMap
    Public Rpm() As NumericUpDown
    Public Angle() As NumericUpDown
    Public Pv() As NumericUpDown
    Public Oil() As NumericUpDown
    Public Tps() As NumericUpDown
    Public txt(1) As Label

    ''' <summary>
    ''' Numbers the columns 1 to count in a row of labels at x, y, one above each cell.
    ''' </summary>
    Public Sub DrawPointLabel(parent As Control, x As Integer, y As Integer, count As Integer)
        For i = 1 To count
            Dim lbl As New Label
            lbl.Text = CStr(i)
            lbl.TextAlign = ContentAlignment.MiddleCenter
            lbl.Font = MapLineFont
            lbl.SetBounds(x + (i - 1) * CellPitch, y, CellWidth, 16)
            parent.Controls.Add(lbl)
        Next
    End Sub
End Class

Module DrawIgnMap_mod
    Public Const CellPitch As Integer = 53
    Public Const CellWidth As Integer = 51
    Public ReadOnly MapLineFont As New Font("Microsoft Sans Serif", 6.75!)

    ''' <summary>
    ''' Builds a line of count cells of kind "rpm", "angle", "pv" or "tps" in parent at x, y. Cells
    ''' past count (up to 24, the Excel layout's width) exist but are not shown. A "tps" line is a
    ''' column that runs upward: Tps(1) sits at the bottom row and Tps(count) at y.
    ''' </summary>
    Public Function CreateMapLine(kind As String, parent As Control, x As Integer, y As Integer, count As Integer) As ClassDrawIgnMap
        Dim line As New ClassDrawIgnMap
        Dim cells(24) As NumericUpDown
        Dim label As New Label

        For i = 1 To 24
            Dim box As New NumericUpDown
            box.Font = MapLineFont
            box.TextAlign = HorizontalAlignment.Left
            box.Name = kind
            box.Tag = parent
            If i <= count Then
                If kind = "tps" Then
                    box.SetBounds(x, y + (count - i) * 18, 47, 18)
                Else
                    box.SetBounds(x + (i - 1) * CellPitch, y, CellWidth, 18)
                End If
                parent.Controls.Add(box)
                box.BringToFront()
            End If
            Select Case kind
                Case "rpm"
                    box.Maximum = 20000
                    box.Minimum = 500
                    box.Increment = 100
                    box.Value = 500 + i * 500
                Case "angle"
                    box.DecimalPlaces = 1
                    box.Maximum = 85
                    box.Increment = 0.5D
                    box.Value = 10
                Case "pv"
                    box.Maximum = 100
                Case "tps"
                    box.Maximum = 100
                    box.Value = Math.Min(100, (i - 1) * 100 \ Math.Max(1, count - 1))
            End Select
            AddHandler box.ValueChanged, AddressOf CellValueChanged
            cells(i) = box
        Next

        label.Font = MapLineFont
        label.AutoSize = True
        Select Case kind
            Case "rpm"
                line.Rpm = cells
                label.Text = "RPM"
                label.Location = New Point(x - 48, y + 2)
            Case "angle"
                line.Angle = cells
                label.Text = "°"
                label.Location = New Point(x + count * CellPitch, y + 2)
            Case "pv"
                line.Pv = cells
                label.Text = "%"
                label.Location = New Point(x + count * CellPitch, y + 2)
            Case "tps"
                line.Tps = cells
                label.Text = "TPS %"
                label.Location = New Point(x, y + count * 18 + 2)
        End Select
        parent.Controls.Add(label)
        label.BringToFront()
        line.txt(1) = label
        Return line
    End Function

    ''' <summary>
    ''' Once the window has loaded, a changed cell redraws the chart of its group, and a changed
    ''' TPS cell also renames that chart's series.
    ''' </summary>
    Private Sub CellValueChanged(sender As Object, e As EventArgs)
        If Form1.FormLoadInit = 0 Then Exit Sub
        Dim group As Control = CType(sender, Control).Tag
        Dim isTps As Boolean = CType(sender, Control).Name = "tps"
        If group Is Form1.GroupBoxIgnMap1 OrElse group Is Form1.GroupBoxIgnMap2 Then
            If isTps Then IgnChartRename()
            DrawIgnChart()
        ElseIf group Is Form1.GroupBoxPj1 OrElse group Is Form1.GroupBoxPj2 Then
            If isTps Then PjChartRename()
            PjDrawChart()
        ElseIf group Is Form1.GroupBoxPv1 OrElse group Is Form1.GroupBoxPv2 Then
            If isTps Then PvChartRename()
            PvDrawChart()
        ElseIf group Is Form1.BoxSparkEnergy Then
            DrawSparkEnergyChart()
        End If
    End Sub

    Public Sub AngleLineCopy(source As ClassDrawIgnMap, target As ClassDrawIgnMap, count As Integer)
        For i = 1 To count
            target.Angle(i).Value = source.Angle(i).Value
        Next
    End Sub

    Public Sub RpmLineCopy(source As ClassDrawIgnMap, target As ClassDrawIgnMap, count As Integer)
        For i = 1 To count
            target.Rpm(i).Value = source.Rpm(i).Value
        Next
    End Sub

    ''' <summary>
    ''' Raises each of the first count angles by one step of its cell, not past limit.
    ''' </summary>
    Public Sub AngleLineInc(line As ClassDrawIgnMap, count As Integer, limit As Decimal)
        For i = 1 To count
            line.Angle(i).Value = Math.Min(line.Angle(i).Value + line.Angle(i).Increment, limit)
        Next
    End Sub

    ''' <summary>
    ''' Lowers each of the first count angles by one step of its cell, not below limit.
    ''' </summary>
    Public Sub AngleLineDec(line As ClassDrawIgnMap, count As Integer, limit As Decimal)
        For i = 1 To count
            line.Angle(i).Value = Math.Max(line.Angle(i).Value - line.Angle(i).Increment, limit)
        Next
    End Sub
End Module
