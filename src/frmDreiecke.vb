' Lays out, colors and filters input for a triangle form. A width and height offset from the base
' size of 1002 by 618 moves the right-hand column of labels, check boxes and text boxes and the
' bottom button row, both on Resize and when the normal-size button restores the base layout.
' Colors for the drawing area and the side, height, circle, bisector, median and perpendicular
' fields are read from Dreiecke.ini on load and written back on close in the same
' heading-then-value order, so reader and writer must change together. A results routine appends a
' semicolon-separated row to Ergebnisse.txt, and keystrokes in the side boxes pass through
' Tastatureingabe. bolNormal keeps the Resize handler idle while btNormal_Click sizes the window,
' and bolFormStart is set while the load routine runs.
Option Strict On
Imports System.Math
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    '   Dreiecke

    Friend WithEvents lblWC As System.Windows.Forms.Label
    ''' <summary>
    ''' Value labels for the angle and side rows; both layout routines place them at Left 944 plus
    ''' the width offset.
    ''' </summary>
    Friend WithEvents lblWB As System.Windows.Forms.Label
    Friend WithEvents lblWA As System.Windows.Forms.Label
    Friend WithEvents lblSc As System.Windows.Forms.Label
    Friend WithEvents lblSb As System.Windows.Forms.Label
    Friend WithEvents lblSa As System.Windows.Forms.Label

#Region "Größe normal / Form Resize"
    ''' <summary>
    ''' Restores the base layout: every position here equals what frmDreiecke_Resize computes when
    ''' both offsets are zero. bolNormal stays True while the window state and size are set below,
    ''' because those assignments can raise Resize, and the handler must exit early instead of
    ''' moving controls partway through.
    ''' </summary>
    Private Sub btNormal_Click(sender As Object, e As EventArgs) Handles btNormal.Click

        bolNormal = True ' marker für die Routine Form-Resize
        lblBG.Width = 750 : lblBG.Height = 520
        lbl1.Left = 754 : lblZaehler.Left = 820
        lbl2.Left = 754 : cbSA.Left = 840 : txtSA.Left = 857 : lblSa.Left = 944
        lbl3.Left = 754 : cbSB.Left = 840 : txtSB.Left = 857 : lblSb.Left = 944
        lbl4.Left = 754 : cbSC.Left = 840 : txtSC.Left = 857 : lblSc.Left = 944
        lbl5.Left = 754 : lbl5a.Left = 802 : cbWA.Left = 840 : txtWA.Left = 857 : lblWA.Left = 944
        lbl6.Left = 754 : lbl6a.Left = 802 : cbWB.Left = 840 : txtWB.Left = 857 : lblWB.Left = 944
        lbl7.Left = 754 : lbl7a.Left = 802 : cbWC.Left = 840 : txtWC.Left = 857 : lblWC.Left = 944
        lbl8.Left = 754 : cbHA.Left = 840 : txtHA.Left = 857 : lblHA.Left = 944
        lbl8a.Left = 754 : lbl9.Left = 754 : cbHB.Left = 840 : txtHB.Left = 857 : lblHB.Left = 944
        lbl10.Left = 754 : cbHC.Left = 840 : txtHC.Left = 857 : lblHC.Left = 944
        lbl11.Left = 754 : txtUU.Left = 857 : lblUU.Left = 944
        lbl12.Left = 754 : txtFA.Left = 857 : lblFA.Left = 944
        lbl13.Left = 754 : cbRU.Left = 840 : txtRU.Left = 857 : lblRU.Left = 944
        lbl14.Left = 754 : cbRI.Left = 840 : txtRI.Left = 857 : lblRI.Left = 944
        lbl15.Left = 754 : cbWHA.Left = 840 : txtWHA.Left = 857 : lblWHA.Left = 944
        lbl16.Left = 754 : cbWHB.Left = 840 : txtWHB.Left = 857 : lblWHB.Left = 944
        lbl17.Left = 754 : cbWHC.Left = 840 : txtWHC.Left = 857 : lblWHC.Left = 944
        lbl18.Left = 754 : cbSHA.Left = 840 : txtSHA.Left = 857 : lblSHA.Left = 944
        lbl19.Left = 754 : cbSHB.Left = 840 : txtSHB.Left = 857 : lblSHB.Left = 944
        lbl20.Left = 754 : cbSHC.Left = 840 : txtSHC.Left = 857 : lblSHC.Left = 944
        lbl21.Left = 754 : cbEinheit.Left = 858 : cbShift.Left = 932
        lbl22.Left = 754 : txtShiftX.Left = 858 : lblVariante.Left = 916
        lbl23.Left = 754 : txtShiftY.Left = 858 : ob1.Left = 926 : ob2.Left = 948
        btMinus.Left = 760 : btPlus.Left = 790
        btLinks.Left = 889 : btUnten.Left = 889 : btRechts.Left = 904 : btOben.Left = 904
        btStart.Top = 532 : btClear.Top = 532 : btBackground.Top = 532 : btColorReset.Top = 532
        btSchriftfarbe.Top = 532 : btHelp.Top = 532 : btSchlecht.Top = 532 : btGut.Top = 532
        lblColMS.Top = 528
        cbMSA.Top = 558 : cbMSB.Top = 558 : cbMSC.Top = 558
        btNormal.Top = 532
        lblReg.Top = 561

        ' The window state is set to Normal before the size so the 1002 by 618 size applies to a
        ' normal window and not to a maximized one.
        WindowState = FormWindowState.Normal
        Me.Width = 1002 : Me.Height = 618
        Me.Visible = True

        ' Cleared before the redraw so later resizes by the user are handled again; the drawing is
        ' then cleared and rebuilt for the base size.
        bolNormal = False
        btClear_Click(sender, e)     ' Alle Objekte löschen - Register zurücksetzen
        btStart_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Moves the right-hand column horizontally by nBreit and the bottom button row vertically by
    ''' nHoch, and stretches lblBG by both, so the drawing area takes all the space gained or lost
    ''' against the base size.
    ''' </summary>
    Private Sub frmDreiecke_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Veränderung der Formulargröße durch Korrekturen an den Objekten beeinträchtigen

        If bolNormal = True Then Exit Sub

        ' Example: a window 1102 wide and 668 high gives nBreit 100 and nHoch 50, so lblBG becomes
        ' 850 by 570, lbl2 moves to Left 854 and btStart to Top 582. A window smaller than the
        ' base gives negative offsets and shrinks the drawing area.
        Dim nBreit As Integer = Me.Width - 1002
        Dim nHoch As Integer = Me.Height - 618

        lblBG.Width = 750 : lblBG.Height = 520   ' rücksetzen der Größe
        lblBG.Width = 750 + nBreit : lblBG.Height = 520 + nHoch
        lbl1.Left = 754 + nBreit : lblZaehler.Left = 820 + nBreit
        lbl2.Left = 754 + nBreit : cbSA.Left = 840 + nBreit : txtSA.Left = 857 + nBreit : lblSa.Left = 944 + nBreit
        lbl3.Left = 754 + nBreit : cbSB.Left = 840 + nBreit : txtSB.Left = 857 + nBreit : lblSb.Left = 944 + nBreit
        lbl4.Left = 754 + nBreit : cbSC.Left = 840 + nBreit : txtSC.Left = 857 + nBreit : lblSc.Left = 944 + nBreit
        lbl5.Left = 754 + nBreit : lbl5a.Left = 802 + nBreit : cbWA.Left = 840 + nBreit : txtWA.Left = 857 + nBreit : lblWA.Left = 944 + nBreit
        lbl6.Left = 754 + nBreit : lbl6a.Left = 802 + nBreit : cbWB.Left = 840 + nBreit : txtWB.Left = 857 + nBreit : lblWB.Left = 944 + nBreit
        lbl7.Left = 754 + nBreit : lbl7a.Left = 802 + nBreit : cbWC.Left = 840 + nBreit : txtWC.Left = 857 + nBreit : lblWC.Left = 944 + nBreit
        lbl8.Left = 754 + nBreit : cbHA.Left = 840 + nBreit : txtHA.Left = 857 + nBreit : lblHA.Left = 944 + nBreit
        lbl8a.Left = 754 + nBreit : lbl9.Left = 754 + nBreit : cbHB.Left = 840 + nBreit : txtHB.Left = 857 + nBreit : lblHB.Left = 944 + nBreit
        lbl10.Left = 754 + nBreit : cbHC.Left = 840 + nBreit : txtHC.Left = 857 + nBreit : lblHC.Left = 944 + nBreit
        lbl11.Left = 754 + nBreit : txtUU.Left = 857 + nBreit : lblUU.Left = 944 + nBreit
        lbl12.Left = 754 + nBreit : txtFA.Left = 857 + nBreit : lblFA.Left = 944 + nBreit
        lbl13.Left = 754 + nBreit : cbRU.Left = 840 + nBreit : txtRU.Left = 857 + nBreit : lblRU.Left = 944 + nBreit
        lbl14.Left = 754 + nBreit : cbRI.Left = 840 + nBreit : txtRI.Left = 857 + nBreit : lblRI.Left = 944 + nBreit
        lbl15.Left = 754 + nBreit : cbWHA.Left = 840 + nBreit : txtWHA.Left = 857 + nBreit : lblWHA.Left = 944 + nBreit
        lbl16.Left = 754 + nBreit : cbWHB.Left = 840 + nBreit : txtWHB.Left = 857 + nBreit : lblWHB.Left = 944 + nBreit
        lbl17.Left = 754 + nBreit : cbWHC.Left = 840 + nBreit : txtWHC.Left = 857 + nBreit : lblWHC.Left = 944 + nBreit
        lbl18.Left = 754 + nBreit : cbSHA.Left = 840 + nBreit : txtSHA.Left = 857 + nBreit : lblSHA.Left = 944 + nBreit
        lbl19.Left = 754 + nBreit : cbSHB.Left = 840 + nBreit : txtSHB.Left = 857 + nBreit : lblSHB.Left = 944 + nBreit
        lbl20.Left = 754 + nBreit : cbSHC.Left = 840 + nBreit : txtSHC.Left = 857 + nBreit : lblSHC.Left = 944 + nBreit
        lbl21.Left = 754 + nBreit : cbEinheit.Left = 858 + nBreit : cbShift.Left = 932 + nBreit
        lbl22.Left = 754 + nBreit : txtShiftX.Left = 858 + nBreit : lblVariante.Left = 916 + nBreit
        lbl23.Left = 754 + nBreit : txtShiftY.Left = 858 + nBreit : ob1.Left = 926 + nBreit : ob2.Left = 948 + nBreit
        btMinus.Left = 760 + nBreit : btPlus.Left = 790 + nBreit
        btMinus.Left = 760 + nBreit : btPlus.Left = 790 + nBreit
        btLinks.Left = 889 + nBreit : btUnten.Left = 889 + nBreit : btRechts.Left = 904 + nBreit : btOben.Left = 904 + nBreit
        ' The bottom row moves down by nHoch; only Top changes, so its horizontal spacing stays as
        ' it is.
        btStart.Top = 532 + nHoch : btClear.Top = 532 + nHoch : btBackground.Top = 532 + nHoch : btColorReset.Top = 532 + nHoch
        btSchriftfarbe.Top = 532 + nHoch : btHelp.Top = 532 + nHoch : btSchlecht.Top = 532 + nHoch : btGut.Top = 532 + nHoch
        lblColMS.Top = 528 + nHoch
        cbMSA.Top = 558 + nHoch : cbMSB.Top = 558 + nHoch : cbMSC.Top = 558 + nHoch
        btNormal.Top = 532 + nHoch
        lblReg.Top = 561 + nHoch

        ' Without all three sides and all three angles filled in there is nothing to redraw, so
        ' only the layout changes.
        If txtSA.Text = "" Or txtSB.Text = "" Or txtSC.Text = "" Or _
           txtWA.Text = "" Or txtWB.Text = "" Or txtWC.Text = "" Then Exit Sub

        btClear_Click(sender, e)     ' Alle Objekte erst löschen dann ...
        btStart_Click(sender, e)  ' ... mit neuer Bildgröße zeichnen

    End Sub
#End Region

#Region "Form Start / Load / Closing"
    ''' <summary>
    ''' Positions the controls for the current window size, then, if Dreiecke.ini exists, reads
    ''' eleven color values. Each group is preceded by a heading line that is skipped without
    ''' checking its text.
    ''' </summary>
    Private Sub frmDreiecke_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Start
        ' -----------------------------------------------------------
        ' Parameter aus Datei "Dreiecke.ini lesen
        ' -----------------------------------------------------------

        bolFormStart = True
        ' Called directly so the layout matches the starting window size before any colors are
        ' applied.
        frmDreiecke_Resize(sender, e) ' Lage der Felder nach der Skalierung des Fensters neu setzen

        Dim c$ ' Verwendet in der Routine für die Farbwerte

        Dim strParameterDatei$ = My.Application.Info.DirectoryPath & "\Dreiecke.ini"

        ' Without the file the designer colors stay in place; bolFormStart is cleared here because
        ' the Finally below is not reached on this path.
        If My.Computer.FileSystem.FileExists(strParameterDatei) = False Then
            ' Keine Parameter-Datei vorhanden
            ' =============================================
            bolFormStart = False
            Exit Sub  ' Programmstart mit Standardwerten
        End If

        ' Parameter-Datei ist vorhanden. Die Werte werden gelesen
        ' =============================================

        Dim Datei1 As New System.IO.StreamReader(strParameterDatei)
        ' The Finally closes the reader and clears bolFormStart even when a line is missing or
        ' CInt cannot parse it; the exception itself is not caught here and leaves the handler.
        Try

        ' Gelesen werden die gespeicherten Farben
        ' -----------------------------------------------------------

        Datei1.ReadLine()  ' Kopfzeile  [Farbe des Zeichenhintergrundes]

        ' Each value line is a signed ARGB integer as written by ToArgb in frmDreiecke_Closed.
        ' Opaque white, for example, is stored as -1, and Color.FromArgb restores it together with
        ' its alpha.
        c = Datei1.ReadLine()    ' Werte für Farbe des Zeichenhintergrundes
        lblBG.BackColor = Color.FromArgb(CInt(c))
        lblA.BackColor = Color.FromArgb(CInt(c))
        lblB.BackColor = Color.FromArgb(CInt(c))
        lblC.BackColor = Color.FromArgb(CInt(c))

        Datei1.ReadLine()  ' Kopfzeile [Farbe der Eckpunktbeschriftung]

        c = Datei1.ReadLine()    ' Wert für Farbe der Eckpunktbeschriftung
        lblA.ForeColor = Color.FromArgb(CInt(c))
        lblB.ForeColor = Color.FromArgb(CInt(c))
        lblC.ForeColor = Color.FromArgb(CInt(c))

        Datei1.ReadLine()  ' Kopfzeile [Farbe der Seiten a, b, c]

        c = Datei1.ReadLine()    ' Farbe der Seite a
        txtSA.BackColor = Color.FromArgb(CInt(c))
        c = Datei1.ReadLine()    ' Farbe der Seite b
        txtSB.BackColor = Color.FromArgb(CInt(c))
        c = Datei1.ReadLine()    ' Farbe der Seite c
        txtSC.BackColor = Color.FromArgb(CInt(c))

        Datei1.ReadLine()  ' Kopfzeile [Farbe der Höhen ha,hb, hc]

        ' One stored value colors all three height boxes, because frmDreiecke_Closed writes only
        ' the color of txtHA for this group. The same holds for the bisector, median and
        ' perpendicular groups below.
        c = Datei1.ReadLine()    ' Farbe der Höhen
        txtHA.BackColor = Color.FromArgb(CInt(c))
        txtHB.BackColor = Color.FromArgb(CInt(c))
        txtHC.BackColor = Color.FromArgb(CInt(c))

        Datei1.ReadLine()  ' Kopfzeile [Farbe des Umkreises ru]

        c = Datei1.ReadLine()    ' Farbe des Umkreises
        txtRU.BackColor = Color.FromArgb(CInt(c))

        Datei1.ReadLine()  ' Kopfzeile [Farbe des Inkreises ri]

        c = Datei1.ReadLine()    ' Farbe des Inkreises
        txtRI.BackColor = Color.FromArgb(CInt(c))

        Datei1.ReadLine()  ' Kopfzeile [Farbe der Winkelhalbierenden wha]

        c = Datei1.ReadLine()    ' Farbe der Winkelhalbierenden
        txtWHA.BackColor = Color.FromArgb(CInt(c))
        txtWHB.BackColor = Color.FromArgb(CInt(c))
        txtWHC.BackColor = Color.FromArgb(CInt(c))

        Datei1.ReadLine()  ' Kopfzeile [Farbe der Seitenhalbierenden sha]

        c = Datei1.ReadLine()    ' Farbe der Seitenhalbierenden
        txtSHA.BackColor = Color.FromArgb(CInt(c))
        txtSHB.BackColor = Color.FromArgb(CInt(c))
        txtSHC.BackColor = Color.FromArgb(CInt(c))

        Datei1.ReadLine()  ' Kopfzeile [Farbe der Mittelsenkrechten sha]

        c = Datei1.ReadLine()    ' Farbe der Mittelsenkrechten
        cbMSA.BackColor = Color.FromArgb(CInt(c))
        cbMSB.BackColor = Color.FromArgb(CInt(c))
        cbMSC.BackColor = Color.FromArgb(CInt(c))

        Finally
        Datei1.Close()

        bolFormStart = False
        End Try

    End Sub

    ''' <summary>
    ''' Writes the colors in exactly the heading and value order that frmDreiecke_Load reads. Moving
    ''' a heading or adding a value here needs the same change in the loader, which counts lines and
    ''' ignores heading text.
    ''' </summary>
    Private Sub frmDreiecke_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        ' Parameter werden in ini-Datei gespeichert
        ' -----------------------------------------------------------

        Dim Parameter$ = My.Application.Info.DirectoryPath & "\Dreiecke.ini"

        Dim c$ ' Verwendet in der Routine für die Farbwerte

        ' A StreamWriter without the append flag replaces any existing Dreiecke.ini; writing needs
        ' permission in the application folder, and a failure raises out of the Closed handler.
        Using ParameterDatei As New System.IO.StreamWriter(Parameter)

            ParameterDatei.WriteLine("[Farbe des Zeichenhintergrundes]")
            ' ToArgb yields a signed integer, so colors with full alpha are written as negative
            ' numbers.
            c = lblBG.BackColor.ToArgb.ToString() : ParameterDatei.WriteLine(c)

            ParameterDatei.WriteLine("[Farbe der Eckpunktbeschriftung]")
            c = lblA.ForeColor.ToArgb.ToString() : ParameterDatei.WriteLine(c)

            ParameterDatei.WriteLine("[Farbe der Seiten a, b, c]")
            c = txtSA.BackColor.ToArgb.ToString() : ParameterDatei.WriteLine(c)
            c = txtSB.BackColor.ToArgb.ToString() : ParameterDatei.WriteLine(c)
            c = txtSC.BackColor.ToArgb.ToString() : ParameterDatei.WriteLine(c)

            ParameterDatei.WriteLine("[Farbe der Höhen ha,hb, hc]")
            ' Only the first control of each three-part group is saved; the loader copies that one
            ' color to all three.
            c = txtHA.BackColor.ToArgb.ToString() : ParameterDatei.WriteLine(c)

            ParameterDatei.WriteLine("[Farbe des Umkreises ru]")
            c = txtRU.BackColor.ToArgb.ToString() : ParameterDatei.WriteLine(c)

            ParameterDatei.WriteLine("[Farbe des Inkreises ri]")
            c = txtRI.BackColor.ToArgb.ToString() : ParameterDatei.WriteLine(c)

            ParameterDatei.WriteLine("[Farbe der Winkelhalbierenden wha]")
            c = txtWHA.BackColor.ToArgb.ToString() : ParameterDatei.WriteLine(c)

            ParameterDatei.WriteLine("[Farbe der Seitenhalbierenden sha]")
            c = txtSHA.BackColor.ToArgb.ToString() : ParameterDatei.WriteLine(c)

            ParameterDatei.WriteLine("[Farbe der Mittelsenkrechten sha]")
            c = cbMSA.BackColor.ToArgb.ToString() : ParameterDatei.WriteLine(c)

            ParameterDatei.Close()

        End Using
    End Sub
#End Region

#Region "'Timer"
    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick

    End Sub
#End Region

    ' Gemeinsame Unterprogramme aller Register
    ' -----------------------------------------------------------
    Private Sub VarClear()
        ' Alle Variablen zurücksetzen
        dSA = 0 : dSB = 0 : dSC = 0
        ' Together with the line above, sets every listed numeric field, including ShiftX and
        ' ShiftY, back to zero. A field that must start from zero for each new triangle has to be
        ' added to this list.
        dWA = 0 : dWB = 0 : dWC = 0
        dHA = 0 : dHB = 0 : dHC = 0
        dUU = 0 : dFA = 0 : dRU = 0 : dRI = 0
        dWHA = 0 : dWHB = 0 : dWHC = 0
        dSHA = 0 : dSHB = 0 : dSHC = 0
        dWAb = 0 : dWBb = 0 : dWCb = 0
        ShiftX = 0 : ShiftY = 0 : Xi = 0 : Yi = 0 : Xu = 0 : Yu = 0

    End Sub

    ''' <summary>
    ''' Appends the current inputs and results as one line to Ergebnisse.txt in the application
    ''' folder, first creating the file with a header line if it is missing. sTYP and varGutSchlecht
    ''' fill the third and fourth columns. Any error jumps to Err214, which shows an error box and
    ''' returns.
    ''' </summary>
    Private Sub modGutSchlecht()
        ' Gut- und Schlechtdaten zu Lernzwecken in der Datei Ergebnisse.txt speichern
        On Error GoTo Err214

        Dim strPath$ = My.Application.Info.DirectoryPath & "\Ergebnisse.txt"
        Dim Zeile$, stext$
        ' A message box is shown on both paths, so every call makes the user confirm at least two
        ' boxes.
        If My.Computer.FileSystem.FileExists(strPath) Then
            MsgBox("File found.", vbOKOnly)
        Else
            MsgBox("File not found.", vbOKOnly)
            ' create a file here
            ' -----------------------------------------------
            Zeile = "Datum;Zeit;sTyp;G_S;cbSa;Sa;cbSb;Sb;cbSc;sC;cbWA;WA;cbWB;WB;cbWC;WC;HA;HB;HC;Umfang;Fläche;rI;rU;WHA;WHB;WHC;SHa;SHb;SHc;Var1;Var2"
            ' The header names 31 semicolon-separated columns; the row built below fills them in
            ' the same order.
            Using x As New System.IO.StreamWriter(strPath)
                x.WriteLine(Zeile)
                x.Close()
            End Using
            sText = "Datei Ergebisse.txt wurde neu angelegt."
            Dim k% = CInt(MsgBox(sText, vbInformation, "Dreiecke"))
        End If

        ' kopfdaten vorbereiten
        Zeile = Format(Now(), "dd.MM.yyyy") & ";" & Format(Now(), "HH:mm:ss") & ";" _
                & sTYP & ";" & varGutSchlecht & ";"

        ' Booleans concatenate as True or False. Fields are separated by semicolons, so a side
        ' entered with a decimal comma, such as 3,5, stays a single field.
        Zeile = Zeile & cbSA.Checked & ";" & txtSA.Text & ";" & cbSB.Checked & ";" & txtSB.Text & ";" _
                                                 & cbSC.Checked & ";" & txtSC.Text & ";"
        Zeile = Zeile & cbWA.Checked & ";" & txtWA.Text & ";" & cbWB.Checked & ";" & txtWB.Text & ";" _
                                                     & cbWC.Checked & ";" & txtWC.Text & ";"
        Zeile = Zeile & txtHA.Text & ";" & txtHB.Text & ";" & txtHC.Text & ";" & txtUU.Text & ";" & txtFA.Text & ";"
        Zeile = Zeile & txtRI.Text & ";" & txtRU.Text & ";" & txtWHA.Text & ";" & txtWHB.Text & ";" & txtWHC.Text & ";"
        Zeile = Zeile & txtSHA.Text & ";" & txtSHB.Text & ";" & txtSHC.Text & ";" & ob1.Checked & ";" & ob2.Checked
        ' File für append öffnen
        Using x As New System.IO.StreamWriter(strPath, True)
            ' The writer was opened with append set to True, so the row goes after the header and
            ' earlier rows instead of replacing the file.
            x.WriteLine(Zeile)
            x.Close()
        End Using
        Dim fehler As Integer
        sText = "Ergebnis wurde gespeichert."
        fehler = CInt(MsgBox(sText, vbInformation, "Dreiecke"))

        Exit Sub
Err214:

        fehler = CInt(MsgBox("Es ist ein Fehler beim Schreiben in die Datei Ergebnisse.txt aufgetreten.", vbCritical, "Fehler beim Schreiben in eine Datei"))
        Exit Sub

    End Sub

    ''' <summary>
    ''' Only disables btStart and changes nothing else on the form.
    ''' </summary>
    Private Sub Sperren()
        ' Start sperren bei Tastaturänderung
        btStart.Enabled = False

    End Sub

    ''' <summary>
    ''' Hides the variant label and both option buttons and unchecks them, so ob1 and ob2 read False
    ''' until they are shown and chosen again; modGutSchlecht writes these two states as its last
    ''' columns.
    ''' </summary>
    Private Sub Varianten_Zuruecksetzen()
        lblVariante.Visible = False : ob1.Visible = False : ob2.Visible = False
        ob1.Checked = False : ob2.Checked = False
    End Sub

    ''' <summary>
    ''' Checks one typed character code against the text already in the box. The result is the
    ''' allowed code followed by "|", or just "|" when the key is rejected. A period becomes a
    ''' comma, at most one comma is allowed, and digits 0 to 9 plus Ctrl+C, Ctrl+V and Backspace
    ''' pass unchanged.
    ''' </summary>
    Private Function Tastatureingabe(ByVal Taste%, ByVal Text$) As String
        ' Rückgabe = c06 zu zeichnen, c06 zu löschen
        Dim c06$ = ""
        Select Case Taste
            Case 3, 22, 8  ' CTRL+C, CTRL+V, BACKSP sind erlaubt
                Return Taste.ToString & "|"
            Case 46        ' Punkt als Komma verarbeiten
                Taste = 44
        End Select
        ' The caller recognizes a comma typed into an empty box and writes "0," into the box
        ' itself.
        If Text = "" And Taste = 44 Then  ' Komma als erstes einzugebendes Zeichen
            Text = "0" : Return "44|"
        End If
        ' Example: typing "." into "12" is mapped to 44, finds no comma and returns "44|"; the
        ' same key typed into "12,5" returns "|" and is dropped.
        If InStr(Text, Chr(Taste)) > 0 And Taste = 44 Then
            ' Komma soll gesetzt werden, ist aber schon da
            Return "|"
        ElseIf InStr(Text, Chr(Taste)) = 0 And Taste = 44 Then
            ' Komma dazuschreiben
            Return "44|"
        End If
        ' Example: the key 7 has code 55 and returns "55|"; a letter falls through to "|".
        If Taste >= 48 And Taste <= 57 Then Return Taste.ToString & "|"
        Return "|"
    End Function
#Region "'Ändern der Seiten a, b, c"
    ''' <summary>
    ''' Accepts keys only while cbSA is checked. The code before "|" from Tastatureingabe becomes
    ''' the typed character, which is how a period turns into a comma; setting KeyChar to Chr(0)
    ''' drops a key.
    ''' </summary>
    Private Sub txtSA_KeyPress(ByVal sender As Object, _
     ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSA.KeyPress
        ' nur erlaubte Zeichen annehmen
        On Error GoTo Err62
        Dim strZ$, Z01%, Z02$

        If cbSA.Checked = False Then e.KeyChar = Chr(0) : Exit Sub
        Z01 = Asc(e.KeyChar) : Z02 = txtSA.Text

        strZ = Tastatureingabe(Z01, Z02)      ' Ermittlung der erlaubten Werte strZ = c06 zu zeichen
        ' Z01 is reused here and now holds the position of the separator, e.g. 3 for "44|".
        Z01 = InStr(1, strZ, "|")
        If strZ = "|" Then e.KeyChar = Chr(0) : Exit Sub

        ' InStr() gibt Position des Zeichens seiner Eingabe zurück
        If Z01 > 1 And Len(strZ) = Z01 Then
            ' Mid takes the digits before the separator, e.g. "44" from "44|", and Chr(44) is the
            ' comma.
            e.KeyChar = Chr(CInt(Mid(strZ, 1, Z01 - 1)))
            ' A comma typed into an empty box becomes "0,"; Select with the text length as its
            ' start moves the caret after it, and the key itself is dropped because the text
            ' already holds the comma.
            If e.KeyChar = "," And Z02 = "" Then txtSA.Text = "0," : txtSA.Select(Len(txtSA.Text), 1) : e.KeyChar = Chr(0) : Exit Sub
            e.KeyChar = e.KeyChar : Exit Sub
        End If
        ' A result that starts with "|" and has text after it replaces the whole box content and
        ' drops the key.
        If Z01 = 1 And Len(strZ) > 1 Then
            e.KeyChar = Chr(0)
            txtSA.Text = Mid(strZ, Z01 + 1, Len(strZ) - Z01)
        End If

        Exit Sub
' Any runtime error in the handler drops the key instead of leaving the event handler as an
' exception.
Err62: e.KeyChar = Chr(0) : Exit Sub

    End Sub

    ''' <summary>
    ''' Same filtering as txtSA_KeyPress, gated by cbSB and applied to txtSB.
    ''' </summary>
    Private Sub txtSB_KeyPress(ByVal sender As Object, _
     ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSB.KeyPress

        ' nur erlaubte Zeichen annehmen
        On Error GoTo Err63
        Dim strZ$, Z01%, Z02$

        If cbSB.Checked = False Then e.KeyChar = Chr(0) : Exit Sub
        Z01 = Asc(e.KeyChar) : Z02 = txtSB.Text

        strZ = Tastatureingabe(Z01, Z02)      ' Ermittlung der erlaubten Werte strZ = c15 zu zeichen
        Z01 = InStr(1, strZ, "|")
        If strZ = "|" Then e.KeyChar = Chr(0) : Exit Sub

        ' InStr() gibt Position des Zeichens seiner Eingabe zurück
        If Z01 > 1 And Len(strZ) = Z01 Then
            e.KeyChar = Chr(CInt(Mid(strZ, 1, Z01 - 1)))
            If e.KeyChar = "," And Z02 = "" Then txtSB.Text = "0," : txtSB.Select(Len(txtSB.Text), 1) : e.KeyChar = Chr(0) : Exit Sub
            e.KeyChar = e.KeyChar : Exit Sub
        End If
        If Z01 = 1 And Len(strZ) > 1 Then
            e.KeyChar = Chr(0)
            txtSB.Text = Mid(strZ, Z01 + 1, Len(strZ) - Z01)
        End If

        Exit Sub
Err63: e.KeyChar = Chr(0) : Exit Sub

    End Sub
#End Region

End Class
