Option Explicit On

Imports System.IO
Imports OfficeOpenXml
Imports OfficeOpenXml.Drawing.Chart
Imports System.Drawing
Imports System.Windows.Forms

Module createExcelFile_mod

    ''' <summary>
    ''' The map grid is 24 engine-speed columns by 8 throttle rows; DrawIgnTable, DrawChart and the
    ''' read and write calls all assume these two sizes.
    ''' </summary>
    Const nrIgnMapPositions As UInteger = 24
    Const nrIgnTpsPositions As UInteger = 8
    Const IgnMapVerticalPos As UInteger = 3
    Const IgnMapHorizontalPos As UInteger = 3

    ''' <summary>
    ''' Chart placement and size in pixels. DrawChart passes yChartPos as the top offset and
    ''' xChartPos as the left offset, so the chart sits 300 px down, below the table, and 30 px in.
    ''' </summary>
    Const xChartPos As UInteger = 30
    Const yChartPos As UInteger = 300
    Const xChartSize As UInteger = 820
    Const yChartSize As UInteger = 380

    ''' <summary>
    ''' Holds the current sheet that every Draw, Write and read helper uses. Callers must point it
    ''' at the right sheet before each group of helper calls, or the data lands on the previous
    ''' sheet.
    ''' </summary>
    Dim workSheet As ExcelWorksheet
    ''' <summary>
    ''' Set by DrawChart on every call and left pointing at the last chart and series it created.
    ''' </summary>
    Dim xchart As ExcelChart
    Dim serie As ExcelChartSerie

    ''' <summary>
    ''' Asks for a target path, then builds the whole workbook in memory: two map sheets laid out by
    ''' DrawIgnTable and filled from Form1, then the Misc settings sheet. It writes everything to
    ''' disk with one Save at the end.
    ''' </summary>
    Sub createExcelFile()
        Dim filename As String = ""
        Dim saveFileDialog1 As New SaveFileDialog()
        With saveFileDialog1
            .DefaultExt = "xlsx"
            .FileName = "*.xlsx"
            .Filter = "*.xlsx|*.xlsx"
            .FilterIndex = 1
            .InitialDirectory = ""
            .OverwritePrompt = True
            .Title = "Save .xlsx File"
            .RestoreDirectory = True
        End With
        ' If the dialog is cancelled, nothing is created or written.
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            filename = saveFileDialog1.FileName
            Try
                ' FileMode.Create truncates an existing file. The dialog's OverwritePrompt is the
                ' only confirmation before this happens.
                Using newFile As New FileStream(filename, System.IO.FileMode.Create, FileAccess.ReadWrite, FileShare.ReadWrite)
                    ' The package is built on the new empty stream, and the worksheets added below
                    ' are written into that stream by xPackage.Save().
                    Using xPackage As New ExcelPackage(newFile)

                        ' The order in which sheets are added sets the tab order. Temp. Sensor is
                        ' created here, but nothing is written to it in this method.
                        workSheet = xPackage.Workbook.Worksheets.Add("Ign. Map #1")
                        workSheet = xPackage.Workbook.Worksheets.Add("Ign. Map #2")
                        workSheet = xPackage.Workbook.Worksheets.Add("Temp. Sensor")
                        workSheet = xPackage.Workbook.Worksheets.Add("Misc")

                        '========================================================================
                        ' IGNITION MAP #1
                        '========================================================================

                        workSheet = xPackage.Workbook.Worksheets("Ign. Map #1")
                        workSheet.Cells("A1:AA1").Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)
                        workSheet.Cells("A1:AA1").Style.HorizontalAlignment = Style.ExcelHorizontalAlignment.Left
                        workSheet.Cells("A1").Style.Font.Bold = True
                        workSheet.Cells("A1").Value = "Ignition Map#1"
                        workSheet.Cells("I1").Value = "File Name: " & Form1.LabelFileName.Text
                        workSheet.Cells("U1").Style.HorizontalAlignment = Style.ExcelHorizontalAlignment.Right
                        workSheet.Cells("U1").Value = "Description: "
                        ' Points to the merged description cell on the Misc sheet, so each map
                        ' header shows the same text as Misc K1 without holding its own copy.
                        workSheet.Cells("V1").Formula = "'Misc'!K1"

                        ' Lays out the grid with headers in row 3 from column C. RPM goes in row 4
                        ' (C4:Z4), angles in rows 5–12 and TPS values in column B.
                        DrawIgnTable(IgnMapVerticalPos, IgnMapHorizontalPos, nrIgnMapPositions, "deg")

                        ' Writes the 24 RPM breakpoints into row 4, columns C to Z (column = i +
                        ' 2).
                        WriteRpmData(Form1.Ign1Rpm, 4, 2, nrIgnMapPositions)
                        ' TPS1 angles go in the bottom row (12) and TPS5 in row 8. Rows 5–7 are
                        ' formatted by DrawIgnTable, but these calls write no angle data there.
                        WriteAngleData(Form1.Ign1AngleTps1, 12, 2, nrIgnMapPositions)
                        WriteAngleData(Form1.Ign1AngleTps2, 11, 2, nrIgnMapPositions)
                        WriteAngleData(Form1.Ign1AngleTps3, 10, 2, nrIgnMapPositions)
                        WriteAngleData(Form1.Ign1AngleTps4, 9, 2, nrIgnMapPositions)
                        WriteAngleData(Form1.Ign1AngleTps5, 8, 2, nrIgnMapPositions)
                        ' Fills column B upward: Tps(1) in row 12 through Tps(8) in row 5. Each
                        ' TPS value then sits beside the angle row for the same throttle index.
                        WriteTpsData(Form1.Ign1Tps, 13, 2, nrIgnTpsPositions)

                        ' Adds the 3D chart to this sheet. Its series point at the cell ranges
                        ' laid out above, not at copies of their values.
                        DrawChart(xChartPos, yChartPos, xChartSize, yChartSize)

                        ' D14 holds the point count. importExcelFile reads this same cell back.
                        DrawVariable(14, 4, "0", Form1.NrIgnPointsMap1.Value, " Nr. of Points")
                        workSheet.Cells("D14").Style.Fill.PatternType = Style.ExcelFillStyle.Solid
                        workSheet.Cells("D14").Style.Fill.BackgroundColor.SetColor(Color.FromArgb(255, 255, 204))


                        '========================================================================
                        ' IGNITION MAP #2
                        '========================================================================

                        workSheet = xPackage.Workbook.Worksheets("Ign. Map #2")

                        workSheet.Cells("A1:AA1").Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)
                        workSheet.Cells("A1:AA1").Style.HorizontalAlignment = Style.ExcelHorizontalAlignment.Left
                        workSheet.Cells("A1").Style.Font.Bold = True
                        workSheet.Cells("A1").Value = "Ignition Map#2"
                        workSheet.Cells("I1").Value = "File Name: " & Form1.LabelFileName.Text
                        workSheet.Cells("U1").Style.HorizontalAlignment = Style.ExcelHorizontalAlignment.Right
                        workSheet.Cells("U1").Value = "Description: "
                        workSheet.Cells("V1").Formula = "'Misc'!K1"

                        DrawIgnTable(IgnMapVerticalPos, IgnMapHorizontalPos, nrIgnMapPositions, "deg")

                        ' On map #2 only, B5:B12 is filled white over the yellow that DrawIgnTable
                        ' applied.
                        Using tpsRange As ExcelRange = workSheet.Cells(5, 2, 12, 2)
                            tpsRange.Style.Fill.PatternType = Style.ExcelFillStyle.Solid
                            tpsRange.Style.Fill.BackgroundColor.SetColor(Color.FromArgb(255, 255, 255))
                        End Using

                        ' Map #2 uses exactly the cell addresses of map #1, so the import can read
                        ' both sheets with the same row and column numbers.
                        WriteRpmData(Form1.Ign2Rpm, 4, 2, nrIgnMapPositions)
                        WriteAngleData(Form1.Ign2AngleTps1, 12, 2, nrIgnMapPositions)
                        WriteAngleData(Form1.Ign2AngleTps2, 11, 2, nrIgnMapPositions)
                        WriteAngleData(Form1.Ign2AngleTps3, 10, 2, nrIgnMapPositions)
                        WriteAngleData(Form1.Ign2AngleTps4, 9, 2, nrIgnMapPositions)
                        WriteAngleData(Form1.Ign2AngleTps5, 8, 2, nrIgnMapPositions)
                        WriteTpsData(Form1.Ign2Tps, 13, 2, nrIgnTpsPositions)

                        DrawChart(xChartPos, yChartPos, xChartSize, yChartSize)

                        DrawVariable(14, 4, "0", Form1.NrIgnPointsMap2.Value, " Nr. of Points")
                        workSheet.Cells("D14").Style.Fill.PatternType = Style.ExcelFillStyle.Solid
                        workSheet.Cells("D14").Style.Fill.BackgroundColor.SetColor(Color.FromArgb(255, 255, 204))


                        '========================================================================
                        ' MISC Sheet
                        '========================================================================

                        workSheet = xPackage.Workbook.Worksheets("Misc")
                        workSheet.PrinterSettings.Orientation = eOrientation.Landscape

                        ' Only this sheet's zoom is set here. The map sheets get theirs in
                        ' DrawIgnTable.
                        workSheet.View.ZoomScale = 120

                        workSheet.Cells("A1:M1").Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)
                        workSheet.Cells("A1:AB39").Style.Font.Size = 8.0
                        workSheet.Cells("A1:AB39").Style.Font.Name = "Arial Narrow"
                        workSheet.Cells("A1").Style.Font.Bold = True
                        workSheet.Cells("A1").Value = "Misc"
                        workSheet.Cells("E1").Value = "File Name: " & Form1.LabelFileName.Text
                        workSheet.Cells("J1").Style.HorizontalAlignment = Style.ExcelHorizontalAlignment.Right
                        workSheet.Cells("J1").Value = "Description: "
                        ' The description lives in merged K1:L1 but is addressed as K1. Both map
                        ' sheets' V1 formulas and the import read it from K1.
                        workSheet.Cells("K1:L1").Merge = True
                        workSheet.Cells("K1:L1").Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)
                        workSheet.Cells("K1").Style.HorizontalAlignment = Style.ExcelHorizontalAlignment.Center
                        workSheet.Cells("K1").Value = Form1.LabelDescription.Text
                        workSheet.Cells("K1").Style.Fill.PatternType = Style.ExcelFillStyle.Solid
                        workSheet.Cells("K1").Style.Fill.BackgroundColor.SetColor(Color.FromArgb(255, 255, 204))

                        ' The settings block is boxed as A4:M9. Values go in column B (labels in
                        ' C) and column H (labels in I). importExcelFile reads these exact cells,
                        ' so moving one needs a matching change there.
                        workSheet.Cells("A4:M9").Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)
                        DrawVariable(5, 2, "0.0", Form1.StaticAngle.Value, " [°] Static Angle")
                        DrawVariable(6, 2, "0.0", Form1.Advance.Value, " [°] Advance")
                        DrawVariable(7, 2, "0", Form1.DelayComp.Value, " [us] Delay Compensation")
                        ' Written as a real Boolean cell, so the import can read it back with
                        ' CBool.
                        DrawBoolean(5, 8, Form1.MapSwitch.Checked, " Ignition Map Switch")
                        DrawVariable(6, 8, "0", Form1.SelectedIgnitionMap.Value, " Select Ignition Map")
                        DrawVariable(7, 8, "0", Form1.RevLimit1.Value, " [rpm] Rev Limit")

                        workSheet.Cells("A19").Value = " Throttle Position Sensor"
                        workSheet.Cells("A19:C19").Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)
                        workSheet.Cells("A20:E26").Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)

                        ' TPS calibration values go in B22 and B23 inside the A20:E26 box.
                        DrawVariable(22, 2, "0", Form1.TpsClose.Value, " [mV] TPS closed (0%)")
                        DrawVariable(23, 2, "0", Form1.TpsOpen.Value, " [mV] TPS opened (100%)")

                        ' Header and an empty box only; no values are written into G20:M26.
                        workSheet.Cells("G19").Value = " Malfunction Detection"
                        workSheet.Cells("G19:I19").Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)
                        workSheet.Cells("G20:M26").Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)

                        ' Must run inside both Using blocks. Once the FileStream is disposed, the
                        ' package has nowhere to write.
                        xPackage.Save()
                    End Using
                End Using
            Catch ex As IOException
                ' Only IOException is caught here, for example when another program holds the file
                ' open. Any other exception from EPPlus or the form controls goes to the caller.
                MessageBox.Show("Can't save file!")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes a Boolean into a centred, bordered, pale-yellow cell and its label into the cell to
    ''' the right. Positions are Byte, so row and column must stay within 1–255.
    ''' </summary>
    Private Sub DrawBoolean(verticalPos As Byte, horizontalPos As Byte, variable As Boolean, text As String)
        workSheet.Cells(verticalPos, horizontalPos).Style.HorizontalAlignment = Style.ExcelHorizontalAlignment.Center
        workSheet.Cells(verticalPos, horizontalPos).Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)
        workSheet.Cells(verticalPos, horizontalPos).Style.Fill.PatternType = Style.ExcelFillStyle.Solid
        workSheet.Cells(verticalPos, horizontalPos).Style.Fill.BackgroundColor.SetColor(Color.FromArgb(255, 255, 204))
        workSheet.Cells(verticalPos, horizontalPos).Value = variable

        workSheet.Cells(verticalPos, horizontalPos + 1).Style.HorizontalAlignment = Style.ExcelHorizontalAlignment.Left
        workSheet.Cells(verticalPos, horizontalPos + 1).Value = text
    End Sub

    ''' <summary>
    ''' Same layout as DrawBoolean, with a number format applied to the value cell, which keeps the
    ''' caller's NumericUpDown Decimal value as it is.
    ''' </summary>
    Private Sub DrawVariable(verticalPos As Byte, horizontalPos As Byte, numberFormat As String, variable As Decimal, text As String)
        workSheet.Cells(verticalPos, horizontalPos).Style.HorizontalAlignment = Style.ExcelHorizontalAlignment.Center
        workSheet.Cells(verticalPos, horizontalPos).Style.Numberformat.Format = numberFormat
        workSheet.Cells(verticalPos, horizontalPos).Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)
        workSheet.Cells(verticalPos, horizontalPos).Style.Fill.PatternType = Style.ExcelFillStyle.Solid
        workSheet.Cells(verticalPos, horizontalPos).Style.Fill.BackgroundColor.SetColor(Color.FromArgb(255, 255, 204))
        workSheet.Cells(verticalPos, horizontalPos).Value = variable

        workSheet.Cells(verticalPos, horizontalPos + 1).Style.HorizontalAlignment = Style.ExcelHorizontalAlignment.Left
        workSheet.Cells(verticalPos, horizontalPos + 1).Value = text
    End Sub

    ''' <summary>
    ''' Styles the whole sheet and draws the empty map grid around a top-left corner at
    ''' (verticalPos, horizontalPos). Row verticalPos holds the [n] headers, the next row holds RPM,
    ''' and the following 8 rows hold angles. The TPS column is at horizontalPos - 1.
    ''' </summary>
    Private Sub DrawIgnTable(verticalPos As UInteger, horizontalPos As UInteger, nrPositions As UInteger, unit As String)

        Dim position As String
        Dim num As String

        ' Page setup lives here, so each sheet passed through this method prints landscape with
        ' margins of about 1.5 cm.
        workSheet.PrinterSettings.Orientation = eOrientation.Landscape
        workSheet.PrinterSettings.LeftMargin = 0.590551181102362D
        workSheet.PrinterSettings.RightMargin = 0.590551181102362D

        workSheet.Cells("A1:AB39").Style.Font.Size = 8.0
        workSheet.Cells("A1:AB39").Style.Font.Name = "Arial Narrow"
        workSheet.Cells("A2:AB39").Style.HorizontalAlignment = Style.ExcelHorizontalAlignment.Center
        workSheet.Cells("A2:AB39").Style.VerticalAlignment = Style.ExcelVerticalAlignment.Center
        workSheet.View.ZoomScale = 120

        ' Columns A to AB (1–28) get a fixed narrow width whatever nrPositions is. This covers the
        ' grid plus the unit column at AA.
        For i As UInteger = 1 To 28 Step 1
            workSheet.Column(i).Width = 4.5
        Next

        ' With horizontalPos 3 and nrPositions 24, columns C to Z get the headers "[1]" to "[24]"
        ' in row 3.
        For i As UInteger = horizontalPos To horizontalPos + nrPositions - 1 Step 1
            num = CStr(i - horizontalPos + 1)
            position = "[" & num & "]"
            workSheet.Cells(verticalPos, i).Value = position
        Next

        ' The unit column is just past the last map column: AA4 for the call in this module.
        workSheet.Cells(verticalPos + 1, horizontalPos + nrPositions).Value = "RPM"


        ' "deg" goes in AA5:AA12, one entry per throttle row.
        For i As UInteger = 1 To nrIgnTpsPositions Step 1
            workSheet.Cells(verticalPos + i + 1, horizontalPos + nrPositions).Value = unit

        Next
        ' Labels the TPS column underneath its last row, in B13 for the call in this module.
        workSheet.Cells(verticalPos + 10, horizontalPos - 1).Value = "TPS[%]"


        ' The border loops and the three fills below size themselves from the module constants,
        ' not from nrPositions. Only the number-format loop follows the parameter.
        For i As UInteger = 1 To nrIgnMapPositions Step 1
            For j As UInteger = 1 To 9 Step 1
                workSheet.Cells(j + verticalPos, i + horizontalPos - 1).Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)
            Next
        Next
        For i As UInteger = 1 To nrIgnTpsPositions Step 1
            workSheet.Cells(i + verticalPos + 1, horizontalPos - 1).Style.Border.BorderAround(Style.ExcelBorderStyle.Thin)
        Next

        ' Angles show one decimal. RPM and TPS cells keep the default format.
        For i As UInteger = 1 To nrPositions Step 1
            For j As UInteger = 1 To nrIgnTpsPositions Step 1
                workSheet.Cells(j + verticalPos + 1, i + horizontalPos - 1).Style.Numberformat.Format = "0.0"
            Next
        Next

        ' Colour blocks: blue for the angles (C5:Z12), orange for RPM (C4:Z4) and yellow for TPS
        ' (B5:B12).
        Using angleRange As ExcelRange = workSheet.Cells(verticalPos + 2, horizontalPos, verticalPos + nrIgnTpsPositions + 1, horizontalPos + nrIgnMapPositions - 1)
            angleRange.Style.Fill.PatternType = Style.ExcelFillStyle.Solid
            angleRange.Style.Fill.BackgroundColor.SetColor(Color.FromArgb(197, 217, 241))
        End Using
        Using rpmRange As ExcelRange = workSheet.Cells(verticalPos + 1, horizontalPos, verticalPos + 1, horizontalPos + nrIgnMapPositions - 1)
            rpmRange.Style.Fill.PatternType = Style.ExcelFillStyle.Solid
            rpmRange.Style.Fill.BackgroundColor.SetColor(Color.FromArgb(255, 204, 153))
        End Using

        Using tpsRange As ExcelRange = workSheet.Cells(verticalPos + 2, horizontalPos - 1, verticalPos + nrIgnTpsPositions + 1, horizontalPos - 1)
            tpsRange.Style.Fill.PatternType = Style.ExcelFillStyle.Solid
            tpsRange.Style.Fill.BackgroundColor.SetColor(Color.FromArgb(255, 255, 204))
        End Using
    End Sub

    ''' <summary>
    ''' Copies the NumericUpDown values from the 1-based Rpm(i) of dataCls into one row. The column
    ''' is i + horizontalPos, so horizontalPos is the column just left of the first data cell.
    ''' </summary>
    Private Sub WriteRpmData(ByVal dataCls As ClassDrawIgnMap, verticalPos As UInteger, horizontalPos As UInteger, nrPositions As UInteger)

        With dataCls
            For i As UInteger = 1 To nrPositions Step 1
                workSheet.Cells(verticalPos, i + horizontalPos).Value = .Rpm(i).Value
                workSheet.Cells(verticalPos, i + horizontalPos).Style.Font.Size = 7
            Next
        End With
    End Sub

    ''' <summary>
    ''' Same row layout as WriteRpmData, taken from Oil(i) and shown as whole numbers.
    ''' </summary>
    Private Sub WriteOilData(ByVal dataCls As ClassDrawIgnMap, verticalPos As UInteger, horizontalPos As UInteger, nrPositions As UInteger)

        With dataCls
            For i As UInteger = 1 To nrPositions Step 1
                workSheet.Cells(verticalPos, i + horizontalPos).Value = .Oil(i).Value
                workSheet.Cells(verticalPos, i + horizontalPos).Style.Font.Size = 7
                workSheet.Cells(verticalPos, horizontalPos + i).Style.Numberformat.Format = "0"
            Next
        End With
    End Sub

    ''' <summary>
    ''' Writes Angle(1..nrPositions) into one row, starting one column right of horizontalPos. The
    ''' "0.0" format comes from DrawIgnTable.
    ''' </summary>
    Private Sub WriteAngleData(ByVal dataCls As ClassDrawIgnMap, verticalPos As UInteger, horizontalPos As UInteger, nrPositions As UInteger)

        With dataCls
            For i As UInteger = 1 To nrPositions Step 1
                workSheet.Cells(verticalPos, i + horizontalPos).Value = .Angle(i).Value
            Next
        End With
    End Sub

    ''' <summary>
    ''' Writes upward in one column: Tps(i) goes to row verticalPos - i. So verticalPos is the row
    ''' just below the last value, 13 giving rows 12 down to 5.
    ''' </summary>
    Private Sub WriteTpsData(ByVal dataCls As ClassDrawIgnMap, verticalPos As UInteger, horizontalPos As UInteger, nrPositions As UInteger)

        With dataCls
            For i As UInteger = 1 To nrPositions Step 1
                workSheet.Cells(verticalPos - i, horizontalPos).Value = .Tps(i).Value
            Next
        End With

    End Sub

    ''' <summary>
    ''' Adds a 3D line chart with one series per throttle row of the current sheet. It assumes the
    ''' grid that DrawIgnTable drew at corner (3, 3).
    ''' </summary>
    Private Sub DrawChart(xPosition As UInteger, yPosition As UInteger, xSize As UInteger, ySize As UInteger)
        'Create a new 3D line chart on the current sheet.
        xchart = workSheet.Drawings.AddChart("3D", eChartType.Line3D)
        ' EPPlus takes the top offset first and then the left offset, so the y value is passed
        ' before the x value.
        xchart.SetPosition(CInt(yPosition), CInt(xPosition))
        xchart.SetSize(CInt(xSize), CInt(ySize))

        ' For i = 1..8, series values are row i + 4, C to Z (rows 5–12). X values are the RPM row
        ' C4:Z4. Each series is named after its TPS cell in column B of the same row.
        For i As UInteger = 1 To nrIgnTpsPositions Step 1
            serie = xchart.Series.Add(workSheet.Cells(IgnMapVerticalPos + i + 1, IgnMapHorizontalPos, IgnMapVerticalPos + i + 1, IgnMapHorizontalPos + nrIgnMapPositions - 1), workSheet.Cells(IgnMapVerticalPos + 1, IgnMapHorizontalPos, IgnMapVerticalPos + 1, IgnMapHorizontalPos + nrIgnMapPositions - 1))
            serie.HeaderAddress = workSheet.Cells(IgnMapVerticalPos + i + 1, IgnMapHorizontalPos - 1)

        Next

    End Sub

    ''' <summary>
    ''' Loads a workbook of the layout that createExcelFile writes and pushes its values into
    ''' Form1's controls. It reads each sheet by name and each value from a fixed cell.
    ''' </summary>
    Public Sub importExcelFile()
        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.Filter = "Excel File (*.xlsx)|*.xlsx"
        openFileDialog1.FilterIndex = 1

        If openFileDialog1.ShowDialog() = DialogResult.OK Then

            Try

                ' The file stream is closed right after Load, and all later reads come from the
                ' in-memory package.
                Using xPackage As New ExcelPackage()

                    Using fs = File.OpenRead(openFileDialog1.FileName)
                        xPackage.Load(fs)
                    End Using

                    workSheet = xPackage.Workbook.Worksheets.First()

                    ' If a sheet with this name is missing, the next reads fail. That lands in the
                    ' Catch below with whatever controls were already set left changed.
                    workSheet = xPackage.Workbook.Worksheets("Ign. Map #1")

                    ' Reads back the same addresses the writer used: RPM in row 4, angles in rows
                    ' 12 to 8, TPS in column B rows 12 to 5.
                    readRpmData(Form1.Ign1Rpm, 4, 2, nrIgnMapPositions)
                    readAngleData(Form1.Ign1AngleTps1, 12, 2, nrIgnMapPositions)
                    readAngleData(Form1.Ign1AngleTps2, 11, 2, nrIgnMapPositions)
                    readAngleData(Form1.Ign1AngleTps3, 10, 2, nrIgnMapPositions)
                    readAngleData(Form1.Ign1AngleTps4, 9, 2, nrIgnMapPositions)
                    readAngleData(Form1.Ign1AngleTps5, 8, 2, nrIgnMapPositions)
                    readTpsData(Form1.Ign1Tps, 13, 2, nrIgnTpsPositions)

                    ' NumericUpDown.Value throws if the number is outside the control's
                    ' Minimum/Maximum. The import then stops at that control.
                    Form1.NrIgnPointsMap1.Value = CDec(workSheet.Cells("D14").Value)

                    workSheet = xPackage.Workbook.Worksheets("Ign. Map #2")

                    ' Map #2 is read from the same cell addresses as map #1.
                    readRpmData(Form1.Ign2Rpm, 4, 2, nrIgnMapPositions)
                    readAngleData(Form1.Ign2AngleTps1, 12, 2, nrIgnMapPositions)
                    readAngleData(Form1.Ign2AngleTps2, 11, 2, nrIgnMapPositions)
                    readAngleData(Form1.Ign2AngleTps3, 10, 2, nrIgnMapPositions)
                    readAngleData(Form1.Ign2AngleTps4, 9, 2, nrIgnMapPositions)
                    readAngleData(Form1.Ign2AngleTps5, 8, 2, nrIgnMapPositions)
                    readTpsData(Form1.Ign2Tps, 13, 2, nrIgnTpsPositions)

                    Form1.NrIgnPointsMap2.Value = CDec(workSheet.Cells("D14").Value)

                    workSheet = xPackage.Workbook.Worksheets("Misc")

                    ' Misc values come from the exact cells DrawVariable and DrawBoolean wrote:
                    ' B5–B7, H5–H7, B22 and B23.
                    Form1.StaticAngle.Value = CDec(workSheet.Cells("B5").Value)
                    Form1.Advance.Value = CDec(workSheet.Cells("B6").Value)
                    Form1.DelayComp.Value = CDec(workSheet.Cells("B7").Value)
                    Form1.MapSwitch.Checked = CBool(workSheet.Cells("H5").Value)
                    Form1.SelectedIgnitionMap.Value = CDec(workSheet.Cells("H6").Value)
                    Form1.RevLimit1.Value = CDec(workSheet.Cells("H7").Value)
                    Form1.TpsClose.Value = CDec(workSheet.Cells("B22").Value)
                    Form1.TpsOpen.Value = CDec(workSheet.Cells("B23").Value)

                    ' The description comes from the top-left cell of the merged K1:L1 range,
                    ' where the writer put it.
                    Form1.LabelDescription.Text = CStr(workSheet.Cells("K1").Value)

                End Using

            Catch ex As Exception

                ' Any failure while opening, parsing or assigning ends up here. Controls set
                ' before the failure keep their new values; nothing is rolled back.
                MsgBox("Import failed. Original error: " _
                    & ex.Message)

            End Try


        End If

    End Sub

    ''' <summary>
    ''' Inverse of WriteRpmData, reading the same cells. An empty cell gives Nothing, which CDec
    ''' turns into 0. The loop counter is Byte, so nrPositions above 255 would overflow.
    ''' </summary>
    Private Sub readRpmData(ByVal dataCls As ClassDrawIgnMap, verticalPos As UInteger, horizontalPos As UInteger, nrPositions As UInteger)

        With dataCls
            For i As Byte = 1 To nrPositions Step 1
                .Rpm(i).Value = CDec(workSheet.Cells(verticalPos, horizontalPos + i).Value)

            Next
        End With
    End Sub

    ''' <summary>
    ''' Inverse of WriteAngleData. Empty cells become 0, and any value outside a control's range
    ''' throws into importExcelFile's Catch.
    ''' </summary>
    Private Sub readAngleData(ByVal dataCls As ClassDrawIgnMap, verticalPos As UInteger, horizontalPos As UInteger, nrPositions As UInteger)

        With dataCls
            For i As Byte = 1 To nrPositions Step 1
                .Angle(i).Value = CDec(workSheet.Cells(verticalPos, horizontalPos + i).Value)

            Next
        End With
    End Sub

    ''' <summary>
    ''' Inverse of WriteOilData, using the same row and column arithmetic.
    ''' </summary>
    Private Sub readOilData(ByVal dataCls As ClassDrawIgnMap, verticalPos As UInteger, horizontalPos As UInteger, nrPositions As UInteger)
        With dataCls
            For i As Byte = 1 To nrPositions Step 1
                .Oil(i).Value = CDec(workSheet.Cells(verticalPos, horizontalPos + i).Value)

            Next
        End With
    End Sub

    ''' <summary>
    ''' Inverse of WriteTpsData. It reads upward from the row above verticalPos, so Tps(1) comes
    ''' from row 12 when verticalPos is 13.
    ''' </summary>
    Private Sub readTpsData(ByVal dataCls As ClassDrawIgnMap, verticalPos As UInteger, horizontalPos As UInteger, nrPositions As UInteger)

        With dataCls
            For i As Byte = 1 To nrPositions Step 1
                .Tps(i).Value = CDec(workSheet.Cells(verticalPos - i, horizontalPos).Value)
            Next
        End With
    End Sub

End Module
