Module device_mod
    ''' <summary>
    ''' Declared with upper bound 2048, so the array holds 2049 bytes, indices 0 through 2048.
    ''' </summary>
    Public dataArray(2048) As Byte
    Public avrEepDataString As String
    Public flashDataString As String
    Public dataArraySize As UInteger

    ''' <summary>
    ''' GetDeviceName returns this name only when the reported device code equals DEVICE_CODE.
    ''' </summary>
    Public Const DEVICE_NAME As String = "PDCI-15VT"
    Public Const DEVICE_CODE As UShort = &H13B

    ''' <summary>
    ''' Byte addresses in the device memory image. ShowCalibration finds a field in the hex string
    ''' at index address × 2, because every byte is two hex characters. For example,
    ''' STATIC_ANGLE_ADDR &amp;H10 = 16 is read at index 32.
    ''' </summary>
    Public Const DESCRIPTION_ADDR As UShort = &H0
    Public Const STATIC_ANGLE_ADDR As UShort = &H10
    Public Const REV_LIMIT_1_ADDR As UShort = &H12
    Public Const REV_LIMIT_2_ADDR As UShort = &H14
    Public Const DELAY_COMP_ADDR As UShort = &H16
    Public Const PULSES_PER_REV_ADDR As UShort = &H17
    Public Const SELECTED_IGN_MAP_ADDR As UShort = &H18

    ''' <summary>
    ''' Each ignition map has five TPS breakpoint bytes, so map 2's breakpoints start at &amp;H19 +
    ''' 5 = &amp;H1E. The two point-count bytes follow at &amp;H23.
    ''' </summary>
    Public Const IGN_MAP1_TPS_ADDR As UShort = &H19
    Public Const IGN_MAP2_TPS_ADDR As UShort = &H1E
    Public Const NR_IGN_POINTS_1_ADDR As UShort = &H23
    Public Const NR_IGN_POINTS_2_ADDR As UShort = &H24
    ''' <summary>
    ''' Each angle map is 5 TPS rows × 20 points × 2 bytes = 200 bytes, so map 2 starts at &amp;H25
    ''' + 200 = &amp;HED. Map 2 ends at &amp;H1B5, where the rev tables begin.
    ''' </summary>
    Public Const IGN_MAP1_ANGLE_ADDR As UShort = &H25
    Public Const IGN_MAP2_ANGLE_ADDR As UShort = &HED
    ''' <summary>
    ''' Each rev table is 20 two-byte points = 40 bytes: &amp;H1B5 + 40 = &amp;H1DD, and &amp;H1DD +
    ''' 40 = &amp;H205.
    ''' </summary>
    Public Const IGN_MAP1_REV_ADDR As UShort = &H1B5
    Public Const IGN_MAP2_REV_ADDR As UShort = &H1DD

    Public Const TPS_ENABLE_ADDR As UShort = &H205
    Public Const TPS_MIN_ADDR As UShort = &H206
    Public Const TPS_MAX_ADDR As UShort = &H208

    ''' <summary>
    ''' Each PJ block has 3 TPS bytes, then 3 rows × 10 pulse-width bytes (30 bytes), then 10
    ''' two-byte rev points (20 bytes). So &amp;H210 + 30 = &amp;H22E, &amp;H22E + 30 = &amp;H24C,
    ''' &amp;H24C + 20 = &amp;H260, and &amp;H260 + 20 = &amp;H274.
    ''' </summary>
    Public Const PJ1_MAP_TPS_ADDR As UShort = &H20A
    Public Const PJ2_MAP_TPS_ADDR As UShort = &H20D
    Public Const PJ1_MAP_PW_ADDR As UShort = &H210
    Public Const PJ2_MAP_PW_ADDR As UShort = &H22E
    Public Const PJ1_MAP_REV_ADDR As UShort = &H24C
    Public Const PJ2_MAP_REV_ADDR As UShort = &H260

    Public Const SHIFT_LIGHT_RPM_ADDR As UShort = &H274
    Public Const SHIFT_KILL_DLY_ADDR As UShort = &H275
    Public Const SMART_SHIFT_ADDR As UShort = &H276
    Public Const TCT_MODE_ADDR As UShort = &H277
    Public Const IGN_MAP_SW_ENABLE_ADDR As UShort = &H278

    Public Const ADVANCE_ADDR As UShort = &H279
    Public Const SELECTED_PV_MAP_ADDR As UShort = &H27A
    Public Const PV_CLOSED_ADDR As UShort = &H27B
    Public Const PV_OPEN_ADDR As UShort = &H27D
    Public Const DIF_ANGLE_ADDR As UShort = &H27F
    Public Const POWERUP_ADDR As UShort = &H280
    Public Const PV_INVERT_ADDR As UShort = &H281
    Public Const NR_PV_POINTS_1_ADDR As UShort = &H282
    Public Const NR_PV_POINTS_2_ADDR As UShort = &H283
    ''' <summary>
    ''' The PV maps repeat the PJ layout: 3 TPS bytes per map, 30 angle bytes per map (&amp;H28A +
    ''' 30 = &amp;H2A8), and 20 bytes of rev points per map (&amp;H2C6 + 20 = &amp;H2DA).
    ''' </summary>
    Public Const PV_MAP1_TPS_ADDR As UShort = &H284
    Public Const PV_MAP2_TPS_ADDR As UShort = &H287
    Public Const PV_MAP1_ANGLE_ADDR As UShort = &H28A
    Public Const PV_MAP2_ANGLE_ADDR As UShort = &H2A8
    Public Const PV_MAP1_REV_ADDR As UShort = &H2C6
    Public Const PV_MAP2_REV_ADDR As UShort = &H2DA
    Public Const PV_MAP_SW_ENABLE_ADDR As UShort = &H2EE
    Public Const STOP_SW_MODE_ADDR As UShort = &H2EF
    ''' <summary>
    ''' There are 8 charge-point bytes, then 8 two-byte rev points: &amp;H2F0 + 8 = &amp;H2F8, and
    ''' &amp;H2F8 + 16 = &amp;H308.
    ''' </summary>
    Public Const CHARGE_POINT_ADDR As UShort = &H2F0
    Public Const CHARGE_REV_ADDR As UShort = &H2F8
    Public Const PJ1_INVERT_POLARITY_ADDR As UShort = &H308
    Public Const PJ2_INVERT_POLARITY_ADDR As UShort = &H309
    Public Const TRIGGER_MODE_ADDR As UShort = &H30A
    Public Const MIN_STARTING_RPM_ADDR As UShort = &H30B
    Public Const INVERT_PICKUP_POLARITY_ADDR As UShort = &H30D
    Public Const PJ1_PWM_ENABLE_ADDR As UShort = &H30E
    Public Const PJ2_PWM_ENABLE_ADDR As UShort = &H30F

    ''' <summary>
    ''' &amp;H310 = 784 is one past the last byte that ShowCalibration reads and CollectCalibration
    ''' writes. A full image is therefore 784 bytes, or 1568 hex characters.
    ''' </summary>
    Public Const LAST_AVR_ADDR As UShort = &H310
    Public Const READ_PROTECT_ADDR As UShort = &H3EF

    ''' <summary>
    ''' Holds the PV invert byte between ShowCalibration and CollectCalibration, because no screen
    ''' control carries it. Before any ShowCalibration call it is 0, so CollectCalibration writes 0
    ''' for it.
    ''' </summary>
    Private PvInvert As Byte

    ''' <summary>
    ''' Parses a hex image of device memory (two characters per byte, at least 1568 characters) into
    ''' the Form1 controls. Fields are read in address order. Any failure stops the rest of the
    ''' parse: a short string, bad hex, or a value outside a NumericUpDown's Minimum..Maximum.
    ''' Controls already filled keep their new values, and a single message box is shown.
    ''' </summary>
    Public Sub ShowCalibration(dataString As String)
        Dim obj As ClassDrawIgnMap
        Dim box As NumericUpDown

        Try
            ' The label is cleared first because the loop appends one character per byte. The 16
            ' bytes at DESCRIPTION_ADDR become characters through Chr.
            Form1.LabelDescription.Text = ""
            For i As Byte = 0 To 15
                Form1.LabelDescription.Text = Form1.LabelDescription.Text & Chr(Convert.ToByte(dataString.Substring(i * 2, 2), 16))
            Next

            ' The static angle is stored as a two-byte count of tenths of a degree. A raw value of
            ' 125 shows as 12.5.
            Form1.StaticAngle.Text = Convert16StrToDec(dataString.Substring(STATIC_ANGLE_ADDR * 2, 4)) / 10
            Form1.RevLimit1.Text = Convert16StrToDec(dataString.Substring(REV_LIMIT_1_ADDR * 2, 4))
            Form1.RevLimit2.Text = Convert16StrToDec(dataString.Substring(REV_LIMIT_2_ADDR * 2, 4))
            ' Single-byte fields use two hex characters. Two-byte fields use four and go through
            ' Convert16StrToDec.
            Form1.DelayComp.Text = ConvertStrToDec(dataString.Substring(DELAY_COMP_ADDR * 2, 2))
            Form1.PulsesPerRev.Text = ConvertStrToDec(dataString.Substring(PULSES_PER_REV_ADDR * 2, 2))
            Form1.SelectedIgnitionMap.Text = ConvertStrToDec(dataString.Substring(SELECTED_IGN_MAP_ADDR * 2, 2))

            ' The five TPS breakpoints of map 1 start at byte 25 (&H19). The map objects' Tps,
            ' Angle, Rpm and Pv accessors are called with i + 1, so their first element is index
            ' 1.
            obj = Form1.Ign1Tps
            For i As Byte = 0 To 4
                box = obj.Tps(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((IGN_MAP1_TPS_ADDR + i) * 2, 2))
            Next

            obj = Form1.Ign2Tps
            For i As Byte = 0 To 4
                box = obj.Tps(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((IGN_MAP2_TPS_ADDR + i) * 2, 2))
            Next

            Form1.NrIgnPointsMap1.Text = ConvertStrToDec(dataString.Substring(NR_IGN_POINTS_1_ADDR * 2, 2))
            Form1.NrIgnPointsMap2.Text = ConvertStrToDec(dataString.Substring(NR_IGN_POINTS_2_ADDR * 2, 2))

            ' Map 1 angles are five rows, one per TPS breakpoint, each with 20 two-byte points in
            ' tenths of a degree. Row k starts at byte 37 + 40 × (k − 1). For example, row 2 point
            ' 1 is byte 77, read at index 154.
            obj = Form1.Ign1AngleTps1
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((IGN_MAP1_ANGLE_ADDR + i * 2) * 2, 4)) / 10
            Next

            obj = Form1.Ign1AngleTps2
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((77 + i * 2) * 2, 4)) / 10
            Next

            obj = Form1.Ign1AngleTps3
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((117 + i * 2) * 2, 4)) / 10
            Next

            obj = Form1.Ign1AngleTps4
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((157 + i * 2) * 2, 4)) / 10
            Next

            obj = Form1.Ign1AngleTps5
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((197 + i * 2) * 2, 4)) / 10
            Next

            ' Map 2 angles use the same five-row layout, starting at byte 237
            ' (IGN_MAP2_ANGLE_ADDR).
            obj = Form1.Ign2AngleTps1
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((IGN_MAP2_ANGLE_ADDR + i * 2) * 2, 4)) / 10
            Next

            obj = Form1.Ign2AngleTps2
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((277 + i * 2) * 2, 4)) / 10
            Next

            obj = Form1.Ign2AngleTps3
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((317 + i * 2) * 2, 4)) / 10
            Next

            obj = Form1.Ign2AngleTps4
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((357 + i * 2) * 2, 4)) / 10
            Next

            obj = Form1.Ign2AngleTps5
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((397 + i * 2) * 2, 4)) / 10
            Next

            ' The rev tables hold whole rpm in two bytes each, with no scaling. Map 1 starts at
            ' byte 437 and map 2 at byte 477.
            obj = Form1.Ign1Rpm
            For i As Byte = 0 To 19
                box = obj.Rpm(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((IGN_MAP1_REV_ADDR + i * 2) * 2, 4))
            Next

            obj = Form1.Ign2Rpm
            For i As Byte = 0 To 19
                box = obj.Rpm(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((IGN_MAP2_REV_ADDR + i * 2) * 2, 4))
            Next

            ' CBool turns any non-zero byte into a checked box. The TPS close and open values are
            ' two-byte fields at bytes 518 and 520.
            Form1.TpsEnable.Checked = CBool(ConvertStrToDec(dataString.Substring(TPS_ENABLE_ADDR * 2, 2)))
            Form1.TpsClose.Text = Convert16StrToDec(dataString.Substring(TPS_MIN_ADDR * 2, 4))
            Form1.TpsOpen.Text = Convert16StrToDec(dataString.Substring(TPS_MAX_ADDR * 2, 4))

            ' Each PJ output has three TPS breakpoint bytes: PJ1 at byte 522, PJ2 at byte 525.
            obj = Form1.Pj1Tps
            For i As Byte = 0 To 2
                box = obj.Tps(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((PJ1_MAP_TPS_ADDR + i) * 2, 2))
            Next

            obj = Form1.Pj2Tps
            For i As Byte = 0 To 2
                box = obj.Tps(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((PJ2_MAP_TPS_ADDR + i) * 2, 2))
            Next

            ' The pulse-width rows are 10 single-byte points each. The three PJ1 rows start at
            ' bytes 528, 538 and 548, and the PJ2 rows start at 558, 568 and 578.
            obj = Form1.Pj1PwTps1
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((PJ1_MAP_PW_ADDR + i) * 2, 2))
            Next

            obj = Form1.Pj1PwTps2
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((538 + i) * 2, 2))
            Next

            obj = Form1.Pj1PwTps3
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((548 + i) * 2, 2))
            Next

            obj = Form1.Pj2PwTps1
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((PJ2_MAP_PW_ADDR + i) * 2, 2))
            Next

            obj = Form1.Pj2PwTps2
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((568 + i) * 2, 2))
            Next

            obj = Form1.Pj2PwTps3
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((578 + i) * 2, 2))
            Next

            ' The PJ rev tables are 10 two-byte rpm points: PJ1 from byte 588, PJ2 from byte 608.
            obj = Form1.Pj1Rpm
            For i As Byte = 0 To 9
                box = obj.Rpm(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((PJ1_MAP_REV_ADDR + i * 2) * 2, 4))
            Next

            obj = Form1.Pj2Rpm
            For i As Byte = 0 To 9
                box = obj.Rpm(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((PJ2_MAP_REV_ADDR + i * 2) * 2, 4))
            Next

            ' The shift-light rpm is stored in hundreds. A raw 95 shows as 9500.
            Form1.ShiftLight.Text = ConvertStrToDec(dataString.Substring(SHIFT_LIGHT_RPM_ADDR * 2, 2)) * 100
            ' The kill time is read as a signed byte through ConvertStrToSignedDec.
            Form1.KillTime.Text = ConvertStrToSignedDec(dataString.Substring(SHIFT_KILL_DLY_ADDR * 2, 2))
            Form1.SmartShift.Checked = CBool(ConvertStrToDec(dataString.Substring(SMART_SHIFT_ADDR * 2, 2)))
            Form1.TctMode.Checked = CBool(ConvertStrToDec(dataString.Substring(TCT_MODE_ADDR * 2, 2)))
            Form1.MapSwitch.Checked = CBool(ConvertStrToDec(dataString.Substring(IGN_MAP_SW_ENABLE_ADDR * 2, 2)))

            ' The advance is a signed byte in tenths of a degree. A raw −15 shows as −1.5.
            Form1.Advance.Text = ConvertStrToSignedDec(dataString.Substring(ADVANCE_ADDR * 2, 2)) / 10
            Form1.SelectedPvMap.Text = ConvertStrToSignedDec(dataString.Substring(SELECTED_PV_MAP_ADDR * 2, 2))
            Form1.PvClose.Text = Convert16StrToDec(dataString.Substring(PV_CLOSED_ADDR * 2, 4))
            Form1.PvOpen.Text = Convert16StrToDec(dataString.Substring(PV_OPEN_ADDR * 2, 4))
            Form1.Deviation.Text = ConvertStrToSignedDec(dataString.Substring(DIF_ANGLE_ADDR * 2, 2))
            ' PvTestEnable is loaded from byte 640, the address named POWERUP_ADDR.
            Form1.PvTestEnable.Checked = CBool(ConvertStrToDec(dataString.Substring(POWERUP_ADDR * 2, 2)))
            ' Byte 641 (PV_INVERT_ADDR) goes into the module field rather than a control, so
            ' CollectCalibration can write it back unchanged.
            PvInvert = ConvertStrToDec(dataString.Substring(PV_INVERT_ADDR * 2, 2))
            Form1.NrPvPoints1.Text = ConvertStrToSignedDec(dataString.Substring(NR_PV_POINTS_1_ADDR * 2, 2))
            Form1.NrPvPoints2.Text = ConvertStrToSignedDec(dataString.Substring(NR_PV_POINTS_2_ADDR * 2, 2))

            ' The PV maps follow the PJ pattern. The TPS bytes are at 644 and 647, the angle rows
            ' are single bytes from 650 and 680, and the rpm tables are two-byte values from 710
            ' and 730.
            obj = Form1.Pv1Tps
            For i As Byte = 0 To 2
                box = obj.Tps(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((PV_MAP1_TPS_ADDR + i) * 2, 2))
            Next

            obj = Form1.Pv2Tps
            For i As Byte = 0 To 2
                box = obj.Tps(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((PV_MAP2_TPS_ADDR + i) * 2, 2))
            Next

            obj = Form1.Pv1AngleTps1
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((PV_MAP1_ANGLE_ADDR + i) * 2, 2))
            Next

            obj = Form1.Pv1AngleTps2
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((660 + i) * 2, 2))
            Next

            obj = Form1.Pv1AngleTps3
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((670 + i) * 2, 2))
            Next

            obj = Form1.Pv2AngleTps1
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((PV_MAP2_ANGLE_ADDR + i) * 2, 2))
            Next

            obj = Form1.Pv2AngleTps2
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((690 + i) * 2, 2))
            Next

            obj = Form1.Pv2AngleTps3
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((700 + i) * 2, 2))
            Next

            obj = Form1.Pv1Rpm
            For i As Byte = 0 To 9
                box = obj.Rpm(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((PV_MAP1_REV_ADDR + i * 2) * 2, 4))
            Next

            obj = Form1.Pv2Rpm
            For i As Byte = 0 To 9
                box = obj.Rpm(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((PV_MAP2_REV_ADDR + i * 2) * 2, 4))
            Next

            Form1.EnablePvMapSwitch.Checked = CBool(ConvertStrToDec(dataString.Substring(PV_MAP_SW_ENABLE_ADDR * 2, 2)))
            Form1.HighLevelStop.Checked = CBool(ConvertStrToDec(dataString.Substring(STOP_SW_MODE_ADDR * 2, 2)))

            ' Spark energy is 8 single-byte points at CHARGE_POINT_ADDR (752). Its rpm axis is 8
            ' two-byte points from byte 760.
            obj = Form1.SparkEnergy
            For i As Byte = 0 To 7
                box = obj.Pv(i + 1)
                box.Value = ConvertStrToDec(dataString.Substring((CHARGE_POINT_ADDR + i) * 2, 2))
            Next

            obj = Form1.SparkRpm
            For i As Byte = 0 To 7
                box = obj.Rpm(i + 1)
                box.Value = Convert16StrToDec(dataString.Substring((CHARGE_REV_ADDR + i * 2) * 2, 4))
            Next

            Form1.Pj1Invert.Checked = CBool(ConvertStrToDec(dataString.Substring(PJ1_INVERT_POLARITY_ADDR * 2, 2)))
            Form1.Pj2Invert.Checked = CBool(ConvertStrToDec(dataString.Substring(PJ2_INVERT_POLARITY_ADDR * 2, 2)))
            ' The trigger mode is a signed byte. The minimum starting rpm is a signed two-byte
            ' value at byte 779.
            Form1.TriggerMode.Text = ConvertStrToSignedDec(dataString.Substring(TRIGGER_MODE_ADDR * 2, 2))
            Form1.MinStartingRpm.Text = Convert16StrToSignedDec(dataString.Substring(MIN_STARTING_RPM_ADDR * 2, 4))

            Form1.InvertPickupPolarity.Checked = CBool(ConvertStrToDec(dataString.Substring(INVERT_PICKUP_POLARITY_ADDR * 2, 2)))
            Form1.EnablePj1Pwm.Checked = CBool(ConvertStrToDec(dataString.Substring(PJ1_PWM_ENABLE_ADDR * 2, 2)))
            Form1.EnablePj2Pwm.Checked = CBool(ConvertStrToDec(dataString.Substring(PJ2_PWM_ENABLE_ADDR * 2, 2)))

        Catch
            ' This one message covers every failure in the parse, including a string too short for
            ' the layout.
            MsgBox("Some data points exceeds limits.", MsgBoxStyle.OkOnly, "Error!")

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the 784-byte hex image from the screen, in the same field order that
    ''' ShowCalibration reads. Each field's address comes only from how much text was appended
    ''' before it. Adding, removing or reordering an append therefore shifts every later field away
    ''' from its address constant. On any exception a message is shown and the text built so far is
    ''' returned, which is shorter than a full image.
    ''' </summary>
    Public Function CollectCalibration() As String
        Dim str As String = ""
        Try
            ' Descripcion
            Dim desc As String = Form1.LabelDescription.Text
            Dim value As Integer
            Dim obj As ClassDrawIgnMap
            Dim box As NumericUpDown
            Dim last As Byte

            ' Descriptions shorter than 16 characters are padded with spaces. Longer ones are cut
            ' because the loop below takes only characters 0 to 15. For example, "RACE" becomes
            ' "RACE" plus 12 spaces.
            If desc.Length < 16 Then
                last = desc.Length
                For i As Byte = last To 15
                    desc += " "
                Next
            End If

            For i As Byte = 0 To 15
                ' Asc gives the character code. CByte throws for codes above 255, which ends
                ' collection through the Catch block.
                value = Asc(desc.Substring(i, 1))
                str += ConvertDecToStr(CByte(value))
            Next

            'Datos de calibración
            str += Convert16DecToStr(Form1.StaticAngle.Value * 10)
            str += Convert16DecToStr(Form1.RevLimit1.Value)
            str += Convert16DecToStr(Form1.RevLimit2.Value)
            str += ConvertDecToStr(Form1.DelayComp.Value)
            str += ConvertDecToStr(Form1.PulsesPerRev.Value)
            str += ConvertDecToStr(Form1.SelectedIgnitionMap.Value)

            obj = Form1.Ign1Tps
            For i As Byte = 0 To 4
                box = obj.Tps(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Ign2Tps
            For i As Byte = 0 To 4
                box = obj.Tps(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            ' The point counts are written as single bytes, right after the ten TPS breakpoints,
            ' matching NR_IGN_POINTS_1_ADDR and NR_IGN_POINTS_2_ADDR.
            str += ConvertDecToStr(Form1.NrIgnPointsMap1.Value)
            str += ConvertDecToStr(Form1.NrIgnPointsMap2.Value)

            ' The angle rows go out as tenths in two bytes each, map 1 rows 1–5 and then map 2
            ' rows 1–5. This order gives the 200-byte blocks at &H25 and &HED.
            obj = Form1.Ign1AngleTps1
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                str += Convert16DecToStr(box.Value * 10)
            Next

            obj = Form1.Ign1AngleTps2
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                str += Convert16DecToStr(box.Value * 10)
            Next

            obj = Form1.Ign1AngleTps3
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                str += Convert16DecToStr(box.Value * 10)
            Next

            obj = Form1.Ign1AngleTps4
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                str += Convert16DecToStr(box.Value * 10)
            Next

            obj = Form1.Ign1AngleTps5
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                str += Convert16DecToStr(box.Value * 10)
            Next


            obj = Form1.Ign2AngleTps1
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                str += Convert16DecToStr(box.Value * 10)
            Next

            obj = Form1.Ign2AngleTps2
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                str += Convert16DecToStr(box.Value * 10)
            Next

            obj = Form1.Ign2AngleTps3
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                str += Convert16DecToStr(box.Value * 10)
            Next

            obj = Form1.Ign2AngleTps4
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                str += Convert16DecToStr(box.Value * 10)
            Next

            obj = Form1.Ign2AngleTps5
            For i As Byte = 0 To 19
                box = obj.Angle(i + 1)
                str += Convert16DecToStr(box.Value * 10)
            Next

            obj = Form1.Ign1Rpm
            For i As Byte = 0 To 19
                box = obj.Rpm(i + 1)
                str += Convert16DecToStr(box.Value)
            Next

            obj = Form1.Ign2Rpm
            For i As Byte = 0 To 19
                box = obj.Rpm(i + 1)
                str += Convert16DecToStr(box.Value)
            Next

            ' In Visual Basic, True is −1, so Checked And 1 gives 1 for checked and 0 for
            ' unchecked. This way each flag byte is exactly 0 or 1.
            str += ConvertDecToStr(Form1.TpsEnable.Checked And 1)
            str += Convert16DecToStr(Form1.TpsClose.Value)
            str += Convert16DecToStr(Form1.TpsOpen.Value)

            obj = Form1.Pj1Tps
            For i As Byte = 0 To 2
                box = obj.Tps(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Pj2Tps
            For i As Byte = 0 To 2
                box = obj.Tps(i + 1)
                str += ConvertDecToStr(box.Value)
            Next


            obj = Form1.Pj1PwTps1
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Pj1PwTps2
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Pj1PwTps3
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next


            obj = Form1.Pj2PwTps1
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Pj2PwTps2
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Pj2PwTps3
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Pj1Rpm
            For i As Byte = 0 To 9
                box = obj.Rpm(i + 1)
                str += Convert16DecToStr(box.Value)
            Next

            obj = Form1.Pj2Rpm
            For i As Byte = 0 To 9
                box = obj.Rpm(i + 1)
                str += Convert16DecToStr(box.Value)
            Next


            ' Dividing by 100 reverses the display scaling: 9500 rpm is stored as 95.
            str += ConvertDecToStr(Form1.ShiftLight.Value / 100)
            str += ConvertDecToStr(Form1.KillTime.Value)
            str += ConvertDecToStr(Form1.SmartShift.Checked And 1)
            str += ConvertDecToStr(Form1.TctMode.Checked And 1)
            str += ConvertDecToStr(Form1.MapSwitch.Checked And 1)
            ' The advance is the one signed single-byte field encoded with ConvertSignedDecToStr.
            ' −1.5 degrees becomes −15.
            str += ConvertSignedDecToStr(Form1.Advance.Value * 10)
            str += ConvertDecToStr(Form1.SelectedPvMap.Value)
            str += Convert16DecToStr(Form1.PvClose.Value)
            str += Convert16DecToStr(Form1.PvOpen.Value)
            str += ConvertDecToStr(Form1.Deviation.Value)
            ' This writes byte 640, the same slot ShowCalibration reads into PvTestEnable.
            str += ConvertDecToStr(Form1.PvTestEnable.Checked And 1)
            str += ConvertDecToStr(PvInvert)
            str += ConvertDecToStr(Form1.NrPvPoints1.Value)
            str += ConvertDecToStr(Form1.NrPvPoints2.Value)

            obj = Form1.Pv1Tps
            For i As Byte = 0 To 2
                box = obj.Tps(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Pv2Tps
            For i As Byte = 0 To 2
                box = obj.Tps(i + 1)
                str += ConvertDecToStr(box.Value)
            Next


            obj = Form1.Pv1AngleTps1
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Pv1AngleTps2
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Pv1AngleTps3
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next


            obj = Form1.Pv2AngleTps1
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Pv2AngleTps2
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Pv2AngleTps3
            For i As Byte = 0 To 9
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.Pv1Rpm
            For i As Byte = 0 To 9
                box = obj.Rpm(i + 1)
                str += Convert16DecToStr(box.Value)
            Next

            obj = Form1.Pv2Rpm
            For i As Byte = 0 To 9
                box = obj.Rpm(i + 1)
                str += Convert16DecToStr(box.Value)
            Next


            ' These two flags fill bytes 750 and 751, just before the 8 spark-energy bytes at 752.
            str += ConvertDecToStr(Form1.EnablePvMapSwitch.Checked And 1)
            str += ConvertDecToStr(Form1.HighLevelStop.Checked And 1)

            obj = Form1.SparkEnergy
            For i As Byte = 0 To 7
                box = obj.Pv(i + 1)
                str += ConvertDecToStr(box.Value)
            Next

            obj = Form1.SparkRpm
            For i As Byte = 0 To 7
                box = obj.Rpm(i + 1)
                str += Convert16DecToStr(box.Value)
            Next


            str += ConvertDecToStr(Form1.Pj1Invert.Checked And 1)
            str += ConvertDecToStr(Form1.Pj2Invert.Checked And 1)
            ' The trigger mode is a single byte at 778. The minimum starting rpm takes two bytes
            ' at 779 and 780, so the last three flags land at 781 to 783.
            str += ConvertDecToStr(Form1.TriggerMode.Value)
            str += Convert16DecToStr(Form1.MinStartingRpm.Value)
            str += ConvertDecToStr(Form1.InvertPickupPolarity.Checked And 1)
            str += ConvertDecToStr(Form1.EnablePj1Pwm.Checked And 1)
            str += ConvertDecToStr(Form1.EnablePj2Pwm.Checked And 1)

        Catch ex As Exception
            MsgBox("Data collection error!", MsgBoxStyle.OkOnly, "Error!")
        End Try

        ' This runs whether or not an exception was caught, so a failed collection still returns
        ' its partial text.
        Return str
    End Function

    ' **************************************************************************
    Public Function ReadDescriptionFromAvr() As String
        ' Reads the 16-byte description straight from device memory, starting at address 0
        ' (DESCRIPTION_ADDR). Each character comes from one AVR_ReadEeprom call.
        Dim str As String = ""
        Dim dataValue As Byte
        AVR_SetAddress(DESCRIPTION_ADDR)
        ' A comErr value of 1 is treated as a communication failure. If setting the address fails,
        ' nothing is read and an empty string is returned.
        If comErr = 1 Then
        Else
            For i As Byte = 0 To 15
                dataValue = AVR_ReadEeprom()
                ' The read stops at the first failed byte, so the returned text holds only the
                ' characters read before the failure.
                If comErr = 1 Then Exit For
                str += Chr(dataValue)
            Next
        End If
        Return str
    End Function
    ' **************************************************************************
    Public Sub WriteDescriptionToAvr(str As String)
        ' Writes exactly 16 description bytes from address 0 with successive AVR_WriteEeprom
        ' calls. Short text is padded with spaces and longer text is cut to its first 16
        ' characters. comErr is not checked here, so communication failures are not reported by
        ' this method.
        Dim dataValue As Byte
        Dim last As Byte

        AVR_SetAddress(DESCRIPTION_ADDR)
        If str.Length < 16 Then
            last = str.Length
            For i As Byte = last To 15
                str += " "
            Next
        End If

        For i As Byte = 0 To 15
            ' CByte throws for character codes above 255. With no Try block here, that exception
            ' reaches the caller, possibly after some bytes have already been written.
            dataValue = CByte(Asc(str.Substring(i, 1)))
            AVR_WriteEeprom(dataValue)
        Next
    End Sub
    ''' <summary>
    ''' Maps a device code to a display name. Only DEVICE_CODE (&amp;H13B) is recognised, and every
    ''' other code returns "****".
    ''' </summary>
    Public Function GetDeviceName(Device As UInteger) As String
        Select Case Device
            Case DEVICE_CODE
                Return (DEVICE_NAME)
            Case Else
                Return ("****")
        End Select
    End Function

    ''' <summary>
    ''' Checks that the five TPS breakpoints of ignition map 1 are strictly ascending. It returns 1
    ''' at the first pair where a point is not greater than the next, otherwise 0. For example, 10,
    ''' 20, 20, 40, 60 fails at the second pair because 20 &gt;= 20. Only map 1 is checked. The
    ''' values are held in Byte variables.
    ''' </summary>
    Public Function ControlTpsPoints()
        Dim value As Byte
        Dim next_value As Byte
        Dim result As Byte = 0
        Dim obj As ClassDrawIgnMap
        Dim box As NumericUpDown

        obj = Form1.Ign1Tps
        For i As Byte = 1 To 4
            box = obj.Tps(i)
            value = box.Value
            box = obj.Tps(i + 1)
            next_value = box.Value
            If (value >= next_value) Then
                result = 1
                Exit For
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Checks that the first NrIgnPointsMap1 rpm points of map 1 are strictly ascending. It returns
    ''' 1 on the first non-increasing pair and 0 otherwise. Points beyond that count are not
    ''' checked.
    ''' </summary>
    Public Function ControlRpmPointsMap1()
        Dim box As NumericUpDown
        Dim obj As ClassDrawIgnMap

        Dim rpm As Integer
        Dim next_rpm As Integer

        Dim result As Byte = 0

        obj = Form1.Ign1Rpm
        ' With a count of 5 the loop compares pairs 1–2 through 4–5. For example, 1000, 2000,
        ' 3000, 2500 fails at i = 3. A count of 1 runs no comparisons and returns 0.
        For i As Byte = 1 To Form1.NrIgnPointsMap1.Value - 1
            box = obj.Rpm(i)
            rpm = box.Value
            box = obj.Rpm(i + 1)
            next_rpm = box.Value
            If (rpm >= next_rpm) Then
                result = 1
                Exit For
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Does the same check as ControlRpmPointsMap1, using the map 2 rpm table and NrIgnPointsMap2
    ''' as the number of points compared.
    ''' </summary>
    Public Function ControlRpmPointsMap2()
        Dim box As NumericUpDown
        Dim obj As ClassDrawIgnMap

        Dim rpm As Integer
        Dim next_rpm As Integer

        Dim result As Byte = 0

        obj = Form1.Ign2Rpm
        For i As Byte = 1 To Form1.NrIgnPointsMap2.Value - 1
            box = obj.Rpm(i)
            rpm = box.Value
            box = obj.Rpm(i + 1)
            next_rpm = box.Value
            If (rpm >= next_rpm) Then
                result = 1
                Exit For
            End If
        Next
        Return result
    End Function

End Module
