Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.

    Public cmpMessage As String = "SUCCESS"

    '보드명 관련 전역변수 정의
    Public BoardModelName As String = "" ' ex) DUSTANDB 
    Public BoardName As String = ""      ' ex) DUSTA
    Public BoardTypeName As String = "" ' ex) DUSta
    Public BoardRunMode As String = ""   ' 실행모드(SERIAL, RF, NB, 5G )

    '주어진 펌웨어 바이너리파일(*.BIN)을 읽어서 전체 바이트단위로 내용을 저장하기 위한 변수 (FW DownLoad용)
    Public FWDownBuf(1028) As Byte
    '시리얼통신에서 사용되는 타임아웃(Timeout) 관련 전역변수 정의
    Public DefaultTimeout As Integer = 1000 '시리얼 통신 DEFAULT TimeOut값 (단위:ms) - 1초

    Public CON_STATUS As String = "" '아두이노 보드 연결 상태값 (COM_OK / COM_NK)
    Public CART_STATUS As String = "" '아두이노 확장 카드 장착 상태값 (CART_OK / CART_NK)
    Public initStatusCheck As Boolean = True '최초실행시 상태값 체크 스위치 ( True-초기상태  False-중간루틴에서 상태변화)

    Public TXRX_CNT As Boolean = False       ' 시리얼_Tx Rx 명령 카운트

    ''' <summary>
    ''' Controls exist only after InitializeComponent runs, so it must stay first in the
    ''' constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so managed components
            ' must not be touched then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base Dispose still run if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
