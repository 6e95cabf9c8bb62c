''' <summary>
''' Bestimmtes Integral einer Formel f(X) von a bis b (Simpsonregel) mit dem Graphen und der Fläche.
''' Die Formel wird wie in frmFunktionen geschrieben, z. B. 2*(X)^2+SIN((X)).
''' </summary>
Public Class frmIntegral

    ''' <summary>
    ''' Must stay even, because Simpson's weights pair each odd point with weight 4. The arrays
    ''' below hold n + 1 samples, indexed 0 to n.
    ''' </summary>
    Private Const n As Integer = 1000 'Anzahl der Teilintervalle (gerade)

    Private Sub txtF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtF.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        ' InputVBScript decides which character reaches the box; its return value replaces the
        ' typed key.
        KeyAscii = InputVBScript(KeyAscii)
        e.KeyChar = Chr(KeyAscii)
    End Sub

    Private Sub txtAB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtA.KeyPress, txtB.KeyPress
        If e.KeyChar = vbBack Then Exit Sub
        ' Backspace passes before the filter. The filter also gets the current text of whichever
        ' box, txtA or txtB, raised the event.
        e.KeyChar = Chr(InputZahlenUndKomma(Asc(e.KeyChar), CType(sender, TextBox).Text))
    End Sub

    Private Sub btBerechnen_Click(sender As Object, e As EventArgs) Handles btBerechnen.Click
        ' Any runtime error below, including one from FormelWert at a sample point, jumps to
        ' Fehler.
        On Error GoTo Fehler
        Dim sc As New MSScriptControl.ScriptControl
        Dim Formel As String, Meldung As String = "", a As Double, b As Double
        Dim x(n) As Double, y(n) As Double, Summe As Double

        sc.Language = "VBScript"
        Formel = FormelVorbereiten(txtF.Text, Meldung)
        ' An empty prepared formula means it was rejected, so Meldung is shown instead of a
        ' result.
        If Formel = "" Then
            lblErgebnis.Text = Meldung : txtF.Focus()
            Exit Sub
        End If
        If Not IsNumeric(txtA.Text) Or Not IsNumeric(txtB.Text) Then
            MsgBox("Bitte die Grenzen a und b angeben!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        a = CDbl(txtA.Text) : b = CDbl(txtB.Text)

        'Simpsonregel: h/3 * (y0 + 4y1 + 2y2 + ... + 4y(n-1) + yn)
        For i As Integer = 0 To n
            ' Each x is computed from i rather than by adding steps, so x(0) is exactly a and x(n)
            ' exactly b. If a > b the step is negative and the result changes sign.
            x(i) = a + (b - a) * i / n
            y(i) = FormelWert(sc, Formel, x(i))
            ' Weight 1 at both ends, 4 at odd and 2 at even interior points. For example, i = 0
            ' gives 1, i = 1 gives 4, i = 2 gives 2, i = 999 gives 4 and i = 1000 gives 1.
            Summe += y(i) * If(i = 0 Or i = n, 1, If(i Mod 2 = 1, 4, 2))
        Next
        ' The result is h/3 times the weighted sum, with h = (b - a)/n. For (X)^2 from 0 to 3 this
        ' gives 9, which is exact because Simpson's rule is exact for cubics.
        lblErgebnis.Text = CStr(Math.Round(Summe * (b - a) / n / 3, 10))
        Zeichnen(x, y)
        Exit Sub

Fehler:
        lblErgebnis.Text = "ERROR"
        MsgBox("Die Funktion lässt sich zwischen a und b nicht überall berechnen." & vbNewLine & Err.Description, MsgBoxStyle.Exclamation)
    End Sub

    ''' <summary>
    ''' Zeichnet die Kurve und die Fläche zwischen Kurve und X-Achse; die Achsen passen sich den Werten an.
    ''' </summary>
    Private Sub Zeichnen(x() As Double, y() As Double)
        Dim bmp As New Bitmap(pbGraph.Width, pbGraph.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        ' The y range always includes 0, so the x-axis and the base of the filled area lie inside
        ' the picture.
        Dim yMin As Double = Math.Min(0, y.Min), yMax As Double = Math.Max(0, y.Max)
        If yMax = yMin Then yMax = yMin + 1
        Dim xMin As Double = Math.Min(x(0), x(n)), xMax As Double = Math.Max(x(0), x(n))
        If xMax = xMin Then xMax = xMin + 1
        Dim px = Function(xw As Double) CSng(10 + (xw - xMin) / (xMax - xMin) * (bmp.Width - 20))
        ' Maps values to pixels with a 10-pixel margin, and y is flipped so that yMax is at the
        ' top. For example, with height 220, yMin -1 and yMax 1, the value y = 0 goes to 10 + 0.5
        ' * 200 = 110.
        Dim py = Function(yw As Double) CSng(10 + (yMax - yw) / (yMax - yMin) * (bmp.Height - 20))
        Dim Flaeche(n + 2) As PointF, Kurve(n) As PointF

        g.Clear(Color.White)
        For i As Integer = 0 To n
            Kurve(i) = New PointF(px(x(i)), py(y(i)))
            Flaeche(i) = Kurve(i)
        Next
        ' These two points on the axis close the polygon from b back to a.
        Flaeche(n + 1) = New PointF(px(x(n)), py(0))
        Flaeche(n + 2) = New PointF(px(x(0)), py(0))
        g.FillPolygon(Brushes.LightSkyBlue, Flaeche)
        g.DrawLine(Pens.Black, 0, py(0), bmp.Width, py(0))
        If xMin <= 0 And xMax >= 0 Then g.DrawLine(Pens.Black, px(0), 0, px(0), bmp.Height)
        g.DrawLines(New Pen(Color.Blue, 2), Kurve)
        g.DrawString("a = " & x(0) & "   b = " & x(n) & "   y: " & Math.Round(yMin, 4) & " ... " & Math.Round(yMax, 4), Me.Font, Brushes.Black, 2, 2)
        g.Dispose()
        pbGraph.Image = bmp
    End Sub

    Private Sub btC_Click(sender As Object, e As EventArgs) Handles btC.Click
        txtF.Text = "" : txtA.Text = "" : txtB.Text = "" : lblErgebnis.Text = ""
        pbGraph.Image = Nothing
    End Sub
End Class
