''' <summary>
''' Serves as a menu form for matrix topics. Each menu click opens one topic form through its Visual
''' Basic default instance, and nothing is passed between the forms. The Beenden item closes this
''' form.
''' </summary>
Public Class frmMatrixStart
    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click
        ' Close raises this form's FormClosing and FormClosed events, so any closing logic runs
        ' before the window goes away.
        Me.Close()
    End Sub

    Private Sub BegriffeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BegriffeToolStripMenuItem.Click
        ' Naming the form class directly uses its default instance, so repeated clicks reuse one
        ' window instead of stacking copies; after that window is closed, the next access creates
        ' a fresh one.
        frmMatrixBegriffe.Show()
    End Sub

    Private Sub GleichheitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GleichheitToolStripMenuItem.Click
        frmMatrixGleichheit.Show()
    End Sub

    Private Sub AdditionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdditionToolStripMenuItem.Click
        frmMatrixAddition.Show()
    End Sub

    Private Sub MultiplikationMitFaktorKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MultiplikationMitFaktorKToolStripMenuItem.Click
        frmMatrixMultiplikationK.Show()
    End Sub

    Private Sub MultiplikationZweierMatrizenToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles MultiplikationZweierMatrizenToolStripMenuItem.Click
        ' The Handles clause, not the "_1" in the method name, is what binds this handler to the
        ' menu item's Click event.
        frmMatrixMultiplikationM.Show()
    End Sub

    Private Sub SchemaVonFalkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SchemaVonFalkToolStripMenuItem.Click
        frmMatrixFalk.Show()
    End Sub

    Private Sub KommutativeMatrizenKehrmatrixToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KommutativeMatrizenKehrmatrixToolStripMenuItem.Click
        frmMatrixKommutativeM.Show()
    End Sub

    Private Sub TransponierenEinerMatrixToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransponierenEinerMatrixToolStripMenuItem.Click
        ' The RB-named forms are opened the same way, with a plain Show and no data handed over.
        frmMatrixRBTransponieren.Show()
    End Sub

    Private Sub AdditionSubtraktionZweierMatrizenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdditionSubtraktionZweierMatrizenToolStripMenuItem.Click
        frmMatrixRBAddition.Show()
    End Sub

    Private Sub MultiplikationFaktorKMalMatrxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MultiplikationFaktorKMalMatrxToolStripMenuItem.Click
        frmMatrixRBKMatrix.Show()
    End Sub

    Private Sub MultiplikationMatrixMalMatrixToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MultiplikationMatrixMalMatrixToolStripMenuItem.Click
        frmMatrixRBMatrixMalMatrix.Show()
    End Sub

    Private Sub KehrmatrixToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KehrmatrixToolStripMenuItem.Click
        ' Show is modeless, so this menu stays usable and several topic forms can be open at once.
        frmMatrixRBKehrmatrix.Show()
    End Sub
End Class
