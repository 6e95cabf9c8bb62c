' Handles the axis-range, grid-step and zoom controls for a 430-pixel plotting area on lblBG. It
' filters typed keys and completes partial decimal input, then redraws after each change by
' calling btHilfslinien_Click twice. The shared flags bolRefresh, bolZoom and bolReset decide when
' those redraws are skipped. XYEin turns the ranges and steps into pixel spacings and draws grid
' lines outward from the pixel origin X0/Y0, while XYAus refreshes the form and then calls
' Gitterkreuz. Mouse clicks on the area are mapped back to coordinates shown in lblPo, and btAlleZ
' re-plots every filled function slot. Reset writes default ranges with per-field redraws
' suppressed, then redraws once and re-plots.
Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws grid lines in lblFHA's background colour. It runs only while btHilfslinien does not
    ''' read "Hilfslinien EIN" and all six fields hold values. Lines drawn through CreateGraphics
    ''' are not kept by the control, so any Refresh of the form erases them.
    ''' </summary>
    Private Sub XYEin()
        Dim grG As Graphics = lblBG.CreateGraphics()
        Dim lngCount, lngX, lngY As Long
        Dim dblIX2, dblIY2, dblIX1, dblIY1 As Double
        Dim sngAX, sngAY As Double
        Dim dblXA, dblYA As Double
        Dim myPen As New Pen(Color.Black)

        myPen.Width = 1
        myPen.Color = lblFHA.BackColor
        ' Any failed text-to-number conversion jumps to the end of the method, leaving the lines
        ' drawn so far in place.
        On Error GoTo err_Refresh
        If btHilfslinien.Text = "Hilfslinien EIN" Then Exit Sub
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
        ' A bound holding only a minus sign cannot be converted yet, so drawing waits for the next
        ' character.
        If txtIX1.Text = "-" Or txtIX2.Text = "-" Or txtIY1.Text = "-" Or txtIY2.Text = "-" Then Exit Sub
        If txtXA.Text = "" Then Exit Sub
        If txtYA.Text = "" Then Exit Sub
        dblIX1 = txtIX1.Text
        dblIX2 = txtIX2.Text
        dblIY1 = txtIY1.Text
        dblIY2 = txtIY2.Text
        ' Named multiples of Pi let trigonometric plots get grid lines at Pi steps. Any other text
        ' is converted as a number using the current culture's number format.
        Select Case txtXA.Text
            Case "Pi"
                dblXA = PI
            Case "Pi/2"
                dblXA = PI / 2
            Case "Pi/3"
                dblXA = PI / 3
            Case "Pi/4"
                dblXA = PI / 4
            Case "Pi/6"
                dblXA = PI / 6
            Case "2Pi"
                dblXA = 2 * PI
            Case Else
                dblXA = txtXA.Text
        End Select
        Select Case txtYA.Text
            Case "Pi"
                dblYA = PI
            Case "Pi/2"
                dblYA = PI / 2
            Case "Pi/3"
                dblYA = PI / 3
            Case "Pi/4"
                dblYA = PI / 4
            Case "Pi/6"
                dblYA = PI / 6
            Case "2Pi"
                dblYA = 2 * PI
            Case Else
                dblYA = txtYA.Text
        End Select

        ' Pixel spacing is 430 pixels divided by the axis range, times the step. For example, -10
        ' to 10 with step 1 gives 430/20*1 = 21.5 pixels, and -2Pi to 2Pi with "Pi/2" gives
        ' 430/(4Pi)*(Pi/2) = 53.75 pixels.
        sngAX = 430 / (dblIX2 - dblIX1) * dblXA
        sngAY = 430 / (dblIY2 - dblIY1) * dblYA
        ' A step of 0 or a reversed range gives no positive pixel spacing, and the loops below would
        ' then never end.
        If sngAX <= 0 Or sngAY <= 0 Then Exit Sub

        ' Walks left from the origin column, rounding each position to a whole pixel when it is
        ' stored in the Long. Columns at 430 or beyond are skipped without stopping, so an origin
        ' right of the area still reaches it. The walk ends once a column is 0 or less.
        lngCount = 1
        Do
            lngX = X0 - lngCount * sngAX
            If lngX > 0 Then
                If lngX < 430 Then
                    grG.DrawLine(myPen, lngX, 0, lngX, 430)
                End If
            Else
                Exit Do
            End If
            lngCount = lngCount + 1
        Loop
        ' Walks right from the origin; columns at 0 or less are skipped so an origin left of the
        ' area still reaches it, and the walk ends at 430.
        lngCount = 1
        Do
            lngX = X0 + lngCount * sngAX
            If lngX > 0 Then
                If lngX < 430 Then
                    grG.DrawLine(myPen, lngX, 0, lngX, 430)
                Else
                    Exit Do
                End If
            End If
            lngCount = lngCount + 1
        Loop

        ' Horizontal lines use the same scheme, stepping upward from Y0 and then downward; the
        ' final walk leaves the whole method.
        lngCount = 1
        Do
            lngY = Y0 - lngCount * sngAY
            If lngY > 0 Then
                If lngY < 430 Then
                    grG.DrawLine(myPen, 0, lngY, 430, lngY)
                End If
            Else
                Exit Do
            End If
            lngCount = lngCount + 1
        Loop
        lngCount = 1
        Do
            lngY = Y0 + lngCount * sngAY
            If lngY > 0 Then
                If lngY < 430 Then
                    grG.DrawLine(myPen, 0, lngY, 430, lngY)
                Else
                    Exit Sub
                End If
            End If
            lngCount = lngCount + 1
        Loop

err_Refresh:
    End Sub
    ''' <summary>
    ''' Refresh repaints the form, which wipes everything drawn through CreateGraphics, before
    ''' Gitterkreuz is called.
    ''' </summary>
    Private Sub XYAus()
        Me.Refresh()
        Gitterkreuz()

    End Sub
    ''' <summary>
    ''' bolRefresh blocks re-entry while a redraw runs, and bolZoom = 1 skips redraws while zooming
    ''' rewrites the fields. Calling btHilfslinien_Click twice is the redraw path used throughout
    ''' this file.
    ''' </summary>
    Private Sub txtIX1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtIX1.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False

    End Sub

    Private Sub txtIX2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtIX2.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False

    End Sub

    Private Sub txtIY1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtIY1.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False

    End Sub

    Private Sub txtIY2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtIY2.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False

    End Sub

    ''' <summary>
    ''' Minus is blocked so the X step cannot become negative. Backspace (code 8) passes unchanged,
    ''' and every other key is replaced by what InputZahlenUndKomma returns for the current text.
    ''' </summary>
    Private Sub txtXA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtXA.KeyPress
        Dim intChar As Integer

        If CStr(e.KeyChar) = "-" Then
            e.KeyChar = ""
        Else
            intChar = Asc(e.KeyChar)
            If intChar = 8 Then Exit Sub
            intChar = InputZahlenUndKomma(intChar, txtXA.Text)
            e.KeyChar = Chr(intChar)
        End If

    End Sub

    Private Sub txtYA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtYA.KeyPress
        Dim intChar As Integer

        ' Unlike the X step, keys here pass unfiltered while bolRefresh is set.
        If bolRefresh = True Then Exit Sub
        If CStr(e.KeyChar) = "-" Then
            e.KeyChar = ""
        Else
            intChar = Asc(e.KeyChar)
            If intChar = 8 Then Exit Sub
            intChar = InputZahlenUndKomma(intChar, txtYA.Text)
            e.KeyChar = Chr(intChar)
        End If

    End Sub

    Private Sub txtXA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtXA.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False

    End Sub

    Private Sub txtYA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtYA.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False

    End Sub
    ''' <summary>
    ''' Range bounds may be negative, so minus is not blocked here; backspace passes and the other
    ''' keys go through InputZahlenUndKomma.
    ''' </summary>
    Private Sub txtIX1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIX1.KeyPress
        Dim intChar As Integer

        intChar = Asc(e.KeyChar)
        If intChar = 8 Then Exit Sub
        intChar = InputZahlenUndKomma(intChar, txtIX1.Text)
        e.KeyChar = Chr(intChar)

    End Sub
    ''' <summary>
    ''' A lone comma becomes "0," and "-," becomes "-0,". Setting Text raises TextChanged again, and
    ''' that second pass reaches the Else branch. The redraw needs all four bounds filled, and
    ''' bolReset suppresses it while btReset fills them one after another.
    ''' </summary>
    Private Sub txtIX1_TextChanged(sender As Object, e As EventArgs) Handles txtIX1.TextChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If bolReset = True Then Exit Sub
        If txtIX1.Text = "," Then
            txtIX1.Text = "0,"
        ElseIf txtIX1.Text = "-," Then
            txtIX1.Text = "-0,"
        Else
            If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
            bolRefresh = True
            btHilfslinien_Click(sender, e)
            btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If

    End Sub
    Private Sub txtIX2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIX2.KeyPress
        Dim intChar As Integer

        intChar = Asc(e.KeyChar)
        If intChar = 8 Then Exit Sub
        intChar = InputZahlenUndKomma(intChar, txtIX2.Text)
        e.KeyChar = Chr(intChar)

    End Sub
    Private Sub txtIX2_TextChanged(sender As Object, e As EventArgs) Handles txtIX2.TextChanged
        If bolRefresh = True Then Exit Sub
        If bolReset = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If txtIX2.Text = "," Then
            txtIX2.Text = "0,"
        ElseIf txtIX2.Text = "-," Then
            txtIX2.Text = "-0,"
        Else
            If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
            btHilfslinien_Click(sender, e)
            btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If

    End Sub

    Private Sub txtIY1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIY1.KeyPress
        Dim intChar As Integer

        intChar = Asc(e.KeyChar)
        If intChar = 8 Then Exit Sub
        intChar = InputZahlenUndKomma(intChar, txtIY1.Text)
        e.KeyChar = Chr(intChar)

    End Sub
    Private Sub txtIY1_TextChanged(sender As Object, e As EventArgs) Handles txtIY1.TextChanged
        If bolRefresh = True Then Exit Sub
        If bolReset = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If txtIY1.Text = "," Then
            txtIY1.Text = "0,"
        ElseIf txtIY1.Text = "-," Then
            txtIY1.Text = "-0,"
        Else
            If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
            btHilfslinien_Click(sender, e)
            btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If

    End Sub
    Private Sub txtIY2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIY2.KeyPress
        Dim intChar As Integer

        intChar = Asc(e.KeyChar)
        If intChar = 8 Then Exit Sub
        intChar = InputZahlenUndKomma(intChar, txtIY2.Text)
        e.KeyChar = Chr(intChar)

    End Sub
    Private Sub txtIY2_TextChanged(sender As Object, e As EventArgs) Handles txtIY2.TextChanged
        If bolReset = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If txtIY2.Text = "," Then
            txtIY2.Text = "0,"
        ElseIf txtIY2.Text = "-," Then
            txtIY2.Text = "-0,"
        Else
            If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub
            btHilfslinien_Click(sender, e)
            btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If

    End Sub

    ''' <summary>
    ''' Writes the defaults -10 to 10 on both axes with step 1. bolReset stops the bounds'
    ''' TextChanged handlers from redrawing after each field, and one redraw follows. The zoom label
    ''' then returns to "1", and the filled function slots are re-plotted after bolReset is cleared.
    ''' </summary>
    Private Sub btReset_Click(sender As Object, e As EventArgs) Handles btReset.Click
        bolReset = True
        txtIX1.Text = "-10"
        txtIX2.Text = "10"
        txtIY1.Text = "-10"
        txtIY2.Text = "10"
        txtXA.Text = "1"
        txtYA.Text = "1"

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        lblZoom.Text = "1"
        bolReset = False
        btAlleZ_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Redraws and clears the coordinate readout of the last click.
    ''' </summary>
    Private Sub btCFkt_Click(sender As Object, e As EventArgs) Handles btCFkt.Click
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        lblPo.Text = ""

    End Sub

    Private Sub lblBG_MouseDown(sender As Object, e As MouseEventArgs) Handles lblBG.MouseDown
        On Error GoTo err_MouseClickPoint
        Dim dblX, dblY As Double
        Dim dblPosX, dblPosY As Double
        Dim dblIX1, dblIX2, dblIY1, dblIY2 As Double
        Dim dblAx, dblAY As Double
        Dim intNachkommastellen As Integer

        dblPosY = e.Y
        dblPosX = e.X

        dblIX1 = txtIX1.Text
        dblIX2 = txtIX2.Text
        dblIY1 = txtIY1.Text
        dblIY2 = txtIY2.Text
        dblAx = dblIX2 - dblIX1
        dblAY = dblIY2 - dblIY1
        Dim X0 = dblIX1 + (dblIX2 - dblIX1) / 2
        Dim Y0 = dblIY1 + (dblIY2 - dblIY1) / 2
        ' x grows rightward from IX1, while y is measured down from IY2 because pixel rows
        ' increase downward; both are rounded to 8 places. For -10 to 10 on both axes, a click at
        ' (215, 43) gives x = 20*215/430 - 10 = 0 and y = 10 - 20*43/430 = 8.
        dblX = Math.Round(((dblAx * dblPosX) / 430) + dblIX1, 8)

        dblY = Math.Round(dblIY2 - ((dblAY * dblPosY) / 430), 8)

        ' The number of decimal places shown grows with zoom as log10(zoom)+1, rounded to an
        ' Integer, so zoom 1 gives 1 and zoom 100 gives 3. Zoom text that is not a number, or a
        ' zoom of 0 or below, fails the conversion. A zoom of 0.01 gives -1, which Math.Round
        ' rejects. Each of these cases ends in the handler with lblPo unchanged.
        intNachkommastellen = Math.Log(CType(lblZoom.Text, Double)) / Math.Log(10) + 1

        lblPo.Text = "Po1( " & CStr(Math.Round(dblX, intNachkommastellen)) & " ; " & CStr(Math.Round(dblY, intNachkommastellen)) & " )"

        Exit Sub

err_MouseClickPoint:

        Exit Sub

    End Sub

    ''' <summary>
    ''' Re-plots slots 1 to 4 in order, each only when both its x and y text fields are non-empty.
    ''' And evaluates both comparisons, which has no side effects here.
    ''' </summary>
    Private Sub btAlleZ_Click(sender As Object, e As EventArgs) Handles btAlleZ.Click
        Dim blZeichne As Boolean

        blZeichne = (txtFkt1xp.Text <> "") And (txtFkt1yp.Text <> "")
        If blZeichne = True Then btFKT1p_Click(sender, e)
        blZeichne = (txtFkt2xp.Text <> "") And (txtFkt2yp.Text <> "")
        If blZeichne = True Then btFKT2p_Click(sender, e)
        blZeichne = (txtFkt3xp.Text <> "") And (txtFkt3yp.Text <> "")
        If blZeichne = True Then btFKT3p_Click(sender, e)
        blZeichne = (txtFkt4xp.Text <> "") And (txtFkt4yp.Text <> "")
        If blZeichne = True Then btFKT4p_Click(sender, e)
    End Sub
End Class
