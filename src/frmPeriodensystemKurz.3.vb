Imports Taschenrechner.modMain
Partial Public Class frmPeriodensystemKurz
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the first of the four window slots still at 0 and stores the element number there; a
    ''' nonzero value marks the slot taken, so iOZ 0 leaves it free.
    ''' </summary>
    Private Function Eigenschaft_eines_Elements(ByVal iOZ As Integer) As String
        Dim sAntwort As String
        If bolEigenschaften1 = 0 Then
            bolEigenschaften1 = iOZ
            frmEigenschaften1.Show() 'Zeigt die ersten Eigenschaften des ausgewählten Elemente an
        ElseIf bolEigenschaften2 = 0 Then 'Zeigt gegebenenfalls ein weiteres Eigenschaftenfenster an
            bolEigenschaften2 = iOZ
            frmEigenschaften2.Show()
        ElseIf bolEigenschaften3 = 0 Then
            bolEigenschaften3 = iOZ
            frmEigenschaften3.Show()
        ElseIf bolEigenschaften4 = 0 Then
            bolEigenschaften4 = iOZ
            frmEigenschaften4.Show()
        Else
            ' All four slots are taken, so no window opens.
            sAntwort = MsgBox("Es sind bereits 4 Eigenschaftenfenster geöffnet." & vbNewLine & "Um die Eigenschaft eines weiteren Elements anzuzeigen, muß zunächst ein Fenster wieder geschlossen werden.", MsgBoxStyle.Information, "Eigenschaften der Elemente")
        End If
        Return ""
    End Function

End Class
