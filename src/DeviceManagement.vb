Imports System.Runtime.InteropServices

''' <summary>
''' Finds the devices of a device interface class through the Windows SetupAPI.
''' </summary>
Public Class DeviceManagement

    ''' <summary>
    ''' DIGCF_PRESENT limits the list to devices attached now, and DIGCF_DEVICEINTERFACE makes the
    ''' GUID a device interface class rather than a setup class, which is what HidD_GetHidGuid
    ''' returns.
    ''' </summary>
    Private Const DIGCF_PRESENT As Integer = 2
    Private Const DIGCF_DEVICEINTERFACE As Integer = &H10

    ''' <summary>
    ''' cbSize must equal the marshalled size of this structure before SetupDiEnumDeviceInterfaces
    ''' is called, so it is set once before the loop.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Private Structure SP_DEVICE_INTERFACE_DATA
        Public cbSize As Integer
        Public InterfaceClassGuid As Guid
        Public Flags As Integer
        Public Reserved As IntPtr
    End Structure

    <DllImport("setupapi.dll", SetLastError:=True, CharSet:=CharSet.Auto)>
    Private Shared Function SetupDiGetClassDevs(ByRef ClassGuid As Guid, ByVal Enumerator As IntPtr, ByVal hwndParent As IntPtr, ByVal Flags As Integer) As IntPtr
    End Function

    <DllImport("setupapi.dll", SetLastError:=True)>
    Private Shared Function SetupDiEnumDeviceInterfaces(ByVal DeviceInfoSet As IntPtr, ByVal DeviceInfoData As IntPtr, ByRef InterfaceClassGuid As Guid, ByVal MemberIndex As Integer, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA) As Boolean
    End Function

    <DllImport("setupapi.dll", SetLastError:=True, CharSet:=CharSet.Auto)>
    Private Shared Function SetupDiGetDeviceInterfaceDetail(ByVal DeviceInfoSet As IntPtr, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA, ByVal DeviceInterfaceDetailData As IntPtr, ByVal DeviceInterfaceDetailDataSize As Integer, ByRef RequiredSize As Integer, ByVal DeviceInfoData As IntPtr) As Boolean
    End Function

    <DllImport("setupapi.dll", SetLastError:=True)>
    Private Shared Function SetupDiDestroyDeviceInfoList(ByVal DeviceInfoSet As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' Fills devicePathName with the path of each present device of the interface class
    ''' myGuid; returns True when it found one.
    ''' </summary>
    Public Function FindDeviceFromGuid(ByVal myGuid As Guid, ByRef devicePathName() As String) As Boolean
        Dim deviceFound As Boolean
        Dim memberIndex As Integer
        Dim interfaceData As New SP_DEVICE_INTERFACE_DATA
        ' The Finally below destroys this set on every path out, including an exception in the
        ' loop.
        Dim deviceInfoSet As IntPtr = SetupDiGetClassDevs(myGuid, IntPtr.Zero, IntPtr.Zero, DIGCF_PRESENT Or DIGCF_DEVICEINTERFACE)
        Try
            interfaceData.cbSize = Marshal.SizeOf(interfaceData)
            ' The loop ends at the first index the enumeration rejects or when the array is full,
            ' so a 128-slot array keeps at most 128 paths; a slot stays Nothing when its detail
            ' call fails.
            Do While memberIndex <= devicePathName.GetUpperBound(0) AndAlso SetupDiEnumDeviceInterfaces(deviceInfoSet, IntPtr.Zero, myGuid, memberIndex, interfaceData)
                Dim bufferSize As Integer
                ' This first call passes no buffer and only reports the needed size in bufferSize;
                ' its False result is expected and ignored.
                SetupDiGetDeviceInterfaceDetail(deviceInfoSet, interfaceData, IntPtr.Zero, 0, bufferSize, IntPtr.Zero)
                Dim detail As IntPtr = Marshal.AllocHGlobal(bufferSize)
                Try
                    ' cbSize of SP_DEVICE_INTERFACE_DETAIL_DATA: 8 on 64-bit, 4 + the character size on 32-bit.
                    Marshal.WriteInt32(detail, If(IntPtr.Size = 4, 4 + Marshal.SystemDefaultCharSize, 8))
                    If SetupDiGetDeviceInterfaceDetail(deviceInfoSet, interfaceData, detail, bufferSize, bufferSize, IntPtr.Zero) Then
                        ' The path text starts right after the 4-byte cbSize field of the detail
                        ' structure.
                        devicePathName(memberIndex) = Marshal.PtrToStringAuto(detail + 4)
                        deviceFound = True
                    End If
                Finally
                    ' Freeing in Finally releases each buffer even if reading the string throws.
                    Marshal.FreeHGlobal(detail)
                End Try
                memberIndex += 1
            Loop
        Finally
            SetupDiDestroyDeviceInfoList(deviceInfoSet)
        End Try
        ' True when at least one path was read, even if later slots failed.
        Return deviceFound
    End Function
End Class
