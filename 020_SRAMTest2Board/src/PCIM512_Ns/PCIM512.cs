using System;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Runtime.InteropServices;

namespace PCIM512_Ns
{
    /// <summary>
    /// Thin P/Invoke layer over pcim512.dll: every member is a constant or an extern, so there is
    /// no state here and nothing is checked before the native call. The DLL must be on the process
    /// search path or the first call throws DllNotFoundException.
    /// </summary>
    public class PCIM512
    {
       
        /// <summary>
        /// DLL Initial Error Code List
        /// </summary>
        
        public const int NoError = 0;                  // Function Run OK
        /// <summary>
        /// These values mirror the native library's return codes; keep them numerically identical,
        /// since callers compare the int returned by the externs against them. NoError (0) is the
        /// only success value listed.
        /// </summary>
        public const int DriverOpenError = 1;          // Open Driver Error
        public const int DriverNoOpen = 2;             // Driver No Open.
        public const int GetDriverVersionError = 3;    // Get Driver Version Error
        public const int InstallIrqError = 4;          // Install Interrupt Error
        public const int ClearIntCountError = 5;       // Clear Interrupt Count Error
        public const int GetIntCountError = 6;         // Get Interrupt Count Error
        public const int RegisterApcError = 7;         // Register CallBack Function Error
        public const int RemoveIrqError = 8;           // Remove Interrupt Service Error
        public const int FindBoardError = 9;           // Find Board Error
        public const int ExceedBoardNumber = 10;       // Board No Exceeds Board Number
        public const int ResetError = 11;              // Reset Board Error
        public const int IrqMaskError = 12;            // Irq Enable/Disable Error
        public const int ActiveModeError = 13;         // Active flag Mode Error
        public const int GetACtiveFlagError = 14;      // Get Active flag Error
        public const int ActiveFlagEndOfQueue = 15;    // Active flag End Of Queue   
        /// <summary>
        /// Board numbers appear to start at 1: a board number of 0 has its own code, separate from
        /// a number beyond the boards found (17).
        /// </summary>
        public const int BoardNoIsZero = 16;           // Board Nomber is 0
        public const int BoardNoExceedFindBoards = 17; // Board No Exceeds Found Boards

        /// <summary>
        /// DLL Function
        /// </summary>

        [DllImport("pcim512.dll", EntryPoint = "PCIM512_FloatSub")]
        public static extern float FloatSub(float fA, float fB);

        /// <summary>
        /// short and int map to 16- and 32-bit native integers; the marshaller does no overflow
        /// check, so results wrap as the native code computes them.
        /// </summary>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_ShortSub")]
        public static extern short ShortSub(short nA, short nB);

        [DllImport("pcim512.dll", EntryPoint = "PCIM512_IntSub")]
        public static extern int IntSub(int iA, int iB);


        /// <summary>
        /// C Function
        /// </summary>

        /// <summary>
        /// Driver Operate Function
        /// </summary>

        /// <summary>
        /// PCIM512_GetDllVersion Function use to get Dll Version num
        /// </summary>
        /// <returns> Version num
        /// </returns>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_GetDllVersion")]
        public static extern int GetDllVersion();

        /// <summary>
        /// PCIM512_DriverInit Function use to open driver file
        /// </summary>
        /// <returns> Initial state
        /// </returns>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_DriverInit")]
        public static extern int DriverInit();

        /// <summary>
        /// PCIM512_DetectBoards Function use to detecet PCIM boards
        /// </summary>
        /// <returns> dwBoards
        /// Boards number
        /// </returns>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_DetectBoards")]
        public static extern int DetectBoards();

        /// <summary>
        /// PCIM512_ReadBoardId Function use to Read PCIM512 Id
        /// </summary>
        /// <param name="dwBoardNo">Boards No</param>
        /// <param name="dwVendorId">Board's Vendor Id</param>
        /// <param name="dwDeviceId">Board's Device Id</param>
        /// <param name="dwSubVendorId">Board's Sub Vendor Id</param>
        /// <param name="dwSubDeviceId">Board's Sub Device Id</param>
        /// <returns>
        /// Initial state
        /// </returns>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_ReadBoardId")]
        public static extern int ReadBoardId(int dwBoardNo,
                                                out int dwVendorId,
                                                out int dwDeviceId,
                                                out int dwSubVendorId,
                                                out int dwSubDeviceId);

        /// <summary>
        /// PCIM512_ReadBoardExtId Function use to Read PCIM512 System ExtId
        /// </summary>
        /// <param name="dwBoardNo">Board's No</param>
        /// <returns>
        /// Initial state
        /// </returns>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_ReadBoardExtId")]
        public static extern int ReadBoardExtId(int dwBoardNo);

        /// <summary>
        /// PCIM512_OpenBoard Function use to Open PCIM512
        /// </summary>
        /// <param name="dwBoardNo">Board No</param>
        /// <param name="dwIntEnable">Enable or Disable Interrupt new Version don't use this parameter</param>
        /// <returns>
        /// Initial state
        /// </returns>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_OpenBoard")]
        public static extern int OpenBoard(int dwBoardNo, int dwIntEnable);

        /// <summary>
        /// PCIM512_ReadBoardStatus Function Read PCIM512 board status
        /// </summary>
        /// <param name="dwBoardNo">Board No</param>
        /// <returns>0 LocalInitState Bit 0 status
        ///          1 RunStatus       Bit 1存取状态
        ///          1 PwmStatus       Bit 6PWM输出状态
        ///          1 InitState       Bit 7EEPROM初始化状态
        /// </returns>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_ReadBoardStatus")]
        public static extern int ReadBoardStatus(int dwBoardNo);

        /// <summary>
        /// PCIM512_CloseBoard Function use to CloseBoard
        /// </summary>
        /// <param name="dwBoardNo">Board No</param>
        /// <returns>
        /// Initial state
        /// </returns>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_CloseBoard")]
        public static extern int CloseBoard(int dwBoardNo);

        /// <summary>
        /// PCIM512_CloseAll Function use to exit this application
        /// </summary>
        /// <returns>
        /// Initial state
        /// </returns>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_CloseAll")]
        public static extern int CloseAll();


        /// <summary>
        /// SRAM Memory Operate Function
        /// </summary>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_WriteSramByte")]
        public static extern int WriteSramByte(int dwBoardNo, int dwOffset, byte Data);

        /// <summary>
        /// Word and Dword writes pass the value as signed short or int. To write 0xFFFF, pass
        /// unchecked((short)0xFFFF), which is -1; the bit pattern is what reaches the card.
        /// </summary>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_WriteSramWord")]
        public static extern int WriteSramWord(int dwBoardNo, int dwOffset, short Data);

        /// <summary>
        /// dwOffset is passed unchanged; any alignment or range limit for word and dword access is
        /// left to the native side.
        /// </summary>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_WriteSramDword")]
        public static extern int WriteSramDword(int dwBoardNo, int dwOffset, int Data);

        /// <summary>
        /// The out parameter is only meaningful when the return value is NoError. On failure it
        /// holds whatever the marshaller leaves, so check the code first.
        /// </summary>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_ReadSramByte")]
        public static extern int ReadSramByte(int dwBoardNo, int dwOffset, out byte Data);

        /// <summary>
        /// A word read of 0x8000 or above comes back negative in a short. Mask with &amp; 0xFFFF to
        /// get the unsigned value.
        /// </summary>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_ReadSramWord")]
        public static extern int ReadSramWord(int dwBoardNo, int dwOffset, out short Data);

        /// <summary>
        /// An int dword read of 0x80000000 or above also comes back negative; cast it to uint for
        /// the raw value.
        /// </summary>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_ReadSramDword")]
        public static extern int ReadSramDword(int dwBoardNo, int dwOffset, out int Data);


        /// <summary>
        /// IO Operate Function
        /// </summary>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_WriteToDo")]
        public static extern int WriteToDo(int dwBoardNo, short Data);

        /// <summary>
        /// Data holds the digital input bits in a signed short. Test single bits with masks instead
        /// of comparing numerically, because bit 15 makes the value negative.
        /// </summary>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_ReadFromDi")]
        public static extern int ReadFromDi(int dwBoardNo, out short Data);


        /// <summary>
        /// Unlike the other calls, this one returns a value rather than a status code, so an error
        /// code and a real version number can't be told apart from the return value alone.
        /// </summary>
        [DllImport("pcim512.dll", EntryPoint = "PCIM512_ReadBoardVersion")]
        public static extern int ReadBoardVersion(int dwBoardNo);
    }
}
