/*
 * Drives the main window's start-up and its 基本运动 tab through FormDriver, the way a user would.
 * Each test ticks axis boxes, types into fields and presses buttons. It then checks the card calls
 * in the trace and the positions read back from the card. Commands() drops the polled get/read
 * calls, so the assertions see only what a button sent. WaitFor keeps the form's message loop
 * running while the form's timers refresh the position fields.
 */
using System.Linq;
using System.Windows.Forms;
using Xunit;
using static GALTATOR.Tests.FormDriver;

namespace GALTATOR.Tests
{
	/// <summary>Start, the status area and the 基本运动 tab.</summary>
	public class BasicMotionTests
	{
		/// <summary>
		/// xUnit builds a new instance for each test, so every test gets its own form. OpenForm
		/// disposes the form opened before it, so that form's timers stop polling the card.
		/// </summary>
		private readonly MainForm form = OpenForm();

		/// <summary>
		/// Sets the DriveV field of all six axes, the same letters Tick walks, so a move runs at
		/// 50000 whichever axes are ticked.
		/// </summary>
		private void FastSpeeds()
		{
			foreach(char axis in "XYZABC")
				form.Set("DriveV" + axis, "50000");
		}

		[Fact]
		public void StartShowsTheCardsTheVersionsAndTheTabs()
		{
			// Opened with two cards, so the card list, the status count and the card choice
			// reflect a second card. Opening it disposes the class's own form.
			MainForm two = OpenForm(cards: 2);
			Assert.Equal(new object[] { 0, 1 }, two.Find<ComboBox>("CardIndex").Items.Cast<object>());
			StatusStrip strip = two.Find<StatusStrip>("statusStrip1");
			Assert.Equal(new[] { "可用控制卡数量：2", "库函数版本号:1", "硬件版本:1" }, strip.Items.Cast<ToolStripItem>().Select(item => item.Text));
			TabControl tabs = two.Find<TabControl>("mainTabControl");
			Assert.Equal(new[] { "基本运动", "对称运动", "参数设置", "IO检测", "回零", "锁存", "缓存插补" }, tabs.TabPages.Cast<TabPage>().Select(page => page.Text));
			// Choosing the second entry changes the static MainForm.cardNo, which is shared by
			// every form.
			two.Find<ComboBox>("CardIndex").SelectedIndex = 1;
			Assert.Equal(1, MainForm.cardNo);
			two.Close();
		}

		[Fact]
		public void NoCardShowsTheFailure()
		{
			MainForm none = OpenForm(cards: 0);
			// Message boxes are closed by FormDriver's 50 ms timer, which only fires while
			// messages are pumped. WaitFor must therefore run until both texts are captured, in
			// the order shown.
			Assert.True(WaitFor(() => Messages.Count == 2));
			Assert.Equal(new[] { "控制卡初始化失败!", "没有安装ADT8960卡！" }, Messages);
			Assert.Empty(none.Find<ComboBox>("CardIndex").Items);
			none.Close();
		}

		[Fact]
		public void PointMoveTakesTheTickedAxisToItsTargetAndClearZeroes()
		{
			form.Tick("CheckAxis", "X");
			FastSpeeds();
			form.Set("TarPosX", "5000");
			// With index 1 of X's acceleration-mode box, the press is expected to send the
			// adt8960_set_acac call checked below.
			form.Find<ComboBox>("CmbAccModeX").SelectedIndex = 1;
			form.Press("btnPmove");
			Assert.Contains("adt8960_set_acac(0,1,21667) = 0", Commands());
			Assert.True(WaitFor(() => form.Read("LogPosX") == "5000" && form.Read("ActPosX") == "5000"));
			// Axis 2 (Y) was not ticked, so its position must still be 0.
			Assert.Equal(0, LogicalPos(2));
			form.Press("btnClearPos");
			Assert.True(WaitFor(() => form.Read("LogPosX") == "0" && form.Read("ActPosX") == "0"));
		}

		[Fact]
		public void ContinuousMoveRunsTheWayOfTheTargetUntilSuddenStop()
		{
			form.Tick("CheckAxis", "Y");
			// The negative target only gives the direction: the move keeps going toward negative
			// positions until stopped, instead of ending at -1.
			form.Set("TarPosY", "-1");
			form.Press("btnContinueMove");
			Assert.True(WaitFor(() => LogicalPos(2) < -100));
			form.Set("DriveVY", "6000");
			form.Press("btnChangeSpeed");
			Assert.True(WaitFor(() => form.Read("RunSpeedY") == "6000"));
			form.Press("btnSuddenStop");
			// The position read right after the stop must not change over the 0.2 s pause, which
			// shows the stop ended the motion at once.
			int stoppedAt = LogicalPos(2);
			Pause(0.2);
			Assert.Equal(stoppedAt, LogicalPos(2));
		}

		/// <summary>
		/// The expected call names the ticked axes by number (X=1, Y=2, A=4) before their targets.
		/// With all six ticked, no axis list is sent, and Z, B and C carry 10000, the value of
		/// fields this test leaves alone.
		/// </summary>
		[Theory]
		[InlineData("XY", "adt8960_inp_move2(0,1,2,5000,1000)")]
		[InlineData("XYA", "adt8960_inp_move3(0,1,2,4,5000,1000,-3000)")]
		[InlineData("XYZABC", "adt8960_inp_move6(0,5000,1000,10000,-3000,10000,10000)")]
		public void LineInterpolationMovesTheTickedAxesTogether(string axes, string expected)
		{
			form.Tick("CheckAxis", axes);
			FastSpeeds();
			form.Set("TarPosX", "5000");
			form.Set("TarPosY", "1000");
			form.Set("TarPosA", "-3000");
			form.Press("btnInpMove");
			Assert.Contains(expected + " = 0", Trace());
			// Only X is waited on, and Y is checked afterwards, because in a line move both axes
			// arrive together.
			Assert.True(WaitFor(() => LogicalPos(1) == 5000));
			Assert.Equal(1000, LogicalPos(2));
		}

		[Fact]
		public void NoAxisOrAnUnmatchedSelectionStartsNothing()
		{
			// With no axis ticked, the handwheel press only shows 请选择驱动轴！.
			form.Tick("CheckAxis", "");
			form.Press("btnOpenHandle");
			Assert.True(WaitFor(() => Messages.Count == 1));
			Assert.Equal("请选择驱动轴！", Messages[0]);
			// Z alone is an unmatched selection for a line move, so the press must send neither an
			// inp_move nor a manual call.
			form.Tick("CheckAxis", "Z");
			form.Press("btnInpMove");
			Assert.DoesNotContain(Commands(), line => line.StartsWith("adt8960_inp_move") || line.StartsWith("adt8960_manual"));
		}

		[Fact]
		public void HandwheelPutsTheTickedAxesUnderItAndReleasesAll()
		{
			form.Tick("CheckAxis", "Y");
			form.Press("btnOpenHandle");
			// Axis 2 goes under the handwheel with 10000, and the caption changes, so the next
			// press takes the release path.
			Assert.Contains("adt8960_manual_pmove(0,2,10000) = 0", Commands());
			Assert.Equal("禁用手动脉冲", form.Read("btnOpenHandle"));
			form.Press("btnOpenHandle");
			// Release disables axes 1 to 6 in order, not just the ticked one.
			Assert.Equal(Enumerable.Range(1, 6).Select(axis => $"adt8960_manual_disable(0,{axis}) = 0"),
				Commands().Where(line => line.StartsWith("adt8960_manual_disable")));
			// With the continue box ticked, the next press sends manual_continue instead of
			// manual_pmove.
			form.Find<CheckBox>("chkContinueHandle").Checked = true;
			form.Press("btnOpenHandle");
			Assert.Contains("adt8960_manual_continue(0,2) = 0", Commands());
		}
	}
}
