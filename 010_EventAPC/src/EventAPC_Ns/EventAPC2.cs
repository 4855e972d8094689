using System;
using System.Runtime.InteropServices;

namespace EventAPC_Ns
{
    /// <summary>
    /// P/Invoke layer over EventAPC2.dll: RegisterApcFunc makes an event, returns its handle and
    /// runs the callback on the driver's thread each time that event is set.
    /// </summary>
    public class EventAPC2
    {
        public delegate void ApcCallback(int Param);

        [DllImport("EventAPC2.dll", EntryPoint = "RegisterApcFunc")]
        public static extern int RegisterApcFunc(out UInt32 hEvent, ApcCallback FuncAddr, int Param);

        [DllImport("EventAPC2.dll", EntryPoint = "RemoveApcFunc")]
        public static extern int RemoveApcFunc(out UInt32 hEvent);
    }
}
