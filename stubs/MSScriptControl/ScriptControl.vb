' Stand-in for the Windows Script Control (MSScriptControl.ScriptControl, a COM component that is not
' available here), written for this program. It evaluates only the expressions the program builds:
' numbers, + - * / ^, unary + and -, parentheses and the functions SIN COS TAN ATN EXP LOG SQR ABS SGN
' INT FIX, with VBScript precedence. A name left unsubstituted counts as 0.
' Errors as read through Err.Number: 5 invalid argument, 6 overflow, 11 division by zero,
' 13 unknown function, 1002 syntax error.
Imports System.Globalization
Imports System.Runtime.InteropServices

Namespace MSScriptControl

    Public Class ScriptControl

        Private mText As String
        Private mPos As Integer

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Language is only stored and never read in this stub, whereas the COM control uses it to
        ''' choose the script engine.
        ''' </summary>
        Public Property Language As String

        ''' <summary>
        ''' Every result comes back as a Double here, whereas the COM control returns the VBScript
        ''' value with its own subtype, such as an Integer for 2+3. VBScript operators, comparisons,
        ''' strings and hex literals that the COM control accepts raise a syntax error here.
        ''' </summary>
        Public Function Eval(expr As String) As Object
            mText = If(expr, "").ToUpperInvariant()
            mPos = 0
            Dim value As Double = ParseSum()
            SkipBlanks()
            If mPos < mText.Length Then Throw SyntaxError()
            Return value
        End Function

        ' sum := product { (+|-) product }
        Private Function ParseSum() As Double
            Dim value As Double = ParseProduct()
            Do
                If Accept("+"c) Then
                    value = Checked(value + ParseProduct())
                ElseIf Accept("-"c) Then
                    value = Checked(value - ParseProduct())
                Else
                    Return value
                End If
            Loop
        End Function

        ' product := unary { (*|/) unary }
        Private Function ParseProduct() As Double
            Dim value As Double = ParseUnary()
            Do
                If Accept("*"c) Then
                    value = Checked(value * ParseUnary())
                ElseIf Accept("/"c) Then
                    Dim divisor As Double = ParseUnary()
                    If divisor = 0 Then
                        ' As in VBScript, 0/0 is an overflow.
                        If value = 0 Then Throw New OverflowException("Overflow")
                        ' The COM control raises all script errors as COMException with the code
                        ' in the HRESULT; this stub throws .NET exceptions here and in Checked and
                        ' InvalidArgument, which Err.Number maps to 11, 6 and 5.
                        Throw New DivideByZeroException("Division by zero")
                    End If
                    value = Checked(value / divisor)
                Else
                    Return value
                End If
            Loop
        End Function

        ' A sign binds looser than ^ (-2^2 = -4) and tighter than * and /.
        Private Function ParseUnary() As Double
            If Accept("-"c) Then Return -ParseUnary()
            If Accept("+"c) Then Return ParseUnary()
            Return ParsePower()
        End Function

        ' ^ is left-associative in VBScript (2^3^2 = 64); its exponent may carry a sign (2^-1).
        Private Function ParsePower() As Double
            Dim value As Double = ParsePrimary()
            While Accept("^"c)
                value = Power(value, ParseExponent())
            End While
            Return value
        End Function

        Private Function ParseExponent() As Double
            If Accept("-"c) Then Return -ParseExponent()
            If Accept("+"c) Then Return ParseExponent()
            Return ParsePrimary()
        End Function

        ' primary := number | ( sum ) | function ( sum ) | name
        Private Function ParsePrimary() As Double
            SkipBlanks()
            If Accept("("c) Then
                Dim value As Double = ParseSum()
                If Not Accept(")"c) Then Throw SyntaxError()
                Return value
            End If
            If mPos >= mText.Length Then Throw SyntaxError()
            Dim c As Char = mText(mPos)
            If IsDigitAt(mPos) OrElse c = "."c Then Return ParseNumber()
            If c < "A"c OrElse c > "Z"c Then Throw SyntaxError()
            Dim start As Integer = mPos
            While mPos < mText.Length AndAlso (Char.IsLetterOrDigit(mText(mPos)) OrElse mText(mPos) = "_"c)
                mPos += 1
            End While
            Dim name As String = mText.Substring(start, mPos - start)
            If Not Accept("("c) Then Return 0
            Dim arg As Double = ParseSum()
            If Not Accept(")"c) Then Throw SyntaxError()
            Return CallFunction(name, arg)
        End Function

        Private Function ParseNumber() As Double
            Dim start As Integer = mPos
            While IsDigitAt(mPos) OrElse (mPos < mText.Length AndAlso mText(mPos) = "."c)
                mPos += 1
            End While
            If mPos < mText.Length AndAlso mText(mPos) = "E"c Then
                Dim p As Integer = mPos + 1
                If p < mText.Length AndAlso (mText(p) = "+"c OrElse mText(p) = "-"c) Then p += 1
                If IsDigitAt(p) Then
                    mPos = p
                    While IsDigitAt(mPos)
                        mPos += 1
                    End While
                End If
            End If
            Dim value As Double
            If Not Double.TryParse(mText.Substring(start, mPos - start), NumberStyles.Float,
                                   CultureInfo.InvariantCulture, value) Then Throw SyntaxError()
            Return Checked(value)
        End Function

        Private Function CallFunction(name As String, x As Double) As Double
            Select Case name
                Case "SIN" : Return Math.Sin(x)
                Case "COS" : Return Math.Cos(x)
                Case "TAN" : Return Checked(Math.Tan(x))
                Case "ATN" : Return Math.Atan(x)
                Case "EXP" : Return Checked(Math.Exp(x))
                Case "ABS" : Return Math.Abs(x)
                Case "SGN" : Return Math.Sign(x)
                Case "INT" : Return Math.Floor(x)
                Case "FIX" : Return Math.Truncate(x)
                Case "LOG"
                    If x <= 0 Then Throw InvalidArgument()
                    Return Math.Log(x)
                Case "SQR"
                    If x < 0 Then Throw InvalidArgument()
                    Return Math.Sqrt(x)
            End Select
            Throw New COMException("Type mismatch: '" & name & "'", &H800A000D)
        End Function

        Private Function Power(base As Double, exponent As Double) As Double
            If base < 0 AndAlso exponent <> Math.Floor(exponent) Then Throw InvalidArgument()
            If base = 0 AndAlso exponent < 0 Then Throw InvalidArgument()
            Return Checked(Math.Pow(base, exponent))
        End Function

        Private Function Checked(value As Double) As Double
            If Double.IsNaN(value) OrElse Double.IsInfinity(value) Then Throw New OverflowException("Overflow")
            Return value
        End Function

        Private Function Accept(c As Char) As Boolean
            SkipBlanks()
            If mPos >= mText.Length OrElse mText(mPos) <> c Then Return False
            mPos += 1
            Return True
        End Function

        Private Sub SkipBlanks()
            While mPos < mText.Length AndAlso Char.IsWhiteSpace(mText(mPos))
                mPos += 1
            End While
        End Sub

        Private Function IsDigitAt(p As Integer) As Boolean
            Return p < mText.Length AndAlso mText(p) >= "0"c AndAlso mText(p) <= "9"c
        End Function

        Private Function InvalidArgument() As Exception
            Return New ArgumentException("Invalid procedure call or argument")
        End Function

        ' Err.Number reads the low word of a COMException's HRESULT: 1002, VBScript's "Syntax error".
        Private Function SyntaxError() As Exception
            Return New COMException("Syntax error", &H800A03EA)
        End Function

    End Class

End Namespace
