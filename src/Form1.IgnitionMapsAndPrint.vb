Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing 'for the printdocument object class

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the number of usable speed points in map 1 equal to the spinner value: it disables
    ''' every column above the value, enables every column up to it, then redraws the chart.
    ''' </summary>
    Private Sub NrIgnPointsMap1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NrIgnPointsMap1.ValueChanged
        Dim SmallerIndex As Integer
        Dim ControlIndex As Integer
        Dim maximumIndex As Integer = 21

        If (FormLoadInit = 0) Then
            Return
        End If

        'the controlIndex is one smaller than value = smallerIndex
        SmallerIndex = NrIgnPointsMap1.Value + 1

        ' Walks down from 21 to Value+1 to disable the unused columns, so a lower value turns off
        ' every column above it, whatever was enabled before.
        For ControlIndex = maximumIndex To SmallerIndex Step -1

            ' Index 21 is visited but skipped, so only indexes up to 20 are touched. For Value 12
            ' the loop runs 21 to 13 and disables 13 to 20; for Value 20 it visits only 21 and
            ' disables nothing.
            If (ControlIndex < maximumIndex) Then
                With Ign1Rpm
                    .Rpm(ControlIndex).Enabled = False
                End With

                With Ign1AngleTps1
                    .Angle(ControlIndex).Enabled = False
                End With

                With Ign1AngleTps2
                    .Angle(ControlIndex).Enabled = False
                End With

                With Ign1AngleTps3
                    .Angle(ControlIndex).Enabled = False
                End With

                With Ign1AngleTps4
                    .Angle(ControlIndex).Enabled = False
                End With

                With Ign1AngleTps5
                    .Angle(ControlIndex).Enabled = False
                End With

            End If

        Next

        ' Enabling starts again from 1 up to the value, so for Value 12 columns 1 to 12 are
        ' enabled, which undoes any earlier disabling.
        SmallerIndex = NrIgnPointsMap1.Value

        For ControlIndex = 1 To SmallerIndex

            With Ign1Rpm
                .Rpm(ControlIndex).Enabled = True
            End With

            With Ign1AngleTps1
                .Angle(ControlIndex).Enabled = True
            End With

            With Ign1AngleTps2
                .Angle(ControlIndex).Enabled = True
            End With

            With Ign1AngleTps3
                .Angle(ControlIndex).Enabled = True
            End With

            With Ign1AngleTps4
                .Angle(ControlIndex).Enabled = True
            End With

            With Ign1AngleTps5
                .Angle(ControlIndex).Enabled = True
                .Angle(ControlIndex).Enabled = True
            End With

        Next

        ' Redraws once, after all six rows have been updated, so the chart matches the new point
        ' count.
        DrawIgnChart()

    End Sub

    ''' <summary>
    ''' Same enable and disable pass as for map 1, on the Ign2 objects. It has no FormLoadInit
    ''' check, so it runs whenever the value changes, including during start-up.
    ''' </summary>
    Private Sub NrIgnPointsMap2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NrIgnPointsMap2.ValueChanged
        Dim SmallerIndex As Integer
        Dim ControlIndex As Integer
        Dim maximumIndex As Integer = 21

        'the controlIndex is one smaller than value = smallerIndex
        SmallerIndex = NrIgnPointsMap2.Value + 1

        ' Same descending walk as in map 1: for Value 8 it visits 21 to 9 and disables 9 to 20.
        For ControlIndex = maximumIndex To SmallerIndex Step -1

            If (ControlIndex < maximumIndex) Then
                With Ign2Rpm
                    .Rpm(ControlIndex).Enabled = False
                End With

                With Ign2AngleTps1
                    .Angle(ControlIndex).Enabled = False
                End With

                With Ign2AngleTps2
                    .Angle(ControlIndex).Enabled = False
                End With

                With Ign2AngleTps3
                    .Angle(ControlIndex).Enabled = False
                End With

                With Ign2AngleTps4
                    .Angle(ControlIndex).Enabled = False
                End With

                With Ign2AngleTps5
                    .Angle(ControlIndex).Enabled = False
                End With

            End If

        Next

        SmallerIndex = NrIgnPointsMap2.Value

        For ControlIndex = 1 To SmallerIndex

            With Ign2Rpm
                .Rpm(ControlIndex).Enabled = True
            End With

            With Ign2AngleTps1
                .Angle(ControlIndex).Enabled = True
            End With

            With Ign2AngleTps2
                .Angle(ControlIndex).Enabled = True
            End With

            With Ign2AngleTps3
                .Angle(ControlIndex).Enabled = True
            End With

            With Ign2AngleTps4
                .Angle(ControlIndex).Enabled = True
            End With

            With Ign2AngleTps5
                .Angle(ControlIndex).Enabled = True
            End With

        Next

        DrawIgnChart()

    End Sub

    ''' <summary>
    ''' Calls the line copy routines with the map 1 objects first and the map 2 objects second:
    ''' speed points, then the point count, then all five angle rows.
    ''' </summary>
    Private Sub CopyMap1ToMap2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyMap1ToMap2.Click
        RpmLineCopy(Ign1Rpm, Ign2Rpm, NrOfControls)

        ' Setting the value raises NrIgnPointsMap2_ValueChanged only if the value differs, which
        ' re-enables or disables the map 2 columns and redraws. If both counts are already equal,
        ' no event fires here.
        NrIgnPointsMap2.Value = NrIgnPointsMap1.Value

        AngleLineCopy(Ign1AngleTps1, Ign2AngleTps1, NrOfControls)
        AngleLineCopy(Ign1AngleTps2, Ign2AngleTps2, NrOfControls)
        AngleLineCopy(Ign1AngleTps3, Ign2AngleTps3, NrOfControls)
        AngleLineCopy(Ign1AngleTps4, Ign2AngleTps4, NrOfControls)
        AngleLineCopy(Ign1AngleTps5, Ign2AngleTps5, NrOfControls)

    End Sub

    ''' <summary>
    ''' Calls the same routines in the other direction, with the map 2 objects first and the map 1
    ''' objects second, and copies the map 2 point count into map 1.
    ''' </summary>
    Private Sub CopyMap2ToMap1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyMap2ToMap1.Click
        RpmLineCopy(Ign2Rpm, Ign1Rpm, NrOfControls)

        ' As above, a changed value raises NrIgnPointsMap1_ValueChanged. That handler acts only when
        ' FormLoadInit is nonzero.
        NrIgnPointsMap1.Value = NrIgnPointsMap2.Value

        AngleLineCopy(Ign2AngleTps1, Ign1AngleTps1, NrOfControls)
        AngleLineCopy(Ign2AngleTps2, Ign1AngleTps2, NrOfControls)
        AngleLineCopy(Ign2AngleTps3, Ign1AngleTps3, NrOfControls)
        AngleLineCopy(Ign2AngleTps4, Ign1AngleTps4, NrOfControls)
        AngleLineCopy(Ign2AngleTps5, Ign1AngleTps5, NrOfControls)

    End Sub

    ''' <summary>
    ''' The downward buttons pass the higher throttle row first and the next lower row second, for
    ''' example 5 then 4.
    ''' </summary>
    Private Sub CopyDownMap1_5to4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDownMap1_5to4.Click
        AngleLineCopy(Ign1AngleTps5, Ign1AngleTps4, NrOfControls)
    End Sub
    Private Sub CopyDownMap1_4to3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDownMap1_4to3.Click
        AngleLineCopy(Ign1AngleTps4, Ign1AngleTps3, NrOfControls)
    End Sub
    Private Sub CopyDownMap1_3to2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDownMap1_3to2.Click
        AngleLineCopy(Ign1AngleTps3, Ign1AngleTps2, NrOfControls)
    End Sub
    Private Sub CopyDownMap1_2to1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDownMap1_2to1.Click
        AngleLineCopy(Ign1AngleTps2, Ign1AngleTps1, NrOfControls)
    End Sub

    ''' <summary>
    ''' The upward buttons pass the lower row first and the next higher row second, for example 1
    ''' then 2.
    ''' </summary>
    Private Sub CopyUpMap1_1to2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyUpMap1_1to2.Click
        AngleLineCopy(Ign1AngleTps1, Ign1AngleTps2, NrOfControls)
    End Sub
    Private Sub CopyUpMap1_2to3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyUpMap1_2to3.Click
        AngleLineCopy(Ign1AngleTps2, Ign1AngleTps3, NrOfControls)
    End Sub
    Private Sub CopyUpMap1_3to4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyUpMap1_3to4.Click
        AngleLineCopy(Ign1AngleTps3, Ign1AngleTps4, NrOfControls)
    End Sub
    Private Sub CopyUpMap1_4to5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyUpMap1_4to5.Click
        AngleLineCopy(Ign1AngleTps4, Ign1AngleTps5, NrOfControls)
    End Sub

    ''' <summary>
    ''' Map 2 versions of the row copies, with the same argument order: the downward buttons pass
    ''' the higher row first.
    ''' </summary>
    Private Sub CopyDownMap2_5to4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDownMap2_5to4.Click
        AngleLineCopy(Ign2AngleTps5, Ign2AngleTps4, NrOfControls)
    End Sub
    Private Sub CopyDownMap2_4to3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDownMap2_4to3.Click
        AngleLineCopy(Ign2AngleTps4, Ign2AngleTps3, NrOfControls)
    End Sub
    Private Sub CopyDownMap2_3to2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDownMap2_3to2.Click
        AngleLineCopy(Ign2AngleTps3, Ign2AngleTps2, NrOfControls)
    End Sub
    Private Sub CopyDownMap2_2to1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDownMap2_2to1.Click
        AngleLineCopy(Ign2AngleTps2, Ign2AngleTps1, NrOfControls)
    End Sub

    ''' <summary>
    ''' Upward copies for map 2: the lower row is passed first.
    ''' </summary>
    Private Sub CopyUpMap2_4to5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyUpMap2_4to5.Click
        AngleLineCopy(Ign2AngleTps4, Ign2AngleTps5, NrOfControls)
    End Sub
    Private Sub CopyUpMap2_3to4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyUpMap2_3to4.Click
        AngleLineCopy(Ign2AngleTps3, Ign2AngleTps4, NrOfControls)
    End Sub
    Private Sub CopyUpMap2_2to3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyUpMap2_2to3.Click
        AngleLineCopy(Ign2AngleTps2, Ign2AngleTps3, NrOfControls)
    End Sub
    Private Sub CopyUpMap2_1to2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyUpMap2_1to2.Click
        AngleLineCopy(Ign2AngleTps1, Ign2AngleTps2, NrOfControls)
    End Sub

    ''' <summary>
    ''' Applies the increment to all five angle rows of map 1, from row 5 down to row 1. 85UI is
    ''' passed as the third argument to every increment call.
    ''' </summary>
    Private Sub ButtonIgn1Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIgn1Plus.Click
        AngleLineInc(Ign1AngleTps5, NrOfControls, 85UI)
        AngleLineInc(Ign1AngleTps4, NrOfControls, 85UI)
        AngleLineInc(Ign1AngleTps3, NrOfControls, 85UI)
        AngleLineInc(Ign1AngleTps2, NrOfControls, 85UI)
        AngleLineInc(Ign1AngleTps1, NrOfControls, 85UI)
    End Sub

    ''' <summary>
    ''' The matching decrement for map 1 passes 0 as the third argument for every row.
    ''' </summary>
    Private Sub ButtonIgn1Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIgn1Minus.Click
        AngleLineDec(Ign1AngleTps5, NrOfControls, 0)
        AngleLineDec(Ign1AngleTps4, NrOfControls, 0)
        AngleLineDec(Ign1AngleTps3, NrOfControls, 0)
        AngleLineDec(Ign1AngleTps2, NrOfControls, 0)
        AngleLineDec(Ign1AngleTps1, NrOfControls, 0)

    End Sub

    ''' <summary>
    ''' The same increment as for map 1, with the same third argument, applied to the five map 2
    ''' rows.
    ''' </summary>
    Private Sub ButtonIgn2Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIgn2Plus.Click
        AngleLineInc(Ign2AngleTps5, NrOfControls, 85UI)
        AngleLineInc(Ign2AngleTps4, NrOfControls, 85UI)
        AngleLineInc(Ign2AngleTps3, NrOfControls, 85UI)
        AngleLineInc(Ign2AngleTps2, NrOfControls, 85UI)
        AngleLineInc(Ign2AngleTps1, NrOfControls, 85UI)
    End Sub

    ''' <summary>
    ''' The same decrement as for map 1, with 0 as the third argument, applied to the five map 2
    ''' rows.
    ''' </summary>
    Private Sub ButtonIgn2Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIgn2Minus.Click

        AngleLineDec(Ign2AngleTps5, NrOfControls, 0)
        AngleLineDec(Ign2AngleTps4, NrOfControls, 0)
        AngleLineDec(Ign2AngleTps3, NrOfControls, 0)
        AngleLineDec(Ign2AngleTps2, NrOfControls, 0)
        AngleLineDec(Ign2AngleTps1, NrOfControls, 0)

    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        FormDescription.Show()
    End Sub

    Private Sub ImportExcelFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportExcelFileToolStripMenuItem.Click

        importExcelFile()

    End Sub

    Private Sub ExportExcelFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportExcelFileToolStripMenuItem.Click

        createExcelFile()

    End Sub

    Private Sub MonitorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitorToolStripMenuItem.Click
        FormMonitor.Show()
    End Sub

    ''' <summary>
    ''' While map switching is checked, the fixed map selector is locked; unchecking it makes the
    ''' selector editable again.
    ''' </summary>
    Private Sub MapSwitch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapSwitch.CheckedChanged

        If (MapSwitch.Checked) Then
            SelectedIgnitionMap.Enabled = False
        Else
            SelectedIgnitionMap.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Keeps LowLevelStop and HighLevelStop opposite. Checking Low unchecks High, which raises
    ''' High's handler. That handler sets Low to True, which it already is, so no further event
    ''' fires and the chain stops after one step.
    ''' </summary>
    Private Sub LowLevelStop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowLevelStop.CheckedChanged

        If (LowLevelStop.Checked) Then
            HighLevelStop.Checked = False
        Else
            HighLevelStop.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' The mirror of the handler above: whichever box changes, the other one is set to the opposite
    ''' state.
    ''' </summary>
    Private Sub HighLevelStop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HighLevelStop.CheckedChanged

        If (HighLevelStop.Checked) Then
            LowLevelStop.Checked = False
        Else
            LowLevelStop.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Copies the screen pixels under the form's outer bounds, starting at its screen location and
    ''' using its full size, into memoryImage. The form must therefore be visible and fully painted
    ''' when this runs.
    ''' </summary>
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        myGraphics.Dispose()
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
    End Sub

    ' Handler to Print each page of the print document
    Private Sub printDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles printDocument1.PrintPage
        ' Stretches the captured image to fill the area inside the margins. For example, a page
        ' 1100 wide with left and right margins of 100 gives a width of 900. The image's aspect
        ' ratio therefore follows the page, not the form. HasMorePages is never set, so only one
        ' page is printed.
        e.Graphics.DrawImage(memoryImage, e.PageSettings.Margins.Left, e.PageSettings.Margins.Top, e.PageBounds.Width - e.PageSettings.Margins.Left - e.PageSettings.Margins.Right, e.PageBounds.Height - e.PageSettings.Margins.Top - e.PageSettings.Margins.Bottom)
    End Sub

    ''' <summary>
    ''' Puts a new default PageSettings into the setup dialog without showing it.
    ''' </summary>
    Private Sub initPageSetupDialog()

        Dim psd As New PageSettings() 'select printer and setup

        pageSetupDialog1.PageSettings = psd

    End Sub

    ''' <summary>
    ''' Captures the form and then prints it on the printer chosen in the print dialog, in
    ''' landscape, using the margins taken from pageSetupDialog1.
    ''' </summary>
    Private Sub printExecute()

        ' The newly selected tab and the area the closed dialog covered paint only when the
        ' pending paint messages run, so they are let run before CaptureScreen copies the screen.
        Me.Refresh()
        Me.Refresh()
        Me.Refresh()
        Me.Refresh()
        Application.DoEvents()

        ' The capture is taken before the print dialog opens, so the dialog does not appear in the
        ' image. It is taken even when the user then cancels.
        CaptureScreen()

        ' Show print dialog.
        If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
            printDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Orientation is always forced to landscape, whatever the chosen printer defaults to.
            printDocument1.DefaultPageSettings.Landscape = True
            printDocument1.DefaultPageSettings.Margins = pageSetupDialog1.PageSettings.Margins
            printDocument1.Print()
        End If

    End Sub

    ''' <summary>
    ''' Starts from a new PageSettings each time, so earlier margin choices are not kept between
    ''' prints. Orientation is fixed to landscape and locked in the dialog.
    ''' </summary>
    Private Sub PageSetup()
        Dim psd As New PageSettings() 'select printer and setup
        pageSetupDialog1.PageSettings = psd
        pageSetupDialog1.PageSettings.Landscape = True
        pageSetupDialog1.AllowOrientation = False
        ' The dialog result is not checked: whichever button closes it, printExecute reads its
        ' margins from this PageSettings object.
        pageSetupDialog1.ShowDialog()

    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        PageSetup()

    End Sub

    ''' <summary>
    ''' Every print item follows the same order: set up the page, select the tab so it is on screen,
    ''' then capture and print.
    ''' </summary>
    Private Sub PrintIgnitionMap1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintIgnitionMap1ToolStripMenuItem.Click

        PageSetup()

        TabControl.SelectedTab = TabIgnMap1

        printExecute()

    End Sub

    Private Sub PrintIgnitionMap2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintIgnitionMap2ToolStripMenuItem.Click

        PageSetup()

        TabControl.SelectedTab = TabIgnMap2

        printExecute()

    End Sub

    Private Sub PrintMiscToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintMiscToolStripMenuItem.Click

        PageSetup()

        TabControl.SelectedTab = Misc

        printExecute()

    End Sub

    Private Sub PrintPowerJetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPowerJetToolStripMenuItem.Click

        PageSetup()

        TabControl.SelectedTab = PowerJet

        printExecute()

    End Sub
    Private Sub PrintPowerValveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPowerValveToolStripMenuItem.Click

        PageSetup()

        TabControl.SelectedTab = PowerValve

        printExecute()
    End Sub


    ''' <summary>
    ''' While the power valve map switch is checked, the manual power valve map selector is locked;
    ''' unchecking it makes the selector editable again.
    ''' </summary>
    Private Sub EnablePvMapSwitch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnablePvMapSwitch.CheckedChanged
        If (EnablePvMapSwitch.Checked) Then
            SelectedPvMap.Enabled = False
        Else
            SelectedPvMap.Enabled = True
        End If
    End Sub
End Class
