using System;
using System.Windows.Forms;
using System.Runtime.InteropServices;

namespace PCI1240
{
	/// <summary>
	/// The PCI-1240 driver library calls that CompTable makes.
	/// </summary>
	public class P1240
	{
		/// <summary>
		/// One entry of a speed table: the speed that starts at the compare value.
		/// </summary>
		[StructLayout(LayoutKind.Sequential)]
		public struct MotSpeedTable
		{
			public uint dwSpeed;
			public uint dwComp;
		}

		[DllImport("PCI1240.dll")] public static extern int P1240MotDevOpen(byte board);
		[DllImport("PCI1240.dll")] public static extern int P1240MotDevClose(byte board);
		[DllImport("PCI1240.dll")] public static extern int P1240MotAxisParaSet(byte board, byte axis, uint mode, uint startSpeed, uint driveSpeed, uint maxDriveSpeed, uint acceleration, uint deceleration);
		[DllImport("PCI1240.dll")] public static extern int P1240MotRdMutiReg(byte board, byte axis, ushort register, ref uint x, ref uint y, ref uint z, ref uint u);
		[DllImport("PCI1240.dll")] public static extern int P1240MotRdReg(byte board, byte axis, ushort register, ref uint value);
		[DllImport("PCI1240.dll")] public static extern int P1240MotDO(byte board, byte axis, byte data);
		[DllImport("PCI1240.dll")] public static extern int P1240MotStop(byte board, byte axis, byte mode);
		[DllImport("PCI1240.dll")] public static extern int P1240MotPtp(byte board, byte axis, byte mode, int offset1, int offset2, int offset3, int offset4);
		[DllImport("PCI1240.dll")] public static extern int P1240MotEnableEvent(byte board, byte axis, byte eventX, byte eventY, byte eventZ, byte eventU);
		[DllImport("PCI1240.dll")] public static extern int P1240SetOutputType(byte board, byte axis, byte type);
		[DllImport("PCI1240.dll")] public static extern int P1240SetCompareObject(byte board, byte axis, byte compareObject);
		[DllImport("PCI1240.dll")] public static extern int P1240EnableCompPLimit(byte board, byte axis, byte enable);
		[DllImport("PCI1240.dll")] public static extern int P1240EnableCompNLimit(byte board, byte axis, byte enable);
		[DllImport("PCI1240.dll")] public static extern int P1240BuildCompTable(byte board, byte axis, IntPtr table, uint count);
		[DllImport("PCI1240.dll")] public static extern int P1240BuildSpeedTable(byte board, byte axis, IntPtr table, uint count);
		[DllImport("PCI1240.dll")] public static extern int P1240SetTheorecticalRegister(byte board, byte axis, int value);
	}

	/// <summary>
	/// The opened board, the SERVO_ON bit and the error message box.
	/// </summary>
	public class Global
	{
		// 16 means that no board is open.
		public static byte gCurrentBoard = 16;
		// OUT6 (bit 2) drives SERVO_ON: Or sets it, And clears it.
		public const byte SERVO_HIGH_ACTIVE = 4;
		public const byte SERVO_LOW_ACTIVE = 11;

		// Shows the meaning of a driver return code; 0 means done and shows nothing.
		public static void ShowError(int ErrCode)
		{
			string Meaning;
			switch (ErrCode)
			{
				case 0: return;
				case 1: Meaning = "Board number not valid"; break;
				case 2: Meaning = "Board not opened"; break;
				case 6: Meaning = "Axis selection not valid"; break;
				case 7: Meaning = "Parameter not valid"; break;
				case 8: Meaning = "Axis still moving"; break;
				default: Meaning = "Unknown error"; break;
			}
			MessageBox.Show("Error code " + ErrCode + ": " + Meaning, "PCI-1240 Message");
		}
	}
}
