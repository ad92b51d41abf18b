Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports Microsoft.Win32.SafeHandles
Imports System.IO
Imports System.IO.Ports
Imports System.Threading
Imports System.Timers
''' <summary>
''' Finds a HID by vendor and product ID, holds one FileStream for reads and writes, and closes
''' everything on a read timeout or error. Set MeISynchronizeInvoke, FrmMyHandle, VendorID and
''' ProductID, then call Startup before any transfer.
''' </summary>
Public Class USBHid

    '
    ' Device detection
    '
    Dim deviceNotificationHandle As IntPtr

    Private exclusiveAccess As Boolean
    Private fileStreamdevicedata As FileStream
    Private hidHandle As SafeFileHandle
    Private hidUsage As String
    Public myDeviceDetected As Boolean
    Private myDevicePathName As String
    ''' <summary>
    ''' Codes: 0 transfer started, 1 output report written and read pending, 2 input report
    ''' received, 3 read timed out, 4 exception.
    ''' </summary>
    Public transferInProgress As Int16 = 0
    Private writeHandle As SafeFileHandle
    Private MyDebugging As New Debugging
    Private MyDeviceManagement As New DeviceManagement
    Private MyHid As New Hid
    Private tmrReadTimeout As System.Timers.Timer
    ''' <summary>
    ''' Byte 0 holds the report ID, and the data is valid once transferInProgress is 2.
    ''' </summary>
    Public inputReportBuffer() As Byte = Nothing
    Public outputReportBuffer() As Byte = Nothing
    ''' <summary>
    ''' Passed to RegisterForDeviceNotifications, so it must be set before FindTheHid.
    ''' </summary>
    Public FrmMyHandle As IntPtr
    Public MeISynchronizeInvoke As ISynchronizeInvoke
    Public VendorID, ProductID As String
    Sub Startup()
        Try
            MyHid = New Hid
            ' Each instance has its own timer, and each call to Startup replaces it. One that still
            ' runs (a read was pending when the link closed) is stopped first: OnReadTimeout's Stop
            ' would reach only the new one, and it would go on closing the new link every 5 seconds.
            If tmrReadTimeout IsNot Nothing Then tmrReadTimeout.Stop()
            tmrReadTimeout = New System.Timers.Timer(5000)
            AddHandler tmrReadTimeout.Elapsed, New ElapsedEventHandler(AddressOf OnReadTimeout)
            ' With a SynchronizingObject the Elapsed handler runs on that object's thread. If it
            ' is Nothing, Elapsed is raised on a thread-pool thread.
            tmrReadTimeout.SynchronizingObject = MeISynchronizeInvoke
            tmrReadTimeout.Stop()
        Catch ex As Exception
            Debug.WriteLine("dev" & ex.ToString)
            Throw
        End Try
    End Sub
    Private Sub OnReadTimeout(ByVal source As Object, ByVal e As ElapsedEventArgs)
        ' Since a SynchronizingObject is available, the system places the call to 
        ' OnReadTimeout in the message loop. This allows OnReadTimeout 
        ' to interact with the user.

        transferInProgress = 3 'timeout
        Debug.WriteLine("OnReadTimeout:The attempt to read a report timed out.")
        ' This clears myDeviceDetected, so the next WriteAndReadReports searches for the device
        ' again.
        CloseCommunications()
        ' The timer auto-resets by default, so without Stop it would fire again every 5 seconds.
        tmrReadTimeout.Stop()

    End Sub
    Public Function FindTheHid() As Boolean

        ' ***
        ' PURPOSE: Check the attached USB devices and find the HID.
        '
        ' USE:     FindTheHid() returns True if the device is found,
        '          false if not.
        ' ***

        Dim deviceMatchList(127) As String
        Dim functionClassDeviceGUID As Guid
        Dim deviceFound As Boolean
        Try
            ' Reset first so a search that fails or throws reports False.
            myDeviceDetected = False
            Dim DeviceNumber As Integer

            Dim MyVendorIdValue, MyProductIdValue As Integer
            ' IDs are bare hex digits with no "0x" prefix, e.g. "04D8" parses to 1240. A prefix,
            ' an empty value or Nothing throws, and the catch below then returns False.
            MyVendorIdValue = Integer.Parse(VendorID, System.Globalization.NumberStyles.AllowHexSpecifier)
            MyProductIdValue = Integer.Parse(ProductID, System.Globalization.NumberStyles.AllowHexSpecifier)

            ' ***
            ' API function call to retrieve the HID's Class GUID.
            ' ***
            Hid.HidD_GetHidGuid(functionClassDeviceGUID)
            Debug.WriteLine(MyDebugging.ResultOfAPICall("GetHidGuid"))
            Debug.WriteLine("  GUID for system HIDs: " & functionClassDeviceGUID.ToString)

            ' ***
            ' API function call to retrieve the device's path name.
            ' The path name consists of a "\\?\" prefix, the device name,
            ' another backslash, and a GUID.
            ' The returned array includes only existing instances of the device.
            ' ***
            deviceFound = MyDeviceManagement.FindDeviceFromGuid(functionClassDeviceGUID, deviceMatchList)

            If (deviceFound) Then

                ' At least one device path is returned in deviceMatchList.

                ' ***
                ' Step through the returned array of device path names and
                ' attempt to open each HID. The loop ends once 
                ' the device is found.
                ' ***
                DeviceNumber = 0
                ' The loop stops at a match or after DeviceNumber reaches deviceMatchList.Length,
                ' which is 128 slots, not the number of paths found.
                Do
                    '获取设备句柄
                    hidHandle = FileIO.CreateFile _
                     (deviceMatchList(DeviceNumber), _
                     0& _
                     , _
                     FileIO.FILE_SHARE_READ Or FileIO.FILE_SHARE_WRITE, _
                       IntPtr.Zero, _
                       FileIO.OPEN_EXISTING, _
                       0, _
                       0)
                    Debug.WriteLine(MyDebugging.ResultOfAPICall("CreateFile"))
                    Debug.WriteLine("  Returned handle: " & hidHandle.ToString)

                    If Not hidHandle.IsInvalid Then
                        ' The device is detected.

                        ' *** 
                        ' API function: HidD_GetAttributes
                        ' 
                        ' Purpose: 
                        ' Retrieves a HIDD_ATTRIBUTES structure containing the Vendor ID, 
                        ' Product ID, and Product Version Number for a device.
                        ' 
                        ' Accepts: 
                        ' A handle to the device.
                        ' A pointer to receive a HIDD_ATTRIBUTES structure.
                        ' 
                        ' Returns: 
                        ' True on success, False on failure.
                        ' ***

                        MyHid.DeviceAttributes.Size = Marshal.SizeOf(MyHid.DeviceAttributes)
                        ' 获得设备属性
                        deviceFound = Hid.HidD_GetAttributes _
                            (hidHandle, _
                            MyHid.DeviceAttributes)
                        If (deviceFound) Then

                            Debug.WriteLine("  HIDD_ATTRIBUTES structure filled without error.")
                            Debug.WriteLine("  Structure size: " & MyHid.DeviceAttributes.Size)
                            Debug.WriteLine("  Vendor ID: " & Hex(MyHid.DeviceAttributes.VendorID))
                            Debug.WriteLine("  Product ID: " & Hex(MyHid.DeviceAttributes.ProductID))
                            Debug.WriteLine("  Version Number: " & Hex(MyHid.DeviceAttributes.VersionNumber))

                            ' Find out if the device matches the one we're looking for.
                            If ((MyHid.DeviceAttributes.VendorID = MyVendorIdValue) And _
                                (MyHid.DeviceAttributes.ProductID = MyProductIdValue)) Then

                                Debug.WriteLine("  My device detected")

                                Debug.WriteLine("Device detected:")
                                Debug.WriteLine("  Vendor ID= " & Hex(MyHid.DeviceAttributes.VendorID))
                                Debug.WriteLine("  Product ID = " & Hex(MyHid.DeviceAttributes.ProductID))

                                '保存设备信息
                                myDeviceDetected = True
                                ' ***
                                ' Save the device path in a form variable. 
                                myDevicePathName = deviceMatchList(DeviceNumber)

                            Else
                                ' It's not a match
                                myDeviceDetected = False
                                ' Close the handle and continue looking.
                                hidHandle.Close()
                            End If

                        Else
                            ' There was a problem in retrieving the information.

                            Debug.WriteLine("  Error in filling HIDD_ATTRIBUTES structure.")
                            myDeviceDetected = False
                            hidHandle.Close()
                        End If

                    End If

                    ' Keep looking until we find the device or there are no devices left to examine.
                    DeviceNumber = DeviceNumber + 1

                Loop Until ((myDeviceDetected = True) Or (DeviceNumber = deviceMatchList.Length))

            End If

            ' The query-only handle from the loop stays open here for notification registration
            ' and the capability query.
            If (myDeviceDetected = True) Then
                ' The device was detected.
                ' Register to receive notifications if the device is removed or attached.
                deviceFound = MyDeviceManagement.RegisterForDeviceNotifications _
                    (myDevicePathName, _
                    FrmMyHandle, _
                    functionClassDeviceGUID, _
                    deviceNotificationHandle)
                Debug.WriteLine("RegisterForDeviceNotifications = " & deviceFound)

                ' Learn the capabilities of the device.
                MyHid.Capabilities = MyHid.GetDeviceCapabilities _
                    (hidHandle)

                ' The handle is reopened with read/write access and the stream is created only
                ' when notification registration succeeded. Otherwise the query-only handle is
                ' closed and FindTheHid returns False.
                If (deviceFound) Then

                    'GET HID USAGE AND USAGE PAGE CODES    
                    hidUsage = MyHid.GetHidUsage(MyHid.Capabilities)

                    ' ***
                    ' Get the Input report buffer size.
                    ' ***
                    GetInputReportBufferSize()

                    ' Close the handle obtained by CreateFile. 
                    hidHandle.Close()

                    ' Obtain a handle to the device with read/write access.

                    hidHandle = FileIO.CreateFile _
                        (myDevicePathName, _
                        FileIO.GENERIC_READ Or FileIO.GENERIC_WRITE, _
                        FileIO.FILE_SHARE_READ Or FileIO.FILE_SHARE_WRITE, _
                        IntPtr.Zero, _
                        FileIO.OPEN_EXISTING, _
                        0, _
                        0)
                    ' An invalid handle here leaves hidHandle invalid, and ReadReport, WriteReport
                    ' and WriteAndReadReports check IsInvalid before using the stream.
                    If (hidHandle.IsInvalid) Then
                        ' The device is a system keyboard or mouse.

                        ' Windows 2000 obtains exclusive communication with hardware 
                        ' devices such as mice and keyboards. No other software can access
                        ' Input or Output reports. An attempt to write an Output report returns
                        ' immediately with an error stating it's denied access.

                        ' Applications can access Feature reports only. Windows cannot
                        ' provide exclusive access to Feature reports.
                        exclusiveAccess = True  '可能系统占线在互斥访问

                        Debug.WriteLine("The device is a system " & hidUsage & ".")
                        Debug.WriteLine("Windows 2000 and Windows XP obtain exclusive access to Input and Output reports for this devices.")
                        Debug.WriteLine("Applications can access Feature reports only.")

                    Else
                        ' The device is not a system mouse or keyboard.

                        ' Make sure this device's Input report buffer is big enough
                        ' to contain the Input report, and save the size. 

                        If (MyHid.Capabilities.InputReportByteLength > 0) Then

                            Array.Resize(inputReportBuffer, MyHid.Capabilities.InputReportByteLength)
                            ' The stream wraps hidHandle, so closing the stream also closes the
                            ' handle. Its buffer size equals one input report, which includes the
                            ' report ID byte.
                            fileStreamdevicedata = New FileStream(hidHandle, FileAccess.ReadWrite, inputReportBuffer.Length, False)

                            Debug.WriteLine("fileStreamdevicedata OK")
                        End If
                        If (MyHid.Capabilities.OutputReportByteLength > 0) Then
                            Array.Resize(outputReportBuffer, MyHid.Capabilities.OutputReportByteLength)
                            If (MyHid.Capabilities.InputReportByteLength = 0) Then
                                fileStreamdevicedata = New FileStream(hidHandle, FileAccess.ReadWrite, outputReportBuffer.Length, False)
                            End If

                        End If
                        MyHid.FlushQueue(hidHandle)

                    End If

                Else
                    hidHandle.Close()
                    myDeviceDetected = False
                End If
            Else
                ' The device wasn't detected.
                Debug.WriteLine("Device not found.")
            End If

        Catch ex As Exception
            ' Every exception is swallowed, and the result is whatever myDeviceDetected holds at
            ' that point.
            Debug.WriteLine("FindTheHid异常：" & ex.ToString)
        End Try
        Return myDeviceDetected
    End Function

    Private Sub GetInputReportBufferSize()
        Dim NumberOfInputBuffers As Integer

        ' Retrieves the number of input reports the host can store.
        Try
            ' The count is only logged and does not change any buffer size.
            MyHid.GetNumberOfInputBuffers _
                (hidHandle, _
                NumberOfInputBuffers)
            Debug.WriteLine("dev GetInputReportBufferSize:" & NumberOfInputBuffers)
        Catch ex As Exception
            Debug.WriteLine("dev" & ex.ToString)
            Throw
        End Try
    End Sub

    Sub ReadReport()
        Try
            Dim success1 As Boolean = False

            '
            ' ***
            ' Don't attempt to read an Input report if hidHandle is invalid.
            ' This can happen if the device is a system mouse or keyboard.
            ' ***
            '
            If Not (hidHandle.IsInvalid) Then
                success1 = False
                '
                ' ***
                ' Don't attempt to read an Input report if InputReportByteLength is 0.
                ' ***
                '
                If (MyHid.Capabilities.InputReportByteLength > 0) Then
                    '
                    ' ***
                    ' To enable reading an Input report
                    ' from the device, set up a
                    ' buffer to hold the report.
                    ' ***
                    '
                    Array.Resize(inputReportBuffer, MyHid.Capabilities.InputReportByteLength)
                    ' GetInputReportData later sets 2 or 4, and OnReadTimeout sets 3.
                    transferInProgress = 0
                    Debug.WriteLine("inputReportBuffer.Length:" & inputReportBuffer.Length)
                    If fileStreamdevicedata.CanRead = True Then
                        Debug.WriteLine("fileStreamdeviceReaddata.CanRead=True")
                        ' The timer starts before BeginRead. If no report arrives within 5000 ms,
                        ' OnReadTimeout closes the connection, and a successful EndRead stops it.
                        tmrReadTimeout.Start() '开始一个异步读定时器
                        ' The buffer is also passed as the state object. The callback may run on
                        ' another thread, so callers should wait for transferInProgress to change
                        ' before reading inputReportBuffer.
                        fileStreamdevicedata.BeginRead(inputReportBuffer, 0, inputReportBuffer.Length, New AsyncCallback(AddressOf GetInputReportData), inputReportBuffer)

                    Else
                        CloseCommunications()
                        Debug.WriteLine("The attempt to read an Input report has failed. fileStreamdevicedata.CanRead=false")
                    End If


                Else
                    Debug.WriteLine("No attempt to read an Input report was made.")
                    Debug.WriteLine("The HID doesn't have an Input report.")

                End If
            Else
                Debug.WriteLine("Invalid handle. The device is probably a system mouse or keyboard.")
                Debug.WriteLine("No attempt to write an Output report or read an Input report was made.")

            End If
        Catch ex As Exception
            Debug.WriteLine("dev" & ex.ToString)
            Throw
        End Try

    End Sub
    Private Sub readFuc()
        transferInProgress = 0
        If fileStreamdevicedata.CanRead = True Then
            Debug.WriteLine("fileStreamdevicedata.CanRead=True")
            tmrReadTimeout.Start() '开始一个异步读定时器
            fileStreamdevicedata.BeginRead(inputReportBuffer, 0, inputReportBuffer.Length, New AsyncCallback(AddressOf GetInputReportData), inputReportBuffer)
        Else
            Debug.WriteLine("The attempt to read an Input report has failed. fileStreamdevicedata.CanRead=false")
            CloseCommunications()
        End If
    End Sub
    Private Sub GetInputReportData(ByVal ar As IAsyncResult)
        Try
            ' The field is taken back from AsyncState so it points at the array this read filled,
            ' even if it was resized or replaced while the read was pending.
            inputReportBuffer = CType(ar.AsyncState, Byte())
            ' EndRead throws if the read failed or the stream was closed meanwhile, for example by
            ' a timeout. The catch below then stops the timer and sets transferInProgress to 4
            ' unless the timeout has already set it to 3.
            Me.fileStreamdevicedata.EndRead(ar)
            tmrReadTimeout.Stop() '读报告读到后关闭超时计时器
            transferInProgress = 2

            If ar.IsCompleted Then
            Else

                Debug.WriteLine("The attempt to read an Input report has failed.Read完成但有失败ar.IsCompleted")
            End If
        Catch ex As Exception
            tmrReadTimeout.Stop()
            If transferInProgress <> 3 Then
                transferInProgress = 4
            End If
            Debug.WriteLine("GetInputReportData 产生异常：" & ex.ToString)
        End Try

    End Sub
    Function WriteReport() As Boolean
        Dim Tempstr As String
        Dim k As Integer
        Dim success As Boolean = False
        Try
            If Not (hidHandle.IsInvalid) Then
                ' The device is not a system mouse or keyboard.
                ' Allow read and write.

                If (MyHid.Capabilities.OutputReportByteLength > 0) Then
                    Array.Resize(outputReportBuffer, MyHid.Capabilities.OutputReportByteLength)
                    ' Byte 0 is the HID report ID, and 0 is the value used when the device has no
                    ' report IDs. Array.Resize keeps the existing contents, so callers fill bytes
                    ' 1 and up before calling, and only byte 0 is overwritten here.
                    outputReportBuffer(0) = 0
                    If (fileStreamdevicedata.CanWrite = True) Then
                        ' This write blocks, and no timeout covers it.
                        fileStreamdevicedata.Write(Me.outputReportBuffer, 0, Me.outputReportBuffer.Length)
                        Debug.WriteLine("An Output report has been written.")
                        Debug.WriteLine(" Output Report ID: " + String.Format("{0:X2} ", Me.outputReportBuffer(0)))
                        ' Let's see the Output report data.
                        Debug.WriteLine(" Output Report Data:")

                        ' The report ID at index 0 is logged above, so only the data bytes are
                        ' listed here.
                        For k = 1 To UBound(outputReportBuffer)
                            Tempstr = String.Format("{0:D2} ", Me.outputReportBuffer(k))
                            Debug.WriteLine(k & ":" & Tempstr)
                        Next
                        Debug.WriteLine("写入成功")
                        success = True
                    Else
                        CloseCommunications()
                        Debug.WriteLine("The attempt to read an Input report has failed. fileStreamdevicedata.CanWrite=False")

                    End If
                Else
                    Debug.WriteLine("The HID doesn't have an Output report.")

                End If

            Else
                Debug.WriteLine("Invalid handle. The device is probably a system mouse or keyboard.")
                Debug.WriteLine("No attempt to write an Output report or read an Input report was made.")
            End If


        Catch ex As Exception
            Debug.WriteLine("dev WriteReport异常0：" & ex.ToString)

            CloseCommunications()

        End Try
        Return success

    End Function
    ''' <summary>
    ''' Writes one output report and then starts an asynchronous read. It returns before the read
    ''' completes, so progress is seen through transferInProgress.
    ''' </summary>
    Public Sub WriteAndReadReports()


        Try
            ' If the device hasn't been detected, was removed, or timed out on a previous attempt
            ' to access it, look for the device.

            If (myDeviceDetected = False) Then
                myDeviceDetected = FindTheHid()
            End If

            If (myDeviceDetected = True) Then

                ' ***
                ' Don't attempt to exchange reports if the device isn't detected.
                ' ***

                transferInProgress = 0

                '===============================================================
                'Write a report

                ' Don't attempt to write an Output report if hidHandle is invalid.
                ' This can happen if the device is a system mouse or keyboard.

                If Not (hidHandle.IsInvalid) Then
                    ' The device is not a system mouse or keyboard.
                    ' Allow read and write.

                    ' Don't attempt to send an Output report if the HID has no
                    ' Output report.
                    If (MyHid.Capabilities.OutputReportByteLength > 0) Then
                        Array.Resize(outputReportBuffer, MyHid.Capabilities.OutputReportByteLength)
                        outputReportBuffer(0) = 0
                        If (fileStreamdevicedata.CanWrite = True) Then
                            fileStreamdevicedata.Write(Me.outputReportBuffer, 0, Me.outputReportBuffer.Length)
                            ' The write is synchronous, so reaching this line means the report was
                            ' accepted. The read below is still pending.
                            transferInProgress = 1
                        Else
                            Debug.WriteLine("The attempt to read an Input report has failed. fileStreamdevicedata.CanWrite=False")
                            CloseCommunications()

                        End If
                    Else
                        Debug.WriteLine("The HID doesn't have an Output report.")

                    End If
                    '=================================================================
                    ' Read a report

                    ' ***
                    ' To enable reading an Input report
                    ' from the device, set up a
                    ' buffer to hold the report.
                    ' ***

                    ' Don't attempt to read an Input report if InputReportByteLength is 0.
                    If (MyHid.Capabilities.InputReportByteLength > 0) Then
                        Array.Resize(inputReportBuffer, MyHid.Capabilities.InputReportByteLength)
                        If fileStreamdevicedata.CanRead = True Then
                            tmrReadTimeout.Start() '开始一个异步读定时器

                            Dim FileStreamAsyncResultOBJ As IAsyncResult = Nothing
                            fileStreamdevicedata.BeginRead(Me.inputReportBuffer, 0, Me.inputReportBuffer.Length, New AsyncCallback(AddressOf GetInputReportData), Me.inputReportBuffer)

                        Else
                            Debug.WriteLine("The attempt to read an Input report has failed. fileStreamdevicedata.CanRead=False")
                            CloseCommunications()
                        End If

                    Else
                        Debug.WriteLine("No attempt to read an Input report was made.")
                        Debug.WriteLine("The HID doesn't have an Input report.")

                    End If

                Else
                    Debug.WriteLine("Invalid handle. The device is probably a system mouse or keyboard.")
                    Debug.WriteLine("No attempt to write an Output report or read an Input report was made.")
                    ' The handle is not closed here, and the next call searches for the device
                    ' again.
                    myDeviceDetected = False
                    ' Signal the need to obtain a new handle.
                End If

            End If
        Catch ex As Exception
            Debug.WriteLine("WriteAndReadReports异常：" & ex.ToString)
            transferInProgress = 4
            CloseCommunications()
        End Try

    End Sub

    ''' <summary>
    ''' This runs after timeouts, failed stream checks and exceptions. Clearing myDeviceDetected
    ''' makes the next WriteAndReadReports call FindTheHid again.
    ''' </summary>
    Sub CloseCommunications()
        If Not (fileStreamdevicedata Is Nothing) Then
            fileStreamdevicedata.Close()
            Debug.WriteLine("CloseCommunications: fileStreamdevicedata.Close()")
        End If
        ' Closing the stream above already closes this handle, and a second Close on a
        ' SafeFileHandle has no further effect.
        If hidHandle IsNot Nothing AndAlso Not hidHandle.IsInvalid Then
            hidHandle.Close()
            Debug.WriteLine("CloseCommunications: hidHandle.Close()")
        End If
        myDeviceDetected = False

        MyDeviceManagement.StopReceivingDeviceNotifications(deviceNotificationHandle)
    End Sub

End Class
