Imports System.Reflection

Public Class FrmKurvendiskussionTests
    ''' <summary>Öffnet das Fenster über den Knopf des Hauptfensters, trägt die Koeffizienten ein und startet die Kurvendiskussion.</summary>
    Private Function Analyse(a As String, b As String, c As String, d As String, e As String) As frmKurvendiskussion
        Hauptfenster().btKurvendiskus.PerformClick()
        Dim f = Zeige(Fenster.frmKurvendiskussion)
        f.txtA.Text = a : f.txtB.Text = b : f.txtC.Text = c : f.txtD.Text = d : f.txtE.Text = e
        f.btStartKD.PerformClick()
        Return f
    End Function

    ''' <summary>Löst ein Ereignis eines Steuerelements so aus, wie Windows es täte (OnDoubleClick, OnKeyPress, OnMouseDown).</summary>
    Private Sub Ausloesen(c As Control, methode As String, args As EventArgs)
        c.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {args})
    End Sub

    ''' <summary>Zählt die Bildpunkte der Farbe in der Zeichenfläche, wie sie auf dem Bildschirm steht.</summary>
    Private Function Bildpunkte(f As frmKurvendiskussion, farbe As Color) As Integer
        Bildpunkte = 0
        Using bmp As New Bitmap(430, 430), g = Graphics.FromImage(bmp)
            g.CopyFromScreen(f.lblBG.PointToScreen(Point.Empty), Point.Empty, bmp.Size)
            For x = 0 To 429
                For y = 0 To 429
                    If bmp.GetPixel(x, y).ToArgb() = farbe.ToArgb() Then Bildpunkte += 1
                Next
            Next
        End Using
    End Function

    Private Function Bildpunkt(f As frmKurvendiskussion, x As Integer, y As Integer) As Integer
        Using bmp As New Bitmap(430, 430), g = Graphics.FromImage(bmp)
            g.CopyFromScreen(f.lblBG.PointToScreen(Point.Empty), Point.Empty, bmp.Size)
            Return bmp.GetPixel(x, y).ToArgb()
        End Using
    End Function

    Private Function Nullstellen(f As frmKurvendiskussion) As String()
        Return {f.txtP01X.Text, f.txtP02X.Text, f.txtP03X.Text, f.txtP04X.Text}.Where(Function(s) s <> "").OrderBy(Function(s) CDbl(s)).ToArray()
    End Function

    <Fact>
    Sub Analyse4Grades()
        Dim f = Analyse("1", "", "-5", "", "4")
        Assert.Equal({"-2", "-1", "1", "2"}, Nullstellen(f))
        Assert.Equal("+4*(X)^3-10*(X)", f.txtFKT2.Text)
        Assert.Equal({"1,5811", "-2,2500", "min"}, {f.txtPE1X.Text, f.txtPE1Y.Text, f.lblMMPE1.Text})
        Assert.Equal({"0", "4,0000", "max"}, {f.txtPE3X.Text, f.txtPE3Y.Text, f.lblMMPE3.Text})
        Assert.Equal({"0,9129", "0,5278", "-0,9129"}, {f.txtPW1X.Text, f.txtPW1Y.Text, f.txtPW2X.Text})
        Assert.Equal("4", f.txtPYY.Text)
    End Sub

    <Fact>
    Sub Analyse3GradesMitBeruehrenderNullstelle()
        Dim f = Analyse("", "1", "", "-3", "2")
        Assert.Equal({"-2,0000", "1,0000"}, Nullstellen(f))
        Assert.Equal({"1,0000", "0,0000", "min"}, {f.txtPE1X.Text, f.txtPE1Y.Text, f.lblMMPE1.Text})
        Assert.Equal({"-1,0000", "4,0000", "max"}, {f.txtPE2X.Text, f.txtPE2Y.Text, f.lblMMPE2.Text})
        Assert.Equal({"0,0000", "2,0000"}, {f.txtPW1X.Text, f.txtPW1Y.Text})
        ' Drei nahe Nullstellen: die kleine Diskriminante ist keine Doppelwurzel
        Assert.Equal({"-0,1000", "0,0000", "0,1000"}, Nullstellen(Analyse("", "1", "", "-0,01", "")))
    End Sub

    <Fact>
    Sub AnalyseLinear()
        Dim f = Analyse("", "", "", "2", "-5")
        Assert.Equal({"+2*(X)-5", "2,5000"}, {f.txtFKT1.Text, f.txtP01X.Text})
        Assert.Equal("1*(X)^4", Analyse("1", "", "", "", "").txtFKT1.Text)    'kein Rechenzeichen am Ende
    End Sub

    <Fact>
    Sub Analyse2GradesOhneReelleNullstellen()
        Dim f = Analyse("", "", "1", "2", "5")
        Assert.Empty(Nullstellen(f))
        Assert.Equal({"-1,0000", "4,0000", "min", "5"}, {f.txtPE1X.Text, f.txtPE1Y.Text, f.lblMMPE1.Text, f.txtPYY.Text})
    End Sub

    <Fact>
    Sub EnterSpringtInsNaechsteKoeffizientenfeld()
        Dim f = Analyse("1", "2", "3", "4", "5")
        For Each t In {f.txtC, f.txtD, f.txtE}
            Ausloesen(t, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Next
        Assert.Equal({"1", "2", "3", "", "", ""}, {f.txtA.Text, f.txtB.Text, f.txtC.Text, f.txtD.Text, f.txtE.Text, f.txtP01X.Text})
    End Sub

    <Fact>
    Sub DoppelklickKopiertErgebnisInDieFormel()
        Dim f = Analyse("1", "", "-5", "", "4")
        Ausloesen(f.txtP02X, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("P02X = " & f.txtP02X.Text, f.txtF.Text)
        Ausloesen(f.txtPW2Y, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("PW2Y = 0,5278", f.txtF.Text)
    End Sub

    <Fact>
    Sub FormeleditorUndWertAnDerStelle()
        Dim f = Zeige(Fenster.frmKurvendiskussion)
        f.btC.PerformClick()
        f.btVarX.PerformClick() : f.btHoch.PerformClick() : f.bt2.PerformClick() : f.btPlus.PerformClick() : f.bt1.PerformClick()
        f.obF4.Checked = True
        Ausloesen(f.txtF, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("(X)^2+1", f.txtFKT4.Text)
        f.txtX.Text = "2,5"
        f.btGleich.PerformClick()
        Assert.Equal("7,25", f.lblErgebnis.Text)
        f.txtF.Text = "(X)^2+"
        f.btGleich.PerformClick()
        Assert.Equal("Rechenzeichen am Ende!", f.lblErgebnis.Text)
    End Sub

    <Fact>
    Sub WertAnDerStelleMitPiUndE()
        Dim f = Zeige(Fenster.frmKurvendiskussion)
        f.txtF.Text = "SIN((PI)/2)"
        f.btGleich.PerformClick()
        Assert.Equal("1", f.lblErgebnis.Text)
        f.txtF.Text = "(E)"
        f.btGleich.PerformClick()
        Assert.StartsWith("2,718", f.lblErgebnis.Text)
    End Sub

    <Fact>
    Sub FunktionsfelderZeichnen()
        Dim f = Zeige(Fenster.frmKurvendiskussion)
        f.btReset.PerformClick()
        f.btCFkt.PerformClick()
        Application.DoEvents()
        f.lblF3.BackColor = Color.Lime : f.lblF5.BackColor = Color.Magenta
        f.txtFKT3.Text = "(X)"
        f.txtHilfsgleichung.Text = "SIN((X))*5"
        Using m As New Meldungen
            f.btZ3.PerformClick()
            f.btZHG.PerformClick()
            Assert.Empty(m.Texte)
        End Using
        Assert.True(Bildpunkte(f, Color.Lime) > 300)
        Assert.True(Bildpunkte(f, Color.Magenta) > 300)
    End Sub

    <Fact>
    Sub Funktion1UeberspringtUndefiniertePunkte()
        Dim f = Zeige(Fenster.frmKurvendiskussion)
        f.btReset.PerformClick()
        f.lblF1.BackColor = Color.Orange
        f.txtFKT1.Text = "SQR((X))"
        Using m As New Meldungen
            f.btF1.PerformClick()
            f.txtFKT1.Text = ""                 ' sonst zeichnet btReset sie in späteren Tests mit
            Assert.Empty(m.Texte)
        End Using
        Assert.True(Bildpunkte(f, Color.Orange) > 100)
    End Sub

    <Fact>
    Sub KlickUndZoom()
        Dim f = Zeige(Fenster.frmKurvendiskussion)
        f.btReset.PerformClick()
        Ausloesen(f.lblBG, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 258, 172, 0))
        Assert.Equal("Po1( 2 ; 2 )", f.lblPo.Text)
        Ausloesen(f.lblBG, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 258, 172, 0))
        Assert.Equal({"1", "3", "1", "3", "10"}, {f.txtIX1.Text, f.txtIX2.Text, f.txtIY1.Text, f.txtIY2.Text, f.lblZoom.Text})
        f.btReset.PerformClick()
        Assert.Equal({"-10", "1"}, {f.txtIX1.Text, f.lblZoom.Text})
        ' Nach dem Zurücksetzen zeichnet eine Bereichsänderung wieder neu (bolRefresh bleibt nicht hängen).
        Assert.False(f.bolRefresh)
    End Sub

    <Fact>
    Sub HilfslinienImAbstandPi()
        Dim f = Zeige(Fenster.frmKurvendiskussion)
        f.btReset.PerformClick()
        f.lblFHA.BackColor = Color.Blue
        f.txtYA.Text = "1Pi"
        f.btHilfslinien.PerformClick() : f.btHilfslinien.PerformClick()
        ' Bereich -10..10 auf 430 Punkten: waagrechte Linien alle Pi * 21,5 = 67,5 Punkte neben der x-Achse (215).
        Using bmp As New Bitmap(430, 430), g = Graphics.FromImage(bmp)
            g.CopyFromScreen(f.lblBG.PointToScreen(Point.Empty), Point.Empty, bmp.Size)
            Assert.Equal(Color.Blue.ToArgb(), bmp.GetPixel(100, 215 - 68).ToArgb())
            Assert.NotEqual(Color.Blue.ToArgb(), bmp.GetPixel(100, 215 - 43).ToArgb())
        End Using
    End Sub

    <Fact>
    Sub YAchseBeiPositivemWertebereich()
        Dim f = Zeige(Fenster.frmKurvendiskussion)
        f.btReset.PerformClick()
        f.lblFHA.BackColor = Color.Blue
        f.txtIX1.Text = "-5" : f.txtIY1.Text = "1"
        ' x -5..10 auf 430 Punkten: die y-Achse steht bei 143, die x-Achse (Y0 = 478) außerhalb.
        Assert.Equal(Color.Blue.ToArgb(), Bildpunkt(f, 143, 300))
        f.btReset.PerformClick()
    End Sub

    <Fact>
    Sub BereichZeichnetNachTasteInYAbstNeu()
        Dim f = Zeige(Fenster.frmKurvendiskussion)
        f.btReset.PerformClick()
        f.lblFHA.BackColor = Color.Blue
        Ausloesen(f.txtYA, "OnKeyPress", New KeyPressEventArgs("2"c))
        f.txtIX1.Text = "-5"
        Assert.Equal(Color.Blue.ToArgb(), Bildpunkt(f, 143, 100))
        f.btReset.PerformClick()
    End Sub

    <Fact>
    Sub HilfeZeigtText()
        Dim f = Zeige(Fenster.frmKurvendiskussion)
        f.btHelp.PerformClick()
        Application.DoEvents()
        Assert.True(Fenster.frmHelpKD.Visible)
        Assert.Contains("Nullstellen", Fenster.frmHelpKD.txtHilfe.Text)
        Fenster.frmHelpKD.Close()
    End Sub
End Class
