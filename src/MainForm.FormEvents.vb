' Updates a clock label on each timer tick, runs exit_Process when the form closes, and prepares
' the form on load. On load it lists the available serial port names, greys the data fields,
' presets the year and month fields from the current date, and only then calls updateBarcode and
' updateBarcodeDev.
Imports System.IO.Ports
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub systemTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles systemTimer.Tick
        ' Now() is turned into text in the current culture's date and time format on every tick.
        lblTime.Text = Now()
    End Sub

    ''' <summary>
    ''' exit_Process runs every time the form starts to close.
    ''' </summary>
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosing
        exit_Process()
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim portList() As String = SerialPort.GetPortNames '获取有效串口存入数组
        ' Counts from 1 and reads index i - 1 because the array starts at 0; with no ports the
        ' list stays empty.
        For i As Integer = 1 To portList.Length
            cboComPort.Items.Add(portList(i - 1)) '将数组中的元素依次加入到ComboBox中
        Next

        txbCartFrq.BackColor = Color.WhiteSmoke
        txbCartPower.BackColor = Color.WhiteSmoke
        txbShot.BackColor = Color.WhiteSmoke
        txbMaxShot.BackColor = Color.WhiteSmoke
        txbBarcode.BackColor = Color.WhiteSmoke
        txbFactory.BackColor = Color.WhiteSmoke
        nudYear.BackColor = Color.WhiteSmoke
        nudMonth.BackColor = Color.WhiteSmoke
        nudSN.BackColor = Color.WhiteSmoke
        txbAbroad.BackColor = Color.WhiteSmoke
        txbAgency.BackColor = Color.WhiteSmoke
        txbFront.BackColor = Color.WhiteSmoke
        txbRear.BackColor = Color.WhiteSmoke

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

        cboComPort.Text = "PRESS!"

        Dim yearText As String = Year(Now)

        ' Keeps two digits from position 3, so 2024 gives "24".
        nudYear.Text = Mid(yearText, 3, 2)
        nudYearDev.Text = Mid(yearText, 3, 2)

        Dim monthText As String = Month(Now)

        ' Pads single-digit months, so 3 becomes "03" while 11 stays "11".
        If Len(monthText) < 2 Then
            monthText = "0" & monthText
        End If

        nudMonth.Text = monthText
        nudMonthDev.Text = monthText

        updateBarcode()
        updateBarcodeDev()

    End Sub

End Class
