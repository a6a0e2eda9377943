/*
 * Drives a motion control card from the main window, through ctrlCardObj and direct adt8960m calls
 * on cardNo. It turns per-axis text boxes into a coordinated absolute linear move, pushes pulse,
 * limit and stop settings to the card, copies card inputs into check boxes on a timer, writes
 * outputs, and switches the two IO groups between input and output. Homing starts the checked axes
 * and then polls them in a loop on the UI thread. The loop pumps messages, so the stop button can
 * set the shared homeStop flag that ends the loop. timerIO polls only while the fourth tab is
 * shown.
 */
using System;
using System.Windows.Forms;
using System.Threading;
using Microsoft.Win32;

namespace GALTATOR
{
	/// <summary>
	/// Main window.
	/// </summary>
	public partial class MainForm : Form
	{
		// =========================================================================================
		// Events
		// =========================================================================================
		#region Events
		private void BtnInpAbsoultMove_Click(object sender, EventArgs e)
		{
			// Each array holds one value per axis in the order X, Y, Z, A, B, C. A sized array
			// initializer needs MAXAXIS to be a constant equal to the six items given. Convert
			// throws FormatException on non-numeric text, so a bad entry ends the handler before
			// any move starts.
			int[] arrStartV = new int[MAXAXIS] {Convert.ToInt32(comStartVX.Text), Convert.ToInt32(comStartVY.Text), 
												Convert.ToInt32(comStartVZ.Text), Convert.ToInt32(comStartVA.Text), 
												Convert.ToInt32(comStartVB.Text), Convert.ToInt32(comStartVC.Text) };
			int[] arrDriveV = new int[MAXAXIS] {Convert.ToInt32(comDriveVX.Text), Convert.ToInt32(comDriveVY.Text), 
												Convert.ToInt32(comDriveVZ.Text), Convert.ToInt32(comDriveVA.Text), 
												Convert.ToInt32(comDriveVB.Text), Convert.ToInt32(comDriveVC.Text) };
			double[] arrAccTime = new double[MAXAXIS] {Convert.ToDouble(comAccTimeX.Text), Convert.ToDouble(comAccTimeY.Text), 
												Convert.ToDouble(comAccTimeZ.Text), Convert.ToDouble(comAccTimeA.Text), 
												Convert.ToDouble(comAccTimeB.Text), Convert.ToDouble(comAccTimeC.Text) };
			int[] arrAccRate = new int[MAXAXIS] {Convert.ToInt32(comaAccX.Text), Convert.ToInt32(comaAccY.Text), 
												Convert.ToInt32(comaAccZ.Text), Convert.ToInt32(comaAccA.Text), 
												Convert.ToInt32(comaAccB.Text), Convert.ToInt32(comaAccC.Text) };
			int[] arrTarPos = new int[MAXAXIS] {Convert.ToInt32(comTarPosX.Text), Convert.ToInt32(comTarPosY.Text), 
												Convert.ToInt32(comTarPosZ.Text), Convert.ToInt32(comTarPosA.Text), 
												Convert.ToInt32(comTarPosB.Text), Convert.ToInt32(comTarPosC.Text) };
			// SelectedIndex is -1 when no mode is chosen, and that value is passed on as is.
			int[] arrAccMode = new int[MAXAXIS] {comAccModeX.SelectedIndex, comAccModeY.SelectedIndex, 
												comAccModeZ.SelectedIndex, comAccModeA.SelectedIndex, 
												comAccModeB.SelectedIndex, comAccModeC.SelectedIndex };

			// Each branch matches one exact set of checked axes, so a set not listed, such as one
			// axis alone or X, Y, B, starts nothing. Card axes are numbered 1 to 6. The speed,
			// acceleration and mode values always come from the lowest checked axis. For example,
			// with only X and C checked the call is SymAbsoluteLine2(1, 6, arrTarPos[0],
			// arrTarPos[5]), using X's start speed, drive speed, time, rate and mode.
			if(comCheckAxisX.Checked && comCheckAxisY.Checked && !comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(X,Y) 
				ctrlCardObj.SymAbsoluteLine2(1, 2, arrTarPos[0], arrTarPos[1], arrStartV[0], arrDriveV[0], arrAccTime[0], arrAccRate[0], arrAccMode[0]);
			}
			else if(comCheckAxisX.Checked && !comCheckAxisY.Checked && comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(X,Z) 
				ctrlCardObj.SymAbsoluteLine2(1, 3, arrTarPos[0], arrTarPos[2], arrStartV[0], arrDriveV[0], arrAccTime[0], arrAccRate[0], arrAccMode[0]);
			}
			else if(comCheckAxisX.Checked && !comCheckAxisY.Checked && !comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(X,A) 
				ctrlCardObj.SymAbsoluteLine2(1, 4, arrTarPos[0], arrTarPos[3], arrStartV[0], arrDriveV[0], arrAccTime[0], arrAccRate[0], arrAccMode[0]);
			}
			else if(comCheckAxisX.Checked && !comCheckAxisY.Checked && !comCheckAxisZ.Checked && !comCheckAxisA.Checked && comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(X,B) 
				ctrlCardObj.SymAbsoluteLine2(1, 5, arrTarPos[0], arrTarPos[4], arrStartV[0], arrDriveV[0], arrAccTime[0], arrAccRate[0], arrAccMode[0]);
			}
			else if(comCheckAxisX.Checked && !comCheckAxisY.Checked && !comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(X,C) 
				ctrlCardObj.SymAbsoluteLine2(1, 6, arrTarPos[0], arrTarPos[5], arrStartV[0], arrDriveV[0], arrAccTime[0], arrAccRate[0], arrAccMode[0]);
			}
			else if(!comCheckAxisX.Checked && comCheckAxisY.Checked && comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(Y,Z) 
				ctrlCardObj.SymAbsoluteLine2(2, 3, arrTarPos[1], arrTarPos[2], arrStartV[1], arrDriveV[1], arrAccTime[1], arrAccRate[1], arrAccMode[1]);
			}
			else if(!comCheckAxisX.Checked && comCheckAxisY.Checked && !comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(Y,A) 
				ctrlCardObj.SymAbsoluteLine2(2, 4, arrTarPos[1], arrTarPos[3], arrStartV[1], arrDriveV[1], arrAccTime[1], arrAccRate[1], arrAccMode[1]);
			}
			else if(!comCheckAxisX.Checked && comCheckAxisY.Checked && !comCheckAxisZ.Checked && !comCheckAxisA.Checked && comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(Y,B) 
				ctrlCardObj.SymAbsoluteLine2(2, 5, arrTarPos[1], arrTarPos[4], arrStartV[1], arrDriveV[1], arrAccTime[1], arrAccRate[1], arrAccMode[1]);
			}
			else if(!comCheckAxisX.Checked && comCheckAxisY.Checked && !comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(Y,C) 
				ctrlCardObj.SymAbsoluteLine2(2, 6, arrTarPos[1], arrTarPos[5], arrStartV[1], arrDriveV[1], arrAccTime[1], arrAccRate[1], arrAccMode[1]);
			}
			else if(!comCheckAxisX.Checked && !comCheckAxisY.Checked && comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(Z,A) 
				ctrlCardObj.SymAbsoluteLine2(3, 4, arrTarPos[2], arrTarPos[3], arrStartV[2], arrDriveV[2], arrAccTime[2], arrAccRate[2], arrAccMode[2]);
			}
			else if(!comCheckAxisX.Checked && !comCheckAxisY.Checked && comCheckAxisZ.Checked && !comCheckAxisA.Checked && comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(Z,B) 
				ctrlCardObj.SymAbsoluteLine2(3, 5, arrTarPos[2], arrTarPos[4], arrStartV[2], arrDriveV[2], arrAccTime[2], arrAccRate[2], arrAccMode[2]);
			}
			else if(!comCheckAxisX.Checked && !comCheckAxisY.Checked && comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(Z,C) 
				ctrlCardObj.SymAbsoluteLine2(3, 6, arrTarPos[2], arrTarPos[5], arrStartV[2], arrDriveV[2], arrAccTime[2], arrAccRate[2], arrAccMode[2]);
			}
			else if(!comCheckAxisX.Checked && !comCheckAxisY.Checked && !comCheckAxisZ.Checked && comCheckAxisA.Checked && comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(A,B) 
				ctrlCardObj.SymAbsoluteLine2(4, 5, arrTarPos[3], arrTarPos[4], arrStartV[3], arrDriveV[3], arrAccTime[3], arrAccRate[3], arrAccMode[3]);
			}
			else if(!comCheckAxisX.Checked && !comCheckAxisY.Checked && !comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(A,C) 
				ctrlCardObj.SymAbsoluteLine2(4, 6, arrTarPos[3], arrTarPos[5], arrStartV[3], arrDriveV[3], arrAccTime[3], arrAccRate[3], arrAccMode[3]);
			}
			else if(!comCheckAxisX.Checked && !comCheckAxisY.Checked && !comCheckAxisZ.Checked && !comCheckAxisA.Checked && comCheckAxisB.Checked && comCheckAxisC.Checked)
			{
				// 2轴绝对坐标运动(B,C) 
				ctrlCardObj.SymAbsoluteLine2(5, 6, arrTarPos[4], arrTarPos[5], arrStartV[4], arrDriveV[4], arrAccTime[4], arrAccRate[4], arrAccMode[4]);
			}
			else if(comCheckAxisX.Checked && comCheckAxisY.Checked && comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 3轴绝对坐标运动(X,Y,Z) 
				ctrlCardObj.SymAbsoluteLine3(1, 2, 3, arrTarPos[0], arrTarPos[1], arrTarPos[2], arrStartV[0], arrDriveV[0], arrAccTime[0], arrAccRate[0], arrAccMode[0]);
			}
			else if(comCheckAxisX.Checked && comCheckAxisY.Checked && !comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{				
				// 3轴绝对坐标运动(X,Y,A) 
				ctrlCardObj.SymAbsoluteLine3(1, 2, 4, arrTarPos[0], arrTarPos[1], arrTarPos[3], arrStartV[0], arrDriveV[0], arrAccTime[0], arrAccRate[0], arrAccMode[0]);
			}
			else if(comCheckAxisX.Checked && !comCheckAxisY.Checked && comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 3轴绝对坐标运动(X,Z,A) 
				ctrlCardObj.SymAbsoluteLine3(1, 3, 4, arrTarPos[0], arrTarPos[2], arrTarPos[3], arrStartV[0], arrDriveV[0], arrAccTime[0], arrAccRate[0], arrAccMode[0]);
			}
			else if(!comCheckAxisX.Checked && comCheckAxisY.Checked && comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 3轴绝对坐标运动(Y,Z,A) 
				ctrlCardObj.SymAbsoluteLine3(2, 3, 4, arrTarPos[1], arrTarPos[2], arrTarPos[3], arrStartV[1], arrDriveV[1], arrAccTime[1], arrAccRate[1], arrAccMode[1]);
			}
			else if(comCheckAxisX.Checked && comCheckAxisY.Checked && comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 4轴绝对坐标运动(X,Y,Z,A) 
				ctrlCardObj.SymAbsoluteLine4(1, 2, 3, 4, arrTarPos[0], arrTarPos[1], arrTarPos[2], arrTarPos[3], arrStartV[0], arrDriveV[0], arrAccTime[0], arrAccRate[0], arrAccMode[0]);
			}
			else if(comCheckAxisX.Checked && comCheckAxisY.Checked && comCheckAxisZ.Checked && comCheckAxisA.Checked && comCheckAxisB.Checked && !comCheckAxisC.Checked)
			{
				// 5轴绝对坐标运动(X,Y,Z,A,B) 
				ctrlCardObj.SymAbsoluteLine5(1, 2, 3, 4, 5, arrTarPos[0], arrTarPos[1], arrTarPos[2], arrTarPos[3], arrTarPos[4], arrStartV[0], arrDriveV[0], arrAccTime[0], arrAccRate[0], arrAccMode[0]);
			}
			else if(comCheckAxisX.Checked && comCheckAxisY.Checked && comCheckAxisZ.Checked && comCheckAxisA.Checked && comCheckAxisB.Checked && comCheckAxisC.Checked)
			{
				// 6轴绝对坐标运动(X,Y,Z,A,B,C) 
				ctrlCardObj.SymAbsoluteLine6(arrTarPos[0], arrTarPos[1], arrTarPos[2], arrTarPos[3], arrTarPos[4], arrTarPos[5], arrStartV[0], arrDriveV[0], arrAccTime[0], arrAccRate[0], arrAccMode[0]);
			}
		}

		#endregion Events

		// =========================================================================================
		// Hardware Setup
		// =========================================================================================
		#region Hardware Setup
		//设置控制卡运动输入状态
		private void ConfigParaSet_Click(object sender, System.EventArgs e)
		{
			// Index i in each array maps to card axis i + 1. Each button is one of a pair, so
			// whether it is checked picks the 0 or 1 sent for that axis.
			RadioButton[] pPulseAndDir = {this.PulseAndDirX, this.PulseAndDirY, this.PulseAndDirZ, this.PulseAndDirA, this.PulseAndDirB, this.PulseAndDirC};
			RadioButton[] pLmt1 = {Lmt1YesX, Lmt1YesY, Lmt1YesZ, Lmt1YesA, Lmt1YesB, Lmt1YesC};
			RadioButton[] pLmt2 = {Lmt2YesX, Lmt2YesY, Lmt2YesZ, Lmt2YesA, Lmt2YesB, Lmt2YesC};
			RadioButton[] pStop0 = {Stop0YesX, Stop0YesY, Stop0YesZ, Stop0YesA, Stop0YesB, Stop0YesC};
			// This array holds the "No" buttons, so a checked box sends 0, while pStop0 holds the
			// "Yes" buttons, which send 1 when checked.
			RadioButton[] pStop1 = {Stop1NoX, Stop1NoY, Stop1NoZ, Stop1NoA, Stop1NoB, Stop1NoC};
			// One level setting per axis is shared by the limit, stop0 and stop1 calls below.
			RadioButton[] pLow = {LowEffectiveX, LowEffectiveY, LowEffectiveZ, LowEffectiveA, LowEffectiveB, LowEffectiveC};

			for(int i = 0; i < MAXAXIS; i++)
			{
				ctrlCardObj.SetupPulserMode(i + 1, pPulseAndDir[i].Checked ? 1 : 0);
				// Checked limit buttons send 0, unchecked ones send 1. The third argument is 0
				// when low-level effective is checked.
				ctrlCardObj.SetupLimitMode(i + 1, pLmt1[i].Checked ? 0 : 1, pLmt2[i].Checked ? 0 : 1, pLow[i].Checked ? 0 : 1);
				// A checked Stop0 "Yes" button sends 1. The level again comes from pLow.
				ctrlCardObj.SetupStop0Mode(i + 1, pStop0[i].Checked ? 1 : 0, pLow[i].Checked ? 0 : 1);
				// A checked Stop1 "No" button sends 0. The level again comes from pLow.
				ctrlCardObj.SetupStop1Mode(i + 1, pStop1[i].Checked ? 0 : 1, pLow[i].Checked ? 0 : 1);
			}

			// The hard stop setting is card-wide, so it is sent once, after the per-axis loop.
			ctrlCardObj.SetupHardStop(HardStopNo.Checked ? 0 : 1, HardStopLow.Checked ? 0 : 1);
		}

		//重置为初始值
		private void ResetPara_Click(object sender, System.EventArgs e)
		{
			// These are the same button arrays as in ConfigParaSet_Click, so the defaults here
			// line up with what that handler reads.
			RadioButton[] pPulseAndDir = {this.PulseAndDirX, this.PulseAndDirY, this.PulseAndDirZ, this.PulseAndDirA, this.PulseAndDirB, this.PulseAndDirC};
			RadioButton[] pLmt1 = {Lmt1YesX, Lmt1YesY, Lmt1YesZ, Lmt1YesA, Lmt1YesB, Lmt1YesC };
			RadioButton[] pLmt2 = {Lmt2YesX, Lmt2YesY, Lmt2YesZ, Lmt2YesA, Lmt2YesB, Lmt2YesC };
			RadioButton[] pStop0 = {Stop0YesX, Stop0YesY, Stop0YesZ, Stop0YesA, Stop0YesB, Stop0YesC };
			RadioButton[] pStop1 = {Stop1NoX, Stop1NoY, Stop1NoZ ,Stop1NoA, Stop1NoB, Stop1NoC };
			RadioButton[] pLow = {LowEffectiveX, LowEffectiveY, LowEffectiveZ, LowEffectiveA, LowEffectiveB, LowEffectiveC };

			for(int i = 0; i < MAXAXIS; i++)
			{	
				// With the default AutoCheck, checking one radio button clears the other buttons
				// in its container, so each pair falls back to the chosen default.
				pPulseAndDir[i].Checked = true;
				pLmt1[i].Checked = true;
				pLmt2[i].Checked = true;
				pStop0[i].Checked = true;
				pStop1[i].Checked = true;
				pLow[i].Checked = true;

				// These constants are exactly what ConfigParaSet_Click would send for the buttons
				// just checked: pulse 1, limits 0, stop0 1, stop1 0, level 0. Pressing Set
				// afterwards therefore sends the same values.
				ctrlCardObj.SetupPulserMode(i + 1, 1);
				ctrlCardObj.SetupLimitMode(i + 1, 0, 0, 0);
				ctrlCardObj.SetupStop0Mode(i + 1, 1, 0);
				ctrlCardObj.SetupStop1Mode(i + 1, 0, 0);
			}
			HardStopNo.Checked = true;
			HardStopLow.Checked = true;
			// HardStopNo and HardStopLow checked would give 0 and 0 in ConfigParaSet_Click, which
			// matches this call.
			ctrlCardObj.SetupHardStop(0, 0);

		}

		#endregion Hardware Setup

		// =========================================================================================
		// Check IO
		// =========================================================================================
		#region Check IO
		//定时更新输入I/O数据
		private void OnTickTimerIO(object sender, System.EventArgs e)
		{
			// Each tick only reads inputs. Outputs are written only by the button and output
			// handlers.
			CheckInput();
		}

		//检查输入数据
		private void CheckInput()
		{
			int index, readInput;
			// The array holds 44 IN boxes and 16 IO boxes, 60 in all, matching the loop bound.
			// Card input index 44 therefore shows in IO0 and index 59 in IO15.
			CheckBox[] pCkInBox = {IN0, IN1, IN2, IN3, IN4, IN5, IN6, IN7, IN8, IN9, IN10, IN11, IN12, IN13, IN14, IN15, IN16, IN17,
								   IN18, IN19, IN20, IN21, IN22, IN23, IN24, IN25, IN26, IN27, IN28, IN29, IN30, IN31, IN32, IN33,
								   IN34, IN35, IN36, IN37, IN38, IN39, IN40, IN41, IN42, IN43, IO0, IO1, IO2, IO3, IO4, IO5, IO6,
								   IO7, IO8, IO9, IO10, IO11, IO12, IO13, IO14, IO15};

			for(index = 0; index < 60; index++)
			{
				readInput = ctrlCardObj.ReadInput(index);	
				// A reading of 0 shows as checked. Any other value clears the box.
				pCkInBox[index].Checked = readInput == 0;
			}
		}

		//检查输出数据
		private void CheckOutput()
		{
			int index;
			// This covers all 32 outputs, including OUT16 to OUT31, which share their channels
			// with the switchable IO group.
			CheckBox[] pCkOutBox = {OUT0, OUT1, OUT2, OUT3, OUT4, OUT5, OUT6, OUT7, OUT8, OUT9, OUT10, OUT11, OUT12, OUT13, OUT14, OUT15, OUT16, OUT17,
								   OUT18, OUT19, OUT20, OUT21, OUT22, OUT23, OUT24, OUT25, OUT26, OUT27, OUT28, OUT29, OUT30, OUT31};

			for(index = 0; index < 32; index++)
			{	
				// A checked box writes 1 and an unchecked one writes 0, with the box index used as
				// the output channel.
				ctrlCardObj.WriteOutput(index, pCkOutBox[index].Checked ? 1 : 0);
			}
		}

		//切换标签页
		private void IndexChanged(object sender, System.EventArgs e) 
		{
			// Index 3 is the fourth tab. Turning the timer off on every other tab stops the card
			// from being polled while the IO view is hidden.
			if(mainTabControl.SelectedIndex == 3)
			{
				timerIO.Enabled = true;
			}
			else
			{
				timerIO.Enabled = false;
			}
		}

		//输出全开
		private void btnAllOpen_Click(object sender, EventArgs e)
		{
			int index;
			// Only OUT0 to OUT15 are covered here. OUT16 to OUT31 keep their state.
			CheckBox[] pCkOutBox = {OUT0, OUT1, OUT2, OUT3, OUT4, OUT5, OUT6, OUT7, OUT8, OUT9, OUT10, OUT11, OUT12, OUT13, OUT14, OUT15 };

			for(index = 0; index < 16; index++)
			{	
				pCkOutBox[index].Checked = true;
				// The box is checked before the write, so the display matches the value sent.
				ctrlCardObj.WriteOutput(index, 1);
			}
		}

		//输出全关
		private void btnAllClose_Click(object sender, EventArgs e)
		{
			int index;
			CheckBox[] pCkOutBox = {OUT0, OUT1, OUT2, OUT3, OUT4, OUT5, OUT6, OUT7, OUT8, OUT9, OUT10, OUT11, OUT12, OUT13, OUT14, OUT15 };

			for(index = 0; index < 16; index++)
			{	
				pCkOutBox[index].Checked = false;
				ctrlCardObj.WriteOutput(index, 0);
			}
		}

		//设置IO0~IO7为输入口
		private void btnFirstGroupOfIn_Click(object sender, EventArgs e)
		{
			int index;
			// Both arrays are indexed from 0, while the loop runs over output channels, so index -
			// 16 maps channel 16 to IO0 and OUT16, up to channel 23, which maps to IO7 and OUT23.
			CheckBox[] pCkInBox = { IO0, IO1, IO2, IO3, IO4, IO5, IO6, IO7, IO8, IO9, IO10, IO11, IO12, IO13, IO14, IO15 };
			CheckBox[] pCkOutBox = { OUT16, OUT17, OUT18, OUT19, OUT20, OUT21, OUT22, OUT23, OUT24, OUT25, OUT26, OUT27, OUT28, OUT29, OUT30, OUT31 };
			for(index = 16; index < 24; index++)
			{
				// The channel is driven to 0 before its boxes switch from output to input.
				ctrlCardObj.WriteOutput(index, 0);
				pCkInBox[index-16].Visible = true;
				pCkOutBox[index-16].Visible = false;
			}
			// The first group is set to input (0). The second group keeps the mode its boxes show:
			// 1 while OUT24 is visible.
			ctrlCardObj.SetIoMode(0, OUT24.Visible ? 1 : 0);
		}

		//设置IO8~IO15为输入口
		private void btnSecGroupOfIn_Click(object sender, EventArgs e)
		{
			int index;
			CheckBox[] pCkInBox = {IO0, IO1, IO2, IO3, IO4, IO5, IO6, IO7, IO8, IO9, IO10, IO11, IO12, IO13, IO14, IO15};
			CheckBox[] pCkOutBox = {OUT16, OUT17, OUT18, OUT19, OUT20, OUT21, OUT22, OUT23, OUT24, OUT25, OUT26, OUT27, OUT28, OUT29, OUT30, OUT31 };
			// Channels 24 to 31 map through index - 16 to IO8..IO15 and OUT24..OUT31.
			for(index = 24; index < 32; index++)
			{
				ctrlCardObj.WriteOutput(index, 0);
				pCkInBox[index-16].Visible = true;
				pCkOutBox[index-16].Visible = false;
			}
			// The second group is set to input (0). The first group keeps the mode its boxes show:
			// 1 while OUT16 is visible.
			ctrlCardObj.SetIoMode(OUT16.Visible ? 1 : 0, 0);
		}

		//设置IO0~IO7为输出口
		private void btnFirstGroupOfOut_Click(object sender, EventArgs e)
		{
			int index;
			CheckBox[] pCkInBox = { IO0, IO1, IO2, IO3, IO4, IO5, IO6, IO7, IO8, IO9, IO10, IO11, IO12, IO13, IO14, IO15 };
			CheckBox[] pCkOutBox = { OUT16, OUT17, OUT18, OUT19, OUT20, OUT21, OUT22, OUT23, OUT24, OUT25, OUT26, OUT27, OUT28, OUT29, OUT30, OUT31 };
			// The loop index is used directly, 0 to 7, giving IO0..IO7 and OUT16..OUT23. No output
			// is written, so the boxes keep their earlier Checked state.
			for(index = 0; index < 8; index++)
			{
				pCkInBox[index].Visible = false;
				pCkOutBox[index].Visible = true;
			}
			// Each SetIoMode call passes a value for both groups, so the group not being set here
			// is sent the mode its boxes show: 1 while its outputs are shown.
			ctrlCardObj.SetIoMode(1, OUT24.Visible ? 1 : 0);
		}

		//设置IO8~IO15为输出口
		private void btnSecGroupOfOut_Click(object sender, EventArgs e)
		{
			int index;
			CheckBox[] pCkInBox = { IO0, IO1, IO2, IO3, IO4, IO5, IO6, IO7, IO8, IO9, IO10, IO11, IO12, IO13, IO14, IO15 };
			CheckBox[] pCkOutBox = { OUT16, OUT17, OUT18, OUT19, OUT20, OUT21, OUT22, OUT23, OUT24, OUT25, OUT26, OUT27, OUT28, OUT29, OUT30, OUT31 };
			// Indices 8 to 15 select IO8..IO15 and OUT24..OUT31.
			for(index = 8; index < 16; index++)
			{
				pCkInBox[index].Visible = false;
				pCkOutBox[index].Visible = true;
			}
			// The first group keeps the mode its boxes show, as in the other calls.
			ctrlCardObj.SetIoMode(OUT16.Visible ? 1 : 0, 1);
		}

		#endregion Check IO

		// =========================================================================================
		// Move Home
		// =========================================================================================
		#region Move Home
		//运动回参考点
		private void btnStartMoveHome_Click(object sender, System.EventArgs e)
		{
			// One array per column of the homing list, columns 1 to 12. Column 13 is used later
			// for the status text.
			int[] homeDir = new int[MAXAXIS];
			int[] homeMode = new int[MAXAXIS];
			int[] homeEdge = new int[MAXAXIS];
			int[] homeSingleMode = new int[MAXAXIS];
			int[] homeLowV = new int[MAXAXIS];
			int[] homeHighV = new int[MAXAXIS];
			int[] homePara7 = new int[MAXAXIS];
			int[] homePara8 = new int[MAXAXIS];
			int[] homePara9 = new int[MAXAXIS];
			int[] homeSpeed10 = new int[MAXAXIS];
			int[] homeSpeed11 = new int[MAXAXIS];
			int[] homeSpeed12 = new int[MAXAXIS];
			int[] axis = new int[MAXAXIS];
			int status = -1;
			// Every axis starts as finished. Only the axes started below are cleared, so unchecked
			// rows never hold up the wait loop.
			bool[] finished = new bool[MAXAXIS];

			// Clearing the flag first keeps an earlier stop from ending this run at once.
			homeStop = false;

			//读取各轴回零参数
			for(int i = 0; i < MAXAXIS; i++)
			{
				// Every row is parsed, checked or not. The list needs at least MAXAXIS rows, and a
				// non-integer cell throws before any axis starts.
				homeDir[i] = Convert.ToInt32(listViewMoveHome.Items[i].SubItems[1].Text);
				homeMode[i] = Convert.ToInt32(listViewMoveHome.Items[i].SubItems[2].Text);
				homeEdge[i] = Convert.ToInt32(listViewMoveHome.Items[i].SubItems[3].Text);
				homeSingleMode[i] = Convert.ToInt32(listViewMoveHome.Items[i].SubItems[4].Text);
				homeLowV[i] = Convert.ToInt32(listViewMoveHome.Items[i].SubItems[5].Text);
				homeHighV[i] = Convert.ToInt32(listViewMoveHome.Items[i].SubItems[6].Text);
				homePara7[i] = Convert.ToInt32(listViewMoveHome.Items[i].SubItems[7].Text);
				homePara8[i] = Convert.ToInt32(listViewMoveHome.Items[i].SubItems[8].Text);
				homePara9[i] = Convert.ToInt32(listViewMoveHome.Items[i].SubItems[9].Text);
				homeSpeed10[i] = Convert.ToInt32(listViewMoveHome.Items[i].SubItems[10].Text);
				homeSpeed11[i] = Convert.ToInt32(listViewMoveHome.Items[i].SubItems[11].Text);
				homeSpeed12[i] = Convert.ToInt32(listViewMoveHome.Items[i].SubItems[12].Text);
				axis[i] = i + 1;
				finished[i] = true;
			}

			//启动选中轴回零
			for(int i = 0; i < MAXAXIS; i++)
			{
				// The check state is read once here to decide which axes start.
				if(listViewMoveHome.Items[i].Checked)
				{
					// The arguments are not in column order: the column 9 value goes before the
					// column 8 value.
					adt8960m.adt8960_SetHomeMode_Ex(cardNo, axis[i], homeSingleMode[i], homeDir[i], homeMode[i], homeEdge[i], homePara7[i], homePara9[i], homePara8[i]);
					// The speeds go in the column order 11, 12, 10, then the low and high speeds
					// from columns 5 and 6.
					adt8960m.adt8960_SetHomeSpeed_Ex(cardNo, axis[i], homeSpeed11[i], homeSpeed12[i], homeSpeed10[i], homeLowV[i], homeHighV[i]);
					// Homing starts only after the mode and speed for this axis have been set.
					adt8960m.adt8960_HomeProcess_Ex(cardNo, axis[i]);
					finished[i] = false;
				}
			}

			//等待回零完成
			do
			{
				// The loop runs on the UI thread. DoEvents lets queued clicks, including the stop
				// button, run between polls, and Sleep spaces the polls about 100 ms apart.
				Application.DoEvents();
				Thread.Sleep(100);
				// A stop leaves at once, and the status cells keep their last values.
				if(homeStop)
					return;

				for(int i = 0; i < MAXAXIS; i++)
				{
					// The check state is read again on every pass.
					if(listViewMoveHome.Items[i].Checked)
					{
						// Status 0 marks the axis done and shows the success text. A value below 0
						// or above 20 marks it done and leaves the raw code shown. Values 1 to 20
						// keep it waiting. For example, 5 keeps polling, while -1 ends that axis
						// with "-1" displayed.
						status = adt8960m.adt8960_GetHomeStatus_Ex(cardNo, i + 1);
						listViewMoveHome.Items[i].SubItems[13].Text = Convert.ToString(status);
						if(status < 0 || status > 20)
						{
							finished[i] = true;
						}
						else if(status == 0)
						{
							finished[i] = true;
							listViewMoveHome.Items[i].SubItems[13].Text = "回零成功";
						}
					}
				}
			}while(!finished[0] || !finished[1] || !finished[2] || !finished[3] || !finished[4] || !finished[5]);
		}

		//停止回参考点
		private void btnStopMoveHome_Click(object sender, System.EventArgs e)
		{
			// StopRun is sent to every axis, 1 to MAXAXIS, whether or not it was homing. The flag
			// is set afterwards, and the homing loop reads it after this handler returns from its
			// DoEvents call and the following sleep.
			for(int i=1; i<=MAXAXIS; i++)
				ctrlCardObj.StopRun(i, 0);
			homeStop=true;
		}

		#endregion Move Home
	}
}
