<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelpMain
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
        Me.txtHilfe = New System.Windows.Forms.TextBox()
        Me.btSchliessen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtHilfe
        '
        Me.txtHilfe.Location = New System.Drawing.Point(12, 12)
        Me.txtHilfe.Name = "txtHilfe"
        Me.txtHilfe.Size = New System.Drawing.Size(660, 400)
        Me.txtHilfe.TabIndex = 0
        Me.txtHilfe.Multiline = True
        Me.txtHilfe.ReadOnly = True
        Me.txtHilfe.TabStop = False
        Me.txtHilfe.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHilfe.Text = "Eingabe: Zahlen über die Tasten oder die Tastatur eingeben, Dezimaltrenner ist das Komma (der Punkt wird zum Komma). " & _
            "Rechnen: + - * / x^y und X über Y verbinden zwei Zahlen, = zeigt das Ergebnis; % rechnet den Prozentsatz der ersten Zahl. " & _
            "BS löscht das letzte Zeichen, C die ganze Eingabe, ± wechselt das Vorzeichen." & vbCrLf & _
            "" & vbCrLf & _
            "Funktionen: x², x³, Wurzeln, 1/x, e^x, 10^x, x!, ln, lg, π und e wirken auf die angezeigte Zahl. " & _
            "Winkel: deg/rad (links oben) wählt Grad oder Bogenmaß für sin, cos, tan und ihre Umkehrungen; rad->deg, deg->rad, " & _
            "deg->°ms und °ms->deg rechnen Winkel um. Dazu die Hyperbelfunktionen sinh ... arcoth. " & _
            "Kreis und Kugel: u, A, Ao und V aus dem Radius. Die rosa Tasten rechnen Einheiten um (km/h, mi, PS/kW, ft, inch, yard, °F/°C, lb, Gal)." & vbCrLf & _
            "" & vbCrLf & _
            "Speicher M1 bis M4: + und - addieren bzw. subtrahieren die Anzeige, R ruft ab, C löscht, <->X tauscht mit der Anzeige." & vbCrLf & _
            "" & vbCrLf & _
            "Zahlensysteme: das Feld dec/hex/oct/bin wechselt beim Anklicken das System der Anzeige; A bis F sind die Hex-Ziffern; " & _
            "2DEC, 2HEX, 2OCT, 2BIN rechnen die angezeigte Zahl um." & vbCrLf & _
            "" & vbCrLf & _
            "Statistik: X In bzw. Y In übernimmt die Anzeige als Wert der Reihe X bzw. Y; n, Mittelwert, Summe, Summe der Quadrate, " & _
            "V (Varianz) und σ (Standardabweichung) zeigen die Kennwerte, C(x)/C(y) löscht die Reihe. Mit gesetztem Haken werden " & _
            "die Werte in X.txt bzw. Y.txt gespeichert; das Menü Datei lädt sie wieder. " & _
            "Wertepaare: Zahl x, #, Zahl y und X#Y In übernimmt ein Paar; Σxy, r (Korrelationskoeffizient) und die Regressionsgeraden " & _
            "RGX/RGY werden berechnet, XY.txt speichert die Paare. Die Datenwolke zeigt sie als Bild." & vbCrLf & _
            "" & vbCrLf & _
            "Weitere Fenster öffnen die Tasten rechts (Funktionen, Integral, Kurvendiskussion, Gleichungen, lineare Gleichungssysteme, " & _
            "Konstanten, römische Zahlen) und das Menü Extras."
        '
        'btSchliessen
        '
        Me.btSchliessen.Location = New System.Drawing.Point(582, 420)
        Me.btSchliessen.Name = "btSchliessen"
        Me.btSchliessen.Size = New System.Drawing.Size(90, 26)
        Me.btSchliessen.TabIndex = 1
        Me.btSchliessen.Text = "Schließen"
        '
        'frmHelpMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 458)
        Me.Controls.Add(Me.btSchliessen)
        Me.Controls.Add(Me.txtHilfe)
        Me.Name = "frmHelpMain"
        Me.Text = "Hilfe - Taschenrechner"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtHilfe As System.Windows.Forms.TextBox
    Friend WithEvents btSchliessen As System.Windows.Forms.Button
End Class
