' Stand-in for System.dll's System.IO.Ports.SerialPort, which Mono cannot use here: its Open always
' asks for the modem lines (TIOCMGET), which a pseudo-terminal does not have, and it never raises
' DataReceived. Declared under the same full name, it is the one the program's code binds to (the VB
' compiler prefers a type of its own sources). Only the members Form1 calls. Open opens the port path
' and sets it to raw mode with the baud rate, data bits, parity and stop bits (as far as a
' pseudo-terminal takes them); a thread reads what arrives into the input buffer and raises
' DataReceived; BytesToRead, Read and DiscardInBuffer work on that buffer.
Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Threading

Namespace Global.System.IO.Ports
    Public Class SerialPort
        Inherits Component

        <DllImport("libc", SetLastError:=True)> Private Shared Function open(path As String, flags As Integer) As Integer
        End Function
        <DllImport("libc")> Private Shared Function close(fd As Integer) As Integer
        End Function
        <DllImport("libc")> Private Shared Function tcgetattr(fd As Integer, t As Byte()) As Integer
        End Function
        <DllImport("libc")> Private Shared Sub cfmakeraw(t As Byte())
        End Sub
        <DllImport("libc")> Private Shared Function cfsetspeed(t As Byte(), speed As Integer) As Integer
        End Function
        <DllImport("libc", SetLastError:=True)> Private Shared Function tcsetattr(fd As Integer, action As Integer, t As Byte()) As Integer
        End Function
        <DllImport("libc", SetLastError:=True)> Private Shared Function poll(fds As Byte(), n As Integer, timeout As Integer) As Integer
        End Function
        <DllImport("libc", SetLastError:=True)> Private Shared Function read(fd As Integer, buf As Byte(), count As IntPtr) As IntPtr
        End Function
        <DllImport("libc", SetLastError:=True)> Private Shared Function write(fd As Integer, buf As Byte(), count As IntPtr) As IntPtr
        End Function
        <DllImport("libc")> Private Shared Function strerror(errnum As Integer) As IntPtr
        End Function

        Public Property BaudRate As Integer = 9600
        Public Property PortName As String = ""
        Public Property DataBits As Integer = 8
        Public Property StopBits As StopBits = StopBits.One
        Public Property Parity As Parity = Parity.None
        Public Event DataReceived(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs)

        ' The open descriptor, -1 when closed. Its reader thread closes it once it is no longer this.
        Private fd As Integer = -1
        Private ReadOnly inBuffer As New List(Of Byte)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ' The names Mono lists (System.dll's SerialPort, which this class hides).
        Public Shared Function GetPortNames() As String()
            Return CType(GetType(Parity).Assembly.GetType("System.IO.Ports.SerialPort").GetMethod("GetPortNames").Invoke(Nothing, Nothing), String())
        End Function

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return fd >= 0
            End Get
        End Property

        Public Sub Open()
            Dim f As Integer = open(PortName, 2 Or &H100 Or &H800) ' O_RDWR | O_NOCTTY | O_NONBLOCK: no wait for a carrier
            If f < 0 Then Throw New IOException(ErrorText())
            ' struct termios: c_cflag is the third 32-bit field.
            Dim t(255) As Byte
            tcgetattr(f, t)
            cfmakeraw(t)
            Dim speed As Integer
            Select Case BaudRate
                Case 9600 : speed = &HD
                Case 19200 : speed = &HE
                Case 38400 : speed = &HF
                Case 57600 : speed = &H1001
                Case 115200 : speed = &H1002
                Case Else
                    close(f)
                    Throw New ArgumentOutOfRangeException("BaudRate")
            End Select
            cfsetspeed(t, speed)
            Dim cflag As Integer = BitConverter.ToInt32(t, 8) And Not (&H30 Or &H40 Or &H100 Or &H200) ' CSIZE CSTOPB PARENB PARODD
            cflag = cflag Or ((DataBits - 5) << 4) Or &H80 Or &H800 ' CREAD CLOCAL
            If StopBits = StopBits.Two Then cflag = cflag Or &H40
            If Parity = Parity.Even Then cflag = cflag Or &H100
            If Parity = Parity.Odd Then cflag = cflag Or &H100 Or &H200
            BitConverter.GetBytes(cflag).CopyTo(t, 8)
            If tcsetattr(f, 0, t) <> 0 Then
                Dim message As String = ErrorText()
                close(f)
                Throw New IOException(message)
            End If
            SyncLock inBuffer
                inBuffer.Clear()
            End SyncLock
            fd = f
            Dim reader As New Thread(Sub() ReadLoop(f))
            reader.IsBackground = True
            reader.Start()
        End Sub

        Public Sub Close()
            fd = -1
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Sub Write(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer)
            If Not IsOpen Then Throw New InvalidOperationException("The port is closed.")
            Dim rest() As Byte = buffer.Skip(offset).Take(count).ToArray()
            While rest.Length > 0
                Dim n As Integer = write(fd, rest, New IntPtr(rest.Length)).ToInt32()
                If n < 0 Then Throw New IOException(ErrorText())
                rest = rest.Skip(n).ToArray()
            End While
        End Sub

        Public ReadOnly Property BytesToRead As Integer
            Get
                SyncLock inBuffer
                    Return inBuffer.Count
                End SyncLock
            End Get
        End Property

        Public Function Read(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer) As Integer
            SyncLock inBuffer
                Dim n As Integer = Math.Min(count, inBuffer.Count)
                inBuffer.CopyTo(0, buffer, offset, n)
                inBuffer.RemoveRange(0, n)
                Return n
            End SyncLock
        End Function

        Public Sub DiscardInBuffer()
            SyncLock inBuffer
                inBuffer.Clear()
            End SyncLock
        End Sub

        ' Waits for input in short steps, so that it sees a Close; data read after one is dropped.
        Private Sub ReadLoop(ByVal f As Integer)
            Dim buf(4095) As Byte
            Dim pollfd(7) As Byte ' int fd, short events = POLLIN, short revents
            BitConverter.GetBytes(f).CopyTo(pollfd, 0)
            pollfd(4) = 1
            While fd = f
                If poll(pollfd, 1, 20) > 0 Then
                    Dim n As Integer = read(f, buf, New IntPtr(buf.Length)).ToInt32()
                    If n > 0 AndAlso fd = f Then
                        SyncLock inBuffer
                            inBuffer.AddRange(buf.Take(n))
                        End SyncLock
                        RaiseEvent DataReceived(Me, New SerialDataReceivedEventArgs())
                    ElseIf n <= 0 Then
                        Thread.Sleep(20) ' hung up: nothing to read until the other end opens again
                    End If
                End If
            End While
            close(f)
        End Sub

        Private Shared Function ErrorText() As String
            Return Marshal.PtrToStringAnsi(strerror(Marshal.GetLastWin32Error()))
        End Function
    End Class

    Public Class SerialDataReceivedEventArgs
        Inherits EventArgs
    End Class
End Namespace
