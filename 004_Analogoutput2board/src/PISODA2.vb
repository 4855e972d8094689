Module PISODA2
    ''' <summary>
    ''' PISO-DA2 driver calls. Boards are numbered from 0 and every call returns 0 on success.
    ''' </summary>
    Declare Function PISODA_TotalBoard Lib "PISODA2.dll" () As Short
    Declare Function PISODA_ActiveBoard Lib "PISODA2.dll" (ByVal BoardNo As Integer) As Short
    Declare Function PISODA_CloseBoard Lib "PISODA2.dll" (ByVal BoardNo As Integer) As Short
    ''' <summary>
    ''' Channel 1's jumpers in bits 0 to 2, channel 2's in bits 3 to 5.
    ''' </summary>
    Declare Function PISODA_ReadJumper Lib "PISODA2.dll" (ByVal BoardNo As Integer, ByRef Jumper As Byte) As Short
    ''' <summary>
    ''' OutputType is 0 for volts and 1 for mA.
    ''' </summary>
    Declare Function PISODA_DA Lib "PISODA2.dll" (ByVal BoardNo As Integer, ByVal Channel As Integer, ByVal OutputType As Integer, ByVal Value As Single) As Short
    ''' <summary>
    ''' Data is the first of 64 words: the driver reads or fills all 64 from there.
    ''' </summary>
    Declare Function PISODA_ReadEEP Lib "PISODA2.dll" (ByVal BoardNo As Integer, ByRef Data As Short) As Short
    Declare Function PISODA_WriteEEP Lib "PISODA2.dll" (ByVal BoardNo As Integer, ByRef Data As Short) As Short
End Module
