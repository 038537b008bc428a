Module Module1
    ''' <summary>
    ''' Milliseconds since system start, as a signed 32-bit value that wraps around.
    ''' </summary>
    Declare Function GetTickCount Lib "kernel32" () As Integer

End Module
