' Converts masses, lengths and times between units on the form, with three TextChanged handlers
' that share one pattern. Each handler turns the text in its first box into a Double base value
' (kilograms, metres or seconds), using the unit picked in the first combo box. It then turns that
' base value into the unit picked in the second combo box and writes it to the second box. Each
' handler uses only its own controls and local variable. Any conversion error clears the output
' box.
Partial Public Class frmUmrechnungen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs each time the text in txtM1 changes. Changing a combo box does not start this handler.
    ''' </summary>
    Private Sub txtM1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtM1.TextChanged
        Dim kg As Double
        ' Non-numeric or empty input makes the implicit String-to-Double conversion raise an
        ' error, and control jumps to ende.
        On Error GoTo ende

        ' The Case strings must match the combo box item text exactly. If no Case matches, kg
        ' stays 0, so a matching target unit shows 0.
        Select Case cbME1.Text
            Case "kg (Kilogramm)"
                kg = txtM1.Text
            Case "g (Gramm)"
                kg = txtM1.Text / 1000
            Case "t (Tonne)"
                kg = txtM1.Text * 1000
            Case "Karat"
                kg = txtM1.Text * 0.2 / 1000
            Case "u (atom.Masseeinheit)"
                ' The factor is given in units of 10^-27 kg, so 1 u becomes about 1.66E-27 kg.
                kg = txtM1.Text * 1.6605655 / 10 ^ 27
            Case "Pfund"
                kg = txtM1.Text * 0.5
            Case "Ztr (Zentner)"
                kg = txtM1.Text * 50
            Case "dz (Doppelzentner)"
                kg = txtM1.Text * 100
            Case "dt (Dezitonne)"
                kg = txtM1.Text * 100
            Case "oz (Unze)"
                kg = txtM1.Text * 28.3495 / 1000
            Case "oz tr (Unze für Gold)"
                kg = txtM1.Text * 31.1 / 1000
            Case "lb (Pfund)"
                kg = txtM1.Text * 0.45359237
            Case "ton dw (tons/deadweight)"
                kg = txtM1.Text * 1016
            Case "t dw (tons/deadweight)"
                kg = txtM1.Text * 1000

        End Select

        ' For example, 2 "t (Tonne)" gives kg = 2000, and "Pfund" then shows 2000 / 0.5 = 4000. If
        ' the target text matches no Case, txtM2 keeps its old value.
        Select Case cbME2.Text
            Case "kg (Kilogramm)"
                ' The Double is written back through implicit conversion using current-culture
                ' formatting. Very large or small results, such as atomic mass units, can appear
                ' in E notation.
                txtM2.Text = kg
            Case "g (Gramm)"
                txtM2.Text = kg * 1000
            Case "t (Tonne)"
                txtM2.Text = kg / 1000
            Case "Karat"
                txtM2.Text = kg / 0.2 * 1000
            Case "u (atom.Masseeinheit)"
                txtM2.Text = kg / 1.6605655 * 10 ^ 27
            Case "Pfund"
                txtM2.Text = kg / 0.5
            Case "Ztr (Zentner)"
                txtM2.Text = kg / 50
            Case "dz (Doppelzentner)"
                txtM2.Text = kg / 100
            Case "dt (Dezitonne)"
                txtM2.Text = kg / 100
            Case "oz (Unze)"
                txtM2.Text = kg / 28.3495 * 1000
            Case "oz tr (Unze für Gold)"
                txtM2.Text = kg / 31.1 * 1000
            Case "lb (Pfund)"
                txtM2.Text = kg / 0.45359237
            Case "ton dw (tons/deadweight)"
                txtM2.Text = kg / 1016
            Case "t dw (tons/deadweight)"
                txtM2.Text = kg / 1000
        End Select

        Exit Sub
ende:
        ' An empty output marks input that cannot be read, rather than a stale or zero result.
        txtM2.Text = ""
    End Sub


    ''' <summary>
    ''' Works like the mass handler, with metres as the base unit between the source and target
    ''' Select blocks.
    ''' </summary>
    Private Sub txtS1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtS1.TextChanged
        Dim l As Double
        On Error GoTo ende

        Select Case cbSE1.Text
            Case "m (Meter)"
                l = txtS1.Text
            Case "mm (Millimeter)"
                l = txtS1.Text / 1000
            Case "km (Kilometer)"
                l = txtS1.Text * 1000
            Case "(preußische Elle)"
                l = txtS1.Text * 0.667
            Case "(russisch Werst)"
                l = txtS1.Text * 1067
            Case "pc (Parsec)"
                ' The large astronomical factors are built as mantissa times a power of ten. The
                ' reverse branch below divides by the same two parts.
                l = txtS1.Text * 30.857 * 10 ^ 15
            Case "Lj (Lichtjahr)"
                l = txtS1.Text * 9.46053 * 10 ^ 15
            Case "AE (astron.Einheit)"
                l = txtS1.Text * 149.59787 * 10 ^ 9
            Case "Å (Ångström)"
                l = txtS1.Text / 10 ^ 10
            Case "p (typog.Punkt)"
                l = txtS1.Text * 0.000376065
            Case "in (inch)"
                l = txtS1.Text * 2.54 / 100
            Case "ft (foot)"
                l = txtS1.Text * 0.3048
            Case "yd (yard)"
                l = txtS1.Text * 0.9144
            Case "mile (mile)"
                l = txtS1.Text * 1609.344
            Case "sm (int Seemile)"
                l = txtS1.Text * 1852
            Case "fm (Fathom)"
                l = txtS1.Text * 1.829

        End Select

        ' For example, 1 "mile (mile)" gives l = 1609.344 m, and "km (Kilometer)" then shows
        ' 1.609344.
        Select Case cbSE2.Text
            Case "m (Meter)"
                txtS2.Text = l
            Case "mm (Millimeter)"
                txtS2.Text = l * 1000
            Case "km (Kilometer)"
                txtS2.Text = l / 1000
            Case "(preußische Elle)"
                txtS2.Text = l / 0.667
            Case "(russisch Werst)"
                txtS2.Text = l / 1067
            Case "pc (Parsec)"
                txtS2.Text = l / 30.857 / 10 ^ 15
            Case "Lj (Lichtjahr)"
                txtS2.Text = l / 9.46053 / 10 ^ 15
            Case "AE (astron.Einheit)"
                txtS2.Text = l / 149.59787 / 10 ^ 9
            Case "Å (Ångström)"
                txtS2.Text = l * 10 ^ 10
            Case "p (typog.Punkt)"
                txtS2.Text = l / 0.000376065
            Case "in (inch)"
                txtS2.Text = l / 2.54 * 100
            Case "ft (foot)"
                txtS2.Text = l / 0.3048
            Case "yd (yard)"
                txtS2.Text = l / 0.9144
            Case "mile (mile)"
                txtS2.Text = l / 1609.344
            Case "sm (int Seemile)"
                txtS2.Text = l / 1852
            Case "fm (Fathom)"
                txtS2.Text = l / 1.829
        End Select
        Exit Sub
ende:
        ' Reached from any conversion error in either Select block.
        txtS2.Text = ""

    End Sub


    ''' <summary>
    ''' Works like the other handlers, with seconds as the base unit. The month and year units use
    ''' fixed 30-day and 360-day lengths.
    ''' </summary>
    Private Sub txtZ1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZ1.TextChanged


        Dim sek As Double
        On Error GoTo ende

        Select Case cbZE1.Text
            Case "s (Sekunde)"
                sek = txtZ1.Text
            Case "min (Minute)"
                sek = txtZ1.Text * 60
            Case "h (Stunde)"
                sek = txtZ1.Text * 3600
            Case "d (Tag)"
                sek = txtZ1.Text * 86400
            Case "wo (Woche)"
                sek = txtZ1.Text * 604800
            Case "mo (Monat=30d)"
                ' 30 × 86400 = 2592000 seconds.
                sek = txtZ1.Text * 2592000
            Case "j (Jahr=360d)"
                ' 360 × 86400 = 31104000 seconds, so 1 j becomes 12 mo after the second
                ' conversion.
                sek = txtZ1.Text * 31104000
        End Select


        Select Case cbZE2.Text
            Case "s (Sekunde)"
                txtZ2.Text = sek
            Case "min (Minute)"
                txtZ2.Text = sek / 60
            Case "h (Stunde)"
                txtZ2.Text = sek / 3600
            Case "d (Tag)"
                txtZ2.Text = sek / 86400
            Case "wo (Woche)"
                txtZ2.Text = sek / 604800
            Case "mo (Monat=30d)"
                txtZ2.Text = sek / 2592000
            Case "j (Jahr=360d)"
                ' Dividing by 86400 and then by 360 equals dividing by 31104000, the factor used
                ' in the first block. For example, 2 "wo (Woche)" gives 1209600 s, which shows as
                ' 14 in "d (Tag)".
                txtZ2.Text = sek / 86400 / 360
        End Select
        Exit Sub
ende:
        ' Clears the result when the input cannot be converted to a number.
        txtZ2.Text = ""
    End Sub

End Class
