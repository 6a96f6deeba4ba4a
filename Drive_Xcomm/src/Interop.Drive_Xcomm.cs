/*
 * Declares two value types whose field order, field types and 2-byte packing fix every byte
 * offset, so native code reading a type-library record can share the same memory. AccessStatus is
 * 41 signed 16-bit fields followed by one unsigned byte, and Flag is sixteen signed 16-bit fields.
 * Both types hold only fields, with no methods or shared state. Reordering, inserting or retyping
 * any field shifts every later offset and breaks the layout the native side expects.
 */
using System;
using System.Runtime.InteropServices;
using System.Security;

namespace Drive_Xcomm
{
#pragma warning disable 1591

    // Generated from typelib signature

    [StructLayout(LayoutKind.Sequential, Pack = 2), Guid("78DC761C-91CA-44D6-A79E-7F55A2C04E0A")]
    public struct AccessStatus
    {
		/// <summary>
		/// Layout starts at offset 0 and each Int16 takes two bytes, so Input n sits at offset 2 ×
		/// (n − 1): for example, Input10 is at 18.
		/// </summary>
		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Input1;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Input2;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Input3;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Input4;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Input5;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Input6;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Input7;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Input8;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Input9;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Input10;

		/// <summary>
		/// The outputs follow the ten inputs, so Output1 starts at offset 20 and Output6 ends at
		/// offset 31.
		/// </summary>
		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Output1;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Output2;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Output3;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Output4;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Output5;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Output6;

		/// <summary>
		/// PresentA sits at offset 32, straight after the six outputs.
		/// </summary>
		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 PresentA;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 PresentB;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Clock_Error;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Local_Restored;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Call;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 SOS;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 DontDisturb;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Intrusion_Event;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Intrusion_Running;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Intrusion_AutMan;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Pocket_Simulation;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Device_Enabled;

		/// <summary>
		/// Watchdog_ReaderA is the 29th Int16, which puts it at offset 56.
		/// </summary>
		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_ReaderA;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_ReaderB;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_ThermoA;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_ThermoB;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_KeyA;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_KeyB;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_PocketA;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_PocketB;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_Counter;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_Safe;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_Wireless;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_Exp44;

		/// <summary>
		/// As the 41st Int16, this field sits at offset 80, which makes it the last two-byte field.
		/// </summary>
		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 Watchdog_Exp54Wireless;

		/// <summary>
		/// This single unsigned byte sits at offset 82, giving 83 bytes of data. Pack = 2 rounds
		/// the struct size up to 84, so Marshal.SizeOf reports 84 with one padding byte at the end.
		/// </summary>
		[MarshalAs(UnmanagedType.U1)]
        public System.Byte Out_Disabled;
    }

    /// <summary>
    /// The Guid attribute gives this record an identity for COM. Sixteen Int16 fields fill exactly
    /// 32 bytes, so no padding is added.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack = 2), Guid("F0624901-8FC2-4787-A34F-15F2E1DCB67B")]
    public struct Flag
    {
		/// <summary>
		/// Each BIT field is a full 16-bit value, not a single bit. BITn occupies bytes 2n and 2n +
		/// 1, so BIT3, for example, covers bytes 6 and 7.
		/// </summary>
		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT0;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT1;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT2;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT3;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT4;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT5;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT6;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT7;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT8;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT9;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT10;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT11;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT12;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT13;

		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT14;

		/// <summary>
		/// BIT15 is at offset 30 and ends the 32-byte record.
		/// </summary>
		[MarshalAs(UnmanagedType.I2)]
        public System.Int16 BIT15;
    }
}
