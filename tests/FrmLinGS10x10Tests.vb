Public Class FrmLinGS10x10Tests
    Private Shared Function Feld(f As Form, i As Integer, j As Integer) As Control
        Return f.Controls(If(j = 11, "txtB" & Format(i, "00"), "txtA" & Format(i, "00") & "_" & Format(j, "00")))
    End Function

    Private Shared Function Loesung(f As Form, n As Integer) As String()
        Return Enumerable.Range(1, n).Select(Function(i) f.Controls("txtX" & Format(i, "00")).Text).ToArray()
    End Function

    <Fact>
    Sub ZehnMalZehnDannDreiMalDreiDannSingulaer()
        Dim m = Hauptfenster()
        m.btLinGlSy.PerformClick()
        Dim f = Fenster.frmLinGS10x10
        ' a(i,j) = 1 / (i + j), dazu 2 auf der Diagonale; Lösung x = 1..10
        For i = 1 To 10
            Dim b As Double = 0
            For j = 1 To 10
                Dim a As Double = If(i = j, 2, 0) + 1 / (i + j)
                Feld(f, i, j).Text = CStr(a)
                b += a * j
            Next
            Feld(f, i, 11).Text = CStr(b)
        Next
        f.btStart.PerformClick()
        Assert.Equal({"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"}, Loesung(f, 10))

        ' 3x3 im selben Fenster: 2x + y - z = 8, -3x - y + 2z = -11, -2x + y + 2z = -3 -> 2, 3, -1
        f.btClear.PerformClick()
        Dim w = {"2", "1", "-1", "8", "-3", "-1", "2", "-11", "-2", "1", "2", "-3"}
        For k = 0 To 11
            Feld(f, k \ 4 + 1, If(k Mod 4 = 3, 11, k Mod 4 + 1)).Text = w(k)
        Next
        f.btStart.PerformClick()
        Assert.Equal({"2", "3", "-1", ""}, Loesung(f, 4))

        ' singulär: dritte Gleichung = Summe der ersten beiden
        Feld(f, 3, 1).Text = "-1" : Feld(f, 3, 2).Text = "0" : Feld(f, 3, 3).Text = "1" : Feld(f, 3, 11).Text = "-3"
        f.btStart.PerformClick()
        Assert.Contains("singulär", f.lblMSGBox.Text)
        Assert.Equal("", Loesung(f, 1)(0))

        Feld(f, 2, 2).Text = "1,2,3"
        f.btStart.PerformClick()
        Assert.Equal("Feld A02_02 enthält keine gültige Zahl.", f.lblMSGBox.Text)
    End Sub
End Class
