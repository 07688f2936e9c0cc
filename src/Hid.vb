Imports System.Runtime.InteropServices
Imports Microsoft.Win32.SafeHandles

''' <summary>
''' HID class calls (hid.dll) for the USB HID bridge: its attributes and report sizes.
''' </summary>
Public Class Hid

    <StructLayout(LayoutKind.Sequential)>
    Public Structure HIDD_ATTRIBUTES
        ''' <summary>
        ''' HidD_GetAttributes expects Size to hold the structure's byte size before the call: 12
        ''' with this sequential layout (4 + 3 × 2 bytes, padded to a multiple of 4).
        ''' </summary>
        Public Size As Integer
        Public VendorID As UShort
        Public ProductID As UShort
        Public VersionNumber As UShort
    End Structure

    <StructLayout(LayoutKind.Sequential)>
    Public Structure HIDP_CAPS
        ''' <summary>
        ''' HidP_GetCaps fills these fields by position from the native HIDP_CAPS, so their order,
        ''' their 16-bit widths and the 17-element Reserved block must stay as they are. Usage and
        ''' UsagePage are unsigned natively, so values from &amp;H8000 up read as negative here.
        ''' </summary>
        Public Usage As Short
        Public UsagePage As Short
        Public InputReportByteLength As Short
        Public OutputReportByteLength As Short
        Public FeatureReportByteLength As Short
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public Reserved() As Short
        Public NumberLinkCollectionNodes As Short
        Public NumberInputButtonCaps As Short
        Public NumberInputValueCaps As Short
        Public NumberInputDataIndices As Short
        Public NumberOutputButtonCaps As Short
        Public NumberOutputValueCaps As Short
        Public NumberOutputDataIndices As Short
        Public NumberFeatureButtonCaps As Short
        Public NumberFeatureValueCaps As Short
        Public NumberFeatureDataIndices As Short
    End Structure

    ''' <summary>
    ''' Filled in place by GetDeviceCapabilities; when no preparsed data can be had it keeps
    ''' whatever it held before, which is all zeros on a new Hid.
    ''' </summary>
    Public Capabilities As HIDP_CAPS

    <DllImport("hid.dll")>
    Public Shared Sub HidD_GetHidGuid(ByRef HidGuid As Guid)
    End Sub

    <DllImport("hid.dll", SetLastError:=True)>
    Public Shared Function HidD_GetAttributes(ByVal HidDeviceObject As SafeFileHandle, ByRef Attributes As HIDD_ATTRIBUTES) As Boolean
    End Function

    ''' <summary>
    ''' The preparsed data is a buffer owned by hid.dll, so each successful call must be paired with
    ''' HidD_FreePreparsedData, as GetDeviceCapabilities does right after HidP_GetCaps.
    ''' </summary>
    <DllImport("hid.dll", SetLastError:=True)>
    Private Shared Function HidD_GetPreparsedData(ByVal HidDeviceObject As SafeFileHandle, ByRef PreparsedData As IntPtr) As Boolean
    End Function

    <DllImport("hid.dll", SetLastError:=True)>
    Private Shared Function HidD_FreePreparsedData(ByVal PreparsedData As IntPtr) As Boolean
    End Function

    <DllImport("hid.dll", SetLastError:=True)>
    Private Shared Function HidP_GetCaps(ByVal PreparsedData As IntPtr, ByRef Capabilities As HIDP_CAPS) As Integer
    End Function

    ''' <summary>
    ''' Reads the device's report sizes into Capabilities and returns its top-level usage.
    ''' </summary>
    Public Function GetDeviceCapabilities(ByVal hidHandle As SafeFileHandle) As String
        Dim preparsedData As IntPtr
        If HidD_GetPreparsedData(hidHandle, preparsedData) Then
            HidP_GetCaps(preparsedData, Capabilities)
            HidD_FreePreparsedData(preparsedData)
        End If
        ' The string is built even when the read failed. Hex adds no leading zeros, so UsagePage 1
        ' with Usage 6 gives "Usage 16", while a negative Short prints as four hex digits.
        Return "Usage " & Hex(Capabilities.UsagePage) & Hex(Capabilities.Usage)
    End Function
End Class
