' Exchanges bracketed text commands with an attached device to read and write two sensor values
' and two "ct" values, to run two authentication commands, and to build barcode strings from the
' form's inputs. Every exchange follows the same sequence: build the frame in cmdMessage, call
' SendData, set setTimeout, call ReceiveData, then parse the reply left in rxMessage. These
' class-level fields are shared by all handlers, so only one exchange can be in progress at a
' time. A status text box shows RUNNING, then SUCCESS or a red failure text. The barcode routines
' run again whenever the product radios or serial-number inputs change.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the front and then the rear sensor value from the device and shows them in txbFront
    ''' and txbRear. The status appears in txbSensorBox.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click  '센서박스 맞추기

        ' Both value boxes are cleared first, so a failed read never leaves an older value on
        ' screen. Refresh repaints immediately rather than waiting for the handler to return.
        txbFront.Text = ""
        txbFront.Refresh()

        txbRear.Text = ""
        txbRear.Refresh()

        txbSensorBox.Visible = True
        txbSensorBox.Text = "RUNNING"
        txbSensorBox.BackColor = Color.GreenYellow
        txbSensorBox.Refresh()

        Try

            tmpCmdMessage = "frontsen"
            ' The request frame is "[sbfrontsen]", which carries no payload.
            cmdMessage = "[sb" + tmpCmdMessage + "]"
            ' A True result from SendData or ReceiveData marks a failure and jumps straight to the
            ' red status.
            retErr = SendData(cmdMessage)
            Dim errCount As Integer = 0
            If retErr = True Then GoTo cmd_error
            ' setTimeout is assigned right before every ReceiveData call, so each exchange sets
            ' its own wait (1500 here, 10000 for the authentication commands).
            setTimeout = 1500
            retErr = ReceiveData()
            errCount += 1
            If retErr = True Then GoTo cmd_error
            ' The reply is accepted only if its first character is "[", the text at the first "]"
            ' really is "]", and characters 2 onward repeat the command name without the "sb"
            ' prefix, e.g. "[frontsen 120]".
            Dim chkStartStr As String = Mid(rxMessage, 1, 1)
            ' If the reply has no "]", InStr returns 0 and Mid raises an ArgumentException for a
            ' start of 0. The Catch block then turns this into FAIL.
            Dim chkEndStr As String = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            Dim Reply As String = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If Reply = tmpCmdMessage And chkStartStr = "[" And chkEndStr = "]" Then
                ' The value lies between the first space and the first "]". For "[frontsen 120]"
                ' the space is at 10 and "]" at 14, so Mid(rx, 11, 14 - 10 - 1) gives "120".
                Reply = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                ' The literal "fail" is the device's refusal. Any other text is taken as the
                ' sensor value and displayed as it is.
                If Reply = "fail" Then
                    GoTo cmd_error
                Else
                    txbFront.Text = Reply
                End If
            Else
                GoTo cmd_error
            End If

            ' The rear read runs only after the front read succeeds. If the rear read fails, the
            ' front value stays displayed while the status shows FAIL.
            tmpCmdMessage = "rearsen"
            cmdMessage = "[sb" + tmpCmdMessage + "]"
            retErr = SendData(cmdMessage)
            errCount = 0
            If retErr = True Then GoTo cmd_error
            setTimeout = 1500
            retErr = ReceiveData()
            errCount += 1
            If retErr = True Then GoTo cmd_error

            chkStartStr = Mid(rxMessage, 1, 1)
            chkEndStr = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            Reply = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If Reply = tmpCmdMessage And chkStartStr = "[" And chkEndStr = "]" Then
                Reply = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)

                If Reply = "fail" Then
                    GoTo cmd_error
                Else
                    txbRear.Text = Reply
                End If
            Else
                GoTo cmd_error
            End If

            txbSensorBox.Text = "SUCCESS"
            txbSensorBox.BackColor = Color.Green

        Catch ex As Exception

            ' Any exception thrown during parsing or communication is reported as a failure rather
            ' than escaping the handler. VB allows GoTo to leave a Try block.
            GoTo cmd_error

        End Try

        ' Skips the failure label on the success path so that SUCCESS stays in the status box.
        GoTo cmd_end

cmd_error:
        txbSensorBox.Text = "FAIL"
        txbSensorBox.BackColor = Color.Red

cmd_end:
        txbSensorBox.Refresh()

    End Sub
    ''' <summary>
    ''' Writes the front and rear sensor values typed in the text boxes to the device. The device
    ''' must answer each one with "success".
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click  '센서박스 설정

        Dim errCount As Integer

        ' Both values are required, and nothing is sent unless both boxes are filled.
        If txbFront.Text = "" Or txbRear.Text = "" Then
            MsgBox("정보가 부족합니다. 빈칸을 채워주세요.")
            Exit Sub
        End If

        txbSensorBox.Visible = True
        txbSensorBox.Text = "RUNNING"
        txbSensorBox.BackColor = Color.GreenYellow
        txbSensorBox.Refresh()

        Try

            tmpCmdMessage = "frontsen"
            ' The payload follows a single space, e.g. "[sbfrontsen 120]". The reply is parsed
            ' like a read reply, and its value field must be "success".
            cmdMessage = "[sb" + tmpCmdMessage + " " + txbFront.Text + "]"
            retErr = SendData(cmdMessage)
            ' errCount is 0 until ReceiveData has been called and 1 after that. The failure text
            ' uses it to tell a failed send apart from a failed or rejected reply.
            errCount = 0
            If retErr = True Then GoTo cmd_error
            setTimeout = 1500
            retErr = ReceiveData()
            errCount += 1
            If retErr = True Then GoTo cmd_error
            Dim chkStartStr As String = Mid(rxMessage, 1, 1)
            Dim chkEndStr As String = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            Dim Reply As String = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If Reply = tmpCmdMessage And chkStartStr = "[" And chkEndStr = "]" Then
                Reply = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                ' Only an exact "success" continues the sequence. The empty Then branch means any
                ' other value, including "fail", goes to the error label.
                If Reply = "success" Then
                Else
                    GoTo cmd_error
                End If
            Else
                GoTo cmd_error
            End If

            tmpCmdMessage = "rearsen"
            cmdMessage = "[sb" + tmpCmdMessage + " " + txbRear.Text + "]"
            retErr = SendData(cmdMessage)
            errCount = 0
            If retErr = True Then GoTo cmd_error
            setTimeout = 1500
            retErr = ReceiveData()
            errCount += 1
            If retErr = True Then GoTo cmd_error

            chkStartStr = Mid(rxMessage, 1, 1)
            chkEndStr = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            Reply = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If Reply = tmpCmdMessage And chkStartStr = "[" And chkEndStr = "]" Then
                Reply = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)

                If Reply = "success" Then
                Else
                    GoTo cmd_error
                End If
            Else
                GoTo cmd_error
            End If

            txbSensorBox.Text = "SUCCESS"
            txbSensorBox.BackColor = Color.Green

        Catch ex As Exception

            GoTo cmd_error

        End Try

        GoTo cmd_end

cmd_error:
        ' Str puts a leading space before non-negative numbers, so this shows "Timeout 0" when
        ' sending failed and "Timeout 1" for any later failure, even one caused by a rejected
        ' reply.
        txbSensorBox.Text = "Timeout" + Str(errCount)
        txbSensorBox.BackColor = Color.Red

cmd_end:
        txbSensorBox.Refresh()

    End Sub

    ''' <summary>
    ''' Reads the ctabroad and ctagency values into txbAbroad and txbAgency, using the same frame
    ''' checks and "fail" handling as the sensor read. The status appears in txbLocalBox.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        txbAbroad.Text = ""
        txbAbroad.Refresh()

        txbAgency.Text = ""
        txbAgency.Refresh()

        txbLocalBox.Visible = True
        txbLocalBox.Text = "RUNNING"
        txbLocalBox.BackColor = Color.GreenYellow
        txbLocalBox.Refresh()

        Try

            tmpCmdMessage = "ctabroad"
            cmdMessage = "[sb" + tmpCmdMessage + "]"
            retErr = SendData(cmdMessage)
            Dim errCount As Integer = 0
            If retErr = True Then GoTo cmd_error
            setTimeout = 1500
            retErr = ReceiveData()
            errCount += 1
            If retErr = True Then GoTo cmd_error
            Dim chkStartStr As String = Mid(rxMessage, 1, 1)
            Dim chkEndStr As String = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            Dim Reply As String = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If Reply = tmpCmdMessage And chkStartStr = "[" And chkEndStr = "]" Then
                Reply = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                If Reply = "fail" Then
                    GoTo cmd_error
                Else
                    txbAbroad.Text = Reply
                End If
            Else
                GoTo cmd_error
            End If

            ' The second read happens only after the first one succeeds, so a failure here leaves
            ' txbAbroad filled.
            tmpCmdMessage = "ctagency"
            cmdMessage = "[sb" + tmpCmdMessage + "]"
            retErr = SendData(cmdMessage)
            errCount = 0
            If retErr = True Then GoTo cmd_error
            setTimeout = 1500
            retErr = ReceiveData()
            errCount += 1
            If retErr = True Then GoTo cmd_error

            chkStartStr = Mid(rxMessage, 1, 1)
            chkEndStr = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            Reply = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If Reply = tmpCmdMessage And chkStartStr = "[" And chkEndStr = "]" Then
                Reply = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                If Reply = "fail" Then
                    GoTo cmd_error
                Else
                    txbAgency.Text = Reply
                End If
            Else
                GoTo cmd_error
            End If

            txbAgency.Text = Reply

            txbLocalBox.Text = "SUCCESS"
            txbLocalBox.BackColor = Color.Green

        Catch ex As Exception

            GoTo cmd_error

        End Try

        GoTo cmd_end

cmd_error:
        txbLocalBox.Text = "FAIL"
        txbLocalBox.BackColor = Color.Red

cmd_end:
        txbLocalBox.Refresh()

    End Sub
    ''' <summary>
    ''' Writes the ctabroad and ctagency values from the text boxes, each as "[sb&lt;command&gt;
    ''' &lt;value&gt;]". Each reply must be "success", and the status appears in txbLocalBox.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim errCount As Integer

        ' Both values are required, because an empty one would send a frame with nothing after the
        ' space.
        If txbAbroad.Text = "" Or txbAgency.Text = "" Then
            MsgBox("정보가 부족합니다. 빈칸을 채워주세요.")
            Exit Sub
        End If

        txbLocalBox.Visible = True
        txbLocalBox.Text = "RUNNING"
        txbLocalBox.BackColor = Color.GreenYellow
        txbLocalBox.Refresh()

        Try

            tmpCmdMessage = "ctabroad"
            cmdMessage = "[sb" + tmpCmdMessage + " " + txbAbroad.Text + "]"
            retErr = SendData(cmdMessage)
            errCount = 0
            If retErr = True Then GoTo cmd_error
            setTimeout = 1500
            retErr = ReceiveData()
            errCount += 1
            If retErr = True Then GoTo cmd_error
            Dim chkStartStr As String = Mid(rxMessage, 1, 1)
            Dim chkEndStr As String = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            Dim Reply As String = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If Reply = tmpCmdMessage And chkStartStr = "[" And chkEndStr = "]" Then
                Reply = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                If Reply = "success" Then
                Else
                    GoTo cmd_error
                End If
            Else
                GoTo cmd_error
            End If

            tmpCmdMessage = "ctagency"
            cmdMessage = "[sb" + tmpCmdMessage + " " + txbAgency.Text + "]"
            retErr = SendData(cmdMessage)
            errCount = 0
            If retErr = True Then GoTo cmd_error
            setTimeout = 1500
            retErr = ReceiveData()
            errCount += 1
            If retErr = True Then GoTo cmd_error

            chkStartStr = Mid(rxMessage, 1, 1)
            chkEndStr = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            Reply = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If Reply = tmpCmdMessage And chkStartStr = "[" And chkEndStr = "]" Then
                Reply = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)

                If Reply = "success" Then
                Else
                    GoTo cmd_error
                End If
            Else
                GoTo cmd_error
            End If

            txbLocalBox.Text = "SUCCESS"
            txbLocalBox.BackColor = Color.Green

        Catch ex As Exception

            GoTo cmd_error

        End Try

        GoTo cmd_end

cmd_error:
        ' As in the sensor write, the text reads "Timeout 0" if sending failed and "Timeout 1"
        ' after a reply was awaited.
        txbLocalBox.Text = "Timeout" + Str(errCount)
        txbLocalBox.BackColor = Color.Red

cmd_end:
        txbLocalBox.Refresh()

    End Sub

    ''' <summary>
    ''' Sends "[sbcartauth]" with no payload and expects the reply "[cartauth success]". The result
    ''' appears in txbAuthBox.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        Dim errCount As Integer

        txbAuthBox.Visible = True
        txbAuthBox.Text = "RUNNING"
        txbAuthBox.BackColor = Color.GreenYellow
        txbAuthBox.Refresh()

        Try

            tmpCmdMessage = "cartauth"
            cmdMessage = "[sb" + tmpCmdMessage + "]"
            retErr = SendData(cmdMessage)
            errCount = 0
            If retErr = True Then GoTo cmd_error
            ' This command waits 10000, far longer than the 1500 used for the value reads and
            ' writes.
            setTimeout = 10000
            retErr = ReceiveData()
            errCount += 1
            If retErr = True Then GoTo cmd_error
            Dim chkStartStr As String = Mid(rxMessage, 1, 1)
            Dim chkEndStr As String = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            Dim Reply As String = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If Reply = tmpCmdMessage And chkStartStr = "[" And chkEndStr = "]" Then
                Reply = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                If Reply = "success" Then
                Else
                    GoTo cmd_error
                End If
            Else
                GoTo cmd_error
            End If

            txbAuthBox.Text = "SUCCESS"
            txbAuthBox.BackColor = Color.Green

        Catch ex As Exception

            GoTo cmd_error

        End Try

        GoTo cmd_end

cmd_error:
        txbAuthBox.Text = "Timeout" + Str(errCount)
        txbAuthBox.BackColor = Color.Red

cmd_end:
        txbAuthBox.Refresh()

    End Sub

    ''' <summary>
    ''' Fills nudYear and nudMonth with the current two-digit year and zero-padded month, which
    ''' updateBarcode then uses.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        Dim currentYear As String = CStr(Year(Now))
        ' Characters 3 and 4 of the four-digit year are its last two digits.
        nudYear.Text = Mid(currentYear, 3, 2)

        Dim currentMonth As String = CStr(Month(Now))
        ' Single-digit months get a leading zero, e.g. 7 becomes "07", so the month always takes
        ' two barcode positions.
        If Len(currentMonth) < 2 Then
            currentMonth = "0" + currentMonth
        End If
        nudMonth.Text = currentMonth

    End Sub

    ''' <summary>
    ''' Sets both the shot count and the maximum shot count from the selected product and material
    ''' radio buttons.
    ''' </summary>
    Private Sub upDateShotCount()

        ' If neither combination of product and material is fully selected, both boxes keep their
        ' current values.
        If rdbDevPro.Checked And rdbCT030.Checked Then
            ' The integer is converted implicitly to the text "6100".
            txbShot.Text = 6100
            txbMaxShot.Text = 6100
        ElseIf rdbDevPro.Checked And rdbCT015.Checked Then
            txbShot.Text = 60100
            txbMaxShot.Text = 60100
        ElseIf rdbDevLux.Checked And rdbCT030.Checked Then
            txbShot.Text = 3000
            txbMaxShot.Text = 3000
        ElseIf rdbDevLux.Checked And rdbCT015.Checked Then
            txbShot.Text = 30000
            txbMaxShot.Text = 30000
        End If

    End Sub

    ''' <summary>
    ''' Builds the product barcode: a product digit, a material digit, a two-digit year, a two-digit
    ''' month, then the six-digit serial split into two three-digit halves.
    ''' </summary>
    Private Sub updateBarcode()
        ' The product digit is "1" or "2" depending on the checked radio, and "0" when neither is
        ' checked. The material digit follows the same rule.
        Dim productName As String
        If rdbDevPro.Checked Then
            productName = "1"
        ElseIf rdbDevLux.Checked Then
            productName = "2"
        Else
            productName = "0"
        End If

        Dim materials As String
        If rdbCT030.Checked Then
            materials = "1"
        ElseIf rdbCT015.Checked Then
            materials = "2"
        Else
            materials = "0"
        End If

        Dim sn As String = nudSN.Text

        Dim clength As Integer = Len(nudSN.Text)

        ' A serial that evaluates to zero (empty, "0" or non-numeric text) is treated as length 0,
        ' so it gets a full six zeros of padding.
        If Val(nudSN.Text) = 0 Then clength = 0

        ' The loop prepends one "0" for each value from clength to 5, which is 6 - clength zeros.
        ' For "42", clength is 2, four zeros are added, and the result is "000042". Text longer
        ' than five characters gets no padding.
        For i = clength To 5
            sn = "0" + sn
        Next
        ' Only the first six characters count: boxSN is characters 1-3 and pcbSN is 4-6. For
        ' "000042" that gives boxSN "000" and pcbSN "042". Characters past the sixth are dropped.
        Dim boxSN As String = Mid(sn, 1, 3)
        Dim pcbSN As String = Mid(sn, 4, 3)

        Dim year As String
        ' Adds at most one leading zero, so an empty year becomes "0" and the barcode is one
        ' character shorter.
        If Len(nudYear.Text) >= 2 Then
            year = nudYear.Text
        Else
            year = "0" + nudYear.Text
        End If

        Dim month As String
        If Len(nudMonth.Text) >= 2 Then
            month = nudMonth.Text
        Else
            month = "0" + nudMonth.Text
        End If

        ' The PCB half is placed before the box half. With product Pro, CT030 and serial 42, the
        ' result is "11" + year + month + "042" + "000".
        txbBarcode.Text = productName + materials + year + month + pcbSN + boxSN
        txbBarcode.Refresh()

    End Sub
    ''' <summary>
    ''' The Dev variant of the barcode uses a two-digit product code ("10", "20" or "00") in place
    ''' of product plus material. Its inputs are nudSNDev, nudYearDev and nudMonthDev, with the same
    ''' padding and split rules.
    ''' </summary>
    Private Sub updateBarcodeDev()

        Dim productName As String
        If rdbDevProDev.Checked Then
            productName = "10"
        ElseIf rdbDevLuxDev.Checked Then
            productName = "20"
        Else
            productName = "00"
        End If

        Dim sn As String = nudSNDev.Text

        Dim clength As Integer = Len(nudSNDev.Text)

        If Val(nudSNDev.Text) = 0 Then clength = 0

        For i = clength To 5
            sn = "0" + sn
        Next
        Dim boxSN As String = Mid(sn, 1, 3)
        Dim pcbSN As String = Mid(sn, 4, 3)

        Dim year As String
        If Len(nudYearDev.Text) >= 2 Then
            year = nudYearDev.Text
        Else
            year = "0" + nudYearDev.Text
        End If

        Dim month As String
        If Len(nudMonthDev.Text) >= 2 Then
            month = nudMonthDev.Text
        Else
            month = "0" + nudMonthDev.Text
        End If

        ' Has the same layout as the main barcode, and the same 12-character length when year and
        ' month have two digits each.
        txbBarcodeDev.Text = productName + year + month + pcbSN + boxSN
        txbBarcodeDev.Refresh()

    End Sub
    ''' <summary>
    ''' Switching between the two product radios fires both handlers. The guard stops the update
    ''' when neither product is checked, so the barcode gets no "0" product digit and the shot count
    ''' is left alone.
    ''' </summary>
    Private Sub rdbDevPro_CheckedChanged(sender As Object, e As EventArgs) Handles rdbDevPro.CheckedChanged

        If rdbDevPro.Checked = False And rdbDevLux.Checked = False Then Exit Sub

        updateBarcode()
        ' The barcode and the shot count are computed independently, so their order here does not
        ' matter.
        upDateShotCount()

    End Sub
    Private Sub rdbDevLux_CheckedChanged(sender As Object, e As EventArgs) Handles rdbDevLux.CheckedChanged

        If rdbDevPro.Checked = False And rdbDevLux.Checked = False Then Exit Sub

        updateBarcode()
        upDateShotCount()

    End Sub
    ''' <summary>
    ''' The barcode is rebuilt only when the serial box has text. An empty box leaves the last
    ''' barcode in place.
    ''' </summary>
    Private Sub nudSN_ValueChanged(sender As Object, e As EventArgs) Handles nudSN.ValueChanged

        If nudSN.Text <> "" Then
            updateBarcode()
        End If

    End Sub
    ''' <summary>
    ''' Clicking the serial control applies the same rebuild as a value change.
    ''' </summary>
    Private Sub nudSN_Click(sender As Object, e As EventArgs) Handles nudSN.Click

        If nudSN.Text <> "" Then
            updateBarcode()
        End If

    End Sub

    ''' <summary>
    ''' Sends "[sbmainauth]" and expects "[mainauth success]" within 10000. It reports the same
    ''' "Timeout 0"/"Timeout 1" texts in txbAuthBoxDev.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Dim errCount As Integer

        txbAuthBoxDev.Visible = True
        txbAuthBoxDev.Text = "RUNNING"
        txbAuthBoxDev.BackColor = Color.GreenYellow
        txbAuthBoxDev.Refresh()

        Try

            tmpCmdMessage = "mainauth"
            cmdMessage = "[sb" + tmpCmdMessage + "]"
            retErr = SendData(cmdMessage)
            errCount = 0
            If retErr = True Then GoTo cmd_error
            setTimeout = 10000
            retErr = ReceiveData()
            errCount += 1
            If retErr = True Then GoTo cmd_error
            Dim chkStartStr As String = Mid(rxMessage, 1, 1)
            Dim chkEndStr As String = Mid(rxMessage, InStr(rxMessage, "]"), 1)
            Dim Reply As String = Mid(rxMessage, 2, Len(tmpCmdMessage))
            If Reply = tmpCmdMessage And chkStartStr = "[" And chkEndStr = "]" Then
                Reply = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                If Reply = "success" Then
                Else
                    GoTo cmd_error
                End If
            Else
                GoTo cmd_error
            End If

            txbAuthBoxDev.Text = "SUCCESS"
            txbAuthBoxDev.BackColor = Color.Green

        Catch ex As Exception

            GoTo cmd_error

        End Try

        GoTo cmd_end

cmd_error:
        txbAuthBoxDev.Text = "Timeout" + Str(errCount)
        txbAuthBoxDev.BackColor = Color.Red

cmd_end:
        txbAuthBoxDev.Refresh()

    End Sub

    ''' <summary>
    ''' Fills the Dev year and month controls from the current date, with the same two-digit rules
    ''' as Button15.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        Dim currentYear As String = CStr(Year(Now))
        nudYearDev.Text = Mid(currentYear, 3, 2)

        Dim currentMonth As String = CStr(Month(Now))
        If Len(currentMonth) < 2 Then
            currentMonth = "0" + currentMonth
        End If
        nudMonthDev.Text = currentMonth

    End Sub
    ''' <summary>
    ''' Uses the same guard as the main product radios, but refreshes only the Dev barcode because
    ''' the Dev path has no shot count.
    ''' </summary>
    Private Sub rdbDevProDev_CheckedChanged(sender As Object, e As EventArgs) Handles rdbDevProDev.CheckedChanged

        If rdbDevProDev.Checked = False And rdbDevLuxDev.Checked = False Then Exit Sub

        updateBarcodeDev()

    End Sub
    Private Sub rdbDevLuxDev_CheckedChanged(sender As Object, e As EventArgs) Handles rdbDevLuxDev.CheckedChanged

        If rdbDevProDev.Checked = False And rdbDevLuxDev.Checked = False Then Exit Sub

        updateBarcodeDev()

    End Sub
    ''' <summary>
    ''' An empty Dev serial box skips the rebuild and leaves the last Dev barcode shown.
    ''' </summary>
    Private Sub nudSNDev_ValueChanged(sender As Object, e As EventArgs) Handles nudSNDev.ValueChanged

        If nudSNDev.Text <> "" Then
            updateBarcodeDev()
        End If

    End Sub
    ''' <summary>
    ''' Clicking the Dev serial control rebuilds the Dev barcode in the same way as a value change.
    ''' </summary>
    Private Sub nudSNDev_Click(sender As Object, e As EventArgs) Handles nudSNDev.Click

        If nudSNDev.Text <> "" Then
            updateBarcodeDev()
        End If

    End Sub

End Class
