''' <summary>
''' STAND-IN for FTDI's D2XX driver with the ignition unit behind the cable: no cable or unit can
''' be had here. It keeps only the members that the program calls and answers the link's protocol
''' (AVR_mod) as an attached unit on the bench would: 1024 bytes of EEPROM that start erased, the
''' read-protection byte at READ_PROTECT_ADDR, live data at addresses 0 to 16, the device code
''' DEVICE_CODE and a firmware version, CTS high. It is not the real driver.
''' </summary>
Public Module D2XX_mod
    Public Enum FT_STATUS
        FT_OK = 0
        FT_INVALID_HANDLE = 1
        FT_DEVICE_NOT_FOUND = 2
        FT_DEVICE_NOT_OPENED = 3
        FT_IO_ERROR = 4
    End Enum

    Public Const FT_PURGE_RX As Integer = 1
    Public Const FT_PURGE_TX As Integer = 2
    Public Const FT_MODEM_STATUS_CTS As UInteger = &H10

    ' The bench: cable, unit, its memory and what it reports.
    Public CableAttached As Boolean = True
    Public UnitPowered As Boolean = True
    Public UnitDeviceCode As UShort = DEVICE_CODE
    Public UnitFirmware() As Byte = {1, 5}
    Public UnitEeprom(1023) As Byte
    ''' <summary>
    ''' Live data: 0-1 rpm, 2-3 ignition angle in tenths, 4 PV angle, 5 TPS %, 6 ignition map,
    ''' 7 PV map, 9 and 10 power jets, 11 shift light, 13 rev limit, 14 PV error, 15-16 the throttle
    ''' sensor's raw reading (low byte first).
    ''' </summary>
    Public UnitLiveData(16) As Byte
    Public UnitCommands As New List(Of Byte)
    Public UnitAppliedSettings() As Byte

    Private unitAddress As Integer
    Private answer As New Queue(Of Byte)
    Private opened As Boolean

    Sub New()
        ResetUnit()
    End Sub

    ''' <summary>
    ''' Puts the bench back as it starts: cable attached, unit powered and erased, at rest.
    ''' </summary>
    Public Sub ResetUnit()
        For i = 0 To UnitEeprom.Length - 1
            UnitEeprom(i) = &HFF
        Next
        Array.Clear(UnitLiveData, 0, UnitLiveData.Length)
        UnitLiveData(6) = 1
        UnitLiveData(7) = 1
        UnitLiveData(15) = &HF4 ' 500 mV, throttle closed
        UnitLiveData(16) = &H1
        UnitDeviceCode = DEVICE_CODE
        CableAttached = True
        UnitPowered = True
        UnitCommands.Clear()
    End Sub

    Public Function FT_Open(index As Integer, ByRef handle As Integer) As FT_STATUS
        If Not CableAttached OrElse index <> 0 Then Return FT_STATUS.FT_DEVICE_NOT_FOUND
        opened = True
        handle = 1
        Return FT_STATUS.FT_OK
    End Function

    Private Function Check(handle As Integer) As FT_STATUS
        If Not CableAttached Then opened = False
        If Not opened OrElse handle <> 1 Then Return FT_STATUS.FT_INVALID_HANDLE
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_GetStatus(handle As Integer, ByRef rxBytes As UInteger, ByRef txBytes As UInteger, ByRef eventStatus As UInteger) As FT_STATUS
        rxBytes = CUInt(answer.Count)
        txBytes = 0
        eventStatus = 0
        Return Check(handle)
    End Function

    Public Function FT_Purge(handle As Integer, mask As Integer) As FT_STATUS
        If (mask And FT_PURGE_RX) <> 0 Then answer.Clear()
        Return Check(handle)
    End Function

    Public Function FT_SetRts(handle As Integer) As FT_STATUS
        Return Check(handle)
    End Function

    Public Function FT_ClrRts(handle As Integer) As FT_STATUS
        Return Check(handle)
    End Function

    Public Function FT_GetModemStatus(handle As Integer, ByRef status As UInteger) As FT_STATUS
        status = If(UnitPowered, FT_MODEM_STATUS_CTS, 0UI)
        Return Check(handle)
    End Function

    Public Function FT_Write(handle As Integer, buffer As String, count As UInteger, ByRef written As UInteger) As FT_STATUS
        Dim bytes(CInt(count) - 1) As Byte
        For i = 0 To CInt(count) - 1
            bytes(i) = CByte(AscW(buffer(i)) And &HFF)
        Next
        Return FT_Write(handle, bytes, count, written)
    End Function

    ''' <summary>
    ''' The unit takes each request whole and queues its answer.
    ''' </summary>
    Public Function FT_Write(handle As Integer, buffer() As Byte, count As UInteger, ByRef written As UInteger) As FT_STATUS
        written = 0
        If Check(handle) <> FT_STATUS.FT_OK Then Return FT_STATUS.FT_IO_ERROR
        written = count
        If Not UnitPowered Then Return FT_STATUS.FT_OK
        Select Case buffer(0)
            Case CMD_SET_ADDRESS
                unitAddress = buffer(1) + buffer(2) * 256
                answer.Enqueue(ACK)
            Case CMD_READ_EEPROM
                answer.Enqueue(UnitEeprom(unitAddress Mod 1024))
                unitAddress += 1
            Case CMD_WRITE_EEPROM
                ' Lifting the read protection erases the calibration.
                If unitAddress = READ_PROTECT_ADDR AndAlso UnitEeprom(unitAddress) = 1 AndAlso buffer(1) = 0 Then
                    For i = 0 To LAST_AVR_ADDR - 1
                        UnitEeprom(i) = &HFF
                    Next
                End If
                UnitEeprom(unitAddress Mod 1024) = buffer(1)
                unitAddress += 1
                answer.Enqueue(ACK)
            Case CMD_READ_DATA
                answer.Enqueue(If(unitAddress < UnitLiveData.Length, UnitLiveData(unitAddress), CByte(0)))
                unitAddress += 1
            Case CMD_SEND_COMMAND
                UnitCommands.Add(buffer(1))
                answer.Enqueue(ACK)
            Case CMD_APPLY_SETTINGS
                UnitAppliedSettings = CType(UnitEeprom.Clone(), Byte())
                answer.Enqueue(ACK)
            Case CMD_READ_IDENT
                answer.Enqueue(CByte(UnitDeviceCode And &HFF))
                answer.Enqueue(CByte(UnitDeviceCode >> 8))
                answer.Enqueue(UnitFirmware(0))
                answer.Enqueue(UnitFirmware(1))
        End Select
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_Read(handle As Integer, buffer() As Byte, count As UInteger, ByRef returned As UInteger) As FT_STATUS
        returned = 0
        If Check(handle) <> FT_STATUS.FT_OK Then Return FT_STATUS.FT_IO_ERROR
        Do While returned < count AndAlso answer.Count > 0
            buffer(CInt(returned)) = answer.Dequeue()
            returned += 1UI
        Loop
        Return FT_STATUS.FT_OK
    End Function
End Module
