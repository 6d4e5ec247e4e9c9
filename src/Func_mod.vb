''' <summary>
''' Provides shared helpers for a device programming tool: byte-to-hex text conversion and back
''' (unsigned, signed and little-endian 16-bit), reading EEPROM into one hex string, updating
''' connection state, parsing space-separated text records, and mapping a numeric device code to a
''' model name. ReadAllEep and ConnectToAvr depend on state held outside this module: comErr set by
''' the AVR_ routines, the ftConnectStatus and avrConnectStatus flags, and controls on Form1. The
''' text parsers report failure by setting the shared dataError flag instead of raising. That flag
''' is only ever set here and never cleared.
''' </summary>
Module Func_mod

    Public eepDataString As String
    Public avrFlashDataString As String
    Public flashDataString As String
    Public zpgChipIdent As UInteger
    Public zpgChipIdentTxt As String
    Public pageSize As UInteger
    Public nrPages As UInteger
    Public dataError As Byte
    Dim rxSize As UInteger
    Dim txSize As UInteger
    Dim bW As UInteger

    ''' <summary>
    ''' Always returns two uppercase hex digits. For example 171 gives h = 160 / 16 = 10, which is
    ''' "A", and l = 11, which is "B", so the result is "AB".
    ''' </summary>
    Function ConvertDecToStr(ByVal data As Byte) As String
        Dim dataOut As String
        Dim h, l As Byte
        dataOut = ""
        h = (data And 240) / 16
        l = data And 15
        If h < 10 Then dataOut = h
        If h = 10 Then dataOut = "A"
        If h = 11 Then dataOut = "B"
        If h = 12 Then dataOut = "C"
        If h = 13 Then dataOut = "D"
        If h = 14 Then dataOut = "E"
        If h = 15 Then dataOut = "F"
        If l < 10 Then dataOut = dataOut & l
        If l = 10 Then dataOut = dataOut & "A"
        If l = 11 Then dataOut = dataOut & "B"
        If l = 12 Then dataOut = dataOut & "C"
        If l = 13 Then dataOut = dataOut & "D"
        If l = 14 Then dataOut = dataOut & "E"
        If l = 15 Then dataOut = dataOut & "F"
        Return dataOut
    End Function

    ''' <summary>
    ''' Reads only the first two characters. Val supplies the value of a decimal digit and gives 0
    ''' for a letter, which the If lines then replace. For "3C" the steps are 3*16 = 48, then
    ''' Val("C") = 0, then +12, giving 60. Lowercase letters count as 0, and a string shorter than
    ''' two characters throws.
    ''' </summary>
    Function ConvertStrToDec(ByVal Str As String) As Byte
        Dim hexH As Byte
        hexH = Val(Str.Substring(0, 1)) * 16
        If Str.Substring(0, 1) = "A" Then hexH = 160
        If Str.Substring(0, 1) = "B" Then hexH = 176
        If Str.Substring(0, 1) = "C" Then hexH = 192
        If Str.Substring(0, 1) = "D" Then hexH = 208
        If Str.Substring(0, 1) = "E" Then hexH = 224
        If Str.Substring(0, 1) = "F" Then hexH = 240
        hexH = hexH + Val(Str.Substring(1, 1))
        If Str.Substring(1, 1) = "A" Then hexH = hexH + 10
        If Str.Substring(1, 1) = "B" Then hexH = hexH + 11
        If Str.Substring(1, 1) = "C" Then hexH = hexH + 12
        If Str.Substring(1, 1) = "D" Then hexH = hexH + 13
        If Str.Substring(1, 1) = "E" Then hexH = hexH + 14
        If Str.Substring(1, 1) = "F" Then hexH = hexH + 15
        Return hexH
    End Function

    Function ConvertStrToSignedDec(ByVal Str As String) As SByte
        Dim dataVar As Byte
        dataVar = ConvertStrToDec(Str)
        ' Bytes 128 and above are read as two's complement. For "FE", 254 becomes Not 254 = 1,
        ' plus 1 = 2, negated to -2.
        If dataVar < 128 Then Return dataVar
        If dataVar >= 128 Then Return (((Not dataVar) + 1) * -1)
    End Function

    ''' <summary>
    ''' The first byte pair is the low byte. For "3412", 0x34 = 52 and 0x12 = 18, so the result is
    ''' 52 + 18*256 = 4660.
    ''' </summary>
    Function Convert16StrToDec(ByVal Str As String) As UInteger
        Dim hexH, hexL As Byte
        hexL = ConvertStrToDec(Str.Substring(0, 2))
        hexH = ConvertStrToDec(Str.Substring(2, 2))
        Return hexL + ((hexH) * 256)
    End Function

    Function ConvertDecToDecStr(ByVal data As Byte) As String
        Dim Str As String = ""
        If data = 0 Then Str = "00"
        ' Values 0–9 get a leading zero, which also covers 0. Values from 100 up produce three
        ' digits.
        If data < 10 Then Str = "0" & data
        If data >= 10 Then Str = data
        Return Str
    End Function

    ''' <summary>
    ''' Reads from address 9 up to EepSize - 1 and appends two hex characters per byte. A comErr
    ''' ends the loop early, and the partial string is still returned.
    ''' </summary>
    Function ReadAllEep(ByVal EepSize As UInteger) As String
        Dim eepStr As String = ""
        Dim r As Byte
        AVR_SetAddress(9)
        For i As Integer = 9 To EepSize - 1
            r = AVR_ReadEeprom()
            If comErr = 1 Then Exit For
            eepStr += ConvertDecToStr(r)
            Form1.ProgressBar.Value = (i / EepSize) * 100
        Next
        Form1.LabelReadProgress.Text = ""
        Return eepStr
    End Function

    Sub ConnectToAvr()
        If ftConnectStatus = 0 Then
            AVR_FT_Connect()
            If comErr = 1 Then Exit Sub
            ftConnectStatus = 1
        Else
            ' The rx, tx and event counts are fetched only so the call can succeed. A failed
            ' status clears both flags and skips the device test.
            If FT_GetStatus(ftHandle, rxSize, txSize, bW) <> FT_STATUS.FT_OK Then
                ftConnectStatus = 0
                avrConnectStatus = 0
                Exit Sub
            End If
        End If
        AVR_TestCom()
        If comErr = 1 Then
            avrConnectStatus = 0
        Else
            avrConnectStatus = 1
        End If
    End Sub

    ''' <summary>
    ''' Finds the first occurrence of the three-character tag, then makes position + 1 passes that
    ''' each skip one word and its trailing spaces. The result is the start of field number position
    ''' after the tag. For "L01 12 34 " with position 1 it returns 7, the start of "34". A missing
    ''' tag or running past the end sets dataError.
    ''' </summary>
    Function GetDataPosition(ByVal data As String, ByVal line As String, ByVal position As Byte) As UInteger
        On Error GoTo Err_
        GetDataPosition = 0
        Do
            If data.Substring(GetDataPosition, 3) = line Then Exit Do
            GetDataPosition += 1
        Loop
        position += 1
        Do While position > 0
            Do While data.Substring(GetDataPosition, 1) <> " "
                GetDataPosition += 1
            Loop
            Do While data.Substring(GetDataPosition, 1) = " "
                GetDataPosition += 1
            Loop
            position -= 1
        Loop
        Exit Function
Err_:
        dataError = 1
    End Function

    ''' <summary>
    ''' Counts characters up to the next space. If no space follows, dataError is set and the count
    ''' so far is returned.
    ''' </summary>
    Function GetDataLength(ByVal data As String, ByVal start As UInteger) As Byte
        Dim i As UInteger = 0
        On Error GoTo Err_
        Do While data.Substring(start + i, 1) <> " "
            i += 1
        Loop
        GoTo Cont
Err_:
        dataError = 1
Cont:
        Return i
    End Function

    Function GetDeviceName(ByVal Device As UInteger) As String

        Select Case Device
            Case 1
                Return "VCDI-04"
            Case 2
                Return "VCDI-10"
            Case 3
                Return "VCDI-12"
            Case 4
                Return "VCDI-20"
            Case 5
                Return "VCDI-21"
            Case 6
                Return "VCDI-22"
            Case 7
                Return "VCDI-23"
            Case 8
                Return "VCDI-24"
            Case 9
                Return "VCDI-30"
            Case 101
                Return "PCDI-10"
            Case 102
                Return "PCDI-10V"
            Case 103
                Return "PCDI-11V"
            Case 201
                Return "PPV-RZ"
            Case 202
                Return "PPV-RG"
            Case 203
                Return "PPV-KR"
            Case 304
                Return "PDCI-13V"
            Case 306
                Return "PDCI-20V"
            Case 403
                Return "PDCI-24V"
            Case 404
                Return "PDCI-VJ23"
            ' Any code not listed yields "****".
            Case Else
                Return "****"
        End Select

    End Function

End Module
