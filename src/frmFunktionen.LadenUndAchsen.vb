' Sets up a function-plotting form: on load it reads named expressions from Functions.txt into
' arrFKT and lists them, then draws axes and optional grid lines onto the label lblBG, whose
' 430-by-430 pixel area is mapped to the ranges typed into txtIX1/txtIX2 and txtIY1/txtIY2.
' btHilfslinien_Click is the hub: its button caption holds the grid on/off state, and most
' handlers call it twice in a row, which leaves the caption unchanged but wipes and redraws the
' picture in its current state. Gitterkreuz computes the axis pixel positions X0 and Y0 that XYEin
' uses as origin for the grid, so the axes must be drawn before the grid. The flags bolRefresh,
' bolReset and bolZoom suppress redraws while a redraw, a reset or a zoom is under way.
Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads every line up to the first empty one, splits it at the first bar into a display name
    ''' and an expression stored side by side in row intPos of arrFKT, then fills cbFunktionen. Any
    ''' runtime error jumps to Fehlerroutine, which just leaves the routine, so a failure while
    ''' reading leaves cbFunktionen unfilled.
    ''' </summary>
    Private Sub frmFunktionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo Fehlerroutine
        ' Starts the timer whose first tick draws the initial axes and grid; see Timer1_Tick.
        Timer1.Enabled = True

        Dim arrzeile As String
        Dim intZeile As Integer
        Dim intPos As Integer = 0
        Dim I As Integer

        'Functions einlesen
        Dim strDatei As String = My.Application.Info.DirectoryPath & "\Functions.txt"
        'Überprüfen, ob Datei vorhanden ist, oder neu Anlegen
        If My.Computer.FileSystem.FileExists(strDatei) = True Then
            ' An existing file is used unchanged; only a missing file gets the single default
            ' entry written below.
            GoTo skip
        End If

        'Existiert nicht, jetzt anlegen 
        Dim objNewFile As New System.IO.StreamWriter(strDatei)
        ' Entry format is name, bar, expression; in this entry the name is the 24 characters
        ' before the bar.
        objNewFile.WriteLine("oberer Halbkreis mit R=A|SQR((A)*(A)-((X)*(X)))")
        objNewFile.Close()
skip:
        Using oRead As New IO.StreamReader(strDatei)
            Do                                               'alle Zeilen nacheinander lesen
                arrzeile = oRead.ReadLine                    'Zeile auslesen
                ' ReadLine returns Nothing at end of file, and VB string comparison treats Nothing
                ' as equal to "", so both the end of file and an empty line stop the loop; lines
                ' after a blank line are never read.
                If arrzeile = "" Then Exit Do                'Leerdatei oder Ende
                ' InStr gives the 1-based position of the first bar; for the default line it is
                ' 25, so Mid(arrzeile, 1, 24) yields the name and Mid(arrzeile, 26, Len - 25)
                ' everything after the bar. A line without a bar gives 0, and Mid with length -1
                ' raises an error that ends the routine through Fehlerroutine.
                intZeile = InStr(1, arrzeile, "|")          'hier wird kontrolliert ob eine Funktion in der Zeile eingegeben wurde
                arrFKT(intPos, 0) = Mid(arrzeile, 1, intZeile - 1)    'Bezeichnung bis zum Trennstrich
                arrFKT(intPos, 1) = Mid(arrzeile, intZeile + 1, Len(arrzeile) - intZeile) 'Funktion vom Trennstrich bis Ende

                ' Rows are filled from 0 without gaps, which the listing loop below relies on when
                ' it stops at the first empty row.
                intPos = intPos + 1                             'Zeile weiter zählen
            Loop
            oRead.Close()                                        'Ende oder leere Zeile erreicht - Datei schließen
        End Using

        '*** Funktionen in FunktionenTextFeld schreiben ***
        cbFunktionen.Items.Clear()

        ' Lists at most 301 rows, stopping at the first row without a name; each item carries its
        ' 1-based number before a bar, so row 0 appears as "1|oberer Halbkreis mit R=A".
        For I = 0 To 300
            If arrFKT(I, 0) Is Nothing Then Exit For
            cbFunktionen.Items.Add(I + 1 & "|" & arrFKT(I, 0).ToString)
        Next

        Exit Sub
Fehlerroutine:

    End Sub

    ''' <summary>
    ''' The two toggle calls redraw axes and grid in the current on/off state, the same pattern the
    ''' other handlers use.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Part İst für darstellung der Funktionen beim dialog start nötig
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        ' Disabling after the first tick makes the timer fire only once per load.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' The dialog is preset with the current surface colour, so cancelling it writes the same
    ''' colour back; the result goes to the drawing label lblBG and to lblHGF alike.
    ''' </summary>
    Private Sub btColBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBackC.Click
        Dim fgF As System.Drawing.Color
        ColorDialog.Color = lblBG.BackColor                     'aktuelle Farbe als Farbe anzeigen
        ColorDialog.ShowDialog()                                'Farbcontainer anzeigen
        lblBG.BackColor = ColorDialog.Color                     'Farben aus Dialogbox übernehmen                                      
        lblHGF.BackColor = ColorDialog.Color

        btHilfslinien_Click(sender, e) 'die Hintergrundfarbe wird von den Hilfslinien benötigt die sonst nicht mit weggelöscht werden würden.
        ' The second call restores the caption so the grid state is unchanged, while the Refresh
        ' inside XYAus repaints the labels in their new colour.
        btHilfslinien_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same steps as btColBack_Click, reached by clicking lblHGF itself instead of cbBackC.
    ''' </summary>
    Private Sub lblColBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHGF.Click
        Dim fgf As System.Drawing.Color
        ColorDialog.Color = lblBG.BackColor                     'aktuelle Farbe als Farbe anzeigen
        ColorDialog.ShowDialog()                                'Farbcontainer anzeigen
        lblBG.BackColor = ColorDialog.Color                     'Farben aus Dialogbox übernehmen                                      
        lblHGF.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e) 'die Hintergrundfarbe wird von den Hilfslinien benötigt die sonst nicht mit weggelöscht werden würden.
        btHilfslinien_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Chooses the pen colour for axes and grid; Gitterkreuz and XYEin read lblFHA.BackColor each
    ''' time they draw, so the paired calls below redraw everything in the new colour.
    ''' </summary>
    Private Sub cbAHC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAHC.Click
        Dim fgF As System.Drawing.Color
        ColorDialog.Color = lblFHA.BackColor                     'aktuelle Farbe als Farbe anzeigen
        ColorDialog.ShowDialog()                                'Farbcontainer anzeigen
        lblFHA.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e) 'Farbe von den Hilfslinien
        btHilfslinien_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same as cbAHC_Click, triggered from the colour label itself.
    ''' </summary>
    Private Sub lblFHA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFHA.Click
        Dim fgF As System.Drawing.Color
        ColorDialog.Color = lblFHA.BackColor                     'aktuelle Farbe als Farbe anzeigen
        ColorDialog.ShowDialog()                                'Farbcontainer anzeigen
        lblFHA.BackColor = ColorDialog.Color
        btHilfslinien_Click(sender, e) 'Farbe von den Hilfslinien
        btHilfslinien_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Stores a colour in lblF1's background; unlike the background and grid colours, nothing is
    ''' redrawn here.
    ''' </summary>
    Private Sub lblCF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF1.Click
        Dim fgf As System.Drawing.Color
        ColorDialog.Color = lblF1.BackColor                     'aktuelle Farbe als Farbe anzeigen
        ColorDialog.ShowDialog()                                'Farbcontainer anzeigen                              
        lblF1.BackColor = ColorDialog.Color
    End Sub

    ''' <summary>
    ''' Same pattern for lblF2, with no redraw.
    ''' </summary>
    Private Sub lblCF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF2.Click
        Dim fgf As System.Drawing.Color
        ColorDialog.Color = lblF2.BackColor                     'aktuelle Farbe als Farbe anzeigen
        ColorDialog.ShowDialog()                                'Farbcontainer anzeigen                              
        lblF2.BackColor = ColorDialog.Color
    End Sub

    ''' <summary>
    ''' Same pattern for lblF3, with no redraw.
    ''' </summary>
    Private Sub lblCF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF3.Click
        Dim fgf As System.Drawing.Color
        ColorDialog.Color = lblF3.BackColor                     'aktuelle Farbe als Farbe anzeigen
        ColorDialog.ShowDialog()                                'Farbcontainer anzeigen                              
        lblF3.BackColor = ColorDialog.Color
    End Sub

    ''' <summary>
    ''' Same pattern for lblF4, with no redraw.
    ''' </summary>
    Private Sub lblCF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF4.Click
        Dim fgf As System.Drawing.Color
        ColorDialog.Color = lblF4.BackColor                     'aktuelle Farbe als Farbe anzeigen
        ColorDialog.ShowDialog()                                'Farbcontainer anzeigen                              
        lblF4.BackColor = ColorDialog.Color
    End Sub

    ''' <summary>
    ''' Same pattern for lblF5, with no redraw.
    ''' </summary>
    Private Sub lblCF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF5.Click
        Dim fgf As System.Drawing.Color
        ColorDialog.Color = lblF5.BackColor                     'aktuelle Farbe als Farbe anzeigen
        ColorDialog.ShowDialog()                                'Farbcontainer anzeigen                              
        lblF5.BackColor = ColorDialog.Color
    End Sub

    ''' <summary>
    ''' Same pattern for lblF6, with no redraw.
    ''' </summary>
    Private Sub lblCF6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF6.Click
        Dim fgf As System.Drawing.Color
        ColorDialog.Color = lblF6.BackColor                     'aktuelle Farbe als Farbe anzeigen
        ColorDialog.ShowDialog()                                'Farbcontainer anzeigen                              
        lblF6.BackColor = ColorDialog.Color
    End Sub

    '*****************************************************
    ' *** Hier werden die Hilfslinien gezeichnet ***
    '*****************************************************
    Private Sub btHilfslinien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHilfslinien.Click
        'Hilfslinien einblenden, wenn Button beschriftung = "EIN"
        On Error GoTo Fehlerroutine
        ' The caption is the only record of the grid state: "Hilfslinien EIN" means lines are off.
        ' Each call flips the caption first and then draws, so a pair of calls returns to the
        ' original caption; with lines on the pair runs XYAus then XYEin (axes, then grid on top),
        ' with lines off XYEin then XYAus, whose Refresh wipes the grid again. Any other caption
        ' does nothing.
        Select Case btHilfslinien.Text
            Case "Hilfslinien EIN"
                btHilfslinien.Text = "Hilfslinien AUS"
                ' XYEin returns early while the caption reads "Hilfslinien EIN", so the caption
                ' has to be changed before this call.
                XYEin()                                         'Hilfslinien zeichnen;
            Case "Hilfslinien AUS"
                btHilfslinien.Text = "Hilfslinien EIN"          'Hilfslinien entfernen
                XYAus()
        End Select
' Normal flow falls through to this label as well, so the routine ends the same way with or
' without an error.
Fehlerroutine:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Clears the picture and draws the X and Y axes, mapping the typed ranges onto the 430-pixel
    ''' square of lblBG, and stores the axis pixel positions in X0 and Y0 for XYEin. Input that is
    ''' empty, not convertible by CDbl or not strictly increasing leaves X0 and Y0 at their previous
    ''' values.
    ''' </summary>
    Private Sub Gitterkreuz()
        ' Lines drawn through CreateGraphics are not kept by the label; any repaint erases them,
        ' which is how Refresh clears old drawings.
        Dim GB As System.Drawing.Graphics = lblBG.CreateGraphics
        Dim intYmin As Double
        Dim intYmax As Double
        Dim intXmin As Double
        Dim intXmax As Double
        Dim stpX As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Color.Black)
        On Error GoTo Fehlerroutine

        ' Refresh and Update repaint the form and lblBG at once, erasing all earlier lines, so the
        ' area is blank even when the checks below abort.
        Me.Refresh()                                            'alte Darstellung überschreiben
        lblBG.Update()
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub 'keine Daten vorhanden, abbrechen

        intXmin = CDbl(txtIX1.Text)
        intXmax = CDbl(txtIX2.Text)

        intYmin = CDbl(txtIY1.Text)
        intYmax = CDbl(txtIY2.Text)

        If intXmin >= intXmax Then                             'Die Eingaben kontrollieren (linker Wert < rechter Wert)
            MsgBox("Der linke Wert des Def.-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If intYmin >= intYmax Then
            MsgBox("Der linke Wert des Werte-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        stpX.Width = 2
        stpX.Color = lblFHA.BackColor                            'farbe der Hilfslinien
        'X-Achse
        Y0 = (intYmax) * 430 / (intYmax - intYmin)
        ' An axis on or beyond an edge is not drawn: with intYmin = 0, Y0 = 430 and the X-axis is
        ' skipped, but Y0 still keeps that value as origin for the grid.
        If Y0 > 0 And Y0 < 430 Then GB.DrawLine(stpX, 0, Y0, 430, Y0)
        'Y-Achse
        X0 = -1 * intXmin * 430 / (intXmax - intXmin)
        If X0 > 0 And X0 < 430 Then GB.DrawLine(stpX, X0, 0, X0, 430)
        Exit Sub
Fehlerroutine:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Draws grid lines every Xwert units horizontally and every Ywert units vertically, starting
    ''' from the origin pixels X0 and Y0 left by the last Gitterkreuz call and stepping outward in
    ''' both directions up to the 430-pixel edges.
    ''' </summary>
    Private Sub XYEin()
        Dim GB As System.Drawing.Graphics = lblBG.CreateGraphics
        Dim I As Long
        Dim intXmin As Double
        Dim intXmax As Double
        Dim intYmin As Double
        Dim intYmax As Double
        Dim intXAs As Double
        Dim intYAs As Double
        Dim xkoord As Long
        Dim ykoord As Long
        Dim Xwert As Double
        Dim Ywert As Double
        Dim stpX As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Color.Black)
        stpX.Width = 1
        stpX.Color = lblFHA.BackColor                            'farbe der Hilfslinien
        On Error GoTo Fehlerroutine
        ' The caption check keeps this routine from drawing while grid lines are switched off.
        If btHilfslinien.Text = "Hilfslinien EIN" Then Exit Sub
        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub 'keine Daten vorhanden, abbrechen
        ' A lone minus sign, as while a negative bound is being typed, cannot be converted, so
        ' drawing waits for a complete number.
        If txtIX1.Text = "-" Or txtIX2.Text = "-" Or txtIY1.Text = "-" Or txtIY2.Text = "-" Then Exit Sub 'keine Daten vorhanden, abbrechen
        If txtXA.Text = "" Then Exit Sub
        If txtYA.Text = "" Then Exit Sub
        ' A step of 0 would place every line on the axis itself, so it is rejected along with
        ' empty steps.
        If txtXA.Text = "0" Or txtYA.Text = "0" Then Exit Sub

        'Bereich auslesen
        intXmin = CDbl(txtIX1.Text)
        intXmax = CDbl(txtIX2.Text)
        intYmin = CDbl(txtIY1.Text)
        intYmax = CDbl(txtIY2.Text)

        'Schrittweite berechnen
        Select Case txtXA.Text      'Pi / Entfernung ausrechnen
            Case "Pi"
                Xwert = PI
            Case "Pi/2"
                Xwert = PI / 2
            Case "Pi/3"
                Xwert = PI / 3
            Case "Pi/4"
                Xwert = PI / 4
            Case "Pi/6"
                Xwert = PI / 6
            Case "2Pi"
                Xwert = 2 * PI
            Case Else
                Xwert = CDbl(txtXA.Text)
        End Select
        Select Case txtYA.Text      'Pi / Entfernung ausrechnen
            Case "Pi"
                Ywert = PI
            Case "Pi/2"
                Ywert = PI / 2
            Case "Pi/3"
                Ywert = PI / 3
            Case "Pi/4"
                Ywert = PI / 4
            Case "Pi/6"
                Ywert = PI / 6
            Case "2Pi"
                Ywert = 2 * PI
            Case Else
                Ywert = CDbl(txtYA.Text)
        End Select

        'Achsenabschnitt X berechnen
        intXAs = 430 / (intXmax - intXmin) * Xwert              '430ist breite einer seite des Graph fensters
        'Achsenabschnitt Y berechnen
        intYAs = 430 / (intYmax - intYmin) * Ywert              '430ist breite einer seite des Graph fensters

        'Hilfslinien eintragen X-Achse
        For I = 1 To 1000
            ' Lines left of the Y-axis: the I-th lies at X0 - I*intXAs, rounded to Long; with X0 =
            ' 215 and 21.5 px the first is 193.5, rounded to the even value 194. This side has no
            ' early exit, so all 1000 passes run, skipping values below 1.
            xkoord = X0 - (I * intXAs)
            If xkoord > 0 Then
                ' With the origin beyond the right edge the first positions can lie past 430; they
                ' are skipped until the stepping brings them inside.
                If xkoord >= 430 Then
                Else
                    GB.DrawLine(stpX, xkoord, 0, xkoord, 430)
                End If
            End If
        Next I
        For I = 1 To 1000
            ' Lines right of the Y-axis; once one reaches 430 every further one would too, so the
            ' loop stops. No more than 1000 lines are drawn per direction.
            xkoord = X0 + (I * intXAs)
            If xkoord > 0 Then
                If xkoord >= 430 Then Exit For
                GB.DrawLine(stpX, xkoord, 0, xkoord, 430)
            End If
        Next I

        'Hilfslinien eintragen Y-Achse
        For I = 1 To 1000
            ' Same stepping for the horizontal lines above the X-axis, at Y0 - I*intYAs pixels.
            ykoord = Y0 - (I * intYAs)
            If ykoord > 0 Then
                If ykoord >= 430 Then
                Else
                    GB.DrawLine(stpX, 0, ykoord, 430, ykoord)
                End If
            End If
        Next I
        For I = 1 To 1000
            ' Lines below the X-axis; reaching the bottom edge ends the whole routine, since this
            ' is its last loop.
            ykoord = Y0 + (I * intYAs)
            If ykoord > 0 Then
                If ykoord >= 430 Then Exit Sub
                GB.DrawLine(stpX, 0, ykoord, 430, ykoord)
            End If
        Next I
        Exit Sub
Fehlerroutine:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Switching lines off means repainting without them: Refresh erases everything drawn, and
    ''' Gitterkreuz puts back only the axes.
    ''' </summary>
    Private Sub XYAus()
        Me.Refresh()
        Gitterkreuz()
    End Sub

    ''' <summary>
    ''' Picking a range value from the list redraws in the current grid state. bolRefresh is raised
    ''' around the redraw so events fired meanwhile by these handlers return at once, and bolZoom =
    ''' 1 skips the redraw while zooming.
    ''' </summary>
    Private Sub txtIX1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIX1.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' Same as txtIX1_SelectedIndexChanged for the right X bound.
    ''' </summary>
    Private Sub txtIX2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIX2.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub 'wenn zoom aktiv ist, keine hilfslinien aktuallisieren
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' Same as txtIX1_SelectedIndexChanged for the lower Y bound.
    ''' </summary>
    Private Sub txtIY1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIY1.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' Same as txtIX1_SelectedIndexChanged for the upper Y bound.
    ''' </summary>
    Private Sub txtIY2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIY2.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub 'wenn zoom aktiv ist, keine hilfslinien aktuallisieren
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' Only non-negative step widths can be typed; any other key except backspace is passed with
    ''' the current text to InputZahlenUndKomma, and the code it returns replaces the typed key.
    ''' </summary>
    Private Sub txtXA_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtXA.KeyPress
        Dim iAsc As Integer
        If e.KeyChar = "-" Then                                             'minus nicht zulassen
            e.KeyChar = ""
        Else
            iAsc = Asc(e.KeyChar)
            If iAsc = 8 Then Exit Sub                               'Backspace Code erlauben
            iAsc = InputZahlenUndKomma(iAsc, txtXA.Text)
            e.KeyChar = Chr(iAsc)                                   'Zeichen wieder umwandeln
        End If
    End Sub

    ''' <summary>
    ''' Same filter for the Y step width.
    ''' </summary>
    Private Sub txtYA_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYA.KeyPress
        Dim iAsc As Integer
        If e.KeyChar = "-" Then                                             'minus nicht zulassen
            e.KeyChar = ""
        Else
            iAsc = Asc(e.KeyChar)
            If iAsc = 8 Then Exit Sub                               'Backspace Code erlauben
            iAsc = InputZahlenUndKomma(iAsc, txtYA.Text)
            e.KeyChar = Chr(iAsc)                                   'Zeichen wieder umwandeln
        End If
    End Sub

    ''' <summary>
    ''' Redraws after an X step width is picked from the list, with the same guards as the range
    ''' handlers.
    ''' </summary>
    Private Sub txtXA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXA.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub 'wenn zoom aktiv ist, keine hilfslinien aktuallisieren
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' Same as txtXA_SelectedIndexChanged for the Y step width.
    ''' </summary>
    Private Sub txtYA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYA.SelectedIndexChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub 'wenn zoom aktiv ist, keine hilfslinien aktuallisieren
        bolRefresh = True
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        bolRefresh = False
    End Sub

    ''' <summary>
    ''' No minus check happens here, unlike the step fields; every key but backspace goes through
    ''' InputZahlenUndKomma.
    ''' </summary>
    Private Sub txtIX1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIX1.KeyPress
        Dim x As Integer
        x = Asc(e.KeyChar)
        If x = 8 Then Exit Sub

        x = InputZahlenUndKomma(x, txtIX1.Text)                     'Input auf Zahlen und Komma beschränken
        e.KeyChar = Chr(x)
    End Sub

    ''' <summary>
    ''' Typing redraws after each change unless a redraw, a zoom or a reset is under way; bolReset
    ''' keeps the six assignments in btReset_Click from each starting a redraw.
    ''' </summary>
    Private Sub txtIX1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIX1.TextChanged
        If bolRefresh = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub 'wenn zoom Aktiv ist, keine hilfslinien aktuallisieren
        If bolReset = True Then Exit Sub

        ' A leading comma gets a 0 in front; setting Text raises TextChanged again, and that
        ' nested call sees "0," and takes the redraw branch.
        If txtIX1.Text = "," Then                               'wenn Feld leer ist 
            txtIX1.Text = "0,"
        ElseIf txtIX1.Text = "-," Then
            txtIX1.Text = "-0,"
        Else
            ' All four bounds are needed before anything can be drawn.
            If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub 'wenn keine Daten vorhanden
            btHilfslinien_Click(sender, e)
            btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txtIX1_KeyPress.
    ''' </summary>
    Private Sub txtIX2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIX2.KeyPress
        Dim x As Integer
        x = Asc(e.KeyChar)
        If x = 8 Then Exit Sub

        x = InputZahlenUndKomma(x, txtIX2.Text)                     'Input auf Zahlen und Komma beschränken
        e.KeyChar = Chr(x)
    End Sub

    ''' <summary>
    ''' Same as txtIX1_TextChanged for the right X bound.
    ''' </summary>
    Private Sub txtIX2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIX2.TextChanged
        If bolRefresh = True Then Exit Sub
        If bolReset = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub 'wenn zoom aktiv ist, keine hilfslinien aktuallisieren

        If txtIX2.Text = "," Then                               'wenn Feld leer ist 
            txtIX2.Text = "0,"
        ElseIf txtIX2.Text = "-," Then
            txtIX2.Text = "-0,"
        Else
            If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub 'wenn keine Daten vorhanden
            btHilfslinien_Click(sender, e)
            btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txtIX1_KeyPress.
    ''' </summary>
    Private Sub txtIY1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIY1.KeyPress
        Dim x As Integer
        x = Asc(e.KeyChar)
        If x = 8 Then Exit Sub

        x = InputZahlenUndKomma(x, txtIY1.Text)                     'Input auf Zahlen und Komma beschränken
        e.KeyChar = Chr(x)
    End Sub

    ''' <summary>
    ''' Same as txtIX1_TextChanged for the lower Y bound.
    ''' </summary>
    Private Sub txtIY1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIY1.TextChanged
        If bolRefresh = True Then Exit Sub
        If bolReset = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub 'wenn zoom aktiv ist, keine hilfslinien aktuallisieren

        If txtIY1.Text = "," Then                               'wenn Feld leer ist 
            txtIY1.Text = "0,"
        ElseIf txtIY1.Text = "-," Then
            txtIY1.Text = "-0,"
        Else
            If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub 'wenn keine Daten vorhanden
            btHilfslinien_Click(sender, e)
            btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txtIX1_KeyPress.
    ''' </summary>
    Private Sub txtIY2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIY2.KeyPress
        Dim x As Integer
        x = Asc(e.KeyChar)
        If x = 8 Then Exit Sub
        x = InputZahlenUndKomma(x, txtIY2.Text)                     'Input auf Zahlen und Komma beschränken
        e.KeyChar = Chr(x)
    End Sub

    ''' <summary>
    ''' Same comma handling and redraw as txtIX1_TextChanged, guarded here only by bolReset and
    ''' bolZoom.
    ''' </summary>
    Private Sub txtIY2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIY2.TextChanged
        If bolReset = True Then Exit Sub
        If bolZoom = 1 Then Exit Sub 'wenn zoom aktiv ist, keine hilfslinien aktuallisieren

        If txtIY2.Text = "," Then                               'wenn Feld leer ist 
            txtIY2.Text = "0,"
        ElseIf txtIY2.Text = "-," Then
            txtIY2.Text = "-0,"
        Else
            If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub 'wenn keine Daten vorhanden
            btHilfslinien_Click(sender, e)
            btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If
    End Sub

    ''' <summary>
    ''' Restores the default view of -10..10 on both axes with unit steps. bolReset stays true while
    ''' the fields are set and through the redraw, so the TextChanged handlers stay quiet and the
    ''' picture is drawn once; btAlleZ_Click runs after the flag is cleared.
    ''' </summary>
    Private Sub btReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btReset.Click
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
    ''' Repaints the area in its current grid state, which erases everything else drawn on lblBG,
    ''' and empties lblPo.
    ''' </summary>
    Private Sub btCFkt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCFkt.Click
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        lblPo.Text = ""
    End Sub

End Class
