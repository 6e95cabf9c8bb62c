''' <summary>Die Fenster frmRom, frmIntegral, frmLogarithmus und frmAboutBox, geöffnet aus dem Hauptfenster.</summary>
Public Class FrmExtrasTests

    <Fact>
    Sub RoemischeZahlenInBeideRichtungen()
        Hauptfenster().btRom.PerformClick()
        Dim f = Zeige(Fenster.frmRom)
        ' MCMXCIV = 1000 + 900 + 90 + 4 = 1994; 2024 = MM + XX + IV.
        f.txtRom.Text = "MCMXCIV" : f.btRom2Dez.PerformClick()
        Assert.Equal("1994", f.txtDez.Text)
        f.txtDez.Text = "2024" : f.btDez2Rom.PerformClick()
        Assert.Equal("MMXXIV", f.txtRom.Text)
        Using m As New Meldungen
            ' IIII and 4000 are both refused: each leaves the other field at its previous value
            ' and adds one message, two in all.
            f.txtRom.Text = "IIII" : f.btRom2Dez.PerformClick()
            Assert.Equal("2024", f.txtDez.Text)
            f.txtDez.Text = "4000" : f.btDez2Rom.PerformClick()
            Assert.Equal("IIII", f.txtRom.Text)
            Assert.Equal(2, m.Texte.Count)
        End Using
    End Sub

    <Fact>
    Sub BestimmtesIntegral()
        Hauptfenster().btIntegral.PerformClick()
        Dim f = Zeige(Fenster.frmIntegral)
        f.txtF.Text = "(X)^2" : f.txtA.Text = "0" : f.txtB.Text = "3"
        f.btBerechnen.PerformClick()
        ' The integral of x² from 0 to 3 is 27/3 = 9, compared to nine decimal places.
        Assert.Equal(9.0, CDbl(f.lblErgebnis.Text), 9)
        f.txtF.Text = "SIN((X))" : f.txtB.Text = CStr(Math.PI)
        f.btBerechnen.PerformClick()
        ' The integral of sin from 0 to π is 2, and a graph must have been drawn as well.
        Assert.Equal(2.0, CDbl(f.lblErgebnis.Text), 9)
        Assert.NotNull(f.pbGraph.Image)
        f.txtF.Text = "2**(X)"
        f.btBerechnen.PerformClick()
        Assert.Equal("Zwei Rechenzeichen in Folge!", f.lblErgebnis.Text)
    End Sub

    <Fact>
    Sub IntegralUeberEineDefinitionsluecke()
        Dim f = Zeige(Fenster.frmIntegral)
        ' LOG is undefined at the lower bound 0, so exactly one message and ERROR are expected
        ' instead of a value.
        f.txtF.Text = "LOG((X))" : f.txtA.Text = "0" : f.txtB.Text = "1"
        Using m As New Meldungen
            f.btBerechnen.PerformClick()
            Assert.Single(m.Texte)
        End Using
        Assert.Equal("ERROR", f.lblErgebnis.Text)
    End Sub

    <Fact>
    Sub KurveAufLogarithmischenAchsen()
        Hauptfenster().FunktionenMitLogarithmischGeteiltenAchsenToolStripMenuItem.PerformClick()
        Dim f = Zeige(Fenster.frmLogarithmus)
        f.txtF.Text = "10^(X)" : f.txtXmin.Text = "0,1" : f.txtXmax.Text = "3" : f.cbLogX.Checked = False
        f.txtYmin.Text = "0,1" : f.txtYmax.Text = "1000" : f.cbLogY.Checked = True
        Using m As New Meldungen
            f.btZeichnen.PerformClick()
            Assert.Empty(m.Texte)
        End Using
        Assert.Equal("", f.lblMeldung.Text)
        ' 10^X ist bei logarithmischer Y-Achse eine Gerade: bei X = 1 (ein Drittel von 0,1 .. 3 weiter rechts)
        ' liegt sie auf der Höhe von 10, zwei Viertel der Dekaden 0,1 .. 1000 über dem unteren Rand.
        Dim bmp = CType(f.pbGraph.Image, Bitmap)
        Dim b = bmp.Width - 60, h = bmp.Height - 40
        ' The plot area is taken as starting 50 px from the left and 10 px from the top, with
        ' width minus 60 and height minus 40. X = 1 lies 0.9/2.9 of the way across, and 10 lies
        ' two of the four decades from 0.1 to 1000 up, so halfway.
        Dim px = 50 + CInt(b * (1 - 0.1) / (3 - 0.1)), py = 10 + h - CInt(h * 2 / 4)
        ' Allows three pixels either side of py for rounding.
        Dim blau = Enumerable.Range(py - 3, 7).Any(Function(y) bmp.GetPixel(px, y).ToArgb() = Color.Blue.ToArgb())
        Assert.True(blau)
        ' A logarithmic X axis cannot start at 0, so exactly one message is expected.
        f.cbLogX.Checked = True : f.txtXmin.Text = "0"
        Using m As New Meldungen
            f.btZeichnen.PerformClick()
            Assert.Single(m.Texte)
        End Using
    End Sub

    <Fact>
    Sub InfoZeigtDieAssemblyAngaben()
        Hauptfenster().InfoToolStripMenuItem.PerformClick()
        Dim f = Zeige(Fenster.frmAboutBox)
        Assert.Equal("Info über Taschenrechner", f.Text)
        Assert.Contains("1.0.0", f.LabelVersion.Text)
    End Sub
End Class
