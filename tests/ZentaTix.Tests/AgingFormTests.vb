Imports System.Text.RegularExpressions
Imports ZentaTix

Public Class AgingFormTests

    ''' <summary>The form as the program starts it, with its port open on the device stand-in.</summary>
    Private Shared Function OpenAgingForm(Optional ByVal shotLimit As String = "0") As AgingForm
        ' Every test that uses this gets a shot window of 2 to 5, both temperature limits at 60
        ' and an error range of 3. The verdict cases below are measured against exactly these, so
        ' 59 stays under a limit and 61 goes over.
        Dim form = Opened(New AgingForm(), DevicePort)
        form.txb_limit.Text = shotLimit
        form.txb_minimum.Text = "2"
        form.txb_maximum.Text = "5"
        form.txbDevTemp.Text = "60"
        form.txbCartTemp.Text = "60"
        form.nudErrRange.Value = 3
        Return form
    End Function

    <Fact>
    Public Sub WindowOpensWithTenChannelsAndItsSettingsSurviveARestart()
        Using form As New AgingForm()
            form.Show()
            Assert.Equal("WELNODEX Aging Util V1.1.1", form.Text)
            ' Before any port is opened, all ten channels start disabled, with the start caption
            ' on the button and the placeholder Click in the serial box.
            For ch = 1 To 10
                Assert.False(form.gpbInfo(ch).Enabled)
                Assert.Equal("시작", form.btnRun(ch).Text)
                Assert.Equal("Click", form.txbMainSN(ch).Text)
            Next
            ' Clicking a serial box clears its placeholder, so a typed serial never has to delete
            ' it first; channel 3 stands for any channel.
            Raise(form.txbMainSN3, "Click")
            Raise(form.txbCartSN3, "Click")
            Assert.Equal("", form.txbMainSN3.Text & form.txbCartSN3.Text)
            ' Clicking a temperature box selects its whole text, so a typed value replaces it.
            Raise(form.txbDevTemp, "Click")
            Assert.Equal(form.txbDevTemp.Text, form.txbDevTemp.SelectedText)

            form.btn_limit.PerformClick()
            Assert.True(form.gb_limit.Visible)
            ' The limit takes effect only through the save button, which also hides the panel
            ' again.
            form.txb_limit.Text = "321"
            form.btn_limit_save.PerformClick()
            Assert.False(form.gb_limit.Visible)
            form.btn_shot.PerformClick()
            form.txb_minimum.Text = "300"
            form.txb_maximum.Text = "340"
            ' The main temperature is changed while the shot range panel is open and is saved with
            ' the range by its OK button, as the reopened form's 51 shows.
            form.txbDevTemp.Text = "51"
            form.btn_shot_ok.PerformClick()
            Assert.False(form.gb_shot_range.Visible)
            ' Flipping between 7 and 8 makes the jig number differ from whatever an earlier run
            ' saved, so the restored value proves that it was stored.
            form.nudJigNum.Value = If(form.nudJigNum.Value = 7, 8, 7)
            ' Edited without any save button; the reopened form still shows 60, so typing alone
            ' stores nothing.
            form.txbCartTemp.Text = "unsaved"
            Dim jigNum = form.nudJigNum.Value

            Using again As New AgingForm()
                again.Show()
                ' A second instance reads the values back, so they outlive the form instance that
                ' saved them.
                Assert.Equal({"321", "300", "340", "51", "60"}, {again.txb_limit.Text, again.txb_minimum.Text, again.txb_maximum.Text, again.txbDevTemp.Text, again.txbCartTemp.Text})
                Assert.Equal(jigNum, again.nudJigNum.Value)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub StartAndStopWriteTheCsvHeaderAndVerdictAndLockTheLimits()
        Using form = OpenAgingForm()
            ' Opening the port enables the channel groups.
            Assert.True(form.gpbInfo1.Enabled)
            form.txbMainSN1.Text = "M-1"
            ' Starting writes the header at once and locks the limits, so they cannot change
            ' during a run.
            form.btnRun1.PerformClick()
            Assert.Equal("중지", form.btnRun1.Text)
            Assert.True(form.txb_limit.ReadOnly And form.txb_minimum.ReadOnly And form.txbDevTemp.ReadOnly)
            Dim path = form.FileSavePath(1)
            ' The filter keeps the header lines and the column row. It drops the other line that
            ' begins with TIME, which holds the start time and is checked only for its prefix. The
            ' date is built from unpadded year, month and day numbers.
            Assert.Equal({"DATE," & Year(Now) & "-" & Month(Now) & "-" & DateAndTime.Day(Now), "DEVICE SN,M-1", "CART SN,NA",
                          "MAIN TEMP,60", "CART TEMP,60", "SHOT LIMIT,0", "MIN SHOT CNT,2", "MAX SHOT CNT,5",
                          "TIME,CH,SHOT_CNT,EXT_TEMP,AMP_TEMP,CT_TEMP"},
                         File.ReadAllLines(path).Where(Function(l) Not l.StartsWith("TIME,") Or l.StartsWith("TIME,CH")))
            Assert.StartsWith("TIME,", File.ReadAllLines(path)(1))

            ' Stopping unlocks the limits and appends the verdict as the CSV's last line.
            form.btnRun1.PerformClick()
            Assert.Equal("시작", form.btnRun1.Text)
            Assert.False(form.txb_limit.ReadOnly Or form.txb_minimum.ReadOnly Or form.txbDevTemp.ReadOnly)
            Assert.Equal("불합격", form.txbInfoBox1.Text)
            Assert.EndsWith(",Shot Over", File.ReadAllLines(path).Last())
        End Using
    End Sub

    <Fact>
    Public Sub VerdictFollowsTheShotRangeAndTheTemperatureLimits()
        Using form = OpenAgingForm()
            ' Each case is shot count, main end temperature, shown verdict and CSV suffix, judged
            ' against the 2 to 5 window. A count of 2 passes, so the lower bound counts. A count
            ' of 6 is over. A count of 5 at 61 still passes, because a hot end temperature alone
            ' only turns the box red. A count of 1 fails as too few shots.
            For Each c In {({"2", "59", "합격", ",PASS"}), ({"6", "59", "불합격", ",Shot Over"}),
                           ({"5", "61", "합격", ",PASS"}), ({"1", "61", "불합격", ",SHOT FAIL"})}
                ' Start, then overwrite the boxes before stopping, so the verdict is taken from
                ' their text at the moment of the stop.
                form.btnRun2.PerformClick()
                form.txbShotCnt2.Text = c(0)
                form.txtMainEndTemp2.Text = c(1)
                form.btnRun2.PerformClick()
                Assert.Equal(c(2), form.txbInfoBox2.Text)
                Assert.EndsWith(c(3), File.ReadAllLines(form.FileSavePath(2)).Last())
                ' The end temperature turns red above the limit of 60 and blue otherwise.
                Assert.Equal(If(c(1) = "61", Color.Red, Color.Blue), form.txtMainEndTemp2.ForeColor)
            Next
        End Using
    End Sub


    <Fact>
    Public Sub ARunShowsTheJigsDataLogsEachLineAndStopsAtTheShotLimit()
        ' With a shot limit of 3, the run has to end by itself.
        Using form = OpenAgingForm(shotLimit:="3")
            form.btnRun1.PerformClick()
            Assert.True(WaitFor(Function() form.btnRun1.Text = "시작", 10))
            Assert.Equal("3", form.txbShotCnt1.Text)
            Assert.Equal({"30.1", "28.7", "30.1", "28.7", "24.5"}, {form.txtMainStartTemp1.Text, form.txtCartStartTemp1.Text, form.txtMainEndTemp1.Text, form.txtCartEndTemp1.Text, form.txtExtTemp1.Text})
            ' The raw line carries channel, shot count, then external, main and cartridge
            ' temperatures, in the same order as the CSV columns after TIME.
            Assert.Contains("[agdata 1,3,24.5,30.1,28.7]", form.txbCmdWindow1.Text)
            Assert.Equal("합격", form.txbInfoBox1.Text)
            Dim lines = File.ReadAllLines(form.FileSavePath(1))
            ' There is one data line per count from 0 to 3: a line is logged before the first
            ' shot, and the run stops when the count reaches the limit.
            Assert.Equal({"0", "1", "2", "3"}, lines.Select(Function(l) Regex.Match(l, "^\d\d:\d\d:\d\d,1,(\d+),24.5,30.1,28.7$").Groups(1).Value).Where(Function(v) v <> ""))
            Assert.EndsWith(",PASS", lines.Last())
        End Using
    End Sub

    <Fact>
    Public Sub ATemperatureOverItsLimitOnMoreLinesThanTheErrorRangeStopsTheRun()
        Using form = OpenAgingForm()
            form.txbCartTemp.Text = "28"
            ' With a range of 1, the second over line stops the run at shot count 1.
            form.nudErrRange.Value = 1
            form.btnRun4.PerformClick()
            Assert.True(WaitFor(Function() form.btnRun4.Text = "시작", 10))
            Assert.Equal("1", form.txbShotCnt4.Text)
            Assert.Equal(Color.Red, form.txtCartEndTemp4.ForeColor)
            ' The reader returns how many cells it read: here one column of one row.
            Assert.Equal(1, PostgreSQLModule.pgDBQueryReader("SELECT error_code FROM temperature_chambers ORDER BY created_at DESC LIMIT 1"))
            Assert.Equal("TEMP OVER", PostgreSQLModule.pgDataQuery(0))
        End Using
    End Sub

    <Fact>
    Public Sub AutoPowerOnBootsAnIdleChannelUntilTheJigAnswersOrTimesOut()
        Using form = OpenAgingForm()
            form.chbAutoPowerOn5.Checked = True
            Assert.True(WaitFor(Function() form.txbInfoBox5.Text = "부팅중", 2))
            Assert.True(WaitFor(Function() form.txbInfoBox5.Text = "연결", 4))
        End Using
        ' On the quiet port nobody answers, so booting gives way to not connected.
        Using form = Opened(New AgingForm(), QuietPort)
            form.chbAutoPowerOn5.Checked = True
            Assert.True(WaitFor(Function() form.txbInfoBox5.Text = "부팅중", 2))
            Assert.True(WaitFor(Function() form.txbInfoBox5.Text = "미연결", 8))
        End Using
    End Sub

    <Fact>
    Public Sub AStoppedRunStoresItsRowWithTheValuesOfTheFormAndTheCsv()
        Using form = OpenAgingForm()
            form.txbMainSN6.Text = "MAIN-6"
            form.txbCartSN6.Text = "CART-6"
            form.btnRun6.PerformClick()
            ' Waits for one shot, so the stored row has run values, before stopping.
            Assert.True(WaitFor(Function() form.txbShotCnt6.Text = "1", 5))
            form.btnRun6.PerformClick()
            Dim csv = File.ReadAllLines(form.FileSavePath(6))
            Assert.Equal(16, PostgreSQLModule.pgDBQueryReader("SELECT jig_num, jig_ch, test_date, start_time, div_num, cart_num, test_result, limit_div_temp, limit_cart_temp, " &
                "limit_shot, divtemp_start, carttemp_start, divtemp_end, carttemp_end, run_shot, error_code FROM temperature_chambers ORDER BY created_at DESC LIMIT 1"))
            ' Mid from 6 drops the five characters of DATE, and TIME, so the stored date and start
            ' time equal the CSV's. One shot is below the minimum of 2, so the result is False.
            ' The last 0 may come from a NULL or empty cell, which the reader turns into 0.
            Assert.Equal({CStr(form.nudJigNum.Value), "6", Mid(csv(0), 6), Mid(csv(1), 6), "MAIN-6", "CART-6", "False", "60", "60", "0", "30.1", "28.7", "30.1", "28.7", "1", "0"},
                         PostgreSQLModule.pgDataQuery.Select(Function(cell) CStr(cell)))
            ' Only channel 6 ran, yet channel 2 shows the external temperature too.
            Assert.Equal("24.5", form.txtExtTemp2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub QueryReaderReturnsTheCellsInRowOrderWithNullAndEmptyAsZero()
        ' Two rows of two cells give 4, read row by row: a, NULL as 0, empty as 0, d.
        Assert.Equal(4, PostgreSQLModule.pgDBQueryReader("SELECT * FROM (VALUES ('a', NULL), ('', 'd')) AS t"))
        Assert.Equal({"a", "0", "0", "d"}, PostgreSQLModule.pgDataQuery.Select(Function(cell) CStr(cell)))
    End Sub

End Class
