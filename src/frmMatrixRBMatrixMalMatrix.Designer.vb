<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixRBMatrixMalMatrix
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblA = New System.Windows.Forms.Label()
        Me.lblB = New System.Windows.Forms.Label()
        Me.lblC = New System.Windows.Forms.Label()
        Me.btCA = New System.Windows.Forms.Button()
        Me.btCB = New System.Windows.Forms.Button()
        Me.btStart = New System.Windows.Forms.Button()
        Me.lblHinweis = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.Location = New System.Drawing.Point(10, 75)
        Me.lblA.Name = "lblA"
        Me.lblA.TabIndex = 100
        Me.lblA.Text = "A ="
        '
        'lblB
        '
        Me.lblB.AutoSize = True
        Me.lblB.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB.Location = New System.Drawing.Point(450, 75)
        Me.lblB.Name = "lblB"
        Me.lblB.TabIndex = 101
        Me.lblB.Text = "B ="
        '
        'lblC
        '
        Me.lblC.AutoSize = True
        Me.lblC.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC.Location = New System.Drawing.Point(10, 285)
        Me.lblC.Name = "lblC"
        Me.lblC.TabIndex = 102
        Me.lblC.Text = "A · B ="
        '
        'btCA
        '
        Me.btCA.BackColor = System.Drawing.Color.Red
        Me.btCA.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCA.Location = New System.Drawing.Point(70, 170)
        Me.btCA.Name = "btCA"
        Me.btCA.Size = New System.Drawing.Size(115, 40)
        Me.btCA.TabIndex = 103
        Me.btCA.Text = "C"
        Me.btCA.UseVisualStyleBackColor = False
        '
        'btCB
        '
        Me.btCB.BackColor = System.Drawing.Color.Red
        Me.btCB.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCB.Location = New System.Drawing.Point(510, 170)
        Me.btCB.Name = "btCB"
        Me.btCB.Size = New System.Drawing.Size(115, 40)
        Me.btCB.TabIndex = 104
        Me.btCB.Text = "C"
        Me.btCB.UseVisualStyleBackColor = False
        '
        'btStart
        '
        Me.btStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btStart.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStart.Location = New System.Drawing.Point(761, 170)
        Me.btStart.Name = "btStart"
        Me.btStart.Size = New System.Drawing.Size(115, 40)
        Me.btStart.TabIndex = 105
        Me.btStart.Text = "Start"
        Me.btStart.UseVisualStyleBackColor = False
        '
        'lblHinweis
        '
        Me.lblHinweis.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweis.Location = New System.Drawing.Point(8, 385)
        Me.lblHinweis.Name = "lblHinweis"
        Me.lblHinweis.Size = New System.Drawing.Size(860, 60)
        Me.lblHinweis.TabIndex = 106
        Me.lblHinweis.Text = "Geben Sie die Elemente der Matrizen A und B (bis 6x6) links oben beginnend ein. Dezimaltrenner ist das Komma! Die Ordnung einer Matrix ergibt sich aus den gefüllten Zellen ihrer ersten Zeile und ihrer ersten Spalte, leere Zellen darin gelten als 0. Die Spaltenanzahl von A muss gleich der Zeilenanzahl von B sein. Mit ""Start"" wird das Produkt A · B gebildet."
        '
        'Zellen der Matrizen (Name & Zeile & Spalte, siehe modMatrix)
        '
        Me.zA = ZellenAnlegen(Me, "A", 70, 20, 60, True)
        Me.zB = ZellenAnlegen(Me, "B", 510, 20, 60, True)
        Me.zC = ZellenAnlegen(Me, "C", 110, 230, 110, False)
        Me.A11 = zA(1, 1) : Me.A12 = zA(1, 2) : Me.A13 = zA(1, 3) : Me.A14 = zA(1, 4) : Me.A15 = zA(1, 5) : Me.A16 = zA(1, 6)
        Me.A21 = zA(2, 1) : Me.A22 = zA(2, 2) : Me.A23 = zA(2, 3) : Me.A24 = zA(2, 4) : Me.A25 = zA(2, 5) : Me.A26 = zA(2, 6)
        Me.A31 = zA(3, 1) : Me.A32 = zA(3, 2) : Me.A33 = zA(3, 3) : Me.A34 = zA(3, 4) : Me.A35 = zA(3, 5) : Me.A36 = zA(3, 6)
        Me.A41 = zA(4, 1) : Me.A42 = zA(4, 2) : Me.A43 = zA(4, 3) : Me.A44 = zA(4, 4) : Me.A45 = zA(4, 5) : Me.A46 = zA(4, 6)
        Me.A51 = zA(5, 1) : Me.A52 = zA(5, 2) : Me.A53 = zA(5, 3) : Me.A54 = zA(5, 4) : Me.A55 = zA(5, 5) : Me.A56 = zA(5, 6)
        Me.A61 = zA(6, 1) : Me.A62 = zA(6, 2) : Me.A63 = zA(6, 3) : Me.A64 = zA(6, 4) : Me.A65 = zA(6, 5) : Me.A66 = zA(6, 6)
        Me.B11 = zB(1, 1) : Me.B12 = zB(1, 2) : Me.B13 = zB(1, 3) : Me.B14 = zB(1, 4) : Me.B15 = zB(1, 5) : Me.B16 = zB(1, 6)
        Me.B21 = zB(2, 1) : Me.B22 = zB(2, 2) : Me.B23 = zB(2, 3) : Me.B24 = zB(2, 4) : Me.B25 = zB(2, 5) : Me.B26 = zB(2, 6)
        Me.B31 = zB(3, 1) : Me.B32 = zB(3, 2) : Me.B33 = zB(3, 3) : Me.B34 = zB(3, 4) : Me.B35 = zB(3, 5) : Me.B36 = zB(3, 6)
        Me.B41 = zB(4, 1) : Me.B42 = zB(4, 2) : Me.B43 = zB(4, 3) : Me.B44 = zB(4, 4) : Me.B45 = zB(4, 5) : Me.B46 = zB(4, 6)
        Me.B51 = zB(5, 1) : Me.B52 = zB(5, 2) : Me.B53 = zB(5, 3) : Me.B54 = zB(5, 4) : Me.B55 = zB(5, 5) : Me.B56 = zB(5, 6)
        Me.B61 = zB(6, 1) : Me.B62 = zB(6, 2) : Me.B63 = zB(6, 3) : Me.B64 = zB(6, 4) : Me.B65 = zB(6, 5) : Me.B66 = zB(6, 6)
        '
        'frmMatrixRBMatrixMalMatrix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 450)
        Me.Controls.Add(Me.lblHinweis)
        Me.Controls.Add(Me.btStart)
        Me.Controls.Add(Me.btCB)
        Me.Controls.Add(Me.btCA)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.lblA)
        Me.Name = "frmMatrixRBMatrixMalMatrix"
        Me.Text = "Rechenblatt - Matrix mal Matrix"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents btCA As System.Windows.Forms.Button
    Friend WithEvents btCB As System.Windows.Forms.Button
    Friend WithEvents btStart As System.Windows.Forms.Button
    Friend WithEvents lblHinweis As System.Windows.Forms.Label
    Friend zA, zB, zC As System.Windows.Forms.TextBox(,)
    Friend WithEvents A11 As System.Windows.Forms.TextBox
    Friend WithEvents A12 As System.Windows.Forms.TextBox
    Friend WithEvents A13 As System.Windows.Forms.TextBox
    Friend WithEvents A14 As System.Windows.Forms.TextBox
    Friend WithEvents A15 As System.Windows.Forms.TextBox
    Friend WithEvents A16 As System.Windows.Forms.TextBox
    Friend WithEvents A21 As System.Windows.Forms.TextBox
    Friend WithEvents A22 As System.Windows.Forms.TextBox
    Friend WithEvents A23 As System.Windows.Forms.TextBox
    Friend WithEvents A24 As System.Windows.Forms.TextBox
    Friend WithEvents A25 As System.Windows.Forms.TextBox
    Friend WithEvents A26 As System.Windows.Forms.TextBox
    Friend WithEvents A31 As System.Windows.Forms.TextBox
    Friend WithEvents A32 As System.Windows.Forms.TextBox
    Friend WithEvents A33 As System.Windows.Forms.TextBox
    Friend WithEvents A34 As System.Windows.Forms.TextBox
    Friend WithEvents A35 As System.Windows.Forms.TextBox
    Friend WithEvents A36 As System.Windows.Forms.TextBox
    Friend WithEvents A41 As System.Windows.Forms.TextBox
    Friend WithEvents A42 As System.Windows.Forms.TextBox
    Friend WithEvents A43 As System.Windows.Forms.TextBox
    Friend WithEvents A44 As System.Windows.Forms.TextBox
    Friend WithEvents A45 As System.Windows.Forms.TextBox
    Friend WithEvents A46 As System.Windows.Forms.TextBox
    Friend WithEvents A51 As System.Windows.Forms.TextBox
    Friend WithEvents A52 As System.Windows.Forms.TextBox
    Friend WithEvents A53 As System.Windows.Forms.TextBox
    Friend WithEvents A54 As System.Windows.Forms.TextBox
    Friend WithEvents A55 As System.Windows.Forms.TextBox
    Friend WithEvents A56 As System.Windows.Forms.TextBox
    Friend WithEvents A61 As System.Windows.Forms.TextBox
    Friend WithEvents A62 As System.Windows.Forms.TextBox
    Friend WithEvents A63 As System.Windows.Forms.TextBox
    Friend WithEvents A64 As System.Windows.Forms.TextBox
    Friend WithEvents A65 As System.Windows.Forms.TextBox
    Friend WithEvents A66 As System.Windows.Forms.TextBox
    Friend WithEvents B11 As System.Windows.Forms.TextBox
    Friend WithEvents B12 As System.Windows.Forms.TextBox
    Friend WithEvents B13 As System.Windows.Forms.TextBox
    Friend WithEvents B14 As System.Windows.Forms.TextBox
    Friend WithEvents B15 As System.Windows.Forms.TextBox
    Friend WithEvents B16 As System.Windows.Forms.TextBox
    Friend WithEvents B21 As System.Windows.Forms.TextBox
    Friend WithEvents B22 As System.Windows.Forms.TextBox
    Friend WithEvents B23 As System.Windows.Forms.TextBox
    Friend WithEvents B24 As System.Windows.Forms.TextBox
    Friend WithEvents B25 As System.Windows.Forms.TextBox
    Friend WithEvents B26 As System.Windows.Forms.TextBox
    Friend WithEvents B31 As System.Windows.Forms.TextBox
    Friend WithEvents B32 As System.Windows.Forms.TextBox
    Friend WithEvents B33 As System.Windows.Forms.TextBox
    Friend WithEvents B34 As System.Windows.Forms.TextBox
    Friend WithEvents B35 As System.Windows.Forms.TextBox
    Friend WithEvents B36 As System.Windows.Forms.TextBox
    Friend WithEvents B41 As System.Windows.Forms.TextBox
    Friend WithEvents B42 As System.Windows.Forms.TextBox
    Friend WithEvents B43 As System.Windows.Forms.TextBox
    Friend WithEvents B44 As System.Windows.Forms.TextBox
    Friend WithEvents B45 As System.Windows.Forms.TextBox
    Friend WithEvents B46 As System.Windows.Forms.TextBox
    Friend WithEvents B51 As System.Windows.Forms.TextBox
    Friend WithEvents B52 As System.Windows.Forms.TextBox
    Friend WithEvents B53 As System.Windows.Forms.TextBox
    Friend WithEvents B54 As System.Windows.Forms.TextBox
    Friend WithEvents B55 As System.Windows.Forms.TextBox
    Friend WithEvents B56 As System.Windows.Forms.TextBox
    Friend WithEvents B61 As System.Windows.Forms.TextBox
    Friend WithEvents B62 As System.Windows.Forms.TextBox
    Friend WithEvents B63 As System.Windows.Forms.TextBox
    Friend WithEvents B64 As System.Windows.Forms.TextBox
    Friend WithEvents B65 As System.Windows.Forms.TextBox
    Friend WithEvents B66 As System.Windows.Forms.TextBox
End Class
