' Runs a curve discussion of the polynomial f(x) = dA·x⁴ + dB·x³ + dC·x² + dD·x + dF when the
' start button is clicked, filling text boxes with zeros, extrema, inflection points and the
' y-intercept. After the input check and reading the coefficients, the highest nonzero coefficient
' picks one branch. Degree 4 finds one real root by a sign-change scan and takes the rest from
' KubGlei on hgA–hgD. Degrees 3 and 2 call KubGlei and QuadGlei directly, and degree 1 is solved
' linearly. Both solvers return roots as text fields split by "|", and an empty field means no
' root. The body is a loop restarted through label 2: an extremum whose y shows as zero but whose
' x is not yet a listed zero goes to txtP01X, and the pass repeats.
Option Explicit On
Imports System.Math
Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

    Private Sub btStartKD_Click(sender As Object, e As EventArgs) Handles btStartKD.Click

        ' dE1Y to dE3Y are Strings. They take the extremum heights through CDbl, so "0.0000"
        ' becomes "0" for the double-root test further down.
        Dim bolStartKD As Boolean, dE1X As Double, dE2X As Double, dE3X As Double, dx As Double
        Dim iDurchlauf As Integer, strGlei As String, iPos1 As Integer, iPos2 As Integer, dE1Y As String, dE2Y As String, dE3Y As String
        Dim strPo1 As String, strPo2 As String, strPo3 As String, strPo4 As String
        Dim strWert As String, strNst1X As String, strNst2X As String, strNst3X As String
        Do While True
2:
            ' iDurchlauf counts only restarts caused by a zero-height extremum; the coarse-to-fine
            ' restart of the degree-4 branch does not raise it. Reaching 3 ends the handler before
            ' another pass, which bounds the loop.
            If iDurchlauf = 3 Then
                Exit Sub
            End If
            ' Set again on every pass. Any runtime error, such as non-numeric interval text or a
            ' CInt overflow, jumps to the end of the handler.
            On Error GoTo Fehlerbehandlung
            txtFKT2.Text = ""
            txtFKT3.Text = ""
            txtFKT4.Text = ""
            ' Pruefung sets bolPruefung. If it fails, the txtFKT2 to txtFKT4 boxes have already
            ' been cleared and nothing else changes.
            Call Pruefung()
            If bolPruefung = False Then
                Exit Sub
            End If

            Call Variable_Loeschen()   'Alle Variablen löschen
            ' Both calls repeat on every restart. Results that must survive a pass live in the
            ' text boxes, above all txtP01X, not in local variables.
            Call GFEinlesen()          'Einlesen der Funktion

            'Liegen Nullstellen vor?
            'Suchen nach Nullstellen:

            '************************************************************
            '* NULLSTELLEN BERECHNEN
            '************************************************************

            'Es soll nach einem Vorzeichenwechsel mit dem Sekantensatz (Abstand 0.01) näherungsweise gefunden werden.

            'Nullstelle?
            'Start bei 1.Schritt Intervall 0.01, dx (gefundene Stelle angepasste Intervallbreite um Rundungsfehler zu minimieren))
            If dA <> 0 Then

                'Es darf noch keine X-WErte geben
                If txtP01X.Text = "" Then
                    '+++ NULLSTELLEN FKT-4Grades +++
                    If txtNSt1.Text = "" Then
                        ' The coarse scan starts at txtNSt1, which defaults to the interval start
                        ' txtIX1. The For loop converts the box texts to Double implicitly.
                        txtNSt1.Text = CDbl(txtIX1.Text)
                    End If
                    For dx = txtNSt1.Text To txtIX2.Text Step 0.01
                        ' A root is bracketed only when f changes sign strictly between dx and dx
                        ' + 0.01. A zero that only touches the axis, or lands exactly on a grid
                        ' point, gives no sign change here. For example, f(1.41) < 0 and f(1.42) >
                        ' 0 stops the scan at dx = 1.41.
                        If (dA * dx ^ 4 + dB * dx ^ 3 + dC * dx ^ 2 + dD * dx + dF > 0 And dA * (dx + 0.01) ^ 4 + dB * (dx + 0.01) ^ 3 + dC * (dx + 0.01) ^ 2 + dD * (dx + 0.01) + dF < 0) Or (dA * dx ^ 4 + dB * dx ^ 3 + dC * dx ^ 2 + dD * dx + dF < 0 And dA * (dx + 0.01) ^ 4 + dB * (dx + 0.01) ^ 3 + dC * (dx + 0.01) ^ 2 + dD * (dx + 0.01) + dF > 0) Then
                            ' The left end of the bracket is kept in txtNSt1 so that the fine scan
                            ' can start there.
                            txtNSt1.Text = dx
                            Exit For
                        Else
                            ' If dx passes txtIX2 − 0.02 without a bracket, txtP01X gets "#",
                            ' meaning no root was found in the interval. The next pass then skips
                            ' the cubic roots.
                            If dx > txtIX2.Text - 0.02 Then
                                txtP01X.Text = "#"
                                Exit For
                            End If
                        End If
                    Next dx

                    If txtP01X.Text = "#" Then
                    Else
                        'FKT-4Grades
                        For dx = txtNSt1.Text To txtIX2.Text Step 0.00001
                            ' Same sign-change test with step 0.00001 from the bracket start.
                            ' Since the coarse bracket is 0.01 wide, about 1000 steps reach the
                            ' change.
                            If (dA * dx ^ 4 + dB * dx ^ 3 + dC * dx ^ 2 + dD * dx + dF > 0 And dA * (dx + 0.00001) ^ 4 + dB * (dx + 0.00001) ^ 3 + dC * (dx + 0.00001) ^ 2 + dD * (dx + 0.00001) + dF < 0) Or (dA * dx ^ 4 + dB * dx ^ 3 + dC * dx ^ 2 + dD * dx + dF < 0 And dA * (dx + 0.00001) ^ 4 + dB * (dx + 0.00001) ^ 3 + dC * (dx + 0.00001) ^ 2 + dD * (dx + 0.00001) + dF > 0) Then
                                ' Rounds to five decimals: dx = 1.414213 gives CInt(141421.3 +
                                ' 0.5) = 141422, so "1.41422". CInt is 32-bit, so a root beyond
                                ' about ±21474 overflows and goes to the error handler.
                                txtP01X.Text = CStr(CInt(dx * 100000 + 0.5) / 100000)
                                Exit For
                            Else
                                If dx > txtIX2.Text - 0.00002 Then
                                    txtP01X.Text = "#"
                                    Exit For
                                End If

                            End If
                        Next dx
                    End If
                    ' Restarts without counting. txtP01X is now filled (root or "#"), so the next
                    ' pass takes the Else branch for the other roots, extrema and inflection
                    ' points.
                    GoTo 2

                Else
                    If txtP01X.Text = "#" Then
                    Else
                        ' The cubic here uses hgA–hgD, not dA–dD. Its up to three roots become
                        ' points 2 to 4 with y = 0, and the first root stays in txtP01X.
                        strGlei = KubGlei(hgA, hgB, hgC, hgD)
                        iPos1 = InStr(1, strGlei, "|")
                        iPos2 = InStr(iPos1 + 1, strGlei, "|")
                        ' Field split example: "1.5||-2" gives iPos1 = 4 and iPos2 = 5, so the
                        ' fields are "1.5", "" and "-2".
                        strPo1 = Mid(strGlei, 1, iPos1 - 1)
                        If strPo1 = "" Then
                            txtP02X.Text = ""
                            txtP02Y.Text = ""
                        Else
                            txtP02X.Text = strPo1
                            txtP02Y.Text = "0"
                        End If
                        strPo2 = Mid(strGlei, iPos1 + 1, iPos2 - iPos1 - 1)
                        If strPo2 = "" Then
                            txtP03X.Text = ""
                            txtP03Y.Text = ""
                        Else
                            txtP03X.Text = strPo2
                            txtP03Y.Text = "0"
                        End If
                        strPo3 = Mid(strGlei, iPos2 + 1, Len(strGlei) - iPos2)
                        If strPo3 = "" Then
                            txtP04X.Text = ""
                            txtP04Y.Text = ""
                        Else
                            txtP04X.Text = strPo3
                            txtP04Y.Text = "0"
                        End If
                    End If

                End If
                '+++1. Ableitung +++ (Extrema
                strGlei = KubGlei(dA1, dB1, dC1, dD1)
                'Nullstellen ermitteln:
                iPos1 = InStr(1, strGlei, "|")
                iPos2 = InStr(iPos1 + 1, strGlei, "|")
                strWert = Mid(strGlei, 1, iPos1 - 1)
                strPo2 = Mid(strGlei, iPos1 + 1, iPos2 - iPos1 - 1)
                strPo3 = Mid(strGlei, iPos2 + 1, Len(strGlei) - iPos2)
                If strWert = "" Then
                    txtPE1X.Text = ""
                    txtPE1Y.Text = ""
                Else
                    ' The String-to-Double assignment is implicit and follows the current
                    ' culture's decimal separator.
                    dE1X = strWert
                    txtPE1X.Text = strWert
                    txtPE1Y.Text = Format(dA * dE1X ^ 4 + dB * dE1X ^ 3 + dC * dE1X ^ 2 + dD * dE1X + dF, "0.0000")
                End If
                If strPo2 = "" Then
                    txtPE2X.Text = ""
                    txtPE2Y.Text = ""
                Else
                    dE2X = strPo2
                    txtPE2X.Text = strPo2
                    txtPE2Y.Text = Format(dA * dE2X ^ 4 + dB * dE2X ^ 3 + dC * dE2X ^ 2 + dD * dE2X + dF, "0.0000")
                End If
                If strPo3 = "" Then
                    txtPE3X.Text = ""
                    txtPE3Y.Text = ""
                Else
                    dE3X = strPo3
                    txtPE3X.Text = strPo3
                    txtPE3Y.Text = Format(dA * dE3X ^ 4 + dB * dE3X ^ 3 + dC * dE3X ^ 2 + dD * dE3X + dF, "0.0000")
                End If
                'Art Extrema
                If dA2 * dE1X ^ 2 + dB2 * dE1X + dC2 > 0 And txtPE1X.Text <> "" Then
                    lblMMPE1.Text = "min"
                End If
                If dA2 * dE1X ^ 2 + dB2 * dE1X + dC2 < 0 And txtPE1X.Text <> "" Then
                    lblMMPE1.Text = "max"
                End If
                ' The zero test has no box guard and matches only an exact 0.0. A value such as
                ' 1E-12 still labels min, and an existing label is left alone when no test
                ' matches.
                If dA2 * dE1X ^ 2 + dB2 * dE1X + dC2 = 0 Then
                    lblMMPE1.Text = ""
                End If

                If dA2 * dE2X ^ 2 + dB2 * dE2X + dC2 > 0 And txtPE2X.Text <> "" Then
                    lblMMPE2.Text = "min"
                End If
                If dA2 * dE2X ^ 2 + dB2 * dE2X + dC2 < 0 And txtPE2X.Text <> "" Then
                    lblMMPE2.Text = "max"
                End If
                If dA2 * dE2X ^ 2 + dB2 * dE2X + dC2 = 0 Then
                    lblMMPE2.Text = ""
                End If
                If dA2 * dE3X ^ 2 + dB2 * dE3X + dC2 > 0 And txtPE3X.Text <> "" Then
                    lblMMPE3.Text = "min"
                End If
                If dA2 * dE3X ^ 2 + dB2 * dE3X + dC2 < 0 And txtPE3X.Text <> "" Then
                    lblMMPE3.Text = "max"
                End If
                If dA2 * dE3X ^ 2 + dB2 * dE3X + dC2 = 0 Then
                    lblMMPE3.Text = ""
                End If

                'Wendepunkt:
                strGlei = QuadGlei(dA2, dB2, dC2)

                ' QuadGlei returns two fields and one separator: "x1|x2", where either field may
                ' be empty.
                iPos1 = InStr(1, strGlei, "|")
                strPo1 = Mid(strGlei, 1, iPos1 - 1)
                strPo2 = Mid(strGlei, iPos1 + 1, Len(strGlei) - iPos1)
                If strPo1 = "" Then
                    txtPW1X.Text = ""
                    txtPW1Y.Text = ""
                Else
                    dE1X = strPo1
                    txtPW1X.Text = Format(dE1X, "0.0000")
                    txtPW1Y.Text = Format(dA * dE1X ^ 4 + dB * dE1X ^ 3 + dC * dE1X ^ 2 + dD * dE1X + dF, "0.0000")
                End If
                If strPo2 = "" Then
                    txtPW2X.Text = ""
                    txtPW2Y.Text = ""
                Else
                    dE2X = strPo2
                    txtPW2X.Text = Format(dE2X, "0.0000")
                    txtPW2Y.Text = Format(dA * dE2X ^ 4 + dB * dE2X ^ 3 + dC * dE2X ^ 2 + dD * dE2X + dF, "0.0000")
                End If

            End If
            ' btF1_Click runs on every pass with the original sender and arguments. It comes after
            ' the degree-4 block and before the lower-degree blocks.
            Call btF1_Click(sender, e)

            '+++ NULLSTELLEN FKT-3Grades +++
            If dA = 0 And dB <> 0 Then
                ' With dA = 0, dB becomes the leading coefficient of a true cubic. The roots are
                ' formatted to four decimals, unlike the raw texts of the degree-4 branch.
                strGlei = KubGlei(dB, dC, dD, dF)
                'Nullstellen ermitteln:
                iPos1 = InStr(1, strGlei, "|")
                iPos2 = InStr(iPos1 + 1, strGlei, "|")
                strPo1 = Mid(strGlei, 1, iPos1 - 1)
                If strPo1 = "" Then
                    txtP01X.Text = ""
                    txtP01Y.Text = ""
                Else
                    txtP01X.Text = Format(CDbl(strPo1), "0.0000")
                    txtP01Y.Text = "0"
                End If
                strPo2 = Mid(strGlei, iPos1 + 1, iPos2 - iPos1 - 1)
                If strPo2 = "" Then
                    txtP02X.Text = ""
                    txtP02Y.Text = ""
                Else
                    txtP02X.Text = Format(CDbl(strPo2), "0.0000")
                    txtP02Y.Text = "0"
                End If
                strPo3 = Mid(strGlei, iPos2 + 1, Len(strGlei) - iPos2)
                If strPo3 = "" Then
                    txtP03X.Text = ""
                    txtP03Y.Text = ""
                Else
                    txtP03X.Text = Format(CDbl(strPo3), "0.0000")
                    txtP03Y.Text = "0"
                End If

                '1. Ableitung (nur zur Extremaeermittlung)
                strGlei = QuadGlei(dB1, dC1, dD1)

                ' The quadratic first derivative gives up to two extrema. The second derivative is
                ' linear here, so dB2·x + dC2 alone decides min or max.
                iPos1 = InStr(1, strGlei, "|")
                strPo1 = Mid(strGlei, 1, iPos1 - 1)
                strPo2 = Mid(strGlei, iPos1 + 1, Len(strGlei) - iPos1)
                If strPo1 = "" Then
                    txtPE1X.Text = ""
                    txtPE1Y.Text = ""
                Else
                    dE1X = strPo1
                    txtPE1X.Text = Format(dE1X, "0.0000")
                    txtPE1Y.Text = Format(dB * dE1X ^ 3 + dC * dE1X ^ 2 + dD * dE1X + dF, "0.0000")
                    'Art Extrema
                    If dB2 * dE1X + dC2 > 0 Then
                        lblMMPE1.Text = "min"
                    End If
                    If dB2 * dE1X + dC2 < 0 Then
                        lblMMPE1.Text = "max"
                    End If
                    If dB2 * dE1X + dC2 = 0 Then
                        lblMMPE1.Text = ""
                    End If
                End If
                If strPo2 = "" Then
                    txtPE2X.Text = ""
                    txtPE2Y.Text = ""
                Else
                    dE2X = strPo2
                    txtPE2X.Text = Format(dE2X, "0.0000")
                    txtPE2Y.Text = Format(dB * dE2X ^ 3 + dC * dE2X ^ 2 + dD * dE2X + dF, "0.0000")
                    If dB2 * dE2X + dC2 > 0 Then
                        lblMMPE2.Text = "min"
                    End If
                    If dB2 * dE2X + dC2 < 0 Then
                        lblMMPE2.Text = "max"
                    End If
                    If dB2 * dE2X + dC2 = 0 Then
                        lblMMPE2.Text = ""
                    End If
                End If
                'Wendepunkt:
                dE1X = -dC2 / dB2
                ' The only inflection point is the root of the linear second derivative dB2·x +
                ' dC2. For example, dB2 = 6 and dC2 = −12 give x = 2.
                txtPW1X.Text = Format(dE1X, "0.0000")
                txtPW1Y.Text = Format(dB * dE1X ^ 3 + dC * dE1X ^ 2 + dD * dE1X + dF, "0.0000")


            End If
            If dA = 0 And dB = 0 And dC <> 0 Then
                ' A quadratic gives up to two zeros from QuadGlei, formatted to four decimals.
                strGlei = QuadGlei(dC, dD, dF)
                'Nullstellen ermitteln:
                iPos1 = InStr(1, strGlei, "|")
                strWert = Mid(strGlei, 1, iPos1 - 1)
                strPo1 = Mid(strGlei, iPos1 + 1, Len(strGlei) - iPos1)
                If strWert = "" Then
                    txtP01X.Text = ""
                    txtP01Y.Text = ""
                Else
                    dE1X = strWert
                    txtP01X.Text = Format(dE1X, "0.0000")
                    txtP01Y.Text = "0"
                End If
                If strPo1 = "" Then
                    txtP02X.Text = ""
                    txtP02Y.Text = ""
                Else
                    dE2X = strPo1
                    txtP02X.Text = Format(dE2X, "0.0000")
                    txtP02Y.Text = "0"
                End If


                dE1X = -dD1 / dC1
                ' The single extremum is the root of the linear first derivative dC1·x + dD1. For
                ' example, dC1 = 2 and dD1 = −6 give x = 3. The cubic formula for y still fits,
                ' since dB is 0.
                txtPE1X.Text = Format(dE1X, "0.0000")
                txtPE1Y.Text = Format(dB * dE1X ^ 3 + dC * dE1X ^ 2 + dD * dE1X + dF, "0.0000")
                If dB2 * dE1X + dC2 > 0 Then
                    lblMMPE1.Text = "min"
                End If
                If dB2 * dE1X + dC2 < 0 Then
                    lblMMPE1.Text = "max"
                End If
                If dB2 * dE1X + dC2 = 0 Then
                    lblMMPE1.Text = ""
                End If

            End If
            If dA = 0 And dB = 0 And dC = 0 And dD <> 0 Then
                ' Linear case: dD = 2 and dF = −4 give x = 2. No extrema or inflection points are
                ' set.
                dE1X = -dF / dD
                txtP01X.Text = Format(dE1X, "0.0000")
                txtP01Y.Text = "0"
            End If

            'Schnittpunkt mit Y-Achse
            txtPYX.Text = "0"
            ' The y-intercept is f(0) = dF, written without formatting.
            txtPYY.Text = dF




            'Nach einem Durchgang wird geprüft ob alle Punkte x/0 untereinander verschieden sind
            If txtPE1Y.Text <> "" Then
                ' The height round-trips through CDbl into a String. Since Format rounded it, any
                ' |y| below 0.00005 becomes "0", which marks an extremum touching the x-axis, a
                ' double zero the sign-change scan cannot see.
                dE1Y = CDbl(txtPE1Y.Text)
            Else
                dE1Y = ""
            End If
            If txtPE2Y.Text <> "" Then
                dE2Y = CDbl(txtPE2Y.Text)
            Else
                dE2Y = ""
            End If
            If txtPE3Y.Text <> "" Then
                dE3Y = CDbl(txtPE3Y.Text)
            Else
                dE3Y = ""
            End If
            If dE1Y = "0" Then
                strNst1X = txtPE1X.Text
                If txtP01X.Text <> "" Then
                    strPo1 = txtP01X.Text
                Else
                    strPo1 = ""
                End If

                If txtP02X.Text <> "" Then
                    strPo2 = txtP02X.Text
                Else
                    strPo2 = ""
                End If
                If txtP03X.Text <> "" Then
                    strPo3 = txtP03X.Text
                Else
                    strPo3 = ""
                End If
                If txtP04X.Text <> "" Then
                    strPo4 = txtP04X.Text
                Else
                    strPo4 = ""
                End If
                ' The comparison is textual, so "1.0000" and "1" count as different. An x not yet
                ' listed replaces txtP01X, the count rises, and the pass starts over.
                If strNst1X = strPo1 Or strNst1X = strPo2 Or strNst1X = strPo3 Or strNst1X = strPo4 Then
                Else
                    txtP01X.Text = strNst1X
                    iDurchlauf = iDurchlauf + 1
                    GoTo 2
                End If
            End If
            If dE2Y = "0" Then
                strNst2X = txtPE2X.Text
                If txtP01X.Text <> "" Then
                    strPo1 = txtP01X.Text
                Else
                    strPo1 = ""
                End If
                If txtP02X.Text <> "" Then
                    strPo2 = txtP02X.Text
                Else
                    strPo2 = ""
                End If
                If txtP03X.Text <> "" Then
                    strPo3 = txtP03X.Text
                Else
                    strPo3 = ""
                End If
                If txtP04X.Text <> "" Then
                    strPo4 = txtP04X.Text
                Else
                    strPo4 = ""
                End If
                ' Same test for the second extremum, reached only if the first one caused no
                ' restart.
                If strNst2X = strPo1 Or strNst2X = strPo2 Or strNst2X = strPo3 Or strNst2X = strPo4 Then
                Else
                    txtP01X.Text = strNst2X
                    iDurchlauf = iDurchlauf + 1
                    GoTo 2
                End If
            End If
            If dE3Y = "0" Then
                strNst3X = txtPE3X.Text
                If txtP01X.Text <> "" Then
                    strPo1 = txtP01X.Text
                Else
                    strPo1 = ""
                End If
                If txtP02X.Text <> "" Then
                    strPo2 = txtP02X.Text
                Else
                    strPo2 = ""
                End If
                If txtP03X.Text <> "" Then
                    strPo3 = txtP03X.Text
                Else
                    strPo3 = ""
                End If
                If txtP04X.Text <> "" Then
                    strPo4 = txtP04X.Text
                Else
                    strPo4 = ""
                End If
                ' Same test for the third extremum. Per pass, only the first unlisted touching
                ' point is taken over.
                If strNst3X = strPo1 Or strNst3X = strPo2 Or strNst3X = strPo3 Or strNst3X = strPo4 Then
                Else
                    txtP01X.Text = strNst3X
                    iDurchlauf = iDurchlauf + 1
                    GoTo 2
                End If
            End If
            ' No new touching point was found, so the discussion is complete.
            Exit Do
        Loop
        bolStartKD = False
' Reached after the loop and from the error handler alike. Nothing is undone, so the boxes keep
' whatever the pass had written.
Fehlerbehandlung:
    End Sub
End Class
