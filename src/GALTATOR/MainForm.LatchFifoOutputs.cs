/*
 * Drives a motion control card from the form in three ways: latching axis positions on a trigger,
 * queuing interpolated moves into the card's FIFO buffer, and switching digital outputs. The latch
 * handlers share lockModeSetflag. Setting the mode raises it, clearing lowers it, and reading
 * latched positions is refused while it is false. For buffered moves, the cache button resets the
 * FIFO, maps the exact set of checked axis boxes to one FifoAxisN method that queues entries, then
 * calls CheckFifoStatus to show progress. Each FifoAxisN stores the per-entry size in bytenum,
 * which CheckFifoStatus divides by, so it must run first. The queuing and polling loops run on the
 * UI thread, pumping events so a stop action can set stopFlag.
 */
using System;
using System.Threading;
using System.Windows.Forms;

namespace GALTATOR
{
	public partial class MainForm : System.Windows.Forms.Form
	{
		#region 位置锁存
		/// <summary>
		/// 设置锁存模式
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void btnSetLockMOde_Click(object sender, EventArgs e)
		{
			// The flag is raised even when no axis box is checked, so a later read is allowed even
			// though nothing was armed.
			this.lockModeSetflag = true;

			//选择反馈源(0，指令反馈；1，实际位置反馈)
			int readPosType = 0;
			// Only the actual-register radio button changes the source. Any other selection keeps
			// command feedback.
			if(rdbActRegi.Checked)
			{
				readPosType = 1;
			}
			// A checked level box becomes 0 and an unchecked one becomes 1. Index 0..5 lines up
			// with axis numbers 1..6 (X, Y, Z, A, B, C), so a checked LowEffectiveY sends 0 for
			// axis 2.
			int[] LowEffective = new int[]{LowEffectiveX.Checked?0:1,
											 LowEffectiveY.Checked?0:1,
											 LowEffectiveZ.Checked?0:1,
											 LowEffectiveA.Checked?0:1,
											 LowEffectiveB.Checked?0:1,
											 LowEffectiveC.Checked?0:1};
			if(lockAxisX.Checked)
			{
				// Arguments are the axis number, a fixed 1, the feedback source and the level
				// value. Axes whose box is unchecked are not touched here, so an axis armed by an
				// earlier click stays armed.
				ctrlCardObj.SetupLockPosition(1,1,readPosType,LowEffective[0]);
			}
			if(lockAxisY.Checked)
			{
				ctrlCardObj.SetupLockPosition(2,1,readPosType,LowEffective[1]);
			}
			if(lockAxisZ.Checked)
			{
				ctrlCardObj.SetupLockPosition(3,1,readPosType,LowEffective[2]);
			}
			if(lockAxisA.Checked)
			{
				ctrlCardObj.SetupLockPosition(4,1,readPosType,LowEffective[3]);
			}
			if(lockAxisB.Checked)
			{
				ctrlCardObj.SetupLockPosition(5,1,readPosType,LowEffective[4]);
			}
			if(lockAxisC.Checked)
			{
				ctrlCardObj.SetupLockPosition(6,1,readPosType,LowEffective[5]);
			}
		}

		/// <summary>
		/// 清除锁存模式
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void btnClearLock_Click(object sender, EventArgs e)
		{
			// Lowered before clearing so position reads are refused until the mode is set again.
			this.lockModeSetflag = false;

			//选择第几轴(1,2,3,4,5,6)
			for(int axis = 1 ; axis <= MAXAXIS ; axis++)
			{
				// Every axis from 1 to MAXAXIS is cleared, not only the ones that were armed.
				ctrlCardObj.ClrLockPosition(axis);
			}

			// Blanked so latched values from before the clear are not left on screen.
			this.lockPosX.Text = "";
			this.lockPosY.Text = "";
			this.lockPosZ.Text = "";
			this.lockPosA.Text = "";
			this.lockPosB.Text = "";
			this.lockPosC.Text = "";
		}

		/// <summary>
		/// 点击获取锁存位置
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void btnGetLockPos_Click(object sender, EventArgs e)
		{
			// Without an armed mode there is nothing to read, so the user is told and no card call
			// is made.
			if(!lockModeSetflag)
			{
				MessageBox.Show("请先设置锁存模式！");
				return;
			}

			// Only a status of exactly 1 counts as triggered. The -1 start value and any other
			// status leave that axis's text box unchanged.
			int xFlag = -1;
			int yFlag = -1;
			int zFlag = -1;
			int aFlag = -1;
			int bFlag = -1;
			int cFlag = -1;
			// All six statuses are read before any position, so each decision below uses one
			// snapshot.
			ctrlCardObj.GetLockStatus(1, out xFlag);
			ctrlCardObj.GetLockStatus(2, out yFlag);
			ctrlCardObj.GetLockStatus(3, out zFlag);
			ctrlCardObj.GetLockStatus(4, out aFlag);
			ctrlCardObj.GetLockStatus(5, out bFlag);
			ctrlCardObj.GetLockStatus(6, out cFlag);

			// An axis that has not triggered keeps whatever its box showed before, possibly a
			// value from an earlier trigger.
			if(xFlag == 1)//X轴查询到了有触发
			{
				int lockPosX;
				ctrlCardObj.GetLockPosition(1, out lockPosX);
				this.lockPosX.Text = Convert.ToString(lockPosX);
			}
			if(yFlag == 1)//Y轴查询到了有触发
			{
				int lockPosY;
				ctrlCardObj.GetLockPosition(2, out lockPosY);
				this.lockPosY.Text = Convert.ToString(lockPosY);
			}
			if(zFlag == 1)
			{
				int lockPosZ;
				ctrlCardObj.GetLockPosition(3, out lockPosZ);
				this.lockPosZ.Text = Convert.ToString(lockPosZ);
			}
			if(aFlag == 1)
			{
				int lockPosA;
				ctrlCardObj.GetLockPosition(4, out lockPosA);
				this.lockPosA.Text = Convert.ToString(lockPosA);
			}
			if(bFlag == 1)
			{
				int lockPosB;
				ctrlCardObj.GetLockPosition(5, out lockPosB);
				this.lockPosB.Text = Convert.ToString(lockPosB);
			}
			if(cFlag == 1)
			{
				int lockPosC;
				ctrlCardObj.GetLockPosition(6, out lockPosC);
				this.lockPosC.Text = Convert.ToString(lockPosC);
			}
		}
		#endregion
		#region 缓存区运动
		/// <summary>
		/// 点击缓存
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void btnCache_Click(object sender, EventArgs e)
		{
			// Both the queuing loops and the progress loop end early only when stopFlag is true,
			// so it must start false for a new run.
			this.stopFlag = false;

			//清空FIFO
			adt8960m.adt8960_reset_fifo(cardNo);

			// Each branch requires all six boxes to match exactly, and the chain has one branch
			// for each of the 63 non-empty combinations (6 single, 15 pairs, 20 triples, 15 fours,
			// 6 fives, 1 six). Axis numbers are always passed in ascending order.
			if(cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis1(1);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis1(2);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis1(3);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis1(4);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis1(5);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis1(6);
			}
			//两轴选择
			else if(cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				// Two-axis branches. X with one other axis comes first, then Y, Z, A pairs, so the
				// first argument is always the lower axis number.
				FifoAxis2(1,2);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis2(1, 3);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis2(1, 4);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis2(1, 5);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis2(1, 6);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis2(2, 3);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis2(2, 4);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis2(2, 5);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis2(2, 6);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis2(3, 4);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis2(3, 5);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis2(3, 6);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis2(4, 5);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis2(4, 6);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis2(5, 6);
			}
			//三轴选择
			else if(cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				// Three-axis branches, ordered the same way by lowest axis first.
				FifoAxis3(1, 2, 3);
			}
			else if(cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis3(1, 2, 4);
			}
			else if(cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis3(1, 2, 5);
			}
			else if(cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis3(1, 2, 6);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis3(1, 3, 4);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis3(1, 3, 5);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis3(1, 3, 6);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis3(1, 4, 5);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis3(1, 4, 6);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis3(1, 5, 6);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis3(2, 3, 4);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis3(2, 3, 5);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis3(2, 3, 6);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis3(2, 4, 5);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis3(2, 4, 6);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis3(2, 5, 6);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis3(3, 4, 5);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis3(3, 4, 6);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis3(3, 5, 6);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis3(4, 5, 6);
			}
			//四轴选择
			else if(cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				// Four-axis branches.
				FifoAxis4(1, 2, 3, 4);
			}
			else if(cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis4(1, 2, 3, 5);
			}
			else if(cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis4(1, 2, 3, 6);
			}
			else if(cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis4(1, 2, 4, 5);
			}
			else if(cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis4(1, 2, 4, 6);
			}
			else if(cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis4(1, 2, 5, 6);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis4(1, 3, 4, 5);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis4(1, 3, 4, 6);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis4(1, 3, 5, 6);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis4(1, 4, 5, 6);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				FifoAxis4(2, 3, 4, 5);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis4(2, 3, 4, 6);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis4(2, 3, 5, 6);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis4(2, 4, 5, 6);
			}
			else if(!cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis4(3, 4, 5, 6);
			}
				//五轴选择
			else if(cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && !cacheAxisC.Checked)
			{
				// Five-axis branches, each leaving out one axis.
				FifoAxis5(1, 2, 3, 4, 5);
			}
			else if(cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && !cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis5(1, 2, 3, 4, 6);
			}
			else if(cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && !cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis5(1, 2, 3, 5, 6);
			}
			else if(cacheAxisX.Checked && cacheAxisY.Checked && !cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis5(1, 2, 4, 5, 6);
			}
			else if(cacheAxisX.Checked && !cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis5(1, 3, 4, 5, 6);
			}
			else if(!cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				FifoAxis5(2, 3, 4, 5, 6);
			}
				//六轴选择
			else if(cacheAxisX.Checked && cacheAxisY.Checked && cacheAxisZ.Checked && cacheAxisA.Checked && cacheAxisB.Checked && cacheAxisC.Checked)
			{
				// The axis numbers passed here are not read by FifoAxis6, which takes all six
				// pulse boxes directly.
				FifoAxis6(1, 2, 3, 4, 5, 6);
			}
			else
			{
				// Reached only when no axis box is checked. It returns before progress polling,
				// after the FIFO has already been reset.
				MessageBox.Show("未选对轴");
				return;
			}

			//检测缓存中FIFO信号量是否依次减为0
			CheckFifoStatus();
		}

		/// <summary>
		/// 单轴缓存操作
		/// </summary>
		/// <param name="axis"></param>
		private void FifoAxis1(int axis)
		{
			// The pulse count is parsed once before the loop, so edits to the box during queuing
			// do not change the entries. Text that is not an integer makes Convert.ToInt32 throw
			// before anything is queued.
			int pulser1 = GetFifoPulser(axis);

			//根据字节数确定缓存满一次的信号量
			bytenum = 3;
			// bytenum grows by one per axis, 3 here up to 8 for six axes, and CheckFifoStatus
			// divides the card's FIFO count by it. The entry count is read once, and a count of
			// zero or less queues nothing.
			int count = Convert.ToInt32(cacheCount.Text);

			// i only advances when the card accepts an entry. A full FIFO shows a message, and the
			// entry is tried again once it is closed, until every entry is queued.
			for (int i = 0; i < count;)
			{
				//根据速度，脉冲数，加速度，添加到缓存
				if(adt8960m.adt8960_read_fifo_full(cardNo) == 0)
				{
					// Speed is re-parsed on every entry, unlike the pulse count, so a speed edit
					// during queuing applies to later entries.
					adt8960m.adt8960_fifo_inp_move1(cardNo, axis, pulser1, Convert.ToInt32(cacheSpeed.Text));
					// Only the single-axis path waits with SetupDelay after each entry. The
					// multi-axis methods queue back to back.
					ctrlCardObj.SetupDelay(1000000);
					i++;
				}
				else
				{
					// MessageBox.Show is modal, so the loop pauses until the box is closed and
					// then retries the same entry.
					MessageBox.Show("缓存满，稍后存放！");
				}
				// Pumping window messages here is what lets a stop click set stopFlag while this
				// loop runs on the UI thread.
				Application.DoEvents();

				// Entries already queued stay in the FIFO. The caller still runs CheckFifoStatus,
				// whose do-while body runs once and then exits because the flag is set.
				if (stopFlag)
				{
					return;
				}

			}
		}

		/// <summary>
		/// 二轴缓存操作
		/// </summary>
		/// <param name="axis1"></param>
		/// <param name="axis2"></param>
		private void FifoAxis2(int axis1,int axis2)
		{
			// Same retry-until-accepted loop as the single-axis case, with pulse counts for both
			// axes read once up front.
			int pulser1 = GetFifoPulser(axis1);
			int pulser2 = GetFifoPulser(axis2);

			//根据字节数确定缓存满一次的信号量
			bytenum = 4;
			// bytenum 4 matches the two-axis entry size used by CheckFifoStatus.
			int count = Convert.ToInt32(cacheCount.Text);

			for (int i = 0; i < count; )
			{
				//根据速度，脉冲数，加速度，添加到FIFO
				if(adt8960m.adt8960_read_fifo_full(cardNo) == 0)
				{
					// Pulse counts follow the same order as the axis numbers, so pulser1 goes with
					// axis1.
					adt8960m.adt8960_fifo_inp_move2(cardNo, axis1, axis2, pulser1, pulser2, Convert.ToInt32(cacheSpeed.Text));
					i++;
				}
				else
				{
					MessageBox.Show("缓存满，稍后存放！");
				}
				Application.DoEvents();

				if (stopFlag)
				{
					return;
				}

			}
		}

		/// <summary>
		/// 三轴缓存操作
		/// </summary>
		/// <param name="axis1"></param>
		/// <param name="axis2"></param>
		/// <param name="axis3"></param>
		private void FifoAxis3(int axis1,int axis2,int axis3)
		{
			// Three-axis version of the same loop. Pulses are read once, in axis order.
			int pulser1 = GetFifoPulser(axis1);
			int pulser2 = GetFifoPulser(axis2);
			int pulser3 = GetFifoPulser(axis3);

			//根据字节数确定缓存满一次的信号量
			bytenum = 5;
			int count = Convert.ToInt32(cacheCount.Text);

			for (int i = 0; i < count;)
			{
				//根据速度，脉冲数，加速度，添加到FIFO
				if(adt8960m.adt8960_read_fifo_full(cardNo) == 0)
				{
					// The entry is counted only after the card reports the FIFO not full.
					adt8960m.adt8960_fifo_inp_move3(cardNo, axis1, axis2, axis3, pulser1, pulser2, pulser3, Convert.ToInt32(cacheSpeed.Text));
					i++;
				}
				else
				{
					MessageBox.Show("缓存满，稍后存放！");
				}
				Application.DoEvents();

				if (stopFlag)
				{
					return;
				}

			}
		}

		/// <summary>
		/// 四轴缓存操作
		/// </summary>
		/// <param name="axis1"></param>
		/// <param name="axis2"></param>
		/// <param name="axis3"></param>
		/// <param name="axis4"></param>
		private void FifoAxis4(int axis1,int axis2,int axis3,int axis4)
		{
			// Four-axis version. bytenum becomes 6 below.
			int pulser1 = GetFifoPulser(axis1);
			int pulser2 = GetFifoPulser(axis2);
			int pulser3 = GetFifoPulser(axis3);
			int pulser4 = GetFifoPulser(axis4);

			//根据字节数确定缓存满一次的信号量
			bytenum = 6;
			int count = Convert.ToInt32(cacheCount.Text);

			for (int i = 0; i < count;)
			{
				//根据速度，脉冲数，加速度，添加到FIFO
				if(adt8960m.adt8960_read_fifo_full(cardNo) == 0)
				{
					// Speed is parsed per entry, so it can change mid-run.
					adt8960m.adt8960_fifo_inp_move4(cardNo, axis1, axis2, axis3, axis4, pulser1, pulser2, pulser3, pulser4,Convert.ToInt32(cacheSpeed.Text));
					i++;
				}
				else
				{
					MessageBox.Show("缓存满，稍后存放！");
				}
				Application.DoEvents();

				if (stopFlag)
				{
					return;
				}

			}
		}

		/// <summary>
		/// 五轴缓存操作
		/// </summary>
		/// <param name="axis1"></param>
		/// <param name="axis2"></param>
		/// <param name="axis3"></param>
		/// <param name="axis4"></param>
		/// <param name="axis5"></param>
		private void FifoAxis5(int axis1, int axis2, int axis3, int axis4, int axis5)
		{
			// Five-axis version. bytenum becomes 7 below.
			int pulser1 = GetFifoPulser(axis1);
			int pulser2 = GetFifoPulser(axis2);
			int pulser3 = GetFifoPulser(axis3);
			int pulser4 = GetFifoPulser(axis4);
			int pulser5 = GetFifoPulser(axis5);

			//根据字节数确定缓存满一次的信号量
			bytenum = 7;
			int count = Convert.ToInt32(cacheCount.Text);

			for (int i = 0; i < count;)
			{
				//根据速度，脉冲数，加速度，添加到FIFO
				if(adt8960m.adt8960_read_fifo_full(cardNo) == 0)
				{
					// Axes and pulses are passed as two parallel groups in matching order.
					adt8960m.adt8960_fifo_inp_move5(cardNo, axis1, axis2, axis3, axis4, axis5, pulser1, pulser2, pulser3, pulser4, pulser5, Convert.ToInt32(cacheSpeed.Text));
					i++;
				}
				else
				{
					MessageBox.Show("缓存满，稍后存放！");
				}
				Application.DoEvents();

				if (stopFlag)
				{
					return;
				}

			}
		}

		/// <summary>
		/// 六轴缓存操作
		/// </summary>
		/// <param name="axis1"></param>
		/// <param name="axis2"></param>
		/// <param name="axis3"></param>
		/// <param name="axis4"></param>
		/// <param name="axis5"></param>
		/// <param name="axis6"></param>
		private void FifoAxis6(int axis1, int axis2, int axis3, int axis4, int axis5, int axis6)
		{
			//根据字节数确定缓存满一次的信号量
			bytenum = 8;
			// The count is read once. Unlike the other FifoAxisN methods, this one parses all six
			// pulse boxes inside the loop, so edits during queuing reach later entries.
			int count = Convert.ToInt32(cacheCount.Text);

			for (int i = 0; i < count;)
			{
				//根据速度，脉冲数，加速度，添加到FIFO
				if(adt8960m.adt8960_read_fifo_full(cardNo) == 0)
				{
					// No axis numbers are sent. The call always covers all six axes, in X, Y, Z,
					// A, B, C order.
					adt8960m.adt8960_fifo_inp_move6(cardNo, Convert.ToInt32(cachePulserX.Text), Convert.ToInt32(cachePulserY.Text), Convert.ToInt32(cachePulserZ.Text),
						Convert.ToInt32(cachePulserA.Text), Convert.ToInt32(cachePulserB.Text), Convert.ToInt32(cachePulserC.Text), Convert.ToInt32(cacheSpeed.Text));
					i++;
				}
				else
				{
					MessageBox.Show("缓存满，稍后存放！");
				}
				Application.DoEvents();

				if (stopFlag)
				{
					return;
				}

			}
		}

		/// <summary>
		/// 获取选取轴的脉冲数
		/// </summary>
		/// <param name="axis"></param>
		/// <returns></returns>
		private int GetFifoPulser(int axis)
		{
			// An axis number outside 1..6 matches no case and yields 0 pulses.
			int pulser = 0;
			switch (axis)
			{
				case 1:
					pulser = Convert.ToInt32(cachePulserX.Text);
					break;
				case 2:
					pulser = Convert.ToInt32(cachePulserY.Text);
					break;
				case 3:
					pulser = Convert.ToInt32(cachePulserZ.Text);
					break;
				case 4:
					pulser = Convert.ToInt32(cachePulserA.Text);
					break;
				case 5:
					pulser = Convert.ToInt32(cachePulserB.Text);
					break;
				case 6:
					pulser = Convert.ToInt32(cachePulserC.Text);
					break;
			}
			return pulser;
		}

		/// <summary>
		/// 检查缓存运动状态
		/// </summary>
		private void CheckFifoStatus()
		{
			//判断FIFO是否空
			int FifoEmpty;  
			int FifoCount;
			// The total is read again from the text box, so if it was edited after queuing, the
			// progress figure uses the new value.
			int cnt = Convert.ToInt32(cacheCount.Text);
			// A do-while that ends only when stopFlag is true. Reaching an empty FIFO does not end
			// it, and it keeps repainting the done count until a stop.
			do
			{
				Application.DoEvents();
				// Only a result of exactly 1 is treated as empty. Anything else takes the counting
				// branch.
				FifoEmpty = adt8960m.adt8960_read_fifo_empty(cardNo);//停止后，可通过查FIFO状态验证控制器对命令的执行情况
				if (FifoEmpty != 1)
				{
					// A 50 ms pause between card reads while work remains, with events pumped on
					// both sides so the form stays responsive.
					Thread.Sleep(50);
					Application.DoEvents();
					adt8960m.adt8960_read_fifo_count(cardNo, out FifoCount);
					// The card's count is divided by the per-entry size to get entries left, and
					// that is subtracted from the total. With cnt 10, bytenum 4 and a count of 12,
					// 12/4 = 3 left, so 7 are shown as done. Integer division drops any partial
					// entry.
					FifoCount = cnt - FifoCount / bytenum;//当前已执行指令数
					// The check is the same as FifoCount <= cnt. A computed value above the total
					// is not displayed.
					if (FifoCount < cnt + 1)
					{
						cacheDone.Text = Convert.ToString(FifoCount);
					}
				}
				else
				{
					// An empty FIFO means every queued entry has run, so the full total is shown.
					cacheDone.Text = Convert.ToString(cnt);
				}
			} while (!stopFlag);

			
		}
		#endregion

		#region 输出IO
		/// <summary>
		/// 输出IO
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void OUT_CheckedChanged(object sender, System.EventArgs e)
		{
			// One handler serves all the output check boxes. The output is identified by the box's
			// Text, not by its name.
			CheckBox outBox = sender as CheckBox;
			// Names run OUT0 to OUT31, so each array index equals the output number written to the
			// card.
			string[] outName = new string[]{"OUT0","OUT1","OUT2","OUT3","OUT4","OUT5","OUT6","OUT7","OUT8","OUT9","OUT10","OUT11","OUT12","OUT13","OUT14","OUT15",
											  "OUT16","OUT17","OUT18","OUT19","OUT20","OUT21","OUT22","OUT23","OUT24","OUT25","OUT26","OUT27","OUT28","OUT29","OUT30","OUT31"};

			//输出口号
			for (int i = 0; i < 32; i++)
			{
				// Text must match one of the 32 names exactly. A box whose text matches none of
				// them writes nothing.
				if(outName[i] == outBox.Text)
				{
					// Checked sends 1 and unchecked sends 0, so the output follows the box state
					// on every change.
					if (outBox.Checked)
					{
						//输出高电平
						ctrlCardObj.WriteOutput(i , 1);
					}
					else
					{
						//输出低电平
						ctrlCardObj.WriteOutput(i, 0);
					}

					// Stops after the first match, since each name appears once.
					return;
				}
			}
		}
		#endregion
	}
}
