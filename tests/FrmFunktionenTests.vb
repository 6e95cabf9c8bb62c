''' <summary>
''' Exercises frmFunktionen as opened from the main window's Funktionen button: evaluating formulas
''' with =, drawing curves, clicking and zooming on the drawing area, storing formulas in
''' Functions.txt and the on-screen keypad. Formulas write X in parentheses, as (X), and results
''' appear in lblErgebnis. Curves are checked by copying the 430 by 430 drawing label from the
''' screen and counting pixels in the colour of the function's label, so the window has to be
''' visible and uncovered. Errors must show either as text in lblErgebnis or as messages collected
''' in Meldungen.
''' </summary>
Public Class FrmFunktionenTests

    ''' <summary>Das Funktionsfenster, wie das Programm es über den Knopf "Funktionen" öffnet.</summary>
    Private Function Fenster_Funktionen() As frmFunktionen
        ' DoEvents lets the window finish showing before Fenster.frmFunktionen is returned.
        Hauptfenster().btFunktionen.PerformClick()
        Application.DoEvents()
        Return Fenster.frmFunktionen
    End Function

    ''' <summary>"=" auf eine Formel im Bearbeitungsfenster; gibt die Ergebniszeile zurück.</summary>
    Private Function Rechne(f As frmFunktionen, Formel As String) As String
        f.txtF.Text = Formel
        f.btGleich.PerformClick()
        Return f.lblErgebnis.Text
    End Function

    ''' <summary>Ruft ein geschütztes Ereignis (OnDoubleClick, OnKeyPress, OnMouseDown) eines Steuerelements auf.</summary>
    Private Sub Ausloesen(c As Control, Methode As String, e As EventArgs)
        ' These On... methods are protected, so reflection invokes them to raise the event as a
        ' real click or key press would.
        GetType(Control).GetMethod(Methode, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    <Fact>
    Sub Gleich_RechnetFormelMitX()
        Dim f = Fenster_Funktionen()
        Assert.True(f.Visible)
        f.txtX.Text = "3"
        ' With X = 3: 2·3² = 18.
        Assert.Equal("18", Rechne(f, "2*(X)^2"))
    End Sub

    <Fact>
    Sub Auswerter_VorrangFunktionenUndFehler()
        Dim f = Fenster_Funktionen()
        f.txtPA.Text = "0,5"
        ' The sign binds looser than ^, so -2^2 is -(2²) = -4.
        Assert.Equal("-4", Rechne(f, "-2^2"))
        Assert.Equal("14", Rechne(f, "2+3*4"))
        Assert.Equal("1", Rechne(f, "2(A)"))                        'Malzeichen ergänzt, Parameter mit Komma
        ' 4 + 2 + (-2) + (-1) = 3: INT rounds -1.5 down to -2, while FIX cuts it to -1.
        Assert.Equal("3", Rechne(f, "SQR(16)+ABS(-2)+INT(-1.5)+FIX(-1.5)"))
        Assert.Equal("ERROR", Rechne(f, "SQR(-1)"))                 'Fehler 5
        Assert.Equal("ERROR", Rechne(f, "1/0"))                     'Fehler 11
        ' Both syntax errors get their own text instead of the ERROR shown when evaluation fails.
        Assert.Equal("Zwei Rechenzeichen in Folge!", Rechne(f, "2+*3"))
        Assert.Equal("Klammern nicht paarig!", Rechne(f, "(2+3"))
    End Sub

    <Fact>
    Sub Zeichnen_UebernimmtFormelUndZeichnetOhneMeldung()
        Dim f = Fenster_Funktionen()
        f.btReset.PerformClick()
        f.obF4.Checked = True
        f.txtF.Text = "SQR((X))*3"                                  'Fehler 5 links der y-Achse: übersprungen
        ' Double-clicking the edit field copies its formula to function 4, the one chosen by obF4.
        Ausloesen(f.txtF, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("SQR((X))*3", f.txtFKT4.Text)
        Using m As New Meldungen
            f.btF4.PerformClick()
            Dim Bild As New Bitmap(430, 430)
            Using g = Graphics.FromImage(Bild)
                ' CopyFromScreen reads what is on the screen, not the control's image, so anything
                ' covering the window would change the count.
                g.CopyFromScreen(f.lblBG.PointToScreen(Point.Empty), Point.Empty, Bild.Size)
            End Using
            Dim Farbe = f.lblF4.BackColor.ToArgb(), n = 0
            ' Every second column is sampled; more than 50 matches means a curve was drawn for x >
            ' 0.
            For x = 0 To 429 Step 2
                For y = 0 To 429
                    If Bild.GetPixel(x, y).ToArgb() = Farbe Then n += 1
                Next
            Next
            Assert.True(n > 50, "Kurvenpunkte: " & n)
            Application.DoEvents()
            Assert.Empty(m.Texte)
        End Using
        ' X minus X is 0 for every x, so every point fails, and exactly one message must name
        ' function 4 and code 11.
        f.txtFKT4.Text = "1/((X)-(X))"                              'Fehler 11 wird gemeldet
        Using m As New Meldungen
            f.btF4.PerformClick()
            Application.DoEvents()
            Assert.Contains("Fehler in der 4. Funktion", m.Texte.Single())
            Assert.Contains("11", m.Texte.Single())
        End Using
        f.btCF4.PerformClick()
    End Sub

    <Fact>
    Sub Zeichnen_Funktion1_PolstelleOhneFalscheLinie()
        Dim f = Fenster_Funktionen()
        f.btReset.PerformClick()
        f.txtIntervall.Text = "20"                                  'Schritt 1: x = 0 wird getroffen, Fehler 11
        f.txtFKT1.Text = "1/(X)"
        Dim Bild As New Bitmap(430, 430)
        Using m As New Meldungen
            f.btF1.PerformClick()
            Using g = Graphics.FromImage(Bild)
                g.CopyFromScreen(f.lblBG.PointToScreen(Point.Empty), Point.Empty, Bild.Size)
            End Using
            Application.DoEvents()
            Assert.Empty(m.Texte)
        End Using
        ' The interval goes back to 1000 only after the capture, so the picture still shows the
        ' step-1 drawing.
        f.txtIntervall.Text = "1000" : f.btCF1.PerformClick()
        ' Punkte counts pixels of function 1's colour in columns x0 to x1-1 and rows y0 to y1-1 of
        ' the captured picture.
        Dim Punkte = Function(x0 As Integer, x1 As Integer, y0 As Integer, y1 As Integer) Enumerable.Range(x0, x1 - x0).Sum(
            Function(x) Enumerable.Range(y0, y1 - y0).Count(Function(y) Bild.GetPixel(x, y).ToArgb() = f.lblF1.BackColor.ToArgb()))
        ' With the origin at pixel 215, 1/x lies left of and below the axes for x < 0 and right of
        ' and above them for x > 0.
        Assert.True(Punkte(0, 190, 216, 430) > 50, "linker Ast")
        Assert.True(Punkte(236, 430, 0, 214) > 50, "rechter Ast")
        ' No curve pixel may lie above the x axis left of x = 0, where 1/x is negative.
        Assert.Equal(0, Punkte(0, 214, 0, 210))                     'links der Polstelle nichts über der x-Achse
    End Sub

    <Fact>
    Sub Zeichenflaeche_KlickZeigtPunkt_RechtsklickZoomt_RSetztZurueck()
        Dim f = Fenster_Funktionen()
        f.btReset.PerformClick()
        Ausloesen(f.lblBG, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 215, 215, 0))
        ' 215,215 is the middle of the 430 px area, the origin of the default -10..10 view.
        Assert.Equal("Po1( 0 ; 0 )", f.lblPo.Text)
        Ausloesen(f.lblBG, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 258, 172, 0))
        ' At 21.5 px per unit, (258,172) is 43 px right of and 43 px above the middle, the point
        ' (2,2); zoom 10 shrinks the 20-unit span to 2, giving 1..3 on both axes.
        Assert.Equal({"1", "3", "1", "3", "10"}, {f.txtIX1.Text, f.txtIX2.Text, f.txtIY1.Text, f.txtIY2.Text, f.lblZoom.Text})
        f.btReset.PerformClick()
        ' R restores -10..10 and zoom 1.
        Assert.Equal({"-10", "10", "1"}, {f.txtIX1.Text, f.txtIX2.Text, f.lblZoom.Text})
    End Sub

    <Fact>
    Sub Zeichenflaeche_AchsenSichtbarNachOeffnen_R_Zoom()
        Fenster.frmFunktionen.Close()                               'neu öffnen, oben auf dem Bildschirm
        Dim f = Fenster_Funktionen()
        ' Polls every 20 ms, running pending window messages, until Timer1 has switched off;
        ' sampling earlier could catch an undrawn area.
        Do While f.Timer1.Enabled                                   'erstes Zeichnen nach dem Öffnen
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Dim Achsen = Function()
                         Application.DoEvents()
                         Dim Bild As New Bitmap(430, 430)
                         Using g = Graphics.FromImage(Bild)
                             g.CopyFromScreen(f.lblBG.PointToScreen(Point.Empty), Point.Empty, Bild.Size)
                         End Using
                         ' Pixel (215,20) lies on the vertical axis and (20,215) on the horizontal
                         ' one; both must be in lblFHA's colour.
                         Return {Bild.GetPixel(215, 20), Bild.GetPixel(20, 215)}.All(Function(c) c.ToArgb() = f.lblFHA.BackColor.ToArgb())
                     End Function
        Assert.True(Achsen(), "nach dem Öffnen")
        f.btReset.PerformClick()
        Assert.True(Achsen(), "nach R")
        ' Zooming on the middle keeps the origin at 215,215, so the axes must stay at the same
        ' pixels.
        Ausloesen(f.lblBG, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 215, 215, 0))
        Assert.Equal("10", f.lblZoom.Text)
        Assert.True(Achsen(), "nach dem Zoom")
        f.btReset.PerformClick()
    End Sub

    <Fact>
    Sub GespeicherteFunktion_Speichern_Laden_Loeschen()
        Dim f = Fenster_Funktionen()
        ' Works on the real Functions.txt beside the program, so the Kubik entry is deleted again
        ' at the end.
        Dim Datei = IO.Path.Combine(Taschenrechner.My.Application.Info.DirectoryPath, "Functions.txt")
        f.txtF.Text = "(X)^3"
        ' The name Kubik given to Eingabe is expected as the stored name: the combo box entry ends
        ' in |Kubik, and the file line is name|formula.
        Using New Eingabe("Funktion speichern", "Kubik")
            f.btFKTStore.PerformClick()
        End Using
        Dim Eintrag = f.cbFunktionen.Items.Cast(Of String).Single(Function(s) s.EndsWith("|Kubik"))
        Assert.Contains("Kubik|(X)^3", IO.File.ReadAllLines(Datei))

        f.txtF.Text = ""
        ' Selecting the stored entry must load its formula back into txtF.
        f.cbFunktionen.SelectedItem = Eintrag
        Assert.Equal("(X)^3", f.txtF.Text)

        Using m As New Meldungen
            ' Deleting shows one message mentioning löschen; afterwards the entry must be gone
            ' from both the list and the file.
            f.btCFKTStore.PerformClick()
            Assert.Contains("löschen", m.Texte.Single())
        End Using
        Assert.DoesNotContain(f.cbFunktionen.Items.Cast(Of String), Function(s) s.EndsWith("|Kubik"))
        Assert.DoesNotContain("Kubik|(X)^3", IO.File.ReadAllLines(Datei))
    End Sub

    <Fact>
    Sub Nebentastatur_SchreibtInsGewaehlteFeld()
        Dim f = Fenster_Funktionen()
        f.rbB.Checked = True
        f.btCB.PerformClick()
        ' Digit, decimal comma and digit buttons build 1,5 in field B, chosen by rbB.
        f.bt11.PerformClick() : f.btKomKom.PerformClick() : f.bt55.PerformClick()
        Assert.Equal("1,5", f.txtPB.Text)
        f.btPM.PerformClick()
        Assert.Equal("-1,5", f.txtPB.Text)

        f.rbX.Checked = True
        f.btCX.PerformClick()
        f.btPiPi.PerformClick()
        ' π in radians converts to 180 degrees and back to π within ten places.
        f.btR2G.PerformClick()
        Assert.Equal("180", f.txtX.Text)
        f.btG2R.PerformClick()
        Assert.Equal(Math.PI, CDbl(f.txtX.Text), 10)

        Dim Taste As New KeyPressEventArgs("a"c)                     'Tastenfilter der Parameterfelder
        Ausloesen(f.txtPA, "OnKeyPress", Taste)
        ' The filter turns a rejected letter into Chr(0), while backspace passes unchanged.
        Assert.Equal(Chr(0), Taste.KeyChar)
        Taste = New KeyPressEventArgs(ChrW(8))
        Ausloesen(f.txtPA, "OnKeyPress", Taste)
        Assert.Equal(ChrW(8), Taste.KeyChar)
    End Sub

    <Fact>
    Sub Hilfe_OeffnetHilfefenster()
        Dim f = Fenster_Funktionen()
        f.btHelp.PerformClick()
        Assert.True(Fenster.frmHelpFunktionenParam.Visible)
        ' Closes the help window again so it does not stay open.
        Fenster.frmHelpFunktionenParam.btSchliessen.PerformClick()
    End Sub

End Class
