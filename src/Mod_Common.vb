''' <summary>
''' Converts 16- and 32-bit values between unsigned and two's-complement signed form, tests single
''' bits, and rescales each row of DisplayData in place; SetValue uses Cint32 to rebuild signed
''' 32-bit values from pairs of adjacent 16-bit columns.
''' </summary>
Module Mod_Common
    ''' <summary>
    ''' 65535 becomes 65535 - 65536 = -1, while values up to 32767 pass through unchanged.
    ''' </summary>
    Function Cint16(ByVal Data As UInt16) As Int16
        If Data > Int16.MaxValue Then
            Cint16 = Data - &H10000
        Else
            Cint16 = Data
        End If
    End Function
    ''' <summary>
    ''' Inverse of Cint16: -1 becomes 65536 - 1 = 65535.
    ''' </summary>
    Function Cuint16(ByVal Data As Int16) As UInt16
        If Data < 0 Then
            Cuint16 = &H10000 + Data
        Else
            Cuint16 = Data
        End If
    End Function
    ''' <summary>
    ''' 4294967295 becomes 4294967295 - 4294967296 = -1.
    ''' </summary>
    Function Cint32(ByVal Data As UInt32) As Int32
        If Data > Int32.MaxValue Then
            Cint32 = Data - &H100000000
        Else
            Cint32 = Data
        End If
    End Function
    ''' <summary>
    ''' 返回D单元第d1位的状态
    ''' </summary>
    ''' <param name="D">D单元</param>
    ''' <param name="d1">第D1位，共16位</param>
    ''' <returns>该位的状态，0/假 or 1/真</returns>
    Public Function BitDataN(ByVal D As UInt16, ByVal d1 As UInt16) As Boolean
        ' Masking d1 with &HF keeps the shift in 0 to 15, so d1 = 17 tests bit 1.
        Return ((BitData(D) >> (d1 And &HF)) And &H1UI) = 1
    End Function
    Public Sub SetValue()
        Dim i As Integer
        If DisplayData.Length = 0 Then Exit Sub
        ' Every call divides the values in place, so running it twice on the same data scales them
        ' twice.
        For i = 0 To DisplayData.GetLength(0) - 1
            DisplayData(i, 64) = DisplayData(i, 64) / 100
            DisplayData(i, 84) = DisplayData(i, 84) / 100
            DisplayData(i, 95) = DisplayData(i, 95) / 10
            DisplayData(i, 96) = DisplayData(i, 96) / 10
            DisplayData(i, 97) = DisplayData(i, 97) / 10
            ' Column 110 is the high word and column 109 the low word: 65535 and 65526 give
            ' 4294967286, which Cint32 turns into -10, stored as -1.
            DisplayData(i, 109) = Cint32(CUInt((CUInt(DisplayData(i, 110)) << 16) + DisplayData(i, 109))) / 10
            DisplayData(i, 117) = Cint32(CUInt((CUInt(DisplayData(i, 118)) << 16) + DisplayData(i, 117))) / 10
            DisplayData(i, 125) = Cint32(CUInt((CUInt(DisplayData(i, 126)) << 16) + DisplayData(i, 125))) / 10
            DisplayData(i, 130) = DisplayData(i, 130) / 100

            DisplayData(i, 142) = DisplayData(i, 142) / 10
            DisplayData(i, 143) = DisplayData(i, 143) / 10
            ' The exact values 32766 and 32767 are replaced with 0 in these columns.
            If DisplayData(i, 149) = 32766 Or DisplayData(i, 149) = 32767 Then DisplayData(i, 149) = 0
            If DisplayData(i, 151) = 32766 Or DisplayData(i, 151) = 32767 Then DisplayData(i, 151) = 0
            If DisplayData(i, 153) = 32766 Or DisplayData(i, 153) = 32767 Then DisplayData(i, 153) = 0
            If DisplayData(i, 155) = 32766 Or DisplayData(i, 155) = 32767 Then DisplayData(i, 155) = 0
            If DisplayData(i, 157) = 32766 Or DisplayData(i, 157) = 32767 Then DisplayData(i, 157) = 0
        Next

    End Sub
End Module
