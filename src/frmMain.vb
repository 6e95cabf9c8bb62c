' Defines the designer-generated half of the main Windows Forms window. The constructor builds the
' controls, and the Dispose override releases the designer's component container before the base
' form cleans up. The Friend WithEvents fields hold the form's buttons, labels, check boxes, text
' boxes, menu items, tool tip and file dialog, so any handler declared with a Handles clause is
' attached once a control is assigned. The Public fields at the end are state shared with the rest
' of the class and with any code holding the form: operator strings, True/False flags and a
' numeric value.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents field below stays Nothing until
    ''' it is assigned there, and handlers bound through Handles only start receiving events when
    ''' their field gets a control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is still disposed even if releasing the
        ' component container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects are
            ' left alone. The container can also be Nothing if no component was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container releases every component registered in it, such as the
                ' tool tip, in a single call.
                components.Dispose()
            End If
        Finally
            ' The base Dispose runs last, after the container, and releases the form's window
            ' handle and its child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from anywhere in the same assembly. WithEvents means
    ''' that assigning a new control to a field moves its Handles-bound handlers to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents SELVIRIO2015ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblStatVorhY As System.Windows.Forms.Label
    Friend WithEvents lblStatVorhX As System.Windows.Forms.Label
    Friend WithEvents btCXY As System.Windows.Forms.Button
    Friend WithEvents btRXY As System.Windows.Forms.Button
    Friend WithEvents btSummeXY As System.Windows.Forms.Button
    Friend WithEvents btRGY As System.Windows.Forms.Button
    Friend WithEvents btRGX As System.Windows.Forms.Button
    Friend WithEvents cbXYin As System.Windows.Forms.CheckBox
    Friend WithEvents cbYin As System.Windows.Forms.CheckBox
    Friend WithEvents cbXin As System.Windows.Forms.CheckBox
    Friend WithEvents btMWY As System.Windows.Forms.Button
    Friend WithEvents btSummeYY As System.Windows.Forms.Button
    Friend WithEvents btSummeY As System.Windows.Forms.Button
    Friend WithEvents btMWX As System.Windows.Forms.Button
    Friend WithEvents btSummeXX As System.Windows.Forms.Button
    Friend WithEvents btSummeX As System.Windows.Forms.Button
    Friend WithEvents btNY As System.Windows.Forms.Button
    Friend WithEvents btSAbwY As System.Windows.Forms.Button
    Friend WithEvents btVY As System.Windows.Forms.Button
    Friend WithEvents btNX As System.Windows.Forms.Button
    Friend WithEvents btBh As System.Windows.Forms.Button
    Friend WithEvents btAh As System.Windows.Forms.Button
    Friend WithEvents btInXY As System.Windows.Forms.Button
    Friend WithEvents txtSTOMult As System.Windows.Forms.TextBox
    Friend WithEvents btSAbwX As System.Windows.Forms.Button
    Friend WithEvents btVX As System.Windows.Forms.Button
    Friend WithEvents btInX As System.Windows.Forms.Button
    Friend WithEvents btCY As System.Windows.Forms.Button
    Friend WithEvents btInY As System.Windows.Forms.Button
    Friend WithEvents btCX As System.Windows.Forms.Button
    Friend WithEvents bt2DEC As System.Windows.Forms.Button
    Friend WithEvents bt2HEX As System.Windows.Forms.Button
    Friend WithEvents btDh As System.Windows.Forms.Button
    Friend WithEvents btFh As System.Windows.Forms.Button
    Friend WithEvents btEh As System.Windows.Forms.Button
    Friend WithEvents btCh As System.Windows.Forms.Button
    Friend WithEvents bt2OCT As System.Windows.Forms.Button
    Friend WithEvents bt2BIN As System.Windows.Forms.Button
    Friend WithEvents btRom As System.Windows.Forms.Button
    Friend WithEvents btKreisF As System.Windows.Forms.Button
    Friend WithEvents btKreisU As System.Windows.Forms.Button
    Friend WithEvents btKugelAo As System.Windows.Forms.Button
    Friend WithEvents btKugelV As System.Windows.Forms.Button
    Friend WithEvents btKonstsnt As System.Windows.Forms.Button
    Friend WithEvents btLinGlSy As System.Windows.Forms.Button
    Friend WithEvents btKW2PS As System.Windows.Forms.Button
    Friend WithEvents btKurvendiskus As System.Windows.Forms.Button
    Friend WithEvents btIntegral As System.Windows.Forms.Button
    Friend WithEvents btKMH2MS As System.Windows.Forms.Button
    Friend WithEvents btPS2KW As System.Windows.Forms.Button
    Friend WithEvents btKM2MI As System.Windows.Forms.Button
    ''' <summary>
    ''' The dialog is kept as a field, so its settings, such as the last chosen file, stay the same
    ''' between uses while the form is alive.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents menDatenwolke As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btM4X As System.Windows.Forms.Button
    Friend WithEvents btM4C As System.Windows.Forms.Button
    Friend WithEvents btM4R As System.Windows.Forms.Button
    Friend WithEvents btM4M As System.Windows.Forms.Button
    Friend WithEvents btM4P As System.Windows.Forms.Button
    Friend WithEvents txtM4 As System.Windows.Forms.TextBox
    Friend WithEvents menUmrechnungen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btKubGlei As System.Windows.Forms.Button
    Friend WithEvents btQuadGlei As System.Windows.Forms.Button
    Friend WithEvents btDatenwolke As System.Windows.Forms.Button
    Friend WithEvents btFunktionen As System.Windows.Forms.Button
    Friend WithEvents AusgewählteEigenschaftenEinigerStoffeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadionuklideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FunktionenInParameterdarstellungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FunktionenMitLogarithmischGeteiltenAchsenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblZW As System.Windows.Forms.Label
    Friend WithEvents btProzent As System.Windows.Forms.Button
    Friend WithEvents RechnenMitKomplexenZahlenBerechnungenImWechselstromkreisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinearesGleichungssystemMitBisZu6GleichungenUnd6UnbekanntenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinearesGleichungssystemMit3GleichungenUnd3UnbekanntenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PeriodensystemDerElementeKurzperiodensystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BerechnungenAmDreieckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrundlagenDerMatrizenrechnungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' These six Public strings have no initializer, so each one is Nothing until some code assigns
    ''' it.
    ''' </summary>
    Public Addition As String, Subtraktion As String, Multiplikation As String, Division As String, XhochY As String,
        XueberY As String
    ''' <summary>
    ''' Without initializers these three flags start as False, the default value for Boolean.
    ''' </summary>
    Public bolX As Boolean, bolY As Boolean, bolXY As Boolean
    ''' <summary>
    ''' dZW starts at 0.0, the default for Double, until some code writes to it.
    ''' </summary>
    Public dZW As Double
    ''' <summary>
    ''' Declared As Double with a start value of 0, so it holds a number rather than True/False, and
    ''' any test of it elsewhere compares numbers.
    ''' </summary>
    Public bolGleich As Double = 0

    ''' <summary>
    ''' All six flags start as False. Because they are Public, any code holding the form can read or
    ''' set them.
    ''' </summary>
    Public bolPlus As Boolean = False,
        bolMinus As Boolean = False,
        bolMal As Boolean = False,
        bolDurch As Boolean = False,
        bolXhY As Boolean = False,
        bolXuY As Boolean = False
    ''' <summary>
    ''' These two flags also start as False and, like the others, can be changed from outside the
    ''' class.
    ''' </summary>
    Public bolReset As Boolean = False,
        bolRefresh As Boolean = False

End Class
