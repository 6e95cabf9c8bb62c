Public Class FrmKomplexTests

    Private Shared Function Komplex() As frmKomplex
        Dim f = Zeige(Fenster.frmKomplex)
        f.btC.PerformClick()
        Return f
    End Function

    Private Shared Sub Tasten(f As frmKomplex, ParamArray bt() As Button)
        For Each b In bt : b.PerformClick() : Next
    End Sub

    <Fact>
    Sub MalUeberDieTasten()
        Dim f = Komplex()
        Tasten(f, f.bt3, f.btVZPlus, f.bt4, f.btJ, f.btMal, f.bt1, f.btVZMinus, f.bt2, f.btJ, f.btGleich)
        Assert.Equal("11 - 2 j", f.txtResult.Text)
    End Sub

    <Fact>
    Sub BetragUndKehrwert()
        Dim f = Komplex()
        f.txtResult.Text = "3 + 4 j"
        f.btAbsBetrag.PerformClick()
        Assert.Equal("5", f.txtResult.Text)
        f.txtResult.Text = "1 + 1 j"
        f.bt1DurchX.PerformClick()
        Assert.Equal("0,5 - 0,5 j", f.txtResult.Text)
        f.txtResult.Text = "1 - 2E-05 j"
        f.btKonKom.PerformClick()
        Assert.Equal("1 + 2E-05 j", f.txtResult.Text)
    End Sub

    <Fact>
    Sub DurchNullGibtError()
        Dim f = Komplex()
        Tasten(f, f.bt1, f.btDurch, f.bt0, f.btGleich)
        Assert.Equal("ERROR", f.txtResult.Text)
        Tasten(f, f.btC, f.bt1, f.btDurch, f.bt0, f.btDurch)
        Assert.Equal("ERROR", f.txtResult.Text)
        f.txtResult.Text = "0"
        f.bt1DurchX.PerformClick()
        Assert.Equal("ERROR", f.txtResult.Text)
        f.btC.PerformClick()
        f.txtResult.Text = "0"
        Tasten(f, f.btHn, f.btVZMinus, f.bt1, f.btGleich)
        Assert.Equal("ERROR", f.txtResult.Text)
    End Sub

    <Fact>
    Sub MalKette()
        Dim f = Komplex()
        Tasten(f, f.bt2, f.btMal, f.bt3, f.btMal, f.bt4, f.btGleich)
        Assert.Equal("24", f.txtResult.Text)
    End Sub

    <Fact>
    Sub PotenzN()
        Dim f = Komplex()
        f.txtResult.Text = "1 + 1 j"
        Tasten(f, f.btHn, f.bt3, f.btGleich)
        Assert.Equal("-2 + 2 j", f.txtResult.Text)
        ' die nächste Ziffer beginnt eine neue Zahl
        f.bt7.PerformClick()
        Assert.Equal("7", f.txtResult.Text)
        ' nach einer gebrochenen Hochzahl rechnet "=" nicht nochmals die Potenz
        f.txtResult.Text = "2"
        Tasten(f, f.btHn, f.bt0, f.btKomma, f.bt5, f.btGleich, f.bt3, f.btGleich)
        Assert.Equal("3", f.txtResult.Text)
    End Sub

    <Fact>
    Sub BlindwiderstaendeUndRueckrechnung()
        Dim f = Komplex()
        f.cbEinhF.Text = "GHz" : f.cbEinhC.Text = "pF" : f.cbEinhL.Text = "pH"
        f.txtF.Text = "1" : f.txtC.Text = "1" : f.txtL.Text = "1000"
        Assert.Equal("-159,2 j", f.lblXC.Text)
        Assert.Equal("6,3 j", f.lblXL.Text)
        f.txtResult.Text = "50 - 159,1549 j"
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.txtRXC, {EventArgs.Empty})
        Assert.Equal({"50,0", "1,000", "-"}, {f.lblRXR.Text, f.lblRXC.Text, f.lblRXL.Text})
    End Sub

    <Fact>
    Sub FalscheEingabeGibtError()
        Dim f = Komplex()
        Tasten(f, f.bt3, f.btVZPlus, f.btVZPlus, f.bt4, f.btJ, f.btH2)
        Assert.Equal("ERROR", f.txtResult.Text)
        ' "=" auf leerer Anzeige rechnet nicht mit dem alten Operanden weiter.
        Tasten(f, f.btC, f.bt3, f.btVZPlus, f.bt4, f.btJ, f.btPlus, f.btGleich)
        Assert.Equal("ERROR", f.txtResult.Text)
        f.btC.PerformClick()
    End Sub

    <Fact>
    Sub Speicher()
        Dim f = Komplex()
        f.btMemC1.PerformClick()
        f.txtResult.Text = "3 + 4 j"
        f.btMemPlus1.PerformClick()
        f.txtResult.Text = "1 - 6 j"
        f.btMemPlus1.PerformClick()
        f.btMemR1.PerformClick()
        Assert.Equal("4 - 2 j", f.txtResult.Text)
    End Sub
End Class
