''' <summary>
''' Conversions between values and the calibration image's text: two upper-case hex characters a
''' byte, two-byte values low byte first ("2C01" is 300), signed values in two's complement ("F1"
''' is -15).
''' </summary>
Module Convert_mod
    Public Function ConvertStrToDec(str As String) As Integer
        Return Convert.ToByte(str, 16)
    End Function

    Public Function ConvertStrToSignedDec(str As String) As Integer
        Return ConvertStrToDec(str) - If(ConvertStrToDec(str) > 127, 256, 0)
    End Function

    Public Function Convert16StrToDec(str As String) As Integer
        Return ConvertStrToDec(str.Substring(0, 2)) + ConvertStrToDec(str.Substring(2, 2)) * 256
    End Function

    Public Function Convert16StrToSignedDec(str As String) As Integer
        Return Convert16StrToDec(str) - If(Convert16StrToDec(str) > 32767, 65536, 0)
    End Function

    Public Function ConvertDecToStr(value As Integer) As String
        Return (value And &HFF).ToString("X2")
    End Function

    Public Function ConvertSignedDecToStr(value As Integer) As String
        Return ConvertDecToStr(value)
    End Function

    Public Function Convert16DecToStr(value As Integer) As String
        Return ConvertDecToStr(value) & ConvertDecToStr(value >> 8)
    End Function
End Module
