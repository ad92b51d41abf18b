Imports System.Reflection
Imports System.Threading

' The program, started once for the whole test run through its own entry point (My.Application,
' the splash, then Form1), on its own UI thread, in a fresh working folder. Every test class joins
' the "Program" collection and works on that one running program.
<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of Running)
End Class

Public Class Running
    Implements IDisposable

    Public Shared ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "zalnotro-tests-" & Guid.NewGuid().ToString("N"))
    Private Shared started As Boolean

    Public Sub New()
        If started Then Return
        started = True
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Dim ui As New Thread(Sub() GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        WaitUntil(Function() Application.OpenForms("Form1") IsNot Nothing, 30)
        WaitUntil(Function() Field("FormOn") = 1, 30)
    End Sub

    Public Shared ReadOnly Property Form As Form1
        Get
            Return CType(Application.OpenForms("Form1"), Form1)
        End Get
    End Property

    ' Runs on the program's UI thread and waits for the result.
    Public Shared Function Ui(Of T)(f As Func(Of T)) As T
        Return CType(Form.Invoke(f), T)
    End Function

    Public Shared Sub Ui(a As Action)
        Form.Invoke(a)
    End Sub

    ' Starts on the UI thread without waiting, for actions that open a modal dialog.
    Public Shared Sub Post(a As Action)
        Form.BeginInvoke(a)
    End Sub

    ' A private field of Form1, read on the UI thread.
    Public Shared Function Field(name As String) As Object
        Return Ui(Function() GetType(Form1).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Form))
    End Function

    Public Shared Sub SetField(name As String, value As Object)
        Ui(Sub() GetType(Form1).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(Form, value))
    End Sub

    ' A private method of Form1, called on the UI thread.
    Public Shared Function CallPrivate(name As String, ParamArray args() As Object) As Object
        Return Ui(Function() GetType(Form1).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(Form, args))
    End Function

    ' The dialog that the program has open besides its main window (a MsgBox, TongBu, ReName,
    ' Lock, ...), once it shows; Nothing if none shows in time.
    Public Shared Function Dialog(Optional seconds As Integer = 10) As Form
        Dim found As Form = Nothing
        WaitUntil(Function()
                      found = Ui(Function() Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f IsNot Form AndAlso f.Visible AndAlso f.Modal))
                      Return found IsNot Nothing
                  End Function, seconds)
        Return found
    End Function

    ' Clicks the button with this text on the open dialog (a MsgBox's "Yes", "No", "OK", ...).
    Public Shared Sub Answer(text As String)
        Dim box As Form = Dialog()
        Ui(Sub() box.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = text).PerformClick())
    End Sub

    Public Shared Function WaitUntil(condition As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do
            Try
                If condition() Then Return True
            Catch ex As Exception
            End Try
            Thread.Sleep(100)
        Loop While DateTime.Now < deadline
        Return False
    End Function

    Public Shared Function SaveFile() As String
        Return File.ReadAllText(Path.Combine(Folder, "Resources", "save.save"))
    End Function

    ' Ends the program's links the way its own exit does, so that its threads end with the run.
    Public Sub Dispose() Implements IDisposable.Dispose
        If Form Is Nothing Then Return
        CallPrivate("usbClose")
        CallPrivate("Rs232Close")
        CallPrivate("WiFiClose")
    End Sub
End Class
