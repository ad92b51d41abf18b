' Stand-in for the DSP speaker processor (a test host, not the real device): its links. USB HID and
' serial are pseudo-terminals whose slave ends are linked where the program looks for them (the HID
' folder, /dev/ttyUSB0); WiFi is TCP on 127.0.0.1. Also the control port that tests talk to.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Runtime.InteropServices
Imports System.Threading

Public Class Link
    Public Name As String, Q As New Queue(Of Frame), Up As Boolean
    Public Writer As Action(Of Byte())
    Private ReadOnly writeGate As New Object

    ' USB: 65-byte report with report ID 0. Serial: frame ending in CR LF. TCP: frame without.
    Public Sub Send(f As Frame)
        Dim b As New List(Of Byte)
        If Name = "usb" Then b.Add(0)
        b.AddRange({CByte(f.Id), CByte(f.Addr >> 8), CByte(f.Addr And &HFF), f.Cmd, CByte(f.Vals.Length)})
        For Each v In f.Vals
            b.AddRange(BitConverter.GetBytes(v))
        Next
        If Name = "serial" Then b.AddRange({13, 10})
        If Name = "usb" Then b.AddRange(New Byte(64 - b.Count) {})
        SyncLock writeGate
            Writer(b.ToArray())
        End SyncLock
        Log("TX", Name, f)
    End Sub

    ' Takes the complete frames off the front of acc.
    Public Function TakeFrames(acc As List(Of Byte)) As List(Of Frame)
        Dim frames As New List(Of Frame)
        Do
            Dim o As Integer, size As Integer
            If Name = "usb" Then
                o = 1 : size = 65
            Else
                o = 0 : size = If(acc.Count >= 5, 5 + 4 * acc(4) + 2, Integer.MaxValue)
            End If
            If acc.Count < size Then Exit Do
            If Name <> "usb" AndAlso (acc(size - 2) <> 13 OrElse acc(size - 1) <> 10) Then
                acc.RemoveAt(0) ' out of step: resynchronise
                Continue Do
            End If
            Dim r = acc.GetRange(0, size).ToArray()
            acc.RemoveRange(0, size)
            Dim n = Math.Min(CInt(r(o + 4)), (size - o - 5) \ 4)
            Dim vals(n - 1) As Single
            For j = 0 To n - 1
                vals(j) = BitConverter.ToSingle(r, o + 5 + 4 * j)
            Next
            frames.Add(New Frame(r(o), r(o + 1) * 256 + r(o + 2), r(o + 3), vals))
        Loop
        Return frames
    End Function

    ' One frame from the program. USB answers every report with exactly one report (the head of
    ' the queue, else a plain acknowledgement). Serial also sends one queued frame per frame
    ' received, TCP all of them; neither answers an ID it does not serve.
    Public Sub Receive(f As Frame)
        Log("RX", Name, f)
        Dim replies As New List(Of Frame)
        SyncLock Gate
            If Handle(f, Q) IsNot Nothing AndAlso Q.Count > 0 Then
                If Name = "tcp" Then replies.AddRange(Q) : Q.Clear() Else replies.Add(Q.Dequeue())
            End If
        End SyncLock
        If Name = "usb" AndAlso replies.Count = 0 Then replies.Add(New Frame(f.Id, f.Addr, f.Cmd))
        For Each r In replies
            Send(r)
        Next
    End Sub
End Class

Public Module Links
    <DllImport("libc", SetLastError:=True)> Private Function posix_openpt(flags As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function grantpt(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function unlockpt(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function ptsname(fd As Integer) As IntPtr
    End Function
    <DllImport("libc")> Private Function tcgetattr(fd As Integer, t As Byte()) As Integer
    End Function
    <DllImport("libc")> Private Sub cfmakeraw(t As Byte())
    End Sub
    <DllImport("libc")> Private Function tcsetattr(fd As Integer, action As Integer, t As Byte()) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function read(fd As Integer, buf As Byte(), count As IntPtr) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function write(fd As Integer, buf As Byte(), count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Private Function symlink(target As String, linkPath As String) As Integer
    End Function
    <DllImport("libc")> Private Function readlink(linkPath As String, buf As Byte(), size As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Private Function unlink(linkPath As String) As Integer
    End Function

    Private ReadOnly AllLinks As New List(Of Link)
    Private tcpSocket As Socket

    Public Sub Start(serialPath As String, tcpPort As Integer, controlPort As Integer)
        Dim hidDir = Environment.GetEnvironmentVariable("ZALNOTRO_HID_DIR")
        If String.IsNullOrEmpty(hidDir) Then hidDir = "/tmp/zalnotro/hid"
        StartPty(New Link With {.Name = "usb"}, Path.Combine(hidDir, "0483-5750-65"))
        StartPty(New Link With {.Name = "serial"}, serialPath)

        Dim tcp As New Link With {.Name = "tcp"}
        tcp.Writer = Sub(b) tcpSocket.Send(b)
        AllLinks.Add(tcp)
        Dim tcpListener As New TcpListener(IPAddress.Loopback, tcpPort)
        tcpListener.Start()
        Background(Sub() TcpLoop(tcp, tcpListener))

        Dim control As New TcpListener(IPAddress.Loopback, controlPort)
        control.Start()
        Background(Sub()
                       Do
                           Dim c = control.AcceptTcpClient()
                           Background(Sub() ControlClient(c))
                       Loop
                   End Sub)
    End Sub

    Private Sub Background(work As ThreadStart)
        Dim t As New Thread(work) With {.IsBackground = True}
        t.Start()
    End Sub

    ' A raw pseudo-terminal; its slave is linked at linkPath (a stale link is replaced).
    Private Sub StartPty(link As Link, linkPath As String)
        Dim fd = posix_openpt(2 Or &H100) ' O_RDWR | O_NOCTTY
        If fd < 0 OrElse grantpt(fd) <> 0 OrElse unlockpt(fd) <> 0 Then Throw New IOException("no pty for " & link.Name)
        Dim t(255) As Byte
        tcgetattr(fd, t) : cfmakeraw(t) : tcsetattr(fd, 0, t)
        Dim slave = Marshal.PtrToStringAnsi(ptsname(fd))
        Directory.CreateDirectory(Path.GetDirectoryName(linkPath))
        If readlink(linkPath, New Byte(0) {}, New IntPtr(1)).ToInt64() >= 0 Then
            unlink(linkPath)
        ElseIf File.Exists(linkPath) Then
            Throw New IOException(linkPath & " exists and is not a link")
        End If
        If symlink(slave, linkPath) <> 0 Then Throw New IOException("cannot link " & linkPath)
        link.Writer = Sub(b) write(fd, b, New IntPtr(b.Length))
        AllLinks.Add(link)
        Background(Sub()
                       Dim buf(4095) As Byte, acc As New List(Of Byte)
                       Do
                           Dim n = read(fd, buf, New IntPtr(buf.Length)).ToInt32()
                           If n <= 0 Then ' no program has the slave open: drop what was pending
                               If link.Up Then
                                   SyncLock Gate
                                       link.Q.Clear()
                                   End SyncLock
                               End If
                               link.Up = False : acc.Clear() : Thread.Sleep(20) : Continue Do
                           End If
                           link.Up = True
                           acc.AddRange(buf.Take(n))
                           For Each f In link.TakeFrames(acc)
                               link.Receive(f)
                           Next
                       Loop
                   End Sub)
    End Sub

    Private Sub TcpLoop(link As Link, listener As TcpListener)
        Do
            Dim s = listener.AcceptSocket()
            tcpSocket = s : link.Up = True
            Background(Sub()
                           Dim buf(4095) As Byte, acc As New List(Of Byte)
                           Try
                               Do
                                   Dim n = s.Receive(buf)
                                   If n <= 0 Then Exit Do
                                   acc.AddRange(buf.Take(n))
                                   For Each f In link.TakeFrames(acc)
                                       link.Receive(f)
                                   Next
                               Loop
                           Catch ex As SocketException
                           End Try
                           If tcpSocket Is s Then link.Up = False
                           s.Close()
                       End Sub)
        Loop
    End Sub

    ' "set AAAA value [id]": stores the value and pushes it as a cmd-00 report from that unit (the
    ' connected one by default) on every link in use; USB queues it for its next reply. A unit the
    ' program is not connected to keeps it until the program connects to it.
    ' "get AAAA [id]": the stored value, or "none".
    Private Sub ControlClient(c As TcpClient)
        Using c
            Dim reader As New StreamReader(c.GetStream())
            Dim writer As New StreamWriter(c.GetStream()) With {.AutoFlush = True}
            Do
                Dim line = reader.ReadLine()
                If line Is Nothing Then Exit Do
                Dim p = line.Trim().Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                Dim answer = "error"
                Try
                    Dim a = Convert.ToUInt16(p(1), 16)
                    Dim push As Frame = Nothing
                    SyncLock Gate
                        Dim idArg = If(p(0) = "set", 3, 2)
                        Dim u = FindUnit(If(p.Length > idArg, CInt(p(idArg)), ConnectedId))
                        If u Is Nothing Then
                            answer = "no such id"
                        ElseIf p(0) = "get" Then
                            answer = If(u.Regs.ContainsKey(a), u.Regs(a).ToString(CultureInfo.InvariantCulture), "none")
                        ElseIf p(0) = "set" Then
                            u.Regs(a) = Single.Parse(p(2), CultureInfo.InvariantCulture)
                            If u.Id = ConnectedId Then push = New Frame(u.Id, a, 0, u.Regs(a))
                            answer = "ok"
                        End If
                    End SyncLock
                    If push IsNot Nothing Then
                        For Each l In AllLinks.Where(Function(x) x.Up)
                            If l.Name = "usb" Then
                                SyncLock Gate
                                    l.Q.Enqueue(push)
                                End SyncLock
                            Else
                                l.Send(push)
                            End If
                        Next
                    End If
                Catch ex As Exception
                    answer = "error " & ex.Message
                End Try
                writer.WriteLine(answer)
            Loop
        End Using
    End Sub
End Module
