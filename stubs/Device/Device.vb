' Stand-in for the DSP speaker processor (a test host, not the real device): the register map of
' each unit (ID) it answers as, and the replies it queues for each frame the program sends.
' Usage: ZalnoTroDevice.exe [--ids 1,2] [--registers FILE] [--serial /dev/ttyUSB0]
'        [--tcp-port 8060] [--control-port 8061] [--log /tmp/zalnotro/device.log]
Imports System.Globalization
Imports System.IO

Public Class Frame
    Public Id As Integer, Addr As UShort, Cmd As Byte, Vals As Single()

    Public Sub New(id As Integer, addr As Integer, cmd As Byte, ParamArray vals As Single())
        Me.Id = id : Me.Addr = CUShort(addr And &HFFFF) : Me.Cmd = cmd : Me.Vals = vals
    End Sub

    Public Overrides Function ToString() As String
        Dim s = String.Format("id={0} addr={1:X4} cmd={2:X2} n={3}", Id, Addr, Cmd, Vals.Length)
        For Each v In Vals
            s &= " " & v.ToString(CultureInfo.InvariantCulture)
        Next
        Return s
    End Function
End Class

Public Class Unit
    Public Id As Integer
    Public Regs As Dictionary(Of UShort, Single)
    Public Slots As New Dictionary(Of Integer, Dictionary(Of UShort, Single))
End Class

Public Module Device
    Public ReadOnly Gate As New Object
    Public ReadOnly Units As New List(Of Unit)
    Public ConnectedId As Integer
    Private logWriter As StreamWriter

    Sub Main(args As String())
        Dim opt As New Dictionary(Of String, String)
        For i = 0 To args.Length - 2 Step 2
            opt(args(i)) = args(i + 1)
        Next
        Dim seed As New Dictionary(Of UShort, Single) From {{&H600US, 15}, {&H601US, 105}}
        If opt.ContainsKey("--registers") Then
            For Each line In File.ReadAllLines(opt("--registers"))
                Dim p = line.Split("="c)
                If p.Length = 2 Then seed(Convert.ToUInt16(p(0).Trim(), 16)) = Single.Parse(p(1).Trim(), CultureInfo.InvariantCulture)
            Next
        End If
        For Each s In Opt1(opt, "--ids", "1").Split(","c)
            Units.Add(New Unit With {.Id = CInt(s), .Regs = New Dictionary(Of UShort, Single)(seed)})
        Next
        ConnectedId = Units(0).Id
        Dim logPath = Opt1(opt, "--log", "/tmp/zalnotro/device.log")
        Directory.CreateDirectory(Path.GetDirectoryName(logPath))
        logWriter = New StreamWriter(logPath, True) With {.AutoFlush = True}

        Links.Start(Opt1(opt, "--serial", "/dev/ttyUSB0"), CInt(Opt1(opt, "--tcp-port", "8060")),
                    CInt(Opt1(opt, "--control-port", "8061")))
        Console.WriteLine("ready")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Private Function Opt1(opt As Dictionary(Of String, String), key As String, def As String) As String
        Return If(opt.ContainsKey(key), opt(key), def)
    End Function

    ' One line per frame: "RX usb id=1 addr=0369 cmd=00 n=1 -3.5".
    Public Sub Log(dir As String, link As String, f As Frame)
        SyncLock logWriter
            logWriter.WriteLine(dir & " " & link & " " & f.ToString())
        End SyncLock
    End Sub

    Public Function FindUnit(id As Integer) As Unit
        Return Units.FirstOrDefault(Function(u) u.Id = id)
    End Function

    ' Identity, search/ID answers, the save-on-leave answer and meters are no parameters: they are
    ' not sent on connect, not kept in slots and not cleared by a reset.
    Public Function IsParam(a As UShort) As Boolean
        Return Not (a = &H600 OrElse a = &H601 OrElse (a >= &H60D AndAlso a <= &H60F) OrElse a = &H613 OrElse
                    (a >= &H370 AndAlso a <= &H377))
    End Function

    Private Function IsMeter(a As UShort) As Boolean
        Return a >= &H370 AndAlso a <= &H377
    End Function

    ' PEQ registers of channel ch (0-11), for "reset PEQs of a channel".
    Private Function PeqChannel(a As UShort) As Integer
        If a >= &H60 AndAlso a <= &H35F Then Return (a - &H60) \ &H60
        If a >= &H7060 AndAlso a <= &H735F Then Return (a - &H7060) \ &H60
        If a >= &H2000 AndAlso a <= &H23BF Then Return 8 + (a - &H2000) \ &H100
        Return -1
    End Function

    ' Queues registers as cmd-00 frames: consecutive addresses together, at most 14 values each.
    Private Sub AddBlocks(u As Unit, addrs As IEnumerable(Of UShort), q As Queue(Of Frame))
        Dim run As New List(Of Single), start As Integer = 0, last As Integer = -2
        For Each a In addrs.OrderBy(Function(x) x).ToList()
            If a <> last + 1 OrElse run.Count = 14 Then
                If run.Count > 0 Then q.Enqueue(New Frame(u.Id, start, 0, run.ToArray()))
                run.Clear() : start = a
            End If
            run.Add(u.Regs(a)) : last = a
        Next
        If run.Count > 0 Then q.Enqueue(New Frame(u.Id, start, 0, run.ToArray()))
    End Sub

    Private Sub SendAll(u As Unit, q As Queue(Of Frame))
        AddBlocks(u, u.Regs.Keys.Where(AddressOf IsParam), q)
        q.Enqueue(New Frame(u.Id, 0, 1, 2)) ' sync done
    End Sub

    ' Replaces the parameter registers by a copy of src (nothing for a reset).
    Private Sub LoadParams(u As Unit, src As Dictionary(Of UShort, Single))
        For Each a In u.Regs.Keys.Where(AddressOf IsParam).ToList()
            u.Regs.Remove(a)
        Next
        For Each kv In src
            u.Regs(kv.Key) = kv.Value
        Next
    End Sub

    ' Handles one frame from the program and queues the replies in q (the link's queue). Returns
    ' the unit that took it, or Nothing when the frame is for an ID this device does not serve.
    ' ID 0 means the connected unit. Callers hold Gate.
    Public Function Handle(f As Frame, q As Queue(Of Frame)) As Unit
        Dim u = FindUnit(If(f.Id = 0, ConnectedId, f.Id))
        If u Is Nothing Then Return Nothing
        Dim v As Single = If(f.Vals.Length > 0, f.Vals(0), 0)
        If f.Cmd = 0 Then
            Select Case f.Addr
                Case &H600, &H601 ' a query: the identity is fixed
                    AddBlocks(u, {&H600US, &H601US}.Where(Function(a) u.Regs.ContainsKey(a)), q)
                Case &H60D ' search
                    q.Enqueue(New Frame(u.Id, &H60D, 0, u.Id))
                Case &H60F ' last connected ID
                    q.Enqueue(New Frame(u.Id, &H60F, 0, ConnectedId))
                Case &H60E ' change ID: the answer is the ID now held (the new one on success)
                    Dim oldId = u.Id, newId = CInt(v)
                    If newId >= 1 AndAlso newId <= 255 AndAlso FindUnit(newId) Is Nothing Then
                        u.Id = newId
                        If ConnectedId = oldId Then ConnectedId = newId
                    End If
                    q.Enqueue(New Frame(oldId, &H60E, 0, u.Id))
                Case Else
                    For j = 0 To f.Vals.Length - 1
                        u.Regs(CUShort(f.Addr + j)) = f.Vals(j)
                    Next
                    If f.Addr = &H368 Then ' recall preset v
                        If u.Slots.ContainsKey(CInt(v)) Then
                            LoadParams(u, u.Slots(CInt(v)))
                            u.Regs(&H368) = v
                            SendAll(u, q)
                        Else
                            q.Enqueue(New Frame(u.Id, 0, 1, 2))
                        End If
                    ElseIf f.Addr = &H610 Then ' test mode on or off: the unit syncs again
                        SendAll(u, q)
                    End If
            End Select
        Else
            Select Case f.Addr
                Case 0
                    If v = 1 Then ' connect: identity, parameters, sync done
                        q.Clear()
                        ConnectedId = u.Id
                        AddBlocks(u, {&H600US, &H601US}.Where(Function(a) u.Regs.ContainsKey(a)), q)
                        SendAll(u, q)
                    ElseIf v = 3 Then ' disconnect
                        q.Clear()
                    ElseIf v = 0 AndAlso q.Count = 0 Then ' poll: the meters
                        AddBlocks(u, u.Regs.Keys.Where(AddressOf IsMeter), q)
                    End If
                Case 1 ' store to slot v
                    u.Slots(CInt(v)) = u.Regs.Where(Function(kv) IsParam(kv.Key)).ToDictionary(Function(kv) kv.Key, Function(kv) kv.Value)
                Case 2 ' reset (2 = advanced: the slots too)
                    LoadParams(u, New Dictionary(Of UShort, Single))
                    If v = 2 Then u.Slots.Clear()
                    q.Enqueue(New Frame(u.Id, 0, 1, 2))
                Case 3 ' reset the PEQs of channel v
                    For Each a In u.Regs.Keys.Where(Function(x) PeqChannel(x) = CInt(v)).ToList()
                        u.Regs.Remove(a)
                    Next
            End Select
        End If
        Return u
    End Function
End Module
