' Reads the coefficients of a quartic polynomial from text boxes, shows the polynomial and its
' first three derivatives as text, and for a value typed into txtP01X shows the cubic left by
' synthetic division. It also holds solvers for quadratic and cubic equations that return real
' roots as "|"-separated strings. GFEinlesen keeps the coefficients, derivative coefficients and
' division results in form fields (dA..dF, dA1..dD1, dA2..dC2, dA3..dB3, hgA..hgD), so they
' outlive the call. Each displayed term carries its own sign, and the joined text is then cleaned
' of doubled signs. QuadGlei and KubGlei work only on their arguments and touch no fields.
#Region "Imports"

Imports System
Imports System.Math

#End Region

Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

#Region "Variablen"
'=========================================================================================================
'=========================================================================================================
#End Region

#Region "Berechnungsfunktionen"
    '=========================================================================================================
    Private Sub GFEinlesen()
        ' Any runtime error, such as CDbl on non-numeric text, jumps to Fehler and ends the sub
        ' silently, leaving the text boxes already filled as they are.
        On Error GoTo Fehler
        Dim dzae1 As Double

        Dim dzae2 As Double

        Dim dzae4 As Double

        Dim Potenz As Double
        Dim Ergebnis As Double

        Dim dzae As Double
        Dim sAnzeigeA As String = ""
        Dim sAnzeigeB As String = ""
        Dim sAnzeigeC As String = ""
        Dim sAnzeigeD As String = ""
        Dim sAnzeigePi As String = ""
        Dim sHilfA As String
        Dim sHilfB As String
        Dim sHilfC As String
        Dim sHilfD As String

        'Variable loeschen
        '==========================================================================  
        Call Variable_Loeschen()
        '==========================================================================  

        'Zahlen einlesen
        '==========================================================================  
        If txtA Is Nothing OrElse txtA.Text = "" Then
            ' A missing or empty box counts as coefficient 0 and adds no term to the display.
            dA = 0
            sAnzeigeA = ""
        Else
            dA = CDbl(txtA.Text)
            ' The leading term gets no "+" because it is written first; a zero value leaves
            ' sAnzeigeA empty.
            If dA > 0.0 Then sAnzeigeA = Format(dA, "0.########") & "*(X)^4"
            If dA < 0.0 Then sAnzeigeA = Format(dA, "0.########") & "*(X)^4"

        End If

        If txtB Is Nothing OrElse txtB.Text = "" Then
            dB = 0
            sAnzeigeB = ""
        Else
            dB = CDbl(txtB.Text)
            If dB > 0.0 Then sAnzeigeB = "+" & Format(dB, "0.########") & "*(X)^3"
            ' With a negative value, the literal "-" in the format plus the number's own minus
            ' sign give e.g. "--3", which the "--" replacement below turns back into "-3".
            If dB < 0.0 Then sAnzeigeB = Format(dB, "-0.########") & "*(X)^3"
        End If

        If txtC Is Nothing OrElse txtC.Text = "" Then
            dC = 0
            sAnzeigeC = ""
        Else
            dC = CDbl(txtC.Text)
            If dC >= 0.0 Then sAnzeigeC = "+" & Format(dC, "0.########") & "*(X)^2"
            If dC < 0.0 Then sAnzeigeC = Format(dC, "-0.########") & "*(X)^2"

        End If

        If txtD Is Nothing OrElse txtD.Text = "" Then
            dD = 0
            sAnzeigeD = ""
        Else
            dD = CDbl(txtD.Text)
            If dD > 0.0 Then sAnzeigeD = "+" & Format(dD, "0.########") & "*(X)"
            If dD < 0.0 Then sAnzeigeD = Format(dD, "-0.########") & "*(X)"

        End If

        If txtE.Text = "" Then
            dF = 0
            sAnzeigePi = ""
        Else
            dF = CDbl(txtE.Text)
            If dF > 0.0 Then sAnzeigePi = "+" & Format(dF, "0.########")
            If dF < 0.0 Then sAnzeigePi = Format(dF, "-0.########")
        End If
        '========================================================================== 
        txtFKT1.Text = sAnzeigeA & sAnzeigeB & sAnzeigeC & sAnzeigeD & sAnzeigePi

        ' Terms are joined with their own sign prefixes, so neighbouring terms can give doubled
        ' signs such as "+-3". "--" is replaced first, then the mixed pairs collapse to one sign.
        ' An empty term adds no text, so no sign of its own.
        txtFKT1.Text = Replace(txtFKT1.Text, "--", "-")
        txtFKT1.Text = Replace(txtFKT1.Text, "++", "+")
        txtFKT1.Text = Replace(txtFKT1.Text, "-+", "-")
        txtFKT1.Text = Replace(txtFKT1.Text, "+-", "-")
        'erste Ableitung
        '==========================================================================  
        dA1 = dA * 4
        ' Power rule: each coefficient is multiplied by its exponent, e.g. 2*(X)^4 becomes
        ' 8*(X)^3, and the constant dF drops out.
        dB1 = dB * 3
        dC1 = dC * 2
        dD1 = dD * 1

        If dA1 = 0 Then sAnzeigeA = ""
        If dA1 > 0.0 Then sAnzeigeA = "+" & Format(dA1, "0.########") & "*(X)^3"
        ' The sign is written separately in front of the absolute value, so every term starts with
        ' exactly one sign; a positive leading term keeps its "+" in the displayed text.
        If dA1 < 0.0 Then sAnzeigeA = "-" & Format(Math.Abs(dA1), "0.########") & "*(X)^3"

        If dB1 = 0 Then sAnzeigeB = ""
        If dB1 > 0.0 Then sAnzeigeB = "+" & Format(dB1, "0.########") & "*(X)^2"
        If dB1 < 0.0 Then sAnzeigeB = "-" & Format(Math.Abs(dB1), "0.########") & "*(X)^2"

        If dC1 = 0 Then sAnzeigeC = ""
        If dC1 > 0.0 Then sAnzeigeC = "+" & Format(dC1, "#.########") & "*(X)"
        If dC1 < 0.0 Then sAnzeigeC = "-" & Format(Math.Abs(dC1), "0.########") & "*(X)"

        If dD1 = 0 Then sAnzeigeD = ""
        If dD1 > 0.0 Then sAnzeigeD = "+" & Format(dD1, "0.########")
        ' For a negative dD1 this yields "--" followed by the digits, because the format adds its
        ' own "-"; the replacement below collapses it to one "-".
        If dD1 < 0.0 Then sAnzeigeD = "-" & Format(Math.Abs(dD1), "-0.########")


        '========================================================================== 
        txtFKT2.Text = sAnzeigeA & sAnzeigeB & sAnzeigeC & sAnzeigeD

        txtFKT2.Text = Replace(txtFKT2.Text, "--", "-")
        txtFKT2.Text = Replace(txtFKT2.Text, "++", "+")
        txtFKT2.Text = Replace(txtFKT2.Text, "-+", "-")
        txtFKT2.Text = Replace(txtFKT2.Text, "+-", "-")

        'zweite Ableitung
        '==========================================================================
        dA2 = dA1 * 3
        dB2 = dB1 * 2
        dC2 = dC1 * 1

        If dA2 = 0 Then sAnzeigeA = "+"
        ' CStr can give E-notation for small magnitudes, e.g. "1.2E-05", which the blocks below
        ' rewrite into plain decimals.
        If dA2 > 0.0 Then sAnzeigeA = "+" & CStr(Math.Abs(dA2)) & "*(X)^2"
        If dA2 < 0.0 Then sAnzeigeA = "-" & CStr(Math.Abs(dA2)) & "*(X)^2"

        If dB2 = 0 Then sAnzeigeB = ""
        If dB2 > 0.0 Then sAnzeigeB = "+" & CStr(Math.Abs(dB2)) & "*(X)"
        If dB2 < 0.0 Then sAnzeigeB = "-" & CStr(Math.Abs(dB2)) & "*(X)"

        If dC2 = 0 Then sAnzeigeC = ""
        If dC2 > 0.0 Then sAnzeigeC = "+" & CStr(Math.Abs(dC2))
        If dC2 < 0.0 Then sAnzeigeC = "-" & CStr(Math.Abs(dC2))

        'Exponenten aufloesen falls E- im string vorkommt
        If InStr(sAnzeigeA, "E-") > 0 Then
            ' Example: "+1.2E-05*(X)^2": the text before "E-" gives 1.2, the length formula takes
            ' the two exponent digits "05" (subtracting the 6-character suffix), and 1.2/10^5 =
            ' 0.000012 is rewritten behind the original sign character.
            dzae1 = CDbl(Mid(sAnzeigeA, 1, InStr(sAnzeigeA, "E-") - 1))
            dzae2 = CDbl(Mid(sAnzeigeA, InStr(sAnzeigeA, "E-") + 2, Len(sAnzeigeA) - InStr(sAnzeigeA, "E-") - 7))
            dzae4 = dzae1 / (10 ^ dzae2)

            sAnzeigeA = Mid(sAnzeigeA, 1, 1) & Format(dzae4, "0.###################") & "*(X)^2"
        End If

        If InStr(sAnzeigeB, "E-") > 0 Then
            dzae1 = CDbl(Mid(sAnzeigeB, 1, InStr(sAnzeigeB, "E-") - 1))
            ' The exponent is read as exactly two characters after "E-".
            dzae2 = CDbl(Mid(sAnzeigeB, InStr(sAnzeigeB, "E-") + 2, 2))
            dzae4 = dzae1 / (10 ^ dzae2)

            sAnzeigeB = Mid(sAnzeigeB, 1, 1) & Format(dzae4, "0.###################") & "*(X)"
        End If

        If InStr(sAnzeigeC, "E-") > 0 Then
            dzae1 = CDbl(Mid(sAnzeigeC, 1, InStr(sAnzeigeC, "E-") - 1))
            ' With no suffix, the requested length runs past the end of the string, and Mid
            ' returns only the remaining exponent digits.
            dzae2 = CDbl(Mid(sAnzeigeC, InStr(sAnzeigeC, "E-") + 2, Len(sAnzeigeC) - InStr(sAnzeigeC, "E-")))
            dzae = dzae1 / (10 ^ dzae2)

            sAnzeigeC = Mid(sAnzeigeC, 1, 1) & Format(dzae, "0.###################")
        End If
        '========================================================================== 
        txtFKT3.Text = sAnzeigeA & sAnzeigeB & sAnzeigeC

        txtFKT3.Text = Replace(txtFKT3.Text, "--", "-")
        txtFKT3.Text = Replace(txtFKT3.Text, "++", "+")
        txtFKT3.Text = Replace(txtFKT3.Text, "-+", "-")
        txtFKT3.Text = Replace(txtFKT3.Text, "+-", "-")

        'dritte Ableitung
        '==========================================================================
        dA3 = dA2 * 2
        dB3 = dB2 * 1

        If dA3 = 0 Then sAnzeigeA = ""
        If dA3 > 0.0 Then sAnzeigeA = "+" & CStr(dA3) & "*(X)"
        If dA3 < 0.0 Then sAnzeigeA = CStr(dA3) & "*(X)"

        If dB3 = 0 Then sAnzeigeB = ""
        If dB3 > 0.0 Then sAnzeigeB = "+" & CStr(dB3)
        If dB3 < 0.0 Then sAnzeigeB = CStr(dB3)

        'Exponenten aufloesen falls E- im string vorkommt
        If InStr(sAnzeigeA, "E-") > 0 Then
            dzae1 = CDbl(Mid(sAnzeigeA, 1, InStr(sAnzeigeA, "E-") - 1))
            dzae2 = CDbl(Mid(sAnzeigeA, InStr(sAnzeigeA, "E-") + 2, Len(sAnzeigeA) - InStr(sAnzeigeA, "E-") - 5))
            dzae4 = dzae1 / (10 ^ dzae2)
            ' The sign comes from dzae4 itself, because dzae1 was parsed together with the leading
            ' "+" or "-"; a positive value is written without a "+".
            sAnzeigeA = Format(dzae4, "0.###################") & "*(X)"
        End If

        If InStr(sAnzeigeB, "E-") > 0 Then
            dzae1 = CDbl(Mid(sAnzeigeB, 1, InStr(sAnzeigeB, "E-") - 1))
            dzae2 = CDbl(Mid(sAnzeigeB, InStr(sAnzeigeB, "E-") + 2, Len(sAnzeigeB) - InStr(sAnzeigeB, "E-")))
            dzae4 = dzae1 / (10 ^ dzae2)
            ' CDbl of the whole E-notation string gives the term's sign; for a negative term,
            ' dzae4 is also negative, so the result starts with "--", which the replacement below
            ' collapses.
            If CDbl(sAnzeigeB) > 0.0 Then
                sAnzeigeB = "+" & Format(dzae4, "0.###################")
            Else
                sAnzeigeB = "-" & Format(dzae4, "0.###################")
            End If
        End If
        '========================================================================== 
        txtFKT4.Text = sAnzeigeA & sAnzeigeB

        txtFKT4.Text = Replace(txtFKT4.Text, "--", "-")
        txtFKT4.Text = Replace(txtFKT4.Text, "++", "+")
        txtFKT4.Text = Replace(txtFKT4.Text, "-+", "-")
        txtFKT4.Text = Replace(txtFKT4.Text, "+-", "-")

        'Hilfsgleichung
        '==========================================================================    
        Potenz = CDbl(txtP01X.Text)
        ' The helper equation is built only for a true quartic (dA1 = 4*dA nonzero).
        If dA1 <> 0 And txtP01X.Text <> "" Then
            ' hgA..hgD are the Horner/synthetic-division coefficients of f(X) divided by (X -
            ' Potenz). Example: f = X^4 - 1, Potenz = 1 gives 1, 1, 1, 1, i.e. X^3+X^2+X+1, and
            ' (X-1)(X^3+X^2+X+1) = X^4-1.
            hgA = dA
            If (hgA > 0.0) Then sHilfA = CStr(hgA) & "*(X)^3"
            If (hgA = 0.0) Then sHilfA = ""
            If (hgA < 0.0) Then sHilfA = CStr(hgA) & "*(X)^3"

            hgB = dB + dA * Potenz
            If (hgB > 0.0) Then sHilfB = "+" & CStr(hgB) & "*(X)^2"
            If (hgB = 0.0) Then sHilfB = ""
            If (hgB < 0.0) Then sHilfB = CStr(hgB) & "*(X)^2"

            hgC = dC + Potenz * dB + dA * Potenz * Potenz
            If (hgC > 0.0) Then sHilfC = "+" & CStr(hgC) & "*(X)"
            If (hgC = 0.0) Then sHilfC = ""
            If (hgC < 0.0) Then sHilfC = CStr(hgC) & "*(X)"

            ' The remainder dF + Potenz*hgD is not formed here, so the cubic is an exact factor of
            ' f only when Potenz is a root of f.
            hgD = dD + Potenz * dC + (Potenz * Potenz * dB) + (Potenz * Potenz * Potenz * dA)
            If (hgD > 0.0) Then sHilfD = "+" & CStr(hgD)
            If (hgD = 0.0) Then sHilfD = ""
            If (hgD < 0.0) Then sHilfD = CStr(hgD)


            ' Same E-notation rewrite as above, but the sign is taken from the parsed value rather
            ' than from the first character.
            If InStr(sHilfA, "E-") > 0 Then
                dzae1 = CDbl(Mid(sHilfA, 1, InStr(sHilfA, "E-") - 1))
                dzae2 = CDbl(Mid(sHilfA, InStr(sHilfA, "E-") + 2, Len(sHilfA) - InStr(sHilfA, "E-") - 7))
                dzae4 = dzae1 / (10 ^ dzae2)
                If dzae4 >= 0.0 Then
                    sHilfA = "+" & Format(Math.Abs(dzae4), "0.###################") & "*(X)^3"
                Else
                    sHilfA = "-" & Format(Math.Abs(dzae4), "0.###################") & "*(X)^3"
                End If
            End If

            If InStr(sHilfB, "E-") > 0 Then
                ' Searching for "E" finds the same position as "E-", because an E-notation string
                ' from CStr contains only one "E".
                dzae1 = CDbl(Mid(sHilfB, 1, InStr(sHilfB, "E") - 1))
                dzae2 = CDbl(Mid(sHilfB, InStr(sHilfB, "E") + 2, Len(sHilfB) - InStr(sHilfB, "E") - 7))
                dzae = dzae1 / (10 ^ dzae2)
                If dzae >= 0.0 Then
                    sHilfB = "+" & Format(Math.Abs(dzae), "0.###################") & "*(X)^2"
                Else
                    sHilfB = "-" & Format(Math.Abs(dzae), "0.###################") & "*(X)^2"
                End If
            End If

            If InStr(sHilfC, "E-") > 0 Then
                dzae1 = CDbl(Mid(sHilfC, 1, InStr(sHilfC, "E-") - 1))
                dzae2 = CDbl(Mid(sHilfC, InStr(sHilfC, "E-") + 2, Len(sHilfC) - InStr(sHilfC, "E-") - 5))
                dzae4 = dzae1 / (10 ^ dzae2)
                If dzae4 >= 0.0 Then
                    sHilfC = "+" & Format(Math.Abs(dzae4), "0.###################") & "*(X)"
                Else
                    sHilfC = "-" & Format(Math.Abs(dzae4), "0.###################") & "*(X)"
                End If
            End If


            If InStr(sHilfD, "E-") > 0 Then
                dzae1 = CDbl(Mid(sHilfD, 1, InStr(sHilfD, "E-") - 1))
                dzae2 = CDbl(Mid(sHilfD, InStr(sHilfD, "E-") + 2, Len(sHilfD) - InStr(sHilfD, "E-")))
                Ergebnis = dzae1 / (10 ^ dzae2)
                If Ergebnis >= 0.0 Then
                    sHilfD = "+" & Format(Math.Abs(Ergebnis), "0.###################")
                Else
                    sHilfD = "-" & Format(Math.Abs(Ergebnis), "0.###################")
                End If
            End If

            '========================================================================== 
            txtHilfsgleichung.Text = sHilfA & sHilfB & sHilfC & sHilfD

            txtHilfsgleichung.Text = Replace(txtHilfsgleichung.Text, "--", "-")
            txtHilfsgleichung.Text = Replace(txtHilfsgleichung.Text, "++", "+")
            txtHilfsgleichung.Text = Replace(txtHilfsgleichung.Text, "-+", "-")
            txtHilfsgleichung.Text = Replace(txtHilfsgleichung.Text, "+-", "-")
        End If
        ' Keeps the normal path from falling into the error label.
        Exit Sub
Fehler:
    End Sub
    '********************************************************************************************************
    Private Function QuadGlei(ByVal A As Double, ByVal B As Double, ByVal C As Double) As String
        'PQR-Formel
        '=========================================================================================================
        On Error GoTo Fehler
        Dim x1 As Double
        Dim x2 As Double
        Dim arg1 As Double
        Dim arg2 As Double
        Dim arg As Double

        '==================================================
        ' Loesungen in Abhaengigkeit von A,B,C
        '==================================================
        If (A = 0 And B <> 0) Then
            'Loesung linearer Gleichungen
            x1 = -C / B 'erste Losung
            ' With A = 0 the equation is linear, and only one root is returned, followed by an
            ' empty second slot.
            Return CStr(x1) & "|"
        End If

        ' With B = 0 the equation is A*x^2 = -C; it has the roots ±Sqrt(-C/A) when -C/A >= 0.
        If B = 0 Then
            'Loesung x^2=const
            If (C / -A >= 0) Then
                x1 = Sqrt(C / -A)
                x2 = -(Sqrt(C / -A))
                Return CStr(x1) & "|" & CStr(x2)
            Else
                x1 = Sqrt(Math.Abs(C / A))
                x2 = -(Sqrt(Math.Abs(C / A)))
                ' A negative quotient means no real root, and both slots are returned empty.
                Return "|"
            End If
        End If

        ' Normalises to x^2 + p*x + q = 0 with p = arg1 and q = arg2.
        arg1 = B / A
        arg2 = C / A

        ' Discriminant (p/2)^2 - q of the p-q formula.
        arg = arg1 / 2 * (arg1 / 2) - arg2

        '==================================================
        ' Loesungen in Abhaengigkeit von A,B,C
        '==================================================

        If arg > 0 Then '1. Fall existieren zwei reelle Loesungen
            ' Example: x^2 - 3x + 2: p = -3, q = 2, arg = 2.25 - 2 = 0.25; the roots are 1.5 ±
            ' 0.5, and the result is "2|1".
            x1 = -arg1 / 2 + Sqrt(arg1 * arg1 / 4 - arg2)
            x2 = -arg1 / 2 - Sqrt(arg1 * arg1 / 4 - arg2)
            Return CStr(x1) & "|" & CStr(x2)
        ElseIf arg = 0 Then
            'zweite Loesung doppelte Nullstelle
            x1 = -arg1 / 2 'erste Losung
            x2 = -arg1 / 2 'zweite Losung
            ' The double root is returned in both slots.
            Return CStr(x1) & "|" & CStr(x2)


        ElseIf arg < 0 Then 'keine reelle Loesung vorhanden
            Dim imaginaer As Double = Sqrt(-(arg1 * arg1 / 4 - arg2))
            ' Complex roots are not reported; both slots are returned empty.
            Return "|"
        End If
        ' Reached only when arg is NaN (no branch matches); the function then returns Nothing.
        Exit Function
' No value is assigned after the label, so an error returns Nothing.
Fehler:
    End Function
    '*********************************************************************************************************
    Private Function KubGlei(ByVal A As Double, ByVal B As Double, ByVal C As Double, ByVal D As Double) As String
        On Error GoTo Fehler
        ' Solves A*x^3+B*x^2+C*x+D=0 by Cardano's method. It returns "x1||" when the discriminant
        ' is positive, "x1|x2|" (x2 the double root) when it is zero and "x1|x2|x3" when it is negative, each root rounded to four
        ' decimals. A runtime error returns "||", and A = 0 returns Nothing.
        Dim R As Double
        Dim q As Double
        Dim y1 As Double
        Dim z1 As Double
        Dim barg As Double

        Dim einheitswnkel As Double

        Dim y11 As Double
        Dim y21 As Double
        Dim z11 As Double
        Dim z21 As Double

        Dim x11 As Double
        Dim realx2 As Double
        Dim imagx2 As Double
        Dim realx3 As Double
        Dim imagx3 As Double

        Dim arg1 As Double
        Dim arg2 As Double
        Dim arg3 As Double

        Dim y2 As Double
        Dim z2 As Double

        Dim D_par As Double
        Dim x1 As Double
        Dim x2 As Double
        Dim x3 As Double

        If A = 0 Then Exit Function

        ' Divides by A so that the cubic becomes x^3 + arg1*x^2 + arg2*x + arg3.
        arg1 = B / A
        arg2 = C / A
        arg3 = D / A

        ' Substituting x = t - arg1/3 gives the reduced cubic t^3 + y2*t + z2 = 0.
        y2 = arg2 - ((arg1 * arg1) / 3)
        z2 = ((2 * arg1 * arg1 * arg1) / 27) - (arg1 * arg2 / 3) + arg3

        ' Cardano discriminant (z2/2)^2 + (y2/3)^3; its sign decides how many distinct real roots
        ' exist.
        D_par = (z2 * z2) / 4 + (y2 * y2 * y2) / 27
        ' A discriminant below 5E-7 times the sum of the magnitudes of its two terms counts as
        ' zero, i.e. as a double root.
        If Abs(D_par) < 0.0000005 * ((z2 * z2) / 4 + Abs((y2 * y2 * y2) / 27)) Then D_par = 0 'Tolenranz der Vergleichsoperatoren erhöhen
        'Loesungen in Abhaengigkeit von D
        If D_par > 0 Then
            'Eine reale Loesung und zwei komplexe

            If Sqrt(D_par) - 0.5 * z2 < 0 Then
                ' ^ with a negative base and exponent 1/3 yields NaN, so the cube root is taken of
                ' the magnitude and the sign is applied afterwards.
                y1 = -1 * (-1 * (Sqrt(D_par) - 0.5 * z2)) ^ (1 / 3)
            Else
                y1 = (Sqrt(D_par) - 0.5 * z2) ^ (1 / 3)
            End If
            If -Sqrt(D_par) - 0.5 * z2 < 0 Then
                z1 = -1 * (-1 * (-Sqrt(D_par) - 0.5 * z2)) ^ (1 / 3)
            Else
                z1 = (-Sqrt(D_par) - 0.5 * z2) ^ (1 / 3)
            End If

            ' Cardano: t = y1 + z1, shifted back by arg1/3 to get the one real root.
            x11 = y1 + z1
            x1 = x11 - arg1 / 3
            ' Rounds half up to four decimals: 1.23456 -> Int(12346.1)/10000 = 1.2346, and
            ' -1.23455 -> Int(-12345)/10000 = -1.2345.
            x1 = Int(x1 * 10000 + 0.5) / 10000
            'Eine reale und zwei konjugiert komplexe

            y11 = -x11 * 0.5
            y21 = ((y1 - z1) * Sqrt(3)) / 2

            realx2 = y11 - (arg1 / 3)
            realx2 = Int(realx2 * 10000 + 0.5) / 10000
            imagx2 = Math.Abs(y21)
            imagx2 = Int(imagx2 * 10000 + 0.5) / 10000

            z11 = -x11 * 0.5
            z21 = -((y1 - z1) * Sqrt(3)) / 2
            realx3 = (z11 - (arg1 / 3))
            realx3 = Int(realx3 * 10000 + 0.5) / 10000
            imagx3 = Math.Abs(z21)
            imagx3 = Int(imagx3 * 10000 + 0.5) / 10000
            Return CStr(x1) & "||"
        ElseIf D_par = 0 Then
            'Drei reale Loesungen
            'Zwei sind Identisch

            If -0.5 * z2 < 0 Then
                ' Here y1 = z1 = cube root of -z2/2. Example: x^3 - 3x + 2 gives y2 = -3, z2 = 2,
                ' D_par = 1 - 1 = 0 and y1 = z1 = -1; then x1 = -2 and realx2 = 1 (the double
                ' root), so the result is "-2|1|".
                y1 = -1 * (0.5 * z2) ^ (1 / 3)
            Else
                y1 = (-0.5 * z2) ^ (1 / 3)
            End If
            If -0.5 * z2 < 0 Then
                z1 = -1 * (0.5 * z2) ^ (1 / 3)
            Else
                z1 = (-0.5 * z2) ^ (1 / 3)
            End If

            x11 = y1 + z1
            x1 = x11 - arg1 / 3
            x1 = Int(x1 * 10000 + 0.5) / 10000
            y11 = -x11 * 0.5
            y21 = ((y1 - z1) * Sqrt(3)) / 2
            realx2 = y11 - (arg1 / 3)
            realx2 = Int(realx2 * 10000 + 0.5) / 10000
            imagx2 = Math.Abs(y21)
            imagx2 = Int(imagx2 * 10000 + 0.5) / 10000

            z11 = -x11 * 0.5
            z21 = -((y1 - z1) * Sqrt(3)) / 2
            realx3 = z11 - (arg1 / 3)
            realx3 = Int(realx3 * 10000 + 0.5) / 10000
            imagx3 = Math.Abs(z21)
            imagx3 = Int(imagx3 * 10000 + 0.5) / 10000
            If imagx2 = 0 Then
                x2 = realx2
            Else
                x2 = 0
            End If

            If imagx3 = 0 Then
                x3 = realx3
            Else
                x3 = 0
            End If

            ' Only the simple root x1 and the double root x2 are returned.
            Return CStr(x1) & "|" & CStr(x2) & "|"
        ElseIf D_par < 0 Then
            'Drei reale Loesungen
            ' a = dritte Wurzel aus r+i*q
            ' b = dritte Wurzel aus r-i*q
            'd.h. Summe von a und b ergibt Reele Loesung der Gleichung

            R = Sqrt(-1 * y2 * y2 * y2 / 27)
            ' q = (-z2/2)/R, with R = Sqrt(-(y2/3)^3), is a cosine in [-1, 1] when D_par < 0.
            q = -1 * z2 * 0.5 / R
            ' Atan(-q/Sqrt(1-q^2)) plus π/2 equals Acos(q); the angle is then converted to degrees
            ' and divided by three.
            einheitswnkel = Atan(-q / Sqrt(-1 * q * q + 1)) + 1.5707963267948966
            einheitswnkel = einheitswnkel * 180 / PI
            barg = einheitswnkel / 3
            'Ermittlung der Wurzel x1
            x11 = 2 * Sqrt(-1 * y2 / 3) * Cos(barg * PI / 180) 'für 0<60
            'Ermittlung der Wurzel x2
            y11 = 2 * Sqrt(-1 * y2 / 3) * Cos((barg + 120) * PI / 180) 'für 120<180
            'Ermittlung der Wurzel x3
            z11 = 2 * Sqrt(-1 * y2 / 3) * Cos((barg + 240) * PI / 180) 'für 240<300

            '=====================================================================
            'Drei reele Loesungen
            '=====================================================================
            x1 = x11 - (B / (3 * A))
            x1 = Int(x1 * 10000 + 0.5) / 10000

            x2 = y11 - (B / (3 * A))
            x2 = Int(x2 * 10000 + 0.5) / 10000

            x3 = z11 - (B / (3 * A))
            x3 = Int(x3 * 10000 + 0.5) / 10000
            Return CStr(x1) & "|" & CStr(x2) & "|" & CStr(x3)
        End If

        Exit Function
Fehler:
        ' Any runtime error yields three empty slots.
        Return "||"
    End Function

#End Region
End Class
