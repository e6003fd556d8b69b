Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every checkbox handler follows one pattern: it returns while its chart's ready flag is 0,
    ''' and otherwise copies Checked into Enabled of one series. For example, once
    ''' PjChartInitialized is nonzero, unchecking CheckBoxPj1_G3 disables ChartPj1 series 2, the
    ''' third curve, and checking it again enables that series again.
    ''' </summary>
    Private Sub CheckBoxPj1_G3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPj1_G3.CheckedChanged
        ' While the flag is 0 the change is ignored, so setting Checked at that time never reaches
        ' Series. Series.Item(n) throws when the chart holds n or fewer series.
        If PjChartInitialized = 0 Then
            Exit Sub
        End If
        ' A change that was ignored while the flag was 0 is not replayed by this handler later.
        ' The series keeps whatever Enabled state it already had until the box is toggled again.
        If CheckBoxPj1_G3.Checked Then
            ChartPj1.Series.Item(2).Enabled = True
        Else
            ChartPj1.Series.Item(2).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxPj1_G2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPj1_G2.CheckedChanged
        If PjChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxPj1_G2.Checked Then
            ChartPj1.Series.Item(1).Enabled = True
        Else
            ChartPj1.Series.Item(1).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxPj1_G1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPj1_G1.CheckedChanged
        If PjChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxPj1_G1.Checked Then
            ChartPj1.Series.Item(0).Enabled = True
        Else
            ChartPj1.Series.Item(0).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxPj2_G3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPj2_G3.CheckedChanged
        If PjChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxPj2_G3.Checked Then
            ChartPj2.Series.Item(2).Enabled = True
        Else
            ChartPj2.Series.Item(2).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxPj2_G2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPj2_G2.CheckedChanged
        If PjChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxPj2_G2.Checked Then
            ChartPj2.Series.Item(1).Enabled = True
        Else
            ChartPj2.Series.Item(1).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxPj2_G1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPj2_G1.CheckedChanged
        If PjChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxPj2_G1.Checked Then
            ChartPj2.Series.Item(0).Enabled = True
        Else
            ChartPj2.Series.Item(0).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The Pv handlers check PvChartInitialized rather than PjChartInitialized. This lets the Pv
    ''' charts become switchable on their own schedule, separately from the Pj charts.
    ''' </summary>
    Private Sub CheckBoxPv1_G3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPv1_G3.CheckedChanged
        If PvChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxPv1_G3.Checked Then
            ChartPv1.Series.Item(2).Enabled = True
        Else
            ChartPv1.Series.Item(2).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxPv1_G2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPv1_G2.CheckedChanged
        If PvChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxPv1_G2.Checked Then
            ChartPv1.Series.Item(1).Enabled = True
        Else
            ChartPv1.Series.Item(1).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxPv1_G1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPv1_G1.CheckedChanged
        If PvChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxPv1_G1.Checked Then
            ChartPv1.Series.Item(0).Enabled = True
        Else
            ChartPv1.Series.Item(0).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxPv2_G3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPv2_G3.CheckedChanged
        If PvChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxPv2_G3.Checked Then
            ChartPv2.Series.Item(2).Enabled = True
        Else
            ChartPv2.Series.Item(2).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxPv2_G2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPv2_G2.CheckedChanged
        If PvChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxPv2_G2.Checked Then
            ChartPv2.Series.Item(1).Enabled = True
        Else
            ChartPv2.Series.Item(1).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxPv2_G1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPv2_G1.CheckedChanged
        If PvChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxPv2_G1.Checked Then
            ChartPv2.Series.Item(0).Enabled = True
        Else
            ChartPv2.Series.Item(0).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The ignition handlers share one flag, IgnChartInitialized, for both Chart1 and Chart2. Once
    ''' it is nonzero, the checkboxes of both charts respond at the same time.
    ''' </summary>
    Private Sub CheckBoxIgn1_G1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxIgn1_G1.CheckedChanged
        If IgnChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxIgn1_G1.Checked Then
            Chart1.Series.Item(0).Enabled = True
        Else
            Chart1.Series.Item(0).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxIgn1_G2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxIgn1_G2.CheckedChanged
        If IgnChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxIgn1_G2.Checked Then
            Chart1.Series.Item(1).Enabled = True
        Else
            Chart1.Series.Item(1).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxIgn1_G3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxIgn1_G3.CheckedChanged
        If IgnChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxIgn1_G3.Checked Then
            Chart1.Series.Item(2).Enabled = True
        Else
            Chart1.Series.Item(2).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxIgn1_G4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxIgn1_G4.CheckedChanged
        If IgnChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxIgn1_G4.Checked Then
            Chart1.Series.Item(3).Enabled = True
        Else
            Chart1.Series.Item(3).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' G5 maps to index 4, the highest index touched on Chart1. With only four series on the chart,
    ''' this line would throw once the flag is set and the box is toggled.
    ''' </summary>
    Private Sub CheckBoxIgn1_G5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxIgn1_G5.CheckedChanged
        If IgnChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxIgn1_G5.Checked Then
            Chart1.Series.Item(4).Enabled = True
        Else
            Chart1.Series.Item(4).Enabled = False
        End If
    End Sub

    Private Sub CheckBoxIgn2_G1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxIgn2_G1.CheckedChanged
        If IgnChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxIgn2_G1.Checked Then
            Chart2.Series.Item(0).Enabled = True
        Else
            Chart2.Series.Item(0).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxIgn2_G2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxIgn2_G2.CheckedChanged
        If IgnChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxIgn2_G2.Checked Then
            Chart2.Series.Item(1).Enabled = True
        Else
            Chart2.Series.Item(1).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxIgn2_G3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxIgn2_G3.CheckedChanged
        If IgnChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxIgn2_G3.Checked Then
            Chart2.Series.Item(2).Enabled = True
        Else
            Chart2.Series.Item(2).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxIgn2_G4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxIgn2_G4.CheckedChanged
        If IgnChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxIgn2_G4.Checked Then
            Chart2.Series.Item(3).Enabled = True
        Else
            Chart2.Series.Item(3).Enabled = False
        End If
    End Sub
    Private Sub CheckBoxIgn2_G5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxIgn2_G5.CheckedChanged
        If IgnChartInitialized = 0 Then
            Exit Sub
        End If
        If CheckBoxIgn2_G5.Checked Then
            Chart2.Series.Item(4).Enabled = True
        Else
            Chart2.Series.Item(4).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Switches the unit into read protection: after the user confirms, it writes 1 at
    ''' READ_PROTECT_ADDR and then calls AVR_ApplyNewSettings. The handler does nothing if the label
    ''' already shows the unit as protected.
    ''' </summary>
    Private Sub EnableReadProtectionToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles EnableReadProtectionToolStripMenuItem1.Click
        Dim result As Object

        ' A visible label means the unit is already marked protected, so a repeated request stops
        ' here before any prompt or device write.
        If LabelReadProtected.Visible = True Then
            Exit Sub
        End If

        ' MsgBox returns a MsgBoxResult, boxed into the Object result. Only a Yes answer reaches
        ' the device calls; No leaves both the label and the unit unchanged.
        result = MsgBox("Reading data from the CDI will be disabled.", MsgBoxStyle.YesNo, "Enable Read Protection")

        If result = MsgBoxResult.Yes Then
            LabelReadProtected.Visible = True
            'Enable read protection
            AVR_SetAddress(READ_PROTECT_ADDR)
            ' READ_PROTECT_ADDR is selected first and the value 1 is written there. The disable
            ' handler writes 0 to the same address, so these two values are the only ones the
            ' shown code puts at it.
            AVR_WriteEeprom(1)
            ' The enable path finishes with AVR_ApplyNewSettings after the write. The disable path
            ' below makes no such call.
            AVR_ApplyNewSettings()
        End If

    End Sub
    ''' <summary>
    ''' Takes the unit out of read protection: after the user confirms, it writes 0 at
    ''' READ_PROTECT_ADDR and hides the label. It does nothing while the label is hidden.
    ''' </summary>
    Private Sub DisableReadProtectionToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DisableReadProtectionToolStripMenuItem.Click
        Dim result As Object

        ' A hidden label means the unit is not marked protected, so no prompt appears and nothing
        ' is written.
        If LabelReadProtected.Visible = False Then
            Exit Sub
        End If

        ' The prompt mentions erasing data, but the work of this handler itself is the single
        ' write of 0 below and the label change.
        result = MsgBox("All data stored in the CDI will be erased.", MsgBoxStyle.YesNo, "Disable Read Protection")

        If result = MsgBoxResult.Yes Then
            'Disable read protection
            AVR_SetAddress(READ_PROTECT_ADDR)
            ' Here 0 replaces the 1 written by the enable handler. The label is hidden only after
            ' this write returns, so the form keeps showing the unit as protected until the write
            ' is done.
            AVR_WriteEeprom(0)
            LabelReadProtected.Visible = False
        End If

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is disposed only on an explicit Dispose (disposing True) and only when it
            ' exists. During finalization, managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this call sits in Finally, the base form still releases its own resources
            ' even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
