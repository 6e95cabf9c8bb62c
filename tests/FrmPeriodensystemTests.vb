Imports System.IO
Imports System.Reflection

Public Class FrmPeriodensystemTests
    ''' <summary>
    ''' The element table lives beside the program's assembly, and deleting it there forces the
    ''' forms to write it anew.
    ''' </summary>
    Private Shared ReadOnly Csv As String = Path.Combine(Path.GetDirectoryName(GetType(frmMain).Assembly.Location), "Elemente.csv")

    Private Shared Sub Rechtsklick(b As Button)
        ' Calls the protected OnMouseDown through reflection with right-button MouseEventArgs, so
        ' the button's MouseDown handling runs without real input and no Click is raised.
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, {New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)})
    End Sub

    Private Shared Sub EigenschaftenfensterSchliessen()
        ' ToList takes a copy first, because each Close removes the form from
        ' Application.OpenForms while the loop is still running.
        For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.Name.StartsWith("frmEigenschaften")).ToList()
            f.Close()
        Next
    End Sub

    <Fact>
    Sub TabellenZeigenElementeAusNeuErstellterCsv()
        File.Delete(Csv)
        ' Closing the default instance makes the next Show load the form afresh, and that load
        ' must recreate the deleted CSV.
        Fenster.frmPeriodensystem.Close()
        Dim p = Zeige(Fenster.frmPeriodensystem)
        Assert.True(File.Exists(Csv))
        Assert.Equal("H", p.bt1.Text)
        Assert.Equal("1,008", p.lbl1b.Text)
        ' Die vom Langperiodensystem geschriebene Rf-Zeile hat ihre Felder an der richtigen Stelle.
        Assert.Equal("Rutherfordium", modMain.arrEl(104, 19))
        Assert.Equal("Flerow/Ghiorso", modMain.arrEl(104, 22))
        ' The checks sit in a lambda so they can run again after each table has written the CSV.
        ' Shells are columns 8 to 14, where Val counts an empty field as 0, so iron's seven fields
        ' must add up to 26.
        Dim schalen = Sub()
                          ' Die Elektronen der Schalen ergeben in jeder Zeile die Ordnungszahl.
                          Assert.All(Enumerable.Range(1, 118), Sub(z) Assert.Equal(z, Enumerable.Range(8, 7).Sum(Function(j) Val(modMain.arrEl(z, j)))))
                          ' Wo beide Temperaturen stehen, liegt der Siedepunkt über dem Schmelzpunkt (Europium).
                          Assert.All(Enumerable.Range(1, 118).Where(Function(z) IsNumeric(modMain.arrEl(z, 15)) And IsNumeric(modMain.arrEl(z, 16))),
                                     Sub(z) Assert.True(CDbl(modMain.arrEl(z, 16)) > CDbl(modMain.arrEl(z, 15)), modMain.arrEl(z, 1)))
                          ' Radium hat seine eigene Masse und ist zweiwertig.
                          Assert.Equal({"226,03", "II", "(+2)"}, {modMain.arrEl(88, 2), modMain.arrEl(88, 3), modMain.arrEl(88, 6)})
                      End Sub
        schalen()
        File.Delete(Csv)
        Fenster.frmPeriodensystemKurz.Close()
        Dim k = Zeige(Fenster.frmPeriodensystemKurz)
        Assert.Equal("Fe", k.bt26.Text)
        Assert.Equal("55,85", k.lbl26b.Text)
        schalen()
    End Sub

    <Fact>
    Sub RechtsklickAufEisenZeigtSeineEigenschaften()
        ' Windows left open by earlier tests would take slots, so closing them first makes the
        ' click land in the first one.
        EigenschaftenfensterSchliessen()
        Dim p = Zeige(Fenster.frmPeriodensystem)
        Rechtsklick(p.bt26)
        Application.DoEvents()
        Dim f = Fenster.frmEigenschaften1
        Assert.True(f.Visible)
        Assert.Contains("Eisen", f.lblEigenschaften.Text)
        Assert.Contains("Schmelztemperatur:", f.lblEigenschaften.Text)
        Assert.Contains("1538", f.lblEigenschaften.Text)
        f.Close()
        ' Closing the window resets its counter to 0.
        Assert.Equal(0, modMain.bolEigenschaften1)
    End Sub

    <Fact>
    Sub FuenftesEigenschaftenfensterGibtMeldung()
        EigenschaftenfensterSchliessen()
        Dim k = Zeige(Fenster.frmPeriodensystemKurz)
        ' Single demands that the five clicks produced exactly one message box.
        Using m As New Meldungen
            For Each b In {k.bt1, k.bt2, k.bt3, k.bt4, k.bt5}
                Rechtsklick(b)
                Application.DoEvents()
            Next
            Assert.Equal(4, modMain.bolEigenschaften4)
            Assert.Contains("bereits 4 Eigenschaftenfenster", m.Texte.Single())
        End Using
        ' The fourth window still shows element 4, so the fifth click did not take it over.
        Assert.Contains("Beryllium", Fenster.frmEigenschaften4.lblEigenschaften.Text)
        EigenschaftenfensterSchliessen()
    End Sub

    <Fact>
    Sub ElementEditierenUndSpeichernAendertCsv()
        Dim k = Zeige(Fenster.frmPeriodensystemKurz)
        k.EditElementeToolStripMenuItem.PerformClick()
        ' Zeige makes the editor visible, since PerformClick acts only on visible buttons.
        Dim f = Zeige(Fenster.frmEditElemente)
        f.cb0.Text = "79"
        Assert.Equal("Au", f.txt1.Text)
        f.txt25.Text = "metallisch gelb glänzend"
        ' Invokes the protected OnKeyPress so the field's key handling runs as if a key were
        ' typed, while the assigned Text stays as it is.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.txt25, {New KeyPressEventArgs("d"c)})
        f.btDSSpeichern.PerformClick()
        Assert.Contains("|fest|metallisch gelb glänzend|0,004 ppm", File.ReadAllLines(Csv)(79))
        ' Entf zählt als Änderung; ein eingefügter Zeilenumbruch oder "|" teilt die Zeile nicht.
        f.txt25.Text = "gelb" & vbCrLf & "glänzend|"
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.txt25, {New KeyEventArgs(Keys.Delete)})
        f.btDSSpeichern.PerformClick()
        Dim zeilen = File.ReadAllLines(Csv)
        ' The header plus 118 elements means the line break added no row.
        Assert.Equal(119, zeilen.Length)
        Assert.Contains("|fest|gelbglänzend|0,004 ppm", zeilen(79))
        f.Close()
    End Sub

    <Fact>
    Sub EntdeckerDerElemente()
        Dim p = Zeige(Fenster.frmPeriodensystem)
        p.EntdeckerDerElementeToolStripMenuItem.PerformClick()
        Dim f = Zeige(Fenster.frmEntdecker)
        f.cbOZ.Text = "8"
        Assert.Equal("Priestley/Scheele", f.lblEntdecker.Text)
        Assert.Equal("1774", f.lblJahr.Text)
        ' 119 lies past the last element, so the fallback text appears.
        f.cbOZ.Text = "119"
        Assert.Equal("Da kannst Du noch was entdecken!", f.lblEntdecker.Text)
        ' Negative und sehr große Zahlen halten das Fenster nicht an.
        f.cbOZ.Text = "-1"
        ' 99999999999 exceeds the Int32 range.
        f.cbOZ.Text = "99999999999"
        Assert.Equal("Da kannst Du noch was entdecken!", f.lblEntdecker.Text)
        f.Close()
    End Sub

    <Fact>
    Sub InfoMenueZeigtInfotext()
        Dim k = Zeige(Fenster.frmPeriodensystemKurz)
        k.InfoToolStripMenuItem.PerformClick()
        ' DoEvents lets the info window appear before Visible is read.
        Application.DoEvents()
        Assert.True(Fenster.frmInfoPSE.Visible)
        Assert.Contains("Periodensystem", Fenster.frmInfoPSE.lblInfo.Text)
        Fenster.frmInfoPSE.Close()
    End Sub
End Class
