<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfoPSE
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
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblInfo
        '
        Me.lblInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Padding = New System.Windows.Forms.Padding(10)
        Me.lblInfo.Text = "Das Periodensystem ordnet die chemischen Elemente nach steigender Ordnungszahl (Zahl der Protonen im Kern)." & _
            " Die waagerechten Zeilen heißen Perioden: Alle Elemente einer Periode haben gleich viele Elektronenschalen (K bis Q)." & _
            " Die senkrechten Spalten heißen Gruppen: Die Elemente einer Gruppe haben gleich viele Außenelektronen und daher ähnliche chemische Eigenschaften." & vbCrLf & vbCrLf & _
            "Im Langperiodensystem stehen alle 18 Gruppen nebeneinander, im Kurzperiodensystem sind Haupt- und Nebengruppen in acht Spalten zusammengefasst." & _
            " Die Lanthanoide und Actinoide stehen gesondert unter der Tafel." & vbCrLf & vbCrLf & _
            "Ein Rechtsklick auf ein Element zeigt seine Eigenschaften an (bis zu vier Fenster gleichzeitig)." & _
            " Über das Menü lassen sich die Eigenschaften der Elemente bearbeiten und die Entdecker der Elemente anzeigen." & _
            " Die Daten stehen in der Datei Elemente.csv im Programmordner."
        '
        'frmInfoPSE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 340)
        Me.Controls.Add(Me.lblInfo)
        Me.Name = "frmInfoPSE"
        Me.Text = "Info - Periodensystem"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblInfo As System.Windows.Forms.Label
End Class
