Option Strict Off
Option Explicit On

Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusBar1 = New System.Windows.Forms.StatusStrip
        Me._StatusBar1_Panel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me._StatusBar1_Panel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me._StatusBar1_Panel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.SSTab1 = New System.Windows.Forms.TabControl
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
        Me.debug2Txt = New System.Windows.Forms.TextBox
        Me.debugTxt = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ExhaustOnFailOnRadio = New System.Windows.Forms.RadioButton
        Me.ExhaustOnFailOffRadio = New System.Windows.Forms.RadioButton
        Me.ExhaustOnFailTxt = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GPRelayOnHSB = New System.Windows.Forms.HScrollBar
        Me.GPRelayOnTxt = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.scrBaud = New System.Windows.Forms.HScrollBar
        Me.txtBaud = New System.Windows.Forms.TextBox
        Me.Frame7 = New System.Windows.Forms.GroupBox
        Me.txtRS232 = New System.Windows.Forms.TextBox
        Me.scrRS232 = New System.Windows.Forms.HScrollBar
        Me.newpass_txt = New System.Windows.Forms.TextBox
        Me.defpass_txt = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.changepass_cmd = New System.Windows.Forms.Button
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.MSComm1 = New AxMSCommLib.AxMSComm
        Me.Options = New System.Windows.Forms.GroupBox
        Me.debugChk = New System.Windows.Forms.CheckBox
        Me.txtDateCode = New System.Windows.Forms.TextBox
        Me.txtBlock = New System.Windows.Forms.TextBox
        Me.txtCCooler = New System.Windows.Forms.TextBox
        Me.txtModel = New System.Windows.Forms.TextBox
        Me.txtOptTempComp = New System.Windows.Forms.TextBox
        Me.txtRefFailure = New System.Windows.Forms.TextBox
        Me.txtOptSysZero = New System.Windows.Forms.TextBox
        Me.txtOptionCode = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Frame40 = New System.Windows.Forms.GroupBox
        Me.txtFlowNumDecimals = New System.Windows.Forms.TextBox
        Me.scrFlowNumDecimals = New System.Windows.Forms.HScrollBar
        Me.Frame39 = New System.Windows.Forms.GroupBox
        Me.scrPresNumDecimals = New System.Windows.Forms.HScrollBar
        Me.txtPresNumDecimals = New System.Windows.Forms.TextBox
        Me.Frame38 = New System.Windows.Forms.GroupBox
        Me.optPresPSI = New System.Windows.Forms.RadioButton
        Me.txtPresEngUnits = New System.Windows.Forms.TextBox
        Me.optPresKPA = New System.Windows.Forms.RadioButton
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.txtSerial = New System.Windows.Forms.TextBox
        Me.scrSerial = New System.Windows.Forms.HScrollBar
        Me.Frame37 = New System.Windows.Forms.GroupBox
        Me.txtSysZero = New System.Windows.Forms.TextBox
        Me.scrSysZero = New System.Windows.Forms.HScrollBar
        Me.Frame18 = New System.Windows.Forms.GroupBox
        Me.txtHFFillVlv = New System.Windows.Forms.TextBox
        Me.optFVOpen = New System.Windows.Forms.RadioButton
        Me.optFVClosed = New System.Windows.Forms.RadioButton
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me.scrDrnVlvDelay = New System.Windows.Forms.HScrollBar
        Me.txtDrnVlvDelay = New System.Windows.Forms.TextBox
        Me.Frame20 = New System.Windows.Forms.GroupBox
        Me.optAOOn = New System.Windows.Forms.RadioButton
        Me.txtAbortOP = New System.Windows.Forms.TextBox
        Me.optAOOff = New System.Windows.Forms.RadioButton
        Me.Frame19 = New System.Windows.Forms.GroupBox
        Me.scrGPRDelay = New System.Windows.Forms.HScrollBar
        Me.txtGPRDelay = New System.Windows.Forms.TextBox
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me.optFCOn = New System.Windows.Forms.RadioButton
        Me.optFCOff = New System.Windows.Forms.RadioButton
        Me.txtFCDelayStat = New System.Windows.Forms.TextBox
        Me.Frame17 = New System.Windows.Forms.GroupBox
        Me.txtLCDDelay = New System.Windows.Forms.TextBox
        Me.scrLCDDelay = New System.Windows.Forms.HScrollBar
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.optCPOn = New System.Windows.Forms.RadioButton
        Me.optCPOff = New System.Windows.Forms.RadioButton
        Me.txtCalProtect = New System.Windows.Forms.TextBox
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.optODNo = New System.Windows.Forms.RadioButton
        Me.optODYes = New System.Windows.Forms.RadioButton
        Me.txtOpenDrn = New System.Windows.Forms.TextBox
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.optDVNOpen = New System.Windows.Forms.RadioButton
        Me.optDVNClosed = New System.Windows.Forms.RadioButton
        Me.txtDrnVlv = New System.Windows.Forms.TextBox
        Me.cmdSDDnLoad = New System.Windows.Forms.Button
        Me.cmdSDUpload = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.optEPSOff = New System.Windows.Forms.RadioButton
        Me.optEPSOn = New System.Windows.Forms.RadioButton
        Me.txtEPS = New System.Windows.Forms.TextBox
        Me.Frame42 = New System.Windows.Forms.GroupBox
        Me.txtNumLeakRdgs = New System.Windows.Forms.TextBox
        Me.scrNumLeakRdgs = New System.Windows.Forms.HScrollBar
        Me.Frame43 = New System.Windows.Forms.GroupBox
        Me.optFlowLPM = New System.Windows.Forms.RadioButton
        Me.txtFlowEngUnits = New System.Windows.Forms.TextBox
        Me.optFlowCCM = New System.Windows.Forms.RadioButton
        Me.Frame46 = New System.Windows.Forms.GroupBox
        Me.txtErrFlash = New System.Windows.Forms.TextBox
        Me.optErrFlashOff = New System.Windows.Forms.RadioButton
        Me.optErrFlashOn = New System.Windows.Forms.RadioButton
        Me.Frame47 = New System.Windows.Forms.GroupBox
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.cmdTime = New System.Windows.Forms.Button
        Me.Frame48 = New System.Windows.Forms.GroupBox
        Me.optRTCPromptON = New System.Windows.Forms.RadioButton
        Me.optRTCPromptOFF = New System.Windows.Forms.RadioButton
        Me.txtRTCPrompt = New System.Windows.Forms.TextBox
        Me.frmInitFlowCheck = New System.Windows.Forms.GroupBox
        Me.txtInitFlowChk = New System.Windows.Forms.TextBox
        Me.optIFCOff = New System.Windows.Forms.RadioButton
        Me.optIFCOn = New System.Windows.Forms.RadioButton
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Frame30 = New System.Windows.Forms.GroupBox
        Me.txtCCPres = New System.Windows.Forms.TextBox
        Me.scrCCPres = New System.Windows.Forms.HScrollBar
        Me.Frame22 = New System.Windows.Forms.GroupBox
        Me.txtCCTime = New System.Windows.Forms.TextBox
        Me.scrCCTime = New System.Windows.Forms.HScrollBar
        Me.Frame34 = New System.Windows.Forms.GroupBox
        Me.txtFlowFactor = New System.Windows.Forms.TextBox
        Me.scrFlowFactor = New System.Windows.Forms.HScrollBar
        Me.Frame11 = New System.Windows.Forms.GroupBox
        Me.txtCalLeak = New System.Windows.Forms.TextBox
        Me.scrCalLeak = New System.Windows.Forms.HScrollBar
        Me.Frame26 = New System.Windows.Forms.GroupBox
        Me.scrFlowZero = New System.Windows.Forms.HScrollBar
        Me.txtFlowZero = New System.Windows.Forms.TextBox
        Me.Frame12 = New System.Windows.Forms.GroupBox
        Me.optZSOffset = New System.Windows.Forms.RadioButton
        Me.optZSStab = New System.Windows.Forms.RadioButton
        Me.optZSCal = New System.Windows.Forms.RadioButton
        Me.txtZeroSel = New System.Windows.Forms.TextBox
        Me.Frame32 = New System.Windows.Forms.GroupBox
        Me.txtFFPres = New System.Windows.Forms.TextBox
        Me.scrFFPres = New System.Windows.Forms.HScrollBar
        Me.Frame27 = New System.Windows.Forms.GroupBox
        Me.txtLeakLimit = New System.Windows.Forms.TextBox
        Me.scrLeakLimit = New System.Windows.Forms.HScrollBar
        Me.Frame16 = New System.Windows.Forms.GroupBox
        Me.txtFillTime = New System.Windows.Forms.TextBox
        Me.scrFillTime = New System.Windows.Forms.HScrollBar
        Me.Frame15 = New System.Windows.Forms.GroupBox
        Me.txtStabTime = New System.Windows.Forms.TextBox
        Me.scrStabTime = New System.Windows.Forms.HScrollBar
        Me.Frame14 = New System.Windows.Forms.GroupBox
        Me.txtReadTime = New System.Windows.Forms.TextBox
        Me.scrReadTime = New System.Windows.Forms.HScrollBar
        Me.Frame36 = New System.Windows.Forms.GroupBox
        Me.txtPresHiLim = New System.Windows.Forms.TextBox
        Me.scrPresHiLim = New System.Windows.Forms.HScrollBar
        Me.Frame35 = New System.Windows.Forms.GroupBox
        Me.txtPresLowLim = New System.Windows.Forms.TextBox
        Me.scrPresLowLim = New System.Windows.Forms.HScrollBar
        Me.Frame33 = New System.Windows.Forms.GroupBox
        Me.txtTempFactor = New System.Windows.Forms.TextBox
        Me.scrTempFactor = New System.Windows.Forms.HScrollBar
        Me.Frame31 = New System.Windows.Forms.GroupBox
        Me.txtBlkPres = New System.Windows.Forms.TextBox
        Me.scrBlkPres = New System.Windows.Forms.HScrollBar
        Me.Frame29 = New System.Windows.Forms.GroupBox
        Me.txtSlopeLimit = New System.Windows.Forms.TextBox
        Me.scrSlopeLimit = New System.Windows.Forms.HScrollBar
        Me.Frame28 = New System.Windows.Forms.GroupBox
        Me.txtNeglimit = New System.Windows.Forms.TextBox
        Me.scrNegLimit = New System.Windows.Forms.HScrollBar
        Me.cmdPartUpload = New System.Windows.Forms.Button
        Me.cmdPartDnload = New System.Windows.Forms.Button
        Me.Frame25 = New System.Windows.Forms.GroupBox
        Me.scrCompNeg = New System.Windows.Forms.HScrollBar
        Me.txtCompNeg = New System.Windows.Forms.TextBox
        Me.Frame24 = New System.Windows.Forms.GroupBox
        Me.scrCompPos = New System.Windows.Forms.HScrollBar
        Me.txtCompPos = New System.Windows.Forms.TextBox
        Me.Frame23 = New System.Windows.Forms.GroupBox
        Me.txtBlkTime = New System.Windows.Forms.TextBox
        Me.scrBlkTime = New System.Windows.Forms.HScrollBar
        Me.Frame21 = New System.Windows.Forms.GroupBox
        Me.txtCompTime = New System.Windows.Forms.TextBox
        Me.scrCompTime = New System.Windows.Forms.HScrollBar
        Me.Frame13 = New System.Windows.Forms.GroupBox
        Me.optTBFast = New System.Windows.Forms.RadioButton
        Me.optTBSlow = New System.Windows.Forms.RadioButton
        Me.txtTimeBase = New System.Windows.Forms.TextBox
        Me.Frame10 = New System.Windows.Forms.GroupBox
        Me.txtTempComp = New System.Windows.Forms.TextBox
        Me.optTCOn = New System.Windows.Forms.RadioButton
        Me.optTCOff = New System.Windows.Forms.RadioButton
        Me.cmbParts = New System.Windows.Forms.ComboBox
        Me.Frame9 = New System.Windows.Forms.GroupBox
        Me.scrFCDelay = New System.Windows.Forms.HScrollBar
        Me.txtFCDelay = New System.Windows.Forms.TextBox
        Me.Frame41 = New System.Windows.Forms.GroupBox
        Me.txtGrossLimit = New System.Windows.Forms.TextBox
        Me.scrGrossLimit = New System.Windows.Forms.HScrollBar
        Me.Frame44 = New System.Windows.Forms.GroupBox
        Me.txtPresDecay = New System.Windows.Forms.TextBox
        Me.scrPresDecay = New System.Windows.Forms.HScrollBar
        Me.Frame45 = New System.Windows.Forms.GroupBox
        Me.txtCustCode = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Frame49 = New System.Windows.Forms.GroupBox
        Me.txtCalOffset = New System.Windows.Forms.TextBox
        Me.scrCalOffset = New System.Windows.Forms.HScrollBar
        Me.frmInitFlowLimit = New System.Windows.Forms.GroupBox
        Me.txtInitLimit = New System.Windows.Forms.TextBox
        Me.scrInitLimit = New System.Windows.Forms.HScrollBar
        Me.frmInitFlowTime = New System.Windows.Forms.GroupBox
        Me.scrInitTime = New System.Windows.Forms.HScrollBar
        Me.txtInitTime = New System.Windows.Forms.TextBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
        Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip
        Me.open = New System.Windows.Forms.ToolStripButton
        Me.save = New System.Windows.Forms.ToolStripButton
        Me.mode = New System.Windows.Forms.ToolStripButton
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuComm = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCT1000 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusBar1.SuspendLayout()
        Me.SSTab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Frame7.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Options.SuspendLayout()
        Me.Frame40.SuspendLayout()
        Me.Frame39.SuspendLayout()
        Me.Frame38.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame37.SuspendLayout()
        Me.Frame18.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame20.SuspendLayout()
        Me.Frame19.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame17.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame42.SuspendLayout()
        Me.Frame43.SuspendLayout()
        Me.Frame46.SuspendLayout()
        Me.Frame47.SuspendLayout()
        Me.Frame48.SuspendLayout()
        Me.frmInitFlowCheck.SuspendLayout()
        Me._SSTab1_TabPage1.SuspendLayout()
        Me.Frame30.SuspendLayout()
        Me.Frame22.SuspendLayout()
        Me.Frame34.SuspendLayout()
        Me.Frame11.SuspendLayout()
        Me.Frame26.SuspendLayout()
        Me.Frame12.SuspendLayout()
        Me.Frame32.SuspendLayout()
        Me.Frame27.SuspendLayout()
        Me.Frame16.SuspendLayout()
        Me.Frame15.SuspendLayout()
        Me.Frame14.SuspendLayout()
        Me.Frame36.SuspendLayout()
        Me.Frame35.SuspendLayout()
        Me.Frame33.SuspendLayout()
        Me.Frame31.SuspendLayout()
        Me.Frame29.SuspendLayout()
        Me.Frame28.SuspendLayout()
        Me.Frame25.SuspendLayout()
        Me.Frame24.SuspendLayout()
        Me.Frame23.SuspendLayout()
        Me.Frame21.SuspendLayout()
        Me.Frame13.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame41.SuspendLayout()
        Me.Frame44.SuspendLayout()
        Me.Frame45.SuspendLayout()
        Me.Frame49.SuspendLayout()
        Me.frmInitFlowLimit.SuspendLayout()
        Me.frmInitFlowTime.SuspendLayout()
        Me.Toolbar1.SuspendLayout()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._StatusBar1_Panel1, Me._StatusBar1_Panel2, Me._StatusBar1_Panel3})
        Me.StatusBar1.Location = New System.Drawing.Point(0, 681)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(1187, 25)
        Me.StatusBar1.TabIndex = 154
        '
        '_StatusBar1_Panel1
        '
        Me._StatusBar1_Panel1.AutoSize = False
        Me._StatusBar1_Panel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me._StatusBar1_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me._StatusBar1_Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me._StatusBar1_Panel1.Name = "_StatusBar1_Panel1"
        Me._StatusBar1_Panel1.Size = New System.Drawing.Size(980, 25)
        Me._StatusBar1_Panel1.Spring = True
        Me._StatusBar1_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_StatusBar1_Panel2
        '
        Me._StatusBar1_Panel2.AutoSize = False
        Me._StatusBar1_Panel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me._StatusBar1_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me._StatusBar1_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me._StatusBar1_Panel2.Name = "_StatusBar1_Panel2"
        Me._StatusBar1_Panel2.Size = New System.Drawing.Size(96, 25)
        Me._StatusBar1_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_StatusBar1_Panel3
        '
        Me._StatusBar1_Panel3.AutoSize = False
        Me._StatusBar1_Panel3.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me._StatusBar1_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me._StatusBar1_Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me._StatusBar1_Panel3.Name = "_StatusBar1_Panel3"
        Me._StatusBar1_Panel3.Size = New System.Drawing.Size(96, 25)
        Me._StatusBar1_Panel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTab1.Location = New System.Drawing.Point(0, 56)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(1159, 625)
        Me.SSTab1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.SSTab1.TabIndex = 0
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.AutoScroll = True
        Me._SSTab1_TabPage0.Controls.Add(Me.debug2Txt)
        Me._SSTab1_TabPage0.Controls.Add(Me.debugTxt)
        Me._SSTab1_TabPage0.Controls.Add(Me.GroupBox3)
        Me._SSTab1_TabPage0.Controls.Add(Me.GroupBox2)
        Me._SSTab1_TabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame7)
        Me._SSTab1_TabPage0.Controls.Add(Me.newpass_txt)
        Me._SSTab1_TabPage0.Controls.Add(Me.defpass_txt)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label12)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label11)
        Me._SSTab1_TabPage0.Controls.Add(Me.changepass_cmd)
        Me._SSTab1_TabPage0.Controls.Add(Me.Image1)
        Me._SSTab1_TabPage0.Controls.Add(Me.MSComm1)
        Me._SSTab1_TabPage0.Controls.Add(Me.Options)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame40)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame39)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame38)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame2)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame37)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame18)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame6)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame20)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame19)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame8)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame17)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame5)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame4)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame3)
        Me._SSTab1_TabPage0.Controls.Add(Me.cmdSDDnLoad)
        Me._SSTab1_TabPage0.Controls.Add(Me.cmdSDUpload)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame1)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame42)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame43)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame46)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame47)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame48)
        Me._SSTab1_TabPage0.Controls.Add(Me.frmInitFlowCheck)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(1151, 599)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "System Parameters"
        '
        'debug2Txt
        '
        Me.debug2Txt.Location = New System.Drawing.Point(876, 438)
        Me.debug2Txt.Multiline = True
        Me.debug2Txt.Name = "debug2Txt"
        Me.debug2Txt.Size = New System.Drawing.Size(273, 146)
        Me.debug2Txt.TabIndex = 205
        Me.debug2Txt.Visible = False
        '
        'debugTxt
        '
        Me.debugTxt.Location = New System.Drawing.Point(876, 304)
        Me.debugTxt.Multiline = True
        Me.debugTxt.Name = "debugTxt"
        Me.debugTxt.Size = New System.Drawing.Size(273, 128)
        Me.debugTxt.TabIndex = 204
        Me.debugTxt.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ExhaustOnFailOnRadio)
        Me.GroupBox3.Controls.Add(Me.ExhaustOnFailOffRadio)
        Me.GroupBox3.Controls.Add(Me.ExhaustOnFailTxt)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(584, 209)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(273, 41)
        Me.GroupBox3.TabIndex = 203
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Exhaust on Fail"
        '
        'ExhaustOnFailOnRadio
        '
        Me.ExhaustOnFailOnRadio.AutoSize = True
        Me.ExhaustOnFailOnRadio.Location = New System.Drawing.Point(176, 15)
        Me.ExhaustOnFailOnRadio.Name = "ExhaustOnFailOnRadio"
        Me.ExhaustOnFailOnRadio.Size = New System.Drawing.Size(40, 18)
        Me.ExhaustOnFailOnRadio.TabIndex = 206
        Me.ExhaustOnFailOnRadio.TabStop = True
        Me.ExhaustOnFailOnRadio.Text = "ON"
        Me.ExhaustOnFailOnRadio.UseVisualStyleBackColor = True
        '
        'ExhaustOnFailOffRadio
        '
        Me.ExhaustOnFailOffRadio.AutoSize = True
        Me.ExhaustOnFailOffRadio.Location = New System.Drawing.Point(104, 16)
        Me.ExhaustOnFailOffRadio.Name = "ExhaustOnFailOffRadio"
        Me.ExhaustOnFailOffRadio.Size = New System.Drawing.Size(45, 18)
        Me.ExhaustOnFailOffRadio.TabIndex = 205
        Me.ExhaustOnFailOffRadio.TabStop = True
        Me.ExhaustOnFailOffRadio.Text = "OFF"
        Me.ExhaustOnFailOffRadio.UseVisualStyleBackColor = True
        '
        'ExhaustOnFailTxt
        '
        Me.ExhaustOnFailTxt.Location = New System.Drawing.Point(8, 15)
        Me.ExhaustOnFailTxt.Name = "ExhaustOnFailTxt"
        Me.ExhaustOnFailTxt.Size = New System.Drawing.Size(73, 20)
        Me.ExhaustOnFailTxt.TabIndex = 204
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GPRelayOnHSB)
        Me.GroupBox2.Controls.Add(Me.GPRelayOnTxt)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(8, 541)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(273, 41)
        Me.GroupBox2.TabIndex = 202
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GP Relay On Time"
        '
        'GPRelayOnHSB
        '
        Me.GPRelayOnHSB.Location = New System.Drawing.Point(104, 15)
        Me.GPRelayOnHSB.Maximum = 9999
        Me.GPRelayOnHSB.Name = "GPRelayOnHSB"
        Me.GPRelayOnHSB.Size = New System.Drawing.Size(160, 17)
        Me.GPRelayOnHSB.TabIndex = 204
        '
        'GPRelayOnTxt
        '
        Me.GPRelayOnTxt.Location = New System.Drawing.Point(8, 15)
        Me.GPRelayOnTxt.Name = "GPRelayOnTxt"
        Me.GPRelayOnTxt.Size = New System.Drawing.Size(73, 20)
        Me.GPRelayOnTxt.TabIndex = 203
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.scrBaud)
        Me.GroupBox1.Controls.Add(Me.txtBaud)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.MenuText
        Me.GroupBox1.Location = New System.Drawing.Point(584, 304)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(273, 41)
        Me.GroupBox1.TabIndex = 201
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Baud Rate"
        '
        'scrBaud
        '
        Me.scrBaud.LargeChange = 1
        Me.scrBaud.Location = New System.Drawing.Point(104, 16)
        Me.scrBaud.Maximum = 4
        Me.scrBaud.Minimum = 1
        Me.scrBaud.Name = "scrBaud"
        Me.scrBaud.Size = New System.Drawing.Size(157, 17)
        Me.scrBaud.TabIndex = 1
        Me.scrBaud.Value = 1
        '
        'txtBaud
        '
        Me.txtBaud.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtBaud.Location = New System.Drawing.Point(8, 16)
        Me.txtBaud.Name = "txtBaud"
        Me.txtBaud.ReadOnly = True
        Me.txtBaud.Size = New System.Drawing.Size(73, 20)
        Me.txtBaud.TabIndex = 0
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me.txtRS232)
        Me.Frame7.Controls.Add(Me.scrRS232)
        Me.Frame7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(296, 160)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(273, 41)
        Me.Frame7.TabIndex = 120
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "RS232 Output Format"
        '
        'txtRS232
        '
        Me.txtRS232.AcceptsReturn = True
        Me.txtRS232.BackColor = System.Drawing.SystemColors.Window
        Me.txtRS232.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRS232.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRS232.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRS232.Location = New System.Drawing.Point(8, 16)
        Me.txtRS232.MaxLength = 0
        Me.txtRS232.Name = "txtRS232"
        Me.txtRS232.ReadOnly = True
        Me.txtRS232.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRS232.Size = New System.Drawing.Size(73, 20)
        Me.txtRS232.TabIndex = 122
        '
        'scrRS232
        '
        Me.scrRS232.Cursor = System.Windows.Forms.Cursors.Default
        Me.scrRS232.Location = New System.Drawing.Point(104, 16)
        Me.scrRS232.Maximum = 49
        Me.scrRS232.Minimum = 10
        Me.scrRS232.Name = "scrRS232"
        Me.scrRS232.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scrRS232.Size = New System.Drawing.Size(161, 17)
        Me.scrRS232.SmallChange = 10
        Me.scrRS232.TabIndex = 121
        Me.scrRS232.TabStop = True
        Me.scrRS232.Value = 10
        '
        'newpass_txt
        '
        Me.newpass_txt.Location = New System.Drawing.Point(811, 44)
        Me.newpass_txt.Name = "newpass_txt"
        Me.newpass_txt.Size = New System.Drawing.Size(34, 20)
        Me.newpass_txt.TabIndex = 200
        '
        'defpass_txt
        '
        Me.defpass_txt.Location = New System.Drawing.Point(811, 20)
        Me.defpass_txt.Name = "defpass_txt"
        Me.defpass_txt.Size = New System.Drawing.Size(34, 20)
        Me.defpass_txt.TabIndex = 199
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(711, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 14)
        Me.Label12.TabIndex = 198
        Me.Label12.Text = "New Password"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(711, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(94, 14)
        Me.Label11.TabIndex = 197
        Me.Label11.Text = "Default Password"
        '
        'changepass_cmd
        '
        Me.changepass_cmd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.changepass_cmd.Location = New System.Drawing.Point(623, 14)
        Me.changepass_cmd.Name = "changepass_cmd"
        Me.changepass_cmd.Size = New System.Drawing.Size(82, 50)
        Me.changepass_cmd.TabIndex = 196
        Me.changepass_cmd.Text = "Change Password"
        Me.changepass_cmd.UseVisualStyleBackColor = True
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(16, 14)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(165, 65)
        Me.Image1.TabIndex = 0
        Me.Image1.TabStop = False
        '
        'MSComm1
        '
        Me.MSComm1.Enabled = True
        Me.MSComm1.Location = New System.Drawing.Point(592, 528)
        Me.MSComm1.Name = "MSComm1"
        Me.MSComm1.OcxState = CType(resources.GetObject("MSComm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MSComm1.Size = New System.Drawing.Size(38, 38)
        Me.MSComm1.TabIndex = 1
        '
        'Options
        '
        Me.Options.BackColor = System.Drawing.SystemColors.Control
        Me.Options.Controls.Add(Me.debugChk)
        Me.Options.Controls.Add(Me.txtDateCode)
        Me.Options.Controls.Add(Me.txtBlock)
        Me.Options.Controls.Add(Me.txtCCooler)
        Me.Options.Controls.Add(Me.txtModel)
        Me.Options.Controls.Add(Me.txtOptTempComp)
        Me.Options.Controls.Add(Me.txtRefFailure)
        Me.Options.Controls.Add(Me.txtOptSysZero)
        Me.Options.Controls.Add(Me.txtOptionCode)
        Me.Options.Controls.Add(Me.Label4)
        Me.Options.Controls.Add(Me.Label8)
        Me.Options.Controls.Add(Me.Label5)
        Me.Options.Controls.Add(Me.Label9)
        Me.Options.Controls.Add(Me.Label1)
        Me.Options.Controls.Add(Me.Label3)
        Me.Options.Controls.Add(Me.Label6)
        Me.Options.Controls.Add(Me.Label13)
        Me.Options.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Options.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Options.Location = New System.Drawing.Point(876, 20)
        Me.Options.Name = "Options"
        Me.Options.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Options.Size = New System.Drawing.Size(273, 273)
        Me.Options.TabIndex = 74
        Me.Options.TabStop = False
        Me.Options.Text = "Options"
        '
        'debugChk
        '
        Me.debugChk.AutoSize = True
        Me.debugChk.Location = New System.Drawing.Point(35, 235)
        Me.debugChk.Name = "debugChk"
        Me.debugChk.Size = New System.Drawing.Size(139, 18)
        Me.debugChk.TabIndex = 168
        Me.debugChk.Text = "Show RS232 Packets"
        Me.debugChk.UseVisualStyleBackColor = True
        '
        'txtDateCode
        '
        Me.txtDateCode.AcceptsReturn = True
        Me.txtDateCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtDateCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDateCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDateCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDateCode.Location = New System.Drawing.Point(152, 64)
        Me.txtDateCode.MaxLength = 0
        Me.txtDateCode.Name = "txtDateCode"
        Me.txtDateCode.ReadOnly = True
        Me.txtDateCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDateCode.Size = New System.Drawing.Size(41, 20)
        Me.txtDateCode.TabIndex = 166
        '
        'txtBlock
        '
        Me.txtBlock.AcceptsReturn = True
        Me.txtBlock.BackColor = System.Drawing.SystemColors.Window
        Me.txtBlock.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBlock.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBlock.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBlock.Location = New System.Drawing.Point(160, 208)
        Me.txtBlock.MaxLength = 0
        Me.txtBlock.Name = "txtBlock"
        Me.txtBlock.ReadOnly = True
        Me.txtBlock.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBlock.Size = New System.Drawing.Size(33, 20)
        Me.txtBlock.TabIndex = 143
        '
        'txtCCooler
        '
        Me.txtCCooler.AcceptsReturn = True
        Me.txtCCooler.BackColor = System.Drawing.SystemColors.Window
        Me.txtCCooler.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCCooler.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCCooler.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCCooler.Location = New System.Drawing.Point(160, 184)
        Me.txtCCooler.MaxLength = 0
        Me.txtCCooler.Name = "txtCCooler"
        Me.txtCCooler.ReadOnly = True
        Me.txtCCooler.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCCooler.Size = New System.Drawing.Size(33, 20)
        Me.txtCCooler.TabIndex = 142
        '
        'txtModel
        '
        Me.txtModel.AcceptsReturn = True
        Me.txtModel.BackColor = System.Drawing.SystemColors.Window
        Me.txtModel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtModel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtModel.Location = New System.Drawing.Point(160, 88)
        Me.txtModel.MaxLength = 0
        Me.txtModel.Name = "txtModel"
        Me.txtModel.ReadOnly = True
        Me.txtModel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtModel.Size = New System.Drawing.Size(33, 20)
        Me.txtModel.TabIndex = 79
        '
        'txtOptTempComp
        '
        Me.txtOptTempComp.AcceptsReturn = True
        Me.txtOptTempComp.BackColor = System.Drawing.SystemColors.Window
        Me.txtOptTempComp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOptTempComp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptTempComp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOptTempComp.Location = New System.Drawing.Point(160, 112)
        Me.txtOptTempComp.MaxLength = 0
        Me.txtOptTempComp.Name = "txtOptTempComp"
        Me.txtOptTempComp.ReadOnly = True
        Me.txtOptTempComp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOptTempComp.Size = New System.Drawing.Size(33, 20)
        Me.txtOptTempComp.TabIndex = 78
        '
        'txtRefFailure
        '
        Me.txtRefFailure.AcceptsReturn = True
        Me.txtRefFailure.BackColor = System.Drawing.SystemColors.Window
        Me.txtRefFailure.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRefFailure.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRefFailure.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRefFailure.Location = New System.Drawing.Point(160, 136)
        Me.txtRefFailure.MaxLength = 0
        Me.txtRefFailure.Name = "txtRefFailure"
        Me.txtRefFailure.ReadOnly = True
        Me.txtRefFailure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRefFailure.Size = New System.Drawing.Size(33, 20)
        Me.txtRefFailure.TabIndex = 77
        '
        'txtOptSysZero
        '
        Me.txtOptSysZero.AcceptsReturn = True
        Me.txtOptSysZero.BackColor = System.Drawing.SystemColors.Window
        Me.txtOptSysZero.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOptSysZero.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptSysZero.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOptSysZero.Location = New System.Drawing.Point(160, 160)
        Me.txtOptSysZero.MaxLength = 0
        Me.txtOptSysZero.Name = "txtOptSysZero"
        Me.txtOptSysZero.ReadOnly = True
        Me.txtOptSysZero.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOptSysZero.Size = New System.Drawing.Size(33, 20)
        Me.txtOptSysZero.TabIndex = 76
        '
        'txtOptionCode
        '
        Me.txtOptionCode.AcceptsReturn = True
        Me.txtOptionCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtOptionCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOptionCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptionCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOptionCode.Location = New System.Drawing.Point(128, 24)
        Me.txtOptionCode.MaxLength = 0
        Me.txtOptionCode.Name = "txtOptionCode"
        Me.txtOptionCode.ReadOnly = True
        Me.txtOptionCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOptionCode.Size = New System.Drawing.Size(73, 20)
        Me.txtOptionCode.TabIndex = 75
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(32, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(41, 17)
        Me.Label4.TabIndex = 167
        Me.Label4.Text = "Date"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(32, 208)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(89, 17)
        Me.Label8.TabIndex = 145
        Me.Label8.Text = "Block Test"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(32, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(121, 17)
        Me.Label5.TabIndex = 144
        Me.Label5.Text = "Cross Cooler Test"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(32, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(41, 17)
        Me.Label9.TabIndex = 84
        Me.Label9.Text = "Model"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(32, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "System Zero"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(32, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(121, 17)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "Reference Failure"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(32, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(121, 17)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "Temp Compensation"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(32, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(73, 17)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "Option Code"
        '
        'Frame40
        '
        Me.Frame40.BackColor = System.Drawing.SystemColors.Control
        Me.Frame40.Controls.Add(Me.txtFlowNumDecimals)
        Me.Frame40.Controls.Add(Me.scrFlowNumDecimals)
        Me.Frame40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame40.Location = New System.Drawing.Point(296, 447)
        Me.Frame40.Name = "Frame40"
        Me.Frame40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame40.Size = New System.Drawing.Size(273, 41)
        Me.Frame40.TabIndex = 85
        Me.Frame40.TabStop = False
        Me.Frame40.Text = "Flow - Number of Decimals"
        '
        'txtFlowNumDecimals
        '
        Me.txtFlowNumDecimals.AcceptsReturn = True
        Me.txtFlowNumDecimals.BackColor = System.Drawing.SystemColors.Window
        Me.txtFlowNumDecimals.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFlowNumDecimals.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlowNumDecimals.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFlowNumDecimals.Location = New System.Drawing.Point(8, 16)
        Me.txtFlowNumDecimals.MaxLength = 0
        Me.txtFlowNumDecimals.Name = "txtFlowNumDecimals"
        Me.txtFlowNumDecimals.ReadOnly = True
        Me.txtFlowNumDecimals.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlowNumDecimals.Size = New System.Drawing.Size(73, 20)
        Me.txtFlowNumDecimals.TabIndex = 87
        '
        'scrFlowNumDecimals
        '
        Me.scrFlowNumDecimals.Cursor = System.Windows.Forms.Cursors.Default
        Me.scrFlowNumDecimals.Location = New System.Drawing.Point(104, 16)
        Me.scrFlowNumDecimals.Maximum = 29
        Me.scrFlowNumDecimals.Name = "scrFlowNumDecimals"
        Me.scrFlowNumDecimals.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scrFlowNumDecimals.Size = New System.Drawing.Size(161, 17)
        Me.scrFlowNumDecimals.SmallChange = 10
        Me.scrFlowNumDecimals.TabIndex = 86
        Me.scrFlowNumDecimals.TabStop = True
        '
        'Frame39
        '
        Me.Frame39.BackColor = System.Drawing.SystemColors.Control
        Me.Frame39.Controls.Add(Me.scrPresNumDecimals)
        Me.Frame39.Controls.Add(Me.txtPresNumDecimals)
        Me.Frame39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame39.Location = New System.Drawing.Point(296, 351)
        Me.Frame39.Name = "Frame39"
        Me.Frame39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame39.Size = New System.Drawing.Size(273, 41)
        Me.Frame39.TabIndex = 88
        Me.Frame39.TabStop = False
        Me.Frame39.Text = "Pressure - Number of Decimals"
        '
        'scrPresNumDecimals
        '
        Me.scrPresNumDecimals.Cursor = System.Windows.Forms.Cursors.Default
        Me.scrPresNumDecimals.Location = New System.Drawing.Point(104, 16)
        Me.scrPresNumDecimals.Maximum = 29
        Me.scrPresNumDecimals.Name = "scrPresNumDecimals"
        Me.scrPresNumDecimals.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scrPresNumDecimals.Size = New System.Drawing.Size(161, 17)
        Me.scrPresNumDecimals.SmallChange = 10
        Me.scrPresNumDecimals.TabIndex = 90
        Me.scrPresNumDecimals.TabStop = True
        '
        'txtPresNumDecimals
        '
        Me.txtPresNumDecimals.AcceptsReturn = True
        Me.txtPresNumDecimals.BackColor = System.Drawing.SystemColors.Window
        Me.txtPresNumDecimals.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPresNumDecimals.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPresNumDecimals.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPresNumDecimals.Location = New System.Drawing.Point(8, 16)
        Me.txtPresNumDecimals.MaxLength = 0
        Me.txtPresNumDecimals.Name = "txtPresNumDecimals"
        Me.txtPresNumDecimals.ReadOnly = True
        Me.txtPresNumDecimals.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPresNumDecimals.Size = New System.Drawing.Size(73, 20)
        Me.txtPresNumDecimals.TabIndex = 89
        '
        'Frame38
        '
        Me.Frame38.BackColor = System.Drawing.SystemColors.Control
        Me.Frame38.Controls.Add(Me.optPresPSI)
        Me.Frame38.Controls.Add(Me.txtPresEngUnits)
        Me.Frame38.Controls.Add(Me.optPresKPA)
        Me.Frame38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame38.Location = New System.Drawing.Point(296, 303)
        Me.Frame38.Name = "Frame38"
        Me.Frame38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame38.Size = New System.Drawing.Size(273, 41)
        Me.Frame38.TabIndex = 91
        Me.Frame38.TabStop = False
        Me.Frame38.Text = "Pressure - Engineering Units"
        '
        'optPresPSI
        '
        Me.optPresPSI.BackColor = System.Drawing.SystemColors.Control
        Me.optPresPSI.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPresPSI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPresPSI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPresPSI.Location = New System.Drawing.Point(104, 16)
        Me.optPresPSI.Name = "optPresPSI"
        Me.optPresPSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPresPSI.Size = New System.Drawing.Size(64, 17)
        Me.optPresPSI.TabIndex = 94
        Me.optPresPSI.TabStop = True
        Me.optPresPSI.Text = "PSI"
        Me.optPresPSI.UseVisualStyleBackColor = False
        '
        'txtPresEngUnits
        '
        Me.txtPresEngUnits.AcceptsReturn = True
        Me.txtPresEngUnits.BackColor = System.Drawing.SystemColors.Window
        Me.txtPresEngUnits.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPresEngUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPresEngUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPresEngUnits.Location = New System.Drawing.Point(8, 16)
        Me.txtPresEngUnits.MaxLength = 0
        Me.txtPresEngUnits.Name = "txtPresEngUnits"
        Me.txtPresEngUnits.ReadOnly = True
        Me.txtPresEngUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPresEngUnits.Size = New System.Drawing.Size(73, 20)
        Me.txtPresEngUnits.TabIndex = 93
        '
        'optPresKPA
        '
        Me.optPresKPA.BackColor = System.Drawing.SystemColors.Control
        Me.optPresKPA.Cursor = System.Windows.Forms.Cursors.Default
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()

    End Sub
#End Region
End Class
