' Partial form class that holds the designer component container and public zoom, colour, pi,
' coordinate and flag fields, and disposes the container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Public dZoom As Double = 1
    Public colNewPublic As Color
    ''' <summary>
    ''' Holds pi as a double literal, the same value as Math.PI.
    ''' </summary>
    Public dPI As Double = 3.141592653589793
    Public Xi, Yi As Double
    Public Xu, Yu As Double
    Public bolCheckbox As Boolean
    Public bolNormal As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing until designer code creates it, so this check avoids a null
            ' call.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, the base form is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
