' Designer-generated partial of the main Windows form that declares its controls and a set of
' shared fields. The fields hold the command and reply text, the timer and timeout values, device
' and cartridge names, and firmware-download state. Most of these fields are Public, so any code
' holding the form instance can read or change them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these controls are declared WithEvents, methods with a Handles clause receive their
    ''' events, and assigning a new control to a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents txbFactoryDev As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents rdbDevLuxDev As RadioButton
    Friend WithEvents rdbDevProDev As RadioButton
    Friend WithEvents rdbDevLux As RadioButton
    Friend WithEvents rdbDevPro As RadioButton
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Button15 As Button
    Friend WithEvents Label28 As Label
    Friend WithEvents txbBarcode As TextBox
    ''' <summary>
    ''' NumericUpDown holds its Value as Decimal, so code reading these serial, year and month boxes
    ''' must convert the value to an integer type.
    ''' </summary>
    Friend WithEvents nudSN As NumericUpDown
    Friend WithEvents nudSNDev As NumericUpDown
    Friend WithEvents Button13 As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents txbBarcodeDev As TextBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Button7 As Button
    Friend WithEvents txbAuthBoxDev As TextBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents txbRunMode As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents txbErrCnt As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents lblRFCnt As Label
    Friend WithEvents txbDevInfoBox As TextBox
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents txbReadyTime As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents txbRuntime As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents tbcDevice As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Button14 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents nudYearDev As NumericUpDown
    Friend WithEvents nudMonthDev As NumericUpDown
    Friend WithEvents nudMonth As NumericUpDown
    Friend WithEvents nudYear As NumericUpDown
    Friend WithEvents txbRFCnt As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label23 As Label

    ' 전역
    Public cmdMessage As String             ' 송신 할 메시지 저장
    Public rxMessage As String              ' 수신 된 메시지 저장
    Public tmpCmdMessage As String

    ''' <summary>
    ''' Unlike the neighbouring fields, this flag is Private, so only code inside this class can set
    ''' or read it.
    ''' </summary>
    Private retErr As Boolean
    Public sysTimer As ULong

    ''' <summary>
    ''' The UL suffix makes this constant a ULong, matching sysTimer, so the two compare without a
    ''' conversion.
    ''' </summary>
    Const TIMEOUT As ULong = 5000UL
    Const cmdWaitTime As UInteger = 100

    ' 장비  기본정보
    Public DevTypeName As String            ' 디바이스 타입 이름
    Public DevModelName As String           ' 디바이스 모델 이름
    Public CartType As String               ' 카트 타입
    ' 디바이스 정보 그룹이 ON OFF
    Dim BoardColor, CartColor, AuthColor, ScsColor, ShotColor As Color

    ' FW 다운로드 관련 전역변수
    Public strFileName As String        ' 파일 이름
    ''' <summary>
    ''' The array is Nothing until a file is loaded into it, so code must check it before reading a
    ''' length.
    ''' </summary>
    Public fileReadData As Byte()     ' 버퍼 사이즈 만큼 프로그램에 할당.
    Public FWBoardName As String        ' FW 보드 이름
    ''' <summary>
    ''' If a buffer is split by PackSize, 2500 bytes need 3 packets: two full 1024-byte packets and
    ''' a final one of 452 bytes.
    ''' </summary>
    Const PackSize As Integer = 1024    ' 패킷 사이즈
    ''' <summary>
    ''' Starts as False, so a download runs unless this flag is set.
    ''' </summary>
    Public FWDownStop As Boolean
    Public setTimeout As Integer        ' 타임 아웃 시간 설정
    Public ErrorCnt As Integer       ' 일반 에러 카운터
    Public SCSErrorCnt As Integer
    Public RxCnt As Long        'RX 카운터

End Class
