/*
 * Checks the 参数设置 and IO检测 tabs. Radio choices are sent to the card and reset back to the
 * defaults. Inputs set through SetInputs appear in the IO page's boxes. Output boxes and the
 * IO-group buttons change the card's outputs and its io mode. Where a test compares the exact
 * order of calls, the trace is cleared just before the press.
 */
using System.Linq;
using System.Windows.Forms;
using Xunit;
using static GALTATOR.Tests.FormDriver;

namespace GALTATOR.Tests
{
	/// <summary>The 参数设置 and IO检测 tabs.</summary>
	public class SettingsIoTests
	{
		private readonly MainForm form = OpenForm();

		private bool Checked(string name)
		{
			return form.Find<CheckBox>(name).Checked;
		}

		[Fact]
		public void SettingsGoToTheCardAndResetPutsTheDefaultsBack()
		{
			// Sets X's choices plus the shared hard-stop ones; the other axes keep their defaults.
			foreach(string choice in new[] { "PulseAndPulseX", "Lmt1NoX", "Stop0NoX", "Stop1YesX", "HighEffectiveX", "HardStopYes", "HardStopHigh" })
				form.Find<RadioButton>(choice).Checked = true;
			// Clearing first makes Take(6) start at this press's first call.
			ClearTrace();
			form.Press("ConfigParaSet");
			// Each axis sends pulse, limit, stop0 and stop1 modes in that order, so axis 2's calls
			// follow axis 1's four. The sudden-stop mode comes last.
			Assert.Equal(new[] {
				"adt8960_set_pulse_mode(0,1,0,0,0) = 0", "adt8960_set_limit_mode(0,1,1,0,1) = 0",
				"adt8960_set_stop0_mode(0,1,0,1) = 0", "adt8960_set_stop1_mode(0,1,1,1) = 0",
				"adt8960_set_pulse_mode(0,2,1,0,0) = 0", "adt8960_set_limit_mode(0,2,0,0,0) = 0" }, Commands().Take(6));
			Assert.Equal("adt8960_set_suddenstop_mode(0,1,1) = 0", Commands().Last());
			ClearTrace();
			form.Press("ResetPara");
			Assert.True(new[] { "PulseAndDirX", "Lmt1YesX", "Stop0YesX", "Stop1NoX", "LowEffectiveX", "HardStopNo", "HardStopLow" }
				.All(choice => form.Find<RadioButton>(choice).Checked));
			Assert.Contains("adt8960_set_pulse_mode(0,1,1,0,0) = 0", Commands());
			Assert.Equal("adt8960_set_suddenstop_mode(0,0,0) = 0", Commands().Last());
		}

		[Fact]
		public void TheIoPageShowsTheInputsWhileItIsSelected()
		{
			SetInputs("2 50");
			// After 0.3 s with the IO page not selected, IN2 is still clear, because the boxes are
			// refreshed only while that page is in front.
			Pause(0.3);
			Assert.False(Checked("IN2"));
			// Index 3 is IO检测.
			form.Find<TabControl>("mainTabControl").SelectedIndex = 3;
			Assert.True(WaitFor(() => Checked("IN2") && Checked("IO6")));
			Assert.False(Checked("IN3") || Checked("IO5"));
		}

		[Fact]
		public void OutputsFollowTheirBoxes()
		{
			// All sixteen outputs, 0 to 15, switch together.
			form.Press("btnAllOpen");
			Assert.True(Enumerable.Range(0, 16).All(n => Output(n) == 1));
			form.Press("btnAllClose");
			Assert.True(Enumerable.Range(0, 16).All(n => Output(n) == 0));
			// Ticking OUT7 sets only that output, so its neighbour OUT6 stays 0.
			form.Find<CheckBox>("OUT7").Checked = true;
			Assert.Equal(1, Output(7));
			Assert.Equal(0, Output(6));
		}

		[Theory]
		[InlineData("btnFirstGroupOfOut", "btnFirstGroupOfIn", 16, "adt8960_set_io_mode(0,1,0) = 0", "adt8960_set_io_mode(0,0,0) = 0")]
		[InlineData("btnSecGroupOfOut", "btnSecGroupOfIn", 24, "adt8960_set_io_mode(0,0,1) = 0", "adt8960_set_io_mode(0,0,0) = 0")]
		public void IoGroupsSwapBetweenInputsAndOutputs(string toOutputs, string toInputs, int first, string outputMode, string inputMode)
		{
			// For the group at 16 this gives IO0 and OUT20; for 24 it gives IO8 and OUT28. Each
			// pair is one place in the group, seen as a line and as an output.
			string line = "IO" + (first - 16), output = "OUT" + (first + 4);
			form.Press(toOutputs);
			Assert.True(form.Find<CheckBox>(output).Visible && !form.Find<CheckBox>(line).Visible);
			Assert.Contains(outputMode, Commands());
			form.Find<CheckBox>(output).Checked = true;
			Assert.Equal(1, Output(first + 4));
			form.Press(toInputs);
			Assert.True(form.Find<CheckBox>(line).Visible && !form.Find<CheckBox>(output).Visible);
			// Switching the group back to inputs also drops that output to 0.
			Assert.Equal(0, Output(first + 4));
			Assert.Equal(inputMode, Commands().Last());
		}

		[Fact]
		public void EachIoGroupKeepsItsModeWhileTheOtherSwaps()
		{
			// The io-mode call carries both groups' flags as (card, first, second). Each press
			// changes one flag and keeps the other.
			foreach(string button in new[] { "btnFirstGroupOfOut", "btnSecGroupOfOut", "btnFirstGroupOfIn", "btnFirstGroupOfOut", "btnSecGroupOfIn" })
				form.Press(button);
			Assert.Equal(new[] { "(0,1,0)", "(0,1,1)", "(0,0,1)", "(0,1,1)", "(0,1,0)" },
				Commands().Where(line => line.StartsWith("adt8960_set_io_mode")).Select(line => line.Substring(19, 7)));
		}
	}
}
