''' <summary>
''' Rechenblatt: Jedes Element der Matrix A (bis 6x6) wird mit dem Faktor k multipliziert.
''' Die Zellen und das Lesen und Schreiben der Matrizen stehen in modMatrix.
''' </summary>
Public Class frmMatrixRBKMatrix

    '|--------------------------------------------------------------------|
    '| Start der Multiplikation k mal A                                   |
    '|--------------------------------------------------------------------|
    Private Sub btStart_Click(sender As Object, e As EventArgs) Handles btStart.Click

        On Error GoTo Err

        Dim ZeiA, SpA As Integer
        Dim dA(,) As Double = MatrixLesen(zA, ZeiA, SpA)
        If ZeiA = 0 Or txtK.Text = "" Then
            MsgBox("Bitte geben Sie die Matrix A und den Faktor k ein.", MsgBoxStyle.Information, "k mal Matrix")
            Exit Sub
        End If

        Dim k As Double = CDbl(txtK.Text)
        For i As Integer = 1 To ZeiA
            For j As Integer = 1 To SpA
                dA(i, j) = k * dA(i, j)
            Next
        Next
        MatrixSchreiben(zC, dA)

        Exit Sub
Err:
        MsgBox("Es ist ein Fehler aufgetreten." & vbNewLine &
               "Vermutlich ist ein verwaistes Vorzeichen" & vbNewLine &
               "in A oder k die Ursache des Fehlers.", MsgBoxStyle.Critical, "### Fehler ###")
    End Sub

    'Der Faktor k erhält denselben Tastenfilter wie die Zellen der Matrix
    Private Sub txtK_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtK.KeyPress
        Zelle_KeyPress(sender, e)
    End Sub

    '|--------------------------------------------------------------------|
    '| Löscht die Textboxen von Matrix A, k und vom Ergebnis              |
    '|--------------------------------------------------------------------|
    Private Sub btCA_Click(sender As Object, e As EventArgs) Handles btCA.Click
        ZellenLoeschen(zA)
        ZellenLoeschen(zC)
        txtK.Text = ""
    End Sub

End Class
