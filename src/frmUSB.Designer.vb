Partial Class frmUSB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.xpulses = New System.Windows.Forms.TextBox()
        Me.ypulses = New System.Windows.Forms.TextBox()
        Me.Y_speed = New System.Windows.Forms.TextBox()
        Me.X_Speed = New System.Windows.Forms.TextBox()
        Me.datacalc = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.basespeed = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.wiresizein = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.speedplus = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.speedbox = New System.Windows.Forms.TextBox()
        Me.Wcompleted = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.ADSTART = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.speedminus = New System.Windows.Forms.Button()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.commandcount = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.degreebox = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.moogbforward = New System.Windows.Forms.RadioButton()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.MoogBreverse = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.speedmultiplier = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.XssFreq = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.YssFreq = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.pulseresultback = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.f1 = New System.Windows.Forms.TextBox()
        Me.f2 = New System.Windows.Forms.TextBox()
        Me.f3 = New System.Windows.Forms.TextBox()
        Me.f4 = New System.Windows.Forms.TextBox()
        Me.f5 = New System.Windows.Forms.TextBox()
        Me.stepsrev = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.stepmm = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.xddscalc = New System.Windows.Forms.TextBox()
        Me.yddscalc = New System.Windows.Forms.TextBox()
        Me.XssFreqRAW = New System.Windows.Forms.TextBox()
        Me.YssFreqRAW = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.f5RAW = New System.Windows.Forms.TextBox()
        Me.f4RAW = New System.Windows.Forms.TextBox()
        Me.f3RAW = New System.Windows.Forms.TextBox()
        Me.f2RAW = New System.Windows.Forms.TextBox()
        Me.f1RAW = New System.Windows.Forms.TextBox()
        Me.counttest = New System.Windows.Forms.TextBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.zerowindingsonstart = New System.Windows.Forms.CheckBox()
        Me.zerofeederonstart = New System.Windows.Forms.CheckBox()
        Me.returntozero = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Fpos = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GBRPM = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GBwindscomplete = New System.Windows.Forms.Label()
        Me.gbw = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Reset1 = New System.Windows.Forms.Button()
        Me.editing = New System.Windows.Forms.Label()
        Me.Limitwarning = New System.Windows.Forms.Label()
        Me.espanelwords = New System.Windows.Forms.Label()
        Me.converttomm = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.awgin = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Resistance = New System.Windows.Forms.TextBox()
        Me.reslabel = New System.Windows.Forms.Label()
        Me.Blength = New System.Windows.Forms.TextBox()
        Me.width = New System.Windows.Forms.TextBox()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Bwire = New System.Windows.Forms.TextBox()
        Me.GBBobbinHeight = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GBTotalWinds = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.callab = New System.Windows.Forms.Label()
        Me.calculatebobbinwidth = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.calculatedwiresize = New System.Windows.Forms.TextBox()
        Me.windsperlayerori = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ptype = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.calctotllayers = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.oklabel = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.bobbinjogrev = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.forwardbobbinjog = New System.Windows.Forms.Button()
        Me.reversebobbinjog = New System.Windows.Forms.Button()
        Me.homeit = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.msover = New System.Windows.Forms.CheckBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.rampeachlayer = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.UseHoming = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.OffsetMM = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.calculatedspeed = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.SpeedGB = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.notes = New System.Windows.Forms.TextBox()
        Me.pauseatendofeachlayer = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.increments = New System.Windows.Forms.TextBox()
        Me.ramppause = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.WireRight = New System.Windows.Forms.RadioButton()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.DIRCCW = New System.Windows.Forms.RadioButton()
        Me.DIRCW = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.editing2 = New System.Windows.Forms.Label()
        Me.Reset2 = New System.Windows.Forms.Button()
        Me.scriptloaded = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ASADRadioButton10 = New System.Windows.Forms.RadioButton()
        Me.ASADFinishRampT = New System.Windows.Forms.RadioButton()
        Me.ADLimitwarning = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ASADStartramp = New System.Windows.Forms.RadioButton()
        Me.ASADstartrampT = New System.Windows.Forms.RadioButton()
        Me.ADespanelwords = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.ASADSpeedco = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.ASBobbindegree = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.ASADRadioButton7 = New System.Windows.Forms.RadioButton()
        Me.ASADPauseCo = New System.Windows.Forms.RadioButton()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.ASADRadioButton5 = New System.Windows.Forms.RadioButton()
        Me.ASADWireRight = New System.Windows.Forms.RadioButton()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.ASADDIRCCW = New System.Windows.Forms.RadioButton()
        Me.ASADDIRCW = New System.Windows.Forms.RadioButton()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.ASADwiresize2 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.analyse = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ADUseHoming = New System.Windows.Forms.CheckBox()
        Me.ADOffsetMM = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ADButton11 = New System.Windows.Forms.Button()
        Me.ADButton9 = New System.Windows.Forms.Button()
        Me.ADComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ADincrements = New System.Windows.Forms.TextBox()
        Me.ADramppause = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ADLoadScript = New System.Windows.Forms.Button()
        Me.ADSaveScript = New System.Windows.Forms.Button()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.replyback = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ADclearwindow = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.ScriptWindow = New System.Windows.Forms.RichTextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.ADGroupBox17 = New System.Windows.Forms.GroupBox()
        Me.ADzerowindingsonstart = New System.Windows.Forms.CheckBox()
        Me.ADzerofeederonstart = New System.Windows.Forms.CheckBox()
        Me.ADreturntozero = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ADRPMBOX = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.ADwindingsscript = New System.Windows.Forms.Label()
        Me.ADFpos = New System.Windows.Forms.Label()
        Me.ADLabel8 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ADGroupBox24 = New System.Windows.Forms.GroupBox()
        Me.ADRadioButton10 = New System.Windows.Forms.RadioButton()
        Me.ADFinishRampT = New System.Windows.Forms.RadioButton()
        Me.ADGroupBox27 = New System.Windows.Forms.GroupBox()
        Me.ADStartramp = New System.Windows.Forms.RadioButton()
        Me.ADstartrampT = New System.Windows.Forms.RadioButton()
        Me.ADGroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.ADcalculatedspeed = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.ADSpeedco = New System.Windows.Forms.TextBox()
        Me.ADButton7 = New System.Windows.Forms.Button()
        Me.ADGroupBox29 = New System.Windows.Forms.GroupBox()
        Me.ADWinds2 = New System.Windows.Forms.TextBox()
        Me.ADGroupBox13 = New System.Windows.Forms.GroupBox()
        Me.ADhomeit = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.ADmsover = New System.Windows.Forms.CheckBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ADButton12 = New System.Windows.Forms.Button()
        Me.ADButton25 = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ADButton24 = New System.Windows.Forms.Button()
        Me.ADTextBox39 = New System.Windows.Forms.TextBox()
        Me.ADButton18 = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ADButton19 = New System.Windows.Forms.Button()
        Me.ADGroupBox26 = New System.Windows.Forms.GroupBox()
        Me.ADRadioButton7 = New System.Windows.Forms.RadioButton()
        Me.ADPauseCo = New System.Windows.Forms.RadioButton()
        Me.ADGroupBox28 = New System.Windows.Forms.GroupBox()
        Me.ADRadioButton5 = New System.Windows.Forms.RadioButton()
        Me.ADWireRight = New System.Windows.Forms.RadioButton()
        Me.ADGroupBox31 = New System.Windows.Forms.GroupBox()
        Me.ADDIRCCW = New System.Windows.Forms.RadioButton()
        Me.ADDIRCW = New System.Windows.Forms.RadioButton()
        Me.ADGroupBox30 = New System.Windows.Forms.GroupBox()
        Me.ADwiresize2 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Settings = New System.Windows.Forms.TabPage()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button28play = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.xddscalcMSB = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.yddscalcMSB = New System.Windows.Forms.TextBox()
        Me.YssFreqRAWMSB = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.XssFreqRAWMSB = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.rawrpm = New System.Windows.Forms.TextBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.keepalive = New System.Windows.Forms.CheckBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.armcontroller = New System.Windows.Forms.RadioButton()
        Me.piccontroller = New System.Windows.Forms.RadioButton()
        Me.ReverseFeeder = New System.Windows.Forms.CheckBox()
        Me.Reversebobbin = New System.Windows.Forms.CheckBox()
        Me.MotorConfig = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.BobJogSpeed = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Jogs = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.esinstalled = New System.Windows.Forms.CheckBox()
        Me.limitinstalled = New System.Windows.Forms.CheckBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.ballscrewpitch = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.FeederStepsPerRev = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.presskeytoset = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.ForwardKeyMap = New System.Windows.Forms.ComboBox()
        Me.ReverseKeyMap = New System.Windows.Forms.ComboBox()
        Me.HomeKeyMap = New System.Windows.Forms.ComboBox()
        Me.PauseKeyMap = New System.Windows.Forms.ComboBox()
        Me.StopKeyMap = New System.Windows.Forms.ComboBox()
        Me.StartKeyMap = New System.Windows.Forms.ComboBox()
        Me.RightKeyMap = New System.Windows.Forms.ComboBox()
        Me.LeftKeyMap = New System.Windows.Forms.ComboBox()
        Me.rightpic = New System.Windows.Forms.PictureBox()
        Me.leftpic = New System.Windows.Forms.PictureBox()
        Me.forwardpic = New System.Windows.Forms.PictureBox()
        Me.reversepic = New System.Windows.Forms.PictureBox()
        Me.homepic = New System.Windows.Forms.PictureBox()
        Me.pausepic = New System.Windows.Forms.PictureBox()
        Me.stoppic = New System.Windows.Forms.PictureBox()
        Me.startpic = New System.Windows.Forms.PictureBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.temptext = New System.Windows.Forms.TextBox()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TempLSB = New System.Windows.Forms.TextBox()
        Me.TempMSB = New System.Windows.Forms.TextBox()
        Me.tempbinarycalc = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.ADGroupBox17.SuspendLayout()
        Me.ADGroupBox24.SuspendLayout()
        Me.ADGroupBox27.SuspendLayout()
        Me.ADGroupBox25.SuspendLayout()
        Me.ADGroupBox29.SuspendLayout()
        Me.ADGroupBox13.SuspendLayout()
        Me.ADGroupBox26.SuspendLayout()
        Me.ADGroupBox28.SuspendLayout()
        Me.ADGroupBox31.SuspendLayout()
        Me.ADGroupBox30.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Settings.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.rightpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leftpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.forwardpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reversepic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.homepic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pausepic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stoppic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.startpic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(103, 70)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem1.Text = "Cut"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem2.Text = "Copy"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem3.Text = "Paste"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CheckBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(1017, 537)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox8.TabIndex = 104
        Me.CheckBox8.Text = "Use Hardware Buffer"
        Me.CheckBox8.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(103, 70)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'xpulses
        '
        Me.xpulses.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.xpulses.Enabled = False
        Me.xpulses.Location = New System.Drawing.Point(433, 178)
        Me.xpulses.Name = "xpulses"
        Me.xpulses.Size = New System.Drawing.Size(96, 20)
        Me.xpulses.TabIndex = 94
        Me.xpulses.Text = "1000"
        '
        'ypulses
        '
        Me.ypulses.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ypulses.Enabled = False
        Me.ypulses.Location = New System.Drawing.Point(170, 180)
        Me.ypulses.Name = "ypulses"
        Me.ypulses.Size = New System.Drawing.Size(96, 20)
        Me.ypulses.TabIndex = 95
        Me.ypulses.Text = "1000"
        '
        'Y_speed
        '
        Me.Y_speed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Y_speed.Enabled = False
        Me.Y_speed.Location = New System.Drawing.Point(170, 42)
        Me.Y_speed.Name = "Y_speed"
        Me.Y_speed.Size = New System.Drawing.Size(96, 20)
        Me.Y_speed.TabIndex = 96
        Me.Y_speed.Text = "10000"
        '
        'X_Speed
        '
        Me.X_Speed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.X_Speed.Enabled = False
        Me.X_Speed.Location = New System.Drawing.Point(433, 42)
        Me.X_Speed.Name = "X_Speed"
        Me.X_Speed.Size = New System.Drawing.Size(96, 20)
        Me.X_Speed.TabIndex = 93
        Me.X_Speed.Text = "10000"
        '
        'datacalc
        '
        Me.datacalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.datacalc.Enabled = False
        Me.datacalc.Location = New System.Drawing.Point(23, 42)
        Me.datacalc.Name = "datacalc"
        Me.datacalc.Size = New System.Drawing.Size(96, 20)
        Me.datacalc.TabIndex = 98
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(23, 84)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(96, 20)
        Me.TextBox1.TabIndex = 99
        '
        'basespeed
        '
        Me.basespeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.basespeed.Enabled = False
        Me.basespeed.Location = New System.Drawing.Point(23, 178)
        Me.basespeed.Name = "basespeed"
        Me.basespeed.Size = New System.Drawing.Size(96, 20)
        Me.basespeed.TabIndex = 100
        Me.basespeed.Text = "10"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(22, 162)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 13)
        Me.Label14.TabIndex = 101
        Me.Label14.Text = "Base Speed"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(429, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 13)
        Me.Label15.TabIndex = 102
        Me.Label15.Text = "Feeder Motor Freq"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(166, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(94, 13)
        Me.Label16.TabIndex = 116
        Me.Label16.Text = "Bobbin Motor Freq"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(429, 162)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 13)
        Me.Label17.TabIndex = 117
        Me.Label17.Text = "FCP"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(167, 162)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 13)
        Me.Label18.TabIndex = 118
        Me.Label18.Text = "BCP"
        '
        'wiresizein
        '
        Me.wiresizein.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wiresizein.Location = New System.Drawing.Point(188, 101)
        Me.wiresizein.Name = "wiresizein"
        Me.wiresizein.Size = New System.Drawing.Size(41, 22)
        Me.wiresizein.TabIndex = 76
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(231, 104)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(30, 16)
        Me.Label93.TabIndex = 77
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(123, 108)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(65, 16)
        Me.Label97.TabIndex = 78
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(126, 142)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(62, 16)
        Me.Label92.TabIndex = 75
        '
        'speedplus
        '
        Me.speedplus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speedplus.ForeColor = System.Drawing.Color.Black
        Me.speedplus.Location = New System.Drawing.Point(180, 26)
        Me.speedplus.Name = "speedplus"
        Me.speedplus.Size = New System.Drawing.Size(49, 32)
        Me.speedplus.TabIndex = 83
        Me.speedplus.Text = "+"
        Me.speedplus.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Enabled = False
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(15, 91)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(86, 32)
        Me.Button15.TabIndex = 37
        Me.Button15.Text = "STOP"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'speedbox
        '
        Me.speedbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speedbox.Location = New System.Drawing.Point(127, 65)
        Me.speedbox.Name = "speedbox"
        Me.speedbox.Size = New System.Drawing.Size(40, 22)
        Me.speedbox.TabIndex = 85
        '
        'Wcompleted
        '
        Me.Wcompleted.AutoSize = True
        Me.Wcompleted.BackColor = System.Drawing.Color.Black
        Me.Wcompleted.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wcompleted.ForeColor = System.Drawing.Color.Lime
        Me.Wcompleted.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Wcompleted.Location = New System.Drawing.Point(275, 42)
        Me.Wcompleted.Name = "Wcompleted"
        Me.Wcompleted.Size = New System.Drawing.Size(125, 29)
        Me.Wcompleted.TabIndex = 33
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(124, 27)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(49, 16)
        Me.Label87.TabIndex = 86
        '
        'ADSTART
        '
        Me.ADSTART.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ADSTART.ForeColor = System.Drawing.Color.Black
        Me.ADSTART.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADSTART.Location = New System.Drawing.Point(15, 27)
        Me.ADSTART.Name = "ADSTART"
        Me.ADSTART.Size = New System.Drawing.Size(86, 32)
        Me.ADSTART.TabIndex = 17
        Me.ADSTART.Text = "Start"
        Me.ADSTART.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(15, 59)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(86, 32)
        Me.Button10.TabIndex = 87
        Me.Button10.Text = "Pause"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'speedminus
        '
        Me.speedminus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speedminus.ForeColor = System.Drawing.Color.Black
        Me.speedminus.Location = New System.Drawing.Point(180, 61)
        Me.speedminus.Name = "speedminus"
        Me.speedminus.Size = New System.Drawing.Size(49, 32)
        Me.speedminus.TabIndex = 84
        Me.speedminus.Text = "-"
        Me.speedminus.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(271, 19)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(107, 16)
        Me.Label88.TabIndex = 88
        '
        'commandcount
        '
        Me.commandcount.AutoSize = True
        Me.commandcount.BackColor = System.Drawing.Color.Black
        Me.commandcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commandcount.ForeColor = System.Drawing.Color.Lime
        Me.commandcount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.commandcount.Location = New System.Drawing.Point(277, 98)
        Me.commandcount.Name = "commandcount"
        Me.commandcount.Size = New System.Drawing.Size(125, 29)
        Me.commandcount.TabIndex = 103
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(308, 136)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(127, 36)
        Me.CheckBox6.TabIndex = 102
        Me.CheckBox6.Text = "Software GUI " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Simulation Mode"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(270, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(177, 16)
        Me.Label2.TabIndex = 104
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(66, 129)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(45, 33)
        Me.Button2.TabIndex = 110
        Me.Button2.Text = "g"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(12, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 108
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(231, 142)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 16)
        Me.Label1.TabIndex = 109
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(15, 129)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(45, 33)
        Me.Button1.TabIndex = 109
        Me.Button1.Text = "f"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'degreebox
        '
        Me.degreebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.degreebox.Location = New System.Drawing.Point(188, 136)
        Me.degreebox.Name = "degreebox"
        Me.degreebox.Size = New System.Drawing.Size(41, 22)
        Me.degreebox.TabIndex = 108
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(15, 185)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(32, 22)
        Me.TextBox2.TabIndex = 106
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(63, 188)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 16)
        Me.Label3.TabIndex = 107
        '
        'moogbforward
        '
        Me.moogbforward.AutoSize = True
        Me.moogbforward.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.moogbforward.Checked = True
        Me.moogbforward.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.moogbforward.Location = New System.Drawing.Point(129, 169)
        Me.moogbforward.Name = "moogbforward"
        Me.moogbforward.Size = New System.Drawing.Size(99, 17)
        Me.moogbforward.TabIndex = 0
        Me.moogbforward.TabStop = True
        Me.moogbforward.Text = "Forward Bobbin"
        Me.moogbforward.UseVisualStyleBackColor = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(308, 172)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(117, 36)
        Me.CheckBox9.TabIndex = 110
        Me.CheckBox9.Text = "Use Hardware " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buffer"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'MoogBreverse
        '
        Me.MoogBreverse.AutoSize = True
        Me.MoogBreverse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MoogBreverse.Location = New System.Drawing.Point(129, 188)
        Me.MoogBreverse.Name = "MoogBreverse"
        Me.MoogBreverse.Size = New System.Drawing.Size(101, 17)
        Me.MoogBreverse.TabIndex = 1
        Me.MoogBreverse.Text = "Reverse Bobbin"
        Me.MoogBreverse.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(226, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 120
        Me.Label10.Text = "Frequency"
        '
        'speedmultiplier
        '
        Me.speedmultiplier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.speedmultiplier.Enabled = False
        Me.speedmultiplier.Location = New System.Drawing.Point(289, 31)
        Me.speedmultiplier.Name = "speedmultiplier"
        Me.speedmultiplier.Size = New System.Drawing.Size(95, 20)
        Me.speedmultiplier.TabIndex = 119
        Me.speedmultiplier.Text = "33.333333334"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(549, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(27, 13)
        Me.Label27.TabIndex = 137
        Me.Label27.Text = "FFD"
        '
        'XssFreq
        '
        Me.XssFreq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XssFreq.Enabled = False
        Me.XssFreq.Location = New System.Drawing.Point(552, 42)
        Me.XssFreq.Name = "XssFreq"
        Me.XssFreq.Size = New System.Drawing.Size(96, 20)
        Me.XssFreq.TabIndex = 136
        Me.XssFreq.Text = "10000"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(284, 22)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 13)
        Me.Label28.TabIndex = 139
        Me.Label28.Text = "FBD"
        '
        'YssFreq
        '
        Me.YssFreq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YssFreq.Enabled = False
        Me.YssFreq.Location = New System.Drawing.Point(288, 42)
        Me.YssFreq.Name = "YssFreq"
        Me.YssFreq.Size = New System.Drawing.Size(96, 20)
        Me.YssFreq.TabIndex = 138
        Me.YssFreq.Text = "10000"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(18, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(42, 13)
        Me.Label30.TabIndex = 143
        Me.Label30.Text = "DB Out"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(20, 67)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(43, 13)
        Me.Label31.TabIndex = 144
        Me.Label31.Text = "DD Out"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.Location = New System.Drawing.Point(1005, 376)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(89, 29)
        Me.Button5.TabIndex = 145
        Me.Button5.Text = "Just Calculate"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'pulseresultback
        '
        Me.pulseresultback.Location = New System.Drawing.Point(1029, 418)
        Me.pulseresultback.Name = "pulseresultback"
        Me.pulseresultback.Size = New System.Drawing.Size(65, 20)
        Me.pulseresultback.TabIndex = 150
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(1120, 486)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(68, 20)
        Me.TextBox7.TabIndex = 151
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(1045, 514)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(66, 20)
        Me.TextBox8.TabIndex = 152
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(708, 84)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(96, 20)
        Me.TextBox4.TabIndex = 153
        '
        'f1
        '
        Me.f1.Location = New System.Drawing.Point(1362, 446)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(68, 20)
        Me.f1.TabIndex = 154
        Me.f1.Text = "783.9908719635   "
        '
        'f2
        '
        Me.f2.Location = New System.Drawing.Point(1362, 474)
        Me.f2.Name = "f2"
        Me.f2.Size = New System.Drawing.Size(68, 20)
        Me.f2.TabIndex = 155
        Me.f2.Text = "880.0000000000   "
        '
        'f3
        '
        Me.f3.Location = New System.Drawing.Point(1362, 500)
        Me.f3.Name = "f3"
        Me.f3.Size = New System.Drawing.Size(68, 20)
        Me.f3.TabIndex = 156
        Me.f3.Text = "698.4564628660"
        '
        'f4
        '
        Me.f4.Location = New System.Drawing.Point(1362, 526)
        Me.f4.Name = "f4"
        Me.f4.Size = New System.Drawing.Size(68, 20)
        Me.f4.TabIndex = 157
        Me.f4.Text = "349.2282314330"
        '
        'f5
        '
        Me.f5.Location = New System.Drawing.Point(1362, 552)
        Me.f5.Name = "f5"
        Me.f5.Size = New System.Drawing.Size(68, 20)
        Me.f5.TabIndex = 158
        Me.f5.Text = "523.2511306012   "
        '
        'stepsrev
        '
        Me.stepsrev.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.stepsrev.Location = New System.Drawing.Point(289, 60)
        Me.stepsrev.Name = "stepsrev"
        Me.stepsrev.Size = New System.Drawing.Size(95, 20)
        Me.stepsrev.TabIndex = 159
        Me.stepsrev.Text = "1600"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(241, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(36, 13)
        Me.Label19.TabIndex = 160
        Me.Label19.Text = "SPBR"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(390, 38)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(57, 13)
        Me.Label37.TabIndex = 162
        Me.Label37.Text = "Resolution"
        '
        'stepmm
        '
        Me.stepmm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stepmm.Enabled = False
        Me.stepmm.Location = New System.Drawing.Point(453, 31)
        Me.stepmm.Name = "stepmm"
        Me.stepmm.Size = New System.Drawing.Size(95, 20)
        Me.stepmm.TabIndex = 161
        Me.stepmm.Text = "0.00250"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(972, 421)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 165
        Me.Label6.Text = "revpules"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(972, 447)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 166
        Me.Label7.Text = "total pulses"
        '
        'xddscalc
        '
        Me.xddscalc.Enabled = False
        Me.xddscalc.Location = New System.Drawing.Point(432, 84)
        Me.xddscalc.Name = "xddscalc"
        Me.xddscalc.Size = New System.Drawing.Size(96, 20)
        Me.xddscalc.TabIndex = 167
        '
        'yddscalc
        '
        Me.yddscalc.Enabled = False
        Me.yddscalc.Location = New System.Drawing.Point(169, 84)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
