' Part of the stand-in for the Windows HID API (see Hid.vb). On Windows, closing a HID handle ends a
' read that is pending on it. Under Mono a read on a pseudo-terminal goes on after its handle has
' closed, and it takes the next report, meant for the next handle. So each handle that CreateFile
' opens on a device reads and writes a pseudo-terminal of its own, which a thread here joins to the
' device's link. When the program closes the device, or opens it again, that pseudo-terminal is hung
' up, which ends the read as Windows does.
Imports System.Runtime.InteropServices
Imports System.Threading

Friend Class HidLink
    <StructLayout(LayoutKind.Sequential)> Private Structure PollFd
        Public Fd As Integer
        Public Events As Short
        Public Revents As Short
    End Structure

    <DllImport("libc", SetLastError:=True)> Private Shared Function open(path As String, flags As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Shared Function posix_openpt(flags As Integer) As Integer
    End Function
    <DllImport("libc")> Private Shared Function grantpt(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Shared Function unlockpt(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Shared Function ptsname(fd As Integer) As IntPtr
    End Function
    <DllImport("libc")> Private Shared Function tcgetattr(fd As Integer, t As Byte()) As Integer
    End Function
    <DllImport("libc")> Private Shared Sub cfmakeraw(t As Byte())
    End Sub
    <DllImport("libc")> Private Shared Function tcsetattr(fd As Integer, action As Integer, t As Byte()) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Shared Function poll(<[In], Out> fds As PollFd(), n As UIntPtr, timeout As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Shared Function read(fd As Integer, buf As Byte(), count As IntPtr) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Private Shared Function write(fd As Integer, buf As Byte(), count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Private Shared Function close(fd As Integer) As Integer
    End Function

    Private Const O_RDWR As Integer = 2, O_NOCTTY As Integer = &H100, POLLIN As Short = 1
    Private Shared ReadOnly gate As New Object
    Private Shared last As HidLink
    Private ReadOnly device As Integer, own As Integer
    Private ReadOnly ended As New ManualResetEvent(False)
    Private hungUp As Boolean
    ' The path of this handle's own pseudo-terminal, which CreateFile opens.
    Public ReadOnly OwnPath As String

    ' The last handle was closed before this one opens: it is hung up first.
    Public Sub New(devicePath As String)
        HangUpLast()
        device = open(devicePath, O_RDWR Or O_NOCTTY)
        If device < 0 Then Throw New IO.IOException("cannot open " & devicePath)
        own = posix_openpt(O_RDWR Or O_NOCTTY)
        If own < 0 OrElse grantpt(own) <> 0 OrElse unlockpt(own) <> 0 Then
            close(device)
            Throw New IO.IOException("no pseudo-terminal for " & devicePath)
        End If
        Dim t(255) As Byte
        tcgetattr(own, t) : cfmakeraw(t) : tcsetattr(own, 0, t)
        OwnPath = Marshal.PtrToStringAnsi(ptsname(own))
    End Sub

    ' Once the handle is open on OwnPath: reports go both ways until the link is hung up, the
    ' handle is closed with no read pending, or the device's link goes.
    Public Sub Start()
        SyncLock gate
            last = Me
        End SyncLock
        Dim pump As New Thread(AddressOf Pass) With {.IsBackground = True}
        pump.Start()
    End Sub

    ' USBHid's close of the device ends here (StopReceivingDeviceNotifications).
    Public Shared Sub HangUpLast()
        Dim link As HidLink
        SyncLock gate
            link = last
            last = Nothing
        End SyncLock
        If link Is Nothing Then Return
        link.hungUp = True
        link.ended.WaitOne()
    End Sub

    Private Sub Pass()
        Dim fds() As PollFd = {New PollFd With {.Fd = device, .Events = POLLIN}, New PollFd With {.Fd = own, .Events = POLLIN}}
        Dim buf(4095) As Byte
        Do Until hungUp
            If poll(fds, New UIntPtr(2), 20) <= 0 Then Continue Do
            ' A side that is readable, or hung up (read fails), is passed on to the other.
            For i = 0 To 1
                If fds(i).Revents <> 0 AndAlso Not Copy(fds(i).Fd, fds(1 - i).Fd, buf) Then Exit Do
            Next
        Loop
        ' Closing the master hangs up the handle's side: a read still pending there fails at once.
        close(own)
        close(device)
        ended.Set()
    End Sub

    Private Shared Function Copy(source As Integer, target As Integer, buf As Byte()) As Boolean
        Dim n = read(source, buf, New IntPtr(buf.Length)).ToInt32()
        If n <= 0 Then Return False
        write(target, buf, New IntPtr(n))
        Return True
    End Function
End Class
