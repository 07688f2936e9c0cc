' Sends four-byte commands framed between &HAA and &H55 and reads replies into the shared CommData
' buffer, picking the transport from the USB value. Values 1 to 8 other than 3 use the serial
' port, 3 uses a network stream from myclient, and any other value uses the HID handle through
' FileIO.WriteFile. Reads end by calling CommMess so the received bytes are processed, and every
' caught exception goes to HandleException, which shows a message and then calls FINDCOMM.
Option Explicit On
Imports System.IO.ports
Imports System.Runtime.InteropServices
Imports Microsoft.Win32.SafeHandles
Imports rs485.DeviceManagement
Imports System.IO
Imports System.Net.Sockets

Public Class USB_code
     Dim Count As Integer
     Dim DeviceFound As Boolean
     Dim DevicePathName(127) As String
     Dim GUIDString As String
     Dim HidGuid As Guid
     Dim LastDevice As Boolean

     Dim MemberIndex As Integer
     Dim MyProductID As Integer = &H5500
     Dim MyVendorID As Integer = &H4B4


     Dim Result As Integer
     Dim Security As FileIO.SECURITY_ATTRIBUTES

     Dim MyDebugging As Debugging = New Debugging
     Dim MyDeviceManagement1 As New DeviceManagement
     Dim MyDevicePathName As String
     Dim DeviceNotificationHandle As IntPtr

     Dim MyDeviceManagement As New DeviceManagement

     Friend hidHandle As SafeFileHandle
     Private hidUsage As String


     Private readHandle As SafeFileHandle
     Private writeHandle As SafeFileHandle
     Private exclusiveAccess As Boolean


 ''' <summary>
 ''' The HID branch further down is reached only when USB is 0 or lies outside 1 to 8.
 ''' </summary>
 Sub WriteData(ByVal b1 As Byte, ByVal b2 As Byte, ByVal b3 As Byte, ByVal b4 As Byte) 'send the comand
     Dim MySDW As Integer
         Dim NoS As Integer
         Dim verk As Long
         Dim SendBuffer2(8) As Byte
     Try
         ' Any USB value from 1 to 8 but 3 (the network) uses the serial port; when SerielH is
         ' False nothing is sent, but the method still returns here.
         If USB > 0 And USB < 9 And USB <> 3 Then
             If SerielH Then
                 SendByte(0) = &HAA
                 SendByte(1) = b1
                 SendByte(2) = b2
                 SendByte(3) = b3
                 SendByte(4) = b4
                 SendByte(5) = &H55
                 SerComm.Write(SendByte)
             End If
             Exit Sub
         End If
         If USB = 3 Then
             ' The whole SendByte array is written, not just the six frame bytes, so any extra
             ' elements it holds are sent too.
             Dim stream As NetworkStream = myclient(ProductCurrentIndex).GetStream()
             If stream.CanWrite And stream.CanRead Then
                 SendByte(0) = &HAA     'Set up the output report
                 SendByte(1) = b1
                 SendByte(2) = b2
                 SendByte(3) = b3
                 SendByte(4) = b4
                 SendByte(5) = &H55
                 stream.Write(SendByte, 0, SendByte.Length)
             End If
             Exit Sub
         End If

         ' With no device detected, FindTheHid is called and the method returns, so this command
         ' is dropped rather than sent after the search.
         If myDeviceDetected Then
             Form1.DefInstance.TB_CommInfo.Text = "USB OK "
         Else
             Form1.FindTheHid()
             Form1.DefInstance.TB_CommInfo.Text = "USB Not Found "
             Exit Sub
         End If
         MySDW = 0
         ' Byte 0 is report ID 0, and byte 1 holds 6, the count of framed bytes from &HAA to &H55
         ' in bytes 2 to 7. Byte 8 pads the report.
         SendBuffer2(0) = 0
         SendBuffer2(1) = 6
         SendBuffer2(2) = &HAA
         SendBuffer2(3) = b1
         SendBuffer2(4) = b2
         SendBuffer2(5) = b3
         SendBuffer2(6) = b4
         SendBuffer2(7) = &H55
         SendBuffer2(8) = 0
         ' UBound is 8, so NoS is 9 and the full report including padding is passed to WriteFile.
         NoS = UBound(SendBuffer2) + 1

         verk = (FileIO.WriteFile(hidHandle, SendBuffer2, NoS, MySDW, IntPtr.Zero))


     Catch ex As Exception
         HandleException("USB_code.WriteData", ex)
     End Try
 End Sub
     ''' <summary>
     ''' The caller's buffer is sent as is, with no &amp;HAA/&amp;H55 framing. There is no HID
     ''' branch, so for USB values outside 1 to 8 nothing is sent.
     ''' </summary>
     Sub WriteModbusData(ByVal buffer As Byte())
         Dim MySDW, NoS As Integer
         Dim verk As Long
         Dim SendBuffer2(8) As Byte
         Try
             If USB > 0 And USB < 9 And USB <> 3 Then
                 If SerielH Then
                     SerComm.Write(buffer)
                 End If
                 Exit Sub
             End If
             If USB = 3 Then
                 Dim stream As NetworkStream = myclient(ProductCurrentIndex).GetStream()
                 If stream.CanWrite And stream.CanRead Then
                     stream.Write(buffer, 0, buffer.Length)
                 End If
                 Exit Sub
             End If

         Catch ex As Exception
             HandleException("USB_code.WriteModbusData", ex)
         End Try
     End Sub
     Sub ReadData() ' get data
         Dim i As Long
         Dim RxDATA As Byte
         Dim CommRX(0 To 255) As Byte
         Dim n As Integer
         Dim verk As Long
         Dim NoB As Integer
         ' Every read path but the network one needs the serial port open.
         If Not SerComm.IsOpen And USB <> 3 Then Exit Sub
         Try
             If USB > 0 And USB < 9 And USB <> 3 Then
                 ' CommMess still runs when the serial handle is off, so data already in CommData
                 ' is processed.
                 If Not SerielH Then CommMess() : Exit Sub
                 ' Each pass stores SerData at CommPoint. Masking with &HFF wraps the index from
                 ' 255 back to 0, so CommData is used as a 256-entry ring and old bytes are
                 ' overwritten.
                 While SerComm.Read(1) > 0
                     CommData(CommPoint) = SerData
                     CommPoint += 1
                     CommPoint = CommPoint And &HFF
                 End While
                 CommMess()
                 Exit Sub
             End If
             If USB = 3 Then

                 Dim stream As NetworkStream = myclient(ProductCurrentIndex).GetStream()
                 ' Network data that has arrived is written from index 0 of CommData and CommPoint
                 ' is not moved, so each read replaces earlier bytes instead of appending.
                 If stream.DataAvailable Then stream.Read(CommData, 0, CommData.Length)
                 CommMess()
                 Exit Sub
             End If
         Catch ex As Exception

             HandleException("USB_code.Readdata " & USB & ".", ex)
         End Try

     End Sub
     ''' <summary>
     ''' LoopX starts at 0 and nothing here assigns it, so ReadData is called over and over. Because
     ''' ReadData catches its own exceptions, they do not end this loop.
     ''' </summary>
     Sub ReadData1()
         Dim LoopX As Byte
         Do
             ReadData()
         Loop Until LoopX > 0
     End Sub
     ''' <summary>
     ''' It is Shared, so any module can report through it. The message gives the caller's module
     ''' name and the failing method from e.TargetSite.
     ''' </summary>
     Public Shared Sub HandleException(ByVal moduleName As String, ByVal e As Exception)

         Try

             Dim errorMessage As String
             Dim errorTitle As String

             errorMessage = "Exception: " & e.Message & vbNewLine & "Module: " & moduleName & vbNewLine & "Method: " & e.TargetSite.Name
             errorTitle = "Unexpected Exception"

             'An error in this routine may crash the program or cause unpredictable results.
             MessageBox.Show(errorMessage, errorTitle, MessageBoxButtons.OK)
             ' MessageBox.Show is modal, so FINDCOMM runs only after the user closes the message.
             FINDCOMM()
         Finally

         End Try
     End Sub
 End Class
