' Reads and writes a device's station settings and reads its station statistics over a bracketed
' text protocol, and refreshes barcode previews as year and month change. Each exchange puts a
' request of the form "[sb<command>...]" in the shared cmdMessage and passes it to SendData. It
' then sets the shared setTimeout to 1500 and calls ReceiveData, then parses the shared rxMessage.
' A nonzero retErr from either call ends the exchange through an exception. The reply must echo
' the command name between "[" and the first "]", and its payload is the comma-separated text
' after the first space. A status textbox shows RUNNING, then SUCCESS, or a failure text chosen in
' each Catch block.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the station configuration with "rdstconf". The factory, SN, model, abroad and agency
    ''' fields are filled in that order, so a failure partway leaves the earlier fields filled and
    ''' the later ones as they were.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        Dim i As Integer
        Dim rxModel, rxSN, rxTmpStr As String

        ' Factory, year, month, serial and model are cleared first so that a failed read does not
        ' leave values from an earlier read.
        txbFactoryDev.Text = ""
        txbFactoryDev.Refresh()
        txbBarcodeDev.Text = ""
        txbBarcodeDev.Refresh()
        nudYearDev.Text = ""
        nudYearDev.Refresh()
        nudMonthDev.Text = ""
        nudMonthDev.Refresh()
        nudSNDev.Text = ""
        nudSNDev.Refresh()
        rdbDevProDev.Checked = False
        rdbDevProDev.Refresh()
        rdbDevLuxDev.Checked = False
        rdbDevLuxDev.Refresh()

        ' Refresh repaints at once, because the handler keeps the UI thread busy until the
        ' exchange ends.
        txbInfoBoxDev.Visible = True
        txbInfoBoxDev.Text = "RUNNING"
        txbInfoBoxDev.BackColor = Color.GreenYellow
        txbInfoBoxDev.Refresh()

        Try
            tmpCmdMessage = "rdstconf"
            cmdMessage = "[sb" + tmpCmdMessage + "]"
            retErr = SendData(cmdMessage)
            i = 0
            If retErr Then
                Throw New Exception("Send Read Station Info")
            Else
                setTimeout = 1500
                ' The parsing below reads the shared rxMessage that this call leaves behind.
                retErr = ReceiveData()
                i = i + 1
                If retErr Then
                    Throw New Exception("Receive Read Station Info")
                Else
                    ' A valid reply looks like "[rdstconf jomt,2105000123,10,1,abc]". If there is
                    ' no "]", InStr returns 0 and Mid throws on a start of 0, so the read ends as
                    ' FAIL.
                    Dim rxFirstStr As String = Mid(rxMessage, 1, 1)
                    Dim rxLastStr As String = Mid(rxMessage, InStr(rxMessage, "]"), 1)
                    rxTmpStr = Mid(rxMessage, 2, Len(tmpCmdMessage))
                    ' Characters 2 to 9 must equal the command name, which has the same length as
                    ' tmpCmdMessage, so a reply to a different command is rejected.
                    If rxTmpStr = tmpCmdMessage And rxFirstStr = "[" And rxLastStr = "]" Then
                        ' Takes the text between the first space and the first "]". With no space,
                        ' InStr gives 0 and the slice becomes the bracketed header, which has no
                        ' comma, so the Mid calls below throw.
                        rxTmpStr = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                        If rxTmpStr = "fail" Then
                            Throw New Exception("Receive Wrong Message")
                        Else
                            'Factory
                            txbFactoryDev.Text = Mid(rxTmpStr, 1, InStr(rxTmpStr, ",") - 1)
                            'SN data
                            ' rxTmpStr now starts at the SN field, so the offsets below index into
                            ' that field alone.
                            rxTmpStr = Mid(rxTmpStr, InStr(rxTmpStr, ",") + 1, Len(rxTmpStr))
                            ' The SN is the text before the next comma, and its length picks the
                            ' layout. With 10 characters, "2105000123" splits into year "21",
                            ' month "05" and serial "000123". With 9 characters, "105000123"
                            ' splits into year "1", month "05" and serial "000123".
                            rxSN = Mid(rxTmpStr, 1, InStr(rxTmpStr, ",") - 1)
                            If Len(rxSN) = 10 Then
                                nudYearDev.Text = Mid(rxTmpStr, 1, 2)
                                nudMonthDev.Text = Mid(rxTmpStr, 3, 2)
                                nudSNDev.Text = Mid(rxTmpStr, 5, 6)
                            ElseIf Len(rxSN) = 9 Then
                                'Year
                                nudYearDev.Text = Mid(rxTmpStr, 1, 1)
                                'month
                                nudMonthDev.Text = Mid(rxTmpStr, 2, 2)
                                'SN
                                nudSNDev.Text = Mid(rxTmpStr, 4, 6)
                            Else
                                ' Any other SN length fails the whole read after the factory has
                                ' already been shown.
                                Throw New Exception("Wrong message - SN sum")
                            End If
                            'model
                            rxTmpStr = Mid(rxTmpStr, InStr(rxTmpStr, ",") + 1, Len(rxTmpStr))
                            ' Model code "10" checks the rdbDevProDev radio, "20" checks
                            ' rdbDevLuxDev, and any other code leaves both unchecked.
                            rxModel = Mid(rxTmpStr, 1, InStr(rxTmpStr, ",") - 1)
                            If rxModel = "10" Then
                                rdbDevProDev.Checked = True
                                rdbDevLuxDev.Checked = False
                            ElseIf rxModel = "20" Then
                                rdbDevProDev.Checked = False
                                rdbDevLuxDev.Checked = True
                            Else
                                rdbDevProDev.Checked = False
                                rdbDevLuxDev.Checked = False
                            End If
                            ' The last two fields are split at the first remaining comma. The
                            ' abroad value is the text before it, and the agency value is
                            ' everything after it, so commas inside the agency text are kept.
                            rxTmpStr = Mid(rxTmpStr, InStr(rxTmpStr, ",") + 1, Len(rxTmpStr))
                            txbAbroadDev.Text = Mid(rxTmpStr, 1, InStr(rxTmpStr, ",") - 1)
                            txbAgencyDev.Text = Mid(rxTmpStr, InStr(rxTmpStr, ",") + 1, Len(rxTmpStr))
                        End If
                    Else
                        Throw New Exception("Receive Wrong Message")
                    End If
                End If
            End If
            ' This line is reached only when no exception was thrown above.
            txbInfoBoxDev.Text = "SUCCESS"
            txbInfoBoxDev.BackColor = Color.Green

        Catch ex As Exception
            txbInfoBoxDev.Text = "FAIL"
            txbInfoBoxDev.BackColor = Color.Red
        End Try
        ' Runs after success and after failure alike, so the barcode preview reflects whatever the
        ' fields now hold.
        updateBarcodeDev()
        txbInfoBoxDev.Refresh()

    End Sub

    ''' <summary>
    ''' Writes the station configuration with "wrstconf". The fields are packed in the same order
    ''' that Button9 parses, so a written value reads back the same way.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim i As Integer

        ' An empty factory defaults to "jomt" before validation, so the factory field never blocks
        ' a write.
        If txbFactoryDev.Text = "" Then
            txbFactoryDev.Text = "jomt"
        End If
        ' If any field is empty or no model is selected, a message box asks the user to fill in
        ' the blanks and nothing is sent.
        If txbFactoryDev.Text = "" Or nudSNDev.Text = "" Or (rdbDevProDev.Checked = False And rdbDevLuxDev.Checked = False) Or nudYearDev.Text = "" Or nudMonthDev.Text = "" Or txbAbroadDev.Text = "" Or txbAgencyDev.Text = "" Then
            MsgBox("정보가 부족합니다. 빈칸을 채워주세요.")
        Else
            Dim rxFirstStr As String
            Dim rxLastStr As String
            Dim rxTmpStr As String
            Dim rSerial As String
            Dim rSendSN As String
            Dim rModel As String
            txbInfoBoxDev.Visible = True
            txbInfoBoxDev.Text = "RUNNING"
            txbInfoBoxDev.BackColor = Color.GreenYellow
            txbInfoBoxDev.Refresh()

            Try
                rSerial = nudSNDev.Text
                ' Left-pads the serial with zeros to six characters. The loop runs 6 minus Len
                ' times, so "123" runs 3 times and gives "000123". A serial of six or more
                ' characters is unchanged.
                For j As Integer = Len(nudSNDev.Text) To 5
                    rSerial = "0" + rSerial
                Next
                ' Uses the same model codes that Button9 reads: Pro is "10" and Lux is "20".
                If rdbDevProDev.Checked = True And rdbDevLuxDev.Checked = False Then
                    rModel = "10"
                ElseIf rdbDevProDev.Checked = False And rdbDevLuxDev.Checked = True Then
                    rModel = "20"
                Else
                    Throw New Exception("Select Model")
                End If
                ' Only the month is padded to two digits. Year "21", month "5" and serial "000123"
                ' give "2105000123". A one-digit year gives the 9-character SN that Button9 also
                ' accepts, and a month of any other length throws.
                If Len(nudMonthDev.Text) = 2 Then
                    rSendSN = nudYearDev.Text + nudMonthDev.Text + rSerial
                ElseIf Len(nudMonthDev.Text) = 1 Then
                    rSendSN = nudYearDev.Text + "0" + nudMonthDev.Text + rSerial
                Else
                    Throw New Exception("Wrong message - SN sum")
                End If
                tmpCmdMessage = "wrstconf"
                ' A comma inside the abroad text would shift the fields on read-back, while commas
                ' in the agency text survive, because Button9 takes everything after the abroad
                ' field.
                cmdMessage = "[sb" + tmpCmdMessage + " " + txbFactoryDev.Text + "," + rSendSN + "," + rModel + "," + txbAbroadDev.Text + "," + txbAgencyDev.Text + "]"
                retErr = SendData(cmdMessage)
                i = 0
                ' The exception messages here are never shown, because the Catch block displays
                ' only "Timeout" plus i.
                If retErr Then
                    Throw New Exception("Send Read Station Info")
                Else
                    setTimeout = 1500
                    retErr = ReceiveData()
                    i = i + 1
                    If retErr Then
                        Throw New Exception("Receive Read Station Info")
                    Else
                        rxFirstStr = Mid(rxMessage, 1, 1)
                        rxLastStr = Mid(rxMessage, InStr(rxMessage, "]"), 1)
                        rxTmpStr = Mid(rxMessage, 2, Len(tmpCmdMessage))
                        If rxTmpStr = tmpCmdMessage And rxFirstStr = "[" And rxLastStr = "]" Then
                            rxTmpStr = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                            ' Only a payload of exactly "success" counts. "fail" and any other
                            ' text throw.
                            If rxTmpStr <> "success" Then
                                Throw New Exception("Receive Wrong Message")
                            End If
                        Else
                            Throw New Exception("Receive Wrong Message")
                        End If
                    End If
                End If
                txbInfoBoxDev.Text = "SUCCESS"
                txbInfoBoxDev.BackColor = Color.Green
            Catch ex As Exception
                ' Str adds a leading space for non-negative values. "Timeout 0" means the model or
                ' month check or the send failed, and "Timeout 1" means the receive or the reply
                ' check failed.
                txbInfoBoxDev.Text = "Timeout" + Str(i)
                txbInfoBoxDev.BackColor = Color.Red
            End Try
            txbInfoBoxDev.Refresh()
        End If

    End Sub


    ''' <summary>
    ''' The Dev year and month controls rebuild the barcode preview on both ValueChanged and Click.
    ''' Empty text is skipped, for example while Button9 has cleared the fields.
    ''' </summary>
    Private Sub nudYearDev_ValueChanged(sender As Object, e As EventArgs) Handles nudYearDev.ValueChanged
        If nudYearDev.Text <> "" Then
            updateBarcodeDev()
        End If

    End Sub

    Private Sub nudYearDev_Click(sender As Object, e As EventArgs) Handles nudYearDev.Click
        If nudYearDev.Text <> "" Then
            updateBarcodeDev()
        End If
    End Sub

    Private Sub nudMonthDev_ValueChanged(sender As Object, e As EventArgs) Handles nudMonthDev.ValueChanged
        If nudMonthDev.Text <> "" Then
            updateBarcodeDev()
        End If
    End Sub

    Private Sub nudMonthDev_Click(sender As Object, e As EventArgs) Handles nudMonthDev.Click
        If nudMonthDev.Text <> "" Then
            updateBarcodeDev()
        End If
    End Sub

    ''' <summary>
    ''' Does the same for the year and month controls without the Dev suffix, calling updateBarcode
    ''' instead.
    ''' </summary>
    Private Sub nudYear_ValueChanged(sender As Object, e As EventArgs) Handles nudYear.ValueChanged
        If nudYear.Text <> "" Then
            updateBarcode()
        End If
    End Sub

    Private Sub nudYear_Click(sender As Object, e As EventArgs) Handles nudYear.Click
        If nudYear.Text <> "" Then
            updateBarcode()
        End If
    End Sub

    Private Sub nudMonth_ValueChanged(sender As Object, e As EventArgs) Handles nudMonth.ValueChanged
        If nudMonth.Text <> "" Then
            updateBarcode()
        End If
    End Sub

    Private Sub nudMonth_Click(sender As Object, e As EventArgs) Handles nudMonth.Click
        If nudMonth.Text <> "" Then
            updateBarcode()
        End If
    End Sub

    ''' <summary>
    ''' Reads station statistics with "rdstinfo". The payload holds runtime in ms, ready time in ms,
    ''' RF count, error count and run mode, for example "90061000,3600000,12,0,1".
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim i As Integer
        Dim rxFirstStr As String
        Dim rxLastStr As String
        Dim rxTmpStr As String


        txbDevInfoBox.Visible = True
        txbDevInfoBox.BackColor = Color.GreenYellow
        txbDevInfoBox.Refresh()
        ' Outputs are cleared first. Fields parsed before a failure still stay filled.
        txbRuntime.Text = ""
        txbRuntime.Refresh()
        txbReadyTime.Text = ""
        txbReadyTime.Refresh()
        txbRFCnt.Text = ""
        txbRFCnt.Refresh()
        txbErrCnt.Text = ""
        txbErrCnt.Refresh()
        txbRunMode.Text = ""
        txbRunMode.Refresh()
        txbDevInfoBox.Text = "RUNNING"
        txbDevInfoBox.BackColor = Color.GreenYellow
        txbDevInfoBox.Refresh()

        Try
            tmpCmdMessage = "rdstinfo"
            cmdMessage = "[sb" + tmpCmdMessage + "]"
            retErr = SendData(cmdMessage)
            i = 0
            If retErr Then
                Throw New Exception("Send Read Station Info")
            Else
                setTimeout = 1500
                retErr = ReceiveData()
                i = i + 1
                If retErr Then
                    Throw New Exception("Receive Read Station Info")
                Else
                    rxFirstStr = Mid(rxMessage, 1, 1)
                    rxLastStr = Mid(rxMessage, InStr(rxMessage, "]"), 1)
                    rxTmpStr = Mid(rxMessage, 2, Len(tmpCmdMessage))
                    If rxTmpStr = tmpCmdMessage And rxFirstStr = "[" And rxLastStr = "]" Then
                        rxTmpStr = Mid(rxMessage, InStr(rxMessage, " ") + 1, InStr(rxMessage, "]") - InStr(rxMessage, " ") - 1)
                        If rxTmpStr = "fail" Then
                            Throw New Exception("Receive Wrong Message")
                        Else

                            'Runtime
                            Dim rtRuntime As ULong
                            ' Val yields 0 for a non-numeric field rather than failing. Dividing
                            ' by 1000 turns ms into seconds, rounded when stored in the ULong.
                            rtRuntime = Val(Mid(rxTmpStr, 1, InStr(rxTmpStr, ",") - 1))
                            rtRuntime = rtRuntime / 1000
                            'Runtime Day?
                            ' 90061000 ms gives 90061 s, shown as "1Day 01:01:01".
                            Dim rtDay As String = rtRuntime \ 86400
                            'Runtime Hour?
                            Dim rtTime As String = (rtRuntime Mod 86400) \ 3600
                            'Runtime Min?
                            Dim rtMin As String = (rtRuntime Mod 3600) \ 60
                            'Runtime Sec?
                            Dim rtSec As String = rtRuntime Mod 60
                            ' The day count is not padded, while hours, minutes and seconds are
                            ' padded to two digits. These are strings holding whole numbers, so "<
                            ' 10" compares them as numbers and "+" joins them as text.
                            txbRuntime.Text = rtDay + "Day "
                            If rtTime < 10 Then
                                txbRuntime.Text = txbRuntime.Text + "0" + rtTime + ":"
                            Else
                                txbRuntime.Text = txbRuntime.Text + rtTime + ":"
                            End If
                            If rtMin < 10 Then
                                txbRuntime.Text = txbRuntime.Text + "0" + rtMin + ":"
                            Else
                                txbRuntime.Text = txbRuntime.Text + rtMin + ":"
                            End If
                            If rtSec < 10 Then
                                txbRuntime.Text = txbRuntime.Text + "0" + rtSec
                            Else
                                txbRuntime.Text = txbRuntime.Text + rtSec
                            End If

                            rxTmpStr = Mid(rxTmpStr, InStr(rxTmpStr, ",") + 1, Len(rxTmpStr))

                            'Ready Time
                            rtRuntime = Mid(rxTmpStr, 1, InStr(rxTmpStr, ",") - 1)
                            ' Unlike the runtime, the ready-time text is converted to ULong
                            ' without Val. An empty or non-numeric field therefore throws and the
                            ' whole read shows FAIL. The example value 3600000 ms becomes 3600 s.
                            rtRuntime = rtRuntime / 1000

                            'Runtime Day?
                            rtDay = rtRuntime \ 86400
                            'Runtime Hour?
                            rtTime = (rtRuntime Mod 86400) \ 3600
                            'Runtime Min?
                            rtMin = (rtRuntime Mod 3600) \ 60
                            'Runtime Sec?
                            rtSec = rtRuntime Mod 60
                            ' Uses the same formatting as the runtime and reuses its variables.
                            ' 3600 s gives "0Day 01:00:00".
                            txbReadyTime.Text = rtDay + "Day "

                            If rtTime < 10 Then
                                txbReadyTime.Text = txbReadyTime.Text + "0" + rtTime + ":"
                            Else
                                txbReadyTime.Text = txbReadyTime.Text + rtTime + ":"
                            End If
                            If rtMin < 10 Then
                                txbReadyTime.Text = txbReadyTime.Text + "0" + rtMin + ":"
                            Else
                                txbReadyTime.Text = txbReadyTime.Text + rtMin + ":"
                            End If
                            If rtSec < 10 Then
                                txbReadyTime.Text = txbReadyTime.Text + "0" + rtSec
                            Else
                                txbReadyTime.Text = txbReadyTime.Text + rtSec
                            End If

                            ' The RF count and the error count are shown as raw text between
                            ' commas. In the example they are "12" and "0".
                            rxTmpStr = Mid(rxTmpStr, InStr(rxTmpStr, ",") + 1, Len(rxTmpStr))

                            'Remember cnt
                            txbRFCnt.Text = Mid(rxTmpStr, 1, InStr(rxTmpStr, ",") - 1)

                            ' The run mode is everything after the next comma, "1" in the example,
                            ' so any further commas stay in it.
                            rxTmpStr = Mid(rxTmpStr, InStr(rxTmpStr, ",") + 1, Len(rxTmpStr))

                            'Error countT
                            txbErrCnt.Text = Mid(rxTmpStr, 1, InStr(rxTmpStr, ",") - 1)

                            'Run mode
                            txbRunMode.Text = Mid(rxTmpStr, InStr(rxTmpStr, ",") + 1, Len(rxTmpStr))

                        End If
                    Else
                        Throw New Exception("Receive Wrong Message")
                    End If
                End If
            End If
            ' This line is reached only when no exception was thrown above.
            txbDevInfoBox.Text = "SUCCESS"
            txbDevInfoBox.BackColor = Color.Green
        Catch ex As Exception
            txbDevInfoBox.Text = "FAIL"
            txbDevInfoBox.BackColor = Color.Red
        End Try

        txbDevInfoBox.Refresh()

    End Sub

    ''' <summary>
    ''' Only makes the status box visible. Nothing is sent to the device.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        txbDevInfoBox.Visible = True
    End Sub

    ''' <summary>
    ''' Double-clicking the label toggles whether txbShot can be edited.
    ''' </summary>
    Private Sub LblRemainShot_DoubleClick(sender As Object, e As EventArgs) Handles LblRemainShot.DoubleClick
        If txbShot.Enabled = True Then
            txbShot.Enabled = False
            txbShot.Refresh()
        Else
            txbShot.Enabled = True
            txbShot.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking the label toggles whether txbMaxShot can be edited.
    ''' </summary>
    Private Sub LblMaxShot_DoubleClick(sender As Object, e As EventArgs) Handles LblMaxShot.DoubleClick
        If txbMaxShot.Enabled = True Then
            txbMaxShot.Enabled = False
            txbMaxShot.Refresh()
        Else
            txbMaxShot.Enabled = True
            txbMaxShot.Refresh()
        End If
    End Sub

    Private Sub gpbCartSet_Enter(sender As Object, e As EventArgs) Handles gpbCartSet.Enter

    End Sub

End Class
