using System;
using System.Runtime.InteropServices;

namespace p180x_Ns
{
    /// <summary>
    /// P/Invoke layer over P180X.dll, the PCI-180X driver. Every call but DriverInit works on the
    /// board chosen by the last ActiveBoard; all return 0 on success.
    /// </summary>
    public class P180X
    {
        /// <summary>
        /// Driver Operate Function
        /// </summary>
        [DllImport("P180X.dll", EntryPoint = "P180X_DriverInit")]
        public static extern short DriverInit(out short TotalBoard);

        [DllImport("P180X.dll", EntryPoint = "P180X_DriverClose")]
        public static extern short DriverClose();

        [DllImport("P180X.dll", EntryPoint = "P180X_ActiveBoard")]
        public static extern short ActiveBoard(short BoardNo);

        /// <summary>
        /// A/D polling: config is the range index, plus 16 on the H cards.
        /// </summary>
        [DllImport("P180X.dll", EntryPoint = "P180X_SetChannelConfig")]
        public static extern short SetChannelConfig(short Channel, short Config);

        [DllImport("P180X.dll", EntryPoint = "P180X_DelayUs")]
        public static extern short DelayUs(short Us);

        [DllImport("P180X.dll", EntryPoint = "P180X_AdsPolling")]
        public static extern short AdsPolling(float[] Buffer, short Count);

        /// <summary>
        /// Continuous capture on card slot 0 and 1: status and config hold 32 channels each.
        /// </summary>
        [DllImport("P180X.dll", EntryPoint = "P180X_Card0_StartScan")]
        public static extern short Card0_StartScan(short SampleRate, short[] ChannelStatus, short[] ChannelConfig, short Count);

        [DllImport("P180X.dll", EntryPoint = "P180X_Card0_ReadStatus")]
        public static extern short Card0_ReadStatus(short[] RawBuffer, short[] WaveBuffer, out int Taken, out int Remaining, out short Status);

        [DllImport("P180X.dll", EntryPoint = "P180X_Card0_Stop")]
        public static extern short Card0_Stop();

        [DllImport("P180X.dll", EntryPoint = "P180X_Card1_StartScan")]
        public static extern short Card1_StartScan(short SampleRate, short[] ChannelStatus, short[] ChannelConfig, short Count);

        [DllImport("P180X.dll", EntryPoint = "P180X_Card1_ReadStatus")]
        public static extern short Card1_ReadStatus(short[] RawBuffer, short[] WaveBuffer, out int Taken, out int Remaining, out short Status);

        [DllImport("P180X.dll", EntryPoint = "P180X_Card1_Stop")]
        public static extern short Card1_Stop();

        /// <summary>
        /// Function A: both boards' scans at once.
        /// </summary>
        [DllImport("P180X.dll", EntryPoint = "P180X_FunA_Start")]
        public static extern short FunA_Start(short SampleRate0, short[] ChannelStatus0, short[] ChannelConfig0, short[] Buffer0, int Count0,
                                              short SampleRate1, short[] ChannelStatus1, short[] ChannelConfig1, short[] Buffer1, int Count1, short Priority);

        [DllImport("P180X.dll", EntryPoint = "P180X_FunA_ReadStatus")]
        public static extern short FunA_ReadStatus();

        [DllImport("P180X.dll", EntryPoint = "P180X_FunA_Stop")]
        public static extern short FunA_Stop();

        /// <summary>
        /// M functions: D/A 0 plays a wave while A/D reads it back.
        /// </summary>
        [DllImport("P180X.dll", EntryPoint = "P180X_M_FUN_1")]
        public static extern short M_FUN_1(short DaFrequency, short DaWave, short DaAmplitude, short AdClock, short AdNumber, short AdConfig, float[] AdBuffer, float LowAlarm, float HighAlarm);

        [DllImport("P180X.dll", EntryPoint = "P180X_M_FUN_2")]
        public static extern short M_FUN_2(short DaNumber, short DaWave, short[] DaBuffer, short AdClock, short AdNumber, short AdConfig, short[] AdBuffer);

        [DllImport("P180X.dll", EntryPoint = "P180X_M_FUN_3")]
        public static extern short M_FUN_3(short DaFrequency, short DaWave, short DaAmplitude, short AdClock, short AdNumber, short[] ChannelStatus, short[] ChannelConfig, float[] AdBuffer, float LowAlarm, float HighAlarm);

        /// <summary>
        /// MagicScan: the driver keeps the address that SaveScan is given and fills it in StartScan.
        /// </summary>
        [DllImport("P180X.dll", EntryPoint = "P180X_ClearScan")]
        public static extern short ClearScan();

        [DllImport("P180X.dll", EntryPoint = "P180X_AddToScan")]
        public static extern short AddToScan(short Channel, short Config, short Average, short LowAlarm, short HighAlarm, short AlarmType);

        [DllImport("P180X.dll", EntryPoint = "P180X_SaveScan")]
        public static extern short SaveScan(short Slot, out short Buffer);

        [DllImport("P180X.dll", EntryPoint = "P180X_StartScan")]
        public static extern short StartScan(short SampleRate, int Count, short Priority);

        [DllImport("P180X.dll", EntryPoint = "P180X_StartScanPreTrg")]
        public static extern short StartScanPreTrg(short SampleRate, int Count, short Priority);

        [DllImport("P180X.dll", EntryPoint = "P180X_ReadScanStatus")]
        public static extern short ReadScanStatus(out short Status, out short LowAlarm, out short HighAlarm);

        [DllImport("P180X.dll", EntryPoint = "P180X_StopMagicScan")]
        public static extern short StopMagicScan();
    }
}
