<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLinGS3x3
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field is a Friend WithEvents reference, so any code in the same assembly can read or
    ''' replace it. Assigning a different Label to a field moves every handler that names the field
    ''' in a Handles clause from the old control to the new one. The field holds Nothing until the
    ''' form's initialization code assigns it, so touching a member such as Text earlier throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents lblA321 As System.Windows.Forms.Label
    Friend WithEvents lblA221 As System.Windows.Forms.Label
    Friend WithEvents lblA121 As System.Windows.Forms.Label
    Friend WithEvents lblB11 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents lblB30 As System.Windows.Forms.Label
    Friend WithEvents lblAA112 As System.Windows.Forms.Label
    Friend WithEvents lblB20 As System.Windows.Forms.Label
    Friend WithEvents lblB10 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    ''' <summary>
    ''' The class carries the DesignerGenerated attribute, so the Windows Forms designer rewrites
    ''' these declarations whenever the form is edited in it. A rename or deletion made by hand here
    ''' can be undone by the designer. It can also leave other references to the old name failing to
    ''' compile, so such changes are safer when made through the designer.
    ''' </summary>
    Friend WithEvents lblDY0 As System.Windows.Forms.Label
    Friend WithEvents lblB33 As System.Windows.Forms.Label
    Friend WithEvents lblAA321 As System.Windows.Forms.Label
    Friend WithEvents lblB23 As System.Windows.Forms.Label
    Friend WithEvents lblAA221 As System.Windows.Forms.Label
    Friend WithEvents lblA332 As System.Windows.Forms.Label
    Friend WithEvents lblA232 As System.Windows.Forms.Label
    Friend WithEvents lblA132 As System.Windows.Forms.Label
    Friend WithEvents lblB32 As System.Windows.Forms.Label
    Friend WithEvents lblB22 As System.Windows.Forms.Label
    Friend WithEvents lblB12 As System.Windows.Forms.Label
    Friend WithEvents lblB13 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents lblA312 As System.Windows.Forms.Label
    Friend WithEvents lblAA121 As System.Windows.Forms.Label
    Friend WithEvents lblA212 As System.Windows.Forms.Label
    Friend WithEvents lblA112 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting one of these WithEvents fields to Nothing detaches its Handles-clause handlers. It
    ''' neither removes the Label from the form's Controls collection nor disposes it, so the
    ''' control stays visible and keeps its text.
    ''' </summary>
    Friend WithEvents lblDZ0 As System.Windows.Forms.Label
    Friend WithEvents lblB35 As System.Windows.Forms.Label
    Friend WithEvents lblAA331 As System.Windows.Forms.Label
    Friend WithEvents lblB25 As System.Windows.Forms.Label
    Friend WithEvents lblAA231 As System.Windows.Forms.Label
    Friend WithEvents lblB34 As System.Windows.Forms.Label
    Friend WithEvents lblB24 As System.Windows.Forms.Label
    Friend WithEvents lblB14 As System.Windows.Forms.Label
    Friend WithEvents lblA322 As System.Windows.Forms.Label
    Friend WithEvents lblA222 As System.Windows.Forms.Label
    Friend WithEvents lblA122 As System.Windows.Forms.Label
    ''' <summary>
    ''' Many names here differ only in their digits, for example lblB15 against lblB25 or lblA113
    ''' against lblAA131. A mistyped digit in code that uses them usually still names an existing
    ''' label, so the compiler accepts it and the wrong control is read or written without any
    ''' error.
    ''' </summary>
    Friend WithEvents lblB15 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents lblA313 As System.Windows.Forms.Label
    Friend WithEvents lblAA131 As System.Windows.Forms.Label
    Friend WithEvents lblA213 As System.Windows.Forms.Label
    Friend WithEvents lblA113 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because WithEvents fields are compiled into properties, passing one of them ByRef to a
    ''' method works on a copy. The field is only written back when the call returns, and that
    ''' write-back reruns the handler rewiring.
    ''' </summary>
    Friend WithEvents lblDX1 As System.Windows.Forms.Label
    Friend WithEvents lblD1 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents lblY As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents lblD2 As System.Windows.Forms.Label
    Friend WithEvents lblDY1 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents lblZ As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents lblD3 As System.Windows.Forms.Label
    Friend WithEvents lblDZ1 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these declarations has no effect on the layout, tab order or stacking order of
    ''' the controls. Moving a declaration does not change what the window shows.
    ''' </summary>
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label19 to Label22 are separate fields from Label190 to Label210 despite the similar
    ''' numbering. A search or replace on a name prefix such as Label19 also matches Label190 and
    ''' Label191, so edits should use whole-word matching.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' btHelp is the only Button in this list, and WithEvents lets a method subscribe to it with
    ''' Handles btHelp.Click instead of AddHandler. A handler declared that way runs only while this
    ''' field refers to the button that is actually on the form.
    ''' </summary>
    Friend WithEvents btHelp As System.Windows.Forms.Button

End Class
