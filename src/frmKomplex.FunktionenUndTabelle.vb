' A complex-number calculator and a reactance table. Complex text of the form "a+bj" is stripped
' of spaces and split at its sign into a real part and an imaginary part by four near-identical
' parsers. Each parser fills its own pair of fields, three of them also show the parts in text
' boxes, and all put "ERROR" into txtResult on a runtime error. Keypad buttons build that text in
' txtResult through one shared append routine. The table recomputes the angular frequency and the
' resistive, capacitive and inductive reactances into shared fields whenever any value or unit
' changes, using the unit-factor lookups.
Partial Public Class frmKomplex
    Inherits System.Windows.Forms.Form

#Region "Funktionen"
    ''' <summary>
    ''' Maps a frequency unit to its factor in hertz. Any other text, including empty, leaves the
    ''' Double result at its default of 0, which zeroes every value computed from it.
    ''' </summary>
    Private Function EinhF(ByVal sEinhF As String) As Double
        Select Case sEinhF
            Case "Hz"
                EinhF = 1 '^0
            Case "kHz"
                EinhF = 1000 '^3
            Case "MHz"
                EinhF = 1000000 '^6
            Case "GHz"
                EinhF = 1000000000 '^9
        End Select
    End Function
    ''' <summary>
    ''' Resistance factors relative to ohm; an unknown unit likewise gives 0.
    ''' </summary>
    Private Function EinhR(ByVal sEinhR As String) As Double
        Select Case sEinhR
            Case "Ohm"
                EinhR = 1 '^0
            Case "kOhm"
                EinhR = 1000 '^3
            Case "MOhm"
                EinhR = 1000000 '^6
        End Select
    End Function
    ''' <summary>
    ''' Inductance factors relative to henry; an unknown unit gives 0.
    ''' </summary>
    Private Function EinhL(ByVal sEinhL As String) As Double
        Select Case sEinhL
            Case "H"
                EinhL = 1 '^0
            Case "mH"
                EinhL = 0.001 '^-3
            Case "µH"
                EinhL = 0.000001 '^-6
            Case "nH"
                EinhL = 0.000000001 '^-9
            Case "pH"
                EinhL = 0.000000000001 '^-12
        End Select
    End Function
    ''' <summary>
    ''' Capacitance factors relative to farad; an unknown unit gives 0.
    ''' </summary>
    Private Function EinhC(ByVal sEinhC As String) As Double
        Select Case sEinhC
            Case "F"
                EinhC = 1
            Case "mF"
                EinhC = 0.001 '^-3
            Case "µF"
                EinhC = 0.000001 '^-6
            Case "nF"
                EinhC = 0.000000001 '^-9
            Case "pF"
                EinhC = 0.000000000001 '^-12
        End Select
    End Function
    ''' <summary>
    ''' Removes every space, not only leading and trailing ones, so "3 + 4 j" becomes "3+4j". The
    ''' parsers need this because they cut the parts by character position. Empty input gives "".
    ''' </summary>
    Private Function VTRIM(ByVal sText As String) As String
        Dim i As Integer
        VTRIM = ""
        For i = 1 To Len(sText)
            If Not Mid(sText, i, 1) = " " Then VTRIM = VTRIM & Mid(sText, i, 1)
        Next i
    End Function
    ''' <summary>
    ''' Returns the first position of sVZ that does not directly follow an uppercase "E", or 0 if
    ''' there is none. The scan starts at 2, so a leading sign is never returned. For example,
    ''' "1E-3-2j" with "-" skips position 3 and returns 5.
    ''' </summary>
    Private Function VZPos(ByVal sT As String, ByVal sVZ As String) As Integer
        Dim i As Integer
        VZPos = 0
        For i = 2 To Len(sT)
            If Mid(sT, i, 1) = sVZ And Not Mid(sT, i - 1, 1) = "E" Then
                VZPos = i
                Exit Function
            End If
        Next i
    End Function
    ''' <summary>
    ''' Splits a complex string into R1 and J1 and shows the cleaned text and both parts in txtSK1,
    ''' txtR1 and txtJ1. Any runtime error jumps to the handler, which writes "ERROR" into txtResult
    ''' and skips the display.
    ''' </summary>
    Private Function R1J1(ByVal sText As String) As String
        On Error GoTo Error_Handler
        Dim lj As Integer, pz As Integer, pzm As Integer, pzt As Integer
        Dim sT As String
        sT = VTRIM(sText)
        ' Only whether a j occurs matters; its position is never used to cut the parts.
        lj = InStr(1, sT, "j") 'liegt ein j vor
        If InStr(1, sT, "E+") > 0 Then
            ' The sign inside an exponent must not be taken as the separator, so a sign directly
            ' after an "E" is skipped. Every exponent is skipped this way.
            pzt = VZPos(sT, "+")
        Else
            ' Starting at 2 keeps a leading sign of the real part, as in "-3+4j", from being taken
            ' as the separator.
            pzt = InStr(2, sT, "+")
        End If
        If InStr(1, sT, "E-") > 0 Then
            pzm = VZPos(sT, "-")
        Else
            pzm = InStr(2, sT, "-")
        End If
        ' "+" takes priority; "-" is used only when no separating "+" was found.
        If pzt = 0 Then 'Test ob + oder - enthalten
            pz = pzm
        Else
            pz = pzt
        End If
        ' Example "3-4j": there is no "+", so pz is the "-" at position 2. R1 gets "3" and J1 gets
        ' Mid(2, 2) = "-4". The length Len - pz drops the final character, so the j must come
        ' last. When both signs appear, "+" wins: "-3+4j" gives "-3" and "+4".
        If lj > 0 And Not pz = 0 Then
            R1 = Mid(sT, 1, pz - 1)
            J1 = Mid(sT, pz, Len(sT) - pz)
        Else
            If lj = 0 Then
                ' With no j, the whole text is the real part; "5" gives R1 = 5 and J1 = 0. Text
                ' that is not a number makes CDbl raise, and control goes to the handler.
                R1 = CDbl(sT)
                J1 = 0
            Else
                ' A j with no separating sign is a pure imaginary number. "-4j" gives R1 = 0 and
                ' J1 = "-4", because the sign at position 1 is never counted.
                If lj > 0 And pz = 0 Then
                    R1 = 0
                    J1 = Mid(sT, 1, Len(sT) - 1)
                Else
                End If
            End If
        End If
        Me.txtSK1.Text = sT
        Me.txtR1.Text = R1
        Me.txtJ1.Text = J1
        Exit Function
Error_Handler:
        Me.txtResult.Text = "ERROR"
    End Function
    ''' <summary>
    ''' Same parsing as R1J1, but it fills R2 and J2 and shows them in txtSK2, txtR2 and txtJ2.
    ''' </summary>
    Private Function R2J2(ByVal sText As String) As String
        On Error GoTo Error_Handler
        Dim lj As Integer, pz As Integer, pzm As Integer, pzt As Integer
        Dim sT As String
        sT = VTRIM(sText)
        lj = InStr(1, sT, "j") 'liegt ein j vor
        If InStr(1, sT, "E+") > 0 Then
            pzt = VZPos(sT, "+")
        Else
            pzt = InStr(2, sT, "+")
        End If
        If InStr(1, sT, "E-") > 0 Then
            pzm = VZPos(sT, "-")
        Else
            pzm = InStr(2, sT, "-")
        End If
        If pzt = 0 Then 'Test ob + oder - enthalten
            pz = pzm
        Else
            pz = pzt
        End If
        If lj > 0 And Not pz = 0 Then
            R2 = Mid(sT, 1, pz - 1)
            J2 = Mid(sT, pz, Len(sT) - pz)
        Else
            If lj = 0 Then
                R2 = CDbl(sT)
                J2 = 0
            Else
                If lj > 0 And pz = 0 Then
                    R2 = 0
                    J2 = Mid(sT, 1, Len(sT) - 1)
                Else
                End If
            End If
        End If
        Me.txtSK2.Text = sT
        Me.txtR2.Text = R2
        Me.txtJ2.Text = J2
        Exit Function
Error_Handler:
        Me.txtResult.Text = "ERROR"
    End Function
    ''' <summary>
    ''' Same parsing, but it fills RS and JS and shows them in txtRSJS, txtRS and txtJS.
    ''' </summary>
    Private Function RSJS(ByVal sText As String) As String
        On Error GoTo Error_Handler
        Dim lj As Integer, pz As Integer, pzm As Integer, pzt As Integer
        Dim sT As String
        sT = VTRIM(sText)
        lj = InStr(1, sT, "j") 'liegt ein j vor
        If InStr(1, sT, "E+") > 0 Then
            pzt = VZPos(sT, "+")
        Else
            pzt = InStr(2, sT, "+")
        End If
        If InStr(1, sT, "E-") > 0 Then
            pzm = VZPos(sT, "-")
        Else
            pzm = InStr(2, sT, "-")
        End If
        If pzt = 0 Then 'Test ob + oder - enthalten
            pz = pzm
        Else
            pz = pzt
        End If
        If lj > 0 And Not pz = 0 Then
            RS = Mid(sT, 1, pz - 1)
            JS = Mid(sT, pz, Len(sT) - pz)
        Else
            If lj = 0 Then
                RS = CDbl(sT)
                JS = 0
            Else
                If lj > 0 And pz = 0 Then
                    RS = 0
                    JS = Mid(sT, 1, Len(sT) - 1)
                Else
                End If
            End If
        End If
        Me.txtRSJS.Text = sT
        Me.txtRS.Text = RS
        Me.txtJS.Text = JS
        Exit Function
Error_Handler:
        Me.txtResult.Text = "ERROR"
    End Function
    ''' <summary>
    ''' Same parsing into RP and JP, but public and without writing any text box, so callers read
    ''' the fields directly. A runtime error still sets txtResult to "ERROR".
    ''' </summary>
    Public Function RPJP(ByVal sText As String) As String
        On Error GoTo Error_Handler
        Dim lj As Integer, pz As Integer, pzm As Integer, pzt As Integer
        Dim sT As String
        sT = VTRIM(sText)
        lj = InStr(1, sT, "j") 'liegt ein j vor
        If InStr(1, sT, "E+") > 0 Then
            pzt = VZPos(sT, "+")
        Else
            pzt = InStr(2, sT, "+")
        End If
        If InStr(1, sT, "E-") > 0 Then
            pzm = VZPos(sT, "-")
        Else
            pzm = InStr(2, sT, "-")
        End If
        If pzt = 0 Then 'Test ob + oder - enthalten
            pz = pzm
        Else
            pz = pzt
        End If
        If lj > 0 And Not pz = 0 Then
            RP = Mid(sT, 1, pz - 1)
            JP = Mid(sT, pz, Len(sT) - pz)
        Else
            If lj = 0 Then
                RP = CDbl(sT)
                JP = 0
            Else
                If lj > 0 And pz = 0 Then
                    RP = 0
                    ' pz is 0 here, so this takes the same slice as the other parsers: everything
                    ' except the final j.
                    JP = Mid(sT, pz + 1, Len(sT) - pz - 1)
                Else
                End If
            End If
        End If
        Exit Function
Error_Handler:
        Me.txtResult.Text = "ERROR"
    End Function

    ''' <summary>
    ''' Adds one keypad character to txtResult. While bolGleich is True, the character replaces the
    ''' current text and the flag is cleared, so the following keys append to it.
    ''' </summary>
    Private Sub Zifferntasten(ByVal Taste As String)
        If Me.bolGleich = True Then
            Me.txtResult.Text = Taste
            bolGleich = False
        Else
            Me.txtResult.Text = Me.txtResult.Text + Taste
        End If
    End Sub

    ''' <summary>
    ''' The decimal mark entered is a comma, not a period.
    ''' </summary>
    Private Sub btKomma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btKomma.Click
        Me.Zifferntasten(",")
    End Sub

    Private Sub bt0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt0.Click
        Me.Zifferntasten("0")
    End Sub

    Private Sub bt1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1.Click
        Me.Zifferntasten("1")
    End Sub

    Private Sub bt2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2.Click
        Me.Zifferntasten("2")
    End Sub

    Private Sub bt3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt3.Click
        Me.Zifferntasten("3")
    End Sub

    Private Sub bt4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt4.Click
        Me.Zifferntasten("4")
    End Sub

    Private Sub bt5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt5.Click
        Me.Zifferntasten("5")
    End Sub

    Private Sub bt6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt6.Click
        Me.Zifferntasten("6")
    End Sub

    Private Sub bt7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt7.Click
        Me.Zifferntasten("7")
    End Sub

    Private Sub bt8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt8.Click
        Me.Zifferntasten("8")
    End Sub

    Private Sub bt9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt9.Click
        Me.Zifferntasten("9")
    End Sub

    ''' <summary>
    ''' The parsers expect this j as the last character of the imaginary part.
    ''' </summary>
    Private Sub btJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btJ.Click
        Me.Zifferntasten("j")
    End Sub

    ''' <summary>
    ''' A sign entered after the first character becomes the separator the parsers split on.
    ''' </summary>
    Private Sub btVZPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVZPlus.Click
        Me.Zifferntasten("+")
    End Sub

    Private Sub btVZMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVZMinus.Click
        Me.Zifferntasten("-")
    End Sub
#End Region

#Region "Tabelle"
    ''' <summary>
    ''' Recomputes the angular frequency and the three reactances into dF, dXR, dXC and dXL and
    ''' their labels. An empty field sets its value to 0 and clears its label, and each reactance
    ''' needs both its own field and the frequency. A non-numeric entry jumps to Abbruch and ends
    ''' silently. Values set before that point keep their new contents, while later ones keep their
    ''' old ones.
    ''' </summary>
    Private Sub BerechnenFRCL()
        On Error GoTo Abbruch
        If Not txtF.Text = "" Then
            ' dF holds 2πf; for example, 50 Hz gives 314.159…, shown as "314".
            dF = CDbl(txtF.Text()) * EinhF(Me.cbEinhF.Text()) * 2 * 3.141592653589793
            Me.lblKF.Text = Format$(dF, "0")
        Else
            Me.lblKF.Text = ""
            dF = 0
        End If

        If Not (txtR.Text = "") Then
            ' Resistance scaled to ohms; for example, 2.2 kOhm gives 2200.
            dXR = CDbl(txtR.Text()) * EinhR(Me.cbEinhR.Text())
            Me.lblXR.Text = dXR
        Else
            Me.lblXR.Text = ""
            dXR = 0
        End If

        If Not (txtC.Text = "") And Not (txtF.Text = "") Then
            ' XC = −1/(ωC). For 1 µF at 1 kHz this is −1/(6283.19 × 0.000001) ≈ −159.15, shown as
            ' "-159.2 j". A zero capacitance or a zero unit factor makes the divisor zero, which
            ' in Double arithmetic yields infinity rather than an error.
            dXC = (-1 / (CDbl(txtC.Text()) * EinhC(Me.cbEinhC.Text()) * CDbl(txtF.Text()) _
                    * EinhF(Me.cbEinhF.Text()) * 2 * 3.141592653589793))
            Me.lblXC.Text = Format$(dXC, "0.0") & " j"
        Else
            Me.lblXC.Text = ""
            dXC = 0
        End If

        If Not (txtL.Text = "") And Not (txtF.Text = "") Then
            ' XL = ωL. For 1 mH at 1 kHz this is 6283.19 × 0.001 ≈ 6.28, shown as "6.3 j".
            dXL = (CDbl(txtL.Text()) * EinhL(Me.cbEinhL.Text()) * CDbl(txtF.Text()) _
                    * EinhF(Me.cbEinhF.Text()) * 2 * 3.141592653589793)
            Me.lblXL.Text = Format$(dXL, "0.0") & " j"
        Else
            Me.lblXL.Text = ""
            dXL = 0
        End If
        Exit Sub
Abbruch:
    End Sub
    ''' <summary>
    ''' Every value or unit change reruns the whole table computation.
    ''' </summary>
    Private Sub txtF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF.TextChanged
        Me.BerechnenFRCL()
    End Sub
    Private Sub cbEinhF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEinhF.TextChanged
        Me.BerechnenFRCL()
    End Sub
    Private Sub txtR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtR.TextChanged
        Me.BerechnenFRCL()
    End Sub

    ''' <summary>
    ''' Besides recomputing, this copies the chosen unit to cbEinhRR; the C and L unit handlers
    ''' below do the same for their own boxes.
    ''' </summary>
    Private Sub cbEinhR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEinhR.TextChanged
        Me.BerechnenFRCL()
        Me.cbEinhRR.Text = Me.cbEinhR.Text
    End Sub
    Private Sub txtC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC.TextChanged
        Me.BerechnenFRCL()
    End Sub
    Private Sub cbEinhC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEinhC.TextChanged
        Me.BerechnenFRCL()
        Me.cbEinhRC.Text = Me.cbEinhC.Text
    End Sub
    Private Sub txtL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL.TextChanged
        Me.BerechnenFRCL()
    End Sub
    Private Sub cbEinhL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEinhL.TextChanged
        Me.BerechnenFRCL()
        Me.cbEinhRL.Text = Me.cbEinhL.Text
    End Sub
    ''' <summary>
    ''' Puts the resistance into txtResult as "R + 0 j". After the spaces are stripped, the parsers
    ''' read it as real part R and imaginary part "+0". Math.Abs drops any negative sign.
    ''' </summary>
    Private Sub lblXR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblXR.DoubleClick
        Me.txtResult.Text = Math.Abs(dXR) & " + 0 j"
    End Sub
#End Region
End Class
