' Converts volume, area and angle values between units as the user types. Each TextChanged handler
' parses the left text box, scales the number into a base unit chosen by the first combo box's
' exact text (cubic metres, square metres or degrees), then scales it back out into the unit named
' by the second combo box and writes the result to the right-hand box. Input that cannot be parsed
' jumps to the handler's local error label, which empties the output box. The load handler
' attaches tooltips to the paired boxes, and the KeyPress handlers make the right-hand boxes
' accept only backspace.
Option Strict On
Partial Public Class frmUmrechnungen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts in two stages through cubic metres. For example, 2 with "l (Liter)" becomes 2 /
    ''' 10^3 = 0.002 m³, and with "cm³ (Kubikzentimeter)" as the target that becomes 0.002 * 100^3 =
    ''' 2000.
    ''' </summary>
    Private Sub txtV1_TextChanged(sender As Object, e As EventArgs) Handles txtV1.TextChanged
        Dim sVeinheit1 As String
        Dim dVeinheit As Double
        ' CDbl raises an error on empty or non-numeric text, such as a cleared box or a lone minus
        ' sign. That jump skips both Select blocks and clears txtV2. CDbl reads the text with the
        ' current culture's number format.
        On Error GoTo Fehlerroutine
        sVeinheit1 = cbVE1.Text
        Select Case sVeinheit1
            Case "km³ (Kubikkilometer)"
                ' One cubic kilometre is (1000 m)^3, so the factor is 10^9.
                dVeinheit = CDbl(txtV1.Text) * (1000 ^ 3)
            Case "m³ (Kubikmeter)"
                dVeinheit = CDbl(txtV1.Text)
            Case "dm³ (Kubikdezimeter)"
                dVeinheit = CDbl(txtV1.Text) / (10 ^ 3)
            Case "cm³ (Kubikzentimeter)"
                dVeinheit = CDbl(txtV1.Text) / (100 ^ 3)
            Case "l (Liter)"
                ' A litre equals a cubic decimetre, so it uses the same divisor of 10^3 as the dm³
                ' case above.
                dVeinheit = CDbl(txtV1.Text) / (10 ^ 3)
            Case "hl (Hektoliter)"
                dVeinheit = CDbl(txtV1.Text) / (10)
            Case "cl (Zentiliter)"
                ' A centilitre is 10^-5 m³, which is 10 ml.
                dVeinheit = CDbl(txtV1.Text) / (10 ^ 5)
            Case "ml (Milliliter)"
                ' A millilitre equals a cubic centimetre, so it reuses the 100^3 divisor.
                dVeinheit = CDbl(txtV1.Text) / (100 ^ 3)

            ' Festmeter and Raummeter are both taken at 1:1 with cubic metres in both directions.
            Case "Fm (Festmeter)"
                dVeinheit = CDbl(txtV1.Text)
            Case "Rm (Raummeter)"
                dVeinheit = CDbl(txtV1.Text)

            ' Each non-metric unit is stored as cubic metres per unit: the value is multiplied by
            ' that factor here and divided by the same factor in the second Select. For example, 1
            ' "gal (gallon am)" gives 0.00378541 m³, which shows as 3.78541 when the target is
            ' litres.
            Case "bbl (barrel)"
                dVeinheit = CDbl(txtV1.Text) * 0.158988
            Case "gill (Gill)"
                dVeinheit = CDbl(txtV1.Text) * 0.000142
            Case "fl oz (fluid ounce br)"
                dVeinheit = CDbl(txtV1.Text) * 0.0000284131
            Case "fl oz (fluid ounce am)"
                dVeinheit = CDbl(txtV1.Text) * 0.0000295735
            Case "pt (pint br)"
                dVeinheit = CDbl(txtV1.Text) * 0.000568363
            Case "pt (pint am)"
                dVeinheit = CDbl(txtV1.Text) * 0.000473176
            Case "qt (quart br)"
                dVeinheit = CDbl(txtV1.Text) * 0.00113652
            Case "qt (quart am)"
                dVeinheit = CDbl(txtV1.Text) * 0.000946353
            Case "gal (gallon br)"
                dVeinheit = CDbl(txtV1.Text) * 0.00454609
            Case "gal (gallon am)"
                dVeinheit = CDbl(txtV1.Text) * 0.00378541
            ' An unrecognised source unit leaves dVeinheit at its default of 0, so any recognised
            ' target unit then shows 0.
            Case Else

        End Select

        ' Every target case inverts the matching source factor, so choosing the same unit on both
        ' sides gives back the input value.
        Select Case cbVE2.Text
            Case "km³ (Kubikkilometer)"
                txtV2.Text = CStr(dVeinheit / (1000 ^ 3))
            Case "m³ (Kubikmeter)"
                txtV2.Text = CStr(dVeinheit)
            Case "dm³ (Kubikdezimeter)"
                txtV2.Text = CStr(dVeinheit * (10 ^ 3))
            Case "cm³ (Kubikzentimeter)"
                txtV2.Text = CStr(dVeinheit * (100 ^ 3))
            Case "l (Liter)"
                txtV2.Text = CStr(dVeinheit * (10 ^ 3))
            Case "hl (Hektoliter)"
                txtV2.Text = CStr(dVeinheit * 10)
            Case "cl (Zentiliter)"
                txtV2.Text = CStr(dVeinheit * (10 ^ 5))
            Case "ml (Milliliter)"
                txtV2.Text = CStr(dVeinheit * (100 ^ 3))

            Case "Fm (Festmeter)"
                txtV2.Text = CStr(dVeinheit)
            Case "Rm (Raummeter)"
                txtV2.Text = CStr(dVeinheit)

            Case "bbl (barrel)"
                txtV2.Text = CStr(dVeinheit / 0.158988)
            Case "gill (Gill)"
                txtV2.Text = CStr(dVeinheit / 0.000142)
            Case "fl oz (fluid ounce br)"
                txtV2.Text = CStr(dVeinheit / 0.0000284131)
            Case "fl oz (fluid ounce am)"
                txtV2.Text = CStr(dVeinheit / 0.0000295735)
            Case "pt (pint br)"
                txtV2.Text = CStr(dVeinheit / 0.000568363)
            Case "pt (pint am)"
                txtV2.Text = CStr(dVeinheit / 0.000473176)
            Case "qt (quart br)"
                txtV2.Text = CStr(dVeinheit / 0.00113652)
            Case "qt (quart am)"
                txtV2.Text = CStr(dVeinheit / 0.000946353)
            Case "gal (gallon br)"
                txtV2.Text = CStr(dVeinheit / 0.00454609)
            Case "gal (gallon am)"
                txtV2.Text = CStr(dVeinheit / 0.00378541)
            ' An unrecognised target unit writes nothing, leaving the previous text in txtV2.
            Case Else

        End Select

        ' Exit Sub keeps the success path from falling through into the error label below.
        Exit Sub
Fehlerroutine:
        ' Clearing the output, rather than leaving a stale number, signals that the current input
        ' could not be converted.
        txtV2.Text = ""
    End Sub

    ''' <summary>
    ''' Uses the same two-stage pattern as the volume handler, with square metres as the base unit.
    ''' </summary>
    Private Sub txtF1_TextChanged(sender As Object, e As EventArgs) Handles txtF1.TextChanged
        Dim sFeinheit1 As String
        Dim dFeinheit As Double
        On Error GoTo Fehlerroutine
        sFeinheit1 = cbFE1.Text
        Select Case sFeinheit1
            Case "km² (Quadratkilometer)"
                ' The ^ operator binds tighter than * and /, so this is x * 10^6 without
                ' parentheses. The unparenthesised divisions below work the same way.
                dFeinheit = CDbl(txtF1.Text) * 1000 ^ 2
            Case "m² (Quadratmeter)"
                dFeinheit = CDbl(txtF1.Text)
            Case "dm² (Quadratdezimeter)"
                dFeinheit = CDbl(txtF1.Text) / 10 ^ 2
            Case "cm² (Quadratzentimeter)"
                dFeinheit = CDbl(txtF1.Text) / 100 ^ 2
            Case "mm² (Quadratmillimeter)"
                dFeinheit = CDbl(txtF1.Text) / 1000 ^ 2
            Case "a (Ar)"
                dFeinheit = CDbl(txtF1.Text) * 100
            Case "ha (Hektar)"
                dFeinheit = CDbl(txtF1.Text) * 10000
            Case "b (Barn)"
                ' (10^14)^2 = 10^28, so one barn is taken as 10^-28 m².
                dFeinheit = CDbl(txtF1.Text) / (10 ^ 14) ^ 2
            ' A Morgen is taken as 2500 m² in both directions.
            Case "Morgen" : dFeinheit = CDbl(txtF1.Text) * 2500
            Case "sq ft (square foot)" : dFeinheit = CDbl(txtF1.Text) * 0.0929030399998022
            Case "ac (acre)" : dFeinheit = CDbl(txtF1.Text) * 4046.85599999999
            Case "sq yd (square yard)" : dFeinheit = CDbl(txtF1.Text) * 0.836099999999975
            ' Dividing by (1/0.0254)^2 equals multiplying by 0.0254^2 = 0.00064516 m² per square
            ' inch. The target case below multiplies by the same quantity to reverse it.
            Case "sq in (square inch)" : dFeinheit = CDbl(txtF1.Text) / ((1 / 0.0254) ^ 2)
            ' An unknown source unit leaves dFeinheit at 0, just as in the volume handler.
            Case Else

        End Select
        ' If cbFE2 holds text not listed here, txtF2 keeps its earlier value.
        Select Case cbFE2.Text
            Case "km² (Quadratkilometer)" : txtF2.Text = CStr(dFeinheit / (1000 ^ 2))
            Case "m² (Quadratmeter)" : txtF2.Text = CStr(dFeinheit)
            Case "dm² (Quadratdezimeter)" : txtF2.Text = CStr(dFeinheit * (10 ^ 2))
            Case "cm² (Quadratzentimeter)" : txtF2.Text = CStr(dFeinheit * (100 ^ 2))
            Case "mm² (Quadratmillimeter)" : txtF2.Text = CStr(dFeinheit * (1000 ^ 2))
            Case "a (Ar)" : txtF2.Text = CStr(dFeinheit / 100)
            Case "ha (Hektar)" : txtF2.Text = CStr(dFeinheit / 10000)
            Case "b (Barn)" : txtF2.Text = CStr(dFeinheit * (10 ^ 14) ^ 2)
            Case "Morgen" : txtF2.Text = CStr(dFeinheit / 2500)
            Case "sq ft (square foot)" : txtF2.Text = CStr(dFeinheit / 0.0929030399998022)
            Case "ac (acre)" : txtF2.Text = CStr(dFeinheit / 4046.85599999999)
            Case "sq yd (square yard)" : txtF2.Text = CStr(dFeinheit / 0.836099999999975)
            Case "sq in (square inch)" : txtF2.Text = CStr(dFeinheit * ((1 / 0.0254) ^ 2))
            Case Else

        End Select
        Exit Sub
Fehlerroutine:
        txtF2.Text = ""
    End Sub

    ''' <summary>
    ''' Converts angles through degrees. For example, 100 with "g (Gon=Neugrad=grad)" becomes 100 *
    ''' 90 / 100 = 90°, and with radians as the target that becomes 90 * π / 180 ≈ 1.5708.
    ''' </summary>
    Private Sub txtW1_TextChanged(sender As Object, e As EventArgs) Handles txtW1.TextChanged
        Dim sWeinheit1 As String
        Dim sWeinheit2 As String
        Dim dWeinheit As Double
        On Error GoTo Fehlerroutine
        sWeinheit1 = cbWE1.Text
        sWeinheit2 = cbWE2.Text
        ' There is no Case Else, so an unknown source unit leaves dWeinheit at 0. An unknown
        ' target leaves txtW2 unchanged.
        Select Case sWeinheit1
            Case "° (Grad=Altgrad=degree)"
                dWeinheit = CDbl(txtW1.Text)
            Case "rad (Radiant)"
                ' The factor 180/π turns radians into degrees. The target case below uses π/180 to
                ' turn degrees into radians.
                dWeinheit = CDbl(txtW1.Text) * 180 / Math.PI
            Case "g (Gon=Neugrad=grad)"
                dWeinheit = CDbl(txtW1.Text) * 90 / 100
        End Select

        Select Case sWeinheit2
            Case "° (Grad=Altgrad=degree)"
                txtW2.Text = CStr(dWeinheit)
            Case "rad (Radiant)"
                txtW2.Text = CStr(dWeinheit * Math.PI / 180)
            Case "g (Gon=Neugrad=grad)"
                txtW2.Text = CStr(dWeinheit * 100 / 90)
        End Select
        Exit Sub
' Reached when CDbl fails on txtW1, so the angle output is emptied.
Fehlerroutine:
        txtW2.Text = ""
    End Sub

    ''' <summary>
    ''' Puts tooltips on each unit pair. Left boxes say a double-click takes the value from the main
    ''' calculator, and right boxes say a double-click passes the value to it. A second SetToolTip
    ''' call on the same control replaces the text set by the first one.
    ''' </summary>
    Private Sub frmUmrechnungen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ToolTip.SetToolTip(Me.txtF1, "Doppelklick übernimmt Wert aus dem Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtF2, "Doppelklick übergibt Wert an den Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtA1, "Doppelklick übernimmt Wert aus dem Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtA2, "Doppelklick übergibt Wert an den Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtK1, "Doppelklick übernimmt Wert aus dem Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtK2, "Doppelklick übergibt Wert an den Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtD1, "Doppelklick übernimmt Wert aus dem Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtD2, "Doppelklick übergibt Wert an den Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtS1, "Doppelklick übernimmt Wert aus dem Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtS2, "Doppelklick übergibt Wert an den Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtM1, "Doppelklick übernimmt Wert aus dem Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtM2, "Doppelklick übergibt Wert an den Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtZ1, "Doppelklick übernimmt Wert aus dem Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtZ2, "Doppelklick übergibt Wert an den Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtV1, "Doppelklick übernimmt Wert aus dem Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtV2, "Doppelklick übergibt Wert an den Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtL1, "Doppelklick übernimmt Wert aus dem Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtL2, "Doppelklick übergibt Wert an den Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtF1, "Doppelklick übernimmt Wert aus dem Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtF2, "Doppelklick übergibt Wert an den Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtW1, "Doppelklick übernimmt Wert aus dem Hauptrechner")
        Me.ToolTip.SetToolTip(Me.txtW2, "Doppelklick übergibt Wert an den Hauptrechner")
    End Sub

    ''' <summary>
    ''' Character code 8 is backspace. Every other key is replaced with a null character, so nothing
    ''' printable can be typed into this result box, though the box can still be erased.
    ''' </summary>
    Private Sub txtK2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtK2.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same backspace-only filter to the area result box, whose text otherwise comes
    ''' only from txtF1_TextChanged.
    ''' </summary>
    Private Sub txtF2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtF2.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub txtA2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtA2.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub txtD2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtD2.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub txtS2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtS2.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub txtZ2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtZ2.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same filter to the volume result box, so its content can only come from
    ''' txtV1_TextChanged or be erased.
    ''' </summary>
    Private Sub txtV2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtV2.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub txtL2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtL2.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub txtM2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtM2.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same backspace-only filter to txtT2.
    ''' </summary>
    Private Sub txtT2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtT2.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same filter to the angle result box filled by txtW1_TextChanged.
    ''' </summary>
    Private Sub txtW2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtW2.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub cbKE2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbKE2.SelectedIndexChanged
    End Sub


End Class
