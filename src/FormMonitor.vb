''' <summary>
''' Polls the ignition unit on each Timer1 tick and copies its live values into the labels, while
''' the main form stays disabled and its own timer stopped.
''' </summary>
Public Class FormMonitor

    ''' <summary>
    ''' Set to 1 by the Exit button; the end of Timer1_Tick checks it and routes control to the
    ''' shutdown path instead of re-arming the timer.
    ''' </summary>
    Public ExitButton As Byte

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick

        Dim str As String
        Dim tmp As Decimal
        Dim ContEr As Byte = 0

        ' Both timers stay off during the blocking serial reads, so no second tick or main-form
        ' poll can interleave with this sequence.
        Timer1.Enabled = False
        Form1.Timer1.Enabled = False

Restart:
        AVR_SetAddress(TPS_ENABLE_ADDR)
        ' A value of 1 at TPS_ENABLE_ADDR shows the throttle readout; any other value hides it.
        If AVR_ReadEeprom() = 1 Then
            LabelTps.Visible = True
            LabelTps1.Visible = True
            LabelTps2.Visible = True
        Else
            LabelTps.Visible = False
            LabelTps1.Visible = False
            LabelTps2.Visible = False
        End If

        AVR_SetAddress(&H0)
        If comErr = 1 Then GoTo ErrorCOM

        ' Two byte reads are joined into one 16-bit string before conversion.
        str = Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        str = str & Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        LabelRpm.Text = Convert16StrToDec(str)

        str = Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        str = str & Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        ' Stored in tenths of a degree, so a raw 235 shows as 23.5.
        tmp = Convert16StrToDec(str) / 10
        If Form1.LabelReadProtected.Visible = True Then
            LabelIgnAngle.Text = "--"
        Else
            LabelIgnAngle.Text = Format(tmp, "0.0")
        End If

        ' This byte is read even when protected, so the reads that follow stay in step.
        str = Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        If Form1.LabelReadProtected.Visible = True Then
            LabelPvAngle.Text = "--"
        Else
            LabelPvAngle.Text = ConvertStrToDec(str)
        End If

        AVR_SetAddress(&H5)
        str = Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        LabelTps.Text = ConvertStrToDec(str)

        str = Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        str = ConvertStrToDec(str) : LabelIgnMap.Text = "#" & str

        str = Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        str = ConvertStrToDec(str) : LabelPvMap.Text = "#" & str

        AVR_SetAddress(&H9)
        str = Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        LabelPowerJet1.Text = ConvertStrToDec(str)

        AVR_SetAddress(&HA)
        str = Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        LabelPowerJet2.Text = ConvertStrToDec(str)

        str = Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        str = ConvertStrToDec(str)
        ' Values other than 0 or 1 leave the previous text on screen.
        If str = 0 Then LabelShiftLight.Text = "OFF"
        If str = 1 Then LabelShiftLight.Text = "ON"

        AVR_SetAddress(&HD)
        str = Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        str = ConvertStrToDec(str)
        If str = 0 Then LabelRevLimit.Text = ""
        If str = 1 Then LabelRevLimit.Text = "REV LIMIT"

        str = Avr_ReadData()
        If comErr = 1 Then GoTo ErrorCOM
        str = ConvertStrToDec(str)
        If str = 0 Then LabelPvErr.Text = "" 'No Error
        If str = 1 Then LabelPvErr.Text = "PV Error 1"
        If str = 2 Then LabelPvErr.Text = "PV Error 2"

        If ExitButton = 1 Then GoTo CloseMonitor
        ' The timer is re-armed only after a complete pass with no link error.
        Timer1.Enabled = True
        Exit Sub


ErrorCOM:
        ' Each failure restarts the whole read sequence from the first address; after ten failures
        ' the main form is restored and this window closes.
        ContEr = ContEr + 1
        If ContEr < 10 Then
            GoTo Restart
        End If

CloseMonitor:
        Timer1.Enabled = False
        Form1.Enabled = True
        Form1.Timer1.Enabled = True
        Me.Close()

    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ExitButton = 1
        ' When the timer is off, only the flag is set and Timer1_Tick acts on it.
        If Timer1.Enabled = True Then
            ' FT_PURGE_RX clears the D2XX receive buffer so no stale reply bytes are left.
            FT_Purge(ftHandle, FT_PURGE_RX)
            Timer1.Enabled = False
            Form1.Enabled = True
            Form1.Timer1.Enabled = True
            Me.Close()
        End If
    End Sub

    Private Sub FormMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExitButton = 0
        ' The main form stays disabled until this window closes.
        Form1.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs on every close path, so the main form and its timer always come back.
    ''' </summary>
    Private Sub FormMonitor_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        Form1.Enabled = True
        Form1.Timer1.Enabled = True
    End Sub

End Class
