' Splash form that animates a "Loading" label and then opens Form1. The System.Timers.Timer raises
' Elapsed every 500 ms off the UI thread, so myTimerExe uses Invoke to marshal each tick before
' myTimerExeMsg touches controls.
Imports System.Timers

Public NotInheritable Class SplashScreen1

    Private Shared myTimer As Timer
    Private Delegate Sub showStr()
    Private count As Int16 = 0
    Private Sub SplashScreen1_Load(sender As Object, e As EventArgs) Handles Me.Load
        myTimer = New Timer(500)
        AddHandler myTimer.Elapsed, AddressOf myTimerExe
        myTimer.Start()
    End Sub

    Private Sub openWindow()
        Form1.Show()
    End Sub

    Private Sub myTimerExe(ByVal source As Object, ByVal e As ElapsedEventArgs)
        Me.Invoke(New showStr(AddressOf myTimerExeMsg))
    End Sub

    Private Sub myTimerExeMsg()
        count += 1

        Select Case count
            Case 1
                Label1.Text = "Loading."
            Case 2
                Label1.Text = "Loading.."
            Case 3
                Label1.Text = "Loading..."
            ' The fourth tick arrives about 2000 ms after load (4 × 500 ms); it stops the timer,
            ' shows Form1 and closes the splash.
            Case 4
                myTimer.Stop()
                Form1.Show()
                Me.Close()
        End Select

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Select Case count
            Case 1
            Case 2
            Case 3
            Case 4
        End Select
    End Sub
End Class
