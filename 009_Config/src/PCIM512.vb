''' <summary>
''' Declares the entry points of pcim512.dll so that VB code can call them directly, and gives names
''' to the numeric codes 0 through 17. Each function returns an Integer. Functions that produce more
''' than one value, or that read data, hand it back through ByRef parameters the DLL fills in. Most
''' calls after the initial ones take a board number as their first argument.
''' </summary>
Module PCIM512
    ''' <summary>
    ''' Named codes 0 to 15 cover driver, interrupt, board-search and active-mode failures, with
    ''' NoError as 0, so a returned Integer can be compared by name.
    ''' </summary>
    Public Const NoError As Integer = 0
    Public Const DriverOpenError As Integer = 1
    Public Const DriverNoOpen As Integer = 2
    Public Const GetDriverVersionError As Integer = 3
    Public Const InstallIrqError As Integer = 4
    Public Const ClearIntCountError As Integer = 5
    Public Const GetIntCountError As Integer = 6
    Public Const RegisterApcError As Integer = 7
    Public Const RemoveIrqError As Integer = 8
    Public Const FindBoardError As Integer = 9
    Public Const ExceedBoardNumber As Integer = 10
    Public Const ResetError As Integer = 11
    Public Const IrqMaskError As Integer = 12
    Public Const ActiveModeError As Integer = 13
    Public Const GetACtiveFlagError As Integer = 14
    Public Const ActiveFlagEndOfQueue As Integer = 15

    Public Const BoardNoIsZero As Integer = 16
    Public Const BoardNoExceedFindBoards As Integer = 17

    ''' <summary>
    ''' The arguments pass by value with matching widths: Single is a 32-bit float, Short is 16 bits
    ''' and Integer is 32 bits.
    ''' </summary>
    Public Declare Function PCIM512_FloatSub Lib "pcim512.dll" (ByVal fA As Single, ByVal fB As Single) As Single
    Public Declare Function PCIM512_ShortSub Lib "pcim512.dll" (ByVal nA As Short, ByVal nB As Short) As Short
    Public Declare Function PCIM512_IntSub Lib "pcim512.dll" (ByVal iA As Integer, ByVal iB As Integer) As Integer

    Public Declare Function PCIM512_GetDllVersion Lib "pcim512.dll" () As Integer
    Public Declare Function PCIM512_DriverInit Lib "pcim512.dll" () As Integer
    Public Declare Function PCIM512_DetectBoards Lib "pcim512.dll" () As Integer
    ''' <summary>
    ''' The four ByRef Integers are passed as pointers, so the caller supplies variables that the
    ''' DLL overwrites with the vendor, device, subsystem vendor and subsystem device IDs.
    ''' </summary>
    Public Declare Function PCIM512_ReadBoardId Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByRef dwVendorId As Integer, ByRef dwDeviceId As Integer, ByRef dwSubVendorId As Integer, ByRef dwSubDeviceId As Integer) As Integer
    Public Declare Function PCIM512_ReadBoardExtId Lib "pcim512.dll" (ByVal dwBoardNo As Integer) As Integer
    Public Declare Function PCIM512_OpenBoard Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwIntEnable As Integer) As Integer
    Public Declare Function PCIM512_ReadBoardStatus Lib "pcim512.dll" (ByVal dwBoardNo As Integer) As Integer
    Public Declare Function PCIM512_CloseBoard Lib "pcim512.dll" (ByVal dwBoardNo As Integer) As Integer
    Public Declare Function PCIM512_CloseAll Lib "pcim512.dll" () As Integer

    ''' <summary>
    ''' The Byte, Short and Integer variants access 8, 16 and 32 bits at dwOffset. The Read variants
    ''' return the value through ByRef Data.
    ''' </summary>
    Public Declare Function PCIM512_WriteSramByte Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwOffset As Integer, ByVal Data As Byte) As Integer
    Public Declare Function PCIM512_WriteSramWord Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwOffset As Integer, ByVal Data As Short) As Integer
    Public Declare Function PCIM512_WriteSramDword Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwOffset As Integer, ByVal Data As Integer) As Integer
    Public Declare Function PCIM512_ReadSramByte Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwOffset As Integer, ByRef Data As Byte) As Integer
    Public Declare Function PCIM512_ReadSramWord Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwOffset As Integer, ByRef Data As Short) As Integer
    Public Declare Function PCIM512_ReadSramDword Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal dwOffset As Integer, ByRef Data As Integer) As Integer
    ''' <summary>
    ''' Short is signed, so a 16-bit pattern with the top bit set reads as negative. For example,
    ''' &amp;HFFFF arrives as -1 and all-ones must be written as -1.
    ''' </summary>
    Public Declare Function PCIM512_WriteToDo Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByVal Data As Short) As Integer
    Public Declare Function PCIM512_ReadFromDi Lib "pcim512.dll" (ByVal dwBoardNo As Integer, ByRef Data As Short) As Integer

    Public Declare Function PCIM512_ReadBoardVersion Lib "pcim512.dll" (ByVal dwBoardNo As Integer) As Integer
End Module
