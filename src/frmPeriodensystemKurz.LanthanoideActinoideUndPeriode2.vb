' Declares the buttons and labels of a Windows Forms form as Friend WithEvents fields in one part
' of a partial class. Because the fields are WithEvents, any method in the class whose Handles
' clause names one of them is hooked up automatically, and assigning a different control to a
' field moves those handlers to the new control. Friend makes the controls reachable from other
' code in the same assembly. Nothing here creates the controls, so each field stays Nothing until
' another part of the class assigns it.
Partial Public Class frmPeriodensystemKurz
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls mostly come in threes that share a number: a label ending in b, a second label, and
    ''' a button prefixed bt. The declaration order does not follow these numbers, as in 92, 94, 95,
    ''' 91, 93, 90 below. Code should therefore reach a control through its field name, not its
    ''' position in this list.
    ''' </summary>
    Friend WithEvents bt92 As System.Windows.Forms.Button
    Friend WithEvents lbl94b As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents bt94 As System.Windows.Forms.Button
    Friend WithEvents lbl95b As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents bt95 As System.Windows.Forms.Button
    Friend WithEvents lbl91b As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents bt91 As System.Windows.Forms.Button
    Friend WithEvents lbl93b As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents bt93 As System.Windows.Forms.Button
    Friend WithEvents lbl90b As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents bt90 As System.Windows.Forms.Button
    Friend WithEvents lbl71b As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents bt71 As System.Windows.Forms.Button
    Friend WithEvents lbl70b As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents bt70 As System.Windows.Forms.Button
    Friend WithEvents lbl66b As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents bt66 As System.Windows.Forms.Button
    Friend WithEvents lbl68b As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents bt68 As System.Windows.Forms.Button
    Friend WithEvents lbl69b As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents bt69 As System.Windows.Forms.Button
    Friend WithEvents lbl67b As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents bt67 As System.Windows.Forms.Button
    Friend WithEvents lbl14b As System.Windows.Forms.Label
    Friend WithEvents lbl14a As System.Windows.Forms.Label
    Friend WithEvents bt14 As System.Windows.Forms.Button
    Friend WithEvents lbl13b As System.Windows.Forms.Label
    Friend WithEvents lbl13a As System.Windows.Forms.Label
    Friend WithEvents bt13 As System.Windows.Forms.Button
    Friend WithEvents lbl6b As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike lbl5a or lbl7a, the middle label of the 6 group has no a suffix. Any code that builds
    ''' control names from a number plus a suffix has to handle this case.
    ''' </summary>
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents bt6 As System.Windows.Forms.Button
    Friend WithEvents lbl5b As System.Windows.Forms.Label
    Friend WithEvents lbl5a As System.Windows.Forms.Label
    Friend WithEvents bt5 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label225 and lbl15a stand without a b label or a button beside them in this list.
    ''' </summary>
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents lbl15a As System.Windows.Forms.Label
    Friend WithEvents lbl8b As System.Windows.Forms.Label
    Friend WithEvents lbl8a As System.Windows.Forms.Label
    Friend WithEvents bt8 As System.Windows.Forms.Button
    Friend WithEvents lbl2b As System.Windows.Forms.Label
    Friend WithEvents lbl2a As System.Windows.Forms.Label
    Friend WithEvents bt2 As System.Windows.Forms.Button
    Friend WithEvents lbl10b As System.Windows.Forms.Label
    Friend WithEvents lbl10a As System.Windows.Forms.Label
    Friend WithEvents bt10 As System.Windows.Forms.Button
    Friend WithEvents lbl7b As System.Windows.Forms.Label
    Friend WithEvents lbl7a As System.Windows.Forms.Label
    Friend WithEvents bt7 As System.Windows.Forms.Button
    Friend WithEvents lbl65b As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents bt65 As System.Windows.Forms.Button
    Friend WithEvents lbl9b As System.Windows.Forms.Label
    Friend WithEvents lbl9a As System.Windows.Forms.Label
    Friend WithEvents bt9 As System.Windows.Forms.Button
    ''' <summary>
    ''' The 18 group declares both labels here but no bt18 button.
    ''' </summary>
    Friend WithEvents lbl18b As System.Windows.Forms.Label
    Friend WithEvents lbl18a As System.Windows.Forms.Label
End Class
