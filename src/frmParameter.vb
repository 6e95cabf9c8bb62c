' Partial Windows Forms form class that declares the form's controls as event-bound fields,
' releases its component container on disposal, and exposes three public state fields that other
' code can read or set. The constructor calls InitializeComponent, so the controls are set up as
' soon as the form is created.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form still disposes its handle and child controls
        ' even if releasing the component container throws.
        Try
            ' disposing is False when the call comes from the finalizer, so managed components are
            ' released only on an explicit Dispose. The Nothing check covers a form whose
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler bound with a Handles clause is
    ''' attached or detached whenever the field is reassigned. Friend access lets other code in the
    ''' same assembly reach each control directly.
    ''' </summary>
    Friend WithEvents ColorDialog As ColorDialog
    Friend WithEvents txtIX1 As ComboBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents btAlleZ As Button
    Friend WithEvents cbFunktionenP As ComboBox
    Friend WithEvents btCFkt As Button
    Friend WithEvents btCFKTp As Button
    Friend WithEvents txtF As TextBox
    Friend WithEvents txtPFp As TextBox
    Friend WithEvents btCF As Button
    Friend WithEvents txtPCp As TextBox
    Friend WithEvents btCC As Button
    Friend WithEvents txtPAp As TextBox
    Friend WithEvents btCA As Button
    Friend WithEvents txtPGp As TextBox
    Friend WithEvents btCG As Button
    Friend WithEvents txtPDp As TextBox
    Friend WithEvents btCD As Button
    Friend WithEvents txtPBp As TextBox
    Friend WithEvents btCB As Button
    Friend WithEvents cbSpeichernP As Button
    Friend WithEvents btPM As Button
    Friend WithEvents btCF6 As Button
    Friend WithEvents txtFkt3yp As TextBox
    Friend WithEvents btCF5 As Button
    Friend WithEvents btFKT3p As Button
    Friend WithEvents txtFkt3xp As TextBox
    Friend WithEvents lblF3p As Label
    Friend WithEvents btCF4 As Button
    Friend WithEvents txtFkt2yp As TextBox
    Friend WithEvents btCF3 As Button
    Friend WithEvents btFKT2p As Button
    Friend WithEvents txtFkt2xp As TextBox
    Friend WithEvents lblF2p As Label
    Friend WithEvents btCF2 As Button
    Friend WithEvents txtFkt1yp As TextBox
    Friend WithEvents btCF1 As Button
    Friend WithEvents btFKT1P As Button
    Friend WithEvents txtFkt1xp As TextBox
    Friend WithEvents lblF1p As Label
    Friend WithEvents lblBG As PictureBox
    Friend WithEvents txtYA As ComboBox
    Friend WithEvents txtXA As ComboBox
    Friend WithEvents btHilfslinien As Button
    Friend WithEvents bt6 As Button
    Friend WithEvents bt5 As Button
    Friend WithEvents bt4 As Button
    Friend WithEvents bt3 As Button
    Friend WithEvents bt2 As Button
    Friend WithEvents bt1 As Button
    Friend WithEvents btKom As Button
    Friend WithEvents bt0 As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btHelp As Button
    Friend WithEvents ob3xp As RadioButton
    Friend WithEvents ob2xp As RadioButton
    Friend WithEvents ob1xp As RadioButton
    Friend WithEvents Label11 As Label
    Friend WithEvents lblPo As Label
    Friend WithEvents lblZoom As Label
    Friend WithEvents lblZ As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtZ1p As TextBox
    Friend WithEvents ob2yp As RadioButton
    Friend WithEvents ob1yp As RadioButton
    Friend WithEvents ob3yp As RadioButton
    Friend WithEvents txtZ2p As TextBox
    Friend WithEvents txtZ3p As TextBox
    Friend WithEvents cbF1 As CheckBox
    Friend WithEvents cbf2 As CheckBox
    Friend WithEvents cbF3 As CheckBox
    Friend WithEvents cbF4 As CheckBox
    Friend WithEvents txtZ4p As TextBox
    Friend WithEvents btCF8 As Button
    Friend WithEvents txtFkt4yp As TextBox
    Friend WithEvents ob4yp As RadioButton
    Friend WithEvents btCF7 As Button
    Friend WithEvents btFKT4p As Button
    Friend WithEvents txtFkt4xp As TextBox
    Friend WithEvents ob4xp As RadioButton
    Friend WithEvents lblF4p As Label
    Friend WithEvents btVarD As Button
    Friend WithEvents lblWarten As Label

    ''' <summary>
    ''' Despite its bol prefix this field is an Integer, so it can hold more than two states and
    ''' starts at 0. These public fields raise no change notification, so a reader only sees a new
    ''' value when it reads the field again.
    ''' </summary>
    Public bolZoom As Integer
    ''' <summary>
    ''' Both flags start False explicitly. Any code that sets one to True is responsible for
    ''' clearing it again.
    ''' </summary>
    Public bolReset As Boolean = False
    Public bolRefresh As Boolean = False

    ''' <summary>
    ''' InitializeComponent runs right after the base constructor, so the WithEvents controls are in
    ''' place before any other member of the form uses them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' von Windows Form-Designer benötigt.
        InitializeComponent()
    End Sub
End Class
