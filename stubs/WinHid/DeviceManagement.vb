' Stand-in for the Windows device management wrapper (setupapi.dll, user32 notifications) that USBHid
' calls; those DLLs are not to be had here. Only the members USBHid calls. The attached HIDs are the
' links in one folder: the environment variable ZALNOTRO_HID_DIR, else /tmp/zalnotro/hid, where the
' device stand-in (stubs/Device) makes one link per device.
Imports System.IO

Public Class DeviceManagement
    Public Shared ReadOnly Property HidFolder As String
        Get
            Dim dir As String = Environment.GetEnvironmentVariable("ZALNOTRO_HID_DIR")
            If String.IsNullOrEmpty(dir) Then dir = "/tmp/zalnotro/hid"
            Return dir
        End Get
    End Property

    Public Function FindDeviceFromGuid(ByVal myGuid As Guid, ByRef devicePathName() As String) As Boolean
        If Not Directory.Exists(HidFolder) Then Return False
        Dim found() As String = Directory.GetFiles(HidFolder)
        Array.Sort(found)
        For i As Integer = 0 To Math.Min(found.Length, devicePathName.Length) - 1
            devicePathName(i) = found(i)
        Next
        Return found.Length > 0
    End Function

    ' No notifications here: a removed device shows as a failed read or write.
    Public Function RegisterForDeviceNotifications(ByVal devicePathName As String, ByVal formHandle As IntPtr, ByVal classGuid As Guid, ByRef deviceNotificationHandle As IntPtr) As Boolean
        deviceNotificationHandle = IntPtr.Zero
        Return True
    End Function

    ' USBHid calls this last when it closes the device. On Windows the close has ended a read that
    ' was pending on the handle; here that takes hanging up the handle's link (HidLink).
    Public Sub StopReceivingDeviceNotifications(ByVal deviceNotificationHandle As IntPtr)
        HidLink.HangUpLast()
    End Sub
End Class
