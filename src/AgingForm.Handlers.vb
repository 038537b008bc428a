' Runs an aging test on the channels of a jig through one serial port. Each channel's start/stop
' button sends an agenable command, and cmdTimer_Tick parses the agdata lines the jig sends back
' into that channel's boxes and CSV log. Stopping a run judges it by shot count and sends an
' INSERT to pgDBCommand. AgingForm_Load gathers the per-channel controls into arrays indexed by
' channel number, which every handler then reaches by that number. Shared flag arrays tie the
' timers together, and the limits persist in a name=value file read at load and rewritten on each
' settings change and on exit.
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports System.IO.Ports
Imports PostgreSQLModule
Imports System.ComponentModel
Imports System.Runtime.InteropServices.ComTypes
Imports System.Media.SoundPlayer

Partial Public Class AgingForm
    Inherits Form

    Private Sub AgingForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim serialPorts() As String
        Dim nCnt As Int32

        ' The clock label is set here at once, and runTimeTimer_Tick refreshes it afterwards.
        lblTime.Text = Now

        ' Ports are listed in the order GetPortNames returns them; an empty result leaves the list
        ' empty.
        serialPorts = SerialPort.GetPortNames
        For nCnt = 1 To serialPorts.Length
            cboComPort.Items.Add(serialPorts(nCnt - 1))
        Next
        ' The combo text is placeholder text, not a port name; cmdSerial_Click only refuses an
        ' empty text, so opening with it fails in SerialPort1.Open and shows that error.
        cboComPort.Text = "PRESS!"

        ' Clears the record fields for every channel before any run can start.
        RecordFull_Reset()
        ' error_check counts consecutive over-limit temperature lines per channel; every channel
        ' starts at zero so a new run is not cut short by an old count.
        error_check(1) = 0
        error_check(2) = 0
        error_check(3) = 0
        error_check(4) = 0
        error_check(5) = 0
        error_check(6) = 0
        error_check(7) = 0
        error_check(8) = 0
        error_check(9) = 0
        error_check(10) = 0

        ' The control arrays are filled from slot 1 to match the channel numbers used in the
        ' agenable and agdata lines. btnRun_Click depends on this, because Array.IndexOf(btnRun,
        ' sender) yields the channel number directly.
        gpbInfo(1) = gpbInfo1
        gpbInfo(2) = gpbInfo2
        gpbInfo(3) = gpbInfo3
        gpbInfo(4) = gpbInfo4
        gpbInfo(5) = gpbInfo5
        gpbInfo(6) = gpbInfo6
        gpbInfo(7) = gpbInfo7
        gpbInfo(8) = gpbInfo8
        gpbInfo(9) = gpbInfo9
        gpbInfo(10) = gpbInfo10

        btnRun(1) = btnRun1
        btnRun(2) = btnRun2
        btnRun(3) = btnRun3
        btnRun(4) = btnRun4
        btnRun(5) = btnRun5
        btnRun(6) = btnRun6
        btnRun(7) = btnRun7
        btnRun(8) = btnRun8
        btnRun(9) = btnRun9
        btnRun(10) = btnRun10

        txbMainSN(1) = txbMainSN1
        txbMainSN(2) = txbMainSN2
        txbMainSN(3) = txbMainSN3
        txbMainSN(4) = txbMainSN4
        txbMainSN(5) = txbMainSN5
        txbMainSN(6) = txbMainSN6
        txbMainSN(7) = txbMainSN7
        txbMainSN(8) = txbMainSN8
        txbMainSN(9) = txbMainSN9
        txbMainSN(10) = txbMainSN10

        txbCartSN(1) = txbCartSN1
        txbCartSN(2) = txbCartSN2
        txbCartSN(3) = txbCartSN3
        txbCartSN(4) = txbCartSN4
        txbCartSN(5) = txbCartSN5
        txbCartSN(6) = txbCartSN6
        txbCartSN(7) = txbCartSN7
        txbCartSN(8) = txbCartSN8
        txbCartSN(9) = txbCartSN9
        txbCartSN(10) = txbCartSN10

        txbStartTime(1) = txbStartTime1
        txbStartTime(2) = txbStartTime2
        txbStartTime(3) = txbStartTime3
        txbStartTime(4) = txbStartTime4
        txbStartTime(5) = txbStartTime5
        txbStartTime(6) = txbStartTime6
        txbStartTime(7) = txbStartTime7
        txbStartTime(8) = txbStartTime8
        txbStartTime(9) = txbStartTime9
        txbStartTime(10) = txbStartTime10

        txbEndTime(1) = txbEndTime1
        txbEndTime(2) = txbEndTime2
        txbEndTime(3) = txbEndTime3
        txbEndTime(4) = txbEndTime4
        txbEndTime(5) = txbEndTime5
        txbEndTime(6) = txbEndTime6
        txbEndTime(7) = txbEndTime7
        txbEndTime(8) = txbEndTime8
        txbEndTime(9) = txbEndTime9
        txbEndTime(10) = txbEndTime10

        txbShotCnt(1) = txbShotCnt1
        txbShotCnt(2) = txbShotCnt2
        txbShotCnt(3) = txbShotCnt3
        txbShotCnt(4) = txbShotCnt4
        txbShotCnt(5) = txbShotCnt5
        txbShotCnt(6) = txbShotCnt6
        txbShotCnt(7) = txbShotCnt7
        txbShotCnt(8) = txbShotCnt8
        txbShotCnt(9) = txbShotCnt9
        txbShotCnt(10) = txbShotCnt10

        txtMainStartTemp(1) = txtMainStartTemp1
        txtMainStartTemp(2) = txtMainStartTemp2
        txtMainStartTemp(3) = txtMainStartTemp3
        txtMainStartTemp(4) = txtMainStartTemp4
        txtMainStartTemp(5) = txtMainStartTemp5
        txtMainStartTemp(6) = txtMainStartTemp6
        txtMainStartTemp(7) = txtMainStartTemp7
        txtMainStartTemp(8) = txtMainStartTemp8
        txtMainStartTemp(9) = txtMainStartTemp9
        txtMainStartTemp(10) = txtMainStartTemp10

        txtCartStartTemp(1) = txtCartStartTemp1
        txtCartStartTemp(2) = txtCartStartTemp2
        txtCartStartTemp(3) = txtCartStartTemp3
        txtCartStartTemp(4) = txtCartStartTemp4
        txtCartStartTemp(5) = txtCartStartTemp5
        txtCartStartTemp(6) = txtCartStartTemp6
        txtCartStartTemp(7) = txtCartStartTemp7
        txtCartStartTemp(8) = txtCartStartTemp8
        txtCartStartTemp(9) = txtCartStartTemp9
        txtCartStartTemp(10) = txtCartStartTemp10

        txtMainEndTemp(1) = txtMainEndTemp1
        txtMainEndTemp(2) = txtMainEndTemp2
        txtMainEndTemp(3) = txtMainEndTemp3
        txtMainEndTemp(4) = txtMainEndTemp4
        txtMainEndTemp(5) = txtMainEndTemp5
        txtMainEndTemp(6) = txtMainEndTemp6
        txtMainEndTemp(7) = txtMainEndTemp7
        txtMainEndTemp(8) = txtMainEndTemp8
        txtMainEndTemp(9) = txtMainEndTemp9
        txtMainEndTemp(10) = txtMainEndTemp10

        txtCartEndTemp(1) = txtCartEndTemp1
        txtCartEndTemp(2) = txtCartEndTemp2
        txtCartEndTemp(3) = txtCartEndTemp3
        txtCartEndTemp(4) = txtCartEndTemp4
        txtCartEndTemp(5) = txtCartEndTemp5
        txtCartEndTemp(6) = txtCartEndTemp6
        txtCartEndTemp(7) = txtCartEndTemp7
        txtCartEndTemp(8) = txtCartEndTemp8
        txtCartEndTemp(9) = txtCartEndTemp9
        txtCartEndTemp(10) = txtCartEndTemp10

        txbCmdWindow(1) = txbCmdWindow1
        txbCmdWindow(2) = txbCmdWindow2
        txbCmdWindow(3) = txbCmdWindow3
        txbCmdWindow(4) = txbCmdWindow4
        txbCmdWindow(5) = txbCmdWindow5
        txbCmdWindow(6) = txbCmdWindow6
        txbCmdWindow(7) = txbCmdWindow7
        txbCmdWindow(8) = txbCmdWindow8
        txbCmdWindow(9) = txbCmdWindow9
        txbCmdWindow(10) = txbCmdWindow10

        txbInfoBox(1) = txbInfoBox1
        txbInfoBox(2) = txbInfoBox2
        txbInfoBox(3) = txbInfoBox3
        txbInfoBox(4) = txbInfoBox4
        txbInfoBox(5) = txbInfoBox5
        txbInfoBox(6) = txbInfoBox6
        txbInfoBox(7) = txbInfoBox7
        txbInfoBox(8) = txbInfoBox8
        txbInfoBox(9) = txbInfoBox9
        txbInfoBox(10) = txbInfoBox10

        lblEndRuntime(1) = lblEndRuntime1
        lblEndRuntime(2) = lblEndRuntime2
        lblEndRuntime(3) = lblEndRuntime3
        lblEndRuntime(4) = lblEndRuntime4
        lblEndRuntime(5) = lblEndRuntime5
        lblEndRuntime(6) = lblEndRuntime6
        lblEndRuntime(7) = lblEndRuntime7
        lblEndRuntime(8) = lblEndRuntime8
        lblEndRuntime(9) = lblEndRuntime9
        lblEndRuntime(10) = lblEndRuntime10

        chbAutoPowerOn(1) = chbAutoPowerOn1
        chbAutoPowerOn(2) = chbAutoPowerOn2
        chbAutoPowerOn(3) = chbAutoPowerOn3
        chbAutoPowerOn(4) = chbAutoPowerOn4
        chbAutoPowerOn(5) = chbAutoPowerOn5
        chbAutoPowerOn(6) = chbAutoPowerOn6
        chbAutoPowerOn(7) = chbAutoPowerOn7
        chbAutoPowerOn(8) = chbAutoPowerOn8
        chbAutoPowerOn(9) = chbAutoPowerOn9
        chbAutoPowerOn(10) = chbAutoPowerOn10
        ' Read_ini runs last so the controls it fills already exist. Setting nudJigNum fires
        ' nudJigNum_ValueChanged, which rewrites the settings file from the values already loaded.
        Me.Text = "WELNODEX Aging Util V1.1.1"
        Read_ini()

    End Sub
    ''' <summary>
    ''' Clears the saved run fields for every index from 0 to CNT_CH; RecordData_reset does the same
    ''' for one channel.
    ''' </summary>
    Private Sub RecordFull_Reset()

        Dim nCnt As Int32

        For nCnt = 0 To CNT_CH

            AG_Cart_SN(nCnt) = Nothing
            AG_DATE(nCnt) = Nothing
            AG_Device_SN(nCnt) = Nothing
            AG_ERROR(nCnt) = Nothing
            AG_StartTime(nCnt) = Nothing

        Next
    End Sub
    ''' <summary>
    ''' Closes the port, saves the settings, then ends the process.
    ''' </summary>
    Private Sub exit_Process()

        'Exit process
        Try

            ' If Close or Save_ini throws, the message is shown and End is never reached, so the
            ' program stays open.
            SerialPort1.Close()

            Save_ini()

            End

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Advances the elapsed count of each running channel and shows it as hours:minutes:seconds.
    ''' </summary>
    Private Sub runTimeTimer_Tick(sender As Object, e As EventArgs) Handles runTimeTimer.Tick

        Dim nCnt As Int32

        lblTime.Text = Now

        For nCnt = 0 To CNT_CH
            If EnableRunTime(nCnt) = True Then
                ' RunTime counts ticks and is zeroed when cmdRunButton stops the channel.
                RunTime(nCnt) = RunTime(nCnt) + 1
                ' Whole hours, remaining minutes and remaining seconds, each padded to two digits.
                ' For example, 3725 gives (3725-125)/3600 = 1, (125-5)/60 = 2 and 5, shown as
                ' "01:02:05". This box shows run time, and PostgreUpdateReg stores it as run_time.
                txbEndTime(nCnt).Text = Format(Val((RunTime(nCnt) - RunTime(nCnt) Mod 3600) / 3600), "00") + ":" + Format(Val((RunTime(nCnt) Mod 3600 - RunTime(nCnt) Mod 60) / 60), "00") + ":" + Format(Val(RunTime(nCnt)) Mod 60, "00")
            End If
        Next

    End Sub
    ''' <summary>
    ''' Clears the record fields of one channel so the values of a previous run cannot reach the
    ''' next CSV or database row.
    ''' </summary>
    Private Sub RecordData_reset(ByVal i As Int16)

        AG_Cart_SN(i) = Nothing
        AG_DATE(i) = Nothing
        AG_Device_SN(i) = Nothing
        AG_ERROR(i) = Nothing
        AG_StartTime(i) = Nothing

    End Sub
    ''' <summary>
    ''' Toggles one channel between running and stopped according to the button's caption. The start
    ''' caption begins a run: it resets flags and boxes, locks the limit fields, opens a CSV and
    ''' sends "[agenable N,1]". The stop caption sends "[agenable N,0]", judges and logs the result,
    ''' and writes the database row. The function always returns True.
    ''' </summary>
    Private Function cmdRunButton(ByVal chNum As Int32)

        Dim nIdx As Integer
        Dim bFinished As Boolean
        Dim saveMessage As String

        bFinished = True

        If btnRun(chNum).Text = "시작" Then

            btnRun(chNum).Text = "중지"

            ' The connection flags are cleared at start; cmdTimer_Tick sets DevConnectFlag again
            ' when this channel's first agdata line arrives.
            EnableRunConnect(chNum) = False
            DevConnectFlag(chNum) = False
            DevPowerONFlag(chNum) = False

            ' before_dev, before_cart and before_shot are zeroed for each new run.
            before_dev(chNum) = 0
            before_cart(chNum) = 0
            before_shot(chNum) = 0

            RecordData_reset(chNum)

            txbInfoBox(chNum).Text = "RUNNING"
            txbInfoBox(chNum).BackColor = Color.Blue
            txbInfoBox(chNum).Refresh()

            ' The start time is shown here, and EnableRunTime lets runTimeTimer count this channel
            ' and cmdTimer_Tick accept its agdata lines.
            txbStartTime(chNum).Text = TimeOfDay
            EnableRunTime(chNum) = True

            btnRun(chNum).Enabled = True
            btnRun(chNum).Refresh()
            txbEndTime(chNum).Text = ""
            txbShotCnt(chNum).Text = ""
            ' The start temperature boxes must be empty, because cmdTimer_Tick fills them only
            ' while they are empty, so the first data line of the run becomes the start
            ' temperature.
            txtMainStartTemp(chNum).Text = ""
            txtCartStartTemp(chNum).Text = ""
            txtMainEndTemp(chNum).Text = ""
            txtCartEndTemp(chNum).Text = ""
            txbCmdWindow(chNum).Text = ""
            txtMainEndTemp(chNum).ForeColor = Color.Blue
            txtCartEndTemp(chNum).ForeColor = Color.Blue

            ' The limits are locked while any channel runs, so the values written to the CSV
            ' header stay the ones the run is judged by; the stop branch unlocks them once no
            ' channel is running.
            txb_limit.ReadOnly = True
            txb_minimum.ReadOnly = True
            txb_maximum.ReadOnly = True
            txbCartTemp.ReadOnly = True
            txbDevTemp.ReadOnly = True

            Dim dev_sn As String
            Dim cart_sn As String


            ' "Click" is the serial-number box placeholder that txbSN_Click clears; a box never
            ' typed into is recorded as NA.
            If txbMainSN(chNum).Text = "Click" Then
                dev_sn = "NA"
            Else
                dev_sn = txbMainSN(chNum).Text
            End If

            If txbCartSN(chNum).Text = "Click" Then
                cart_sn = "NA"
            Else
                cart_sn = txbCartSN(chNum).Text
            End If

            ' Month and day are not zero-padded, so single digits stay a single character in this
            ' date text.
            AG_DATE(chNum) = Year(Now) & "-" & Month(Now) & "-" & DateAndTime.Day(Now)
            saveMessage = "DATE," & AG_DATE(chNum)
            ' Save_CSV_Dir must come first: it creates the file and sets FileSavePath, which every
            ' later Save_CSV call for this channel appends to.
            Save_CSV_Dir(chNum, saveMessage)


            AG_StartTime(chNum) = Format(TimeOfDay, "HH:mm:ss")
            saveMessage = "TIME," & AG_StartTime(chNum)
            Save_CSV(chNum, saveMessage)

            AG_Device_SN(chNum) = dev_sn
            saveMessage = "DEVICE SN," & dev_sn
            Save_CSV(chNum, saveMessage)

            AG_Cart_SN(chNum) = cart_sn
            saveMessage = "CART SN," & cart_sn
            Save_CSV(chNum, saveMessage)

            saveMessage = "MAIN TEMP," & txbDevTemp.Text
            Save_CSV(chNum, saveMessage)

            saveMessage = "CART TEMP," & txbCartTemp.Text
            Save_CSV(chNum, saveMessage)

            saveMessage = "SHOT LIMIT," & txb_limit.Text
            Save_CSV(chNum, saveMessage)

            saveMessage = "MIN SHOT CNT," & txb_minimum.Text
            Save_CSV(chNum, saveMessage)

            saveMessage = "MAX SHOT CNT," & txb_maximum.Text
            Save_CSV(chNum, saveMessage)

            ' Column header for the per-line rows that cmdTimer_Tick appends: time, then the five
            ' agdata fields.
            saveMessage = "TIME,CH,SHOT_CNT,EXT_TEMP,AMP_TEMP,CT_TEMP"
            Save_CSV(chNum, saveMessage)

            tmpCmdMessage = "agenable"
            ' For channel 3 this builds "[agenable 3,1]" followed by CR LF; the last field is 1 to
            ' start and 0 to stop.
            cmdMessage = "[" & tmpCmdMessage & " " & chNum & ",1]" & vbCr & vbLf

            SendData(cmdMessage)

        ElseIf btnRun(chNum).Text = "중지" Then

            btnRun(chNum).Text = "시작"
            ' EnableRunTime is cleared before the stop command is sent, so any agdata lines for
            ' this channel that are still arriving are ignored.
            EnableRunTime(chNum) = False

            tmpCmdMessage = "agenable"
            cmdMessage = "[" & tmpCmdMessage & " " & chNum & ",0]" & vbCr & vbLf

            SendData(cmdMessage)

            RunTime(chNum) = 0

            Dim OkNg As Boolean = False

            ' Pass or fail depends only on the shot count lying within the minimum and maximum,
            ' inclusive, in both branches. The temperatures only choose the failure text and color
            ' an end temperature red when it is above its limit. Val of empty text is 0. For
            ' example, with min 100, max 200, shot 150 and main end 60 against a limit of 50, the
            ' run takes the else branch, passes, and shows 60 in red.
            If Val(txtMainEndTemp(chNum).Text) < Val(txbDevTemp.Text) And Val(txtCartEndTemp(chNum).Text) < Val(txbCartTemp.Text) Then
                If Val(txbShotCnt(chNum).Text) >= Val(txb_minimum.Text) And Val(txbShotCnt(chNum).Text) <= Val(txb_maximum.Text) Then
                    txbInfoBox(chNum).Text = "합격"
                    txbInfoBox(chNum).BackColor = Color.Green
                    OkNg = True
                    saveMessage = Format(TimeOfDay, "HH:mm:ss") & ",PASS"
                    Save_CSV(chNum, saveMessage)
                Else
                    txbInfoBox(chNum).Text = "불합격"
                    txbInfoBox(chNum).BackColor = Color.Red
                    OkNg = False
                    saveMessage = Format(TimeOfDay, "HH:mm:ss") & ",Shot Over"
                    Save_CSV(chNum, saveMessage)
                End If
            Else
                If Val(txbShotCnt(chNum).Text) >= Val(txb_minimum.Text) And Val(txbShotCnt(chNum).Text) <= Val(txb_maximum.Text) Then
                    txbInfoBox(chNum).Text = "합격"
                    txbInfoBox(chNum).BackColor = Color.Green
                    OkNg = True
                    saveMessage = Format(TimeOfDay, "HH:mm:ss") & ",PASS"
                    Save_CSV(chNum, saveMessage)
                Else
                    txbInfoBox(chNum).Text = "불합격"
                    txbInfoBox(chNum).BackColor = Color.Red
                    OkNg = False
                    saveMessage = Format(TimeOfDay, "HH:mm:ss") & ",SHOT FAIL"
                    Save_CSV(chNum, saveMessage)
                End If
                If Val(txtMainEndTemp(chNum).Text) > Val(txbDevTemp.Text) Then
                    txtMainEndTemp(chNum).ForeColor = Color.Red
                End If
                If Val(txtCartEndTemp(chNum).Text) > Val(txbCartTemp.Text) Then
                    txtCartEndTemp(chNum).ForeColor = Color.Red
                End If
            End If


            txbInfoBox(chNum).Refresh()
            ' PostgreUpdateReg returns True when pgDBCommand returns False, and that case is
            ' reported as a registration error here.
            If PostgreUpdateReg(chNum, OkNg) Then
                MsgBox("MES 서버 등록 오류 !!", MsgBoxStyle.Critical, Nothing)
            End If


            ' The limit fields are unlocked only if no channel still shows the stop caption.
            For nIdx = 1 To CNT_CH
                If btnRun(nIdx).Text = "중지" Then
                    bFinished = False
                End If
            Next
            If bFinished = True Then
                txb_limit.ReadOnly = False
                txb_minimum.ReadOnly = False
                txb_maximum.ReadOnly = False
                txbCartTemp.ReadOnly = False
                txbDevTemp.ReadOnly = False
            End If
            ' Clearing AutoPowerOnFlag lets cmdTimer_Tick start auto power-on again for this
            ' channel once it is idle and not connected.
            AutoPowerOnFlag(chNum) = False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Doubles each single quote so a value stays inside its quoted SQL literal; for example, AB'C
    ''' becomes AB''C.
    ''' </summary>
    Private Function SqlEscape(ByVal value As String) As String

        Return Replace(value, "'", "''")

    End Function
    ''' <summary>
    ''' Builds one INSERT row from the channel's record fields and on-screen values, with the limits
    ''' taken from the shared limit boxes. It must run before anything clears those boxes. OkNg is
    ''' written as the text True or False, and created_at and updated_at come from the database's
    ''' NOW().
    ''' </summary>
    Private Function PostgreUpdateReg(ByVal chNum As Int16, ByVal OkNg As Boolean) As Boolean

        Dim sqlData As String

        sqlData = "INSERT INTO temperature_chambers(jig_num, jig_ch, test_date, start_time, run_time, end_time, div_num, cart_num, test_result, " +
            "limit_div_temp, limit_cart_temp, limit_shot, divtemp_start, carttemp_start, divtemp_end, carttemp_end, " +
            "run_shot, error_code, created_at, updated_at) " +
            "VALUES('" & nudJigNum.Value & "', '" & chNum & "', '" + SqlEscape(AG_DATE(chNum)) + "', '" + SqlEscape(AG_StartTime(chNum)) + "', '" + SqlEscape(txbEndTime(chNum).Text) + "', '" + Format$(TimeOfDay, "HH:mm:ss") + "', '" + SqlEscape(AG_Device_SN(chNum)) + "', " +
            "'" + SqlEscape(AG_Cart_SN(chNum)) + "', '" & OkNg & "', '" + SqlEscape(txbDevTemp.Text) + "', '" + SqlEscape(txbCartTemp.Text) + "','" + SqlEscape(txb_limit.Text) + "', " +
            "'" + SqlEscape(txtMainStartTemp(chNum).Text) + "', '" + SqlEscape(txtCartStartTemp(chNum).Text) + "', '" + SqlEscape(txtMainEndTemp(chNum).Text) + "', '" + SqlEscape(txtCartEndTemp(chNum).Text) + "', " +
            "'" + SqlEscape(txbShotCnt(chNum).Text) + "', '" + SqlEscape(AG_ERROR(chNum)) + "',  NOW(), NOW());"

        If pgDBCommand(sqlData) Then
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Inserts one row of fixed values, with only the shot limit and the current time taken from
    ''' the form. It uses the same result convention as PostgreUpdateReg.
    ''' </summary>
    Private Function PostgreUpdateRegTest(ByVal chNum As Int16, ByVal OkNg As Boolean) As Boolean

        Dim sqlData As String

        sqlData = "INSERT INTO temperature_chambers(jig_num, jig_ch, test_date, start_time, run_time, end_time, div_num, cart_num, test_result, " +
            "limit_div_temp, limit_cart_temp, limit_shot, divtemp_start, carttemp_start, divtemp_end, carttemp_end, " +
            "run_shot, error_code, created_at, updated_at) " +
            "VALUES('1', '1', '2024-04-12', '" + Format$(TimeOfDay, "HH:mm:ss") + "', '" + Format$(TimeOfDay, "HH:mm:ss") + "', '" + Format$(TimeOfDay, "HH:mm:ss") + "', 'TEST2', " +
            "'Postgre2', 'True', '20', '30','" + SqlEscape(txb_limit.Text) + "', " +
            "'0', '10', '20', '30', '40', '0',  NOW(), NOW());"

        If pgDBCommand(sqlData) Then
            Return False
        End If

        Return True

    End Function
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' The string "1" is converted to the Int16 channel parameter. A True return is shown as
        ' "False", because True here means the insert did not succeed.
        If PostgreUpdateRegTest("1", True) Then
            MsgBox("False")
        Else
            MsgBox("true")
        End If

    End Sub
    ''' <summary>
    ''' Only an idle channel, one showing the start caption, is asked to power on with "[agtpmode
    ''' N,1]". RunPowerOnFlag then makes LiveTimer_Tick count toward PowerOnTimeout until
    ''' cmdTimer_Tick sees the matching reply.
    ''' </summary>
    Private Function cmdAutoPowerOn(ByVal chNum As Int32)

        If btnRun(chNum).Text = "시작" Then

            txbInfoBox(chNum).Text = "부팅중"
            txbInfoBox(chNum).BackColor = Color.Red
            txbInfoBox(chNum).Refresh()

            btnRun(chNum).Refresh()
            PowerOnTimeoutCnt(chNum) = 0
            RunPowerOnFlag(chNum) = True

            tmpCmdMessage = "agtpmode"
            cmdMessage = "[" & tmpCmdMessage & " " & chNum & ",1]" & vbCr & vbLf

            SendData(cmdMessage)

        End If
        Return True
    End Function
    ''' <summary>
    ''' Blinks the info box of each running channel between red and blue, and times the auto
    ''' power-on delay and power-on timeout per channel, one count per tick.
    ''' </summary>
    Private Sub LiveTimer_Tick(sender As Object, e As EventArgs) Handles LiveTimer.Tick

        Dim nCnt As Int32

        Try

            For nCnt = 1 To CNT_CH

                If EnableRunTime(nCnt) = True Then

                    If txbInfoBox(nCnt).BackColor = Color.Red Then
                        txbInfoBox(nCnt).BackColor = Color.Blue
                    Else
                        txbInfoBox(nCnt).BackColor = Color.Red
                    End If
                    txbInfoBox(nCnt).Refresh()

                End If

                If AutoPowerOnFlag(nCnt) = True Then

                    ' PowerOnDelayTime is reset and then incremented in the same tick. With
                    ' PowerOnTime 5 and a count starting at 0, the flags clear on the sixth tick,
                    ' which lets cmdTimer_Tick retry auto power-on if the device is still not
                    ' connected.
                    If PowerOnDelayTime(nCnt) = PowerOnTime Then

                        PowerOnDelayTime(nCnt) = 0
                        AutoPowerOnFlag(nCnt) = False
                        RunPowerOnFlag(nCnt) = False
                    End If
                    PowerOnDelayTime(nCnt) += 1
                End If

                If RunPowerOnFlag(nCnt) = True Then

                    ' With PowerOnTimeout 3 and a count starting at 0, the fourth tick without an
                    ' agtpmode reply marks the channel as not connected and stops the count.
                    If PowerOnTimeoutCnt(nCnt) >= PowerOnTimeout Then

                        txbInfoBox(nCnt).Text = "미연결"
                        txbInfoBox(nCnt).BackColor = Color.Red
                        txbInfoBox(nCnt).Refresh()

                        PowerOnTimeoutCnt(nCnt) = 0
                        RunPowerOnFlag(nCnt) = False

                        btnRun(nCnt).Enabled = True
                        btnRun(nCnt).Refresh()
                    End If
                    PowerOnTimeoutCnt(nCnt) += 1
                End If

            Next

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' The port settings must be applied while the port is closed, so cmdSerial_Click calls this
    ''' just before Open.
    ''' </summary>
    Private Sub ComportSetup()

        With SerialPort1
            .PortName = cboComPort.Text    'CommPort
            .BaudRate = 230400             'BaudRate
            .DataBits = 8                  '8bit
            .Parity = IO.Ports.Parity.None 'parity
            .StopBits = IO.Ports.StopBits.One 'StopBit
            .Handshake = IO.Ports.Handshake.None    'Handshake
        End With

    End Sub
    ''' <summary>
    ''' Opens or closes SerialPort1 according to the button caption. Opening enables the channel
    ''' groups only if Open succeeds. Closing first stops every running channel and marks idle ones
    ''' as not connected, then closes the port and rereads the port list.
    ''' </summary>
    Private Sub cmdSerial_Click(sender As Object, e As EventArgs) Handles cmdSerial.Click

        Dim nCnt As Int32
        Dim nLen As Int32
        Dim serialPorts() As String

        ' An empty combo text is refused before any port call is made.
        If cboComPort.Text = "" Then

            MsgBox("통신 Port를 선택하여 주세요.")

        ElseIf cmdSerial.Text = "열기" Then

            If Not SerialPort1.IsOpen Then

                Call ComportSetup()
                Try
                    SerialPort1.Open()

                    'button name change
                    cmdSerial.Text = "닫기"
                    cboComPort.Enabled = False
                    For nCnt = 1 To CNT_CH
                        gpbInfo(nCnt).Enabled = True
                    Next
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If

        Else

            Try
                cmdSerial.Text = "열기"
                cboComPort.Enabled = True

                For nCnt = 1 To CNT_CH
                    If btnRun(nCnt).Text = "중지" Then
                        ' Running channels are stopped while the port is still open, so their
                        ' agenable 0 command can be sent and their results logged before
                        ' SerialPort1.Close.
                        cmdRunButton(nCnt)
                    ElseIf btnRun(nCnt).Text = "시작" Then
                        EnableRunConnect(nCnt) = True
                        DevConnectFlag(nCnt) = False
                        DevPowerONFlag(nCnt) = False
                        ConnTimeoutCnt(nCnt) = 0
                        CheckDevConnection(nCnt)
                    End If
                    gpbInfo(nCnt).Enabled = False
                Next

                SerialPort1.Close()
                cboComPort.Items.Clear()

                serialPorts = SerialPort.GetPortNames
                nLen = serialPorts.Length

                For nCnt = 1 To nLen
                    cboComPort.Items.Add(serialPorts(nCnt - 1))
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub
    Private Sub cboComPort_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboComPort.SelectedIndexChanged

        cmdSerial.Enabled = True

    End Sub
    ''' <summary>
    ''' Writes one command to the jig. It returns True only when the write throws. A closed port
    ''' shows a message and returns False.
    ''' </summary>
    Private Function SendData(ByVal SendMessage As String) As Boolean

        Try
            If SerialPort1.IsOpen Then
                ' Any bytes received but not yet read by cmdTimer_Tick are discarded here, which
                ' is why that method drops a partial line up to its next "[".
                SerialPort1.DiscardInBuffer()
                SerialPort1.DiscardOutBuffer()
                ' The write blocks until it finishes.
                SerialPort1.WriteTimeout = SerialPort.InfiniteTimeout
                SerialPort1.WriteLine(SendMessage)
            Else
                MsgBox("통신 포트가 열리지 않았습니다.")
            End If
        Catch ex As Exception
            Return True
        End Try

        Return False

    End Function

    ''' <summary>
    ''' The settings file, name=value lines beside the program.
    ''' </summary>
    Private ReadOnly IniFilePath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AgingForm.ini")
    ''' <summary>
    ''' Applies each known name=value line to its control or timing variable and ignores unknown
    ''' names.
    ''' </summary>
    Private Sub Read_ini()

        Dim value As String

        ' With no file the values the view starts with stay.
        If Not IO.File.Exists(IniFilePath) Then Exit Sub

        For Each line As String In IO.File.ReadAllLines(IniFilePath)
            ' For "txb_limit=500" the name is "txb_limit" and the value is "500". A value that
            ' itself holds "=" keeps everything after the first one. A line without "=" uses the
            ' whole line as both name and value.
            value = Mid(line, InStr(line, "=") + 1)
            Select Case Split(line, "=")(0)
                Case "txb_limit" : txb_limit.Text = value
                Case "txb_minimum" : txb_minimum.Text = value
                Case "txb_maximum" : txb_maximum.Text = value
                Case "txbDevTemp" : txbDevTemp.Text = value
                Case "txbCartTemp" : txbCartTemp.Text = value
                ' Numeric entries go through Val, so text that is not a number loads as 0.
                Case "nudErrRange" : nudErrRange.Value = Val(value)
                Case "PowerOnTime" : PowerOnTime = Val(value)
                Case "PowerOnTimeout" : PowerOnTimeout = Val(value)
                Case "ConnTimeout" : ConnTimeout = Val(value)
                Case "nudJigNum" : nudJigNum.Value = Val(value)
            End Select
        Next

    End Sub
    Private Sub Save_ini()

        ' nudJigNum is written last: setting it in Read_ini saves the settings read before it.
        IO.File.WriteAllLines(IniFilePath, {
            "txb_limit=" & txb_limit.Text,
            "txb_minimum=" & txb_minimum.Text,
            "txb_maximum=" & txb_maximum.Text,
            "txbDevTemp=" & txbDevTemp.Text,
            "txbCartTemp=" & txbCartTemp.Text,
            "nudErrRange=" & nudErrRange.Value,
            "PowerOnTime=" & PowerOnTime,
            "PowerOnTimeout=" & PowerOnTimeout,
            "ConnTimeout=" & ConnTimeout,
            "nudJigNum=" & nudJigNum.Value})

    End Sub
    ''' <summary>
    ''' Starts a new CSV file for a channel's run, in a folder of the day beside the program, and
    ''' writes saveMessage as its first line.
    ''' </summary>
    Private Sub Save_CSV_Dir(ByVal chNum As Int32, ByVal saveMessage As String)

        ' One folder per day under AgingData, beside the program.
        Dim dirPath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AgingData", Format(Now, "yyyy-MM-dd"))

        IO.Directory.CreateDirectory(dirPath)
        ' The start time makes the name unique per run: channel 3 started at 14:25:01 writes
        ' CH3_142501.csv. WriteAllText replaces any file that already has that name.
        FileSavePath(chNum) = IO.Path.Combine(dirPath, "CH" & chNum & "_" & Format(Now, "HHmmss") & ".csv")
        IO.File.WriteAllText(FileSavePath(chNum), saveMessage & vbCrLf)

    End Sub
    ''' <summary>
    ''' Appends one line to the file that Save_CSV_Dir last opened for this channel; it depends on
    ''' that call having run for the channel first.
    ''' </summary>
    Private Sub Save_CSV(ByVal chNum As Int32, ByVal saveMessage As String)

        IO.File.AppendAllText(FileSavePath(chNum), saveMessage & vbCrLf)

    End Sub
    ''' <summary>
    ''' Shows the channel as connected in green or not connected in red, according to DevConnectFlag
    ''' alone.
    ''' </summary>
    Private Sub CheckDevConnection(ByVal chNum As Int32)

        If DevConnectFlag(chNum) = True Then
            txbInfoBox(chNum).Text = "연결"
            txbInfoBox(chNum).BackColor = Color.Green
        Else
            txbInfoBox(chNum).Text = "미연결"
            txbInfoBox(chNum).BackColor = Color.Red
        End If
        txbInfoBox(chNum).Refresh()

    End Sub

    Private Sub btnRun_Click(sender As Object, e As EventArgs) Handles btnRun1.Click, btnRun2.Click, btnRun3.Click, btnRun4.Click, btnRun5.Click, btnRun6.Click, btnRun7.Click, btnRun8.Click, btnRun9.Click, btnRun10.Click

        ' Slot 0 of btnRun is never filled, so the index found is the channel number 1 to 10.
        cmdRunButton(Array.IndexOf(btnRun, sender))

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Runs the same shutdown as exit_Process: close port, save settings, end.
        exit_Process()

    End Sub
    Private Sub btn_limit_Click(sender As Object, e As EventArgs) Handles btn_limit.Click

        gb_limit.Visible = True

    End Sub
    Private Sub btn_shot_Click(sender As Object, e As EventArgs) Handles btn_shot.Click

        gb_shot_range.Visible = True

    End Sub
    Private Sub btn_limit_save_Click(sender As Object, e As EventArgs) Handles btn_limit_save.Click

        ' The limits are saved as soon as the panel closes, not only at exit.
        Save_ini()
        gb_limit.Visible = False

    End Sub
    Private Sub btn_shot_ok_Click(sender As Object, e As EventArgs) Handles btn_shot_ok.Click

        Save_ini()
        gb_shot_range.Visible = False

    End Sub
    Private Sub nudJigNum_ValueChanged(sender As Object, e As EventArgs) Handles nudJigNum.ValueChanged

        ' Also fires while Read_ini sets the jig number, which is why Save_ini writes that value
        ' last.
        Save_ini()

    End Sub
    ''' <summary>
    ''' Clears the "Click" placeholder so a serial number can be typed or scanned in.
    ''' </summary>
    Private Sub txbSN_Click(sender As Object, e As EventArgs) Handles txbMainSN1.Click, txbMainSN2.Click, txbMainSN3.Click, txbMainSN4.Click, txbMainSN5.Click, txbMainSN6.Click, txbMainSN7.Click, txbMainSN8.Click, txbMainSN9.Click, txbMainSN10.Click,
        txbCartSN1.Click, txbCartSN2.Click, txbCartSN3.Click, txbCartSN4.Click, txbCartSN5.Click, txbCartSN6.Click, txbCartSN7.Click, txbCartSN8.Click, txbCartSN9.Click, txbCartSN10.Click

        ' sender is late-bound here; only the placeholder text is cleared, so a serial number
        ' already entered stays.
        If sender.Text = "Click" Then
            sender.Text = ""
        End If

    End Sub
    Private Sub txbLimit_Click(sender As Object, e As EventArgs) Handles txbDevTemp.Click, txbCartTemp.Click, txb_minimum.Click, txb_maximum.Click

        ' Selecting all lets a new limit replace the old one by typing over it.
        sender.SelectAll()

    End Sub

    ''' <summary>
    ''' Handles every complete line the jig has sent: [agdata CH,SHOT,EXT,AMP,CT] for a channel's
    ''' run and [agtpmode CH,1] for a device powered on. Then starts auto power-on for idle channels
    ''' that ask for it. rxMessage keeps a line not yet complete for the next tick.
    ''' </summary>
    Private Sub cmdTimer_Tick(sender As Object, e As EventArgs) Handles cmdTimer.Tick

        Dim nCnt As Int32
        Dim line As String
        Dim rxData() As String

        ' Nothing is read while the port is closed, and the auto power-on check below is skipped
        ' too.
        If Not SerialPort1.IsOpen Then Exit Sub

        ' A stop inside may show a message box, whose message loop must not run this again.
        cmdTimer.Enabled = False
        Try
            ' Mono's ReadExisting waits for data when none is waiting.
            If SerialPort1.BytesToRead > 0 Then rxMessage &= SerialPort1.ReadExisting()
            ' Consumes one complete line per pass and leaves any text after the last LF in
            ' rxMessage. CR is removed, so CR LF and bare LF endings parse the same way.
            Do While InStr(rxMessage, vbLf) > 0
                line = Replace(Mid(rxMessage, 1, InStr(rxMessage, vbLf) - 1), vbCr, "")
                rxMessage = Mid(rxMessage, InStr(rxMessage, vbLf) + 1)
                ' A line cut short by SendData's DiscardInBuffer is dropped up to the next "[".
                line = Mid(line, Math.Max(InStrRev(line, "["), 1))
                If line.StartsWith("[agdata ") And line.EndsWith("]") Then
                    ' "[agdata " is eight characters, so the fields start at position 9, and a
                    ' length of Len-9 leaves out the closing "]". For example, "[agdata
                    ' 3,120,25.1,40.2,38.5]" gives channel 3, shot 120, EXT 25.1, AMP 40.2 and CT
                    ' 38.5.
                    rxData = Split(Mid(line, 9, Len(line) - 9), ",")
                    nCnt = Val(rxData(0))
                    ' Lines without exactly five fields, or with a channel out of range, are
                    ' ignored. A valid line marks the device connected even when no run is active.
                    If UBound(rxData) = 4 And nCnt >= 1 And nCnt <= CNT_CH Then
                        DevConnectFlag(nCnt) = True
                        If EnableRunTime(nCnt) = True Then
                            txbShotCnt(nCnt).Text = rxData(1)
                            ' AMP is the main body's temperature, CT the cartridge's.
                            If txtMainStartTemp(nCnt).Text = "" Then
                                txtMainStartTemp(nCnt).Text = rxData(3)
                                txtCartStartTemp(nCnt).Text = rxData(4)
                            End If
                            txtMainEndTemp(nCnt).Text = rxData(3)
                            txtCartEndTemp(nCnt).Text = rxData(4)
                            ' Channels 1 to 5 share one external temperature box and 6 to 10 the
                            ' other.
                            If nCnt <= 5 Then
                                txtExtTemp1.Text = rxData(2)
                            Else
                                txtExtTemp2.Text = rxData(2)
                            End If
                            txbCmdWindow(nCnt).AppendText(line & vbCrLf)
                            Save_CSV(nCnt, Format(Now, "HH:mm:ss") & "," & Join(rxData, ","))

                            ' A temperature above its limit on more than nudErrRange lines in a
                            ' row stops the run, as does a shot count reaching the shot limit.
                            dev_data = Val(rxData(3))
                            cart_data = Val(rxData(4))
                            dev_limit = Val(txbDevTemp.Text)
                            cart_limit = Val(txbCartTemp.Text)
                            If dev_data > dev_limit Or cart_data > cart_limit Then
                                error_check(nCnt) += 1
                            Else
                                error_check(nCnt) = 0
                            End If
                            ' With nudErrRange at 2, the third over-limit line in a row stops the
                            ' run. A line within both limits resets the count to 0.
                            If error_check(nCnt) > nudErrRange.Value Then
                                error_check(nCnt) = 0
                                AG_ERROR(nCnt) = "TEMP OVER"
                                cmdRunButton(nCnt)
                            ElseIf Val(txb_limit.Text) > 0 And Val(rxData(1)) >= Val(txb_limit.Text) Then
                                cmdRunButton(nCnt)
                            End If
                        End If
                    End If
                ElseIf line.StartsWith("[agtpmode ") And line.EndsWith(",1]") Then
                    ' For "[agtpmode 7,1]" Mid gives "7,1]", and Val stops at the comma, giving 7.
                    nCnt = Val(Mid(line, 11))
                    If nCnt >= 1 And nCnt <= CNT_CH Then
                        ' The reply ends the power-on timeout count in LiveTimer_Tick and shows
                        ' the channel as connected.
                        RunPowerOnFlag(nCnt) = False
                        DevConnectFlag(nCnt) = True
                        CheckDevConnection(nCnt)
                    End If
                End If
            Loop

            For nCnt = 1 To CNT_CH
                ' Auto power-on starts only for an idle channel whose box is checked, whose
                ' power-on is not already pending, and that has not yet been heard from.
                If btnRun(nCnt).Text = "시작" And chbAutoPowerOn(nCnt).Checked And AutoPowerOnFlag(nCnt) = False And DevConnectFlag(nCnt) = False Then
                    AutoPowerOnFlag(nCnt) = True
                    cmdAutoPowerOn(nCnt)
                End If
            Next
        Catch ex As Exception
            MsgBox(Err.Description)
        Finally
            ' The timer is re-enabled even after an error, so reading goes on at the next tick.
            cmdTimer.Enabled = True
        End Try

    End Sub

End Class
