' Holds shared appearance settings: two custom cursors built when the module starts, each from a
' bundled image scaled to 30x29 with a top-left hotspot, plus the font CloseWindow applies and two
' text box colours.
Imports System.Drawing.Imaging
Imports System.Drawing

Module Common
    Public myCursorStyle0 = CreateMyCursor(New Bitmap(My.Resources.mouse0, 30, 29), 0, 0)      '自定义鼠标 拖动图标
    Public myCursorStyle1 = CreateMyCursor(New Bitmap(My.Resources.mouse1, 30, 29), 0, 0)      '自定义鼠标 动画修改图标

    Public myFontName As String = "宋体"
    Public myFontYH9 As New Font(New FontFamily(myFontName), 9, FontStyle.Regular, GraphicsUnit.Point)       '定义文本控件字体格式
    Public myTextBackColor = Color.FromArgb(255, 20, 20, 20)        '定义 textBox 控件背景颜色
    Public myTextSelectBackColor = Color.Green        '定义 textBox 控件选中时的背景颜色

End Module
