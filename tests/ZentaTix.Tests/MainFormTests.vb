Imports System.IO.Ports
Imports ZentaTix

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainFormTests

    <Fact>
    Public Sub LoadFillsTodaysYearMonthAndBarcodes()
        Using form As New MainForm()
            form.Show()
            Assert.Equal("WELNODEX Manager  V2.2.3 Beta", form.Text)
            ' Load fills in today's two-digit year and month.
            Assert.Equal(Format(Now, "yy"), form.nudYear.Text)
            Assert.Equal(Format(Now, "MM"), form.nudMonth.Text)
            ' A barcode is a two-digit prefix, yy, MM, a three-digit serial and 000. With serial 0
            ' that gives 11, then yyMM, then six zeros.
            Assert.Equal("11" & Format(Now, "yyMM") & "000000", form.txbBarcode.Text)
            Assert.Equal("10" & Format(Now, "yyMM") & "000000", form.txbBarcodeDev.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PortOpensAndCloses()
        Using form = Opened(New MainForm(), DevicePort)
            ' Opening flips the caption to close and enables the device tabs and the cartridge
            ' group; closing undoes both.
            Assert.True(form.SerialPort1.IsOpen)
            Assert.Equal("닫기", form.cmdSerial.Text)
            Assert.True(form.tbcDevice.Enabled And form.gpbCartSet.Enabled)
            form.cmdSerial.PerformClick()
            Assert.False(form.SerialPort1.IsOpen)
            Assert.Equal("열기", form.cmdSerial.Text)
            Assert.False(form.tbcDevice.Enabled Or form.gpbCartSet.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CartridgeFrequencyAndPowerWrittenThenRead()
        Using form = Opened(New MainForm(), DevicePort)
            ' Frequency and power go out in one write and come back in one read.
            form.txbCartFrq.Text = "41000"
            form.txbCartPower.Text = "0.12"
            form.btnWrCart.PerformClick()
            Assert.Equal("SUCCESS", form.txbCartBox.Text)
            form.btnRdCart.PerformClick()
            Assert.Equal("SUCCESS", form.txbCartBox.Text)
            Assert.Equal("41000", form.txbCartFrq.Text)
            Assert.Equal("0.12", form.txbCartPower.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ShotCounterWrittenThenReadOnceTheLabelsUnlockTheBoxes()
        Using form = Opened(New MainForm(), DevicePort)
            ' Double-clicking each label unlocks its box.
            Raise(form.LblRemainShot, "DoubleClick")
            Raise(form.LblMaxShot, "DoubleClick")
            Assert.True(form.txbShot.Enabled And form.txbMaxShot.Enabled)
            form.txbShot.Text = "1234"
            form.txbMaxShot.Text = "5000"
            form.btnWrShot.PerformClick()
            Assert.Equal("SUCCESS", form.txbShotBox.Text)
            form.btnRdShot.PerformClick()
            Assert.Equal("SUCCESS", form.txbShotBox.Text)
            Assert.Equal("1234", form.txbShot.Text)
            Assert.Equal("5000", form.txbMaxShot.Text)
            ' Locked again, the boxes are written with the pair's fixed count.
            Raise(form.LblRemainShot, "DoubleClick")
            Raise(form.LblMaxShot, "DoubleClick")
            form.btnWrShot.PerformClick()
            form.btnRdShot.PerformClick()
            Assert.Equal("6100", form.txbShot.Text)
            ' A shot count above the pair's fixed maximum is not sent, whatever the locked box held.
            Raise(form.LblRemainShot, "DoubleClick")
            ' Only the remaining-shot box is unlocked, so the maximum stays fixed. 7000 exceeds
            ' it, and the write stops before sending, leaving Timeout 0.
            form.txbShot.Text = "7000"
            form.txbMaxShot.Text = "9000"
            form.btnWrShot.PerformClick()
            Assert.Equal("Timeout 0", form.txbShotBox.Text)
            form.btnRdShot.PerformClick()
            ' The device still holds 6100, so nothing was written.
            Assert.Equal("6100", form.txbShot.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CartridgeInfoWrittenThenRead()
        Using form = Opened(New MainForm(), DevicePort)
            ' Button4 writes the cartridge info and Button3 reads it back.
            form.rdbDevLux.Checked = True
            form.rdbCT015.Checked = True
            form.nudYear.Text = "25"
            form.nudMonth.Text = "7"
            form.nudSN.Text = "345"
            form.Button4.PerformClick()
            Assert.Equal("SUCCESS", form.txbInfoBox.Text)
            form.Button3.PerformClick()
            Assert.Equal("SUCCESS", form.txbInfoBox.Text)
            Assert.Equal("TELRANOR", form.txbFactory.Text)
            Assert.True(form.rdbDevLux.Checked And form.rdbCT015.Checked)
            ' The Lux and CT015 choice gives prefix 22. Month 7 becomes 07, and serial 345 is
            ' followed by 000.
            Assert.Equal("22" & "2507" & "345000", form.txbBarcode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SensorCalibrationWrittenThenRead()
        Using form = Opened(New MainForm(), DevicePort)
            ' Button6 writes and Button5 reads. Clearing the boxes first proves the values came
            ' from the device, the negative rear value included.
            form.txbFront.Text = "17"
            form.txbRear.Text = "-4"
            form.Button6.PerformClick()
            Assert.Equal("SUCCESS", form.txbSensorBox.Text)
            form.txbFront.Text = ""
            form.txbRear.Text = ""
            form.Button5.PerformClick()
            Assert.Equal("SUCCESS", form.txbSensorBox.Text)
            Assert.Equal("17", form.txbFront.Text)
            Assert.Equal("-4", form.txbRear.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RegionCodeWrittenThenRead()
        Using form = Opened(New MainForm(), DevicePort)
            ' Button2 writes and Button1 reads, with the boxes cleared in between.
            form.txbAbroad.Text = "1"
            form.txbAgency.Text = "27"
            form.Button2.PerformClick()
            Assert.Equal("SUCCESS", form.txbLocalBox.Text)
            form.txbAbroad.Text = ""
            form.txbAgency.Text = ""
            form.Button1.PerformClick()
            Assert.Equal("SUCCESS", form.txbLocalBox.Text)
            Assert.Equal("1", form.txbAbroad.Text)
            Assert.Equal("27", form.txbAgency.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CartridgeAndMainBodyAuthenticate()
        Using form = Opened(New MainForm(), DevicePort)
            ' Button8 authenticates the cartridge into txbAuthBox, and Button7 authenticates the
            ' main body into txbAuthBoxDev.
            form.Button8.PerformClick()
            Assert.Equal("SUCCESS", form.txbAuthBox.Text)
            form.Button7.PerformClick()
            Assert.Equal("SUCCESS", form.txbAuthBoxDev.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StationConfigWrittenThenRead()
        Using form = Opened(New MainForm(), DevicePort)
            Ask(form.SerialPort1, "[sbwrstconf F7,2612000001,10,82,0]")
            form.Button9.PerformClick()
            form.rdbDevLuxDev.Checked = True
            form.nudYearDev.Text = "24"
            form.nudMonthDev.Text = "3"
            form.nudSNDev.Text = "123"
            form.txbAbroadDev.Text = "X"
            form.txbAgencyDev.Text = "Y"
            form.Button10.PerformClick()
            Assert.Equal("SUCCESS", form.txbInfoBoxDev.Text)
            form.Button9.PerformClick()
            Assert.Equal("SUCCESS", form.txbInfoBoxDev.Text)
            ' F7 comes from the preset, because no field set here carries the factory.
            Assert.Equal("F7", form.txbFactoryDev.Text)
            Assert.True(form.rdbDevLuxDev.Checked)
            Assert.Equal("X", form.txbAbroadDev.Text)
            Assert.Equal("Y", form.txbAgencyDev.Text)
            ' The expected barcode is prefix 20 for Lux, then 24, 03, serial 123 and 000.
            Assert.Equal("202403123000", form.txbBarcodeDev.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UsageInfoRead()
        Using form = Opened(New MainForm(), DevicePort)
            ' Button11 reads the usage data with the second tab selected.
            form.tbcDevice.SelectedTab = form.TabPage2
            form.Button11.PerformClick()
            Assert.Equal("SUCCESS", form.txbDevInfoBox.Text)
            ' Run time shows as a day count, then hh:mm:ss.
            Assert.Equal("1Day 01:01:01", form.txbRuntime.Text)
            Assert.Equal("0Day 01:00:00", form.txbReadyTime.Text)
            Assert.Equal("12", form.txbRFCnt.Text)
            Assert.Equal("3", form.txbErrCnt.Text)
            Assert.Equal("SERIAL", form.txbRunMode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TodayButtonsAndSerialUpdateTheBarcodes()
        Using form = Opened(New MainForm(), DevicePort)
            form.nudYear.Text = "20"
            form.nudYearDev.Text = "20"
            ' Button15 and Button13 reset both year boxes to today's year.
            form.Button15.PerformClick()
            form.Button13.PerformClick()
            Assert.Equal(Format(Now, "yy"), form.nudYear.Text)
            Assert.Equal(Format(Now, "yy"), form.nudYearDev.Text)
            form.nudSN.Text = "345"
            ' Clicking a serial box rebuilds its barcode: 345 gives 345000, and 12 is padded to
            ' 012000.
            Raise(form.nudSN, "Click")
            form.nudSNDev.Text = "12"
            Raise(form.nudSNDev, "Click")
            Assert.Equal("11" & Format(Now, "yyMM") & "345000", form.txbBarcode.Text)
            Assert.Equal("10" & Format(Now, "yyMM") & "012000", form.txbBarcodeDev.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FailRepliesShowFailOrTimeout()
        Using form = Opened(New MainForm(), DevicePort)
            Assert.Equal("[cartfreq success]", Ask(form.SerialPort1, "[sbcartfreq ]"))
            Assert.Equal("[cartauth success]", Ask(form.SerialPort1, "[sbcartauth ]"))
            Try
                form.btnRdCart.PerformClick()
                Assert.Equal("FAIL", form.txbCartBox.Text)
                form.Button8.PerformClick()
                Assert.Equal("Timeout 1", form.txbAuthBox.Text)
            Finally
                Ask(form.SerialPort1, "[sbcartfreq 40000]")
                Ask(form.SerialPort1, "[sbcartauth success]")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub NoReplyOrAWriteAnsweredFailShowsFailOrTimeout()
        ' The test holds the other end of the quiet pair at 230400 baud and plays the device
        ' itself.
        Using peer As New SerialPort(QuietPeer, 230400), form = Opened(New MainForm(), QuietPort)
            peer.Open()
            ' With nobody answering, a read shows FAIL.
            form.btnRdShot.PerformClick()
            Assert.Equal("FAIL", form.txbShotBox.Text)

            ' The test answers as a device that refuses the frequency and takes the power.
            Dim device As New Threading.Thread(Sub()
                                                   Try
                                                       ' Three quiet seconds end the loop through
                                                       ' TimeoutException, so Join returns once the write
                                                       ' is done.
                                                       peer.ReadTimeout = 3000
                                                       Do
                                                           ' Mid from 4 drops the first three characters, so a
                                                           ' line such as [sbcartfreq 41000] yields cartfreq.
                                                           Dim name As String = Split(Mid(peer.ReadLine(), 4), " ")(0)
                                                           peer.WriteLine("[" & name & If(name = "cartfreq", " fail]", " success]"))
                                                       Loop
                                                   Catch ex As TimeoutException
                                                   End Try
                                               End Sub)
            ' Drops the read command still waiting from above, so the thread answers only the
            ' write.
            peer.DiscardInBuffer()
            device.Start()
            form.btnWrCart.PerformClick()
            device.Join()
            ' The refused frequency fails the whole write, even though the power was accepted.
            Assert.Equal("Timeout 1", form.txbCartBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WritesAndAuthenticationsAnsweredWithoutTheCommandsEchoFail()
        Using peer As New SerialPort(QuietPeer, 230400), form = Opened(New MainForm(), QuietPort)
            peer.Open()
            ' Clears anything left in the peer's buffer before the device thread starts.
            peer.DiscardInBuffer()
            ' The test answers as a device that takes every command but answers one without its name.
            Dim unechoed As String = ""
            ' unechoed is written by the test thread and read by this thread. The thread catches
            ' any exception so it stops quietly, and as a background thread it cannot keep the
            ' process alive.
            Dim device As New Threading.Thread(Sub()
                                                   Try
                                                       Do
                                                           Dim name As String = Split(Mid(peer.ReadLine(), 4), " ")(0)
                                                           ' The reply [done success] reports success but
                                                           ' leaves out the command name.
                                                           peer.WriteLine(If(name = unechoed, "[done success]", "[" & name & " success]"))
                                                       Loop
                                                   Catch ex As Exception
                                                   End Try
                                               End Sub) With {.IsBackground = True}
            device.Start()
            ' Fills the sensor and region boxes before their buttons are pressed.
            form.txbFront.Text = "1"
            form.txbRear.Text = "2"
            form.txbAbroad.Text = "3"
            form.txbAgency.Text = "4"
            ' Each job holds the command to answer without its echo, the button that sends it, and
            ' the box for the result. btnWrCart appears twice so that both commands of its single
            ' write are checked.
            For Each job As Object() In {New Object() {"cartfreq", form.btnWrCart, form.txbCartBox}, New Object() {"ctpower", form.btnWrCart, form.txbCartBox},
                                         New Object() {"cartauth", form.Button8, form.txbAuthBox}, New Object() {"mainauth", form.Button7, form.txbAuthBoxDev},
                                         New Object() {"frontsen", form.Button6, form.txbSensorBox}, New Object() {"ctabroad", form.Button2, form.txbLocalBox}}
                unechoed = job(0)
                CType(job(1), Button).PerformClick()
                ' An answer without the echo counts as no answer, so even success shows Timeout 1.
                Assert.Equal("Timeout 1", CType(job(2), TextBox).Text)
            Next
        End Using
    End Sub

End Class
