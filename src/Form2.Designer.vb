Partial Class Form2
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Percent = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextStatus = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.btnTextStatusBar = New System.Windows.Forms.Button
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.TextLog = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.btnTextinLog = New System.Windows.Forms.Button
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.SoundFile = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnPlaySound = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Message = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnDisplayMessage = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.ReportFile = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnPreviewReport = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cboProcessID = New System.Windows.Forms.ComboBox
        Me.btnExecuteProcess = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboActionID = New System.Windows.Forms.ComboBox
        Me.btnExecuteAction = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboCameraID = New System.Windows.Forms.ComboBox
        Me.btnPreviewCamera = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cboScreenID = New System.Windows.Forms.ComboBox
        Me.btnOpenScreen = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnChangeUserLogin = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtUser = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.btnInit = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.cboInit = New System.Windows.Forms.ComboBox
        Me.Polling = New System.Windows.Forms.GroupBox
        Me.btnStopPolling = New System.Windows.Forms.Button
        Me.btnStartPolling = New System.Windows.Forms.Button
        Me.btnIsPolling = New System.Windows.Forms.Button
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.btnGetMem = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboCTR_M = New System.Windows.Forms.ComboBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.btnGetHardware = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.cboCTR_H = New System.Windows.Forms.ComboBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.btnGetIO = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboCTR_IO = New System.Windows.Forms.ComboBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.btnGetFirmware = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboCTR_F = New System.Windows.Forms.ComboBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.btnGetDate = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.cboCTR_TD = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.igArmNONE = New System.Windows.Forms.RadioButton
        Me.igArmConstantly = New System.Windows.Forms.RadioButton
        Me.igArmTimeZone = New System.Windows.Forms.RadioButton
        Me.igArmSec = New System.Windows.Forms.RadioButton
        Me.igArmMin = New System.Windows.Forms.RadioButton
        Me.igDisarmNONE = New System.Windows.Forms.RadioButton
        Me.igDisarmTimeZone = New System.Windows.Forms.RadioButton
        Me.igDisarmMin = New System.Windows.Forms.RadioButton
        Me.igDisarmConstantly = New System.Windows.Forms.RadioButton
        Me.igDisarmSec = New System.Windows.Forms.RadioButton
        Me.btnSetInputGroupState = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboInputGroup = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnActivateInput = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboActivateInput = New System.Windows.Forms.ComboBox
        Me.inpDeactivate = New System.Windows.Forms.RadioButton
        Me.inpNormal = New System.Windows.Forms.RadioButton
        Me.inpActivate = New System.Windows.Forms.RadioButton
        Me.inpPulse = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ConstantOFF = New System.Windows.Forms.RadioButton
        Me.Normal = New System.Windows.Forms.RadioButton
        Me.ConstantON = New System.Windows.Forms.RadioButton
        Me.Delay = New System.Windows.Forms.RadioButton
        Me.ActivateRelay = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboActivateRelay = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.cboPersCL = New System.Windows.Forms.ComboBox
        Me.txtBPLayout = New System.Windows.Forms.TextBox
        Me.ckNeedEscort = New System.Windows.Forms.CheckBox
        Me.ckResetAPB = New System.Windows.Forms.CheckBox
        Me.ckNoAccessDuringHolidays = New System.Windows.Forms.CheckBox
        Me.ckNoAPB = New System.Windows.Forms.CheckBox
        Me.ckKeepCard = New System.Windows.Forms.CheckBox
        Me.txtPersWP = New System.Windows.Forms.TextBox
        Me.txtPersonVisitLocation = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtVisitPurpose = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtPersonVisited = New System.Windows.Forms.TextBox
        Me.cboMultisite = New System.Windows.Forms.ComboBox
        Me.ckSupervisor = New System.Windows.Forms.CheckBox
        Me.ckValidated = New System.Windows.Forms.CheckBox
        Me.dtpToDate = New System.Windows.Forms.DateTimePicker
        Me.Label40 = New System.Windows.Forms.Label
        Me.dtpFromDate = New System.Windows.Forms.DateTimePicker
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtLabel4 = New System.Windows.Forms.TextBox
        Me.txtSite = New System.Windows.Forms.TextBox
        Me.txtID = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtlabel3 = New System.Windows.Forms.TextBox
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtLabel2 = New System.Windows.Forms.TextBox
        Me.txtLift = New System.Windows.Forms.TextBox
        Me.txtCarNumber = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtCompany = New System.Windows.Forms.TextBox
        Me.txtLabel1 = New System.Windows.Forms.TextBox
        Me.txtParking = New System.Windows.Forms.TextBox
        Me.txtZip = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtPinCode = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtPhoto = New System.Windows.Forms.TextBox
        Me.txtStreet = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtPersonnalPhone = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtOfficePhone = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtDepartment = New System.Windows.Forms.TextBox
        Me.cboBadgeType = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.cboType = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtBadge = New System.Windows.Forms.TextBox
        Me.txtAccessGroup = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtFirst_Name = New System.Windows.Forms.TextBox
        Me.btnImport = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtLast_Name = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtNumber = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.DisplayUnDocumented = New System.Windows.Forms.CheckBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.Polling.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(668, 584)
        Me.SplitContainer1.SplitterDistance = 361
        Me.SplitContainer1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(668, 361)
        Me.Panel2.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(668, 360)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(660, 334)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "User Interface"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox18)
        Me.Panel3.Controls.Add(Me.GroupBox17)
        Me.Panel3.Controls.Add(Me.GroupBox11)
        Me.Panel3.Controls.Add(Me.GroupBox10)
        Me.Panel3.Controls.Add(Me.GroupBox9)
        Me.Panel3.Controls.Add(Me.GroupBox8)
        Me.Panel3.Controls.Add(Me.GroupBox7)
        Me.Panel3.Controls.Add(Me.GroupBox6)
        Me.Panel3.Controls.Add(Me.GroupBox5)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(654, 328)
        Me.Panel3.TabIndex = 0
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Percent)
        Me.GroupBox18.Controls.Add(Me.Label20)
        Me.GroupBox18.Controls.Add(Me.TextStatus)
        Me.GroupBox18.Controls.Add(Me.Label18)
        Me.GroupBox18.Controls.Add(Me.btnTextStatusBar)
        Me.GroupBox18.Location = New System.Drawing.Point(237, 192)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(198, 77)
        Me.GroupBox18.TabIndex = 12
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Insert Text in StatusBar"
        '
        'Percent
        '
        Me.Percent.Location = New System.Drawing.Point(65, 20)
        Me.Percent.Name = "Percent"
        Me.Percent.Size = New System.Drawing.Size(90, 20)
        Me.Percent.TabIndex = 10
        Me.Percent.Text = "50"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 13)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Percent"
        '
        'TextStatus
        '
        Me.TextStatus.Location = New System.Drawing.Point(65, 48)
        Me.TextStatus.Name = "TextStatus"
        Me.TextStatus.Size = New System.Drawing.Size(94, 20)
        Me.TextStatus.TabIndex = 8
        Me.TextStatus.Text = "Hi, How are you ? "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 13)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Text"
        '
        'btnTextStatusBar
        '
        Me.btnTextStatusBar.Image = My.Resources.Resources.shell32_177
        Me.btnTextStatusBar.Location = New System.Drawing.Point(165, 44)
        Me.btnTextStatusBar.Name = "btnTextStatusBar"
        Me.btnTextStatusBar.Size = New System.Drawing.Size(26, 25)
        Me.btnTextStatusBar.TabIndex = 5
        Me.btnTextStatusBar.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TextLog)
        Me.GroupBox17.Controls.Add(Me.Label17)
        Me.GroupBox17.Controls.Add(Me.btnTextinLog)
        Me.GroupBox17.Location = New System.Drawing.Point(22, 192)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(198, 77)
        Me.GroupBox17.TabIndex = 11
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Insert Text in Log"
        '
        'TextLog
        '
        Me.TextLog.Location = New System.Drawing.Point(65, 21)
        Me.TextLog.Name = "TextLog"
        Me.TextLog.Size = New System.Drawing.Size(94, 20)
        Me.TextLog.TabIndex = 8
        Me.TextLog.Text = "Hi, How are you ? "
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 13)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Text"
        '
        'btnTextinLog
        '
        Me.btnTextinLog.Image = My.Resources.Resources.shell32_177
        Me.btnTextinLog.Location = New System.Drawing.Point(165, 17)
        Me.btnTextinLog.Name = "btnTextinLog"
        Me.btnTextinLog.Size = New System.Drawing.Size(26, 25)
        Me.btnTextinLog.TabIndex = 5
        Me.btnTextinLog.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.SoundFile)
        Me.GroupBox11.Controls.Add(Me.Label11)
        Me.GroupBox11.Controls.Add(Me.btnPlaySound)
        Me.GroupBox11.Location = New System.Drawing.Point(441, 192)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(198, 77)
        Me.GroupBox11.TabIndex = 10
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Play Sound "
        '
        'SoundFile
        '
        Me.SoundFile.Location = New System.Drawing.Point(11, 48)
        Me.SoundFile.Name = "SoundFile"
        Me.SoundFile.Size = New System.Drawing.Size(180, 20)
        Me.SoundFile.TabIndex = 8
        Me.SoundFile.Text = "C:\Windows\Media\Windows Notify.wav"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "SoundFile"
        '
        'btnPlaySound
        '
        Me.btnPlaySound.Image = My.Resources.Resources.shell32_177
        Me.btnPlaySound.Location = New System.Drawing.Point(165, 17)
        Me.btnPlaySound.Name = "btnPlaySound"
        Me.btnPlaySound.Size = New System.Drawing.Size(26, 25)
        Me.btnPlaySound.TabIndex = 5
        Me.btnPlaySound.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Message)
        Me.GroupBox10.Controls.Add(Me.Label10)
        Me.GroupBox10.Controls.Add(Me.btnDisplayMessage)
        Me.GroupBox10.Location = New System.Drawing.Point(22, 133)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(198, 52)
        Me.GroupBox10.TabIndex = 10
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Display Message "
        '
        'Message
        '
        Me.Message.Location = New System.Drawing.Point(65, 21)
        Me.Message.Name = "Message"
        Me.Message.Size = New System.Drawing.Size(94, 20)
        Me.Message.TabIndex = 8
        Me.Message.Text = "Hi, How are you ? "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Message"
        '
        'btnDisplayMessage
        '
        Me.btnDisplayMessage.Image = My.Resources.Resources.shell32_177
        Me.btnDisplayMessage.Location = New System.Drawing.Point(165, 17)
        Me.btnDisplayMessage.Name = "btnDisplayMessage"
        Me.btnDisplayMessage.Size = New System.Drawing.Size(26, 25)
        Me.btnDisplayMessage.TabIndex = 5
        Me.btnDisplayMessage.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ReportFile)
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.btnPreviewReport)
        Me.GroupBox9.Location = New System.Drawing.Point(237, 133)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(198, 52)
        Me.GroupBox9.TabIndex = 9
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Preview Report"
        '
        'ReportFile
        '
        Me.ReportFile.Location = New System.Drawing.Point(65, 21)
        Me.ReportFile.Name = "ReportFile"
        Me.ReportFile.Size = New System.Drawing.Size(94, 20)
        Me.ReportFile.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Report"
        '
        'btnPreviewReport
        '
        Me.btnPreviewReport.Image = My.Resources.Resources.shell32_177
        Me.btnPreviewReport.Location = New System.Drawing.Point(165, 17)
        Me.btnPreviewReport.Name = "btnPreviewReport"
        Me.btnPreviewReport.Size = New System.Drawing.Size(26, 25)
        Me.btnPreviewReport.TabIndex = 5
        Me.btnPreviewReport.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.cboProcessID)
        Me.GroupBox8.Controls.Add(Me.btnExecuteProcess)
        Me.GroupBox8.Location = New System.Drawing.Point(441, 75)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(198, 52)
        Me.GroupBox8.TabIndex = 8
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Execute Process "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Process ID"
        '
        'cboProcessID
        '
        Me.cboProcessID.FormattingEnabled = True
        Me.cboProcessID.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cboProcessID.Location = New System.Drawing.Point(65, 20)
        Me.cboProcessID.Name = "cboProcessID"
        Me.cboProcessID.Size = New System.Drawing.Size(93, 21)
        Me.cboProcessID.TabIndex = 6
        Me.cboProcessID.Text = "1"
        '
        'btnExecuteProcess
        '
        Me.btnExecuteProcess.Image = My.Resources.Resources.shell32_177
        Me.btnExecuteProcess.Location = New System.Drawing.Point(165, 17)
        Me.btnExecuteProcess.Name = "btnExecuteProcess"
        Me.btnExecuteProcess.Size = New System.Drawing.Size(26, 25)
        Me.btnExecuteProcess.TabIndex = 5
        Me.btnExecuteProcess.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.cboActionID)
        Me.GroupBox7.Controls.Add(Me.btnExecuteAction)
        Me.GroupBox7.Location = New System.Drawing.Point(441, 15)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(198, 52)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Execute Action "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Action ID"
        '
        'cboActionID
        '
        Me.cboActionID.FormattingEnabled = True
        Me.cboActionID.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cboActionID.Location = New System.Drawing.Point(65, 20)
        Me.cboActionID.Name = "cboActionID"
        Me.cboActionID.Size = New System.Drawing.Size(93, 21)
        Me.cboActionID.TabIndex = 6
        Me.cboActionID.Text = "1"
        '
        'btnExecuteAction
        '
        Me.btnExecuteAction.Image = My.Resources.Resources.shell32_177
        Me.btnExecuteAction.Location = New System.Drawing.Point(165, 17)
        Me.btnExecuteAction.Name = "btnExecuteAction"
        Me.btnExecuteAction.Size = New System.Drawing.Size(26, 25)
        Me.btnExecuteAction.TabIndex = 5
        Me.btnExecuteAction.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.cboCameraID)
        Me.GroupBox6.Controls.Add(Me.btnPreviewCamera)
        Me.GroupBox6.Location = New System.Drawing.Point(237, 75)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(198, 52)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Preview Video "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Camera ID"
        '
        'cboCameraID
        '
        Me.cboCameraID.FormattingEnabled = True
        Me.cboCameraID.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cboCameraID.Location = New System.Drawing.Point(65, 20)
        Me.cboCameraID.Name = "cboCameraID"
        Me.cboCameraID.Size = New System.Drawing.Size(94, 21)
        Me.cboCameraID.TabIndex = 6
        Me.cboCameraID.Text = "1"
        '
        'btnPreviewCamera
        '
        Me.btnPreviewCamera.Image = My.Resources.Resources.shell32_177
        Me.btnPreviewCamera.Location = New System.Drawing.Point(165, 17)
        Me.btnPreviewCamera.Name = "btnPreviewCamera"
        Me.btnPreviewCamera.Size = New System.Drawing.Size(26, 25)
        Me.btnPreviewCamera.TabIndex = 5
        Me.btnPreviewCamera.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cboScreenID)
        Me.GroupBox5.Controls.Add(Me.btnOpenScreen)
        Me.GroupBox5.Location = New System.Drawing.Point(237, 15)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(198, 52)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Open Screen "
        '
        'cboScreenID
        '
        Me.cboScreenID.FormattingEnabled = True
        Me.cboScreenID.Items.AddRange(New Object() {"ID_APBLevel", "ID_Area", "ID_Departement", "ID_Diagnostic", "ID_Visitor", "ID_AccessGroup", "ID_Actions", "ID_Badge", "ID_Cardholders", "ID_Computer", "ID_Configuration", "ID_Controllers", "ID_Counters", "ID_DailyProgram", "ID_EventHandlingProgram", "ID_GlobalReflex", "ID_InputGroup", "ID_OutputGroup", "ID_Holiday", "ID_Log", "ID_Network", "ID_Process", "ID_WeeklyProgram", "ID_ParkingDefinition", "ID_Company", "ID_ZoneID", "ID_User", "ID_AuthorisationsLevels", "ID_Icons", "ID_Maps", "ID_Positions", "ID_LiftAuthorisationGroups", "ID_LiftProgram", "ID_TimeAttendance", "ID_CrisisLevel", "ID_ExecuteProcess", "ID_GuardDefinition", "ID_ViewPhoto", "ID_PatrolTour", "ID_CheckPoint", "ID_PatrolStatus", "ID_DisplayJournalSmall", "ID_CreateagroupofBadges", "ID_ImportProfile", "ID_CustomizedFields", "ID_Camera", "ID_Matrix", "ID_LocationStatus"})
        Me.cboScreenID.Location = New System.Drawing.Point(11, 20)
        Me.cboScreenID.Name = "cboScreenID"
        Me.cboScreenID.Size = New System.Drawing.Size(148, 21)
        Me.cboScreenID.TabIndex = 6
        Me.cboScreenID.Text = "ID_Cardholders"
        '
        'btnOpenScreen
        '
        Me.btnOpenScreen.Image = My.Resources.Resources.shell32_177
        Me.btnOpenScreen.Location = New System.Drawing.Point(165, 17)
        Me.btnOpenScreen.Name = "btnOpenScreen"
        Me.btnOpenScreen.Size = New System.Drawing.Size(26, 25)
        Me.btnOpenScreen.TabIndex = 5
        Me.btnOpenScreen.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnChangeUserLogin)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtPassword)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtUser)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(198, 112)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Change User Login "
        '
        'btnChangeUserLogin
        '
        Me.btnChangeUserLogin.Image = My.Resources.Resources.shell32_177
        Me.btnChangeUserLogin.Location = New System.Drawing.Point(165, 16)
        Me.btnChangeUserLogin.Name = "btnChangeUserLogin"
        Me.btnChangeUserLogin.Size = New System.Drawing.Size(26, 25)
        Me.btnChangeUserLogin.TabIndex = 4
        Me.btnChangeUserLogin.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Password"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(65, 45)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(94, 20)
        Me.txtPassword.TabIndex = 2
        Me.txtPassword.Text = "LogOff"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "User"
        '
        'txtUser
        '
        Me.txtUser.Location = New System.Drawing.Point(65, 19)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(94, 20)
        Me.txtUser.TabIndex = 0
        Me.txtUser.Text = "LogOff"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox19)
        Me.TabPage2.Controls.Add(Me.Polling)
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(660, 334)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Communication"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.btnInit)
        Me.GroupBox19.Controls.Add(Me.Label19)
        Me.GroupBox19.Controls.Add(Me.cboInit)
        Me.GroupBox19.Location = New System.Drawing.Point(452, 272)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(190, 51)
        Me.GroupBox19.TabIndex = 10
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Initialize Controller"
        '
        'btnInit
        '
        Me.btnInit.Image = My.Resources.Resources.shell32_177
        Me.btnInit.Location = New System.Drawing.Point(158, 19)
        Me.btnInit.Name = "btnInit"
        Me.btnInit.Size = New System.Drawing.Size(26, 21)
        Me.btnInit.TabIndex = 5
        Me.btnInit.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Controller ID"
        '
        'cboInit
        '
        Me.cboInit.FormattingEnabled = True
        Me.cboInit.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cboInit.Location = New System.Drawing.Point(77, 19)
        Me.cboInit.Name = "cboInit"
        Me.cboInit.Size = New System.Drawing.Size(75, 21)
        Me.cboInit.TabIndex = 3
        Me.cboInit.Text = "1"
        '
        'Polling
        '
        Me.Polling.Controls.Add(Me.btnStopPolling)
        Me.Polling.Controls.Add(Me.btnStartPolling)
        Me.Polling.Controls.Add(Me.btnIsPolling)
        Me.Polling.Location = New System.Drawing.Point(237, 242)
        Me.Polling.Name = "Polling"
        Me.Polling.Size = New System.Drawing.Size(190, 81)
        Me.Polling.TabIndex = 9
        Me.Polling.TabStop = False
        Me.Polling.Text = "Polling"
        '
        'btnStopPolling
        '
        Me.btnStopPolling.Location = New System.Drawing.Point(100, 48)
        Me.btnStopPolling.Name = "btnStopPolling"
        Me.btnStopPolling.Size = New System.Drawing.Size(72, 27)
        Me.btnStopPolling.TabIndex = 2
        Me.btnStopPolling.Text = "Stop Polling"
        Me.btnStopPolling.UseVisualStyleBackColor = True
        '
        'btnStartPolling
        '
        Me.btnStartPolling.Location = New System.Drawing.Point(16, 48)
        Me.btnStartPolling.Name = "btnStartPolling"
        Me.btnStartPolling.Size = New System.Drawing.Size(72, 27)
        Me.btnStartPolling.TabIndex = 1
        Me.btnStartPolling.Text = "Start Polling"
        Me.btnStartPolling.UseVisualStyleBackColor = True
        '
        'btnIsPolling
        '
        Me.btnIsPolling.Location = New System.Drawing.Point(49, 17)
        Me.btnIsPolling.Name = "btnIsPolling"
        Me.btnIsPolling.Size = New System.Drawing.Size(103, 25)
        Me.btnIsPolling.TabIndex = 0
        Me.btnIsPolling.Text = "Is Polling Now?"
        Me.btnIsPolling.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.btnGetMem)
        Me.GroupBox16.Controls.Add(Me.Label16)
        Me.GroupBox16.Controls.Add(Me.cboCTR_M)
        Me.GroupBox16.Location = New System.Drawing.Point(452, 218)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(190, 51)
        Me.GroupBox16.TabIndex = 9
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Get Memory Occupation"
        '
        'btnGetMem
        '
        Me.btnGetMem.Image = My.Resources.Resources.shell32_177
        Me.btnGetMem.Location = New System.Drawing.Point(158, 19)
        Me.btnGetMem.Name = "btnGetMem"
        Me.btnGetMem.Size = New System.Drawing.Size(26, 21)
        Me.btnGetMem.TabIndex = 5
        Me.btnGetMem.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Controller ID"
        '
        'cboCTR_M
        '
        Me.cboCTR_M.FormattingEnabled = True
        Me.cboCTR_M.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cboCTR_M.Location = New System.Drawing.Point(77, 19)
        Me.cboCTR_M.Name = "cboCTR_M"
        Me.cboCTR_M.Size = New System.Drawing.Size(75, 21)
        Me.cboCTR_M.TabIndex = 3
        Me.cboCTR_M.Text = "1"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.btnGetHardware)
        Me.GroupBox14.Controls.Add(Me.Label14)
        Me.GroupBox14.Controls.Add(Me.cboCTR_H)
        Me.GroupBox14.Location = New System.Drawing.Point(452, 167)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(190, 51)
        Me.GroupBox14.TabIndex = 8
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Get Hardware Version"
        '
        'btnGetHardware
        '
        Me.btnGetHardware.Image = My.Resources.Resources.shell32_177
        Me.btnGetHardware.Location = New System.Drawing.Point(158, 19)
        Me.btnGetHardware.Name = "btnGetHardware"
        Me.btnGetHardware.Size = New System.Drawing.Size(26, 21)
        Me.btnGetHardware.TabIndex = 5
        Me.btnGetHardware.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Controller ID"
        '
        'cboCTR_H
        '
        Me.cboCTR_H.FormattingEnabled = True
        Me.cboCTR_H.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cboCTR_H.Location = New System.Drawing.Point(77, 19)
        Me.cboCTR_H.Name = "cboCTR_H"
        Me.cboCTR_H.Size = New System.Drawing.Size(75, 21)
        Me.cboCTR_H.TabIndex = 3
        Me.cboCTR_H.Text = "1"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.btnGetIO)
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Controls.Add(Me.cboCTR_IO)
        Me.GroupBox13.Location = New System.Drawing.Point(452, 65)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(190, 51)
        Me.GroupBox13.TabIndex = 6
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Get IO Status"
        '
        'btnGetIO
        '
        Me.btnGetIO.Image = My.Resources.Resources.shell32_177
        Me.btnGetIO.Location = New System.Drawing.Point(158, 19)
        Me.btnGetIO.Name = "btnGetIO"
        Me.btnGetIO.Size = New System.Drawing.Size(26, 21)
        Me.btnGetIO.TabIndex = 5
        Me.btnGetIO.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Controller ID"
        '
        'cboCTR_IO
        '
        Me.cboCTR_IO.FormattingEnabled = True
        Me.cboCTR_IO.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cboCTR_IO.Location = New System.Drawing.Point(77, 19)
        Me.cboCTR_IO.Name = "cboCTR_IO"
        Me.cboCTR_IO.Size = New System.Drawing.Size(75, 21)
        Me.cboCTR_IO.TabIndex = 3
        Me.cboCTR_IO.Text = "1"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.btnGetFirmware)
        Me.GroupBox15.Controls.Add(Me.Label15)
        Me.GroupBox15.Controls.Add(Me.cboCTR_F)
        Me.GroupBox15.Location = New System.Drawing.Point(452, 116)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(190, 51)
        Me.GroupBox15.TabIndex = 7
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Get Firmware Version"
        '
        'btnGetFirmware
        '
        Me.btnGetFirmware.Image = My.Resources.Resources.shell32_177
        Me.btnGetFirmware.Location = New System.Drawing.Point(158, 19)
        Me.btnGetFirmware.Name = "btnGetFirmware"
        Me.btnGetFirmware.Size = New System.Drawing.Size(26, 21)
        Me.btnGetFirmware.TabIndex = 5
        Me.btnGetFirmware.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Controller ID"
        '
        'cboCTR_F
        '
        Me.cboCTR_F.FormattingEnabled = True
        Me.cboCTR_F.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cboCTR_F.Location = New System.Drawing.Point(77, 19)
        Me.cboCTR_F.Name = "cboCTR_F"
        Me.cboCTR_F.Size = New System.Drawing.Size(75, 21)
        Me.cboCTR_F.TabIndex = 3
        Me.cboCTR_F.Text = "1"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.btnGetDate)
        Me.GroupBox12.Controls.Add(Me.Label12)
        Me.GroupBox12.Controls.Add(Me.cboCTR_TD)
        Me.GroupBox12.Location = New System.Drawing.Point(452, 14)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(190, 51)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Get Time and Date"
        '
        'btnGetDate
        '
        Me.btnGetDate.Image = My.Resources.Resources.shell32_177
        Me.btnGetDate.Location = New System.Drawing.Point(158, 19)
        Me.btnGetDate.Name = "btnGetDate"
        Me.btnGetDate.Size = New System.Drawing.Size(26, 21)
        Me.btnGetDate.TabIndex = 5
        Me.btnGetDate.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Controller ID"
        '
        'cboCTR_TD
        '
        Me.cboCTR_TD.FormattingEnabled = True
        Me.cboCTR_TD.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cboCTR_TD.Location = New System.Drawing.Point(77, 19)
        Me.cboCTR_TD.Name = "cboCTR_TD"
        Me.cboCTR_TD.Size = New System.Drawing.Size(75, 21)
        Me.cboCTR_TD.TabIndex = 3
        Me.cboCTR_TD.Text = "1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.igArmNONE)
        Me.GroupBox4.Controls.Add(Me.igArmConstantly)
        Me.GroupBox4.Controls.Add(Me.igArmTimeZone)
        Me.GroupBox4.Controls.Add(Me.igArmSec)
        Me.GroupBox4.Controls.Add(Me.igArmMin)
        Me.GroupBox4.Controls.Add(Me.igDisarmNONE)
        Me.GroupBox4.Controls.Add(Me.igDisarmTimeZone)
        Me.GroupBox4.Controls.Add(Me.igDisarmMin)
        Me.GroupBox4.Controls.Add(Me.igDisarmConstantly)
        Me.GroupBox4.Controls.Add(Me.igDisarmSec)
        Me.GroupBox4.Controls.Add(Me.btnSetInputGroupState)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.cboInputGroup)
        Me.GroupBox4.Location = New System.Drawing.Point(237, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(196, 222)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Set Input Group State"
        '
        'igArmNONE
        '
        Me.igArmNONE.AutoSize = True
        Me.igArmNONE.Location = New System.Drawing.Point(12, 172)
        Me.igArmNONE.Name = "igArmNONE"
        Me.igArmNONE.Size = New System.Drawing.Size(216, 17)
        Me.igArmNONE.TabIndex = 13
        Me.igArmNONE.Text = "Arm NONE - Cancel Previous Activation "
        Me.igArmNONE.UseVisualStyleBackColor = True
        '
        'igArmConstantly
        '
        Me.igArmConstantly.AutoSize = True
        Me.igArmConstantly.Location = New System.Drawing.Point(12, 138)
        Me.igArmConstantly.Name = "igArmConstantly"
        Me.igArmConstantly.Size = New System.Drawing.Size(95, 17)
        Me.igArmConstantly.TabIndex = 12
        Me.igArmConstantly.Text = "Arm Constantly"
        Me.igArmConstantly.UseVisualStyleBackColor = True
        '
        'igArmTimeZone
        '
        Me.igArmTimeZone.AutoSize = True
        Me.igArmTimeZone.Location = New System.Drawing.Point(12, 155)
        Me.igArmTimeZone.Name = "igArmTimeZone"
        Me.igArmTimeZone.Size = New System.Drawing.Size(124, 17)
        Me.igArmTimeZone.TabIndex = 11
        Me.igArmTimeZone.Text = "Arm Until Time Zone "
        Me.igArmTimeZone.UseVisualStyleBackColor = True
        '
        'igArmSec
        '
        Me.igArmSec.AutoSize = True
        Me.igArmSec.Location = New System.Drawing.Point(12, 104)
        Me.igArmSec.Name = "igArmSec"
        Me.igArmSec.Size = New System.Drawing.Size(80, 17)
        Me.igArmSec.TabIndex = 10
        Me.igArmSec.Text = "Arm 45 Sec"
        Me.igArmSec.UseVisualStyleBackColor = True
        '
        'igArmMin
        '
        Me.igArmMin.AutoSize = True
        Me.igArmMin.Location = New System.Drawing.Point(12, 121)
        Me.igArmMin.Name = "igArmMin"
        Me.igArmMin.Size = New System.Drawing.Size(98, 17)
        Me.igArmMin.TabIndex = 9
        Me.igArmMin.Text = "Arm 10 Minutes"
        Me.igArmMin.UseVisualStyleBackColor = True
        '
        'igDisarmNONE
        '
        Me.igDisarmNONE.AutoSize = True
        Me.igDisarmNONE.Location = New System.Drawing.Point(12, 87)
        Me.igDisarmNONE.Name = "igDisarmNONE"
        Me.igDisarmNONE.Size = New System.Drawing.Size(243, 17)
        Me.igDisarmNONE.TabIndex = 8
        Me.igDisarmNONE.Text = "Disarm NONE - Cancel Previous Deactivation "
        Me.igDisarmNONE.UseVisualStyleBackColor = True
        '
        'igDisarmTimeZone
        '
        Me.igDisarmTimeZone.AutoSize = True
        Me.igDisarmTimeZone.Location = New System.Drawing.Point(12, 70)
        Me.igDisarmTimeZone.Name = "igDisarmTimeZone"
        Me.igDisarmTimeZone.Size = New System.Drawing.Size(135, 17)
        Me.igDisarmTimeZone.TabIndex = 7
        Me.igDisarmTimeZone.Text = "Disarm Until Time Zone"
        Me.igDisarmTimeZone.UseVisualStyleBackColor = True
        '
        'igDisarmMin
        '
        Me.igDisarmMin.AutoSize = True
        Me.igDisarmMin.Location = New System.Drawing.Point(12, 36)
        Me.igDisarmMin.Name = "igDisarmMin"
        Me.igDisarmMin.Size = New System.Drawing.Size(86, 17)
        Me.igDisarmMin.TabIndex = 6
        Me.igDisarmMin.Text = "Disarm 5 Min"
        Me.igDisarmMin.UseVisualStyleBackColor = True
        '
        'igDisarmConstantly
        '
        Me.igDisarmConstantly.AutoSize = True
        Me.igDisarmConstantly.Location = New System.Drawing.Point(12, 53)
        Me.igDisarmConstantly.Name = "igDisarmConstantly"
        Me.igDisarmConstantly.Size = New System.Drawing.Size(115, 17)
        Me.igDisarmConstantly.TabIndex = 5
        Me.igDisarmConstantly.Text = "Disarm Constantly  "
        Me.igDisarmConstantly.UseVisualStyleBackColor = True
        '
        'igDisarmSec
        '
        Me.igDisarmSec.AutoSize = True
        Me.igDisarmSec.Checked = True
        Me.igDisarmSec.Location = New System.Drawing.Point(12, 19)
        Me.igDisarmSec.Name = "igDisarmSec"
        Me.igDisarmSec.Size = New System.Drawing.Size(92, 17)
        Me.igDisarmSec.TabIndex = 3
        Me.igDisarmSec.TabStop = True
        Me.igDisarmSec.Text = "Disarm 30 sec"
        Me.igDisarmSec.UseVisualStyleBackColor = True
        '
        'btnSetInputGroupState
        '
        Me.btnSetInputGroupState.Image = My.Resources.Resources.shell32_177
        Me.btnSetInputGroupState.Location = New System.Drawing.Point(161, 193)
        Me.btnSetInputGroupState.Name = "btnSetInputGroupState"
        Me.btnSetInputGroupState.Size = New System.Drawing.Size(26, 21)
        Me.btnSetInputGroupState.TabIndex = 2
        Me.btnSetInputGroupState.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 197)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Input Group ID"
        '
        'cboInputGroup
        '
        Me.cboInputGroup.FormattingEnabled = True
        Me.cboInputGroup.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cboInputGroup.Location = New System.Drawing.Point(88, 193)
        Me.cboInputGroup.Name = "cboInputGroup"
        Me.cboInputGroup.Size = New System.Drawing.Size(67, 21)
        Me.cboInputGroup.TabIndex = 0
        Me.cboInputGroup.Text = "1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnActivateInput)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.cboActivateInput)
        Me.GroupBox3.Controls.Add(Me.inpDeactivate)
        Me.GroupBox3.Controls.Add(Me.inpNormal)
        Me.GroupBox3.Controls.Add(Me.inpActivate)
        Me.GroupBox3.Controls.Add(Me.inpPulse)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(22, 143)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(196, 123)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Set Input State"
        '
        'btnActivateInput
        '
        Me.btnActivateInput.Image = My.Resources.Resources.shell32_177
        Me.btnActivateInput.Location = New System.Drawing.Point(161, 93)
        Me.btnActivateInput.Name = "btnActivateInput"
        Me.btnActivateInput.Size = New System.Drawing.Size(26, 21)
        Me.btnActivateInput.TabIndex = 9
        Me.btnActivateInput.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "InputID"
        '
        'cboActivateInput
        '
        Me.cboActivateInput.FormattingEnabled = True
        Me.cboActivateInput.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cboActivateInput.Location = New System.Drawing.Point(60, 93)
        Me.cboActivateInput.Name = "cboActivateInput"
        Me.cboActivateInput.Size = New System.Drawing.Size(95, 21)
        Me.cboActivateInput.TabIndex = 7
        Me.cboActivateInput.Text = "1"
        '
        'inpDeactivate
        '
        Me.inpDeactivate.AutoSize = True
        Me.inpDeactivate.Location = New System.Drawing.Point(12, 50)
        Me.inpDeactivate.Name = "inpDeactivate"
        Me.inpDeactivate.Size = New System.Drawing.Size(128, 17)
        Me.inpDeactivate.TabIndex = 6
        Me.inpDeactivate.TabStop = True
        Me.inpDeactivate.Text = "Constant Deactivated"
        Me.inpDeactivate.UseVisualStyleBackColor = True
        '
        'inpNormal
        '
        Me.inpNormal.AutoSize = True
        Me.inpNormal.Location = New System.Drawing.Point(12, 67)
        Me.inpNormal.Name = "inpNormal"
        Me.inpNormal.Size = New System.Drawing.Size(150, 17)
        Me.inpNormal.TabIndex = 5
        Me.inpNormal.TabStop = True
        Me.inpNormal.Text = "Normal (according to WP) "
        Me.inpNormal.UseVisualStyleBackColor = True
        '
        'inpActivate
        '
        Me.inpActivate.AutoSize = True
        Me.inpActivate.Location = New System.Drawing.Point(12, 33)
        Me.inpActivate.Name = "inpActivate"
        Me.inpActivate.Size = New System.Drawing.Size(115, 17)
        Me.inpActivate.TabIndex = 4
        Me.inpActivate.TabStop = True
        Me.inpActivate.Text = "Constant Activated"
        Me.inpActivate.UseVisualStyleBackColor = True
        '
        'inpPulse
        '
        Me.inpPulse.AutoSize = True
        Me.inpPulse.Checked = True
        Me.inpPulse.Location = New System.Drawing.Point(12, 16)
        Me.inpPulse.Name = "inpPulse"
        Me.inpPulse.Size = New System.Drawing.Size(101, 17)
        Me.inpPulse.TabIndex = 3
        Me.inpPulse.TabStop = True
        Me.inpPulse.Text = "Activate 100 ms"
        Me.inpPulse.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ConstantOFF)
        Me.GroupBox2.Controls.Add(Me.Normal)
        Me.GroupBox2.Controls.Add(Me.ConstantON)
        Me.GroupBox2.Controls.Add(Me.Delay)
        Me.GroupBox2.Controls.Add(Me.ActivateRelay)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.cboActivateRelay)
        Me.GroupBox2.Location = New System.Drawing.Point(22, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(196, 123)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Set Relay State"
        '
        'ConstantOFF
        '
        Me.ConstantOFF.AutoSize = True
        Me.ConstantOFF.Location = New System.Drawing.Point(12, 51)
        Me.ConstantOFF.Name = "ConstantOFF"
        Me.ConstantOFF.Size = New System.Drawing.Size(90, 17)
        Me.ConstantOFF.TabIndex = 6
        Me.ConstantOFF.TabStop = True
        Me.ConstantOFF.Text = "Constant OFF"
        Me.ConstantOFF.UseVisualStyleBackColor = True
        '
        'Normal
        '
        Me.Normal.AutoSize = True
        Me.Normal.Location = New System.Drawing.Point(12, 68)
        Me.Normal.Name = "Normal"
        Me.Normal.Size = New System.Drawing.Size(58, 17)
        Me.Normal.TabIndex = 5
        Me.Normal.TabStop = True
        Me.Normal.Text = "Normal"
        Me.Normal.UseVisualStyleBackColor = True
        '
        'ConstantON
        '
        Me.ConstantON.AutoSize = True
        Me.ConstantON.Location = New System.Drawing.Point(12, 34)
        Me.ConstantON.Name = "ConstantON"
        Me.ConstantON.Size = New System.Drawing.Size(83, 17)
        Me.ConstantON.TabIndex = 4
        Me.ConstantON.TabStop = True
        Me.ConstantON.Text = "ConstantON"
        Me.ConstantON.UseVisualStyleBackColor = True
        '
        'Delay
        '
        Me.Delay.AutoSize = True
        Me.Delay.Checked = True
        Me.Delay.Location = New System.Drawing.Point(12, 17)
        Me.Delay.Name = "Delay"
        Me.Delay.Size = New System.Drawing.Size(93, 17)
        Me.Delay.TabIndex = 3
        Me.Delay.TabStop = True
        Me.Delay.Text = "Activate 3 sec"
        Me.Delay.UseVisualStyleBackColor = True
        '
        'ActivateRelay
        '
        Me.ActivateRelay.Image = My.Resources.Resources.shell32_177
        Me.ActivateRelay.Location = New System.Drawing.Point(158, 93)
        Me.ActivateRelay.Name = "ActivateRelay"
        Me.ActivateRelay.Size = New System.Drawing.Size(26, 21)
        Me.ActivateRelay.TabIndex = 2
        Me.ActivateRelay.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Relay ID"
        '
        'cboActivateRelay
        '
        Me.cboActivateRelay.FormattingEnabled = True
        Me.cboActivateRelay.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cboActivateRelay.Location = New System.Drawing.Point(57, 93)
        Me.cboActivateRelay.Name = "cboActivateRelay"
        Me.cboActivateRelay.Size = New System.Drawing.Size(95, 21)
        Me.cboActivateRelay.TabIndex = 0
        Me.cboActivateRelay.Text = "1"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox20)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(660, 334)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Import Cardholders"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.btnImport)
        Me.GroupBox20.Controls.Add(Me.cboPersCL)
        Me.GroupBox20.Controls.Add(Me.txtBPLayout)
        Me.GroupBox20.Controls.Add(Me.ckNeedEscort)
        Me.GroupBox20.Controls.Add(Me.ckResetAPB)
        Me.GroupBox20.Controls.Add(Me.ckNoAccessDuringHolidays)
        Me.GroupBox20.Controls.Add(Me.ckNoAPB)
        Me.GroupBox20.Controls.Add(Me.ckKeepCard)
        Me.GroupBox20.Controls.Add(Me.txtPersWP)
        Me.GroupBox20.Controls.Add(Me.txtPersonVisitLocation)
        Me.GroupBox20.Controls.Add(Me.Label57)
        Me.GroupBox20.Controls.Add(Me.Label52)
        Me.GroupBox20.Controls.Add(Me.Label56)
        Me.GroupBox20.Controls.Add(Me.txtVisitPurpose)
        Me.GroupBox20.Controls.Add(Me.Label55)
        Me.GroupBox20.Controls.Add(Me.Label53)
        Me.GroupBox20.Controls.Add(Me.Label54)
        Me.GroupBox20.Controls.Add(Me.txtPersonVisited)
        Me.GroupBox20.Controls.Add(Me.cboMultisite)
        Me.GroupBox20.Controls.Add(Me.ckSupervisor)
        Me.GroupBox20.Controls.Add(Me.ckValidated)
        Me.GroupBox20.Controls.Add(Me.dtpToDate)
        Me.GroupBox20.Controls.Add(Me.Label40)
        Me.GroupBox20.Controls.Add(Me.dtpFromDate)
        Me.GroupBox20.Controls.Add(Me.Label39)
        Me.GroupBox20.Controls.Add(Me.Label50)
        Me.GroupBox20.Controls.Add(Me.Label46)
        Me.GroupBox20.Controls.Add(Me.Label38)
        Me.GroupBox20.Controls.Add(Me.txtLabel4)
        Me.GroupBox20.Controls.Add(Me.txtSite)
        Me.GroupBox20.Controls.Add(Me.txtID)
        Me.GroupBox20.Controls.Add(Me.Label49)
        Me.GroupBox20.Controls.Add(Me.Label45)
        Me.GroupBox20.Controls.Add(Me.Label37)
        Me.GroupBox20.Controls.Add(Me.txtlabel3)
        Me.GroupBox20.Controls.Add(Me.txtDescription)
        Me.GroupBox20.Controls.Add(Me.Label48)
        Me.GroupBox20.Controls.Add(Me.Label44)
        Me.GroupBox20.Controls.Add(Me.Label36)
        Me.GroupBox20.Controls.Add(Me.txtLabel2)
        Me.GroupBox20.Controls.Add(Me.txtLift)
        Me.GroupBox20.Controls.Add(Me.txtCarNumber)
        Me.GroupBox20.Controls.Add(Me.Label51)
        Me.GroupBox20.Controls.Add(Me.Label47)
        Me.GroupBox20.Controls.Add(Me.Label43)
        Me.GroupBox20.Controls.Add(Me.Label35)
        Me.GroupBox20.Controls.Add(Me.txtCompany)
        Me.GroupBox20.Controls.Add(Me.txtLabel1)
        Me.GroupBox20.Controls.Add(Me.txtParking)
        Me.GroupBox20.Controls.Add(Me.txtZip)
        Me.GroupBox20.Controls.Add(Me.Label42)
        Me.GroupBox20.Controls.Add(Me.Label34)
        Me.GroupBox20.Controls.Add(Me.txtPinCode)
        Me.GroupBox20.Controls.Add(Me.txtCity)
        Me.GroupBox20.Controls.Add(Me.Label41)
        Me.GroupBox20.Controls.Add(Me.Label33)
        Me.GroupBox20.Controls.Add(Me.txtPhoto)
        Me.GroupBox20.Controls.Add(Me.txtStreet)
        Me.GroupBox20.Controls.Add(Me.Label32)
        Me.GroupBox20.Controls.Add(Me.txtPersonnalPhone)
        Me.GroupBox20.Controls.Add(Me.Label31)
        Me.GroupBox20.Controls.Add(Me.txtOfficePhone)
        Me.GroupBox20.Controls.Add(Me.Label30)
        Me.GroupBox20.Controls.Add(Me.txtDepartment)
        Me.GroupBox20.Controls.Add(Me.cboBadgeType)
        Me.GroupBox20.Controls.Add(Me.Label29)
        Me.GroupBox20.Controls.Add(Me.Label28)
        Me.GroupBox20.Controls.Add(Me.cboType)
        Me.GroupBox20.Controls.Add(Me.Label27)
        Me.GroupBox20.Controls.Add(Me.Label26)
        Me.GroupBox20.Controls.Add(Me.Label23)
        Me.GroupBox20.Controls.Add(Me.Label25)
        Me.GroupBox20.Controls.Add(Me.txtBadge)
        Me.GroupBox20.Controls.Add(Me.txtAccessGroup)
        Me.GroupBox20.Controls.Add(Me.Label24)
        Me.GroupBox20.Controls.Add(Me.txtFirst_Name)
        Me.GroupBox20.Controls.Add(Me.Label21)
        Me.GroupBox20.Controls.Add(Me.txtLast_Name)
        Me.GroupBox20.Controls.Add(Me.Label22)
        Me.GroupBox20.Controls.Add(Me.txtNumber)
        Me.GroupBox20.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(650, 328)
        Me.GroupBox20.TabIndex = 0
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Import Cardholders (Add, Edit, Delete) "
        '
        'cboPersCL
        '
        Me.cboPersCL.FormattingEnabled = True
        Me.cboPersCL.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.cboPersCL.Location = New System.Drawing.Point(545, 301)
        Me.cboPersCL.Name = "cboPersCL"
        Me.cboPersCL.Size = New System.Drawing.Size(99, 21)
        Me.cboPersCL.TabIndex = 55
        Me.cboPersCL.Text = "0"
        '
        'txtBPLayout
        '
        Me.txtBPLayout.Location = New System.Drawing.Point(545, 260)
        Me.txtBPLayout.Name = "txtBPLayout"
        Me.txtBPLayout.Size = New System.Drawing.Size(99, 20)
        Me.txtBPLayout.TabIndex = 44
        '
        'ckNeedEscort
        '
        Me.ckNeedEscort.AutoSize = True
        Me.ckNeedEscort.Location = New System.Drawing.Point(484, 238)
        Me.ckNeedEscort.Name = "ckNeedEscort"
        Me.ckNeedEscort.Size = New System.Drawing.Size(85, 17)
        Me.ckNeedEscort.TabIndex = 54
        Me.ckNeedEscort.Text = "NeedEscort "
        Me.ckNeedEscort.UseVisualStyleBackColor = True
        '
        'ckResetAPB
        '
        Me.ckResetAPB.AutoSize = True
        Me.ckResetAPB.Location = New System.Drawing.Point(484, 221)
        Me.ckResetAPB.Name = "ckResetAPB"
        Me.ckResetAPB.Size = New System.Drawing.Size(81, 17)
        Me.ckResetAPB.TabIndex = 53
        Me.ckResetAPB.Text = "Reset APB "
        Me.ckResetAPB.UseVisualStyleBackColor = True
        '
        'ckNoAccessDuringHolidays
        '
        Me.ckNoAccessDuringHolidays.AutoSize = True
        Me.ckNoAccessDuringHolidays.Location = New System.Drawing.Point(484, 204)
        Me.ckNoAccessDuringHolidays.Name = "ckNoAccessDuringHolidays"
        Me.ckNoAccessDuringHolidays.Size = New System.Drawing.Size(145, 17)
        Me.ckNoAccessDuringHolidays.TabIndex = 52
        Me.ckNoAccessDuringHolidays.Text = "No acces during holidays"
        Me.ckNoAccessDuringHolidays.UseVisualStyleBackColor = True
        '
        'ckNoAPB
        '
        Me.ckNoAPB.AutoSize = True
        Me.ckNoAPB.Location = New System.Drawing.Point(484, 187)
        Me.ckNoAPB.Name = "ckNoAPB"
        Me.ckNoAPB.Size = New System.Drawing.Size(67, 17)
        Me.ckNoAPB.TabIndex = 51
        Me.ckNoAPB.Text = "No APB "
        Me.ckNoAPB.UseVisualStyleBackColor = True
        '
        'ckKeepCard
        '
        Me.ckKeepCard.AutoSize = True
        Me.ckKeepCard.Location = New System.Drawing.Point(484, 170)
        Me.ckKeepCard.Name = "ckKeepCard"
        Me.ckKeepCard.Size = New System.Drawing.Size(172, 17)
        Me.ckKeepCard.TabIndex = 50
        Me.ckKeepCard.Text = "Keep Card on motorized reader"
        Me.ckKeepCard.UseVisualStyleBackColor = True
        '
        'txtPersWP
        '
        Me.txtPersWP.Location = New System.Drawing.Point(545, 280)
        Me.txtPersWP.Name = "txtPersWP"
        Me.txtPersWP.Size = New System.Drawing.Size(99, 20)
        Me.txtPersWP.TabIndex = 46
        '
        'txtPersonVisitLocation
        '
        Me.txtPersonVisitLocation.Location = New System.Drawing.Point(332, 282)
        Me.txtPersonVisitLocation.Name = "txtPersonVisitLocation"
        Me.txtPersonVisitLocation.Size = New System.Drawing.Size(99, 20)
        Me.txtPersonVisitLocation.TabIndex = 46
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(448, 304)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(64, 13)
        Me.Label57.TabIndex = 49
        Me.Label57.Text = "Personal CL"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(235, 306)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(67, 13)
        Me.Label52.TabIndex = 49
        Me.Label52.Text = "Visit purpose"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(448, 284)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(69, 13)
        Me.Label56.TabIndex = 47
        Me.Label56.Text = "Personal WP"
        '
        'txtVisitPurpose
        '
        Me.txtVisitPurpose.Location = New System.Drawing.Point(332, 302)
        Me.txtVisitPurpose.Name = "txtVisitPurpose"
        Me.txtVisitPurpose.Size = New System.Drawing.Size(99, 20)
        Me.txtVisitPurpose.TabIndex = 48
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(448, 264)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(111, 13)
        Me.Label55.TabIndex = 45
        Me.Label55.Text = "Badge Printing Layout"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(235, 286)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(113, 13)
        Me.Label53.TabIndex = 47
        Me.Label53.Text = "Person visited location"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(235, 266)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(74, 13)
        Me.Label54.TabIndex = 45
        Me.Label54.Text = "Person Visited"
        '
        'txtPersonVisited
        '
        Me.txtPersonVisited.Location = New System.Drawing.Point(332, 262)
        Me.txtPersonVisited.Name = "txtPersonVisited"
        Me.txtPersonVisited.Size = New System.Drawing.Size(99, 20)
        Me.txtPersonVisited.TabIndex = 44
        '
        'cboMultisite
        '
        Me.cboMultisite.FormattingEnabled = True
        Me.cboMultisite.Items.AddRange(New Object() {"Local", "Shared", "Global"})
        Me.cboMultisite.Location = New System.Drawing.Point(332, 201)
        Me.cboMultisite.Name = "cboMultisite"
        Me.cboMultisite.Size = New System.Drawing.Size(99, 21)
        Me.cboMultisite.TabIndex = 43
        Me.cboMultisite.Text = "Local"
        '
        'ckSupervisor
        '
        Me.ckSupervisor.AutoSize = True
        Me.ckSupervisor.Location = New System.Drawing.Point(484, 153)
        Me.ckSupervisor.Name = "ckSupervisor"
        Me.ckSupervisor.Size = New System.Drawing.Size(76, 17)
        Me.ckSupervisor.TabIndex = 42
        Me.ckSupervisor.Text = "Supervisor"
        Me.ckSupervisor.UseVisualStyleBackColor = True
        '
        'ckValidated
        '
        Me.ckValidated.AutoSize = True
        Me.ckValidated.Location = New System.Drawing.Point(484, 136)
        Me.ckValidated.Name = "ckValidated"
        Me.ckValidated.Size = New System.Drawing.Size(70, 17)
        Me.ckValidated.TabIndex = 42
        Me.ckValidated.Text = "Validated"
        Me.ckValidated.UseVisualStyleBackColor = True
        '
        'dtpToDate
        '
        Me.dtpToDate.Checked = False
        Me.dtpToDate.CustomFormat = "dd/MM/yyyy HH:mm"
        Me.dtpToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpToDate.Location = New System.Drawing.Point(484, 105)
        Me.dtpToDate.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.dtpToDate.MinDate = New Date(2008, 1, 1, 0, 0, 0, 0)
        Me.dtpToDate.Name = "dtpToDate"
        Me.dtpToDate.ShowCheckBox = True
        Me.dtpToDate.Size = New System.Drawing.Size(155, 20)
        Me.dtpToDate.TabIndex = 41
        Me.dtpToDate.Value = New Date(2009, 12, 31, 23, 59, 0, 0)
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(481, 92)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(46, 13)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = "To Date"
        '
        'dtpFromDate
        '
        Me.dtpFromDate.CustomFormat = "dd/MM/yyyy HH:mm"
        Me.dtpFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFromDate.Location = New System.Drawing.Point(484, 67)
        Me.dtpFromDate.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.dtpFromDate.MinDate = New Date(2008, 1, 1, 0, 0, 0, 0)
        Me.dtpFromDate.Name = "dtpFromDate"
        Me.dtpFromDate.ShowCheckBox = True
        Me.dtpFromDate.Size = New System.Drawing.Size(155, 20)
        Me.dtpFromDate.TabIndex = 39
        Me.dtpFromDate.Value = New Date(2008, 1, 1, 8, 0, 0, 0)
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(481, 53)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(56, 13)
        Me.Label39.TabIndex = 38
        Me.Label39.Text = "From Date"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(19, 303)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(42, 13)
        Me.Label50.TabIndex = 36
        Me.Label50.Text = "Label 4"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(235, 226)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(25, 13)
        Me.Label46.TabIndex = 36
        Me.Label46.Text = "Site"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(19, 223)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(18, 13)
        Me.Label38.TabIndex = 36
        Me.Label38.Text = "ID"
        '
        'txtLabel4
        '
        Me.txtLabel4.Location = New System.Drawing.Point(116, 299)
        Me.txtLabel4.Name = "txtLabel4"
        Me.txtLabel4.Size = New System.Drawing.Size(99, 20)
        Me.txtLabel4.TabIndex = 35
        '
        'txtSite
        '
        Me.txtSite.Location = New System.Drawing.Point(332, 222)
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Size = New System.Drawing.Size(99, 20)
        Me.txtSite.TabIndex = 35
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(116, 219)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(99, 20)
        Me.txtID.TabIndex = 35
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(19, 283)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(42, 13)
        Me.Label49.TabIndex = 34
        Me.Label49.Text = "Label 3"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(235, 205)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(75, 13)
        Me.Label45.TabIndex = 34
        Me.Label45.Text = "Multi site Type"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(19, 203)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(60, 13)
        Me.Label37.TabIndex = 34
        Me.Label37.Text = "Description"
        '
        'txtlabel3
        '
        Me.txtlabel3.Location = New System.Drawing.Point(116, 279)
        Me.txtlabel3.Name = "txtlabel3"
        Me.txtlabel3.Size = New System.Drawing.Size(99, 20)
        Me.txtlabel3.TabIndex = 33
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(116, 199)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(99, 20)
        Me.txtDescription.TabIndex = 33
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(19, 263)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(42, 13)
        Me.Label48.TabIndex = 32
        Me.Label48.Text = "Label 2"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(235, 185)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(63, 13)
        Me.Label44.TabIndex = 32
        Me.Label44.Text = "Lift Program"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(19, 183)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(63, 13)
        Me.Label36.TabIndex = 32
        Me.Label36.Text = "Car Number"
        '
        'txtLabel2
        '
        Me.txtLabel2.Location = New System.Drawing.Point(116, 259)
        Me.txtLabel2.Name = "txtLabel2"
        Me.txtLabel2.Size = New System.Drawing.Size(99, 20)
        Me.txtLabel2.TabIndex = 31
        '
        'txtLift
        '
        Me.txtLift.Location = New System.Drawing.Point(332, 181)
        Me.txtLift.Name = "txtLift"
        Me.txtLift.Size = New System.Drawing.Size(99, 20)
        Me.txtLift.TabIndex = 31
        '
        'txtCarNumber
        '
        Me.txtCarNumber.Location = New System.Drawing.Point(116, 179)
        Me.txtCarNumber.Name = "txtCarNumber"
        Me.txtCarNumber.Size = New System.Drawing.Size(99, 20)
        Me.txtCarNumber.TabIndex = 31
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(235, 246)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(51, 13)
        Me.Label51.TabIndex = 30
        Me.Label51.Text = "Company"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(19, 243)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(42, 13)
        Me.Label47.TabIndex = 30
        Me.Label47.Text = "Label 1"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(235, 165)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(100, 13)
        Me.Label43.TabIndex = 30
        Me.Label43.Text = "Parking User Group"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(19, 163)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(22, 13)
        Me.Label35.TabIndex = 30
        Me.Label35.Text = "Zip"
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(332, 242)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(99, 20)
        Me.txtCompany.TabIndex = 29
        '
        'txtLabel1
        '
        Me.txtLabel1.Location = New System.Drawing.Point(116, 239)
        Me.txtLabel1.Name = "txtLabel1"
        Me.txtLabel1.Size = New System.Drawing.Size(99, 20)
        Me.txtLabel1.TabIndex = 29
        '
        'txtParking
        '
        Me.txtParking.Location = New System.Drawing.Point(332, 161)
        Me.txtParking.Name = "txtParking"
        Me.txtParking.Size = New System.Drawing.Size(99, 20)
        Me.txtParking.TabIndex = 29
        '
        'txtZip
        '
        Me.txtZip.Location = New System.Drawing.Point(116, 159)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(99, 20)
        Me.txtZip.TabIndex = 29
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(235, 145)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(50, 13)
        Me.Label42.TabIndex = 28
        Me.Label42.Text = "Pin Code"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(19, 143)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 13)
        Me.Label34.TabIndex = 28
        Me.Label34.Text = "City"
        '
        'txtPinCode
        '
        Me.txtPinCode.Location = New System.Drawing.Point(332, 141)
        Me.txtPinCode.Name = "txtPinCode"
        Me.txtPinCode.Size = New System.Drawing.Size(99, 20)
        Me.txtPinCode.TabIndex = 27
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(116, 139)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(99, 20)
        Me.txtCity.TabIndex = 27
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(235, 125)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 13)
        Me.Label41.TabIndex = 26
        Me.Label41.Text = "Photo"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(19, 123)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(35, 13)
        Me.Label33.TabIndex = 26
        Me.Label33.Text = "Street"
        '
        'txtPhoto
        '
        Me.txtPhoto.Location = New System.Drawing.Point(332, 121)
        Me.txtPhoto.Name = "txtPhoto"
        Me.txtPhoto.Size = New System.Drawing.Size(99, 20)
        Me.txtPhoto.TabIndex = 25
        '
        'txtStreet
        '
        Me.txtStreet.Location = New System.Drawing.Point(116, 119)
        Me.txtStreet.Name = "txtStreet"
        Me.txtStreet.Size = New System.Drawing.Size(99, 20)
        Me.txtStreet.TabIndex = 25
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(19, 103)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 13)
        Me.Label32.TabIndex = 24
        Me.Label32.Text = "Personnal Phone"
        '
        'txtPersonnalPhone
        '
        Me.txtPersonnalPhone.Location = New System.Drawing.Point(116, 99)
        Me.txtPersonnalPhone.Name = "txtPersonnalPhone"
        Me.txtPersonnalPhone.Size = New System.Drawing.Size(99, 20)
        Me.txtPersonnalPhone.TabIndex = 23
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(19, 83)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(68, 13)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "Office phone"
        '
        'txtOfficePhone
        '
        Me.txtOfficePhone.Location = New System.Drawing.Point(116, 79)
        Me.txtOfficePhone.Name = "txtOfficePhone"
        Me.txtOfficePhone.Size = New System.Drawing.Size(99, 20)
        Me.txtOfficePhone.TabIndex = 21
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(19, 63)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(62, 13)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "Department"
        '
        'txtDepartment
        '
        Me.txtDepartment.Location = New System.Drawing.Point(116, 59)
        Me.txtDepartment.Name = "txtDepartment"
        Me.txtDepartment.Size = New System.Drawing.Size(99, 20)
        Me.txtDepartment.TabIndex = 19
        '
        'cboBadgeType
        '
        Me.cboBadgeType.FormattingEnabled = True
        Me.cboBadgeType.Items.AddRange(New Object() {"Magnetic", "BarCode", "Wiegand", "Wiegand2 ", "WiegandKeypad", "BioSmartCard", "Touch", "Radio"})
        Me.cboBadgeType.Location = New System.Drawing.Point(332, 100)
        Me.cboBadgeType.Name = "cboBadgeType"
        Me.cboBadgeType.Size = New System.Drawing.Size(99, 21)
        Me.cboBadgeType.TabIndex = 18
        Me.cboBadgeType.Text = "Wiegand"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(235, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(65, 13)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "Badge Type"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label28.Location = New System.Drawing.Point(523, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(126, 37)
        Me.Label28.TabIndex = 16
        '
        'cboType
        '
        Me.cboType.FormattingEnabled = True
        Me.cboType.Items.AddRange(New Object() {"Visitor", "Cardholder", "Guard", "DELETED"})
        Me.cboType.Location = New System.Drawing.Point(332, 59)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(99, 21)
        Me.cboType.TabIndex = 15
        Me.cboType.Text = "Cardholder"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(478, -3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(98, 13)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "* = Mandatory Field"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(235, 63)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 13)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Type"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(235, 84)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 13)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "Badge Code"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(19, 43)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 13)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "Access Group"
        '
        'txtBadge
        '
        Me.txtBadge.Location = New System.Drawing.Point(332, 80)
        Me.txtBadge.Name = "txtBadge"
        Me.txtBadge.Size = New System.Drawing.Size(99, 20)
        Me.txtBadge.TabIndex = 12
        Me.txtBadge.Text = "12345678"
        '
        'txtAccessGroup
        '
        Me.txtAccessGroup.Location = New System.Drawing.Point(116, 39)
        Me.txtAccessGroup.Name = "txtAccessGroup"
        Me.txtAccessGroup.Size = New System.Drawing.Size(99, 20)
        Me.txtAccessGroup.TabIndex = 10
        Me.txtAccessGroup.Text = "Anytime Anywhere"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(235, 43)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 13)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "First Name"
        '
        'txtFirst_Name
        '
        Me.txtFirst_Name.Location = New System.Drawing.Point(332, 39)
        Me.txtFirst_Name.Name = "txtFirst_Name"
        Me.txtFirst_Name.Size = New System.Drawing.Size(99, 20)
        Me.txtFirst_Name.TabIndex = 10
        Me.txtFirst_Name.Text = "John"
        '
        'btnImport
        '
        Me.btnImport.Image = My.Resources.Resources.shell32_177
        Me.btnImport.Location = New System.Drawing.Point(481, 21)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(36, 25)
        Me.btnImport.TabIndex = 9
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(235, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 13)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Last Name *"
        '
        'txtLast_Name
        '
        Me.txtLast_Name.BackColor = System.Drawing.SystemColors.Info
        Me.txtLast_Name.Location = New System.Drawing.Point(332, 19)
        Me.txtLast_Name.Name = "txtLast_Name"
        Me.txtLast_Name.Size = New System.Drawing.Size(99, 20)
        Me.txtLast_Name.TabIndex = 7
        Me.txtLast_Name.Text = "Smith"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(19, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 13)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Number *"
        '
        'txtNumber
        '
        Me.txtNumber.BackColor = System.Drawing.SystemColors.Info
        Me.txtNumber.Location = New System.Drawing.Point(116, 19)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Size = New System.Drawing.Size(99, 20)
        Me.txtNumber.TabIndex = 5
        Me.txtNumber.Text = "Dir784"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.StatusStrip1)
        Me.Panel1.Controls.Add(Me.DisplayUnDocumented)
        Me.Panel1.Controls.Add(Me.RichTextBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(668, 219)
        Me.Panel1.TabIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 197)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(668, 22)
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(251, 17)
        Me.ToolStripStatusLabel1.Spring = True
        Me.ToolStripStatusLabel1.Tag = ""
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.AutoSize = False
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(400, 16)
        Me.ToolStripProgressBar1.Step = 1
        Me.ToolStripProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'DisplayUnDocumented
        '
        Me.DisplayUnDocumented.AutoSize = True
        Me.DisplayUnDocumented.Checked = True
        Me.DisplayUnDocumented.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DisplayUnDocumented.Location = New System.Drawing.Point(177, 3)
        Me.DisplayUnDocumented.Name = "DisplayUnDocumented"
        Me.DisplayUnDocumented.Size = New System.Drawing.Size(240, 17)
        Me.DisplayUnDocumented.TabIndex = 5
        Me.DisplayUnDocumented.Text = "Display UnDocumented Messages and Errors"
        Me.DisplayUnDocumented.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 29)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(670, 165)
        Me.RichTextBox1.TabIndex = 4
        Me.RichTextBox1.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Clear "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(668, 584)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "Test Access Control APIs"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.Polling.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
