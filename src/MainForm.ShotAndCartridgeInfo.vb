' Button handlers that read and write cartridge details and shot counters on a device over the
' serial link, using bracketed text commands. Each exchange stores the command name in
' tmpCmdMessage and sends "[sb<name> <value>]" through SendData. It then sets setTimeout to 1500,
' calls ReceiveData, and checks that rxMessage opens with "[" and the same name; the answer is the
' text between the reply's first space and its first "]". The command fields, retErr, setTimeout,
' rxMessage and CartType are form state shared by these handlers. Within each handler the commands
' run strictly one after another and stop at the first failure.
Imports System.IO.Ports
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the current shot count (rshotcnt) and then the maximum (tshotcnt), and each must be
    ''' answered with "success". If the second write fails, the first is not undone. n stays 0 until
    ''' a reply arrives, so the red text reads "Timeout 0" when the handler fails before any reply
    ''' and "Timeout 1" after one. Str puts a space before a non-negative number, which is where
    ''' that space comes from.
    ''' </summary>
    Private Sub btnWrShot_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnWrShot.Click
        Dim n As Integer
        If txbShot.Text = "" Or txbMaxShot.Text = "" Then
            MsgBox("정보가 부족합니다. 빈칸을 채워주세요.")
        Else
            ' Val turns non-numeric text into 0. This check runs on the text as typed. Disabled
            ' fields are overwritten with fixed values after it and checked once more.
            If Val(txbShot.Text) > Val(txbMaxShot.Text) Then
                MsgBox("입력 정보 형식을 확인해주세요.")
            Else
                ' The status box is set and repainted before the blocking serial exchange, so
                ' RUNNING is visible while the handler waits for replies.
                txbShotBox.Visible = True
                txbShotBox.Text = "RUNNING"
                txbShotBox.BackColor = Color.GreenYellow
                txbShotBox.Refresh()
                ' Disabled count fields get a fixed value for each device and cartridge pair: Pro
                ' with CT030 gives 6100, Pro with CT015 gives 60100, Lux with CT030 gives 3000,
                ' and Lux with CT015 gives 30000. Enabled fields keep what was typed.
                If rdbDevPro.Checked And rdbCT030.Checked Then
                    If txbShot.Enabled = False Then txbShot.Text = 6100
                    If txbMaxShot.Enabled = False Then txbMaxShot.Text = 6100
                ElseIf rdbDevPro.Checked And rdbCT015.Checked Then
                    If txbShot.Enabled = False Then txbShot.Text = 60100
                    If txbMaxShot.Enabled = False Then txbMaxShot.Text = 60100
                ElseIf rdbDevLux.Checked And rdbCT030.Checked Then
                    If txbShot.Enabled = False Then txbShot.Text = 3000
                    If txbMaxShot.Enabled = False Then txbMaxShot.Text = 3000
                ElseIf rdbDevLux.Checked And rdbCT015.Checked Then
                    If txbShot.Enabled = False Then txbShot.Text = 30000
                    If txbMaxShot.Enabled = False Then txbMaxShot.Text = 30000
                Else
                    ' With no device or no cartridge type selected, the handler fails with n still
                    ' 0, after the box already shows RUNNING.
                    GoTo FailProcess
                End If
                ' The range check is repeated because the fixed values can change either side. For
                ' example, a typed count of 7000 against a disabled maximum forced to 6100 passes
                ' the first check but fails here.
                If Val(txbShot.Text) > Val(txbMaxShot.Text) Then GoTo FailProcess
                Try
                    Dim msgHead As String
                    Dim msgTail As String
                    Dim AckMsg As String
                    ' The device must echo "[rshotcnt" at the start of its reply and carry
                    ' "success" between the first space and the first "]".
                    tmpCmdMessage = "rshotcnt"
                    cmdMessage = "[sb" & tmpCmdMessage & " " & txbShot.Text & "]"
                    retErr = SendData(cmdMessage)
                    n = 0
                    If retErr Then GoTo FailProcess
                    setTimeout = 1500
                    retErr = ReceiveData()
                    n = n + 1
                    If retErr Then GoTo FailProcess
                    msgHead = Mid(rxMessage, 1, 1)
                    ' If rxMessage has no "]", InStr returns 0 and Mid raises an exception for a
                    ' start of 0, which the Catch turns into a failure. When a "]" is found this
                    ' test always matches, so it only proves that one exists.
                    msgTail = Mid(rxMessage, InStr(rxMessage, "]"), 1)
                    AckMsg = Mid(rxMessage, 2, Len(tmpCmdMessage))
                    If AckMsg = tmpCmdMessage And msgHead = "[" And msgTail = "]" Then
                        ' For the reply "[rshotcnt success]" the first space is at 10 and "]" is
                        ' at 18, so Mid(rxMessage, 11, 7) yields "success".
                        AckMsg = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                        If AckMsg <> "success" Then
                            GoTo FailProcess
                        End If
                    Else
                        GoTo FailProcess
                    End If
                    ' Sent only after rshotcnt was acknowledged; it reuses the same reply checks
                    ' with the new command name.
                    tmpCmdMessage = "tshotcnt"
                    cmdMessage = "[sb" & tmpCmdMessage & " " & txbMaxShot.Text & "]"
                    retErr = SendData(cmdMessage)
                    n = 0
                    If retErr Then GoTo FailProcess
                    setTimeout = 1500
                    retErr = ReceiveData()
                    n = n + 1
                    If retErr Then GoTo FailProcess
                    msgHead = Mid(rxMessage, 1, 1)
                    msgTail = Mid(rxMessage, InStr(rxMessage, "]"), 1)
                    AckMsg = Mid(rxMessage, 2, Len(tmpCmdMessage))
                    If AckMsg = tmpCmdMessage And msgHead = "[" And msgTail = "]" Then
                        AckMsg = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                        If AckMsg <> "success" Then
                            GoTo FailProcess
                        End If
                    Else
                        GoTo FailProcess
                    End If
                    txbShotBox.Text = "SUCCESS"
                    txbShotBox.BackColor = Color.Green
                Catch ex As Exception
                    GoTo FailProcess
                End Try
                GoTo AllRight

FailProcess:
                ' Every failure path lands here, whether from a send error, a missing reply, a
                ' wrong echo, a non-success answer or an exception.
                txbShotBox.Text = "Timeout" & Str(n)
                txbShotBox.BackColor = Color.Red
AllRight:
                txbCartBox.Refresh()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Picking any entry in the port list enables cmdSerial; nothing in this handler disables it
    ''' again.
    ''' </summary>
    Private Sub cboComPort_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboComPort.SelectedIndexChanged
        cmdSerial.Enabled = True
    End Sub

    Private Sub rdbCT080_CheckedChanged_1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Reads maker, model, cartridge type and serial from the device in that order. Every field and
    ''' radio button is blanked first, so a failed read never leaves older values showing, and
    ''' fields after the failing step stay blank. Any reply payload except "fail" is accepted, and
    ''' the status shows only FAIL on error.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        txbFactory.Text = ""
        txbFactory.Refresh()
        txbBarcode.Text = ""
        txbBarcode.Refresh()
        nudYear.Text = ""
        nudYear.Refresh()
        nudMonth.Text = ""
        nudMonth.Refresh()
        nudSN.Text = ""
        nudSN.Refresh()
        txbModel.Text = ""
        txbModel.Refresh()
        rdbDevPro.Checked = False
        rdbDevPro.Refresh()
        rdbDevLux.Checked = False
        rdbDevLux.Refresh()
        rdbCT015.Checked = False
        rdbCT015.Refresh()
        rdbCT030.Checked = False
        rdbCT030.Refresh()
        txbInfoBox.Visible = True
        txbInfoBox.Text = "RUNNING"
        txbInfoBox.BackColor = Color.GreenYellow
        txbInfoBox.Refresh()
        Try
            Dim msgHead As String
            Dim msgTail As String
            Dim AckMsg As String
            Dim Source As String
            Dim n As Integer
            ' The query carries no value, so the reply is "[cartmanu <maker>]" and its payload is
            ' copied unchanged into txbFactory.
            tmpCmdMessage = "cartmanu"
            cmdMessage = "[sb" & tmpCmdMessage & "]"
            retErr = SendData(cmdMessage)
            n = 0
            If retErr Then GoTo FailProcess
            setTimeout = 1500
            retErr = ReceiveData()
            n = n + 1
            If retErr Then GoTo FailProcess
            msgHead = Mid(rxMessage, 1, 1)
            msgTail = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            AckMsg = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If AckMsg = tmpCmdMessage And msgHead = "[" And msgTail = "]" Then
                AckMsg = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                If AckMsg = "fail" Then
                    GoTo FailProcess
                Else
                    txbFactory.Text = AckMsg
                End If
            Else
                ' A reply whose header does not match counts as a failure.
                GoTo FailProcess
            End If

            tmpCmdMessage = "ctmodel"
            cmdMessage = "[sb" & tmpCmdMessage & "]"
            retErr = SendData(cmdMessage)
            n = 0
            If retErr Then GoTo FailProcess
            setTimeout = 1500
            retErr = ReceiveData()
            n = n + 1
            If retErr Then GoTo FailProcess
            msgHead = Mid(rxMessage, 1, 1)
            msgTail = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            AckMsg = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If AckMsg = tmpCmdMessage And msgHead = "[" And msgTail = "]" Then
                AckMsg = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                If AckMsg = "fail" Then
                    GoTo FailProcess
                Else
                    ' Only the first two characters of the model code are used. Any value other
                    ' than the codes Button4_Click writes (11, 12, 21, 22) leaves both device
                    ' buttons unchecked.
                    Source = Mid(AckMsg, 1, 2)
                    If Source = "11" Or Source = "12" Then
                        rdbDevPro.Checked = True
                        rdbDevLux.Checked = False
                    ElseIf Source = "21" Or Source = "22" Then
                        rdbDevPro.Checked = False
                        rdbDevLux.Checked = True
                    Else
                        rdbDevPro.Checked = False
                        rdbDevLux.Checked = False
                    End If
                End If
            Else
                GoTo FailProcess
            End If
            tmpCmdMessage = "carttype"
            cmdMessage = "[sb" & tmpCmdMessage & "]"
            retErr = SendData(cmdMessage)
            n = 0
            If retErr Then GoTo FailProcess
            setTimeout = 1500
            retErr = ReceiveData()
            n = n + 1
            If retErr Then GoTo FailProcess
            msgHead = Mid(rxMessage, 1, 1)
            msgTail = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            AckMsg = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If AckMsg = tmpCmdMessage And msgHead = "[" And msgTail = "]" Then
                AckMsg = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                If AckMsg = "fail" Then
                    GoTo FailProcess
                End If
            Else
                GoTo FailProcess
            End If
            ' Type 1 selects CT015 and type 2 selects CT030, the same numbering Button4_Click
            ' sends as CartType. Any other value leaves both unchecked.
            If AckMsg = "1" Then
                rdbCT015.Checked = True
            ElseIf AckMsg = "2" Then
                rdbCT030.Checked = True
            Else
                rdbCT015.Checked = False
                rdbCT030.Checked = False
            End If

            tmpCmdMessage = "cartsn"
            cmdMessage = "[sb" & tmpCmdMessage & "]"
            retErr = SendData(cmdMessage)
            n = 0
            If retErr Then GoTo FailProcess
            setTimeout = 1500
            retErr = ReceiveData()
            n = n + 1
            If retErr Then GoTo FailProcess
            msgHead = Mid(rxMessage, 1, 1)
            msgTail = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            AckMsg = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If AckMsg = tmpCmdMessage And msgHead = "[" And msgTail = "]" Then
                AckMsg = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                If AckMsg = "fail" Then
                    GoTo FailProcess
                ElseIf Len(AckMsg) = 10 Then
                    nudYear.Text = Mid(AckMsg, 1, 2)
                    nudMonth.Text = Mid(AckMsg, 3, 2)
                    nudSN.Text = Mid(AckMsg, 5, 6)
                ElseIf Len(AckMsg) = 9 Then
                    nudYear.Text = Mid(AckMsg, 1, 1)
                    nudMonth.Text = Mid(AckMsg, 2, 2)
                    nudSN.Text = Mid(AckMsg, 4, 6)
                Else
                    ' Any other length, including an empty payload, counts as a failure after the
                    ' maker and model fields were already filled.
                    GoTo FailProcess
                End If
            Else
                GoTo FailProcess
            End If
            txbInfoBox.Text = "SUCCESS"
            txbInfoBox.BackColor = Color.Green
        Catch ex As Exception
            GoTo FailProcess
        End Try
        GoTo AllRight

FailProcess:
        txbInfoBox.Text = "FAIL"
        txbInfoBox.BackColor = Color.Red
AllRight:
        ' Runs on both outcomes, so the barcode is rebuilt from whatever fields the read managed
        ' to fill.
        updateBarcode()
        txbInfoBox.Refresh()
    End Sub

    ''' <summary>
    ''' Writes maker, model code, cartridge type and serial to the device in that order, and each
    ''' command needs a "success" reply. A failure partway leaves the earlier writes in place on the
    ''' device. Model and type come from the radio buttons, and the serial is built from the year,
    ''' month and SN fields into the layout Button3_Click parses back.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim setModel As String
        Dim n As Integer
        ' An empty maker field is filled so it passes the check below. The maker code actually
        ' sent is always TELRANOR, whatever the field holds.
        If txbFactory.Text = "" Then txbFactory.Text = "telranor"
        ' And binds tighter than Or. So this fails when the maker or SN field is empty, when year
        ' or month is exactly "0", when no device is chosen, or when no cartridge type is chosen.
        ' An empty year or month passes this check.
        If txbFactory.Text = "" Or nudSN.Text = "" Or nudYear.Text = "0" Or nudMonth.Text = "0" Or rdbDevPro.Checked = False And rdbDevLux.Checked = False Or rdbCT030.Checked = False And rdbCT015.Checked = False Then
            MsgBox("정보가 부족합니다. 빈칸을 채워주세요.")
        Else
            txbInfoBox.Visible = True
            txbInfoBox.Text = "RUNNING"
            txbInfoBox.BackColor = Color.GreenYellow
            txbInfoBox.Refresh()
            ' Both types checked or neither checked fails before any command is sent, with n at 0.
            If rdbCT030.Checked = True And rdbCT015.Checked = False Then
                CartType = 2
            ElseIf rdbCT030.Checked = False And rdbCT015.Checked = True Then
                CartType = 1
            Else
                GoTo FailProcess
            End If
            ' The model code combines device and type: Pro gives 11 for CT030 and 12 for CT015,
            ' and Lux gives 21 for CT030 and 22 for CT015.
            If rdbDevPro.Checked = True Then
                If rdbCT030.Checked = True Then
                    setModel = "11"
                ElseIf rdbCT015.Checked = True Then
                    setModel = "12"
                Else
                    GoTo FailProcess
                End If
            ElseIf rdbDevLux.Checked = True Then
                If rdbCT030.Checked = True Then
                    setModel = "21"
                ElseIf rdbCT015.Checked = True Then
                    setModel = "22"
                Else
                    GoTo FailProcess
                End If
            Else
                GoTo FailProcess
            End If
            Try
                Dim msgHead As String
                Dim msgTail As String
                Dim AckMsg As String
                tmpCmdMessage = "cartmanu"
                ' Only the maker name is sent here, not the contents of txbFactory.
                cmdMessage = "[sb" & tmpCmdMessage & " TELRANOR]"
                retErr = SendData(cmdMessage)
                n = 0
                If retErr Then GoTo FailProcess
                setTimeout = 1500
                retErr = ReceiveData()
                n = n + 1
                If retErr Then GoTo FailProcess
                msgHead = Mid(rxMessage, 1, 1)
                msgTail = Mid(rxMessage, InStr(rxMessage, "]"), 1)
                AckMsg = Mid(rxMessage, 2, Len(tmpCmdMessage))
                If AckMsg = tmpCmdMessage And msgHead = "[" And msgTail = "]" Then
                    AckMsg = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                    If AckMsg <> "success" Then
                        GoTo FailProcess
                    End If
                Else
                    GoTo FailProcess
                End If
                tmpCmdMessage = "ctmodel"
                cmdMessage = "[sb" & tmpCmdMessage & " " & setModel & "]"
                retErr = SendData(cmdMessage)
                n = 0
                If retErr Then GoTo FailProcess
                setTimeout = 1500
                retErr = ReceiveData()
                n = n + 1
                If retErr Then GoTo FailProcess
                msgHead = Mid(rxMessage, 1, 1)
                msgTail = Mid(rxMessage, InStr(rxMessage, "]"), 1)
                AckMsg = Mid(rxMessage, 2, Len(tmpCmdMessage))
                If AckMsg = tmpCmdMessage And msgHead = "[" And msgTail = "]" Then
                    AckMsg = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                    If AckMsg <> "success" Then
                        GoTo FailProcess
                    End If
                Else
                    GoTo FailProcess
                End If
                tmpCmdMessage = "carttype"
                cmdMessage = "[sb" & tmpCmdMessage & " " & CartType & "]"
                retErr = SendData(cmdMessage)
                n = 0
                If retErr Then GoTo FailProcess
                setTimeout = 1500
                retErr = ReceiveData()
                n = n + 1
                If retErr Then GoTo FailProcess
                msgHead = Mid(rxMessage, 1, 1)
                msgTail = Mid(rxMessage, InStr(rxMessage, "]"), 1)
                AckMsg = Mid(rxMessage, 2, Len(tmpCmdMessage))
                If AckMsg = tmpCmdMessage And msgHead = "[" And msgTail = "]" Then
                    AckMsg = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                    If AckMsg <> "success" Then
                        GoTo FailProcess
                    End If
                Else
                    GoTo FailProcess
                End If
                Dim i As Integer
                setModel = nudSN.Text
                ' The loop adds one "0" for each length from the current one up to 5, which pads
                ' to six digits. For example, "45" runs for i = 2 to 5 and becomes "000045". An SN
                ' of six or more characters is sent unchanged.
                For i = Len(nudSN.Text) To 5
                    setModel = "0" & setModel
                Next i

                ' A one-digit month gets a leading zero, so year "12", month "7" and SN "45"
                ' become "1207000045", the 10-character form Button3_Click reads. A one-digit year
                ' gives the 9-character form instead. Any other month length fails with n still 1
                ' from the carttype reply.
                If Len(nudMonth.Text) = 2 Then
                    setModel = nudYear.Text & nudMonth.Text & setModel
                ElseIf Len(nudMonth.Text) = 1 Then
                    setModel = nudYear.Text & "0" & nudMonth.Text & setModel
                Else
                    GoTo FailProcess
                End If

                tmpCmdMessage = "cartsn"
                cmdMessage = "[sb" & tmpCmdMessage & " " & setModel & "]"
                retErr = SendData(cmdMessage)
                n = 0
                If retErr Then GoTo FailProcess
                setTimeout = 1500
                retErr = ReceiveData()
                n = n + 1
                If retErr Then GoTo FailProcess
                msgHead = Mid(rxMessage, 1, 1)
                msgTail = Mid(rxMessage, InStr(rxMessage, "]"), 1)
                AckMsg = Mid(rxMessage, 2, Len(tmpCmdMessage))
                If AckMsg = tmpCmdMessage And msgHead = "[" And msgTail = "]" Then
                    AckMsg = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                    If AckMsg <> "success" Then
                        GoTo FailProcess
                    End If
                Else
                    GoTo FailProcess
                End If
                txbInfoBox.Text = "SUCCESS"
                txbInfoBox.BackColor = Color.Green
            Catch ex As Exception
                GoTo FailProcess
            End Try
            GoTo AllRight

FailProcess:
            ' n is 1 when the failure came after a reply, including the month-length check, and 0
            ' when it came before any reply or before the first send.
            txbInfoBox.Text = "Timeout" & Str(n)
            txbInfoBox.BackColor = Color.Red
AllRight:
            txbInfoBox.Refresh()
        End If
    End Sub


End Class
