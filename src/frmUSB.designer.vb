<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUSB
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.f1 = New System.Windows.Forms.TextBox()
        Me.f2 = New System.Windows.Forms.TextBox()
        Me.f3 = New System.Windows.Forms.TextBox()
        Me.f4 = New System.Windows.Forms.TextBox()
        Me.f5 = New System.Windows.Forms.TextBox()
        Me.f5RAW = New System.Windows.Forms.TextBox()
        Me.f4RAW = New System.Windows.Forms.TextBox()
        Me.f3RAW = New System.Windows.Forms.TextBox()
        Me.f2RAW = New System.Windows.Forms.TextBox()
        Me.f1RAW = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ADGroupBox30 = New System.Windows.Forms.GroupBox()
        Me.ADwiresize2 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.ADGroupBox31 = New System.Windows.Forms.GroupBox()
        Me.ADDIRCCW = New System.Windows.Forms.RadioButton()
        Me.ADDIRCW = New System.Windows.Forms.RadioButton()
        Me.ADGroupBox28 = New System.Windows.Forms.GroupBox()
        Me.ADRadioButton5 = New System.Windows.Forms.RadioButton()
        Me.ADWireRight = New System.Windows.Forms.RadioButton()
        Me.ADGroupBox26 = New System.Windows.Forms.GroupBox()
        Me.ADRadioButton7 = New System.Windows.Forms.RadioButton()
        Me.ADPauseCo = New System.Windows.Forms.RadioButton()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ADTextBox39 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ADGroupBox29 = New System.Windows.Forms.GroupBox()
        Me.ADWinds2 = New System.Windows.Forms.TextBox()
        Me.ADButton7 = New System.Windows.Forms.Button()
        Me.ADGroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.ADcalculatedspeed = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.ADSpeedco = New System.Windows.Forms.TextBox()
        Me.ADGroupBox27 = New System.Windows.Forms.GroupBox()
        Me.ADStartramp = New System.Windows.Forms.RadioButton()
        Me.ADstartrampT = New System.Windows.Forms.RadioButton()
        Me.ADGroupBox24 = New System.Windows.Forms.GroupBox()
        Me.ADRadioButton10 = New System.Windows.Forms.RadioButton()
        Me.ADFinishRampT = New System.Windows.Forms.RadioButton()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ADLabel8 = New System.Windows.Forms.Label()
        Me.ADwindingsscript = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.ADRPMBOX = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ADreturntozero = New System.Windows.Forms.CheckBox()
        Me.ADmsover = New System.Windows.Forms.CheckBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.ScriptWindow = New System.Windows.Forms.RichTextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ADclearwindow = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.replyback = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.ADSaveScript = New System.Windows.Forms.Button()
        Me.ADLoadScript = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ADincrements = New System.Windows.Forms.TextBox()
        Me.ADramppause = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ADButton11 = New System.Windows.Forms.Button()
        Me.ADButton9 = New System.Windows.Forms.Button()
        Me.ADComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ADUseHoming = New System.Windows.Forms.CheckBox()
        Me.ADOffsetMM = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.analyse = New System.Windows.Forms.Button()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.ASADwiresize2 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.ASADDIRCCW = New System.Windows.Forms.RadioButton()
        Me.ASADDIRCW = New System.Windows.Forms.RadioButton()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.ASADRadioButton5 = New System.Windows.Forms.RadioButton()
        Me.ASADWireRight = New System.Windows.Forms.RadioButton()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.ASADRadioButton7 = New System.Windows.Forms.RadioButton()
        Me.ASADPauseCo = New System.Windows.Forms.RadioButton()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.ASBobbindegree2 = New System.Windows.Forms.TextBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.ASADSpeedco = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ASADStartramp = New System.Windows.Forms.RadioButton()
        Me.ASADstartrampT = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ASADRadioButton10 = New System.Windows.Forms.RadioButton()
        Me.ASADFinishRampT = New System.Windows.Forms.RadioButton()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.morecommands = New System.Windows.Forms.Button()
        Me.moreLabel164 = New System.Windows.Forms.Label()
        Me.MoreAddcommand = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.UseHoming = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.OffsetMM = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.ADhomeit = New System.Windows.Forms.Button()
        Me.ADButton12 = New System.Windows.Forms.Button()
        Me.ADButton25 = New System.Windows.Forms.Button()
        Me.ADButton24 = New System.Windows.Forms.Button()
        Me.ADButton18 = New System.Windows.Forms.Button()
        Me.ADButton19 = New System.Windows.Forms.Button()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.ADbobbinjogrev = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.TPLCombinationWinds = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.DIRCCW = New System.Windows.Forms.RadioButton()
        Me.DIRCW = New System.Windows.Forms.RadioButton()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.WireRight = New System.Windows.Forms.RadioButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.increments = New System.Windows.Forms.TextBox()
        Me.ramppause = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pauseatendofeachlayer = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.calculatedspeed = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.SpeedGB = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.rampeachlayer = New System.Windows.Forms.CheckBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.msover = New System.Windows.Forms.CheckBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.bobbinjogrev = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.oklabel = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.calctotllayers = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ptype = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.windsperlayerori = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GBTotalWinds = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GBBobbinHeight = New System.Windows.Forms.TextBox()
        Me.Bwire = New System.Windows.Forms.TextBox()
        Me.EnterTotalWindsLabel = New System.Windows.Forms.Label()
        Me.EnterBobbinWidthLabel = New System.Windows.Forms.Label()
        Me.EnterWireSizeLabel = New System.Windows.Forms.Label()
        Me.gbw = New System.Windows.Forms.Label()
        Me.GBwindscomplete = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GBRPM = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.returntozero = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.forwardbobbinjog = New System.Windows.Forms.Button()
        Me.reversebobbinjog = New System.Windows.Forms.Button()
        Me.homeit = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.ADBobbinjogF = New System.Windows.Forms.Button()
        Me.ADBobbinjogR = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.splashcount = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.nowclick = New System.Windows.Forms.Label()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FRM2message = New System.Windows.Forms.Label()
        Me.firmUP = New System.Windows.Forms.Label()
        Me.FirmarePathFile = New System.Windows.Forms.Label()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.regimport = New System.Windows.Forms.RichTextBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Button59 = New System.Windows.Forms.Button()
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
        Me.Settings = New System.Windows.Forms.TabPage()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.xddscalcMSB = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.yddscalcMSB = New System.Windows.Forms.TextBox()
        Me.YssFreqRAWMSB = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.XssFreqRAWMSB = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.basespeed = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.rawrpm = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.datacalc = New System.Windows.Forms.TextBox()
        Me.XssFreq = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.X_Speed = New System.Windows.Forms.TextBox()
        Me.xddscalc = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.XssFreqRAW = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.xpulses = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Y_speed = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.YssFreqRAW = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ypulses = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.YssFreq = New System.Windows.Forms.TextBox()
        Me.yddscalc = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.enabletimeout = New System.Windows.Forms.CheckBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.CDtimeout = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.pauseboundary = New System.Windows.Forms.TextBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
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
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.ballscrewpitch = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.FeederStepsPerRev = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.speedmultiplier = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.stepsrev = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.stepmm = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.RawDDS = New System.Windows.Forms.RadioButton()
        Me.TrueDDS = New System.Windows.Forms.RadioButton()
        Me.keepalive = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.Reset3 = New System.Windows.Forms.Button()
        Me.MANLimitwarning = New System.Windows.Forms.Label()
        Me.MANespanelwords = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.MaxManualRPM = New System.Windows.Forms.TextBox()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Manualforward = New System.Windows.Forms.RadioButton()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.ManualTargetWinds = New System.Windows.Forms.TextBox()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.ManualRPM = New System.Windows.Forms.Label()
        Me.manreply = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.manconststatus = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Manualwindscompleted = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.pausebetweencommands = New System.Windows.Forms.TextBox()
        Me.ADDpausebetweencommands = New System.Windows.Forms.CheckBox()
        Me.resetfeederpos = New System.Windows.Forms.CheckBox()
        Me.addresetcountercommand = New System.Windows.Forms.CheckBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.MoreADDSTOPloopCHECK = New System.Windows.Forms.CheckBox()
        Me.MoreLoopCount = New System.Windows.Forms.TextBox()
        Me.MoreAddloopCHECK = New System.Windows.Forms.CheckBox()
        Me.MoreLessbutton = New System.Windows.Forms.Button()
        Me.AddPauseMessageCheck = New System.Windows.Forms.CheckBox()
        Me.ADcomment = New System.Windows.Forms.TextBox()
        Me.ADpauseMessage = New System.Windows.Forms.TextBox()
        Me.AddCommentCheck = New System.Windows.Forms.CheckBox()
        Me.ADLimitwarning = New System.Windows.Forms.Label()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.ADespanelwords = New System.Windows.Forms.Label()
        Me.Reset2 = New System.Windows.Forms.Button()
        Me.scriptloaded = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.ADGroupBox17 = New System.Windows.Forms.GroupBox()
        Me.editing2 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.ADFpos = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.ADGroupBox13 = New System.Windows.Forms.GroupBox()
        Me.ADDisengageMotors = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Limitwarning = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Fpos = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.tensioncalc = New System.Windows.Forms.Button()
        Me.MixedTPL = New System.Windows.Forms.Button()
        Me.converttomm = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.awgin = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Resistance = New System.Windows.Forms.TextBox()
        Me.reslabel = New System.Windows.Forms.Label()
        Me.Blength = New System.Windows.Forms.TextBox()
        Me.Pickupwidth1 = New System.Windows.Forms.TextBox()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.SavetoMixedTPL = New System.Windows.Forms.Button()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.callab = New System.Windows.Forms.Label()
        Me.calculatebobbinwidth = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.calculatedwiresize = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.editing = New System.Windows.Forms.Label()
        Me.DisengageMotors = New System.Windows.Forms.Button()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LoadSaveBobbin = New System.Windows.Forms.GroupBox()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.notes = New System.Windows.Forms.TextBox()
        Me.Realtime = New System.Windows.Forms.GroupBox()
        Me.allowtabbing = New System.Windows.Forms.CheckBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.tempADFPOS = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.feedertrue = New System.Windows.Forms.CheckBox()
        Me.pauseypulse = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Ytotalpulses = New System.Windows.Forms.TextBox()
        Me.pitchcalcit = New System.Windows.Forms.TextBox()
        Me.temptext = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Pulselay = New System.Windows.Forms.TextBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.controlpos = New System.Windows.Forms.GroupBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.PickuplenINY = New System.Windows.Forms.TextBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.PickuplenINX = New System.Windows.Forms.TextBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.pickupwidrthINY = New System.Windows.Forms.TextBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.pickupwidrthINX = New System.Windows.Forms.TextBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.PickupWireSizeIBY = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.PickupWireSizeIBX = New System.Windows.Forms.TextBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.PickupTotalWindingsIBY = New System.Windows.Forms.TextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.PickupTotalWindingsIBX = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.PickupWidthIBBobbinsY = New System.Windows.Forms.TextBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.PickupWidthIBBobbinsX = New System.Windows.Forms.TextBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.cordsreset = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.WireSizeIBY = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.WireSizeIBX = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.TotalWindingsIBY = New System.Windows.Forms.TextBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.TotalWindingsIBX = New System.Windows.Forms.TextBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.BobbinWidthIBBobbinsY = New System.Windows.Forms.TextBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.BobbinWidthIBBobbinsX = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SaveMixedTPLGroupbox = New System.Windows.Forms.GroupBox()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.CloseMixedTPL = New System.Windows.Forms.Button()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.RemoveMixTPLfromlist = New System.Windows.Forms.Button()
        Me.SaveMixTPLtolist = New System.Windows.Forms.Button()
        Me.mixtplname = New System.Windows.Forms.TextBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.TPLCombo = New System.Windows.Forms.ComboBox()
        Me.MixedTPLgroupbox = New System.Windows.Forms.GroupBox()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.TPLSpeedRPM = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.TPLpauseeachlayer = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.TPLrampeachlayer = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.TPLbobbindirection = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.TPLfeederdirection = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.TPLtotallayers = New System.Windows.Forms.Label()
        Me.label200 = New System.Windows.Forms.Label()
        Me.TPLwindsperlayer = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.TPLWinds = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.TPLPitch = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.TPLHeight = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.addtomixedtpllist = New System.Windows.Forms.Button()
        Me.backtopickups = New System.Windows.Forms.Button()
        Me.TPLComboSelect = New System.Windows.Forms.ComboBox()
        Me.tencalcgroup = New System.Windows.Forms.GroupBox()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.tenounceresult = New System.Windows.Forms.TextBox()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.tenlbsresult = New System.Windows.Forms.TextBox()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.dotencalc = New System.Windows.Forms.Button()
        Me.tenkgresult = New System.Windows.Forms.TextBox()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.tengramresult = New System.Windows.Forms.TextBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.tensionwirediam = New System.Windows.Forms.TextBox()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.closewiretensioncalc = New System.Windows.Forms.Button()
        Me.TPLgroupBox = New System.Windows.Forms.GroupBox()
        Me.TPLWindingsRESULTS = New System.Windows.Forms.TextBox()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.TPITotalLayersCalc = New System.Windows.Forms.TextBox()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.TPLWireSizeResult = New System.Windows.Forms.TextBox()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.TPLBobbinWidthResult = New System.Windows.Forms.TextBox()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.TPLfeederCALC = New System.Windows.Forms.TextBox()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.RequiredBobbinWidthCALC = New System.Windows.Forms.TextBox()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.RequiredTPLCALC = New System.Windows.Forms.TextBox()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.AlertGroup = New System.Windows.Forms.GroupBox()
        Me.Reset1 = New System.Windows.Forms.Button()
        Me.espanelwords = New System.Windows.Forms.Label()
        Me.MixedTPLScript = New System.Windows.Forms.GroupBox()
        Me.scriptloaded2 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.CheckPauseCommand = New System.Windows.Forms.CheckBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.CommandPause = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ADGroupBox30.SuspendLayout()
        Me.ADGroupBox31.SuspendLayout()
        Me.ADGroupBox28.SuspendLayout()
        Me.ADGroupBox26.SuspendLayout()
        Me.ADGroupBox29.SuspendLayout()
        Me.ADGroupBox25.SuspendLayout()
        Me.ADGroupBox27.SuspendLayout()
        Me.ADGroupBox24.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Settings.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.ADGroupBox17.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ADGroupBox13.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.LoadSaveBobbin.SuspendLayout()
        Me.Realtime.SuspendLayout()
        Me.controlpos.SuspendLayout()
        Me.SaveMixedTPLGroupbox.SuspendLayout()
        Me.MixedTPLgroupbox.SuspendLayout()
        Me.tencalcgroup.SuspendLayout()
        Me.TPLgroupBox.SuspendLayout()
        Me.AlertGroup.SuspendLayout()
        Me.MixedTPLScript.SuspendLayout()
        Me.TabControl2.SuspendLayout()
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
        'f1
        '
        Me.f1.Location = New System.Drawing.Point(1223, 446)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(68, 20)
        Me.f1.TabIndex = 154
        Me.f1.Text = "783.9908719635   "
        Me.f1.Visible = False
        '
        'f2
        '
        Me.f2.Location = New System.Drawing.Point(1223, 474)
        Me.f2.Name = "f2"
        Me.f2.Size = New System.Drawing.Size(68, 20)
        Me.f2.TabIndex = 155
        Me.f2.Text = "880.0000000000   "
        Me.f2.Visible = False
        '
        'f3
        '
        Me.f3.Location = New System.Drawing.Point(1223, 500)
        Me.f3.Name = "f3"
        Me.f3.Size = New System.Drawing.Size(68, 20)
        Me.f3.TabIndex = 156
        Me.f3.Text = "698.4564628660"
        Me.f3.Visible = False
        '
        'f4
        '
        Me.f4.Location = New System.Drawing.Point(1223, 526)
        Me.f4.Name = "f4"
        Me.f4.Size = New System.Drawing.Size(68, 20)
        Me.f4.TabIndex = 157
        Me.f4.Text = "349.2282314330"
        Me.f4.Visible = False
        '
        'f5
        '
        Me.f5.Location = New System.Drawing.Point(1223, 552)
        Me.f5.Name = "f5"
        Me.f5.Size = New System.Drawing.Size(68, 20)
        Me.f5.TabIndex = 158
        Me.f5.Text = "523.2511306012   "
        Me.f5.Visible = False
        '
        'f5RAW
        '
        Me.f5RAW.Location = New System.Drawing.Point(1297, 552)
        Me.f5RAW.Name = "f5RAW"
        Me.f5RAW.Size = New System.Drawing.Size(68, 20)
        Me.f5RAW.TabIndex = 179
        Me.f5RAW.Text = "523.2511306012   "
        Me.f5RAW.Visible = False
        '
        'f4RAW
        '
        Me.f4RAW.Location = New System.Drawing.Point(1297, 526)
        Me.f4RAW.Name = "f4RAW"
        Me.f4RAW.Size = New System.Drawing.Size(68, 20)
        Me.f4RAW.TabIndex = 178
        Me.f4RAW.Text = "349.2282314330"
        Me.f4RAW.Visible = False
        '
        'f3RAW
        '
        Me.f3RAW.Location = New System.Drawing.Point(1297, 500)
        Me.f3RAW.Name = "f3RAW"
        Me.f3RAW.Size = New System.Drawing.Size(68, 20)
        Me.f3RAW.TabIndex = 177
        Me.f3RAW.Text = "698.4564628660"
        Me.f3RAW.Visible = False
        '
        'f2RAW
        '
        Me.f2RAW.Location = New System.Drawing.Point(1297, 474)
        Me.f2RAW.Name = "f2RAW"
        Me.f2RAW.Size = New System.Drawing.Size(68, 20)
        Me.f2RAW.TabIndex = 176
        Me.f2RAW.Text = "880.0000000000   "
        Me.f2RAW.Visible = False
        '
        'f1RAW
        '
        Me.f1RAW.Location = New System.Drawing.Point(1297, 446)
        Me.f1RAW.Name = "f1RAW"
        Me.f1RAW.Size = New System.Drawing.Size(68, 20)
        Me.f1RAW.TabIndex = 175
        Me.f1RAW.Text = "783.9908719635   "
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub

    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wiresizein As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents speedplus As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents speedbox As System.Windows.Forms.TextBox
    Friend WithEvents Wcompleted As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents ADSTART As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents speedminus As System.Windows.Forms.Button
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents commandcount As System.Windows.Forms.Label
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents degreebox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents moogbforward As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents MoogBreverse As System.Windows.Forms.RadioButton
    Friend WithEvents f1 As System.Windows.Forms.TextBox
    Friend WithEvents f2 As System.Windows.Forms.TextBox
    Friend WithEvents f3 As System.Windows.Forms.TextBox
    Friend WithEvents f4 As System.Windows.Forms.TextBox
    Friend WithEvents f5 As System.Windows.Forms.TextBox
    Friend WithEvents f5RAW As System.Windows.Forms.TextBox
    Friend WithEvents f4RAW As System.Windows.Forms.TextBox
    Friend WithEvents f3RAW As System.Windows.Forms.TextBox
    Friend WithEvents f2RAW As System.Windows.Forms.TextBox
    Friend WithEvents f1RAW As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ADGroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents ADwiresize2 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents ADGroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents ADDIRCCW As System.Windows.Forms.RadioButton
    Friend WithEvents ADDIRCW As System.Windows.Forms.RadioButton
    Friend WithEvents ADGroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents ADRadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents ADWireRight As System.Windows.Forms.RadioButton
    Friend WithEvents ADGroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents ADRadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents ADPauseCo As System.Windows.Forms.RadioButton
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents ADTextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents ADGroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents ADWinds2 As System.Windows.Forms.TextBox
    Friend WithEvents ADButton7 As System.Windows.Forms.Button
    Friend WithEvents ADGroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents ADcalculatedspeed As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents ADSpeedco As System.Windows.Forms.TextBox
    Friend WithEvents ADGroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents ADStartramp As System.Windows.Forms.RadioButton
    Friend WithEvents ADstartrampT As System.Windows.Forms.RadioButton
    Friend WithEvents ADGroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents ADRadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents ADFinishRampT As System.Windows.Forms.RadioButton
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents ADLabel8 As System.Windows.Forms.Label
    Friend WithEvents ADwindingsscript As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents ADRPMBOX As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ADreturntozero As System.Windows.Forms.CheckBox
    Friend WithEvents ADmsover As System.Windows.Forms.CheckBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents ScriptWindow As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ADclearwindow As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents replyback As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents ADSaveScript As System.Windows.Forms.Button
    Friend WithEvents ADLoadScript As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ADincrements As System.Windows.Forms.TextBox
    Friend WithEvents ADramppause As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ADButton11 As System.Windows.Forms.Button
    Friend WithEvents ADButton9 As System.Windows.Forms.Button
    Friend WithEvents ADComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents ADUseHoming As System.Windows.Forms.CheckBox
    Friend WithEvents ADOffsetMM As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents analyse As System.Windows.Forms.Button
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents ASADwiresize2 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents ASADDIRCCW As System.Windows.Forms.RadioButton
    Friend WithEvents ASADDIRCW As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents ASADRadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents ASADWireRight As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ASADRadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents ASADPauseCo As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents ASBobbindegree2 As System.Windows.Forms.TextBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents ASADSpeedco As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ASADStartramp As System.Windows.Forms.RadioButton
    Friend WithEvents ASADstartrampT As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ASADRadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents ASADFinishRampT As System.Windows.Forms.RadioButton
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents morecommands As System.Windows.Forms.Button
    Friend WithEvents moreLabel164 As System.Windows.Forms.Label
    Friend WithEvents MoreAddcommand As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents UseHoming As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents OffsetMM As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents ADhomeit As System.Windows.Forms.Button
    Friend WithEvents ADButton12 As System.Windows.Forms.Button
    Friend WithEvents ADButton25 As System.Windows.Forms.Button
    Friend WithEvents ADButton24 As System.Windows.Forms.Button
    Friend WithEvents ADButton18 As System.Windows.Forms.Button
    Friend WithEvents ADButton19 As System.Windows.Forms.Button
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents ADbobbinjogrev As System.Windows.Forms.TextBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents TPLCombinationWinds As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents DIRCCW As System.Windows.Forms.RadioButton
    Friend WithEvents DIRCW As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents WireRight As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents increments As System.Windows.Forms.TextBox
    Friend WithEvents ramppause As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents pauseatendofeachlayer As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents calculatedspeed As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents SpeedGB As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents rampeachlayer As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents msover As System.Windows.Forms.CheckBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents bobbinjogrev As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents oklabel As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents calctotllayers As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ptype As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents windsperlayerori As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents GBTotalWinds As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GBBobbinHeight As System.Windows.Forms.TextBox
    Friend WithEvents Bwire As System.Windows.Forms.TextBox
    Friend WithEvents EnterTotalWindsLabel As System.Windows.Forms.Label
    Friend WithEvents EnterBobbinWidthLabel As System.Windows.Forms.Label
    Friend WithEvents EnterWireSizeLabel As System.Windows.Forms.Label
    Friend WithEvents gbw As System.Windows.Forms.Label
    Friend WithEvents GBwindscomplete As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GBRPM As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents returntozero As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents forwardbobbinjog As System.Windows.Forms.Button
    Friend WithEvents reversebobbinjog As System.Windows.Forms.Button
    Friend WithEvents homeit As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents ADBobbinjogF As System.Windows.Forms.Button
    Friend WithEvents ADBobbinjogR As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents splashcount As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents nowclick As System.Windows.Forms.Label
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FRM2message As System.Windows.Forms.Label
    Friend WithEvents firmUP As System.Windows.Forms.Label
    Friend WithEvents FirmarePathFile As System.Windows.Forms.Label
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents regimport As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents presskeytoset As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents ForwardKeyMap As System.Windows.Forms.ComboBox
    Friend WithEvents ReverseKeyMap As System.Windows.Forms.ComboBox
    Friend WithEvents HomeKeyMap As System.Windows.Forms.ComboBox
    Friend WithEvents PauseKeyMap As System.Windows.Forms.ComboBox
    Friend WithEvents StopKeyMap As System.Windows.Forms.ComboBox
    Friend WithEvents StartKeyMap As System.Windows.Forms.ComboBox
    Friend WithEvents RightKeyMap As System.Windows.Forms.ComboBox
    Friend WithEvents LeftKeyMap As System.Windows.Forms.ComboBox
    Friend WithEvents rightpic As System.Windows.Forms.PictureBox
    Friend WithEvents leftpic As System.Windows.Forms.PictureBox
    Friend WithEvents forwardpic As System.Windows.Forms.PictureBox
    Friend WithEvents reversepic As System.Windows.Forms.PictureBox
    Friend WithEvents homepic As System.Windows.Forms.PictureBox
    Friend WithEvents pausepic As System.Windows.Forms.PictureBox
    Friend WithEvents stoppic As System.Windows.Forms.PictureBox
    Friend WithEvents startpic As System.Windows.Forms.PictureBox
    Friend WithEvents Settings As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents xddscalcMSB As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents yddscalcMSB As System.Windows.Forms.TextBox
    Friend WithEvents YssFreqRAWMSB As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents XssFreqRAWMSB As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents basespeed As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents rawrpm As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents datacalc As System.Windows.Forms.TextBox
    Friend WithEvents XssFreq As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents X_Speed As System.Windows.Forms.TextBox
    Friend WithEvents xddscalc As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents XssFreqRAW As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents xpulses As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Y_speed As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents YssFreqRAW As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ypulses As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents YssFreq As System.Windows.Forms.TextBox
    Friend WithEvents yddscalc As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents enabletimeout As System.Windows.Forms.CheckBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents CDtimeout As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents pauseboundary As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents ReverseFeeder As System.Windows.Forms.CheckBox
    Friend WithEvents Reversebobbin As System.Windows.Forms.CheckBox
    Friend WithEvents MotorConfig As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents BobJogSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Jogs As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents esinstalled As System.Windows.Forms.CheckBox
    Friend WithEvents limitinstalled As System.Windows.Forms.CheckBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents ballscrewpitch As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents FeederStepsPerRev As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents speedmultiplier As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents stepsrev As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents stepmm As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents RawDDS As System.Windows.Forms.RadioButton
    Friend WithEvents TrueDDS As System.Windows.Forms.RadioButton
    Friend WithEvents keepalive As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents Reset3 As System.Windows.Forms.Button
    Friend WithEvents MANLimitwarning As System.Windows.Forms.Label
    Friend WithEvents MANespanelwords As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents MaxManualRPM As System.Windows.Forms.TextBox
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Manualforward As System.Windows.Forms.RadioButton
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents ManualTargetWinds As System.Windows.Forms.TextBox
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents ManualRPM As System.Windows.Forms.Label
    Friend WithEvents manreply As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents manconststatus As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Manualwindscompleted As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents pausebetweencommands As System.Windows.Forms.TextBox
    Friend WithEvents ADDpausebetweencommands As System.Windows.Forms.CheckBox
    Friend WithEvents resetfeederpos As System.Windows.Forms.CheckBox
    Friend WithEvents addresetcountercommand As System.Windows.Forms.CheckBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents MoreADDSTOPloopCHECK As System.Windows.Forms.CheckBox
    Friend WithEvents MoreLoopCount As System.Windows.Forms.TextBox
    Friend WithEvents MoreAddloopCHECK As System.Windows.Forms.CheckBox
    Friend WithEvents MoreLessbutton As System.Windows.Forms.Button
    Friend WithEvents AddPauseMessageCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ADcomment As System.Windows.Forms.TextBox
    Friend WithEvents ADpauseMessage As System.Windows.Forms.TextBox
    Friend WithEvents AddCommentCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ADLimitwarning As System.Windows.Forms.Label
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents ADespanelwords As System.Windows.Forms.Label
    Friend WithEvents Reset2 As System.Windows.Forms.Button
    Friend WithEvents scriptloaded As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents ADGroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents editing2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents ADFpos As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents ADGroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ADDisengageMotors As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Limitwarning As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Fpos As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tensioncalc As System.Windows.Forms.Button
    Friend WithEvents MixedTPL As System.Windows.Forms.Button
    Friend WithEvents converttomm As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents awgin As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Resistance As System.Windows.Forms.TextBox
    Friend WithEvents reslabel As System.Windows.Forms.Label
    Friend WithEvents Blength As System.Windows.Forms.TextBox
    Friend WithEvents Pickupwidth1 As System.Windows.Forms.TextBox
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents SavetoMixedTPL As System.Windows.Forms.Button
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents callab As System.Windows.Forms.Label
    Friend WithEvents calculatebobbinwidth As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents calculatedwiresize As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents editing As System.Windows.Forms.Label
    Friend WithEvents DisengageMotors As System.Windows.Forms.Button
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LoadSaveBobbin As System.Windows.Forms.GroupBox
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents notes As System.Windows.Forms.TextBox
    Friend WithEvents Realtime As System.Windows.Forms.GroupBox
    Friend WithEvents allowtabbing As System.Windows.Forms.CheckBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents tempADFPOS As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents feedertrue As System.Windows.Forms.CheckBox
    Friend WithEvents pauseypulse As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Ytotalpulses As System.Windows.Forms.TextBox
    Friend WithEvents pitchcalcit As System.Windows.Forms.TextBox
    Friend WithEvents temptext As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Pulselay As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents controlpos As System.Windows.Forms.GroupBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents PickuplenINY As System.Windows.Forms.TextBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents PickuplenINX As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents pickupwidrthINY As System.Windows.Forms.TextBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents pickupwidrthINX As System.Windows.Forms.TextBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents PickupWireSizeIBY As System.Windows.Forms.TextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents PickupWireSizeIBX As System.Windows.Forms.TextBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents PickupTotalWindingsIBY As System.Windows.Forms.TextBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents PickupTotalWindingsIBX As System.Windows.Forms.TextBox
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents PickupWidthIBBobbinsY As System.Windows.Forms.TextBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents PickupWidthIBBobbinsX As System.Windows.Forms.TextBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents cordsreset As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents WireSizeIBY As System.Windows.Forms.TextBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents WireSizeIBX As System.Windows.Forms.TextBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents TotalWindingsIBY As System.Windows.Forms.TextBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents TotalWindingsIBX As System.Windows.Forms.TextBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents BobbinWidthIBBobbinsY As System.Windows.Forms.TextBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents BobbinWidthIBBobbinsX As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SaveMixedTPLGroupbox As System.Windows.Forms.GroupBox
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents CloseMixedTPL As System.Windows.Forms.Button
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents RemoveMixTPLfromlist As System.Windows.Forms.Button
    Friend WithEvents SaveMixTPLtolist As System.Windows.Forms.Button
    Friend WithEvents mixtplname As System.Windows.Forms.TextBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents TPLCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MixedTPLgroupbox As System.Windows.Forms.GroupBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents TPLSpeedRPM As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents TPLpauseeachlayer As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents TPLrampeachlayer As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents TPLbobbindirection As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents TPLfeederdirection As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents TPLtotallayers As System.Windows.Forms.Label
    Friend WithEvents label200 As System.Windows.Forms.Label
    Friend WithEvents TPLwindsperlayer As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents TPLWinds As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents TPLPitch As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents TPLHeight As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents addtomixedtpllist As System.Windows.Forms.Button
    Friend WithEvents backtopickups As System.Windows.Forms.Button
    Friend WithEvents TPLComboSelect As System.Windows.Forms.ComboBox
    Friend WithEvents tencalcgroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents tenounceresult As System.Windows.Forms.TextBox
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents tenlbsresult As System.Windows.Forms.TextBox
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents dotencalc As System.Windows.Forms.Button
    Friend WithEvents tenkgresult As System.Windows.Forms.TextBox
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents tengramresult As System.Windows.Forms.TextBox
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents tensionwirediam As System.Windows.Forms.TextBox
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents closewiretensioncalc As System.Windows.Forms.Button
    Friend WithEvents TPLgroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TPLWindingsRESULTS As System.Windows.Forms.TextBox
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents TPITotalLayersCalc As System.Windows.Forms.TextBox
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents TPLWireSizeResult As System.Windows.Forms.TextBox
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents TPLBobbinWidthResult As System.Windows.Forms.TextBox
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents TPLfeederCALC As System.Windows.Forms.TextBox
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents RequiredBobbinWidthCALC As System.Windows.Forms.TextBox
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents RequiredTPLCALC As System.Windows.Forms.TextBox
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents AlertGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Reset1 As System.Windows.Forms.Button
    Friend WithEvents espanelwords As System.Windows.Forms.Label
    Friend WithEvents MixedTPLScript As System.Windows.Forms.GroupBox
    Friend WithEvents scriptloaded2 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckPauseCommand As System.Windows.Forms.CheckBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents CommandPause As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
End Class
