Public Class FrmGleichungenTests
    <Fact>
    Sub QuadratischUeberTastenUndAnHauptfenster()
        Dim m = Hauptfenster()
        Dim f = Zeige(Fenster.frmQuadGlei)
        f.btC.PerformClick()
        f.rbA.Checked = True : f.bt1.PerformClick()
        f.rbB.Checked = True : f.bt5.PerformClick() : f.btPM.PerformClick()
        f.rbC.Checked = True : f.bt6.PerformClick()
        f.btBerechnen.PerformClick()
        Assert.Equal({"3", "2"}, {f.lblX1.Text, f.lblX2.Text})
        f.btX1toX.PerformClick()
        Assert.Equal("3", m.txtInput.Text)
    End Sub

    <Fact>
    Sub QuadratischKomplex()
        Dim f = Zeige(Fenster.frmQuadGlei)
        f.txtA.Text = "1" : f.txtB.Text = "0" : f.txtC.Text = "1"
        f.btBerechnen.PerformClick()
        Assert.Equal({"1 * i", "-1 * i"}, {f.lblX1.Text, f.lblX2.Text})
        f.txtB.Text = "2" : f.txtC.Text = "5"
        f.btBerechnen.PerformClick()
        Assert.Equal({"-1 + j * 2", "-1 - j * 2"}, {f.lblX1.Text, f.lblX2.Text})
    End Sub

    <Fact>
    Sub KubischDreiReelleWurzeln()
        Dim m = Hauptfenster()
        Dim f = Zeige(Fenster.frmKubiGlei)
        f.txtA.Text = "1" : f.txtB.Text = "-6" : f.txtC.Text = "11" : f.txtD.Text = "-6"
        f.btBerechnen.PerformClick()
        Assert.Equal({"1", "2", "3"}, {f.lblX1.Text, f.lblX2.Text, f.lblX3.Text}.OrderBy(Function(s) s))
        f.btX3toX.PerformClick()
        Assert.Equal(f.lblX3.Text, m.txtInput.Text)
        ' x³ - 0,01x: kleine Diskriminante, aber drei verschiedene Wurzeln
        f.txtB.Text = "0" : f.txtC.Text = "-0,01" : f.txtD.Text = "0"
        f.btBerechnen.PerformClick()
        Assert.Equal({"-0,1", "0", "0,1"}, {f.lblX1.Text, f.lblX2.Text, f.lblX3.Text}.OrderBy(Function(s) CDbl(s)))
    End Sub

    <Fact>
    Sub ANullUndFalscheEingabe()
        Dim k = Zeige(Fenster.frmKubiGlei)
        k.txtA.Text = "0" : k.txtB.Text = "1" : k.txtC.Text = "1" : k.txtD.Text = "1"
        k.btBerechnen.PerformClick()
        Assert.Equal("ERROR, da A = 0 !", k.lblX1.Text)
        Dim q = Zeige(Fenster.frmQuadGlei)
        q.txtA.Text = "0" : q.txtB.Text = "2" : q.txtC.Text = "-4"
        q.btBerechnen.PerformClick()
        Assert.Equal({"2", "---"}, {q.lblX1.Text, q.lblX2.Text})
        q.txtA.Text = "-"
        q.btBerechnen.PerformClick()
        Assert.Equal("ERROR", q.lblX1.Text)
    End Sub

    <Fact>
    Sub KonstanteAnHauptfenster()
        Dim m = Hauptfenster()
        Dim f = Zeige(Fenster.frmKonstante)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.lblFallbeschl, {EventArgs.Empty})
        f.bt2X.PerformClick()
        Assert.Equal("9,80665", m.txtInput.Text)
    End Sub

    <Fact>
    Sub DatenwolkeZeigtStatistikDerXYDaten()
        Dim m = Hauptfenster()
        m.txtInput.Text = "0 # 0" : m.btInXY.PerformClick()
        m.btCXY.PerformClick()
        For Each paar In {"1 # 2", "2 # 4", "3 # 5"}
            m.txtInput.Text = paar
            m.btInXY.PerformClick()
        Next
        Fenster.frmDatenwolke = Nothing
        m.btDatenwolke.PerformClick()
        Dim f = Fenster.frmDatenwolke
        Assert.Equal({"3", "2,00", "3,67", "0,982"}, {f.lblDAnzahlXY.Text, f.lblMWX.Text, f.lblMWY.Text, f.lblKKXY.Text})
        Assert.Equal("Y = 0,667 + 1,500 x", f.lblRGY.Text)
    End Sub
End Class
