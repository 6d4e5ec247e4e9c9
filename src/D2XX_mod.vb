''' <summary>
''' Declares entry points of the FTDI D2XX driver DLL, along with the enums and flag constants
''' passed to them. Every function returns FT_STATUS, where 0 means success. Handles are passed as
''' 32-bit Integers, obtained from FT_Open or FT_OpenEx and passed to every later call. Several
''' entry points are declared twice with different buffer types, and VB picks the overload from the
''' argument type at each call site.
''' </summary>
Module D2XX_mod

#Region "Enums"
    ''' <summary>
    ''' The members hold the literal bit rate given to FT_SetBaudRate, not a divisor or code.
    ''' </summary>
    Public Enum FT_BAUD As Integer
        FT_BAUD_300 = 300

        FT_BAUD_600 = 600

        FT_BAUD_1200 = 1200

        FT_BAUD_2400 = 2400

        FT_BAUD_4800 = 4800

        FT_BAUD_9600 = 9600

        FT_BAUD_14400 = 14400

        FT_BAUD_19200 = 19200

        FT_BAUD_38400 = 38400

        FT_BAUD_57600 = 57600

        FT_BAUD_115200 = 115200

        FT_BAUD_230400 = 230400

        FT_BAUD_460800 = 460800

        FT_BAUD_921600 = 921600
    End Enum

    ''' <summary>
    ''' Word length in bits, passed as one byte.
    ''' </summary>
    Public Enum FT_BITS As Byte
        FT_BITS_8 = 8

        FT_BITS_7 = 7

        FT_BITS_6 = 6

        FT_BITS_5 = 5
    End Enum

    ''' <summary>
    ''' Each mode is a separate bit from bit 8 upward (256, 512, 1024), with 0 meaning no flow
    ''' control.
    ''' </summary>
    Public Enum FT_FLOW As Short
        FT_FLOW_NONE = 0

        FT_FLOW_RTS_CTS = 256

        FT_FLOW_DTR_DSR = 512

        FT_FLOW_XON_XOFF = 1024
    End Enum

    ''' <summary>
    ''' Numeric parity codes from 0 to 4 as the driver expects them. AVR_FT_Connect uses EVEN (2).
    ''' </summary>
    Public Enum FT_PARITY As Byte
        FT_PARITY_NONE = 0

        FT_PARITY_ODD = 1

        FT_PARITY_EVEN = 2

        FT_PARITY_MARK = 3

        FT_PARITY_SPACE = 4
    End Enum

    ''' <summary>
    ''' Bit flags that can be Or-ed, so 3 clears both the receive and transmit queues. FT_Purge
    ''' takes the mask as Integer.
    ''' </summary>
    Public Enum FT_PURGE_ As Byte
        FT_PURGE_RX = 1

        FT_PURGE_TX = 2
    End Enum

    ''' <summary>
    ''' Only FT_OK has an explicit value. The rest count up from it, so FT_INVALID_HANDLE is 1,
    ''' FT_IO_ERROR is 4 and FT_OTHER_ERROR is 17.
    ''' </summary>
    Public Enum FT_STATUS As Integer
        FT_OK = 0

        FT_INVALID_HANDLE

        FT_DEVICE_NOT_FOUND

        FT_DEVICE_NOT_OPENED

        FT_IO_ERROR

        FT_INSUFFICIENT_RESOURCES

        FT_INVALID_PARAMETER

        FT_INVALID_BAUD_RATE

        FT_DEVICE_NOT_OPENED_FOR_ERASE

        FT_DEVICE_NOT_OPENED_FOR_WRITE

        FT_FAILED_TO_WRITE_DEVICE

        FT_EEPROM_READ_FAILED

        FT_EEPROM_WRITE_FAILED

        FT_EEPROM_ERASE_FAILED

        FT_EEPROM_NOT_PRESENT

        FT_EEPROM_NOT_PROGRAMMED

        FT_INVALID_ARGS

        FT_OTHER_ERROR
    End Enum

    ''' <summary>
    ''' These are driver codes, not counts: one stop bit is 0, one and a half is 1 and two is 2.
    ''' </summary>
    Public Enum FT_STOP As Byte
        FT_STOP_BITS_1 = 0

        FT_STOP_BITS_1_5 = 1

        FT_STOP_BITS_2 = 2
    End Enum
#End Region

#Region "Constant Declarations"
    ''' <summary>
    ''' Selects how FT_OpenEx interprets its byte-array argument.
    ''' </summary>
    Public Const FT_OPEN_BY_SERIAL_NUMBER As Int32 = 1

    Public Const FT_OPEN_BY_DESCRIPTION As Integer = 2

    ''' <summary>
    ''' As a signed Integer, &amp;H80000000 is -2147483648, which sets only the top bit.
    ''' </summary>
    Public Const FT_LIST_NUMBER_ONLY As Integer = &H80000000

    Public Const FT_LIST_BY_INDEX As Integer = &H40000000

    Public Const FT_LIST_ALL As Integer = &H20000000

    ''' <summary>
    ''' Combines the three listing flags into &amp;HE0000000, the top three bits.
    ''' </summary>
    Public Const FT_LIST_MASK As Integer = (FT_LIST_NUMBER_ONLY Or FT_LIST_BY_INDEX Or FT_LIST_ALL)

    ''' <summary>
    ''' Event mask bits for FT_SetEventNotification. Received data is 1 and a modem-status change is
    ''' 2.
    ''' </summary>
    Public Const FT_EVENT_RXCHAR As Integer = 1

    Public Const FT_EVENT_MODEM_STATUS As Integer = 2

#End Region

#Region "Function Declarations"
    ''' <summary>
    ''' This overload takes the first argument ByRef Integer so the driver can write a number, such
    ''' as a device count, into it.
    ''' </summary>
    Declare Function FT_ListDevices Lib "FTD2XX.DLL" (ByRef pArg1 As Integer, ByVal pArg2 As Integer, ByVal Flags As Integer) As FT_STATUS

    ''' <summary>
    ''' This overload passes a byte array to receive text from the driver.
    ''' </summary>
    Declare Function FT_ListDevices Lib "FTD2XX.DLL" (ByVal pArg1 As Integer, ByVal pArg2() As Byte, ByVal Flags As Integer) As FT_STATUS

    ''' <summary>
    ''' Device index 0 is the first enumerated adapter. The new handle comes back through pHandle.
    ''' </summary>
    Declare Function FT_Open Lib "FTD2XX.DLL" (ByVal deviceNumber As Integer, ByRef pHandle As Integer) As FT_STATUS

    Declare Function FT_OpenEx Lib "FTD2XX.DLL" (ByVal pArg1() As Byte, ByVal Flags As Integer, ByRef pHandle As Integer) As FT_STATUS

    Declare Function FT_Close Lib "FTD2XX.DLL" (ByVal pHandle As Integer) As FT_STATUS

    Declare Function FT_Read Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal lpBuffer As String, ByVal nBufferSize As Integer, ByRef lpBytesReturned As Integer) As FT_STATUS

    ''' <summary>
    ''' LPStr keeps Mono from copying the string back, which throws for characters of Chr(128..255).
    ''' </summary>
    Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpBuffer As String, ByVal nBufferSize As Integer, ByRef lpBytesWritten As Integer) As FT_STATUS

    ''' <summary>
    ''' The byte-array read overload. AVRcommand_mod calls this one, because rxData is a Byte array.
    ''' </summary>
    Declare Function FT_Read Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal lpBuffer() As Byte, ByVal nBufferSize As Integer, ByRef lpBytesReturned As Integer) As FT_STATUS

    ''' <summary>
    ''' The byte-array write overload. AVRcommand_mod calls the string overload instead.
    ''' </summary>
    Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal lpBuffer() As Byte, ByVal nBufferSize As Integer, ByRef lpBytesWritten As Integer) As FT_STATUS

    Declare Function FT_SetBaudRate Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal BaudRate As Integer) As FT_STATUS

    Declare Function FT_SetDataCharacteristics Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal WordLength As FT_BITS, ByVal StopBits As FT_STOP, ByVal Parity As FT_PARITY) As FT_STATUS

    Declare Function FT_SetFlowControl Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal FlowControl As FT_FLOW, ByVal XonChar As Byte, ByVal XoffChar As Byte) As FT_STATUS

    Declare Function FT_ResetDevice Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

    Declare Function FT_SetDtr Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

    Declare Function FT_ClrDtr Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

    Declare Function FT_SetRts Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

    Declare Function FT_ClrRts Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

    ''' <summary>
    ''' AVR_GetCTS reads bit 4 of the returned status as the CTS line.
    ''' </summary>
    Declare Function FT_GetModemStatus Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByRef pModemStatus As Long) As FT_STATUS

    Declare Function FT_SetChars Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal EventChar As Byte, ByVal EventCharEnabled As Byte, ByVal ErrorChar As Byte, ByVal ErrorCharEnabled As Byte) As FT_STATUS

    Declare Function FT_Purge Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal Mask As Integer) As FT_STATUS

    ''' <summary>
    ''' Both timeouts are in milliseconds. AVRcommand_mod sets 2000 for reads and 0 for writes
    ''' before each read.
    ''' </summary>
    Declare Function FT_SetTimeouts Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal ReadTimeout As Integer, ByVal WriteTimeout As Integer) As FT_STATUS

    ''' <summary>
    ''' Reports how many received bytes are waiting to be read.
    ''' </summary>
    Declare Function FT_GetQueueStatus Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByRef dwRxBytes As Integer) As FT_STATUS

    Declare Function FT_SetEventNotification Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal Mask As Integer, ByVal Param As Integer) As FT_STATUS

    Declare Function FT_GetEventStatus Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByRef dwEventsDWord As Integer) As FT_STATUS

    Declare Function FT_GetStatus Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByRef dwRxBytes As Integer, ByRef dwTxBytes As Integer, ByRef dwEventDWord As Integer) As FT_STATUS

    Declare Function FT_SetBreakOn Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

    Declare Function FT_SetBreakOff Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

#End Region

End Module
