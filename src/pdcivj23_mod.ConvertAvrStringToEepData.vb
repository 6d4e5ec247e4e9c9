' Converts one text dump of the PDCIVJ23 EEPROM settings into the flat byte image held in the
' module's dataArray, then records that image's length in dataArraySize. Each setting is located
' by calling GetDataPosition with a two-hex-digit tag such as "05:" and an occurrence index, then
' GetDataLength on that position; the two results are used as the start and length for Substring.
' Each value is stored in one of four ways: as a plain byte, as a byte of the value divided by
' 100, as a 16-bit little-endian word (times 10 or unscaled), or as fixed filler bytes. Every
' index from 0 to 644 is written exactly once, in ascending order, so the image is contiguous.
Imports System.IO.File
Imports System.IO.Ports
Partial Module pdcivj23_mod

#Region "configHEXtoDataArray"
    'utilisé pour transformation de la ligne eeprom en tableau dataArray()
    Public Sub ConvertAvrStringToEepData_pdcivj23(ByRef dataString As String)
        'lecture de l'EEPROM PDCIVJ23 : points de consigne + paramètres
        Dim dataLength, dataPosition As UInt32
        ' Holds the scaled integer before it is split into bytes; the masks below keep only its
        ' low 16 bits, so anything above 65535 loses its upper bits.
        Dim temp As Int32
        ' A Byte is enough because no loop index goes past 19; expressions like 48 + (2 * i) are
        ' evaluated as Integer because the literals are Integer.
        Dim i As Byte
        '/////////// régulation ////////////////////////////////////////////////////////////////////
        'Mode_I_En
        dataPosition = GetDataPosition(dataString, "04:", 0)
        ' This first tag is read as two fixed two-character fields from one position, without
        ' GetDataLength, so at least four characters must follow the position or Substring throws
        ' ArgumentOutOfRangeException.
        dataArray(0) = CByte(dataString.Substring(dataPosition, 2))
        'Mode_F_En
        dataArray(1) = CByte(dataString.Substring(dataPosition + 2, 2))
        'InCoMax
        dataPosition = GetDataPosition(dataString, "05:", 0)
        ' GetDataLength is given the position just found, so each position/length pair must refer
        ' to the same tag occurrence before it goes to Substring.
        dataLength = GetDataLength(dataString, dataPosition)
        ' Multiplying by 10 keeps one decimal place as an integer: "12.5" gives 125 and "30.0"
        ' gives 300. CDbl parses with the current culture's decimal separator, and assigning the
        ' Double to Int32 rounds half to even, so "0.25" gives 2.
        temp = CDbl(dataString.Substring(dataPosition, dataLength)) * 10
        ' Low byte comes first: 300 is &H012C, so dataArray(2) gets &H2C and dataArray(3) gets
        ' &H01. A negative input such as "-5" becomes -50 and is stored in two's complement as
        ' &HCE, &HFF.
        dataArray(2) = CByte(temp And &HFF)
        dataArray(3) = CByte((temp And &HFF00) >> 8)
        'InCoStep
        dataPosition = GetDataPosition(dataString, "06:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        ' Divide-by-100 fields keep whole hundreds in one byte: "1234" becomes 12.34 and CByte
        ' rounds it to 12, while 25550 or more rounds to 256 or above and CByte raises
        ' OverflowException.
        dataArray(4) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        dataPosition = GetDataPosition(dataString, "07:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(5) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 10)
        dataPosition = GetDataPosition(dataString, "08:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        ' Stored unscaled; the text must convert to a number in 0 to 255 or CByte throws.
        dataArray(6) = CByte(dataString.Substring(dataPosition, dataLength))
        dataPosition = GetDataPosition(dataString, "09:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(7) = CByte(dataString.Substring(dataPosition, dataLength))
        ' Bytes 8 to 47 form 20 two-byte slots filled without reading the string, giving the same
        ' pair shape as the 16-bit word blocks that follow.
        For i = 0 To 19 Step 1
            dataArray(8 + (2 * i)) = &HAA    'address
            dataArray(9 + (2 * i)) = 0          'not used
        Next
        '//////////////////////////////////////////////////////////////////////////////////
        For i = 0 To 19 Step 1
            ' The third argument picks which repeated "0a:" value is read, 0 to 19, and each
            ' becomes a scaled 16-bit word at 48 + 2*i; for i = 3 the word lands in bytes 54 and
            ' 55.
            dataPosition = GetDataPosition(dataString, "0a:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            temp = CDbl(dataString.Substring(dataPosition, dataLength)) * 10
            dataArray(48 + (2 * i)) = CByte(temp And &HFF)
            dataArray(49 + (2 * i)) = CByte((temp And &HFF00) >> 8)
        Next
        For i = 0 To 19 Step 1
            dataPosition = GetDataPosition(dataString, "0b:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            temp = CDbl(dataString.Substring(dataPosition, dataLength)) * 10
            dataArray(88 + (2 * i)) = CByte(temp And &HFF)
            dataArray(89 + (2 * i)) = CByte((temp And &HFF00) >> 8)
        Next
        ' The layout repeats a 120-byte pattern three times: one 40-byte filler block followed by
        ' two 40-byte word blocks, starting at 8, 128 and 248.
        For i = 0 To 19 Step 1
            dataArray(128 + (2 * i)) = &HAA     'address
            dataArray(129 + (2 * i)) = 0         'not used
        Next
        For i = 0 To 19 Step 1
            dataPosition = GetDataPosition(dataString, "0c:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            temp = CDbl(dataString.Substring(dataPosition, dataLength)) * 10
            dataArray(168 + (2 * i)) = CByte(temp And &HFF)
            dataArray(169 + (2 * i)) = CByte((temp And &HFF00) >> 8)
        Next
        For i = 0 To 19 Step 1
            dataPosition = GetDataPosition(dataString, "0d:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            temp = CDbl(dataString.Substring(dataPosition, dataLength)) * 10
            dataArray(208 + (2 * i)) = CByte(temp And &HFF)
            dataArray(209 + (2 * i)) = CByte((temp And &HFF00) >> 8)
        Next
        For i = 0 To 19 Step 1
            dataArray(248 + (2 * i)) = &HAA      'address
            dataArray(249 + (2 * i)) = 0          'not used
        Next
        For i = 0 To 19 Step 1
            dataPosition = GetDataPosition(dataString, "0e:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            temp = CDbl(dataString.Substring(dataPosition, dataLength)) * 10
            dataArray(288 + (2 * i)) = CByte(temp And &HFF)
            dataArray(289 + (2 * i)) = CByte((temp And &HFF00) >> 8)
        Next
        For i = 0 To 19 Step 1
            dataPosition = GetDataPosition(dataString, "0f:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            temp = CDbl(dataString.Substring(dataPosition, dataLength)) * 10
            dataArray(328 + (2 * i)) = CByte(temp And &HFF)
            dataArray(329 + (2 * i)) = CByte((temp And &HFF00) >> 8)
        Next
        'generation adresses des textes descriptifs en EEPROM
        For i = 0 To 19 Step 1
            ' Entry i gets 20 + 10*i, from 20 for i = 0 up to 210 for i = 19, which still fits a
            ' Byte; the same series is written again at 428 and 488.
            dataArray(368 + i) = CByte(20 + 10 * i)
        Next
        For i = 0 To 19 Step 1
            dataPosition = GetDataPosition(dataString, "10:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            ' Same divide-by-100 rule as the single fields above, but with one byte per entry
            ' instead of a word, so 20 entries fill 388 to 407.
            dataArray(388 + i) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        Next
        For i = 0 To 19 Step 1
            dataPosition = GetDataPosition(dataString, "11:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            dataArray(408 + i) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        Next
        'générations adresses textes descriptifs en EEPROM
        For i = 0 To 19 Step 1
            dataArray(428 + i) = CByte(20 + 10 * i)
        Next
        'Pid_Kp
        For i = 0 To 19 Step 1
            dataPosition = GetDataPosition(dataString, "12:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            dataArray(448 + i) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        Next
        'Pid_Ti
        For i = 0 To 19 Step 1
            dataPosition = GetDataPosition(dataString, "13:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            dataArray(468 + i) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        Next
        For i = 0 To 19 Step 1
            dataArray(488 + i) = CByte(20 + 10 * i)
        Next
        'pointeurs RAZ affectés (0=debut)
        For i = 0 To 19 Step 1
            dataPosition = GetDataPosition(dataString, "14:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            dataArray(508 + i) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        Next
        For i = 0 To 19 Step 1
            dataPosition = GetDataPosition(dataString, "15:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            dataArray(528 + i) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        Next
        '//////////////////////////////////////////////////////////////////////////////////
        dataArray(548) = &H5
        dataPosition = GetDataPosition(dataString, "16:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        ' "16:" carries two values, read as occurrences 0 and 1 into 549 and 550; the byte at 548
        ' just before them is a constant, not taken from the string.
        dataArray(549) = CByte(dataString.Substring(dataPosition, dataLength))
        dataPosition = GetDataPosition(dataString, "16:", 1)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(550) = CByte(dataString.Substring(dataPosition, dataLength))
        dataPosition = GetDataPosition(dataString, "17:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(551) = CByte(dataString.Substring(dataPosition, dataLength))
        dataPosition = GetDataPosition(dataString, "18:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        ' CInt keeps this value unscaled and rounds fractional text half to even; the split below
        ' stores 1000 (&H3E8) as &HE8 then &H03.
        temp = CInt(dataString.Substring(dataPosition, dataLength))
        dataArray(552) = CByte(temp And &HFF)
        dataArray(553) = CByte((temp And &HFF00) >> 8)
        dataPosition = GetDataPosition(dataString, "19:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        temp = CInt(dataString.Substring(dataPosition, dataLength))
        dataArray(554) = CByte(temp And &HFF)
        dataArray(555) = CByte((temp And &HFF00) >> 8)
        'Cons_Dec
        For i = 0 To 7 Step 1
            ' From here the repeated tags come in blocks of 8 rather than 20; "1a:" values divided
            ' by 100 fill 556 to 563.
            dataPosition = GetDataPosition(dataString, "1a:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            dataArray(556 + i) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        Next
        'Ecran_CsnDec
        For i = 0 To 7 Step 1
            dataPosition = GetDataPosition(dataString, "1b:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            dataArray(564 + i) = CByte(dataString.Substring(dataPosition, dataLength))
        Next
        'Deviation
        dataPosition = GetDataPosition(dataString, "1c:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(572) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        'ConsEco
        dataPosition = GetDataPosition(dataString, "1d:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(573) = CByte(dataString.Substring(dataPosition, dataLength))
        dataPosition = GetDataPosition(dataString, "1e:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(574) = CByte(dataString.Substring(dataPosition, dataLength))
        dataPosition = GetDataPosition(dataString, "1f:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(575) = CByte(dataString.Substring(dataPosition, dataLength))
        dataPosition = GetDataPosition(dataString, "20:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(576) = CByte(dataString.Substring(dataPosition, dataLength))
        dataPosition = GetDataPosition(dataString, "21:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        ' And binds more loosely than *, so the product is converted to Long and masked to its low
        ' 8 bits before CByte: "2.5" gives 25, while "30.5" gives 305 And 255 = 49. These three
        ' fields therefore wrap instead of throwing as the unmasked conversions do.
        temp = CDbl(dataString.Substring(dataPosition, dataLength)) * 10 And &HFFL
        dataArray(577) = CByte(temp)
        dataPosition = GetDataPosition(dataString, "22:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        temp = CDbl(dataString.Substring(dataPosition, dataLength)) * 10 And &HFFL
        dataArray(578) = CByte(temp)
        dataPosition = GetDataPosition(dataString, "23:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        temp = CDbl(dataString.Substring(dataPosition, dataLength)) * 10 And &HFFL
        dataArray(579) = CByte(temp)
        dataPosition = GetDataPosition(dataString, "24:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        ' "24:" supplies four values: the first two, at 580 and 581, are divided by 100, and the
        ' last two, at 582 and 583, are stored unscaled.
        dataArray(580) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        dataPosition = GetDataPosition(dataString, "24:", 1)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(581) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        dataPosition = GetDataPosition(dataString, "24:", 2)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(582) = CByte(dataString.Substring(dataPosition, dataLength))
        dataPosition = GetDataPosition(dataString, "24:", 3)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(583) = CByte(dataString.Substring(dataPosition, dataLength))
        dataPosition = GetDataPosition(dataString, "25:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(584) = CByte(dataString.Substring(dataPosition, dataLength))
        '"ewGnexT"
        dataPosition = GetDataPosition(dataString, "26:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(585) = CByte(dataString.Substring(dataPosition, dataLength))
        '"ewTxCoefT"
        dataPosition = GetDataPosition(dataString, "27:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        temp = CInt(dataString.Substring(dataPosition, dataLength))
        dataArray(586) = CByte(temp And &HFF)
        dataArray(587) = CByte((temp And &HFF00) >> 8)
        '"ewTxOcc1"
        dataPosition = GetDataPosition(dataString, "28:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        temp = CInt(dataString.Substring(dataPosition, dataLength))
        dataArray(588) = CByte(temp And &HFF)
        dataArray(589) = CByte((temp And &HFF00) >> 8)
        '"ewMode_F_sct"
        dataPosition = GetDataPosition(dataString, "29:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(590) = CByte(dataString.Substring(dataPosition, dataLength))
        '"ewMode_I_Sct"
        dataPosition = GetDataPosition(dataString, "2a:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(591) = CByte(dataString.Substring(dataPosition, dataLength))
        dataArray(592) = &H2
        'UserNumber
        For i = 0 To 1 Step 1
            dataPosition = GetDataPosition(dataString, "2b:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            ' Occurrences 0 and 1 of "2b:" go to 593 and 594, between the constant at 592 and the
            ' zero written at 595.
            dataArray(593 + i) = CByte(dataString.Substring(dataPosition, dataLength)) 'SupvUserNumber
        Next
        dataArray(595) = 0
        'passwords
        For i = 0 To 6 Step 1
            ' Bytes 596 to 602 are all set to &H64 (decimal 100); no tag in the string feeds them.
            dataArray(596 + i) = &H64
        Next
        'Ecran_TypEn
        For i = 0 To 7 Step 1
            dataPosition = GetDataPosition(dataString, "2c:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            dataArray(603 + i) = CByte(dataString.Substring(dataPosition, dataLength))
        Next
        'Ecran_InputBase
        For i = 0 To 7 Step 1
            dataPosition = GetDataPosition(dataString, "2d:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            dataArray(611 + i) = CByte(dataString.Substring(dataPosition, dataLength))
        Next
        'Ecran_InCoMax
        For i = 0 To 7 Step 1
            ' Same 20 + 10*i series as the 20-entry blocks, but over 8 entries it runs from 20 to
            ' 90; the Integer result is narrowed to Byte by implicit conversion.
            dataArray(619 + i) = 20 + (10 * i)
        Next
        'Ecran_InCoMin
        For i = 0 To 7 Step 1
            dataPosition = GetDataPosition(dataString, "2e:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            dataArray(627 + i) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        Next
        For i = 0 To 7 Step 1
            dataPosition = GetDataPosition(dataString, "2f:", i)
            dataLength = GetDataLength(dataString, dataPosition)
            dataArray(635 + i) = CByte(CDbl(dataString.Substring(dataPosition, dataLength)) / 100)
        Next
        'Ecran_NbDecComp
        dataPosition = GetDataPosition(dataString, "30:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        ' The last two single-byte fields, at 643 and 644, are stored unscaled and close the
        ' image.
        dataArray(643) = CByte(dataString.Substring(dataPosition, dataLength))
        'Ecran_NbDecEx
        dataPosition = GetDataPosition(dataString, "31:", 0)
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(644) = CByte(dataString.Substring(dataPosition, dataLength))
        ' Assigned only after every byte has been written, so if a lookup, Substring or conversion
        ' throws, the exception reaches the caller with dataArray partly overwritten and
        ' dataArraySize unchanged. The value 645 is the last index written, 644, plus one.
        dataArraySize = 645
    End Sub

#End Region

End Module
