' Module-wide shared state: a byte buffer, an unsigned size value and two strings, visible to all
' code in the project.
Partial Module pdcivj23_mod
    ''' <summary>
    ''' An upper bound of 2048 gives 2049 bytes, indexed 0 to 2048.
    ''' </summary>
    Public dataArray(2048) As Byte
    Public dataArraySize As UInt32
    Public avrDataString As String
    Public avrEepDataString As String

End Module
