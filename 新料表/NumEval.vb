''' <summary>计算弯钩、长度等设置中的算式（调用方已把 d 换成直径）：+ - * / 和括号。</summary>
Public Class NumEval
    ''' <summary>
    ''' Parsing descends by precedence: 加减 calls 乘除, which calls 因子, so * and / bind tighter than +
    ''' and -, and each level folds left to right; for example 8-2*3 gives 2 and 8/2/2 gives 2.
    ''' </summary>
    Public Shared Function Eval(表达式 As String) As Double
        Dim 式 As String = 表达式.Replace(" ", "")
        Dim 位置 As Integer = 0
        Dim 结果 As Double = 加减(式, 位置)
        ' Anything left over, such as a stray ) or a letter, throws instead of being ignored.
        If 位置 < 式.Length Then Throw New FormatException("算式有误: " & 表达式)
        Return 结果
    End Function

    Private Shared Function 加减(式 As String, ByRef 位置 As Integer) As Double
        Dim 值 As Double = 乘除(式, 位置)
        While 位置 < 式.Length AndAlso (式(位置) = "+"c OrElse 式(位置) = "-"c)
            位置 += 1
            If 式(位置 - 1) = "+"c Then 值 += 乘除(式, 位置) Else 值 -= 乘除(式, 位置)
        End While
        Return 值
    End Function

    Private Shared Function 乘除(式 As String, ByRef 位置 As Integer) As Double
        Dim 值 As Double = 因子(式, 位置)
        While 位置 < 式.Length AndAlso (式(位置) = "*"c OrElse 式(位置) = "/"c)
            位置 += 1
            If 式(位置 - 1) = "*"c Then 值 *= 因子(式, 位置) Else 值 /= 因子(式, 位置)
        End While
        Return 值
    End Function

    Private Shared Function 因子(式 As String, ByRef 位置 As Integer) As Double
        ' Unary minus recurses, so --2 gives 2 and -(1+2) gives -3.
        If 位置 < 式.Length AndAlso 式(位置) = "-"c Then
            位置 += 1
            Return -因子(式, 位置)
        End If
        If 位置 < 式.Length AndAlso 式(位置) = "("c Then
            位置 += 1
            Dim 值 As Double = 加减(式, 位置)
            If 位置 >= 式.Length OrElse 式(位置) <> ")"c Then Throw New FormatException("括号不配对: " & 式)
            位置 += 1
            Return 值
        End If
        Dim 起点 As Integer = 位置
        ' A run like 1.2.3 is taken whole, so Double.Parse throws on it.
        While 位置 < 式.Length AndAlso (Char.IsDigit(式(位置)) OrElse 式(位置) = "."c)
            位置 += 1
        End While
        If 位置 = 起点 Then Throw New FormatException("算式有误: " & 式)
        ' Invariant culture keeps . as the decimal point whatever the system locale.
        Return Double.Parse(式.Substring(起点, 位置 - 起点), Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
