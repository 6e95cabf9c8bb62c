Imports System.Reflection

Public Class FrmParameterTests
    ''' <summary>Das Fenster wie aus dem Menü, nach dem ersten Zeichnen der Achsen (Timer1), mit wenigen Schritten je Kurve.</summary>
    Private Shared Function Bereit() As frmParameter
        Dim f = Zeige(Fenster.frmParameter)
        ' Timer1 only ticks while window messages are processed, so the loop pumps them with
        ' DoEvents and sleeps briefly between checks until the timer has switched itself off.
        Do While f.Timer1.Enabled
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        ' Bild reads real screen pixels, so the form must be on top and repainted before any
        ' capture.
        f.BringToFront()
        Application.DoEvents()
        f.txtIntervall.Text = "100"
        Return f
    End Function

    ''' <summary>Die Zeichenfläche so, wie sie auf dem Bildschirm steht.</summary>
    Private Shared Function Bild(f As frmParameter) As Bitmap
        ' RectangleToScreen turns the label's client area into screen coordinates. Anything
        ' covering the form at that moment ends up in the bitmap.
        Dim r = f.lblBG.RectangleToScreen(f.lblBG.ClientRectangle)
        Dim b As New Bitmap(r.Width, r.Height)
        Using g = Graphics.FromImage(b)
            g.CopyFromScreen(r.Location, Point.Empty, r.Size)
        End Using
        Return b
    End Function

    Private Shared Function Gleich(a As Color, c As Color) As Boolean
        ' CInt keeps the subtraction in Integer, because Byte minus Byte would overflow on a
        ' negative result. The summed channel distance must stay below 60, e.g. (250,0,0) against
        ' (255,0,0) gives 5 and matches.
        Return Math.Abs(CInt(a.R) - c.R) + Math.Abs(CInt(a.G) - c.G) + Math.Abs(CInt(a.B) - c.B) < 60
    End Function

    ''' <summary>Die Punkte (x, y) des Bildes in der Farbe c.</summary>
    Private Shared Function Punkte(b As Bitmap, c As Color) As List(Of Point)
        Dim l As New List(Of Point)
        For x = 0 To b.Width - 1
            For y = 0 To b.Height - 1
                ' Every pixel is read with GetPixel, so the cost grows with width times height of
                ' the drawing area.
                If Gleich(b.GetPixel(x, y), c) Then l.Add(New Point(x, y))
            Next
        Next
        Return l
    End Function

    Private Shared Function Taste(c As Control, k As Char) As KeyPressEventArgs
        Dim e As New KeyPressEventArgs(k)
        ' Invokes the protected OnKeyPress through reflection, which raises the control's KeyPress
        ' handlers without a real keystroke. The returned arguments show how a handler changed
        ' KeyChar.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
        Return e
    End Function

    Private Shared Sub Doppelklick(c As Control)
        ' Raises the DoubleClick handlers the same way, through the protected OnDoubleClick.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Sub Kreis(x As TextBox, y As TextBox, p As String)
        ' With T running over turns, p·COS(T) and p·SIN(T) trace a circle of radius p.
        x.Text = p & "*COS(T)"
        y.Text = p & "*SIN(T)"
    End Sub

    <Fact>
    Sub KreisUndHalbkreisMitNurPositivemT()
        Dim f = Bereit()
        f.btReset.PerformClick()
        Kreis(f.txtFkt1xp, f.txtFkt1yp, "(A)")
        f.txtPAp.Text = "5" : f.txtZ1p.Text = "1" : f.cbF1.Checked = False
        Using m As New Meldungen
            f.btCFkt.PerformClick()
            f.btFKT1P.PerformClick()
            Dim kreis = Punkte(Bild(f), f.lblF1p.BackColor)
            ' Radius 5 von 20 Einheiten auf 430 Punkten: 107,5 Punkte um (215; 215)
            Assert.True(kreis.Count > 200)
            ' The window 103 to 112 around the expected 107,5 leaves room for line width and
            ' rounding.
            Assert.All(kreis, Sub(p) Assert.InRange(Math.Sqrt((p.X - 215) ^ 2 + (p.Y - 215) ^ 2), 103, 112))
            ' Screen y grows downward, so points below 300 (centre 215 plus about 107) prove the
            ' lower half was drawn.
            Assert.Contains(kreis, Function(p) p.Y > 300)

            ' Eine halbe Umdrehung nur mit positivem T: der obere Halbkreis
            f.btCFkt.PerformClick()
            ' Half a turn with T only positive keeps SIN(T) ≥ 0, so every point lies at or above
            ' the centre row 215, with 3 pixels of slack.
            f.cbF1.Checked = True : f.txtZ1p.Text = "0,5"
            f.btFKT1P.PerformClick()
            Dim halb = Punkte(Bild(f), f.lblF1p.BackColor)
            Assert.True(halb.Count > 100)
            Assert.All(halb, Sub(p) Assert.True(p.Y <= 218))
            Assert.Empty(m.Texte)
        End Using
        ' Restores the checkbox and turn count this test changed, so they do not carry into later
        ' use of the form.
        f.cbF1.Checked = False : f.txtZ1p.Text = "1"
    End Sub

    <Fact>
    Sub AlleVierKurvenInIhrenFarbenAuchBeiPositivemWertebereich()
        Dim f = Bereit()
        f.btReset.PerformClick()
        Kreis(f.txtFkt1xp, f.txtFkt1yp, "(A)") : Kreis(f.txtFkt2xp, f.txtFkt2yp, "(B)")
        Kreis(f.txtFkt3xp, f.txtFkt3yp, "(C)") : Kreis(f.txtFkt4xp, f.txtFkt4yp, "(D)")
        f.txtPAp.Text = "2" : f.txtPBp.Text = "4" : f.txtPCp.Text = "6" : f.txtPDp.Text = "8"
        f.txtIY1.Text = "0"
        f.txtIY2.Text = "10"
        ' With y from 0 to 10 the origin lies on the bottom edge (Y0 = 430), while x keeps its
        ' centre at 215.
        Assert.Equal(215L, modMain.X0)
        Assert.Equal(430L, modMain.Y0)
        Using m As New Meldungen
            f.btAlleZ.PerformClick()
            Dim b = Bild(f)
            For Each farbe In {f.lblF1p, f.lblF2p, f.lblF3p, f.lblF4p}
                Dim kurve = Punkte(b, farbe.BackColor)
                Assert.True(kurve.Count > 50, farbe.Name)
                ' Jede Strecke endet am nächsten Kurvenpunkt: der Kreis reicht rechts so weit wie links.
                Assert.InRange(kurve.Max(Function(p) p.X) + kurve.Min(Function(p) p.X) - 430, -1, 1)
            Next
            ' Die y-Achse steht auch bei Werten ab 0 bei x = 0.
            Assert.True(Gleich(b.GetPixel(215, 20), f.lblFHA.BackColor))
            Assert.Empty(m.Texte)

            ' Null Umdrehungen (Schrittweite 0) zeichnen nichts und kehren zurück. Die Schleife lässt sich
            ' unter On Error Resume Next nicht abbrechen: endet sie nicht, beendet ein Wächter den Testlauf.
            For Each z In {f.txtZ1p, f.txtZ2p, f.txtZ3p, f.txtZ4p} : z.Text = "0" : Next
            For Each c In {f.cbF1, f.cbf2, f.cbF3, f.cbF4} : c.Checked = False : Next
            f.btCFkt.PerformClick()
            Dim fertig As New Threading.ManualResetEvent(False)
            ' The watchdog waits up to 20 seconds for the event. If it is not set, the thread
            ' writes to standard error and ends the whole process.
            Call New Threading.Thread(Sub() If Not fertig.WaitOne(20000) Then Console.Error.WriteLine("frmParameter: Zeichnen mit 0 Umdrehungen endet nicht") : Environment.Exit(1)).Start()
            f.btAlleZ.PerformClick()
            ' Setting the event right after the click lets the watchdog thread finish without
            ' exiting.
            fertig.Set()
            ' Zero turns draw nothing, and btCFkt had cleared the earlier curves, so no pixel of
            ' curve 4's colour remains.
            Assert.Empty(Punkte(Bild(f), f.lblF4p.BackColor))
            For Each z In {f.txtZ1p, f.txtZ2p, f.txtZ3p, f.txtZ4p} : z.Text = "1" : Next
        End Using
        For Each c In {f.btCF1, f.btCF2, f.btCF3, f.btCF4, f.btCF5, f.btCF6, f.btCF7, f.btCF8}
            c.PerformClick()
        Next
        f.btReset.PerformClick()
    End Sub

    <Fact>
    Sub BereichsaenderungZeichnetImmerNeu()
        Dim f = Bereit()
        f.btReset.PerformClick()
        ' Ein leeres Feld zeichnet nichts, die nächste Eingabe aber wieder.
        f.txtIX1.Text = ""
        f.txtIX1.Text = "-5"
        ' The left end is −5 and the right end is 10: 5/15 of 430 pixels is 143,3, stored as 143.
        Assert.Equal(143L, modMain.X0)
        ' Eine Taste im Feld Y-Abstand sperrt das Neuzeichnen nicht.
        Assert.Equal("1"c, Taste(f.txtYA, "1"c).KeyChar)
        f.txtIX1.Text = "-10"
        ' The range −10 to 10 puts x = 0 at 10/20 of 430 = 215.
        Assert.Equal(215L, modMain.X0)
    End Sub

    <Fact>
    Sub UmgekehrterBereichUndSchrittNullKommaNullHaengenNicht()
        Dim f = Bereit()
        f.btReset.PerformClick()
        Using m As New Meldungen
            f.txtIX2.Text = "-20"
            ' A right end below the left end is reported instead of redrawn.
            Assert.Contains(m.Texte, Function(t) t.StartsWith("Der linke Wert des Def.-Bereichs"))
        End Using
        f.btReset.PerformClick()
        f.txtXA.Text = "0,0"
        ' A step of 0,0 must not loop forever; the test passes if the click returns.
        f.btCFkt.PerformClick()
        f.btReset.PerformClick()
    End Sub

    <Fact>
    Sub FormelBearbeitenUndInDieFelderUebernehmen()
        Dim f = Bereit()
        f.btC.PerformClick()
        Assert.Equal("", f.txtF.Text)
        ' KeyChar zero means the key was rejected; a lowercase t comes back as T.
        Assert.Equal(ChrW(0), Taste(f.txtF, "#"c).KeyChar)
        Assert.Equal("T"c, Taste(f.txtF, "t"c).KeyChar)
        f.txtF.Text = "(A)*COS(T)+"
        f.btBS.PerformClick()
        ' btBS removed the trailing plus sign. The caret is put at the end, because btVarD inserts
        ' "(D)" at the caret position.
        f.txtF.SelectionStart = Len(f.txtF.Text)
        f.btVarD.PerformClick()
        Assert.Equal("(A)*COS(T)(D)", f.txtF.Text)
        f.ob2yp.Checked = True
        ' The chosen option button picks the target field, and double-clicking the editor copies
        ' its text there.
        Doppelklick(f.txtF)
        Assert.Equal("(A)*COS(T)(D)", f.txtFkt2yp.Text)
        f.txtFkt4xp.Text = "SIN(T)"
        Doppelklick(f.txtFkt4xp)
        ' Double-clicking a formula field copies it back into the editor.
        Assert.Equal("SIN(T)", f.txtF.Text)
        f.btCF4.PerformClick()
        f.btCF7.PerformClick()
        Assert.Equal("", f.txtFkt2yp.Text & f.txtFkt4xp.Text)
        ' Puts the target choice back on the first option.
        f.ob1xp.Checked = True
    End Sub

    <Fact>
    Sub ParameterVorzeichenLoeschenUndNebentastatur()
        Dim f = Bereit()
        f.rbA.Checked = True
        f.btCA.PerformClick()
        ' With rbA checked, the keypad buttons write into parameter A: 2, decimal comma, 5.
        f.bt2.PerformClick() : f.btKom.PerformClick() : f.bt5.PerformClick()
        Assert.Equal("2,5", f.txtPAp.Text)
        f.btPM.PerformClick()
        Assert.Equal("-2,5", f.txtPAp.Text)
        f.btCA.PerformClick()
        f.btPM.PerformClick()
        ' The sign button on an empty field leaves just a minus sign.
        Assert.Equal("-", f.txtPAp.Text)
        f.rbA.Checked = False
        ' Ein Parameter der Formel ohne Wert wird gemeldet, statt zu zeichnen.
        f.txtFkt1xp.Text = "(B)*COS(T)" : f.txtFkt1yp.Text = "SIN(T)"
        f.btCB.PerformClick()
        Using m As New Meldungen
            f.btFKT1P.PerformClick()
            ' B is used in formula 1 but its field was cleared, so a message appears instead of a
            ' curve.
            Assert.Contains("Parameter B ist in Formel1-x gesetzt", m.Texte.Single())
        End Using
        f.btCF1.PerformClick() : f.btCF2.PerformClick() : f.btCA.PerformClick()
    End Sub

    <Fact>
    Sub GespeicherteFormelnWaehlenSpeichernUndLoeschen()
        Dim f = Bereit()
        ' The formula file is looked for in the directory of the form's assembly.
        Dim datei = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(frmParameter).Assembly.Location), "FunctionsParam.txt")
        Dim erste = IO.File.ReadAllLines(datei)(0)
        f.cbFunktionenP.SelectedIndex = 0
        ' File lines have the form name|formula, and choosing the first entry loads the part after
        ' the first bar.
        Assert.Equal(erste.Substring(erste.IndexOf("|") + 1), f.txtF.Text)

        f.txtF.Text = "(A)*SIN(2(T))"
        Using e As New Eingabe("Funktion speichern", "Testkurve")
            ' Eingabe answers the prompt titled "Funktion speichern" with "Testkurve".
            f.cbSpeichernP.PerformClick()
        End Using
        Assert.Contains("Testkurve|(A)*SIN(2(T))", IO.File.ReadAllLines(datei))

        ' A newly saved formula is appended, so it is the last combo entry. Combo entries end in
        ' |name, the reverse order of the file lines.
        f.cbFunktionenP.SelectedIndex = f.cbFunktionenP.Items.Count - 1
        Assert.EndsWith("|Testkurve", f.cbFunktionenP.Text)
        Using m As New Meldungen
            f.btCFKTp.PerformClick()
            Assert.Contains("löschen?", m.Texte.Single())
        End Using
        ' After the confirmation question, the entry is gone from both the file and the combo
        ' list.
        Assert.DoesNotContain(IO.File.ReadAllLines(datei), Function(z) z.StartsWith("Testkurve"))
        Assert.DoesNotContain(f.cbFunktionenP.Items.Cast(Of String), Function(z) z.EndsWith("|Testkurve"))
    End Sub

    <Fact>
    Sub AbgebrochenerNameSpeichertNichts()
        Dim f = Bereit()
        Dim datei = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(frmParameter).Assembly.Location), "FunctionsParam.txt")
        Dim vorher = IO.File.ReadAllLines(datei)
        f.txtF.Text = "(A)*COS(3(T))"
        Using e As New Eingabe("Funktion speichern", "")
            f.cbSpeichernP.PerformClick()
        End Using
        ' An empty name is treated as cancelled, and the file stays unchanged line for line.
        Assert.Equal(vorher, IO.File.ReadAllLines(datei))
    End Sub

    <Fact>
    Sub HilfeOeffnetSich()
        Dim f = Bereit()
        f.btHelp.PerformClick()
        Assert.True(Fenster.frmHelpFunktionenParam.Visible)
        ' The help window is closed so it does not remain open for later tests.
        Fenster.frmHelpFunktionenParam.Close()
    End Sub
End Class
