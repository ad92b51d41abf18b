' Represents a complex number as two public Double fields and offers arithmetic, magnitude,
' argument and text formatting on it. Each arithmetic method builds a new Complex from its
' operands' fields and leaves both operands unchanged. Overloads such as Add(c, d), Mod2, Abs(c)
' and Arg read only their arguments, so the instance they are called on plays no part. Divide
' checks for Nothing and for a zero divisor, whereas Divs and the overloads that take a real
' number rely on Double arithmetic alone.
Imports System.Diagnostics
Public Class Complex
    Public re As Double      '记录复数的实部
    Public vi As Double      '记录复数的虚部

    ''' <summary>
    ''' Leaves both parts at zero, a value Show prints as 0.
    ''' </summary>
    Sub New()

    End Sub
    Sub New(realPart As Double, imagPart As Double)
        re = realPart
        vi = imagPart
    End Sub
    ''' <summary>
    ''' Gives the same result as Add, but can be written as a + b.
    ''' </summary>
    Public Shared Operator +(a As Complex, b As Complex) As Complex
        Dim result As New Complex(a.re + b.re, a.vi + b.vi)
        Return result
    End Operator
    Public Function Add(c As Complex) As Complex     '实现复数加法
        Return New Complex(re + c.re, vi + c.vi)
    End Function
    Public Function Minus(c As Complex) As Complex   '实现复数减法
        Return New Complex(re - c.re, vi - c.vi)
    End Function
    Public Function Muls(c As Complex) As Complex    '实现复数乘法
        ' Example: (1+2i) times (3+4i) gives 3-8 = -5 for the real part and 6+4 = 10 for the
        ' imaginary part, so -5+10i.
        Return New Complex(re * c.re - vi * c.vi, vi * c.re + re * c.vi)
    End Function
    Public Function Divs(c As Complex) As Complex    '实现复数除法
        ' Multiplies by the divisor's conjugate and divides by its squared magnitude:
        ' (1+2i)/(3+4i) has denominator 25, real part (3+8)/25 = 0.44 and imaginary part (6-4)/25
        ' = 0.08. A zero divisor gives NaN parts rather than an exception.
        Return New Complex(
            (re * c.re + vi * c.vi) / (c.re * c.re + c.vi * c.vi),
            (c.re * vi - re * c.vi) / (c.re * c.re + c.vi * c.vi))
    End Function

    Public Function Divide(c As Complex) As Complex
        If (Not c Is Nothing) Then    '判断公共
            ' One non-zero part is enough to make the denominator positive.
            If (c.re <> 0 Or c.vi <> 0) Then
                Dim re1 = (re * c.re + vi * c.vi) / (c.re * c.re + c.vi * c.vi)
                Dim vi1 = (vi * c.re - re * c.vi) / (c.re * c.re + c.vi * c.vi)
                Return (New Complex(re1, vi1))
            Else    '如果c为零
                ' The result is a new object with the dividend's values, so callers get no signal
                ' that the divisor was zero.
                Return (New Complex(re, vi))    '返回自己本身
            End If
        Else
            Debug.WriteLine("Error:参与运算的对象c为空！")
            Throw New Exception("Error:参与运算的对象为空！")    '抛出异常:参与运算的对象为空！  
        End If
    End Function
    Public Function Mod1() As Complex      '实现复数取模基本函数
        ' Squares each part separately: 3+4i gives 9+16i, and SQ of that result, sqrt(9+16) = 5,
        ' equals Abs.
        Return New Complex(re * re, vi * vi)
    End Function
    Public Function Mod2(c As Complex) As Complex  '实现复数取模 
        Return New Complex(c.re * c.re, c.vi * c.vi)
    End Function
    Public Function Abs() As Double     '实现取绝对值 
        Return Math.Sqrt(re * re + vi * vi)
    End Function
    Public Function Abs(c As Complex) As Double '实现取绝对值 
        Return Math.Sqrt(c.re * c.re + c.vi * c.vi)
    End Function
    Public Function Angle() As Double   '返回复数的幅角
        Dim MyArg As Double       '定义复数自身或者输入复数的幅角参数
        If (re <> 0) Then       '幅角的正切为虚部比实部
            ' Atan returns values only between -π/2 and π/2, so -1-1i and 1+1i both give π/4.
            MyArg = Math.Atan(vi / re)
        Else
            If (vi > 0) Then    '幅角为正π/2
                MyArg = (Math.PI / 2)
            ElseIf (vi < 0) Then '幅角为负π/2
                MyArg = (Math.PI / 2) * (-1)
            Else         '幅角为零
                ' The origin gets an argument of 0.
                MyArg = Math.Atan(0)
            End If
        End If
        Return MyArg    '返回自身的幅角
    End Function
    ''' <summary>
    ''' Uses the same branches as Angle, but on c instead of the instance.
    ''' </summary>
    Public Function Arg(c As Complex) As Double  '返回复数的幅角
        Dim MyArg As Double
        If (c.re <> 0) Then   '幅角的正切为虚部比实部
            MyArg = Math.Atan(c.vi / c.re)
        Else
            If (c.vi > 0) Then    '幅角为正π/2
                MyArg = (Math.PI / 2)
            ElseIf (c.vi < 0) Then  '幅角为负π/2
                MyArg = (Math.PI / 2) * (-1)
            Else            '幅角为零
                MyArg = Math.Atan(0)
            End If
        End If
        Return MyArg
    End Function
    Public Overrides Function ToString() As String    '显示复数 
        ' A value such as 2+0.000001i prints as just 2.
        If (Math.Abs(vi) < 0.00001) Then    '虚数如果为零或者很小，则只返回实数
            Return ("" & re)    '将实数与空字符串连接
        Else
            Return ("" & re & "+" & vi & Chr(Asc("i")))  '将实数,+好,虚数,i 连接
        End If
    End Function
    Public Function SQ() As Double      '求根号   
        ' Takes the square root of the plain sum of the two parts, so a negative sum gives NaN.
        Return Math.Sqrt(re + vi)
    End Function
    Public Function Just(c As Complex) As String   '判断复数相等   
        ' Compares exactly, so two values that differ only by rounding give NO.
        If (re = c.re And vi = c.vi) Then
            Return ("YES")  '如果实部与虚部相等,则输出YES
        Else
            Return ("NO")     '不相等,输出NO
        End If
    End Function
    Public Function Show() As String        'show方法显示复数
        Dim str = ""             '定义一个字符串变量
        If (re = 0 And vi = 0) Then   '实部为零,虚部为零
            str = "0"
        ElseIf (re = 0 And vi <> 0) Then '实部为零,虚部不等于零
            str = "" & vi & Chr(Asc("i"))    '如果实部为零，那么不输出实部部分,需要连接虚数单位i
        ElseIf (re <> 0 And vi = 0) Then '实部不等于零,虚部为零
            str = "" & re & "" & ""    '还不如直接ToString方法
        ElseIf (re <> 0 And vi <> 0) Then '实部不等于零,虚部不等于零
            If (vi > 0) Then    '如果虚部大于零,实部与虚部中间输出一个+号
                str = "" & re & "+" & vi & Chr(Asc("i"))
            Else
                ' A negative imaginary part adds no separator because its own minus sign prints:
                ' re 3 and vi -2 give 3-2i.
                str = "" & re & "" & vi & Chr(Asc("i"))
            End If
        End If
        Return str      '返回连接的字符串
    End Function
    Public Function Add(d As Double) As Complex  '复数加实数
        Return New Complex(re + d, vi)       'complex类型的子类,存储复数的实部与虚部
    End Function
    Public Function Add(c As Complex, d As Double) As Complex '复数加实数
        Return New Complex(c.re + d, c.vi)       'complex类型的子类,存储复数的实部与虚部
    End Function
    Public Function Add(d As Double, c As Complex) As Complex '复数加实数
        Return New Complex(d + c.re, c.vi)       'complex类型的子类,存储复数的实部与虚部
    End Function
    Public Function Minus(c As Complex, d As Double) As Complex '复数减实数
        Return New Complex(c.re - d, c.vi)       'complex类型的子类,存储复数的实部与虚部
    End Function
    Public Function Minus(d As Double, c As Complex) As Complex '复数减实数
        ' Subtracting from a real number negates the imaginary part: 5 - (2+3i) gives 3-3i.
        Return New Complex(d - c.re, -c.vi)       'complex类型的子类,存储复数的实部与虚部
    End Function
    Public Function Muls(c As Complex, d As Double) As Complex '复数乘实数
        Return New Complex(c.re * d, c.vi * d)       'complex类型的子类,存储复数的实部与虚部
    End Function
    Public Function Muls(d As Double, c As Complex) As Complex '复数乘实数
        Return New Complex(d * c.re, d * c.vi)       'complex类型的子类,存储复数的实部与虚部
    End Function
    Public Function Divs(c As Complex, d As Double) As Complex '复数除实数
        ' A d of 0 gives infinite or NaN parts rather than an exception.
        Return New Complex(c.re / d, c.vi / d)       'complex类型的子类,存储复数的实部与虚部
    End Function
    Public Function Divs(d As Double, c As Complex) As Complex '复数除实数
        ' Treats d as d+0i and divides it by c, so 1 divided by 0+1i gives 0-1i.
        Return New Complex(d, 0).Divs(c)       'complex类型的子类,存储复数的实部与虚部
    End Function
End Class
