' Stand-in for the Windows HID API wrapper (hid.dll) that USBHid calls; hid.dll is not to be had here.
' Only the members USBHid calls. A device is a link that the device stand-in (stubs/Device) makes in
' the HID folder (see DeviceManagement), named VVVV-PPPP-LL: vendor ID and product ID in hex, and the
' report length in bytes (report ID byte included). The attributes and capabilities come from that name.
Imports System.IO
Imports Microsoft.Win32.SafeHandles

Public Class Hid
    Public Structure HIDD_ATTRIBUTES
        Public Size As Integer
        Public VendorID As Integer
        Public ProductID As Integer
        Public VersionNumber As Integer
    End Structure

    Public Structure HIDP_CAPS
        Public Usage As Short
        Public UsagePage As Short
        Public InputReportByteLength As Short
        Public OutputReportByteLength As Short
    End Structure

    Public DeviceAttributes As HIDD_ATTRIBUTES
    Public Capabilities As HIDP_CAPS

    ' The HID class GUID of Windows.
    Public Shared Sub HidD_GetHidGuid(ByRef HidGuid As Guid)
        HidGuid = New Guid("4D1E55B2-F16F-11CF-88CB-001111000030")
    End Sub

    Public Shared Function HidD_GetAttributes(ByVal HidDeviceObject As SafeFileHandle, ByRef Attributes As HIDD_ATTRIBUTES) As Boolean
        Dim part() As String = NamePart(HidDeviceObject)
        If part Is Nothing Then Return False
        Attributes.VendorID = Convert.ToInt32(part(0), 16)
        Attributes.ProductID = Convert.ToInt32(part(1), 16)
        Attributes.VersionNumber = 0
        Return True
    End Function

    Public Function GetDeviceCapabilities(ByVal hidHandle As SafeFileHandle) As HIDP_CAPS
        Dim caps As New HIDP_CAPS
        Dim part() As String = NamePart(hidHandle)
        If part IsNot Nothing Then
            caps.InputReportByteLength = CShort(part(2))
            caps.OutputReportByteLength = CShort(part(2))
        End If
        Return caps
    End Function

    Public Function GetHidUsage(ByVal MyCapabilities As HIDP_CAPS) As String
        Return Hex(MyCapabilities.UsagePage) & " " & Hex(MyCapabilities.Usage)
    End Function

    ' The link holds no queued reports of its own.
    Public Function FlushQueue(ByVal hidHandle As SafeFileHandle) As Boolean
        Return Not hidHandle.IsInvalid
    End Function

    Public Function GetNumberOfInputBuffers(ByVal hidDeviceObject As SafeFileHandle, ByRef numberOfInputBuffers As Integer) As Boolean
        numberOfInputBuffers = 1
        Return Not hidDeviceObject.IsInvalid
    End Function

    ' VVVV-PPPP-LL from the name of the file that the handle was opened on.
    Private Shared Function NamePart(ByVal h As SafeFileHandle) As String()
        Dim file As String = FileIO.PathOf(h)
        If file Is Nothing Then Return Nothing
        Dim part() As String = Path.GetFileName(file).Split("-"c)
        If part.Length <> 3 Then Return Nothing
        Return part
    End Function
End Class
