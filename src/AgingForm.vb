Imports System.Data.OleDb
Imports System.Threading


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AgingForm
    Inherits Form

    ''' <summary>
    ''' Ten channels, matching the control sets suffixed 1 to 10 below. The channel arrays in this
    ''' class are declared without bounds and stay Nothing until sized or assigned, so indexing one
    ''' earlier throws NullReferenceException.
    ''' </summary>
    Private Const CNT_CH As Integer = 10

    Public RunTime() As Long

    ''' <summary>
    ''' This is a single value shared by all channels, while ConnTimeoutCnt is its per-channel
    ''' array.
    ''' </summary>
    Public ConnTimeout As Long

    Public EnableRunConnect() As Boolean

    Public ConnTimeoutCnt() As Long

    Public DevConnectFlag() As Boolean

    Public DevPowerONFlag() As Boolean

    Public EnableRunTime() As Boolean

    Public RunPowerOnFlag() As Boolean

    Public PowerOnDelayTime() As Long

    Public PowerOnTimeoutCnt() As Long

    ''' <summary>
    ''' PowerOnTime and PowerOnTimeout are single Integer settings shared by every channel, unlike
    ''' the per-channel Long arrays PowerOnDelayTime and PowerOnTimeoutCnt. Assigning a Long above
    ''' 2,147,483,647 to either of them throws OverflowException.
    ''' </summary>
    Public PowerOnTime As Integer

    Public PowerOnTimeout As Integer

    Public preVal() As Long

    Public preCnt() As Long

    ''' <summary>
    ''' These four message strings are scalars, so they hold one exchange at a time for all
    ''' channels. Code that works through several channels has to finish with one exchange before
    ''' reusing them.
    ''' </summary>
    Public cmdMessage As String

    Public rxMessage As String

    Public cmpMessage As String

    Public tmpCmdMessage As String

    Public gpbInfo() As GroupBox

    Public btnRun() As Button

    Public txtBox() As TextBox

    Public txbMainSN() As TextBox

    Public txbCartSN() As TextBox

    Public txbStartTime() As TextBox

    Public txbEndTime() As TextBox

    Public txbShotCnt() As TextBox

    Public txtMainStartTemp() As TextBox

    Public txtCartStartTemp() As TextBox

    Public txtMainEndTemp() As TextBox

    Public txtCartEndTemp() As TextBox

    Public txbCmdWindow() As TextBox

    Public txbInfoBox() As TextBox

    Public lblEndRuntime() As Label

    Public chbAutoPowerOn() As CheckBox

    Public AutoPowerOnFlag() As Boolean

    Public FileSavePath() As String

    Private error_check() As Short

    ''' <summary>
    ''' dev_data and cart_data are single values, not per channel, so each holds only what the
    ''' channel that last wrote it left there.
    ''' </summary>
    Private dev_data As Double

    Private cart_data As Double

    Private dev_limit As Double

    Private cart_limit As Double

    ''' <summary>
    ''' before_dev and before_cart are Long while before_shot is Integer, so a value above
    ''' 2,147,483,647 fits the first two but overflows the third.
    ''' </summary>
    Private before_dev() As Long

    Private before_cart() As Long

    Private before_shot() As Integer

    ''' <summary>
    ''' The AG_ arrays are String, so dates and times are kept as text, not DateTime, and any
    ''' ordering or arithmetic on them needs parsing first.
    ''' </summary>
    Private AG_DATE() As String

    Private AG_StartTime() As String

    Private AG_Device_SN() As String

    Private AG_Cart_SN() As String

    Private AG_ERROR() As String


    Private components As System.ComponentModel.IContainer 'Component에 필요합니다.


End Class
