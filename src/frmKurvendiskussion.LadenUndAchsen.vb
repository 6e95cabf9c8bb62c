' Draws the coordinate axes and an optional grid of unit lines straight onto the label lblBG,
' whose 430 by 430 pixel area maps the ranges typed into txtIX1/txtIX2 (x) and txtIY1/txtIY2 (y).
' Nearly every event ends in two calls to btHilfslinien_Click. Because that handler toggles its
' button text, the pair restores the text and simply repaints the current state. Gitterkreuz must
' run before XYEin, because it sets the shared pixel positions X0 and Y0 that the grid loops step
' out from. The flags bolRefresh, bolZoom and bolReset are read here to skip repaints while
' another change is under way.
Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws once during Load, then starts Timer1. Its first tick draws again and stops the timer,
    ''' so the picture is repainted once more from the message loop.
    ''' </summary>
    Private Sub frmKurvendiskussion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Timer1_Tick(sender, e)
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Runs once per enable because it switches Timer1 off at the end. The paired toggle calls
    ''' repaint in whatever grid state the button currently holds.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Gitterkreuz()
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' The dialog opens preset to the current background, so cancelling leaves the colour as it
    ''' was. Both background labels get the chosen colour, and the toggle pair repaints axes and
    ''' grid over it.
    ''' </summary>
    Private Sub btColBack_Click(sender As System.Object, e As System.EventArgs) Handles cbBackC.Click
        ColorDialog.Color = lblBG.BackColor
        ColorDialog.ShowDialog()
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same steps as btColBack_Click, reached by clicking the colour sample itself.
    ''' </summary>
    Private Sub lblColBack_Click(sender As System.Object, e As System.EventArgs) Handles lblHGF.Click
        ColorDialog.Color = lblBG.BackColor
        ColorDialog.ShowDialog()
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Changes the colour used for axes and grid lines, which Gitterkreuz and XYEin read from
    ''' lblFHA.BackColor on every draw, then repaints through the toggle pair.
    ''' </summary>
    Private Sub cbAHC_Click(sender As System.Object, e As System.EventArgs) Handles cbAHC.Click
        ColorDialog.Color = lblFHA.BackColor
        ColorDialog.ShowDialog()
        lblFHA.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub
    Private Sub lblFHA_Click(sender As System.Object, e As System.EventArgs) Handles lblFHA.Click
        ColorDialog.Color = lblFHA.BackColor
        ColorDialog.ShowDialog()
        lblFHA.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Only stores the colour on the label, with no repaint here, so the new colour takes effect
    ''' wherever lblF1.BackColor is read later.
    ''' </summary>
    Private Sub lblCF1_Click(sender As System.Object, e As System.EventArgs) Handles lblF1.Click
        ColorDialog.Color = lblF1.BackColor
        ColorDialog.ShowDialog()
        lblF1.BackColor = ColorDialog.Color
    End Sub
    Private Sub lblCF2_Click(sender As System.Object, e As System.EventArgs) Handles lblF2.Click
        ColorDialog.Color = lblF2.BackColor
        ColorDialog.ShowDialog()
        lblF2.BackColor = ColorDialog.Color
    End Sub
    Private Sub lblCF3_Click(sender As System.Object, e As System.EventArgs) Handles lblF3.Click
        ColorDialog.Color = lblF3.BackColor
        ColorDialog.ShowDialog()
        lblF3.BackColor = ColorDialog.Color
    End Sub
    Private Sub lblCF4_Click(sender As System.Object, e As System.EventArgs) Handles lblF4.Click
        ColorDialog.Color = lblF4.BackColor
        ColorDialog.ShowDialog()
        lblF4.BackColor = ColorDialog.Color
    End Sub
    Private Sub lblCF5_Click(sender As System.Object, e As System.EventArgs) Handles lblF5.Click
        ColorDialog.Color = lblF5.BackColor
        ColorDialog.ShowDialog()
        lblF5.BackColor = ColorDialog.Color
    End Sub
    ''' <summary>
    ''' The button text names the action of the next click. "Hilfslinien EIN" draws axes plus grid
    ''' and flips the text to "AUS"; "Hilfslinien AUS" repaints axes only and flips it back. Two
    ''' calls in a row therefore end with the original text. For example, starting at AUS, the first
    ''' call clears to axes and the second draws the grid again.
    ''' </summary>
    Private Sub btHilfslinien_Click(sender As System.Object, e As System.EventArgs) Handles btHilfslinien.Click

        On Error GoTo L0

        ' Button verändern und Koordinatensystem andzeigen bzw. ausblenden

        If btHilfslinien.Text = "Hilfslinien EIN" Then btHilfslinien.Text = "Hilfslinien AUS" : Gitterkreuz() : XYEin() : GoTo L0 ' und Linien anzeigen
        If btHilfslinien.Text = "Hilfslinien AUS" Then btHilfslinien.Text = "Hilfslinien EIN" : XYAus()

L0:
    End Sub
    ''' <summary>
    ''' Maps the zero of each axis to a pixel and draws it 2 px wide when it falls strictly inside
    ''' the 430 px area. The results are stored in X0 and Y0 for XYEin.
    ''' </summary>
    Private Sub Gitterkreuz()

        Dim IX1 As Double, IX2 As Double, IY1 As Double, IY2 As Double
        Dim g As Graphics = lblBG.CreateGraphics
        Dim p As New Pen(Color.Black)

        On Error GoTo L0

        ' Flächen aktualisieren

        Me.Refresh()
        ' Refresh erases anything drawn through CreateGraphics. DoEvents lets that repaint finish
        ' first, otherwise it would wipe the freshly drawn lines.
        Application.DoEvents()      ' Neuzeichnen abwarten, sonst löscht es Achsen und Hilfslinien wieder

        ' Bereich einlesen

        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then GoTo L0

        IX1 = CDbl(txtIX1.Text)
        IX2 = CDbl(txtIX2.Text)
        IY1 = CDbl(txtIY1.Text)
        IY2 = CDbl(txtIY2.Text)

        ' Hilfslinien zeichnen

        p.Width = 2
        p.Color = lblFHA.BackColor

        ' Nullinie X-Achse

        Y0 = CLng(IY2 * 430 / (IY2 - IY1))
        If Y0 > 0 And Y0 < 430 Then g.DrawLine(p, 0, Y0, 430, Y0)

        ' Nullinie Y-Achse

        X0 = CLng(-1 * IX1 * 430 / (IX2 - IX1))
        If X0 > 0 And X0 < 430 Then g.DrawLine(p, X0, 0, X0, 430)

L0:
    End Sub
    ''' <summary>
    ''' Draws 1 px grid lines at every unit step on both sides of the axes, relying on X0 and Y0
    ''' from a preceding Gitterkreuz call. Nothing is drawn while the button reads "Hilfslinien
    ''' EIN", that is, unless btHilfslinien_Click has just switched lines on.
    ''' </summary>
    Private Sub XYEin()

        On Error GoTo L0

        Dim i As Long
        Dim x1 As Double, x2 As Double, dX As Double, dY As Double
        Dim y1 As Double, y2 As Double
        Dim g As Graphics = lblBG.CreateGraphics
        Dim p As New Pen(Color.Black), iX As Long, iY As Long

        ' Farbe Hilfslinien

        p.Width = 1
        p.Color = lblFHA.BackColor

        On Error GoTo L0

        ' Prüfen ob Hilfslinien EIN

        If btHilfslinien.Text = "Hilfslinien EIN" Then GoTo L0

        ' Bereich einlesen

        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then GoTo L0
        ' A lone minus sign is a partly typed number that CDbl could not read.
        If txtIX1.Text = "-" Or txtIX2.Text = "-" Or txtIY1.Text = "-" Or txtIY2.Text = "-" Then GoTo L0

        ' Einheit einlesen

        If txtXA.Text = "" Then GoTo L0
        If txtYA.Text = "" Then GoTo L0

        ' A zero step cannot lay out grid lines, so the exact text "0" ends drawing here.
        If txtXA.Text = "0" Or txtYA.Text = "0" Then GoTo L0

        x1 = CDbl(txtIX1.Text)
        x2 = CDbl(txtIX2.Text)
        y1 = CDbl(txtIY1.Text)
        y2 = CDbl(txtIY2.Text)

        ' Reversed or empty ranges are reported and nothing is drawn. This also keeps the
        ' divisions below away from zero and negative widths.
        If x1 >= x2 Then MsgBox("Der linke Wert des Def.-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical) : GoTo L0
        If y1 >= y2 Then MsgBox("Der linke Wert des Werte-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical) : GoTo L0

        ' The unit text is either one of the fixed Pi fractions or a plain number read by CDbl. A
        ' text CDbl cannot read ends the sub through On Error.
        Select Case txtXA.Text
            Case "1Pi"
                dX = PI
            Case "Pi/2"
                dX = PI / 2
            Case "Pi/3"
                dX = PI / 3
            Case "Pi/4"
                dX = PI / 4
            Case "Pi/6"
                dX = PI / 6
            Case "2Pi"
                dX = 2 * PI
            Case Else
                dX = CDbl(txtXA.Text)
        End Select

        Select Case txtYA.Text
            Case "1Pi"
                dY = PI
            Case "Pi/2"
                dY = PI / 2
            Case "Pi/3"
                dY = PI / 3
            Case "Pi/4"
                dY = PI / 4
            Case "Pi/6"
                dY = PI / 6
            Case "2Pi"
                dY = 2 * PI
            Case Else
                dY = CDbl(txtYA.Text)
        End Select

        ' x1 and y1 are reused to hold the pixel spacing of one unit. For example, a range of -5
        ' to 5 with unit 1 gives 430/10*1 = 43 px, and unit Pi/2 gives about 67.5 px.
        x1 = 430 / (x2 - x1) * dX
        y1 = 430 / (y2 - y1) * dY

        ' Linien vergrößerung

        i = 1
        Do
            iX = CLng(X0 - i * x1)
            If iX <= 0 Then Exit Do
            If iX >= 430 Then GoTo L1
            g.DrawLine(p, iX, 0, iX, 430)
L1:
            i = i + 1
        Loop

        ' Mirrors the left walk: positions at or left of 0 are skipped until they enter the area,
        ' and the loop ends at the right edge 430.
        i = 1
        Do
            iX = CLng(X0 + i * x1)
            If iX <= 0 Then GoTo L2
            If iX >= 430 Then Exit Do
            g.DrawLine(p, iX, 0, iX, 430)
L2:
            i = i + 1
        Loop

        ' Repeats the same two walks for horizontal lines, upward from Y0 and then downward, with
        ' the same edge rules.
        i = 1
        Do
            iY = CLng(Y0 - i * y1)
            If iY <= 0 Then Exit Do
            If iY >= 430 Then GoTo L3
            g.DrawLine(p, 0, iY, 430, iY)
L3:
            i = i + 1
        Loop

        i = 1
        Do
            iY = CLng(Y0 + i * y1)
            If iY <= 0 Then GoTo L4
            If iY >= 430 Then Exit Do
            g.DrawLine(p, 0, iY, 430, iY)
L4:
            i = i + 1
        Loop

L0:
    End Sub
    ''' <summary>
    ''' Leaves only the axes: the refresh clears the grid, and Gitterkreuz redraws the two zero
    ''' lines and renews X0 and Y0.
    ''' </summary>
    Private Sub XYAus()

        ' Flächen aktualisieren und Gitterkreuz einblenden

        Me.Refresh()
        Gitterkreuz()

    End Sub
    ''' <summary>
    ''' A new list choice repaints in the current state unless a zoom (bolZoom = 1) or another
    ''' repaint is running. bolRefresh is raised during the repaint so that handlers which check it,
    ''' such as the TextChanged ones, stay quiet.
    ''' </summary>
    Private Sub txtIX1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles txtIX1.SelectedIndexChanged

        ' Prüfen ob Änderung durch Zoom gemacht

        If bolRefresh = True Then GoTo L0
        If bolZoom = 1 Then GoTo L0

        bolRefresh = True        ' KoRe ein/aus
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False       ' KoRe ein/aus

L0:

    End Sub
    Private Sub txtIX2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles txtIX2.SelectedIndexChanged

        ' Prüfen ob Änderung durch Zoom gemacht

        If bolRefresh = True Then GoTo L0
        If bolZoom = 1 Then GoTo L0

        ' Zeichnen

        bolRefresh = True        ' KoRe ein/aus
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False       ' KoRe ein/aus

L0:

    End Sub
    Private Sub txtIY1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles txtIY1.SelectedIndexChanged

        ' Prüfen ob Änderung durch Zoom gemacht

        If bolRefresh = True Then GoTo L0
        If bolZoom = 1 Then GoTo L0

        bolRefresh = True        ' KoRe ein/aus
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False       ' KoRe ein/aus

L0:

    End Sub
    Private Sub txtIY2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles txtIY2.SelectedIndexChanged

        ' Prüfen ob Änderung durch Zoom gemacht

        If bolRefresh = True Then GoTo L0
        If bolZoom = 1 Then GoTo L0

        bolRefresh = True        ' KoRe ein/aus
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False       ' KoRe ein/aus

L0:

    End Sub
    ''' <summary>
    ''' Keys other than backspace (code 8) go through InputZahlenUndKomma, and the character it
    ''' returns replaces the typed one.
    ''' </summary>
    Private Sub txtXA_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtXA.KeyPress

        ' - ausfiltern

        If e.KeyChar = "-" Then e.KeyChar = "" : GoTo L0

        Dim i As Integer
        i = Asc(e.KeyChar)

        If i = 8 Then GoTo L0

        i = InputZahlenUndKomma(i, txtXA.Text)

        e.KeyChar = Chr(i)

L0:

    End Sub
    Private Sub txtYA_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtYA.KeyPress

        ' Unlike txtXA_KeyPress, all key handling here is skipped while bolRefresh is set.
        If bolRefresh = True Then GoTo L0     'Nicht zeichnen

        ' - ausfiltern

        If e.KeyChar = "-" Then e.KeyChar = "" : GoTo L0

        Dim i As Integer
        i = Asc(e.KeyChar)

        If i = 8 Then GoTo L0

        i = InputZahlenUndKomma(i, txtYA.Text)

        e.KeyChar = Chr(i)

L0:

    End Sub
    ''' <summary>
    ''' Changing the unit only alters the grid spacing, so the same guarded toggle pair repaints
    ''' with the new step.
    ''' </summary>
    Private Sub txtXA_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles txtXA.SelectedIndexChanged

        ' Prüfen ob Änderung durch Zoom gemacht

        If bolRefresh = True Then GoTo L0
        If bolZoom = 1 Then GoTo L0

        bolRefresh = True            ' KoRe ein/aus
        btHilfslinien_Click(sender, e)        ' Einheit zeichnen
        btHilfslinien_Click(sender, e)
        bolRefresh = False           ' KoRe ein/aus

L0:

    End Sub
    Private Sub txtYA_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles txtYA.SelectedIndexChanged

        ' Prüfen ob Änderung durch Zoom gemacht

        If bolRefresh = True Then GoTo L0
        If bolZoom = 1 Then GoTo L0

        bolRefresh = True            ' KoRe ein/aus
        btHilfslinien_Click(sender, e)         ' Einheit zeichnen
        btHilfslinien_Click(sender, e)
        bolRefresh = False           ' KoRe ein/aus

L0:

    End Sub
    ''' <summary>
    ''' Backspace leaves at once, so deleting is never filtered. Other keys are passed with the
    ''' current text to InputZahlenUndKomma and replaced by its result.
    ''' </summary>
    Private Sub txtIX1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtIX1.KeyPress

        Dim i As Integer
        i = Asc(e.KeyChar)

        If i = 8 Then Exit Sub

        i = InputZahlenUndKomma(i, txtIX1.Text)
        e.KeyChar = Chr(i)

    End Sub
    ''' <summary>
    ''' Besides the zoom and refresh guards, bolReset also suppresses repainting here while it is
    ''' set.
    ''' </summary>
    Private Sub txtIX1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtIX1.TextChanged

        ' Prüfen ob Änderung durch Zoom gemacht

        If bolRefresh = True Then GoTo L0
        If bolZoom = 1 Then GoTo L0
        If bolReset = True Then GoTo L0

        ' Neuberechnung

        If txtIX1.Text = "," Then txtIX1.Text = "0," : GoTo L0
        If txtIX1.Text = "-," Then txtIX1.Text = "-0," : GoTo L0

        ' Repainting waits until all four range fields hold text.
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then GoTo L0

        btHilfslinien_Click(sender, e)        ' Einheit zeichnen
        btHilfslinien_Click(sender, e)

        ' Clears the flag after the repaint, even though this handler never sets it.
        bolRefresh = False           'Nicht zeichnen
L0:

    End Sub
    Private Sub txtIX2_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtIX2.KeyPress

        Dim i As Integer
        i = Asc(e.KeyChar)

        If i = 8 Then Exit Sub

        i = InputZahlenUndKomma(i, txtIX2.Text)
        e.KeyChar = Chr(i)

    End Sub
    ''' <summary>
    ''' Follows the same steps as txtIX1_TextChanged for the right end of the x range.
    ''' </summary>
    Private Sub txtIX2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtIX2.TextChanged

        ' Prüfen ob Änderung durch Zoom gemacht
        If bolRefresh = True Then GoTo L0
        If bolReset = True Then GoTo L0
        If bolZoom = 1 Then GoTo L0

        ' Neuberechnung

        If txtIX2.Text = "," Then txtIX2.Text = "0," : GoTo L0
        If txtIX2.Text = "-," Then txtIX2.Text = "-0," : GoTo L0

        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then GoTo L0

        btHilfslinien_Click(sender, e)        ' Einheit zeichnen
        btHilfslinien_Click(sender, e)

        bolRefresh = False           ' Nicht zeichnen
L0:


    End Sub
    Private Sub txtIY1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtIY1.KeyPress

        Dim i As Integer
        i = Asc(e.KeyChar)

        If i = 8 Then Exit Sub

        i = InputZahlenUndKomma(i, txtIY1.Text)
        e.KeyChar = Chr(i)

    End Sub
    ''' <summary>
    ''' Follows the same steps as txtIX1_TextChanged for the lower end of the y range.
    ''' </summary>
    Private Sub txtIY1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtIY1.TextChanged

        ' Prüfen ob Änderung durch Zoom gemacht

        If bolRefresh = True Then GoTo L0
        If bolZoom = 1 Then GoTo L0

        If bolReset = True Then GoTo L0

        ' Neuberechnung

        If txtIY1.Text = "," Then txtIY1.Text = "0," : GoTo L0
        If txtIY1.Text = "-," Then txtIY1.Text = "-0," : GoTo L0

        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then GoTo L0

        btHilfslinien_Click(sender, e)        ' Einheit zeichnen
        btHilfslinien_Click(sender, e)

        bolRefresh = False           ' Nicht zeichnen
L0:

    End Sub
    Private Sub txtIY2_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtIY2.KeyPress

        Dim i As Integer
        i = Asc(e.KeyChar)

        If i = 8 Then Exit Sub

        i = InputZahlenUndKomma(i, txtIY2.Text)
        e.KeyChar = Chr(i)

    End Sub
End Class
