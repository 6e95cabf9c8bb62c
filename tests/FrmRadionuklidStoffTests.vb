Imports System.IO
Imports System.Reflection

Public Class FrmRadionuklidStoffTests
    ''' <summary>
    ''' Every data file these tests use is read from the folder of the program's assembly.
    ''' </summary>
    Private Shared ReadOnly Ordner As String = Path.GetDirectoryName(GetType(frmMain).Assembly.Location)

    Private Shared Sub Doppelklick(c As Control)
        ' Raises DoubleClick through the protected OnDoubleClick, as a user's double click would.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Sub NuklidAnlegenNachWiederoeffnenFindenUndLoeschen()
        Dim datei = Path.Combine(Ordner, "radionuklide.txt")
        File.Delete(datei)
        ' With the file deleted and the form closed, the next Show reports the missing file in one
        ' message and writes a header line.
        Fenster.frmRadionuklid.Close()
        Using m As New Meldungen
            Zeige(Fenster.frmRadionuklid)
            Assert.Contains("radionuklide.txt", m.Texte.Single())
        End Using
        Assert.StartsWith("Isotop|Isotopenverhältnis|Halbwertzeit|", File.ReadAllLines(datei)(0))
        ' The form is already shown, so this only fetches the same default instance for the edits.
        Dim f = Zeige(Fenster.frmRadionuklid)
        f.btNeu.PerformClick()
        ' Cs-137 names Ba-137m as its decay product, which the double click later follows.
        f.cbIsotop.Text = "Cs-137" : f.txtHWZ.Text = "30,17 a" : f.txtZP1.Text = "Ba-137m"
        f.btSpeichern.PerformClick()
        f.btNeu.PerformClick()
        f.cbIsotop.Text = "Ba-137m" : f.txtHWZ.Text = "2,55 min"
        f.btSpeichern.PerformClick()
        ' Closing and reopening makes the form read both records back from the file.
        f.Close()
        f = Zeige(Fenster.frmRadionuklid)
        f.cbIsotop.Text = "Cs-137"
        Assert.Equal("30,17 a", f.txtHWZ.Text)
        ' Ein Doppelklick auf das Zerfallsprodukt springt zu dessen Datensatz.
        Doppelklick(f.txtZP1)
        Assert.Equal("2,55 min", f.txtHWZ.Text)
        f.cbIsotop.Text = "Cs-137"
        Using New Meldungen
            ' Meldungen answers any message with its first button, and afterwards only the header
            ' and Ba-137m remain.
            f.btClear.PerformClick()
        End Using
        Assert.Equal(2, File.ReadAllLines(datei).Length)
        Assert.StartsWith("Ba-137m|", File.ReadAllLines(datei)(1))
    End Sub

    ''' <summary>
    ''' Runs one cycle on one table: it creates Blei and Zinn with 1,5, changes Zinn to 7,3 and
    ''' deletes Blei, then expects the header and Zinn alone.
    ''' </summary>
    Private Shared Sub NeuAendernLoeschen(cb As ComboBox, txt As TextBox, btNeu As Button, btSpeichern As Button, btLoeschen As Button, datei As String)
        For Each n In {"Blei", "Zinn"}
            ' The name is entered both before and after pressing Neu, so the combo box holds it
            ' when Speichern runs.
            cb.Text = n : btNeu.PerformClick() : cb.Text = n : txt.Text = "1,5" : btSpeichern.PerformClick()
        Next
        cb.Text = "Zinn" : txt.Text = "7,3" : btSpeichern.PerformClick()
        cb.Text = "Blei"
        Using New Meldungen
            btLoeschen.PerformClick()
        End Using
        Dim zeilen = File.ReadAllLines(Path.Combine(Ordner, datei))
        Assert.Equal(2, zeilen.Length)
        Assert.StartsWith("Zinn|7,3", zeilen(1))
        ' Ein Name, der nicht angelegt ist, wird nicht gespeichert, und eine Meldung sagt es.
        Using m As New Meldungen
            cb.Text = "Eisen" : txt.Text = "7,9" : btSpeichern.PerformClick()
            Assert.Single(m.Texte)
        End Using
        ' The refused save leaves every line of the file unchanged.
        Assert.Equal(zeilen, File.ReadAllLines(Path.Combine(Ordner, datei)))
    End Sub

    <Fact>
    Sub StofftabellenNeuAnlegenAendernLoeschen()
        For Each n In {"dichte", "fest", "heizwert", "spezelektrwiderstand", "schallgeschwindigkeit"}
            File.Delete(Path.Combine(Ordner, n & ".txt"))
        Next
        ' Five deleted files should give five messages when the form loads, one per table.
        Fenster.frmStoffEigenschaften.Close()
        Dim f As frmStoffEigenschaften
        Using m As New Meldungen
            f = Zeige(Fenster.frmStoffEigenschaften)
            Assert.Equal(5, m.Texte.Count)
        End Using
        Assert.Equal("Stoff|Dichte in g/cm³", File.ReadAllLines(Path.Combine(Ordner, "dichte.txt"))(0))
        NeuAendernLoeschen(f.cbDichte, f.txtDichte, f.btNeuDichte, f.btSpeichernDichte, f.btCDichte, "dichte.txt")
        NeuAendernLoeschen(f.cbEFST, f.txtLAK, f.btEigenNeu, f.btEigenSpeichern, f.btCEigen, "fest.txt")
        NeuAendernLoeschen(f.cbBrennstoff, f.txtHWMJkg, f.btHWNeu, f.btHWSpeichern, f.btCHW, "heizwert.txt")
        NeuAendernLoeschen(f.cbSEW, f.txtSW, f.btSEWNeu, f.btSEWSpeichern, f.btCSEW, "spezelektrwiderstand.txt")
        NeuAendernLoeschen(f.cbSchallstoff, f.txtSchall, f.btNeuSchall, f.btSpeichernSchall, f.btCSchall, "schallgeschwindigkeit.txt")
        ' Eine Datei, die sich nicht anlegen lässt, meldet nichts und hält das Laden nicht an
        ' (die Uhr beendet sonst die Schleife nach drei Meldungen).
        Dim g As New frmStoffEigenschaften With {.PfadDichte = Path.Combine(Ordner, "fehlt", "dichte.txt")}
        Using m As New Meldungen, u As New Timer With {.Interval = 50, .Enabled = True}
            ' After three captured messages, the tick points the path at the file in the existing
            ' folder.
            AddHandler u.Tick, Sub() If m.Texte.Count > 2 Then g.PfadDichte = Path.Combine(Ordner, "dichte.txt")
            Zeige(g)
            Assert.Empty(m.Texte)
        End Using
        g.Close()
    End Sub

    <Fact>
    Sub FestDSNeuZeigtDenGezeigtenStoff()
        Dim datei = Path.Combine(Ordner, "fest.txt")
        ' The existing fest.txt is kept as bytes and restored in Finally, or deleted if there was
        ' none.
        Dim alt = If(File.Exists(datei), File.ReadAllBytes(datei), Nothing)
        Try
            ' The last column holds each name's first letter, so the field shown after Neu reveals
            ' which row was read.
            File.WriteAllLines(datei, {"Stoff|a|b|c|d|e|f|g", "Zinn|1||||||Z", "Blei|2||||||B", "Kupfer|3||||||K"})
            Fenster.frmStoffEigenschaften.Close()
            Dim f As frmStoffEigenschaften
            Using New Meldungen
                f = Zeige(Fenster.frmStoffEigenschaften)
            End Using
            ' Blei steht in der sortierten Liste zuerst, Kupfer an zweiter Stelle; in der Datei sind es die Zeilen 2 und 3.
            For Each n In {"Kupfer", "Blei"}
                f.cbEFST.Text = n
                f.btEigenNeu.PerformClick()
                ' For Kupfer, the combo text must stay Kupfer and txtSVW must show K, proving that
                ' Neu read the chosen name's row.
                Assert.Equal(n & "|" & n(0), f.cbEFST.Text & "|" & f.txtSVW.Text)
            Next
        Finally
            Fenster.frmStoffEigenschaften.Close()
            If alt Is Nothing Then File.Delete(datei) Else File.WriteAllBytes(datei, alt)
        End Try
    End Sub

    <Fact>
    Sub DoppelklickUebergibtWertAnHauptfenster()
        ' The main window receives the values sent by double clicks.
        Dim h = Hauptfenster()
        ' The first Show inside Meldungen swallows any missing-file message, and the second call
        ' returns the same instance.
        Using New Meldungen
            Zeige(Fenster.frmRadionuklid)
        End Using
        Dim r = Zeige(Fenster.frmRadionuklid)
        r.txtZE4.Text = "0,662"
        Doppelklick(r.txtZE4)
        ' Double-clicking txtZE4 copies its text into the main window's input field.
        Assert.Equal("0,662", h.txtInput.Text)
        Using New Meldungen
            Zeige(Fenster.frmStoffEigenschaften)
        End Using
        ' The density field hands its value over in the same way.
        Fenster.frmStoffEigenschaften.txtDichte.Text = "11,34"
        Doppelklick(Fenster.frmStoffEigenschaften.txtDichte)
        Assert.Equal("11,34", h.txtInput.Text)
    End Sub
End Class
