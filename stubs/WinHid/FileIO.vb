' Stand-in for the Windows file API wrapper (kernel32 CreateFile) that USBHid calls; kernel32 is not
' to be had here. Only the members USBHid calls. CreateFile opens a device with a FileStream, so that
' the handle is one that Mono's FileStream can use, and keeps the device's path for Hid.
Imports System.IO
Imports System.Runtime.CompilerServices
Imports Microsoft.Win32.SafeHandles

Public Class FileIO
    Public Const GENERIC_READ As Integer = &H80000000
    Public Const GENERIC_WRITE As Integer = &H40000000
    Public Const FILE_SHARE_READ As Integer = 1
    Public Const FILE_SHARE_WRITE As Integer = 2
    Public Const OPEN_EXISTING As Integer = 3

    Private Shared ReadOnly paths As New ConditionalWeakTable(Of SafeFileHandle, String)

    Public Shared Function CreateFile(ByVal lpFileName As String, ByVal dwDesiredAccess As Integer, ByVal dwShareMode As Integer, ByVal lpSecurityAttributes As IntPtr, ByVal dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, ByVal hTemplateFile As Integer) As SafeFileHandle
        Try
            ' The handle reads and writes a pseudo-terminal of its own, joined to the device (HidLink).
            Dim link As New HidLink(lpFileName)
            Dim stream As New FileStream(link.OwnPath, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            ' The handle outlives this stream: the caller closes it.
            GC.SuppressFinalize(stream)
            link.Start()
            paths.Add(stream.SafeFileHandle, lpFileName)
            Return stream.SafeFileHandle
        Catch ex As Exception
            Return New SafeFileHandle(New IntPtr(-1), True)
        End Try
    End Function

    Friend Shared Function PathOf(ByVal h As SafeFileHandle) As String
        Dim path As String = Nothing
        paths.TryGetValue(h, path)
        Return path
    End Function
End Class
