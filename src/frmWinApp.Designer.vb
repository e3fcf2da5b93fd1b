Partial Class frmWinApp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConnect = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmbCOMPorts = New System.Windows.Forms.ToolStripComboBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.pnlSecretDoor = New System.Windows.Forms.Panel()
        Me.fraDebug = New System.Windows.Forms.GroupBox()
        Me.txtByte4 = New System.Windows.Forms.TextBox()
        Me.txtByte3 = New System.Windows.Forms.TextBox()
        Me.txtByte2 = New System.Windows.Forms.TextBox()
        Me.txtByte1 = New System.Windows.Forms.TextBox()
        Me.txtByte0 = New System.Windows.Forms.TextBox()
        Me.btnSendCommand = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.stsComAck = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblRevision = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grpPWM1 = New System.Windows.Forms.GroupBox()
        Me.chkPWM1 = New System.Windows.Forms.CheckBox()
        Me.lblDCPWM1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sldPWM1 = New System.Windows.Forms.TrackBar()
        Me.grpPWM2 = New System.Windows.Forms.GroupBox()
        Me.chkPWM2 = New System.Windows.Forms.CheckBox()
        Me.lblDCPWM2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sldPWM2 = New System.Windows.Forms.TrackBar()
        Me.grpPWM3 = New System.Windows.Forms.GroupBox()
        Me.chkPWM3 = New System.Windows.Forms.CheckBox()
        Me.lblDCPWM3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sldPWM3 = New System.Windows.Forms.TrackBar()
        Me.grpPWM4 = New System.Windows.Forms.GroupBox()
        Me.chkPWM4 = New System.Windows.Forms.CheckBox()
        Me.lblDCPWM4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sldPWM4 = New System.Windows.Forms.TrackBar()
        Me.chkDecayA = New System.Windows.Forms.CheckBox()
        Me.chknSLEEP = New System.Windows.Forms.CheckBox()
        Me.tabDRV8834 = New System.Windows.Forms.TabControl()
        Me.tabDualHBridge = New System.Windows.Forms.TabPage()
        Me.grpControlLines = New System.Windows.Forms.GroupBox()
        Me.chkDecayB = New System.Windows.Forms.CheckBox()
        Me.chkMode1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblCurrentB = New System.Windows.Forms.Label()
        Me.lblChoppingCurrentB = New System.Windows.Forms.Label()
        Me.lblVREFB = New System.Windows.Forms.Label()
        Me.trckVREFB = New System.Windows.Forms.TrackBar()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblCurrentA = New System.Windows.Forms.Label()
        Me.lblChoppingCurrentA = New System.Windows.Forms.Label()
        Me.lblVREFA = New System.Windows.Forms.Label()
        Me.trckVREFA = New System.Windows.Forms.TrackBar()
        Me.tabInternalMStep = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblCurrentA2 = New System.Windows.Forms.Label()
        Me.lblChoppingCurrentA2 = New System.Windows.Forms.Label()
        Me.lblVREFA2 = New System.Windows.Forms.Label()
        Me.trkVREFA2 = New System.Windows.Forms.TrackBar()
        Me.grpControlLines2 = New System.Windows.Forms.GroupBox()
        Me.cmbResolution = New System.Windows.Forms.ComboBox()
        Me.chkDECAYA2 = New System.Windows.Forms.CheckBox()
        Me.chkNSLEEP2 = New System.Windows.Forms.CheckBox()
        Me.chkDIR = New System.Windows.Forms.CheckBox()
        Me.chkNENABLE = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.numStoppingSpeed = New System.Windows.Forms.NumericUpDown()
        Me.btnMoveSteps = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numStepsToStop = New System.Windows.Forms.NumericUpDown()
        Me.numNumberSteps = New System.Windows.Forms.NumericUpDown()
        Me.numDesiredSpeed = New System.Windows.Forms.NumericUpDown()
        Me.numPPS = New System.Windows.Forms.TrackBar()
        Me.btnUpdateSpeed = New System.Windows.Forms.Button()
        Me.btnStartSteps = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Accela = New System.Windows.Forms.Label()
        Me.numStartingSpeed = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numAccelRate = New System.Windows.Forms.NumericUpDown()
        Me.tabExternalMStep = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.cmbResolution2 = New System.Windows.Forms.ComboBox()
        Me.chknSLEEP3 = New System.Windows.Forms.CheckBox()
        Me.chkDIR2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnMoveSteps2 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numStoppingSpeed2 = New System.Windows.Forms.NumericUpDown()
        Me.numStepsToStop2 = New System.Windows.Forms.NumericUpDown()
        Me.numNumberSteps2 = New System.Windows.Forms.NumericUpDown()
        Me.numDesiredSpeed2 = New System.Windows.Forms.NumericUpDown()
        Me.numPPS2 = New System.Windows.Forms.TrackBar()
        Me.btnUpdateSpeed2 = New System.Windows.Forms.Button()
        Me.btnStartSteps2 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numStartingSpeed2 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.numAccelRate2 = New System.Windows.Forms.NumericUpDown()
        Me.chkConfig = New System.Windows.Forms.CheckBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.fraDebug.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.grpPWM1.SuspendLayout()
        CType(Me.sldPWM1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPWM2.SuspendLayout()
        CType(Me.sldPWM2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPWM3.SuspendLayout()
        CType(Me.sldPWM3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPWM4.SuspendLayout()
        CType(Me.sldPWM4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDRV8834.SuspendLayout()
        Me.tabDualHBridge.SuspendLayout()
        Me.grpControlLines.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.trckVREFB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.trckVREFA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabInternalMStep.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.trkVREFA2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpControlLines2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.numStoppingSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStepsToStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNumberSteps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesiredSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStartingSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAccelRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabExternalMStep.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.numStoppingSpeed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStepsToStop2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNumberSteps2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesiredSpeed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPPS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStartingSpeed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAccelRate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.mnuConnect, Me.cmbCOMPorts})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(917, 25)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 21)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'mnuConnect
        '
        Me.mnuConnect.Name = "mnuConnect"
        Me.mnuConnect.Size = New System.Drawing.Size(59, 21)
        Me.mnuConnect.Text = "Connect"
        '
        'cmbCOMPorts
        '
        Me.cmbCOMPorts.Name = "cmbCOMPorts"
        Me.cmbCOMPorts.Size = New System.Drawing.Size(121, 21)
        '
        'SerialPort1
        '
        Me.SerialPort1.ReadTimeout = 100
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Location = New System.Drawing.Point(5, 27)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Black
        Me.SplitContainer1.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblTitle)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnlSecretDoor)
        Me.SplitContainer1.Panel2.Controls.Add(Me.fraDebug)
        Me.SplitContainer1.Size = New System.Drawing.Size(900, 51)
        Me.SplitContainer1.SplitterDistance = 246
        Me.SplitContainer1.TabIndex = 7
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(8, 15)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(206, 25)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "DRV8834 Win App"
        '
        'pnlSecretDoor
        '
        Me.pnlSecretDoor.Location = New System.Drawing.Point(628, 35)
        Me.pnlSecretDoor.Name = "pnlSecretDoor"
        Me.pnlSecretDoor.Size = New System.Drawing.Size(22, 16)
        Me.pnlSecretDoor.TabIndex = 7
        '
        'fraDebug
        '
        Me.fraDebug.Controls.Add(Me.txtByte4)
        Me.fraDebug.Controls.Add(Me.txtByte3)
        Me.fraDebug.Controls.Add(Me.txtByte2)
        Me.fraDebug.Controls.Add(Me.txtByte1)
        Me.fraDebug.Controls.Add(Me.txtByte0)
        Me.fraDebug.Controls.Add(Me.btnSendCommand)
        Me.fraDebug.Location = New System.Drawing.Point(350, 0)
        Me.fraDebug.Name = "fraDebug"
        Me.fraDebug.Size = New System.Drawing.Size(272, 48)
        Me.fraDebug.TabIndex = 5
        Me.fraDebug.TabStop = False
        Me.fraDebug.Text = "Debug"
        Me.fraDebug.Visible = False
        '
        'txtByte4
        '
        Me.txtByte4.Location = New System.Drawing.Point(153, 19)
        Me.txtByte4.Name = "txtByte4"
        Me.txtByte4.Size = New System.Drawing.Size(28, 20)
        Me.txtByte4.TabIndex = 11
        Me.txtByte4.Text = "4"
        '
        'txtByte3
        '
        Me.txtByte3.Location = New System.Drawing.Point(119, 19)
        Me.txtByte3.Name = "txtByte3"
        Me.txtByte3.Size = New System.Drawing.Size(28, 20)
        Me.txtByte3.TabIndex = 10
        Me.txtByte3.Text = "3"
        '
        'txtByte2
        '
        Me.txtByte2.Location = New System.Drawing.Point(85, 19)
        Me.txtByte2.Name = "txtByte2"
        Me.txtByte2.Size = New System.Drawing.Size(28, 20)
        Me.txtByte2.TabIndex = 9
        Me.txtByte2.Text = "2"
        '
        'txtByte1
        '
        Me.txtByte1.Location = New System.Drawing.Point(51, 19)
        Me.txtByte1.Name = "txtByte1"
        Me.txtByte1.Size = New System.Drawing.Size(28, 20)
        Me.txtByte1.TabIndex = 8
        Me.txtByte1.Text = "1"
        '
        'txtByte0
        '
        Me.txtByte0.Location = New System.Drawing.Point(17, 19)
        Me.txtByte0.Name = "txtByte0"
        Me.txtByte0.Size = New System.Drawing.Size(28, 20)
        Me.txtByte0.TabIndex = 7
        Me.txtByte0.Text = "0"
        '
        'btnSendCommand
        '
        Me.btnSendCommand.Location = New System.Drawing.Point(193, 19)
        Me.btnSendCommand.Name = "btnSendCommand"
        Me.btnSendCommand.Size = New System.Drawing.Size(62, 20)
        Me.btnSendCommand.TabIndex = 6
        Me.btnSendCommand.Text = "SEND"
        Me.btnSendCommand.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stsComAck, Me.lblRevision})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 635)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(917, 22)
        Me.StatusStrip1.TabIndex = 9
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'stsComAck
        '
        Me.stsComAck.Name = "stsComAck"
        Me.stsComAck.Size = New System.Drawing.Size(24, 17)
        Me.stsComAck.Text = " - - "
        '
        'lblRevision
        '
        Me.lblRevision.Name = "lblRevision"
        Me.lblRevision.Size = New System.Drawing.Size(119, 17)
        Me.lblRevision.Text = "Rev 0p2 March 9, 2012"
        '
        'grpPWM1
        '
        Me.grpPWM1.Controls.Add(Me.chkPWM1)
        Me.grpPWM1.Controls.Add(Me.lblDCPWM1)
        Me.grpPWM1.Controls.Add(Me.Label2)
        Me.grpPWM1.Controls.Add(Me.Label1)
        Me.grpPWM1.Controls.Add(Me.sldPWM1)
        Me.grpPWM1.Location = New System.Drawing.Point(6, 14)
        Me.grpPWM1.Name = "grpPWM1"
        Me.grpPWM1.Size = New System.Drawing.Size(519, 112)
        Me.grpPWM1.TabIndex = 29
        Me.grpPWM1.TabStop = False
        Me.grpPWM1.Text = "ENABLE A PWM"
        '
        'chkPWM1
        '
        Me.chkPWM1.AutoSize = True
        Me.chkPWM1.Location = New System.Drawing.Point(67, 86)
        Me.chkPWM1.Name = "chkPWM1"
        Me.chkPWM1.Size = New System.Drawing.Size(78, 17)
        Me.chkPWM1.TabIndex = 1
        Me.chkPWM1.Text = "ENABLE A"
        Me.chkPWM1.UseVisualStyleBackColor = True
        '
        'lblDCPWM1
        '
        Me.lblDCPWM1.AutoSize = True
        Me.lblDCPWM1.Location = New System.Drawing.Point(231, 67)
        Me.lblDCPWM1.Name = "lblDCPWM1"
        Me.lblDCPWM1.Size = New System.Drawing.Size(84, 13)
        Me.lblDCPWM1.TabIndex = 1
        Me.lblDCPWM1.Text = "Duty Cycle = 0%"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(474, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "100%"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "0%"
        '
        'sldPWM1
        '
        Me.sldPWM1.LargeChange = 8
        Me.sldPWM1.Location = New System.Drawing.Point(33, 19)
        Me.sldPWM1.Maximum = 255
        Me.sldPWM1.Name = "sldPWM1"
        Me.sldPWM1.Size = New System.Drawing.Size(453, 45)
        Me.sldPWM1.TabIndex = 0
        Me.sldPWM1.TickFrequency = 8
        '
        'grpPWM2
        '
        Me.grpPWM2.Controls.Add(Me.chkPWM2)
        Me.grpPWM2.Controls.Add(Me.lblDCPWM2)
        Me.grpPWM2.Controls.Add(Me.Label4)
        Me.grpPWM2.Controls.Add(Me.Label5)
        Me.grpPWM2.Controls.Add(Me.sldPWM2)
        Me.grpPWM2.Location = New System.Drawing.Point(6, 132)
        Me.grpPWM2.Name = "grpPWM2"
        Me.grpPWM2.Size = New System.Drawing.Size(519, 112)
        Me.grpPWM2.TabIndex = 29
        Me.grpPWM2.TabStop = False
        Me.grpPWM2.Text = "PHASE A PWM"
        '
        'chkPWM2
        '
        Me.chkPWM2.AutoSize = True
        Me.chkPWM2.Location = New System.Drawing.Point(67, 89)
        Me.chkPWM2.Name = "chkPWM2"
        Me.chkPWM2.Size = New System.Drawing.Size(72, 17)
        Me.chkPWM2.TabIndex = 2
        Me.chkPWM2.Text = "PHASE A"
        Me.chkPWM2.UseVisualStyleBackColor = True
        '
        'lblDCPWM2
        '
        Me.lblDCPWM2.AutoSize = True
        Me.lblDCPWM2.Location = New System.Drawing.Point(231, 67)
        Me.lblDCPWM2.Name = "lblDCPWM2"
        Me.lblDCPWM2.Size = New System.Drawing.Size(84, 13)
        Me.lblDCPWM2.TabIndex = 1
        Me.lblDCPWM2.Text = "Duty Cycle = 0%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(474, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "100%"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "0%"
        '
        'sldPWM2
        '
        Me.sldPWM2.LargeChange = 8
        Me.sldPWM2.Location = New System.Drawing.Point(33, 19)
        Me.sldPWM2.Maximum = 255
        Me.sldPWM2.Name = "sldPWM2"
        Me.sldPWM2.Size = New System.Drawing.Size(453, 45)
        Me.sldPWM2.TabIndex = 0
        Me.sldPWM2.TickFrequency = 8
        '
        'grpPWM3
        '
        Me.grpPWM3.Controls.Add(Me.chkPWM3)
        Me.grpPWM3.Controls.Add(Me.lblDCPWM3)
        Me.grpPWM3.Controls.Add(Me.Label7)
        Me.grpPWM3.Controls.Add(Me.Label8)
        Me.grpPWM3.Controls.Add(Me.sldPWM3)
        Me.grpPWM3.Location = New System.Drawing.Point(6, 250)
        Me.grpPWM3.Name = "grpPWM3"
        Me.grpPWM3.Size = New System.Drawing.Size(519, 112)
        Me.grpPWM3.TabIndex = 29
        Me.grpPWM3.TabStop = False
        Me.grpPWM3.Text = "ENABLE B PWM"
        '
        'chkPWM3
        '
        Me.chkPWM3.AutoSize = True
        Me.chkPWM3.Location = New System.Drawing.Point(67, 89)
        Me.chkPWM3.Name = "chkPWM3"
        Me.chkPWM3.Size = New System.Drawing.Size(78, 17)
        Me.chkPWM3.TabIndex = 3
        Me.chkPWM3.Text = "ENABLE B"
        Me.chkPWM3.UseVisualStyleBackColor = True
        '
        'lblDCPWM3
        '
        Me.lblDCPWM3.AutoSize = True
        Me.lblDCPWM3.Location = New System.Drawing.Point(231, 67)
        Me.lblDCPWM3.Name = "lblDCPWM3"
        Me.lblDCPWM3.Size = New System.Drawing.Size(84, 13)
        Me.lblDCPWM3.TabIndex = 1
        Me.lblDCPWM3.Text = "Duty Cycle = 0%"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(474, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "100%"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "0%"
        '
        'sldPWM3
        '
        Me.sldPWM3.LargeChange = 8
        Me.sldPWM3.Location = New System.Drawing.Point(33, 19)
        Me.sldPWM3.Maximum = 255
        Me.sldPWM3.Name = "sldPWM3"
        Me.sldPWM3.Size = New System.Drawing.Size(453, 45)
        Me.sldPWM3.TabIndex = 0
        Me.sldPWM3.TickFrequency = 8
        '
        'grpPWM4
        '
        Me.grpPWM4.Controls.Add(Me.chkPWM4)
        Me.grpPWM4.Controls.Add(Me.lblDCPWM4)
        Me.grpPWM4.Controls.Add(Me.Label10)
        Me.grpPWM4.Controls.Add(Me.Label11)
        Me.grpPWM4.Controls.Add(Me.sldPWM4)
        Me.grpPWM4.Location = New System.Drawing.Point(6, 368)
        Me.grpPWM4.Name = "grpPWM4"
        Me.grpPWM4.Size = New System.Drawing.Size(519, 112)
        Me.grpPWM4.TabIndex = 29
        Me.grpPWM4.TabStop = False
        Me.grpPWM4.Text = "PHASE B PWM"
        '
        'chkPWM4
        '
        Me.chkPWM4.AutoSize = True
        Me.chkPWM4.Location = New System.Drawing.Point(67, 89)
        Me.chkPWM4.Name = "chkPWM4"
        Me.chkPWM4.Size = New System.Drawing.Size(72, 17)
        Me.chkPWM4.TabIndex = 4
        Me.chkPWM4.Text = "PHASE B"
        Me.chkPWM4.UseVisualStyleBackColor = True
        '
        'lblDCPWM4
        '
        Me.lblDCPWM4.AutoSize = True
        Me.lblDCPWM4.Location = New System.Drawing.Point(231, 67)
        Me.lblDCPWM4.Name = "lblDCPWM4"
        Me.lblDCPWM4.Size = New System.Drawing.Size(84, 13)
        Me.lblDCPWM4.TabIndex = 1
        Me.lblDCPWM4.Text = "Duty Cycle = 0%"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(474, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "100%"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "0%"
        '
        'sldPWM4
        '
        Me.sldPWM4.LargeChange = 8
        Me.sldPWM4.Location = New System.Drawing.Point(33, 19)
        Me.sldPWM4.Maximum = 255
        Me.sldPWM4.Name = "sldPWM4"
        Me.sldPWM4.Size = New System.Drawing.Size(453, 45)
        Me.sldPWM4.TabIndex = 0
        Me.sldPWM4.TickFrequency = 8
        '
        'chkDecayA
        '
        Me.chkDecayA.AutoSize = True
        Me.chkDecayA.Location = New System.Drawing.Point(16, 42)
        Me.chkDecayA.Name = "chkDecayA"
        Me.chkDecayA.Size = New System.Drawing.Size(67, 17)
        Me.chkDecayA.TabIndex = 30
        Me.chkDecayA.Text = "Decay A"
        Me.chkDecayA.UseVisualStyleBackColor = True
        '
        'chknSLEEP
        '
        Me.chknSLEEP.AutoSize = True
        Me.chknSLEEP.Location = New System.Drawing.Point(16, 19)
        Me.chknSLEEP.Name = "chknSLEEP"
        Me.chknSLEEP.Size = New System.Drawing.Size(66, 17)
        Me.chknSLEEP.TabIndex = 30
        Me.chknSLEEP.Text = "nSLEEP"
        Me.chknSLEEP.UseVisualStyleBackColor = True
        '
        'tabDRV8834
        '
        Me.tabDRV8834.Controls.Add(Me.tabDualHBridge)
        Me.tabDRV8834.Controls.Add(Me.tabInternalMStep)
        Me.tabDRV8834.Controls.Add(Me.tabExternalMStep)
        Me.tabDRV8834.Location = New System.Drawing.Point(12, 92)
        Me.tabDRV8834.Name = "tabDRV8834"
        Me.tabDRV8834.SelectedIndex = 0
        Me.tabDRV8834.Size = New System.Drawing.Size(893, 521)
        Me.tabDRV8834.TabIndex = 30
        '
        'tabDualHBridge
        '
        Me.tabDualHBridge.BackColor = System.Drawing.SystemColors.Control
        Me.tabDualHBridge.Controls.Add(Me.grpControlLines)
        Me.tabDualHBridge.Controls.Add(Me.GroupBox1)
        Me.tabDualHBridge.Controls.Add(Me.GroupBox6)
        Me.tabDualHBridge.Controls.Add(Me.grpPWM4)
        Me.tabDualHBridge.Controls.Add(Me.grpPWM1)
        Me.tabDualHBridge.Controls.Add(Me.grpPWM3)
        Me.tabDualHBridge.Controls.Add(Me.grpPWM2)
        Me.tabDualHBridge.Location = New System.Drawing.Point(4, 22)
        Me.tabDualHBridge.Name = "tabDualHBridge"
        Me.tabDualHBridge.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDualHBridge.Size = New System.Drawing.Size(885, 495)
        Me.tabDualHBridge.TabIndex = 0
        Me.tabDualHBridge.Text = "Dual H Bridge Control"
        '
        'grpControlLines
        '
        Me.grpControlLines.Controls.Add(Me.chknSLEEP)
        Me.grpControlLines.Controls.Add(Me.chkDecayA)
        Me.grpControlLines.Controls.Add(Me.chkDecayB)
        Me.grpControlLines.Controls.Add(Me.chkMode1)
        Me.grpControlLines.Location = New System.Drawing.Point(533, 14)
        Me.grpControlLines.Name = "grpControlLines"
        Me.grpControlLines.Size = New System.Drawing.Size(242, 112)
        Me.grpControlLines.TabIndex = 32
        Me.grpControlLines.TabStop = False
        Me.grpControlLines.Text = "Dual H Bridge Control Lines"
        '
        'chkDecayB
        '
        Me.chkDecayB.AutoSize = True
        Me.chkDecayB.Location = New System.Drawing.Point(16, 65)
        Me.chkDecayB.Name = "chkDecayB"
        Me.chkDecayB.Size = New System.Drawing.Size(67, 17)
        Me.chkDecayB.TabIndex = 30
        Me.chkDecayB.Text = "Decay B"
        Me.chkDecayB.UseVisualStyleBackColor = True
        '
        'chkMode1
        '
        Me.chkMode1.AutoSize = True
        Me.chkMode1.Location = New System.Drawing.Point(16, 86)
        Me.chkMode1.Name = "chkMode1"
        Me.chkMode1.Size = New System.Drawing.Size(62, 17)
        Me.chkMode1.TabIndex = 30
        Me.chkMode1.Text = "Mode 1"
        Me.chkMode1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblCurrentB)
        Me.GroupBox1.Controls.Add(Me.lblChoppingCurrentB)
        Me.GroupBox1.Controls.Add(Me.lblVREFB)
        Me.GroupBox1.Controls.Add(Me.trckVREFB)
        Me.GroupBox1.Location = New System.Drawing.Point(531, 327)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(244, 153)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Current Control VREF B"
        '
        'lblCurrentB
        '
        Me.lblCurrentB.AutoSize = True
        Me.lblCurrentB.Location = New System.Drawing.Point(160, 92)
        Me.lblCurrentB.Name = "lblCurrentB"
        Me.lblCurrentB.Size = New System.Drawing.Size(69, 13)
        Me.lblCurrentB.TabIndex = 6
        Me.lblCurrentB.Text = "ITRIP B (mA)"
        '
        'lblChoppingCurrentB
        '
        Me.lblChoppingCurrentB.AutoSize = True
        Me.lblChoppingCurrentB.BackColor = System.Drawing.Color.Black
        Me.lblChoppingCurrentB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblChoppingCurrentB.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChoppingCurrentB.ForeColor = System.Drawing.Color.Chartreuse
        Me.lblChoppingCurrentB.Location = New System.Drawing.Point(16, 78)
        Me.lblChoppingCurrentB.Name = "lblChoppingCurrentB"
        Me.lblChoppingCurrentB.Size = New System.Drawing.Size(84, 33)
        Me.lblChoppingCurrentB.TabIndex = 5
        Me.lblChoppingCurrentB.Text = "00.00"
        '
        'lblVREFB
        '
        Me.lblVREFB.AutoSize = True
        Me.lblVREFB.Location = New System.Drawing.Point(92, 17)
        Me.lblVREFB.Name = "lblVREFB"
        Me.lblVREFB.Size = New System.Drawing.Size(64, 13)
        Me.lblVREFB.TabIndex = 2
        Me.lblVREFB.Text = "VREFB= 0V"
        '
        'trckVREFB
        '
        Me.trckVREFB.Location = New System.Drawing.Point(6, 27)
        Me.trckVREFB.Maximum = 4095
        Me.trckVREFB.Name = "trckVREFB"
        Me.trckVREFB.Size = New System.Drawing.Size(220, 45)
        Me.trckVREFB.TabIndex = 1
        Me.trckVREFB.TickFrequency = 100
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblCurrentA)
        Me.GroupBox6.Controls.Add(Me.lblChoppingCurrentA)
        Me.GroupBox6.Controls.Add(Me.lblVREFA)
        Me.GroupBox6.Controls.Add(Me.trckVREFA)
        Me.GroupBox6.Location = New System.Drawing.Point(531, 132)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(244, 153)
        Me.GroupBox6.TabIndex = 31
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Current Control VREF A"
        '
        'lblCurrentA
        '
        Me.lblCurrentA.AutoSize = True
        Me.lblCurrentA.Location = New System.Drawing.Point(160, 89)
        Me.lblCurrentA.Name = "lblCurrentA"
        Me.lblCurrentA.Size = New System.Drawing.Size(69, 13)
        Me.lblCurrentA.TabIndex = 6
        Me.lblCurrentA.Text = "ITRIP A (mA)"
        '
        'lblChoppingCurrentA
        '
        Me.lblChoppingCurrentA.AutoSize = True
        Me.lblChoppingCurrentA.BackColor = System.Drawing.Color.Black
        Me.lblChoppingCurrentA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblChoppingCurrentA.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChoppingCurrentA.ForeColor = System.Drawing.Color.Chartreuse
        Me.lblChoppingCurrentA.Location = New System.Drawing.Point(16, 78)
        Me.lblChoppingCurrentA.Name = "lblChoppingCurrentA"
        Me.lblChoppingCurrentA.Size = New System.Drawing.Size(84, 33)
        Me.lblChoppingCurrentA.TabIndex = 5
        Me.lblChoppingCurrentA.Text = "00.00"
        '
        'lblVREFA
        '
        Me.lblVREFA.AutoSize = True
        Me.lblVREFA.Location = New System.Drawing.Point(92, 17)
        Me.lblVREFA.Name = "lblVREFA"
        Me.lblVREFA.Size = New System.Drawing.Size(64, 13)
        Me.lblVREFA.TabIndex = 2
        Me.lblVREFA.Text = "VREFA= 0V"
        '
        'trckVREFA
        '
        Me.trckVREFA.Location = New System.Drawing.Point(6, 27)
        Me.trckVREFA.Maximum = 4095
        Me.trckVREFA.Name = "trckVREFA"
        Me.trckVREFA.Size = New System.Drawing.Size(220, 45)
        Me.trckVREFA.TabIndex = 1
        Me.trckVREFA.TickFrequency = 100
        '
        'tabInternalMStep
        '
        Me.tabInternalMStep.BackColor = System.Drawing.SystemColors.Control
        Me.tabInternalMStep.Controls.Add(Me.GroupBox2)
        Me.tabInternalMStep.Controls.Add(Me.grpControlLines2)
        Me.tabInternalMStep.Controls.Add(Me.GroupBox4)
        Me.tabInternalMStep.Location = New System.Drawing.Point(4, 22)
        Me.tabInternalMStep.Name = "tabInternalMStep"
        Me.tabInternalMStep.Padding = New System.Windows.Forms.Padding(3)
        Me.tabInternalMStep.Size = New System.Drawing.Size(885, 495)
        Me.tabInternalMStep.TabIndex = 1
        Me.tabInternalMStep.Text = "Internal Microstepper Control"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblCurrentA2)
        Me.GroupBox2.Controls.Add(Me.lblChoppingCurrentA2)
        Me.GroupBox2.Controls.Add(Me.lblVREFA2)
        Me.GroupBox2.Controls.Add(Me.trkVREFA2)
        Me.GroupBox2.Location = New System.Drawing.Point(518, 236)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(252, 153)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Current Control VREF A"
        '
        'lblCurrentA2
        '
        Me.lblCurrentA2.AutoSize = True
        Me.lblCurrentA2.Location = New System.Drawing.Point(160, 89)
        Me.lblCurrentA2.Name = "lblCurrentA2"
        Me.lblCurrentA2.Size = New System.Drawing.Size(69, 13)
        Me.lblCurrentA2.TabIndex = 6
        Me.lblCurrentA2.Text = "ITRIP A (mA)"
        '
        'lblChoppingCurrentA2
        '
        Me.lblChoppingCurrentA2.AutoSize = True
        Me.lblChoppingCurrentA2.BackColor = System.Drawing.Color.Black
        Me.lblChoppingCurrentA2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblChoppingCurrentA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChoppingCurrentA2.ForeColor = System.Drawing.Color.Chartreuse
        Me.lblChoppingCurrentA2.Location = New System.Drawing.Point(16, 78)
        Me.lblChoppingCurrentA2.Name = "lblChoppingCurrentA2"
        Me.lblChoppingCurrentA2.Size = New System.Drawing.Size(84, 33)
        Me.lblChoppingCurrentA2.TabIndex = 5
        Me.lblChoppingCurrentA2.Text = "00.00"
        '
        'lblVREFA2
        '
        Me.lblVREFA2.AutoSize = True
        Me.lblVREFA2.Location = New System.Drawing.Point(92, 17)
        Me.lblVREFA2.Name = "lblVREFA2"
        Me.lblVREFA2.Size = New System.Drawing.Size(64, 13)
        Me.lblVREFA2.TabIndex = 2
        Me.lblVREFA2.Text = "VREFA= 0V"
        '
        'trkVREFA2
        '
        Me.trkVREFA2.Location = New System.Drawing.Point(6, 27)
        Me.trkVREFA2.Maximum = 4095
        Me.trkVREFA2.Name = "trkVREFA2"
        Me.trkVREFA2.Size = New System.Drawing.Size(220, 45)
        Me.trkVREFA2.TabIndex = 1
        Me.trkVREFA2.TickFrequency = 100
        '
        'grpControlLines2
        '
        Me.grpControlLines2.Controls.Add(Me.cmbResolution)
        Me.grpControlLines2.Controls.Add(Me.chkDECAYA2)
        Me.grpControlLines2.Controls.Add(Me.chkNSLEEP2)
        Me.grpControlLines2.Controls.Add(Me.chkDIR)
        Me.grpControlLines2.Controls.Add(Me.chkNENABLE)
        Me.grpControlLines2.Location = New System.Drawing.Point(518, 16)
        Me.grpControlLines2.Name = "grpControlLines2"
        Me.grpControlLines2.Size = New System.Drawing.Size(252, 182)
        Me.grpControlLines2.TabIndex = 23
        Me.grpControlLines2.TabStop = False
        Me.grpControlLines2.Text = "Internal Indexer Control Lines"
        '
        'cmbResolution
        '
        Me.cmbResolution.FormattingEnabled = True
        Me.cmbResolution.Items.AddRange(New Object() {"Full Step", "Half Step", "Quad Step", "Eight Step", "16th Step", "32th Step"})
        Me.cmbResolution.Location = New System.Drawing.Point(34, 134)
        Me.cmbResolution.Name = "cmbResolution"
        Me.cmbResolution.Size = New System.Drawing.Size(183, 21)
        Me.cmbResolution.TabIndex = 23
        '
        'chkDECAYA2
        '
        Me.chkDECAYA2.AutoSize = True
        Me.chkDECAYA2.Location = New System.Drawing.Point(35, 101)
        Me.chkDECAYA2.Name = "chkDECAYA2"
        Me.chkDECAYA2.Size = New System.Drawing.Size(72, 17)
        Me.chkDECAYA2.TabIndex = 22
        Me.chkDECAYA2.Text = "DECAY A"
        Me.chkDECAYA2.UseVisualStyleBackColor = True
        '
        'chkNSLEEP2
        '
        Me.chkNSLEEP2.AutoSize = True
        Me.chkNSLEEP2.Location = New System.Drawing.Point(35, 32)
        Me.chkNSLEEP2.Name = "chkNSLEEP2"
        Me.chkNSLEEP2.Size = New System.Drawing.Size(66, 17)
        Me.chkNSLEEP2.TabIndex = 22
        Me.chkNSLEEP2.Text = "nSLEEP"
        Me.chkNSLEEP2.UseVisualStyleBackColor = True
        '
        'chkDIR
        '
        Me.chkDIR.AutoSize = True
        Me.chkDIR.Location = New System.Drawing.Point(35, 78)
        Me.chkDIR.Name = "chkDIR"
        Me.chkDIR.Size = New System.Drawing.Size(45, 17)
        Me.chkDIR.TabIndex = 22
        Me.chkDIR.Text = "DIR"
        Me.chkDIR.UseVisualStyleBackColor = True
        '
        'chkNENABLE
        '
        Me.chkNENABLE.AutoSize = True
        Me.chkNENABLE.Location = New System.Drawing.Point(35, 55)
        Me.chkNENABLE.Name = "chkNENABLE"
        Me.chkNENABLE.Size = New System.Drawing.Size(74, 17)
        Me.chkNENABLE.TabIndex = 22
        Me.chkNENABLE.Text = "nENABLE"
        Me.chkNENABLE.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.numStoppingSpeed)
        Me.GroupBox4.Controls.Add(Me.btnMoveSteps)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.PictureBox23)
        Me.GroupBox4.Controls.Add(Me.numStepsToStop)
        Me.GroupBox4.Controls.Add(Me.numNumberSteps)
        Me.GroupBox4.Controls.Add(Me.numDesiredSpeed)
        Me.GroupBox4.Controls.Add(Me.numPPS)
        Me.GroupBox4.Controls.Add(Me.btnUpdateSpeed)
        Me.GroupBox4.Controls.Add(Me.btnStartSteps)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Accela)
        Me.GroupBox4.Controls.Add(Me.numStartingSpeed)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.numAccelRate)
        Me.GroupBox4.Location = New System.Drawing.Point(18, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(494, 373)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Motion Control"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(302, 276)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(93, 13)
        Me.Label18.TabIndex = 24
        Me.Label18.Tag = ""
        Me.Label18.Text = "Stop Speed (PPS)"
        '
        'numStoppingSpeed
        '
        Me.numStoppingSpeed.Location = New System.Drawing.Point(228, 269)
        Me.numStoppingSpeed.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numStoppingSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numStoppingSpeed.Name = "numStoppingSpeed"
        Me.numStoppingSpeed.Size = New System.Drawing.Size(66, 20)
        Me.numStoppingSpeed.TabIndex = 23
        Me.numStoppingSpeed.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'btnMoveSteps
        '
        Me.btnMoveSteps.Location = New System.Drawing.Point(275, 308)
        Me.btnMoveSteps.Name = "btnMoveSteps"
        Me.btnMoveSteps.Size = New System.Drawing.Size(126, 23)
        Me.btnMoveSteps.TabIndex = 0
        Me.btnMoveSteps.Text = "Move Steps"
        Me.btnMoveSteps.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(302, 245)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(132, 13)
        Me.Label49.TabIndex = 22
        Me.Label49.Tag = ""
        Me.Label49.Text = "Steps To Stop  (1 - 65536)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(300, 211)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 13)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "# of Steps (1 - 65536)"
        '
        'numStepsToStop
        '
        Me.numStepsToStop.Location = New System.Drawing.Point(228, 238)
        Me.numStepsToStop.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numStepsToStop.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numStepsToStop.Name = "numStepsToStop"
        Me.numStepsToStop.Size = New System.Drawing.Size(66, 20)
        Me.numStepsToStop.TabIndex = 20
        Me.numStepsToStop.Value = New Decimal(New Integer() {800, 0, 0, 0})
        '
        'numNumberSteps
        '
        Me.numNumberSteps.Location = New System.Drawing.Point(228, 204)
        Me.numNumberSteps.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numNumberSteps.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numNumberSteps.Name = "numNumberSteps"
        Me.numNumberSteps.Size = New System.Drawing.Size(66, 20)
        Me.numNumberSteps.TabIndex = 20
        Me.numNumberSteps.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numPPS.Maximum = 32000
        Me.numPPS.Minimum = 61
        '
        'numDesiredSpeed
        '
        Me.numDesiredSpeed.Location = New System.Drawing.Point(18, 238)
        Me.numDesiredSpeed.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numDesiredSpeed.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numDesiredSpeed.Name = "numDesiredSpeed"
        Me.numDesiredSpeed.Size = New System.Drawing.Size(67, 20)
        Me.numDesiredSpeed.TabIndex = 21
        Me.numDesiredSpeed.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'numPPS
        '
        Me.numPPS.LargeChange = 100
        Me.numPPS.Location = New System.Drawing.Point(16, 21)
        Me.numPPS.Name = "numPPS"
        Me.numPPS.Size = New System.Drawing.Size(442, 45)
        Me.numPPS.TabIndex = 3
        Me.numPPS.TickFrequency = 200
        Me.numPPS.Value = 61
        '
        'btnUpdateSpeed
        '
        Me.btnUpdateSpeed.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnUpdateSpeed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdateSpeed.Enabled = False
        Me.btnUpdateSpeed.Location = New System.Drawing.Point(153, 311)
        Me.btnUpdateSpeed.Name = "btnUpdateSpeed"
        Me.btnUpdateSpeed.Size = New System.Drawing.Size(85, 23)
        Me.btnUpdateSpeed.TabIndex = 19
        Me.btnUpdateSpeed.Text = "Update Speed"
        Me.btnUpdateSpeed.UseVisualStyleBackColor = True
        '
        'btnStartSteps
        '
        Me.btnStartSteps.AutoSize = True
        Me.btnStartSteps.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnStartSteps.Location = New System.Drawing.Point(16, 311)
        Me.btnStartSteps.Name = "btnStartSteps"
        Me.btnStartSteps.Size = New System.Drawing.Size(69, 23)
        Me.btnStartSteps.TabIndex = 18
        Me.btnStartSteps.Text = "Start Steps"
        Me.btnStartSteps.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(89, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Starting Speed (PPS)"
        '
        'Accela
        '
        Me.Accela.AutoSize = True
        Me.Accela.Location = New System.Drawing.Point(89, 276)
        Me.Accela.Name = "Accela"
        Me.Accela.Size = New System.Drawing.Size(104, 13)
        Me.Accela.TabIndex = 1
        Me.Accela.Text = "Accel Rate (PPSPS)"
        '
        'numStartingSpeed
        '
        Me.numStartingSpeed.Location = New System.Drawing.Point(17, 204)
        Me.numStartingSpeed.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numStartingSpeed.Minimum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.numStartingSpeed.Name = "numStartingSpeed"
        Me.numStartingSpeed.Size = New System.Drawing.Size(66, 20)
        Me.numStartingSpeed.TabIndex = 17
        Me.numStartingSpeed.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(89, 245)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Target Speed (PPS)"
        '
        'numAccelRate
        '
        Me.numAccelRate.Location = New System.Drawing.Point(18, 269)
        Me.numAccelRate.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelRate.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAccelRate.Name = "numAccelRate"
        Me.numAccelRate.Size = New System.Drawing.Size(66, 20)
        Me.numAccelRate.TabIndex = 16
        Me.numAccelRate.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'tabExternalMStep
        '
        Me.tabExternalMStep.BackColor = System.Drawing.SystemColors.Control
        Me.tabExternalMStep.Controls.Add(Me.GroupBox7)
        Me.tabExternalMStep.Controls.Add(Me.GroupBox3)
        Me.tabExternalMStep.Location = New System.Drawing.Point(4, 22)
        Me.tabExternalMStep.Name = "tabExternalMStep"
        Me.tabExternalMStep.Padding = New System.Windows.Forms.Padding(3)
        Me.tabExternalMStep.Size = New System.Drawing.Size(885, 495)
        Me.tabExternalMStep.TabIndex = 2
        Me.tabExternalMStep.Text = "External Microstepper Control"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cmbResolution2)
        Me.GroupBox7.Controls.Add(Me.chknSLEEP3)
        Me.GroupBox7.Controls.Add(Me.chkDIR2)
        Me.GroupBox7.Location = New System.Drawing.Point(518, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(252, 182)
        Me.GroupBox7.TabIndex = 33
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Internal Indexer Control Lines"
        '
        'cmbResolution2
        '
        Me.cmbResolution2.FormattingEnabled = True
        Me.cmbResolution2.Items.AddRange(New Object() {"1/512", "1/256", "1/128", "1/64", "1/32", "1/16", "Eight", "Quad"})
        Me.cmbResolution2.Location = New System.Drawing.Point(35, 78)
        Me.cmbResolution2.Name = "cmbResolution2"
        Me.cmbResolution2.Size = New System.Drawing.Size(183, 21)
        Me.cmbResolution2.TabIndex = 23
        '
        'chknSLEEP3
        '
        Me.chknSLEEP3.AutoSize = True
        Me.chknSLEEP3.Location = New System.Drawing.Point(35, 32)
        Me.chknSLEEP3.Name = "chknSLEEP3"
        Me.chknSLEEP3.Size = New System.Drawing.Size(66, 17)
        Me.chknSLEEP3.TabIndex = 22
        Me.chknSLEEP3.Text = "nSLEEP"
        Me.chknSLEEP3.UseVisualStyleBackColor = True
        '
        'chkDIR2
        '
        Me.chkDIR2.AutoSize = True
        Me.chkDIR2.Location = New System.Drawing.Point(35, 55)
        Me.chkDIR2.Name = "chkDIR2"
        Me.chkDIR2.Size = New System.Drawing.Size(45, 17)
        Me.chkDIR2.TabIndex = 22
        Me.chkDIR2.Text = "DIR"
        Me.chkDIR2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnMoveSteps2)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.numStoppingSpeed2)
        Me.GroupBox3.Controls.Add(Me.numStepsToStop2)
        Me.GroupBox3.Controls.Add(Me.numNumberSteps2)
        Me.GroupBox3.Controls.Add(Me.numDesiredSpeed2)
        Me.GroupBox3.Controls.Add(Me.numPPS2)
        Me.GroupBox3.Controls.Add(Me.btnUpdateSpeed2)
        Me.GroupBox3.Controls.Add(Me.btnStartSteps2)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.numStartingSpeed2)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.numAccelRate2)
        Me.GroupBox3.Location = New System.Drawing.Point(18, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(494, 373)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Motion Control"
        '
        'btnMoveSteps2
        '
        Me.btnMoveSteps2.Location = New System.Drawing.Point(275, 308)
        Me.btnMoveSteps2.Name = "btnMoveSteps2"
        Me.btnMoveSteps2.Size = New System.Drawing.Size(126, 23)
        Me.btnMoveSteps2.TabIndex = 0
        Me.btnMoveSteps2.Text = "Move Steps"
        Me.btnMoveSteps2.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(302, 276)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 13)
        Me.Label17.TabIndex = 22
        Me.Label17.Tag = ""
        Me.Label17.Text = "Stop Speed (PPS)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(302, 245)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(132, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Tag = ""
        Me.Label6.Text = "Steps To Stop  (1 - 65536)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(300, 211)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "# of Steps (1 - 65536)"
        '
        'numStoppingSpeed2
        '
        Me.numStoppingSpeed2.Location = New System.Drawing.Point(230, 269)
        Me.numStoppingSpeed2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numStoppingSpeed2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numStoppingSpeed2.Name = "numStoppingSpeed2"
        Me.numStoppingSpeed2.Size = New System.Drawing.Size(66, 20)
        Me.numStoppingSpeed2.TabIndex = 20
        Me.numStoppingSpeed2.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'numStepsToStop2
        '
        Me.numStepsToStop2.Location = New System.Drawing.Point(230, 238)
        Me.numStepsToStop2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numStepsToStop2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numStepsToStop2.Name = "numStepsToStop2"
        Me.numStepsToStop2.Size = New System.Drawing.Size(66, 20)
        Me.numStepsToStop2.TabIndex = 20
        Me.numStepsToStop2.Value = New Decimal(New Integer() {800, 0, 0, 0})
        '
        'numNumberSteps2
        '
        Me.numNumberSteps2.Location = New System.Drawing.Point(228, 204)
        Me.numNumberSteps2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numNumberSteps2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numNumberSteps2.Name = "numNumberSteps2"
        Me.numNumberSteps2.Size = New System.Drawing.Size(66, 20)
        Me.numNumberSteps2.TabIndex = 20
        Me.numNumberSteps2.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numPPS2.Maximum = 32000
        Me.numPPS2.Minimum = 61
        '
        'numDesiredSpeed2
        '
        Me.numDesiredSpeed2.Location = New System.Drawing.Point(18, 238)
        Me.numDesiredSpeed2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numDesiredSpeed2.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numDesiredSpeed2.Name = "numDesiredSpeed2"
        Me.numDesiredSpeed2.Size = New System.Drawing.Size(67, 20)
        Me.numDesiredSpeed2.TabIndex = 21
        Me.numDesiredSpeed2.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'numPPS2
        '
        Me.numPPS2.LargeChange = 100
        Me.numPPS2.Location = New System.Drawing.Point(16, 21)
        Me.numPPS2.Name = "numPPS2"
        Me.numPPS2.Size = New System.Drawing.Size(442, 45)
        Me.numPPS2.TabIndex = 3
        Me.numPPS2.TickFrequency = 200
        Me.numPPS2.Value = 61
        '
        'btnUpdateSpeed2
        '
        Me.btnUpdateSpeed2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnUpdateSpeed2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdateSpeed2.Enabled = False
        Me.btnUpdateSpeed2.Location = New System.Drawing.Point(153, 311)
        Me.btnUpdateSpeed2.Name = "btnUpdateSpeed2"
        Me.btnUpdateSpeed2.Size = New System.Drawing.Size(85, 23)
        Me.btnUpdateSpeed2.TabIndex = 19
        Me.btnUpdateSpeed2.Text = "Update Speed"
        Me.btnUpdateSpeed2.UseVisualStyleBackColor = True
        '
        'btnStartSteps2
        '
        Me.btnStartSteps2.AutoSize = True
        Me.btnStartSteps2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnStartSteps2.Location = New System.Drawing.Point(16, 311)
        Me.btnStartSteps2.Name = "btnStartSteps2"
        Me.btnStartSteps2.Size = New System.Drawing.Size(69, 23)
        Me.btnStartSteps2.TabIndex = 18
        Me.btnStartSteps2.Text = "Start Steps"
        Me.btnStartSteps2.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(89, 211)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Starting Speed (PPS)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(89, 276)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Accel Rate (PPSPS)"
        '
        'numStartingSpeed2
        '
        Me.numStartingSpeed2.Location = New System.Drawing.Point(17, 204)
        Me.numStartingSpeed2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numStartingSpeed2.Minimum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.numStartingSpeed2.Name = "numStartingSpeed2"
        Me.numStartingSpeed2.Size = New System.Drawing.Size(66, 20)
        Me.numStartingSpeed2.TabIndex = 17
        Me.numStartingSpeed2.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(89, 245)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(102, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Target Speed (PPS)"
        '
        'numAccelRate2
        '
        Me.numAccelRate2.Location = New System.Drawing.Point(18, 269)
        Me.numAccelRate2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelRate2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAccelRate2.Name = "numAccelRate2"
        Me.numAccelRate2.Size = New System.Drawing.Size(66, 20)
        Me.numAccelRate2.TabIndex = 16
        Me.numAccelRate2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'chkConfig
        '
        Me.chkConfig.AutoSize = True
        Me.chkConfig.Enabled = False
        Me.chkConfig.Location = New System.Drawing.Point(553, 92)
        Me.chkConfig.Name = "chkConfig"
        Me.chkConfig.Size = New System.Drawing.Size(56, 17)
        Me.chkConfig.TabIndex = 31
        Me.chkConfig.Text = "Config"
        Me.chkConfig.UseVisualStyleBackColor = True
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = My.Resources.Resources.AccelDecelGraph
        Me.PictureBox23.Image = My.Resources.Resources.AccelDecelGraph1
        Me.PictureBox23.InitialImage = My.Resources.Resources.AccelDecelGraph
        Me.PictureBox23.Location = New System.Drawing.Point(18, 61)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(388, 114)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox23.TabIndex = 0
        Me.PictureBox23.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.AccelDecelGraph
        Me.PictureBox1.Image = My.Resources.Resources.AccelDecelGraph
        Me.PictureBox1.InitialImage = My.Resources.Resources.AccelDecelGraph
        Me.PictureBox1.Location = New System.Drawing.Point(18, 61)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(388, 114)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'frmWinApp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(917, 657)
        Me.Controls.Add(Me.chkConfig)
        Me.Controls.Add(Me.tabDRV8834)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmWinApp"
        Me.Text = "DRV8834 WIN APP"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.fraDebug.ResumeLayout(False)
        Me.fraDebug.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.grpPWM1.ResumeLayout(False)
        Me.grpPWM1.PerformLayout()
        CType(Me.sldPWM1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPWM2.ResumeLayout(False)
        Me.grpPWM2.PerformLayout()
        CType(Me.sldPWM2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPWM3.ResumeLayout(False)
        Me.grpPWM3.PerformLayout()
        CType(Me.sldPWM3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPWM4.ResumeLayout(False)
        Me.grpPWM4.PerformLayout()
        CType(Me.sldPWM4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDRV8834.ResumeLayout(False)
        Me.tabDualHBridge.ResumeLayout(False)
        Me.grpControlLines.ResumeLayout(False)
        Me.grpControlLines.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.trckVREFB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.trckVREFA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabInternalMStep.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.trkVREFA2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpControlLines2.ResumeLayout(False)
        Me.grpControlLines2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.numStoppingSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStepsToStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNumberSteps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesiredSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStartingSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabExternalMStep.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.numStoppingSpeed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStepsToStop2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNumberSteps2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesiredSpeed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPPS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStartingSpeed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelRate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
