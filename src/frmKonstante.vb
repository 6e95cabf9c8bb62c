''' <summary>
''' Lets the user pick one of a fixed set of constants by clicking its label: each click handler
''' writes that constant's text into txtKonst, calls FarbeReset to turn every label black, and only
''' then colours the clicked label dark blue. Resetting before highlighting is what keeps at most
''' one label marked; reversing the two steps would wipe out the new highlight. txtKonst is the
''' state the handlers share: bt2X copies its text into frmMain.txtInput, and btC empties it and
''' clears the highlight. Nothing is parsed or computed here, and each constant travels as the
''' literal string written in its handler.
''' </summary>
Public Class frmKonstante

    Private Sub lblElementarladung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblElementarladung.Click
        ' The value is kept as text with a comma as decimal mark and E notation, for example
        ' "1,602E-19", and is passed on exactly as written, so any change of format here reaches
        ' frmMain unchanged.
        txtKonst.Text = "1,602E-19"
        FarbeReset()
        ' The clicked label is named directly instead of being taken from sender, so each handler
        ' must name its own label; a copied handler that kept the old name would highlight the
        ' wrong entry.
        lblElementarladung.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblElektronM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblElektronM.Click
        txtKonst.Text = "9,108E-31"
        FarbeReset()
        lblElektronM.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblProtonM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProtonM.Click
        txtKonst.Text = "1,672E-27"
        FarbeReset()
        lblProtonM.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblNeutronM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNeutronM.Click
        txtKonst.Text = "1,675E-27"
        FarbeReset()
        lblNeutronM.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblElektronLadung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblElektronLadung.Click
        ' Unlike most entries this one is a plain digit string with no decimal mark or exponent,
        ' so txtKonst may hold either form.
        txtKonst.Text = "175900000000"
        FarbeReset()
        lblElektronLadung.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblProtonLadung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProtonLadung.Click
        txtKonst.Text = "95790000"
        FarbeReset()
        lblProtonLadung.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblPlanckschesWQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPlanckschesWQ.Click
        txtKonst.Text = "6,625E-34"
        FarbeReset()
        lblPlanckschesWQ.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblBoltzmannKonst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBoltzmannKonst.Click
        txtKonst.Text = "1,38E-23"
        FarbeReset()
        lblBoltzmannKonst.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblLoschmidt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLoschmidt.Click
        txtKonst.Text = "6,024E+23"
        FarbeReset()
        lblLoschmidt.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblAvogadroZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAvogadroZ.Click
        txtKonst.Text = "2,688E+25"
        FarbeReset()
        lblAvogadroZ.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblMolvolumen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMolvolumen.Click
        txtKonst.Text = "22,42"
        FarbeReset()
        lblMolvolumen.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblGaskonstante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGaskonstante.Click
        txtKonst.Text = "8,316"
        FarbeReset()
        lblGaskonstante.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblLichtgeschw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLichtgeschw.Click
        ' Long values are written without thousands separators; the single comma is the decimal
        ' mark, as in the other entries.
        txtKonst.Text = "299792,458"
        FarbeReset()
        lblLichtgeschw.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblGravitationskonstnte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGravitationskonstnte.Click
        ' This value and the one in lblDielektrizitaet_Click are spelled out with leading zeros,
        ' while others of similar size use E notation; both forms only ever reach txtKonst as
        ' text.
        txtKonst.Text = "0,00000000006674"
        FarbeReset()
        lblGravitationskonstnte.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblFallbeschl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFallbeschl.Click
        txtKonst.Text = "9,80665"
        FarbeReset()
        lblFallbeschl.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblAstroGeschw1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAstroGeschw1.Click
        txtKonst.Text = "7,912"
        FarbeReset()
        lblAstroGeschw1.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblAstroGeschw2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAstroGeschw2.Click
        txtKonst.Text = "11,19"
        FarbeReset()
        lblAstroGeschw2.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblAstroGeschw3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAstroGeschw3.Click
        txtKonst.Text = "16,7"
        FarbeReset()
        lblAstroGeschw3.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblRydbergF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRydbergF.Click
        txtKonst.Text = "3,289841E+15"
        FarbeReset()
        lblRydbergF.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblDielektrizitaet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDielektrizitaet.Click
        txtKonst.Text = "0,00000000000886"
        FarbeReset()
        lblDielektrizitaet.ForeColor = Color.DarkBlue
    End Sub

    ''' <summary>
    ''' Both the handler and the control name start with "ll" rather than "lbl"; FarbeReset must
    ''' list llIndunktion under that same name for its highlight to clear.
    ''' </summary>
    Private Sub llIndunktion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles llIndunktion.Click
        txtKonst.Text = "0,000001256"
        FarbeReset()
        llIndunktion.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblAE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAE.Click
        txtKonst.Text = "149597870,7"
        FarbeReset()
        lblAE.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblParsec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblParsec.Click
        ' All fourteen digits before the comma are kept, since no conversion to a number happens
        ' here and so no rounding either.
        txtKonst.Text = "30856775814913,7"
        FarbeReset()
        lblParsec.ForeColor = Color.DarkBlue
    End Sub

    Private Sub lblLichtjahr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLichtjahr.Click
        txtKonst.Text = "9460730472580,8"
        FarbeReset()
        lblLichtjahr.ForeColor = Color.DarkBlue
    End Sub

    Private Sub FarbeReset()
        ' Each of the 24 labels that has a click handler is listed here; a new constant label must
        ' be added to this list too, or its dark blue highlight would stay on after another label
        ' is clicked.
        lblElementarladung.ForeColor = Color.Black
        lblElektronM.ForeColor = Color.Black
        lblProtonM.ForeColor = Color.Black
        lblNeutronM.ForeColor = Color.Black
        lblElektronLadung.ForeColor = Color.Black
        lblProtonLadung.ForeColor = Color.Black
        lblPlanckschesWQ.ForeColor = Color.Black
        lblBoltzmannKonst.ForeColor = Color.Black
        lblLoschmidt.ForeColor = Color.Black
        lblAvogadroZ.ForeColor = Color.Black
        lblMolvolumen.ForeColor = Color.Black
        lblGaskonstante.ForeColor = Color.Black
        lblLichtgeschw.ForeColor = Color.Black
        lblGravitationskonstnte.ForeColor = Color.Black
        lblFallbeschl.ForeColor = Color.Black
        lblAstroGeschw1.ForeColor = Color.Black
        lblAstroGeschw2.ForeColor = Color.Black
        lblAstroGeschw3.ForeColor = Color.Black
        lblRydbergF.ForeColor = Color.Black
        lblDielektrizitaet.ForeColor = Color.Black
        llIndunktion.ForeColor = Color.Black
        lblAE.ForeColor = Color.Black
        lblParsec.ForeColor = Color.Black
        lblLichtjahr.ForeColor = Color.Black
    End Sub

    '*****************************Button Systemfunktionen ****************************
    Private Sub bt2X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2X.Click
        ' The assignment replaces whatever frmMain.txtInput held rather than appending; if
        ' txtKonst is empty, for instance right after btC, the input there is cleared as well.
        ' Clicking a label alone never transfers anything, so only this button hands the value
        ' over.
        frmMain.txtInput.Text = txtKonst.Text
    End Sub

    Private Sub btC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btC.Click
        ' Emptying the text and calling FarbeReset together leave no label marked, so a highlight
        ' never points at a value that is no longer shown.
        txtKonst.Text = ""
        FarbeReset()
    End Sub

End Class
