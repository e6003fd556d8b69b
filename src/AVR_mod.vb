''' <summary>
''' The link to the ignition unit over the FTDI cable (D2XX). Each request is a command byte with
''' its arguments, and the unit answers each one: ACK for a set-address, write, command or apply,
''' the byte for a read, four bytes (device code low and high, firmware major and minor) for the
''' identification. Every call sets comErr to 0, or to 1 when the unit does not answer as it should.
''' </summary>
Module AVR_mod
    Public Const CMD_SET_ADDRESS As Byte = &H1
    Public Const CMD_READ_EEPROM As Byte = &H2
    Public Const CMD_WRITE_EEPROM As Byte = &H3
    Public Const CMD_READ_DATA As Byte = &H4
    Public Const CMD_SEND_COMMAND As Byte = &H5
    Public Const CMD_APPLY_SETTINGS As Byte = &H6
    Public Const CMD_READ_IDENT As Byte = &H7
    Public Const ACK As Byte = &H6

    Public comErr As Byte
    Public ftHandle As Integer
    Public ftConnectStatus As Byte
    Public avrConnectStatus As Byte
    Public AvrDeviceVerTxt As String = ""
    Public AvrSoftwareVer As String = ""

    ''' <summary>
    ''' Sends a request and reads answerSize bytes back; comErr tells whether all of them came.
    ''' </summary>
    Private Function Transfer(request() As Byte, answerSize As Integer) As Byte()
        Dim answer(answerSize - 1) As Byte
        Dim count As UInteger
        comErr = 1
        If FT_Write(ftHandle, request, CUInt(request.Length), count) <> FT_STATUS.FT_OK OrElse count <> request.Length Then Return answer
        If FT_Read(ftHandle, answer, CUInt(answerSize), count) <> FT_STATUS.FT_OK OrElse count <> answerSize Then Return answer
        comErr = 0
        Return answer
    End Function

    Private Sub TransferAck(ParamArray request() As Byte)
        If Transfer(request, 1)(0) <> ACK Then comErr = 1
    End Sub

    ''' <summary>
    ''' Opens the first FTDI device and sets ftConnectStatus.
    ''' </summary>
    Public Sub AVR_FT_Connect()
        comErr = 1
        ftConnectStatus = 0
        If FT_Open(0, ftHandle) <> FT_STATUS.FT_OK Then Exit Sub
        FT_Purge(ftHandle, FT_PURGE_RX Or FT_PURGE_TX)
        ftConnectStatus = 1
        comErr = 0
    End Sub

    Public Sub AVR_SetRTS(state As Byte)
        If state = 0 Then
            comErr = If(FT_ClrRts(ftHandle) = FT_STATUS.FT_OK, 0, 1)
        Else
            comErr = If(FT_SetRts(ftHandle) = FT_STATUS.FT_OK, 0, 1)
        End If
    End Sub

    ''' <summary>
    ''' Returns 1 while CTS is high, that is while the unit is powered.
    ''' </summary>
    Public Function AVR_GetCTS() As Byte
        Dim status As UInteger
        comErr = If(FT_GetModemStatus(ftHandle, status) = FT_STATUS.FT_OK, 0, 1)
        Return If((status And FT_MODEM_STATUS_CTS) <> 0, 1, 0)
    End Function

    Public Sub AVR_SetAddress(address As UInteger)
        TransferAck(CMD_SET_ADDRESS, CByte(address And &HFF), CByte(address >> 8))
    End Sub

    Public Function AVR_ReadEeprom() As Byte
        Return Transfer({CMD_READ_EEPROM}, 1)(0)
    End Function

    Public Sub AVR_WriteEeprom(data As Byte)
        TransferAck(CMD_WRITE_EEPROM, data)
    End Sub

    ''' <summary>
    ''' Returns the live-data byte at the unit's address as two hex characters.
    ''' </summary>
    Public Function Avr_ReadData() As String
        Return ConvertDecToStr(Transfer({CMD_READ_DATA}, 1)(0))
    End Function

    ''' <summary>
    ''' 0 ignition test, 1 and 2 set the power-valve test flags, 7 clears them.
    ''' </summary>
    Public Sub AVR_SendCommand(command As Byte)
        TransferAck(CMD_SEND_COMMAND, command)
    End Sub

    Public Sub AVR_ApplyNewSettings()
        TransferAck(CMD_APPLY_SETTINGS)
    End Sub

    Public Sub AVR_ReadDeviceIdent()
        Dim answer() As Byte = Transfer({CMD_READ_IDENT}, 4)
        If comErr = 1 Then Exit Sub
        AvrDeviceVerTxt = GetDeviceName(answer(0) + answer(1) * 256)
        AvrSoftwareVer = "v" & answer(2) & "." & answer(3).ToString("00")
    End Sub

    ''' <summary>
    ''' Reads size bytes from address 0 as hex, moving Form1.ProgressBar along.
    ''' </summary>
    Public Function ReadAllEep(size As UInteger) As String
        Dim str As String = ""
        AVR_SetAddress(0)
        If comErr = 1 Then Return str
        For j As UInteger = 1 To size
            str += ConvertDecToStr(AVR_ReadEeprom())
            If comErr = 1 Then Exit For
            Form1.ProgressBar.Value = CInt((j / size) * 100)
            Application.DoEvents()
        Next
        Return str
    End Function
End Module
