' Solves a triangle from two sides and the angle opposite one of them, then derives its remaining
' measures. All values live in shared form fields: sides dSA, dSB and dSC, angles dWA, dWB and dWC
' in degrees, and radian copies of the angles whose names end in b. Each of the three solver
' routines reads its inputs and picks a case by comparing the opposite side with the other side
' and with the height. Where a triangle exists, it writes the missing angles and side into fields
' and text boxes and calls RestBerechnen, which fills in perimeter, heights, area, radii, centres,
' bisectors and medians. In the ambiguous case a first call only reveals the ob1/ob2 buttons; a
' later call with one checked picks the acute or obtuse angle. The checkbox handlers keep
' lblZaehler as a count of ticked inputs capped at three, while cbShift and cbHA trigger a full
' clear and recompute.
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

#Region "Beschreibung der verwendeten Variablen"
    ' *** Bezeichnung aller Seiten mit ********************************************************************************
    '                                W a
    '                             |\
    '                        c    | 'v\      b              l
    '                             h    \                   i  A
    '                             |   / \                  n  l 
    '                         WB   w c   WC               k  l
    '                              |     \               s  e
    '                              | p    \
    '                              \       \
    '                              |   q   a\              r  C
    '                              |
    '                              \ HB   WHC\WHA           e  h
    '                              |         \
    '                         WC   \''''o'''''\ WA         c  t
    '                                         HA
    '                                B
    '                     
    ' *********************************************************************************************************************

#End Region

#Region " modsAsCwC "
    ''' <summary>
    ''' Solves from sides a and c and angle C opposite c, finding A by the law of sines, sin A =
    ''' a·sin C / c. The case is chosen by how c compares with a and with the height a·sin C. In the
    ''' c ≥ a branch it reads dWCb without setting it, so C must already be held in radians there.
    ''' </summary>
    Private Sub modsAsCwC()
        ' Any runtime error below jumps to Fehler, which shows a generic message; fields and text
        ' boxes written before the error keep their new values.
        On Error GoTo Fehler
        ' Berechnung der Größen der Dreiecksseiten b und c bei 2 gegeben Seiten a und einem gegebenen Winkel 
        ' sowie dessen gegenüberliegender Seite. 
        ' Berechnung der Größen der restlichen Winkel alpha UND beta, sofern diese noch nicht bekannt sind.
        ' Berechnung der fehlenden Dreiecksseite !! Die ermittelte Seite b immer unmittelbar vor der Seite c !! 

        Dim dPG, dDZ1, da7 As Double
        Dim xx As Integer
        Dim dH
        dH = dSA * Math.Sin(dWC * dPI / 180)
        ' With c at least as long as a, A faces the shorter side and must be acute, so the arcsine
        ' gives the only solution. Example: a = 6, c = 8, C = 60° gives sin A ≈ 0.6495, A ≈ 40.5°,
        ' B ≈ 79.5°, b = 8·sin B / sin C ≈ 9.08. This branch does not exit, but the three later
        ' tests all need c < a, so none of them runs afterwards.
        If dSC >= dSA Then
            ' Equal sides with C of 90° or more would need two base angles of at least 90° each,
            ' so the input is refused; with c strictly longer than a an obtuse C is still
            ' accepted.
            If dWC >= 90 And dSA = dSC Then
                xx = MsgBox("Diese Werte ergeben kein Dreieck.",
                    MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Fehler")
                Exit Sub
            Else
                Varianten_Zuruecksetzen()
                ' dDZ1 is sin A; the next line takes atan(x / sqrt(1 − x²)), which equals the
                ' arcsine for x below 1 and gives an acute angle; at x = 1 the division yields
                ' infinity and atan returns exactly 90°.
                dDZ1 = dSA * Math.Sin(dWC * dPI / 180) / dSC
                dWAb = Math.Atan(dDZ1 / Math.Sqrt((-dDZ1) * dDZ1 + 1))
                dWA = dWAb * 180 / dPI
                txtWA.Text = Format$(dWA, "0.0000")
                dWB = 180 - dWA - dWC
                dWBb = dWB * dPI / 180
                txtWB.Text = Format$(dWB, "0.0000")
                ' Seite b mit dem allg. Winkel B berechnen
                dSB = dSC * Math.Sin(dWBb) / Math.Sin(dWCb)
                txtSB.Text = Format$(dSB, "0.0000")
                ' Umfang, Flächeninhalt, Höhen, Winkelhalbierende, Seitenhalbierende und Umkreisradius ermitteln
                RestBerechnen()
            End If
        End If
        ' Format$ returns a String that is converted back to a number for the comparison, so the
        ' height a·sin C is compared with c after rounding to five decimals. Equality means AB is
        ' perpendicular to AC, so A is a right angle and there is one triangle. Example: a = 10, C
        ' = 30°, c = 5 gives height 5.00000, A = 90°, B = 60°, b = 5·sin 60° / sin 30° ≈ 8.6603.
        If dSC < dSA And
            Format$(dSA * Math.Sin(dWC * dPI / 180), "0.00000") = dSC Then
            Varianten_Zuruecksetzen()

            ' Here C is converted to radians before the sine rule below divides by sin C.
            dWCb = dWC * dPI / 180
            ' Winkel alpha = allg. Winkel A berechnen
            dWA = 90
            dWAb = 90 * dPI / 180
            ' The literal uses a comma as decimal separator, the same form Format$ produces under
            ' a culture that writes decimals with a comma.
            txtWA.Text = "90,0000"
            ' Winkel beta = allg. Winkel B berechnen
            dWB = 180 - dWA - dWC
            dWBb = dWB * dPI / 180
            txtWB.Text = Format$(dWB, "0.0000")
            ' Seite b mit dem allg. Winkel B berechnen
            dSB = dSC * Math.Sin(dWBb) / Math.Sin(dWCb)
            txtSB.Text = Format$(dSB, "0.0000")

            ' Umfang, Flächeninhalt, Höhen, Winkelhalbierende, Seitenhalbierende und Umkreisradius ermitteln
            RestBerechnen()
            Exit Sub
        End If

        ' A height larger than c means side c cannot reach the line through A and C, so no
        ' triangle exists. The limit angle dPG = arcsin(c/a) is computed only for the message; for
        ' c/a = 0.8 it is about 53.13°. The method exits whether or not the message appeared,
        ' without computing A, B or b.
        If dSC < dSA And
            Format$(dSA * Math.Sin(dWC * dPI / 180), "0.00000") > dSC Then
            Varianten_Zuruecksetzen()
            dPG = Math.Atan((dSC / dSA) / (Math.Sqrt(-(dSC / dSA) * (dSC / dSA) + 1))) _
                     * 180 / dPI
            If dWC >= dPG Then
                xx = MsgBox(" Der Winkel C ist größer als der Grenzwinkel für C (=" & dPG & "°)." & vbCrLf &
                            "Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                            MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Hinweis")
                Exit Sub
            End If
            Exit Sub
        End If

        ' Height below c and c below a is the ambiguous case: the arcsine gives an acute A, and
        ' its supplement 180° − A may also fit.
        If dSC < dSA And
            Format$(dSA * Math.Sin(dWC * dPI / 180), "0.00000") < dSC Then
            ' With neither option button checked, the call only tests the limit angle, then
            ' reveals lblVariante, ob1 and ob2 and returns; the triangle is solved on a later call
            ' once one button is checked.
            If ob1.Checked = False And ob2.Checked = False Then
                dPG = Math.Atan((dSC / dSA) / (Math.Sqrt(-(dSC / dSA) * (dSC / dSA) + 1))) _
                         * 180 / dPI
                If dWC >= dPG Then
                    xx = MsgBox(" Der Winkel C ist größer als der Grenzwinkel für C (=" & dPG & "°)." & vbCrLf &
                                "Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Hinweis")
                    Exit Sub
                End If
                xx = MsgBox("Für diese Werte gibt es 2 Möglichkeiten für den Winkel C" & vbCrLf &
                            "Bitte wählen Sie Ihre Variante!",
                            MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Variante wählen")
                lblVariante.Visible = True
                ob1.Visible = True
                ob2.Visible = True
                Exit Sub
            Else
                ' Same arcsine as in the first branch; dWCb is refreshed from dWC because the sine
                ' rule below divides by sin C.
                dDZ1 = dSA * Math.Sin(dWC * dPI / 180) / dSC
                dWAb = Math.Atan(dDZ1 / Math.Sqrt((-dDZ1) * dDZ1 + 1))
                dWCb = dWC * dPI / 180
                ' Variieren von alpha
                Dim dWAx1 As Double = dWAb * 180 / dPI
                Dim dWAx2 As Double = dWAb
                ' ob1 keeps the acute A. Example: a = 10, c = 8, C = 30° gives height 5, sin A =
                ' 0.625, A ≈ 38.68°, B ≈ 111.32°, b = 8·sin B / 0.5 ≈ 14.91.
                If ob1.Checked = True Then
                    txtWA.Text = Format$(dWAx1, "0.0000")
                    dWA = dWAx1
                    dWB = 180 - dWC - dWAx1
                    ' A non-positive B means the chosen A and C together reach 180° or more, so
                    ' the variant is refused and the box for A cleared.
                    If dWB > 0 Then
                        dWBb = dWB * dPI / 180
                        txtWB.Text = Format$(dWB, "0.0000")
                        ' Seite b mit dem allg. Winkel B berechnen
                        dSB = dSC * Math.Sin(dWBb) / Math.Sin(dWCb)
                        txtSB.Text = Format$(dSB, "0.0000")
                        ' Umfang, Flächeninhalt, Höhen, Winkelhalbierende, Seitenhalbierende 
                        ' und Umkreisradius ermitteln
                        RestBerechnen()
                    Else
                        txtWA.Text = ""
                        xx = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                    MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Hinweis")
                        Exit Sub
                    End If
                ElseIf ob2.Checked = True Then
                    da7 = 180 - dWAx1
                    ' dWAb must hold the supplement in radians as well, because RestBerechnen
                    ' reads the radian fields for heights and medians.
                    dWAb = da7 * dPI / 180
                    txtWA.Text = Format$(da7, "0.0000")
                    dWA = da7
                    dWB = 180 - dWC - da7
                    If dWB > 0 Then
                        dWBb = dWB * dPI / 180
                        txtWB.Text = Format$(dWB, "0.0000")
                        ' Seite b mit dem allg. Winkel B berechnen
                        dSB = dSC * Math.Sin(dWBb) / Math.Sin(dWCb)
                        txtSB.Text = Format$(dSB, "0.0000")
                        ' Umfang, Flächeninhalt, Höhen, Winkelhalbierende, Seitenhalbierende 
                        ' und Umkreisradius ermitteln
                        RestBerechnen()
                    Else
                        txtWA.Text = ""
                        xx = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                    MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Hinweis")
                        Exit Sub
                    End If
                End If
            End If
            Exit Sub
        End If
        ' Reached after the c ≥ a branch completes, so the values RestBerechnen wrote are kept.
        Exit Sub
Fehler:
        xx = MsgBox("Es ist ein Fehler aufgetreten.", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Fehler")
    End Sub
#End Region

#Region " modsBsCwB "
    ''' <summary>
    ''' Mirrors modsAsCwC with sides b and c and angle B opposite b: sin C = c·sin B / b, A = 180° −
    ''' B − C, a = b·sin A / sin B. In the b ≥ c branch it reads dWBb without setting it, so B must
    ''' already be in radians there.
    ''' </summary>
    Private Sub modsBsCwB()
        On Error GoTo Fehler
        ' Berechnung der Größen der Dreiecksseiten a und c bei 2 gegeben Seiten b und einem gegebenen Winkel 
        ' sowie dessen gegenüberliegender Seite. 
        ' Berechnung der Größen der restlichen Winkel alpha UND beta, sofern diese noch nicht bekannt sind.
        ' Berechnung der fehlenden Dreiecksseite !! Die ermittelte Seite c immer vor der Seite a !! 

        Dim dPG, dDZ1, da7 As Double
        Dim xx As Integer

        ' b ≥ c makes C acute and unique. Example: b = 8, c = 6, B = 60° gives C ≈ 40.5°, A ≈
        ' 79.5°, a ≈ 9.08. As in its counterpart, the later tests all require b < c, so none runs
        ' after this branch.
        If dSB >= dSC Then
            If dWB >= 90 And dSB = dSC Then
                xx = MsgBox("Diese Werte ergeben kein Dreieck.",
                    MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Fehler")
                Exit Sub
            Else
                Varianten_Zuruecksetzen()
                ' dDZ1 is sin C; the next line applies the same atan-based arcsine.
                dDZ1 = dSC * Math.Sin(dWB * dPI / 180) / dSB
                dWCb = Math.Atan(dDZ1 / Math.Sqrt((-dDZ1) * dDZ1 + 1))
                dWC = dWCb * 180 / dPI
                txtWC.Text = Format$(dWC, "0.0000")
                dWA = 180 - dWB - dWC
                dWAb = dWA * dPI / 180
                txtWA.Text = Format$(dWA, "0.0000")
                ' Seite a mit dem allg. Winkel A berechnen
                dSA = dSB * Math.Sin(dWAb) / Math.Sin(dWBb)
                txtSA.Text = Format$(dSA, "0.0000")
                ' Umfang, Flächeninhalt, Höhen, Winkelhalbierende, Seitenhalbierende und Umkreisradius ermitteln
                RestBerechnen()
            End If
        End If

        ' A rounded height c·sin B equal to b makes C a right angle. Example: c = 10, B = 30°, b =
        ' 5 gives C = 90°, A = 60°, a ≈ 8.6603.
        If dSB < dSC And
            Format$(dSC * Math.Sin(dWB * dPI / 180), "0.00000") = dSB Then
            Varianten_Zuruecksetzen()

            dWBb = dWB * dPI / 180
            ' Winkel gamma = allg. Winkel C berechnen
            dWC = 90
            dWCb = 90 * dPI / 180
            txtWC.Text = "90,0000"
            ' Winkel alpha = allg. Winkel A berechnen
            dWA = 180 - dWB - dWC
            dWAb = dWA * dPI / 180
            txtWA.Text = Format$(dWA, "0.0000")
            ' Seite a mit dem allg. Winkel A berechnen
            dSA = dSB * Math.Sin(dWAb) / Math.Sin(dWBb)
            txtSA.Text = Format$(dSA, "0.0000")

            ' Umfang, Flächeninhalt, Höhen, Winkelhalbierende, Seitenhalbierende und Umkreisradius ermitteln
            RestBerechnen()
            Exit Sub
        End If

        ' A height above b leaves no triangle; the limit angle is arcsin(b/c), and the method
        ' exits either way.
        If dSB < dSC And
            Format$(dSC * Math.Sin(dWB * dPI / 180), "0.00000") > dSB Then
            Varianten_Zuruecksetzen()
            dPG = Math.Atan((dSB / dSC) / (Math.Sqrt(-(dSB / dSC) * (dSB / dSC) + 1))) _
                     * 180 / dPI
            If dWB >= dPG Then
                xx = MsgBox(" Der Winkel B ist größer als der Grenzwinkel für B (=" & dPG & "°)." & vbCrLf &
                            "Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                            MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Hinweis")
                Exit Sub
            End If
            Exit Sub
        End If

        ' Ambiguous case for C; the first call only reveals the variant controls and returns.
        If dSB < dSC And
            Format$(dSC * Math.Sin(dWB * dPI / 180), "0.00000") < dSB Then
            If ob1.Checked = False And ob2.Checked = False Then
                dPG = Math.Atan((dSB / dSC) / (Math.Sqrt(-(dSB / dSC) * (dSB / dSC) + 1))) _
                         * 180 / dPI
                If dWB >= dPG Then
                    xx = MsgBox(" Der Winkel B ist größer als der Grenzwinkel für B (=" & dPG & "°)." & vbCrLf &
                                "Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Hinweis")
                    Exit Sub
                End If
                xx = MsgBox("Für diese Werte gibt es 2 Möglichkeiten für den Winkel C" & vbCrLf &
                            "Bitte wählen Sie Ihre Variante!",
                            MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Variante wählen")
                lblVariante.Visible = True
                ob1.Visible = True
                ob2.Visible = True
                Exit Sub
            Else
                dDZ1 = dSC * Math.Sin(dWB * dPI / 180) / dSB
                dWCb = Math.Atan(dDZ1 / Math.Sqrt((-dDZ1) * dDZ1 + 1))
                ' B is brought into radians here because a is computed from sin B below.
                dWBb = dWB * dPI / 180
                ' Variieren von gamma
                Dim dWCx1 As Double = dWCb * 180 / dPI
                Dim dWCx2 As Double = dWCb
                ' ob1 keeps the acute C and ob2 uses 180° − C. Example: c = 10, b = 8, B = 30°
                ' gives C ≈ 38.68° or 141.32°, A ≈ 111.32° or 8.68°, a ≈ 14.91 or 2.41.
                If ob1.Checked = True Then
                    txtWC.Text = Format$(dWCx1, "0.0000")
                    dWC = dWCx1
                    dWA = 180 - dWB - dWCx1
                    ' A non-positive A means the chosen C cannot fit beside B, so the box for C is
                    ' cleared and the variant refused.
                    If dWA > 0 Then
                        dWAb = dWA * dPI / 180
                        txtWA.Text = Format$(dWA, "0.0000")
                        ' Seite a mit dem allg. Winkel A berechnen
                        dSA = dSB * Math.Sin(dWAb) / Math.Sin(dWBb)
                        txtSA.Text = Format$(dSA, "0.0000")
                        ' Umfang, Flächeninhalt, Höhen, Winkelhalbierende, Seitenhalbierende 
                        ' und Umkreisradius ermitteln
                        RestBerechnen()
                    Else
                        txtWC.Text = ""
                        xx = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                    MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Hinweis")
                        Exit Sub
                    End If
                ElseIf ob2.Checked = True Then
                    da7 = 180 - dWCx1
                    ' The supplement is also stored in radians, since RestBerechnen reads dWCb for
                    ' the circumradius and the median to c.
                    dWCb = da7 * dPI / 180
                    txtWC.Text = Format$(da7, "0.0000")
                    dWC = da7
                    dWA = 180 - dWB - da7
                    If dWA > 0 Then
                        dWAb = dWA * dPI / 180
                        txtWA.Text = Format$(dWA, "0.0000")
                        ' Seite a mit dem allg. Winkel A berechnen
                        dSA = dSB * Math.Sin(dWAb) / Math.Sin(dWBb)
                        txtSA.Text = Format$(dSA, "0.0000")
                        ' Umfang, Flächeninhalt, Höhen, Winkelhalbierende, Seitenhalbierende 
                        ' und Umkreisradius ermitteln
                        RestBerechnen()
                    Else
                        txtWC.Text = ""
                        xx = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                    MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Hinweis")
                        Exit Sub
                    End If
                End If
            End If
            Exit Sub
        End If
        Exit Sub
Fehler:
        xx = MsgBox("Es ist ein Fehler aufgetreten.", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Fehler")
    End Sub
#End Region

#Region " modsBsCwC "
    ''' <summary>
    ''' Solves from sides b and c and angle C opposite c: sin B = b·sin C / c, A = 180° − B − C, a =
    ''' c·sin A / sin C. It follows the two routines above, with two differences. The limit tests
    ''' use a strict &gt;, so C equal to the limit angle passes. In the ambiguous case the limit
    ''' test runs on every call, not only before a variant is chosen. The c ≥ b branch expects dWCb
    ''' to be set already.
    ''' </summary>
    Private Sub modsBsCwC()
        On Error GoTo Fehler
        ' Berechnung der Größen der Dreiecksseiten a und c bei 2 gegeben Seiten b und einem gegebenen Winkel 
        ' sowie dessen gegenüberliegender Seite. 
        ' Berechnung der Größen der restlichen Winkel alpha UND beta, sofern diese noch nicht bekannt sind.
        ' Berechnung der fehlenden Dreiecksseite !! Die ermittelte Seite a immer unmittelbar vor der Seite c !! 
        Dim dPG, dDZ1, dDZ2 As Double
        Dim xx As Integer

        ' c ≥ b makes B acute and unique. Example: b = 6, c = 8, C = 60° gives B ≈ 40.5°, A ≈
        ' 79.5°, a ≈ 9.08.
        If dSC >= dSB Then
            If dWC >= 90 And dSB = dSC Then
                xx = MsgBox("Diese Werte ergeben kein Dreieck.",
                    MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Fehler")
                Exit Sub
            Else
                Varianten_Zuruecksetzen()
                dDZ1 = dSB * Math.Sin(dWC * dPI / 180) / dSC
                dWBb = Math.Atan(dDZ1 / Math.Sqrt((-dDZ1) * dDZ1 + 1))
                dWB = dWBb * 180 / dPI
                txtWB.Text = Format$(dWB, "0.0000")
                dWA = 180 - dWB - dWC
                dWAb = dWA * dPI / 180
                txtWA.Text = Format$(dWA, "0.0000")
                ' Seite a mit dem allg. Winkel A berechnen
                dSA = dSC * Math.Sin(dWAb) / Math.Sin(dWCb)
                txtSA.Text = Format$(dSA, "0.0000")
                ' Umfang, Flächeninhalt, Höhen, Winkelhalbierende, Seitenhalbierende und Umkreisradius ermitteln
                RestBerechnen()
            End If
        End If
        ' Format without $ also returns a String, so the comparison works like the Format$ tests
        ' above. A height b·sin C equal to c makes AB perpendicular to BC, so B is 90°.
        If dSC < dSB And Format(dSB * Math.Sin(dWC * dPI / 180), "0.00000") = dSC Then
            Varianten_Zuruecksetzen()

            dWCb = dWC * dPI / 180
            ' Winkel beta = allg. Winkel B berechnen
            dWB = 90
            dWBb = 90 * dPI / 180
            txtWB.Text = "90,0000"
            ' Winkel alpha = allg. Winkel A berechnen
            dWA = 180 - dWB - dWC
            dWAb = dWA * dPI / 180
            txtWA.Text = Format$(dWA, "0.0000")
            ' Seite a mit dem allg. Winkel A berechnen
            dSA = dSC * Math.Sin(dWAb) / Math.Sin(dWCb)
            txtSA.Text = Format$(dSA, "0.0000")

            ' Umfang, Flächeninhalt, Höhen, Winkelhalbierende, Seitenhalbierende und Umkreisradius ermitteln
            RestBerechnen()
            Exit Sub
        End If

        ' A height above c leaves no triangle; the limit angle here is arcsin(c/b).
        If dSC < dSB And Format(dSB * Math.Sin(dWC * dPI / 180), "0.00000") > dSC Then
            Varianten_Zuruecksetzen()
            dPG = Math.Atan((dSC / dSB) / (Math.Sqrt(-(dSC / dSB) * (dSC / dSB) + 1))) _
                     * 180 / dPI
            If dWC > dPG Then
                xx = MsgBox(" Der Winkel C ist größer als der Grenzwinkel für C (=" & dPG & "°)." & vbCrLf &
                            "Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                            MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Hinweis")
                Exit Sub
            End If
            Exit Sub
        End If

        ' Ambiguous case for B; the limit check comes first, even after a variant has been chosen.
        If dSC < dSB And Format(dSB * Math.Sin(dWC * dPI / 180), "0.00000") < dSC Then
            dPG = Math.Atan((dSC / dSB) / (Math.Sqrt(-(dSC / dSB) * (dSC / dSB) + 1))) _
                         * 180 / dPI
            If dWC > dPG Then
                xx = MsgBox(" Der Winkel C ist größer als der Grenzwinkel für C (=" & dPG & "°)." & vbCrLf &
                            "Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                            MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Hinweis")
                Exit Sub
            Else
                If ob1.Checked = False And ob2.Checked = False Then
                    xx = MsgBox("Für diese Werte gibt es 2 Möglichkeiten für den Winkel B" & vbCrLf &
                                "Bitte wählen Sie Ihre Variante!",
                                MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Variante wählen")
                    lblVariante.Visible = True
                    ob1.Visible = True
                    ob2.Visible = True
                    Exit Sub
                Else
                    ' Same arcsine for B; C is converted to radians for the sine rule that
                    ' follows.
                    dDZ1 = dSB * Math.Sin(dWC * dPI / 180) / dSC
                    dWBb = Math.Atan(dDZ1 / Math.Sqrt((-dDZ1) * dDZ1 + 1))
                    dWCb = dWC * dPI / 180
                    ' Variieren von beta
                    Dim dWB1 As Double = dWBb * 180 / dPI
                    Dim dWB2 As Double = dWBb
                    ' ob1 keeps the acute B and ob2 uses dDZ2 = 180° − B. Example: b = 10, c = 8,
                    ' C = 30° gives B ≈ 38.68° or 141.32°, A ≈ 111.32° or 8.68°, a ≈ 14.91 or
                    ' 2.41.
                    If ob1.Checked = True Then
                        txtWB.Text = Format$(dWB1, "0.0000")
                        dWB = dWB1
                        dWA = 180 - dWC - dWB1
                        If dWA > 0 Then
                            dWAb = dWA * dPI / 180
                            txtWA.Text = Format$(dWA, "0.0000")
                            ' Seite a mit dem allg. Winkel A berechnen
                            dSA = dSC * Math.Sin(dWAb) / Math.Sin(dWCb)
                            txtSA.Text = Format$(dSA, "0.0000")
                            ' Umfang, Flächeninhalt, Höhen, Winkelhalbierende, Seitenhalbierende 
                            ' und Umkreisradius ermitteln
                            RestBerechnen()
                        Else
                            txtWB.Text = ""
                            xx = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                        MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Hinweis")
                            Exit Sub
                        End If
                    ElseIf ob2.Checked = True Then
                        dDZ2 = 180 - dWB1
                        ' dWBb is updated to the obtuse B so the heights and medians in
                        ' RestBerechnen use it.
                        dWBb = dDZ2 * dPI / 180
                        txtWB.Text = Format$(dDZ2, "0.0000")
                        dWB = dDZ2
                        dWA = 180 - dWC - dDZ2
                        If dWA > 0 Then
                            dWAb = dWA * dPI / 180
                            txtWA.Text = Format$(dWA, "0.0000")
                            ' Seite a mit dem allg. Winkel A berechnen
                            dSA = dSC * Math.Sin(dWAb) / Math.Sin(dWCb)
                            txtSA.Text = Format$(dSA, "0.0000")
                            ' Umfang, Flächeninhalt, Höhen, Winkelhalbierende, Seitenhalbierende 
                            ' und Umkreisradius ermitteln
                            RestBerechnen()
                        Else
                            txtWB.Text = ""
                            xx = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                        MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Hinweis")
                            Exit Sub
                        End If
                    End If
                End If
            End If
            Exit Sub
        End If
        Exit Sub
Fehler:
        xx = MsgBox("Es ist ein Fehler aufgetreten.", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Fehler")
    End Sub
#End Region

#Region " RestBerechnen "
    ''' <summary>
    ''' Derives the remaining measures from the six side and angle fields, then calls
    ''' Dreieck_zeichnen. Some formulas use the degree fields and others the radian fields, so both
    ''' must be current. Check with a = 3, b = 4, c = 5 (C = 90°): perimeter 12, heights 4, 3 and
    ''' 2.4, area 6, R = 2.5, r = 1, Xi = 3, Yu = 0, median to c 2.5.
    ''' </summary>
    Private Sub RestBerechnen()
        On Error GoTo Fehler

        ' Umfang des Dreiecks, Höhen auf den Dreiecksseiten, Flächeninhalt, 
        ' Umkreisradius, Inkreisradius, Winkelhalbierende, Seitenhalbierende

        Dim xx As Integer

        'Umfang berechnen
        dUU = dSA + dSB + dSC
        txtUU.Text = Format$(dUU, "0.0000")

        'Höhen in drei Dreiecken berechnen
        dHA = dSC * Math.Sin(dWBb)
        txtHA.Text = Format$(dHA, "0.0000")
        dHB = dSC * Math.Sin(dWAb)
        txtHB.Text = Format$(dHB, "0.0000")
        dHC = dSA * Math.Sin(dWBb)
        txtHC.Text = Format$(dHC, "0.0000")

        'Flächeninhalt ermitteln
        dFA = (dSC * dHC) / 2
        txtFA.Text = Format$(dFA, "0.0000")

        'Umkreisradius berechnen
        dRU = dSC / (2 * Math.Sin(dWCb))
        txtRU.Text = Format$(dRU, "0.0000")

        'Inkreisradius berechnen
        dRI = (4 * dRU * Math.Sin(dWA * dPI / 360) * Math.Sin(dWB * dPI / 360) _
                     * Math.Sin(dWC * dPI / 360))
        txtRI.Text = Format$(dRI, "0.0000")

        ' Inkreismittelpunkt festlegen
        Xi = dRI / Math.Tan(dWA * dPI / 2 / 180)
        Yi = dRI

        ' Umkreismittelpunkt festlegen
        Xu = dSC / 2
        ' When A or B is 90° or more the positive root is used; otherwise cbShift picks the sign,
        ' so toggling it mirrors the centre across c.
        If dWA >= 90 Or dWB >= 90 Then
            Yu = (Math.Sqrt((dRU * dRU) - (dSC / 2 * (dSC / 2))))
        Else
            If cbShift.Checked = False Then
                ' dSC / 2 * dSC / 2 evaluates left to right as (c/2·c)/2, which equals (c/2)² as
                ' in the line above.
                Yu = Math.Sqrt((dRU * dRU) - (dSC / 2 * dSC / 2))
            Else
                Yu = -(Math.Sqrt((dRU * dRU) - (dSC / 2 * dSC / 2)))
            End If
        End If

        ' Winkelhalbierenden berechnen
        dWHA = (2 * dSB * dSC * Math.Cos(dWA * dPI / 360)) / (dSB + dSC)
        txtWHA.Text = Format$(dWHA, "0.0000")
        ' The bisector from B, vertex A and the bisector's foot on b form a triangle with angles
        ' A, B/2 and 180° − A − B/2. The law of sines there gives w_b = c·sin A / sin(180° − A −
        ' B/2); the next formula does the same for C with side b.
        dWHB = (dSC * Math.Sin(dWA * dPI / 180)) / Math.Sin(((180 - dWA - dWB / 2) * dPI / 180))
        txtWHB.Text = Format$(dWHB, "0.0000")
        dWHC = (dSB * Math.Sin(dWA * dPI / 180)) / Math.Sin(((180 - dWA - dWC / 2) * dPI / 180))
        txtWHC.Text = Format$(dWHC, "0.0000")

        ' Seitenhalbierenden berechnen
        dSHA = 0.5 * Math.Sqrt((dSB * dSB) + (dSC * dSC) + (2 * dSB * dSC * Math.Cos(dWAb)))
        txtSHA.Text = Format$(dSHA, "0.0000")
        dSHB = 0.5 * Math.Sqrt((dSA * dSA) + (dSC * dSC) + (2 * dSA * dSC * Math.Cos(dWBb)))
        txtSHB.Text = Format$(dSHB, "0.0000")
        dSHC = 0.5 * Math.Sqrt((dSA * dSA) + (dSB * dSB) + (2 * dSA * dSB * Math.Cos(dWCb)))
        txtSHC.Text = Format$(dSHC, "0.0000")

        ' Called only after every field above has been stored.
        Dreieck_zeichnen()

        Exit Sub
' Math.Sqrt of a negative number and Double division by zero return NaN or infinity without
' raising, so those cases never reach this handler.
Fehler:
        xx = MsgBox("Es ist ein Fehler aufgetreten.",
                        MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Fehler")
    End Sub
#End Region

    'Cursor soll vom Checkbox zum Textfeld springen
    Private Sub cbSA_CheckedChanged(sender As Object, e As EventArgs) Handles cbSA.CheckedChanged
        ' bolCheckbox marks an uncheck made by a handler itself. When a fourth box is ticked, the
        ' handler sets the flag and unchecks the box; the re-entry clears the flag and returns, so
        ' the counter is not lowered for a box it never counted. Example: with the counter at 3,
        ' ticking cbSA leaves the counter at 3 and the box unticked.
        If bolCheckbox = True Then
            bolCheckbox = False
        ElseIf bolCheckbox = False Then
            ' lblZaehler holds the number of ticked input boxes and is read back with CInt on
            ' every change, so its text must always be an integer.
            iZ = CInt(lblZaehler.Text)
            If cbSA.Checked = False Then
                iZ -= 1
                lblZaehler.Text = CStr(iZ)
                bolCheckbox = False
            Else
                ' Ticking below the limit of three counts the box and moves focus to its text box.
                If cbSA.Checked = True And iZ < 3 Then
                    iZ += 1
                    lblZaehler.Text = CStr(iZ)
                    txtSA.Focus()
                Else
                    bolCheckbox = True
                    cbSA.Checked = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same counting scheme as for cbSA, for side b; all six handlers share one bolCheckbox flag.
    ''' </summary>
    Private Sub cbSB_CheckedChanged(sender As Object, e As EventArgs) Handles cbSB.CheckedChanged
        If bolCheckbox = True Then
            bolCheckbox = False
        ElseIf bolCheckbox = False Then
            iZ = CInt(lblZaehler.Text)
            If cbSB.Checked = False Then
                iZ -= 1
                lblZaehler.Text = CStr(iZ)
                bolCheckbox = False
            Else
                If cbSB.Checked = True And iZ < 3 Then
                    iZ += 1
                    lblZaehler.Text = CStr(iZ)
                    txtSB.Focus()
                Else
                    bolCheckbox = True
                    cbSB.Checked = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same counting scheme, for side c.
    ''' </summary>
    Private Sub cbSC_CheckedChanged(sender As Object, e As EventArgs) Handles cbSC.CheckedChanged
        If bolCheckbox = True Then
            bolCheckbox = False
        ElseIf bolCheckbox = False Then
            iZ = CInt(lblZaehler.Text)
            If cbSC.Checked = False Then
                iZ -= 1
                lblZaehler.Text = CStr(iZ)
                bolCheckbox = False
            Else
                If cbSC.Checked = True And iZ < 3 Then
                    iZ += 1
                    lblZaehler.Text = CStr(iZ)
                    txtSC.Focus()
                Else
                    bolCheckbox = True
                    cbSC.Checked = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing and restarting makes RestBerechnen run again with the new cbShift state, which sets
    ''' the sign of Yu.
    ''' </summary>
    Private Sub cbShift_CheckedChanged(sender As Object, e As EventArgs) Handles cbShift.CheckedChanged
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same counting scheme, for angle A.
    ''' </summary>
    Private Sub cbWA_CheckedChanged(sender As Object, e As EventArgs) Handles cbWA.CheckedChanged
        If bolCheckbox = True Then
            bolCheckbox = False
        ElseIf bolCheckbox = False Then
            iZ = CInt(lblZaehler.Text)
            If cbWA.Checked = False Then
                iZ -= 1
                lblZaehler.Text = CStr(iZ)
                bolCheckbox = False
            Else
                If cbWA.Checked = True And iZ < 3 Then
                    iZ += 1
                    lblZaehler.Text = CStr(iZ)
                    txtWA.Focus()
                Else
                    bolCheckbox = True
                    cbWA.Checked = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same counting scheme, for angle B.
    ''' </summary>
    Private Sub cbWB_CheckedChanged(sender As Object, e As EventArgs) Handles cbWB.CheckedChanged
        If bolCheckbox = True Then
            bolCheckbox = False
        ElseIf bolCheckbox = False Then
            iZ = CInt(lblZaehler.Text)
            If cbWB.Checked = False Then
                iZ -= 1
                lblZaehler.Text = CStr(iZ)
                bolCheckbox = False
            Else
                If cbWB.Checked = True And iZ < 3 Then
                    iZ += 1
                    lblZaehler.Text = CStr(iZ)
                    txtWB.Focus()
                Else
                    bolCheckbox = True
                    cbWB.Checked = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same counting scheme, for angle C.
    ''' </summary>
    Private Sub cbWC_CheckedChanged(sender As Object, e As EventArgs) Handles cbWC.CheckedChanged
        If bolCheckbox = True Then
            bolCheckbox = False
        ElseIf bolCheckbox = False Then
            iZ = CInt(lblZaehler.Text)
            If cbWC.Checked = False Then
                iZ -= 1
                lblZaehler.Text = CStr(iZ)
                bolCheckbox = False
            Else
                If cbWC.Checked = True And iZ < 3 Then
                    iZ += 1
                    lblZaehler.Text = CStr(iZ)
                    txtWC.Focus()
                Else
                    bolCheckbox = True
                    cbWC.Checked = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes only when there is usable input: it returns if all six boxes are empty or if any
    ''' ticked box has no text, and otherwise clears and restarts.
    ''' </summary>
    Private Sub cbHA_CheckedChanged(sender As Object, e As EventArgs) Handles cbHA.CheckedChanged
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And
            txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If

        If cbSA.Checked = True And txtSA.Text = "" Then
            Exit Sub
        ElseIf cbSB.Checked = True And txtSB.Text = "" Then
            Exit Sub
        ElseIf cbSC.Checked = True And txtSC.Text = "" Then
            Exit Sub
        ElseIf cbWA.Checked = True And txtWA.Text = "" Then
            Exit Sub
        ElseIf cbWB.Checked = True And txtWB.Text = "" Then
            Exit Sub
        ElseIf cbWC.Checked = True And txtWC.Text = "" Then
            Exit Sub
        End If

        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

End Class
