Public Class FrmMainTests
    <Fact>
    Sub SummeUeberDieTasten()
        Dim f = Hauptfenster()
        f.btC.PerformClick()
        f.bt2.PerformClick()
        f.btPlus.PerformClick()
        f.bt3.PerformClick()
        f.btGleich.PerformClick()
        Assert.Equal("5", f.txtInput.Text)
    End Sub

    ''' <summary>Drückt C und dann die Tasten; gibt die Anzeige zurück.</summary>
    Private Shared Function Tasten(f As frmMain, ParamArray t() As Button) As String
        f.btC.PerformClick()
        For Each b In t : b.PerformClick() : Next
        Return f.txtInput.Text
    End Function

    ''' <summary>Schreibt den Wert in die Anzeige und drückt die Taste.</summary>
    Private Shared Function Mit(f As frmMain, Wert As String, Taste As Button) As Double
        f.txtInput.Text = Wert
        Taste.PerformClick()
        Return CDbl(f.txtInput.Text)
    End Function

    ''' <summary>Klick auf ein Label (txtDez, txtRadDeg), wie die Maus ihn auslöst.</summary>
    Private Shared Sub Klick(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Sub Kettenrechnung()
        Dim f = Hauptfenster()
        Assert.Equal("20", Tasten(f, f.bt2, f.btPlus, f.bt3, f.btMal, f.bt4, f.btGleich))
        Assert.Equal("-3", Tasten(f, f.bt9, f.btMinus, f.bt1, f.bt2, f.btGleich))
        Assert.Equal("3,5", Tasten(f, f.bt7, f.btDurch, f.bt2, f.btGleich))
        Assert.Equal("4", Tasten(f, f.bt2, f.btKomma, f.bt5, f.btPlus, f.bt1, f.btKomma, f.bt5, f.btGleich))
        Assert.Equal("1024", Tasten(f, f.bt2, f.btXhY, f.bt1, f.bt0, f.btGleich))
        Assert.Equal("10", Tasten(f, f.bt5, f.btXuberY, f.bt2, f.btGleich))
        ' x über y vor x^y, und = ohne Rechenzeichen behält die Anzeige
        Assert.Equal("100", Tasten(f, f.bt5, f.btXuberY, f.bt2, f.btXhY, f.bt2, f.btGleich))
        Assert.Equal("5", Tasten(f, f.bt5, f.btGleich))
    End Sub

    <Fact>
    Sub KommaNachRechenzeichenBeginntNeueZahl()
        Dim f = Hauptfenster()
        Assert.Equal("1,5", Tasten(f, f.bt3, f.btMal, f.btKomma, f.bt5, f.btGleich))
        Assert.Equal("1,25", Tasten(f, f.bt2, f.btKomma, f.bt5, f.btMal, f.btKomma, f.bt5, f.btGleich))
        Assert.Equal("0,5", Tasten(f, f.bt2, f.btGleich, f.btKomma, f.bt5))
    End Sub

    <Fact>
    Sub Prozent()
        Dim f = Hauptfenster()
        Assert.Equal("30", Tasten(f, f.bt2, f.bt0, f.bt0, f.btMal, f.bt1, f.bt5, f.btProzent))
        Assert.Equal("25", Tasten(f, f.bt5, f.bt0, f.btDurch, f.bt2, f.bt0, f.bt0, f.btProzent))
    End Sub

    <Fact>
    Sub Funktionstasten()
        Dim f = Hauptfenster()
        f.btC.PerformClick()
        Assert.Equal(6.25, Mit(f, "2,5", f.btQuadrat), 10)
        Assert.Equal(27, Mit(f, "3", f.btKubik), 10)
        Assert.Equal(4, Mit(f, "16", f.btSQR), 10)
        Assert.Equal(-2, Mit(f, "-8", f.btCUR), 10)
        Assert.Equal(0.25, Mit(f, "4", f.btReziprok), 10)
        Assert.Equal(Math.E, Mit(f, "1", f.btEhX), 10)
        Assert.Equal(1000, Mit(f, "3", f.bt10hX), 10)
        Assert.Equal(120, Mit(f, "5", f.btXFak), 10)
        Assert.Equal(-7, Mit(f, "7", f.btPM), 10)
        Assert.Equal(1, Mit(f, CStr(Math.E), f.btLnX), 10)
        Assert.Equal(3, Mit(f, "1000", f.btLgX), 10)
        f.btPi.PerformClick() : Assert.Equal(Math.PI, CDbl(f.txtInput.Text), 10)
        f.btE.PerformClick() : Assert.Equal(Math.E, CDbl(f.txtInput.Text), 10)
        ' Fehlerweg: x! nur für ganze Zahlen
        f.txtInput.Text = "2,5" : f.btXFak.PerformClick()
        Assert.Equal("ERROR", f.txtInput.Text)
    End Sub

    <Fact>
    Sub TrigonometrieGradUndBogenmass()
        Dim f = Hauptfenster()
        f.btC.PerformClick()
        f.txtRadDeg.Text = "deg"
        Assert.Equal(0.5, Mit(f, "30", f.btSinX), 10)
        Assert.Equal(0.5, Mit(f, "60", f.btCosX), 10)
        Assert.Equal(1, Mit(f, "45", f.btTanX), 10)
        Assert.Equal(90, Mit(f, "1", f.btASinX), 10)
        Assert.Equal(60, Mit(f, "0,5", f.btACosX), 10)
        Assert.Equal(45, Mit(f, "1", f.btATanX), 10)
        Klick(f.txtRadDeg)
        Assert.Equal("rad", f.txtRadDeg.Text)
        Assert.Equal(-1, Mit(f, CStr(Math.PI), f.btCosX), 10)
        Assert.Equal(Math.PI / 2, Mit(f, "1", f.btASinX), 10)
        Klick(f.txtRadDeg)
        Assert.Equal("deg", f.txtRadDeg.Text)
    End Sub

    <Fact>
    Sub Hyperbelfunktionen()
        Dim f = Hauptfenster()
        f.btC.PerformClick()
        Assert.Equal(Math.Sinh(1), Mit(f, "1", f.btSinhX), 10)
        Assert.Equal(Math.Cosh(1), Mit(f, "1", f.btCoshX), 10)
        Assert.Equal(Math.Tanh(1), Mit(f, "1", f.btTanhX), 10)
        Assert.Equal(1 / Math.Tanh(1), Mit(f, "1", f.btCothX), 10)
        Assert.Equal(1, Mit(f, CStr(Math.Sinh(1)), f.btASinhX), 10)
        Assert.Equal(1, Mit(f, CStr(Math.Cosh(1)), f.btACoshX), 10)
        Assert.Equal(0.5, Mit(f, CStr(Math.Tanh(0.5)), f.btATanhX), 10)
        Assert.Equal(2, Mit(f, CStr(1 / Math.Tanh(2)), f.btACothX), 10)
        f.txtInput.Text = "0,5" : f.btACoshX.PerformClick()
        Assert.Equal("ERROR", f.txtInput.Text)
    End Sub

    <Fact>
    Sub Winkelumrechnung()
        Dim f = Hauptfenster()
        f.btC.PerformClick()
        Assert.Equal(Math.PI, Mit(f, "180", f.btDeg2Rad), 10)
        Assert.Equal("rad", f.txtRadDeg.Text)
        Assert.Equal(180, Mit(f, f.txtInput.Text, f.btRad2Deg), 10)
        Assert.Equal("deg", f.txtRadDeg.Text)
        f.txtInput.Text = "12,5125" : f.btDeg2GMS.PerformClick()
        Assert.Equal("12,3045", f.txtInput.Text)
        Assert.Equal(12.5125, Mit(f, f.txtInput.Text, f.btGMS2Deg), 10)
        Assert.Equal("deg", f.txtRadDeg.Text)
        ' Ein negativer Winkel: Grad, Minuten und Sekunden seines Betrags mit dem Vorzeichen davor.
        f.txtInput.Text = "-12,5" : f.btDeg2GMS.PerformClick()
        Assert.Equal("-12,3000", f.txtInput.Text)
        Assert.Equal(-12.5, Mit(f, f.txtInput.Text, f.btGMS2Deg), 10)
    End Sub

    <Fact>
    Sub UmkehrfunktionenGmsUndYard()
        Dim f = Hauptfenster()
        f.btC.PerformClick()
        f.txtRadDeg.Text = "deg"
        For Each t In {f.btASinX, f.btACosX}
            f.txtInput.Text = "2" : t.PerformClick()
            Assert.Equal("ERROR", f.txtInput.Text)
        Next
        Assert.Equal(-Math.Log(200000000.0), Mit(f, "-100000000", f.btASinhX), 8)
        Assert.Equal(91.44, Mit(f, "100", f.btYard2M), 10)
        f.txtInput.Text = "12,1" : f.btDeg2GMS.PerformClick()
        Assert.Equal("12,0600", f.txtInput.Text)
        f.txtInput.Text = CStr(12 + 44.6 / 3600) : f.btDeg2GMS.PerformClick()
        Assert.Equal("12,0045", f.txtInput.Text)
        f.txtRadDeg.Text = "deg"
    End Sub

    <Fact>
    Sub TextOhneZahlStuerztNichtAb()
        Dim f = Hauptfenster()
        For Each t In {f.btKugelV, f.btKugelAo, f.btKreisU, f.btKreisF}
            f.txtInput.Text = "1 # 2" : t.PerformClick()
            Assert.Equal("ERROR", f.txtInput.Text)
        Next
        For Each t In {f.btM1P, f.btM1M, f.btM2P, f.btM2M, f.btM3P, f.btM3M, f.btM4P, f.btM4M,
                       f.btPlus, f.btMinus, f.btMal, f.btDurch, f.btXhY, f.btXuberY, f.btGleich}
            f.txtInput.Text = "1 # 2" : t.PerformClick()
            Assert.Equal("1 # 2", f.txtInput.Text)
        Next
        For Each t In {f.btC, f.btM1C, f.btM2C, f.btM3C, f.btM4C} : t.PerformClick() : Next
    End Sub

    <Fact>
    Sub KreisUndKugel()
        Dim f = Hauptfenster()
        f.btC.PerformClick()
        Assert.Equal(36 * Math.PI, Mit(f, "3", f.btKugelV), 10)
        Assert.Equal(36 * Math.PI, Mit(f, "3", f.btKugelAo), 10)
        Assert.Equal(6 * Math.PI, Mit(f, "3", f.btKreisU), 10)
        Assert.Equal(9 * Math.PI, Mit(f, "3", f.btKreisF), 10)
    End Sub

    <Fact>
    Sub Einheiten()
        Dim f = Hauptfenster()
        f.btC.PerformClick()
        Assert.Equal(27.8, Mit(f, "100", f.btKMH2MS), 10)
        Assert.Equal(36, Mit(f, "10", f.btMS2KMH), 10)
        Assert.Equal(6.215, Mit(f, "10", f.btKM2MI), 10)
        Assert.Equal(16.09, Mit(f, "10", f.btMI2KM), 10)
        Assert.Equal(73.5, Mit(f, "100", f.btPS2KW), 10)
        Assert.Equal(136, Mit(f, "100", f.btKW2PS), 10)
        Assert.Equal(3.048, Mit(f, "10", f.btFeet2M), 10)
        Assert.Equal(3.281, Mit(f, "1", f.btM2Feet), 10)
        Assert.Equal(2.54, Mit(f, "1", f.btInch2CM), 10)
        Assert.Equal(3.94, Mit(f, "10", f.btCM2Inch), 10)
        Assert.Equal(0.914, Mit(f, "1", f.btYard2M), 10)
        Assert.Equal(1.094, Mit(f, "1", f.btM2Yard), 10)
        Assert.Equal(37.8, Mit(f, "100", f.btF2C), 10)
        Assert.Equal(212, Mit(f, "100", f.btC2F), 10)
        Assert.Equal(0.45359237, Mit(f, "1", f.btLb2Kg), 10)
        Assert.Equal(2.20462262, Mit(f, "1", f.btKGzuLB), 10)
        Assert.Equal(3.785411784, Mit(f, "1", f.btGal2L), 10)
        Assert.Equal(1, Mit(f, "3,785411784", f.btL2Gal), 10)
    End Sub

    <Fact>
    Sub SpeicherM1bisM4()
        Dim f = Hauptfenster()
        For Each m In {
            ({f.btM1P, f.btM1M, f.btM1R, f.btM1C, f.btM1X}, f.txtM1),
            ({f.btM2P, f.btM2M, f.btM2R, f.btM2C, f.btM2X}, f.txtM2),
            ({f.btM3P, f.btM3M, f.btM3R, f.btM3C, f.btM3X}, f.txtM3),
            ({f.btM4P, f.btM4M, f.btM4R, f.btM4C, f.btM4X}, f.txtM4)}
            Dim t = m.Item1, M_ = m.Item2
            t(3).PerformClick()
            Assert.Equal("", M_.Text)
            Tasten(f, f.bt5, t(0), f.bt3, t(0), f.bt2, t(1))
            Assert.Equal("6", M_.Text)
            Assert.Equal("6", Tasten(f, t(2)))
            Tasten(f, f.bt9, t(4))
            Assert.Equal("6", f.txtInput.Text)
            Assert.Equal("9", M_.Text)
            t(3).PerformClick()
        Next
    End Sub

    <Fact>
    Sub RuecktasteUndLoeschen()
        Dim f = Hauptfenster()
        Assert.Equal("12", Tasten(f, f.bt1, f.bt2, f.bt3, f.btBS))
        f.btPlus.PerformClick()
        f.txtDez.Text = "hex"
        f.btC.PerformClick()
        Assert.Equal("0", f.txtInput.Text)
        Assert.Equal("dec", f.txtDez.Text)
        Assert.Equal("", f.lblZW.Text)
        ' C verwirft auch das offene "+"
        Assert.Equal("3", Tasten(f, f.bt3, f.btGleich))
    End Sub

    <Fact>
    Sub Zahlensysteme()
        Dim f = Hauptfenster()
        f.btC.PerformClick()
        For Each b In {"hex", "oct", "bin", "dec"}
            Klick(f.txtDez)
            Assert.Equal(b, f.txtDez.Text)
        Next
        f.txtInput.Text = "255"
        f.bt2HEX.PerformClick() : Assert.Equal("FF", f.txtInput.Text)
        f.bt2OCT.PerformClick() : Assert.Equal("377", f.txtInput.Text)
        f.bt2BIN.PerformClick() : Assert.Equal("11111111", f.txtInput.Text)
        f.bt2DEC.PerformClick() : Assert.Equal("255", f.txtInput.Text)
        Assert.Equal("dec", f.txtDez.Text)
        ' Tasten A-F schalten auf hex
        Tasten(f, f.bt1, f.btFh)
        Assert.Equal("hex", f.txtDez.Text)
        f.bt2DEC.PerformClick() : Assert.Equal("31", f.txtInput.Text)
        ' 8 ist keine Oktalziffer, 2 keine Binärziffer
        Tasten(f, f.bt1, f.bt8)
        f.txtDez.Text = "oct" : f.bt2DEC.PerformClick()
        Assert.Equal("ERROR", f.txtInput.Text)
        f.bt7.PerformClick() : Assert.Equal("7", f.txtInput.Text)
        f.txtDez.Text = "oct" : f.txtInput.Text = "17" : f.bt2DEC.PerformClick()
        Assert.Equal("15", f.txtInput.Text)
        f.txtDez.Text = "bin" : f.txtInput.Text = "102" : f.bt2DEC.PerformClick()
        Assert.Equal("ERROR", f.txtInput.Text)
        f.btC.PerformClick()
    End Sub

    <Fact>
    Sub NachErgebnisBeginntEineNeueZahl()
        Dim f = Hauptfenster()
        PaareLoeschen(f)
        f.btCX.PerformClick() : f.btM1C.PerformClick()
        Tasten(f, f.bt5, f.btM1P, f.bt2, f.btInX, f.bt4, f.btInX)
        For Each t In {f.btM1R, f.btM1X, f.btNX, f.btSummeX, f.btMWX, f.btVX, f.btSAbwX, f.bt2DEC, f.bt2HEX}
            Assert.Equal("7", Tasten(f, f.bt1, f.bt2, t, f.bt7))
        Next
        ' auch eine Hex-Ziffer beginnt nach einem Ergebnis neu
        Tasten(f, f.bt1, f.bt2, f.bt2HEX, f.btAh)
        Assert.Equal("A", f.txtInput.Text)
        f.btC.PerformClick() : f.btM1C.PerformClick() : f.btCX.PerformClick()
    End Sub

    <Fact>
    Sub PunktAufDerTastaturWirdKomma()
        Dim f = Hauptfenster()
        f.txtInput.Text = "2"
        flgKomma = 0
        Dim e As New KeyPressEventArgs("."c)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.txtInput, {e})
        Assert.Equal(","c, e.KeyChar)
        Assert.Equal(1, flgKomma)
        f.btC.PerformClick()
    End Sub

    ''' <summary>Bestätigt jeden Datei-Dialog (Speichern/Öffnen) mit seiner Standardtaste, oder bricht ihn ab.</summary>
    Private Class Dateidialoge
        Implements IDisposable
        Private ReadOnly Abbrechen As Boolean
        Private WithEvents Uhr As New Timer With {.Interval = 100, .Enabled = True}
        Sub New(Optional Abbrechen As Boolean = False)
            Me.Abbrechen = Abbrechen
        End Sub
        Private Sub Uhr_Tick(sender As Object, e As EventArgs) Handles Uhr.Tick
            For Each g As Form In Application.OpenForms.Cast(Of Form).ToList()
                Dim taste = If(Abbrechen, g.CancelButton, g.AcceptButton)
                If g.GetType().Name = "DialogForm" AndAlso taste IsNot Nothing Then CType(taste, Button).PerformClick()
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Uhr.Dispose()
        End Sub
    End Class

    Private Shared Sub Loesche(Datei As String)
        IO.File.Delete(IO.Path.Combine(My.Application.Info.DirectoryPath, Datei))
    End Sub

    <Fact>
    Sub StatistikXMitDatei()
        Dim f = Hauptfenster()
        PaareLoeschen(f)
        f.btCX.PerformClick()
        Assert.False(f.lblStatVorhX.Visible)
        Loesche("X.txt")
        Using New Dateidialoge
            f.cbXin.Checked = True
        End Using
        For Each t In {f.bt2, f.bt4, f.bt6}
            Tasten(f, t, f.btInX)
        Next
        Assert.True(f.lblStatVorhX.Visible)
        Assert.Equal({"3", "12", "56", "4", "4", "2"}, {f.btNX, f.btSummeX, f.btSummeXX, f.btMWX, f.btVX, f.btSAbwX}.Select(Function(b) Tasten(f, b)))
        Assert.Equal("3;6;36;12;56;4;4;2", IO.File.ReadAllLines(DateinameX).Last())
        f.btCX.PerformClick()
        Assert.Equal("0", Tasten(f, f.btNX))
        Using New Dateidialoge
            f.menXtxtLaden.PerformClick()
        End Using
        Assert.Equal({"3", "4", "2"}, {f.btNX, f.btMWX, f.btSAbwX}.Select(Function(b) Tasten(f, b)))
        f.btCX.PerformClick()
    End Sub

    <Fact>
    Sub StatistikYMitDatei()
        Dim f = Hauptfenster()
        PaareLoeschen(f)
        f.btCY.PerformClick()
        Loesche("Y.txt")
        Using New Dateidialoge
            f.cbYin.Checked = True
        End Using
        Tasten(f, f.bt1, f.btInY)
        Tasten(f, f.bt2, f.btInY)
        Assert.True(f.lblStatVorhY.Visible)
        Assert.Equal({"2", "3", "5", "1,5", "0,5"}, {f.btNY, f.btSummeY, f.btSummeYY, f.btMWY, f.btVY}.Select(Function(b) Tasten(f, b)))
        Assert.Equal(Math.Sqrt(0.5), CDbl(Tasten(f, f.btSAbwY)), 10)
        f.btCY.PerformClick()
        Assert.False(f.lblStatVorhY.Visible)
        Using New Dateidialoge
            f.menYtxtLaden.PerformClick()
        End Using
        Assert.Equal({"2", "1,5"}, {f.btNY, f.btMWY}.Select(Function(b) Tasten(f, b)))
        f.btCY.PerformClick()
    End Sub

    <Fact>
    Sub AbgebrochenerDateidialogSchreibtUndLiestNichts()
        Dim f = Hauptfenster()
        For Each d In {(f.cbXin, "X.txt", f.menXtxtLaden), (f.cbYin, "Y.txt", f.menYtxtLaden), (f.cbXYin, "XY.txt", f.menXYtxtLaden)}
            Dim datei = IO.Path.GetFullPath(d.Item2)
            IO.File.WriteAllText(datei, "alt")
            Using m As New Meldungen, dialoge As New Dateidialoge(Abbrechen:=True)
                d.Item1.Checked = True
                d.Item3.PerformClick()
                Assert.Empty(m.Texte)   'kein Ladefehler aus der Datei des Standardnamens
            End Using
            Assert.False(d.Item1.Checked)
            Assert.Equal("alt", IO.File.ReadAllText(datei))
            IO.File.Delete(datei)
        Next
    End Sub

    <Fact>
    Sub ZweihundertsterWertWirdNichtGezaehlt()
        Dim f = Hauptfenster()
        PaareLoeschen(f)
        f.btCX.PerformClick() : f.btCY.PerformClick()
        Using m As New Meldungen
            For Each t In {(f.btInX, "1", f.btNX, f.btCX), (f.btInY, "1", f.btNY, f.btCY), (f.btInXY, "1 # 2", f.btNX, f.btCXY)}
                For i = 1 To 201
                    f.txtInput.Text = t.Item2 : t.Item1.PerformClick()
                Next
                Assert.Equal("199", Tasten(f, t.Item3))
                t.Item4.PerformClick()
            Next
            Assert.Equal(6, m.Texte.Count)
        End Using
    End Sub

    <Fact>
    Sub AbgelehnterWertZaehltNicht()
        Dim f = Hauptfenster()
        PaareLoeschen(f)
        f.btCX.PerformClick() : f.btCY.PerformClick()
        For Each t In {(f.btInX, f.btNX, f.btMWX), (f.btInY, f.btNY, f.btMWY)}
            f.txtInput.Text = "" : t.Item1.PerformClick()
            Assert.Equal("ERROR", f.txtInput.Text)
            Tasten(f, f.bt2, t.Item1) : Tasten(f, f.bt4, t.Item1)
            Assert.Equal({"2", "3"}, {t.Item2, t.Item3}.Select(Function(b) Tasten(f, b)))
        Next
        f.btCX.PerformClick() : f.btCY.PerformClick()
        f.txtInput.Text = "A # 4" : f.btInXY.PerformClick()
        Assert.Equal("ERROR", f.txtInput.Text)
        Tasten(f, f.bt2, f.btSharp, f.bt1, f.btInXY) : Tasten(f, f.bt4, f.btSharp, f.bt1, f.btInXY)
        Assert.Equal({"2", "3"}, {f.btNX, f.btMWX}.Select(Function(b) Tasten(f, b)))
        f.btCXY.PerformClick()
    End Sub

    ''' <summary>Löscht die Paardaten früherer Tests; C(x,y) ist erst nach einem eingegebenen Paar sichtbar.</summary>
    Private Sub PaareLoeschen(f As frmMain)
        f.txtInput.Text = "0 # 0" : f.btInXY.PerformClick() : f.btCXY.PerformClick()
    End Sub

    <Fact>
    Sub PaarstatistikMitRegression()
        Dim f = Hauptfenster()
        PaareLoeschen(f)
        f.btCX.PerformClick() : f.btCY.PerformClick()
        Assert.Equal("#-Zeichen fehlt!", Tasten(f, f.bt1, f.btInXY))
        Loesche("XY.txt")
        Using New Dateidialoge
            f.cbXYin.Checked = True
        End Using
        For Each p In {(f.bt1, f.bt2), (f.bt2, f.bt4), (f.bt3, f.bt6)}
            Tasten(f, p.Item1, f.btSharp, p.Item2, f.btInXY)
        Next
        Assert.True(f.lblStatVorhXY.Visible)
        Assert.Equal({"1", "28", "X = 0,000 + 0,500 y", "Y = 0,000 + 2,000 x"}, {f.btRXY, f.btSummeXY, f.btRGX, f.btRGY}.Select(Function(b) Tasten(f, b)))
        ' nach r und RG beginnt die nächste Ziffer neu
        For Each t In {f.btRXY, f.btSummeXY, f.btRGX, f.btRGY}
            Assert.Equal("7", Tasten(f, f.bt1, t, f.bt7))
        Next
        Assert.Equal(4, IO.File.ReadAllLines(DateinameXY).Length)
        ' Löschen schaltet alle "Daten vorhanden"-Lichter aus
        f.btCXY.PerformClick()
        Assert.False(f.lblStatVorhX.Visible Or f.lblStatVorhY.Visible Or f.lblStatVorhXY.Visible)
        Assert.True(f.btInX.Visible And f.btInY.Visible)
        Using New Dateidialoge
            f.menXYtxtLaden.PerformClick()
        End Using
        Assert.Equal({"3", "1", "28"}, {f.btNX, f.btRXY, f.btSummeXY}.Select(Function(b) Tasten(f, b)))
        f.btCXY.PerformClick()
    End Sub

    <Fact>
    Sub KommaImPaarBeiXUnterEinsOderNegativ()
        Dim f = Hauptfenster()
        PaareLoeschen(f)
        Assert.Equal("0,5 # 2,5", Tasten(f, f.bt0, f.btKomma, f.bt5, f.btSharp, f.bt2, f.btKomma, f.bt5))
        f.btInXY.PerformClick()
        Assert.Equal({"1", "1,25"}, {f.btNX, f.btSummeXY}.Select(Function(b) Tasten(f, b)))
        Assert.Equal("-0,5 # 2,5", Tasten(f, f.bt0, f.btKomma, f.bt5, f.btPM, f.btSharp, f.bt2, f.btKomma, f.bt5))
        f.btCXY.PerformClick()
    End Sub

    <Fact>
    Sub Schliessen()
        Dim f = Hauptfenster()
        f.AnwendungSchließenToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.False(Fenster.frmMain.IsDisposed)
    End Sub
End Class
