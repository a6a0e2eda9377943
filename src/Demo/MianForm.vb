Namespace Demo
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
    Partial Public Class MianForm
        Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

        ''' <summary>
        ''' The designer rewrites this region from the form layout, so hand edits between the region
        ''' markers can be lost the next time the form is saved in the designer.
        ''' </summary>
        Private components As System.ComponentModel.IContainer
        ''' <summary>
        ''' WithEvents lets handlers attach through Handles clauses; assigning a different control
        ''' to one of these fields moves those handlers to the new instance and detaches them from
        ''' the old one.
        ''' </summary>
        Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
        Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
        Friend WithEvents Title As System.Windows.Forms.Label
        ''' <summary>
        ''' Load fills this list with the card numbers 0 to count-1 and then selects the first one.
        ''' SelectedIndex is therefore the card number that the change handler copies into
        ''' gCardIndex.
        ''' </summary>
        Friend WithEvents CardIndex As System.Windows.Forms.ComboBox
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Status As System.Windows.Forms.GroupBox
        Friend WithEvents Axi As System.Windows.Forms.Label
        Friend WithEvents LMT1 As System.Windows.Forms.Label
        Friend WithEvents LogPos As System.Windows.Forms.Label
        Friend WithEvents Pulse As System.Windows.Forms.Label
        Friend WithEvents LMT2 As System.Windows.Forms.Label
        Friend WithEvents ActPos As System.Windows.Forms.Label
        Friend WithEvents Stop0 As System.Windows.Forms.Label
        Friend WithEvents RunSpeed As System.Windows.Forms.Label
        Friend WithEvents Stop1 As System.Windows.Forms.Label
        ''' <summary>
        ''' TextBox.Text is always a String; converting an empty or non-numeric entry with CInt or
        ''' Integer.Parse throws, so each numeric read of these boxes needs its own check.
        ''' </summary>
        Friend WithEvents PulseA As System.Windows.Forms.TextBox
        Friend WithEvents PulseX As System.Windows.Forms.TextBox
        Friend WithEvents PulseY As System.Windows.Forms.TextBox
        Friend WithEvents PulseZ As System.Windows.Forms.TextBox
        Friend WithEvents Stop1A As System.Windows.Forms.CheckBox
        Friend WithEvents Stop1Z As System.Windows.Forms.CheckBox
        Friend WithEvents Stop0A As System.Windows.Forms.CheckBox
        Friend WithEvents Stop0Z As System.Windows.Forms.CheckBox
        Friend WithEvents LNT2A As System.Windows.Forms.CheckBox
        Friend WithEvents Stop1Y As System.Windows.Forms.CheckBox
        Friend WithEvents LNT2Z As System.Windows.Forms.CheckBox
        Friend WithEvents Stop0Y As System.Windows.Forms.CheckBox
        Friend WithEvents LNT1A As System.Windows.Forms.CheckBox
        Friend WithEvents Stop1X As System.Windows.Forms.CheckBox
        Friend WithEvents LNT2Y As System.Windows.Forms.CheckBox
        Friend WithEvents Stop0X As System.Windows.Forms.CheckBox
        Friend WithEvents LNT1Z As System.Windows.Forms.CheckBox
        Friend WithEvents LNT2X As System.Windows.Forms.CheckBox
        Friend WithEvents LNT1Y As System.Windows.Forms.CheckBox
        Friend WithEvents LNT1X As System.Windows.Forms.CheckBox
        Friend WithEvents RunSpeedA As System.Windows.Forms.Label
        Friend WithEvents RunSpeedZ As System.Windows.Forms.Label
        Friend WithEvents ActPosA As System.Windows.Forms.Label
        Friend WithEvents ActPosZ As System.Windows.Forms.Label
        Friend WithEvents RunSpeedY As System.Windows.Forms.Label
        Friend WithEvents Label28 As System.Windows.Forms.Label
        Friend WithEvents ActPosY As System.Windows.Forms.Label
        Friend WithEvents Label27 As System.Windows.Forms.Label
        Friend WithEvents RunSpeedX As System.Windows.Forms.Label
        Friend WithEvents Label26 As System.Windows.Forms.Label
        Friend WithEvents Label25 As System.Windows.Forms.Label
        ''' <summary>
        ''' BtnStop and BtnDecStop share one Click handler. It tells them apart by comparing sender
        ''' with this field and passes 0 for this button and 1 for the other.
        ''' </summary>
        Friend WithEvents BtnStop As System.Windows.Forms.Button
        Friend WithEvents BtnDecStop As System.Windows.Forms.Button
        Friend WithEvents BtnClear As System.Windows.Forms.Button
        Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
        ''' <summary>
        ''' Whatever the field order, AxisBoxes returns these boxes in X, Y, Z, A, B, C order, so
        ''' box i stands for axis i+1. Most motion handlers act only on the ticked boxes.
        ''' </summary>
        Friend WithEvents CheckAxiA As System.Windows.Forms.CheckBox
        Friend WithEvents CheckAxiZ As System.Windows.Forms.CheckBox
        Friend WithEvents CheckAxiY As System.Windows.Forms.CheckBox
        Friend WithEvents CheckAxiX As System.Windows.Forms.CheckBox
        ''' <summary>
        ''' Load appends the card count to ToolStripStatusLabel2's designer text.
        ''' ToolStripStatusLabel3 and ToolStripStatusLabel1 are rewritten with the library and
        ''' hardware versions each time the selected card changes.
        ''' </summary>
        Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
        Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
        Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
        Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
        ''' <summary>
        ''' CheckAll copies its own state onto all six axis boxes whenever it changes, so unticking
        ''' it also unticks every axis.
        ''' </summary>
        Friend WithEvents CheckAll As System.Windows.Forms.CheckBox
        Friend WithEvents ActPosX As System.Windows.Forms.Label
        ''' <summary>
        ''' A Windows Forms timer raises Tick on the UI thread, so its handler can touch the
        ''' controls directly, but a slow call inside the handler stops painting and input until it
        ''' returns.
        ''' </summary>
        Friend WithEvents Timer1 As System.Windows.Forms.Timer
        Friend WithEvents LogPosA As System.Windows.Forms.Label
        Friend WithEvents LogPosZ As System.Windows.Forms.Label
        Friend WithEvents LogPosY As System.Windows.Forms.Label
        Friend WithEvents LogPosX As System.Windows.Forms.Label
        ''' <summary>
        ''' Timer2's Tick mirrors the input lines and the delay status. Unlike Timer1, it reads
        ''' inputs by plain number from 0 up rather than in groups of four per axis.
        ''' </summary>
        Friend WithEvents Timer2 As System.Windows.Forms.Timer
        Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
        Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
        ''' <summary>
        ''' BtnAllClose and BtnAllOpen run the same Click handler. Comparing sender with BtnAllOpen
        ''' decides whether the outputs are switched on or off.
        ''' </summary>
        Friend WithEvents BtnAllClose As System.Windows.Forms.Button
        Friend WithEvents BtnAllOpen As System.Windows.Forms.Button
        ''' <summary>
        ''' Load collects these boxes by the names OUT0 to OUT15, so their order here has no effect.
        ''' A box's position in TOutput is the output number it writes.
        ''' </summary>
        Friend WithEvents OUT11 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT10 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT15 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT5 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT9 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT14 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT4 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT8 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT13 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT3 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT7 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT12 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT2 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT6 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT1 As System.Windows.Forms.CheckBox
        Friend WithEvents OUT0 As System.Windows.Forms.CheckBox
        Friend WithEvents Label9 As System.Windows.Forms.Label
        Friend WithEvents Label8 As System.Windows.Forms.Label
        Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
        ''' <summary>
        ''' Load finds these boxes by the names "IN" &amp; n for n from 0 to MaxIN-1, which is 0 to
        ''' 43. Each of those names must exist somewhere in the form's control tree, or indexing the
        ''' empty result of Controls.Find throws.
        ''' </summary>
        Friend WithEvents IN31 As System.Windows.Forms.CheckBox
        Friend WithEvents IN34 As System.Windows.Forms.CheckBox
        Friend WithEvents IN27 As System.Windows.Forms.CheckBox
        Friend WithEvents IN30 As System.Windows.Forms.CheckBox
        Friend WithEvents IN26 As System.Windows.Forms.CheckBox
        Friend WithEvents IN33 As System.Windows.Forms.CheckBox
        Friend WithEvents IN29 As System.Windows.Forms.CheckBox
        Friend WithEvents IN25 As System.Windows.Forms.CheckBox
        Friend WithEvents IN15 As System.Windows.Forms.CheckBox
        Friend WithEvents IN11 As System.Windows.Forms.CheckBox
        Friend WithEvents IN14 As System.Windows.Forms.CheckBox
        Friend WithEvents IN10 As System.Windows.Forms.CheckBox
        Friend WithEvents IN13 As System.Windows.Forms.CheckBox
        Friend WithEvents IN7 As System.Windows.Forms.CheckBox
        Friend WithEvents IN9 As System.Windows.Forms.CheckBox
        Friend WithEvents IN12 As System.Windows.Forms.CheckBox
        Friend WithEvents IN6 As System.Windows.Forms.CheckBox
        Friend WithEvents IN8 As System.Windows.Forms.CheckBox
        Friend WithEvents IN32 As System.Windows.Forms.CheckBox
        Friend WithEvents IN5 As System.Windows.Forms.CheckBox
        Friend WithEvents IN28 As System.Windows.Forms.CheckBox
        Friend WithEvents IN4 As System.Windows.Forms.CheckBox
        Friend WithEvents IN24 As System.Windows.Forms.CheckBox
        Friend WithEvents IN3 As System.Windows.Forms.CheckBox
        Friend WithEvents IN2 As System.Windows.Forms.CheckBox
        Friend WithEvents IN1 As System.Windows.Forms.CheckBox
        Friend WithEvents IN0 As System.Windows.Forms.CheckBox
        Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
        ''' <summary>
        ''' BtnLockPos reports one line per ticked axis: either its latched position, or a note that
        ''' nothing was latched.
        ''' </summary>
        Friend WithEvents BtnLockPos As System.Windows.Forms.Button
        Friend WithEvents BtnLockMode As System.Windows.Forms.Button
        Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
        ''' <summary>
        ''' Radio buttons only clear each other when they share a parent container, so each choice
        ''' group must keep its own GroupBox or Panel, or two groups will act as one.
        ''' </summary>
        Friend WithEvents RLHigh As System.Windows.Forms.RadioButton
        Friend WithEvents RLLow As System.Windows.Forms.RadioButton
        Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
        Friend WithEvents RLAct As System.Windows.Forms.RadioButton
        Friend WithEvents RLLog As System.Windows.Forms.RadioButton
        Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
        ''' <summary>
        ''' BtnSure applies the pulse, limit, stop and hard-stop choices to every axis from 1 to
        ''' MaxAxi, whether or not the axis is ticked.
        ''' </summary>
        Friend WithEvents BtnSure As System.Windows.Forms.Button
        Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
        Friend WithEvents Stop1Signal2 As System.Windows.Forms.RadioButton
        Friend WithEvents Stop1Signal1 As System.Windows.Forms.RadioButton
        Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
        Friend WithEvents Stop0Signal2 As System.Windows.Forms.RadioButton
        Friend WithEvents Stop0Signal1 As System.Windows.Forms.RadioButton
        Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
        Friend WithEvents effectiveHigh As System.Windows.Forms.RadioButton
        Friend WithEvents effectiveLow As System.Windows.Forms.RadioButton
        Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
        Friend WithEvents ENABLE_LMT2 As System.Windows.Forms.RadioButton
        Friend WithEvents DISABLE_LMT2 As System.Windows.Forms.RadioButton
        Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
        Friend WithEvents ENABLE_LMT1 As System.Windows.Forms.RadioButton
        Friend WithEvents DISABLE_LMT1 As System.Windows.Forms.RadioButton
        Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
        Friend WithEvents ENABLE_HAR As System.Windows.Forms.RadioButton
        Friend WithEvents DISABLE_HAR As System.Windows.Forms.RadioButton
        Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
        Friend WithEvents pulseMode2 As System.Windows.Forms.RadioButton
        Friend WithEvents pulseMode1 As System.Windows.Forms.RadioButton
        Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
        Friend WithEvents BtnStart2 As System.Windows.Forms.Button
        Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
        Friend WithEvents Motion2 As System.Windows.Forms.RadioButton
        Friend WithEvents Motion1 As System.Windows.Forms.RadioButton
        Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
        Friend WithEvents absolute As System.Windows.Forms.RadioButton
        Friend WithEvents relative As System.Windows.Forms.RadioButton
        Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
        Friend WithEvents Label10 As System.Windows.Forms.Label
        Friend WithEvents Label11 As System.Windows.Forms.Label
        Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
        Friend WithEvents Label12 As System.Windows.Forms.Label
        Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
        Friend WithEvents Label13 As System.Windows.Forms.Label
        Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
        Friend WithEvents TAccA As System.Windows.Forms.TextBox
        Friend WithEvents TAccZ As System.Windows.Forms.TextBox
        Friend WithEvents Speed_A1 As System.Windows.Forms.TextBox
        Friend WithEvents TAccY As System.Windows.Forms.TextBox
        Friend WithEvents Speed_Z1 As System.Windows.Forms.TextBox
        Friend WithEvents StartV_A1 As System.Windows.Forms.TextBox
        Friend WithEvents Speed_Y1 As System.Windows.Forms.TextBox
        Friend WithEvents StartV_Z1 As System.Windows.Forms.TextBox
        Friend WithEvents TAccX As System.Windows.Forms.TextBox
        Friend WithEvents StartV_Y1 As System.Windows.Forms.TextBox
        Friend WithEvents Speed_X1 As System.Windows.Forms.TextBox
        Friend WithEvents StartV_X1 As System.Windows.Forms.TextBox
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
        ''' <summary>
        ''' Return0 sends each ticked axis the negation of the logical position it currently
        ''' reports, using the basic speeds read just before.
        ''' </summary>
        Friend WithEvents Return0 As System.Windows.Forms.Button
        Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
        Friend WithEvents CheckManual As System.Windows.Forms.CheckBox
        ''' <summary>
        ''' When CheckManual becomes checked, this box decides between Manu_Continue and Manu_Pmove
        ''' with the TPulse target for each ticked axis.
        ''' </summary>
        Friend WithEvents m_bManualContinue As System.Windows.Forms.CheckBox
        Friend WithEvents MotioType As System.Windows.Forms.GroupBox
        Friend WithEvents Start As System.Windows.Forms.Button
        ''' <summary>
        ''' LineInp, Cmove and Pmove decide what Start does. The interpolated line needs at least
        ''' two ticked axes, while the other two modes act on each ticked axis separately.
        ''' </summary>
        Friend WithEvents LineInp As System.Windows.Forms.RadioButton
        Friend WithEvents Cmove As System.Windows.Forms.RadioButton
        Friend WithEvents Pmove As System.Windows.Forms.RadioButton
        Friend WithEvents BasicMotionPara As System.Windows.Forms.GroupBox
        Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
        Friend WithEvents Label_AxiZ1 As System.Windows.Forms.Label
        Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
        Friend WithEvents Label_AxiY1 As System.Windows.Forms.Label
        Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
        Friend WithEvents Label_AxiX1 As System.Windows.Forms.Label
        Friend WithEvents line1 As System.Windows.Forms.PictureBox
        Friend WithEvents Label_AxiA1 As System.Windows.Forms.Label
        Friend WithEvents Acc_A As System.Windows.Forms.TextBox
        Friend WithEvents Acc_Z As System.Windows.Forms.TextBox
        Friend WithEvents Speed_A As System.Windows.Forms.TextBox
        Friend WithEvents Acc_Y As System.Windows.Forms.TextBox
        Friend WithEvents Speed_Z As System.Windows.Forms.TextBox
        Friend WithEvents StartV_A As System.Windows.Forms.TextBox
        Friend WithEvents Speed_Y As System.Windows.Forms.TextBox
        Friend WithEvents StartV_Z As System.Windows.Forms.TextBox
        Friend WithEvents Acc_X As System.Windows.Forms.TextBox
        Friend WithEvents StartV_Y As System.Windows.Forms.TextBox
        Friend WithEvents Speed_X As System.Windows.Forms.TextBox
        Friend WithEvents StartV_X As System.Windows.Forms.TextBox
        Friend WithEvents Label_Acc1 As System.Windows.Forms.Label
        Friend WithEvents Label_Speed1 As System.Windows.Forms.Label
        Friend WithEvents Lable_AxiNo1 As System.Windows.Forms.Label
        Friend WithEvents Label_StartV1 As System.Windows.Forms.Label
        Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
        Friend WithEvents IN39 As System.Windows.Forms.CheckBox
        Friend WithEvents IN38 As System.Windows.Forms.CheckBox
        Friend WithEvents IN37 As System.Windows.Forms.CheckBox
        Friend WithEvents IN36 As System.Windows.Forms.CheckBox
        Friend WithEvents IN35 As System.Windows.Forms.CheckBox
        Friend WithEvents HARHIGH As System.Windows.Forms.RadioButton
        Friend WithEvents HARLOW As System.Windows.Forms.RadioButton
        Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
        Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
        Friend WithEvents DelatStatus As System.Windows.Forms.CheckBox
        Friend WithEvents BtnStartDelay As System.Windows.Forms.Button
        ''' <summary>
        ''' DelayTime must hold a whole number. BtnStartDelay passes it to Setup_Delay and then
        ''' reads the delay status back straight away.
        ''' </summary>
        Friend WithEvents DelayTime As System.Windows.Forms.TextBox
        Friend WithEvents Label7 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents BtnClearLock As System.Windows.Forms.Button
        Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
        Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
        Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
        Friend WithEvents Label14 As System.Windows.Forms.Label
        Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
        Friend WithEvents Label15 As System.Windows.Forms.Label
        Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
        Friend WithEvents Label16 As System.Windows.Forms.Label
        Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
        Friend WithEvents Label17 As System.Windows.Forms.Label
        Friend WithEvents Speed_A2 As System.Windows.Forms.TextBox
        Friend WithEvents Speed_Z2 As System.Windows.Forms.TextBox
        Friend WithEvents Pulse_A2 As System.Windows.Forms.TextBox
        Friend WithEvents Speed_Y2 As System.Windows.Forms.TextBox
        Friend WithEvents Pulse_Z2 As System.Windows.Forms.TextBox
        Friend WithEvents Pulse_Y2 As System.Windows.Forms.TextBox
        Friend WithEvents Speed_X2 As System.Windows.Forms.TextBox
        Friend WithEvents Pulse_X2 As System.Windows.Forms.TextBox
        Friend WithEvents Label18 As System.Windows.Forms.Label
        Friend WithEvents Label19 As System.Windows.Forms.Label
        Friend WithEvents Label_SPulse As System.Windows.Forms.Label
        Friend WithEvents Label20 As System.Windows.Forms.Label
        ''' <summary>
        ''' CmdNum gives how many identical FIFO commands BtnFifoInp queues. A count of zero or less
        ''' queues nothing, but the FIFO is still reset.
        ''' </summary>
        Friend WithEvents CmdNum As System.Windows.Forms.TextBox
        Friend WithEvents BtnFifoInp As System.Windows.Forms.Button
        Friend WithEvents CheckAxiC As System.Windows.Forms.CheckBox
        Friend WithEvents CheckAxiB As System.Windows.Forms.CheckBox
        Friend WithEvents LogPosC As System.Windows.Forms.Label
        Friend WithEvents LogPosB As System.Windows.Forms.Label
        Friend WithEvents Stop1C As System.Windows.Forms.CheckBox
        Friend WithEvents Stop1B As System.Windows.Forms.CheckBox
        Friend WithEvents Stop0C As System.Windows.Forms.CheckBox
        Friend WithEvents Stop0B As System.Windows.Forms.CheckBox
        Friend WithEvents LNT2C As System.Windows.Forms.CheckBox
        ''' <summary>
        ''' StartHome passes 1 when HStop1High is checked and 0 when HStop1Low is checked. When
        ''' neither is checked, the stop1 setting sent is -1.
        ''' </summary>
        Friend WithEvents HStop1High As System.Windows.Forms.RadioButton
        Friend WithEvents HStop1Low As System.Windows.Forms.RadioButton
        Friend WithEvents panel26 As System.Windows.Forms.Panel
        Friend WithEvents HLimitHigh As System.Windows.Forms.RadioButton
        Friend WithEvents HLimitLow As System.Windows.Forms.RadioButton
        Friend WithEvents label35 As System.Windows.Forms.Label
        Friend WithEvents panel27 As System.Windows.Forms.Panel
        Friend WithEvents HStop0High As System.Windows.Forms.RadioButton
        Friend WithEvents HStop0Low As System.Windows.Forms.RadioButton
        Friend WithEvents label36 As System.Windows.Forms.Label
        Friend WithEvents label37 As System.Windows.Forms.Label
        Friend WithEvents panel28 As System.Windows.Forms.Panel
        ''' <summary>
        ''' StartHome's dir value is 1 when HDirP is checked and 0 otherwise, whatever HDirN shows.
        ''' </summary>
        Friend WithEvents HDirP As System.Windows.Forms.RadioButton
        Friend WithEvents HDirN As System.Windows.Forms.RadioButton
        Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
        ''' <summary>
        ''' There are four home boxes, for X, Y, Z and A, so StartHome can home axes 1 to 4. This
        ''' matches the four TStopData entries and the four flags in finished.
        ''' </summary>
        Friend WithEvents HomeCheckA As System.Windows.Forms.CheckBox
        Friend WithEvents HomeCheckZ As System.Windows.Forms.CheckBox
        Friend WithEvents HomeCheckY As System.Windows.Forms.CheckBox
        Friend WithEvents HomeCheckX As System.Windows.Forms.CheckBox
        Friend WithEvents Label47 As System.Windows.Forms.Label
        Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        ''' <summary>
        ''' Start passes 0 as the Axis_ConMove direction when ConMoveP is checked and 1 otherwise.
        ''' </summary>
        Friend WithEvents ConMoveN As System.Windows.Forms.RadioButton
        Friend WithEvents ConMoveP As System.Windows.Forms.RadioButton
#End Region
        ''' <summary>
        ''' Fields without an initializer start at False or 0, so MaxAxi, MaxOUT, MaxIN and MaxIO
        ''' read as 0 until they are set, and being Public they can be changed from outside the form
        ''' with no range check.
        ''' </summary>
        Public g_CheckManual As Boolean
        ''' <summary>
        ''' Load sets MaxAxi to 6. It sizes the per-axis arrays to indexes 0 to 5. Axis loops either
        ''' run 0 to MaxAxi-1 and pass i+1 as the axis, or run 1 to MaxAxi and pass the loop value
        ''' directly.
        ''' </summary>
        Public MaxAxi As Integer
        ''' <summary>
        ''' The stop buttons set this flag to True, and BtnFifoInp clears it before queueing.
        ''' BtnFifoInp's wait for FIFO space ends the whole click as soon as it sees True.
        ''' </summary>
        Public m_StopFlag As Boolean
        ''' <summary>
        ''' MaxOUT, set to 16, counts the fixed output boxes. It is also the offset added to an O00
        ''' to O15 index, so those boxes write outputs 16 to 31.
        ''' </summary>
        Public MaxOUT As Integer
        Public MaxIN As Integer
        Public MaxIO As Integer

        ''' <summary>
        ''' These arrays are declared without bounds, so each one stays Nothing until it is
        ''' allocated, and indexing one before then throws a NullReferenceException instead of
        ''' yielding zero.
        ''' </summary>
        Public StartV() As Integer
        ''' <summary>
        ''' Start, Return0 and CheckManual send these basic drive speeds through SetupTickedSpeeds.
        ''' BtnChangeV1 also overwrites the ticked entries when it changes a running speed.
        ''' </summary>
        Public Speed() As Integer
        Public Acc() As Integer
        Public Dec() As Integer
        ''' <summary>
        ''' m_addMode is 1 when Style2 is checked and 0 otherwise. It is recomputed just before each
        ''' use and passed as the last argument of Setup_Speed and of every Sym_ call.
        ''' </summary>
        Public m_addMode As Integer
        ''' <summary>
        ''' StartV1, Speed1, TAcc and VAcc hold the values read by ReadSymmetryValues. Speed1 is
        ''' also rewritten by BtnChangeV2.
        ''' </summary>
        Public StartV1() As Integer
        Public Speed1() As Integer
        ''' <summary>
        ''' TAcc is the only Double array here; a value stored into one of the Integer arrays loses
        ''' its fraction, and CInt rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Public TAcc() As Double
        ''' <summary>
        ''' VAcc is read as a whole number, while its neighbour TAcc accepts a fraction through
        ''' Double.TryParse.
        ''' </summary>
        Public VAcc() As Integer
        ''' <summary>
        ''' An Integer holds -2,147,483,648 to 2,147,483,647, so converting a larger pulse count or
        ''' speed into TPulse, TPulse2 or the other Integer arrays throws an OverflowException
        ''' instead of wrapping.
        ''' </summary>
        Public TPulse() As Integer
        ''' <summary>
        ''' m_relative is 0 when absolute is checked and 1 otherwise. BtnStart2 calls the
        ''' Sym_Relative routines when it is 1 and the Sym_Absolute routines when it is 0.
        ''' </summary>
        Public m_relative As Integer
        ''' <summary>
        ''' m_counter is 1 when RLAct is checked, else 0. It is passed to Setup_LockPosition for
        ''' each ticked axis.
        ''' </summary>
        Public m_counter As Integer
        ''' <summary>
        ''' m_effective is 1 when RLHigh is checked, else 0, and is passed as the last argument of
        ''' Setup_LockPosition.
        ''' </summary>
        Public m_effective As Integer
        ''' <summary>
        ''' Speed2 and TPulse2 hold the FIFO tab's values per axis. BtnFifoInp sends every ticked
        ''' axis's pulse count, but only the first ticked axis's speed.
        ''' </summary>
        Public Speed2() As Integer
        Public TPulse2() As Integer
        '2011.10.27
        Public TInput As ArrayList
        ''' <summary>
        ''' TOutput holds OUT0 to OUT15 in output-number order. OUT_CheckedChanged turns a sender
        ''' back into its output number with IndexOf.
        ''' </summary>
        Public TOutput As ArrayList
        ''' <summary>
        ''' TIn holds I00 to I15. Timer2 writes entry i from input MaxIN+i, but only while m_IoFlag
        ''' is False.
        ''' </summary>
        Public TIn As ArrayList
        ''' <summary>
        ''' TOut holds O00 to O15. A box at index i here writes output MaxOUT+i, so O03 writes
        ''' output 19.
        ''' </summary>
        Public TOut As ArrayList
        Public m_IoFlag As Boolean
        ''' <summary>
        ''' hardVerStr is Nothing until assigned; joining it with &amp; treats it as empty text, but
        ''' calling a String method on it throws a NullReferenceException.
        ''' </summary>
        Public hardVerStr As String
        '2011.10.27
        Public m_SelectInfo As SelectInfo

        ''' <summary>
        ''' Reading an index at or beyond Count throws an ArgumentOutOfRangeException, so any of
        ''' these lists must hold an entry for every index that is read from it.
        ''' </summary>
        Public TLogPos As ArrayList
        ''' <summary>
        ''' Load builds each of these lists in X to C order, and Timer1 casts the entries to Label
        ''' or CheckBox. Each entry's control type must therefore match the cast used for its list.
        ''' </summary>
        Public TActPos As ArrayList
        Public TSpeed As ArrayList
        Public TLmt1 As ArrayList
        Public TLmt2 As ArrayList
        Public TStop0 As ArrayList
        Public TStop1 As ArrayList
        Public TStop2 As ArrayList

        '2013.11.21 增加多回零功能
        Public TStopData As ArrayList
        ''' <summary>
        ''' Unlike every other field after the designer region, m_homeStop is Private and cannot be
        ''' read or set from outside this class.
        ''' </summary>
        Private m_homeStop As Integer

        ''' <summary>
        ''' Sets the sizes, allocates the per-axis arrays and gathers the controls into
        ''' index-ordered lists before touching the card. Timer handlers and click handlers can then
        ''' index them by axis or line number. If card initialisation fails, the method returns with
        ''' CardIndex left empty.
        ''' </summary>
        Private Sub MianForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Dim i As Integer
            Dim count As Integer

            ' MaxAxi, MaxIN, MaxOUT and MaxIO must be set before the ReDim statements and the Find
            ' loops below, because both read them. While they are still 0, the loops would run no
            ' times and each ReDim would give arrays of one slot.
            MaxAxi = 6
            MaxIN = 44
            MaxOUT = 16
            MaxIO = 16
            ' ReDim with upper bound MaxAxi-1 gives six slots, 0 to 5, so index i is axis i+1.
            ' ReDim without Preserve also resets every slot to 0.
            ReDim StartV(MaxAxi - 1), Speed(MaxAxi - 1), Acc(MaxAxi - 1), TPulse(MaxAxi - 1)
            ReDim StartV1(MaxAxi - 1), Speed1(MaxAxi - 1), TAcc(MaxAxi - 1), VAcc(MaxAxi - 1)
            ReDim Speed2(MaxAxi - 1), TPulse2(MaxAxi - 1)

            ' The Object arrays copy the current field values, so the lists hold the controls as
            ' they are now. Replacing a field later does not update its list.
            TLogPos = New ArrayList(New Object() {LogPosX, LogPosY, LogPosZ, LogPosA, LogPosB, LogPosC})
            TActPos = New ArrayList(New Object() {ActPosX, ActPosY, ActPosZ, ActPosA, ActPosB, ActPosC})
            TSpeed = New ArrayList(New Object() {RunSpeedX, RunSpeedY, RunSpeedZ, RunSpeedA, RunSpeedB, RunSpeedC})
            TLmt1 = New ArrayList(New Object() {LNT1X, LNT1Y, LNT1Z, LNT1A, LNT1B, LNT1C})
            TLmt2 = New ArrayList(New Object() {LNT2X, LNT2Y, LNT2Z, LNT2A, LNT2B, LNT2C})
            TStop0 = New ArrayList(New Object() {Stop0X, Stop0Y, Stop0Z, Stop0A, Stop0B, Stop0C})
            TStop1 = New ArrayList(New Object() {Stop1X, Stop1Y, Stop1Z, Stop1A, Stop1B, Stop1C})
            ' TStopData has only four entries, one each for the X, Y, Z and A home results that
            ' StartHome writes.
            TStopData = New ArrayList(New Object() {HomeStatusX, HomeStatusY, HomeStatusZ, HomeStatusA})
            TInput = New ArrayList()
            For i = 0 To MaxIN - 1
                ' Controls.Find with True searches nested containers such as tab pages and group
                ' boxes. It returns an array, and taking element 0 throws when no control with
                ' that name exists.
                TInput.Add(Me.Controls.Find("IN" & i, True)(0))
            Next
            TOutput = New ArrayList()
            TIn = New ArrayList()
            TOut = New ArrayList()
            For i = 0 To MaxOUT - 1
                TOutput.Add(Me.Controls.Find("OUT" & i, True)(0))
            Next
            For i = 0 To MaxIO - 1
                ' The "00" format pads to two digits, so i = 3 looks up I03 and O03, matching the
                ' designer names I00 to I15 and O00 to O15.
                TIn.Add(Me.Controls.Find("I" & i.ToString("00"), True)(0))
                TOut.Add(Me.Controls.Find("O" & i.ToString("00"), True)(0))
            Next

            ' Init_Card returns a positive card count on success. The code treats 0, -1 and -2 as
            ' distinct failures, and each of them shows a second, more specific message after the
            ' general one.
            count = Init_Card()
            If count <= 0 Then
                MessageBox.Show("控制卡初始化失败!")
                ' Any other value of zero or less, for example -3, shows only the general failure
                ' message.
                If count = 0 Then MessageBox.Show("没有安装控制卡！")
                If count = -1 Then MessageBox.Show("没有安装端口驱动程序！")
                If count = -2 Then MessageBox.Show("PCI桥故障！")
                Exit Sub
            End If
            ' Each card number becomes one item, so item i sits at index i and SelectedIndex
            ' doubles as the card number.
            For i = 0 To count - 1
                CardIndex.Items.Add(i)
            Next
            ' Setting SelectedIndex raises SelectedIndexChanged, which sets gCardIndex and reads
            ' both versions, so the status strip is filled before Load returns.
            CardIndex.SelectedIndex = 0
            ' The &= appends the count to the designer text of ToolStripStatusLabel2 rather than
            ' replacing it.
            ToolStripStatusLabel2.Text &= count
        End Sub

        ''' <summary>
        ''' Runs whenever the selection moves, including the first selection made in Load.
        ''' gCardIndex is set before the version calls so that they, and every later card call,
        ''' address the chosen card.
        ''' </summary>
        Private Sub CardIndex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CardIndex.SelectedIndexChanged
            gCardIndex = CardIndex.SelectedIndex
            ToolStripStatusLabel3.Text = "库函数版本号：" & adt8960m.adt8960_get_lib_version(gCardIndex)
            ' hardVerStr keeps the text form of Get_Version's result for the status strip.
            hardVerStr = CStr(Get_Version())
            ToolStripStatusLabel1.Text = "硬件版本：" & hardVerStr
        End Sub

        ''' <summary>
        ''' Runs on the UI thread and refreshes every axis on every tick. Each axis costs one
        ''' position and speed query plus four input reads, so six axes make 24 input reads per
        ''' tick.
        ''' </summary>
        Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
            Dim i As Integer
            Dim logPos, actPos, runSpeed As Integer

            For i = 0 To MaxAxi - 1
                ' The three locals are reused across axes, and each axis's values go into the
                ' labels at index i of TLogPos, TActPos and TSpeed.
                Get_CurrentInf(i + 1, logPos, actPos, runSpeed)
                CType(TLogPos(i), Label).Text = CStr(logPos)
                CType(TActPos(i), Label).Text = CStr(actPos)
                CType(TSpeed(i), Label).Text = CStr(runSpeed)
                ' Each axis owns four consecutive input numbers starting at 4*i. For Z, where i is
                ' 2, they are 8, 9, 10 and 11 for LMT1, LMT2, STOP0 and STOP1. A box is ticked
                ' when Read_Input returns 0.
                CType(TLmt1(i), CheckBox).Checked = (Read_Input(4 * i) = 0)
                CType(TLmt2(i), CheckBox).Checked = (Read_Input(4 * i + 1) = 0)
                CType(TStop0(i), CheckBox).Checked = (Read_Input(4 * i + 2) = 0)
                CType(TStop1(i), CheckBox).Checked = (Read_Input(4 * i + 3) = 0)
            Next
        End Sub

        ''' <summary>
        ''' The axis boxes of the status area, X..C, for axes 1..6.
        ''' </summary>
        Private Function AxisBoxes() As CheckBox()
            Return New CheckBox() {CheckAxiX, CheckAxiY, CheckAxiZ, CheckAxiA, CheckAxiB, CheckAxiC}
        End Function

        ''' <summary>
        ''' Setting each box's Checked raises that box's own CheckedChanged event, but only for
        ''' boxes whose state actually changes.
        ''' </summary>
        Private Sub CheckAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAll.CheckedChanged
            For Each box As CheckBox In AxisBoxes()
                box.Checked = CheckAll.Checked
            Next
        End Sub

        ''' <summary>
        ''' Both buttons stop all axes from 1 to MaxAxi, ticked or not. The second argument of
        ''' StopRun is 0 for BtnStop and 1 for BtnDecStop.
        ''' </summary>
        Private Sub BtnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStop.Click, BtnDecStop.Click
            Dim i As Integer
            For i = 1 To MaxAxi
                StopRun(i, If(sender Is BtnStop, 0, 1))
            Next
            ' Raising m_StopFlag lets BtnFifoInp's wait loop, which keeps pumping messages while
            ' it waits, notice this click and leave.
            m_StopFlag = True
        End Sub

        ''' <summary>
        ''' Writes 0 for every axis twice, once with selector 0 and once with selector 1, ignoring
        ''' the axis ticks.
        ''' </summary>
        Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
            Dim i As Integer
            For i = 1 To MaxAxi
                Setup_Pos(i, 0, 0)
                Setup_Pos(i, 0, 1)
            Next
        End Sub

        ''' <summary>
        ''' Indexing this String yields a Char. AxisNames(i) is the letter of axis i+1, for example
        ''' AxisNames(3) is "A" for axis 4, and it prefixes each error message.
        ''' </summary>
        Private Const AxisNames As String = "XYZABC"

        ''' <summary>
        ''' Reads a whole number from a box; when the box holds none, shows what is wrong and
        ''' returns False.
        ''' </summary>
        Private Function ReadInt(ByVal box As TextBox, ByVal what As String, ByRef value As Integer) As Boolean
            ' Integer.TryParse with default settings accepts surrounding spaces and a leading sign
            ' but rejects fractions and thousands separators. On failure it sets value to 0, so
            ' the caller's slot is overwritten even though False is returned.
            If Integer.TryParse(box.Text, value) Then Return True
            MessageBox.Show(what & "必须是整数！")
            ' Focus moves the cursor into the bad box so that the user can correct it at once.
            box.Focus()
            Return False
        End Function

        ''' <summary>
        ''' Reads, for each ticked axis, one box of the given row into values(); False at the first
        ''' bad box.
        ''' </summary>
        Private Function ReadTicked(ByVal boxes() As TextBox, ByVal what As String, ByVal values() As Integer) As Boolean
            ' Because AndAlso short-circuits, unticked axes are never parsed and keep whatever
            ' their slots held before. Parsing stops at the first bad box, leaving earlier ticked
            ' slots already updated.
            Dim i As Integer
            For i = 0 To MaxAxi - 1
                If AxisBoxes()(i).Checked AndAlso Not ReadInt(boxes(i), AxisNames(i) & "轴" & what, values(i)) Then Return False
            Next
            Return True
        End Function

        ''' <summary>
        ''' True when an axis is ticked; otherwise asks for one and returns False.
        ''' </summary>
        Private Function AxisTicked() As Boolean
            ' Any stops at the first ticked box. Only when none is ticked is the message shown and
            ' False returned.
            If AxisBoxes().Any(Function(box) box.Checked) Then Return True
            MessageBox.Show("请选择驱动轴！")
            Return False
        End Function

        ''' <summary>
        ''' Reads the 基本运动 speeds of the ticked axes into StartV, Speed and Acc.
        ''' </summary>
        Private Function ReadBasicSpeeds() As Boolean
            ' The three rows are read in order and AndAlso stops at the first failure. If, say, a
            ' drive speed is bad, StartV is already updated but Acc is untouched.
            Return ReadTicked(New TextBox() {StartV_X, StartV_Y, StartV_Z, StartV_A, StartV_B, StartV_C}, "初始速度", StartV) _
                AndAlso ReadTicked(New TextBox() {Speed_X, Speed_Y, Speed_Z, Speed_A, Speed_B, Speed_C}, "驱动速度", Speed) _
                AndAlso ReadTicked(New TextBox() {Acc_X, Acc_Y, Acc_Z, Acc_A, Acc_B, Acc_C}, "加速度", Acc)
        End Function

        ''' <summary>
        ''' Targets go into TPulse, which Start, CheckManual and ReadSymmetryValues all share, so
        ''' each read overwrites the ticked targets of the others.
        ''' </summary>
        Private Function ReadTargets() As Boolean
            Return ReadTicked(New TextBox() {PulseX, PulseY, PulseZ, PulseA, PulseB, PulseC}, "目标位置", TPulse)
        End Function

        ''' <summary>
        ''' Sends the speeds read by ReadBasicSpeeds to each ticked axis, in the T or S profile chosen.
        ''' </summary>
        Private Sub SetupTickedSpeeds()
            ' m_addMode is recomputed here from Style2 on every call, so the profile in effect is
            ' the one shown when the button is pressed.
            Dim i As Integer
            m_addMode = If(Style2.Checked, 1, 0)
            For i = 0 To MaxAxi - 1
                ' Unticked axes get no Setup_Speed call, so they keep whatever speed settings the
                ' card already had.
                If AxisBoxes()(i).Checked Then Setup_Speed(i + 1, StartV(i), Speed(i), Acc(i), m_addMode)
            Next
        End Sub

        ''' <summary>
        ''' Puts the ticked axes, in X..C order, with their counts from pulses() into m_SelectInfo.
        ''' </summary>
        Private Sub FillSelectInfo(ByVal pulses() As Integer)
            ' A new SelectInfo replaces the old one on each call, so the packed list never carries
            ' axes from an earlier click. Ticking Y and A with pulses 100 and -50 gives Axis = {2,
            ' 4}, Pulse = {100, -50} and AxisNum 2.
            Dim i As Integer
            m_SelectInfo = New SelectInfo()
            For i = 0 To MaxAxi - 1
                If AxisBoxes()(i).Checked Then
                    ' AxisNum is the next free slot and is only incremented after both arrays are
                    ' written, so entries stay packed in X to C order with no gaps.
                    m_SelectInfo.Axis(m_SelectInfo.AxisNum) = i + 1
                    m_SelectInfo.Pulse(m_SelectInfo.AxisNum) = pulses(i)
                    m_SelectInfo.AxisNum += 1
                End If
            Next
        End Sub

        ''' <summary>
        ''' Validation runs before any card call: axis ticks, then speeds, then targets. A bad entry
        ''' therefore leaves the card untouched, but earlier rows may already have been updated in
        ''' the arrays.
        ''' </summary>
        Private Sub Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start.Click
            Dim i As Integer
            If Not AxisTicked() OrElse Not ReadBasicSpeeds() OrElse Not ReadTargets() Then Exit Sub
            FillSelectInfo(TPulse)
            ' Linear interpolation needs at least two axes. With one axis ticked the click ends
            ' after FillSelectInfo and before any speed is sent.
            If LineInp.Checked AndAlso m_SelectInfo.AxisNum < 2 Then
                MessageBox.Show("请选择驱动轴！")
                Exit Sub
            End If
            ' Speeds are sent before the moves, so every move below starts with the speeds just
            ' read.
            SetupTickedSpeeds()
            For i = 0 To MaxAxi - 1
                If AxisBoxes()(i).Checked Then
                    ' With Pmove, each ticked axis moves independently by its own TPulse entry.
                    If Pmove.Checked Then Axis_Pmove(i + 1, TPulse(i))
                    If Cmove.Checked Then Axis_ConMove(i + 1, If(ConMoveP.Checked, 0, 1))
                End If
            Next
            ' For LineInp, one interpolation call covers the packed axes, and the per-axis loop
            ' above issues no move.
            If LineInp.Checked Then
                With m_SelectInfo
                    Select Case .AxisNum
                        Case 2
                            Interp_Move2(.Axis(0), .Axis(1), .Pulse(0), .Pulse(1))
                        Case 3
                            Interp_Move3(.Axis(0), .Axis(1), .Axis(2), .Pulse(0), .Pulse(1), .Pulse(2))
                        Case 4
                            Interp_Move4(.Axis(0), .Axis(1), .Axis(2), .Axis(3), .Pulse(0), .Pulse(1), .Pulse(2), .Pulse(3))
                        Case 5
                            Interp_Move5(.Axis(0), .Axis(1), .Axis(2), .Axis(3), .Axis(4), .Pulse(0), .Pulse(1), .Pulse(2), .Pulse(3), .Pulse(4))
                        Case 6
                            ' When AxisNum is 6, every axis is ticked, so the packed order is
                            ' exactly axes 1 to 6. That is why only the pulses are passed.
                            Interp_Move6(.Pulse(0), .Pulse(1), .Pulse(2), .Pulse(3), .Pulse(4), .Pulse(5))
                    End Select
                End With
            End If
        End Sub

        ''' <summary>
        ''' Writes the new drive speeds into Speed, the same array the basic start routines use, so
        ''' later starts also use the changed values.
        ''' </summary>
        Private Sub BtnChangeV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChangeV1.Click
            ChangeTickedSpeeds(New TextBox() {Speed_X, Speed_Y, Speed_Z, Speed_A, Speed_B, Speed_C}, Speed)
        End Sub

        ''' <summary>
        ''' Reads the drive speeds of the ticked axes from boxes() into speeds() and sends them to
        ''' the card, changing the speed of a running move.
        ''' </summary>
        Private Sub ChangeTickedSpeeds(ByVal boxes() As TextBox, ByVal speeds() As Integer)
            Dim i As Integer
            ' Any ticked box that fails to parse stops the click before any speed is sent. Ticked
            ' boxes before it are still stored in speeds.
            If Not AxisTicked() OrElse Not ReadTicked(boxes, "驱动速度", speeds) Then Exit Sub
            For i = 0 To MaxAxi - 1
                ' Each ticked axis gets its own speed, sent straight through the library to the
                ' selected card.
                If AxisBoxes()(i).Checked Then adt8960m.adt8960_set_speed(gCardIndex, i + 1, speeds(i))
            Next
        End Sub

        Private Sub Return0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Return0.Click
            Dim i As Integer
            Dim logPos, actPos, runSpeed As Integer
            ' Only the basic speeds are read here; target boxes are ignored because each move size
            ' comes from the card's own position.
            If Not AxisTicked() OrElse Not ReadBasicSpeeds() Then Exit Sub
            SetupTickedSpeeds()
            For i = 0 To MaxAxi - 1
                If AxisBoxes()(i).Checked Then
                    Get_CurrentInf(i + 1, logPos, actPos, runSpeed)
                    ' The move is the negated logical position, so an axis reporting 1500 is sent
                    ' -1500 and one reporting -200 is sent 200.
                    Axis_Pmove(i + 1, -logPos)
                End If
            Next
        End Sub

        ''' <summary>
        ''' Ticking turns manual mode on for the ticked axes, and unticking turns it off for all
        ''' axes. A failed read unticks the box, which re-enters this handler and runs the disable
        ''' branch for every axis.
        ''' </summary>
        Private Sub CheckManual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckManual.CheckedChanged
            Dim i As Integer
            g_CheckManual = CheckManual.Checked
            ' The disable branch covers axes 1 to MaxAxi, whatever is ticked, and reads no boxes.
            If Not g_CheckManual Then
                For i = 1 To MaxAxi
                    Disable_Manu(i)
                Next
                Exit Sub
            End If
            If Not AxisTicked() OrElse Not ReadBasicSpeeds() OrElse Not ReadTargets() Then
                ' Setting Checked to False raises this event again, so g_CheckManual also becomes
                ' False and every axis gets Disable_Manu.
                CheckManual.Checked = False
                Exit Sub
            End If
            SetupTickedSpeeds()
            For i = 0 To MaxAxi - 1
                If AxisBoxes()(i).Checked Then
                    If m_bManualContinue.Checked Then
                        Manu_Continue(i + 1)
                    Else
                        Manu_Pmove(i + 1, TPulse(i))
                    End If
                End If
            Next
        End Sub

        ''' <summary>
        ''' Reads the 复合运动 values of the ticked axes into StartV1, Speed1, TAcc and VAcc, and
        ''' their targets into TPulse.
        ''' </summary>
        Private Function ReadSymmetryValues() As Boolean
            ' Reads the rows in order: start speeds, drive speeds, acceleration change rates, then
            ' targets, then acceleration times. The first bad box stops everything, and rows
            ' already read stay in their arrays.
            Dim i As Integer
            Dim accBoxes() As TextBox = {TAccX, TAccY, TAccZ, TAccA, TAccB, TAccC}
            If Not (ReadTicked(New TextBox() {StartV_X1, StartV_Y1, StartV_Z1, StartV_A1, StartV_B1, StartV_C1}, "初始速度", StartV1) _
                AndAlso ReadTicked(New TextBox() {Speed_X1, Speed_Y1, Speed_Z1, Speed_A1, Speed_B1, Speed_C1}, "驱动速度", Speed1) _
                AndAlso ReadTicked(New TextBox() {VAcc_X, VAcc_Y, VAcc_Z, VAcc_A, VAcc_B, VAcc_C}, "加速度变化率", VAcc) _
                AndAlso ReadTargets()) Then Return False
            For i = 0 To MaxAxi - 1
                ' Double.TryParse uses the current culture, so the accepted decimal separator
                ' follows the system settings. A failed parse leaves 0 in that TAcc slot.
                If AxisBoxes()(i).Checked AndAlso Not Double.TryParse(accBoxes(i).Text, TAcc(i)) Then
                    MessageBox.Show(AxisNames(i) & "轴加速时间必须是数字！")
                    accBoxes(i).Focus()
                    Return False
                End If
            Next
            Return True
        End Function

        ''' <summary>
        ''' Single-axis moves give each ticked axis its own profile values. Interpolated moves use
        ''' the profile of the first ticked axis, held in f, for the whole line. Ticking Y and A
        ''' gives f = 1, so StartV1(1), Speed1(1), TAcc(1) and VAcc(1) drive the line.
        ''' </summary>
        Private Sub BtnStart2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart2.Click
            Dim i, f As Integer
            If Not AxisTicked() OrElse Not ReadSymmetryValues() Then Exit Sub
            FillSelectInfo(TPulse)
            ' Motion2 is the interpolated path and needs at least two ticked axes. Motion1 accepts
            ' one.
            If Motion2.Checked AndAlso m_SelectInfo.AxisNum < 2 Then
                MessageBox.Show("请选择驱动轴！")
                Exit Sub
            End If
            m_addMode = If(Style2.Checked, 1, 0)
            ' Anything other than absolute being checked counts as relative.
            m_relative = If(absolute.Checked, 0, 1)
            If Not Motion2.Checked Then
                For i = 0 To MaxAxi - 1
                    If AxisBoxes()(i).Checked Then
                        If m_relative = 1 Then
                            Sym_RelativeMove(i + 1, TPulse(i), StartV1(i), Speed1(i), TAcc(i), VAcc(i), m_addMode)
                        Else
                            Sym_AbsoluteMove(i + 1, TPulse(i), StartV1(i), Speed1(i), TAcc(i), VAcc(i), m_addMode)
                        End If
                    End If
                Next
                Exit Sub
            End If
            With m_SelectInfo
                ' Axis(0) is the lowest ticked axis number, so subtracting 1 turns it into an
                ' array index.
                f = .Axis(0) - 1
                Select Case .AxisNum
                    Case 2
                        If m_relative = 1 Then
                            Sym_RelativeLine2(.Axis(0), .Axis(1), .Pulse(0), .Pulse(1), StartV1(f), Speed1(f), TAcc(f), VAcc(f), m_addMode)
                        Else
                            Sym_AbsoluteLine2(.Axis(0), .Axis(1), .Pulse(0), .Pulse(1), StartV1(f), Speed1(f), TAcc(f), VAcc(f), m_addMode)
                        End If
                    Case 3
                        If m_relative = 1 Then
                            Sym_RelativeLine3(.Axis(0), .Axis(1), .Axis(2), .Pulse(0), .Pulse(1), .Pulse(2), StartV1(f), Speed1(f), TAcc(f), VAcc(f), m_addMode)
                        Else
                            Sym_AbsoluteLine3(.Axis(0), .Axis(1), .Axis(2), .Pulse(0), .Pulse(1), .Pulse(2), StartV1(f), Speed1(f), TAcc(f), VAcc(f), m_addMode)
                        End If
                    Case 4
                        If m_relative = 1 Then
                            Sym_RelativeLine4(.Axis(0), .Axis(1), .Axis(2), .Axis(3), .Pulse(0), .Pulse(1), .Pulse(2), .Pulse(3), StartV1(f), Speed1(f), TAcc(f), VAcc(f), m_addMode)
                        Else
                            Sym_AbsoluteLine4(.Axis(0), .Axis(1), .Axis(2), .Axis(3), .Pulse(0), .Pulse(1), .Pulse(2), .Pulse(3), StartV1(f), Speed1(f), TAcc(f), VAcc(f), m_addMode)
                        End If
                    Case 5
                        If m_relative = 1 Then
                            Sym_RelativeLine5(.Axis(0), .Axis(1), .Axis(2), .Axis(3), .Axis(4), .Pulse(0), .Pulse(1), .Pulse(2), .Pulse(3), .Pulse(4), StartV1(f), Speed1(f), TAcc(f), VAcc(f), m_addMode)
                        Else
                            Sym_AbsoluteLine5(.Axis(0), .Axis(1), .Axis(2), .Axis(3), .Axis(4), .Pulse(0), .Pulse(1), .Pulse(2), .Pulse(3), .Pulse(4), StartV1(f), Speed1(f), TAcc(f), VAcc(f), m_addMode)
                        End If
                    Case 6
                        If m_relative = 1 Then
                            ' With six axes ticked, the order is 1 to 6, so the six-axis calls
                            ' take only the pulses and the shared profile.
                            Sym_RelativeLine6(.Pulse(0), .Pulse(1), .Pulse(2), .Pulse(3), .Pulse(4), .Pulse(5), StartV1(f), Speed1(f), TAcc(f), VAcc(f), m_addMode)
                        Else
                            Sym_AbsoluteLine6(.Pulse(0), .Pulse(1), .Pulse(2), .Pulse(3), .Pulse(4), .Pulse(5), StartV1(f), Speed1(f), TAcc(f), VAcc(f), m_addMode)
                        End If
                End Select
            End With
        End Sub

        ''' <summary>
        ''' Writes into Speed1, the same array BtnStart2 reads, so the changed speed also applies to
        ''' the next compound start.
        ''' </summary>
        Private Sub BtnChangeV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChangeV2.Click
            ChangeTickedSpeeds(New TextBox() {Speed_X1, Speed_Y1, Speed_Z1, Speed_A1, Speed_B1, Speed_C1}, Speed1)
        End Sub

        ''' <summary>
        ''' Queues count identical interpolation commands into the card's FIFO. Before each one it
        ''' waits while the FIFO reports full, pumping messages so that a stop click can set
        ''' m_StopFlag and end the loop early, leaving the rest unqueued.
        ''' </summary>
        Private Sub BtnFifoInp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFifoInp.Click
            Dim n, count, speed As Integer
            If Not AxisTicked() _
                OrElse Not ReadTicked(New TextBox() {Pulse_X2, Pulse_Y2, Pulse_Z2, Pulse_A2, Pulse_B2, Pulse_C2}, "单条脉冲", TPulse2) _
                OrElse Not ReadTicked(New TextBox() {Speed_X2, Speed_Y2, Speed_Z2, Speed_A2, Speed_B2, Speed_C2}, "驱动速度", Speed2) _
                OrElse Not ReadInt(CmdNum, "指令条数", count) Then Exit Sub
            FillSelectInfo(TPulse2)
            ' One speed serves the whole command: the Speed2 entry of the first ticked axis.
            ' Ticking only Z gives Axis(0) = 3, so Speed2(2) is used.
            speed = Speed2(m_SelectInfo.Axis(0) - 1)
            ' m_StopFlag is cleared before queueing so that a stop from an earlier run does not
            ' end this one at once.
            m_StopFlag = False
            ' The FIFO is reset before the loop, so commands left from an earlier run are dropped
            ' before the new ones are added.
            adt8960m.adt8960_reset_fifo(gCardIndex)
            For n = 1 To count
                ' A result of 1 means no room. DoEvents keeps the form responsive during the busy
                ' wait, which is also how a stop click gets to run.
                While adt8960m.adt8960_read_fifo_full(gCardIndex) = 1
                    DoEvents()
                    If m_StopFlag Then Exit Sub
                End While
                With m_SelectInfo
                    Select Case .AxisNum
                        ' Unlike the Start and BtnStart2 paths, the FIFO path accepts a single
                        ' axis.
                        Case 1
                            adt8960m.adt8960_fifo_inp_move1(gCardIndex, .Axis(0), .Pulse(0), speed)
                        Case 2
                            adt8960m.adt8960_fifo_inp_move2(gCardIndex, .Axis(0), .Axis(1), .Pulse(0), .Pulse(1), speed)
                        Case 3
                            adt8960m.adt8960_fifo_inp_move3(gCardIndex, .Axis(0), .Axis(1), .Axis(2), .Pulse(0), .Pulse(1), .Pulse(2), speed)
                        Case 4
                            adt8960m.adt8960_fifo_inp_move4(gCardIndex, .Axis(0), .Axis(1), .Axis(2), .Axis(3), .Pulse(0), .Pulse(1), .Pulse(2), .Pulse(3), speed)
                        Case 5
                            adt8960m.adt8960_fifo_inp_move5(gCardIndex, .Axis(0), .Axis(1), .Axis(2), .Axis(3), .Axis(4), .Pulse(0), .Pulse(1), .Pulse(2), .Pulse(3), .Pulse(4), speed)
                        Case 6
                            adt8960m.adt8960_fifo_inp_move6(gCardIndex, .Pulse(0), .Pulse(1), .Pulse(2), .Pulse(3), .Pulse(4), .Pulse(5), speed)
                    End Select
                End With
            Next
        End Sub

        Private Sub BtnLockMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLockMode.Click
            Dim i As Integer
            If Not AxisTicked() Then Exit Sub
            ' Both choices are recomputed from the radio buttons on each click, then sent with
            ' mode argument 1 to each ticked axis.
            m_counter = If(RLAct.Checked, 1, 0)
            m_effective = If(RLHigh.Checked, 1, 0)
            For i = 0 To MaxAxi - 1
                If AxisBoxes()(i).Checked Then Setup_LockPosition(i + 1, 1, m_counter, m_effective)
            Next
        End Sub

        Private Sub BtnLockPos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLockPos.Click
            Dim i, status, pos As Integer
            Dim text As String = ""
            If Not AxisTicked() Then Exit Sub
            For i = 0 To MaxAxi - 1
                If AxisBoxes()(i).Checked Then
                    ' status is reset before each query, so an axis is only reported as latched
                    ' when Get_LockStatus leaves 1 in it.
                    status = 0
                    Get_LockStatus(i + 1, status)
                    If status = 1 Then
                        Get_LockPosition(i + 1, pos)
                        ' Each ticked axis adds one line ending in vbCrLf, and the single message
                        ' box lists them in X to C order.
                        text &= AxisNames(i) & "轴锁存位置：" & pos & vbCrLf
                    Else
                        text &= AxisNames(i) & "轴未锁存" & vbCrLf
                    End If
                End If
            Next
            MessageBox.Show(text)
        End Sub

        ''' <summary>
        ''' Clears the latch state of every axis from 1 to MaxAxi, ticked or not.
        ''' </summary>
        Private Sub BtnClearLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearLock.Click
            Dim i As Integer
            For i = 1 To MaxAxi
                Clr_LockStatus(i)
            Next
        End Sub

        Private Sub BtnStartDelay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStartDelay.Click
            Dim time As Integer
            If Not ReadInt(DelayTime, "延时时间", time) Then Exit Sub
            Setup_Delay(time)
            ' The status is read right after Setup_Delay, so the box shows whether the delay is
            ' running at that moment. Timer2 keeps it current afterwards.
            DelatStatus.Checked = (Get_DelayStatus() = 1)
        End Sub

        Private Sub BtnSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSure.Click
            Dim axis As Integer
            ' One logic level, 0 when effectiveLow is checked and 1 otherwise, is shared by the
            ' limit, STOP0 and STOP1 settings of every axis.
            Dim logic As Integer = If(effectiveLow.Checked, 0, 1)
            For axis = 1 To MaxAxi
                Setup_PulseMode(axis, If(pulseMode2.Checked, 1, 0))
                ' Checking ENABLE_LMT1 or ENABLE_LMT2 sends 0 for that limit, and the DISABLE
                ' choice sends 1.
                Setup_LimitMode(axis, If(ENABLE_LMT1.Checked, 0, 1), If(ENABLE_LMT2.Checked, 0, 1), logic)
                Setup_Stop0Mode(axis, If(Stop0Signal2.Checked, 1, 0), logic)
                Setup_Stop1Mode(axis, If(Stop1Signal2.Checked, 1, 0), logic)
            Next
            ' The hard-stop settings are sent once, after the axis loop, and not per axis.
            Setup_HardStop(If(ENABLE_HAR.Checked, 1, 0), If(HARLOW.Checked, 0, 1))
        End Sub

        Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
            Dim i As Integer
            For i = 0 To MaxIN - 1
                ' As in Timer1, a reading of 0 ticks the box, so a box shows the line active when
                ' Read_Input returns 0.
                CType(TInput(i), CheckBox).Checked = (Read_Input(i) = 0)
            Next
            If Not m_IoFlag Then
                For i = 0 To MaxIO - 1
                    CType(TIn(i), CheckBox).Checked = (Read_Input(MaxIN + i) = 0)
                Next
            End If
            DelatStatus.Checked = (Get_DelayStatus() = 1)
        End Sub

        ''' <summary>
        ''' OUT0..OUT15 write outputs 0..15, O00..O15 outputs 16..31.
        ''' </summary>
        Private Sub OUT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            OUT0.CheckedChanged, OUT1.CheckedChanged, OUT2.CheckedChanged, OUT3.CheckedChanged, OUT4.CheckedChanged, OUT5.CheckedChanged,
            OUT6.CheckedChanged, OUT7.CheckedChanged, OUT8.CheckedChanged, OUT9.CheckedChanged, OUT10.CheckedChanged, OUT11.CheckedChanged,
            OUT12.CheckedChanged, OUT13.CheckedChanged, OUT14.CheckedChanged, OUT15.CheckedChanged,
            O00.CheckedChanged, O01.CheckedChanged, O02.CheckedChanged, O03.CheckedChanged, O04.CheckedChanged, O05.CheckedChanged,
            O06.CheckedChanged, O07.CheckedChanged, O08.CheckedChanged, O09.CheckedChanged, O10.CheckedChanged, O11.CheckedChanged,
            O12.CheckedChanged, O13.CheckedChanged, O14.CheckedChanged, O15.CheckedChanged
            ' ArrayList.IndexOf matches the sender against TOutput first. OUT5 gives 5. An O box
            ' is not found there, so its index in TOut is offset by MaxOUT: O03 gives 16 + 3 = 19.
            Dim n As Integer = TOutput.IndexOf(sender)
            If n < 0 Then n = MaxOUT + TOut.IndexOf(sender)
            ' The box's new state becomes the written value, 1 when ticked and 0 when cleared.
            Write_Output(n, If(CType(sender, CheckBox).Checked, 1, 0))
        End Sub

        ''' <summary>
        ''' 全部打开 ticks and 全部关闭 clears OUT0..OUT15, and each writes all sixteen outputs.
        ''' </summary>
        Private Sub BtnAllOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAllOpen.Click, BtnAllClose.Click
            Dim i As Integer
            ' One handler serves both buttons. Comparing sender with BtnAllOpen decides whether
            ' every fixed output is switched on or off.
            Dim open As Boolean = sender Is BtnAllOpen
            For i = 0 To MaxOUT - 1
                ' Changing Checked raises OUT_CheckedChanged for each box whose state actually
                ' changes. That box's output is written there and then again by the next line.
                CType(TOutput(i), CheckBox).Checked = open
                Write_Output(i, If(open, 1, 0))
            Next
        End Sub

        Private Sub Btn_GO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_GO.Click
            Set_IoMode(1, 1)
            ShowIo(False)
        End Sub

        Private Sub Btn_GI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_GI.Click
            Set_IoMode(0, 0)
            ShowIo(True)
        End Sub

        ''' <summary>
        ''' Shows I00..I15 and hides O00..O15 when the configurable lines are inputs, else the reverse.
        ''' </summary>
        Private Sub ShowIo(ByVal inputs As Boolean)
            ' Exactly one box per line is visible at a time, and m_IoFlag records which set is
            ' showing.
            Dim i As Integer
            For i = 0 To MaxIO - 1
                CType(TIn(i), CheckBox).Visible = inputs
                CType(TOut(i), CheckBox).Visible = Not inputs
            Next
            m_IoFlag = Not inputs
        End Sub

        ''' <summary>
        ''' Starts homing on each ticked home axis from 1 to 4 using one shared set of modes and
        ''' speeds, then polls them every 100 ms until each has finished. While waiting it pumps
        ''' messages so that StopHome can set m_homeStop and end the wait.
        ''' </summary>
        Private Sub StartHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartHome.Click
            Dim i, status As Integer
            Dim bRange, zRange, offset, acc, searchV, speed, startV, zSpeed As Integer
            Dim homeBoxes() As CheckBox = {HomeCheckX, HomeCheckY, HomeCheckZ, HomeCheckA}
            Dim finished(3) As Boolean
            Dim limit As Integer = If(HLimitHigh.Checked, 1, 0)
            Dim dir As Integer = If(HDirP.Checked, 1, 0)
            Dim stop0 As Integer = If(HStop0High.Checked, 1, 0)
            ' Passes 0 for HStop1Low and 1 for HStop1High. If neither is checked, -1 is sent as
            ' the stop1 setting.
            Dim stop1 As Integer = If(HStop1Low.Checked, 0, If(HStop1High.Checked, 1, -1))

            ' All eight values must parse before any axis starts. Because AndAlso stops at the
            ' first bad box, its message is the only one shown.
            If Not (ReadInt(HomeBRange, "原点范围", bRange) AndAlso ReadInt(HomeZRange, "Z相范围", zRange) _
                AndAlso ReadInt(HomeOffset, "原点偏移", offset) AndAlso ReadInt(HomeAcc, "加速度", acc) _
                AndAlso ReadInt(HomeSearchv, "搜索速度", searchV) AndAlso ReadInt(HomeSpeed, "反向慢速", speed) _
                AndAlso ReadInt(HomeStartv, "初速度", startV) AndAlso ReadInt(HomeZSpeed, "Z相速度", zSpeed)) Then Exit Sub
            ' m_homeStop is cleared before starting, so a StopHome press from an earlier run does
            ' not end this wait at once.
            m_homeStop = 0
            For i = 0 To 3
                ' Unticked axes start as finished, so the wait below only waits for axes that were
                ' actually started. With none ticked, the loop condition is already met and the
                ' method returns.
                finished(i) = Not homeBoxes(i).Checked
                If homeBoxes(i).Checked Then
                    ' For each axis, the mode and speed calls come before HomeProcess_Ex, which
                    ' starts the homing with those settings.
                    adt8960m.adt8960_SetHomeMode_Ex(gCardIndex, i + 1, limit, dir, stop0, stop1, bRange, zRange, offset)
                    adt8960m.adt8960_SetHomeSpeed_Ex(gCardIndex, i + 1, acc, searchV, speed, startV, zSpeed)
                    adt8960m.adt8960_HomeProcess_Ex(gCardIndex, i + 1)
                End If
            Next

            Do Until finished.All(Function(done) done)
                ' DoEvents comes before the stop check, so a StopHome click handled during this
                ' pump is seen on the same pass.
                DoEvents()
                System.Threading.Thread.Sleep(100)
                If m_homeStop = 1 Then Exit Sub
                For i = 0 To 3
                    If Not finished(i) Then
                        ' Each unfinished axis's status is shown as a number in its TStopData box.
                        ' A status of 0 is replaced by the success text.
                        status = adt8960m.adt8960_GetHomeStatus_Ex(gCardIndex, i + 1)
                        CType(TStopData(i), TextBox).Text = CStr(status)
                        If status = 0 Then CType(TStopData(i), TextBox).Text = "回零成功"
                        ' A status from 1 to 20 keeps the axis in the wait; 0, any negative value
                        ' or anything above 20 ends it. A status of 5 keeps polling, while -3 is
                        ' shown as "-3" and stops.
                        finished(i) = status <= 0 OrElse status > 20
                    End If
                Next
            Loop
        End Sub

        ''' <summary>
        ''' Stops every axis from 1 to MaxAxi with mode 0, then raises m_homeStop. StartHome's wait
        ''' loop sees the flag on its next pass and returns, leaving the last statuses on screen.
        ''' </summary>
        Private Sub StopHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopHome.Click
            Dim i As Integer
            For i = 1 To MaxAxi
                StopRun(i, 0)
            Next
            m_homeStop = 1
        End Sub
    End Class
End Namespace
