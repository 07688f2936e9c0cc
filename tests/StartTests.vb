''' <summary>
''' The program's start: the entry point the compiler writes for Form1 opens the main window.
''' </summary>
<TestFixture>
Public Class StartTests

    <Test>
    Public Sub StartOpensTheMainWindowAsDefInstance()
        Dim shown As Form1 = Nothing
        Dim failure As Exception = Nothing
        ' The entry point does not return while the window is open, so it runs on its own thread,
        ' which WinForms needs in STA.
        Dim ui As New Thread(Sub()
                                 Try
                                     Dim entry = GetType(rs485.Form1).Assembly.EntryPoint
                                     ' Main may be declared with or without a string array, so an
                                     ' empty array is passed only when it takes one.
                                     entry.Invoke(Nothing, If(entry.GetParameters().Length = 0, Nothing, New Object() {New String() {}}))
                                 Catch ex As Exception
                                     failure = ex
                                 End Try
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ' As a background thread it cannot keep the test process alive if the window never closes.
        ui.IsBackground = True
        ui.Start()
        Dim deadline = Date.Now.AddSeconds(60)
        ' Checks every 200 ms for a visible Form1 until one appears, the thread fails or 60
        ' seconds pass.
        Do While shown Is Nothing AndAlso failure Is Nothing AndAlso Date.Now < deadline
            Thread.Sleep(200)
            shown = Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(f) f.Visible)
        Loop
        Assert.That(shown, [Is].Not.Null, "the main window did not open: " & Convert.ToString(failure))
        ' The program runs on its window's thread, where the default instance lives.
        Assert.That(shown.Invoke(New Func(Of Form1)(Function() Form1.DefInstance)), [Is].SameAs(shown))
        Assert.That(shown.DGV_InputReg.Parent, [Is].Not.Null)
        ' Close must run on the window's own thread; closing it lets the entry point return, which
        ' the Join waits for.
        shown.Invoke(New MethodInvoker(AddressOf shown.Close))
        Assert.That(ui.Join(30000), [Is].True, "the main window did not close")
    End Sub
End Class
