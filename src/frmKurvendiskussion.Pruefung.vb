' Shows or hides the form's point labels and point text boxes depending on whether the function
' text in txtFKT1 contains any of the capital letters A, B, E, F, G, L, N, O, R, P, I, T or S.
' Pruefung first clears txtHilfsgleichung. It then tests txtFKT1 twice: once for any of these
' letters, and once for none of them. Both branches end with Exit Sub, so exactly one of them
' runs. The form-level flag bolPruefung is True while the controls are being toggled, and records
' the outcome when Pruefung ends.
Option Strict On
Imports System.Math
Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

    Private Sub Pruefung()
        ' The flag is raised before any control changes. Each branch below resets it, so it ends
        ' False when the controls are hidden and True when they are shown.
        bolPruefung = True
        ' Anzeige der möglichen Punkte 
        txtHilfsgleichung.Text = ""
        Dim bolCheck As Boolean
        bolCheck = (InStr(1, txtFKT1.Text, "A") <> 0) Or (InStr(1, txtFKT1.Text, "B") <> 0) Or (InStr(1, txtFKT1.Text, "E") <> 0) Or
        (InStr(1, txtFKT1.Text, "F") <> 0) Or (InStr(1, txtFKT1.Text, "G") <> 0) Or (InStr(1, txtFKT1.Text, "L") <> 0) Or (InStr(1, txtFKT1.Text, "N") <> 0) Or
        (InStr(1, txtFKT1.Text, "O") <> 0) Or (InStr(1, txtFKT1.Text, "R") <> 0) Or (InStr(1, txtFKT1.Text, "P") <> 0) Or (InStr(1, txtFKT1.Text, "I") <> 0) Or
        (InStr(1, txtFKT1.Text, "T") <> 0) Or (InStr(1, txtFKT1.Text, "S") <> 0)
        ' If any listed letter is present, every point label lblP0 to lblP33, every X/Y text box
        ' for the points, and lblMMPE1 to lblMMPE3 are hidden.
        If bolCheck Then
            lblP0.Visible = False
            lblP1.Visible = False
            lblP2.Visible = False
            lblP3.Visible = False
            lblP4.Visible = False
            lblP5.Visible = False
            lblP6.Visible = False
            lblP7.Visible = False
            lblP8.Visible = False
            lblP9.Visible = False
            lblP10.Visible = False
            lblP11.Visible = False
            lblP12.Visible = False
            lblP13.Visible = False
            lblP14.Visible = False
            lblP15.Visible = False
            lblP16.Visible = False
            lblP17.Visible = False
            lblP18.Visible = False
            lblP19.Visible = False
            lblP20.Visible = False
            lblP21.Visible = False
            lblP22.Visible = False
            lblP23.Visible = False
            lblP24.Visible = False
            lblP25.Visible = False
            lblP26.Visible = False
            lblP27.Visible = False
            lblP28.Visible = False
            lblP29.Visible = False
            lblP30.Visible = False
            lblP31.Visible = False
            lblP32.Visible = False
            lblP33.Visible = False
            txtP01X.Visible = False
            txtP01Y.Visible = False
            txtP02X.Visible = False
            txtP02Y.Visible = False
            txtP03X.Visible = False
            txtP03Y.Visible = False
            txtP04X.Visible = False
            txtP04Y.Visible = False
            txtPE1X.Visible = False
            txtPE1Y.Visible = False
            txtPE2X.Visible = False
            txtPE2Y.Visible = False
            txtPE3X.Visible = False
            txtPE3Y.Visible = False
            txtPW1X.Visible = False
            txtPW1Y.Visible = False
            txtPW2X.Visible = False
            txtPW2Y.Visible = False
            txtPYX.Visible = False
            txtPYY.Visible = False
            lblMMPE1.Visible = False
            lblMMPE2.Visible = False
            lblMMPE3.Visible = False
            ' Resetting the flag before leaving is the only way the hide case is distinguished
            ' from the show case afterwards.
            bolPruefung = False
            Exit Sub
        End If
        ' This test is the exact negation of the first one: all 13 letters must be absent. Because
        ' the first branch exits, this condition is always True whenever execution reaches here.
        bolCheck = (InStr(1, txtFKT1.Text, "A") = 0) And (InStr(1, txtFKT1.Text, "B") = 0) And (InStr(1, txtFKT1.Text, "E") = 0) And
        (InStr(1, txtFKT1.Text, "F") = 0) And (InStr(1, txtFKT1.Text, "G") = 0) And (InStr(1, txtFKT1.Text, "L") = 0) And (InStr(1, txtFKT1.Text, "N") = 0) And
        (InStr(1, txtFKT1.Text, "O") = 0) And (InStr(1, txtFKT1.Text, "R") = 0) And (InStr(1, txtFKT1.Text, "P") = 0) And (InStr(1, txtFKT1.Text, "I") = 0) And
        (InStr(1, txtFKT1.Text, "T") = 0) And (InStr(1, txtFKT1.Text, "S") = 0)
        ' These controls are the same set the first branch hid, now made visible, so the two
        ' branches must stay in step. A control added to one list and not the other would stay
        ' visible or hidden after the function text changes.
        If bolCheck Then
            lblP0.Visible = True
            lblP1.Visible = True
            lblP2.Visible = True
            lblP3.Visible = True
            lblP4.Visible = True
            lblP5.Visible = True
            lblP6.Visible = True
            lblP7.Visible = True
            lblP8.Visible = True
            lblP9.Visible = True
            lblP10.Visible = True
            lblP11.Visible = True
            lblP12.Visible = True
            lblP13.Visible = True
            lblP14.Visible = True
            lblP15.Visible = True
            lblP16.Visible = True
            lblP17.Visible = True
            lblP18.Visible = True
            lblP19.Visible = True
            lblP20.Visible = True
            lblP21.Visible = True
            lblP22.Visible = True
            lblP23.Visible = True
            lblP24.Visible = True
            lblP25.Visible = True
            lblP26.Visible = True
            lblP27.Visible = True
            lblP28.Visible = True
            lblP29.Visible = True
            lblP30.Visible = True
            lblP31.Visible = True
            lblP32.Visible = True
            lblP33.Visible = True
            txtP01X.Visible = True
            txtP01Y.Visible = True
            txtP02X.Visible = True
            txtP02Y.Visible = True
            txtP03X.Visible = True
            txtP03Y.Visible = True
            txtP04X.Visible = True
            txtP04Y.Visible = True
            txtPE1X.Visible = True
            txtPE1Y.Visible = True
            txtPE2X.Visible = True
            txtPE2Y.Visible = True
            txtPE3X.Visible = True
            txtPE3Y.Visible = True
            txtPW1X.Visible = True
            txtPW1Y.Visible = True
            txtPW2X.Visible = True
            txtPW2Y.Visible = True
            txtPYX.Visible = True
            txtPYY.Visible = True
            lblMMPE1.Visible = True
            lblMMPE2.Visible = True
            lblMMPE3.Visible = True
            ' The flag is already True from the start of the method; setting it again leaves it
            ' True when the controls are shown.
            bolPruefung = True
            Exit Sub
        End If
    End Sub
End Class
