' Self-checks for Module1. Each test returns 0 on success, or a code whose tens digit names the
' test and whose units digit names the failed check. Form1 runs them in sequence and shows the
' first failure.
Imports System.Numerics
Imports System.Text

Module Module2
#Region "tests"
    'test getBytesFromString
    Public Function Test1() As Integer
        ' Thirteen ASCII characters must encode to thirteen single bytes that match the table.
        Dim t1Hell As Byte() = WindowsApplication1.getBytesFromString("Hello, World!")
        If t1Hell.Length <> 13 Then
            Return 10
        End If
        Dim t1Test As Byte() = {&H48, &H65, &H6C, &H6C, &H6F, &H2C, &H20, &H57, &H6F, &H72, &H6C, &H64, &H21}
        For i As Integer = 0 To 12 Step 1
            If t1Hell(i) <> t1Test(i) Then
                Return 11
            End If
        Next
        ' Six Cyrillic letters take two bytes each, giving 21 bytes in all, with the comma at 12,
        ' the space at 13 and '!' at 20. Bytes 0 and 1 check the first capital letter, and bytes
        ' 14 and 15 check the second.
        t1Hell = WindowsApplication1.getBytesFromString("Привет, Мир!")
        If t1Hell.Length <> 21 Then
            Return 12
        End If
        If t1Hell(0) <> &HD0 Then
            Return 13
        End If
        If t1Hell(1) <> &H9F Then
            Return 14
        End If
        If t1Hell(12) <> &H2C Then
            Return 15
        End If
        If t1Hell(13) <> &H20 Then
            Return 16
        End If
        If t1Hell(14) <> &HD0 Then
            Return 17
        End If
        If t1Hell(15) <> &H9C Then
            Return 18
        End If
        If t1Hell(20) <> &H21 Then
            Return 19
        End If
        Return 0
    End Function

    'test getHashFrom3BytesArrays
    Public Function Test2() As Integer
        ' The sentence is split across three arrays. Hashing must treat them as one continuous
        ' input and match the stored 20-byte digest.
        Dim t1A As Byte() = WindowsApplication1.getBytesFromString("The quick brow")
        Dim t1B As Byte() = WindowsApplication1.getBytesFromString("n fox jumps ov")
        Dim t1C As Byte() = WindowsApplication1.getBytesFromString("er the lazy dog")
        Dim t1Test As Byte() = {&H37, &HF3, &H32, &HF6, &H8D, &HB7, &H7B, &HD9, &HD7, &HED, &HD4, &H96, &H95, &H71, &HAD, &H67, &H1C, &HF9, &HDD, &H3B}
        Dim t1Hash As Byte() = WindowsApplication1.getHashFrom3BytesArrays(t1A, t1B, t1C)
        If t1Hash.Length <> 20 Then
            Return 20
        End If
        For i As Integer = 0 To 19 Step 1
            If t1Hash(i) <> t1Test(i) Then
                Return 21
            End If
        Next
        Return 0
    End Function

    'test getBigIntFromHash, Sub-operator
    Public Function Test3() As Integer
        Dim t1 As BigInteger = BigInteger.Pow(2, 160)
        ' Twenty 0xFF bytes must read as 2^160-1, not as a negative number, so subtracting the
        ' result from 2^160 leaves exactly one.
        Dim t2 As BigInteger = WindowsApplication1.getBigIntFromHash({&HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF})
        t1 = t1 - t2
        If t1.IsOne Then
            Return 0
        Else
            Return 30
        End If
    End Function

    'test divideAndGetRemainder
    Public Function Test4() As Integer
        Dim t1 As New BigInteger(1234567890123456)
        ' 1234567890123456 = 62 × 19912385324571 + 54, so both the returned remainder and the
        ' quotient left in t1 are checked.
        If WindowsApplication1.divideAndGetRemainder(t1) <> 54 Then
            Return 40
        End If
        If t1.Equals(19912385324571) Then
            Return 0
        Else
            Return 41
        End If
    End Function

    'test getSymbolByIndex
    Public Function Test5() As Integer
        Dim s1 As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz"
        Dim sb As New StringBuilder(62)
        ' All 62 indices, in order, must spell the digits, then the capitals, then the lower-case
        ' letters.
        For i As Integer = 0 To 61 Step 1
            sb.Append(WindowsApplication1.getSymbolByIndex(i))
        Next
        If s1.Equals(sb.ToString) Then
            Return 0
        Else
            Return 50
        End If
    End Function

    'test quick brown fox jumps over the lazy cog
    Public Function Test6() As Integer
        ' The leading 0 keeps HexNumber parsing from reading the top bit as a sign, and the Sign
        ' check confirms that.
        Dim t1 As BigInteger = BigInteger.Parse("0132072df690933835eb8b6ad0b77e7b6f14acad7", System.Globalization.NumberStyles.HexNumber)
        If t1.Sign = -1 Then
            Return 60
        End If
        ' Digits are emitted least significant first, so the expected digest modulo 62 must be the
        ' password's first symbol. The two empty strings add no bytes to the hash.
        t1 = BigInteger.Remainder(t1, 62)
        Dim s1 As String = WindowsApplication1.getPassWordFrom3Strings("The quick brown fox jumps over the lazy cog", "", "")
        If s1.IndexOf(WindowsApplication1.getSymbolByIndex(t1)) = 0 Then
            Return 0
        Else
            Return 61
        End If
    End Function

#End Region


End Module
