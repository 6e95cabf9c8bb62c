''' <summary>
''' Drives the default conversion window through controls found by name: the group letter picks
''' combo boxes cb{g}E1 and cb{g}E2 for the units, text box txt{g}1 for the input and txt{g}2 for
''' the result. Each case sets both units, writes the value and reads the result, either rounded to
''' four places or as exact text. Further tests check the back colour per mass unit and the
''' double-click exchange with the main window's input field. All cases share one form instance, so
''' each sets every control it depends on.
''' </summary>
Public Class FrmUmrechnungenTests
    ''' <summary>Ein Wert je Gruppe: Einheit 1, Einheit 2 und Wert eingeben, Ergebnis lesen (auch die Einheiten,
    ''' deren Case-Text früher nicht zum Listeneintrag passte).</summary>
    <Theory>
    <InlineData("K", "kp (Kilopond)", "N (Newton)", "20", 196.133)>
    <InlineData("D", "bar (Bar)", "psi (lbf/in²)", "1", 14.5038)>
    <InlineData("D", "psi (lbf/in²)", "bar (Bar)", "1", 0.0689)>
    <InlineData("A", "kWh (Kilowattstunde)", "MJ (Megajoule)", "1", 3.6)>
    <InlineData("L", "kW (Kilowatt)", "va (va = Blindleistung)", "1", 1000)>
    <InlineData("L", "va (va = Blindleistung)", "W (Watt)", "5", 5)>
    <InlineData("Z", "j (Jahr=360d)", "mo (Monat=30d)", "1", 12)>
    <InlineData("S", "mile (mile)", "m (Meter)", "1", 1609.344)>
    <InlineData("M", "ton dw (tons/deadweight)", "t dw (tons/deadweight)", "1", 1.016)>
    <InlineData("T", "°C (Celsius)", "°F (Fahrenheit)", "100", 212)>
    <InlineData("T", "°C (Celsius)", "°De (Delisle)", "100", 0)>
    <InlineData("T", "°De (Delisle)", "°C (Celsius)", "0", 100)>
    <InlineData("F", "ha (Hektar)", "m² (Quadratmeter)", "1", 10000)>
    <InlineData("V", "m³ (Kubikmeter)", "l (Liter)", "1", 1000)>
    <InlineData("W", "° (Grad=Altgrad=degree)", "rad (Radiant)", "180", 3.1416)>
    Sub GruppeRechnetUm(g As String, e1 As String, e2 As String, wert As String, erwartet As Double)
        Dim f = Zeige(Fenster.frmUmrechnungen)
        f.Controls("cb" & g & "E1").Text = e1
        f.Controls("cb" & g & "E2").Text = e2
        ' Clearing first makes the next assignment a real change even when the value equals the
        ' previous text, since setting an unchanged Text raises no TextChanged.
        f.Controls("txt" & g & "1").Text = ""
        f.Controls("txt" & g & "1").Text = wert
        ' Four places absorb floating-point noise: 1 bar gives 14.5038 psi and 180 degrees gives
        ' 3.1416 rad.
        Assert.Equal(erwartet, Math.Round(CDbl(f.Controls("txt" & g & "2").Text), 4))
    End Sub

    ''' <summary>Temperaturen auf zwei Stellen richtig gerundet, mmHg ohne aufgeschlagenes 5E-07.</summary>
    <Theory>
    <InlineData("T", "K (Kelvin)", "°C (Celsius)", "0", "-273,15")>
    <InlineData("T", "°F (Fahrenheit)", "K (Kelvin)", "212", "373,15")>
    <InlineData("T", "°F (Fahrenheit)", "°C (Celsius)", "0", "-17,78")>
    <InlineData("D", "Pa (Pascal)", "mmHg (mm Quecksilber)", "0", "0")>
    <InlineData("D", "Pa (Pascal)", "mmHg (mm Quecksilber)", "133,3224", "1")>
    Sub GerundetOhneAufschlag(g As String, e1 As String, e2 As String, wert As String, erwartet As String)
        Dim f = Zeige(Fenster.frmUmrechnungen)
        f.Controls("cb" & g & "E1").Text = e1
        f.Controls("cb" & g & "E2").Text = e2
        f.Controls("txt" & g & "1").Text = ""
        f.Controls("txt" & g & "1").Text = wert
        ' The result is compared as text, so the comma and the number of digits count: 0 °F must
        ' read -17,78.
        Assert.Equal(erwartet, f.Controls("txt" & g & "2").Text)
    End Sub

    <Fact>
    Sub FarbeJeEinheit()
        Dim f = Zeige(Fenster.frmUmrechnungen)
        f.cbME1.Text = "kg (Kilogramm)"
        Assert.Equal(Color.Lime, f.cbME1.BackColor)
        f.cbME1.Text = "g (Gramm)"
        Assert.Equal(Color.Aqua, f.cbME1.BackColor)
        f.cbME1.Text = "lb (Pfund)"
        Assert.Equal(Color.SandyBrown, f.cbME1.BackColor)
    End Sub

    <Fact>
    Sub DoppelklickNimmtUndGibtWert()
        Dim m = Hauptfenster()
        Dim f = Zeige(Fenster.frmUmrechnungen)
        Dim doppelklick = GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        f.cbDE1.Text = "bar (Bar)"
        f.cbDE2.Text = "mbar (Millibar)"
        m.txtInput.Text = "2,5"
        ' Double-clicking txtD1 pulls 2,5 from the main window, and 2,5 bar becomes 2500 mbar.
        doppelklick.Invoke(f.txtD1, {EventArgs.Empty})
        Assert.Equal("2500", f.txtD2.Text)
        f.txtD1.Text = "3"
        ' Double-clicking txtD2 sends its 3000 (3 bar in mbar) to the main window.
        doppelklick.Invoke(f.txtD2, {EventArgs.Empty})
        Assert.Equal("3000", m.txtInput.Text)
    End Sub
End Class
