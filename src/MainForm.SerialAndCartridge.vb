' Drives a serial link to a device from the main form. A toggle button opens or closes the
' selected COM port, and the cartridge and device panels are switched on or off with it. Each read
' or write button sends bracketed text commands such as [sbcartfreq] through SendData, then waits
' for one reply line through ReceiveData. It checks that the reply echoes the command name between
' brackets before taking the value after the first space. The handlers share form fields for the
' command text, the reply, the error flag and the receive timeout, so each exchange sets
' setTimeout before ReceiveData and reads rxMessage right after it.
Imports System
Imports System.IO.Ports
Imports Npgsql
Imports NpgsqlTypes
Imports System.Windows.Forms.ComboBox

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles the link by the button caption: with "열기" (open) it configures and opens the port
    ''' and enables the cartridge group and device tabs; otherwise it closes the port, rebuilds the
    ''' port list and disables them. An empty port selection stops before either path.
    ''' </summary>
    Private Sub cmdSerial_Click(sender As System.Object, e As System.EventArgs) Handles cmdSerial.Click
        Dim ComPortName As String

        If cboComPort.Text = "" Then
            MsgBox("통신 Port를 선택하여 주세요.")
            Exit Sub

        End If

        If cmdSerial.Text = "열기" Then

            ' If the port is already open, the open branch does nothing and the caption and
            ' controls stay as they are.
            If Not SerialPort1.IsOpen Then

                ' Port settings must be applied before Open, since the port name is taken from the
                ' combo box text here.
                Call ComportSetup()

                Try

                    SerialPort1.Open()

                    ' The UI changes only after Open succeeds; if Open throws, the message is
                    ' shown and the form stays in its closed layout.
                    cmdSerial.Text = "닫기"
                    cboComPort.Enabled = False
                    gpbCartSet.Enabled = True
                    tbcDevice.Enabled = True

                    ' Coloured backgrounds mark the entry fields as live while the port is open;
                    ' the close branch resets the same fields to WhiteSmoke.
                    txbBarcode.BackColor = Color.FromArgb(192, 255, 255)
                    txbFactory.BackColor = Color.FromArgb(255, 255, 192)

                    nudYear.BackColor = Color.FromArgb(255, 224, 192)
                    nudMonth.BackColor = Color.FromArgb(255, 224, 192)
                    nudSN.BackColor = Color.FromArgb(255, 224, 192)

                    txbAbroad.BackColor = Color.FromArgb(255, 192, 128)
                    txbAgency.BackColor = Color.FromArgb(192, 192, 0)

                    txbFront.BackColor = Color.FromArgb(255, 255, 128)
                    txbRear.BackColor = Color.FromArgb(192, 192, 255)

                    txbCartFrq.BackColor = Color.FromArgb(255, 192, 128)
                    txbCartPower.BackColor = Color.FromArgb(255, 192, 192)

                    txbShot.BackColor = Color.FromArgb(255, 192, 255)
                    txbMaxShot.BackColor = Color.FromArgb(192, 192, 255)

                    txbBarcodeDev.BackColor = Color.FromArgb(192, 255, 255)
                    txbFactoryDev.BackColor = Color.FromArgb(255, 255, 192)

                    nudYearDev.BackColor = Color.FromArgb(255, 224, 192)
                    nudMonthDev.BackColor = Color.FromArgb(255, 224, 192)
                    nudSNDev.BackColor = Color.FromArgb(255, 224, 192)

                    txbAbroadDev.BackColor = Color.FromArgb(255, 192, 128)
                    txbAgencyDev.BackColor = Color.FromArgb(192, 192, 0)

                    txbRuntime.BackColor = Color.FromArgb(255, 255, 192)
                    txbReadyTime.BackColor = Color.FromArgb(255, 224, 192)
                    txbRFCnt.BackColor = Color.FromArgb(255, 128, 128)
                    txbErrCnt.BackColor = Color.FromArgb(255, 192, 128)
                    txbRunMode.BackColor = Color.FromArgb(192, 192, 0)

                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub

                End Try

            End If

        Else
            Try

                cmdSerial.Text = "열기"
                cboComPort.Enabled = True
                gpbCartSet.Enabled = False
                tbcDevice.Enabled = False


                ' The list is rebuilt after closing so that ports added or removed while connected
                ' show up; with no ports found the loop runs zero times and the list stays empty.
                SerialPort1.Close()
                cboComPort.Items.Clear()

                Dim values As String() = IO.Ports.SerialPort.GetPortNames()

                ' z runs from 1, so values(z - 1) covers indexes 0 to Length - 1.
                For z As Integer = 1 To values.Length
                    ComPortName = values(z - 1)
                    cboComPort.Items.Add(ComPortName)
                Next

                txbBarcode.BackColor = Color.WhiteSmoke
                txbFactory.BackColor = Color.WhiteSmoke

                nudYear.BackColor = Color.WhiteSmoke
                nudMonth.BackColor = Color.WhiteSmoke
                nudSN.BackColor = Color.WhiteSmoke

                txbAbroad.BackColor = Color.WhiteSmoke
                txbAgency.BackColor = Color.WhiteSmoke


                txbFront.BackColor = Color.WhiteSmoke
                txbRear.BackColor = Color.WhiteSmoke

                txbCartFrq.BackColor = Color.WhiteSmoke
                txbCartPower.BackColor = Color.WhiteSmoke

                txbShot.BackColor = Color.WhiteSmoke
                txbMaxShot.BackColor = Color.WhiteSmoke

                txbBarcodeDev.BackColor = Color.WhiteSmoke
                txbFactoryDev.BackColor = Color.WhiteSmoke

                nudYearDev.BackColor = Color.WhiteSmoke
                nudMonthDev.BackColor = Color.WhiteSmoke
                nudSNDev.BackColor = Color.WhiteSmoke

                txbAbroadDev.BackColor = Color.WhiteSmoke
                txbAgencyDev.BackColor = Color.WhiteSmoke

                txbRuntime.BackColor = Color.WhiteSmoke
                txbReadyTime.BackColor = Color.WhiteSmoke
                txbRFCnt.BackColor = Color.WhiteSmoke
                txbErrCnt.BackColor = Color.WhiteSmoke
                txbRunMode.BackColor = Color.WhiteSmoke

                ' Status boxes from earlier reads and writes are hidden so the next session does
                ' not show stale results.
                txbAuthBox.Visible = False
                txbInfoBox.Visible = False
                txbLocalBox.Visible = False
                txbSensorBox.Visible = False
                txbCartBox.Visible = False
                txbShotBox.Visible = False

                txbAuthBoxDev.Visible = False
                txbInfoBoxDev.Visible = False
                txbDevInfoBox.Visible = False

            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Fixed line settings of 230400 baud, 8 data bits, no parity, one stop bit and no flow
    ''' control; the device must use the same settings, or replies will not parse and ReadLine times
    ''' out.
    ''' </summary>
    Private Sub ComportSetup()

        With SerialPort1

            .PortName = cboComPort.Text
            .BaudRate = 230400
            .DataBits = 8
            .Parity = IO.Ports.Parity.None
            .StopBits = IO.Ports.StopBits.One
            .Handshake = IO.Ports.Handshake.None

        End With

    End Sub

    ''' <summary>
    ''' Waits Delaytime in GetTickCount units by polling. It calls Application.DoEvents on each pass
    ''' so the form keeps painting and handling input during the wait. A zero or negative Delaytime
    ''' returns at once.
    ''' </summary>
    Public Sub Delay(ByVal Delaytime As Int32)
        Dim tick As Integer = 0
        Dim startTick As Integer = 0

        startTick = GetTickCount
        tick = GetTickCount

        Do While (tick - startTick) < Delaytime
            tick = GetTickCount
            Application.DoEvents()

        Loop

    End Sub

    ''' <summary>
    ''' Closes the port and ends the process with End; if Close throws, the message is shown and the
    ''' application keeps running.
    ''' </summary>
    Private Sub exit_Process()
        Try
            SerialPort1.Close()

            End
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

    End Sub

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Call exit_Process()
    End Sub

    ''' <summary>
    ''' Returns True only when writing raises an exception, which matches ReceiveData's
    ''' True-means-error convention; with a closed port it shows a message and returns False.
    ''' </summary>
    Private Function SendData(ByVal SendMessage As String) As Boolean
        Try
            If SerialPort1.IsOpen = True Then
                ' Both buffers are emptied first so that a late reply to an earlier command cannot
                ' be read back as the answer to this one.
                SerialPort1.DiscardInBuffer()
                SerialPort1.DiscardOutBuffer()
                ' WriteLine appends the port's NewLine to the message, and with an infinite write
                ' timeout the call can block until the output can be written.
                SerialPort1.WriteTimeout = SerialPort.InfiniteTimeout
                SerialPort1.WriteLine(SendMessage)
            Else
                MsgBox("통신 포트가 열리지 않았습니다.")
            End If
            Return False
        Catch ex As Exception
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Reads one reply line into the shared rxMessage and returns False on success; a closed port,
    ''' a read timeout or any other exception returns True.
    ''' </summary>
    Private Function ReceiveData() As Boolean

        Try
            If SerialPort1.IsOpen = True Then
                Dim rx_timeout As Integer
                ' setTimeout is used as a condition, so any nonzero value becomes the read timeout
                ' in milliseconds, and zero falls back to DefaultTimeout.
                If setTimeout Then
                    rx_timeout = setTimeout
                Else
                    rx_timeout = DefaultTimeout
                End If

                ' Clearing rxMessage first means a timed-out read leaves it empty rather than
                ' holding the previous reply.
                rxMessage = ""
                SerialPort1.ReadTimeout = rx_timeout
                ' ReadLine blocks until the NewLine sequence arrives or the timeout expires; on
                ' timeout a TimeoutException lands in the Catch.
                rxMessage = SerialPort1.ReadLine()
                Return False
            Else
                MsgBox("통신 포트가 열리지 않았습니다.")
                Return True
            End If

        Catch ex As Exception
            Return True
        End Try

    End Function



    ''' <summary>
    ''' The guard skips updateBarcode and upDateShotCount when neither type button is checked, so
    ''' they only run with a selection in place.
    ''' </summary>
    Private Sub rdbCT015_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbCT015.CheckedChanged
        If rdbCT015.Checked = False And rdbCT030.Checked = False Then Exit Sub
        Call updateBarcode()
        Call upDateShotCount()

    End Sub

    ''' <summary>
    ''' Same guard and updates as rdbCT015, so either button leads to the same refresh path.
    ''' </summary>
    Private Sub rdbCT030_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbCT030.CheckedChanged
        If rdbCT015.Checked = False And rdbCT030.Checked = False Then Exit Sub
        Call updateBarcode()
        Call upDateShotCount()

    End Sub

    ''' <summary>
    ''' Reads cartridge frequency and then power as two exchanges; the second is sent only if the
    ''' first reply parsed and did not say fail.
    ''' </summary>
    Private Sub btnRdCart_Click(sender As System.Object, e As System.EventArgs) Handles btnRdCart.Click
        Dim tmp_str As String
        Dim tmp_val As String
        Dim tmp_no As String


        ' The box is shown as RUNNING and refreshed at once, because the blocking serial calls
        ' below keep the form from repainting until the handler returns.
        txbCartBox.Visible = True
        txbCartBox.Text = "RUNNING"
        txbCartBox.BackColor = Color.GreenYellow
        txbCartBox.Refresh()

        txbCartFrq.Text = ""
        txbCartFrq.Refresh()

        txbCartPower.Text = ""
        txbCartPower.Refresh()

        Try


            ' Commands take the form [sb + name]; the reply is expected as [name value], for
            ' example [cartfreq 123456].
            tmpCmdMessage = "cartfreq"
            cmdMessage = "[sb" & tmpCmdMessage & "]"

            retErr = SendData(cmdMessage)

            Dim cmd_error_cnt As Integer = 0

            If retErr = True Then GoTo cmd_error

            ' A value of 1500 sets the receive wait used by ReceiveData; it stays in setTimeout
            ' for later exchanges too.
            setTimeout = 1500
            retErr = ReceiveData()

            cmd_error_cnt = cmd_error_cnt + 1
            If retErr = True Then GoTo cmd_error


            ' For [cartfreq 123456], tmp_no is "[", the "]" sits at position 17 so tmp_val is "]",
            ' and Mid from 2 for 8 characters gives "cartfreq". A reply with no "]" makes InStr
            ' return 0, and Mid with start 0 throws, which the Catch sends to cmd_error.
            tmp_no = Mid(rxMessage, 1, 1)
            tmp_val = Mid(rxMessage, InStr(rxMessage, "]"), 1)

            tmp_str = Mid(rxMessage, 2, Len(tmpCmdMessage))

            If tmp_str = tmpCmdMessage And tmp_no = "[" And tmp_val = "]" Then
                ' The value lies between the first space and the "]": with the space at 10 and "]"
                ' at 17, this takes Mid(rxMessage, 11, 6) = "123456".
                tmp_str = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)

                If tmp_str = "fail" Then GoTo cmd_error
                txbCartFrq.Text = tmp_str
            Else
                GoTo cmd_error
            End If


            tmpCmdMessage = "ctpower"
            cmdMessage = "[sb" & tmpCmdMessage & "]"

            retErr = SendData(cmdMessage)
            cmd_error_cnt = 0
            If retErr = True Then GoTo cmd_error

            setTimeout = 1500
            retErr = ReceiveData()

            cmd_error_cnt = cmd_error_cnt + 1
            If retErr = True Then GoTo cmd_error

            tmp_no = Mid(rxMessage, 1, 1)
            tmp_val = Mid(rxMessage, InStr(rxMessage, "]"), 1)

            tmp_str = Mid(rxMessage, 2, Len(tmpCmdMessage))

            If tmp_str = tmpCmdMessage And tmp_no = "[" And tmp_val = "]" Then
                tmp_str = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)

                If tmp_str = "fail" Then GoTo cmd_error
                ' Power arrives in hundredths, so a reply of 25 shows as 0.25 and -50 shows as
                ' -0.5.
                txbCartPower.Text = Val(tmp_str) / 100.0
            Else
                GoTo cmd_error
            End If


            txbCartBox.Text = "SUCCESS"
            txbCartBox.BackColor = Color.Green


        Catch ex As Exception
            GoTo cmd_error
        End Try

        ' The success path jumps over the error block; both paths finish at cmd_end, which
        ' re-enables the two cartridge buttons and repaints the status box.
        GoTo cmd_end
cmd_error:

        txbCartBox.Text = "FAIL"
        txbCartBox.BackColor = Color.Red

        txbCartFrq.Refresh()
        txbCartPower.Refresh()

cmd_end:
        btnRdCart.Enabled = True
        btnWrCart.Enabled = True
        txbCartBox.Refresh()
    End Sub

    ''' <summary>
    ''' Writes frequency and power from the text boxes as two set commands, and each one must be
    ''' acknowledged by a reply whose value is success.
    ''' </summary>
    Private Sub btnWrCart_Click(sender As System.Object, e As System.EventArgs) Handles btnWrCart.Click
        Dim cmd_error_cnt As Integer
        Dim tmp_cart_int As Integer
        Dim tmp_str As String
        Dim tmp_val As String
        Dim tmp_no As String

        If txbCartFrq.Text = "" Or txbCartPower.Text = "" Then
            MsgBox("정보가 부족합니다. 빈칸을 채워주세요.")
            Exit Sub
        End If

        ' Frequency text is limited to 6 characters and power to -0.5..0.5, which is sent as
        ' -50..50 after scaling by 100; Val reads non-numeric text as 0, which passes the range
        ' check.
        If Len(txbCartFrq.Text) > 6 Or Val(txbCartPower.Text) < -0.5 Or Val(txbCartPower.Text) > 0.5 Then
            MsgBox("입력 정보 형식을 확인해주세요.")
            Exit Sub
        End If

        txbCartBox.Visible = True
        txbCartBox.Text = "RUNNING"
        txbCartBox.BackColor = Color.GreenYellow
        txbCartBox.Refresh()

        Try


            tmpCmdMessage = "cartfreq"
            ' A set command carries the value after a space, for example [sbcartfreq 123456].
            cmdMessage = "[sb" & tmpCmdMessage & " " & txbCartFrq.Text & "]"

            retErr = SendData(cmdMessage)
            cmd_error_cnt = 0
            If retErr = True Then GoTo cmd_error

            setTimeout = 1500
            retErr = ReceiveData()

            cmd_error_cnt = cmd_error_cnt + 1
            If retErr = True Then GoTo cmd_error


            tmp_no = Mid(rxMessage, 1, 1)
            tmp_val = Mid(rxMessage, InStr(rxMessage, "]"), 1)

            tmp_str = Mid(rxMessage, 2, Len(tmpCmdMessage))

            If tmp_str = tmpCmdMessage And tmp_no = "[" And tmp_val = "]" Then
                tmp_str = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)

                If tmp_str <> "success" Then GoTo cmd_error
            Else
                GoTo cmd_error
            End If


            ' Power is converted to hundredths as an Integer: 0.25 becomes 25 and -0.5 becomes
            ' -50, which mirrors the division by 100 in btnRdCart.
            tmp_cart_int = Val(txbCartPower.Text) * 100.0
            tmpCmdMessage = "ctpower"
            cmdMessage = "[sb" & tmpCmdMessage & " " & tmp_cart_int & "]"

            retErr = SendData(cmdMessage)
            ' cmd_error_cnt is zeroed after each send and set to 1 once the receive returns, so
            ' the failure label tells a send-stage error (0) from a receive or parse error (1).
            cmd_error_cnt = 0
            If retErr = True Then GoTo cmd_error

            setTimeout = 1500
            retErr = ReceiveData()

            cmd_error_cnt = cmd_error_cnt + 1
            If retErr = True Then GoTo cmd_error


            tmp_no = Mid(rxMessage, 1, 1)
            tmp_val = Mid(rxMessage, InStr(rxMessage, "]"), 1)

            tmp_str = Mid(rxMessage, 2, Len(tmpCmdMessage))

            If tmp_str = tmpCmdMessage And tmp_no = "[" And tmp_val = "]" Then
                tmp_str = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)

                If tmp_str <> "success" Then GoTo cmd_error
            Else
                GoTo cmd_error
            End If

            txbCartBox.Text = "SUCCESS"
            txbCartBox.BackColor = Color.Green

        Catch ex As Exception
            GoTo cmd_error
        End Try

        GoTo cmd_end
cmd_error:
        ' Str adds a leading space for non-negative numbers, so the box reads "Timeout 0" or
        ' "Timeout 1".
        txbCartBox.Text = "Timeout" & Str(cmd_error_cnt)
        txbCartBox.BackColor = Color.Red

cmd_end:
        txbCartBox.Refresh()
    End Sub

    ''' <summary>
    ''' Reads two shot counters, rshotcnt into txbShot and tshotcnt into txbMaxShot, as raw reply
    ''' text, using the same send, receive and [name value] parsing as the cartridge read.
    ''' </summary>
    Private Sub btnRdShot_Click(sender As System.Object, e As System.EventArgs) Handles btnRdShot.Click
        Dim tmp_str As String, tmp_val As String, tmp_no As String
        Dim cmd_error_cnt As Integer

        ' Both fields are blanked first, so after a failure only the values read before the
        ' failing exchange remain visible.
        txbShot.Text = ""
        txbShot.Refresh()

        txbMaxShot.Text = ""
        txbMaxShot.Refresh()

        txbShotBox.Visible = True
        txbShotBox.Text = "RUNNING"
        txbShotBox.BackColor = Color.GreenYellow
        txbShotBox.Refresh()

        Try


            tmpCmdMessage = "rshotcnt"
            cmdMessage = "[sb" & tmpCmdMessage & "]"

            retErr = SendData(cmdMessage)
            cmd_error_cnt = 0
            If retErr = True Then GoTo cmd_error

            setTimeout = 1500
            retErr = ReceiveData()

            cmd_error_cnt = cmd_error_cnt + 1
            If retErr = True Then GoTo cmd_error


            tmp_no = Mid(rxMessage, 1, 1)
            tmp_val = Mid(rxMessage, InStr(rxMessage, "]"), 1)

            tmp_str = Mid(rxMessage, 2, Len(tmpCmdMessage))

            If tmp_str = tmpCmdMessage And tmp_no = "[" And tmp_val = "]" Then
                tmp_str = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)

                If tmp_str = "fail" Then GoTo cmd_error
                txbShot.Text = tmp_str
            Else
                GoTo cmd_error
            End If


            tmpCmdMessage = "tshotcnt"
            cmdMessage = "[sb" & tmpCmdMessage & "]"

            retErr = SendData(cmdMessage)
            cmd_error_cnt = 0
            If retErr = True Then GoTo cmd_error

            setTimeout = 1500
            retErr = ReceiveData()

            cmd_error_cnt = cmd_error_cnt + 1
            If retErr = True Then GoTo cmd_error

            tmp_no = Mid(rxMessage, 1, 1)
            tmp_val = Mid(rxMessage, InStr(rxMessage, "]"), 1)

            tmp_str = Mid(rxMessage, 2, Len(tmpCmdMessage))

            If tmp_str = tmpCmdMessage And tmp_no = "[" And tmp_val = "]" Then
                tmp_str = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)

                If tmp_str = "fail" Then GoTo cmd_error
                txbMaxShot.Text = tmp_str
            Else
                GoTo cmd_error
            End If


            txbShotBox.Text = "SUCCESS"
            txbShotBox.BackColor = Color.Green


        Catch ex As Exception
            GoTo cmd_error
        End Try

        ' As in the cartridge read, success skips cmd_error; here, however, cmd_end only repaints
        ' the status box.
        GoTo cmd_end
cmd_error:
        txbShotBox.Text = "FAIL"
        txbShotBox.BackColor = Color.Red

cmd_end:
        txbShotBox.Refresh()
    End Sub

End Class
