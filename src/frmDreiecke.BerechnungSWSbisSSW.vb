' Solves triangles on the form from three known parts: two sides with the angle between them, two
' angles with one side, or two sides with an angle opposite one of them. Each routine reads the
' form-level side fields dSA, dSB and dSC and the angle fields dWA, dWB and dWC (in degrees, with
' radian twins such as dWAb). It fills in the missing parts with the law of tangents or the law of
' sines, writes them to the matching text boxes with four decimals, and then calls RestBerechnen.
' Most paths call Varianten_Zuruecksetzen before writing results. In the ambiguous side-side-angle
' case the routines stop after revealing ob1 and ob2, so that the user can pick the acute or the
' obtuse solution and the routine can run again. Runtime errors jump to a local Fehler label that
' shows a message box.
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    ' _______________________________ Berechnung der Dreiecke

    Private Sub modSWSA()
        ' Any runtime error, such as CDbl failing on non-numeric text, jumps to Fehler and is
        ' reported as a shape that forms no triangle.
        On Error GoTo Fehler
        ' SWSA

        Varianten_Zuruecksetzen()
        Dim dgam As Double
        Dim dMitWinkel As Double

        ' Computes only when sides b and c and the included angle A are all filled and a, B and C
        ' are all empty; otherwise nothing is computed here, but RestBerechnen still runs.
        If txtSB.Text <> "" And txtSC.Text <> "" And txtWA.Text <> "" And txtSA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            dSB = CDbl(txtSB.Text)
            dSC = CDbl(txtSC.Text)
            dWA = CDbl(txtWA.Text)
            dWAb = dWA * dPI / 180
            Dim dt As Double
            ' Law of tangents: tan((B−C)/2) = (b−c)/(b+c) · cot(A/2), so dgam is half the
            ' difference B−C in degrees.
            dt = ((dSB - dSC) / (dSB + dSC)) * 1 / Math.Tan(dWAb / 2)
            dgam = (Math.Atan(dt) * 180) / dPI
            ' (B+C)/2 = 90 − A/2, and adding or subtracting the half-difference gives B and C.
            ' Example: b=4, c=3 and A=90 give dt=1/7, dgam≈8.13 and a midpoint of 45, so B≈53.13
            ' and C≈36.87.
            dMitWinkel = 90 - (dWA / 2)
            dWB = dMitWinkel + dgam
            dWC = -(dgam - dMitWinkel)
            dWBb = dWB * dPI / 180
            dWCb = dWC * dPI / 180
            txtWB.Text = Format(dWB, "0.0000")
            txtWC.Text = Format(dWC, "0.0000")
            ' Law of sines, a = c·sin A / sin C; in the example this is 3·1/0.6 = 5.
            dSA = ((dSC * Math.Sin(dWAb)) / Math.Sin(dWCb))
            txtSA.Text = Format(dSA, "0.0000")

        End If
        RestBerechnen()
        Exit Sub

Fehler:
        Dim intMsg As Integer
        intMsg = MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")
        Exit Sub
    End Sub

    ''' <summary>
    ''' Two angles A and B with side c. dWAb, dWBb and dWCb must already hold the matching angles in
    ''' radians, because this routine computes only b and a and reads C from the existing field.
    ''' </summary>
    Private Sub modwAsCwB()
        On Error GoTo Fehler

        ' The input is rejected before anything is reset, so the variant controls keep their state
        ' when the angle sum leaves no room for C.
        If dWA + dWB >= 180 Then
            Dim intMsgSumme As Integer
            intMsgSumme = MsgBox("Die Winkelsumme A + B >=180°." & vbNewLine & "Das ergibt kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
            Exit Sub
        End If

        Varianten_Zuruecksetzen()

        ' Both sides are c / sin C times the sine of their opposite angle. Example: A=30, B=60,
        ' C=90 and c=10 give b≈8.66 and a=5.
        dSB = ((dSC * Math.Sin(dWBb)) / Math.Sin(dWCb))
        dSA = ((dSC * Math.Sin(dWAb)) / Math.Sin(dWCb))
        txtSA.Text = Format(dSA, "0.0000")
        txtSB.Text = Format(dSB, "0.0000")

        RestBerechnen()
        Exit Sub

Fehler:
        Dim intMsg As Integer
        intMsg = MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same scheme with angles A and C and side b as the reference: each missing side is b / sin B
    ''' times the sine of its opposite angle, with the radian fields set beforehand.
    ''' </summary>
    Private Sub modwAsBwC()
        On Error GoTo Fehler
        If dWA + dWC >= 180 Then
            Dim intMsgSumme As Integer
            intMsgSumme = MsgBox("Die Winkelsumme A + C >=180°." & vbNewLine & "Das ergibt kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
            Exit Sub
        End If
        Varianten_Zuruecksetzen()

        dSC = ((dSB * Math.Sin(dWCb)) / Math.Sin(dWBb))
        dSA = ((dSB * Math.Sin(dWAb)) / Math.Sin(dWBb))
        txtSA.Text = Format(dSA, "0.0000")
        txtSC.Text = Format(dSC, "0.0000")
        RestBerechnen()
        Exit Sub

Fehler:
        Dim intMsg As Integer
        intMsg = MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")
        Exit Sub
    End Sub
    ''' <summary>
    ''' Angles B and C with side a: the common ratio a / sin A gives c and b, and dWAb must already
    ''' be set.
    ''' </summary>
    Private Sub modwBsAwC()
        On Error GoTo Fehler
        If dWB + dWC >= 180 Then
            Dim intMsgSumme As Integer
            intMsgSumme = MsgBox("Die Winkelsumme B + C >=180°." & vbNewLine & "Das ergibt kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
            Exit Sub
        End If
        Varianten_Zuruecksetzen()

        dSC = (dSA * Math.Sin(dWCb)) / Math.Sin(dWAb)
        dSB = (dSA * Math.Sin(dWBb)) / Math.Sin(dWAb)
        txtSB.Text = Format(dSB, "0.0000")
        txtSC.Text = Format(dSC, "0.0000")

        RestBerechnen()
        Exit Sub

Fehler:
        Dim intMsg As Integer
        intMsg = MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")
        Exit Sub
    End Sub
    ''' <summary>
    ''' Side-side-angle with sides a and b and angle A opposite a. The case is chosen by comparing a
    ''' with b and with the height b·sin A. If a ≥ b there is one solution. If a equals the height,
    ''' B is a right angle. If a is below the height there is no triangle. If a lies between the
    ''' height and b there are two solutions, chosen through ob1 and ob2.
    ''' </summary>
    Private Sub modsAsBwA()
        On Error GoTo Fehler

        Dim dSWaNenner As Double
        Dim dWsingam As Double
        Dim dWbet As Double
        Dim dWbtB As Double
        Dim dimsgbox As Integer

        dSWaNenner = dSB * Math.Sin(dWA * dPI / 180)

        ' When a ≥ b the arcsine gives the only valid B, because b ≤ a forces B ≤ A, so B cannot
        ' be obtuse.
        If dSA >= dSB Then
            ' Equal sides make the triangle isosceles with B = A, so an A of 90° or more would
            ' need two such angles.
            If dWA >= 90 And dSA = dSB Then
                dimsgbox = MsgBox("Diese Werte ergeben kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
                Exit Sub
            End If
            Varianten_Zuruecksetzen()
            dWsingam = (dSB * Math.Sin(dWA * dPI / 180)) / dSA
            ' atan(s / sqrt(1 − s²)) equals arcsin(s) in radians; here s is sin B from the law of
            ' sines, b·sin A / a.
            dWbet = Math.Atan(dWsingam / Math.Sqrt((-dWsingam ^ 2) + 1))
            dWBb = dWbet
            dWB = ((dWbet * 180) / dPI)
            txtWB.Text = Format(dWB, "0.0000")
            dWC = (180 - dWA) - dWB
            dWCb = dWC * dPI / 180
            txtWC.Text = Format(dWC, "0.0000")
            ' Uses dWAb as it was set before the call, since this branch does not recompute it.
            ' Example: a=5, b=4 and A=90 give sin B = 0.8, so B≈53.13, C≈36.87 and c≈3.
            dSC = (dSA * Math.Sin(dWCb)) / Math.Sin(dWAb)
            txtSC.Text = Format(dSC, "0.0000")
            ' No Exit Sub follows, but every later test requires a < b.
            RestBerechnen()
        End If

        ' The height b·sin A is rounded to five decimals before it is compared with a, so an a
        ' that matches it to that precision counts as the tangent case, with B exactly 90°.
        ' Example: b=6 and A=30 give a height of 3; with a=3, C=60 and c≈5.196.
        If dSA < dSB And Format(dSB * Math.Sin(dWA * dPI / 180), "0.00000") = dSA Then
            Varianten_Zuruecksetzen()
            dWAb = dWA * dPI / 180
            dWB = 90
            dWBb = 90 * dPI / 180
            ' Written as a literal with a decimal comma rather than through Format.
            txtWB.Text = "90,0000"
            dWC = (180 - dWA) - dWB
            dWCb = dWC * dPI / 180
            txtWC.Text = Format(dWC, "0.0000")
            dSC = (dSA * Math.Sin(dWCb)) / Math.Sin(dWAb)
            txtSC.Text = Format(dSC, "0.0000")
            RestBerechnen()
            Exit Sub
        End If

        ' An a shorter than the height cannot reach the line through the other side, so no values
        ' are computed on this path.
        If dSA < dSB And Format(dSB * Math.Sin(dWA * dPI / 180), "0.00000") > dSA Then ' ist sinnlos zu berchnen, da kein dreieck möglich ip(gr)is
            Varianten_Zuruecksetzen()
            Dim dGrenzSinA As Double
            ' arcsin(a/b) in degrees, the largest A for which a can still reach that line; the
            ' message shows it unrounded.
            dGrenzSinA = ((Math.Atan((dSA / dSB) / Math.Sqrt(-((dSA / dSB) ^ 2) + 1))) * 180) / dPI

            If dWA > dGrenzSinA Then
                dimsgbox = MsgBox(" Der Winkel A ist größer als der Grenzwinkel für A (=" & dGrenzSinA & "°)." & vbNewLine & "Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                Exit Sub
            Else
                ' Leaves without a message when A is not above the limit.
                Exit Sub
            End If
        End If


        ' Ambiguous case: height < a < b, so sin B = b·sin A / a is below 1 and both B and 180° −
        ' B are candidates. Example: a=4, b=6 and A=30 give sin B = 0.75, so B ≈ 48.59 or 131.41,
        ' C ≈ 101.41 or 18.59, and c ≈ 7.842 or 2.550.
        If dSA < dSB And Format(dSB * Math.Sin(dWA * dPI / 180), "0.00000") < dSA Then

            Dim dzgrenz As Double
            Dim dbet As Double

            dzgrenz = ((Math.Atan((dSA / dSB) / Math.Sqrt(-((dSA / dSB) ^ 2) + 1))) * 180) / dPI
            ' This also rejects any obtuse A, because arcsin(a/b) is below 90° when a < b.
            If dWA > dzgrenz Then
                dimsgbox = MsgBox(" Der Winkel A ist größer als der Grenzwinkel für A (=" & dzgrenz & "°)." & vbNewLine & "Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                Exit Sub
            End If

            ' With no choice made, the routine only reveals the variant controls and stops; the
            ' routine must run again after the user picks ob1 or ob2.
            If ob1.Checked = False And ob2.Checked = False Then
                dimsgbox = MsgBox("Für diese Werte gibt es 2 Möglichkeiten für den Winkel B" & vbNewLine & "Bitte wählen Sie Ihre Variante!", MsgBoxStyle.Exclamation, "Variante wählen")
                lblVariante.Visible = True
                ob1.Visible = True
                ob2.Visible = True
                Exit Sub
            End If

            dWsingam = (dSB * Math.Sin(dWA * dPI / 180)) / dSA
            dWBb = Math.Atan(dWsingam / Math.Sqrt((-dWsingam ^ 2) + 1))
            dWAb = dWA * dPI / 180
            dbet = ((dWBb * 180) / dPI)
            dWbtB = dWBb


            ' ob1 takes the acute B from the arcsine, and dWBb already holds that angle in
            ' radians.
            If ob1.Checked = True Then
                txtWB.Text = Format(dbet, "0.0000")
                dWB = dbet

                dWC = 180 - dWA - dbet
                ' When no positive C remains, the shown B is cleared and the other fields keep
                ' their values.
                If dWC <= 0 Then
                    txtWB.Text = ""
                    dimsgbox = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                End If
                dWCb = dWC * dPI / 180
                txtWC.Text = Format(dWC, "0.0000")
                dSC = (dSA * Math.Sin(dWCb)) / Math.Sin(dWAb)
                txtSC.Text = Format(dSC, "0.0000")
                RestBerechnen()
                Exit Sub
            ElseIf ob2.Checked = True Then
                ' ob2 takes the obtuse supplement 180° − B and must overwrite dWBb, which still
                ' holds the acute value.
                Dim dbetR As Double
                dbetR = 180 - dbet
                dWBb = dbetR * dPI / 180
                txtWB.Text = Format(dbetR, "0.0000")
                dWB = dbetR
                dWC = 180 - dWA - dbetR
                If dWC <= 0 Then
                    txtWB.Text = ""
                    dimsgbox = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                End If
                dWCb = dWC * dPI / 180
                txtWC.Text = Format(dWC, "0.0000")
                dSC = (dSA * Math.Sin(dWCb)) / Math.Sin(dWAb)
                txtSC.Text = Format(dSC, "0.0000")
                RestBerechnen()
                Exit Sub
            End If

        End If
        Exit Sub

' This routine reports a general error text rather than the no-triangle text used by the angle
' routines.
Fehler:
        Dim intMsg As Integer
        intMsg = MsgBox("Es ist ein Fehler aufgetreten.", MsgBoxStyle.Critical, "Fehler")
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same scheme as modsAsBwA, with angle B opposite side b: the roles of a and b swap, the
    ''' height is a·sin B, and the choice is between the acute arcsine for A and its supplement.
    ''' dWBb must already hold B in radians, because the law-of-sines steps divide by its sine but
    ''' only the right-angle branch sets it.
    ''' </summary>
    Private Sub modsAsBwB()
        On Error GoTo Fehler

        ' ############################Hier dSA und dWB bekannt (b<a)

        Dim dWA1b As Double
        Dim dWsinb As Double
        Dim dimsgbox As Integer
        Dim dsbb As Double
        Dim dgrenz As Double

        ' dsbb is the height a·sin B, which b must reach.
        dsbb = dSA * Math.Sin(dWB * dPI / 180)

        ' When b ≥ a, A is acute and unique; equal sides with B ≥ 90 are rejected as in the A
        ' case.
        If dSB >= dSA Then
            If dWB >= 90 And dSA = dSB Then
                dimsgbox = MsgBox("Diese Werte ergeben kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
                Exit Sub
            End If
            Varianten_Zuruecksetzen()
            dWsinb = (dSA * Math.Sin((dWB * dPI) / 180)) / dSB
            dWA1b = Math.Atan(dWsinb / Math.Sqrt((-dWsinb ^ 2) + 1))
            dWAb = dWA1b
            dWA = (dWA1b * 180) / dPI
            txtWA.Text = Format(dWA, "0.0000")
            dWC = (180 - dWA) - dWB
            dWCb = ((dWC * dPI) / 180)
            txtWC.Text = Format(dWC, "0.0000")
            dSC = ((dSB * Math.Sin(dWCb)) / Math.Sin(dWBb))
            txtSC.Text = Format(dSC, "0.0000")
            RestBerechnen()
        End If

        ' Tangent case: b equals the height to five decimals, so A is 90°.
        If dSB < dSA And Format(dsbb, "0.00000") = dSB Then
            Varianten_Zuruecksetzen()
            dWBb = dWB * dPI / 180
            dWA = 90
            dWAb = 90 * dPI / 180
            txtWA.Text = "90,0000"
            dWC = (180 - dWA) - dWB
            dWCb = ((dWC * dPI) / 180)
            txtWC.Text = Format(dWC, "0.0000")
            dSC = ((dSB * Math.Sin(dWCb)) / Math.Sin(dWBb))
            txtSC.Text = Format(dSC, "0.0000")
            RestBerechnen()
            Exit Sub
        End If

        ' A b below the height gives no triangle; at most a message about the limit angle
        ' arcsin(b/a) is shown.
        If dSB < dSA And Format(dsbb, "0.00000") > dSB Then 'Ist seinlos zu berechnen, da kein Dreieck möglich ist (gr)
            Varianten_Zuruecksetzen()
            dgrenz = ((Math.Atan((dSB / dSA) / Math.Sqrt((-(dSB / dSA) ^ 2) + 1))) * 180) / dPI
            If dWB > dgrenz Then
                dimsgbox = MsgBox(" Der Winkel B ist größer als der Grenzwinkel für B (=" & dgrenz & "°)." & vbNewLine & "Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                Exit Sub
            Else : Exit Sub
            End If
        End If

        If dSB < dSA And Format(dsbb, "0.00000") < dSB Then
            dgrenz = ((Math.Atan((dSB / dSA) / Math.Sqrt((-(dSB / dSA) ^ 2) + 1))) * 180) / dPI
            If dWB > dgrenz Then
                dimsgbox = MsgBox(" Der Winkel B ist größer als der Grenzwinkel für B (=" & dgrenz & "°)." & vbNewLine & "Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                Exit Sub
            End If

            ' Both choices are also cleared, so the next run starts with no variant selected.
            If ob1.Checked = False And ob2.Checked = False Then
                dimsgbox = MsgBox("Für diese Werte gibt es 2 Möglichkeiten für den Winkel A" & vbNewLine & "Bitte wählen Sie Ihre Variante!", MsgBoxStyle.Exclamation, "Variante wählen")
                lblVariante.Visible = True
                ob1.Visible = True
                ob2.Visible = True
                ob1.Checked = False
                ob2.Checked = False
                Exit Sub
            End If

            dWsinb = (dSA * Math.Sin(dWB * dPI / 180)) / dSB
            dWAb = Math.Atan(dWsinb / Math.Sqrt((-dWsinb ^ 2) + 1))
            ' Held as Object, so the arithmetic, formatting and comparisons below are late-bound
            ' on a boxed Double.
            Dim dA1 As Object = (dWAb * 180) / dPI
            Dim dA1B As Object = dWAb

            If ob1.Checked = True Then
                txtWA.Text = Format(dA1, "0.0000")
                dWA = dA1
                dWC = (180 - dA1) - dWB
                If dWC <= 0 Then
                    txtWA.Text = ""
                    dimsgbox = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                End If
                dWCb = ((dWC * dPI) / 180)
                txtWC.Text = Format(dWC, "0.0000")
                dSC = ((dSB * Math.Sin(dWCb)) / Math.Sin(dWBb))
                txtSC.Text = Format(dSC, "0.0000")
                RestBerechnen()
                Exit Sub
            ElseIf ob2.Checked = True Then
                Dim dNeuWA As Double
                dNeuWA = 180 - dA1

                ' Rejects the pair when the acute A and B together reach 180°, before the
                ' supplement is used.
                If dA1 + dWB >= 180 Then
                    dimsgbox = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                End If

                dWAb = dNeuWA * dPI / 180
                txtWA.Text = Format(dNeuWA, "0.0000")
                dWA = dNeuWA
                dWC = 180 - dWB - dNeuWA
                dWCb = ((dWC * dPI) / 180)
                txtWC.Text = Format(dWC, "0.0000")
                dSC = ((dSB * Math.Sin(dWCb)) / Math.Sin(dWBb))
                txtSC.Text = Format(dSC, "0.0000")
                RestBerechnen()
                Exit Sub
            End If
        End If
        Exit Sub

Fehler:
        Dim intMsg As Integer
        intMsg = MsgBox("Es ist ein Fehler aufgetreten.", MsgBoxStyle.Critical, "Fehler")
        Exit Sub
    End Sub

    ''' <summary>
    ''' Side-side-angle with sides a and c and angle A: the same case split as modsAsBwA, with C
    ''' taking the role of B and the height c·sin A. B is found last from the angle sum, and then b
    ''' from the law of sines.
    ''' </summary>
    Private Sub modsAsCwA()
        On Error GoTo Fehler
        Dim dSWaNenner As Double
        Dim dWsingam As Double
        Dim dWgam1 As Double
        Dim dimsgbox As Integer
        Dim dzgrenz As Double

        dSWaNenner = dSC * Math.Sin(dWA * dPI / 180)

        ' a ≥ c gives a single acute C. Example: a=5, c=3 and A=90 give sin C = 0.6, so C≈36.87,
        ' B≈53.13 and b≈4 (using dWAb as set before the call).
        If dSA >= dSC Then
            If dWA >= 90 And dSA = dSC Then
                dimsgbox = MsgBox("Diese Werte ergeben kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
                Exit Sub
            End If
            Varianten_Zuruecksetzen()
            dWsingam = (dSC * Math.Sin(dWA * dPI / 180)) / dSA
            dWgam1 = Math.Atan(dWsingam / Math.Sqrt((-dWsingam ^ 2) + 1))
            dWCb = dWgam1
            dWC = ((dWgam1 * 180) / dPI)
            txtWC.Text = Format(dWC, "0.0000")

            dWB = 180 - dWA - dWC
            dWBb = dWB * dPI / 180
            txtWB.Text = Format(dWB, "0.0000")
            dSB = (dSA * Math.Sin(dWBb)) / Math.Sin(dWAb)
            txtSB.Text = Format(dSB, "0.0000")
            RestBerechnen()
        End If

        ' Tangent case, rounded to five decimals as in the other routines, which gives C = 90°.
        If dSA < dSC And Format(dSC * Math.Sin(dWA * dPI / 180), "0.00000") = dSA Then
            Varianten_Zuruecksetzen()
            dWAb = dWA * dPI / 180
            dWC = 90
            dWCb = 90 * dPI / 180
            txtWC.Text = "90,0000"
            dWB = 180 - dWA - dWC
            dWBb = dWB * dPI / 180
            txtWB.Text = Format(dWB, "0.0000")
            dSB = (dSA * Math.Sin(dWBb)) / Math.Sin(dWAb)
            txtSB.Text = Format(dSB, "0.0000")
            RestBerechnen()
            Exit Sub
        End If

        If dSA < dSC And Format(dSC * Math.Sin(dWA * dPI / 180), "0.00000") > dSA Then ' ist sinnlos zu berchnen, da kein dreieck möglich ip(gr)is
            Varianten_Zuruecksetzen()
            ' The limit is arcsin(a/c); unlike the B routines, an A equal to the limit is also
            ' rejected.
            dzgrenz = ((Math.Atan((dSA / dSC) / Math.Sqrt((-((dSA / dSC) ^ 2)) + 1))) * 180) / dPI
            If dWA >= dzgrenz Then '= hinzugefügt, mit 45° stimmt was nicht
                dimsgbox = MsgBox(" Der Winkel A ist größer als der Grenzwinkel für A (=" & dzgrenz & "°)." & vbNewLine & "Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                Exit Sub
            Else : Exit Sub
            End If
        End If


        ' Two solutions. Example: a=4, c=6 and A=30 give sin C = 0.75, so ob1 yields C ≈ 48.59, B
        ' ≈ 101.41 and b ≈ 7.842, and ob2 yields C ≈ 131.41, B ≈ 18.59 and b ≈ 2.550.
        If dSA < dSC And Format(dSC * Math.Sin(dWA * dPI / 180), "0.00000") < dSA Then

            dzgrenz = ((Math.Atan((dSA / dSC) / Math.Sqrt((-((dSA / dSC) ^ 2)) + 1))) * 180) / dPI


            If dWA >= dzgrenz Then '= hinzugefügt, mit 45° stimmt was nicht
                dimsgbox = MsgBox(" Der Winkel A ist größer als der Grenzwinkel für A (=" & dzgrenz & "°)." & vbNewLine & "Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                Exit Sub
            End If

            If ob1.Checked = False And ob2.Checked = False Then
                dimsgbox = MsgBox("Für diese Werte gibt es 2 Möglichkeiten für den Winkel C" & vbNewLine & "Bitte wählen Sie Ihre Variante!", MsgBoxStyle.Exclamation, "Variante wählen")
                lblVariante.Visible = True
                ob1.Visible = True
                ob2.Visible = True
                Exit Sub
            End If

            dWsingam = (dSC * Math.Sin(dWA * dPI / 180)) / dSA
            dWCb = Math.Atan(dWsingam / Math.Sqrt((-dWsingam ^ 2) + 1))
            dWAb = dWA * dPI / 180
            Dim dtempwl As Double = (dWCb * 180) / dPI 'großer dgam
            Dim dwgam1B As Double = dWCb

            If ob1.Checked = True Then
                txtWC.Text = Format(dtempwl, "0.0000")
                dWC = dtempwl
                dWB = 180 - dWA - dtempwl
                ' B must stay positive; otherwise the shown C is cleared and the run stops.
                If dWB <= 0 Then
                    txtWC.Text = ""
                    dimsgbox = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                End If
                dWBb = dWB * dPI / 180
                txtWB.Text = Format(dWB, "0.0000")
                dSB = (dSA * Math.Sin(dWBb)) / Math.Sin(dWAb)
                txtSB.Text = Format(dSB, "0.0000")
                RestBerechnen()
                Exit Sub
            ElseIf ob2.Checked = True Then
                Dim dw2 As Double
                ' ob2 replaces dWCb with the supplement, so the following steps use the obtuse C.
                dw2 = 180 - dtempwl
                dWCb = dw2 * dPI / 180
                txtWC.Text = Format(dw2, "0.0000")
                dWC = dw2
                dWB = 180 - dWA - dw2
                If dWB <= 0 Then
                    txtWC.Text = ""
                    dimsgbox = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                End If
                dWBb = dWB * dPI / 180
                txtWB.Text = Format(dWB, "0.0000")
                dSB = (dSA * Math.Sin(dWBb)) / Math.Sin(dWAb)
                txtSB.Text = Format(dSB, "0.0000")
                RestBerechnen()
                Exit Sub
            End If
        End If
        Exit Sub

Fehler:
        Dim intMsg As Integer
        intMsg = MsgBox("Es ist ein Fehler aufgetreten.", MsgBoxStyle.Critical, "Fehler")
        Exit Sub
    End Sub
End Class
