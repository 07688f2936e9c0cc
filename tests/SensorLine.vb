Imports System.IO

''' <summary>
''' A serial line for tests: a socat pty pair whose near end is a /dev/ttyUSB link that the
''' program lists and opens. The far end is served by the sensor stand-in, or read by the test.
''' </summary>
Public Class SensorLine
    Implements IDisposable

    Public ReadOnly PortName As String
    Public ReadOnly FarEnd As String
    Public ReadOnly RegisterFile As String
    Private ReadOnly processes As New List(Of Process)
    Private Shared ReadOnly StandIn As String = Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", "stubs", "ModbusSensor", "bin", "Debug", "net48", "ModbusSensor.exe")

    ''' <summary>
    ''' Makes the line /dev/ttyUSB{number}; with registers, the stand-in answers on it from them.
    ''' </summary>
    Public Sub New(ByVal number As Integer, Optional ByVal registers As String = Nothing)
        PortName = "/dev/ttyUSB" & number
        FarEnd = Path.Combine(Path.GetTempPath(), "rs485-far" & number)
        RemoveLinks()
        Start("socat", "pty,raw,echo=0,link=" & PortName & " pty,raw,echo=0,link=" & FarEnd)
        Dim deadline = Date.Now.AddSeconds(10)
        Do Until File.Exists(PortName) AndAlso File.Exists(FarEnd) OrElse Date.Now > deadline
            Thread.Sleep(50)
        Loop
        If registers IsNot Nothing Then
            RegisterFile = Path.GetTempFileName()
            File.WriteAllText(RegisterFile, registers)
            Start("mono", """" & StandIn & """ " & FarEnd & " " & RegisterFile)
            Thread.Sleep(1000)
        End If
    End Sub

    Private Sub Start(ByVal program As String, ByVal arguments As String)
        Dim info As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        ' The stand-ins don't need the shim that the test host runs with.
        info.EnvironmentVariables.Remove("LD_PRELOAD")
        processes.Add(Process.Start(info))
    End Sub

    ''' <summary>
    ''' Lists the serial ports into CB_Commport as the program does (FINDCOMM) and opens this
    ''' line at 9600 baud, no parity, one stop bit; the communication settings show the same, so
    ''' START Communication opens it again.
    ''' </summary>
    Public Sub OpenInProgram()
        Dim form = Form1.DefInstance
        USB = 1
        BDRate = 1
        parity = 0
        stopbit = 0
        FINDCOMM()
        commport = form.CB_Commport.Items.IndexOf(PortName)
        form.CB_Commport.SelectedIndex = commport
        form.CB_BaudRate.SelectedIndex = BDRate
        form.CB_Parity.SelectedIndex = parity
        form.CB_Stopbit.SelectedIndex = stopbit
        form.CBX_USB.Checked = False
        form.usbcomm()
        Assert.That(SerielH, [Is].True, form.TB_CommInfo.Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SerComm.Close()
        SerielH = False
        For Each p In processes
            If Not p.HasExited Then p.Kill()
            p.WaitForExit()
        Next
        If RegisterFile IsNot Nothing Then File.Delete(RegisterFile)
        RemoveLinks()
    End Sub

    ''' <summary>
    ''' socat leaves its links behind when it is killed.
    ''' </summary>
    Private Sub RemoveLinks()
        File.Delete(PortName)
        File.Delete(FarEnd)
    End Sub
End Class
