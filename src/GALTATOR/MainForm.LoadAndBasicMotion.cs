/*
 * Runs the main window of a six-axis motion control card tool, where axes 1 to 6 map to X, Y, Z,
 * A, B and C, and axis i reads its fields at array index i-1. The Load handler initialises the
 * card through ctrlCardObj and fills the card list, the acceleration-mode boxes and the homing
 * table, then starts the timer and wires OUT0 to OUT31 to one shared handler. The timer handler
 * then polls every axis for positions, speed and input signals. Button handlers parse the text
 * boxes into per-axis arrays, apply them with SetupSpeed and then start an interpolated move or a
 * manual pulse mode, or stop or zero all axes. The label arrays are sized MAXAXIS with six
 * initialisers, so MAXAXIS must be 6 for this to compile.
 */
using System;
using System.Windows.Forms;

namespace GALTATOR
{
    /// <summary>
    /// 主页面类
    /// </summary>
    public partial class MainForm : Form
    {
        //声明控制卡对象
        private CtrlCard ctrlCardObj = new CtrlCard();  

        public MainForm()
        {
            // Creates the designer controls; it must run before the Load handler, which fills and
            // wires those controls.
            InitializeComponent();
        }

        private void toolStripStatusLabel1_Click(object sender, EventArgs e)
        {

        }
        /// <summary>
        /// 窗体初始化操作
        /// </summary>
        private void MainFormLoad(object sender, EventArgs e)
        {
            //初始化板卡
            int iRetSum = ctrlCardObj.InitBord();
            // InitBord returns the number of cards found. Only a positive count fills the
            // selector, so with zero or a negative result the list stays empty and cardNo keeps
            // its earlier value.
            if (iRetSum > 0)
            {
                for (int i = 0; i < iRetSum; i++)
                {
                    // Items are the ints 0 to count-1, so each item's text is the plain card
                    // number that cardIndexChange parses back with Convert.ToInt32.
                    CardIndex.Items.Add(i);
                }
                CardIndex.SelectedIndex = 0;
                // Kept in step with the selected index so the first card is addressed even if no
                // later selection change happens.
                cardNo = 0;   
            }
            // Appends the raw count to the designer text, so a zero or negative result from
            // InitBord is shown as it is.
            toolStripStatusLabelCardNum.Text += Convert.ToString(iRetSum);

            // Item order matters: the SelectedIndex of these boxes, 0 for trapezoidal and 1 for
            // S-curve, is passed directly as the mode argument of SetupSpeed. Selecting index 0
            // makes trapezoidal the default.
            CmbAccModeX.Items.Add("梯形加减速");
            CmbAccModeX.Items.Add( "S形加减速");
            CmbAccModeX.SelectedIndex = 0;
            CmbAccModeY.Items.Add("梯形加减速");
            CmbAccModeY.Items.Add("S形加减速");
            CmbAccModeY.SelectedIndex = 0;
            CmbAccModeZ.Items.Add("梯形加减速");
            CmbAccModeZ.Items.Add("S形加减速");
            CmbAccModeZ.SelectedIndex = 0;
            CmbAccModeA.Items.Add("梯形加减速");
            CmbAccModeA.Items.Add("S形加减速");
            CmbAccModeA.SelectedIndex = 0;
            CmbAccModeB.Items.Add("梯形加减速");
            CmbAccModeB.Items.Add("S形加减速");
            CmbAccModeB.SelectedIndex = 0;
            CmbAccModeC.Items.Add("梯形加减速");
            CmbAccModeC.Items.Add("S形加减速");
            CmbAccModeC.SelectedIndex = 0;
          
            // The second set of mode boxes gets the same two options in the same order. The
            // selection for comAccModeC is set further down, after the homing rows.
            comAccModeX.Items.Add("梯形加减速");
            comAccModeX.Items.Add("S形加减速");
            comAccModeX.SelectedIndex = 0;
            comAccModeY.Items.Add("梯形加减速");
            comAccModeY.Items.Add("S形加减速");
            comAccModeY.SelectedIndex = 0;
            comAccModeZ.Items.Add("梯形加减速");
            comAccModeZ.Items.Add("S形加减速");
            comAccModeZ.SelectedIndex = 0;
            comAccModeA.Items.Add("梯形加减速");
            comAccModeA.Items.Add("S形加减速");
            comAccModeA.SelectedIndex = 0;
            comAccModeB.Items.Add("梯形加减速");
            comAccModeB.Items.Add("S形加减速");
            comAccModeB.SelectedIndex = 0;
            comAccModeC.Items.Add("梯形加减速");
            comAccModeC.Items.Add("S形加减速");
           
            // Adds one homing-table row per axis with 14 columns. The first column is the axis
            // letter and the last column starts empty. The other columns hold the starting values
            // in column order.
            listViewMoveHome.Items.Add(new ListViewItem(new string[] { "X", "0", "0", "-1", "0", "100", "500", "2000", "0","1000" ,"500","100","1000","" }));
            listViewMoveHome.Items.Add(new ListViewItem(new string[] { "Y", "0", "0", "-1", "0", "100", "500", "2000", "0","1000","500","100","1000","" }));
            listViewMoveHome.Items.Add(new ListViewItem(new string[] { "Z", "0", "0", "-1", "0", "100", "500", "2000", "0","1000","500","100","1000","" }));
            listViewMoveHome.Items.Add(new ListViewItem(new string[] { "A", "0", "0", "-1", "0", "100", "500", "2000", "0","1000","500","100","1000","" }));
            listViewMoveHome.Items.Add(new ListViewItem(new string[] { "B", "0", "0", "-1", "0", "100", "500", "2000", "0","1000","500","100","1000","" }));
            listViewMoveHome.Items.Add(new ListViewItem(new string[] { "C", "0", "0", "-1", "0", "100", "500", "2000", "0","1000","500","100","1000","" }));

            // Gives comAccModeC its default selection, which the block above leaves until this
            // point.
            comAccModeC.SelectedIndex = 0;
           
            //初始化定时器等待操作
            timerMain.Enabled = true;

            // All 32 output checkboxes share OUT_CheckedChanged, so that handler must tell the
            // outputs apart through its sender. These handlers are attached only after the combo
            // boxes have their defaults.
            OUT0.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT1.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT2.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT3.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT4.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT5.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT6.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT7.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT8.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT9.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT10.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT11.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT12.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT13.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT14.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT15.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT16.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT17.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT18.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT19.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT20.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT21.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT22.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT23.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT24.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT25.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT26.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT27.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT28.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT29.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT30.CheckedChanged += new EventHandler(OUT_CheckedChanged);
            OUT31.CheckedChanged += new EventHandler(OUT_CheckedChanged);

        }  

        /// <summary>
        /// Runs when the selected card changes. It parses the selected text into cardNo, so an
        /// empty selection would make Convert.ToInt32 throw a FormatException. It then rebuilds
        /// both version labels.
        /// </summary>
        private void cardIndexChange(object sender, EventArgs e)
        {
            //当板卡号改变时，改变全局板卡int变量
            cardNo = Convert.ToInt32(CardIndex.Text);
            
            //显示当前板卡的版本信息
            toolStripStatusLabelLibVersion.Text = "库函数版本号:";
            // Resetting both label prefixes first keeps repeated card changes from appending one
            // version after another.
            toolStripStatusLabelHardwareVersion.Text = "硬件版本:" ;
            // The version calls take no card number and rely on whatever card state ctrlCardObj
            // holds.
            toolStripStatusLabelLibVersion.Text += Convert.ToString(ctrlCardObj.GetLibVersion());
            toolStripStatusLabelHardwareVersion.Text += Convert.ToString(ctrlCardObj.GetHardwareVersion());
        }

        private void StartVW_TextChanged(object sender, EventArgs e)
        {

        }
        /// <summary>
        /// 直线插补操作
        /// </summary>
        private void button4_Click(object sender, EventArgs e)
        {
            //初始化6轴运行速度信息数组
            int[] startSpeed = { Convert.ToInt32(StartVX.Text), Convert.ToInt32(StartVY.Text), Convert.ToInt32(StartVZ.Text), Convert.ToInt32(StartVA.Text), Convert.ToInt32(StartVB.Text),Convert.ToInt32(StartVC.Text) };
            // Every field is parsed before any card call, so one non-numeric or empty box throws a
            // FormatException and nothing is sent to the card.
            int[] runSpeed = { Convert.ToInt32(DriveVX.Text), Convert.ToInt32(DriveVY.Text), Convert.ToInt32(DriveVZ.Text), Convert.ToInt32(DriveVA.Text), Convert.ToInt32(DriveVB.Text), Convert.ToInt32(DriveVC.Text) };
            //初始化6轴运行加速度信息数组
            int[] accTime = { Convert.ToInt32(AccX.Text), Convert.ToInt32(AccY.Text), Convert.ToInt32(AccZ.Text), Convert.ToInt32(AccA.Text), Convert.ToInt32(AccB.Text), Convert.ToInt32(AccC.Text) };
            //初始化6轴运行目标位置信息数组
            int[] targetPos = {Convert.ToInt32(TarPosX.Text),Convert.ToInt32(TarPosY.Text),Convert.ToInt32(TarPosZ.Text),Convert.ToInt32(TarPosA.Text),Convert.ToInt32(TarPosB.Text),Convert.ToInt32(TarPosC.Text)};
            //初始化6轴加减速模式信息数组
            int[] AccMode = {CmbAccModeX.SelectedIndex,CmbAccModeY.SelectedIndex,CmbAccModeZ.SelectedIndex,CmbAccModeA.SelectedIndex,CmbAccModeB.SelectedIndex,CmbAccModeC.SelectedIndex,};

            //设置6轴运行速度加速度信息
            for (int i = 1; i <= MAXAXIS; i++)
            {
                // Speed, acceleration and mode are written to all six axes, whichever ones are
                // selected. A selection that matches no branch below still leaves these settings
                // applied, but it starts no move.
                ctrlCardObj.SetupSpeed(i, startSpeed[i - 1], runSpeed[i - 1], accTime[i - 1], AccMode[i-1]);
            }
            //从选中的轴中进行插补操作
            //两轴插补操作
            if (CheckAxisX.Checked && CheckAxisY.Checked && !CheckAxisZ.Checked && !CheckAxisA.Checked && !CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                // Each branch requires the exact set of checked boxes, so adding a third checked
                // axis skips every two-axis branch. The axis numbers passed are 1-based, and their
                // targets come from index number-1. For example, with only Y and A checked, the
                // call is InterpMove2(2, 4, targetPos[1], targetPos[3]).
                ctrlCardObj.InterpMove2(1, 2, targetPos[0],targetPos[1]);
                return;
            }
            if (CheckAxisX.Checked && !CheckAxisY.Checked && CheckAxisZ.Checked && !CheckAxisA.Checked && !CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(1, 3, targetPos[0],targetPos[2]);
                return;
            }
            if (CheckAxisX.Checked && !CheckAxisY.Checked && !CheckAxisZ.Checked && CheckAxisA.Checked && !CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(1, 4, targetPos[0],targetPos[3]);
                return;
            }
            if (CheckAxisX.Checked && !CheckAxisY.Checked && !CheckAxisZ.Checked && !CheckAxisA.Checked && CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(1, 5, targetPos[0],targetPos[4]);
                return;
            }
            if (CheckAxisX.Checked && !CheckAxisY.Checked && !CheckAxisZ.Checked && !CheckAxisA.Checked && !CheckAxisB.Checked && CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(1, 6, targetPos[0],targetPos[5]);
                return;
            }
            if ( !CheckAxisX.Checked && CheckAxisY.Checked && CheckAxisZ.Checked && !CheckAxisA.Checked && !CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(2, 3, targetPos[1], targetPos[2]);
                return;
            }
            if ( !CheckAxisX.Checked && CheckAxisY.Checked && !CheckAxisZ.Checked && CheckAxisA.Checked && !CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(2, 4, targetPos[1], targetPos[3]);
                return;
            }
            if (!CheckAxisX.Checked && CheckAxisY.Checked && !CheckAxisZ.Checked && !CheckAxisA.Checked && CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(2, 5, targetPos[1], targetPos[4]);
                return;
            }
            if (!CheckAxisX.Checked && CheckAxisY.Checked && !CheckAxisZ.Checked && !CheckAxisA.Checked && !CheckAxisB.Checked && CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(2, 6, targetPos[1], targetPos[5]);
                return;
            }
            if (!CheckAxisX.Checked && !CheckAxisY.Checked && CheckAxisZ.Checked && CheckAxisA.Checked && !CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(3, 4, targetPos[2], targetPos[3]);
                return;
            }
            if (!CheckAxisX.Checked && !CheckAxisY.Checked && CheckAxisZ.Checked && !CheckAxisA.Checked && CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(3, 5, targetPos[2], targetPos[4]);
                return;
            }
            if (!CheckAxisX.Checked && !CheckAxisY.Checked && CheckAxisZ.Checked && !CheckAxisA.Checked && !CheckAxisB.Checked && CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(3, 6, targetPos[2], targetPos[5]);
                return;
            }
            if (!CheckAxisX.Checked && !CheckAxisY.Checked && !CheckAxisZ.Checked && CheckAxisA.Checked && CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(4, 5, targetPos[3], targetPos[4]);
                return;
            }
            if (!CheckAxisX.Checked && !CheckAxisY.Checked && !CheckAxisZ.Checked && CheckAxisA.Checked && !CheckAxisB.Checked && CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(4, 6, targetPos[3], targetPos[5]);
                return;
            }
            if (!CheckAxisX.Checked && !CheckAxisY.Checked && !CheckAxisZ.Checked && !CheckAxisA.Checked && CheckAxisB.Checked && CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove2(5, 6, targetPos[4], targetPos[5]);
                return;
            }
            //三轴插补操作
            if (CheckAxisX.Checked && CheckAxisY.Checked && CheckAxisZ.Checked && !CheckAxisA.Checked && !CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                // The three-axis branches work the same way. The order of the axis arguments
                // follows X, Y, Z, A, B, C, and the targets are given in that same order.
                ctrlCardObj.InterpMove3(1,2,3,targetPos[0],targetPos[1],targetPos[2]);
                return;
            }
            if (CheckAxisX.Checked && CheckAxisY.Checked && !CheckAxisZ.Checked && CheckAxisA.Checked && !CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove3(1,2,4,targetPos[0],targetPos[1],targetPos[3]);
                return;
            }
            if (CheckAxisX.Checked && CheckAxisY.Checked && !CheckAxisZ.Checked && !CheckAxisA.Checked && CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove3(1,2, 5, targetPos[0], targetPos[1], targetPos[4]);
                return;
            }
            if (CheckAxisX.Checked && CheckAxisY.Checked && !CheckAxisZ.Checked && !CheckAxisA.Checked && !CheckAxisB.Checked && CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove3(1,2, 6, targetPos[0], targetPos[1], targetPos[5]);
                return;
            }
            if (CheckAxisX.Checked && !CheckAxisY.Checked && CheckAxisZ.Checked && CheckAxisA.Checked && !CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove3(1,3, 4, targetPos[0], targetPos[2], targetPos[3]);
                return;
            }
            if (CheckAxisX.Checked && !CheckAxisY.Checked && CheckAxisZ.Checked && !CheckAxisA.Checked && CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove3(1,3,5, targetPos[0], targetPos[2], targetPos[4]);
                return;
            }
            if (CheckAxisX.Checked && !CheckAxisY.Checked && CheckAxisZ.Checked && !CheckAxisA.Checked && !CheckAxisB.Checked && CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove3(1,3,6, targetPos[0], targetPos[2], targetPos[5]);
                return;
            }
            if (!CheckAxisX.Checked && CheckAxisY.Checked && CheckAxisZ.Checked && CheckAxisA.Checked && !CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove3(2,3, 4, targetPos[1], targetPos[2], targetPos[3]);
                return;
            }
            if (!CheckAxisX.Checked && CheckAxisY.Checked && CheckAxisZ.Checked && !CheckAxisA.Checked && CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove3(2,3,5, targetPos[1], targetPos[2], targetPos[4]);
                return;
            }
            if (!CheckAxisX.Checked && CheckAxisY.Checked && CheckAxisZ.Checked && !CheckAxisA.Checked && !CheckAxisB.Checked && CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove3(2,3,6, targetPos[1], targetPos[2], targetPos[5]);
                return;
            }
            if (!CheckAxisX.Checked && !CheckAxisY.Checked && CheckAxisZ.Checked && CheckAxisA.Checked && CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove3(3,4,5, targetPos[2], targetPos[3], targetPos[4]);
                return;
            }
            if (!CheckAxisX.Checked && !CheckAxisY.Checked && CheckAxisZ.Checked && CheckAxisA.Checked && !CheckAxisB.Checked && CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove3(3,4, 6, targetPos[2], targetPos[3], targetPos[5]);
                return;
            }
            if (!CheckAxisX.Checked && !CheckAxisY.Checked && !CheckAxisZ.Checked && CheckAxisA.Checked && CheckAxisB.Checked && CheckAxisC.Checked)
            {
                ctrlCardObj.InterpMove3(4,5, 6, targetPos[3], targetPos[4], targetPos[5]);
                return;
            }
            //四轴插补操作
            if (CheckAxisX.Checked && CheckAxisY.Checked && CheckAxisZ.Checked && CheckAxisA.Checked && !CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                // Only the exact set X, Y, Z, A reaches four-axis interpolation. Any other
                // four-axis set falls through and returns with no move.
                ctrlCardObj.InterpMove4(1, 2, 3, 4, targetPos[0], targetPos[1], targetPos[2], targetPos[3]);
                return;
            }
            //五轴插补操作
            if (CheckAxisX.Checked && CheckAxisY.Checked && CheckAxisZ.Checked && CheckAxisA.Checked && CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                // Only X through B with C unchecked reaches five-axis interpolation.
                ctrlCardObj.InterpMove5(1, 2, 3, 4, 5, targetPos[0], targetPos[1], targetPos[2], targetPos[3], targetPos[4]);
                return;
            }
            //六轴插补操作
            if (CheckAxisX.Checked && CheckAxisY.Checked && CheckAxisZ.Checked && CheckAxisA.Checked && CheckAxisB.Checked && CheckAxisC.Checked)
            {
                // The six-axis call passes no axis numbers, because all axes take part. The
                // targets go in X-to-C order.
                ctrlCardObj.InterpMove6(targetPos[0], targetPos[1], targetPos[2], targetPos[3], targetPos[4], targetPos[5]);
                return;
            }
        }
   
        /// <summary>
        /// Sets stopFlag before stopping the axes so code that reads the flag sees the stop
        /// request. It then sends StopRun to every axis, whether or not it is selected.
        /// </summary>
        private void btnSuddenStop_Click(object sender, EventArgs e)
        {
            //进行急停操作
            stopFlag = true;
            for (int i = 1; i <= MAXAXIS; i++)
            {
                // Axes are stopped one at a time from 1 to 6, using the same mode argument for
                // each.
                ctrlCardObj.StopRun(i, 0);
            }
        }

        /// <summary>
        /// Zeroes both position counters on every axis, although the heading comment mentions only
        /// the logical one. The third SetupPos argument chooses which counter is written.
        /// </summary>
        private void btnClearPos_Click(object sender, EventArgs e)
        {
            //清逻辑位置
            for (int i = 1; i <= MAXAXIS; i++)
            {
                ctrlCardObj.SetupPos(i, 0, 0);//清实际位置
                ctrlCardObj.SetupPos(i, 0, 1);//清逻辑位置
                
            }
        }
        /// <summary>
        /// 主定时器函数定时刷新界面显示的相关信息
        /// </summary>
        private void OnTickTimerMain(object sender, EventArgs e)
        {
            //提供逻辑位置、实际位置、运行速度赋给该值
            int pos = 0, Actpos = 0, runSpeed = 0;
            //循环变量
            int i;

            //显示逻辑位置，实际位置标签数组
            Label[] logPosArray = new Label[MAXAXIS] { LogPosX, LogPosY, LogPosZ, LogPosA, LogPosB,LogPosC};
            //显示逻辑位置，实际位置标签数组
            Label[] actPosArray = new Label[MAXAXIS] { ActPosX, ActPosY, ActPosZ, ActPosA, ActPosB, ActPosC };
            //当前速度标签数组
            Label[] runSpeedArray = new Label[MAXAXIS] { RunSpeedX, RunSpeedY, RunSpeedZ, RunSpeedA, RunSpeedB, RunSpeedC };
            // The label arrays are rebuilt on every tick in axis order, so labelArray[i-1] always
            // belongs to axis i. The out values are overwritten on each call, so the starting
            // zeros only matter before the first read.
            for (i = 1; i <= MAXAXIS; i++)
            {
                //读取位置、速度信息
                ctrlCardObj.GetCurrentInf(i, out pos, out Actpos, out runSpeed);
                //显示位置、速度信息
                logPosArray[i - 1].Text = Convert.ToString(pos);
                // Actual and logical position are shown side by side, so a gap between them is
                // visible at each refresh.
                actPosArray[i - 1].Text = Convert.ToString(Actpos);
                runSpeedArray[i - 1].Text = Convert.ToString(runSpeed);
            }
            //选择CHECKBOX控件数组
            CheckBox[] AxisArray = new CheckBox[24] { PlmtX, NlmtX, Stop0X, Stop1X, PlmtY, NlmtY,
                Stop0Y, Stop1Y, PlmtZ, NlmtZ, Stop0Z, Stop1Z,
                PlmtA, NlmtA, Stop0A, Stop1A,PlmtB, NlmtB,
                Stop0B, Stop1B, PlmtC, NlmtC, Stop0C, Stop1C};
            // Input numbers 0 to 23 run in groups of four per axis, in the order positive limit,
            // negative limit, stop 0 and stop 1. So input i belongs to axis i/4 and signal i%4.
            // For example, input 9 gives 9/4 = 2, which is Z, and 9%4 = 1, the negative limit
            // NlmtZ.
            for (i = 0; i < 24; i++)
            {
                int ret = ctrlCardObj.ReadInput(i);
                // A box is ticked when ReadInput returns 0, so any non-zero return shows as
                // unticked.
                AxisArray[i].Checked = ret == 0;
            }
        }
        /// <summary>
        /// Handle操作
        /// </summary>
        private void btnOpenHandle_Click(object sender, EventArgs e)
        {
            // The button text serves as the on/off state for manual pulse mode, and flag holds the
            // decision made from it. All fields are parsed before that decision, so a parse error
            // leaves the text and the card state unchanged.
            bool flag;
            //初始化6轴运行速度信息数组
            int[] startSpeed = { Convert.ToInt32(StartVX.Text), Convert.ToInt32(StartVY.Text), Convert.ToInt32(StartVZ.Text), Convert.ToInt32(StartVA.Text), Convert.ToInt32(StartVB.Text), Convert.ToInt32(StartVC.Text) };
            int[] runSpeed = { Convert.ToInt32(DriveVX.Text), Convert.ToInt32(DriveVY.Text), Convert.ToInt32(DriveVZ.Text), Convert.ToInt32(DriveVA.Text), Convert.ToInt32(DriveVB.Text), Convert.ToInt32(DriveVC.Text) };
            //初始化6轴运行加速度信息数组
            int[] accTime = { Convert.ToInt32(AccX.Text), Convert.ToInt32(AccY.Text), Convert.ToInt32(AccZ.Text), Convert.ToInt32(AccA.Text), Convert.ToInt32(AccB.Text), Convert.ToInt32(AccC.Text) };
            //初始化6轴运行目标位置信息数组
            int[] targetPos = { Convert.ToInt32(TarPosX.Text), Convert.ToInt32(TarPosY.Text), Convert.ToInt32(TarPosZ.Text), Convert.ToInt32(TarPosA.Text), Convert.ToInt32(TarPosB.Text), Convert.ToInt32(TarPosC.Text) };
            //初始化6轴加减速模式信息数组
            int[] AccMode = { CmbAccModeX.SelectedIndex, CmbAccModeY.SelectedIndex, CmbAccModeZ.SelectedIndex, CmbAccModeA.SelectedIndex, CmbAccModeB.SelectedIndex,CmbAccModeC.SelectedIndex };
            //启用时若未选中任何轴则提示
            if (btnOpenHandle.Text == "启用手动脉冲" && !CheckAxisX.Checked && !CheckAxisY.Checked && !CheckAxisZ.Checked && !CheckAxisA.Checked && !CheckAxisB.Checked && !CheckAxisC.Checked)
            {
                // The missing-axis check applies only when enabling. Disabling goes ahead with
                // nothing selected, because it turns off all axes.
                MessageBox.Show("请选择驱动轴！");
                return;
            }
            // The text is switched before any card call, so the next click always takes the
            // opposite branch.
            if (btnOpenHandle.Text == "启用手动脉冲")  
            {
                //启用flag
                flag = true;
                //更改按钮文本
                btnOpenHandle.Text = "禁用手动脉冲";  
            }
            else
            { 
                //禁用flag
                flag = false;
                //更改按钮文本
                btnOpenHandle.Text = "启用手动脉冲";  
            }
            //flag=true进行启用操作
            if (flag)
            {
                //按位置运动模式
                if (!chkContinueHandle.Checked)  
                {
                    // Position mode. Each checked axis gets its own speed settings first, and then
                    // ManuPmove with its target value. Unchecked axes are left untouched, unlike
                    // the interpolation handler, which configures all six.
                    if (CheckAxisX.Checked)
                    {
                        ctrlCardObj.SetupSpeed(1, startSpeed[0], runSpeed[0], accTime[0], AccMode[0]);
                        ctrlCardObj.ManuPmove(1, targetPos[0]);
                    }
                    if (CheckAxisY.Checked)
                    {
                        ctrlCardObj.SetupSpeed(2, startSpeed[1], runSpeed[1], accTime[1], AccMode[1]);
                        ctrlCardObj.ManuPmove(2, targetPos[1]);
                    }
                    if (CheckAxisZ.Checked)
                    {
                        ctrlCardObj.SetupSpeed(3, startSpeed[2], runSpeed[2], accTime[2], AccMode[2]);
                        ctrlCardObj.ManuPmove(3, targetPos[2]);
                    }
                    if (CheckAxisA.Checked)
                    {
                        ctrlCardObj.SetupSpeed(4, startSpeed[3], runSpeed[3], accTime[3], AccMode[3]);
                        ctrlCardObj.ManuPmove(4, targetPos[3]);
                    }
                    if (CheckAxisB.Checked)
                    {
                        ctrlCardObj.SetupSpeed(5, startSpeed[4], runSpeed[4], accTime[4], AccMode[4]);
                        ctrlCardObj.ManuPmove(5, targetPos[4]);
                    }
                    if (CheckAxisC.Checked)
                    {
                        ctrlCardObj.SetupSpeed(6, startSpeed[5], runSpeed[5], accTime[5], AccMode[5]);
                        ctrlCardObj.ManuPmove(6, targetPos[5]);
                    }
                }
                //按速度运动模式
                else  
                {
                    // Continuous mode follows the same per-axis sequence of SetupSpeed then start,
                    // but ManuContinue takes no target.
                    if (CheckAxisX.Checked)
                    {
                        ctrlCardObj.SetupSpeed(1, startSpeed[0], runSpeed[0], accTime[0], AccMode[0]);
                        ctrlCardObj.ManuContinue(1);
                    }
                    if (CheckAxisY.Checked)
                    {
                        ctrlCardObj.SetupSpeed(2, startSpeed[1], runSpeed[1], accTime[1], AccMode[1]);
                        ctrlCardObj.ManuContinue(2);
                    }
                    if (CheckAxisZ.Checked)
                    {
                        ctrlCardObj.SetupSpeed(3, startSpeed[2], runSpeed[2], accTime[2], AccMode[2]);
                        ctrlCardObj.ManuContinue(3);
                    }
                    if (CheckAxisA.Checked)
                    {
                        ctrlCardObj.SetupSpeed(4, startSpeed[3], runSpeed[3], accTime[3], AccMode[3]);
                        ctrlCardObj.ManuContinue(4);
                    }
                    if (CheckAxisB.Checked)
                    {
                        ctrlCardObj.SetupSpeed(5, startSpeed[4], runSpeed[4], accTime[4], AccMode[4]);
                        ctrlCardObj.ManuContinue(5);
                    }
                    if (CheckAxisC.Checked)
                    {
                        ctrlCardObj.SetupSpeed(6, startSpeed[5], runSpeed[5], accTime[5], AccMode[5]);
                        ctrlCardObj.ManuContinue(6);
                    }

                }
            }
            //禁用
            else  
            {
                //循环禁用所有轴手脉模式 
                for (int i = 1; i <= MAXAXIS; i++)
                {
                    // Disabling calls ManuDisable on all axes from 1 to 6, whichever checkboxes
                    // are currently set, so axes deselected after enabling are still turned off.
                    ctrlCardObj.ManuDisable(i);
                }
            }
        }
    }
}
