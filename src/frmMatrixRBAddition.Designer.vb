<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixRBAddition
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
        Me.btPlus = New System.Windows.Forms.Button()
        Me.btMinus = New System.Windows.Forms.Button()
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
        Me.lblC.Text = "A + B ="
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
        'btPlus
        '
        Me.btPlus.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btPlus.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPlus.Location = New System.Drawing.Point(640, 170)
        Me.btPlus.Name = "btPlus"
        Me.btPlus.Size = New System.Drawing.Size(115, 40)
        Me.btPlus.TabIndex = 105
        Me.btPlus.Text = "A + B"
        Me.btPlus.UseVisualStyleBackColor = False
        '
        'btMinus
        '
        Me.btMinus.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btMinus.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMinus.Location = New System.Drawing.Point(761, 170)
        Me.btMinus.Name = "btMinus"
        Me.btMinus.Size = New System.Drawing.Size(115, 40)
        Me.btMinus.TabIndex = 106
        Me.btMinus.Text = "A - B"
        Me.btMinus.UseVisualStyleBackColor = False
        '
        'lblHinweis
        '
        Me.lblHinweis.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweis.Location = New System.Drawing.Point(8, 385)
        Me.lblHinweis.Name = "lblHinweis"
        Me.lblHinweis.Size = New System.Drawing.Size(860, 60)
        Me.lblHinweis.TabIndex = 107
        Me.lblHinweis.Text = "Geben Sie die Elemente der Matrizen A und B (bis 6x6) links oben beginnend ein. Dezimaltrenner ist das Komma! Die Ordnung einer Matrix ergibt sich aus den gefüllten Zellen ihrer ersten Zeile und ihrer ersten Spalte, leere Zellen darin gelten als 0. A und B müssen die gleiche Ordnung haben. Mit ""A + B"" bzw. ""A - B"" werden sie elementweise addiert bzw. subtrahiert."
        '
        'Zellen der Matrizen (Name & Zeile & Spalte, siehe modMatrix)
        '
        Me.zA = ZellenAnlegen(Me, "A", 70, 20, 60, True)
        Me.zB = ZellenAnlegen(Me, "B", 510, 20, 60, True)
        Me.zC = ZellenAnlegen(Me, "C", 110, 230, 110, False)
        '
        'frmMatrixRBAddition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 450)
        Me.Controls.Add(Me.lblHinweis)
        Me.Controls.Add(Me.btMinus)
        Me.Controls.Add(Me.btPlus)
        Me.Controls.Add(Me.btCB)
        Me.Controls.Add(Me.btCA)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.lblA)
        Me.Name = "frmMatrixRBAddition"
        Me.Text = "Rechenblatt - Addition"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents btCA As System.Windows.Forms.Button
    Friend WithEvents btCB As System.Windows.Forms.Button
    Friend WithEvents btPlus As System.Windows.Forms.Button
    Friend WithEvents btMinus As System.Windows.Forms.Button
    Friend WithEvents lblHinweis As System.Windows.Forms.Label
    Friend zA, zB, zC As System.Windows.Forms.TextBox(,)
End Class
