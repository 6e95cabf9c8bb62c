' Partial Windows Forms class that declares the form's labels, text boxes and button, and releases
' its component container on disposal. It also exposes public Double, Boolean and Integer fields
' that any code holding the form can read or set directly. The constructor builds the controls
' through InitializeComponent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmKurvendiskussion
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    ''' <summary>
    ''' Because these are WithEvents fields, any Handles-clause handlers are attached to whatever
    ''' control is assigned to the field.
    ''' </summary>
    Friend WithEvents txtPW1Y As System.Windows.Forms.Label
    Friend WithEvents txtPW1X As System.Windows.Forms.Label
    Friend WithEvents lblP33 As System.Windows.Forms.Label
    Friend WithEvents lblP32 As System.Windows.Forms.Label
    Friend WithEvents txtPW2Y As System.Windows.Forms.Label
    Friend WithEvents txtPW2X As System.Windows.Forms.Label
    Friend WithEvents txtP01X As System.Windows.Forms.TextBox
    Friend WithEvents btCKo As System.Windows.Forms.Button
    Friend WithEvents lblMMPE3 As System.Windows.Forms.Label
    Friend WithEvents lblMMPE2 As System.Windows.Forms.Label
    Friend WithEvents lblMMPE1 As System.Windows.Forms.Label
    Friend WithEvents txtNSt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label

	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the container
        ' throws.
        Try
            ' Contained components are released only on an explicit Dispose; the Nothing check
            ' covers forms with no components.
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
	Private components As System.ComponentModel.IContainer

#End Region

    Public bolPruefung As Boolean
    Public dA As Double
    Public dB As Double
    Public dC As Double
    Public dD As Double
    Public dF As Double
    Public hgA As Double
    Public hgB As Double
    Public hgC As Double
    Public hgD As Double
    Public hgF As Double
    Public dA1 As Double
    Public dA2 As Double
    Public dA3 As Double
    Public dB1 As Double
    Public dB2 As Double
    Public dB3 As Double
    Public dC1 As Double
    Public dC2 As Double
    Public dC3 As Double
    Public dD1 As Double
    Public bolZoom As Integer
    ''' <summary>
    ''' These two start at False explicitly; the fields above start at their defaults, 0 or False.
    ''' </summary>
    Public bolReset As Boolean = False
    Public bolRefresh As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, or those fields are still
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
