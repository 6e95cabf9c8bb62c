<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColor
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
        Me.lblNew = New System.Windows.Forms.Label()
        Me.pnlFarben = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btAbbrechen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'pnlFarben
        '
        Me.pnlFarben.Location = New System.Drawing.Point(12, 12)
        Me.pnlFarben.Name = "pnlFarben"
        Me.pnlFarben.Size = New System.Drawing.Size(340, 76)
        Me.pnlFarben.TabIndex = 0
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(12, 108)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(64, 13)
        Me.lbl1.TabIndex = 1
        Me.lbl1.Text = "Neue Farbe:"
        '
        'lblNew
        '
        Me.lblNew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNew.Location = New System.Drawing.Point(82, 98)
        Me.lblNew.Name = "lblNew"
        Me.lblNew.Size = New System.Drawing.Size(90, 34)
        Me.lblNew.TabIndex = 2
        '
        'btOK
        '
        Me.btOK.Location = New System.Drawing.Point(190, 103)
        Me.btOK.Name = "btOK"
        Me.btOK.Size = New System.Drawing.Size(78, 25)
        Me.btOK.TabIndex = 3
        Me.btOK.Text = "Übernehmen"
        Me.btOK.UseVisualStyleBackColor = True
        '
        'btAbbrechen
        '
        Me.btAbbrechen.Location = New System.Drawing.Point(274, 103)
        Me.btAbbrechen.Name = "btAbbrechen"
        Me.btAbbrechen.Size = New System.Drawing.Size(78, 25)
        Me.btAbbrechen.TabIndex = 4
        Me.btAbbrechen.Text = "Abbrechen"
        Me.btAbbrechen.UseVisualStyleBackColor = True
        '
        'frmColor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 144)
        Me.Controls.Add(Me.pnlFarben)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lblNew)
        Me.Controls.Add(Me.btOK)
        Me.Controls.Add(Me.btAbbrechen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmColor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Farbe wählen"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblNew As System.Windows.Forms.Label
    Friend WithEvents pnlFarben As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btAbbrechen As System.Windows.Forms.Button
End Class
