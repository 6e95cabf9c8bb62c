''' <summary>
''' Rechenblatt: Produkt A · B der Matrizen A und B (bis 6x6). Die Spaltenanzahl von A muss gleich
''' der Zeilenanzahl von B sein. Das Rechenblatt Kehrmatrix trägt mit "Probe" eine Matrix und ihre
''' Kehrmatrix in A11.. und B11.. ein; ihr Produkt ist die Einheitsmatrix.
''' </summary>
Public Class frmMatrixRBMatrixMalMatrix

    '|--------------------------------------------------------------------|
    '| Start der Multiplikation A mal B                                   |
    '|--------------------------------------------------------------------|
    Private Sub btStart_Click(sender As Object, e As EventArgs) Handles btStart.Click

        On Error GoTo Err

        Dim ZeiA, SpA, ZeiB, SpB As Integer
        Dim dA(,) As Double = MatrixLesen(zA, ZeiA, SpA)
        Dim dB(,) As Double = MatrixLesen(zB, ZeiB, SpB)
        If ZeiA = 0 Or ZeiB = 0 Then
            MsgBox("Bitte geben Sie die Matrizen A und B ein.", MsgBoxStyle.Information, "Matrix mal Matrix")
            Exit Sub
        End If

        'Bedingung prüfen: Spaltenzahl von A = Zeilenzahl von B
        If SpA <> ZeiB Then
            ZellenLoeschen(zC)
            MsgBox("Die Spaltenanzahl der Matrix A stimmt nicht mit" & vbNewLine &
                   "der Zeilenanzahl der Matrix B überein." & vbNewLine &
                   "Das Produkt A · B kann so nicht gebildet werden!", MsgBoxStyle.Critical, "### Fehler ###")
            Exit Sub
        End If

        'c(i,k) = Summe über j von a(i,j) * b(j,k); A (m x n) mal B (n x p) ergibt C (m x p)
        Dim dC(ZeiA, SpB) As Double
        For i As Integer = 1 To ZeiA
            For k As Integer = 1 To SpB
                For j As Integer = 1 To SpA
                    dC(i, k) = dC(i, k) + dA(i, j) * dB(j, k)
                Next
                'Auf 10 Stellen gerundet: die Kehrmatrix kommt aus der Probe als
                'gerundeter Text, ihr Produkt soll trotzdem 1 und 0 zeigen.
                dC(i, k) = Math.Round(dC(i, k), 10)
            Next
        Next
        MatrixSchreiben(zC, dC)

        Exit Sub
Err:
        MsgBox("Es ist ein Fehler aufgetreten." & vbNewLine &
               "Vermutlich ist ein verwaistes Vorzeichen" & vbNewLine &
               "in A oder B die Ursache des Fehlers.", MsgBoxStyle.Critical, "### Fehler ###")
    End Sub

    '|--------------------------------------------------------------------|
    '| Löscht die Textboxen von Matrix A bzw. B und vom Ergebnis          |
    '|--------------------------------------------------------------------|
    Private Sub btCA_Click(sender As Object, e As EventArgs) Handles btCA.Click
        ZellenLoeschen(zA)
        ZellenLoeschen(zC)
    End Sub

    Private Sub btCB_Click(sender As Object, e As EventArgs) Handles btCB.Click
        ZellenLoeschen(zB)
        ZellenLoeschen(zC)
    End Sub

End Class
