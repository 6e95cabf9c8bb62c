''' <summary>
''' Drives the matrix form's calculation modes by filling its text boxes, clicking its buttons and
''' comparing result cells, with numbers written using a decimal comma. Eingeben and Lesen translate
''' between space-separated rows and a 6 by 6 grid of boxes indexed from 1. Tests that expect an
''' error wrap the click in Meldungen and check its single captured text. The inverse check hands
''' its matrices to the multiplication form, so one test drives two forms at once.
''' </summary>
Public Class FrmMatrixTests

    ''' <summary>Trägt die Zeilen (Werte durch Leerzeichen getrennt) links oben ein, die übrigen Zellen leer.</summary>
    Private Shared Sub Eingeben(z As TextBox(,), ParamArray Zeilen() As String)
        For i As Integer = 1 To 6
            For j As Integer = 1 To 6
                ' Rows past the given ones get an empty word array, so every cell not named is
                ' cleared. Splitting on a single space means a double space yields an empty cell,
                ' which Lesen later skips.
                Dim w() As String = If(i <= Zeilen.Length, Zeilen(i - 1).Split(" "c), New String() {})
                z(i, j).Text = If(j <= w.Length, w(j - 1), "")
            Next
        Next
    End Sub

    ''' <summary>Die Zeilen des Ergebnisgitters, soweit gefüllt (wie Eingeben geschrieben).</summary>
    Private Shared Function Lesen(z As TextBox(,)) As String()
        Dim Zeilen As New List(Of String)
        For i As Integer = 1 To 6
            Dim w As New List(Of String)
            For j As Integer = 1 To 6
                ' Empty cells are skipped, so a gap inside a row closes up and a row with no
                ' values is left out entirely. An empty grid gives an empty array.
                If z(i, j).Text <> "" Then w.Add(z(i, j).Text)
            Next
            If w.Count > 0 Then Zeilen.Add(String.Join(" ", w))
        Next
        Return Zeilen.ToArray()
    End Function

    <Fact>
    Sub KehrmatrixDreiMalDreiUndZweiMalZwei()
        Dim f = Zeige(Fenster.frmMatrixRBKehrmatrix)
        ' A10 to A12 form the first row. The determinant is 2·(3·4−1·1) − (−1)·(1·4−1·0) = 22 + 4
        ' = 26, and the inverse's first entry is the cofactor 11 over 26.
        f.A10.Text = "2" : f.A11.Text = "-1" : f.A12.Text = "0"
        f.A20.Text = "1" : f.A21.Text = "3" : f.A22.Text = "1"
        f.A30.Text = "0" : f.A31.Text = "1" : f.A32.Text = "4"
        f.btStartA.PerformClick()
        Assert.Equal("26", f.lblDetA.Text)
        Assert.Equal(11 / 26, CDbl(f.B10.Text), 12)
        Assert.Equal(4 / 26, CDbl(f.B11.Text), 12)
        Assert.Equal(-4 / 26, CDbl(f.B20.Text), 12)
        ' B32 is the third row and last column: cofactor 2·3 − (−1)·1 = 7, hence 7/26.
        Assert.Equal(7 / 26, CDbl(f.B32.Text), 12)

        f.C10.Text = "4" : f.C11.Text = "7" : f.C20.Text = "2" : f.C21.Text = "6"
        f.btStartB.PerformClick()
        Assert.Equal("10", f.lblDetC.Text)
        ' For [[4,7],[2,6]] the determinant is 24 − 14 = 10 and the inverse is [[6,−7],[−2,4]]
        ' divided by 10.
        Assert.Equal({"0,6", "-0,7", "-0,2", "0,4"}, {f.D10.Text, f.D11.Text, f.D20.Text, f.D21.Text})
    End Sub

    <Fact>
    Sub SingulaereMatrixMeldetDeterminanteNull()
        Dim f = Zeige(Fenster.frmMatrixRBKehrmatrix)
        f.A10.Text = "1" : f.A11.Text = "2" : f.A12.Text = "3"
        f.A20.Text = "4" : f.A21.Text = "5" : f.A22.Text = "6"
        f.A30.Text = "7" : f.A31.Text = "8" : f.A32.Text = "9"
        Using m As New Meldungen
            f.btStartA.PerformClick()
            Assert.Contains("Die Determinante von A ist gleich 0.", m.Texte.Single())
        End Using
        ' A determinant of zero stops before any inverse is written, so the result cell stays
        ' empty.
        Assert.Equal("", f.B10.Text)
    End Sub

    <Fact>
    Sub ProbeDannMatrixMalMatrixErgibtEinheitsmatrix()
        Dim mm = Zeige(Fenster.frmMatrixRBMatrixMalMatrix)
        mm.B46.Text = "5"                      'Rest einer früheren Rechnung: die Probe leert ihn
        Dim f = Zeige(Fenster.frmMatrixRBKehrmatrix)
        f.A10.Text = "2" : f.A11.Text = "-1" : f.A12.Text = "0"
        f.A20.Text = "1" : f.A21.Text = "3" : f.A22.Text = "1"
        f.A30.Text = "0" : f.A31.Text = "1" : f.A32.Text = "4"
        f.btStartA.PerformClick()
        ' After the check, the multiplication form's own start button yields the identity, and its
        ' stray cell B46 outside the 3 by 3 block has been emptied.
        f.btProbeA.PerformClick()
        Assert.Equal("", mm.B46.Text)
        mm.btStart.PerformClick()
        Assert.Equal({"1 0 0", "0 1 0", "0 0 1"}, Lesen(mm.zC))

        f.C10.Text = "4" : f.C11.Text = "7" : f.C20.Text = "2" : f.C21.Text = "6"
        f.btStartB.PerformClick()
        ' The same multiplication form is reused, so the earlier 3 by 3 cells must be gone for
        ' Lesen to return only two rows.
        f.btProbeB.PerformClick()
        mm.btStart.PerformClick()
        Assert.Equal({"1 0", "0 1"}, Lesen(mm.zC))
    End Sub

    <Fact>
    Sub TransponierenMachtZeilenZuSpalten()
        Dim f = Zeige(Fenster.frmMatrixRBTransponieren)
        Eingeben(f.zA, "1 2 3", "4 5 6")
        f.btStart.PerformClick()
        ' A 2 by 3 input becomes 3 by 2: row j of the result reads column j of the input.
        Assert.Equal({"1 4", "2 5", "3 6"}, Lesen(f.zC))
    End Sub

    <Fact>
    Sub AdditionUndSubtraktionNurBeiGleicherOrdnung()
        Dim f = Zeige(Fenster.frmMatrixRBAddition)
        Eingeben(f.zA, "1 2", "3 4,5")
        Eingeben(f.zB, "5 6", "7 -8")
        f.btPlus.PerformClick()
        ' 4,5 + (−8) = −3,5, and after subtracting, 4,5 − (−8) = 12,5.
        Assert.Equal({"6 8", "10 -3,5"}, Lesen(f.zC))
        f.btMinus.PerformClick()
        Assert.Equal({"-4 -4", "-4 12,5"}, Lesen(f.zC))

        Eingeben(f.zB, "5 6 1", "7 -8 1")
        Using m As New Meldungen
            f.btPlus.PerformClick()
            Assert.Contains("nicht die gleiche Ordnung", m.Texte.Single())
        End Using
        ' A 2 by 3 B against a 2 by 2 A is refused and the result grid is left empty.
        Assert.Empty(Lesen(f.zC))
    End Sub

    <Fact>
    Sub FaktorKMalMatrix()
        Dim f = Zeige(Fenster.frmMatrixRBKMatrix)
        Eingeben(f.zA, "1 2 3", "4 5 6")
        f.txtK.Text = "-2,5"
        f.btStart.PerformClick()
        ' Each entry is multiplied by −2,5, e.g. 3 gives −7,5 and 6 gives −15.
        Assert.Equal({"-2,5 -5 -7,5", "-10 -12,5 -15"}, Lesen(f.zC))
    End Sub

    <Fact>
    Sub ProduktZweiMalDreiMitDreiMalZweiUndFalscheOrdnung()
        Dim f = Zeige(Fenster.frmMatrixRBMatrixMalMatrix)
        Eingeben(f.zA, "1 2 3", "4 5 6")
        Eingeben(f.zB, "7 8", "9 10", "11 12")
        f.btStart.PerformClick()
        ' Row 1 times column 1 is 1·7 + 2·9 + 3·11 = 58. Row 2 times column 2 is 4·8 + 5·10 + 6·12
        ' = 154.
        Assert.Equal({"58 64", "139 154"}, Lesen(f.zC))

        Eingeben(f.zB, "7 8", "9 10")
        Using m As New Meldungen
            f.btStart.PerformClick()
            ' B now has 2 rows against A's 3 columns, so the product is refused and zC stays
            ' empty.
            Assert.Contains("Die Spaltenanzahl der Matrix A stimmt nicht mit", m.Texte.Single())
        End Using
        Assert.Empty(Lesen(f.zC))
    End Sub

End Class
