''' <summary>
''' Gives Visual Basic access to pcim512.dll through Declare statements and names the status codes
''' its functions return. Numeric types map directly, with Integer as 32 bits, Short or Int16 as 16
''' bits and Byte as 8 bits. Values come back from the driver through ByRef parameters. The form
''' uses these functions in one order: DriverInit and DetectBoards at start, then ReadBoardStatus,
''' OpenBoard, one SRAM call and CloseBoard for each click, and CloseAll at exit. The form compares
''' returns only against NoError.
''' </summary>
Module PCIM512
    ''' <summary>
    ''' Status codes in hex. The form treats any value other than NoError as failure and does not
    ''' tell the others apart.
    ''' </summary>
    Public Const NoError As Integer = &H0
    Public Const DriverOpenError As Integer = &H1
    Public Const DriverNoOpen As Integer = &H2
    Public Const GetDriverVersionError As Integer = &H3
    Public Const InstallIrqError As Integer = &H4
    Public Const ClearIntCountError As Integer = &H5
    Public Const GetIntCountError As Integer = &H6
    Public Const RegisterApcError As Integer = &H7
    Public Const RemoveIrqError As Integer = &H8
    Public Const FindBoardError As Integer = &H9
    Public Const ExceedBoardNumber As Integer = &HA
    Public Const ResetError As Integer = &HB
    Public Const IrqMaskError As Integer = &HC
    Public Const ActiveModeError As Integer = &HD
    Public Const GetACtiveFlagError As Integer = &HE
    Public Const ActiveFlagEndOfQueue As Integer = &HF
    Public Const BoardNoIsZero As Integer = &H10
    Public Const BoardNoExceedFindBoards As Integer = &H11

    Declare Function PCIM512_FloatSub Lib "pcim512.dll" (ByVal fA As Single, ByVal fB As Single) As Single
    Declare Function PCIM512_ShortSub Lib "pcim512.dll" (ByVal nA As Int16, ByVal nB As Int16) As Int16
    Declare Function PCIM512_IntSub Lib "pcim512.dll" (ByVal iA As Integer, ByVal iB As Integer) As Integer

    ''***************************************************
    'function declartions
    ''***************************************************
    Declare Function PCIM512_GetDllVersion Lib "pcim512.dll" () As Integer
    Declare Function PCIM512_DriverInit Lib "pcim512.dll" () As Integer
    Declare Function PCIM512_DetectBoards Lib "pcim512.dll" () As Integer
    ''' <summary>
    ''' Each ByRef Integer is passed as a pointer, so the DLL fills in all four identifiers. The
    ''' return value is the status.
    ''' </summary>
    Declare Function PCIM512_ReadBoardId Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByRef dwVendorId As Integer, ByRef dwDeviceId As Integer, ByRef dwSubVendorId As Integer, ByRef dwSubDeviceId As Integer) As Integer
    Declare Function PCIM512_ReadBoardExtId Lib "pcim512.dll" (ByVal dwBoardNo As Integer) As Integer
    ''' <summary>
    ''' The form always passes 0 as dwIntEnable.
    ''' </summary>
    Declare Function PCIM512_OpenBoard Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwIntEnable As Integer) As Integer
    Declare Function PCIM512_ReadBoardStatus Lib "pcim512.dll" (ByVal dwBoardNo As Integer) As Integer
    Declare Function PCIM512_CloseBoard Lib "pcim512.dll" (ByVal dwBoardNo As Integer) As Integer
    Declare Function PCIM512_CloseAll Lib "pcim512.dll" () As Integer
    Declare Function PCIM512_WriteSramByte Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwOffset As Integer, ByVal Data As Byte) As Integer
    ''' <summary>
    ''' The word write takes a full 32-bit Integer, so the caller must mask it to the low 16 bits
    ''' itself. The form does this with And &amp;HFFFF.
    ''' </summary>
    Declare Function PCIM512_WriteSramWord Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwOffset As Integer, ByVal Data As Integer) As Integer
    Declare Function PCIM512_WriteSramDword Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwOffset As Integer, ByVal Data As Integer) As Integer
    ''' <summary>
    ''' ByRef lets the DLL store the value read into the caller's variable. The return value carries
    ''' only the status.
    ''' </summary>
    Declare Function PCIM512_ReadSramByte Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwOffset As Integer, ByRef Data As Byte) As Integer
    ''' <summary>
    ''' The word read returns a signed Short, so SRAM words of 8000 hex or above arrive as negative
    ''' numbers.
    ''' </summary>
    Declare Function PCIM512_ReadSramWord Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwOffset As Integer, ByRef Data As Short) As Integer
    Declare Function PCIM512_ReadSramDword Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwOffset As Integer, ByRef Data As Integer) As Integer
    Declare Function PCIM512_WriteToDo Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal Data As Integer) As Integer
    Declare Function PCIM512_ReadFromDi Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByRef Data As Integer) As Integer
    Declare Function PCIM512_ReadBoardVersion Lib "pcim512.dll" (ByVal dwBoardNo As Integer) As Integer

End Module
