Imports System.IO.Ports
Imports System.Reflection

''' <summary>
''' What the tests share: the ports tests/run prepares and a way to let the forms' timers run.
''' </summary>
Module Jig

    ''' <summary>The program's end of the pty pair whose other end the device stand-in serves.</summary>
    Public Const DevicePort As String = "/tmp/zt-app"
    ''' <summary>A pty pair nobody serves: the test itself answers on QuietPeer, or stays silent.</summary>
    Public Const QuietPort As String = "/tmp/zt-quiet"
    Public Const QuietPeer As String = "/tmp/zt-quiet-peer"

    ''' <summary>Shows the form and opens its port as a person would: pick it in the list, press 열기.</summary>
    Public Function Opened(Of T As Form)(ByVal form As T, ByVal port As String) As T
        form.Show()
        Dim combo As ComboBox = form.Controls.Find("cboComPort", True)(0)
        combo.Items.Add(port)
        combo.SelectedItem = port
        CType(form.Controls.Find("cmdSerial", True)(0), Button).PerformClick()
        Return form
    End Function

    ''' <summary>Lets the form's timers run until the condition holds or the seconds are over.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), ByVal seconds As Double) As Boolean
        Dim deadline As Date = Now.AddSeconds(seconds)
        Do Until condition() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    ''' <summary>Raises a control's mouse event (Click, DoubleClick) as the mouse does.</summary>
    Public Sub Raise(ByVal target As Control, ByVal eventName As String)
        GetType(Control).GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Sends one command to the device over the form's own port and returns the reply.</summary>
    Public Function Ask(ByVal port As SerialPort, ByVal command As String) As String
        port.WriteLine(command)
        port.ReadTimeout = 2000
        Return port.ReadLine()
    End Function

End Module
