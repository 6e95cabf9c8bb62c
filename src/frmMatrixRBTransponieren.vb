''' <summary>
''' Rechenblatt: Die Matrix A (bis 6x6) wird transponiert, aus ihren Zeilen werden die Spalten von Aᵀ.
''' Die Zellen und das Lesen und Schreiben der Matrizen stehen in modMatrix.
''' </summary>
Public Class frmMatrixRBTransponieren

    '|--------------------------------------------------------------------|
    '| Start des Transponierens von Matrix A                              |
    '|--------------------------------------------------------------------|
    Private Sub btStart_Click(sender As Object, e As EventArgs) Handles btStart.Click

        On Error GoTo Err

        Dim ZeiA, SpA As Integer
        Dim dA(,) As Double = MatrixLesen(zA, ZeiA, SpA)
        If ZeiA = 0 Then
            MsgBox("Die Matrix A wurde nicht eingegeben.", MsgBoxStyle.Information, "Transponieren")
            Exit Sub
        End If

        'Aus Zeile i von A wird Spalte i von Aᵀ
        Dim dAT(SpA, ZeiA) As Double
        For i As Integer = 1 To ZeiA
            For j As Integer = 1 To SpA
                dAT(j, i) = dA(i, j)
            Next
        Next
        MatrixSchreiben(zC, dAT)

        Exit Sub
Err:
        MsgBox("Es ist ein Fehler aufgetreten." & vbNewLine &
               "Vermutlich ist ein verwaistes Vorzeichen" & vbNewLine &
               "in A die Ursache des Fehlers.", MsgBoxStyle.Critical, "### Fehler ###")
    End Sub

    '|--------------------------------------------------------------------|
    '| Löscht die Textboxen von Matrix A und vom Ergebnis                 |
    '|--------------------------------------------------------------------|
    Private Sub btCA_Click(sender As Object, e As EventArgs) Handles btCA.Click
        ZellenLoeschen(zA)
        ZellenLoeschen(zC)
    End Sub

End Class
