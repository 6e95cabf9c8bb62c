''' <summary>
''' Zeichnet eine Formel f(X) in ein Koordinatensystem mit logarithmisch geteilten Achsen
''' (X- und/oder Y-Achse, je nach Haken). Logarithmisch geteilte Bereiche müssen positiv sein.
''' </summary>
Public Class frmLogarithmus

    ''' <summary>
    ''' Each typed key code goes through InputVBScript, and the code it returns replaces the key.
    ''' </summary>
    Private Sub txtF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtF.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        KeyAscii = InputVBScript(KeyAscii)
        e.KeyChar = Chr(KeyAscii)
    End Sub

    ''' <summary>
    ''' One handler serves all four range boxes. Backspace passes untouched, and every other key is
    ''' filtered by InputZahlenUndKomma with the sender box's current text.
    ''' </summary>
    Private Sub txtBereich_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtXmin.KeyPress, txtXmax.KeyPress, txtYmin.KeyPress, txtYmax.KeyPress
        If e.KeyChar = vbBack Then Exit Sub
        e.KeyChar = Chr(InputZahlenUndKomma(Asc(e.KeyChar), CType(sender, TextBox).Text))
    End Sub

    ''' <summary>Achsenwert -> Anteil 0..1 der Achsenlänge, linear oder logarithmisch.</summary>
    Private Function Anteil(w As Double, Min As Double, Max As Double, Logarithmisch As Boolean) As Double
        ' Both cases give 0 at Min and 1 at Max. For example, w = 10 on a log axis from 1 to 1000
        ' gives 1/3, and w = 2.5 on a linear axis from 0 to 10 gives 0.25. The log case needs w
        ' and Min positive.
        If Logarithmisch Then Return Math.Log10(w / Min) / Math.Log10(Max / Min)
        Return (w - Min) / (Max - Min)
    End Function

    Private Sub btZeichnen_Click(sender As Object, e As EventArgs) Handles btZeichnen.Click
        Dim sc As New MSScriptControl.ScriptControl
        Dim Formel As String, Meldung As String = ""
        Dim xMin, xMax, yMin, yMax As Double
        Dim LogX As Boolean = cbLogX.Checked, LogY As Boolean = cbLogY.Checked

        sc.Language = "VBScript"
        Formel = FormelVorbereiten(txtF.Text, Meldung)
        If Formel = "" Then
            lblMeldung.Text = Meldung : txtF.Focus()
            Exit Sub
        End If
        If Not (IsNumeric(txtXmin.Text) And IsNumeric(txtXmax.Text) And IsNumeric(txtYmin.Text) And IsNumeric(txtYmax.Text)) Then
            MsgBox("Bitte die Bereiche von X und Y angeben!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        xMin = CDbl(txtXmin.Text) : xMax = CDbl(txtXmax.Text) : yMin = CDbl(txtYmin.Text) : yMax = CDbl(txtYmax.Text)
        If xMin >= xMax Or yMin >= yMax Then
            MsgBox("Der Anfang eines Bereichs muss kleiner sein als sein Ende!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' This runs after the Min < Max check, so a positive Min also makes Max positive and both
        ' logarithms defined.
        If (LogX And xMin <= 0) Or (LogY And yMin <= 0) Then
            MsgBox("Logarithmisch geteilte Achsen brauchen positive Bereiche!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        lblMeldung.Text = ""

        Dim bmp As New Bitmap(pbGraph.Width, pbGraph.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        ' The plot area starts at (50, 10), which leaves 50 pixels on the left for Y labels and 30
        ' below for X labels.
        Dim b As Integer = bmp.Width - 60, h As Integer = bmp.Height - 40 'Zeichenfläche ab (50, 10)
        g.Clear(Color.White)
        Gitter(g, xMin, xMax, LogX, b, h, True)
        Gitter(g, yMin, yMax, LogY, b, h, False)
        g.DrawRectangle(Pens.Black, 50, 10, b, h)

        'Die Kurve: ein Punkt je Bildspalte; nicht berechenbare Punkte unterbrechen sie
        Dim Stift As New Pen(Color.Blue, 2), Vorher As PointF, Gueltig As Boolean = False
        ' Clipping keeps curve segments toward clamped points from drawing over the labels.
        g.SetClip(New Rectangle(50, 10, b, h))
        For i As Integer = 0 To b
            ' X is spaced evenly per pixel column, and geometrically on a log axis. For example,
            ' xMin 1, xMax 100, b 200 and i 100 give x = 10.
            Dim x As Double = If(LogX, xMin * Math.Pow(xMax / xMin, i / b), xMin + (xMax - xMin) * i / b)
            Dim y As Double
            Try
                y = FormelWert(sc, Formel, x)
            Catch ex As Exception
                ' A formula error at this x breaks the curve, so the next valid point starts a new
                ' segment.
                Gueltig = False : Continue For
            End Try
            If (LogY And y <= 0) Or Double.IsNaN(y) Then Gueltig = False : Continue For
            ' The share is clamped to -10 to 10 so that huge values stay drawable as Single. A
            ' share of 0 lands at the bottom edge (10 + h) and 1 at the top (10).
            Dim p As New PointF(50 + i, CSng(10 + h - Math.Max(-10, Math.Min(10, Anteil(y, yMin, yMax, LogY))) * h))
            If Gueltig Then g.DrawLine(Stift, Vorher, p)
            Vorher = p : Gueltig = True
        Next
        g.Dispose()
        pbGraph.Image = bmp
    End Sub

    ''' <summary>
    ''' Gitterlinien und Beschriftung einer Achse: bei logarithmischer Teilung die Dekaden (1, 10, 100 ...)
    ''' mit den Zwischenwerten 2 ... 9, sonst zehn gleiche Teile.
    ''' </summary>
    Private Sub Gitter(g As Graphics, Min As Double, Max As Double, Logarithmisch As Boolean, b As Integer, h As Integer, IstX As Boolean)
        Dim Werte As New List(Of Double), Beschriftet As New List(Of Boolean)
        If Logarithmisch Then
            ' Whole decades cover the range. For example, Min 2 and Max 500 give k = 0 to 3, that
            ' is 1 to 9000, and only the powers of ten get labels.
            For k As Integer = CInt(Math.Floor(Math.Log10(Min))) To CInt(Math.Ceiling(Math.Log10(Max)))
                For m As Integer = 1 To 9
                    Werte.Add(m * 10 ^ k) : Beschriftet.Add(m = 1)
                Next
            Next
        Else
            For k As Integer = 0 To 10
                Werte.Add(Min + (Max - Min) * k / 10) : Beschriftet.Add(True)
            Next
        End If
        For j As Integer = 0 To Werte.Count - 1
            ' Grid values outside the range are skipped, so with Max 500 the log values 600 to
            ' 9000 get no line.
            If Werte(j) < Min * 0.999999 Or Werte(j) > Max * 1.000001 Then Continue For
            Dim a As Double = Anteil(Werte(j), Min, Max, Logarithmisch)
            Dim Stift As Pen = If(Beschriftet(j), Pens.Gray, Pens.Gainsboro)
            ' Rounding to six places hides binary noise such as 0.30000000000000004.
            Dim Text As String = CStr(Math.Round(Werte(j), 6))
            If IstX Then
                g.DrawLine(Stift, CSng(50 + a * b), 10, CSng(50 + a * b), 10 + h)
                If Beschriftet(j) Then g.DrawString(Text, Me.Font, Brushes.Black, CSng(40 + a * b), 14 + h)
            Else
                g.DrawLine(Stift, 50, CSng(10 + h - a * h), 50 + b, CSng(10 + h - a * h))
                ' Y labels start at the left edge, slightly above their grid line.
                If Beschriftet(j) Then g.DrawString(Text, Me.Font, Brushes.Black, 0, CSng(4 + h - a * h))
            End If
        Next
    End Sub

    Private Sub btC_Click(sender As Object, e As EventArgs) Handles btC.Click
        ' This clears only the picture and the message; the inputs stay.
        pbGraph.Image = Nothing : lblMeldung.Text = ""
    End Sub
End Class
