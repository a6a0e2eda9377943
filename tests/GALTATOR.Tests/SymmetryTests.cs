/*
 * Tests the 对称运动 tab: single-axis and two-axis moves, relative and absolute, each checked by its
 * traced call and end positions, plus a speed change and a selection that must start nothing.
 */
using Xunit;
using static GALTATOR.Tests.FormDriver;

namespace GALTATOR.Tests
{
	/// <summary>The 对称运动 tab.</summary>
	public class SymmetryTests
	{
		private readonly MainForm form = OpenForm();

		[Fact]
		public void SingleAxisMovesAreRelativeOrAbsolute()
		{
			form.Tick("comCheckAxis", "X");
			form.Set("comDriveVX", "50000");
			form.Set("comTarPosX", "1000");
			form.Press("BtnSingleRelativeMove");
			// Two relative moves of 1000 add up to 2000, which proves each move starts where the
			// last one ended.
			Assert.True(WaitFor(Idle));
			form.Press("BtnSingleRelativeMove");
			Assert.True(WaitFor(Idle));
			Assert.Equal(2000, LogicalPos(1));
			form.Set("comTarPosX", "3000");
			// The absolute move sends target 3000 and ends at 3000, not at 2000 + 3000.
			form.Press("BtnSingleAbsoultMove");
			Assert.Contains("adt8960_symmetry_absolute_move(0,1,3000,1000,50000,0.1,500,0) = 0", Trace());
			Assert.True(WaitFor(Idle));
			Assert.Equal(3000, LogicalPos(1));
		}

		[Theory]
		[InlineData("BtnInpRelativeMove", "adt8960_symmetry_relative_line2(0,1,2,4000,-1000,1000,50000,0.1,500,0)", 5000)]
		[InlineData("BtnInpAbsoultMove", "adt8960_symmetry_absolute_line2(0,1,2,4000,-1000,1000,50000,0.1,500,0)", 4000)]
		public void InterpolatedMovesTakeTheTickedAxesTogether(string button, string expected, int xEnd)
		{
			// X starts at 1000, so a relative 4000 ends at 5000 and an absolute 4000 ends at 4000.
			// Y reaches -1000 either way, as the last assertion expects.
			adt8960m.adt8960_set_command_pos(0, 1, 1000);
			form.Tick("comCheckAxis", "XY");
			form.Set("comDriveVX", "50000");
			form.Set("comTarPosX", "4000");
			form.Set("comTarPosY", "-1000");
			form.Press(button);
			Assert.Contains(expected + " = 0", Trace());
			Assert.True(WaitFor(() => LogicalPos(1) == xEnd));
			Assert.Equal(-1000, LogicalPos(2));
		}

		[Fact]
		public void ChangeSpeedChangesTheRunningSpeed()
		{
			form.Tick("comCheckAxis", "Z");
			form.Press("BtnSingleRelativeMove");
			// Z's speed field is untouched here, so the first check expects it to run at 2000
			// before any change.
			Assert.True(WaitFor(() => form.Read("RunSpeedZ") == "2000"));
			form.Set("comDriveVZ", "4000");
			form.Press("btnComChangeSpeed");
			Assert.True(WaitFor(() => form.Read("RunSpeedZ") == "4000"));
		}

		[Fact]
		public void AnUnmatchedSelectionStartsNoInterpolation()
		{
			// C alone matches no interpolation, so neither button may send an adt8960_symmetry
			// call.
			form.Tick("comCheckAxis", "C");
			form.Press("BtnInpRelativeMove");
			form.Press("BtnInpAbsoultMove");
			Assert.DoesNotContain(Commands(), line => line.StartsWith("adt8960_symmetry"));
		}
	}
}
