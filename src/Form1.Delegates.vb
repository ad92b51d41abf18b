' Declares four event-wired controls and six delegate types on Form1; the delegates describe
' methods that take nothing, a string, or a byte array with a length.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents BtTestModeSnCancle As Button
    Friend WithEvents GroupBox46 As GroupBox
    Friend WithEvents GroupBox50 As GroupBox
    Friend WithEvents CheckBox46 As CheckBox

    Public Delegate Sub _dlmyfunction()
    Private Delegate Sub showData()
    Private Delegate Sub showRdata()
    Private Delegate Sub showStrData(ByRef s As String)
    ''' <summary>
    ''' Both parameters are ByRef, so a target method can replace the caller's array reference and
    ''' change its length variable.
    ''' </summary>
    Private Delegate Sub showStrWiFiData(ByRef addr As Byte(), ByRef len As Integer)
    Private Delegate Sub showWdata(ByRef s As String)
End Class
