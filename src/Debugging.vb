''' <summary>
''' Builds a readable report of the most recent Win32 error. ResultOfAPICall reads the code with
''' Marshal.GetLastWin32Error, so it must run right after the API call being reported. It then has
''' FormatMessage write the system text into a 129-character null-filled buffer (size given as 128).
''' When more than two characters come back, it drops the last two, then wraps the text with the
''' given function name between line breaks.
''' </summary>
Friend NotInheritable Class Debugging
    Public Const FORMAT_MESSAGE_FROM_SYSTEM As Short = &H1000
    
    ' Declare a Win32 API function
    Public Declare Auto Function FormatMessage Lib "kernel32.dll" (ByVal dwFlags As Integer, ByRef lpSource As System.Int64, ByVal dwMessageId As Integer, ByVal dwLanguageId As Integer, ByVal lpBuffer As String, ByVal nSize As Integer, ByVal Arguments As Integer) As Integer
 
    '// Return a string corresponding to the win32 API function result
    Friend Function ResultOfAPICall(ByRef functionName As String) As String
        Dim nBufferLength As Integer
        Dim sMessage As String = ""
        Dim lResponseValue As Integer

        sMessage = New String(CType(vbNullChar, Char), 129)
        lResponseValue = System.Runtime.InteropServices.Marshal.GetLastWin32Error()
        nBufferLength = FormatMessage(Debugging.FORMAT_MESSAGE_FROM_SYSTEM, Nothing, lResponseValue, 0, sMessage, 128, 0)

        If nBufferLength > 2 Then sMessage = sMessage.Substring(0, nBufferLength - 2)

        sMessage = vbNewLine & functionName & vbNewLine & "Result = " & sMessage & vbNewLine
        Return sMessage

    End Function
End Class
