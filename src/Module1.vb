Module Module1
    ''' <summary>
    ''' Milliseconds since system start, as a signed 32-bit value that wraps around.
    ''' </summary>
    Declare Function GetTickCount Lib "kernel32" () As Integer

    ''' <summary>
    ''' Runs MainForm, or AgingForm when the program is started with the argument "aging".
    ''' </summary>
    Sub Main(ByVal args As String())
        If args.Length > 0 AndAlso args(0) = "aging" Then
            Application.Run(New AgingForm())
        Else
            Application.Run(New MainForm())
        End If
    End Sub

End Module
