/*
 * Gives the rest of the program one object for driving an ADT8960 motion card through the static
 * adt8960m call layer. InitBord calls adt8960_initial, treats a positive result as the number of
 * cards, and gives axes 1 to 6 on each card default limit, position, speed and acceleration
 * settings. Every other method acts on the card whose index is in MainForm.cardNo, passes its
 * arguments on mostly unchanged and returns the library's code through the shared returnValue
 * field. SetupSpeed converts the acceleration before passing it on, and SetupDelay scales its time
 * by eight.
 */
using System;
using System.Windows.Forms;

namespace GALTATOR
{
	/// <summary>
	/// Holds no card handle of its own: each call reads MainForm.cardNo, so changing that field
	/// sends later calls to another card.
	/// </summary>
	internal class CtrlCard
	{
		/// <summary>
		/// Highest axis number InitBord sets up; axes count from 1, so its loop covers 1 through 6.
		/// </summary>
		private const int	MAXAXIS = 6;

		/// <summary>
		/// Result of the most recent card call, shared by all methods and overwritten by each; -1
		/// until the first call. Methods that make several calls store only the result of the one
		/// they assign here.
		/// </summary>
		private int returnValue = -1;

		public int InitBord()
		{
			// A positive result is used below as the number of cards, indexed 0 to count-1; 0 or
			// less means initialisation failed.
			returnValue = adt8960m.adt8960_initial();
			// On failure a general message is shown first, then one naming the cause for 0, -1 or
			// -2; any other non-positive code gets only the general message.
			if(returnValue <= 0)
			{
				MessageBox.Show("控制卡初始化失败!");
 
				if(returnValue == 0)
					MessageBox.Show("没有安装ADT8960卡！");
				if(returnValue == -1)
					MessageBox.Show("没有安装端口驱动程序！");
				if(returnValue == -2)
					MessageBox.Show("PCI桥故障！");
			}
			//初始化卡需要初始化其各指标
			for(int i=1; i<=MAXAXIS; i++)
				for(int j=0; j<returnValue; j++)
				{
					// Runs once for each pair of axis 1-6 and card. When returnValue is 0 or
					// negative the inner loop never runs, so nothing is set after a failure. The
					// card index is j itself, not MainForm.cardNo, so every detected card gets the
					// same defaults; with 2 cards, 12 axis setups run.
					adt8960m.adt8960_set_limit_mode(j, i, 0, 0, 0);			//加载极限控制信号，正负低电平有效，不减速停止
					adt8960m.adt8960_set_command_pos(j, i, 0);				//初始化指令坐标
					adt8960m.adt8960_set_actual_pos(j, i, 0);				//初始化实际坐标
					adt8960m.adt8960_set_startv(j, i, 1000);				//初始化起始速度
					adt8960m.adt8960_set_speed(j, i, 1000);					//初始化运行速度
					adt8960m.adt8960_set_acc(j, i, 625);						//初始化加速度斜率
					//切换或改变通道时要注意速度参数初始化问题
				}

			// The caller gets the card count on success, or the failure code that the message
			// boxes above have already reported.
			return returnValue;
		}

		public int GetLibVersion()
		{
			returnValue = adt8960m.adt8960_get_lib_version(MainForm.cardNo);
			return returnValue;
		}

		//硬件版本
		public float GetHardwareVersion()
		{
			// Unlike the other methods this returns the value directly and leaves returnValue
			// unchanged.
			return adt8960m.adt8960_get_hardware_ver(MainForm.cardNo);
		}


		//停止轴运行
		public int StopRun(int axis, int mode)
		{
			// Only mode 0 takes the sudden stop; any other value, negative ones included, takes
			// the decelerating stop.
			if(mode == 0)
				returnValue = adt8960m.adt8960_sudden_stop(MainForm.cardNo, axis);	//突然停止轴
			else
				returnValue = adt8960m.adt8960_dec_stop(MainForm.cardNo, axis);		//减速停止轴
			return returnValue;
		}

		//put 0 if use command position otherwise get 1
		//Setup the axis position
		public int SetupPos(int axis, int pos, int mode)
		{
			// Any nonzero mode, not just 1, writes the actual position instead of the command
			// position.
			if(mode == 0)
				returnValue = adt8960m.adt8960_set_command_pos(MainForm.cardNo, axis, pos);
			else
				returnValue = adt8960m.adt8960_set_actual_pos(MainForm.cardNo, axis, pos);
			return returnValue;
		}

		//get axis information
		public int GetCurrentInf(int axis, out int logPos, out int actPos,
			out int speed)
		{
			// Only the command-position call's result is stored and returned; the results of the
			// actual-position and speed reads are not checked or returned.
			returnValue = adt8960m.adt8960_get_command_pos(MainForm.cardNo, axis, out logPos);
			adt8960m.adt8960_get_actual_pos(MainForm.cardNo, axis, out actPos);
			adt8960m.adt8960_get_speed(MainForm.cardNo, axis, out speed);
			return returnValue;
		}

		//读数字输入
		public int ReadInput(int portNum)
		{
			// portNum goes straight to the card call, and this method makes no range check.
			returnValue = adt8960m.adt8960_read_bit(MainForm.cardNo, portNum);
			return returnValue;
		}

		//手轮方式禁止
		public int ManuDisable(int axis)
		{
			returnValue = adt8960m.adt8960_manual_disable(MainForm.cardNo, axis);
			return returnValue;
		}

		//初速和驱动速度参数设定
		public int SetupSpeed(int axis, int startV, int driveV, int acc, int accMode)
		{
			//低速和高速均实现参数设置
			//实现一次加减速控制
			if((startV - driveV) >= 0)
			{
				// Reached when the start speed is not below the drive speed, for example startV
				// 500 and driveV 300. Both start and running speed become startV, and neither the
				// ramp mode nor the acceleration is written in this case.
				returnValue = adt8960m.adt8960_set_startv(MainForm.cardNo, axis, startV);				//初始化起始速度
				adt8960m.adt8960_set_speed(MainForm.cardNo, axis, startV);								//初始化运行速度
			}
			else
			{
				// Acceleration is set only when driveV exceeds startV. accMode 0 and 1 are the
				// only values handled; for any other value no card call is made and the method
				// returns whatever the previous call left in returnValue.
				if(accMode == 0)
				{
					adt8960m.adt8960_set_ad_mode(MainForm.cardNo, axis, 0);									//初始化加减速曲线
					returnValue = adt8960m.adt8960_set_startv(MainForm.cardNo, axis, startV);				//初始化起始速度
					adt8960m.adt8960_set_speed(MainForm.cardNo, axis, driveV);								//初始化运行速度
					// acc is divided by 125 in integer arithmetic before it reaches the card. For
					// example, acc 1000 gives 8, and any acc under 125 gives 0.
					adt8960m.adt8960_set_acc(MainForm.cardNo, axis, acc / 125);							//初始化加速度斜率ADT8960_set_ac(uint16 aix, uint32 acceleration)(low byte means BIT0-15 
				}
				//实现二次加减速控制
				else if(accMode == 1)
				{
					//计算角度，入加速，减速比是常数,不管加速度是多少
					float		dacc;
					int			tacc;
					
					// Both operands are int, so the quotient is truncated before it is converted
					// to float. With startV 100, driveV 1100 and acc 200: acc/2 is 100, and
					// 1000/100 gives 10. An acc below 2 makes the divisor 0, and the integer
					// division throws DivideByZeroException.
					dacc = Convert.ToSingle((driveV - startV) / (acc / 2));
					// Division is in float from here on, so with the numbers above, 200 / (10/2)
					// gives 40. If the speed gap was smaller than acc/2, the line above gave 0,
					// and this divides by float zero, giving infinity instead of throwing.
					dacc = acc / (dacc / 2);
					// With the numbers above, 1000000/40 gives 25000; an infinity from the line
					// above gives 0. Convert.ToInt32 rounds the float to the nearest integer
					// instead of truncating it.
					tacc = Convert.ToInt32(1000000 / dacc);

					// Writes the same start speed, drive speed and acc/125 slope as mode 0, but
					// with ramp mode 1 and the computed tacc added.
					adt8960m.adt8960_set_ad_mode(MainForm.cardNo, axis, 1);									//初始化加减速曲线
					returnValue = adt8960m.adt8960_set_startv(MainForm.cardNo, axis, startV);				//初始化起始速度
					adt8960m.adt8960_set_speed(MainForm.cardNo, axis, driveV);								//初始化运行速度
					adt8960m.adt8960_set_acc(MainForm.cardNo, axis, acc / 125);							//初始化加速度斜率ADT8960_set_ac(uint16 aix, uint32 acceleration)(low byte means BIT0-15 
					adt8960m.adt8960_set_acac(MainForm.cardNo, axis, tacc);								//初始化二次加减速时间，单位为微秒
				}
			}
			return returnValue;
		}

		//手轮控制时，手轮指标设定
		public int ManuPmove(int axis, int pulser)
		{
			returnValue = adt8960m.adt8960_manual_pmove(MainForm.cardNo, axis, pulser);
			return returnValue;
		}

		//手轮控制时，手轮启动
		public int ManuContinue(int axis)
		{
			returnValue = adt8960m.adt8960_manual_continue(MainForm.cardNo, axis);
			return returnValue;
		}

		//单轴点到点运动
		public int AxisPmove(int axis, int pulser)
		{
			// pulser is passed on as is; this method checks neither its sign nor its size.
			returnValue = adt8960m.adt8960_pmove(MainForm.cardNo, axis, pulser);
			return returnValue;
		}

		//单轴连续运动
		public int AxisContinueMove(int axis, int dir)
		{
			// dir is passed on unchanged, so which values mean which direction is decided by the
			// card call.
			returnValue = adt8960m.adt8960_continue_move(MainForm.cardNo, axis, dir);
			return returnValue;
		}

		///<summary>
		///双轴基于梯形加减速插补运动函数
		/// 参数1：规范运动轴轴号，取值范围为（1--6）
		/// 参数2：规范运动轴轴号，取值范围为（1--6）
		/// 参数3：规范运动轴运动脉冲数，单位为脉冲
		/// 参数4：规范运动轴运动脉冲数，单位为脉冲
		///</summary>
		public int InterpMove2(int axis1, int axis2, int pulser1, int pulser2)
		{
			// Axis numbers and pulse counts reach the card call in the same order. The method
			// checks neither that the axes differ nor that they lie in 1-6, and the same holds for
			// the three- to five-axis versions below.
			returnValue = adt8960m.adt8960_inp_move2(MainForm.cardNo, axis1, axis2, pulser1, pulser2);
			return returnValue;
		}

		///<summary>
		///三轴基于梯形加减速插补运动函数
		/// 参数1：规范运动轴轴号，取值范围为（1--6）
		/// 参数2：规范运动轴轴号，取值范围为（1--6）
		/// 参数3：规范运动轴轴号，取值范围为（1--6）
		/// 参数4：规范运动轴运动脉冲数，单位为脉冲
		/// 参数5：规范运动轴运动脉冲数，单位为脉冲
		/// 参数6：规范运动轴运动脉冲数，单位为脉冲
		///</summary>
		public int InterpMove3(int axis1, int axis2, int axis3, int pulser1,
			int pulser2, int pulser3)
		{
			returnValue = adt8960m.adt8960_inp_move3(MainForm.cardNo, axis1, axis2, axis3, pulser1, pulser2, pulser3);
			return returnValue;
		}

		///<summary>
		///四轴基于梯形加减速插补运动函数
		/// 参数1：规范运动轴轴号，取值范围为（1--6）
		/// 参数2：规范运动轴轴号，取值范围为（1--6）
		/// 参数3：规范运动轴轴号，取值范围为（1--6）
		/// 参数4：规范运动轴轴号，取值范围为（1--6）
		/// 参数5：规范运动轴运动脉冲数，单位为脉冲
		/// 参数6：规范运动轴运动脉冲数，单位为脉冲
		/// 参数7：规范运动轴运动脉冲数，单位为脉冲
		/// 参数8：规范运动轴运动脉冲数，单位为脉冲
		///</summary>
		public int InterpMove4(int axis1, int axis2, int axis3,	int axis4,
			int pulser1, int pulser2, int pulser3, int pulser4)
		{
			returnValue = adt8960m.adt8960_inp_move4(MainForm.cardNo, axis1, axis2, axis3, axis4, pulser1, pulser2, pulser3, pulser4);
			return returnValue;
		}

		///<summary>
		///五轴基于梯形加减速插补运动函数
		/// 参数1：规范运动轴轴号，取值范围为（1--6）
		/// 参数2：规范运动轴轴号，取值范围为（1--6）
		/// 参数3：规范运动轴轴号，取值范围为（1--6）
		/// 参数4：规范运动轴轴号，取值范围为（1--6）
		/// 参数5：规范运动轴轴号，取值范围为（1--6）
		/// 参数6：规范运动轴运动脉冲数，单位为脉冲
		/// 参数7：规范运动轴运动脉冲数，单位为脉冲
		/// 参数8：规范运动轴运动脉冲数，单位为脉冲
		/// 参数9：规范运动轴运动脉冲数，单位为脉冲
		/// 参数10：规范运动轴运动脉冲数，单位为脉冲
		///</summary>
		public int InterpMove5(int axis1, int axis2, int axis3,	int axis4, int axis5,
			int pulser1, int pulser2, int pulser3, int pulser4, int pulser5)
		{
			returnValue = adt8960m.adt8960_inp_move5(MainForm.cardNo, axis1, axis2, axis3, axis4, axis5, pulser1, pulser2, pulser3, pulser4, pulser5);
			return returnValue;
		}
		
		///<summary>
		///六轴基于梯形加减速插补运动函数
		/// 参数1：轴1运动脉冲数，单位为脉冲
		/// 参数2：轴2运动脉冲数，单位为脉冲
		/// 参数3：轴3运动脉冲数，单位为脉冲
		/// 参数4：轴4运动脉冲数，单位为脉冲
		/// 参数5：轴5运动脉冲数，单位为脉冲
		/// 参数6：轴6运动脉冲数，单位为脉冲
		///</summary>
		public int InterpMove6(int pulser1,	int pulser2, int pulser3, int pulser4,
			int pulser5, int pulser6)
		{
			// No axis numbers are passed, so pulser1 to pulser6 pair with axes 1 to 6 in order.
			returnValue = adt8960m.adt8960_inp_move6(MainForm.cardNo, pulser1, pulser2, pulser3, pulser4, pulser5, pulser6);
			return returnValue;
		}

		///<summary>
		///带对称的相对坐标单轴运动加减速控制
		/// 参数1：规范运动轴轴号，取值范围为（1--6）
		/// 参数2：规范运动轴的脉冲数
		/// 参数3：起始脉冲输出频率，单位为赫兹（HZ）
		/// 参数4：驱动脉冲输出频率，单位为赫兹（HZ）
		/// 参数5：脉冲输出加减速时间，单位为秒，（1--10）几类
		/// 参数6：脉冲输出加减速时间，单位为微秒，（20--100000）几类
		/// 参数7：脉冲输出加减速方式：0--按梯形速度曲线对称加减速，
		///	1--按S形曲线对称加减速
		///</summary>
		public int SymRelativeMove(int axis, int pulser, int lspd, int hspd, double tacc, int vacc,
			int mode)
		{
			// Every parameter, including the double tacc and the int vacc, passes through
			// unchanged, so the ranges listed above are not enforced here or in the other
			// symmetric moves.
			returnValue = adt8960m.adt8960_symmetry_relative_move(MainForm.cardNo, axis, pulser, lspd, hspd, tacc, vacc, mode);
			return returnValue;
		}

		///<summary>
		///带对称的绝对坐标单轴运动加减速控制
		/// 参数1：规范运动轴轴号，取值范围为（1--6）
		/// 参数2：规范运动轴的绝对坐标位置值，单位为脉冲
		/// 参数3：起始脉冲输出频率，单位为赫兹（HZ）
		/// 参数4：驱动脉冲输出频率，单位为赫兹（HZ）
		/// 参数5：脉冲输出加减速时间，单位为秒，（1--10）几类
		/// 参数6：脉冲输出加减速时间，单位为微秒，（20--100000）几类
		/// 参数7：脉冲输出加减速方式：0--按梯形速度曲线对称加减速，
		///	1--按S形曲线对称加减速
		///</summary>
		public int SymAbsoluteMove(int axis, int pulser, int lspd, int hspd, double tacc, int vacc,
			int mode)
		{
			returnValue = adt8960m.adt8960_symmetry_absolute_move(MainForm.cardNo, axis, pulser, lspd, hspd, tacc, vacc, mode);
			return returnValue;
		}

		///<summary>
		///带对称的相对坐标双轴两轴线性插补运动加减速控制
		/// 参数1：规范运动轴轴号1，取值范围为（1--6）
		/// 参数2：规范运动轴轴号2，取值范围为（1--6）
		/// 参数3：规范运动轴轴号1的相对坐标位置值，单位为脉冲
		/// 参数4：规范运动轴轴号2的相对坐标位置值，单位为脉冲
		/// 参数5：起始脉冲输出频率，单位为赫兹（HZ）
		/// 参数6：驱动脉冲输出频率，单位为赫兹（HZ）
		/// 参数7：脉冲输出加减速时间，单位为秒，（1--10）几类
		/// 参数8：脉冲输出加减速时间，单位为微秒，（20--100000）几类
		/// 参数9：脉冲输出加减速方式：0--按梯形速度曲线对称加减速，
		///	1--按S形曲线对称加减速
		///</summary>
		public int SymRelativeLine2(int axis1, int axis2, int pulser1, int pulser2, int lspd, int hspd,
			double tacc, int vacc,int mode)
		{
			// Same pass-through as the single-axis form, with the two axes and their relative
			// pulse counts in matching order.
			returnValue = adt8960m.adt8960_symmetry_relative_line2(MainForm.cardNo, axis1, axis2, pulser1, pulser2, lspd, hspd, tacc, vacc, mode);
			return returnValue;
		}

		///<summary>
		///带对称的绝对坐标双轴两轴线性插补运动加减速控制
		/// 参数1：规范运动轴轴号1，取值范围为（1--6）
		/// 参数2：规范运动轴轴号2，取值范围为（1--6）
		/// 参数3：规范运动轴轴号1的绝对坐标位置值，单位为脉冲
		/// 参数4：规范运动轴轴号2的绝对坐标位置值，单位为脉冲
		/// 参数5：起始脉冲输出频率，单位为赫兹（HZ）
		/// 参数6：驱动脉冲输出频率，单位为赫兹（HZ）
		/// 参数7：脉冲输出加减速时间，单位为秒，（1--10）几类
		/// 参数8：脉冲输出加减速时间，单位为微秒，（20--100000）几类
		/// 参数9：脉冲输出加减速方式：0--按梯形速度曲线对称加减速，
		///	1--按S形曲线对称加减速
		///</summary>
		public int SymAbsoluteLine2(int axis1, int axis2, int pulser1, int pulser2, int lspd, int hspd,
			double tacc, int vacc,int mode)
		{
			// Pulse values here are target coordinates, not distances, so repeating the same call
			// does not move the axes again unless their positions have changed.
			returnValue = adt8960m.adt8960_symmetry_absolute_line2(MainForm.cardNo, axis1, axis2, pulser1, pulser2, lspd, hspd, tacc, vacc, mode);
			return returnValue;
		}

		///<summary>
		///带对称的相对坐标三轴线性插补运动加减速控制
		/// 参数1：规范运动轴轴号1，取值范围为（1--6）
		/// 参数2：规范运动轴轴号2，取值范围为（1--6）
		/// 参数3：规范运动轴轴号3，取值范围为（1--6）
		/// 参数4：规范运动轴轴号1的相对坐标位置值，单位为脉冲
		/// 参数5：规范运动轴轴号2的相对坐标位置值，单位为脉冲
		/// 参数6：规范运动轴轴号3的相对坐标位置值，单位为脉冲
		/// 参数7：起始脉冲输出频率，单位为赫兹（HZ）
		/// 参数8：驱动脉冲输出频率，单位为赫兹（HZ）
		/// 参数9：脉冲输出加减速时间，单位为秒，（1--10）几类
		/// 参数10：脉冲输出加减速时间，单位为微秒，（20--100000）几类
		/// 参数11：脉冲输出加减速方式：0--按梯形速度曲线对称加减速，
		///	1--按S形曲线对称加减速
		///</summary>
		public int SymRelativeLine3(int axis1, int axis2, int axis3, int pulser1, int pulser2, int pulser3,
			int lspd, int hspd,	double tacc, int vacc, int mode)
		{
			returnValue = adt8960m.adt8960_symmetry_relative_line3(MainForm.cardNo, axis1, axis2, axis3, pulser1, pulser2, pulser3, lspd, hspd, tacc, vacc, mode);
			return returnValue;
		}

		///<summary>
		///带对称的绝对坐标三轴线性插补运动加减速控制
		/// 参数1：规范运动轴轴号1，取值范围为（1--6）
		/// 参数2：规范运动轴轴号2，取值范围为（1--6）
		/// 参数3：规范运动轴轴号3，取值范围为（1--6）
		/// 参数4：规范运动轴轴号1的绝对坐标位置值，单位为脉冲
		/// 参数5：规范运动轴轴号2的绝对坐标位置值，单位为脉冲
		/// 参数6：规范运动轴轴号3的绝对坐标位置值，单位为脉冲
		/// 参数7：起始脉冲输出频率，单位为赫兹（HZ）
		/// 参数8：驱动脉冲输出频率，单位为赫兹（HZ）
		/// 参数9：脉冲输出加减速时间，单位为秒，（1--10）几类
		/// 参数10：脉冲输出加减速时间，单位为微秒，（20--100000）几类
		/// 参数11：脉冲输出加减速方式：0--按梯形速度曲线对称加减速，
		///	1--按S形曲线对称加减速
		///</summary>
		public int SymAbsoluteLine3(int axis1, int axis2, int axis3, int pulser1, int pulser2, int pulser3,
			int lspd, int hspd,	double tacc, int vacc, int mode)
		{
			returnValue = adt8960m.adt8960_symmetry_absolute_line3(MainForm.cardNo, axis1, axis2, axis3, pulser1, pulser2, pulser3, lspd, hspd, tacc, vacc, mode);
			return returnValue;
		}

		///<summary>
		///带对称的相对坐标四轴线性插补运动加减速控制
		/// 参数1：规范运动轴轴号1，取值范围为（1--6）
		/// 参数2：规范运动轴轴号2，取值范围为（1--6）
		/// 参数3：规范运动轴轴号3，取值范围为（1--6）
		/// 参数4：规范运动轴轴号4，取值范围为（1--6）
		/// 参数5：规范运动轴轴号1的相对坐标位置值，单位为脉冲
		/// 参数6：规范运动轴轴号2的相对坐标位置值，单位为脉冲
		/// 参数7：规范运动轴轴号3的相对坐标位置值，单位为脉冲
		/// 参数8：规范运动轴轴号4的相对坐标位置值，单位为脉冲
		/// 参数9：起始脉冲输出频率，单位为赫兹（HZ）
		/// 参数10：驱动脉冲输出频率，单位为赫兹（HZ）
		/// 参数11：脉冲输出加减速时间，单位为秒，（1--10）几类
		/// 参数12：脉冲输出加减速时间，单位为微秒，（20--100000）几类
		/// 参数13：脉冲输出加减速方式：0--按梯形速度曲线对称加减速，
		///	1--按S形曲线对称加减速
		///</summary>
		public int SymRelativeLine4(int axis1, int axis2, int axis3, int axis4,
			int pulser1, int pulser2, int pulser3, int pulser4,
			int lspd, int hspd, double tacc, int vacc, int mode)
		{
			returnValue = adt8960m.adt8960_symmetry_relative_line4(MainForm.cardNo, axis1, axis2, axis3, axis4,
									pulser1, pulser2, pulser3, pulser4, lspd, hspd, tacc, vacc, mode);
			return returnValue;
		}

		///<summary>
		///带对称的绝对坐标四轴线性插补运动加减速控制
		/// 参数1：规范运动轴轴号1，取值范围为（1--6）
		/// 参数2：规范运动轴轴号2，取值范围为（1--6）
		/// 参数3：规范运动轴轴号3，取值范围为（1--6）
		/// 参数4：规范运动轴轴号4，取值范围为（1--6）
		/// 参数5：规范运动轴轴号1的绝对坐标位置值，单位为脉冲
		/// 参数6：规范运动轴轴号2的绝对坐标位置值，单位为脉冲
		/// 参数7：规范运动轴轴号3的绝对坐标位置值，单位为脉冲
		/// 参数8：规范运动轴轴号4的绝对坐标位置值，单位为脉冲
		/// 参数9：起始脉冲输出频率，单位为赫兹（HZ）
		/// 参数10：驱动脉冲输出频率，单位为赫兹（HZ）
		/// 参数11：脉冲输出加减速时间，单位为秒，（1--10）几类
		/// 参数12：脉冲输出加减速时间，单位为微秒，（20--100000）几类
		/// 参数13：脉冲输出加减速方式：0--按梯形速度曲线对称加减速，
		///	1--按S形曲线对称加减速
		///</summary>
		public int SymAbsoluteLine4(int axis1, int axis2, int axis3, int axis4,
			int pulser1, int pulser2, int pulser3, int pulser4,
			int lspd, int hspd, double tacc, int vacc, int mode)
		{
			returnValue = adt8960m.adt8960_symmetry_absolute_line4(MainForm.cardNo, axis1, axis2, axis3, axis4,
							pulser1, pulser2, pulser3, pulser4, lspd, hspd, tacc, vacc, mode);
			return returnValue;
		}

		///<summary>
		///带对称的相对坐标五轴线性插补运动加减速控制
		/// 参数1：规范运动轴轴号1，取值范围为（1--6）
		/// 参数2：规范运动轴轴号2，取值范围为（1--6）
		/// 参数3：规范运动轴轴号3，取值范围为（1--6）
		/// 参数4：规范运动轴轴号4，取值范围为（1--6）
		/// 参数5：规范运动轴轴号5，取值范围为（1--6）
		/// 参数6：规范运动轴轴号1的相对坐标位置值，单位为脉冲
		/// 参数7：规范运动轴轴号2的相对坐标位置值，单位为脉冲
		/// 参数8：规范运动轴轴号3的相对坐标位置值，单位为脉冲
		/// 参数9：规范运动轴轴号4的相对坐标位置值，单位为脉冲
		/// 参数10：规范运动轴轴号5的相对坐标位置值，单位为脉冲
		/// 参数11：起始脉冲输出频率，单位为赫兹（HZ）
		/// 参数12：驱动脉冲输出频率，单位为赫兹（HZ）
		/// 参数13：脉冲输出加减速时间，单位为秒，（1--10）几类
		/// 参数14：脉冲输出加减速时间，单位为微秒，（20--100000）几类
		/// 参数15：脉冲输出加减速方式：0--按梯形速度曲线对称加减速，
		///	1--按S形曲线对称加减速
		///</summary>
		public int SymRelativeLine5(int axis1, int axis2, int axis3, int axis4, int axis5,
			int pulser1, int pulser2, int pulser3, int pulser4, int pulser5,
			int lspd, int hspd, double tacc, int vacc, int mode)
		{
			returnValue = adt8960m.adt8960_symmetry_relative_line5(MainForm.cardNo, axis1, axis2, axis3, axis4, axis5,
					pulser1, pulser2, pulser3, pulser4, pulser5, lspd, hspd, tacc, vacc, mode);
			return returnValue;
		}

		///<summary>
		///带对称的绝对坐标五轴线性插补运动加减速控制
		/// 参数1：规范运动轴轴号1，取值范围为（1--6）
		/// 参数2：规范运动轴轴号2，取值范围为（1--6）
		/// 参数3：规范运动轴轴号3，取值范围为（1--6）
		/// 参数4：规范运动轴轴号4，取值范围为（1--6）
		/// 参数5：规范运动轴轴号5，取值范围为（1--6）
		/// 参数6：规范运动轴轴号1的绝对坐标位置值，单位为脉冲
		/// 参数7：规范运动轴轴号2的绝对坐标位置值，单位为脉冲
		/// 参数8：规范运动轴轴号3的绝对坐标位置值，单位为脉冲
		/// 参数9：规范运动轴轴号4的绝对坐标位置值，单位为脉冲
		/// 参数10：规范运动轴轴号5的绝对坐标位置值，单位为脉冲
		/// 参数11：起始脉冲输出频率，单位为赫兹（HZ）
		/// 参数12：驱动脉冲输出频率，单位为赫兹（HZ）
		/// 参数13：脉冲输出加减速时间，单位为秒，（1--10）几类
		/// 参数14：脉冲输出加减速时间，单位为微秒，（20--100000）几类
		/// 参数15：脉冲输出加减速方式：0--按梯形速度曲线对称加减速，
		///	1--按S形曲线对称加减速
		///</summary>
		public int SymAbsoluteLine5(int axis1, int axis2, int axis3, int axis4, int axis5,
			int pulser1, int pulser2, int pulser3,int pulser4, int pulser5,
			int lspd, int hspd, double tacc, int vacc, int mode)
		{
			returnValue = adt8960m.adt8960_symmetry_absolute_line5(MainForm.cardNo, axis1, axis2, axis3, axis4, axis5,
						pulser1, pulser2, pulser3, pulser4, pulser5, lspd, hspd, tacc, vacc, mode);
			return returnValue;
		}
			
		///<summary>
		///带对称的相对坐标六轴线性插补运动加减速控制
		/// 参数1：轴1的相对坐标位置值，单位为脉冲
		/// 参数2：轴2的相对坐标位置值，单位为脉冲
		/// 参数3：轴3的相对坐标位置值，单位为脉冲
		/// 参数4：轴4的相对坐标位置值，单位为脉冲
		/// 参数5：轴5的相对坐标位置值，单位为脉冲
		/// 参数6：轴6的相对坐标位置值，单位为脉冲
		/// 参数7：起始脉冲输出频率，单位为赫兹（HZ）
		/// 参数8：驱动脉冲输出频率，单位为赫兹（HZ）
		/// 参数9：脉冲输出加减速时间，单位为秒，（1--10）几类
		/// 参数10：脉冲输出加减速时间，单位为微秒，（20--100000）几类
		/// 参数11：脉冲输出加减速方式：0--按梯形速度曲线对称加减速，
		///	1--按S形曲线对称加减速
		///</summary>
		public int SymRelativeLine6(int pulser1, int pulser2, int pulser3, int pulser4, int pulser5, int pulser6,
			int lspd, int hspd, double tacc, int vacc, int mode)
		{
			// As with InterpMove6, no axis numbers are given; the six values pair with axes 1 to 6
			// in order.
			returnValue = adt8960m.adt8960_symmetry_relative_line6(MainForm.cardNo, pulser1, pulser2, pulser3, pulser4, pulser5, pulser6,
											lspd, hspd, tacc, vacc, mode);
			return returnValue;
		}

		///<summary>
		///带对称的绝对坐标六轴线性插补运动加减速控制
		/// 参数1：轴1的绝对坐标位置值，单位为脉冲
		/// 参数2：轴2的绝对坐标位置值，单位为脉冲
		/// 参数3：轴3的绝对坐标位置值，单位为脉冲
		/// 参数4：轴4的绝对坐标位置值，单位为脉冲
		/// 参数5：轴5的绝对坐标位置值，单位为脉冲
		/// 参数6：轴6的绝对坐标位置值，单位为脉冲
		/// 参数7：起始脉冲输出频率，单位为赫兹（HZ）
		/// 参数8：驱动脉冲输出频率，单位为赫兹（HZ）
		/// 参数9：脉冲输出加减速时间，单位为秒，（1--10）几类
		/// 参数10：脉冲输出加减速时间，单位为微秒，（20--100000）几类
		/// 参数11：脉冲输出加减速方式：0--按梯形速度曲线对称加减速，
		///	1--按S形曲线对称加减速
		///</summary>
		public  int SymAbsoluteLine6(int pulser1, int pulser2, int pulser3, int pulser4, int pulser5, int pulser6,
			int lspd, int hspd, double tacc, int vacc, int mode)
		{
			returnValue = adt8960m.adt8960_symmetry_absolute_line6(MainForm.cardNo, pulser1, pulser2, pulser3, pulser4, pulser5, pulser6,
				lspd, hspd, tacc, vacc, mode);
			return returnValue;
		}
		
		#region 各功能参数设定
		//脉冲发送形式设定
		public int SetupPulserMode(int axis, int pulser)
		{
			// The caller chooses only the pulse mode; the last two arguments of the card call are
			// always 0.
			returnValue = adt8960m.adt8960_set_pulse_mode(MainForm.cardNo, axis, pulser, 0, 0);
			return returnValue;
		}

		//限位信号逻辑设定
		public int SetupLimitMode(int axis, int pLmt, int nLmt, int logic)
		{
			// pLmt, nLmt and logic go through unchanged. InitBord sets this same call to 0, 0, 0
			// for every axis, and a call here for the chosen axis replaces that setting.
			returnValue = adt8960m.adt8960_set_limit_mode(MainForm.cardNo, axis, pLmt, nLmt, logic);
			return returnValue;
		}

		//STOP信号逻辑设定
		public int SetupStop0Mode(int axis, int stop0, int logic)
		{
			returnValue = adt8960m.adt8960_set_stop0_mode(MainForm.cardNo, axis, stop0, logic);
			return returnValue;
		}

		//STOP信号逻辑设定
		public int SetupStop1Mode(int axis, int stop1, int logic)
		{
			returnValue = adt8960m.adt8960_set_stop1_mode(MainForm.cardNo, axis, stop1, logic);
			return returnValue;
		}
		#endregion 设定各功能参数

		#region 基础参数设定
		//突停输入设定
		public int SetupHardStop(int eff, int logic)
		{
			// This setting applies to the card as a whole, since no axis argument is taken.
			returnValue = adt8960m.adt8960_set_suddenstop_mode(MainForm.cardNo, eff, logic);
			return returnValue;
		}

		//输出数字信号
		public int WriteOutput(int portNum, int value)
		{
			// portNum and value go to the card call unchanged; no check is made here.
			returnValue = adt8960m.adt8960_write_bit(MainForm.cardNo, portNum, value);
			return returnValue;
		}

		//设定IO模式（功能确认）
		//OUTn:ADT8960_IO_MODE_DEFAULT 默认为逻辑0；ADT8960_IO_MODE_ONESHOT 运动时输出逻辑1；
		//INn:ADT8960_IO_MODE_SIMPLE 作为脉冲计数器；ADT8960_IO_MODE_CLRONCMP 位置比较后自动清零；
		public int SetIoMode(int v1, int v2)
		{
			// v1 and v2 go through unchanged; the mode names in the comment above are not used by
			// this code.
			returnValue = adt8960m.adt8960_set_io_mode(MainForm.cardNo, v1, v2);
			return returnValue;
		}
		#endregion 设定基础参数

		#region 位置同步触发功能
		//设定寄存器设定
		public int SetupLockPosition(int axis, int mode, int regi, int logic)
		{
			returnValue = adt8960m.adt8960_set_lock_position(MainForm.cardNo, axis, mode, regi, logic);
			return returnValue;
		}

		//寄存器状态获取
		public int GetLockStatus(int axis, out int v)
		{
			// v is filled by the card call; the returned value is the call's result, not the
			// status.
			returnValue = adt8960m.adt8960_get_lock_status(MainForm.cardNo, axis, out v);
			return returnValue;
		}

		//锁存位置获取
		public int GetLockPosition(int axis, out int pos)
		{
			// pos is filled by the card call; as with GetLockStatus, the return value is the
			// call's own result.
			returnValue = adt8960m.adt8960_get_lock_position(MainForm.cardNo, axis, out pos);
			return returnValue;
		}

		//同步触发延时设定
		public int SetupDelay(int time)
		{
			// time is multiplied by 8 before the call; for example, 10 becomes 80. Values above
			// int.MaxValue/8 overflow, and the product wraps unless the build checks arithmetic.
			returnValue = adt8960m.adt8960_set_delay_time(MainForm.cardNo, (time*8));
			return returnValue;
		}

		//清除同步状态
		public int ClrLockPosition(int axis)
		{
			// Takes only the axis and forwards it with MainForm.cardNo; the result is stored in
			// returnValue like the other calls.
			returnValue = adt8960m.adt8960_clr_lock_status(MainForm.cardNo, axis);
			return returnValue;
		}
		#endregion 位置同步触发功能
	}
}
