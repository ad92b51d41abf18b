' Wraps user32 and gdi32 calls that turn bitmaps and cursor files into WinForms Cursor objects and
' that swap the system-wide arrow pointer. CreateMyCursor turns a bitmap into an icon handle,
' reads the icon's mask and colour bitmaps, rebuilds them as a cursor with the requested hotspot,
' and frees the intermediate handles. myMouseCursor loads a cursor file and injects its handle
' into a Cursor. SetWindowsCursor replaces the normal arrow for every application, and
' ReBackWindowsCursor reloads the cursor scheme to undo that.
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports System.Windows.Forms

Module CreateCursor
    <DllImport("user32.Dll", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)>
    Private Function GetIconInfo(ByVal hIcon As IntPtr, ByRef pIconInfo As IconInfo) As Boolean
    End Function

    <DllImport("user32.Dll", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)>
    Private Function CreateIconIndirect(ByRef pIconInfo As IconInfo) As IntPtr
    End Function

    <DllImport("user32.Dll", SetLastError:=True, ExactSpelling:=True)>
    Private Function DestroyIcon(ByVal hIcon As IntPtr) As Boolean
    End Function

    <DllImport("gdi32.Dll", SetLastError:=True, ExactSpelling:=True)>
    Private Function DeleteObject(ByVal hObject As IntPtr) As Boolean
    End Function

    <DllImport("user32", EntryPoint:="LoadCursorFromFileA", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)>
    Function LoadCursorFromFile(ByVal lpFileName As String) As IntPtr
    End Function

    <DllImport("user32", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)>
    Function SetSystemCursor(ByVal hCursor As IntPtr, ByVal id As Integer) As Boolean
    End Function
    <DllImport("user32", EntryPoint:="SystemParametersInfoA", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)>
    Public Function SystemParametersInfo(ByVal uiAction As Integer, ByVal uiParam As Integer, ByVal pvParam As IntPtr, ByVal fWinIni As Integer) As Boolean
    End Function

    ''' <summary>
    ''' The hotspot is the pixel, counted from the top-left corner, that marks the pointer position;
    ''' Common passes 0,0.
    ''' </summary>
    Public Function CreateMyCursor(ByVal bmp As Bitmap, ByVal xHotSpot As Integer, ByVal yHotSpot As Integer) As Cursor
        Dim ptr As IntPtr = bmp.GetHicon()
        Dim tmp As IconInfo = New IconInfo
        Try
            ' GetIconInfo fills tmp with handles to the icon's mask and colour bitmaps, and this
            ' method must delete those handles once the cursor is built.
            GetIconInfo(ptr, tmp)
        Catch ex As EntryPointNotFoundException
            ' Mono's user32 has no GetIconInfo/CreateIconIndirect: Mono's own cursor maker takes
            ' the same bitmap and hotspot, on a 32x32 canvas (its X11 cursors need a width that is a
            ' multiple of 8).
            Dim img As New Bitmap(32, 32)
            Graphics.FromImage(img).DrawImage(bmp, 0, 0, bmp.Width, bmp.Height)
            ' Calls the non-public XplatUI.DefineCursor through reflection, passes the padded
            ' image as both bitmap and mask, and wraps the handle it returns.
            Return New Cursor(CType(GetType(Cursor).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("DefineCursor", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, New Object() {img, img, Color.White, Color.White, xHotSpot, yHotSpot}), IntPtr))
        End Try
        tmp.xHotspot = xHotSpot
        tmp.yHotspot = yHotSpot
        ' False marks the result as a cursor, so CreateIconIndirect uses the hotspot fields; for
        ' an icon they are ignored and the centre is used.
        tmp.fIcon = False
        Dim hCursor As IntPtr = CreateIconIndirect(tmp)
        ' CreateIconIndirect copies the bitmaps into the new cursor, so the source icon and both
        ' bitmaps can be freed here, while hCursor lives on inside the returned Cursor.
        DestroyIcon(ptr)
        DeleteObject(tmp.hbmMask)
        DeleteObject(tmp.hbmColor)
        Return New Cursor(hCursor)
    End Function
    Public Function myMouseCursor(ByVal MouseFilePath As String) As Cursor
        ' Starts as a Cursor that shares the current cursor's handle, so any failure below returns
        ' the pointer already in use.
        Dim xx = New Cursor(Cursor.Current.Handle)
        Try
            Dim ptr As IntPtr = LoadCursorFromFile(MouseFilePath)
            If ptr = IntPtr.Zero Then Throw New System.ComponentModel.Win32Exception(Marshal.GetLastWin32Error())
            ' Cursor.Handle is read-only, so the private field named handle is set through
            ' reflection to the loaded cursor.
            xx.GetType.InvokeMember("handle", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.SetField, Nothing, xx, New Object() {ptr})
        Catch ex As Exception
            ' Errors are only logged through Form1.zDebug, and the fallback cursor is returned in
            ' their place.
            Form1.zDebug(ex.ToString())
        End Try

        myMouseCursor = xx
    End Function
    Public Sub SetWindowsCursor(ByVal myCursor As Cursor)
        ' OCR_NORMAL is the standard arrow; SetSystemCursor changes it for every application until
        ' the cursors are reloaded.
        Dim cursorType As Integer = &H7F00 'OCR_NORMAL
        SetSystemCursor(myCursor.Handle, cursorType)
    End Sub
    Public Sub ReBackWindowsCursor()
        Dim uiAction As Integer = 87 'SPI_SETCURSORS
        Dim fWinIni As Integer = 2 'SPIF_SENDCHANGE
        ' SPI_SETCURSORS with no parameters reloads the user's cursor scheme and so undoes
        ' SetWindowsCursor; SPIF_SENDCHANGE broadcasts the change to other windows.
        SystemParametersInfo(uiAction, 0, IntPtr.Zero, fWinIni)
    End Sub
    ''' <summary>
    ''' Mirrors the Win32 ICONINFO layout field for field, and the ByRef marshalling depends on this
    ''' exact order.
    ''' </summary>
    Public Structure IconInfo
        Public fIcon As Boolean
        Public xHotspot As Integer
        Public yHotspot As Integer
        Public hbmMask As IntPtr
        Public hbmColor As IntPtr
    End Structure
End Module
