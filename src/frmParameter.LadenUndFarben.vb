' Loads a list of named parametric functions from a text file beside the program into arrFKTP and
' the function combo box, and lets the user pick colours for the background, helper lines and four
' functions through the shared ColorDialog. Colour changes that affect the drawing area call
' btHilfslinien_Click twice, so the helper-line caption ends where it started while the drawing is
' refreshed. Gitterkreuz maps the entered x and y ranges onto a 430-pixel square and draws each
' axis whose zero point lies inside it, storing the pixel positions in X0 and Y0.
Option Explicit On

Imports System.Drawing.Drawing2D
Imports VB = Microsoft.VisualBasic

Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form

    Private Sub frmParameter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any runtime error jumps to the empty label at the end, so loading simply stops, keeping
        ' whatever entries were already read.
        On Error GoTo FehlerbehandlungLaden

        Dim strtemp As String
        Dim Zaehler As Integer
        Dim intPos As Integer
        Dim strDatei As String
        Dim FileWriter As IO.StreamWriter
        ' The timer fires Timer1_Tick once the form is up, which redraws through the helper-line
        ' toggle.
        Timer1.Enabled = True

        Zaehler = 0
        strDatei = My.Application.Info.DirectoryPath & "\FunctionsParam.txt"
        ' The file is only created when missing, so user-edited lists are never overwritten.
        If My.Computer.FileSystem.FileExists(strDatei) Then
        Else
            FileWriter = New IO.StreamWriter(strDatei)
            ' Each line holds a display name, a pipe, then the expression; only the first pipe
            ' splits the two.
            FileWriter.WriteLine("Epizykloide mit R=A, r = B, a = C; x-Anteil|((A)+(B))*COS((T)-(PI)/2)-(C)*COS(((A)+(B))*((T))/(B)-(PI)/2)")
            FileWriter.WriteLine("Epizykloide mit R=A, r = B, a = C; y-Anteil|((A)+(B))*SIN((T)-(PI)/2)-(C)*SIN(((A)+(B))*((T))/(B)-(PI)/2)")
            FileWriter.Close()

        End If

        With New System.IO.StreamReader(strDatei)
            Do
                strtemp = .ReadLine
                ' ReadLine returns Nothing at end of file, which VB compares equal to an empty
                ' string, so both a blank line and the end stop reading.
                If strtemp = "" Then Exit Do

                intPos = InStr(1, strtemp, "|")
                ' Example: "Name|X+1" gives intPos 5, name "Name", and Mid from 6 with length
                ' 8-5=3 gives "X+1". A line with no pipe makes intPos 0 and the length -1, which
                ' raises an error.
                arrFKTP(Zaehler, 0) = Mid(strtemp, 1, intPos - 1)
                arrFKTP(Zaehler, 1) = Mid(strtemp, intPos + 1, Len(strtemp) - intPos)
                Zaehler = Zaehler + 1
            Loop
            .Close()
        End With

        cbFunktionenP.Items.Clear()
        ' Entries are shown as "1|Name"; the loop stops at the first empty slot in arrFKTP.
        For Zaehler = 0 To 600
            If arrFKTP(Zaehler, 0) Is Nothing Then Exit For
            cbFunktionenP.Items.Add(Zaehler + 1 & "|" & arrFKTP(Zaehler, 0).ToString)
        Next

        Exit Sub

FehlerbehandlungLaden:

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Two toggles leave the caption unchanged while still running both drawing routines.
        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
        ' Disabling here makes the timer act only once after loading.
        Timer1.Enabled = False
    End Sub

    'Hintergrundfarbe ändern
    Private Sub btColBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBackC.Click
        Dim MeineFarbe As System.Drawing.Color

        'Die aktuelle Farbe des Arbeitsbereichs auslesen
        MeineFarbe = lblBG.BackColor
        'Form aufrufen und die Benutzerfarbe bestimmen lassen
        ColorDialog.Color = MeineFarbe
        ' The dialog result is ignored; on cancel ColorDialog.Color still holds the preset current
        ' colour, so the assignments below change nothing.
        ColorDialog.ShowDialog()

        'Den Arbeitsbereich einfärben
        lblBG.BackColor = ColorDialog.Color
        ' lblHGF serves as the visible swatch and is kept equal to the drawing background.
        lblHGF.BackColor = ColorDialog.Color

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same steps as btColBack_Click, reached by clicking the swatch itself.
    ''' </summary>
    Private Sub lblColBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHGF.Click
        Dim MeineFarbe As System.Drawing.Color

        'Die aktuelle Farbe des Arbeitsbereichs auslesen
        MeineFarbe = lblBG.BackColor
        'Form aufrufen und die Benutzerfarbe bestimmen lassen
        ColorDialog.Color = MeineFarbe
        ColorDialog.ShowDialog()

        'Den Arbeitsbereich einfärben
        lblBG.BackColor = ColorDialog.Color
        lblHGF.BackColor = ColorDialog.Color

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub
    ''' <summary>
    ''' lblFHA.BackColor is the colour Gitterkreuz uses for its pen.
    ''' </summary>
    Private Sub cbAHC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAHC.Click
        Dim MeineFarbeC As System.Drawing.Color

        'Die aktuelle Farbe der FHA auslesen
        MeineFarbeC = lblFHA.BackColor
        'Form aufrufen und die Benutzerfarbe bestimmen lassen
        ColorDialog.Color = MeineFarbeC
        ColorDialog.ShowDialog()

        'Die FHA einfärben
        lblFHA.BackColor = ColorDialog.Color

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub
    Private Sub lblFHA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFHA.Click
        Dim MeineFarbeC As System.Drawing.Color

        'Die aktuelle Farbe der FHA auslesen
        MeineFarbeC = lblFHA.BackColor
        'Form aufrufen und die Benutzerfarbe bestimmen lassen
        ColorDialog.Color = MeineFarbeC
        ColorDialog.ShowDialog()

        'Die FHA einfärben
        lblFHA.BackColor = ColorDialog.Color

        btHilfslinien_Click(sender, e)
        btHilfslinien_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Function colours are only stored in the label's BackColor; no redraw happens here.
    ''' </summary>
    Private Sub lblF1p_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF1p.Click
        Dim MeineFarbeC As System.Drawing.Color

        'Die aktuelle Farbe der Funktion auslesen
        MeineFarbeC = lblF1p.BackColor
        'Form aufrufen und die Benutzerfarbe bestimmen lassen
        ColorDialog.Color = MeineFarbeC
        ColorDialog.ShowDialog()

        'Die Funktion einfärben
        lblF1p.BackColor = ColorDialog.Color

    End Sub

    Private Sub lblF2p_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF2p.Click
        Dim MeineFarbeC As System.Drawing.Color

        'Die aktuelle Farbe der Funktion auslesen
        MeineFarbeC = lblF2p.BackColor
        'Form aufrufen und die Benutzerfarbe bestimmen lassen
        ColorDialog.Color = MeineFarbeC
        ColorDialog.ShowDialog()

        'Die Funktion einfärben
        lblF2p.BackColor = ColorDialog.Color

    End Sub

    Private Sub lblF3p_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF3p.Click
        Dim MeineFarbeC As System.Drawing.Color

        'Die aktuelle Farbe der Funktion auslesen
        MeineFarbeC = lblF3p.BackColor
        'Form aufrufen und die Benutzerfarbe bestimmen lassen
        ColorDialog.Color = MeineFarbeC
        ColorDialog.ShowDialog()

        'Die Funktion einfärben
        lblF3p.BackColor = ColorDialog.Color

    End Sub
    Private Sub lblF4p_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF4p.Click
        Dim MeineFarbeC As System.Drawing.Color

        'Die aktuelle Farbe der Funktion auslesen
        MeineFarbeC = lblF4p.BackColor
        'Form aufrufen und die Benutzerfarbe bestimmen lassen
        ColorDialog.Color = MeineFarbeC
        ColorDialog.ShowDialog()

        'Die Funktion einfärben
        lblF4p.BackColor = ColorDialog.Color

    End Sub

    Private Sub btHilfslinien_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btHilfslinien.Click

        On Error GoTo ExitButton

        ' The caption is the only record of the toggle state; any other caption does nothing.
        Select Case btHilfslinien.Text
            Case "Hilfslinien EIN"
                btHilfslinien.Text = "Hilfslinien AUS"
                XYEin()
            Case "Hilfslinien AUS"
                btHilfslinien.Text = "Hilfslinien EIN"
                XYAus()
        End Select
ExitButton:
        Exit Sub
    End Sub

    Private Sub Gitterkreuz()
        ' Drawing through CreateGraphics is not kept, so any later repaint of lblBG erases these
        ' lines.
        Dim MeinGrafik As Graphics = lblBG.CreateGraphics()
        Dim ywert1 As Double
        Dim xwert1 As Double
        Dim ywert2 As Double
        Dim xwert2 As Double
        Dim MeinStift As New Pen(Color.Black)

        On Error GoTo Exithilfslinie

        ' Refreshing first clears earlier axes before new ones are drawn.
        Refresh()
        lblBG.Update()

        If txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then Exit Sub

        ' Non-numeric text makes CDbl raise an error, which skips to the end without drawing.
        xwert1 = CDbl(txtIX1.Text)
        xwert2 = CDbl(txtIX2.Text)
        ywert1 = CDbl(txtIY1.Text)
        ywert2 = CDbl(txtIY2.Text)

        If xwert1 >= xwert2 Then
            MsgBox("Der linke Wert des Def.-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If ywert1 >= ywert2 Then
            MsgBox("Der linke Wert des Werte-Bereichs darf nicht größer oder gleich dem rechten Wert sein!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        MeinStift.Width = 2
        MeinStift.Color = lblFHA.BackColor

        ' Example: y range -5 to 5 gives 5*430/10 = 215, the middle row; larger y values map to
        ' smaller pixel rows.
        Y0 = ywert2 * 430 / (ywert2 - ywert1)

        ' Strict bounds mean an axis lying exactly on an edge is not drawn.
        If Y0 > 0 And Y0 < 430 Then
            MeinGrafik.DrawLine(MeinStift, 0, Y0, 430, Y0)
        End If

        ' Example: x range -2 to 6 gives 2*430/8 = 107.5 pixels from the left.
        X0 = -1 * xwert1 * 430 / (xwert2 - xwert1)

        If X0 > 0 And X0 < 430 Then
            MeinGrafik.DrawLine(MeinStift, X0, 0, X0, 430)
        End If

Exithilfslinie:
    End Sub

End Class
