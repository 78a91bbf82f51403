' Generates random WEP-style keys. Each Generate method draws a fixed number of characters from
' the 94 printable ASCII entries of allowedChars, picking every index through SecureIndex, which
' reads from secureRandom rather than newRandom. The characters form the ASCII key, and their
' ASCII bytes become a lowercase hex key with no separators. Both keys leave through ByRef
' parameters and are also returned joined together. GenerateCustom applies the same hex conversion
' to a phrase the caller supplies.
Imports System.Security.Cryptography
Imports System.Text

Public Class WEP

    Public Sub New()
        newRandom = New Random()
    End Sub

    Function Generate64Bits(ByRef asciiKey As String, ByRef hexKey As String) As String
        Dim key As Byte()

        Dim Final As String = Nothing

        ' Five characters give a 5-byte key, which is 10 hex digits. The 13, 16 and 29 character
        ' loops below follow the same pattern.
        For i = 1 To 5
            Final = Final & allowedChars(SecureIndex(allowedChars.Length))
        Next

        asciiKey = Final
        key = Encoding.ASCII.GetBytes(Final)
        ' BitConverter yields dash-separated pairs such as "41-62". Removing the dashes and
        ' lowering the case turns "Ab" into "4162".
        hexKey = BitConverter.ToString(key).Replace("-", "").ToLower
        ' The ASCII key is directly followed by its hex, so the joined result can be split at
        ' asciiKey's length.
        Return asciiKey & hexKey

    End Function

    Function Generate128Bits(ByRef asciiKey As String, ByRef hexKey As String) As String

        Dim key As Byte()

        Dim Final As String = Nothing

        For i = 1 To 13
            Final = Final & allowedChars(SecureIndex(allowedChars.Length))
        Next

        asciiKey = Final
        key = Encoding.ASCII.GetBytes(Final)
        hexKey = BitConverter.ToString(key).Replace("-", "").ToLower
        Return asciiKey & hexKey

    End Function

    Function Generate152Bits(ByRef asciiKey As String, ByRef hexKey As String) As String

        Dim key As Byte()

        Dim Final As String = Nothing

        For i = 1 To 16
            Final = Final & allowedChars(SecureIndex(allowedChars.Length))
        Next

        asciiKey = Final
        key = Encoding.ASCII.GetBytes(Final)
        hexKey = BitConverter.ToString(key).Replace("-", "").ToLower
        Return asciiKey & hexKey

    End Function

    Function Generate256Bits(ByRef asciiKey As String, ByRef hexKey As String) As String

        Dim key As Byte()

        Dim Final As String = Nothing

        For i = 1 To 29
            Final = Final & allowedChars(SecureIndex(allowedChars.Length))
        Next

        asciiKey = Final
        key = Encoding.ASCII.GetBytes(Final)
        hexKey = BitConverter.ToString(key).Replace("-", "").ToLower
        Return asciiKey & hexKey
    End Function

    Function GenerateCustom(ByVal Phrase As String) As String

        Dim key As Byte()
        ' Encoding.ASCII replaces any non-ASCII character with "?" (0x3F), so such characters
        ' cannot be recovered from the hex. An empty phrase yields an empty string.
        key = Encoding.ASCII.GetBytes(Phrase)
        Return BitConverter.ToString(key).Replace("-", "").ToLower

    End Function

    ''' <summary>
    ''' Returns a uniform index from 0 to maxValue-1, and maxValue must be positive. It uses
    ''' rejection sampling: for 94, UInteger.MaxValue mod 94 is 41, so limit is 4294967254, an exact
    ''' multiple of 94. Draws at or above limit are redone, so no index is favoured.
    ''' </summary>
    Private Function SecureIndex(ByVal maxValue As Integer) As Integer
        Dim buffer(3) As Byte
        Dim limit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod CUInt(maxValue))
        Dim value As UInteger
        Do
            secureRandom.GetBytes(buffer)
            value = BitConverter.ToUInt32(buffer, 0)
        Loop While value >= limit
        Return CInt(value Mod CUInt(maxValue))
    End Function

    Dim allowedChars() As String = {"!", """", "#", "$", "%", "&", "'", "(", ")", "*", "+", ",", "-", ".", "/", _
                           "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", ":", ";", "<", "=", ">", "?", "@", _
                           "A", "a", "B", "b", "C", "c", "D", "d", "E", "e", "F", "f", "G", "g", "H", "h", "I", "i", _
                           "J", "j", "K", "k", "L", "l", "M", "m", "N", "n", "O", "o", "P", "p", "Q", "q", "R", "r", _
                           "S", "s", "T", "t", "U", "u", "V", "v", "W", "w", "X", "x", "Y", "y", "Z", "z", "[", "\", _
                           "]", "^", "_", "`", "{", "|", "}", "~"}

    ''' <summary>
    ''' symbols, numbers and letters split the same 94 characters as allowedChars into groups of 32,
    ''' 10 and 52.
    ''' </summary>
    Public symbols() As String = {"!", """", "#", "$", "%", "&", "'", "(", ")", "*", "+", ",", "-", ".", "/", _
                           ":", ";", "<", "=", ">", "?", "@", _
                           "[", "\", "]", "^", "_", "`", "{", "|", "}", "~"}
    Public numbers() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}
    Public letters() As String = {"A", "a", "B", "b", "C", "c", "D", "d", "E", "e", "F", "f", "G", "g", "H", "h", "I", "i", _
                          "J", "j", "K", "k", "L", "l", "M", "m", "N", "n", "O", "o", "P", "p", "Q", "q", "R", "r", _
                          "S", "s", "T", "t", "U", "u", "V", "v", "W", "w", "X", "x", "Y", "y", "Z", "z"}

    Public newRandom As Random

    Private ReadOnly secureRandom As New RNGCryptoServiceProvider()

End Class
