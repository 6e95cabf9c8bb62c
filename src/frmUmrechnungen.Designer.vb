<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUmrechnungen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtK1 As System.Windows.Forms.TextBox
    Friend WithEvents txtK2 As System.Windows.Forms.TextBox
    Friend WithEvents cbKE1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbKE2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbDE2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbDE1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtD1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbAE2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbAE1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtA2 As System.Windows.Forms.TextBox
    Friend WithEvents txtA1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbLE2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbLE1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtL2 As System.Windows.Forms.TextBox
    Friend WithEvents txtL1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cbZE2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbZE1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtZ2 As System.Windows.Forms.TextBox
    Friend WithEvents txtZ1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cbSE2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbSE1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtS1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cbME2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbME1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtM2 As System.Windows.Forms.TextBox
    Friend WithEvents txtM1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cbTE2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbTE1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtT2 As System.Windows.Forms.TextBox
    Friend WithEvents txtT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cbFE2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbFE1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtF2 As System.Windows.Forms.TextBox
    Friend WithEvents txtF1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cbVE2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVE1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtV2 As System.Windows.Forms.TextBox
    Friend WithEvents txtV1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cbWE2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbWE1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtW2 As System.Windows.Forms.TextBox
    Friend WithEvents txtW1 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class
