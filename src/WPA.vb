''' <summary>
''' Builds random passphrase strings from printable ASCII characters, appending one independently
''' drawn character per loop pass through the shared newRandom generator. Generate64Bits,
''' Generate160Bits and Generate504Bits return 8, 20 and 63 characters from allowedChars,
''' GenerateCustom uses the caller's length, and GenerateManualCustom draws only from the letter,
''' number and symbol groups the caller enables. The character arrays and newRandom are public
''' fields read by every generator.
''' </summary>
Public Class WPA
    ''' <summary>
    ''' Holds the 94 characters of symbols, numbers and letters combined, so a draw here treats
    ''' every character as equally likely.
    ''' </summary>
    Dim allowedChars() As String = {"!", Chr(34), "#", "$", "%", "&", "'", "(", ")", "*", "+", ",", "-", ".", "/", "0", "1", "2", "3", "4", "5", _
                                    "6", "7", "8", "9", ":", ";", "<", "=", ">", "?", "@", "A", "a", "B", "b", "C", "c", "D", "d", "E", "e", "F", "f", _
                                    "G", "g", "H", "h", "I", "i", "J", "j", "K", "k", "L", "l", "M", "m", "N", "n", "O", "o", "P", "p", "Q", "q", "R", _
                                    "r", "S", "s", "T", "t", "U", "u", "V", "v", "W", "w", "X", "x", "Y", "y", "Z", "z", "[", "\", "]", "^", "_", "`", _
                                    "{", "|", "}", "~"}

    Public symbols() As String = {"!", Chr(34), "#", "$", "%", "&", "'", "(", ")", "*", "+", ",", "-", ".", "/", ":", ";", "<", "=", ">", "?", "@", "[", _
                           "\", "]", "^", "_", "`", "{", "|", "}", "~"}
    Public numbers() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}
    Public letters() As String = {"A", "a", "B", "b", "C", "c", "D", "d", "E", "e", "F", "f", "G", "g", "H", "h", "I", "i", "J", "j", "K", "k", "L", "l", "M",
                                  "m", "N", "n", "O", "o", "P", "p", "Q", "q", "R", "r", "S", "s", "T", "t", "U", "u", "V", "v", "W", "w", "X", "x", "Y", "y", "Z", "z"}

    ''' <summary>
    ''' Typed as Random, so only the overridden two-argument Next draws from the cryptographic
    ''' provider; any other Random member falls back to the base implementation.
    ''' </summary>
    Public newRandom As Random = New SecureRandom()

    Private Class SecureRandom
        Inherits Random

        Private ReadOnly rng As New System.Security.Cryptography.RNGCryptoServiceProvider()

        ''' <summary>
        ''' Draws a uniform 32-bit value and rejects the top slice that would bias the modulo. For
        ''' range 94, limit is 45691141 × 94 = 4294967254, so the 42 values from there up are
        ''' redrawn and each remainder 0 to 93 is equally likely.
        ''' </summary>
        Public Overrides Function [Next](ByVal minValue As Integer, ByVal maxValue As Integer) As Integer
            ' An empty or inverted range returns minValue instead of throwing.
            If maxValue <= minValue Then Return minValue
            ' Long keeps the width exact even when the bounds span the whole Integer range.
            Dim range As Long = CLng(maxValue) - minValue
            Dim limit As Long = (4294967296L \ range) * range
            Dim buffer(3) As Byte
            Dim value As Long
            Do
                rng.GetBytes(buffer)
                value = BitConverter.ToUInt32(buffer, 0)
            Loop While value >= limit
            ' The result lies in minValue up to but not including maxValue, matching how the
            ' callers index arrays with Length as the upper bound.
            Return CInt(minValue + (value Mod range))
        End Function
    End Class

    Function Generate64Bits(ByVal length As Integer) As String
        Dim wpa As String = Nothing
        For x As Int16 = 1 To 8
            wpa = wpa + allowedChars(newRandom.Next(0, allowedChars.Length))
        Next
        Return wpa
    End Function

    Function Generate160Bits(ByVal length As Integer) As String
        Dim wpa As String = Nothing
        For x As Int16 = 1 To 20
            wpa = wpa + allowedChars(newRandom.Next(0, allowedChars.Length))
        Next
        Return wpa
    End Function

    Function Generate504Bits(ByVal length As Integer) As String
        Dim wpa As String = Nothing
        For x As Int16 = 1 To 63
            wpa = wpa + allowedChars(newRandom.Next(0, allowedChars.Length))
        Next
        Return wpa
    End Function

    Function GenerateCustom(ByVal length As Integer) As String
        Dim wpa As String = Nothing
        ' A length of 0 or less runs no passes and returns Nothing rather than an empty string.
        For x As Int16 = 1 To length
            wpa = wpa + allowedChars(newRandom.Next(0, allowedChars.Length))
        Next
        Return wpa
    End Function

    Function GenerateManualCustom(ByVal cLen As Integer, ByVal oLen As Int16, ByVal letType As Boolean, ByVal numType As Boolean, ByVal symType As Boolean) As String
        Dim wpa As String = Nothing
        Dim chosenElement As Int16 = 0

        ' With oLen 1, exactly one flag must be set, and otherwise at least one. Any other combination
        ' appends nothing and returns Nothing.
        If oLen = 1 Then
            If letType = True And symType = False And numType = False Then
                For x As Int16 = 1 To (cLen)
                    wpa = wpa + letters(newRandom.Next(0, letters.Length))
                Next
            ElseIf numType = True And symType = False And letType = False Then
                For y As Int16 = 1 To (cLen)
                    wpa = wpa + numbers(newRandom.Next(0, numbers.Length))
                Next
            ElseIf symType = True And letType = False And numType = False Then
                For z As Int16 = 1 To (cLen)
                    wpa = wpa + symbols(newRandom.Next(0, symbols.Length))
                Next
            End If
        ElseIf letType Or numType Or symType Then
            ' Group tags are 1 for letters, 2 for numbers and 3 for symbols, and only enabled
            ' groups are listed.
            Dim availableElements As New List(Of Int16)
            If letType Then availableElements.Add(1)
            If numType Then availableElements.Add(2)
            If symType Then availableElements.Add(3)

            For x As Int16 = 1 To cLen
                ' Each character first picks a group uniformly and then a member of it, so groups
                ' are equally likely regardless of size. With letters and numbers on, each digit
                ' has a 1/20 chance and each letter 1/104.
                chosenElement = newRandom.Next(0, availableElements.Count)
                Select Case availableElements(chosenElement)
                    Case 1
                        wpa = wpa + letters(newRandom.Next(0, letters.Length))
                    Case 2
                        wpa = wpa + numbers(newRandom.Next(0, numbers.Length))
                    Case 3
                        wpa = wpa + symbols(newRandom.Next(0, symbols.Length))
                End Select
            Next
        End If
        Return wpa
    End Function
End Class
