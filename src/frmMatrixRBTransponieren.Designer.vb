<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixRBTransponieren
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
        'lblC
        '
        Me.lblC.AutoSize = True
        Me.lblC.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC.Location = New System.Drawing.Point(10, 285)
        Me.lblC.Name = "lblC"
        Me.lblC.TabIndex = 101
        Me.lblC.Text = "Aᵀ ="
        '
        'btCA
        '
        Me.btCA.BackColor = System.Drawing.Color.Red
        Me.btCA.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCA.Location = New System.Drawing.Point(70, 170)
        Me.btCA.Name = "btCA"
        Me.btCA.Size = New System.Drawing.Size(115, 40)
        Me.btCA.TabIndex = 102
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
        Me.btStart.TabIndex = 103
        Me.btStart.Text = "Start"
        Me.btStart.UseVisualStyleBackColor = False
        '
        'lblHinweis
        '
        Me.lblHinweis.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweis.Location = New System.Drawing.Point(8, 385)
        Me.lblHinweis.Name = "lblHinweis"
        Me.lblHinweis.Size = New System.Drawing.Size(860, 60)
        Me.lblHinweis.TabIndex = 104
        Me.lblHinweis.Text = "Geben Sie die Elemente der Matrix A (bis 6x6) links oben beginnend ein. Dezimaltrenner ist das Komma! Die Ordnung einer Matrix ergibt sich aus den gefüllten Zellen ihrer ersten Zeile und ihrer ersten Spalte, leere Zellen darin gelten als 0. Mit ""Start"" wird die transponierte Matrix Aᵀ gebildet: aus den Zeilen von A werden die Spalten von Aᵀ."
        '
        'Zellen der Matrizen (Name & Zeile & Spalte, siehe modMatrix)
        '
        Me.zA = ZellenAnlegen(Me, "A", 70, 20, 60, True)
        Me.zC = ZellenAnlegen(Me, "C", 110, 230, 110, False)
        '
        'frmMatrixRBTransponieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 450)
        Me.Controls.Add(Me.lblHinweis)
        Me.Controls.Add(Me.btStart)
        Me.Controls.Add(Me.btCA)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.lblA)
        Me.Name = "frmMatrixRBTransponieren"
        Me.Text = "Rechenblatt - Transponieren"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents btCA As System.Windows.Forms.Button
    Friend WithEvents btStart As System.Windows.Forms.Button
    Friend WithEvents lblHinweis As System.Windows.Forms.Label
    Friend zA, zC As System.Windows.Forms.TextBox(,)
End Class
