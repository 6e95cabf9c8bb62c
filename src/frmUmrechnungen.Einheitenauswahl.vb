' Keeps the unit-conversion form's unit combo boxes and value boxes in step, and moves values to
' and from the main form's input box. When a source or target unit box is clicked or its text
' changes, the handler colours the box by unit and then re-runs the matching TextChanged handler
' of the category's first value box, so the result box is recomputed for the new pair of units.
' The colour is only a visual cue; the conversion handlers read the combo text on their own.
' Double-clicking a result box copies it to the main form's input box, and double-clicking a
' source box copies the main form's input into it. Forces are converted through Newtons, with any
' failure clearing the result box.
Partial Public Class frmUmrechnungen
    Inherits System.Windows.Forms.Form

    ' ********** Energie- und Arbeitseinheiten *************
    Private Sub cbZE1_Click(sender As Object, e As EventArgs) Handles cbZE1.Click
        ' The second gets Lime, minute, hour and day get Aqua, and any other text, including free
        ' text typed into the box, gets SandyBrown.
        Select Case cbZE1.Text
            Case Is = "s (Sekunde)"
                cbZE1.BackColor = Color.Lime
            Case Is = "min (Minute)"
                cbZE1.BackColor = Color.Aqua
            Case Is = "h (Stunde)"
                cbZE1.BackColor = Color.Aqua
            Case Is = "d (Tag)"
                cbZE1.BackColor = Color.Aqua
            Case Else
                cbZE1.BackColor = Color.SandyBrown
        End Select
        ' Recomputes the time result, because it depends on this unit as well as on the typed
        ' value.
        txtZ1_TextChanged(sender, e)
    End Sub
    ''' <summary>
    ''' Forwarding TextChanged to the Click handler means a unit set from code or by typing
    ''' recolours the box and recomputes, just as a click does.
    ''' </summary>
    Private Sub cbZE2_TextChanged(sender As Object, e As EventArgs) Handles cbZE2.TextChanged
        cbZE2_Click(sender, e)
    End Sub
    Private Sub cbZE2_Click(sender As Object, e As EventArgs) Handles cbZE2.Click
        Select Case cbZE2.Text
            Case Is = "s (Sekunde)"
                cbZE2.BackColor = Color.Lime
            Case Is = "min (Minute)"
                cbZE2.BackColor = Color.Aqua
            Case Is = "h (Stunde)"
                cbZE2.BackColor = Color.Aqua
            Case Is = "d (Tag)"
                cbZE2.BackColor = Color.Aqua
            Case Else
                cbZE2.BackColor = Color.SandyBrown
        End Select
        ' The target unit box also calls the source value's handler, because that handler reads
        ' both unit boxes and writes the result box.
        txtZ1_TextChanged(sender, e)
    End Sub
    Private Sub cbAE1_TextChanged(sender As Object, e As EventArgs) Handles cbAE1.TextChanged
        cbAE1_Click(sender, e)
    End Sub
    Private Sub cbAE1_Click(sender As Object, e As EventArgs) Handles cbAE1.Click
        ' Each listed energy unit gets Aqua; no energy unit gets Lime here, and text that matches
        ' no entry exactly gets SandyBrown.
        Select Case cbAE1.Text
            Case Is = "Nm (Newtonmeter)"
                cbAE1.BackColor = Color.Aqua
            Case Is = "J (Joule)"
                cbAE1.BackColor = Color.Aqua
            Case Is = "Ws (Wattsekunde)"
                cbAE1.BackColor = Color.Aqua
            Case Is = "kg*m²/s²"
                cbAE1.BackColor = Color.Aqua
            Case Is = "MJ (Megajoule)"
                cbAE1.BackColor = Color.Aqua
            Case Is = "kWh (Kilowattstunde)"
                cbAE1.BackColor = Color.Aqua
            Case Is = "eV (Elektronvolt)"
                cbAE1.BackColor = Color.Aqua
            Case Else
                cbAE1.BackColor = Color.SandyBrown
        End Select
        ' Recomputes the energy result for the new unit pair.
        txtA1_TextChanged(sender, e)
    End Sub
    Private Sub cbAE2_TextChanged(sender As Object, e As EventArgs) Handles cbAE2.TextChanged
        cbAE2_Click(sender, e)
    End Sub
    Private Sub cbAE2_Click(sender As Object, e As EventArgs) Handles cbAE2.Click
        Select Case cbAE2.Text
            Case Is = "Nm (Newtonmeter)"
                cbAE2.BackColor = Color.Aqua
            Case Is = "J (Joule)"
                cbAE2.BackColor = Color.Aqua
            Case Is = "Ws (Wattsekunde)"
                cbAE2.BackColor = Color.Aqua
            Case Is = "kg*m²/s²"
                cbAE2.BackColor = Color.Aqua
            Case Is = "MJ (Megajoule)"
                cbAE2.BackColor = Color.Aqua
            Case Is = "kWh (Kilowattstunde)"
                cbAE2.BackColor = Color.Aqua
            Case Is = "eV (Elektronvolt)"
                cbAE2.BackColor = Color.Aqua
            Case Else
                cbAE2.BackColor = Color.SandyBrown
        End Select
        txtA1_TextChanged(sender, e)
    End Sub

    ' ********** Druckeinheiten *************

    Private Sub cbDE1_TextChanged(sender As Object, e As EventArgs) Handles cbDE1.TextChanged
        cbDE1_Click(sender, e)
    End Sub
    Private Sub cbDE1_Click(sender As Object, e As EventArgs) Handles cbDE1.Click
        ' The match is against the full display string, so any item whose text differs from these
        ' literals falls to the SandyBrown branch.
        Select Case cbDE1.Text
            Case Is = "N/m² (Newton/m²)"
                cbDE1.BackColor = Color.Aqua
            Case Is = "Pa (Pascal)"
                cbDE1.BackColor = Color.Aqua
            Case Is = "hPa (Hektopascal)"
                cbDE1.BackColor = Color.Aqua
            Case Is = "MPa (Mgapascal)"
                cbDE1.BackColor = Color.Aqua
            Case Is = "N/mm² (Newton/mm²)"
                cbDE1.BackColor = Color.Aqua
            Case Is = "bar (Bar)"
                cbDE1.BackColor = Color.Aqua
            Case Is = "mbar (Millibar)"
                cbDE1.BackColor = Color.Aqua
            Case Is = "mmHg (mm Quecksilber)"
                cbDE1.BackColor = Color.Aqua
            Case Else
                cbDE1.BackColor = Color.SandyBrown
        End Select
        ' Recomputes the pressure result for the new unit pair.
        txtD1_TextChanged(sender, e)
    End Sub
    Private Sub cbDE2_TextChanged(sender As Object, e As EventArgs) Handles cbDE2.TextChanged
        cbDE2_Click(sender, e)
    End Sub
    Private Sub cbDE2_Click(sender As Object, e As EventArgs) Handles cbDE2.Click
        Select Case cbDE2.Text
            Case Is = "N/m² (Newton/m²)"
                cbDE2.BackColor = Color.Aqua
            Case Is = "Pa (Pascal)"
                cbDE2.BackColor = Color.Aqua
            Case Is = "hPa (Hektopascal)"
                cbDE2.BackColor = Color.Aqua
            Case Is = "MPa (Mgapascal)"
                cbDE2.BackColor = Color.Aqua
            Case Is = "N/mm² (Newton/mm²)"
                cbDE2.BackColor = Color.Aqua
            Case Is = "bar (Bar)"
                cbDE2.BackColor = Color.Aqua
            Case Is = "mbar (Millibar)"
                cbDE2.BackColor = Color.Aqua
            Case Is = "mmHg (mm Quecksilber)"
                cbDE2.BackColor = Color.Aqua
            Case Else
                cbDE2.BackColor = Color.SandyBrown
        End Select
        txtD1_TextChanged(sender, e)
    End Sub

    ' ********** Kräfte *************
    Private Sub cbKE1_TextChanged(sender As Object, e As EventArgs) Handles cbKE1.TextChanged
        cbKE1_Click(sender, e)
    End Sub
    Private Sub cbKE1_Click(sender As Object, e As EventArgs) Handles cbKE1.Click
        ' Only Newton and kg*m/s² are coloured Aqua; dyn, Pond and Kilopond, which
        ' txtK1_TextChanged still converts, fall to SandyBrown.
        Select Case cbKE1.Text
            Case Is = "N (Newton)"
                cbKE1.BackColor = Color.Aqua
            Case Is = "kg*m/s²"
                cbKE1.BackColor = Color.Aqua
            Case Else
                cbKE1.BackColor = Color.SandyBrown
        End Select
        ' Recomputes the force result, so txtK2 follows the new source unit.
        txtK1_TextChanged(sender, e)
    End Sub
    Private Sub cbKE2_TextChanged(sender As Object, e As EventArgs) Handles cbKE2.TextChanged
        cbKE2_Click(sender, e)
    End Sub
    Private Sub cbKE2_Click(sender As Object, e As EventArgs) Handles cbKE2.Click
        Select Case cbKE2.Text
            Case Is = "N (Newton)"
                cbKE2.BackColor = Color.Aqua
            Case Is = "kg*m/s²"
                cbKE2.BackColor = Color.Aqua
            Case Else
                cbKE2.BackColor = Color.SandyBrown
        End Select
        txtK1_TextChanged(sender, e)
    End Sub

    ' ******************* Längen *******************
    Private Sub cbSE1_TextChanged(sender As Object, e As EventArgs) Handles cbSE1.TextChanged
        cbSE1_Click(sender, e)
    End Sub
    Private Sub cbSE1_Click(sender As Object, e As EventArgs) Handles cbSE1.Click
        ' The metre gets Lime, as the second, kelvin and kilogram do in their categories; the
        ' other listed lengths get Aqua.
        Select Case cbSE1.Text
            Case Is = "m (Meter)"
                cbSE1.BackColor = Color.Lime
            Case Is = "mm (Millimeter)"
                cbSE1.BackColor = Color.Aqua
            Case Is = "km (Kilometer)"
                cbSE1.BackColor = Color.Aqua
            Case Else
                cbSE1.BackColor = Color.SandyBrown
        End Select
        ' Recomputes through txtS1_TextChanged, the value handler this length section uses.
        txtS1_TextChanged(sender, e)
    End Sub
    Private Sub cbSE2_TextChanged(sender As Object, e As EventArgs) Handles cbSE2.TextChanged
        cbSE2_Click(sender, e)
    End Sub
    Private Sub cbSE2_Click(sender As Object, e As EventArgs) Handles cbSE2.Click
        Select Case cbSE2.Text
            Case Is = "m (Meter)"
                cbSE2.BackColor = Color.Lime
            Case Is = "mm (Millimeter)"
                cbSE2.BackColor = Color.Aqua
            Case Is = "km (Kilometer)"
                cbSE2.BackColor = Color.Aqua
            Case Else
                cbSE2.BackColor = Color.SandyBrown
        End Select
        txtS1_TextChanged(sender, e)
    End Sub

    ' ******************* Temperaturen *******************
    Private Sub cbTE1_TextChanged(sender As Object, e As EventArgs) Handles cbTE1.TextChanged
        cbTE1_Click(sender, e)
    End Sub
    Private Sub cbTE1_Click(sender As Object, e As EventArgs) Handles cbTE1.Click
        ' Kelvin gets Lime and Celsius Aqua; any other temperature text gets SandyBrown.
        Select Case cbTE1.Text
            Case Is = "K (Kelvin)"
                cbTE1.BackColor = Color.Lime
            Case Is = "°C (Celsius)"
                cbTE1.BackColor = Color.Aqua
            Case Else
                cbTE1.BackColor = Color.SandyBrown
        End Select
        txtT1_TextChanged(sender, e)
    End Sub
    Private Sub cbTE2_TextChanged(sender As Object, e As EventArgs) Handles cbTE2.TextChanged
        cbTE2_Click(sender, e)
    End Sub
    Private Sub cbTE2_Click(sender As Object, e As EventArgs) Handles cbTE2.Click
        Select Case cbTE2.Text
            Case Is = "K (Kelvin)"
                cbTE2.BackColor = Color.Lime
            Case Is = "°C (Celsius)"
                cbTE2.BackColor = Color.Aqua
            Case Else
                cbTE2.BackColor = Color.SandyBrown
        End Select
        txtT1_TextChanged(sender, e)
    End Sub

    ' ******************* Massen *******************
    Private Sub cbME1_TextChanged(sender As Object, e As EventArgs) Handles cbME1.TextChanged
        cbME1_Click(sender, e)
    End Sub
    Private Sub cbME1_Click(sender As Object, e As EventArgs) Handles cbME1.Click
        ' The kilogram gets Lime; gram, tonne, Karat and u get Aqua.
        Select Case cbME1.Text
            Case Is = "kg (Kilogramm)"
                cbME1.BackColor = Color.Lime
            Case Is = "g (Gramm)"
                cbME1.BackColor = Color.Aqua
            Case Is = "t (Tonne)"
                cbME1.BackColor = Color.Aqua
            Case Is = "Karat"
                cbME1.BackColor = Color.Aqua
            Case Is = "u (atom.Masseeinheit)"
                cbME1.BackColor = Color.Aqua
            Case Else
                cbME1.BackColor = Color.SandyBrown
        End Select
        txtM1_TextChanged(sender, e)
    End Sub
    Private Sub cbME2_TextChanged(sender As Object, e As EventArgs) Handles cbME2.TextChanged
        cbME2_Click(sender, e)
    End Sub
    Private Sub cbME2_Click(sender As Object, e As EventArgs) Handles cbME2.Click
        Select Case cbME2.Text
            Case Is = "kg (Kilogramm)"
                cbME2.BackColor = Color.Lime
            Case Is = "g (Gramm)"
                cbME2.BackColor = Color.Aqua
            Case Is = "t (Tonne)"
                cbME2.BackColor = Color.Aqua
            Case Is = "Karat"
                cbME2.BackColor = Color.Aqua
            Case Is = "u (atom.Masseeinheit)"
                cbME2.BackColor = Color.Aqua
            Case Else
                cbME2.BackColor = Color.SandyBrown
        End Select
        txtM1_TextChanged(sender, e)
    End Sub
    ' ********** Allgemein *************
    Private Sub cbWE1_TextChanged(sender As Object, e As EventArgs) Handles cbWE1.TextChanged
        cbWE1_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The general unit boxes get no colouring; a change only recomputes the general result.
    ''' </summary>
    Private Sub cbWE1_Click(sender As Object, e As EventArgs) Handles cbWE1.Click
        txtW1_TextChanged(sender, e)
    End Sub
    Private Sub cbWE2_TextChanged(sender As Object, e As EventArgs) Handles cbWE2.TextChanged
        cbWE2_Click(sender, e)
    End Sub
    Private Sub cbWE2_Click(sender As Object, e As EventArgs) Handles cbWE2.Click
        txtW1_TextChanged(sender, e)
    End Sub
    ''' <summary>
    ''' Double-clicking a result box copies its text into the main form's input box; the same
    ''' pattern follows for each category.
    ''' </summary>
    Private Sub txtK2_DoubleClick(sender As Object, e As EventArgs) Handles txtK2.DoubleClick
        frmMain.txtInput.Text = txtK2.Text
    End Sub
    Private Sub txtD2_DoubleClick(sender As Object, e As EventArgs) Handles txtD2.DoubleClick
        frmMain.txtInput.Text = txtD2.Text
    End Sub
    Private Sub txtA2_DoubleClick(sender As Object, e As EventArgs) Handles txtA2.DoubleClick
        frmMain.txtInput.Text = txtA2.Text
    End Sub
    Private Sub txtL2_DoubleClick(sender As Object, e As EventArgs) Handles txtL2.DoubleClick
        frmMain.txtInput.Text = txtL2.Text
    End Sub
    Private Sub txtT2_DoubleClick(sender As Object, e As EventArgs) Handles txtT2.DoubleClick
        frmMain.txtInput.Text = txtT2.Text
    End Sub
    Private Sub txtM2_DoubleClick(sender As Object, e As EventArgs) Handles txtM2.DoubleClick
        frmMain.txtInput.Text = txtM2.Text
    End Sub
    Private Sub txtS2_DoubleClick(sender As Object, e As EventArgs) Handles txtS2.DoubleClick
        frmMain.txtInput.Text = txtS2.Text
    End Sub
    Private Sub txtZ2_DoubleClick(sender As Object, e As EventArgs) Handles txtZ2.DoubleClick
        frmMain.txtInput.Text = txtZ2.Text
    End Sub
    Private Sub txtV2_DoubleClick(sender As Object, e As EventArgs) Handles txtV2.DoubleClick
        frmMain.txtInput.Text = txtV2.Text
    End Sub
    Private Sub txtF2_DoubleClick(sender As Object, e As EventArgs) Handles txtF2.DoubleClick
        frmMain.txtInput.Text = txtF2.Text
    End Sub
    Private Sub txtW2_DoubleClick(sender As Object, e As EventArgs) Handles txtW2.DoubleClick
        frmMain.txtInput.Text = txtW2.Text
    End Sub
    ''' <summary>
    ''' Double-clicking a source box pulls in the main form's input. Assigning Text raises
    ''' TextChanged when the text differs, so for forces txtK1_TextChanged recomputes txtK2 at once.
    ''' </summary>
    Private Sub txtK1_DoubleClick(sender As Object, e As EventArgs) Handles txtK1.DoubleClick
        txtK1.Text = frmMain.txtInput.Text
    End Sub
    Private Sub txtD1_DoubleClick(sender As Object, e As EventArgs) Handles txtD1.DoubleClick
        txtD1.Text = frmMain.txtInput.Text
    End Sub
    Private Sub txtA1_DoubleClick(sender As Object, e As EventArgs) Handles txtA1.DoubleClick
        txtA1.Text = frmMain.txtInput.Text
    End Sub
    Private Sub txtL1_DoubleClick(sender As Object, e As EventArgs) Handles txtL1.DoubleClick
        txtL1.Text = frmMain.txtInput.Text
    End Sub
    Private Sub txtT1_DoubleClick(sender As Object, e As EventArgs) Handles txtT1.DoubleClick
        txtT1.Text = frmMain.txtInput.Text
    End Sub
    Private Sub txtM1_DoubleClick(sender As Object, e As EventArgs) Handles txtM1.DoubleClick
        txtM1.Text = frmMain.txtInput.Text
    End Sub
    Private Sub txtS1_DoubleClick(sender As Object, e As EventArgs) Handles txtS1.DoubleClick
        txtS1.Text = frmMain.txtInput.Text
    End Sub
    Private Sub txtZ1_DoubleClick(sender As Object, e As EventArgs) Handles txtZ1.DoubleClick
        txtZ1.Text = frmMain.txtInput.Text
    End Sub
    Private Sub txtV1_DoubleClick(sender As Object, e As EventArgs) Handles txtV1.DoubleClick
        txtV1.Text = frmMain.txtInput.Text
    End Sub
    Private Sub txtF1_DoubleClick(sender As Object, e As EventArgs) Handles txtF1.DoubleClick
        txtF1.Text = frmMain.txtInput.Text
    End Sub
    Private Sub txtW1_DoubleClick(sender As Object, e As EventArgs) Handles txtW1.DoubleClick
        txtW1.Text = frmMain.txtInput.Text
    End Sub

    ''' <summary>
    ''' Converts the value in txtK1 from the cbKE1 unit to the cbKE2 unit in two steps: first to
    ''' Newtons, then from Newtons to the target unit. The combo handlers and text changes in txtK1
    ''' both call it.
    ''' </summary>
    Private Sub txtK1_TextChanged(sender As Object, e As EventArgs) Handles txtK1.TextChanged
        Dim quelleEinheit As String
        Dim zielEinheit As String
        Dim isoNewtonKraft As Double

        ' Any runtime error below jumps to Fehler. This covers text that will not convert to a
        ' number, an empty box, or a CLng overflow.
        On Error GoTo Fehler
        quelleEinheit = cbKE1.Text
        ' If the source text matches no case, isoNewtonKraft keeps its default 0 and the target
        ' branch shows 0 for any listed unit.
        Select Case quelleEinheit
            Case Is = "N (Newton)"
                ' The string is converted to Double implicitly with the current culture, so the
                ' decimal separator must match that culture or the error path runs.
                isoNewtonKraft = txtK1.Text
            Case Is = "kg*m/s²"
                isoNewtonKraft = txtK1.Text
            Case Is = "dyn (dyn)"
                ' Dyn to Newton divides by 10^5; for example 100000 dyn gives 1 N.
                isoNewtonKraft = txtK1.Text / 10 ^ 5
            Case Is = "p (Pond)"
                ' A Pond is a thousandth of a Kilopond; for example 1000 p gives 1000 * 9.80665 /
                ' 1000 = 9.80665 N.
                isoNewtonKraft = txtK1.Text * 9.80665 / 1000
            Case Is = "kp (Kilopond)"
                ' For example 2 kp gives 2 * 9.80665 = 19.6133 N.
                isoNewtonKraft = txtK1.Text * 9.80665
        End Select
        zielEinheit = cbKE2.Text
        ' If the target text matches no case, txtK2 keeps its previous text, because no branch
        ' assigns it.
        Select Case zielEinheit
            Case Is = "N (Newton)"
                ' The Double is written back with implicit conversion to String, using the current
                ' culture's format.
                txtK2.Text = isoNewtonKraft
            Case Is = "kg*m/s²"
                txtK2.Text = isoNewtonKraft
            Case Is = "dyn (dyn)"
                ' For example 19.6133 N gives 1961330 dyn.
                txtK2.Text = isoNewtonKraft * 10 ^ 5
            Case Is = "p (Pond)"
                ' The result is rounded to five decimals by scaling, rounding with CLng and
                ' scaling back. For example 1 N gives 101.971621..., scaled to 10197162.1...,
                ' rounded to 10197162, and shown as 101.97162. CLng rounds an exact .5 to the even
                ' neighbour. A result above about 9.2e13 p overflows Long and the error path
                ' clears the box.
                txtK2.Text = CLng(isoNewtonKraft / 9.80665 * 1000 * 10 ^ 5) / 10 ^ 5
            Case Is = "kp (Kilopond)"
                txtK2.Text = isoNewtonKraft / 9.80665
        End Select
        ' Leaves before the label, so a successful result is not cleared.
        Exit Sub
Fehler:
        ' On any failure the result box is emptied rather than showing a stale value.
        txtK2.Text = ""
    End Sub

End Class
