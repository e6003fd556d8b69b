''' <summary>
''' Reads the throttle sensor's raw reading from the unit's live data (two bytes, low first, at
''' TPS_RAW_DATA_ADDR) on each Timer1 tick and shows it. OK puts it into the field of the form that
''' opened (TargetBox), Cancel leaves it. While open, the main window and its Timer1 are off.
''' </summary>
Public Class FormCalibrateTps

    Public Const TPS_RAW_DATA_ADDR As UShort = 15
    Dim reading As Integer

    Protected Overridable Function TargetBox() As NumericUpDown
        Return Nothing
    End Function

    Private Sub FormCalibrateTps_Load(sender As Object, e As EventArgs) Handles Me.Load
        Form1.Enabled = False
        Form1.Timer1.Enabled = False
        ButtonOk.Enabled = False
        Timer1.Enabled = True
    End Sub

    Private Sub FormCalibrateTps_Closing(sender As Object, e As EventArgs) Handles MyBase.Closing
        Timer1.Enabled = False
        Form1.Enabled = True
        Form1.Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim str As String

        Timer1.Enabled = False
        AVR_SetAddress(TPS_RAW_DATA_ADDR)
        If comErr = 1 Then Close() : Exit Sub
        str = Avr_ReadData()
        If comErr = 1 Then Close() : Exit Sub
        str = str & Avr_ReadData()
        If comErr = 1 Then Close() : Exit Sub

        reading = Convert16StrToDec(str)
        LabelTpsValue.Text = reading & " mV"
        ButtonOk.Enabled = True
        Timer1.Enabled = True
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        TargetBox().Value = reading
        Close()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Close()
    End Sub
End Class

Public Class FormCalibrateTpsClose
    Inherits FormCalibrateTps

    Public Sub New()
        Text = "Calibrate TPS Closed"
    End Sub

    Protected Overrides Function TargetBox() As NumericUpDown
        Return Form1.TpsClose
    End Function
End Class

Public Class FormCalibrateTpsOpen
    Inherits FormCalibrateTps

    Public Sub New()
        Text = "Calibrate TPS Open"
    End Sub

    Protected Overrides Function TargetBox() As NumericUpDown
        Return Form1.TpsOpen
    End Function
End Class
