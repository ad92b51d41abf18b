Imports System.Reflection

' The program's message boxes, file dialogs and sync dialog as these tests drive them.
Public Module Dialogs
    ' The text of the message box that opens next (Mono's MessageBoxForm keeps it in msgbox_text).
    Public Function Message(Optional seconds As Integer = 20) As String
        Dim box As Form = Nothing
        Running.WaitUntil(Function()
                              box = Running.Ui(Function() Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm"))
                              Return box IsNot Nothing
                          End Function, seconds)
        If box Is Nothing Then Return Nothing
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
    End Function

    ' Posts an action that opens the program's dialogs (a menu click). The result turns True once
    ' the action has returned (its dialogs, and a sync dialog that a load opens, have closed) and the
    ' program has handled the sync-dialog close it may have asked for (showTongBuSw back to 0).
    Public Function Begin(action As Action) As Func(Of Boolean)
        Dim done As Boolean = False
        Running.Post(Sub()
                         action()
                         done = True
                     End Sub)
        Return Function() done AndAlso CInt(Running.Field("showTongBuSw")) = 0
    End Function

    ' Types a file name into the open file dialog and clicks its Open or Save button, as a user does.
    ' The click is posted: FileOk runs the program's load or save, which may open a dialog of its own.
    Public Sub ChooseFile(fileName As String, button As String)
        Dim box As Form = Running.Dialog(20)
        Running.Ui(Sub() box.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName)
        Dim accept As Button = Running.Ui(Function() box.Controls.OfType(Of Button).First(Function(b) b.Text = button))
        Running.Post(Sub() accept.PerformClick())
    End Sub

    ' Waits until no dialog is open over the main window, its modal loop has ended (Mono refuses to
    ' show a dialog again before) and the window takes clicks again (a modal dialog disables it).
    Public Function NoneOpen(Optional seconds As Integer = 30) As Boolean
        Return Running.WaitUntil(Function() Running.Ui(Function() Running.Form.Enabled AndAlso Not Application.OpenForms.Cast(Of Form).Any(Function(f) f IsNot Running.Form AndAlso f.Modal)), seconds)
    End Function

    ' Waits until the device has answered with sync done (after mark), the program has closed its
    ' sync dialog on that answer and the window takes input again.
    Public Function Synced(mark As Integer) As Boolean
        Return Device.Received(mark, "TX usb id=" & Running.Field("DeviceID").ToString() & " addr=0000 cmd=01 n=1 2", 30) AndAlso
            Running.WaitUntil(Function() CInt(Running.Field("showTongBuSw")) = 0 AndAlso Running.Ui(Function() Application.OpenForms("TongBu") Is Nothing), 30) AndAlso
            NoneOpen()
    End Function

    ' Clicks a button as the program's own message loop would: posted, since code run through
    ' Running.Ui (Invoke) sees other default instances (My.Forms keeps them in the caller's call
    ' context under Mono), then waits until the click has been handled or has opened a dialog.
    Public Sub Click(button As Button)
        Running.Post(Sub() button.PerformClick())
        Running.Ui(Sub()
                   End Sub)
    End Sub

    Public Sub Click(item As ToolStripItem)
        Running.Post(Sub() item.PerformClick())
        Running.Ui(Sub()
                   End Sub)
    End Sub

    ' The start's step that reads save.save again (checkFile), run in the program's own context.
    Public Sub CheckSaveFile()
        Running.Post(Sub() Running.CallPrivate("checkFile", "Resources\save.save"))
        Running.Ui(Sub()
                   End Sub)
    End Sub

    ' A private array of the program's controls, e.g. "GainMuteBt".
    Public Function Buttons(name As String) As Button()
        Return CType(Running.Field(name), Button())
    End Function
End Module
