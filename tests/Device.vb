Imports System.Net.Sockets

' The device stand-in as the tests see it: its record of the frames it received and sent, and its
' control port (tests/run.sh starts it).
Public Module Device
    Public ReadOnly Folder As String = If(Environment.GetEnvironmentVariable("ZALNOTRO_RUN_DIR"), "/tmp/zalnotro")

    Public Function Records() As String()
        Using stream As New FileStream(Path.Combine(Folder, "device.log"), FileMode.Open, FileAccess.Read, FileShare.ReadWrite),
              reader As New StreamReader(stream)
            Return reader.ReadToEnd().Split(New Char() {ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    ' The number of records so far, to look only at what comes after.
    Public Function Mark() As Integer
        Return Records().Length
    End Function

    ' Waits for a record after mark that starts with text, e.g. "RX usb id=1 addr=0369 cmd=00 n=1 -3".
    Public Function Received(mark As Integer, text As String, Optional seconds As Integer = 10) As Boolean
        Return Received(mark, Function(r) r.StartsWith(text), seconds)
    End Function

    Public Function Received(mark As Integer, match As Func(Of String, Boolean), seconds As Integer) As Boolean
        Return Running.WaitUntil(Function() Records().Skip(mark).Any(match), seconds)
    End Function

    ' One line to the control port ("set AAAA value [id]", "get AAAA [id]") and its answer.
    Public Function Control(line As String) As String
        Dim port As Integer = CInt(If(Environment.GetEnvironmentVariable("ZALNOTRO_CONTROL_PORT"), "8061"))
        Using client As New TcpClient("127.0.0.1", port), stream = client.GetStream(),
              writer As New StreamWriter(stream) With {.AutoFlush = True}, reader As New StreamReader(stream)
            writer.WriteLine(line)
            Return reader.ReadLine()
        End Using
    End Function
End Module
