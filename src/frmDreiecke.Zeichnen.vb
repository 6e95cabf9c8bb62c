' Draws a triangle and its optional constructions into a bitmap assigned to lblBG.Image, using
' lengths, angles and radii kept in class fields such as dSC, dHC, dWA, dRI and dRU. Angles are in
' degrees and are turned into radians with dPI / 180 before each Math call. One of three layouts
' is picked by testing dWA and dWB against 90. Each layout scales the figure to the panel, applies
' the user's pixel shift, draws the three sides and then each element whose check box is ticked,
' and finally places and shows or hides the corner labels lblA, lblB and lblC.
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the triangle onto lblBG. The three If blocks below test dWA and dWB against 90 degrees
    ''' and exclude each other, so at most one layout runs. When both angles are 90 or more, none
    ''' runs and the panel stays cleared. The figure is drawn into lblBG.Image, so it survives a
    ''' repaint of lblBG; btClear removes it.
    ''' </summary>
    Private Sub Dreieck_zeichnen()

        ' Graphics bound to the new bitmap. It is disposed at the end of whichever layout runs, or
        ' in the error handler.
        Dim dGraphic As System.Drawing.Graphics

        ' A single pen is shared by every drawing step. Each block sets its own Width and Color
        ' before it draws, so the blocks do not depend on each other's pen state.
        Dim dPstft As System.Drawing.Pen

        ' l is the horizontal overhang of the obtuse corner beyond the base, in pixels. m is the
        ' extra vertical extent used by the dWB layout. Both are Integer, so assigning a scaled
        ' Double rounds it to whole pixels. They are only assigned in the obtuse layouts and stay
        ' 0 in the acute one.
        Dim lWidth, lHeight, l, m, x, dY2 As Integer
        ' dB is the base length in pixels and dC is the height onto the base in pixels. dZ is the
        ' pixels-per-unit scale. dmin and dmax are the width-based and height-based scale
        ' candidates. dImin and dImax are Double loop counters for the stepped lines.
        Dim dA, dB, dC, dmin, dmax, dZ, dImin, dImax As Double

        ' Integer pixel endpoints passed to DrawLine and DrawEllipse. They are rebuilt before
        ' every call.
        Dim intX1, intY1, intX2, intY2 As Integer
        ' dY is the left x of the figure and dX is the pixel row of the base. dX1, dY1, dXC and
        ' dYC are reused scratch values inside each element block.
        Dim dX, dY, dX1, dY1, dXC, dYC As Double

        ' Empty shift boxes are filled with "0" before the error handler is armed, so the CDbl
        ' calls below can still convert them. Any other non-numeric text makes CDbl throw, which
        ' jumps to Fehler.
        If txtShiftX.Text = "" Then txtShiftX.Text = "0"
        If txtShiftY.Text = "" Then txtShiftY.Text = "0"

        ' From here on, any runtime error skips the rest of the drawing and goes to Fehler.
        On Error GoTo Fehler

        'Grafikobjekt erzeugen (in ein Bild, damit die Zeichnung ein Neuzeichnen von lblBG übersteht)
        lblBG.Image = New Bitmap(lblBG.Width, lblBG.Height)
        ' A fresh bitmap the size of the panel is created on every call, so nothing from an
        ' earlier drawing is kept.
        dGraphic = Graphics.FromImage(lblBG.Image)

        'Stift erzeugen
        dPstft = New System.Drawing.Pen(lblBG.BackColor)

        'Feldbreite und Höhe
        lWidth = lblBG.Width
        lHeight = lblBG.Height

        ' ShiftX is added unchanged to every x coordinate that is drawn.
        ShiftX = CDbl(txtShiftX.Text)
        ' Screen y grows downward, so the entered value is negated. For example, txtShiftY = "10"
        ' gives ShiftY = -10, which lifts every point, and so the whole figure, 10 pixels.
        ShiftY = -CDbl(txtShiftY.Text)

        'Feld löschen
        dGraphic.Clear(lblBG.BackColor)

        ' Layout with the obtuse or right corner at A: C sits above and to the left of A, and the
        ' base runs from A at dY + l to B at dY + l + dB on row dX.
        If dWA >= 90 And dWB < 90 Then 'für WA=90
            'Koordinaten berechnen
            dXC = dSB * Math.Cos((180 - dWA) * dPI / 180)
            ' dXC is the horizontal reach of C beyond A, measured along the extended base. dYC is
            ' the distance along that line from A to the foot of the height from B, which lies
            ' outside the triangle.
            dYC = Math.Sqrt(dSC * dSC - dHB * dHB)

            dA = dXC + dSC

            ' The figure may fill 6/8 of the panel in each direction, and the smaller scale wins
            ' so that both directions fit. Example: lWidth 400, dXC + dSC = 10 gives 30; lHeight
            ' 300, dHC + dYC = 5 gives 45; so dZ = 30 pixels per unit.
            dmin = 6 * lWidth / (8 * (dXC + dSC))
            dmax = 6 * lHeight / (8 * (dHC + dYC))
            If dmin < dmax Then
                dZ = dmin
            Else
                dZ = dmax
            End If
            ' dZoom multiplies the fitted scale, so a value above 1 can push parts of the figure
            ' past the panel edges.
            dZ = dZ * dZoom

            dC = dHC * dZ
            ' l becomes the overhang of C in pixels. Because l is Integer, this value is rounded.
            l = dXC * dZ
            dB = dSC * dZ

            ' Centers the total width l + dB. Example: lWidth 400, dB 240, l 60 gives dY = 50, so
            ' C is at x 50, A at 110 and B at 350.
            dY = (lWidth - dB - l) / 2
            ' m is still 0 in this layout, so this becomes (lHeight - dC) / 2 + dC. With lHeight
            ' 300 and dC 120, the top is at 90 and the base at 210.
            dX = (lHeight - dC - m) / 2 + dC - m

            dC = dHC * dZ

            '---dreieck_zeichnen-- Beginn
            'SC
            dPstft.Width = 4
            dPstft.Color = txtSC.BackColor
            ' Side from A to B along the base row.
            intX1 = CInt(dY + l + ShiftX)
            intY1 = CInt(dX + ShiftY)
            intX2 = CInt(dY + l + dB + ShiftX)
            intY2 = CInt(dX + ShiftY)

            dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)

            'SA
            dPstft.Width = 4
            dPstft.Color = txtSA.BackColor
            ' Side from B up to C at (dY, dX - dC).
            intX1 = CInt(dY + l + dB + ShiftX)
            intY1 = CInt(dX + ShiftY)
            intX2 = CInt(dY + ShiftX)
            intY2 = CInt(dX - dC + ShiftY)
            dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)

            'SB
            dPstft.Width = 4
            dPstft.Color = txtSB.BackColor
            ' Side from A up to C.
            intX1 = CInt(dY + l + ShiftX)
            intY1 = CInt(dX + ShiftY)
            intX2 = CInt(dY + ShiftX)
            intY2 = CInt(dX - dC + ShiftY)
            dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)

            'HC
            If cbHC.Checked = True Then
                ' The foot of this height lies left of A. A width-1 line extends the base from A
                ' to the foot, then a width-2 vertical line rises from the foot to C.
                dPstft.Width = 1
                dPstft.Color = txtHC.BackColor
                intX2 = CInt(dY + l + ShiftX)
                intX1 = CInt(dY + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intY2 = CInt(dX + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                dPstft.Width = 2
                dPstft.Color = txtHC.BackColor
                intX2 = CInt(dY + ShiftX)
                intX1 = CInt(dY + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intY2 = CInt(dX - dC + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'HA
            If cbHA.Checked = True Then
                dXC = dHA * lWidth / dA
                ' Starts at A and leaves at angle 90 - dWB above the base, which is perpendicular
                ' to the side from B to C, and runs for dHA units.
                dX1 = dHA * Math.Cos((90 - dWB) * dPI / 180) * dZ
                dY1 = dHA * Math.Sin((90 - dWB) * dPI / 180) * dZ
                'Strich zeichnen
                dPstft.Width = 2
                dPstft.Color = txtHA.BackColor
                intX1 = CInt(dY + l + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + l + dX1 + ShiftX)
                intY2 = CInt(dX - dY1 + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'HB
            If cbHB.Checked = True Then
                ' dY1 holds an unscaled value here and is only scaled on the next lines. The
                ' direction 180 - dWA below the base continues the side from C through A.
                dYC = Math.Sqrt(dSC * dSC - dHB * dHB)
                dXC = dYC * Math.Cos((180 - dWA) * dPI / 180)
                dY1 = dYC * Math.Sin((180 - dWA) * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dY1 * dZ
                'Strich zeichnen
                dPstft.Width = 1
                dPstft.Color = txtHB.BackColor
                ' A width-1 line extends side CA beyond A to the foot of the height, then a
                ' width-2 line joins that foot to B.
                intX1 = CInt(dY + l + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + l + dX1 + ShiftX)
                intY2 = CInt(dX + dY1 + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                dPstft.Width = 2
                dPstft.Color = txtHB.BackColor
                intX1 = CInt(dY + l + dX1 + ShiftX)
                intY1 = CInt(dX + dY1 + ShiftY)
                intX2 = CInt(dY + l + dB + ShiftX)
                intY2 = CInt(dX + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'SHA
            If cbSHA.Checked = True Then
                ' Midpoint of the side from B to C, measured from A: start at dSC, which is B, and
                ' go half the side back toward C at angle dWB.
                dXC = dSC - (0.5 * dSA * Math.Cos(dWB * dPI / 180))
                dYC = 0.5 * dSA * Math.Sin(dWB * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                dPstft.Width = 2
                dPstft.Color = txtSHA.BackColor
                intX1 = CInt(dY + l + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + l + dX1 + ShiftX)
                intY2 = CInt(dX - dY1 + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'SHB
            If cbSHB.Checked = True Then
                ' Midpoint of side AC, measured from A at angle 180 - dWA, up and to the left.
                dXC = 0.5 * dSB * Math.Cos((180 - dWA) * dPI / 180)
                dYC = 0.5 * dSB * Math.Sin((180 - dWA) * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                dPstft.Width = 2
                dPstft.Color = txtSHB.BackColor
                ' dX1 is subtracted because the midpoint lies left of A.
                intX1 = CInt(dY + l - dX1 + ShiftX)
                intY1 = CInt(dX - dY1 + ShiftY)
                intX2 = CInt(dY + l + dB + ShiftX)
                intY2 = CInt(dX + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'SHC
            If cbSHC.Checked = True Then
                ' Joins C to the midpoint of the base, which lies half of dSC to the right of A.
                dXC = dSC / 2
                dX1 = dXC * dZ
                dPstft.Width = 2
                dPstft.Color = txtSHC.BackColor
                intX1 = CInt(dY + ShiftX)
                intY1 = CInt(dX - dC + ShiftY)
                intX2 = CInt(dY + l + dX1 + ShiftX)
                intY2 = CInt(dX + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'WHA
            If cbWHA.Checked = True Then
                ' The distance from A along the bisector comes from the law of sines in the
                ' triangle A, B, foot: the angle at the foot is 180 - dWB - dWA/2. The result is
                ' split into x and y along the half angle dWA/2.
                dXC = dSC * Math.Sin(dWB * dPI / 180) / Math.Sin((180 - dWB - 0.5 * dWA) * dPI / 180) * Math.Cos(0.5 * dWA * dPI / 180)
                dYC = dSC * Math.Sin(dWB * dPI / 180) / Math.Sin((180 - dWB - 0.5 * dWA) * dPI / 180) * Math.Sin(0.5 * dWA * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                dPstft.Width = 2
                dPstft.Color = txtWHA.BackColor
                intX1 = CInt(dY + l + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + l + dX1 + ShiftX)
                intY2 = CInt(dX - dY1 + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'WHB
            If cbWHB.Checked = True Then
                ' Point where the bisector from B meets side AC, found by the law of sines with
                ' the angle 180 - dWA - dWB/2 at that point. It is then placed from A along
                ' direction 180 - dWA.
                dXC = Math.Sin(0.5 * dWB * dPI / 180) * dSC / Math.Sin((180 - dWA - 0.5 * dWB) * dPI / 180) * Math.Cos((180 - dWA) * dPI / 180)
                dYC = Math.Sin(0.5 * dWB * dPI / 180) * dSC / Math.Sin((180 - dWA - 0.5 * dWB) * dPI / 180) * Math.Sin((180 - dWA) * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                dPstft.Width = 2
                dPstft.Color = txtWHB.BackColor
                intX1 = CInt(dY + l - dX1 + ShiftX)
                intY1 = CInt(dX - dY1 + ShiftY)
                intX2 = CInt(dY + l + dB + ShiftX)
                intY2 = CInt(dX + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'WHC
            If cbWHC.Checked = True Then
                ' dHC / cos(dWA - 90 + dWC/2) is the bisector length from C. The law of sines in
                ' triangle A, C, foot then gives the distance from A to the foot as that length
                ' times sin(dWC/2) / sin(dWA).
                dXC = Math.Sin(0.5 * dWC * dPI / 180) * (dHC / Math.Cos((dWA - 90 + 0.5 * dWC) * dPI / 180)) / Math.Sin(dWA * dPI / 180)
                dX1 = dXC * dZ
                dPstft.Width = 2
                dPstft.Color = txtWHC.BackColor
                intX2 = CInt(dY + l + dX1 + ShiftX)
                intY2 = CInt(dX + ShiftY)
                intX1 = CInt(dY + ShiftX)
                intY1 = CInt(dX - dC + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'MSA
            If cbMSA.Checked = True Then
                dPstft.Width = 2
                dPstft.Color = cbMSA.BackColor
                ' Starts at the midpoint of side BC, the same point the SHA block uses, but
                ' measured back from B.
                dXC = 0.5 * dSA * Math.Cos(dWB * dPI / 180)
                dX1 = dXC * dZ
                dYC = 0.5 * dSA * Math.Sin(dWB * dPI / 180)
                dY1 = dYC * dZ
                ' Draws the line through the midpoint in 1-pixel x steps to the right edge.
                ' Example: panel width 400 and start x 300 give 100 segments. Each step moves y by
                ' tan(dWB - 90), which is perpendicular to side BC.
                For dImin = 0 To lblBG.Width - (dY + l + dB - dX1) - 1
                    intX1 = CInt(dY + l + dB - dX1 + ShiftX + dImin)
                    intY1 = CInt(dX - dY1 + dImin * Math.Tan((dWB - 90) * dPI / 180) + ShiftY)
                    intX2 = CInt(dY + l + dB - dX1 + ShiftX + dImin + 1)
                    intY2 = CInt(dX - dY1 + (dImin + 1) * Math.Tan((dWB - 90) * dPI / 180) + ShiftY)
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                Next
                ' The second loop walks left toward x = 0. Since tan(90 - dWB) = -tan(dWB - 90)
                ' and x now decreases, both loops lie on the same straight line.
                For dImax = 0 To dY + l + dB - dX1 - 1
                    intX1 = CInt(dY + l + dB - dX1 + ShiftX - dImax)
                    intY1 = CInt(dX - dY1 + dImax * Math.Tan((90 - dWB) * dPI / 180) + ShiftY)
                    intX2 = CInt(dY + l + dB - dX1 + ShiftX - dImax - 1)
                    intY2 = CInt(dX - dY1 + (dImax + 1) * Math.Tan((90 - dWB) * dPI / 180) + ShiftY)
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                Next
            End If

            'MSB
            If cbMSB.Checked = True Then
                dPstft.Width = 2
                dPstft.Color = cbMSB.BackColor
                ' Same stepping scheme, started from the midpoint of side AC, with slopes built
                ' from dWA.
                dXC = 0.5 * dSB * Math.Cos((180 - dWA) * dPI / 180)
                dX1 = dXC * dZ
                dYC = 0.5 * dSB * Math.Sin((180 - dWA) * dPI / 180)
                dY1 = dYC * dZ
                ' Right-going half, up to the panel's right edge.
                For dImin = 0 To lblBG.Width - (dY + l - dX1) - 1
                    intX1 = CInt(dY + l - dX1 + ShiftX + dImin)
                    intY1 = CInt(dX - dY1 + dImin * Math.Tan((-dWA + 90) * dPI / 180) + ShiftY)
                    intX2 = CInt(dY + l - dX1 + ShiftX + dImin + 1)
                    intY2 = CInt(dX - dY1 + (dImin + 1) * Math.Tan((-dWA + 90) * dPI / 180) + ShiftY)
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                Next
                For dImax = 0 To dY + l - dX1 - 1
                    intX1 = CInt(dY + l - dX1 + ShiftX - dImax)
                    intY1 = CInt(dX - dY1 + dImax * Math.Tan((dWA - 90) * dPI / 180) + ShiftY)
                    intX2 = CInt(dY + l - dX1 + ShiftX - dImax - 1)
                    intY2 = CInt(dX - dY1 + (dImax + 1) * Math.Tan((dWA - 90) * dPI / 180) + ShiftY)
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                Next
            End If

            'MSC
            If cbMSC.Checked = True Then
                dPstft.Width = 2
                dPstft.Color = cbMSC.BackColor
                ' The base is horizontal, so its perpendicular through the midpoint is a vertical
                ' line across the full panel height.
                dXC = 0.5 * dSC
                dX1 = dXC * dZ
                intX1 = CInt(dY + l + dX1 + ShiftX)
                intY1 = 0
                intX2 = CInt(dY + l + dX1 + ShiftX)
                intY2 = lblBG.Height
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'RI
            If cbRI.Checked = True Then
                dXC = dSC * Math.Sin(0.5 * dWB * dPI / 180) / Math.Sin(180 - 0.5 * (dWA + dWB) * dPI / 180)
                ' The ellipse is drawn as a circle in a square box with side 2 * dRI * dZ. The box
                ' top is dX minus that diameter, so the circle touches the base row.
                dYC = 2 * dRI
                dY1 = dYC * dZ
                intX2 = CInt(dY1)
                intY2 = CInt(dY1)
                intY1 = CInt(dX - dY1 + ShiftY)
                ' dRI / tan(dWA/2) is the distance from A to the point where the circle touches
                ' the base. Subtracting half the diameter turns that center x into the box's left
                ' edge.
                dXC = dRI / Math.Tan(0.5 * dWA * dPI / 180)
                dX1 = dXC * dZ
                intX1 = CInt(dY + l + dX1 - 0.5 * dY1 + ShiftX)
                dPstft.Width = 2
                dPstft.Color = txtRI.BackColor
                dGraphic.DrawEllipse(dPstft, intX1, intY1, intX2, intY2)
            End If

            'RU
            If cbRU.Checked = True Then
                ' dY2 is Integer, so the diameter is rounded before it is used as the box size.
                dYC = 2 * dRU
                dY2 = dYC * dZ
                intX2 = dY2
                intY2 = dY2
                dPstft.Width = 2
                dPstft.Color = txtRU.BackColor
                ' The center lies on the vertical through the middle of the base, sqrt(dRU² -
                ' (dSC/2)²) units away from it. cbShift picks the sign. Example: dRU 5 and dSC 8
                ' give 3 units.
                If cbShift.Checked = False Then
                    dYC = Math.Sqrt(dRU * dRU - 0.25 * dSC * dSC)
                Else
                    dYC = -Math.Sqrt(dRU * dRU - 0.25 * dSC * dSC)
                End If
                dY1 = dYC * dZ
                ' Top-left of the bounding box is the center minus the radius in both directions.
                intY1 = CInt(dX - dY1 - 0.5 * dY2 + ShiftY)
                dXC = dSC / 2
                dX1 = dXC * dZ
                intX1 = CInt(dY + l + dX1 - 0.5 * dY2 + ShiftX)
                dGraphic.DrawEllipse(dPstft, intX1, intY1, intX2, intY2)

            End If

            '----dreieck_zeichnen--Ende

            lblA.Left = CInt(dY + l + ShiftX - 20)
            ' Labels sit at fixed pixel offsets from their corners. A label closer than 9 pixels
            ' to the top or left edge, or placed beyond 19 pixels short of the right or bottom
            ' edge, is hidden. With lWidth 400, Left must stay within 9..381.
            lblA.Top = CInt(dX + ShiftY + 23)
            If lblA.Top < 9 Or lblA.Top > lHeight - 19 Or lblA.Left < 9 Or lblA.Left > lWidth - 19 Then
                lblA.Visible = False
            Else
                lblA.Visible = True
            End If
            lblC.Left = CInt(dY + ShiftX - 25)
            lblC.Top = CInt(dX + ShiftY - dC - 8)
            If lblC.Top < 9 Or lblC.Top > lHeight - 19 Or lblC.Left < 9 Or lblC.Left > lWidth - 19 Then
                lblC.Visible = False
            Else
                lblC.Visible = True
            End If
            lblB.Left = CInt(dY + ShiftX + l + dB - 8)
            lblB.Top = CInt(dX + ShiftY + 23)
            If lblB.Top < 9 Or lblB.Top > lHeight - 19 Or lblB.Left < 9 Or lblB.Left > lWidth - 19 Then
                lblB.Visible = False
            Else
                lblB.Visible = True
            End If
            ' Pen and Graphics are released only after the last drawing call of this layout.
            dPstft.Dispose()
            dGraphic.Dispose()

        End If
        ' Mirror layout with the obtuse or right corner at B: A is at dY, B at dY + dB, and C
        ' above and to the right at dY + dB + l.
        If dWA < 90 And dWB >= 90 Then 'für WB=90
            'Koordinaten berechnen
            dXC = dSA * Math.Cos((180 - dWB) * dPI / 180)
            dYC = Math.Sqrt(dSC * dSC - dHA * dHA)

            dA = dXC + dSC

            ' Same 6/8 fit as the first layout. The height term adds dYC, because the foot of that
            ' height hangs below the base.
            dmin = 6 * lWidth / (8 * (dXC + dSC))
            dmax = 6 * lHeight / (8 * (dHC + dYC))
            If dmin < dmax Then
                dZ = dmin
            Else
                dZ = dmax
            End If
            dZ = dZ * dZoom

            dC = dHC * dZ
            l = dXC * dZ
            ' m is the below-base extent in pixels and goes into the vertical placement.
            m = dYC * dZ
            dB = dSC * dZ

            dY = (lWidth - dB - l) / 2
            ' Example: lHeight 300, dC 120 and m 60 give 300 - 60 - 75 = 165 for the base row,
            ' which puts C at row 45.
            dX = lHeight - (lHeight - dC - m) / 2 - 0.25 * lHeight

            'Dreieck zeichnen----
            '---dreieck_zeichnen-- Beginn
            'SC
            dPstft.Width = 4
            dPstft.Color = txtSC.BackColor
            ' Side from A to B along the base row.
            intX1 = CInt(dY + ShiftX)
            intY1 = CInt(dX + ShiftY)
            intX2 = CInt(dY + dB + ShiftX)
            intY2 = CInt(dX + ShiftY)

            dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)

            'SA
            dPstft.Width = 4
            dPstft.Color = txtSA.BackColor
            ' Side from B up to C.
            intX1 = CInt(dY + dB + ShiftX)
            intY1 = CInt(dX + ShiftY)
            intX2 = CInt(dY + dB + l + ShiftX)
            intY2 = CInt(dX - dC + ShiftY)
            dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)

            'SB
            dPstft.Width = 4
            dPstft.Color = txtSB.BackColor
            intX1 = CInt(dY + ShiftX)
            intY1 = CInt(dX + ShiftY)
            intX2 = CInt(dY + dB + l + ShiftX)
            intY2 = CInt(dX - dC + ShiftY)
            dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)

            'HC
            If cbHC.Checked = True Then
                dPstft.Width = 1
                dPstft.Color = txtHC.BackColor
                ' The foot of this height lies right of B under C. A width-1 line extends the base
                ' to it, then a width-2 vertical line rises to C.
                intX1 = CInt(dY + dB + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + dB + l + ShiftX)
                intY2 = CInt(dX + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                dPstft.Width = 2
                dPstft.Color = txtHC.BackColor
                ' Vertical from the base to C, at C's x.
                intX2 = CInt(dY + dB + l + ShiftX)
                intX1 = CInt(dY + dB + l + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intY2 = CInt(dX - dC + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'HA
            If cbHA.Checked = True Then
                ' Uses the pixel length m along direction 180 - dWB below the base, so the width-1
                ' line continues side CB past B to the foot.
                dY1 = m * Math.Sin((180 - dWB) * dPI / 180)
                dX1 = m * Math.Cos((180 - dWB) * dPI / 180)
                intX1 = CInt(dY + dB + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + dB - dX1 + ShiftX)
                intY2 = CInt(dX + dY1 + ShiftY)
                dPstft.Width = 1
                dPstft.Color = txtHA.BackColor
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                ' Width-2 height from A to that foot.
                intX1 = CInt(dY + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + dB - dX1 + ShiftX)
                intY2 = CInt(dX + dY1 + ShiftY)
                dPstft.Width = 2
                dPstft.Color = txtHA.BackColor
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'HB
            If cbHB.Checked = True Then
                ' Starts at B, at angle 90 - dWA up and to the left, which is perpendicular to
                ' side AC, and runs for length dHB.
                dYC = dHB * Math.Sin((90 - dWA) * dPI / 180)
                dXC = dHB * Math.Cos((90 - dWA) * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                intX1 = CInt(dY + dB - dX1 + ShiftX)
                intY1 = CInt(dX - dY1 + ShiftY)
                intX2 = CInt(dY + dB + ShiftX)
                intY2 = CInt(dX + ShiftY)
                dPstft.Width = 2
                dPstft.Color = txtHB.BackColor
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'SHA
            If cbSHA.Checked = True Then
                ' Midpoint of side BC, measured from B at angle 180 - dWB up and to the right,
                ' then joined to A.
                dXC = 0.5 * dSA * Math.Cos((180 - dWB) * dPI / 180)
                dYC = 0.5 * dSA * Math.Sin((180 - dWB) * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                dPstft.Width = 2
                dPstft.Color = txtSHA.BackColor
                intX1 = CInt(dY + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + dB + dX1 + ShiftX)
                intY2 = CInt(dX - dY1 + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'SHB
            If cbSHB.Checked = True Then
                ' Midpoint of side AC, measured from A at angle dWA, then joined to B.
                dXC = 0.5 * dSB * Math.Cos(dWA * dPI / 180)
                dYC = 0.5 * dSB * Math.Sin(dWA * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                dPstft.Width = 2
                dPstft.Color = txtSHB.BackColor
                intX1 = CInt(dY + dX1 + ShiftX)
                intY1 = CInt(dX - dY1 + ShiftY)
                intX2 = CInt(dY + dB + ShiftX)
                intY2 = CInt(dX + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'SHC
            If cbSHC.Checked = True Then
                ' Joins the midpoint of the base to C.
                dXC = 0.5 * dSC
                dX1 = dXC * dZ
                dPstft.Width = 2
                dPstft.Color = txtSHC.BackColor
                intX1 = CInt(dY + dX1 + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + dB + l + ShiftX)
                intY2 = CInt(dX - dC + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'WHA
            If cbWHA.Checked = True Then
                ' In this layout the stored bisector length dWHA is laid out directly from A at
                ' the half angle dWA/2.
                dXC = dWHA * Math.Cos(0.5 * dWA * dPI / 180)
                dYC = dWHA * Math.Sin(0.5 * dWA * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                dPstft.Width = 2
                dPstft.Color = txtWHA.BackColor
                intX1 = CInt(dY + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + dX1 + ShiftX)
                intY2 = CInt(dX - dY1 + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'WHB
            If cbWHB.Checked = True Then
                ' Same as above for B: length dWHB, half angle dWB/2, going left from B.
                dXC = dWHB * Math.Cos(0.5 * dWB * dPI / 180)
                dYC = dWHB * Math.Sin(0.5 * dWB * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                dPstft.Width = 2
                dPstft.Color = txtWHB.BackColor
                intX1 = CInt(dY + dB - dX1 + ShiftX)
                intY1 = CInt(dX - dY1 + ShiftY)
                intX2 = CInt(dY + dB + ShiftX)
                intY2 = CInt(dX + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'WHC
            If cbWHC.Checked = True Then
                ' Horizontal distance between the foot of the bisector and the foot of the height,
                ' both on the base, by Pythagoras with the common height dHC. The foot is then
                ' placed that far left of C's x.
                dXC = Math.Sqrt(dWHC * dWHC - dHC * dHC)
                dX1 = dXC * dZ
                dPstft.Width = 2
                dPstft.Color = txtWHC.BackColor
                intX1 = CInt(dY + dB + l - dX1 + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + dB + l + ShiftX)
                intY2 = CInt(dX - dC + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'MSB
            If cbMSB.Checked = True Then
                dPstft.Width = 2
                dPstft.Color = cbMSB.BackColor
                ' Stepped line through the midpoint of AC with slope tan(90 - dWA). Both loops
                ' together trace one straight line across the panel.
                dXC = 0.5 * dSB * Math.Cos(dWA * dPI / 180)
                dX1 = dXC * dZ
                dYC = 0.5 * dSB * Math.Sin(dWA * dPI / 180)
                dY1 = dYC * dZ
                ' Counts how many 1-pixel steps fit to the panel's right edge.
                For dImin = 0 To lWidth - (dY + dB - dX1) - 1
                    intX1 = CInt(dY + dX1 + ShiftX + dImin)
                    intY1 = CInt(dX - dY1 + dImin * Math.Tan((90 - dWA) * dPI / 180) + ShiftY)
                    intX2 = CInt(dY + dX1 + ShiftX + dImin + 1)
                    intY2 = CInt(dX - dY1 + (dImin + 1) * Math.Tan((90 - dWA) * dPI / 180) + ShiftY)
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                Next
                For dImax = 0 To dY + dB - dX1 - 1
                    intX1 = CInt(dY + dX1 + ShiftX - dImax)
                    intY1 = CInt(dX - dY1 + dImax * Math.Tan((dWA - 90) * dPI / 180) + ShiftY)
                    intX2 = CInt(dY + dX1 + ShiftX - dImax - 1)
                    intY2 = CInt(dX - dY1 + (dImax + 1) * Math.Tan((dWA - 90) * dPI / 180) + ShiftY)
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)

                Next
            End If

            'MSA
            If cbMSA.Checked = True Then
                dPstft.Width = 2
                dPstft.Color = cbMSA.BackColor
                ' Perpendicular through side BC, stepped left and right from x = dY + dB.
                dXC = 0.5 * dSA * Math.Cos((180 - dWB) * dPI / 180)
                dX1 = dXC * dZ
                dYC = 0.5 * dSA / Math.Sin((180 - dWB) * dPI / 180)
                dY1 = dYC * dZ
                For dImin = 0 To lWidth - (dY + dB - dX1) - 1
                    intX1 = CInt(dY + dB + ShiftX + dImin)
                    intY1 = CInt(dX - dY1 + dImin * Math.Tan((dWB - 90) * dPI / 180) + ShiftY)
                    intX2 = CInt(dY + dB + ShiftX + dImin + 1)
                    intY2 = CInt(dX - dY1 + (dImin + 1) * Math.Tan((dWB - 90) * dPI / 180) + ShiftY)
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                Next
                ' Left-going half. Its slope tan(90 - dWB) with decreasing x keeps it on the same
                ' line as the right-going half.
                For dImax = 0 To dY + dB + dX1 - 1
                    intX1 = CInt(dY + dB + ShiftX - dImax)
                    intY1 = CInt(dX - dY1 + dImax * Math.Tan((90 - dWB) * dPI / 180) + ShiftY)
                    intX2 = CInt(dY + dB + ShiftX - dImax - 1)
                    intY2 = CInt(dX - dY1 + (dImax + 1) * Math.Tan((90 - dWB) * dPI / 180) + ShiftY)
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                Next
            End If

            'MSC
            If cbMSC.Checked = True Then
                dPstft.Width = 2
                dPstft.Color = cbMSC.BackColor
                ' Vertical through the middle of the base, full panel height.
                dXC = 0.5 * dSC
                dX1 = dXC * dZ
                intX1 = CInt(dY + dX1 + ShiftX)
                intY1 = 0
                intX2 = CInt(dY + dX1 + ShiftX)
                intY2 = lHeight
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'RI
            If cbRI.Checked = True Then
                ' Incircle box; same construction as the first layout.
                dYC = 2 * dRI
                dY1 = dYC * dZ
                intX2 = CInt(dY1)
                intY2 = CInt(dY1)
                intY1 = CInt(dX - dY1 + ShiftY)
                ' Here the touching point is measured from B: dRI / tan(dWB/2) to the left of B.
                dXC = dRI / Math.Tan(0.5 * dWB * dPI / 180)
                dX1 = dXC * dZ
                intX1 = CInt(dY + dB - dX1 - 0.5 * dY1 + ShiftX)
                dPstft.Width = 2
                dPstft.Color = txtRI.BackColor
                dGraphic.DrawEllipse(dPstft, intX1, intY1, intX2, intY2)
            End If

            'RU
            If cbRU.Checked = True Then
                ' Circumcircle; same construction, with the center placed half of dSC left of B.
                dYC = 2 * dRU
                dY2 = dYC * dZ
                intX2 = dY2
                intY2 = dY2
                dPstft.Width = 2
                dPstft.Color = txtRU.BackColor
                If cbShift.Checked = False Then
                    dYC = Math.Sqrt(dRU * dRU - 0.25 * dSC * dSC)
                Else
                    dYC = -Math.Sqrt(dRU * dRU - 0.25 * dSC * dSC)
                End If
                dY1 = dYC * dZ
                intY1 = CInt(dX - dY1 - 0.5 * dY2 + ShiftY)
                dXC = dSC / 2
                dX1 = dXC * dZ
                ' Center x is B's x minus half the base, then minus the radius for the box's left
                ' edge.
                intX1 = CInt(dY + dB - dX1 - 0.5 * dY2 + ShiftX)
                dGraphic.DrawEllipse(dPstft, intX1, intY1, intX2, intY2)

            End If

            '----dreieck_zeichnen--Ende

            lblA.Left = CInt(dY + ShiftX - 11)
            lblA.Top = CInt(dX + ShiftY + 23)
            If lblA.Top < 9 Or lblA.Top > lHeight - 19 Or lblA.Left < 9 Or lblA.Left > lWidth - 19 Then
                lblA.Visible = False
            Else
                lblA.Visible = True
            End If
            lblB.Left = CInt(dY + dB + ShiftX - 8)
            lblB.Top = CInt(dX + ShiftY + 23)
            If lblB.Top < 9 Or lblB.Top > lHeight - 19 Or lblB.Left < 9 Or lblB.Left > lWidth - 19 Then
                lblB.Visible = False
            Else
                lblB.Visible = True
            End If
            ' lblC sits above C, so it is offset upward by 16 pixels.
            lblC.Left = CInt(dY + dB + l + ShiftX - 10)
            lblC.Top = CInt(dX - dC + ShiftY - 16)
            If lblC.Top < 9 Or lblC.Top > lHeight - 19 Or lblC.Left < 9 Or lblC.Left > lWidth - 19 Then
                lblC.Visible = False
            Else
                lblC.Visible = True
            End If
            dPstft.Dispose()
            dGraphic.Dispose()
        End If
        ' Acute layout: both base angles are below 90 and C sits above the base, between A and B.
        If dWA < 90 And dWB < 90 Then 'Dreieck zeichnen
            dA = dSC
            ' Only the base width and the height need to fit here, each at 5/8 of the panel.
            ' Example: lWidth 400 and dSC 8 give 31.25; lHeight 300 and dHC 5 give 37.5; so dZ =
            ' 31.25.
            dmin = 5 * lWidth / (8 * dSC)
            dmax = 5 * lHeight / (8 * dHC)

            ' On a tie this takes the width-based value. Either choice gives the same scale.
            If dmin <= dmax Then
                dZ = dmin
            Else
                dZ = dmax
            End If

            dZ = dZ * dZoom

            dC = dHC * dZ
            dB = dSC * dZ

            ' Centers the base horizontally.
            dY = (lWidth - dB) / 2
            ' Centers the height vertically. Example: lHeight 300 and dC 120 give a base row of
            ' 210 and an apex row of 90.
            dX = lHeight - (lHeight - dC) / 2

            '------------dreieck_zeichnen------------------
            'Dreieck zeichnen----
            'SC
            dPstft.Width = 4
            dPstft.Color = txtSC.BackColor
            intX1 = CInt(dY + ShiftX)
            intY1 = CInt(dX + ShiftY)
            intX2 = CInt(dY + dB + ShiftX)
            intY2 = CInt(dX + ShiftY)

            dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)

            'SA
            dPstft.Width = 4
            dPstft.Color = txtSA.BackColor
            ' dX1 becomes C's x offset from A, dSB * cos(dWA). SB and HC below reuse it, so this
            ' block must run before them and nothing may overwrite dX1 in between.
            dXC = dSB * Math.Cos(dWA * dPI / 180)
            dX1 = dXC * dZ
            intX1 = CInt(dY + dB + ShiftX)
            intY1 = CInt(dX + ShiftY)
            intX2 = CInt(dY + dX1 + ShiftX)
            intY2 = CInt(dX - dC + ShiftY)
            dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)

            'SB
            dPstft.Width = 4
            dPstft.Color = txtSB.BackColor
            ' Side from A to C, using the dX1 left by the SA step.
            intX1 = CInt(dY + ShiftX)
            intY1 = CInt(dX + ShiftY)
            intX2 = CInt(dY + dX1 + ShiftX)
            intY2 = CInt(dX - dC + ShiftY)
            dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)

            'HC
            If cbHC.Checked = True Then
                ' Vertical from the base to C at the same x, again using dX1 from the SA step.
                dPstft.Width = 2
                dPstft.Color = txtHC.BackColor
                intX1 = CInt(dY + dX1 + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + dX1 + ShiftX)
                intY2 = CInt(dX - dC + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'HA
            If cbHA.Checked = True Then
                ' Height from A at angle 90 - dWB, perpendicular to side BC.
                dYC = dHA * Math.Sin((90 - dWB) * dPI / 180)
                dXC = dHA * Math.Cos((90 - dWB) * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                intX1 = CInt(dY + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + dX1 + ShiftX)
                intY2 = CInt(dX - dY1 + ShiftY)
                dPstft.Width = 2
                dPstft.Color = txtHA.BackColor
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                ' When the angle at C is over 90, the foot lies on side BC extended beyond C. A
                ' width-1 line then joins the foot to C.
                If dWC > 90 Then
                    intX1 = intX2
                    intY1 = intY2
                    ' C's x recomputed as sqrt(dSB² - dHC²) from A, which equals dSB * cos(dWA)
                    ' while dWA is below 90.
                    intX2 = CInt(dY + Math.Sqrt(dSB * dSB - dHC * dHC) * dZ + ShiftX)
                    intY2 = CInt(dX - dC + ShiftY)
                    dPstft.Width = 1
                    dPstft.Color = txtHA.BackColor
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                End If

            End If

            'HB
            If cbHB.Checked = True Then
                ' Height from B at angle 90 - dWA, perpendicular to side AC, drawn from its foot
                ' to B.
                dYC = dHB * Math.Sin((90 - dWA) * dPI / 180)
                dXC = dHB * Math.Cos((90 - dWA) * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                intX1 = CInt(dY + dB - dX1 + ShiftX)
                intY1 = CInt(dX - dY1 + ShiftY)
                intX2 = CInt(dY + dB + ShiftX)
                intY2 = CInt(dX + ShiftY)
                dPstft.Width = 2
                dPstft.Color = txtHB.BackColor
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                ' Same extension as for HA: from the foot of this height to C, when dWC is over
                ' 90.
                If dWC > 90 Then
                    intX1 = intX1
                    intY1 = intY1
                    intX2 = CInt(dY + Math.Sqrt(dSB * dSB - dHC * dHC) * dZ + ShiftX)
                    intY2 = CInt(dX - dC + ShiftY)
                    dPstft.Width = 1
                    dPstft.Color = txtHB.BackColor
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                End If

            End If

            'SHA
            If cbSHA.Checked = True Then
                ' Midpoint of side BC, measured back from B at angle dWB, then joined to A.
                dXC = 0.5 * dSA * Math.Cos(dWB * dPI / 180)
                dYC = 0.5 * dSA * Math.Sin(dWB * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                dPstft.Width = 2
                dPstft.Color = txtSHA.BackColor
                intX1 = CInt(dY + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + dB - dX1 + ShiftX)
                intY2 = CInt(dX - dY1 + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'SHB
            If cbSHB.Checked = True Then
                ' Midpoint of side AC, measured from A at angle dWA, then joined to B.
                dXC = 0.5 * dSB * Math.Cos(dWA * dPI / 180)
                dYC = 0.5 * dSB * Math.Sin(dWA * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                dPstft.Width = 2
                dPstft.Color = txtSHB.BackColor
                intX1 = CInt(dY + dX1 + ShiftX)
                intY1 = CInt(dX - dY1 + ShiftY)
                intX2 = CInt(dY + dB + ShiftX)
                intY2 = CInt(dX + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'SHC
            If cbSHC.Checked = True Then
                ' The start at the base midpoint is fixed first, because dX1 is then reused for
                ' C's x.
                dXC = 0.5 * dSC
                dX1 = dXC * dZ
                intX1 = CInt(dY + dX1 + ShiftX)
                intY1 = CInt(dX + ShiftY)
                ' Recomputed here because dX1 from the SA step may have been overwritten by the
                ' blocks above.
                dXC = Math.Sqrt(dSB * dSB - dHC * dHC)
                dX1 = dXC * dZ
                intX2 = CInt(dY + dX1 + ShiftX)
                intY2 = CInt(dX - dC + ShiftY)
                dPstft.Width = 2
                dPstft.Color = txtSHC.BackColor
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'WHA
            If cbWHA.Checked = True Then
                ' Bisector length dWHA laid out from A at the half angle dWA/2.
                dXC = dWHA * Math.Cos(0.5 * dWA * dPI / 180)
                dYC = dWHA * Math.Sin(0.5 * dWA * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                dPstft.Width = 2
                dPstft.Color = txtWHA.BackColor
                intX1 = CInt(dY + ShiftX)
                intY1 = CInt(dX + ShiftY)
                intX2 = CInt(dY + dX1 + ShiftX)
                intY2 = CInt(dX - dY1 + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'WHB
            If cbWHB.Checked = True Then
                ' Bisector length dWHB laid out leftward from B at the half angle dWB/2.
                dXC = dWHB * Math.Cos(0.5 * dWB * dPI / 180)
                dYC = dWHB * Math.Sin(0.5 * dWB * dPI / 180)
                dX1 = dXC * dZ
                dY1 = dYC * dZ
                dPstft.Width = 2
                dPstft.Color = txtWHB.BackColor
                intX1 = CInt(dY + dB - dX1 + ShiftX)
                intY1 = CInt(dX - dY1 + ShiftY)
                intX2 = CInt(dY + dB + ShiftX)
                intY2 = CInt(dX + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'WHC
            If cbWHC.Checked = True Then
                ' Law of sines in triangle A, C, foot: the distance from A to the foot is dWHC *
                ' sin(dWC/2) / sin(dWA).
                dXC = Math.Sin(0.5 * dWC * dPI / 180) * dWHC / Math.Sin(dWA * dPI / 180)
                dX1 = dXC * dZ
                dPstft.Width = 2
                dPstft.Color = txtWHC.BackColor
                intX1 = CInt(dY + dX1 + ShiftX)
                intY1 = CInt(dX + ShiftY)
                ' The other end is C, found again from dSB and dHC as in the SHC block.
                dXC = Math.Sqrt(dSB * dSB - dHC * dHC)
                dX1 = dXC * dZ
                intX2 = CInt(dY + dX1 + ShiftX)
                intY2 = CInt(dX - dC + ShiftY)
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'MSA
            If cbMSA.Checked = True Then
                dPstft.Width = 2
                dPstft.Color = cbMSA.BackColor
                ' Stepped perpendicular through the midpoint of BC. l is 0 in this layout, so dY +
                ' l + dB is B's x.
                dXC = 0.5 * dSA * Math.Cos(dWB * dPI / 180)
                dX1 = dXC * dZ
                dYC = 0.5 * dSA * Math.Sin(dWB * dPI / 180)
                dY1 = dYC * dZ
                ' Right-going half, up to the panel edge.
                For dImin = 0 To lblBG.Width - (dY + l + dB - dX1) - 1
                    intX1 = CInt(dY + l + dB - dX1 + ShiftX + dImin)
                    intY1 = CInt(dX - dY1 + dImin * Math.Tan((dWB - 90) * dPI / 180) + ShiftY)
                    intX2 = CInt(dY + l + dB - dX1 + ShiftX + dImin + 1)
                    intY2 = CInt(dX - dY1 + (dImin + 1) * Math.Tan((dWB - 90) * dPI / 180) + ShiftY)
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                Next
                For dImax = 0 To dY + l + dB - dX1 - 1
                    intX1 = CInt(dY + l + dB - dX1 + ShiftX - dImax)
                    intY1 = CInt(dX - dY1 + dImax * Math.Tan((90 - dWB) * dPI / 180) + ShiftY)
                    intX2 = CInt(dY + l + dB - dX1 + ShiftX - dImax - 1)
                    intY2 = CInt(dX - dY1 + (dImax + 1) * Math.Tan((90 - dWB) * dPI / 180) + ShiftY)
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                Next
            End If

            'MSB
            If cbMSB.Checked = True Then
                dPstft.Width = 2
                dPstft.Color = cbMSB.BackColor
                ' Perpendicular to side AC, built with the same two-loop scheme.
                dXC = 0.5 * dSB * Math.Cos((180 - dWA) * dPI / 180)
                dX1 = dXC * dZ
                dYC = 0.5 * dSB * Math.Sin((180 - dWA) * dPI / 180)
                dY1 = dYC * dZ
                For dImin = 0 To lblBG.Width - (dY + l - dX1) - 1
                    intX1 = CInt(dY + l - dX1 + dImin + ShiftX)
                    intY1 = CInt(dX - dY1 + dImin * Math.Tan((-dWA + 90) * dPI / 180) + ShiftY)
                    intX2 = CInt(dY + l - dX1 + dImin + 1 + ShiftX)
                    intY2 = CInt(dX - dY1 + (dImin + 1) * Math.Tan((-dWA + 90) * dPI / 180) + ShiftY)
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                Next
                For dImax = 0 To dY + l - dX1 - 1
                    intX1 = CInt(dY + l - dX1 - dImax + ShiftX)
                    intY1 = CInt(dX - dY1 + dImax * Math.Tan((dWA - 90) * dPI / 180) + ShiftY)
                    intX2 = CInt(dY + l - dX1 - dImax - 1 + ShiftX)
                    intY2 = CInt(dX - dY1 + (dImax + 1) * Math.Tan((dWA - 90) * dPI / 180) + ShiftY)
                    dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
                Next
            End If

            'MSC
            If cbMSC.Checked = True Then
                dPstft.Width = 2
                dPstft.Color = cbMSC.BackColor
                ' Vertical through the middle of the base, full panel height.
                dXC = 0.5 * dSC
                dX1 = dXC * dZ
                intX1 = CInt(dY + dX1 + ShiftX)
                intY1 = 0
                intX2 = CInt(dY + dX1 + ShiftX)
                intY2 = lHeight
                dGraphic.DrawLine(dPstft, intX1, intY1, intX2, intY2)
            End If

            'RI
            If cbRI.Checked = True Then
                ' Incircle touching the base row. Its center is dRI / tan(dWB/2) left of B.
                dYC = 2 * dRI
                dY1 = dYC * dZ
                intX2 = CInt(dY1)
                intY2 = CInt(dY1)
                intY1 = CInt(dX - dY1 + ShiftY)
                ' Distance from B to the point where the circle touches the base.
                dXC = dRI / Math.Tan(0.5 * dWB * dPI / 180)
                dX1 = dXC * dZ
                intX1 = CInt(dY + dB - dX1 - 0.5 * dY1 + ShiftX)
                dPstft.Width = 2
                dPstft.Color = txtRI.BackColor
                dGraphic.DrawEllipse(dPstft, intX1, intY1, intX2, intY2)

            End If

            'RU
            If cbRU.Checked = True Then
                ' Circumcircle, centered half the base left of B, with cbShift picking the side of
                ' the base.
                dYC = 2 * dRU
                dY2 = dYC * dZ
                intX2 = dY2
                intY2 = dY2
                dPstft.Width = 2
                dPstft.Color = txtRU.BackColor
                If cbShift.Checked = False Then
                    dYC = Math.Sqrt(dRU * dRU - 0.25 * dSC * dSC)
                Else
                    dYC = -Math.Sqrt(dRU * dRU - 0.25 * dSC * dSC)
                End If
                dY1 = dYC * dZ
                intY1 = CInt(dX - dY1 - 0.5 * dY2 + ShiftY)
                dXC = dSC / 2
                dX1 = dXC * dZ
                ' Left edge of the square box is the center x minus the radius.
                intX1 = CInt(dY + dB - dX1 - 0.5 * dY2 + ShiftX)
                dGraphic.DrawEllipse(dPstft, intX1, intY1, intX2, intY2)

            End If

            '------------dreieck_zeichnen------------------

            lblA.Left = CInt(dY + ShiftX - 11)
            lblA.Top = CInt(dX + ShiftY + 23)
            If lblA.Top < 9 Or lblA.Top > lHeight - 19 Or lblA.Left < 9 Or lblA.Left > lWidth - 19 Then
                lblA.Visible = False
            Else
                lblA.Visible = True
            End If
            lblB.Left = CInt(dY + dB + ShiftX - 8)
            lblB.Top = CInt(dX + ShiftY + 23)
            If lblB.Top < 9 Or lblB.Top > lHeight - 19 Or lblB.Left < 9 Or lblB.Left > lWidth - 19 Then
                lblB.Visible = False
            Else
                lblB.Visible = True
            End If
            ' C's x is recomputed because the element blocks above reuse dX1 for their own points.
            dXC = dSB * Math.Cos(dWA * dPI / 180)
            dX1 = dXC * dZ
            lblC.Left = CInt(dY + dX1 + ShiftX - 10)
            lblC.Top = CInt(dX - dC + ShiftY - 16)
            If lblC.Top < 9 Or lblC.Top > lHeight - 19 Or lblC.Left < 9 Or lblC.Left > lWidth - 19 Then
                lblC.Visible = False
            Else
                lblC.Visible = True
            End If
            ' Releases the pen and graphics once this layout has finished drawing.
            dPstft.Dispose()
            dGraphic.Dispose()
        End If
        ' Normal exit, which skips the handler below.
        Exit Sub
Fehler:
        ' Labels are hidden because their positions may belong to a partly drawn figure.
        lblA.Visible = False
        lblB.Visible = False
        lblC.Visible = False
        ' Reports the failure in a modal box with OK only. The returned button value goes into x.
        x = MsgBox("Es ist ein Fehler beim Zeichnen aufgetreten.", vbOKOnly + vbCritical, "Dreieck zeichnen")
        ' Either object may not exist yet, depending on where the error happened, so each is
        ' checked before Dispose.
        If dPstft IsNot Nothing Then dPstft.Dispose()
        If dGraphic IsNot Nothing Then dGraphic.Dispose()
        Exit Sub
    End Sub
End Class
