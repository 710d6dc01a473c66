''' <summary>
''' The encoding of the program's own stored values (Settings2Ai and the SettingsMain login
''' values). Ncrypt writes each character's UTF-8 bytes as two hex digits, which the schema's seed
''' can also compute with SQLite's hex(); Dcrypt reads them back. The business name pair reverses
''' the text as well.
''' </summary>
Module modNcryptDcrypt

    Public Function Ncrypt(ByVal TextToEncode As String) As String
        Ncrypt = ""
        For Each bytValue As Byte In Text.Encoding.UTF8.GetBytes("" & TextToEncode)
            Ncrypt &= bytValue.ToString("X2")
        Next
    End Function

    Public Function Dcrypt(ByVal TextToDecode As String) As String
        Dim bytValues(Len("" & TextToDecode) \ 2 - 1) As Byte
        For i = 0 To bytValues.Length - 1
            bytValues(i) = Convert.ToByte(Mid(TextToDecode, i * 2 + 1, 2), 16)
        Next
        Dcrypt = Text.Encoding.UTF8.GetString(bytValues)
    End Function

    Public Function BusNcrypt(ByVal BusinessName As String) As String
        BusNcrypt = Ncrypt(StrReverse("" & BusinessName))
    End Function

    Public Function BusDcrypt(ByVal EncodedBusinessName As String) As String
        BusDcrypt = StrReverse(Dcrypt(EncodedBusinessName))
    End Function

    ''' <summary>
    ''' Each digit becomes a letter, 0 as A up to 9 as J; other characters stay.
    ''' </summary>
    Public Function AlphaTranss(ByVal TextToTranslate As String) As String
        AlphaTranss = ""
        For Each chrValue As Char In "" & TextToTranslate
            AlphaTranss &= If(Char.IsDigit(chrValue), Chr(Asc("A") + Val(chrValue)), chrValue)
        Next
    End Function

    ''' <summary>
    ''' The date as year, month and day digits, e.g. 2026-01-31 as "20260131", through AlphaTranss.
    ''' </summary>
    Public Function AlphaTranss3(ByVal DateToTranslate As Date) As String
        AlphaTranss3 = AlphaTranss(Format(DateToTranslate, "yyyyMMdd"))
    End Function

End Module
