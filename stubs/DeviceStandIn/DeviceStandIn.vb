' Stand-in for the device and the aging jig, which cannot be had here. It opens one end of a serial
' pty pair (230400 8N1) and answers the program's framed commands line by line from a state file of
' name=value lines, rewritten after each write:
'   [sbNAME]        -> [NAME VALUE], or [NAME fail] when NAME has no value
'   [sbNAME VALUE]  -> stores VALUE, [NAME success] (wrstconf stores what rdstconf reads)
'   [agenable CH,1] -> starts channel CH's stream of [agdata CH,SHOT,EXT,AMP,CT], one line a second,
'                      SHOT counting up from 0 and EXT, AMP, CT the state's ext, amp and ct;
'                      [agenable CH,0] stops it
'   [agtpmode CH,1] -> [agtpmode CH,1] one second later (the device powered on)
' Usage: mono DeviceStandIn.exe PORT STATEFILE
Module DeviceStandIn

    Private port As SerialPort
    Private statePath As String
    Private ReadOnly state As New Dictionary(Of String, String)
    Private ReadOnly shotCnt(10) As Integer
    Private ReadOnly streaming(10) As Boolean

    Sub Main(ByVal args As String())
        statePath = args(1)
        For Each line As String In File.ReadAllLines(statePath)
            If InStr(line, "=") > 0 Then state(Split(line, "=")(0)) = Mid(line, InStr(line, "=") + 1)
        Next

        port = New SerialPort(args(0), 230400, Parity.None, 8, StopBits.One)
        port.Open()
        Dim streamer As New Thread(AddressOf StreamAgingData) With {.IsBackground = True}
        streamer.Start()

        Do
            Dim line As String = port.ReadLine().Replace(vbCr, "").Trim()
            If line.StartsWith("[") And line.EndsWith("]") Then Answer(Mid(line, 2, Len(line) - 2))
        Loop
    End Sub

    Private Sub Answer(ByVal command As String)
        Dim name As String = Split(command, " ")(0)
        Dim value As String = If(InStr(command, " ") > 0, Mid(command, InStr(command, " ") + 1), Nothing)

        If name = "agenable" Then
            Dim ch As Integer = CInt(Split(value, ",")(0))
            SyncLock streaming
                shotCnt(ch) = 0
                streaming(ch) = Split(value, ",")(1) = "1"
            End SyncLock
        ElseIf name = "agtpmode" Then
            If Split(value, ",")(1) = "1" Then
                Dim ack As New Thread(Sub()
                                          Thread.Sleep(1000)
                                          Send("[agtpmode " & value & "]")
                                      End Sub) With {.IsBackground = True}
                ack.Start()
            End If
        ElseIf name.StartsWith("sb") Then
            name = Mid(name, 3)
            If value Is Nothing Then
                Dim stored As String = Nothing
                If state.TryGetValue(name, stored) AndAlso stored <> "" Then
                    Send("[" & name & " " & stored & "]")
                Else
                    Send("[" & name & " fail]")
                End If
            Else
                Dim lines As New List(Of String)
                SyncLock state
                    state(If(name = "wrstconf", "rdstconf", name)) = value
                    For Each pair In state
                        lines.Add(pair.Key & "=" & pair.Value)
                    Next
                End SyncLock
                File.WriteAllLines(statePath, lines)
                Send("[" & name & " success]")
            End If
        End If
    End Sub

    Private Sub StreamAgingData()
        Do
            Thread.Sleep(1000)
            For ch As Integer = 1 To 10
                SyncLock streaming
                    If streaming(ch) Then
                        Send("[agdata " & ch & "," & shotCnt(ch) & "," & Value("ext") & "," & Value("amp") & "," & Value("ct") & "]")
                        shotCnt(ch) += 1
                    End If
                End SyncLock
            Next
        Loop
    End Sub

    Private Function Value(ByVal name As String) As String
        Dim stored As String = Nothing
        SyncLock state
            If Not state.TryGetValue(name, stored) Then stored = "0"
        End SyncLock
        Return stored
    End Function

    Private Sub Send(ByVal message As String)
        SyncLock port
            port.WriteLine(message)
        End SyncLock
    End Sub

End Module
