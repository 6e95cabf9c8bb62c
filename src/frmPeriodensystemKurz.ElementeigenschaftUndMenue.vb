Imports Taschenrechner.modMain
Partial Public Class frmPeriodensystemKurz
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the first of the four window slots still at 0 and stores the element number there; a
    ''' nonzero value marks the slot taken, so iOZ 0 leaves it free.
    ''' </summary>
    Friend Shared Function Eigenschaft_eines_Elements(ByVal iOZ As Integer) As String
        Dim sAntwort As String
        ' The slots are tested in the fixed order 1 to 4, so the lowest free one wins. With slots
        ' 1 and 3 taken, the element goes to slot 2 and frmEigenschaften2 opens. Nothing here
        ' compares iOZ with the numbers already stored, so the same element can fill two slots.
        If bolEigenschaften1 = 0 Then
            ' The slot is written before Show is called, so the number is already stored when the
            ' window opens.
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
        ' Every branch, including the one that shows the message box, returns an empty string.
        ' Callers learn the outcome only through the four slots and the windows, not through the
        ' return value.
        Return ""
    End Function

    ' Rechtsklick auf ein Element zeigt dessen Eigenschaften an (die Ordnungszahl steht im Namen btN).
    Private Sub bt_MouseDown(sender As Object, e As MouseEventArgs) Handles _
            bt1.MouseDown, bt2.MouseDown, bt3.MouseDown, bt4.MouseDown, bt5.MouseDown, bt6.MouseDown, bt7.MouseDown, bt8.MouseDown, bt9.MouseDown, bt10.MouseDown, bt11.MouseDown, bt12.MouseDown, _
            bt13.MouseDown, bt14.MouseDown, bt15.MouseDown, bt16.MouseDown, bt17.MouseDown, bt18.MouseDown, bt19.MouseDown, bt20.MouseDown, bt21.MouseDown, bt22.MouseDown, bt23.MouseDown, bt24.MouseDown, _
            bt25.MouseDown, bt26.MouseDown, bt27.MouseDown, bt28.MouseDown, bt29.MouseDown, bt30.MouseDown, bt31.MouseDown, bt32.MouseDown, bt33.MouseDown, bt34.MouseDown, bt35.MouseDown, bt36.MouseDown, _
            bt37.MouseDown, bt38.MouseDown, bt39.MouseDown, bt40.MouseDown, bt41.MouseDown, bt42.MouseDown, bt43.MouseDown, bt44.MouseDown, bt45.MouseDown, bt46.MouseDown, bt47.MouseDown, bt48.MouseDown, _
            bt49.MouseDown, bt50.MouseDown, bt51.MouseDown, bt52.MouseDown, bt53.MouseDown, bt54.MouseDown, bt55.MouseDown, bt56.MouseDown, bt57.MouseDown, bt58.MouseDown, bt59.MouseDown, bt60.MouseDown, _
            bt61.MouseDown, bt62.MouseDown, bt63.MouseDown, bt64.MouseDown, bt65.MouseDown, bt66.MouseDown, bt67.MouseDown, bt68.MouseDown, bt69.MouseDown, bt70.MouseDown, bt71.MouseDown, bt72.MouseDown, _
            bt73.MouseDown, bt74.MouseDown, bt75.MouseDown, bt76.MouseDown, bt77.MouseDown, bt78.MouseDown, bt79.MouseDown, bt80.MouseDown, bt81.MouseDown, bt82.MouseDown, bt83.MouseDown, bt84.MouseDown, _
            bt85.MouseDown, bt86.MouseDown, bt87.MouseDown, bt88.MouseDown, bt89.MouseDown, bt90.MouseDown, bt91.MouseDown, bt92.MouseDown, bt93.MouseDown, bt94.MouseDown, bt95.MouseDown, bt96.MouseDown, _
            bt97.MouseDown, bt98.MouseDown, bt99.MouseDown, bt100.MouseDown, bt101.MouseDown, bt102.MouseDown, bt103.MouseDown, bt104.MouseDown, bt105.MouseDown, bt106.MouseDown, bt107.MouseDown, bt108.MouseDown, _
            bt109.MouseDown, bt110.MouseDown, bt111.MouseDown, bt112.MouseDown, bt113.MouseDown, bt114.MouseDown, bt115.MouseDown, bt116.MouseDown, bt117.MouseDown, bt118.MouseDown
        ' The element number comes from the control name. For "bt57", Mid from position 3 gives
        ' "57" and CInt turns it into 57. Only the right button opens a window. The name is read
        ' late-bound from sender. If a handled control's name had no digits after the first two
        ' characters, CInt would throw.
        If e.Button = MouseButtons.Right Then Eigenschaft_eines_Elements(CInt(Mid(sender.Name, 3)))
    End Sub

    Private Sub EditElementeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditElementeToolStripMenuItem.Click
        ' Show does not block this window. A second click while the editor is open reuses the same
        ' default instance.
        frmEditElemente.Show()
    End Sub

    Private Sub EntdeckerDerElementeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EntdeckerDerElementeToolStripMenuItem.Click
        ' Like the editor, this window opens without blocking and is reused while it stays open.
        frmEntdecker.Show()
    End Sub
End Class
