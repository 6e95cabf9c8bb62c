<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixRBKMatrix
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
        Me.lblK = New System.Windows.Forms.Label()
        Me.txtK = New System.Windows.Forms.TextBox()
        Me.lblC = New System.Windows.Forms.Label()
        Me.btCA = New System.Windows.Forms.Button()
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
        'lblK
        '
        Me.lblK.AutoSize = True
        Me.lblK.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblK.Location = New System.Drawing.Point(450, 75)
        Me.lblK.Name = "lblK"
        Me.lblK.TabIndex = 101
        Me.lblK.Text = "k ="
        '
        'txtK
        '
        Me.txtK.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtK.Location = New System.Drawing.Point(510, 75)
        Me.txtK.Name = "txtK"
        Me.txtK.Size = New System.Drawing.Size(115, 22)
        Me.txtK.TabIndex = 102
        '
        'lblC
        '
        Me.lblC.AutoSize = True
        Me.lblC.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC.Location = New System.Drawing.Point(10, 285)
        Me.lblC.Name = "lblC"
        Me.lblC.TabIndex = 103
        Me.lblC.Text = "k · A ="
        '
        'btCA
        '
        Me.btCA.BackColor = System.Drawing.Color.Red
        Me.btCA.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCA.Location = New System.Drawing.Point(70, 170)
        Me.btCA.Name = "btCA"
        Me.btCA.Size = New System.Drawing.Size(115, 40)
        Me.btCA.TabIndex = 104
        Me.btCA.Text = "C"
        Me.btCA.UseVisualStyleBackColor = False
        '
        'btStart
        '
        Me.btStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btStart.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStart.Location = New System.Drawing.Point(321, 170)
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
        Me.lblHinweis.Text = "Geben Sie die Elemente der Matrix A (bis 6x6) links oben beginnend und den Faktor k ein. Dezimaltrenner ist das Komma! Die Ordnung einer Matrix ergibt sich aus den gefüllten Zellen ihrer ersten Zeile und ihrer ersten Spalte, leere Zellen darin gelten als 0. Mit ""Start"" wird jedes Element von A mit k multipliziert."
        '
        'Zellen der Matrizen (Name & Zeile & Spalte, siehe modMatrix)
        '
        Me.zA = ZellenAnlegen(Me, "A", 70, 20, 60, True)
        Me.zC = ZellenAnlegen(Me, "C", 110, 230, 110, False)
        '
        'frmMatrixRBKMatrix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 450)
        Me.Controls.Add(Me.lblHinweis)
        Me.Controls.Add(Me.btStart)
        Me.Controls.Add(Me.btCA)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.txtK)
        Me.Controls.Add(Me.lblK)
        Me.Controls.Add(Me.lblA)
        Me.Name = "frmMatrixRBKMatrix"
        Me.Text = "Rechenblatt - k mal Matrix"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblK As System.Windows.Forms.Label
    Friend WithEvents txtK As System.Windows.Forms.TextBox
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents btCA As System.Windows.Forms.Button
    Friend WithEvents btStart As System.Windows.Forms.Button
    Friend WithEvents lblHinweis As System.Windows.Forms.Label
    Friend zA, zC As System.Windows.Forms.TextBox(,)
End Class
