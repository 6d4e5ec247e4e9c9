''' <summary>
''' Drives a device attached through an FTDI USB serial adapter with a one-letter command protocol.
''' AVR_FT_Connect must run first: it opens the adapter, sets the line format and stores the handle
''' that every other routine uses. Each command routine follows the same sequence. It clears the
''' receive queue, writes its command letter, waits up to two seconds for an '=' acknowledgement
''' byte, and then either reads a reply or writes a payload. All routines share one receive buffer
''' and report failure only through comErr, so a caller checks comErr after every call.
''' </summary>
Module AVRcommand_mod

    ''' <summary>
    ''' Shared receive buffer for every command. VB array bounds make it 257 bytes (0 to 256). Each
    ''' read overwrites it from index 0, so a value must be taken out before the next command runs.
    ''' </summary>
    Dim rxData(256) As Byte
    ''' <summary>
    ''' Byte count the driver fills in after each write. Nothing here checks it.
    ''' </summary>
    Dim bW As UInteger
    ''' <summary>
    ''' Byte count the driver fills in after each read. A value below the requested count means the
    ''' two-second read timeout expired first.
    ''' </summary>
    Dim rxSize As UInteger
    Dim txSize As UInteger

    Public WaitDataCnt As UInteger

    ''' <summary>
    ''' Set by AVR_FT_Connect and passed to every driver call in this module.
    ''' </summary>
    Public ftHandle As UInteger         '          Handle of the FTDI device
    ''' <summary>
    ''' Each command resets this to 0 on entry and sets it to 1 at the first step that fails. Return
    ''' values such as 0 or "" cannot tell a failure from real data, so this flag is the only error
    ''' signal.
    ''' </summary>
    Public comErr As Byte
    ''' <summary>
    ''' Set to 1 only after all three configuration calls succeed. Nothing here resets it to 0.
    ''' </summary>
    Public ftConnectStatus As Byte
    Public avrConnectStatus As Byte
    Public AvrDeviceVer As UInteger
    Public AvrDeviceVerTxt As String
    Public AvrBootVer As String
    Public AvrSoftwareVer As String
    Public AvrDataVer As String


    ''' <summary>
    ''' подключение к коммуникационной платы к USB
    ''' </summary>
    Public Sub AVR_FT_Connect()

        Dim ftStatus As UInteger
        Dim deviceNumber As Integer
        Dim handleTemp As Integer

        comErr = 0
        deviceNumber = 0
        ' The handle goes through an Integer local because FT_Open's handle parameter is ByRef
        ' Integer. Device number 0 opens the first adapter the driver enumerates.
        handleTemp = ftHandle
        FT_Open(deviceNumber, handleTemp)
        ftHandle = handleTemp

        ' The configuration steps run in order and stop at the first failure, so a partly
        ' configured port leaves ftConnectStatus unchanged.
        ftStatus = FT_SetBaudRate(ftHandle, FT_BAUD.FT_BAUD_9600)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        ' The line format is 8 data bits, even parity and 1 stop bit. FT_STOP_BITS_1 is code 0,
        ' not a count.
        ftStatus = FT_SetDataCharacteristics(ftHandle, FT_BITS.FT_BITS_8, D2XX_mod.FT_STOP.FT_STOP_BITS_1, FT_PARITY.FT_PARITY_EVEN)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        ' Asserts RTS as the last configuration step.
        ftStatus = FT_SetRts(ftHandle)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        ftConnectStatus = 1
    End Sub


    ''' <summary>
    ''' получение состояния линии подтверждения приема
    ''' </summary>
    ''' <returns>возвращается состояние линии CTS</returns>
    Public Function AVR_GetCTS() As Long
        Dim dwModemStatus As Long
        Dim ftStatus As UInteger

        ' If the query fails, the function returns 0, which looks the same as a low CTS line.
        ftStatus = FT_GetModemStatus(ftHandle, dwModemStatus)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            Return (0)
        End If
        ' CTS is bit 4 of the modem status. For example, a status of &H30 masks to &H10 and shifts
        ' to 1, and a status of &H20 gives 0.
        AVR_GetCTS = (dwModemStatus And &H10) >> 4
    End Function


    ''' <summary>
    ''' Sends "Q" and succeeds only if a single '=' comes back within the timeout. The exchange
    ''' carries no payload, so it serves purely as a link check.
    ''' </summary>
    Public Sub AVR_TestCom()
        Dim ftStatus As UInteger
        Dim outBuf As String

        comErr = 0
        ' Clearing stale input first ensures the next byte read is the reply to this command, not
        ' an earlier leftover.
        ftStatus = FT_Purge(ftHandle, FT_PURGE_.FT_PURGE_RX)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        outBuf = "Q"
        ftStatus = FT_Write(ftHandle, outBuf, 1, bW)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        ' Sets a 2000 ms read timeout with no write timeout. FT_Read then returns once the
        ' requested bytes arrive or the time runs out, and the return value of this call is not
        ' checked.
        FT_SetTimeouts(ftHandle, 2000, 0) '2000ms read timeout
        ftStatus = FT_Read(ftHandle, rxData, 1, rxSize)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        If (rxSize <> 1) Then
            comErr = 1
            Exit Sub
        End If

        If (rxData(0) <> &H3D) Then         ' приняли знак "=" 
            comErr = 1
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Sends "A" with the same acknowledge-only exchange as AVR_TestCom. No further reply is read.
    ''' </summary>
    Public Sub AVR_ApplyNewSettings()
        Dim ftStatus As UInteger
        Dim outBuf As String

        comErr = 0
        ftStatus = FT_Purge(ftHandle, FT_PURGE_.FT_PURGE_RX)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        outBuf = "A"
        ftStatus = FT_Write(ftHandle, outBuf, 1, bW)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        FT_SetTimeouts(ftHandle, 2000, 0) '2000ms read timeout
        ftStatus = FT_Read(ftHandle, rxData, 1, rxSize)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        If (rxSize <> 1) Then
            comErr = 1
            Exit Sub
        End If

        If (rxData(0) <> &H3D) Then         ' приняли знак "=" 
            comErr = 1
            Exit Sub
        End If

    End Sub


    Public Sub AVR_ReadDeviceIdent()
        Dim ftStatus As UInteger
        Dim outBuf As String

        comErr = 0
        ' These two are cleared up front, so a failed exchange leaves them empty. AvrDeviceVer,
        ' AvrDeviceVerTxt and AvrBootVer keep their previous values instead.
        AvrSoftwareVer = ""
        AvrDataVer = ""


        ftStatus = FT_Purge(ftHandle, FT_PURGE_.FT_PURGE_RX)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        outBuf = "i"
        ftStatus = FT_Write(ftHandle, outBuf, 1, bW)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If


        FT_SetTimeouts(ftHandle, 2000, 0) '2000ms read timeout
        ftStatus = FT_Read(ftHandle, rxData, 1, rxSize)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        If (rxSize <> 1) Then
            comErr = 1
            Exit Sub
        End If

        If (rxData(0) <> &H3D) Then         ' приняли знак "=" 
            comErr = 1
            Exit Sub
        End If

        FT_SetTimeouts(ftHandle, 2000, 0) '2000ms read timeout
        ' After the '=', the device sends exactly 9 identification bytes. A shorter read is
        ' treated as failure, so no field is decoded from a partial reply.
        ftStatus = FT_Read(ftHandle, rxData, 9, rxSize)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        If (rxSize <> 9) Then
            comErr = 1
            Exit Sub
        End If

        ' Bytes 0 and 1 form the device code in host byte order. On a little-endian machine, bytes
        ' &H34 and &H12 give &H1234.
        AvrDeviceVer = BitConverter.ToUInt16(rxData, 0)
        AvrDeviceVerTxt = GetDeviceName(AvrDeviceVer)
        ' Byte 2 is the boot version. Bytes 3 to 6 form the software version as byte 3, a dot,
        ' then bytes 4, 5 and 6 joined without separators. Bytes 7 and 8 are joined for the data
        ' version.
        AvrBootVer = ConvertDecToDecStr(rxData(2))
        AvrSoftwareVer = ConvertDecToDecStr(rxData(3)) & "." & ConvertDecToDecStr(rxData(4)) & ConvertDecToDecStr(rxData(5)) & ConvertDecToDecStr(rxData(6))
        AvrDataVer = ConvertDecToDecStr(rxData(7)) & ConvertDecToDecStr(rxData(8))


    End Sub


    ''' <summary>
    ''' Sends "a", waits for '=', then sends the address as two bytes, low byte first. Nothing is
    ''' read after the address bytes, so a device that rejects them goes unnoticed here.
    ''' </summary>
    Public Sub AVR_SetAddress(ByVal address As Integer)
        Dim ftStatus As UInteger
        Dim outBuf As String


        comErr = 0
        ftStatus = FT_Purge(ftHandle, FT_PURGE_.FT_PURGE_RX)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        outBuf = "a"
        ftStatus = FT_Write(ftHandle, outBuf, 1, bW)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        FT_SetTimeouts(ftHandle, 2000, 0) '2000ms read timeout
        ftStatus = FT_Read(ftHandle, rxData, 1, rxSize)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        If (rxSize <> 1) Then
            comErr = 1
            Exit Sub
        End If

        If (rxData(0) <> &H3D) Then         ' приняли знак "=" 
            comErr = 1
            Exit Sub
        End If

        ' For example, address 300 (&H12C) sends &H2C here and &H01 next. The high part is shifted
        ' but not masked, so the address is expected to fit in 16 bits.
        outBuf = Chr(address And &HFF)
        ftStatus = FT_Write(ftHandle, outBuf, 1, bW)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        outBuf = Chr(address >> 8)
        ftStatus = FT_Write(ftHandle, outBuf, 1, bW)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Sends "d" and returns the single byte that follows the '='. On failure the function exits
    ''' with the Byte default 0, so only comErr shows whether 0 is real data.
    ''' </summary>
    Public Function AVR_ReadEeprom() As Byte
        Dim ftStatus As UInteger
        Dim outBuf As String

        comErr = 0
        ftStatus = FT_Purge(ftHandle, FT_PURGE_.FT_PURGE_RX)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Function
        End If

        outBuf = "d"
        ftStatus = FT_Write(ftHandle, outBuf, 1, bW)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Function
        End If


        FT_SetTimeouts(ftHandle, 2000, 0) '2000ms read timeout
        ftStatus = FT_Read(ftHandle, rxData, 1, rxSize)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Function
        End If

        If (rxSize <> 1) Then
            comErr = 1
            Exit Function
        End If

        If (rxData(0) <> &H3D) Then         ' приняли знак "=" 
            comErr = 1
            Exit Function
        End If

        ' This second read is the data byte itself. It is accepted with any value, '=' included.
        FT_SetTimeouts(ftHandle, 2000, 0) '2000ms read timeout
        ftStatus = FT_Read(ftHandle, rxData, 1, rxSize)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Function
        End If

        If (rxSize <> 1) Then
            comErr = 1
            Exit Function
        End If

        AVR_ReadEeprom = rxData(0)
    End Function

    ''' <summary>
    ''' Sends "D", waits for '=', then writes one data byte. No confirmation is read after the byte.
    ''' </summary>
    Public Sub AVR_WriteEeprom(ByVal data As Byte)
        Dim ftStatus As UInteger
        Dim outBuf As String

        comErr = 0
        ftStatus = FT_Purge(ftHandle, FT_PURGE_.FT_PURGE_RX)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        outBuf = "D"
        ftStatus = FT_Write(ftHandle, outBuf, 1, bW)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        FT_SetTimeouts(ftHandle, 2000, 0) '2000ms read timeout
        ftStatus = FT_Read(ftHandle, rxData, 1, rxSize)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        If (rxSize <> 1) Then
            comErr = 1
            Exit Sub
        End If

        If (rxData(0) <> &H3D) Then         ' приняли знак "=" 
            comErr = 1
            Exit Sub
        End If

        ' The byte travels as a one-character string through the LPStr-marshalled FT_Write, so the
        ' character conversion decides the byte actually sent.
        outBuf = Chr(data)
        ftStatus = FT_Write(ftHandle, outBuf, 1, bW)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If


    End Sub


    ''' <summary>
    ''' Sends "m" and returns the byte after the '=' as text from ConvertDecToStr. The result is ""
    ''' whenever comErr ends at 1.
    ''' </summary>
    Public Function Avr_ReadData() As String
        Dim ftStatus As UInteger
        Dim outBuf As String

        comErr = 0
        Avr_ReadData = ""
        ftStatus = FT_Purge(ftHandle, FT_PURGE_.FT_PURGE_RX)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Function
        End If

        outBuf = "m"
        ftStatus = FT_Write(ftHandle, outBuf, 1, bW)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Function
        End If


        FT_SetTimeouts(ftHandle, 2000, 0) '2000ms read timeout
        ftStatus = FT_Read(ftHandle, rxData, 1, rxSize)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Function
        End If

        If (rxSize <> 1) Then
            comErr = 1
            Exit Function
        End If

        If (rxData(0) <> &H3D) Then         ' приняли знак "=" 
            comErr = 1
            Exit Function
        End If

        FT_SetTimeouts(ftHandle, 2000, 0) '2000ms read timeout
        ftStatus = FT_Read(ftHandle, rxData, 1, rxSize)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Function
        End If

        If (rxSize <> 1) Then
            comErr = 1
            Exit Function
        End If

        Avr_ReadData = ConvertDecToStr(rxData(0))

    End Function

    ''' <summary>
    ''' Sends "M", waits for '=', then writes one byte. This is the same exchange as AVR_WriteEeprom
    ''' with a different command letter, and it also reads no confirmation.
    ''' </summary>
    Public Sub AVR_WriteData(ByVal data As Byte)
        Dim ftStatus As UInteger
        Dim outBuf As String

        comErr = 0
        ftStatus = FT_Purge(ftHandle, FT_PURGE_.FT_PURGE_RX)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        outBuf = "M"
        ftStatus = FT_Write(ftHandle, outBuf, 1, bW)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        FT_SetTimeouts(ftHandle, 2000, 0) '2000ms read timeout
        ftStatus = FT_Read(ftHandle, rxData, 1, rxSize)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If

        If (rxSize <> 1) Then
            comErr = 1
            Exit Sub
        End If

        If (rxData(0) <> &H3D) Then         ' приняли знак "=" 
            comErr = 1
            Exit Sub
        End If

        outBuf = Chr(data)
        ftStatus = FT_Write(ftHandle, outBuf, 1, bW)
        If (ftStatus <> D2XX_mod.FT_STATUS.FT_OK) Then
            comErr = 1
            Exit Sub
        End If
    End Sub

End Module
