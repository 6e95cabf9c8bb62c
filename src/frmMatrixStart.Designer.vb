<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixStart
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMatrixStart))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BegriffeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelationenUndOperationenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GleichheitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplikationMitFaktorKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplikationZweierMatrizenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchemaVonFalkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KommutativeMatrizenKehrmatrixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechenblätterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransponierenEinerMatrixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionSubtraktionZweierMatrizenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplikationFaktorKMalMatrxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplikationMatrixMalMatrixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KehrmatrixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 119)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(871, 246)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(0, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(824, 86)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Matrizenrechnung"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.BegriffeToolStripMenuItem, Me.RelationenUndOperationenToolStripMenuItem, Me.RechenblätterToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(871, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'BegriffeToolStripMenuItem
        '
        Me.BegriffeToolStripMenuItem.Name = "BegriffeToolStripMenuItem"
        Me.BegriffeToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.BegriffeToolStripMenuItem.Text = "Begriffe"
        '
        'RelationenUndOperationenToolStripMenuItem
        '
        Me.RelationenUndOperationenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GleichheitToolStripMenuItem, Me.AdditionToolStripMenuItem, Me.MultiplikationMitFaktorKToolStripMenuItem, Me.MultiplikationZweierMatrizenToolStripMenuItem, Me.SchemaVonFalkToolStripMenuItem, Me.KommutativeMatrizenKehrmatrixToolStripMenuItem})
        Me.RelationenUndOperationenToolStripMenuItem.Name = "RelationenUndOperationenToolStripMenuItem"
        Me.RelationenUndOperationenToolStripMenuItem.Size = New System.Drawing.Size(168, 20)
        Me.RelationenUndOperationenToolStripMenuItem.Text = "Relationen und Operationen"
        '
        'GleichheitToolStripMenuItem
        '
        Me.GleichheitToolStripMenuItem.Name = "GleichheitToolStripMenuItem"
        Me.GleichheitToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.GleichheitToolStripMenuItem.Text = "Gleichheit"
        '
        'AdditionToolStripMenuItem
        '
        Me.AdditionToolStripMenuItem.Name = "AdditionToolStripMenuItem"
        Me.AdditionToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.AdditionToolStripMenuItem.Text = "Addition"
        '
        'MultiplikationMitFaktorKToolStripMenuItem
        '
        Me.MultiplikationMitFaktorKToolStripMenuItem.Name = "MultiplikationMitFaktorKToolStripMenuItem"
        Me.MultiplikationMitFaktorKToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.MultiplikationMitFaktorKToolStripMenuItem.Text = "Multiplikation mit Faktor k"
        '
        'MultiplikationZweierMatrizenToolStripMenuItem
        '
        Me.MultiplikationZweierMatrizenToolStripMenuItem.Name = "MultiplikationZweierMatrizenToolStripMenuItem"
        Me.MultiplikationZweierMatrizenToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.MultiplikationZweierMatrizenToolStripMenuItem.Text = "Multiplikation zweier Matrizen"
        '
        'SchemaVonFalkToolStripMenuItem
        '
        Me.SchemaVonFalkToolStripMenuItem.Name = "SchemaVonFalkToolStripMenuItem"
        Me.SchemaVonFalkToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.SchemaVonFalkToolStripMenuItem.Text = "Schema von Falk"
        '
        'KommutativeMatrizenKehrmatrixToolStripMenuItem
        '
        Me.KommutativeMatrizenKehrmatrixToolStripMenuItem.Name = "KommutativeMatrizenKehrmatrixToolStripMenuItem"
        Me.KommutativeMatrizenKehrmatrixToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.KommutativeMatrizenKehrmatrixToolStripMenuItem.Text = "Kommutative Matrizen (Kehrmatrix)"
        '
        'RechenblätterToolStripMenuItem
        '
        Me.RechenblätterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransponierenEinerMatrixToolStripMenuItem, Me.AdditionSubtraktionZweierMatrizenToolStripMenuItem, Me.MultiplikationFaktorKMalMatrxToolStripMenuItem, Me.MultiplikationMatrixMalMatrixToolStripMenuItem, Me.KehrmatrixToolStripMenuItem})
        Me.RechenblätterToolStripMenuItem.Name = "RechenblätterToolStripMenuItem"
        Me.RechenblätterToolStripMenuItem.Size = New System.Drawing.Size(92, 20)
        Me.RechenblätterToolStripMenuItem.Text = "Rechenblätter"
        '
        'TransponierenEinerMatrixToolStripMenuItem
        '
        Me.TransponierenEinerMatrixToolStripMenuItem.Name = "TransponierenEinerMatrixToolStripMenuItem"
        Me.TransponierenEinerMatrixToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.TransponierenEinerMatrixToolStripMenuItem.Text = "Transponieren einer Matrix"
        '
        'AdditionSubtraktionZweierMatrizenToolStripMenuItem
        '
        Me.AdditionSubtraktionZweierMatrizenToolStripMenuItem.Name = "AdditionSubtraktionZweierMatrizenToolStripMenuItem"
        Me.AdditionSubtraktionZweierMatrizenToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.AdditionSubtraktionZweierMatrizenToolStripMenuItem.Text = "Addition (Subtraktion) zweier Matrizen"
        '
        'MultiplikationFaktorKMalMatrxToolStripMenuItem
        '
        Me.MultiplikationFaktorKMalMatrxToolStripMenuItem.Name = "MultiplikationFaktorKMalMatrxToolStripMenuItem"
        Me.MultiplikationFaktorKMalMatrxToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.MultiplikationFaktorKMalMatrxToolStripMenuItem.Text = "Multiplikation Faktor k mal Matrx"
        '
        'MultiplikationMatrixMalMatrixToolStripMenuItem
        '
        Me.MultiplikationMatrixMalMatrixToolStripMenuItem.Name = "MultiplikationMatrixMalMatrixToolStripMenuItem"
        Me.MultiplikationMatrixMalMatrixToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.MultiplikationMatrixMalMatrixToolStripMenuItem.Text = "Multiplikation Matrix mal Matrix"
        '
        'KehrmatrixToolStripMenuItem
        '
        Me.KehrmatrixToolStripMenuItem.Name = "KehrmatrixToolStripMenuItem"
        Me.KehrmatrixToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.KehrmatrixToolStripMenuItem.Text = "Kehrmatrix"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(768, 534)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(91, 14)
        Me.Label125.TabIndex = 138
        Me.Label125.Text = "©  XY0ABC 2017"
        '
        'frmMatrixStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(871, 557)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmMatrixStart"
        Me.Text = "Startseite Matrizenrechnung"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BegriffeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelationenUndOperationenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GleichheitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplikationMitFaktorKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchemaVonFalkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KommutativeMatrizenKehrmatrixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechenblätterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransponierenEinerMatrixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdditionSubtraktionZweierMatrizenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplikationFaktorKMalMatrxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplikationMatrixMalMatrixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KehrmatrixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents MultiplikationZweierMatrizenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
