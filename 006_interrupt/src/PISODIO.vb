Module PISODIO
    ''' <summary>
    ''' PISO digital I/O driver calls. Board numbers count within the card type of the last
    ''' SearchCard; the functions return 0 on success.
    ''' </summary>
    Declare Function PISODIO_DriverInit Lib "PISODIO.dll" () As Short
    Declare Sub PISODIO_DriverClose Lib "PISODIO.dll" ()
    Declare Function PISODIO_SearchCard Lib "PISODIO.dll" (ByRef wBoards As Short, ByVal dwPIOCardID As Integer) As Short
    Declare Function PISODIO_GetConfigAddressSpace Lib "PISODIO.dll" (ByVal wBoardNo As Short, ByRef wAddrBase As Integer, ByRef wIrqNo As Short, ByRef wSubVendor As Short, ByRef wSubDevice As Short, ByRef wSubAux As Short, ByRef wSlotBus As Short, ByRef wSlotDevice As Short) As Short
    Declare Sub PISODIO_OutputByte Lib "PISODIO.dll" (ByVal wPortAddr As Integer, ByVal bOutputValue As Short)
    Declare Function PISODIO_InputByte Lib "PISODIO.dll" (ByVal wPortAddr As Integer) As Short
    Declare Function PISODIO_IntResetCount Lib "PISODIO.dll" () As Short
    ''' <summary>
    ''' The driver takes the event handle from hEvent and sets that event on each interrupt.
    ''' </summary>
    Declare Function PISODIO_IntInstall Lib "PISODIO.dll" (ByVal wBoardNo As Short, ByRef hEvent As Integer, ByVal wInterruptSource As Short, ByVal wActiveMode As Short) As Short
    Declare Function PISODIO_IntGetCount Lib "PISODIO.dll" (ByRef dwIntCount As Integer) As Short
    Declare Function PISODIO_IntRemove Lib "PISODIO.dll" () As Short
End Module
