/*
 * Button handlers that read per-axis motion settings from two groups of text boxes and combo boxes
 * and send them to a six-axis motion card. The first group drives point moves, continuous moves
 * and on-the-fly speed changes through ctrlCardObj. The second group drives symmetric single-axis
 * relative or absolute moves and multi-axis relative linear moves. Each handler first builds
 * arrays indexed 0 to 5 for axes X, Y, Z, A, B and C. It then issues card calls with 1-based axis
 * numbers, so array slot i always maps to axis i + 1.
 */
using System;
using System.Windows.Forms;

namespace GALTATOR
{
    public partial class MainForm : System.Windows.Forms.Form
    {
        /// <summary>
        /// Starts a point move on every checked axis, setting up that axis's speed profile
        /// immediately before commanding its target position.
        /// </summary>
        private void btnPmove_Click(object sender, EventArgs e)
        {
            // The order X, Y, Z, A, B, C fixes the axis numbering: slot 0 becomes axis 1 and slot
            // 5 becomes axis 6.
            CheckBox[] checkArr = { CheckAxisX, CheckAxisY, CheckAxisZ, CheckAxisA, CheckAxisB, CheckAxisC };
            // All six boxes of every group are parsed before any axis moves, including boxes of
            // unchecked axes. An empty or non-numeric entry anywhere makes Convert.ToInt32 throw
            // FormatException, and an out-of-range one throws OverflowException, so the click is
            // abandoned and no axis is commanded.
            int[] startVArr = { Convert.ToInt32(StartVX.Text), Convert.ToInt32(StartVY.Text),
                Convert.ToInt32(StartVZ.Text), Convert.ToInt32(StartVA.Text),
                Convert.ToInt32(StartVB.Text), Convert.ToInt32(StartVC.Text) };
            int[] driveVArr = { Convert.ToInt32(DriveVX.Text), Convert.ToInt32(DriveVY.Text),
                Convert.ToInt32(DriveVZ.Text), Convert.ToInt32(DriveVA.Text),
                Convert.ToInt32(DriveVB.Text), Convert.ToInt32(DriveVC.Text) };
            int[] accArr = { Convert.ToInt32(AccX.Text), Convert.ToInt32(AccY.Text),
                Convert.ToInt32(AccZ.Text), Convert.ToInt32(AccA.Text),
                Convert.ToInt32(AccB.Text), Convert.ToInt32(AccC.Text) };
            int[] tarPosArr = { Convert.ToInt32(TarPosX.Text), Convert.ToInt32(TarPosY.Text),
                Convert.ToInt32(TarPosZ.Text), Convert.ToInt32(TarPosA.Text),
                Convert.ToInt32(TarPosB.Text), Convert.ToInt32(TarPosC.Text) };
            // SelectedIndex is passed through unchanged as the acceleration mode, so a combo box
            // with nothing selected yields -1.
            int[] accModeArr = { CmbAccModeX.SelectedIndex, CmbAccModeY.SelectedIndex,
                CmbAccModeZ.SelectedIndex, CmbAccModeA.SelectedIndex,
                CmbAccModeB.SelectedIndex, CmbAccModeC.SelectedIndex };

            // The loop relies on MAXAXIS being no larger than six, the length of every array built
            // above.
            for (int i = 0; i < MAXAXIS; i++)
            {
                if (checkArr[i].Checked)
                {
                    // SetupSpeed runs before each move so the axis starts with the start speed,
                    // drive speed, acceleration and mode typed for it, not with values left over
                    // from an earlier command.
                    ctrlCardObj.SetupSpeed(i + 1, startVArr[i], driveVArr[i], accArr[i], accModeArr[i]);
                    // Each checked axis gets its own AxisPmove call in X-to-C order, so the axes
                    // are started one after another rather than as one coordinated command.
                    ctrlCardObj.AxisPmove(i + 1, tarPosArr[i]);
                }
            }
        }

        /// <summary>
        /// Starts continuous motion on every checked axis, using the target-position box only to
        /// pick the direction.
        /// </summary>
        private void btnContinueMove_Click(object sender, EventArgs e)
        {
            // These are the same first-group controls btnPmove_Click reads, so both buttons share
            // one set of per-axis settings.
            CheckBox[] checkArr = { CheckAxisX, CheckAxisY, CheckAxisZ, CheckAxisA, CheckAxisB, CheckAxisC };
            // As in the point-move handler, every box is parsed up front, so one bad entry on any
            // axis blocks the whole command.
            int[] startVArr = { Convert.ToInt32(StartVX.Text), Convert.ToInt32(StartVY.Text),
                Convert.ToInt32(StartVZ.Text), Convert.ToInt32(StartVA.Text),
                Convert.ToInt32(StartVB.Text), Convert.ToInt32(StartVC.Text) };
            int[] driveVArr = { Convert.ToInt32(DriveVX.Text), Convert.ToInt32(DriveVY.Text),
                Convert.ToInt32(DriveVZ.Text), Convert.ToInt32(DriveVA.Text),
                Convert.ToInt32(DriveVB.Text), Convert.ToInt32(DriveVC.Text) };
            int[] accArr = { Convert.ToInt32(AccX.Text), Convert.ToInt32(AccY.Text),
                Convert.ToInt32(AccZ.Text), Convert.ToInt32(AccA.Text),
                Convert.ToInt32(AccB.Text), Convert.ToInt32(AccC.Text) };
            int[] tarPosArr = { Convert.ToInt32(TarPosX.Text), Convert.ToInt32(TarPosY.Text),
                Convert.ToInt32(TarPosZ.Text), Convert.ToInt32(TarPosA.Text),
                Convert.ToInt32(TarPosB.Text), Convert.ToInt32(TarPosC.Text) };
            int[] accModeArr = { CmbAccModeX.SelectedIndex, CmbAccModeY.SelectedIndex,
                CmbAccModeZ.SelectedIndex, CmbAccModeA.SelectedIndex,
                CmbAccModeB.SelectedIndex, CmbAccModeC.SelectedIndex };

            for (int i = 0; i < MAXAXIS; i++)
            {
                if (checkArr[i].Checked)
                {
                    ctrlCardObj.SetupSpeed(i + 1, startVArr[i], driveVArr[i], accArr[i], accModeArr[i]);
                    // The direction flag is 0 only for a strictly positive target and 1 otherwise.
                    // For example, a target of 500 gives 0, while -500 or 0 gives 1, so a zero
                    // target still starts motion in the second direction.
                    ctrlCardObj.AxisContinueMove(i + 1, tarPosArr[i] > 0 ? 0 : 1);
                }
            }
        }

        /// <summary>
        /// Changes the drive speed of checked axes through adt8960m directly, using the first
        /// group's drive-speed boxes and no other setting.
        /// </summary>
        private void btnChangeSpeed_Click(object sender, EventArgs e)
        {
            // Only the drive-speed boxes are parsed here, so bad text in the start-speed,
            // acceleration or target boxes does not block a speed change.
            CheckBox[] checkArr = { CheckAxisX, CheckAxisY, CheckAxisZ, CheckAxisA, CheckAxisB, CheckAxisC };
            int[] driveVArr = { Convert.ToInt32(DriveVX.Text), Convert.ToInt32(DriveVY.Text),
                Convert.ToInt32(DriveVZ.Text), Convert.ToInt32(DriveVA.Text),
                Convert.ToInt32(DriveVB.Text), Convert.ToInt32(DriveVC.Text) };

            // This loop counts axes from 1, so the arrays are indexed with i - 1. For example, i =
            // 3 reads checkArr[2] and driveVArr[2], the Z controls.
            for (int i = 1; i <= MAXAXIS; i++)
            {
                if (checkArr[i - 1].Checked)
                {
                    // cardNo selects the card. The same card is assumed to be the one ctrlCardObj
                    // drives, since both handlers act on the same checked axes.
                    adt8960m.adt8960_set_speed(cardNo, i, driveVArr[i - 1]);
                }
            }
        }

        /// <summary>
        /// Same speed change as btnChangeSpeed_Click, but it reads the second group's checkboxes
        /// and drive-speed boxes, so each panel can change speed on its own axis selection.
        /// </summary>
        private void btnComChangeSpeed_Click(object sender, EventArgs e)
        {
            CheckBox[] checkArr = { comCheckAxisX, comCheckAxisY, comCheckAxisZ, comCheckAxisA, comCheckAxisB, comCheckAxisC };
            int[] driveVArr = { Convert.ToInt32(comDriveVX.Text), Convert.ToInt32(comDriveVY.Text),
                Convert.ToInt32(comDriveVZ.Text), Convert.ToInt32(comDriveVA.Text),
                Convert.ToInt32(comDriveVB.Text), Convert.ToInt32(comDriveVC.Text) };

            for (int i = 1; i <= MAXAXIS; i++)
            {
                if (checkArr[i - 1].Checked)
                {
                    adt8960m.adt8960_set_speed(cardNo, i, driveVArr[i - 1]);
                }
            }
        }

        /// <summary>
        /// Starts an independent symmetric relative move on each checked second-group axis. Each
        /// call carries that axis's target, speeds, acceleration time, aAcc value and mode.
        /// </summary>
        private void BtnSingleRelativeMove_Click(object sender, EventArgs e)
        {
            CheckBox[] checkArr = { comCheckAxisX, comCheckAxisY, comCheckAxisZ, comCheckAxisA, comCheckAxisB, comCheckAxisC };
            int[] startVArr = { Convert.ToInt32(comStartVX.Text), Convert.ToInt32(comStartVY.Text),
                Convert.ToInt32(comStartVZ.Text), Convert.ToInt32(comStartVA.Text),
                Convert.ToInt32(comStartVB.Text), Convert.ToInt32(comStartVC.Text) };
            int[] driveVArr = { Convert.ToInt32(comDriveVX.Text), Convert.ToInt32(comDriveVY.Text),
                Convert.ToInt32(comDriveVZ.Text), Convert.ToInt32(comDriveVA.Text),
                Convert.ToInt32(comDriveVB.Text), Convert.ToInt32(comDriveVC.Text) };
            double[] accTimeArr = { Convert.ToDouble(comAccTimeX.Text), Convert.ToDouble(comAccTimeY.Text),
                Convert.ToDouble(comAccTimeZ.Text), Convert.ToDouble(comAccTimeA.Text),
                Convert.ToDouble(comAccTimeB.Text), Convert.ToDouble(comAccTimeC.Text) };
            int[] aAccArr = { Convert.ToInt32(comaAccX.Text), Convert.ToInt32(comaAccY.Text),
                Convert.ToInt32(comaAccZ.Text), Convert.ToInt32(comaAccA.Text),
                Convert.ToInt32(comaAccB.Text), Convert.ToInt32(comaAccC.Text) };
            int[] tarPosArr = { Convert.ToInt32(comTarPosX.Text), Convert.ToInt32(comTarPosY.Text),
                Convert.ToInt32(comTarPosZ.Text), Convert.ToInt32(comTarPosA.Text),
                Convert.ToInt32(comTarPosB.Text), Convert.ToInt32(comTarPosC.Text) };
            // A combo box with no selection contributes -1 as the mode, the same as in the first
            // group.
            int[] accModeArr = { comAccModeX.SelectedIndex, comAccModeY.SelectedIndex,
                comAccModeZ.SelectedIndex, comAccModeA.SelectedIndex,
                comAccModeB.SelectedIndex, comAccModeC.SelectedIndex };

            // As in the other handlers, the loop relies on MAXAXIS being no larger than six.
            for (int i = 0; i < MAXAXIS; i++)
            {
                if (checkArr[i].Checked)
                {
                    // Unlike the first-group handlers, no separate SetupSpeed call is made here.
                    // All profile values travel in the single SymRelativeMove call.
                    ctrlCardObj.SymRelativeMove(i + 1, tarPosArr[i], startVArr[i], driveVArr[i],
                        accTimeArr[i], aAccArr[i], accModeArr[i]);
                }
            }
        }

        /// <summary>
        /// Reads exactly the same second-group inputs as BtnSingleRelativeMove_Click. The only
        /// difference is that each checked axis is sent to SymAbsoluteMove.
        /// </summary>
        private void BtnSingleAbsoultMove_Click(object sender, EventArgs e)
        {
            CheckBox[] checkArr = { comCheckAxisX, comCheckAxisY, comCheckAxisZ, comCheckAxisA, comCheckAxisB, comCheckAxisC };
            int[] startVArr = { Convert.ToInt32(comStartVX.Text), Convert.ToInt32(comStartVY.Text),
                Convert.ToInt32(comStartVZ.Text), Convert.ToInt32(comStartVA.Text),
                Convert.ToInt32(comStartVB.Text), Convert.ToInt32(comStartVC.Text) };
            int[] driveVArr = { Convert.ToInt32(comDriveVX.Text), Convert.ToInt32(comDriveVY.Text),
                Convert.ToInt32(comDriveVZ.Text), Convert.ToInt32(comDriveVA.Text),
                Convert.ToInt32(comDriveVB.Text), Convert.ToInt32(comDriveVC.Text) };
            double[] accTimeArr = { Convert.ToDouble(comAccTimeX.Text), Convert.ToDouble(comAccTimeY.Text),
                Convert.ToDouble(comAccTimeZ.Text), Convert.ToDouble(comAccTimeA.Text),
                Convert.ToDouble(comAccTimeB.Text), Convert.ToDouble(comAccTimeC.Text) };
            int[] aAccArr = { Convert.ToInt32(comaAccX.Text), Convert.ToInt32(comaAccY.Text),
                Convert.ToInt32(comaAccZ.Text), Convert.ToInt32(comaAccA.Text),
                Convert.ToInt32(comaAccB.Text), Convert.ToInt32(comaAccC.Text) };
            int[] tarPosArr = { Convert.ToInt32(comTarPosX.Text), Convert.ToInt32(comTarPosY.Text),
                Convert.ToInt32(comTarPosZ.Text), Convert.ToInt32(comTarPosA.Text),
                Convert.ToInt32(comTarPosB.Text), Convert.ToInt32(comTarPosC.Text) };
            int[] accModeArr = { comAccModeX.SelectedIndex, comAccModeY.SelectedIndex,
                comAccModeZ.SelectedIndex, comAccModeA.SelectedIndex,
                comAccModeB.SelectedIndex, comAccModeC.SelectedIndex };

            for (int i = 0; i < MAXAXIS; i++)
            {
                if (checkArr[i].Checked)
                {
                    // Every argument is in the same order as the relative call, so the two buttons
                    // share one parameter layout and differ only in the method they call.
                    ctrlCardObj.SymAbsoluteMove(i + 1, tarPosArr[i], startVArr[i], driveVArr[i],
                        accTimeArr[i], aAccArr[i], accModeArr[i]);
                }
            }
        }

        /// <summary>
        /// Starts one linear relative move over the exact set of checked second-group axes,
        /// choosing the SymRelativeLine2 to SymRelativeLine6 call by how many axes are checked.
        /// </summary>
        private void BtnInpRelativeMove_Click(object sender, EventArgs e)
        {
            // These arrays are built for all six axes, but only the slots of the chosen axes are
            // used afterwards.
            int[] startVArr = { Convert.ToInt32(comStartVX.Text), Convert.ToInt32(comStartVY.Text),
                Convert.ToInt32(comStartVZ.Text), Convert.ToInt32(comStartVA.Text),
                Convert.ToInt32(comStartVB.Text), Convert.ToInt32(comStartVC.Text) };
            int[] driveVArr = { Convert.ToInt32(comDriveVX.Text), Convert.ToInt32(comDriveVY.Text),
                Convert.ToInt32(comDriveVZ.Text), Convert.ToInt32(comDriveVA.Text),
                Convert.ToInt32(comDriveVB.Text), Convert.ToInt32(comDriveVC.Text) };
            double[] accTimeArr = { Convert.ToDouble(comAccTimeX.Text), Convert.ToDouble(comAccTimeY.Text),
                Convert.ToDouble(comAccTimeZ.Text), Convert.ToDouble(comAccTimeA.Text),
                Convert.ToDouble(comAccTimeB.Text), Convert.ToDouble(comAccTimeC.Text) };
            int[] aAccArr = { Convert.ToInt32(comaAccX.Text), Convert.ToInt32(comaAccY.Text),
                Convert.ToInt32(comaAccZ.Text), Convert.ToInt32(comaAccA.Text),
                Convert.ToInt32(comaAccB.Text), Convert.ToInt32(comaAccC.Text) };
            int[] tarPosArr = { Convert.ToInt32(comTarPosX.Text), Convert.ToInt32(comTarPosY.Text),
                Convert.ToInt32(comTarPosZ.Text), Convert.ToInt32(comTarPosA.Text),
                Convert.ToInt32(comTarPosB.Text), Convert.ToInt32(comTarPosC.Text) };
            int[] accModeArr = { comAccModeX.SelectedIndex, comAccModeY.SelectedIndex,
                comAccModeZ.SelectedIndex, comAccModeA.SelectedIndex,
                comAccModeB.SelectedIndex, comAccModeC.SelectedIndex };

            // Each condition tests all six checkboxes, so at most one branch can match and their
            // order does not matter. Only listed selections move anything. A single axis, no axes,
            // a pair or triple not listed, or a selection such as X, Y and B falls through every
            // branch and the click does nothing.
            if (comCheckAxisX.Checked && comCheckAxisY.Checked && !comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                // For a pair, the targets of both axes are sent, but the speed, acceleration time,
                // aAcc and mode all come from the lower-numbered axis, here X. Values typed for Y
                // are ignored.
                ctrlCardObj.SymRelativeLine2(1, 2, tarPosArr[0], tarPosArr[1],
                    startVArr[0], driveVArr[0], accTimeArr[0], aAccArr[0], accModeArr[0]);
                // Returning right after the call ends the handler once the matching selection has
                // been handled.
                return;
            }
            if (comCheckAxisX.Checked && !comCheckAxisY.Checked && comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(1, 3, tarPosArr[0], tarPosArr[2],
                    startVArr[0], driveVArr[0], accTimeArr[0], aAccArr[0], accModeArr[0]);
                return;
            }
            if (comCheckAxisX.Checked && !comCheckAxisY.Checked && !comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(1, 4, tarPosArr[0], tarPosArr[3],
                    startVArr[0], driveVArr[0], accTimeArr[0], aAccArr[0], accModeArr[0]);
                return;
            }
            if (comCheckAxisX.Checked && !comCheckAxisY.Checked && !comCheckAxisZ.Checked && !comCheckAxisA.Checked && comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(1, 5, tarPosArr[0], tarPosArr[4],
                    startVArr[0], driveVArr[0], accTimeArr[0], aAccArr[0], accModeArr[0]);
                return;
            }
            if (comCheckAxisX.Checked && !comCheckAxisY.Checked && !comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(1, 6, tarPosArr[0], tarPosArr[5],
                    startVArr[0], driveVArr[0], accTimeArr[0], aAccArr[0], accModeArr[0]);
                return;
            }
            // The fifteen two-axis branches cover every pair of the six axes. Each uses the
            // lower-numbered axis's profile: for Y with Z that is slot 1.
            if (!comCheckAxisX.Checked && comCheckAxisY.Checked && comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(2, 3, tarPosArr[1], tarPosArr[2],
                    startVArr[1], driveVArr[1], accTimeArr[1], aAccArr[1], accModeArr[1]);
                return;
            }
            if (!comCheckAxisX.Checked && comCheckAxisY.Checked && !comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(2, 4, tarPosArr[1], tarPosArr[3],
                    startVArr[1], driveVArr[1], accTimeArr[1], aAccArr[1], accModeArr[1]);
                return;
            }
            if (!comCheckAxisX.Checked && comCheckAxisY.Checked && !comCheckAxisZ.Checked && !comCheckAxisA.Checked && comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(2, 5, tarPosArr[1], tarPosArr[4],
                    startVArr[1], driveVArr[1], accTimeArr[1], aAccArr[1], accModeArr[1]);
                return;
            }
            if (!comCheckAxisX.Checked && comCheckAxisY.Checked && !comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(2, 6, tarPosArr[1], tarPosArr[5],
                    startVArr[1], driveVArr[1], accTimeArr[1], aAccArr[1], accModeArr[1]);
                return;
            }
            if (!comCheckAxisX.Checked && !comCheckAxisY.Checked && comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(3, 4, tarPosArr[2], tarPosArr[3],
                    startVArr[2], driveVArr[2], accTimeArr[2], aAccArr[2], accModeArr[2]);
                return;
            }
            if (!comCheckAxisX.Checked && !comCheckAxisY.Checked && comCheckAxisZ.Checked && !comCheckAxisA.Checked && comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(3, 5, tarPosArr[2], tarPosArr[4],
                    startVArr[2], driveVArr[2], accTimeArr[2], aAccArr[2], accModeArr[2]);
                return;
            }
            if (!comCheckAxisX.Checked && !comCheckAxisY.Checked && comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(3, 6, tarPosArr[2], tarPosArr[5],
                    startVArr[2], driveVArr[2], accTimeArr[2], aAccArr[2], accModeArr[2]);
                return;
            }
            // For the A and B pair, the profile comes from slot 3, the A controls.
            if (!comCheckAxisX.Checked && !comCheckAxisY.Checked && !comCheckAxisZ.Checked && comCheckAxisA.Checked && comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(4, 5, tarPosArr[3], tarPosArr[4],
                    startVArr[3], driveVArr[3], accTimeArr[3], aAccArr[3], accModeArr[3]);
                return;
            }
            if (!comCheckAxisX.Checked && !comCheckAxisY.Checked && !comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(4, 6, tarPosArr[3], tarPosArr[5],
                    startVArr[3], driveVArr[3], accTimeArr[3], aAccArr[3], accModeArr[3]);
                return;
            }
            if (!comCheckAxisX.Checked && !comCheckAxisY.Checked && !comCheckAxisZ.Checked && !comCheckAxisA.Checked && comCheckAxisB.Checked && comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine2(5, 6, tarPosArr[4], tarPosArr[5],
                    startVArr[4], driveVArr[4], accTimeArr[4], aAccArr[4], accModeArr[4]);
                return;
            }
            // Three-axis moves are handled only for the four triples drawn from X, Y, Z and A:
            // 1-2-3, 1-2-4, 1-3-4 and 2-3-4. Any triple that includes B or C matches no branch.
            if (comCheckAxisX.Checked && comCheckAxisY.Checked && comCheckAxisZ.Checked && !comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                // As with pairs, the profile comes from the first axis listed, here X. Targets are
                // passed in ascending axis order.
                ctrlCardObj.SymRelativeLine3(1, 2, 3, tarPosArr[0], tarPosArr[1], tarPosArr[2],
                    startVArr[0], driveVArr[0], accTimeArr[0], aAccArr[0], accModeArr[0]);
                return;
            }
            if (comCheckAxisX.Checked && comCheckAxisY.Checked && !comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine3(1, 2, 4, tarPosArr[0], tarPosArr[1], tarPosArr[3],
                    startVArr[0], driveVArr[0], accTimeArr[0], aAccArr[0], accModeArr[0]);
                return;
            }
            if (comCheckAxisX.Checked && !comCheckAxisY.Checked && comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine3(1, 3, 4, tarPosArr[0], tarPosArr[2], tarPosArr[3],
                    startVArr[0], driveVArr[0], accTimeArr[0], aAccArr[0], accModeArr[0]);
                return;
            }
            // This is the only triple without X, so its profile comes from slot 1, the Y controls.
            if (!comCheckAxisX.Checked && comCheckAxisY.Checked && comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine3(2, 3, 4, tarPosArr[1], tarPosArr[2], tarPosArr[3],
                    startVArr[1], driveVArr[1], accTimeArr[1], aAccArr[1], accModeArr[1]);
                return;
            }
            // A four-axis move is handled only for X, Y, Z and A together, with the X profile.
            if (comCheckAxisX.Checked && comCheckAxisY.Checked && comCheckAxisZ.Checked && comCheckAxisA.Checked && !comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine4(1, 2, 3, 4, tarPosArr[0], tarPosArr[1], tarPosArr[2], tarPosArr[3],
                    startVArr[0], driveVArr[0], accTimeArr[0], aAccArr[0], accModeArr[0]);
                return;
            }
            // A five-axis move is handled only for X through B with C unchecked. Any other
            // five-axis selection does nothing.
            if (comCheckAxisX.Checked && comCheckAxisY.Checked && comCheckAxisZ.Checked && comCheckAxisA.Checked && comCheckAxisB.Checked && !comCheckAxisC.Checked)
            {
                ctrlCardObj.SymRelativeLine5(1, 2, 3, 4, 5, tarPosArr[0], tarPosArr[1], tarPosArr[2],
                    tarPosArr[3], tarPosArr[4], startVArr[0], driveVArr[0], accTimeArr[0], aAccArr[0], accModeArr[0]);
                return;
            }
            // With all six axes checked, the call needs no axis numbers, and the profile again
            // comes from X. This is the final branch, so no return is needed.
            if (comCheckAxisX.Checked && comCheckAxisY.Checked && comCheckAxisZ.Checked && comCheckAxisA.Checked && comCheckAxisB.Checked && comCheckAxisC.Checked)
            {
                // The six targets are passed in X-to-C order and must stay aligned with tarPosArr
                // slots 0 to 5.
                ctrlCardObj.SymRelativeLine6(tarPosArr[0], tarPosArr[1], tarPosArr[2], tarPosArr[3],
                    tarPosArr[4], tarPosArr[5], startVArr[0], driveVArr[0], accTimeArr[0], aAccArr[0], accModeArr[0]);
            }
        }
    }
}
