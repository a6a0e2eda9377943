/*
 * Covers the 回零, 锁存 and 缓存插补 tabs. The tests set axis positions directly through adt8960m, edit
 * the homing table with simulated mouse and key events, press buttons, and check the trace and the
 * positions. Press blocks until the button's handler returns. For that reason, a stop during
 * homing or a FIFO run is queued first with AsSoonAs, and the tests expect it to have run by the
 * time the press returns.
 */
using System.Drawing;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;
using static GALTATOR.Tests.FormDriver;

namespace GALTATOR.Tests
{
	/// <summary>The 回零, 锁存 and 缓存插补 tabs.</summary>
	public class HomingLatchFifoTests
	{
		private readonly MainForm form = OpenForm();

		/// <summary>
		/// Calls a protected Control method such as OnMouseDown by reflection with the given event
		/// args, so input reaches a control without a real device.
		/// </summary>
		private static void Raise(Control control, string method, object args)
		{
			typeof(Control).GetMethod(method, BindingFlags.NonPublic | BindingFlags.Instance).Invoke(control, new[] { args });
		}

		/// <summary>
		/// Edits a cell of the homing table as a user does: double-click, type, Enter. The box shows
		/// in front of the cell, and the row keeps its tick.
		/// </summary>
		private void EditCell(int row, int column, string text)
		{
			// The tick is read before the clicks, because a double-click must leave it unchanged;
			// the assertion after the clicks compares against this value.
			ListView table = form.Find<ListView>("listViewMoveHome");
			bool ticked = table.Items[row].Checked;
			Rectangle cell = table.Items[row].SubItems[column].Bounds;
			// Aims four pixels inside the cell's top-left corner, in screen coordinates, so that
			// the item area and the table's parent can each map the same point.
			Point point = table.PointToScreen(new Point(cell.X + 4, cell.Y + 4));
			// Mono's ListView takes the presses in its item area, a child of its own, and reads
			// where they fell from the mouse pointer.
			Control items = (Control)typeof(ListView).GetField("item_control", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(table);
			// MouseEventArgs take coordinates in the item area's client space, while the pointer
			// itself moves to the screen point.
			Point p = items.PointToClient(point);
			Cursor.Position = point;
			// A press with click count 1 followed by one with count 2 makes the double-click that
			// opens the edit box.
			foreach(int clicks in new[] { 1, 2 })
			{
				Raise(items, "OnMouseDown", new MouseEventArgs(MouseButtons.Left, clicks, p.X, p.Y, 0));
				Raise(items, "OnMouseUp", new MouseEventArgs(MouseButtons.Left, clicks, p.X, p.Y, 0));
			}
			// Exactly one TextBox may sit beside the table; Single throws if there is none or more
			// than one.
			TextBox box = table.Parent.Controls.OfType<TextBox>().Single();
			// The box must be the visible child at the clicked point, so it is drawn over the cell
			// and not hidden behind the table.
			Assert.Same(box, table.Parent.GetChildAtPoint(table.Parent.PointToClient(point), GetChildAtPointSkip.Invisible));
			Assert.Equal(ticked, table.Items[row].Checked);
			box.Text = text;
			// Enter writes the typed text into the subitem, which the next assertion reads back.
			Raise(box, "OnKeyDown", new KeyEventArgs(Keys.Enter));
			Assert.Equal(text, table.Items[row].SubItems[column].Text);
		}

		[Fact]
		public void HomingUsesTheEditedTableAndBringsTheTickedAxesToZero()
		{
			// X starts at 600 and Y at -400, so returning to zero is a real move for both ticked
			// axes.
			adt8960m.adt8960_set_command_pos(0, 1, 600);
			adt8960m.adt8960_set_command_pos(0, 2, -400);
			ListView table = form.Find<ListView>("listViewMoveHome");
			// Index 4 is 回零. The tab is shown before EditCell reads the cell bounds and clicks.
			form.Find<TabControl>("mainTabControl").SelectedIndex = 4;
			table.Items[0].Checked = true;
			table.Items[1].Checked = true;
			// Row 1 (axis Y), column 12 becomes 4000, which shows up as the second speed in Y's
			// SetHomeSpeed_Ex call.
			EditCell(1, 12, "4000");
			form.Press("btnStartMoveHome");
			Assert.Contains("adt8960_SetHomeMode_Ex(0,1,0,0,0,-1,2000,1000,0) = 0", Trace());
			Assert.Contains("adt8960_SetHomeSpeed_Ex(0,2,100,4000,500,100,500) = 0", Trace());
			// Column 13 holds the result: the two ticked rows read 回零成功 and the unticked third row
			// stays empty.
			Assert.Equal(new[] { "回零成功", "回零成功", "" }, table.Items.Cast<ListViewItem>().Take(3).Select(item => item.SubItems[13].Text));
			Assert.Equal(new[] { 0, 0 }, new[] { LogicalPos(1), LogicalPos(2) });
		}

		[Fact]
		public void StopEndsHomingWhereTheAxisStands()
		{
			adt8960m.adt8960_set_command_pos(0, 1, 5000);
			form.Find<ListView>("listViewMoveHome").Items[0].Checked = true;
			// Queued before the press: as soon as X has left 5000, the timer presses stop while
			// homing is running.
			AsSoonAs(() => LogicalPos(1) < 5000, () => form.Press("btnStopMoveHome"));
			form.Press("btnStartMoveHome");
			int stoppedAt = LogicalPos(1);
			// A value from 1 to 4999 means the axis had moved but had not reached zero.
			Assert.InRange(stoppedAt, 1, 4999);
			Pause(0.2);
			Assert.Equal(stoppedAt, LogicalPos(1));
		}

		[Fact]
		public void LatchKeepsThePositionAtTheStop1InputAndClears()
		{
			// Reading a latch before any mode is set only shows 请先设置锁存模式！.
			form.Press("btnGetLockPos");
			Assert.True(WaitFor(() => Messages.Count == 1));
			Assert.Equal("请先设置锁存模式！", Messages[0]);
			form.Find<CheckBox>("lockAxisX").Checked = true;
			form.Press("btnSetLockMOde");
			adt8960m.adt8960_set_command_pos(0, 1, 1234);
			form.Press("btnGetLockPos");
			// Without the input active, the field stays empty even though X stands at 1234.
			Assert.Equal("", form.Read("lockPosX"));
			// Makes input 3 active; the pause gives the card reads time to see it.
			SetInputs("3");
			Pause(0.1);
			form.Press("btnGetLockPos");
			// The latched value is X's position at that moment.
			Assert.Equal("1234", form.Read("lockPosX"));
			form.Press("btnClearLock");
			Assert.Equal("", form.Read("lockPosX"));
		}

		[Fact]
		public void FifoRunsEveryEntryAndCountsThemUntilSuddenStop()
		{
			// With no axis ticked, the press only shows 未选对轴.
			form.Tick("cacheAxis", "");
			form.Press("btnCache");
			Assert.True(WaitFor(() => Messages.Count == 1));
			Assert.Equal("未选对轴", Messages[0]);
			form.Tick("cacheAxis", "XY");
			form.Set("cacheSpeed", "20000");
			form.Set("cacheCount", "20");
			string doneBeforeStop = null;
			// The stop fires once the counter shows 20 and records the count seen then, which
			// proves all 20 entries were counted before the stop.
			AsSoonAs(() => form.Read("cacheDone") == "20", () => { doneBeforeStop = form.Read("cacheDone"); form.Press("btnSuddenStop"); });
			form.Press("btnCache");
			Assert.Equal("20", doneBeforeStop);
			// 2000 over 20 entries is 100 pulses per entry on each of X and Y.
			Assert.Equal(new[] { 2000, 2000 }, new[] { LogicalPos(1), LogicalPos(2) });
		}

		[Fact]
		public void FifoWaitsWhileFullAndQueuesEveryEntry()
		{
			form.Tick("cacheAxis", "XY");
			// Ten pulses per entry at speed 2000, for 300 entries, is expected to fill the queue
			// and bring up the full-buffer message.
			form.Set("cachePulserX", "10");
			form.Set("cachePulserY", "10");
			form.Set("cacheSpeed", "2000");
			form.Set("cacheCount", "300");
			// The limit is 30 s here instead of the default 5, since 300 slow entries take longer.
			AsSoonAs(() => form.Read("cacheDone") == "300", () => form.Press("btnSuddenStop"), 30);
			form.Press("btnCache");
			Assert.Contains("缓存满，稍后存放！", Messages);
			// 300 × 10 = 3000 on both axes, so every entry was queued despite the waits.
			Assert.Equal(new[] { 3000, 3000 }, new[] { LogicalPos(1), LogicalPos(2) });
		}
	}
}
