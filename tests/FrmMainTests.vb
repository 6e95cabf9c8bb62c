Public Class FrmMainTests
    <Fact>
    Sub SummeUeberDieTasten()
        Dim f = Hauptfenster()
        f.btC.PerformClick()
        f.bt2.PerformClick()
        f.btPlus.PerformClick()
        f.bt3.PerformClick()
        f.btGleich.PerformClick()
        Assert.Equal("5", f.txtInput.Text)
    End Sub
End Class
