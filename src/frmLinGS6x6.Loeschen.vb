' Puts the form back into its blank starting state by overwriting every input box, result label
' and intermediate-value label it touches with a fixed default. The six entry boxes are emptied
' and whitened, the message label is blanked, and each coefficient label gets back the lowercase
' placeholder spelled from its own name. The twelve P labels get their names back as text and a
' transparent background. No value is computed, and no assignment depends on another, so the
' statements could run in any order.
Partial Public Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control is reset by a literal assignment, not by walking the form's Controls
    ''' collection. A label added to the form later keeps whatever text it last showed, across
    ''' resets, until a matching line is added here.
    ''' </summary>
    Private Sub Loeschen()
        ' Only the background is reset here; the entry boxes are emptied further down, so after a
        ' call both colour and content are at their defaults.
        txtX.BackColor = Color.White
        txtY.BackColor = Color.White
        txtZ.BackColor = Color.White
        txtU.BackColor = Color.White
        txtV.BackColor = Color.White
        txtW.BackColor = Color.White
        ' An empty string leaves the message label blank rather than showing a placeholder like
        ' the other labels.
        lblMSGBox.Text = ""
        ' The G-suffixed labels take the same placeholder text as their counterparts without G.
        ' For example, lblAs22G and lblAs22 both end up showing "as22".
        lblAs22G.Text = "as22"
        lblAs23G.Text = "as23"
        lblAs24G.Text = "as24"
        lblAs25G.Text = "as25"
        lblAs26G.Text = "as26"
        lblBs2G.Text = "bs2"
        lblAss33G.Text = "ass33"
        lblAss34G.Text = "ass34"
        lblAss35G.Text = "ass35"
        lblAss36G.Text = "ass36"
        lblBss3G.Text = "bss3"
        lblAsss44G.Text = "asss44"
        lblAsss45G.Text = "asss45"
        lblAsss46G.Text = "asss46"
        lblBsss4G.Text = "bsss4"
        lblAssss55G.Text = "assss55"
        lblAssss56G.Text = "assss56"
        lblBssss5G.Text = "bssss5"
        lblAsssss66G.Text = "asssss66"
        lblBsssss6G.Text = "bsssss6"

        ' The six entry boxes map one-to-one onto the six result labels x, y, z, u, v and w reset
        ' just below.
        txtX.Text = ""
        txtY.Text = ""
        txtZ.Text = ""
        txtU.Text = ""
        txtV.Text = ""
        txtW.Text = ""
        ' Result labels show their variable letter instead of a number until something writes a
        ' value into them again.
        lblX.Text = "x"
        lblY.Text = "y"
        lblZ.Text = "z"
        lblU.Text = "u"
        lblV.Text = "v"
        lblW.Text = "w"

        ' Rows 2 to 6 of the c block each reset one c label, six ac labels for columns 1 to 6, and
        ' one bc label. For example, row 2 runs c21, ac21 through ac26, then bc2.
        lblC21.Text = "c21"
        lblAC21.Text = "ac21"
        lblAC22.Text = "ac22"
        lblAC23.Text = "ac23"
        lblAC24.Text = "ac24"
        lblAC25.Text = "ac25"
        lblAC26.Text = "ac26"
        lblBC2.Text = "bc2"

        lblC31.Text = "c31"
        lblAC31.Text = "ac31"
        lblAc32.Text = "ac32"
        lblAC33.Text = "ac33"
        lblAC34.Text = "ac34"
        lblAC35.Text = "ac35"
        lblAC36.Text = "ac36"
        lblBC3.Text = "bc3"

        lblC41.Text = "c41"
        lblAC41.Text = "ac41"
        lblAC42.Text = "ac42"
        lblAC43.Text = "ac43"
        lblAC44.Text = "ac44"
        lblAC45.Text = "ac45"
        lblAC46.Text = "ac46"
        lblBC4.Text = "bc4"

        lblC51.Text = "c51"
        lblAC51.Text = "ac51"
        lblAC52.Text = "ac52"
        lblAC53.Text = "ac53"
        lblAC54.Text = "ac54"
        lblAC55.Text = "ac55"
        lblAC56.Text = "ac56"
        lblBC5.Text = "bc5"

        lblC61.Text = "c61"
        lblAC61.Text = "ac61"
        lblAC62.Text = "ac62"
        lblAC63.Text = "ac63"
        lblAC64.Text = "ac64"
        lblAC65.Text = "ac65"
        lblAC66.Text = "ac66"
        lblBC6.Text = "bc6"

        ' The s block covers rows 2 to 6 with columns 1 to 6 plus a bs label. For rows 3 to 6 it
        ' is interleaved with a cs/asc group that starts at column 2.
        lblAs21.Text = "as21"
        lblAs22.Text = "as22"
        lblAs23.Text = "as23"
        lblAs24.Text = "as24"
        lblAs25.Text = "as25"
        lblAs26.Text = "as26"
        lblBs2.Text = "bs2"

        lblAs31.Text = "as31"
        lblAs32.Text = "as32"
        lblAs33.Text = "as33"
        lblAs34.Text = "as34"
        lblAs35.Text = "as35"
        lblAs36.Text = "as36"
        lblBs3.Text = "bs3"

        lblCs32.Text = "cs32"
        lblAsC32.Text = "asc32"
        lblAsC33.Text = "asc33"
        lblAsC34.Text = "asc34"
        lblAsC35.Text = "asc35"
        lblAsC36.Text = "asc36"
        lblBsC3.Text = "bsc3"

        lblAs41.Text = "as41"
        lblAs42.Text = "as42"
        lblAs43.Text = "as43"
        lblAs44.Text = "as44"
        lblAs45.Text = "as45"
        lblAs46.Text = "as46"
        lblBs4.Text = "bs4"

        lblCs42.Text = "cs42"
        lblAsC42.Text = "asc42"
        lblAsC43.Text = "asc43"
        lblAsC44.Text = "asc44"
        lblAsC45.Text = "asc45"
        lblAsC46.Text = "asc46"
        lblBsC4.Text = "bsc4"

        lblAs51.Text = "as51"
        lblAs52.Text = "as52"
        lblAs53.Text = "as53"
        lblAs54.Text = "as54"
        lblAs55.Text = "as55"
        lblAs56.Text = "as56"
        lblBs5.Text = "bs5"

        lblCs52.Text = "cs52"
        lblAsC52.Text = "asc52"
        lblAsC53.Text = "asc53"
        lblAsC54.Text = "asc54"
        lblAsC55.Text = "asc55"
        lblAsC56.Text = "asc56"
        lblBsC5.Text = "bsc5"

        lblAs61.Text = "as61"
        lblAs62.Text = "as62"
        lblAs63.Text = "as63"
        lblAs64.Text = "as64"
        lblAs65.Text = "as65"
        lblAs66.Text = "as66"
        lblBs6.Text = "bs6"

        lblCs62.Text = "cs62"
        lblAsC62.Text = "asc62"
        lblAsC63.Text = "asc63"
        lblAsC64.Text = "asc64"
        lblAsC65.Text = "asc65"
        lblAsC66.Text = "asc66"
        lblBsC6.Text = "bsc6"

        ' Each extra s in a label name drops one leading column and one leading row. The ss labels
        ' span rows 3 to 6 and columns 2 to 6; asss spans rows 4 to 6, columns 3 to 6; assss spans
        ' rows 5 to 6, columns 4 to 6; asssss covers only row 6, columns 5 to 6.
        lblAss32.Text = "ass32"
        lblAss33.Text = "ass33"
        lblAss34.Text = "ass34"
        lblAss35.Text = "ass35"
        lblAss36.Text = "ass36"
        lblBss3.Text = "bss3"

        lblAss42.Text = "ass42"
        lblAss43.Text = "ass43"
        lblAss44.Text = "ass44"
        lblAss45.Text = "ass45"
        lblAss46.Text = "ass46"
        lblBss4.Text = "bss4"

        ' The cs groups follow the same shrinking pattern, one step behind the a-groups. For
        ' example, cs43 sits with the assc labels for columns 3 to 6, and cs65 with the assssc
        ' labels for columns 5 to 6.
        lblCs43.Text = "cs43"
        lblAssC43.Text = "assc43"
        lblAssC44.Text = "assc44"
        lblAssC45.Text = "assc45"
        lblAssC46.Text = "assc46"
        lblBssC4.Text = "bssc4"

        lblAss52.Text = "ass52"
        lblAss53.Text = "ass53"
        lblAss54.Text = "ass54"
        lblAss55.Text = "ass55"
        lblAss56.Text = "ass56"
        lblBss5.Text = "bss5"

        lblCs53.Text = "cs53"
        lblAssC53.Text = "assc53"
        lblAssC54.Text = "assc54"
        lblAssC55.Text = "assc55"
        lblAssC56.Text = "assc56"
        lblBssC5.Text = "bssc5"

        lblAss62.Text = "ass62"
        lblAss63.Text = "ass63"
        lblAss64.Text = "ass64"
        lblAss65.Text = "ass65"
        lblAss66.Text = "ass66"
        lblBss6.Text = "bss6"

        lblCs63.Text = "cs63"
        lblAssC63.Text = "assc63"
        lblAssC64.Text = "assc64"
        lblAssC65.Text = "assc65"
        lblAssC66.Text = "assc66"
        lblBssC6.Text = "bssc6"

        lblAsss43.Text = "asss43"
        lblAsss44.Text = "asss44"
        lblAsss45.Text = "asss45"
        lblAsss46.Text = "asss46"
        lblBsss4.Text = "bsss4"

        lblAsss53.Text = "asss53"
        lblAsss54.Text = "asss54"
        lblAsss55.Text = "asss55"
        lblAsss56.Text = "asss56"
        lblBsss5.Text = "bsss5"

        lblCs54.Text = "cs54"
        lblAsssC54.Text = "asssc54"
        lblAsssC55.Text = "asssc55"
        lblAsssC56.Text = "asssc56"
        lblBsssC5.Text = "bsssc5"

        lblAsss63.Text = "asss63"
        lblAsss64.Text = "asss64"
        lblAsss65.Text = "asss65"
        lblAsss66.Text = "asss66"
        lblBsss6.Text = "bsss6"

        lblCs64.Text = "cs64"
        lblAsssC64.Text = "asssc64"
        lblAsssC65.Text = "asssc65"
        lblAsssC66.Text = "asssc66"
        lblBsssC6.Text = "bsssc6"

        lblAssss54.Text = "assss54"
        lblAssss55.Text = "assss55"
        lblAssss56.Text = "assss56"
        lblBssss5.Text = "bssss5"

        lblAssss64.Text = "assss64"
        lblAssss65.Text = "assss65"
        lblAssss66.Text = "assss66"
        lblBssss6.Text = "bssss6"

        lblCs65.Text = "cs65"
        lblAssssC65.Text = "assssc65"
        lblAssssC66.Text = "assssc66"
        lblBssssC6.Text = "bssssc6"

        lblAsssss65.Text = "asssss65"
        lblAsssss66.Text = "asssss66"
        lblBsssss6.Text = "bsssss6"

        ' The P labels come in pairs, an LS and an RS for each of rows 1 to 6, and each gets its
        ' own name back as text.
        lblP1LS.Text = "P1LS"
        lblP1RS.Text = "P1RS"
        lblP2LS.Text = "P2LS"
        lblP2RS.Text = "P2RS"
        lblP3LS.Text = "P3LS"
        lblP3RS.Text = "P3RS"
        lblP4LS.Text = "P4LS"
        lblP4RS.Text = "P4RS"
        lblP5LS.Text = "P5LS"
        lblP5RS.Text = "P5RS"
        lblP6LS.Text = "P6LS"
        lblP6RS.Text = "P6RS"

        ' A transparent background lets the form's own background show through, so no earlier
        ' colouring of these labels survives the reset.
        lblP1LS.BackColor = Color.Transparent
        lblP1RS.BackColor = Color.Transparent
        lblP2LS.BackColor = Color.Transparent
        lblP2RS.BackColor = Color.Transparent
        lblP3LS.BackColor = Color.Transparent
        lblP3RS.BackColor = Color.Transparent
        lblP4LS.BackColor = Color.Transparent
        lblP4RS.BackColor = Color.Transparent
        lblP5LS.BackColor = Color.Transparent
        lblP5RS.BackColor = Color.Transparent
        lblP6LS.BackColor = Color.Transparent
        lblP6RS.BackColor = Color.Transparent

    End Sub

End Class
