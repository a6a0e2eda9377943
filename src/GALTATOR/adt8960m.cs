/*
 * Declares the entry points of the native adt8960.dll as static extern methods, so managed code
 * can call the card driver directly through platform invoke. Every function except adt8960_initial
 * takes the card number first, and many then take one or more axis numbers. Marshalling uses the
 * defaults, so each parameter list here must match the native export in type and order, or the
 * call passes wrong values. MainForm's homing code calls the four _Ex home functions straight from
 * this class, numbering axes 1 to 6.
 */
using System.Runtime.InteropServices;

namespace GALTATOR
{
	/// <summary>
	/// The card driver's functions, as GALTATOR calls them.
	/// </summary>
	internal class adt8960m
	{
		/// <summary>
		/// Takes no card number, unlike every other entry point here. The DLL is loaded on the
		/// first call to any of these methods, and a missing file raises DllNotFoundException at
		/// that call.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_initial();
		[DllImport("adt8960.dll")]
		public static extern int adt8960_get_lib_version(int cardno);
		/// <summary>
		/// Returns a float, the only return type in this class that is not int.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern float adt8960_get_hardware_ver(int cardno);
		/// <summary>
		/// The command and actual position setters share one signature, so swapping the two calls
		/// still compiles and only the entry point name tells them apart.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_command_pos(int cardno, int axis, int pos);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_actual_pos(int cardno, int axis, int pos);
		/// <summary>
		/// Each of these per-axis setters takes one int value. The symmetry_ functions below
		/// instead carry lspd, hspd, tacc, vacc and mode together in a single call.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_startv(int cardno, int axis, int value);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_speed(int cardno, int axis, int value);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_acc(int cardno, int axis, int value);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_ad_mode(int cardno, int axis, int value);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_acac(int cardno, int axis, int value);
		/// <summary>
		/// A C# int is 32 bits, so pulse counts passed here are limited to the Int32 range.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_pmove(int cardno, int axis, int pulse);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_continue_move(int cardno, int axis, int dir);
		/// <summary>
		/// Axis numbers come first and pulses follow in the same order, with pulse1 matched to
		/// axis1 by position. The 3-, 4- and 5-axis forms keep this layout.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_inp_move2(int cardno, int axis1, int axis2, int pulse1, int pulse2);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_inp_move3(int cardno, int axis1, int axis2, int axis3, int pulse1, int pulse2, int pulse3);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_inp_move4(int cardno, int axis1, int axis2, int axis3, int axis4, int pulse1, int pulse2, int pulse3, int pulse4);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_inp_move5(int cardno, int axis1, int axis2, int axis3, int axis4, int axis5, int pulse1, int pulse2, int pulse3, int pulse4, int pulse5);
		/// <summary>
		/// Takes no axis numbers, so the position of each pulse argument alone selects its axis.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_inp_move6(int cardno, int pulse1, int pulse2, int pulse3, int pulse4, int pulse5, int pulse6);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_sudden_stop(int cardno, int axis);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_dec_stop(int cardno, int axis);
		/// <summary>
		/// An out int is passed as a pointer to a 32-bit int, and the caller's variable receives
		/// what the driver writes there. The int return value is separate from that output.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_get_command_pos(int cardno, int axis, out int pos);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_get_actual_pos(int cardno, int axis, out int pos);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_get_speed(int cardno, int axis, out int speed);
		/// <summary>
		/// Bits are addressed by number only, with no axis argument.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_read_bit(int cardno, int number);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_write_bit(int cardno, int number, int value);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_pulse_mode(int cardno, int axis, int value, int logic, int dir_logic);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_limit_mode(int cardno, int axis, int value1, int value2, int logic);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_stop0_mode(int cardno, int axis, int value, int logic);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_stop1_mode(int cardno, int axis, int value, int logic);
		/// <summary>
		/// Takes no axis, so one call sets this mode for the whole card.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_suddenstop_mode(int cardno, int value, int logic);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_delay_time(int cardno, int time);
		/// <summary>
		/// Both values are passed in every call, so setting one group means also resending a value
		/// for the other.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_io_mode(int cardno, int value1, int value2);
		/// <summary>
		/// The relative and absolute forms have identical signatures, so only the entry point name
		/// decides which one runs. tacc is the only double parameter and is passed by value as an
		/// 8-byte float.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_symmetry_relative_move(int cardno, int axis, int pulse, int lspd, int hspd, double tacc, int vacc, int mode);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_symmetry_absolute_move(int cardno, int axis, int pulse, int lspd, int hspd, double tacc, int vacc, int mode);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_symmetry_relative_line2(int cardno, int axis1, int axis2, int pulse1, int pulse2, int lspd, int hspd, double tacc, int vacc, int mode);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_symmetry_absolute_line2(int cardno, int axis1, int axis2, int pulse1, int pulse2, int lspd, int hspd, double tacc, int vacc, int mode);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_symmetry_relative_line3(int cardno, int axis1, int axis2, int axis3, int pulse1, int pulse2, int pulse3, int lspd, int hspd, double tacc, int vacc, int mode);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_symmetry_absolute_line3(int cardno, int axis1, int axis2, int axis3, int pulse1, int pulse2, int pulse3, int lspd, int hspd, double tacc, int vacc, int mode);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_symmetry_relative_line4(int cardno, int axis1, int axis2, int axis3, int axis4, int pulse1, int pulse2, int pulse3, int pulse4, int lspd, int hspd, double tacc, int vacc, int mode);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_symmetry_absolute_line4(int cardno, int axis1, int axis2, int axis3, int axis4, int pulse1, int pulse2, int pulse3, int pulse4, int lspd, int hspd, double tacc, int vacc, int mode);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_symmetry_relative_line5(int cardno, int axis1, int axis2, int axis3, int axis4, int axis5, int pulse1, int pulse2, int pulse3, int pulse4, int pulse5, int lspd, int hspd, double tacc, int vacc, int mode);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_symmetry_absolute_line5(int cardno, int axis1, int axis2, int axis3, int axis4, int axis5, int pulse1, int pulse2, int pulse3, int pulse4, int pulse5, int lspd, int hspd, double tacc, int vacc, int mode);
		/// <summary>
		/// As with inp_move6, there are no axis numbers, and the six pulse positions map to the six
		/// axes in order.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_symmetry_relative_line6(int cardno, int pulse1, int pulse2, int pulse3, int pulse4, int pulse5, int pulse6, int lspd, int hspd, double tacc, int vacc, int mode);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_symmetry_absolute_line6(int cardno, int pulse1, int pulse2, int pulse3, int pulse4, int pulse5, int pulse6, int lspd, int hspd, double tacc, int vacc, int mode);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_manual_pmove(int cardno, int axis, int pulse);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_manual_continue(int cardno, int axis);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_manual_disable(int cardno, int axis);
		/// <summary>
		/// mode, regi and logical are passed through as plain ints.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_set_lock_position(int cardno, int axis, int mode, int regi, int logical);
		/// <summary>
		/// status is written through the out pointer, so the caller must read the variable after
		/// the call returns.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_get_lock_status(int cardno, int axis, out int status);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_get_lock_position(int cardno, int axis, out int pos);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_clr_lock_status(int cardno, int axis);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_reset_fifo(int cardno);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_read_fifo_full(int cardno);
		/// <summary>
		/// Each FIFO move takes one speed value for all of its axes, rather than separate start and
		/// drive speeds.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_fifo_inp_move1(int cardno, int axis, int pulse, int speed);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_fifo_inp_move2(int cardno, int axis1, int axis2, int pulse1, int pulse2, int speed);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_fifo_inp_move3(int cardno, int axis1, int axis2, int axis3, int pulse1, int pulse2, int pulse3, int speed);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_fifo_inp_move4(int cardno, int axis1, int axis2, int axis3, int axis4, int pulse1, int pulse2, int pulse3, int pulse4, int speed);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_fifo_inp_move5(int cardno, int axis1, int axis2, int axis3, int axis4, int axis5, int pulse1, int pulse2, int pulse3, int pulse4, int pulse5, int speed);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_fifo_inp_move6(int cardno, int pulse1, int pulse2, int pulse3, int pulse4, int pulse5, int pulse6, int speed);
		/// <summary>
		/// For each checked axis, MainForm's homing handler passes v1 from ListView column 4 and v2
		/// to v4 from columns 1 to 3. It then passes v5, v6 and v7 from columns 7, 9 and 8, in that
		/// order.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_SetHomeMode_Ex(int cardno, int axis, int v1, int v2, int v3, int v4, int v5, int v6, int v7);
		/// <summary>
		/// The homing handler passes v1 to v3 from columns 11, 12 and 10, and v4 and v5 from
		/// columns 5 and 6.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_SetHomeSpeed_Ex(int cardno, int axis, int v1, int v2, int v3, int v4, int v5);
		/// <summary>
		/// The handler calls this once per checked axis, after both setup calls above. It then
		/// polls GetHomeStatus_Ex about every 100 ms.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_HomeProcess_Ex(int cardno, int axis);
		/// <summary>
		/// The homing handler reads 0 as success and 1 to 20 as still homing. Any other value ends
		/// its wait for that axis, with the raw number left on screen.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_GetHomeStatus_Ex(int cardno, int axis);
		[DllImport("adt8960.dll")]
		public static extern int adt8960_read_fifo_empty(int cardno);
		/// <summary>
		/// The count is returned through the out pointer, separate from the int return value.
		/// </summary>
		[DllImport("adt8960.dll")]
		public static extern int adt8960_read_fifo_count(int cardno, out int count);
	}
}
