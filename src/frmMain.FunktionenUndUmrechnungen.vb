' Implements the main calculator window's scientific functions, geometry formulas, unit and angle
' conversions, and the buttons and menu items that open other tool forms. Each calculation handler
' reads the number from txtInput, converts the text to Double by late-bound conversion, computes
' the result and writes it back to the same box, so the display is both operand and result. Any
' error raised while converting or computing jumps to the local lblError label, which replaces the
' display with "ERROR". On success the handlers set the shared flag bolGleich and most reset
' flgKomma. The trigonometric handlers read txtRadDeg to choose radians or degrees, and the angle
' conversions rewrite that text so later trigonometric calls use the new unit.
Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

  Private Sub btLnX_Click(sender As Object, e As EventArgs) Handles btLnX.Click
    ' The text becomes a Double only inside the Math call, so non-numeric input raises the error
    ' that leads to lblError.
    On Error GoTo lblError
    txtInput.Text = Math.Log(txtInput.Text)
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btLgX_Click(sender As Object, e As EventArgs) Handles btLgX.Click
    On Error GoTo lblError
    ' Common logarithm: 1000 gives 3 and 0.01 gives -2.
    txtInput.Text = Math.Log10(txtInput.Text)
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btSinX_Click(sender As Object, e As EventArgs) Handles btSinX.Click
    On Error GoTo lblError
    ' Only the exact text "rad" selects radians; every other mode text, including "deg" and "°ms",
    ' takes the degree branch. Example: 30 in degree mode becomes 30·π/180 ≈ 0.5236 rad, whose
    ' sine is about 0.5.
    If txtRadDeg.Text = "rad" Then
      txtInput.Text = Math.Sin(txtInput.Text)
    Else
      txtInput.Text = Math.Sin(txtInput.Text * Math.PI / 180)
    End If
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btCosX_Click(sender As Object, e As EventArgs) Handles btCosX.Click
    On Error GoTo lblError
    If txtRadDeg.Text = "rad" Then
      txtInput.Text = Math.Cos(txtInput.Text)
    Else
      ' Same degree conversion as the sine handler: 60 becomes π/3, with a cosine of about 0.5.
      txtInput.Text = Math.Cos(txtInput.Text * Math.PI / 180)
    End If
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btTanX_Click(sender As Object, e As EventArgs) Handles btTanX.Click
    On Error GoTo lblError
    If txtRadDeg.Text = "rad" Then
      txtInput.Text = Math.Tan(txtInput.Text)
    Else
      ' 90 degrees becomes a floating-point π/2 that is not exact, so the tangent is a very large
      ' finite number rather than an error.
      txtInput.Text = Math.Tan(txtInput.Text * Math.PI / 180)
    End If
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btASinX_Click(sender As Object, e As EventArgs) Handles btASinX.Click
    On Error GoTo lblError
    ' Exactly 1 and -1 get fixed answers instead of a converted Asin result, so degree mode shows
    ' exactly 90 or -90 rather than a rounded product. Only this branch sets flgErgebnis.
    If Math.Abs(CDbl(txtInput.Text)) = 1 Then
      ' The text is compared numerically with 1; the outer test has already ensured the value is 1
      ' or -1.
      If txtInput.Text = 1 Then
        If txtRadDeg.Text = "rad" Then
          txtInput.Text = Math.PI / 2
        Else
          txtInput.Text = "90"
        End If
      Else
        If txtRadDeg.Text = "rad" Then
          txtInput.Text = -Math.PI / 2
        Else
          txtInput.Text = "-90"
        End If
      End If
      bolGleich = True
      flgErgebnis = 1
      Exit Sub
    End If
    ' Math.Asin returns NaN instead of raising for inputs outside -1..1, so this check is what
    ' turns an input such as 2 into ERROR.
    If Double.IsNaN(Math.Asin(CDbl(txtInput.Text))) Then GoTo lblError
    If txtRadDeg.Text = "rad" Then
      txtInput.Text = Math.Asin(txtInput.Text)
    Else
      ' Degree mode converts the radian result: 0.5 gives π/6, shown as about 30.
      txtInput.Text = Math.Asin(txtInput.Text) * 180 / Math.PI
    End If
    bolGleich = True
    Exit Sub
lblError:
    ' Unlike the handlers above, the error path here also sets bolGleich.
    bolGleich = True
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btACosX_Click(sender As Object, e As EventArgs) Handles btACosX.Click
    On Error GoTo lblError
    ' Each check below needs both the value and the exact mode text. With another mode text such
    ' as "°ms", an input of ±1 falls through to the general formula and is converted as degrees.
    If Math.Abs(CDbl(txtInput.Text)) = 1 Then
      If txtInput.Text = 1 And txtRadDeg.Text = "rad" Then
        txtInput.Text = "0"
        bolGleich = True
        Exit Sub
      End If
      If txtInput.Text = -1 And txtRadDeg.Text = "rad" Then
        txtInput.Text = Math.PI
        bolGleich = True
        Exit Sub
      End If
      If txtInput.Text = 1 And txtRadDeg.Text = "deg" Then
        txtInput.Text = "0"
        bolGleich = True
        Exit Sub
      End If
      If txtInput.Text = -1 And txtRadDeg.Text = "deg" Then
        txtInput.Text = "180"
        bolGleich = True
        Exit Sub
      End If
    End If
    ' Same NaN guard as arcsine: inputs beyond ±1 end in ERROR.
    If Double.IsNaN(Math.Acos(CDbl(txtInput.Text))) Then GoTo lblError
    If txtRadDeg.Text = "rad" Then
      txtInput.Text = Math.Acos(txtInput.Text)
    Else
      ' Degree mode: 0.5 gives π/3, shown as about 60.
      txtInput.Text = Math.Acos(txtInput.Text) * 180 / Math.PI
    End If
    bolGleich = True
    Exit Sub
lblError:
    bolGleich = True
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btATanX_Click(sender As Object, e As EventArgs) Handles btATanX.Click
    On Error GoTo lblError
    If txtRadDeg.Text = "rad" Then
      ' No domain check is needed because Math.Atan accepts every finite value; results lie
      ' between -π/2 and π/2, which is -90 to 90 in degree mode.
      txtInput.Text = Math.Atan(txtInput.Text)
    Else
      txtInput.Text = Math.Atan(txtInput.Text) * 180 / Math.PI
    End If
    bolGleich = True
    Exit Sub
lblError:
    bolGleich = True
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btSinhX_Click(sender As Object, e As EventArgs) Handles btSinhX.Click
    On Error GoTo lblError
    ' The hyperbolic functions take no angle and ignore txtRadDeg.
    txtInput.Text = Math.Sinh(txtInput.Text)
    bolGleich = True
    Exit Sub
lblError:
    bolGleich = True
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btCoshX_Click(sender As Object, e As EventArgs) Handles btCoshX.Click
    On Error GoTo lblError
    txtInput.Text = Math.Cosh(txtInput.Text)
    bolGleich = True
    Exit Sub
lblError:
    bolGleich = True
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btTanhX_Click(sender As Object, e As EventArgs) Handles btTanhX.Click
    On Error GoTo lblError
    txtInput.Text = Math.Tanh(txtInput.Text)
    bolGleich = True
    Exit Sub
lblError:
    bolGleich = True
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btATanhX_Click(sender As Object, e As EventArgs) Handles btATanhX.Click
    On Error GoTo lblError
    ' Artanh is half the logarithm of (1+x)/(1-x). The numeric + and - convert the text to Double.
    ' Example: 0.5 gives ln(3)/2 ≈ 0.5493. For |x| > 1 the quotient is negative, so the logarithm
    ' returns NaN.
    txtInput.Text = Math.Log((1 + txtInput.Text) / (1 - txtInput.Text)) / 2
    bolGleich = True
    flgErgebnis = 1
    ' The NaN is first written to the display and then replaced, so this test compares the text
    ' form of the Double.
    If txtInput.Text = "NaN" Then
      txtInput.Text = "ERROR"
    End If
    Exit Sub
lblError:
    bolGleich = True
    txtInput.Text = "ERROR"
    flgErgebnis = 1
  End Sub

  Private Sub btASinhX_Click(sender As Object, e As EventArgs) Handles btASinhX.Click
    On Error GoTo lblError
    Dim ZW As Double
    ZW = txtInput.Text
    ' Taking the absolute value and restoring the sign afterwards keeps the result symmetric: -1
    ' gives -ln(1+√2) ≈ -0.8814, the negative of the result for 1.
    txtInput.Text = Math.Sign(ZW) * Math.Log(Math.Abs(ZW) + Math.Sqrt(ZW * ZW + 1))
    bolGleich = True
    Exit Sub
lblError:
    bolGleich = True
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btACoshX_Click(sender As Object, e As EventArgs) Handles btACoshX.Click
    On Error GoTo lblError
    Dim ZW As Double
    ' Values below 1 are outside the arcosh domain and go straight to the error label. 1 gives
    ' ln(1+0) = 0, and 2 gives ln(2+√3) ≈ 1.317.
    If txtInput.Text < 1 Then
      GoTo lblError
    End If
    ZW = txtInput.Text
    txtInput.Text = Math.Log(ZW + Math.Sqrt(ZW * ZW - 1))
    bolGleich = True
    Exit Sub
lblError:
    bolGleich = True
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btCothX_Click(sender As Object, e As EventArgs) Handles btCothX.Click
    On Error GoTo lblError
    ' Coth is written out from exponentials, and each Math.Exp call converts the text again.
    ' Example: 1 gives (e+1/e)/(e-1/e) ≈ 1.313.
    txtInput.Text = (Math.Exp(txtInput.Text) + Math.Exp(-txtInput.Text)) / (Math.Exp(txtInput.Text) - Math.Exp(-txtInput.Text))
    bolGleich = True
    Exit Sub
lblError:
    bolGleich = True
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btACothX_Click(sender As Object, e As EventArgs) Handles btACothX.Click
    On Error GoTo lblError
    ' Arcoth is half the logarithm of (x+1)/(x-1): 2 gives ln(3)/2 ≈ 0.5493. For |x| < 1 the
    ' quotient is negative, so the logarithm yields NaN, which the next check turns into ERROR.
    txtInput.Text = 0.5 * Math.Log((txtInput.Text + 1) / (txtInput.Text - 1))
    bolGleich = True
    flgErgebnis = 1
    If txtInput.Text = "NaN" Then
      txtInput.Text = "ERROR"
    End If
    Exit Sub
lblError:
    bolGleich = True
    txtInput.Text = "ERROR "
  End Sub

  Private Sub btProzent_Click(sender As Object, e As EventArgs) Handles btProzent.Click
    On Error GoTo lblError
    ' Percent works on a pending operation: the first operand is in dZW, the operation is marked
    ' by bolDurch or bolMal, and the second operand is the display. Division case: 50 pending and
    ' 200 entered gives 50/200·100 = 25.
    If bolDurch = True Then
      dZW = dZW / txtInput.Text * 100
      txtInput.Text = dZW.ToString
      bolDurch = False
      bolGleich = True
    End If

    ' Multiplication case: 200 pending and 15 entered gives 200·15/100 = 30. The two checks run
    ' one after the other, so if both flags were set, this one would use the quotient just stored
    ' in dZW.
    If bolMal = True Then
      dZW = dZW * txtInput.Text / 100
      txtInput.Text = dZW.ToString
      bolMal = False
      bolGleich = True
    End If
    ' The pending value and its label are cleared on every call, even when neither flag was set,
    ' so % without a pending × or ÷ only discards the intermediate state.
    dZW = 0
    lblZW.Text = ""
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
    ' Clearing both operation flags ensures no pending × or ÷ survives the error.
    bolMal = False : bolDurch = False : bolGleich = True
  End Sub

  Private Sub btKugelV_Click(sender As Object, e As EventArgs) Handles btKugelV.Click
    On Error GoTo lblError
    ' Sphere volume from the radius in the display: 1 gives 4/3·π ≈ 4.1888, and 2 gives ≈ 33.51.
    txtInput.Text = 4 / 3 * Math.PI * txtInput.Text * txtInput.Text * txtInput.Text
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btKugelAo_Click(sender As Object, e As EventArgs) Handles btKugelAo.Click
    On Error GoTo lblError
    ' Sphere surface 4πr²: radius 1 gives ≈ 12.566.
    txtInput.Text = 4 * Math.PI * txtInput.Text * txtInput.Text
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btKreisU_Click(sender As Object, e As EventArgs) Handles btKreisU.Click
    On Error GoTo lblError
    txtInput.Text = 2 * Math.PI * txtInput.Text
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btKreisF_Click(sender As Object, e As EventArgs) Handles btKreisF.Click
    On Error GoTo lblError
    ' Circle area πr²: radius 2 gives ≈ 12.566.
    txtInput.Text = Math.PI * txtInput.Text * txtInput.Text
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btLinGlSy_Click(sender As Object, e As EventArgs) Handles btLinGlSy.Click
    ' The following buttons open further tool forms through their default instances; nothing from
    ' the display is passed to them.
    frmLinGS10x10.Show()
  End Sub

  Private Sub btIntegral_Click(sender As Object, e As EventArgs) Handles btIntegral.Click
    frmIntegral.Show()
  End Sub

  Private Sub btKurvendiskus_Click(sender As Object, e As EventArgs) Handles btKurvendiskus.Click
    frmKurvendiskussion.Show()
  End Sub

  Private Sub btRom_Click(sender As Object, e As EventArgs) Handles btRom.Click
    frmRom.Show()
  End Sub

  Private Sub btKonstsnt_Click(sender As Object, e As EventArgs) Handles btKonstsnt.Click
    frmKonstante.Show()
  End Sub

  Private Sub btKMH2MS_Click(sender As Object, e As EventArgs) Handles btKMH2MS.Click
    On Error GoTo lblError
    ' Rounding idiom used by most conversions: scale, add 0.5, truncate with Int, scale back. 100
    ' km/h gives 27.777…·10 + 0.5 = 278.27…, which Int cuts to 278, so the result is 27.8. Int
    ' rounds down, so a negative half such as -2.25 becomes -2.2.
    txtInput.Text = (Int(txtInput.Text / 3.6 * 10 + 0.5)) / 10
    ' Unlike the other unit conversions, this one also sets flgErgebnis.
    flgErgebnis = 1
    bolGleich = True
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btMS2KMH_Click(sender As Object, e As EventArgs) Handles btMS2KMH.Click
    On Error GoTo lblError
    txtInput.Text = (Int(txtInput.Text * 3.6 * 10 + 0.5)) / 10
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btKM2MI_Click(sender As Object, e As EventArgs) Handles btKM2MI.Click
    On Error GoTo lblError
    ' Three decimals: 10 km gives 10/1.609 = 6.2150…, so 6215.04 + 0.5 truncates to 6215 and the
    ' result is 6.215.
    txtInput.Text = (Int(txtInput.Text / 1.609 * 1000 + 0.5)) / 1000
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btMI2KM_Click(sender As Object, e As EventArgs) Handles btMI2KM.Click
    On Error GoTo lblError
    txtInput.Text = (Int(txtInput.Text * 1.609 * 1000 + 0.5)) / 1000
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btPS2KW_Click(sender As Object, e As EventArgs) Handles btPS2KW.Click
    On Error GoTo lblError
    ' 100 PS gives 73.549875, which scales to 735.49875 + 0.5 = 735.99875. Int truncates that to
    ' 735, so the display shows 73.5.
    txtInput.Text = (Int(txtInput.Text * 0.73549875 * 10 + 0.5)) / 10
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btKW2PS_Click(sender As Object, e As EventArgs) Handles btKW2PS.Click
    On Error GoTo lblError
    txtInput.Text = (Int(txtInput.Text / 0.73549875 * 10 + 0.5)) / 10
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btFeet2M_Click(sender As Object, e As EventArgs) Handles btFeet2M.Click
    On Error GoTo lblError
    ' Three decimals: 10 ft gives 3048 + 0.5, which truncates to 3048, so the result is 3.048.
    txtInput.Text = (Int(1000 * txtInput.Text * 0.3048 + 0.5)) / 1000
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btM2Feet_Click(sender As Object, e As EventArgs) Handles btM2Feet.Click
    On Error GoTo lblError
    txtInput.Text = (Int(1000 * txtInput.Text / 0.3048 + 0.5)) / 1000
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btInch2CM_Click(sender As Object, e As EventArgs) Handles btInch2CM.Click
    On Error GoTo lblError
    txtInput.Text = (Int(txtInput.Text * 2.54 * 100 + 0.5)) / 100
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btCM2Inch_Click(sender As Object, e As EventArgs) Handles btCM2Inch.Click
    On Error GoTo lblError
    ' Two decimals: 10 cm gives 3.937…, which scales to 393.7… + 0.5 and truncates to 394, so the
    ' result is 3.94.
    txtInput.Text = (Int(txtInput.Text / 2.54 * 100 + 0.5)) / 100
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btYard2M_Click(sender As Object, e As EventArgs) Handles btYard2M.Click
    On Error GoTo lblError
    txtInput.Text = (Int(txtInput.Text * 0.9144 * 1000 + 0.5)) / 1000
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btM2Yard_Click(sender As Object, e As EventArgs) Handles btM2Yard.Click
    On Error GoTo lblError
    txtInput.Text = (Int(txtInput.Text / 0.9144 * 1000 + 0.5)) / 1000
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btDeg2GMS_Click(sender As Object, e As EventArgs) Handles btDeg2GMS.Click
    On Error GoTo lblError
    Dim Zahl As Double = txtInput.Text
    ' A negative angle is converted as its amount and gets the sign in front: -12.5 gives "-12,3000".
    Dim Vorzeichen As String = IIf(Zahl < 0, "-", "")
    Zahl = Math.Abs(Zahl)
    Dim Grad As Integer
    ' Whole degrees come first, and the remaining fraction is rounded to whole seconds: 12.5
    ' leaves 0.5, which becomes 1800 seconds.
    Grad = Int(Zahl)
    Zahl = Zahl - Grad
    Zahl = Int(Zahl * 3600 + 0.5)
    ' Rounding can reach a full 3600 seconds; for example, 12.99999 gives 3599.96 + 0.5, which
    ' truncates to 3600. This line carries that into the degrees, so the result reads "13,0000"
    ' rather than 60 minutes.
    If Zahl = 3600 Then Grad = Grad + 1 : Zahl = 0
    Dim Minute As String
    Minute = Int(Zahl / 60)
    ' Minutes and seconds never exceed 59, and each is padded to two characters, so the part after
    ' the comma is always four digits. btGMS2Deg_Click relies on that layout.
    If Len(Minute) = 1 Then Minute = "0" & Minute
    Zahl = Zahl - Minute * 60
    Dim Sekunde As String
    Sekunde = Zahl
    If Len(Sekunde) = 1 Then Sekunde = "0" & Sekunde
    txtInput.Text = Vorzeichen & Grad & "," & Minute & Sekunde
    bolGleich = True
    flgKomma = 0
    ' Trigonometric handlers treat "°ms" like degrees, because it is not "rad".
    txtRadDeg.Text = "°ms"
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btGMS2Deg_Click(sender As Object, e As EventArgs) Handles btGMS2Deg.Click
    On Error GoTo lblError
    Dim AnzahlZeichen As Integer = Len(txtInput.Text)
    Dim Position1 As Integer = InStr(1, txtInput.Text, ",")
    Dim String1 As String = txtInput.Text
    ' Parsing relies on the fixed layout from btDeg2GMS_Click: everything except the last five
    ' characters is the degree part, and the two pairs after the comma are minutes and seconds.
    ' Example: "12,3000" has 7 characters, so degrees are "12", minutes "30" (0.5) and seconds
    ' "00". Input shorter than five characters makes the Mid length negative and ends in ERROR.
    Dim Grad As Double = CDbl(Mid(String1, 1, AnzahlZeichen - 5))
    Dim Minute As Double = CDbl(Mid(String1, Position1 + 1, 2)) / 60
    Dim Sekunde As Double = CDbl(Mid(String1, Position1 + 3, 2)) / 3600
    ' Minutes and seconds carry the sign of the degrees: "-12,3000" gives -12.5.
    If Mid(String1, 1, 1) = "-" Then Minute = -Minute : Sekunde = -Sekunde
    txtInput.Text = Grad + Minute + Sekunde
    bolGleich = True
    flgKomma = 0
    txtRadDeg.Text = "deg"
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btRad2Deg_Click(sender As Object, e As EventArgs) Handles btRad2Deg.Click
    On Error GoTo lblError
    ' The value and the mode text change together, so sin, cos and tan afterwards read the
    ' converted number in the matching unit.
    txtInput.Text = txtInput.Text * 180 / PI
    txtRadDeg.Text = "deg"
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btDeg2Rad_Click(sender As Object, e As EventArgs) Handles btDeg2Rad.Click
    On Error GoTo lblError
    txtInput.Text = txtInput.Text * PI / 180
    txtRadDeg.Text = "rad"
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btF2C_Click(sender As Object, e As EventArgs) Handles btF2C.Click
    On Error GoTo lblError
    ' One decimal: 100 °F gives 68/1.8 = 37.77…, which scales and rounds to 378, so the result is
    ' 37.8.
    txtInput.Text = (Int((txtInput.Text - 32) / 1.8 * 10 + 0.5)) / 10
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btC2F_Click(sender As Object, e As EventArgs) Handles btC2F.Click
    On Error GoTo lblError
    ' 37 °C gives 66.6 + 32 = 98.6, which scales to 986 and stays 98.6.
    txtInput.Text = (Int((txtInput.Text * 1.8 + 32) * 10 + 0.5)) / 10
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btLb2Kg_Click(sender As Object, e As EventArgs) Handles btLb2Kg.Click
    On Error GoTo lblError
    ' Format always yields eight decimals with the current culture's decimal separator: 1 lb gives
    ' 0.45359237.
    txtInput.Text = Format(txtInput.Text * 0.45359237, "0.00000000")
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btKGzuLB_Click(sender As Object, e As EventArgs) Handles btKGzuLB.Click
    On Error GoTo lblError
    txtInput.Text = Format(txtInput.Text / 0.45359237, "0.00000000")
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btGal2L_Click(sender As Object, e As EventArgs) Handles btGal2L.Click
    On Error GoTo lblError
    ' Gallons and litres are not rounded, so the full Double appears: 2 gallons gives 7.570823568.
    txtInput.Text = txtInput.Text * 3.785411784
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub btL2Gal_Click(sender As Object, e As EventArgs) Handles btL2Gal.Click
    On Error GoTo lblError
    txtInput.Text = txtInput.Text / 3.785411784
    bolGleich = True
    flgKomma = 0
    Exit Sub
lblError:
    txtInput.Text = "ERROR"
  End Sub

  Private Sub AnwendungSchließenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnwendungSchließenToolStripMenuItem.Click
    Me.Close()
  End Sub

  Private Sub btFunktionen_Click(sender As Object, e As EventArgs) Handles btFunktionen.Click
    frmFunktionen.Show()
  End Sub

  Private Sub PeriodensystemDerChemischenElementeLangperiodensystemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PeriodensystemDerChemischenElementeLangperiodensystemToolStripMenuItem.Click
    frmPeriodensystem.Show()
  End Sub

  Private Sub PeriodensystemDerElementeKurzperiodensystemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PeriodensystemDerElementeKurzperiodensystemToolStripMenuItem.Click
    frmPeriodensystemKurz.Show()
  End Sub

End Class
