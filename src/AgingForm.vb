' Declares the per-channel state for a ten-channel form. Each array field holds one slot per
' channel index, while scalar fields such as ConnTimeout, PowerOnTime and the message strings hold
' single values shared across all channels. The class is partial and designer-marked, so these
' declarations combine with the form's other partial definitions at compile time.
Imports System.Data.OleDb
Imports System.Threading


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AgingForm
    Inherits Form

    ''' <summary>
    ''' Ten channels, matching the control sets suffixed 1 to 10 below. The channel arrays in this
    ''' class are sized 0 to CNT_CH when the form is created, before Load runs.
    ''' </summary>
    Private Const CNT_CH As Integer = 10

    ''' <summary>
    ''' Each array declared with upper bound CNT_CH has CNT_CH + 1 = 11 elements, indices 0 through
    ''' 10.
    ''' </summary>
    Public RunTime(CNT_CH) As Long

    ''' <summary>
    ''' A single value with default 5, shared by all channels rather than kept per channel.
    ''' </summary>
    Public ConnTimeout As Long = 5

    Public EnableRunConnect(CNT_CH) As Boolean

    Public ConnTimeoutCnt(CNT_CH) As Long

    Public DevConnectFlag(CNT_CH) As Boolean

    Public DevPowerONFlag(CNT_CH) As Boolean

    Public EnableRunTime(CNT_CH) As Boolean

    Public RunPowerOnFlag(CNT_CH) As Boolean

    Public PowerOnDelayTime(CNT_CH) As Long

    Public PowerOnTimeoutCnt(CNT_CH) As Long

    ''' <summary>
    ''' Plain defaults of 10 and 5; nothing in these declarations ties them to a unit.
    ''' </summary>
    Public PowerOnTime As Integer = 10

    Public PowerOnTimeout As Integer = 5

    Public preVal(CNT_CH) As Long

    Public preCnt(CNT_CH) As Long

    Public cmdMessage As String

    Public rxMessage As String

    Public cmpMessage As String

    Public tmpCmdMessage As String

    ''' <summary>
    ''' Every element of these control arrays starts as Nothing and refers to a control only once
    ''' code assigns it.
    ''' </summary>
    Public gpbInfo(CNT_CH) As GroupBox

    Public btnRun(CNT_CH) As Button

    Public txtBox(CNT_CH) As TextBox

    Public txbMainSN(CNT_CH) As TextBox

    Public txbCartSN(CNT_CH) As TextBox

    Public txbStartTime(CNT_CH) As TextBox

    Public txbEndTime(CNT_CH) As TextBox

    Public txbShotCnt(CNT_CH) As TextBox

    Public txtMainStartTemp(CNT_CH) As TextBox

    Public txtCartStartTemp(CNT_CH) As TextBox

    Public txtMainEndTemp(CNT_CH) As TextBox

    Public txtCartEndTemp(CNT_CH) As TextBox

    Public txbCmdWindow(CNT_CH) As TextBox

    Public txbInfoBox(CNT_CH) As TextBox

    Public lblEndRuntime(CNT_CH) As Label

    Public chbAutoPowerOn(CNT_CH) As CheckBox

    Public AutoPowerOnFlag(CNT_CH) As Boolean

    Public FileSavePath(CNT_CH) As String

    ''' <summary>
    ''' The fields from here on are private, so only code in this class can read or change them.
    ''' </summary>
    Private error_check(CNT_CH) As Short

    ''' <summary>
    ''' Unlike the arrays around them, these four Doubles are single values shared across channels.
    ''' </summary>
    Private dev_data As Double

    Private cart_data As Double

    Private dev_limit As Double

    Private cart_limit As Double

    Private before_dev(CNT_CH) As Long

    Private before_cart(CNT_CH) As Long

    Private before_shot(CNT_CH) As Integer

    Private AG_DATE(CNT_CH) As String

    Private AG_StartTime(CNT_CH) As String

    Private AG_Device_SN(CNT_CH) As String

    Private AG_Cart_SN(CNT_CH) As String

    Private AG_ERROR(CNT_CH) As String


    ''' <summary>
    ''' Stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer 'Component에 필요합니다.


End Class
