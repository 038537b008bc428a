Partial Class AgingForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboComPort = New System.Windows.Forms.ComboBox()
        Me.cmdSerial = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtExtTemp1 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.txtExtTemp2 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txbDevTemp = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txbCartTemp = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.nudErrRange = New System.Windows.Forms.NumericUpDown()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.lbJigNum = New System.Windows.Forms.Label()
        Me.nudJigNum = New System.Windows.Forms.NumericUpDown()
        Me.btn_limit = New System.Windows.Forms.Button()
        Me.btn_shot = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lb_limit = New System.Windows.Forms.Label()
        Me.txb_limit = New System.Windows.Forms.TextBox()
        Me.btn_limit_save = New System.Windows.Forms.Button()
        Me.gb_limit = New System.Windows.Forms.GroupBox()
        Me.lb_minimum = New System.Windows.Forms.Label()
        Me.txb_minimum = New System.Windows.Forms.TextBox()
        Me.lb_maximum = New System.Windows.Forms.Label()
        Me.txb_maximum = New System.Windows.Forms.TextBox()
        Me.btn_shot_ok = New System.Windows.Forms.Button()
        Me.gb_shot_range = New System.Windows.Forms.GroupBox()
        Me.btnRun1 = New System.Windows.Forms.Button()
        Me.txbInfoBox1 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txbMainSN1 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txbCartSN1 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txbStartTime1 = New System.Windows.Forms.TextBox()
        Me.lblEndRuntime1 = New System.Windows.Forms.Label()
        Me.txbEndTime1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txbShotCnt1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtMainStartTemp1 = New System.Windows.Forms.TextBox()
        Me.txtCartStartTemp1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMainEndTemp1 = New System.Windows.Forms.TextBox()
        Me.txtCartEndTemp1 = New System.Windows.Forms.TextBox()
        Me.chbAutoPowerOn1 = New System.Windows.Forms.CheckBox()
        Me.txbCmdWindow1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.gpbInfo1 = New System.Windows.Forms.GroupBox()
        Me.btnRun2 = New System.Windows.Forms.Button()
        Me.txbInfoBox2 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txbMainSN2 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txbCartSN2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txbStartTime2 = New System.Windows.Forms.TextBox()
        Me.lblEndRuntime2 = New System.Windows.Forms.Label()
        Me.txbEndTime2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txbShotCnt2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtMainStartTemp2 = New System.Windows.Forms.TextBox()
        Me.txtCartStartTemp2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMainEndTemp2 = New System.Windows.Forms.TextBox()
        Me.txtCartEndTemp2 = New System.Windows.Forms.TextBox()
        Me.chbAutoPowerOn2 = New System.Windows.Forms.CheckBox()
        Me.txbCmdWindow2 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.gpbInfo2 = New System.Windows.Forms.GroupBox()
        Me.btnRun3 = New System.Windows.Forms.Button()
        Me.txbInfoBox3 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txbMainSN3 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txbCartSN3 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txbStartTime3 = New System.Windows.Forms.TextBox()
        Me.lblEndRuntime3 = New System.Windows.Forms.Label()
        Me.txbEndTime3 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txbShotCnt3 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtMainStartTemp3 = New System.Windows.Forms.TextBox()
        Me.txtCartStartTemp3 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtMainEndTemp3 = New System.Windows.Forms.TextBox()
        Me.txtCartEndTemp3 = New System.Windows.Forms.TextBox()
        Me.chbAutoPowerOn3 = New System.Windows.Forms.CheckBox()
        Me.txbCmdWindow3 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.gpbInfo3 = New System.Windows.Forms.GroupBox()
        Me.btnRun4 = New System.Windows.Forms.Button()
        Me.txbInfoBox4 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txbMainSN4 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txbCartSN4 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txbStartTime4 = New System.Windows.Forms.TextBox()
        Me.lblEndRuntime4 = New System.Windows.Forms.Label()
        Me.txbEndTime4 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txbShotCnt4 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtMainStartTemp4 = New System.Windows.Forms.TextBox()
        Me.txtCartStartTemp4 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtMainEndTemp4 = New System.Windows.Forms.TextBox()
        Me.txtCartEndTemp4 = New System.Windows.Forms.TextBox()
        Me.chbAutoPowerOn4 = New System.Windows.Forms.CheckBox()
        Me.txbCmdWindow4 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.gpbInfo4 = New System.Windows.Forms.GroupBox()
        Me.btnRun5 = New System.Windows.Forms.Button()
        Me.txbInfoBox5 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txbMainSN5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txbCartSN5 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txbStartTime5 = New System.Windows.Forms.TextBox()
        Me.lblEndRuntime5 = New System.Windows.Forms.Label()
        Me.txbEndTime5 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txbShotCnt5 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtMainStartTemp5 = New System.Windows.Forms.TextBox()
        Me.txtCartStartTemp5 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtMainEndTemp5 = New System.Windows.Forms.TextBox()
        Me.txtCartEndTemp5 = New System.Windows.Forms.TextBox()
        Me.chbAutoPowerOn5 = New System.Windows.Forms.CheckBox()
        Me.txbCmdWindow5 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.gpbInfo5 = New System.Windows.Forms.GroupBox()
        Me.btnRun6 = New System.Windows.Forms.Button()
        Me.txbInfoBox6 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txbMainSN6 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txbCartSN6 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txbStartTime6 = New System.Windows.Forms.TextBox()
        Me.lblEndRuntime6 = New System.Windows.Forms.Label()
        Me.txbEndTime6 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txbShotCnt6 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtMainStartTemp6 = New System.Windows.Forms.TextBox()
        Me.txtCartStartTemp6 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtMainEndTemp6 = New System.Windows.Forms.TextBox()
        Me.txtCartEndTemp6 = New System.Windows.Forms.TextBox()
        Me.chbAutoPowerOn6 = New System.Windows.Forms.CheckBox()
        Me.txbCmdWindow6 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.gpbInfo6 = New System.Windows.Forms.GroupBox()
        Me.btnRun7 = New System.Windows.Forms.Button()
        Me.txbInfoBox7 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txbMainSN7 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txbCartSN7 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txbStartTime7 = New System.Windows.Forms.TextBox()
        Me.lblEndRuntime7 = New System.Windows.Forms.Label()
        Me.txbEndTime7 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txbShotCnt7 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtMainStartTemp7 = New System.Windows.Forms.TextBox()
        Me.txtCartStartTemp7 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtMainEndTemp7 = New System.Windows.Forms.TextBox()
        Me.txtCartEndTemp7 = New System.Windows.Forms.TextBox()
        Me.chbAutoPowerOn7 = New System.Windows.Forms.CheckBox()
        Me.txbCmdWindow7 = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.gpbInfo7 = New System.Windows.Forms.GroupBox()
        Me.btnRun8 = New System.Windows.Forms.Button()
        Me.txbInfoBox8 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txbMainSN8 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txbCartSN8 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txbStartTime8 = New System.Windows.Forms.TextBox()
        Me.lblEndRuntime8 = New System.Windows.Forms.Label()
        Me.txbEndTime8 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txbShotCnt8 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtMainStartTemp8 = New System.Windows.Forms.TextBox()
        Me.txtCartStartTemp8 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtMainEndTemp8 = New System.Windows.Forms.TextBox()
        Me.txtCartEndTemp8 = New System.Windows.Forms.TextBox()
        Me.chbAutoPowerOn8 = New System.Windows.Forms.CheckBox()
        Me.txbCmdWindow8 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.gpbInfo8 = New System.Windows.Forms.GroupBox()
        Me.btnRun9 = New System.Windows.Forms.Button()
        Me.txbInfoBox9 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.txbMainSN9 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txbCartSN9 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txbStartTime9 = New System.Windows.Forms.TextBox()
        Me.lblEndRuntime9 = New System.Windows.Forms.Label()
        Me.txbEndTime9 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txbShotCnt9 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtMainStartTemp9 = New System.Windows.Forms.TextBox()
        Me.txtCartStartTemp9 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtMainEndTemp9 = New System.Windows.Forms.TextBox()
        Me.txtCartEndTemp9 = New System.Windows.Forms.TextBox()
        Me.chbAutoPowerOn9 = New System.Windows.Forms.CheckBox()
        Me.txbCmdWindow9 = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.gpbInfo9 = New System.Windows.Forms.GroupBox()
        Me.btnRun10 = New System.Windows.Forms.Button()
        Me.txbInfoBox10 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txbMainSN10 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.txbCartSN10 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txbStartTime10 = New System.Windows.Forms.TextBox()
        Me.lblEndRuntime10 = New System.Windows.Forms.Label()
        Me.txbEndTime10 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txbShotCnt10 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtMainStartTemp10 = New System.Windows.Forms.TextBox()
        Me.txtCartStartTemp10 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtMainEndTemp10 = New System.Windows.Forms.TextBox()
        Me.txtCartEndTemp10 = New System.Windows.Forms.TextBox()
        Me.chbAutoPowerOn10 = New System.Windows.Forms.CheckBox()
        Me.txbCmdWindow10 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.gpbInfo10 = New System.Windows.Forms.GroupBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.runTimeTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LiveTimer = New System.Windows.Forms.Timer(Me.components)
        Me.cmdTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gb_limit.SuspendLayout()
        Me.gb_shot_range.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.gpbInfo1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.gpbInfo2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.gpbInfo3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.gpbInfo4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.gpbInfo5.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.gpbInfo6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.gpbInfo7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.gpbInfo8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.gpbInfo9.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.gpbInfo10.SuspendLayout()
        CType(Me.nudErrRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudJigNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.Blue
        Me.lblTime.Location = New System.Drawing.Point(10, 40)
        Me.lblTime.Name = "lblTime"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblTime)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(250, 95)
        Me.GroupBox4.Text = "현재시간"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "통신포트"
        '
        'cboComPort
        '
        Me.cboComPort.BackColor = System.Drawing.Color.Yellow
        Me.cboComPort.FormattingEnabled = True
        Me.cboComPort.Location = New System.Drawing.Point(10, 55)
        Me.cboComPort.Name = "cboComPort"
        Me.cboComPort.Size = New System.Drawing.Size(140, 21)
        '
        'cmdSerial
        '
        Me.cmdSerial.Enabled = False
        Me.cmdSerial.Location = New System.Drawing.Point(160, 52)
        Me.cmdSerial.Name = "cmdSerial"
        Me.cmdSerial.Size = New System.Drawing.Size(100, 28)
        Me.cmdSerial.Text = "열기"
        Me.cmdSerial.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cboComPort)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.cmdSerial)
        Me.GroupBox3.Location = New System.Drawing.Point(260, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(270, 95)
        Me.GroupBox3.Text = "통신 설정"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "CH 1-5"
        '
        'txtExtTemp1
        '
        Me.txtExtTemp1.Location = New System.Drawing.Point(90, 27)
        Me.txtExtTemp1.Name = "txtExtTemp1"
        Me.txtExtTemp1.Size = New System.Drawing.Size(100, 21)
        Me.txtExtTemp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtExtTemp1.ReadOnly = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(10, 63)
        Me.Label85.Name = "Label85"
        Me.Label85.Text = "CH 6-10"
        '
        'txtExtTemp2
        '
        Me.txtExtTemp2.Location = New System.Drawing.Point(90, 60)
        Me.txtExtTemp2.Name = "txtExtTemp2"
        Me.txtExtTemp2.Size = New System.Drawing.Size(100, 21)
        Me.txtExtTemp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtExtTemp2.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtExtTemp1)
        Me.GroupBox1.Controls.Add(Me.Label85)
        Me.GroupBox1.Controls.Add(Me.txtExtTemp2)
        Me.GroupBox1.Location = New System.Drawing.Point(535, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 95)
        Me.GroupBox1.Text = "외부 온도"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "본체 온도"
        '
        'txbDevTemp
        '
        Me.txbDevTemp.Location = New System.Drawing.Point(80, 24)
        Me.txbDevTemp.Name = "txbDevTemp"
        Me.txbDevTemp.Size = New System.Drawing.Size(50, 21)
        Me.txbDevTemp.Text = "60"
        Me.txbDevTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(140, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "카트 온도"
        '
        'txbCartTemp
        '
        Me.txbCartTemp.Location = New System.Drawing.Point(210, 24)
        Me.txbCartTemp.Name = "txbCartTemp"
        Me.txbCartTemp.Size = New System.Drawing.Size(50, 21)
        Me.txbCartTemp.Text = "60"
        Me.txbCartTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(270, 27)
        Me.Label86.Name = "Label86"
        Me.Label86.Text = "초과 허용"
        '
        'nudErrRange
        '
        Me.nudErrRange.Location = New System.Drawing.Point(340, 24)
        Me.nudErrRange.Name = "nudErrRange"
        Me.nudErrRange.Size = New System.Drawing.Size(50, 21)
        Me.nudErrRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudErrRange.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(395, 27)
        Me.Label87.Name = "Label87"
        Me.Label87.Text = "회"
        '
        'lbJigNum
        '
        Me.lbJigNum.AutoSize = True
        Me.lbJigNum.Location = New System.Drawing.Point(10, 62)
        Me.lbJigNum.Name = "lbJigNum"
        Me.lbJigNum.Text = "지그 번호"
        '
        'nudJigNum
        '
        Me.nudJigNum.Location = New System.Drawing.Point(80, 59)
        Me.nudJigNum.Name = "nudJigNum"
        Me.nudJigNum.Size = New System.Drawing.Size(50, 21)
        Me.nudJigNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_limit
        '
        Me.btn_limit.Location = New System.Drawing.Point(140, 56)
        Me.btn_limit.Name = "btn_limit"
        Me.btn_limit.Size = New System.Drawing.Size(110, 28)
        Me.btn_limit.Text = "Shot 제한"
        Me.btn_limit.UseVisualStyleBackColor = True
        '
        'btn_shot
        '
        Me.btn_shot.Location = New System.Drawing.Point(260, 56)
        Me.btn_shot.Name = "btn_shot"
        Me.btn_shot.Size = New System.Drawing.Size(110, 28)
        Me.btn_shot.Text = "Shot 범위"
        Me.btn_shot.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(380, 56)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 28)
        Me.Button2.Text = "DB 테스트"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txbDevTemp)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txbCartTemp)
        Me.GroupBox2.Controls.Add(Me.Label86)
        Me.GroupBox2.Controls.Add(Me.nudErrRange)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.lbJigNum)
        Me.GroupBox2.Controls.Add(Me.nudJigNum)
        Me.GroupBox2.Controls.Add(Me.btn_limit)
        Me.GroupBox2.Controls.Add(Me.btn_shot)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Location = New System.Drawing.Point(740, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(500, 95)
        Me.GroupBox2.Text = "설정"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button1.Location = New System.Drawing.Point(1245, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 90)
        Me.Button1.Text = "종료"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lb_limit
        '
        Me.lb_limit.AutoSize = True
        Me.lb_limit.Location = New System.Drawing.Point(10, 30)
        Me.lb_limit.Name = "lb_limit"
        Me.lb_limit.Text = "Shot 제한"
        '
        'txb_limit
        '
        Me.txb_limit.Location = New System.Drawing.Point(90, 27)
        Me.txb_limit.Name = "txb_limit"
        Me.txb_limit.Size = New System.Drawing.Size(90, 21)
        Me.txb_limit.Text = "100"
        Me.txb_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_limit_save
        '
        Me.btn_limit_save.Location = New System.Drawing.Point(90, 55)
        Me.btn_limit_save.Name = "btn_limit_save"
        Me.btn_limit_save.Size = New System.Drawing.Size(90, 28)
        Me.btn_limit_save.Text = "저장"
        Me.btn_limit_save.UseVisualStyleBackColor = True
        '
        'gb_limit
        '
        Me.gb_limit.Controls.Add(Me.lb_limit)
        Me.gb_limit.Controls.Add(Me.txb_limit)
        Me.gb_limit.Controls.Add(Me.btn_limit_save)
        Me.gb_limit.Visible = False
        Me.gb_limit.Location = New System.Drawing.Point(880, 100)
        Me.gb_limit.Name = "gb_limit"
        Me.gb_limit.Size = New System.Drawing.Size(200, 95)
        Me.gb_limit.Text = "Shot 제한"
        '
        'lb_minimum
        '
        Me.lb_minimum.AutoSize = True
        Me.lb_minimum.Location = New System.Drawing.Point(10, 30)
        Me.lb_minimum.Name = "lb_minimum"
        Me.lb_minimum.Text = "최소"
        '
        'txb_minimum
        '
        Me.txb_minimum.Location = New System.Drawing.Point(50, 27)
        Me.txb_minimum.Name = "txb_minimum"
        Me.txb_minimum.Size = New System.Drawing.Size(70, 21)
        Me.txb_minimum.Text = "90"
        Me.txb_minimum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_maximum
        '
        Me.lb_maximum.AutoSize = True
        Me.lb_maximum.Location = New System.Drawing.Point(130, 30)
        Me.lb_maximum.Name = "lb_maximum"
        Me.lb_maximum.Text = "최대"
        '
        'txb_maximum
        '
        Me.txb_maximum.Location = New System.Drawing.Point(170, 27)
        Me.txb_maximum.Name = "txb_maximum"
        Me.txb_maximum.Size = New System.Drawing.Size(70, 21)
        Me.txb_maximum.Text = "110"
        Me.txb_maximum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_shot_ok
        '
        Me.btn_shot_ok.Location = New System.Drawing.Point(150, 55)
        Me.btn_shot_ok.Name = "btn_shot_ok"
        Me.btn_shot_ok.Size = New System.Drawing.Size(90, 28)
        Me.btn_shot_ok.Text = "확인"
        Me.btn_shot_ok.UseVisualStyleBackColor = True
        '
        'gb_shot_range
        '
        Me.gb_shot_range.Controls.Add(Me.lb_minimum)
        Me.gb_shot_range.Controls.Add(Me.txb_minimum)
        Me.gb_shot_range.Controls.Add(Me.lb_maximum)
        Me.gb_shot_range.Controls.Add(Me.txb_maximum)
        Me.gb_shot_range.Controls.Add(Me.btn_shot_ok)
        Me.gb_shot_range.Visible = False
        Me.gb_shot_range.Location = New System.Drawing.Point(1090, 100)
        Me.gb_shot_range.Name = "gb_shot_range"
        Me.gb_shot_range.Size = New System.Drawing.Size(260, 95)
        Me.gb_shot_range.Text = "Shot 범위"
        '
        'btnRun1
        '
        Me.btnRun1.Location = New System.Drawing.Point(8, 20)
        Me.btnRun1.Name = "btnRun1"
        Me.btnRun1.Size = New System.Drawing.Size(80, 28)
        Me.btnRun1.Text = "시작"
        Me.btnRun1.UseVisualStyleBackColor = True
        '
        'txbInfoBox1
        '
        Me.txbInfoBox1.Location = New System.Drawing.Point(95, 23)
        Me.txbInfoBox1.Name = "txbInfoBox1"
        Me.txbInfoBox1.Size = New System.Drawing.Size(165, 21)
        Me.txbInfoBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbInfoBox1.ReadOnly = True
        Me.txbInfoBox1.ForeColor = System.Drawing.Color.White
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(8, 58)
        Me.Label67.Name = "Label67"
        Me.Label67.Text = "본체 SN"
        '
        'txbMainSN1
        '
        Me.txbMainSN1.Location = New System.Drawing.Point(95, 55)
        Me.txbMainSN1.Name = "txbMainSN1"
        Me.txbMainSN1.Size = New System.Drawing.Size(165, 21)
        Me.txbMainSN1.Text = "Click"
        Me.txbMainSN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(8, 83)
        Me.Label74.Name = "Label74"
        Me.Label74.Text = "카트 SN"
        '
        'txbCartSN1
        '
        Me.txbCartSN1.Location = New System.Drawing.Point(95, 80)
        Me.txbCartSN1.Name = "txbCartSN1"
        Me.txbCartSN1.Size = New System.Drawing.Size(165, 21)
        Me.txbCartSN1.Text = "Click"
        Me.txbCartSN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 108)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "시작 시간"
        '
        'txbStartTime1
        '
        Me.txbStartTime1.Location = New System.Drawing.Point(95, 105)
        Me.txbStartTime1.Name = "txbStartTime1"
        Me.txbStartTime1.Size = New System.Drawing.Size(165, 21)
        Me.txbStartTime1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStartTime1.ReadOnly = True
        '
        'lblEndRuntime1
        '
        Me.lblEndRuntime1.AutoSize = True
        Me.lblEndRuntime1.Location = New System.Drawing.Point(8, 133)
        Me.lblEndRuntime1.Name = "lblEndRuntime1"
        Me.lblEndRuntime1.Text = "진행 시간"
        '
        'txbEndTime1
        '
        Me.txbEndTime1.Location = New System.Drawing.Point(95, 130)
        Me.txbEndTime1.Name = "txbEndTime1"
        Me.txbEndTime1.Size = New System.Drawing.Size(165, 21)
        Me.txbEndTime1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEndTime1.ReadOnly = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 158)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Shot"
        '
        'txbShotCnt1
        '
        Me.txbShotCnt1.Location = New System.Drawing.Point(95, 155)
        Me.txbShotCnt1.Name = "txbShotCnt1"
        Me.txbShotCnt1.Size = New System.Drawing.Size(165, 21)
        Me.txbShotCnt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbShotCnt1.ReadOnly = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(120, 182)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "본체"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(207, 182)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "카트"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 203)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "시작 온도"
        '
        'txtMainStartTemp1
        '
        Me.txtMainStartTemp1.Location = New System.Drawing.Point(95, 200)
        Me.txtMainStartTemp1.Name = "txtMainStartTemp1"
        Me.txtMainStartTemp1.Size = New System.Drawing.Size(78, 21)
        Me.txtMainStartTemp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainStartTemp1.ReadOnly = True
        '
        'txtCartStartTemp1
        '
        Me.txtCartStartTemp1.Location = New System.Drawing.Point(182, 200)
        Me.txtCartStartTemp1.Name = "txtCartStartTemp1"
        Me.txtCartStartTemp1.Size = New System.Drawing.Size(78, 21)
        Me.txtCartStartTemp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartStartTemp1.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 228)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "종료 온도"
        '
        'txtMainEndTemp1
        '
        Me.txtMainEndTemp1.Location = New System.Drawing.Point(95, 225)
        Me.txtMainEndTemp1.Name = "txtMainEndTemp1"
        Me.txtMainEndTemp1.Size = New System.Drawing.Size(78, 21)
        Me.txtMainEndTemp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainEndTemp1.ReadOnly = True
        '
        'txtCartEndTemp1
        '
        Me.txtCartEndTemp1.Location = New System.Drawing.Point(182, 225)
        Me.txtCartEndTemp1.Name = "txtCartEndTemp1"
        Me.txtCartEndTemp1.Size = New System.Drawing.Size(78, 21)
        Me.txtCartEndTemp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartEndTemp1.ReadOnly = True
        '
        'chbAutoPowerOn1
        '
        Me.chbAutoPowerOn1.AutoSize = True
        Me.chbAutoPowerOn1.Location = New System.Drawing.Point(8, 252)
        Me.chbAutoPowerOn1.Name = "chbAutoPowerOn1"
        Me.chbAutoPowerOn1.Text = "자동 전원 ON"
        Me.chbAutoPowerOn1.UseVisualStyleBackColor = True
        '
        'txbCmdWindow1
        '
        Me.txbCmdWindow1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txbCmdWindow1.Multiline = True
        Me.txbCmdWindow1.Name = "txbCmdWindow1"
        Me.txbCmdWindow1.ReadOnly = True
        Me.txbCmdWindow1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txbCmdWindow1)
        Me.Panel1.Location = New System.Drawing.Point(8, 277)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(254, 85)
        '
        'gpbInfo1
        '
        Me.gpbInfo1.Controls.Add(Me.btnRun1)
        Me.gpbInfo1.Controls.Add(Me.txbInfoBox1)
        Me.gpbInfo1.Controls.Add(Me.Label67)
        Me.gpbInfo1.Controls.Add(Me.txbMainSN1)
        Me.gpbInfo1.Controls.Add(Me.Label74)
        Me.gpbInfo1.Controls.Add(Me.txbCartSN1)
        Me.gpbInfo1.Controls.Add(Me.Label28)
        Me.gpbInfo1.Controls.Add(Me.txbStartTime1)
        Me.gpbInfo1.Controls.Add(Me.lblEndRuntime1)
        Me.gpbInfo1.Controls.Add(Me.txbEndTime1)
        Me.gpbInfo1.Controls.Add(Me.Label9)
        Me.gpbInfo1.Controls.Add(Me.txbShotCnt1)
        Me.gpbInfo1.Controls.Add(Me.Label13)
        Me.gpbInfo1.Controls.Add(Me.Label12)
        Me.gpbInfo1.Controls.Add(Me.Label10)
        Me.gpbInfo1.Controls.Add(Me.txtMainStartTemp1)
        Me.gpbInfo1.Controls.Add(Me.txtCartStartTemp1)
        Me.gpbInfo1.Controls.Add(Me.Label4)
        Me.gpbInfo1.Controls.Add(Me.txtMainEndTemp1)
        Me.gpbInfo1.Controls.Add(Me.txtCartEndTemp1)
        Me.gpbInfo1.Controls.Add(Me.chbAutoPowerOn1)
        Me.gpbInfo1.Controls.Add(Me.Panel1)
        Me.gpbInfo1.Enabled = False
        Me.gpbInfo1.Location = New System.Drawing.Point(5, 110)
        Me.gpbInfo1.Name = "gpbInfo1"
        Me.gpbInfo1.Size = New System.Drawing.Size(270, 370)
        Me.gpbInfo1.Text = "CH 1"
        '
        'btnRun2
        '
        Me.btnRun2.Location = New System.Drawing.Point(8, 20)
        Me.btnRun2.Name = "btnRun2"
        Me.btnRun2.Size = New System.Drawing.Size(80, 28)
        Me.btnRun2.Text = "시작"
        Me.btnRun2.UseVisualStyleBackColor = True
        '
        'txbInfoBox2
        '
        Me.txbInfoBox2.Location = New System.Drawing.Point(95, 23)
        Me.txbInfoBox2.Name = "txbInfoBox2"
        Me.txbInfoBox2.Size = New System.Drawing.Size(165, 21)
        Me.txbInfoBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbInfoBox2.ReadOnly = True
        Me.txbInfoBox2.ForeColor = System.Drawing.Color.White
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(8, 58)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "본체 SN"
        '
        'txbMainSN2
        '
        Me.txbMainSN2.Location = New System.Drawing.Point(95, 55)
        Me.txbMainSN2.Name = "txbMainSN2"
        Me.txbMainSN2.Size = New System.Drawing.Size(165, 21)
        Me.txbMainSN2.Text = "Click"
        Me.txbMainSN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(8, 83)
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "카트 SN"
        '
        'txbCartSN2
        '
        Me.txbCartSN2.Location = New System.Drawing.Point(95, 80)
        Me.txbCartSN2.Name = "txbCartSN2"
        Me.txbCartSN2.Size = New System.Drawing.Size(165, 21)
        Me.txbCartSN2.Text = "Click"
        Me.txbCartSN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "시작 시간"
        '
        'txbStartTime2
        '
        Me.txbStartTime2.Location = New System.Drawing.Point(95, 105)
        Me.txbStartTime2.Name = "txbStartTime2"
        Me.txbStartTime2.Size = New System.Drawing.Size(165, 21)
        Me.txbStartTime2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStartTime2.ReadOnly = True
        '
        'lblEndRuntime2
        '
        Me.lblEndRuntime2.AutoSize = True
        Me.lblEndRuntime2.Location = New System.Drawing.Point(8, 133)
        Me.lblEndRuntime2.Name = "lblEndRuntime2"
        Me.lblEndRuntime2.Text = "진행 시간"
        '
        'txbEndTime2
        '
        Me.txbEndTime2.Location = New System.Drawing.Point(95, 130)
        Me.txbEndTime2.Name = "txbEndTime2"
        Me.txbEndTime2.Size = New System.Drawing.Size(165, 21)
        Me.txbEndTime2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEndTime2.ReadOnly = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Shot"
        '
        'txbShotCnt2
        '
        Me.txbShotCnt2.Location = New System.Drawing.Point(95, 155)
        Me.txbShotCnt2.Name = "txbShotCnt2"
        Me.txbShotCnt2.Size = New System.Drawing.Size(165, 21)
        Me.txbShotCnt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbShotCnt2.ReadOnly = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(120, 182)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "본체"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(207, 182)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "카트"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 203)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "시작 온도"
        '
        'txtMainStartTemp2
        '
        Me.txtMainStartTemp2.Location = New System.Drawing.Point(95, 200)
        Me.txtMainStartTemp2.Name = "txtMainStartTemp2"
        Me.txtMainStartTemp2.Size = New System.Drawing.Size(78, 21)
        Me.txtMainStartTemp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainStartTemp2.ReadOnly = True
        '
        'txtCartStartTemp2
        '
        Me.txtCartStartTemp2.Location = New System.Drawing.Point(182, 200)
        Me.txtCartStartTemp2.Name = "txtCartStartTemp2"
        Me.txtCartStartTemp2.Size = New System.Drawing.Size(78, 21)
        Me.txtCartStartTemp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartStartTemp2.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "종료 온도"
        '
        'txtMainEndTemp2
        '
        Me.txtMainEndTemp2.Location = New System.Drawing.Point(95, 225)
        Me.txtMainEndTemp2.Name = "txtMainEndTemp2"
        Me.txtMainEndTemp2.Size = New System.Drawing.Size(78, 21)
        Me.txtMainEndTemp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainEndTemp2.ReadOnly = True
        '
        'txtCartEndTemp2
        '
        Me.txtCartEndTemp2.Location = New System.Drawing.Point(182, 225)
        Me.txtCartEndTemp2.Name = "txtCartEndTemp2"
        Me.txtCartEndTemp2.Size = New System.Drawing.Size(78, 21)
        Me.txtCartEndTemp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartEndTemp2.ReadOnly = True
        '
        'chbAutoPowerOn2
        '
        Me.chbAutoPowerOn2.AutoSize = True
        Me.chbAutoPowerOn2.Location = New System.Drawing.Point(8, 252)
        Me.chbAutoPowerOn2.Name = "chbAutoPowerOn2"
        Me.chbAutoPowerOn2.Text = "자동 전원 ON"
        Me.chbAutoPowerOn2.UseVisualStyleBackColor = True
        '
        'txbCmdWindow2
        '
        Me.txbCmdWindow2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txbCmdWindow2.Multiline = True
        Me.txbCmdWindow2.Name = "txbCmdWindow2"
        Me.txbCmdWindow2.ReadOnly = True
        Me.txbCmdWindow2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txbCmdWindow2)
        Me.Panel2.Location = New System.Drawing.Point(8, 277)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(254, 85)
        '
        'gpbInfo2
        '
        Me.gpbInfo2.Controls.Add(Me.btnRun2)
        Me.gpbInfo2.Controls.Add(Me.txbInfoBox2)
        Me.gpbInfo2.Controls.Add(Me.Label53)
        Me.gpbInfo2.Controls.Add(Me.txbMainSN2)
        Me.gpbInfo2.Controls.Add(Me.Label60)
        Me.gpbInfo2.Controls.Add(Me.txbCartSN2)
        Me.gpbInfo2.Controls.Add(Me.Label16)
        Me.gpbInfo2.Controls.Add(Me.txbStartTime2)
        Me.gpbInfo2.Controls.Add(Me.lblEndRuntime2)
        Me.gpbInfo2.Controls.Add(Me.txbEndTime2)
        Me.gpbInfo2.Controls.Add(Me.Label6)
        Me.gpbInfo2.Controls.Add(Me.txbShotCnt2)
        Me.gpbInfo2.Controls.Add(Me.Label14)
        Me.gpbInfo2.Controls.Add(Me.Label15)
        Me.gpbInfo2.Controls.Add(Me.Label11)
        Me.gpbInfo2.Controls.Add(Me.txtMainStartTemp2)
        Me.gpbInfo2.Controls.Add(Me.txtCartStartTemp2)
        Me.gpbInfo2.Controls.Add(Me.Label5)
        Me.gpbInfo2.Controls.Add(Me.txtMainEndTemp2)
        Me.gpbInfo2.Controls.Add(Me.txtCartEndTemp2)
        Me.gpbInfo2.Controls.Add(Me.chbAutoPowerOn2)
        Me.gpbInfo2.Controls.Add(Me.Panel2)
        Me.gpbInfo2.Enabled = False
        Me.gpbInfo2.Location = New System.Drawing.Point(279, 110)
        Me.gpbInfo2.Name = "gpbInfo2"
        Me.gpbInfo2.Size = New System.Drawing.Size(270, 370)
        Me.gpbInfo2.Text = "CH 2"
        '
        'btnRun3
        '
        Me.btnRun3.Location = New System.Drawing.Point(8, 20)
        Me.btnRun3.Name = "btnRun3"
        Me.btnRun3.Size = New System.Drawing.Size(80, 28)
        Me.btnRun3.Text = "시작"
        Me.btnRun3.UseVisualStyleBackColor = True
        '
        'txbInfoBox3
        '
        Me.txbInfoBox3.Location = New System.Drawing.Point(95, 23)
        Me.txbInfoBox3.Name = "txbInfoBox3"
        Me.txbInfoBox3.Size = New System.Drawing.Size(165, 21)
        Me.txbInfoBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbInfoBox3.ReadOnly = True
        Me.txbInfoBox3.ForeColor = System.Drawing.Color.White
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(8, 58)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "본체 SN"
        '
        'txbMainSN3
        '
        Me.txbMainSN3.Location = New System.Drawing.Point(95, 55)
        Me.txbMainSN3.Name = "txbMainSN3"
        Me.txbMainSN3.Size = New System.Drawing.Size(165, 21)
        Me.txbMainSN3.Text = "Click"
        Me.txbMainSN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(8, 83)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "카트 SN"
        '
        'txbCartSN3
        '
        Me.txbCartSN3.Location = New System.Drawing.Point(95, 80)
        Me.txbCartSN3.Name = "txbCartSN3"
        Me.txbCartSN3.Size = New System.Drawing.Size(165, 21)
        Me.txbCartSN3.Text = "Click"
        Me.txbCartSN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(8, 108)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "시작 시간"
        '
        'txbStartTime3
        '
        Me.txbStartTime3.Location = New System.Drawing.Point(95, 105)
        Me.txbStartTime3.Name = "txbStartTime3"
        Me.txbStartTime3.Size = New System.Drawing.Size(165, 21)
        Me.txbStartTime3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStartTime3.ReadOnly = True
        '
        'lblEndRuntime3
        '
        Me.lblEndRuntime3.AutoSize = True
        Me.lblEndRuntime3.Location = New System.Drawing.Point(8, 133)
        Me.lblEndRuntime3.Name = "lblEndRuntime3"
        Me.lblEndRuntime3.Text = "진행 시간"
        '
        'txbEndTime3
        '
        Me.txbEndTime3.Location = New System.Drawing.Point(95, 130)
        Me.txbEndTime3.Name = "txbEndTime3"
        Me.txbEndTime3.Size = New System.Drawing.Size(165, 21)
        Me.txbEndTime3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEndTime3.ReadOnly = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 158)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Shot"
        '
        'txbShotCnt3
        '
        Me.txbShotCnt3.Location = New System.Drawing.Point(95, 155)
        Me.txbShotCnt3.Name = "txbShotCnt3"
        Me.txbShotCnt3.Size = New System.Drawing.Size(165, 21)
        Me.txbShotCnt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbShotCnt3.ReadOnly = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(120, 182)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "본체"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(207, 182)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "카트"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 203)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "시작 온도"
        '
        'txtMainStartTemp3
        '
        Me.txtMainStartTemp3.Location = New System.Drawing.Point(95, 200)
        Me.txtMainStartTemp3.Name = "txtMainStartTemp3"
        Me.txtMainStartTemp3.Size = New System.Drawing.Size(78, 21)
        Me.txtMainStartTemp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainStartTemp3.ReadOnly = True
        '
        'txtCartStartTemp3
        '
        Me.txtCartStartTemp3.Location = New System.Drawing.Point(182, 200)
        Me.txtCartStartTemp3.Name = "txtCartStartTemp3"
        Me.txtCartStartTemp3.Size = New System.Drawing.Size(78, 21)
        Me.txtCartStartTemp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartStartTemp3.ReadOnly = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 228)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "종료 온도"
        '
        'txtMainEndTemp3
        '
        Me.txtMainEndTemp3.Location = New System.Drawing.Point(95, 225)
        Me.txtMainEndTemp3.Name = "txtMainEndTemp3"
        Me.txtMainEndTemp3.Size = New System.Drawing.Size(78, 21)
        Me.txtMainEndTemp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainEndTemp3.ReadOnly = True
        '
        'txtCartEndTemp3
        '
        Me.txtCartEndTemp3.Location = New System.Drawing.Point(182, 225)
        Me.txtCartEndTemp3.Name = "txtCartEndTemp3"
        Me.txtCartEndTemp3.Size = New System.Drawing.Size(78, 21)
        Me.txtCartEndTemp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartEndTemp3.ReadOnly = True
        '
        'chbAutoPowerOn3
        '
        Me.chbAutoPowerOn3.AutoSize = True
        Me.chbAutoPowerOn3.Location = New System.Drawing.Point(8, 252)
        Me.chbAutoPowerOn3.Name = "chbAutoPowerOn3"
        Me.chbAutoPowerOn3.Text = "자동 전원 ON"
        Me.chbAutoPowerOn3.UseVisualStyleBackColor = True
        '
        'txbCmdWindow3
        '
        Me.txbCmdWindow3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txbCmdWindow3.Multiline = True
        Me.txbCmdWindow3.Name = "txbCmdWindow3"
        Me.txbCmdWindow3.ReadOnly = True
        Me.txbCmdWindow3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txbCmdWindow3)
        Me.Panel3.Location = New System.Drawing.Point(8, 277)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(254, 85)
        '
        'gpbInfo3
        '
        Me.gpbInfo3.Controls.Add(Me.btnRun3)
        Me.gpbInfo3.Controls.Add(Me.txbInfoBox3)
        Me.gpbInfo3.Controls.Add(Me.Label39)
        Me.gpbInfo3.Controls.Add(Me.txbMainSN3)
        Me.gpbInfo3.Controls.Add(Me.Label46)
        Me.gpbInfo3.Controls.Add(Me.txbCartSN3)
        Me.gpbInfo3.Controls.Add(Me.Label23)
        Me.gpbInfo3.Controls.Add(Me.txbStartTime3)
        Me.gpbInfo3.Controls.Add(Me.lblEndRuntime3)
        Me.gpbInfo3.Controls.Add(Me.txbEndTime3)
        Me.gpbInfo3.Controls.Add(Me.Label19)
        Me.gpbInfo3.Controls.Add(Me.txbShotCnt3)
        Me.gpbInfo3.Controls.Add(Me.Label21)
        Me.gpbInfo3.Controls.Add(Me.Label22)
        Me.gpbInfo3.Controls.Add(Me.Label20)
        Me.gpbInfo3.Controls.Add(Me.txtMainStartTemp3)
        Me.gpbInfo3.Controls.Add(Me.txtCartStartTemp3)
        Me.gpbInfo3.Controls.Add(Me.Label18)
        Me.gpbInfo3.Controls.Add(Me.txtMainEndTemp3)
        Me.gpbInfo3.Controls.Add(Me.txtCartEndTemp3)
        Me.gpbInfo3.Controls.Add(Me.chbAutoPowerOn3)
        Me.gpbInfo3.Controls.Add(Me.Panel3)
        Me.gpbInfo3.Enabled = False
        Me.gpbInfo3.Location = New System.Drawing.Point(553, 110)
        Me.gpbInfo3.Name = "gpbInfo3"
        Me.gpbInfo3.Size = New System.Drawing.Size(270, 370)
        Me.gpbInfo3.Text = "CH 3"
        '
        'btnRun4
        '
        Me.btnRun4.Location = New System.Drawing.Point(8, 20)
        Me.btnRun4.Name = "btnRun4"
        Me.btnRun4.Size = New System.Drawing.Size(80, 28)
        Me.btnRun4.Text = "시작"
        Me.btnRun4.UseVisualStyleBackColor = True
        '
        'txbInfoBox4
        '
        Me.txbInfoBox4.Location = New System.Drawing.Point(95, 23)
        Me.txbInfoBox4.Name = "txbInfoBox4"
        Me.txbInfoBox4.Size = New System.Drawing.Size(165, 21)
        Me.txbInfoBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbInfoBox4.ReadOnly = True
        Me.txbInfoBox4.ForeColor = System.Drawing.Color.White
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 58)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "본체 SN"
        '
        'txbMainSN4
        '
        Me.txbMainSN4.Location = New System.Drawing.Point(95, 55)
        Me.txbMainSN4.Name = "txbMainSN4"
        Me.txbMainSN4.Size = New System.Drawing.Size(165, 21)
        Me.txbMainSN4.Text = "Click"
        Me.txbMainSN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 83)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "카트 SN"
        '
        'txbCartSN4
        '
        Me.txbCartSN4.Location = New System.Drawing.Point(95, 80)
        Me.txbCartSN4.Name = "txbCartSN4"
        Me.txbCartSN4.Size = New System.Drawing.Size(165, 21)
        Me.txbCartSN4.Text = "Click"
        Me.txbCartSN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(8, 108)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "시작 시간"
        '
        'txbStartTime4
        '
        Me.txbStartTime4.Location = New System.Drawing.Point(95, 105)
        Me.txbStartTime4.Name = "txbStartTime4"
        Me.txbStartTime4.Size = New System.Drawing.Size(165, 21)
        Me.txbStartTime4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStartTime4.ReadOnly = True
        '
        'lblEndRuntime4
        '
        Me.lblEndRuntime4.AutoSize = True
        Me.lblEndRuntime4.Location = New System.Drawing.Point(8, 133)
        Me.lblEndRuntime4.Name = "lblEndRuntime4"
        Me.lblEndRuntime4.Text = "진행 시간"
        '
        'txbEndTime4
        '
        Me.txbEndTime4.Location = New System.Drawing.Point(95, 130)
        Me.txbEndTime4.Name = "txbEndTime4"
        Me.txbEndTime4.Size = New System.Drawing.Size(165, 21)
        Me.txbEndTime4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEndTime4.ReadOnly = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 158)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Shot"
        '
        'txbShotCnt4
        '
        Me.txbShotCnt4.Location = New System.Drawing.Point(95, 155)
        Me.txbShotCnt4.Name = "txbShotCnt4"
        Me.txbShotCnt4.Size = New System.Drawing.Size(165, 21)
        Me.txbShotCnt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbShotCnt4.ReadOnly = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(120, 182)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "본체"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(207, 182)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "카트"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 203)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "시작 온도"
        '
        'txtMainStartTemp4
        '
        Me.txtMainStartTemp4.Location = New System.Drawing.Point(95, 200)
        Me.txtMainStartTemp4.Name = "txtMainStartTemp4"
        Me.txtMainStartTemp4.Size = New System.Drawing.Size(78, 21)
        Me.txtMainStartTemp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainStartTemp4.ReadOnly = True
        '
        'txtCartStartTemp4
        '
        Me.txtCartStartTemp4.Location = New System.Drawing.Point(182, 200)
        Me.txtCartStartTemp4.Name = "txtCartStartTemp4"
        Me.txtCartStartTemp4.Size = New System.Drawing.Size(78, 21)
        Me.txtCartStartTemp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartStartTemp4.ReadOnly = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(8, 228)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "종료 온도"
        '
        'txtMainEndTemp4
        '
        Me.txtMainEndTemp4.Location = New System.Drawing.Point(95, 225)
        Me.txtMainEndTemp4.Name = "txtMainEndTemp4"
        Me.txtMainEndTemp4.Size = New System.Drawing.Size(78, 21)
        Me.txtMainEndTemp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainEndTemp4.ReadOnly = True
        '
        'txtCartEndTemp4
        '
        Me.txtCartEndTemp4.Location = New System.Drawing.Point(182, 225)
        Me.txtCartEndTemp4.Name = "txtCartEndTemp4"
        Me.txtCartEndTemp4.Size = New System.Drawing.Size(78, 21)
        Me.txtCartEndTemp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartEndTemp4.ReadOnly = True
        '
        'chbAutoPowerOn4
        '
        Me.chbAutoPowerOn4.AutoSize = True
        Me.chbAutoPowerOn4.Location = New System.Drawing.Point(8, 252)
        Me.chbAutoPowerOn4.Name = "chbAutoPowerOn4"
        Me.chbAutoPowerOn4.Text = "자동 전원 ON"
        Me.chbAutoPowerOn4.UseVisualStyleBackColor = True
        '
        'txbCmdWindow4
        '
        Me.txbCmdWindow4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txbCmdWindow4.Multiline = True
        Me.txbCmdWindow4.Name = "txbCmdWindow4"
        Me.txbCmdWindow4.ReadOnly = True
        Me.txbCmdWindow4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txbCmdWindow4)
        Me.Panel4.Location = New System.Drawing.Point(8, 277)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(254, 85)
        '
        'gpbInfo4
        '
        Me.gpbInfo4.Controls.Add(Me.btnRun4)
        Me.gpbInfo4.Controls.Add(Me.txbInfoBox4)
        Me.gpbInfo4.Controls.Add(Me.Label24)
        Me.gpbInfo4.Controls.Add(Me.txbMainSN4)
        Me.gpbInfo4.Controls.Add(Me.Label32)
        Me.gpbInfo4.Controls.Add(Me.txbCartSN4)
        Me.gpbInfo4.Controls.Add(Me.Label31)
        Me.gpbInfo4.Controls.Add(Me.txbStartTime4)
        Me.gpbInfo4.Controls.Add(Me.lblEndRuntime4)
        Me.gpbInfo4.Controls.Add(Me.txbEndTime4)
        Me.gpbInfo4.Controls.Add(Me.Label26)
        Me.gpbInfo4.Controls.Add(Me.txbShotCnt4)
        Me.gpbInfo4.Controls.Add(Me.Label29)
        Me.gpbInfo4.Controls.Add(Me.Label30)
        Me.gpbInfo4.Controls.Add(Me.Label27)
        Me.gpbInfo4.Controls.Add(Me.txtMainStartTemp4)
        Me.gpbInfo4.Controls.Add(Me.txtCartStartTemp4)
        Me.gpbInfo4.Controls.Add(Me.Label25)
        Me.gpbInfo4.Controls.Add(Me.txtMainEndTemp4)
        Me.gpbInfo4.Controls.Add(Me.txtCartEndTemp4)
        Me.gpbInfo4.Controls.Add(Me.chbAutoPowerOn4)
        Me.gpbInfo4.Controls.Add(Me.Panel4)
        Me.gpbInfo4.Enabled = False
        Me.gpbInfo4.Location = New System.Drawing.Point(827, 110)
        Me.gpbInfo4.Name = "gpbInfo4"
        Me.gpbInfo4.Size = New System.Drawing.Size(270, 370)
        Me.gpbInfo4.Text = "CH 4"
        '
        'btnRun5
        '
        Me.btnRun5.Location = New System.Drawing.Point(8, 20)
        Me.btnRun5.Name = "btnRun5"
        Me.btnRun5.Size = New System.Drawing.Size(80, 28)
        Me.btnRun5.Text = "시작"
        Me.btnRun5.UseVisualStyleBackColor = True
        '
        'txbInfoBox5
        '
        Me.txbInfoBox5.Location = New System.Drawing.Point(95, 23)
        Me.txbInfoBox5.Name = "txbInfoBox5"
        Me.txbInfoBox5.Size = New System.Drawing.Size(165, 21)
        Me.txbInfoBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbInfoBox5.ReadOnly = True
        Me.txbInfoBox5.ForeColor = System.Drawing.Color.White
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 58)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "본체 SN"
        '
        'txbMainSN5
        '
        Me.txbMainSN5.Location = New System.Drawing.Point(95, 55)
        Me.txbMainSN5.Name = "txbMainSN5"
        Me.txbMainSN5.Size = New System.Drawing.Size(165, 21)
        Me.txbMainSN5.Text = "Click"
        Me.txbMainSN5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 83)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "카트 SN"
        '
        'txbCartSN5
        '
        Me.txbCartSN5.Location = New System.Drawing.Point(95, 80)
        Me.txbCartSN5.Name = "txbCartSN5"
        Me.txbCartSN5.Size = New System.Drawing.Size(165, 21)
        Me.txbCartSN5.Text = "Click"
        Me.txbCartSN5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(8, 108)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "시작 시간"
        '
        'txbStartTime5
        '
        Me.txbStartTime5.Location = New System.Drawing.Point(95, 105)
        Me.txbStartTime5.Name = "txbStartTime5"
        Me.txbStartTime5.Size = New System.Drawing.Size(165, 21)
        Me.txbStartTime5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStartTime5.ReadOnly = True
        '
        'lblEndRuntime5
        '
        Me.lblEndRuntime5.AutoSize = True
        Me.lblEndRuntime5.Location = New System.Drawing.Point(8, 133)
        Me.lblEndRuntime5.Name = "lblEndRuntime5"
        Me.lblEndRuntime5.Text = "진행 시간"
        '
        'txbEndTime5
        '
        Me.txbEndTime5.Location = New System.Drawing.Point(95, 130)
        Me.txbEndTime5.Name = "txbEndTime5"
        Me.txbEndTime5.Size = New System.Drawing.Size(165, 21)
        Me.txbEndTime5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEndTime5.ReadOnly = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 158)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Shot"
        '
        'txbShotCnt5
        '
        Me.txbShotCnt5.Location = New System.Drawing.Point(95, 155)
        Me.txbShotCnt5.Name = "txbShotCnt5"
        Me.txbShotCnt5.Size = New System.Drawing.Size(165, 21)
        Me.txbShotCnt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbShotCnt5.ReadOnly = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(120, 182)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "본체"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(207, 182)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "카트"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(8, 203)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "시작 온도"
        '
        'txtMainStartTemp5
        '
        Me.txtMainStartTemp5.Location = New System.Drawing.Point(95, 200)
        Me.txtMainStartTemp5.Name = "txtMainStartTemp5"
        Me.txtMainStartTemp5.Size = New System.Drawing.Size(78, 21)
        Me.txtMainStartTemp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainStartTemp5.ReadOnly = True
        '
        'txtCartStartTemp5
        '
        Me.txtCartStartTemp5.Location = New System.Drawing.Point(182, 200)
        Me.txtCartStartTemp5.Name = "txtCartStartTemp5"
        Me.txtCartStartTemp5.Size = New System.Drawing.Size(78, 21)
        Me.txtCartStartTemp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartStartTemp5.ReadOnly = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(8, 228)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "종료 온도"
        '
        'txtMainEndTemp5
        '
        Me.txtMainEndTemp5.Location = New System.Drawing.Point(95, 225)
        Me.txtMainEndTemp5.Name = "txtMainEndTemp5"
        Me.txtMainEndTemp5.Size = New System.Drawing.Size(78, 21)
        Me.txtMainEndTemp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainEndTemp5.ReadOnly = True
        '
        'txtCartEndTemp5
        '
        Me.txtCartEndTemp5.Location = New System.Drawing.Point(182, 225)
        Me.txtCartEndTemp5.Name = "txtCartEndTemp5"
        Me.txtCartEndTemp5.Size = New System.Drawing.Size(78, 21)
        Me.txtCartEndTemp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartEndTemp5.ReadOnly = True
        '
        'chbAutoPowerOn5
        '
        Me.chbAutoPowerOn5.AutoSize = True
        Me.chbAutoPowerOn5.Location = New System.Drawing.Point(8, 252)
        Me.chbAutoPowerOn5.Name = "chbAutoPowerOn5"
        Me.chbAutoPowerOn5.Text = "자동 전원 ON"
        Me.chbAutoPowerOn5.UseVisualStyleBackColor = True
        '
        'txbCmdWindow5
        '
        Me.txbCmdWindow5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txbCmdWindow5.Multiline = True
        Me.txbCmdWindow5.Name = "txbCmdWindow5"
        Me.txbCmdWindow5.ReadOnly = True
        Me.txbCmdWindow5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txbCmdWindow5)
        Me.Panel5.Location = New System.Drawing.Point(8, 277)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(254, 85)
        '
        'gpbInfo5
        '
        Me.gpbInfo5.Controls.Add(Me.btnRun5)
        Me.gpbInfo5.Controls.Add(Me.txbInfoBox5)
        Me.gpbInfo5.Controls.Add(Me.Label17)
        Me.gpbInfo5.Controls.Add(Me.txbMainSN5)
        Me.gpbInfo5.Controls.Add(Me.Label8)
        Me.gpbInfo5.Controls.Add(Me.txbCartSN5)
        Me.gpbInfo5.Controls.Add(Me.Label38)
        Me.gpbInfo5.Controls.Add(Me.txbStartTime5)
        Me.gpbInfo5.Controls.Add(Me.lblEndRuntime5)
        Me.gpbInfo5.Controls.Add(Me.txbEndTime5)
        Me.gpbInfo5.Controls.Add(Me.Label34)
        Me.gpbInfo5.Controls.Add(Me.txbShotCnt5)
        Me.gpbInfo5.Controls.Add(Me.Label36)
        Me.gpbInfo5.Controls.Add(Me.Label37)
        Me.gpbInfo5.Controls.Add(Me.Label35)
        Me.gpbInfo5.Controls.Add(Me.txtMainStartTemp5)
        Me.gpbInfo5.Controls.Add(Me.txtCartStartTemp5)
        Me.gpbInfo5.Controls.Add(Me.Label33)
        Me.gpbInfo5.Controls.Add(Me.txtMainEndTemp5)
        Me.gpbInfo5.Controls.Add(Me.txtCartEndTemp5)
        Me.gpbInfo5.Controls.Add(Me.chbAutoPowerOn5)
        Me.gpbInfo5.Controls.Add(Me.Panel5)
        Me.gpbInfo5.Enabled = False
        Me.gpbInfo5.Location = New System.Drawing.Point(1101, 110)
        Me.gpbInfo5.Name = "gpbInfo5"
        Me.gpbInfo5.Size = New System.Drawing.Size(270, 370)
        Me.gpbInfo5.Text = "CH 5"
        '
        'btnRun6
        '
        Me.btnRun6.Location = New System.Drawing.Point(8, 20)
        Me.btnRun6.Name = "btnRun6"
        Me.btnRun6.Size = New System.Drawing.Size(80, 28)
        Me.btnRun6.Text = "시작"
        Me.btnRun6.UseVisualStyleBackColor = True
        '
        'txbInfoBox6
        '
        Me.txbInfoBox6.Location = New System.Drawing.Point(95, 23)
        Me.txbInfoBox6.Name = "txbInfoBox6"
        Me.txbInfoBox6.Size = New System.Drawing.Size(165, 21)
        Me.txbInfoBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbInfoBox6.ReadOnly = True
        Me.txbInfoBox6.ForeColor = System.Drawing.Color.White
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(8, 58)
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "본체 SN"
        '
        'txbMainSN6
        '
        Me.txbMainSN6.Location = New System.Drawing.Point(95, 55)
        Me.txbMainSN6.Name = "txbMainSN6"
        Me.txbMainSN6.Size = New System.Drawing.Size(165, 21)
        Me.txbMainSN6.Text = "Click"
        Me.txbMainSN6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(8, 83)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "카트 SN"
        '
        'txbCartSN6
        '
        Me.txbCartSN6.Location = New System.Drawing.Point(95, 80)
        Me.txbCartSN6.Name = "txbCartSN6"
        Me.txbCartSN6.Size = New System.Drawing.Size(165, 21)
        Me.txbCartSN6.Text = "Click"
        Me.txbCartSN6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(8, 108)
        Me.Label73.Name = "Label73"
        Me.Label73.Text = "시작 시간"
        '
        'txbStartTime6
        '
        Me.txbStartTime6.Location = New System.Drawing.Point(95, 105)
        Me.txbStartTime6.Name = "txbStartTime6"
        Me.txbStartTime6.Size = New System.Drawing.Size(165, 21)
        Me.txbStartTime6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStartTime6.ReadOnly = True
        '
        'lblEndRuntime6
        '
        Me.lblEndRuntime6.AutoSize = True
        Me.lblEndRuntime6.Location = New System.Drawing.Point(8, 133)
        Me.lblEndRuntime6.Name = "lblEndRuntime6"
        Me.lblEndRuntime6.Text = "진행 시간"
        '
        'txbEndTime6
        '
        Me.txbEndTime6.Location = New System.Drawing.Point(95, 130)
        Me.txbEndTime6.Name = "txbEndTime6"
        Me.txbEndTime6.Size = New System.Drawing.Size(165, 21)
        Me.txbEndTime6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEndTime6.ReadOnly = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(8, 158)
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "Shot"
        '
        'txbShotCnt6
        '
        Me.txbShotCnt6.Location = New System.Drawing.Point(95, 155)
        Me.txbShotCnt6.Name = "txbShotCnt6"
        Me.txbShotCnt6.Size = New System.Drawing.Size(165, 21)
        Me.txbShotCnt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbShotCnt6.ReadOnly = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(120, 182)
        Me.Label71.Name = "Label71"
        Me.Label71.Text = "본체"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(207, 182)
        Me.Label72.Name = "Label72"
        Me.Label72.Text = "카트"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(8, 203)
        Me.Label70.Name = "Label70"
        Me.Label70.Text = "시작 온도"
        '
        'txtMainStartTemp6
        '
        Me.txtMainStartTemp6.Location = New System.Drawing.Point(95, 200)
        Me.txtMainStartTemp6.Name = "txtMainStartTemp6"
        Me.txtMainStartTemp6.Size = New System.Drawing.Size(78, 21)
        Me.txtMainStartTemp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainStartTemp6.ReadOnly = True
        '
        'txtCartStartTemp6
        '
        Me.txtCartStartTemp6.Location = New System.Drawing.Point(182, 200)
        Me.txtCartStartTemp6.Name = "txtCartStartTemp6"
        Me.txtCartStartTemp6.Size = New System.Drawing.Size(78, 21)
        Me.txtCartStartTemp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartStartTemp6.ReadOnly = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(8, 228)
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "종료 온도"
        '
        'txtMainEndTemp6
        '
        Me.txtMainEndTemp6.Location = New System.Drawing.Point(95, 225)
        Me.txtMainEndTemp6.Name = "txtMainEndTemp6"
        Me.txtMainEndTemp6.Size = New System.Drawing.Size(78, 21)
        Me.txtMainEndTemp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainEndTemp6.ReadOnly = True
        '
        'txtCartEndTemp6
        '
        Me.txtCartEndTemp6.Location = New System.Drawing.Point(182, 225)
        Me.txtCartEndTemp6.Name = "txtCartEndTemp6"
        Me.txtCartEndTemp6.Size = New System.Drawing.Size(78, 21)
        Me.txtCartEndTemp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartEndTemp6.ReadOnly = True
        '
        'chbAutoPowerOn6
        '
        Me.chbAutoPowerOn6.AutoSize = True
        Me.chbAutoPowerOn6.Location = New System.Drawing.Point(8, 252)
        Me.chbAutoPowerOn6.Name = "chbAutoPowerOn6"
        Me.chbAutoPowerOn6.Text = "자동 전원 ON"
        Me.chbAutoPowerOn6.UseVisualStyleBackColor = True
        '
        'txbCmdWindow6
        '
        Me.txbCmdWindow6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txbCmdWindow6.Multiline = True
        Me.txbCmdWindow6.Name = "txbCmdWindow6"
        Me.txbCmdWindow6.ReadOnly = True
        Me.txbCmdWindow6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.txbCmdWindow6)
        Me.Panel10.Location = New System.Drawing.Point(8, 277)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(254, 85)
        '
        'gpbInfo6
        '
        Me.gpbInfo6.Controls.Add(Me.btnRun6)
        Me.gpbInfo6.Controls.Add(Me.txbInfoBox6)
        Me.gpbInfo6.Controls.Add(Me.Label75)
        Me.gpbInfo6.Controls.Add(Me.txbMainSN6)
        Me.gpbInfo6.Controls.Add(Me.Label76)
        Me.gpbInfo6.Controls.Add(Me.txbCartSN6)
        Me.gpbInfo6.Controls.Add(Me.Label73)
        Me.gpbInfo6.Controls.Add(Me.txbStartTime6)
        Me.gpbInfo6.Controls.Add(Me.lblEndRuntime6)
        Me.gpbInfo6.Controls.Add(Me.txbEndTime6)
        Me.gpbInfo6.Controls.Add(Me.Label69)
        Me.gpbInfo6.Controls.Add(Me.txbShotCnt6)
        Me.gpbInfo6.Controls.Add(Me.Label71)
        Me.gpbInfo6.Controls.Add(Me.Label72)
        Me.gpbInfo6.Controls.Add(Me.Label70)
        Me.gpbInfo6.Controls.Add(Me.txtMainStartTemp6)
        Me.gpbInfo6.Controls.Add(Me.txtCartStartTemp6)
        Me.gpbInfo6.Controls.Add(Me.Label68)
        Me.gpbInfo6.Controls.Add(Me.txtMainEndTemp6)
        Me.gpbInfo6.Controls.Add(Me.txtCartEndTemp6)
        Me.gpbInfo6.Controls.Add(Me.chbAutoPowerOn6)
        Me.gpbInfo6.Controls.Add(Me.Panel10)
        Me.gpbInfo6.Enabled = False
        Me.gpbInfo6.Location = New System.Drawing.Point(5, 485)
        Me.gpbInfo6.Name = "gpbInfo6"
        Me.gpbInfo6.Size = New System.Drawing.Size(270, 370)
        Me.gpbInfo6.Text = "CH 6"
        '
        'btnRun7
        '
        Me.btnRun7.Location = New System.Drawing.Point(8, 20)
        Me.btnRun7.Name = "btnRun7"
        Me.btnRun7.Size = New System.Drawing.Size(80, 28)
        Me.btnRun7.Text = "시작"
        Me.btnRun7.UseVisualStyleBackColor = True
        '
        'txbInfoBox7
        '
        Me.txbInfoBox7.Location = New System.Drawing.Point(95, 23)
        Me.txbInfoBox7.Name = "txbInfoBox7"
        Me.txbInfoBox7.Size = New System.Drawing.Size(165, 21)
        Me.txbInfoBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbInfoBox7.ReadOnly = True
        Me.txbInfoBox7.ForeColor = System.Drawing.Color.White
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(8, 58)
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "본체 SN"
        '
        'txbMainSN7
        '
        Me.txbMainSN7.Location = New System.Drawing.Point(95, 55)
        Me.txbMainSN7.Name = "txbMainSN7"
        Me.txbMainSN7.Size = New System.Drawing.Size(165, 21)
        Me.txbMainSN7.Text = "Click"
        Me.txbMainSN7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(8, 83)
        Me.Label78.Name = "Label78"
        Me.Label78.Text = "카트 SN"
        '
        'txbCartSN7
        '
        Me.txbCartSN7.Location = New System.Drawing.Point(95, 80)
        Me.txbCartSN7.Name = "txbCartSN7"
        Me.txbCartSN7.Size = New System.Drawing.Size(165, 21)
        Me.txbCartSN7.Text = "Click"
        Me.txbCartSN7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(8, 108)
        Me.Label66.Name = "Label66"
        Me.Label66.Text = "시작 시간"
        '
        'txbStartTime7
        '
        Me.txbStartTime7.Location = New System.Drawing.Point(95, 105)
        Me.txbStartTime7.Name = "txbStartTime7"
        Me.txbStartTime7.Size = New System.Drawing.Size(165, 21)
        Me.txbStartTime7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStartTime7.ReadOnly = True
        '
        'lblEndRuntime7
        '
        Me.lblEndRuntime7.AutoSize = True
        Me.lblEndRuntime7.Location = New System.Drawing.Point(8, 133)
        Me.lblEndRuntime7.Name = "lblEndRuntime7"
        Me.lblEndRuntime7.Text = "진행 시간"
        '
        'txbEndTime7
        '
        Me.txbEndTime7.Location = New System.Drawing.Point(95, 130)
        Me.txbEndTime7.Name = "txbEndTime7"
        Me.txbEndTime7.Size = New System.Drawing.Size(165, 21)
        Me.txbEndTime7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEndTime7.ReadOnly = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(8, 158)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "Shot"
        '
        'txbShotCnt7
        '
        Me.txbShotCnt7.Location = New System.Drawing.Point(95, 155)
        Me.txbShotCnt7.Name = "txbShotCnt7"
        Me.txbShotCnt7.Size = New System.Drawing.Size(165, 21)
        Me.txbShotCnt7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbShotCnt7.ReadOnly = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(120, 182)
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "본체"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(207, 182)
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "카트"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(8, 203)
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "시작 온도"
        '
        'txtMainStartTemp7
        '
        Me.txtMainStartTemp7.Location = New System.Drawing.Point(95, 200)
        Me.txtMainStartTemp7.Name = "txtMainStartTemp7"
        Me.txtMainStartTemp7.Size = New System.Drawing.Size(78, 21)
        Me.txtMainStartTemp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainStartTemp7.ReadOnly = True
        '
        'txtCartStartTemp7
        '
        Me.txtCartStartTemp7.Location = New System.Drawing.Point(182, 200)
        Me.txtCartStartTemp7.Name = "txtCartStartTemp7"
        Me.txtCartStartTemp7.Size = New System.Drawing.Size(78, 21)
        Me.txtCartStartTemp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartStartTemp7.ReadOnly = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(8, 228)
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "종료 온도"
        '
        'txtMainEndTemp7
        '
        Me.txtMainEndTemp7.Location = New System.Drawing.Point(95, 225)
        Me.txtMainEndTemp7.Name = "txtMainEndTemp7"
        Me.txtMainEndTemp7.Size = New System.Drawing.Size(78, 21)
        Me.txtMainEndTemp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainEndTemp7.ReadOnly = True
        '
        'txtCartEndTemp7
        '
        Me.txtCartEndTemp7.Location = New System.Drawing.Point(182, 225)
        Me.txtCartEndTemp7.Name = "txtCartEndTemp7"
        Me.txtCartEndTemp7.Size = New System.Drawing.Size(78, 21)
        Me.txtCartEndTemp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartEndTemp7.ReadOnly = True
        '
        'chbAutoPowerOn7
        '
        Me.chbAutoPowerOn7.AutoSize = True
        Me.chbAutoPowerOn7.Location = New System.Drawing.Point(8, 252)
        Me.chbAutoPowerOn7.Name = "chbAutoPowerOn7"
        Me.chbAutoPowerOn7.Text = "자동 전원 ON"
        Me.chbAutoPowerOn7.UseVisualStyleBackColor = True
        '
        'txbCmdWindow7
        '
        Me.txbCmdWindow7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txbCmdWindow7.Multiline = True
        Me.txbCmdWindow7.Name = "txbCmdWindow7"
        Me.txbCmdWindow7.ReadOnly = True
        Me.txbCmdWindow7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.txbCmdWindow7)
        Me.Panel9.Location = New System.Drawing.Point(8, 277)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(254, 85)
        '
        'gpbInfo7
        '
        Me.gpbInfo7.Controls.Add(Me.btnRun7)
        Me.gpbInfo7.Controls.Add(Me.txbInfoBox7)
        Me.gpbInfo7.Controls.Add(Me.Label77)
        Me.gpbInfo7.Controls.Add(Me.txbMainSN7)
        Me.gpbInfo7.Controls.Add(Me.Label78)
        Me.gpbInfo7.Controls.Add(Me.txbCartSN7)
        Me.gpbInfo7.Controls.Add(Me.Label66)
        Me.gpbInfo7.Controls.Add(Me.txbStartTime7)
        Me.gpbInfo7.Controls.Add(Me.lblEndRuntime7)
        Me.gpbInfo7.Controls.Add(Me.txbEndTime7)
        Me.gpbInfo7.Controls.Add(Me.Label62)
        Me.gpbInfo7.Controls.Add(Me.txbShotCnt7)
        Me.gpbInfo7.Controls.Add(Me.Label64)
        Me.gpbInfo7.Controls.Add(Me.Label65)
        Me.gpbInfo7.Controls.Add(Me.Label63)
        Me.gpbInfo7.Controls.Add(Me.txtMainStartTemp7)
        Me.gpbInfo7.Controls.Add(Me.txtCartStartTemp7)
        Me.gpbInfo7.Controls.Add(Me.Label61)
        Me.gpbInfo7.Controls.Add(Me.txtMainEndTemp7)
        Me.gpbInfo7.Controls.Add(Me.txtCartEndTemp7)
        Me.gpbInfo7.Controls.Add(Me.chbAutoPowerOn7)
        Me.gpbInfo7.Controls.Add(Me.Panel9)
        Me.gpbInfo7.Enabled = False
        Me.gpbInfo7.Location = New System.Drawing.Point(279, 485)
        Me.gpbInfo7.Name = "gpbInfo7"
        Me.gpbInfo7.Size = New System.Drawing.Size(270, 370)
        Me.gpbInfo7.Text = "CH 7"
        '
        'btnRun8
        '
        Me.btnRun8.Location = New System.Drawing.Point(8, 20)
        Me.btnRun8.Name = "btnRun8"
        Me.btnRun8.Size = New System.Drawing.Size(80, 28)
        Me.btnRun8.Text = "시작"
        Me.btnRun8.UseVisualStyleBackColor = True
        '
        'txbInfoBox8
        '
        Me.txbInfoBox8.Location = New System.Drawing.Point(95, 23)
        Me.txbInfoBox8.Name = "txbInfoBox8"
        Me.txbInfoBox8.Size = New System.Drawing.Size(165, 21)
        Me.txbInfoBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbInfoBox8.ReadOnly = True
        Me.txbInfoBox8.ForeColor = System.Drawing.Color.White
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(8, 58)
        Me.Label79.Name = "Label79"
        Me.Label79.Text = "본체 SN"
        '
        'txbMainSN8
        '
        Me.txbMainSN8.Location = New System.Drawing.Point(95, 55)
        Me.txbMainSN8.Name = "txbMainSN8"
        Me.txbMainSN8.Size = New System.Drawing.Size(165, 21)
        Me.txbMainSN8.Text = "Click"
        Me.txbMainSN8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(8, 83)
        Me.Label80.Name = "Label80"
        Me.Label80.Text = "카트 SN"
        '
        'txbCartSN8
        '
        Me.txbCartSN8.Location = New System.Drawing.Point(95, 80)
        Me.txbCartSN8.Name = "txbCartSN8"
        Me.txbCartSN8.Size = New System.Drawing.Size(165, 21)
        Me.txbCartSN8.Text = "Click"
        Me.txbCartSN8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(8, 108)
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "시작 시간"
        '
        'txbStartTime8
        '
        Me.txbStartTime8.Location = New System.Drawing.Point(95, 105)
        Me.txbStartTime8.Name = "txbStartTime8"
        Me.txbStartTime8.Size = New System.Drawing.Size(165, 21)
        Me.txbStartTime8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStartTime8.ReadOnly = True
        '
        'lblEndRuntime8
        '
        Me.lblEndRuntime8.AutoSize = True
        Me.lblEndRuntime8.Location = New System.Drawing.Point(8, 133)
        Me.lblEndRuntime8.Name = "lblEndRuntime8"
        Me.lblEndRuntime8.Text = "진행 시간"
        '
        'txbEndTime8
        '
        Me.txbEndTime8.Location = New System.Drawing.Point(95, 130)
        Me.txbEndTime8.Name = "txbEndTime8"
        Me.txbEndTime8.Size = New System.Drawing.Size(165, 21)
        Me.txbEndTime8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEndTime8.ReadOnly = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(8, 158)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "Shot"
        '
        'txbShotCnt8
        '
        Me.txbShotCnt8.Location = New System.Drawing.Point(95, 155)
        Me.txbShotCnt8.Name = "txbShotCnt8"
        Me.txbShotCnt8.Size = New System.Drawing.Size(165, 21)
        Me.txbShotCnt8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbShotCnt8.ReadOnly = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(120, 182)
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "본체"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(207, 182)
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "카트"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(8, 203)
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "시작 온도"
        '
        'txtMainStartTemp8
        '
        Me.txtMainStartTemp8.Location = New System.Drawing.Point(95, 200)
        Me.txtMainStartTemp8.Name = "txtMainStartTemp8"
        Me.txtMainStartTemp8.Size = New System.Drawing.Size(78, 21)
        Me.txtMainStartTemp8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainStartTemp8.ReadOnly = True
        '
        'txtCartStartTemp8
        '
        Me.txtCartStartTemp8.Location = New System.Drawing.Point(182, 200)
        Me.txtCartStartTemp8.Name = "txtCartStartTemp8"
        Me.txtCartStartTemp8.Size = New System.Drawing.Size(78, 21)
        Me.txtCartStartTemp8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartStartTemp8.ReadOnly = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(8, 228)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "종료 온도"
        '
        'txtMainEndTemp8
        '
        Me.txtMainEndTemp8.Location = New System.Drawing.Point(95, 225)
        Me.txtMainEndTemp8.Name = "txtMainEndTemp8"
        Me.txtMainEndTemp8.Size = New System.Drawing.Size(78, 21)
        Me.txtMainEndTemp8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainEndTemp8.ReadOnly = True
        '
        'txtCartEndTemp8
        '
        Me.txtCartEndTemp8.Location = New System.Drawing.Point(182, 225)
        Me.txtCartEndTemp8.Name = "txtCartEndTemp8"
        Me.txtCartEndTemp8.Size = New System.Drawing.Size(78, 21)
        Me.txtCartEndTemp8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartEndTemp8.ReadOnly = True
        '
        'chbAutoPowerOn8
        '
        Me.chbAutoPowerOn8.AutoSize = True
        Me.chbAutoPowerOn8.Location = New System.Drawing.Point(8, 252)
        Me.chbAutoPowerOn8.Name = "chbAutoPowerOn8"
        Me.chbAutoPowerOn8.Text = "자동 전원 ON"
        Me.chbAutoPowerOn8.UseVisualStyleBackColor = True
        '
        'txbCmdWindow8
        '
        Me.txbCmdWindow8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txbCmdWindow8.Multiline = True
        Me.txbCmdWindow8.Name = "txbCmdWindow8"
        Me.txbCmdWindow8.ReadOnly = True
        Me.txbCmdWindow8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.txbCmdWindow8)
        Me.Panel8.Location = New System.Drawing.Point(8, 277)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(254, 85)
        '
        'gpbInfo8
        '
        Me.gpbInfo8.Controls.Add(Me.btnRun8)
        Me.gpbInfo8.Controls.Add(Me.txbInfoBox8)
        Me.gpbInfo8.Controls.Add(Me.Label79)
        Me.gpbInfo8.Controls.Add(Me.txbMainSN8)
        Me.gpbInfo8.Controls.Add(Me.Label80)
        Me.gpbInfo8.Controls.Add(Me.txbCartSN8)
        Me.gpbInfo8.Controls.Add(Me.Label59)
        Me.gpbInfo8.Controls.Add(Me.txbStartTime8)
        Me.gpbInfo8.Controls.Add(Me.lblEndRuntime8)
        Me.gpbInfo8.Controls.Add(Me.txbEndTime8)
        Me.gpbInfo8.Controls.Add(Me.Label55)
        Me.gpbInfo8.Controls.Add(Me.txbShotCnt8)
        Me.gpbInfo8.Controls.Add(Me.Label57)
        Me.gpbInfo8.Controls.Add(Me.Label58)
        Me.gpbInfo8.Controls.Add(Me.Label56)
        Me.gpbInfo8.Controls.Add(Me.txtMainStartTemp8)
        Me.gpbInfo8.Controls.Add(Me.txtCartStartTemp8)
        Me.gpbInfo8.Controls.Add(Me.Label54)
        Me.gpbInfo8.Controls.Add(Me.txtMainEndTemp8)
        Me.gpbInfo8.Controls.Add(Me.txtCartEndTemp8)
        Me.gpbInfo8.Controls.Add(Me.chbAutoPowerOn8)
        Me.gpbInfo8.Controls.Add(Me.Panel8)
        Me.gpbInfo8.Enabled = False
        Me.gpbInfo8.Location = New System.Drawing.Point(553, 485)
        Me.gpbInfo8.Name = "gpbInfo8"
        Me.gpbInfo8.Size = New System.Drawing.Size(270, 370)
        Me.gpbInfo8.Text = "CH 8"
        '
        'btnRun9
        '
        Me.btnRun9.Location = New System.Drawing.Point(8, 20)
        Me.btnRun9.Name = "btnRun9"
        Me.btnRun9.Size = New System.Drawing.Size(80, 28)
        Me.btnRun9.Text = "시작"
        Me.btnRun9.UseVisualStyleBackColor = True
        '
        'txbInfoBox9
        '
        Me.txbInfoBox9.Location = New System.Drawing.Point(95, 23)
        Me.txbInfoBox9.Name = "txbInfoBox9"
        Me.txbInfoBox9.Size = New System.Drawing.Size(165, 21)
        Me.txbInfoBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbInfoBox9.ReadOnly = True
        Me.txbInfoBox9.ForeColor = System.Drawing.Color.White
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(8, 58)
        Me.Label81.Name = "Label81"
        Me.Label81.Text = "본체 SN"
        '
        'txbMainSN9
        '
        Me.txbMainSN9.Location = New System.Drawing.Point(95, 55)
        Me.txbMainSN9.Name = "txbMainSN9"
        Me.txbMainSN9.Size = New System.Drawing.Size(165, 21)
        Me.txbMainSN9.Text = "Click"
        Me.txbMainSN9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(8, 83)
        Me.Label82.Name = "Label82"
        Me.Label82.Text = "카트 SN"
        '
        'txbCartSN9
        '
        Me.txbCartSN9.Location = New System.Drawing.Point(95, 80)
        Me.txbCartSN9.Name = "txbCartSN9"
        Me.txbCartSN9.Size = New System.Drawing.Size(165, 21)
        Me.txbCartSN9.Text = "Click"
        Me.txbCartSN9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(8, 108)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "시작 시간"
        '
        'txbStartTime9
        '
        Me.txbStartTime9.Location = New System.Drawing.Point(95, 105)
        Me.txbStartTime9.Name = "txbStartTime9"
        Me.txbStartTime9.Size = New System.Drawing.Size(165, 21)
        Me.txbStartTime9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStartTime9.ReadOnly = True
        '
        'lblEndRuntime9
        '
        Me.lblEndRuntime9.AutoSize = True
        Me.lblEndRuntime9.Location = New System.Drawing.Point(8, 133)
        Me.lblEndRuntime9.Name = "lblEndRuntime9"
        Me.lblEndRuntime9.Text = "진행 시간"
        '
        'txbEndTime9
        '
        Me.txbEndTime9.Location = New System.Drawing.Point(95, 130)
        Me.txbEndTime9.Name = "txbEndTime9"
        Me.txbEndTime9.Size = New System.Drawing.Size(165, 21)
        Me.txbEndTime9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEndTime9.ReadOnly = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(8, 158)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "Shot"
        '
        'txbShotCnt9
        '
        Me.txbShotCnt9.Location = New System.Drawing.Point(95, 155)
        Me.txbShotCnt9.Name = "txbShotCnt9"
        Me.txbShotCnt9.Size = New System.Drawing.Size(165, 21)
        Me.txbShotCnt9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbShotCnt9.ReadOnly = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(120, 182)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "본체"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(207, 182)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "카트"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(8, 203)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "시작 온도"
        '
        'txtMainStartTemp9
        '
        Me.txtMainStartTemp9.Location = New System.Drawing.Point(95, 200)
        Me.txtMainStartTemp9.Name = "txtMainStartTemp9"
        Me.txtMainStartTemp9.Size = New System.Drawing.Size(78, 21)
        Me.txtMainStartTemp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainStartTemp9.ReadOnly = True
        '
        'txtCartStartTemp9
        '
        Me.txtCartStartTemp9.Location = New System.Drawing.Point(182, 200)
        Me.txtCartStartTemp9.Name = "txtCartStartTemp9"
        Me.txtCartStartTemp9.Size = New System.Drawing.Size(78, 21)
        Me.txtCartStartTemp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartStartTemp9.ReadOnly = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(8, 228)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "종료 온도"
        '
        'txtMainEndTemp9
        '
        Me.txtMainEndTemp9.Location = New System.Drawing.Point(95, 225)
        Me.txtMainEndTemp9.Name = "txtMainEndTemp9"
        Me.txtMainEndTemp9.Size = New System.Drawing.Size(78, 21)
        Me.txtMainEndTemp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainEndTemp9.ReadOnly = True
        '
        'txtCartEndTemp9
        '
        Me.txtCartEndTemp9.Location = New System.Drawing.Point(182, 225)
        Me.txtCartEndTemp9.Name = "txtCartEndTemp9"
        Me.txtCartEndTemp9.Size = New System.Drawing.Size(78, 21)
        Me.txtCartEndTemp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartEndTemp9.ReadOnly = True
        '
        'chbAutoPowerOn9
        '
        Me.chbAutoPowerOn9.AutoSize = True
        Me.chbAutoPowerOn9.Location = New System.Drawing.Point(8, 252)
        Me.chbAutoPowerOn9.Name = "chbAutoPowerOn9"
        Me.chbAutoPowerOn9.Text = "자동 전원 ON"
        Me.chbAutoPowerOn9.UseVisualStyleBackColor = True
        '
        'txbCmdWindow9
        '
        Me.txbCmdWindow9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txbCmdWindow9.Multiline = True
        Me.txbCmdWindow9.Name = "txbCmdWindow9"
        Me.txbCmdWindow9.ReadOnly = True
        Me.txbCmdWindow9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.txbCmdWindow9)
        Me.Panel7.Location = New System.Drawing.Point(8, 277)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(254, 85)
        '
        'gpbInfo9
        '
        Me.gpbInfo9.Controls.Add(Me.btnRun9)
        Me.gpbInfo9.Controls.Add(Me.txbInfoBox9)
        Me.gpbInfo9.Controls.Add(Me.Label81)
        Me.gpbInfo9.Controls.Add(Me.txbMainSN9)
        Me.gpbInfo9.Controls.Add(Me.Label82)
        Me.gpbInfo9.Controls.Add(Me.txbCartSN9)
        Me.gpbInfo9.Controls.Add(Me.Label52)
        Me.gpbInfo9.Controls.Add(Me.txbStartTime9)
        Me.gpbInfo9.Controls.Add(Me.lblEndRuntime9)
        Me.gpbInfo9.Controls.Add(Me.txbEndTime9)
        Me.gpbInfo9.Controls.Add(Me.Label48)
        Me.gpbInfo9.Controls.Add(Me.txbShotCnt9)
        Me.gpbInfo9.Controls.Add(Me.Label50)
        Me.gpbInfo9.Controls.Add(Me.Label51)
        Me.gpbInfo9.Controls.Add(Me.Label49)
        Me.gpbInfo9.Controls.Add(Me.txtMainStartTemp9)
        Me.gpbInfo9.Controls.Add(Me.txtCartStartTemp9)
        Me.gpbInfo9.Controls.Add(Me.Label47)
        Me.gpbInfo9.Controls.Add(Me.txtMainEndTemp9)
        Me.gpbInfo9.Controls.Add(Me.txtCartEndTemp9)
        Me.gpbInfo9.Controls.Add(Me.chbAutoPowerOn9)
        Me.gpbInfo9.Controls.Add(Me.Panel7)
        Me.gpbInfo9.Enabled = False
        Me.gpbInfo9.Location = New System.Drawing.Point(827, 485)
        Me.gpbInfo9.Name = "gpbInfo9"
        Me.gpbInfo9.Size = New System.Drawing.Size(270, 370)
        Me.gpbInfo9.Text = "CH 9"
        '
        'btnRun10
        '
        Me.btnRun10.Location = New System.Drawing.Point(8, 20)
        Me.btnRun10.Name = "btnRun10"
        Me.btnRun10.Size = New System.Drawing.Size(80, 28)
        Me.btnRun10.Text = "시작"
        Me.btnRun10.UseVisualStyleBackColor = True
        '
        'txbInfoBox10
        '
        Me.txbInfoBox10.Location = New System.Drawing.Point(95, 23)
        Me.txbInfoBox10.Name = "txbInfoBox10"
        Me.txbInfoBox10.Size = New System.Drawing.Size(165, 21)
        Me.txbInfoBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbInfoBox10.ReadOnly = True
        Me.txbInfoBox10.ForeColor = System.Drawing.Color.White
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(8, 58)
        Me.Label83.Name = "Label83"
        Me.Label83.Text = "본체 SN"
        '
        'txbMainSN10
        '
        Me.txbMainSN10.Location = New System.Drawing.Point(95, 55)
        Me.txbMainSN10.Name = "txbMainSN10"
        Me.txbMainSN10.Size = New System.Drawing.Size(165, 21)
        Me.txbMainSN10.Text = "Click"
        Me.txbMainSN10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(8, 83)
        Me.Label84.Name = "Label84"
        Me.Label84.Text = "카트 SN"
        '
        'txbCartSN10
        '
        Me.txbCartSN10.Location = New System.Drawing.Point(95, 80)
        Me.txbCartSN10.Name = "txbCartSN10"
        Me.txbCartSN10.Size = New System.Drawing.Size(165, 21)
        Me.txbCartSN10.Text = "Click"
        Me.txbCartSN10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(8, 108)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "시작 시간"
        '
        'txbStartTime10
        '
        Me.txbStartTime10.Location = New System.Drawing.Point(95, 105)
        Me.txbStartTime10.Name = "txbStartTime10"
        Me.txbStartTime10.Size = New System.Drawing.Size(165, 21)
        Me.txbStartTime10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStartTime10.ReadOnly = True
        '
        'lblEndRuntime10
        '
        Me.lblEndRuntime10.AutoSize = True
        Me.lblEndRuntime10.Location = New System.Drawing.Point(8, 133)
        Me.lblEndRuntime10.Name = "lblEndRuntime10"
        Me.lblEndRuntime10.Text = "진행 시간"
        '
        'txbEndTime10
        '
        Me.txbEndTime10.Location = New System.Drawing.Point(95, 130)
        Me.txbEndTime10.Name = "txbEndTime10"
        Me.txbEndTime10.Size = New System.Drawing.Size(165, 21)
        Me.txbEndTime10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEndTime10.ReadOnly = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(8, 158)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Shot"
        '
        'txbShotCnt10
        '
        Me.txbShotCnt10.Location = New System.Drawing.Point(95, 155)
        Me.txbShotCnt10.Name = "txbShotCnt10"
        Me.txbShotCnt10.Size = New System.Drawing.Size(165, 21)
        Me.txbShotCnt10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbShotCnt10.ReadOnly = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(120, 182)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "본체"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(207, 182)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "카트"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(8, 203)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "시작 온도"
        '
        'txtMainStartTemp10
        '
        Me.txtMainStartTemp10.Location = New System.Drawing.Point(95, 200)
        Me.txtMainStartTemp10.Name = "txtMainStartTemp10"
        Me.txtMainStartTemp10.Size = New System.Drawing.Size(78, 21)
        Me.txtMainStartTemp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainStartTemp10.ReadOnly = True
        '
        'txtCartStartTemp10
        '
        Me.txtCartStartTemp10.Location = New System.Drawing.Point(182, 200)
        Me.txtCartStartTemp10.Name = "txtCartStartTemp10"
        Me.txtCartStartTemp10.Size = New System.Drawing.Size(78, 21)
        Me.txtCartStartTemp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartStartTemp10.ReadOnly = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(8, 228)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "종료 온도"
        '
        'txtMainEndTemp10
        '
        Me.txtMainEndTemp10.Location = New System.Drawing.Point(95, 225)
        Me.txtMainEndTemp10.Name = "txtMainEndTemp10"
        Me.txtMainEndTemp10.Size = New System.Drawing.Size(78, 21)
        Me.txtMainEndTemp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMainEndTemp10.ReadOnly = True
        '
        'txtCartEndTemp10
        '
        Me.txtCartEndTemp10.Location = New System.Drawing.Point(182, 225)
        Me.txtCartEndTemp10.Name = "txtCartEndTemp10"
        Me.txtCartEndTemp10.Size = New System.Drawing.Size(78, 21)
        Me.txtCartEndTemp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCartEndTemp10.ReadOnly = True
        '
        'chbAutoPowerOn10
        '
        Me.chbAutoPowerOn10.AutoSize = True
        Me.chbAutoPowerOn10.Location = New System.Drawing.Point(8, 252)
        Me.chbAutoPowerOn10.Name = "chbAutoPowerOn10"
        Me.chbAutoPowerOn10.Text = "자동 전원 ON"
        Me.chbAutoPowerOn10.UseVisualStyleBackColor = True
        '
        'txbCmdWindow10
        '
        Me.txbCmdWindow10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txbCmdWindow10.Multiline = True
        Me.txbCmdWindow10.Name = "txbCmdWindow10"
        Me.txbCmdWindow10.ReadOnly = True
        Me.txbCmdWindow10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.txbCmdWindow10)
        Me.Panel6.Location = New System.Drawing.Point(8, 277)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(254, 85)
        '
        'gpbInfo10
        '
        Me.gpbInfo10.Controls.Add(Me.btnRun10)
        Me.gpbInfo10.Controls.Add(Me.txbInfoBox10)
        Me.gpbInfo10.Controls.Add(Me.Label83)
        Me.gpbInfo10.Controls.Add(Me.txbMainSN10)
        Me.gpbInfo10.Controls.Add(Me.Label84)
        Me.gpbInfo10.Controls.Add(Me.txbCartSN10)
        Me.gpbInfo10.Controls.Add(Me.Label45)
        Me.gpbInfo10.Controls.Add(Me.txbStartTime10)
        Me.gpbInfo10.Controls.Add(Me.lblEndRuntime10)
        Me.gpbInfo10.Controls.Add(Me.txbEndTime10)
        Me.gpbInfo10.Controls.Add(Me.Label41)
        Me.gpbInfo10.Controls.Add(Me.txbShotCnt10)
        Me.gpbInfo10.Controls.Add(Me.Label43)
        Me.gpbInfo10.Controls.Add(Me.Label44)
        Me.gpbInfo10.Controls.Add(Me.Label42)
        Me.gpbInfo10.Controls.Add(Me.txtMainStartTemp10)
        Me.gpbInfo10.Controls.Add(Me.txtCartStartTemp10)
        Me.gpbInfo10.Controls.Add(Me.Label40)
        Me.gpbInfo10.Controls.Add(Me.txtMainEndTemp10)
        Me.gpbInfo10.Controls.Add(Me.txtCartEndTemp10)
        Me.gpbInfo10.Controls.Add(Me.chbAutoPowerOn10)
        Me.gpbInfo10.Controls.Add(Me.Panel6)
        Me.gpbInfo10.Enabled = False
        Me.gpbInfo10.Location = New System.Drawing.Point(1101, 485)
        Me.gpbInfo10.Name = "gpbInfo10"
        Me.gpbInfo10.Size = New System.Drawing.Size(270, 370)
        Me.gpbInfo10.Text = "CH 10"
        '
        'runTimeTimer
        '
        Me.runTimeTimer.Enabled = True
        Me.runTimeTimer.Interval = 1000
        '
        'LiveTimer
        '
        Me.LiveTimer.Enabled = True
        Me.LiveTimer.Interval = 1000
        '
        'cmdTimer
        '
        Me.cmdTimer.Enabled = True
        Me.cmdTimer.Interval = 100
        '
        'AgingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1380, 860)
        Me.Controls.Add(Me.gb_limit)
        Me.Controls.Add(Me.gb_shot_range)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.gpbInfo1)
        Me.Controls.Add(Me.gpbInfo2)
        Me.Controls.Add(Me.gpbInfo3)
        Me.Controls.Add(Me.gpbInfo4)
        Me.Controls.Add(Me.gpbInfo5)
        Me.Controls.Add(Me.gpbInfo6)
        Me.Controls.Add(Me.gpbInfo7)
        Me.Controls.Add(Me.gpbInfo8)
        Me.Controls.Add(Me.gpbInfo9)
        Me.Controls.Add(Me.gpbInfo10)
        Me.MaximizeBox = False
        Me.Name = "AgingForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WELNODEX Aging Util"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gb_limit.ResumeLayout(False)
        Me.gb_limit.PerformLayout()
        Me.gb_shot_range.ResumeLayout(False)
        Me.gb_shot_range.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.gpbInfo1.ResumeLayout(False)
        Me.gpbInfo1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.gpbInfo2.ResumeLayout(False)
        Me.gpbInfo2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.gpbInfo3.ResumeLayout(False)
        Me.gpbInfo3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.gpbInfo4.ResumeLayout(False)
        Me.gpbInfo4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.gpbInfo5.ResumeLayout(False)
        Me.gpbInfo5.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.gpbInfo6.ResumeLayout(False)
        Me.gpbInfo6.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.gpbInfo7.ResumeLayout(False)
        Me.gpbInfo7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.gpbInfo8.ResumeLayout(False)
        Me.gpbInfo8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.gpbInfo9.ResumeLayout(False)
        Me.gpbInfo9.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.gpbInfo10.ResumeLayout(False)
        Me.gpbInfo10.PerformLayout()
        CType(Me.nudErrRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudJigNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents lblTime As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtExtTemp1 As TextBox
    Friend WithEvents gpbInfo1 As GroupBox
    Friend WithEvents Label28 As Label
    Friend WithEvents txbStartTime1 As TextBox
    Friend WithEvents txbInfoBox1 As TextBox
    Friend WithEvents btnRun1 As Button
    Friend WithEvents txbEndTime1 As TextBox
    Friend WithEvents lblEndRuntime1 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents cboComPort As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents cmdSerial As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents txbCmdWindow1 As TextBox
    Friend WithEvents txbShotCnt1 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents txtCartStartTemp1 As TextBox
    Friend WithEvents txtMainStartTemp1 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtCartEndTemp1 As TextBox
    Friend WithEvents txtMainEndTemp1 As TextBox
    Friend WithEvents runTimeTimer As Timer
    Friend WithEvents LiveTimer As Timer
    Friend WithEvents txbCartTemp As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txbDevTemp As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents SerialPort1 As IO.Ports.SerialPort
    Friend WithEvents cmdTimer As Timer
    Friend WithEvents gpbInfo2 As GroupBox
    Friend WithEvents txbCmdWindow2 As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents txtCartEndTemp2 As TextBox
    Friend WithEvents txtMainEndTemp2 As TextBox
    Friend WithEvents txbShotCnt2 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txtCartStartTemp2 As TextBox
    Friend WithEvents txtMainStartTemp2 As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents txbStartTime2 As TextBox
    Friend WithEvents txbInfoBox2 As TextBox
    Friend WithEvents btnRun2 As Button
    Friend WithEvents txbEndTime2 As TextBox
    Friend WithEvents lblEndRuntime2 As Label
    Friend WithEvents gpbInfo3 As GroupBox
    Friend WithEvents txbCmdWindow3 As TextBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label18 As Label
    Friend WithEvents txtCartEndTemp3 As TextBox
    Friend WithEvents txtMainEndTemp3 As TextBox
    Friend WithEvents txbShotCnt3 As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents txtCartStartTemp3 As TextBox
    Friend WithEvents txtMainStartTemp3 As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents txbStartTime3 As TextBox
    Friend WithEvents txbInfoBox3 As TextBox
    Friend WithEvents btnRun3 As Button
End Class
