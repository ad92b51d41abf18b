''' <summary>
''' Builds mouse cursors and installs them system-wide through user32 calls. Bitmaps become cursors
''' by copying their icon data and setting a hot spot. Cursor files are loaded by swapping the
''' handle inside a Cursor object. A cursor installed as the system normal arrow stays active until
''' the system cursor set is reloaded, so setting and restoring are meant to be used as a pair.
''' </summary>
Module CreateCursor
    Public Structure IconInfo
        Public fIcon As Boolean
        Public xHotspot As Integer
        Public yHotspot As Integer
        Public hbmMask As IntPtr
        Public hbmColor As IntPtr
    End Structure

    Private Declare Function GetIconInfo Lib "user32.dll" (ByVal hIcon As IntPtr, ByRef pIconInfo As IconInfo) As Boolean
    Private Declare Function CreateIconIndirect Lib "user32.dll" (ByRef pIconInfo As IconInfo) As IntPtr
    Public Declare Function LoadCursorFromFile Lib "user32" Alias "LoadCursorFromFileA" ( _
                                                         ByVal lpFileName As String) As IntPtr

    Public Declare Function SetSystemCursor Lib "user32" ( _
           ByVal hCursor As IntPtr, ByVal id As Integer) As Boolean

    Public Declare Function SystemParametersInfo Lib "user32" Alias "SystemParametersInfoA" ( _
          ByVal uiAction As Integer, ByVal uiParam As Integer, ByVal pvParam As IntPtr, ByVal fWinLni As Integer) As Boolean
    ' 设置光标
    Public Function CreateMyCursor(ByVal bmp As Bitmap, ByVal xHotSpot As Integer, ByVal yHotSpot As Integer) As Cursor
        ' GetHicon yields an icon handle, and GetIconInfo then fills tmp with that icon's mask and
        ' color bitmaps so a new cursor can be built from them.
        Dim ptr As IntPtr = bmp.GetHicon
        Dim tmp As New IconInfo
        GetIconInfo(ptr, tmp)
        tmp.xHotspot = xHotSpot
        tmp.yHotspot = yHotSpot
        ' Setting fIcon to False makes CreateIconIndirect build a cursor, and only cursors use the
        ' hot spot values set above.
        tmp.fIcon = False
        ptr = CreateIconIndirect(tmp)
        Return New Cursor(ptr)
    End Function

    ' 设置自定义光标
    Public Function myMouseCursor(ByVal MouseFilePath As String) As Cursor
        ' This starts from the current cursor's handle, so a usable cursor is still returned if
        ' loading the file fails.
        Dim myMouseC As New Cursor(Cursor.Current.Handle)
        Try
            Dim wdb As IntPtr = LoadCursorFromFile( _
               MouseFilePath)
            ' Cursor has no public setter for its handle, so reflection writes the loaded handle
            ' into the instance field named handle.
            myMouseC.GetType.InvokeMember("handle", _
           System.Reflection.BindingFlags.Instance Or _
           System.Reflection.BindingFlags.Public Or _
           System.Reflection.BindingFlags.NonPublic Or _
           System.Reflection.BindingFlags.SetField, _
            Nothing, myMouseC, New Object() {wdb})
        Catch ex As Exception
            ' Errors are logged, and the fallback cursor from above is returned.
            winAPI.zDebug(ex.ToString)
        End Try
        Return myMouseC
    End Function

    ' 设置成系统鼠标指针
    Public Sub SetWindowsCursor(ByVal myCursor As Cursor)
        Const OCR_NORMAL As Int32 = &H7F00
        ' &H7F00 is the slot for the standard arrow, so the given cursor replaces the normal
        ' pointer everywhere.
        SetSystemCursor(myCursor.Handle, OCR_NORMAL)
    End Sub

    ' 重新恢复系统鼠标
    Public Sub ReBackWindowsCursor()
        Const SPI_SETCURSORS As Int32 = &H57
        Const SPIF_SENDCHANGE As Int32 = &H2
        ' SPI_SETCURSORS with zero and a null pointer reloads the system cursors, undoing
        ' SetWindowsCursor. SPIF_SENDCHANGE broadcasts the settings change.
        SystemParametersInfo(SPI_SETCURSORS, _
          0, IntPtr.Zero, SPIF_SENDCHANGE)
    End Sub

End Module
