Imports System.IO.Ports
Imports System.Runtime.InteropServices

''' <summary>
''' The link to the sensors: the serial port or the USB HID bridge, and Modbus RTU framing.
''' </summary>
Partial Public Class Form1

    ''' <summary>
    ''' Opens the link that USB selects: 0 the USB HID bridge, else the serial port CB_Commport
    ''' item commport at the CB_BaudRate, CB_Parity and CB_Stopbit items BDRate, parity and stopbit.
    ''' </summary>
    Public Sub usbcomm()
        SerielH = False
        If USB = 0 Then
            SerComm.Close()
            FindTheHid()
            Exit Sub
        End If
        Try
            Dim portName As String = CStr(CB_Commport.Items(commport))
            SerComm.Open(portName, CInt(CB_BaudRate.Items(BDRate)), CType(parity, Parity), If(stopbit = 1, StopBits.Two, StopBits.One))
            SerielH = True
            TB_CommInfo.Text = portName & " " & CStr(CB_BaudRate.Items(BDRate)) & " open"
        Catch ex As Exception
            TB_CommInfo.Text = "Comm port not open: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Sends a Modbus request: function func for count registers from register reg of the sensor
    ''' at address addr.
    ''' </summary>
    Public Sub SendMod(ByVal addr As Integer, ByVal func As Integer, ByVal reg As Integer, ByVal count As Integer)
        ModHeader(addr, func, reg, count)
        CommNoRec = 0
        SendFrame(6)
    End Sub

    ''' <summary>
    ''' The first six bytes of a request: address, function, register and count, high byte first.
    ''' </summary>
    Private Sub ModHeader(ByVal addr As Integer, ByVal func As Integer, ByVal reg As Integer, ByVal count As Integer)
        mods(0) = CByte(addr)
        mods(1) = CByte(func)
        mods(2) = CByte(reg \ 256)
        mods(3) = CByte(reg And 255)
        mods(4) = CByte(count \ 256)
        mods(5) = CByte(count And 255)
    End Sub

    ''' <summary>
    ''' Writes value to one holding register (function 6); the reply echoes the request.
    ''' </summary>
    Public Sub SendSingle(ByVal addr As Integer, ByVal reg As Integer, ByVal value As Integer, ByVal text As String)
        SendMod(addr, 6, reg, value And &HFFFF)
        CommNoRec = 3
        lstResults.Items.Add("Write " & addr & ":" & reg & " = " & value & " " & text)
    End Sub

    ''' <summary>
    ''' Writes count holding registers from register reg with function func (16): sensor 1's
    ''' readings of the same input registers, as the last poll left them.
    ''' </summary>
    Public Sub writemod(ByVal addr As Integer, ByVal func As Integer, ByVal reg As Integer, ByVal count As Integer)
        Dim i As Integer
        ModHeader(addr, func, reg, count)
        mods(6) = CByte(count * 2)
        For i = 0 To count - 1
            mods(7 + i * 2) = CByte((InputRegValues(1, reg + i) >> 8) And 255)
            mods(8 + i * 2) = CByte(InputRegValues(1, reg + i) And 255)
        Next
        CommNoRec = 3
        SendFrame(7 + count * 2)
    End Sub

    ''' <summary>
    ''' Adds the CRC to the length bytes of mods, takes in what has arrived before it (such as a
    ''' late echo), starts a new reply and sends the frame.
    ''' </summary>
    Private Sub SendFrame(ByVal length As Integer)
        Dim crc As Long = CRC16A(mods, length)
        mods(length) = CByte(crc And 255)
        mods(length + 1) = CByte(crc \ 256)
        Dim frame(length + 1) As Byte
        Array.Copy(mods, frame, length + 2)
        If USB > 0 Then UsbM.ReadData()
        Array.Clear(CommData, 0, CommData.Length)
        CommPoint = 0
        CommShown = 0
        If USB = 0 Then
            communication(frame)
        Else
            UsbM.WriteModbusData(frame)
        End If
    End Sub

    ''' <summary>
    ''' Puts the reply to the last request into modre. The HID bridge reads it there itself.
    ''' </summary>
    Public Sub GetModData()
        If USB > 0 Then Array.Copy(CommData, modre, CommData.Length)
    End Sub

    ''' <summary>
    ''' Waits ms milliseconds, reading the reply as it comes in and keeping the form live.
    ''' </summary>
    Public Sub DelayMilSec(ByVal ms As Integer)
        Dim endtime As Integer = GetTickCount() + ms
        Do
            If USB > 0 Then UsbM.ReadData()
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While GetTickCount() < endtime
    End Sub

    ''' <summary>
    ''' Waits ms milliseconds keeping the form live, without reading.
    ''' </summary>
    Public Sub DelayMilSecNc(ByVal ms As Integer)
        Dim endtime As Integer = GetTickCount() + ms
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While GetTickCount() < endtime
    End Sub

    '*********************************************************************
    ' USB HID bridge
    '*********************************************************************

    ''' <summary>
    ''' Finds the bridge by txtVendorID and txtProductID among the HID devices and opens its
    ''' handles; sets myDeviceDetected.
    ''' </summary>
    Public Sub FindTheHid()
        Dim devicePathName(127) As String
        Dim hidGuid As Guid
        Dim attributes As New Hid.HIDD_ATTRIBUTES
        Dim share As Integer = FileIO.FILE_SHARE_READ Or FileIO.FILE_SHARE_WRITE

        CloseCommunications()
        If tmrReadTimeout Is Nothing Then
            tmrReadTimeout = New Timers.Timer(5000)
            AddHandler tmrReadTimeout.Elapsed, AddressOf OnReadTimeout
            ' Nothing in the program starts continuous collection: its handler is attached and
            ' the timer is never started.
            tmrContinuousDataCollect = New Timers.Timer(1000)
            AddHandler tmrContinuousDataCollect.Elapsed, AddressOf OnDataCollect
        End If
        Try
            MyDebugging = New Debugging
            MyDeviceManagement = New DeviceManagement
            MyHid = New Hid
            Hid.HidD_GetHidGuid(hidGuid)
            If MyDeviceManagement.FindDeviceFromGuid(hidGuid, devicePathName) Then
                Dim vendor As Integer = Convert.ToInt32(txtVendorID.Text, 16)
                Dim product As Integer = Convert.ToInt32(txtProductID.Text, 16)
                For Each path As String In devicePathName
                    If path Is Nothing Then Exit For
                    hidHandle = FileIO.CreateFile(path, 0, share, IntPtr.Zero, FileIO.OPEN_EXISTING, 0, 0)
                    If Not hidHandle.IsInvalid Then
                        attributes.Size = Marshal.SizeOf(attributes)
                        If Hid.HidD_GetAttributes(hidHandle, attributes) AndAlso attributes.VendorID = vendor AndAlso attributes.ProductID = product Then
                            myDevicePathName = path
                            myDeviceDetected = True
                            Exit For
                        End If
                        hidHandle.Close()
                    End If
                Next
            End If
            If myDeviceDetected Then
                hidUsage = MyHid.GetDeviceCapabilities(hidHandle)
                readHandle = FileIO.CreateFile(myDevicePathName, FileIO.GENERIC_READ, share, IntPtr.Zero, FileIO.OPEN_EXISTING, 0, 0)
                writeHandle = FileIO.CreateFile(myDevicePathName, FileIO.GENERIC_WRITE, share, IntPtr.Zero, FileIO.OPEN_EXISTING, 0, 0)
                UsbM.hidHandle = writeHandle
                TB_CommInfo.Text = "USB OK " & hidUsage
            Else
                TB_CommInfo.Text = "USB Not Found"
            End If
        Catch ex As Exception
            myDeviceDetected = False
            TB_CommInfo.Text = "USB Not Found"
            MyMarshalToForm("AddItemToListBox", "USB HID: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends buffer to the bridge as an output report and reads the reply report into modre,
    ''' which holds no reply when none comes.
    ''' </summary>
    Private Sub communication(ByVal buffer() As Byte)
        Dim n As Integer
        Array.Clear(modre, 0, modre.Length)
        If Not myDeviceDetected Then FindTheHid()
        If Not myDeviceDetected Then Exit Sub
        ' The first byte of each report is the report ID, 0 for this device.
        Dim report(MyHid.Capabilities.OutputReportByteLength - 1) As Byte
        Dim reply(MyHid.Capabilities.InputReportByteLength - 1) As Byte
        Array.Copy(buffer, 0, report, 1, Math.Min(buffer.Length, report.Length - 1))
        transferInProgress = True
        Try
            FileIO.WriteFile(writeHandle, report, report.Length, n, IntPtr.Zero)
            tmrReadTimeout.Start()
            If FileIO.ReadFile(readHandle, reply, reply.Length, n, IntPtr.Zero) AndAlso n > 1 Then
                Array.Copy(reply, 1, modre, 0, Math.Min(n - 1, modre.Length))
            End If
            tmrReadTimeout.Stop()
        Catch ex As Exception
            DisplayException(Name, ex)
        Finally
            transferInProgress = False
        End Try
    End Sub

    ''' <summary>
    ''' Closes the bridge's handles.
    ''' </summary>
    Private Sub CloseCommunications()
        For Each handle As Microsoft.Win32.SafeHandles.SafeFileHandle In {hidHandle, readHandle, writeHandle}
            If handle IsNot Nothing AndAlso Not handle.IsInvalid Then handle.Close()
        Next
        myDeviceDetected = False
    End Sub

    ''' <summary>
    ''' Carries out action on the UI thread: AddItemToListBox, EnableCmdOnce (the Send button) or
    ''' ScrollToBottomOfListBox.
    ''' </summary>
    Private Sub MyMarshalToForm(ByVal action As String, ByVal textToDisplay As String)
        If InvokeRequired Then
            BeginInvoke(New Action(Of String, String)(AddressOf MyMarshalToForm), action, textToDisplay)
            Exit Sub
        End If
        Select Case action
            Case "AddItemToListBox"
                lstResults.Items.Add(textToDisplay)
            Case "EnableCmdOnce"
                Send.Enabled = True
            Case "ScrollToBottomOfListBox"
                If lstResults.Items.Count > 0 Then lstResults.TopIndex = lstResults.Items.Count - 1
        End Select
    End Sub

    Private Sub DisplayException(ByVal moduleName As String, ByVal e As Exception)
        MessageBox.Show("Exception: " & e.Message & vbCrLf & "Module: " & moduleName & vbCrLf & "Method: " & e.TargetSite?.Name, "Unexpected Exception", MessageBoxButtons.OK)
    End Sub
End Class
