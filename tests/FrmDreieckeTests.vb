''' <summary>
''' Drives frmDreiecke through its check boxes and buttons and compares the shown results, written
''' with a decimal comma and four places, against values worked out by hand. Rechne is the common
''' path: it resets the form, ticks exactly the given boxes, fills the matching txt fields and
''' presses Start. Each test therefore depends only on its own inputs plus the option buttons and
''' drawing boxes it sets itself. Messages are checked through the texts collected in Meldungen,
''' drawings by reading pixels of lblBG.Image, and the colour test also closes and reopens the form.
''' </summary>
Public Class FrmDreieckeTests

    ''' <summary>Setzt die Häkchen genau bei den genannten Eingaben, trägt die Werte ein und rechnet.</summary>
    Private Shared Function Rechne(ParamArray Werte() As Object) As frmDreiecke
        Dim f = Zeige(Fenster.frmDreiecke)
        Dim boxen = {f.cbSA, f.cbSB, f.cbSC, f.cbWA, f.cbWB, f.cbWC}
        ' All six boxes are cleared before btClear, so no tick left over from an earlier test adds
        ' an extra given.
        For Each cb In boxen : cb.Checked = False : Next
        f.btClear.PerformClick()
        ' Werte alternates check box and text, so it must have an even length; the text field is
        ' found by swapping the cb prefix for txt, so cbSA gives txtSA.
        For i = 0 To Werte.Length - 1 Step 2
            Dim cb As CheckBox = Werte(i)
            cb.Checked = True
            f.Controls.Find("txt" & cb.Name.Substring(2), True)(0).Text = Werte(i + 1)
        Next
        f.btStart.PerformClick()
        Return f
    End Function

    <Fact>
    Sub DreiSeiten345()
        Dim f = Fenster.frmDreiecke
        Rechne(f.cbSA, "3", f.cbSB, "4", f.cbSC, "5")
        ' 3-4-5 is right-angled: A = atan(3/4) = 36.8699°, area 3·4/2 = 6, perimeter 12,
        ' circumradius half the hypotenuse 2.5 and inradius (3+4-5)/2 = 1.
        Assert.Equal({"36,8699", "53,1301", "90,0000"}, {f.txtWA.Text, f.txtWB.Text, f.txtWC.Text})
        Assert.Equal("6,0000", f.txtFA.Text)
        Assert.Equal("12,0000", f.txtUU.Text)
        Assert.Equal("2,5000", f.txtRU.Text)
        Assert.Equal("1,0000", f.txtRI.Text)
    End Sub

    <Fact>
    Sub SeiteWinkelSeite()
        Dim f = Fenster.frmDreiecke
        Rechne(f.cbSA, "5", f.cbSB, "3", f.cbWC, "60")
        ' Law of cosines: c² = 25 + 9 - 2·5·3·cos 60° = 19, so c = 4.3589.
        Assert.Equal({"83,4132", "36,5868", "4,3589"}, {f.txtWA.Text, f.txtWB.Text, f.txtSC.Text})
    End Sub

    <Fact>
    Sub ZweiLoesungen()
        Dim f = Fenster.frmDreiecke
        ' Both options start unchecked, so the form has to show them itself once it finds the
        ' ambiguous case.
        f.ob1.Checked = False : f.ob2.Checked = False
        Using m As New Meldungen
            Rechne(f.cbSA, "3", f.cbSB, "4", f.cbWA, "30")
            Application.DoEvents()
            Assert.Contains(m.Texte, Function(t) t.Contains("2 Möglichkeiten"))
        End Using
        Assert.True(f.ob1.Visible And f.ob2.Visible)
        f.ob1.PerformClick()
        ' sin B = 4·sin 30°/3 = 0.6667 gives B = 41.8103° or 138.1897°; then C = 108.19° or
        ' 11.81°, and c = 3·sin C/sin 30° = 5.7002 or 1.2280.
        Assert.Equal({"41,8103", "5,7002"}, {f.txtWB.Text, f.txtSC.Text})
        f.ob2.PerformClick()
        Assert.Equal({"138,1897", "1,2280"}, {f.txtWB.Text, f.txtSC.Text})
    End Sub

    <Fact>
    Sub ZweiteVarianteSeitenhalbierende()
        ' Kurze Seite 3, lange Seite 4, Winkel 30 gegenüber der kurzen: ob2 gibt den stumpfen Winkel 138,19°,
        ' die Seitenhalbierende durch seine Ecke ist 1,1198 (in allen sechs Fällen)
        Dim f = Fenster.frmDreiecke
        ' Each tuple holds the short side, the long side, the angle opposite the short side and
        ' the median through the vertex opposite the long side, where the obtuse angle lies.
        Dim faelle = {(f.cbSA, f.cbSB, f.cbWA, f.txtSHB), (f.cbSB, f.cbSA, f.cbWB, f.txtSHA),
                      (f.cbSA, f.cbSC, f.cbWA, f.txtSHC), (f.cbSC, f.cbSA, f.cbWC, f.txtSHA),
                      (f.cbSB, f.cbSC, f.cbWB, f.txtSHC), (f.cbSC, f.cbSB, f.cbWC, f.txtSHB)}
        Dim werte As New List(Of String)
        For Each fall In faelle
            ' ob2 is set before every Rechne, so each case takes the obtuse solution.
            f.ob1.Checked = False : f.ob2.Checked = True
            Rechne(fall.Item1, "3", fall.Item2, "4", fall.Item3, "30")
            werte.Add(fall.Item4.Text)
        Next
        f.ob2.Checked = False
        ' With the obtuse solution the third side is 1.2280, so the median is ½·√(2·3² + 2·1.228²
        ' - 4²) = ½·√5.016 = 1.1198.
        Assert.Equal(Enumerable.Repeat("1,1198", 6), werte)
    End Sub

    <Fact>
    Sub GrenzfallRechterWinkelBeiB()
        ' b = 2, c = 1, C = 30: c ist die Höhe b·sin C, der rechte Winkel liegt bei B
        Dim f = Fenster.frmDreiecke
        ' sin B = 2·sin 30°/1 is exactly 1, the boundary between no solution and two solutions, so
        ' a single right angle at B is expected, with a = 1·sin 60°/sin 30° = 1.7321.
        Rechne(f.cbSB, "2", f.cbSC, "1", f.cbWC, "30")
        Assert.Equal({"60,0000", "90,0000", "1,7321"}, {f.txtWA.Text, f.txtWB.Text, f.txtSA.Text})
    End Sub

    <Fact>
    Sub WinkelsummeZweierWinkelMeldet()
        ' Zwei gegebene Winkel mit der Summe 180 und eine Seite: jede der neun Kombinationen meldet die Winkelsumme
        Dim f = Fenster.frmDreiecke
        Dim erwartet As New List(Of String), ist As New List(Of String)
        ' Three angle pairs times three sides give nine runs; the pair 100 and 80 always sums to
        ' 180.
        For Each w In {(f.cbWA, f.cbWB, "A + B"), (f.cbWA, f.cbWC, "A + C"), (f.cbWB, f.cbWC, "B + C")}
            For Each s In {f.cbSA, f.cbSB, f.cbSC}
                Using m As New Meldungen
                    Rechne(w.Item1, "100", w.Item2, "80", s, "5")
                    Application.DoEvents()
                    erwartet.Add("Die Winkelsumme " & w.Item3 & " >=180°." & vbNewLine & "Das ergibt kein Dreieck.|5")
                    ' Joining with / makes any second message visible in the string, and the
                    ' appended side texts must be just the given 5, so no side was computed.
                    ist.Add(String.Join("/", m.Texte) & "|" & f.txtSA.Text & f.txtSB.Text & f.txtSC.Text)
                End Using
            Next
        Next
        Assert.Equal(erwartet, ist)
    End Sub

    <Fact>
    Sub LeeresAngehaktesFeldMeldet()
        Dim f = Fenster.frmDreiecke
        Using m As New Meldungen
            ' WC is ticked but left empty, which must stop the calculation and leave txtSC blank.
            Rechne(f.cbSA, "5", f.cbSB, "3", f.cbWC, "")
            Application.DoEvents()
            Assert.Contains(m.Texte, Function(t) t.Contains("darf leer sein"))
        End Using
        Assert.Equal("", f.txtSC.Text)
    End Sub

    <Fact>
    Sub FarbeWaehlenZeichnenUndBehalten()
        Dim f = Fenster.frmDreiecke
        ' Both bisector fields start pink, so the later check that only wa turned purple cannot
        ' pass by chance.
        f.cbWHA.Checked = True : f.txtWHA.BackColor = Color.Pink : f.txtWHC.BackColor = Color.Pink
        Rechne(f.cbSA, "3", f.cbSB, "4", f.cbSC, "5")
        ' Doppelklick auf die Winkelhalbierende wa öffnet frmColor
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.txtWHA, {EventArgs.Empty})
        Application.DoEvents()
        Dim c = Fenster.frmColor
        Dim lila = Color.Purple.ToArgb()
        ' Picks the colour button whose ARGB equals purple; First throws if frmColor offers none.
        c.pnlFarben.Controls.Cast(Of Button)().First(Function(b) b.BackColor.ToArgb() = lila).PerformClick()
        c.btOK.PerformClick()
        Assert.Equal(lila, f.txtWHA.BackColor.ToArgb())
        Assert.NotEqual(lila, f.txtWHC.BackColor.ToArgb())
        ' wa ist in ihrer Farbe gezeichnet
        Dim bild As Bitmap = f.lblBG.Image
        ' Scans every pixel of the drawing for one in exactly that purple.
        Assert.True(Enumerable.Range(0, bild.Width).Any(Function(x) Enumerable.Range(0, bild.Height).Any(Function(y) bild.GetPixel(x, y).ToArgb() = lila)))
        ' beim Schließen in Dreiecke.ini gespeichert, beim nächsten Öffnen wieder geladen
        f.Close()
        Application.DoEvents()
        ' IsDisposed confirms that the close went through before a fresh form is shown and
        ' checked.
        Assert.True(f.IsDisposed)
        Assert.Equal(lila, Zeige(Fenster.frmDreiecke).txtWHA.BackColor.ToArgb())
    End Sub

    <Fact>
    Sub MittelsenkrechteARechterWinkelB()
        ' a = 3, c = 4, B = 90: a steht senkrecht über B, ihre Mittelsenkrechte läuft waagrecht durch die Mitte von a
        Dim f = Fenster.frmDreiecke
        ' Only the perpendicular bisector of a is drawn, and cbMSB is cleared, so only one such
        ' line is in the picture.
        f.cbMSA.Checked = True : f.cbMSB.Checked = False
        Rechne(f.cbSA, "3", f.cbSC, "4", f.cbWB, "90")
        f.cbMSA.Checked = False
        Dim bild As Bitmap = f.lblBG.Image, farbe = f.cbMSA.BackColor.ToArgb()
        ' The middle of a is taken halfway, by integer division, between a row 23 px above label B
        ' and a row 16 px below the top of label C.
        Dim yMitte = (f.lblB.Top - 23 + f.lblC.Top + 16) \ 2
        ' A horizontal line must hit both the first and the second-to-last column in one row
        ' within two pixels of that middle.
        Assert.Contains(Enumerable.Range(yMitte - 2, 5), Function(y) bild.GetPixel(1, y).ToArgb() = farbe And bild.GetPixel(bild.Width - 2, y).ToArgb() = farbe)
    End Sub
End Class
