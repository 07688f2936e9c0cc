Imports System.Runtime.InteropServices
Imports Microsoft.Win32.SafeHandles

''' <summary>
''' Windows file API calls that open and use the USB HID bridge (kernel32).
''' </summary>
Public NotInheritable Class FileIO

    ''' <summary>
    ''' The hex literal is the access bit pattern; as an Integer it is negative, which CreateFile
    ''' still receives unchanged.
    ''' </summary>
    Public Const GENERIC_READ As Integer = &H80000000
    Public Const GENERIC_WRITE As Integer = &H40000000
    ''' <summary>
    ''' Form1 opens up to three handles to one device path, so each open must share both read and
    ''' write.
    ''' </summary>
    Public Const FILE_SHARE_READ As Integer = 1
    Public Const FILE_SHARE_WRITE As Integer = 2
    ''' <summary>
    ''' The call fails rather than creating a file when the path does not exist.
    ''' </summary>
    Public Const OPEN_EXISTING As Integer = 3

    <StructLayout(LayoutKind.Sequential)>
    Public Structure SECURITY_ATTRIBUTES
        Public nLength As Integer
        Public lpSecurityDescriptor As IntPtr
        Public bInheritHandle As Integer
    End Structure

    ''' <summary>
    ''' A failed open returns a handle whose IsInvalid is True, which callers test before use.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True, CharSet:=CharSet.Auto)>
    Public Shared Function CreateFile(ByVal lpFileName As String, ByVal dwDesiredAccess As Integer, ByVal dwShareMode As Integer, ByVal lpSecurityAttributes As IntPtr, ByVal dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, ByVal hTemplateFile As Integer) As SafeFileHandle
    End Function

    ''' <summary>
    ''' lpOverlapped is IntPtr.Zero, so the write completes synchronously.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True)>
    Public Shared Function WriteFile(ByVal hFile As SafeFileHandle, ByVal lpBuffer() As Byte, ByVal nNumberOfBytesToWrite As Integer, ByRef lpNumberOfBytesWritten As Integer, ByVal lpOverlapped As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' With no overlapped structure this call blocks until a report arrives.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True)>
    Public Shared Function ReadFile(ByVal hFile As SafeFileHandle, <Out()> ByVal lpBuffer() As Byte, ByVal nNumberOfBytesToRead As Integer, ByRef lpNumberOfBytesRead As Integer, ByVal lpOverlapped As IntPtr) As Boolean
    End Function
End Class
