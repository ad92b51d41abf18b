''' <summary>
''' Holds application-wide shared state: two custom cursors built from resource bitmaps when the
''' module initializes, a shared WinLib instance used for logging elsewhere, and font and color
''' settings read by the forms.
''' </summary>
Module Common
    ''' <summary>
    ''' Each cursor is the resource bitmap scaled to 30x29 pixels, with its hot spot at the top-left
    ''' corner (0, 0).
    ''' </summary>
    Public myCursorStyle0 = CreateCursor.CreateMyCursor(New Bitmap(My.Resources.mouse0, 30, 29), 0, 0)
    Public myCursorStyle1 = CreateCursor.CreateMyCursor(New Bitmap(My.Resources.mouse1, 30, 29), 0, 0)
    Public winAPI As New WinLib
    Public myFontName As String = "宋体" ' 设置TextBOx内字体
    Public FMYH As FontFamily
    Public myFontST As FontFamily

    Public myFontYH9 As Font
    Public myFontYH9Bold As Font
    Public myFontYH10 As Font
    Public myFontYH12B As Font
    ''' <summary>
    ''' All colors are fully opaque, with gray levels 50, 40 and 20.
    ''' </summary>
    Public myBackColor = Color.FromArgb(255, 50, 50, 50)
    Public myTabPageBackColor = Color.FromArgb(255, 40, 40, 40)
    Public myTextBackColor = Color.FromArgb(255, 20, 20, 20)
    Public myTextSelectBackColor = Color.Green

End Module
