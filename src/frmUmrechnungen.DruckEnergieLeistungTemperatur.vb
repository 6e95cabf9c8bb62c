' Converts a number typed into one text box from the unit chosen in one combo box into the unit
' chosen in a second combo box, for four quantities: pressure, energy, power and temperature. Each
' handler works in two steps. It first turns the input into a base unit (bar, joule, watt or
' degrees Celsius) in a local variable, and then turns that base value into the target unit. No
' state is shared between the handlers. When conversion of the input fails, the error label
' empties the result box.
Partial Public Class frmUmrechnungen
    Inherits System.Windows.Forms.Form

    Private Sub txtD1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtD1.TextChanged
        Dim Einheit1, Einheit2 As String
        Dim Wert As Double
        ' Any error raised below, such as CDbl failing on an empty box, on a lone minus sign or on
        ' text that is not a number in the current culture, jumps to FehlerD, so no stale result
        ' stays in txtD2.
        On Error GoTo FehlerD
        Einheit1 = cbDE1.Text
        ' The input is normalised to bar. If the combo text matches no Case, Wert keeps its
        ' default of 0, so the target box shows 0.
        Select Case Einheit1
            Case "N/m² (Newton/m²)"
                Wert = CDbl(txtD1.Text) / 100000
            Case "Pa (Pascal)"
                Wert = CDbl(txtD1.Text) / 100000
            Case "MPa (Mgapascal)"
                Wert = CDbl(txtD1.Text) * 10
            Case "hPa (Hektopascal)"
                Wert = CDbl(txtD1.Text) / 1000
            Case "N/mm² (Newton/mm²)" 'Newton/mm²
                Wert = CDbl(txtD1.Text) * 10
            Case "bar (Bar)"
                Wert = CDbl(txtD1.Text)
            Case "mbar (Millibar)"
                Wert = CDbl(txtD1.Text) / 1000
            Case "mmHg (mm Quecksilber)" 'mm Hg=mm Quecksilbers
                Wert = CDbl(txtD1.Text) * 0.001333224
            Case "atm (phys.Atmosp.)"
                Wert = CDbl(txtD1.Text) * 1.01325
            Case "at (techn.Atmosp.)"
                Wert = CDbl(txtD1.Text) * 0.980665
            Case "Torr"
                Wert = CDbl(txtD1.Text) * 0.001333224
            Case "mWS (Meter Wassers.)" 'mWS=m Wassersäule, W=Wasser
                Wert = CDbl(txtD1.Text) * 0.0980665
            Case "psi (lbf/in²)" 'psi=lbf/In²= Pfund-Kraft/In²
                Wert = CDbl(txtD1.Text) * 0.06894757
        End Select
        Einheit2 = cbDE2.Text
        ' The bar value is divided by the target factor used above, or multiplied where the factor
        ' was a divisor. For example, 1 atm gives 1.01325 bar, and "Pa (Pascal)" then shows
        ' 101325. If the target text matches no Case, txtD2 is left unchanged.
        Select Case Einheit2
            Case "N/m² (Newton/m²)"
                txtD2.Text = CStr(Wert * 100000)
            Case "Pa (Pascal)"
                txtD2.Text = CStr(Wert * 100000)
            Case "MPa (Mgapascal)"
                txtD2.Text = CStr(Wert / 10)
            Case "hPa (Hektopascal)"
                txtD2.Text = CStr(Wert * 1000)
            Case "N/mm² (Newton/mm²)" 'Newton/mm²
                txtD2.Text = CStr(Wert / 10)
            Case "bar (Bar)"
                txtD2.Text = CStr(Wert)
            Case "mbar (Millibar)"
                txtD2.Text = CStr(Wert * 1000)
            Case "mmHg (mm Quecksilber)" 'mm Hg=mm Quecksilbers
                ' Only this target is rounded, to six decimals, by scaling by 1000000, adding 0.5,
                ' taking Int and scaling back. For example, 1 bar is about 750.0615 mmHg before
                ' rounding.
                txtD2.Text = CStr(Int((Wert / 0.001333224) * 1000000! + 0.5) / 1000000)
            Case "atm (phys.Atmosp.)"
                txtD2.Text = CStr(Wert / 1.01325)
            Case "at (techn.Atmosp.)"
                txtD2.Text = CStr(Wert / 0.980665)
            Case "Torr"
                txtD2.Text = CStr(Wert / 0.001333224)
            Case "mWS (Meter Wassers.)" 'mWS=m Wassersäule, W=Wasser
                txtD2.Text = CStr(Wert / 0.0980665)
            Case "psi (lbf/in²)" 'psi=lbf/In²= Pfund-Kraft/In²
                txtD2.Text = CStr(Wert / 0.06894757)
        End Select
        ' Without this exit, a successful conversion would fall through into the error label and
        ' blank the result.
        Exit Sub
FehlerD:
        txtD2.Text = ""
    End Sub

    Private Sub txtA1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA1.TextChanged
        Dim Einheit1, Einheit2 As String
        Dim Wert As Double
        ' Failed conversion of txtA1 is handled the same way as for pressure, clearing txtA2.
        On Error GoTo FehlerA
        Einheit1 = cbAE1.Text
        ' The base unit is the joule. Nm, J, Ws and kg*m²/s² pass through with factor 1.
        Select Case Einheit1
            Case "Nm (Newtonmeter)"
                Wert = CDbl(txtA1.Text)
            Case "J (Joule)"
                Wert = CDbl(txtA1.Text)
            Case "Ws (Wattsekunde)"
                Wert = CDbl(txtA1.Text)
            Case "kg*m²/s²"
                Wert = CDbl(txtA1.Text)
            Case "MJ (Megajoule)"
                Wert = CDbl(txtA1.Text) * 1000000!
            Case "kWh (Kilowattstunde)"
                Wert = CDbl(txtA1.Text) * 3600000
            Case "eV (Elektronvolt)"
                Wert = CDbl(txtA1.Text) * 0.0000000000000000001602189
            Case "kpm (Kilopondmeter)"
                Wert = CDbl(txtA1.Text) * 9.80665
            Case "Erg (Erg)"
                Wert = CDbl(txtA1.Text) / 10000000
            Case "cal (Kalorie)" 'Kalorie
                Wert = CDbl(txtA1.Text) * 4.1868
            Case "kcal (Kilokalorie)" 'Kilokalorie
                Wert = CDbl(txtA1.Text) * 4186.8
            Case "therm (Therm)" 'Therm
                Wert = CDbl(txtA1.Text) * 105500000
        End Select
        Einheit2 = cbAE2.Text
        ' For example, 1 kWh becomes 3600000 J, and "kcal (Kilokalorie)" then shows 3600000 /
        ' 4186.8, about 859.845.
        Select Case Einheit2
            Case "Nm (Newtonmeter)"
                txtA2.Text = CStr(Wert)
            Case "J (Joule)"
                txtA2.Text = CStr(Wert)
            Case "Ws (Wattsekunde)"
                txtA2.Text = CStr(Wert)
            Case "kg*m²/s²"
                txtA2.Text = CStr(Wert)
            Case "MJ (Megajoule)"
                txtA2.Text = CStr(Wert / 1000000!)
            Case "kWh (Kilowattstunde)"
                txtA2.Text = CStr(Wert / 3600000)
            Case "eV (Elektronvolt)"
                txtA2.Text = CStr(Wert / 0.0000000000000000001602189)
            Case "kpm (Kilopondmeter)"
                txtA2.Text = CStr(Wert / 9.80665)
            Case "Erg (Erg)"
                txtA2.Text = CStr(Wert * 10000000)
            Case "cal (Kalorie)" 'Kalorie
                txtA2.Text = CStr(Wert / 4.1868)
            Case "kcal (Kilokalorie)" 'Kilokalorie
                txtA2.Text = CStr(Wert / 4186.8)
            Case "therm (Therm)" 'Therm
                txtA2.Text = CStr(Wert / 105500000)
        End Select
        Exit Sub
FehlerA:
        txtA2.Text = ""
    End Sub

    Private Sub txtL1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtL1.TextChanged
        Dim Einheit1, Einheit2 As String
        Dim Wert As Double
        On Error GoTo FehlerL
        Einheit1 = cbLE1.Text
        ' The base unit is the watt. For example, 1 PS becomes 735.49875 W, and "kW (Kilowatt)"
        ' then shows 0.73549875.
        Select Case Einheit1
            Case "W (Watt)"
                Wert = CDbl(txtL1.Text)
            Case "kW (Kilowatt)"
                Wert = CDbl(txtL1.Text) * 1000
            Case "VA (Voltampere)"
                Wert = CDbl(txtL1.Text)
            Case "va (va = Blindleistung)"
                Wert = CDbl(txtL1.Text)
            Case "Nm/s (Newtonmeter pro s)"
                Wert = CDbl(txtL1.Text)
            Case "J/s (Joule pro s)"
                Wert = CDbl(txtL1.Text)
            Case "m²kg/s³"
                Wert = CDbl(txtL1.Text)
            Case "PS (Pferdestärke)"
                Wert = CDbl(txtL1.Text) * 735.49875
            Case "kpm/s"
                Wert = CDbl(txtL1.Text) * 9.80665
            Case "kcal/h (Kilocalorie pro h)"
                Wert = CDbl(txtL1.Text) * 1.163
        End Select
        Einheit2 = cbLE2.Text
        ' An unmatched source unit leaves Wert at 0, and an unmatched target unit leaves txtL2
        ' unchanged, as in the pressure handler.
        Select Case Einheit2
            Case "W (Watt)"
                txtL2.Text = CStr(Wert)
            Case "kW (Kilowatt)"
                txtL2.Text = CStr(Wert / 1000)
            Case "VA (Voltampere)"
                txtL2.Text = CStr(Wert)
            Case "va (va = Blindleistung)"
                txtL2.Text = CStr(Wert)
            Case "Nm/s (Newtonmeter pro s)"
                txtL2.Text = CStr(Wert)
            Case "J/s (Joule pro s)"
                txtL2.Text = CStr(Wert)
            Case "m²kg/s³"
                txtL2.Text = CStr(Wert)
            Case "kpm/s"
                txtL2.Text = CStr(Wert / 9.80665)
            Case "PS (Pferdestärke)"
                txtL2.Text = CStr(Wert / 735.49875)
            Case "kcal/h (Kilocalorie pro h)"
                txtL2.Text = CStr(Wert / 1.163)
        End Select
        Exit Sub
FehlerL:
        txtL2.Text = ""
    End Sub

    Private Sub txtT1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtT1.TextChanged
        Dim Einheit1, Einheit2 As String
        Dim Wert As Double
        ' A failed CDbl, or a CLng overflow below, clears txtT2.
        On Error GoTo FehlerT
        Einheit1 = cbTE1.Text
        ' The base unit is degrees Celsius. Unlike the other quantities, most cases here need an
        ' offset as well as a factor.
        Select Case Einheit1
            Case "°C (Celsius)"
                Wert = CDbl(txtT1.Text)
            Case "°F (Fahrenheit)"
                ' For example, 212 °F gives (212 - 32) * 5 / 9 = 100 °C.
                Wert = (CDbl(txtT1.Text) - 32) * 5 / 9
            Case "K (Kelvin)"
                Wert = CDbl(txtT1.Text) - 273.15
            Case "°R (Réaumur)"
                Wert = CDbl(txtT1.Text) * 1.25
            Case "°Ra (Rankine)"
                ' Rankine is first scaled to kelvin with 5/9 and then shifted by 273.15.
                Wert = CDbl(txtT1.Text) * 5 / 9 - 273.15
            Case "°Rø (Rømer)"
                Wert = (CDbl(txtT1.Text) - 7.5) * 40 / 21
            Case "°De (Delisle)"
                ' Delisle runs downward from 100 °C. For example, 0 °De is 100 °C and 150 °De is
                ' 100 - 100 = 0 °C.
                Wert = 100 - CDbl(txtT1.Text) * 2 / 3
            Case "°N (Newton)"
                Wert = CDbl(txtT1.Text) * 100 / 33
        End Select
        ' CLng rounds a value that ends exactly in .5 to the even neighbour, so 0.125 scaled to
        ' 12.5 gives 12 and shows 0.12. A scaled value outside the Long range raises an overflow,
        ' which goes to FehlerT.
        Einheit2 = cbTE2.Text
        Select Case Einheit2
            ' Each result is kept to two decimals by scaling by 100, rounding with CLng and
            ' dividing by 100. For example, 37.7777 °C gives 3777.77, which CLng rounds to 3778,
            ' so 37.78 is shown.
            Case "°C (Celsius)"
                txtT2.Text = CStr(CLng(Wert * 100) / 100)
            Case "°F (Fahrenheit)"
                txtT2.Text = CStr(CLng((Wert * 9 / 5 + 32) * 100) / 100)
            Case "K (Kelvin)"
                ' For example, the 100 °C from 212 °F becomes (100 + 273.15) * 100 = 37315, which
                ' shows as 373.15.
                txtT2.Text = CStr(CLng((Wert + 273.15) * 100) / 100)
            Case "°R (Réaumur)"
                txtT2.Text = CStr(CLng((Wert * 0.8 * 100)) / 100)
            Case "°Ra (Rankine)"
                txtT2.Text = CStr(CLng((Wert * 1.8 + 491.67) * 100) / 100)
            Case "°Rø (Rømer)"
                txtT2.Text = CStr(CLng((Wert * 21 / 40 + 7.5) * 100) / 100)
            Case "°De (Delisle)"
                ' The Delisle formula above is applied in reverse. For example, 0 °C gives (100 -
                ' 0) * 1.5 = 150.
                txtT2.Text = CStr(CLng(((100 - Wert) * 1.5 * 100)) / 100)
            Case "°N (Newton)"
                txtT2.Text = CStr((CLng(Wert * 0.33 * 100)) / 100)
        End Select
        Exit Sub
FehlerT:
        txtT2.Text = ""
    End Sub

End Class
