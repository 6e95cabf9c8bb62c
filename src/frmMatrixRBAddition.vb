''' <summary>
''' Rechenblatt: Die Matrizen A und B (bis 6x6, gleiche Ordnung) werden elementweise addiert
''' bzw. subtrahiert. Die Zellen und das Lesen und Schreiben der Matrizen stehen in modMatrix.
''' </summary>
Public Class frmMatrixRBAddition

    Private Sub btPlus_Click(sender As Object, e As EventArgs) Handles btPlus.Click
        lblC.Text = "A + B ="
        Rechnen(1)
    End Sub

    Private Sub btMinus_Click(sender As Object, e As EventArgs) Handles btMinus.Click
        lblC.Text = "A - B ="
        Rechnen(-1)
    End Sub

    '|--------------------------------------------------------------------|
    '| A + B (iVorzeichen = 1) bzw. A - B (iVorzeichen = -1)              |
    '|--------------------------------------------------------------------|
    Private Sub Rechnen(iVorzeichen As Integer)

        On Error GoTo Err

        Dim ZeiA, SpA, ZeiB, SpB As Integer
        Dim dA(,) As Double = MatrixLesen(zA, ZeiA, SpA)
        Dim dB(,) As Double = MatrixLesen(zB, ZeiB, SpB)
        If ZeiA = 0 Or ZeiB = 0 Then
            MsgBox("Bitte geben Sie die Matrizen A und B ein.", MsgBoxStyle.Information, "Addition")
            Exit Sub
        End If

        'Addieren und Subtrahieren setzt gleiche Ordnung voraus
        If ZeiA <> ZeiB Or SpA <> SpB Then
            ZellenLoeschen(zC)
            MsgBox("Die Matrizen A und B haben nicht die gleiche Ordnung." & vbNewLine &
                   "Addition bzw. Subtraktion ist so nicht möglich!", MsgBoxStyle.Critical, "### Fehler ###")
            Exit Sub
        End If

        For i As Integer = 1 To ZeiA
            For j As Integer = 1 To SpA
                dA(i, j) = dA(i, j) + iVorzeichen * dB(i, j)
            Next
        Next
        MatrixSchreiben(zC, dA)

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
