' Partial Windows Forms class declaring the form's text boxes, buttons and labels, plus public
' Double and Boolean fields and a string that any code in the program can read or set. The
' constructor builds the controls, and Dispose releases the component container before the base
' form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKomplex
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause bind to these controls, and Friend exposes
    ''' them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents txtRSJS As System.Windows.Forms.TextBox
    Friend WithEvents txtR2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSK2 As System.Windows.Forms.TextBox
    Friend WithEvents txtR1 As System.Windows.Forms.TextBox
    Friend WithEvents bt3 As System.Windows.Forms.Button
    Friend WithEvents btKomma As System.Windows.Forms.Button
    Friend WithEvents bt2 As System.Windows.Forms.Button
    Friend WithEvents bt0 As System.Windows.Forms.Button
    Friend WithEvents bt1 As System.Windows.Forms.Button
    Friend WithEvents bt6 As System.Windows.Forms.Button
    Friend WithEvents bt5 As System.Windows.Forms.Button
    Friend WithEvents bt4 As System.Windows.Forms.Button
    Friend WithEvents bt9 As System.Windows.Forms.Button
    Friend WithEvents bt8 As System.Windows.Forms.Button
    Friend WithEvents btBS As System.Windows.Forms.Button
    Friend WithEvents bt7 As System.Windows.Forms.Button
    Friend WithEvents btJ As System.Windows.Forms.Button
    Friend WithEvents btVZPlus As System.Windows.Forms.Button
    Friend WithEvents btVZMinus As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label

    ''' <summary>
    ''' These Double fields start at zero until assigned.
    ''' </summary>
    Public R1, R2, J1, J2, RS, JS, RP, JP, dF, dXR, dXC, dXL As Double
    ''' <summary>
    ''' These flags start as False.
    ''' </summary>
    Public bolPlus, bolMinus, bolMal, bolDurch, bolGleich, bolHN, bolMemPlus1, bolMemPlus2, bolMemPlus3, bolMemPlus4, bolMemPlus5, bolMemPlus6, bolMemMinus1, bolMemMinus2, bolMemMinus3, bolMemMinus4, bolMemMinus5, bolMemMinus6 As Boolean
    ''' <summary>
    ''' Starts empty rather than Nothing, so string calls on it before any assignment do not throw.
    ''' </summary>
    Public sText As String = ""

    ''' <summary>
    ''' InitializeComponent must run before any control field is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components can be Nothing, and managed parts are released only on an explicit
            ' Dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
