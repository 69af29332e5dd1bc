' Turns three strings into a base-62 password. Each string is UTF-8 encoded, and the three byte
' arrays are hashed with RIPEMD-160 as one continuous input. The 20-byte digest is read as an
' unsigned big-endian integer. Repeated division by 62 then emits one symbol per remainder, least
' significant digit first.
Imports System.Security.Cryptography
Imports System.Numerics
Imports System.Text

Module Module1

    Public Function getBytesFromString(x As String) As Byte()
        Static enc As New UTF8Encoding
        Return enc.GetBytes(x)
    End Function

    Public Function getHashFrom3BytesArrays(x() As Byte, y() As Byte, z() As Byte) As Byte()
        Dim ripemd As RIPEMD160 = RIPEMD160.Create
        ripemd.TransformBlock(x, 0, x.Length, x, 0)
        ripemd.TransformBlock(y, 0, y.Length, y, 0)
        ripemd.TransformFinalBlock(z, 0, z.Length)
        Return ripemd.Hash
    End Function

    Public Function getBigIntFromHash(x() As Byte) As BigInteger
        ' An upper bound of 20 gives 21 bytes. The reversed digest fills indices 0 to 19
        ' little-endian, and the extra zero byte keeps the sign positive, so twenty 0xFF bytes
        ' give 2^160-1, not -1.
        Dim x2(20) As Byte
        For i As Integer = 0 To 19 Step 1
            x2(i) = x(19 - i)
        Next
        Return New BigInteger(x2)
    End Function

    Public Function divideAndGetRemainder(ByRef x As BigInteger) As Integer
        Static divisor As BigInteger = 62
        Static remainder As BigInteger = BigInteger.Zero
        ' The quotient replaces x. For example, 1234567890123456 leaves 19912385324571 and returns
        ' 54.
        x = BigInteger.DivRem(x, divisor, remainder)
        Return remainder
    End Function

    Public Function getSymbolByIndex(x As Integer) As Char
        If x < 10 Then
            x = x + 48
        Else
            If x < 36 Then
                ' Indices 10 to 35 map to 'A' to 'Z', and 36 to 61 map to 'a' to 'z'. For example,
                ' 54 plus 61 gives 115, which is 's'.
                x = x + 55
            Else
                x = x + 61
            End If
        End If
        Return ChrW(x)
    End Function

    Public Function getPassWordFrom3Strings(x As String, y As String, z As String) As String
        Dim hash As BigInteger = getBigIntFromHash(getHashFrom3BytesArrays(getBytesFromString(x), getBytesFromString(y), getBytesFromString(z)))
        ' A 160-bit value has at most 27 base-62 digits. A zero hash yields an empty string.
        Dim sb As New StringBuilder(28)
        Do Until hash.IsZero
            sb.Append(getSymbolByIndex(divideAndGetRemainder(hash)))
        Loop
        Return sb.ToString
    End Function

End Module
