using System;
using System.Runtime.InteropServices;

namespace PISODIO_Ns
{
    /// <summary>
    /// P/Invoke layer over PISODIO.dll, the PISO digital I/O driver. Board numbers count within
    /// the card type of the last SearchCard; the functions return 0 on success.
    /// </summary>
    public class PISODIO
    {
        [DllImport("PISODIO.dll", EntryPoint = "PISODIO_DriverInit")]
        public static extern UInt16 DriverInit();

        [DllImport("PISODIO.dll", EntryPoint = "PISODIO_DriverClose")]
        public static extern void DriverClose();

        [DllImport("PISODIO.dll", EntryPoint = "PISODIO_SearchCard")]
        public static extern UInt16 SearchCard(out UInt16 wBoards, UInt32 dwPIOCardID);

        [DllImport("PISODIO.dll", EntryPoint = "PISODIO_GetConfigAddressSpace")]
        public static extern UInt16 GetConfigAddressSpace(UInt16 wBoardNo, out UInt32 wAddrBase, out UInt16 wIrqNo, out UInt16 wSubVendor,
                                                          out UInt16 wSubDevice, out UInt16 wSubAux, out UInt16 wSlotBus, out UInt16 wSlotDevice);

        [DllImport("PISODIO.dll", EntryPoint = "PISODIO_OutputByte")]
        public static extern void OutputByte(UInt32 wPortAddr, UInt16 bOutputValue);

        [DllImport("PISODIO.dll", EntryPoint = "PISODIO_IntResetCount")]
        public static extern UInt16 IntResetCount();

        /// <summary>
        /// The driver takes the event handle from hEvent and sets that event on each interrupt.
        /// </summary>
        [DllImport("PISODIO.dll", EntryPoint = "PISODIO_IntInstall")]
        public static extern UInt16 IntInstall(UInt16 wBoardNo, out UInt32 hEvent, UInt16 wInterruptSource, UInt16 wActiveMode);

        [DllImport("PISODIO.dll", EntryPoint = "PISODIO_IntGetCount")]
        public static extern UInt16 IntGetCount(out UInt32 dwIntCount);

        [DllImport("PISODIO.dll", EntryPoint = "PISODIO_IntRemove")]
        public static extern UInt16 IntRemove();
    }
}
