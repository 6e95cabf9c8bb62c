<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPeriodensystem
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets the base form run its own disposal even if releasing the
        ' component container throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing True), and only
            ' if the container field was ever assigned.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container releases every component that was registered in it.
                components.Dispose()
            End If
        Finally
            ' The base call runs last, so the form releases its own resources only after the
            ' container has been cleaned up.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared elsewhere with a Handles clause receive this control's
    ''' events, for example its Click.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents EditElementeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntdeckerDerElementeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' WithEvents is needed here too, so that handlers can be attached to this watcher's events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    ''' <summary>
    ''' The number suffixes on these generic labels do not match the text they show. In the setup
    ''' code, for example, Label66 displays "107" and Label70 displays "26". Find a label by its
    ''' Text and Location, not by its name.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two ToolStripMenuItem fields above are the kind of item this strip can host.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Each element button follows one pattern, seen in the setup code: its name ends in the atomic
    ''' number and its TabIndex is that number minus one. For example, bt21 has TabIndex 20 and
    ''' bt107 has TabIndex 106. Each button is a 50 by 50 cell, with its symbol right-aligned in the
    ''' middle.
    ''' </summary>
    Friend WithEvents bt90 As System.Windows.Forms.Button
    Friend WithEvents bt91 As System.Windows.Forms.Button
    Friend WithEvents bt92 As System.Windows.Forms.Button
    Friend WithEvents bt93 As System.Windows.Forms.Button
    Friend WithEvents bt94 As System.Windows.Forms.Button
    Friend WithEvents bt95 As System.Windows.Forms.Button
    ''' <summary>
    ''' Mass labels sit about 32 pixels below the top of their element button. Their Text is a fixed
    ''' string with a comma decimal separator, such as "44,96", and it is shown as written rather
    ''' than parsed.
    ''' </summary>
    Friend WithEvents lbl90b As System.Windows.Forms.Label
    Friend WithEvents lbl91b As System.Windows.Forms.Label
    Friend WithEvents lbl93b As System.Windows.Forms.Label
    Friend WithEvents lbl94b As System.Windows.Forms.Label
    Friend WithEvents lbl95b As System.Windows.Forms.Label
    ''' <summary>
    ''' Mass labels are aligned BottomRight in the setup code, so values of different widths line up
    ''' along the cell's right edge.
    ''' </summary>
    Friend WithEvents lbl112b As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        lbl21b.Location = New Point(168, 257)
        lbl21b.Name = "lbl21b"
        lbl21b.Size = New Size(34, 14)
        lbl21b.TabIndex = 72
        lbl21b.Text = "44,96"
        lbl21b.TextAlign = ContentAlignment.BottomRight
        ToolTip.SetToolTip(lbl21b, "Skandium")
        lblSc.AutoSize = True
        lblSc.BackColor = Color.PaleTurquoise
        lblSc.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lblSc.Location = New Point(168, 229)
        lblSc.Name = "lblSc"
        lblSc.Size = New Size(19, 14)
        lblSc.TabIndex = 71
        lblSc.Text = "21"
        ToolTip.SetToolTip(lblSc, "Skandium")
        bt21.BackColor = Color.PaleTurquoise
        bt21.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt21.Location = New Point(165, 225)
        bt21.Name = "bt21"
        bt21.Size = New Size(50, 50)
        bt21.TabIndex = 20
        bt21.Text = "Sc"
        bt21.TextAlign = ContentAlignment.MiddleRight
        ToolTip.SetToolTip(bt21, "Skandium")
        bt21.UseVisualStyleBackColor = False
        lbl57b.AutoSize = True
        lbl57b.BackColor = Color.PaleTurquoise
        lbl57b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl57b.Location = New Point(168, 357)
        lbl57b.Name = "lbl57b"
        lbl57b.Size = New Size(40, 14)
        lbl57b.TabIndex = 69
        lbl57b.Text = "22,989"
        lbl57b.TextAlign = ContentAlignment.BottomRight
        Label50.AutoSize = True
        Label50.BackColor = Color.PaleTurquoise
        Label50.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label50.Location = New Point(168, 328)
        Label50.Name = "Label50"
        Label50.Size = New Size(23, 14)
        Label50.TabIndex = 68
        Label50.Text = "57*"
        bt57.BackColor = Color.PaleTurquoise
        bt57.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt57.Location = New Point(165, 325)
        bt57.Name = "bt57"
        bt57.Size = New Size(50, 50)
        bt57.TabIndex = 56
        bt57.Text = "La"
        bt57.TextAlign = ContentAlignment.MiddleRight
        bt57.UseVisualStyleBackColor = False
        lbl39b.AutoSize = True
        lbl39b.BackColor = Color.PaleTurquoise
        lbl39b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl39b.Location = New Point(168, 307)
        lbl39b.Name = "lbl39b"
        lbl39b.Size = New Size(40, 14)
        lbl39b.TabIndex = 63
        lbl39b.Text = "22,989"
        lbl39b.TextAlign = ContentAlignment.BottomRight
        Label54.AutoSize = True
        Label54.BackColor = Color.PaleTurquoise
        Label54.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label54.Location = New Point(168, 278)
        Label54.Name = "Label54"
        Label54.Size = New Size(19, 14)
        Label54.TabIndex = 62
        Label54.Text = "39"
        bt39.BackColor = Color.PaleTurquoise
        bt39.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt39.Location = New Point(165, 275)
        bt39.Name = "bt39"
        bt39.Size = New Size(50, 50)
        bt39.TabIndex = 38
        bt39.Text = "Y"
        bt39.TextAlign = ContentAlignment.MiddleRight
        bt39.UseVisualStyleBackColor = False
        lbl107b.AutoSize = True
        lbl107b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl107b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl107b.Location = New Point(367, 408)
        lbl107b.Name = "lbl107b"
        lbl107b.Size = New Size(34, 14)
        lbl107b.TabIndex = 175
        lbl107b.Text = "1,008"
        lbl107b.TextAlign = ContentAlignment.BottomRight
        Label66.AutoSize = True
        Label66.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label66.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label66.Location = New Point(367, 378)
        Label66.Name = "Label66"
        Label66.Size = New Size(25, 14)
        Label66.TabIndex = 174
        Label66.Text = "107"
        bt107.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt107.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt107.Location = New Point(365, 375)
        bt107.Name = "bt107"
        bt107.Size = New Size(50, 50)
        bt107.TabIndex = 106
        bt107.Text = "Ns"
        bt107.TextAlign = ContentAlignment.MiddleRight
        bt107.UseVisualStyleBackColor = False
        lbl26b.AutoSize = True
        lbl26b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl26b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl26b.Location = New Point(419, 257)
        lbl26b.Name = "lbl26b"
        lbl26b.Size = New Size(34, 14)
        lbl26b.TabIndex = 168
        lbl26b.Text = "55,85"
        lbl26b.TextAlign = ContentAlignment.BottomRight
        Label70.AutoSize = True
        Label70.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label70.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label70.Location = New Point(419, 229)
        Label70.Name = "Label70"
        Label70.Size = New Size(19, 14)
        Label70.TabIndex = 167
        Label70.Text = "26"
        bt26.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt26.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt26.Location = New Point(415, 225)
        bt26.Name = "bt26"
        bt26.Size = New Size(50, 50)
        bt26.TabIndex = 25
        bt26.Text = "Fe"
        bt26.TextAlign = ContentAlignment.MiddleRight
        bt26.UseVisualStyleBackColor = False
        lbl76b.AutoSize = True
        lbl76b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl76b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl76b.Location = New Point(419, 357)
        lbl76b.Name = "lbl76b"
        lbl76b.Size = New Size(40, 14)
        lbl76b.TabIndex = 165
        lbl76b.Text = "22,989"
        lbl76b.TextAlign = ContentAlignment.BottomRight
        Label72.AutoSize = True
        Label72.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label72.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label72.Location = New Point(419, 328)
        Label72.Name = "Label72"
        Label72.Size = New Size(19, 14)
        Label72.TabIndex = 164
        Label72.Text = "76"
        bt76.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt76.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt76.Location = New Point(415, 325)
        bt76.Name = "bt76"
        bt76.Size = New Size(50, 50)
        bt76.TabIndex = 75
        bt76.Text = "Os"
        bt76.TextAlign = ContentAlignment.MiddleRight
        bt76.UseVisualStyleBackColor = False
        lbl108b.AutoSize = True
        lbl108b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl108b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl108b.Location = New Point(419, 407)
        lbl108b.Name = "lbl108b"
        lbl108b.Size = New Size(40, 14)
        lbl108b.TabIndex = 162
        lbl108b.Text = "22,989"
        lbl108b.TextAlign = ContentAlignment.BottomRight
        Label74.AutoSize = True
        Label74.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label74.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label74.Location = New Point(419, 378)
        Label74.Name = "Label74"
        Label74.Size = New Size(25, 14)
        Label74.TabIndex = 161
        Label74.Text = "108"
        bt108.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt108.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt108.Location = New Point(415, 375)
        bt108.Name = "bt108"
        bt108.Size = New Size(50, 50)
        bt108.TabIndex = 107
        bt108.Text = "Hs"
        bt108.TextAlign = ContentAlignment.MiddleRight
        bt108.UseVisualStyleBackColor = False
        lbl44b.AutoSize = True
        lbl44b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl44b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl44b.Location = New Point(419, 307)
        lbl44b.Name = "lbl44b"
        lbl44b.Size = New Size(40, 14)
        lbl44b.TabIndex = 159
        lbl44b.Text = "22,989"
        lbl44b.TextAlign = ContentAlignment.BottomRight
        Label76.AutoSize = True
        Label76.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label76.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label76.Location = New Point(419, 278)
        Label76.Name = "Label76"
        Label76.Size = New Size(19, 14)
        Label76.TabIndex = 158
        Label76.Text = "44"
        bt44.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt44.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt44.Location = New Point(415, 275)
        bt44.Name = "bt44"
        bt44.Size = New Size(50, 50)
        bt44.TabIndex = 43
        bt44.Tag = "Ru"
        bt44.Text = "Ru"
        bt44.TextAlign = ContentAlignment.MiddleRight
        ToolTip.SetToolTip(bt44, "Ruthenium")
        bt44.UseVisualStyleBackColor = False
        lbl25b.AutoSize = True
        lbl25b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl25b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl25b.Location = New Point(367, 257)
        lbl25b.Name = "lbl25b"
        lbl25b.Size = New Size(34, 14)
        lbl25b.TabIndex = 156
        lbl25b.Text = "54,94"
        lbl25b.TextAlign = ContentAlignment.BottomRight
        Label78.AutoSize = True
        Label78.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label78.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label78.Location = New Point(367, 229)
        Label78.Name = "Label78"
        Label78.Size = New Size(19, 14)
        Label78.TabIndex = 155
        Label78.Text = "25"
        bt25.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt25.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt25.Location = New Point(365, 225)
        bt25.Name = "bt25"
        bt25.Size = New Size(50, 50)
        bt25.TabIndex = 24
        bt25.Text = "Mn"
        bt25.TextAlign = ContentAlignment.MiddleRight
        bt25.UseVisualStyleBackColor = False
        lbl75b.AutoSize = True
        lbl75b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl75b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl75b.Location = New Point(367, 357)
        lbl75b.Name = "lbl75b"
        lbl75b.Size = New Size(40, 14)
        lbl75b.TabIndex = 153
        lbl75b.Text = "22,989"
        lbl75b.TextAlign = ContentAlignment.BottomRight
        Label80.AutoSize = True
        Label80.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label80.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label80.Location = New Point(367, 328)
        Label80.Name = "Label80"
        Label80.Size = New Size(19, 14)
        Label80.TabIndex = 152
        Label80.Text = "75"
        bt75.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt75.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt75.Location = New Point(365, 325)
        bt75.Name = "bt75"
        bt75.Size = New Size(50, 50)
        bt75.TabIndex = 74
        bt75.Text = "Re"
        bt75.TextAlign = ContentAlignment.MiddleRight
        bt75.UseVisualStyleBackColor = False
        lbl43b.AutoSize = True
        lbl43b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl43b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl43b.Location = New Point(367, 307)
        lbl43b.Name = "lbl43b"
        lbl43b.Size = New Size(40, 14)
        lbl43b.TabIndex = 147
        lbl43b.Text = "22,989"
        lbl43b.TextAlign = ContentAlignment.BottomRight
        Label84.AutoSize = True
        Label84.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label84.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label84.Location = New Point(367, 278)
        Label84.Name = "Label84"
        Label84.Size = New Size(19, 14)
        Label84.TabIndex = 146
        Label84.Text = "43"
        bt43.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt43.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt43.Location = New Point(365, 275)
        bt43.Name = "bt43"
        bt43.Size = New Size(50, 50)
        bt43.TabIndex = 42
        bt43.Tag = "Tc"
        bt43.Text = "Tc"
        bt43.TextAlign = ContentAlignment.MiddleRight
        bt43.UseVisualStyleBackColor = False
        lbl105b.AutoSize = True
        lbl105b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl105b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl105b.Location = New Point(267, 407)
        lbl105b.Name = "lbl105b"
        lbl105b.Size = New Size(34, 14)
        lbl105b.TabIndex = 135
        lbl105b.Text = "1,008"
        lbl105b.TextAlign = ContentAlignment.BottomRight
        Label92.AutoSize = True
        Label92.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label92.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label92.Location = New Point(268, 378)
        Label92.Name = "Label92"
        Label92.Size = New Size(25, 14)
        Label92.TabIndex = 134
        Label92.Text = "105"
        bt105.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt105.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt105.Location = New Point(265, 375)
        bt105.Name = "bt105"
        bt105.Size = New Size(50, 50)
        bt105.TabIndex = 104
        bt105.Text = "Ha"
        bt105.TextAlign = ContentAlignment.MiddleRight
        bt105.UseVisualStyleBackColor = False
        lbl24b.AutoSize = True
        lbl24b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl24b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl24b.Location = New Point(317, 257)
        lbl24b.Name = "lbl24b"
        lbl24b.Size = New Size(40, 14)
        lbl24b.TabIndex = 126
        lbl24b.Text = "51,996"
        lbl24b.TextAlign = ContentAlignment.BottomRight
        Label98.AutoSize = True
        Label98.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label98.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label98.Location = New Point(317, 229)
        Label98.Name = "Label98"
        Label98.Size = New Size(19, 14)
        Label98.TabIndex = 125
        Label98.Text = "24"
        bt24.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt24.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt24.Location = New Point(315, 225)
        bt24.Name = "bt24"
        bt24.Size = New Size(50, 50)
        bt24.TabIndex = 23
        bt24.Text = "Cr"
        bt24.TextAlign = ContentAlignment.MiddleRight
        bt24.UseVisualStyleBackColor = False
        lbl74b.AutoSize = True
        lbl74b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl74b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl74b.Location = New Point(317, 357)
        lbl74b.Name = "lbl74b"
        lbl74b.Size = New Size(40, 14)
        lbl74b.TabIndex = 123
        lbl74b.Text = "22,989"
        lbl74b.TextAlign = ContentAlignment.BottomRight
        Label100.AutoSize = True
        Label100.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label100.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label100.Location = New Point(317, 328)
        Label100.Name = "Label100"
        Label100.Size = New Size(19, 14)
        Label100.TabIndex = 122
        Label100.Text = "74"
        bt74.AccessibleName = "bt74"
        bt74.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt74.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt74.Location = New Point(315, 325)
        bt74.Name = "bt74"
        bt74.Size = New Size(50, 50)
        bt74.TabIndex = 73
        bt74.Text = "W"
        bt74.TextAlign = ContentAlignment.MiddleRight
        bt74.UseVisualStyleBackColor = False
        lbl106b.AutoSize = True
        lbl106b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl106b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl106b.Location = New Point(317, 408)
        lbl106b.Name = "lbl106b"
        lbl106b.Size = New Size(40, 14)
        lbl106b.TabIndex = 120
        lbl106b.Text = "22,989"
        lbl106b.TextAlign = ContentAlignment.BottomRight
        Label102.AutoSize = True
        Label102.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label102.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label102.Location = New Point(317, 378)
        Label102.Name = "Label102"
        Label102.Size = New Size(25, 14)
        Label102.TabIndex = 119
        Label102.Text = "106"
        bt106.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt106.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt106.Location = New Point(315, 375)
        bt106.Name = "bt106"
        bt106.Size = New Size(50, 50)
        bt106.TabIndex = 105
        bt106.Text = "Sg"
        bt106.TextAlign = ContentAlignment.MiddleRight
        bt106.UseVisualStyleBackColor = False
        lbl42b.AutoSize = True
        lbl42b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl42b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl42b.Location = New Point(317, 307)
        lbl42b.Name = "lbl42b"
        lbl42b.Size = New Size(40, 14)
        lbl42b.TabIndex = 117
        lbl42b.Text = "22,989"
        lbl42b.TextAlign = ContentAlignment.BottomRight
        Label104.AutoSize = True
        Label104.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label104.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label104.Location = New Point(317, 278)
        Label104.Name = "Label104"
        Label104.Size = New Size(19, 14)
        Label104.TabIndex = 116
        Label104.Text = "42"
        bt42.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt42.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt42.Location = New Point(315, 275)
        bt42.Name = "bt42"
        bt42.Size = New Size(50, 50)
        bt42.TabIndex = 41
        bt42.Text = "Mo"
        bt42.TextAlign = ContentAlignment.MiddleRight
        bt42.UseVisualStyleBackColor = False
        lbl23b.AutoSize = True
        lbl23b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl23b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl23b.Location = New Point(267, 257)
        lbl23b.Name = "lbl23b"
        lbl23b.Size = New Size(34, 14)
        lbl23b.TabIndex = 114
        lbl23b.Text = "50,94"
        lbl23b.TextAlign = ContentAlignment.BottomRight
        Label106.AutoSize = True
        Label106.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label106.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label106.Location = New Point(267, 229)
        Label106.Name = "Label106"
        Label106.Size = New Size(19, 14)
        Label106.TabIndex = 113
        Label106.Text = "23"
        bt23.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt23.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt23.Location = New Point(265, 225)
        bt23.Name = "bt23"
        bt23.Size = New Size(50, 50)
        bt23.TabIndex = 22
        bt23.Text = "V"
        bt23.TextAlign = ContentAlignment.MiddleRight
        bt23.UseVisualStyleBackColor = False
        lbl73b.AutoSize = True
        lbl73b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl73b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl73b.Location = New Point(267, 357)
        lbl73b.Name = "lbl73b"
        lbl73b.Size = New Size(40, 14)
        lbl73b.TabIndex = 111
        lbl73b.Text = "180,95"
        lbl73b.TextAlign = ContentAlignment.BottomRight
        Label108.AutoSize = True
        Label108.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label108.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label108.Location = New Point(267, 328)
        Label108.Name = "Label108"
        Label108.Size = New Size(19, 14)
        Label108.TabIndex = 110
        Label108.Text = "73"
        bt73.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt73.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt73.Location = New Point(265, 325)
        bt73.Name = "bt73"
        bt73.Size = New Size(50, 50)
        bt73.TabIndex = 72
        bt73.Text = "Ta"
        bt73.TextAlign = ContentAlignment.MiddleRight
        bt73.UseVisualStyleBackColor = False
        lbl41b.AutoSize = True
        lbl41b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl41b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl41b.Location = New Point(267, 307)
        lbl41b.Name = "lbl41b"
        lbl41b.Size = New Size(34, 14)
        lbl41b.TabIndex = 105
        lbl41b.Text = "92,91"
        lbl41b.TextAlign = ContentAlignment.BottomRight
        Label112.AutoSize = True
        Label112.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label112.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label112.Location = New Point(267, 278)
        Label112.Name = "Label112"
        Label112.Size = New Size(19, 14)
        Label112.TabIndex = 104
        Label112.Text = "41"
        bt41.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt41.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt41.Location = New Point(265, 275)
        bt41.Name = "bt41"
        bt41.Size = New Size(50, 50)
        bt41.TabIndex = 40
        bt41.Text = "Nb"
        bt41.TextAlign = ContentAlignment.MiddleRight
        bt41.UseVisualStyleBackColor = False
        lbl50b.AutoSize = True
        lbl50b.BackColor = System.Drawing.Color.Yellow
        lbl50b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl50b.Location = New Point(720, 307)
        lbl50b.Name = "lbl50b"
        lbl50b.Size = New Size(40, 14)
        lbl50b.TabIndex = 213
        lbl50b.Text = "22,989"
        lbl50b.TextAlign = ContentAlignment.BottomRight
        Label82.AutoSize = True
        Label82.BackColor = Color.Yellow
        Label82.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label82.Location = New Point(720, 278)
        Label82.Name = "Label82"
        Label82.Size = New Size(19, 14)
        Label82.TabIndex = 212
        Label82.Text = "50"
        bt50.BackColor = Color.Yellow
        bt50.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt50.Location = New Point(715, 275)
        bt50.Name = "bt50"
        bt50.Size = New Size(50, 50)
        bt50.TabIndex = 49
        bt50.Text = "Sn"
        bt50.TextAlign = ContentAlignment.MiddleRight
        bt50.UseVisualStyleBackColor = False
        lbl49b.AutoSize = True
        lbl49b.BackColor = Color.Yellow
        lbl49b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl49b.Location = New Point(670, 307)
        lbl49b.Name = "lbl49b"
        lbl49b.Size = New Size(40, 14)
        lbl49b.TabIndex = 210
        lbl49b.Text = "22,989"
        lbl49b.TextAlign = ContentAlignment.BottomRight
        Label86.AutoSize = True
        Label86.BackColor = Color.Yellow
        Label86.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label86.Location = New Point(670, 278)
        Label86.Name = "Label86"
        Label86.Size = New Size(19, 14)
        Label86.TabIndex = 209
        Label86.Text = "49"
        bt49.BackColor = Color.Yellow
        bt49.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt49.Location = New Point(665, 275)
        bt49.Name = "bt49"
        bt49.Size = New Size(50, 50)
        bt49.TabIndex = 48
        bt49.Text = "In"
        bt49.TextAlign = ContentAlignment.MiddleRight
        bt49.UseVisualStyleBackColor = False
        lbl32b.AutoSize = True
        lbl32b.BackColor = Color.Yellow
        lbl32b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl32b.Location = New Point(720, 257)
        lbl32b.Name = "lbl32b"
        lbl32b.Size = New Size(34, 14)
        lbl32b.TabIndex = 207
        lbl32b.Text = "72,59"
        lbl32b.TextAlign = ContentAlignment.BottomRight
        Label88.AutoSize = True
        Label88.BackColor = Color.Yellow
        Label88.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label88.Location = New Point(720, 229)
        Label88.Name = "Label88"
        Label88.Size = New Size(19, 14)
        Label88.TabIndex = 206
        Label88.Text = "32"
        bt32.BackColor = Color.Yellow
        bt32.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt32.Location = New Point(715, 225)
        bt32.Name = "bt32"
        bt32.Size = New Size(50, 50)
        bt32.TabIndex = 31
        bt32.Text = "Ge"
        bt32.TextAlign = ContentAlignment.MiddleRight
        bt32.UseVisualStyleBackColor = False
        lbl31b.AutoSize = True
        lbl31b.BackColor = Color.Yellow
        lbl31b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl31b.Location = New Point(670, 257)
        lbl31b.Name = "lbl31b"
        lbl31b.Size = New Size(34, 14)
        lbl31b.TabIndex = 204
        lbl31b.Text = "69,72"
        lbl31b.TextAlign = ContentAlignment.BottomRight
        Label90.AutoSize = True
        Label90.BackColor = Color.Yellow
        Label90.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label90.Location = New Point(670, 229)
        Label90.Name = "Label90"
        Label90.Size = New Size(19, 14)
        Label90.TabIndex = 203
        Label90.Text = "31"
        bt31.BackColor = Color.Yellow
        bt31.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt31.Location = New Point(665, 225)
        bt31.Name = "bt31"
        bt31.Size = New Size(50, 50)
        bt31.TabIndex = 30
        bt31.Text = "Ga"
        bt31.TextAlign = ContentAlignment.MiddleRight
        bt31.UseVisualStyleBackColor = False
        lbl48b.AutoSize = True
        lbl48b.BackColor = Color.PaleTurquoise
        lbl48b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl48b.Location = New Point(619, 307)
        lbl48b.Name = "lbl48b"
        lbl48b.Size = New Size(40, 14)
        lbl48b.TabIndex = 201
        lbl48b.Text = "22,989"
        lbl48b.TextAlign = ContentAlignment.BottomRight
        Label110.AutoSize = True
        Label110.BackColor = Color.PaleTurquoise
        Label110.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label110.Location = New Point(619, 278)
        Label110.Name = "Label110"
        Label110.Size = New Size(19, 14)
        Label110.TabIndex = 200
        Label110.Text = "48"
        bt48.BackColor = Color.PaleTurquoise
        bt48.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt48.Location = New Point(615, 275)
        bt48.Name = "bt48"
        bt48.Size = New Size(50, 50)
        bt48.TabIndex = 47
        bt48.Text = "Cd"
        bt48.TextAlign = ContentAlignment.MiddleRight
        bt48.UseVisualStyleBackColor = False
        lbl47b.AutoSize = True
        lbl47b.BackColor = Color.PaleTurquoise
        lbl47b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl47b.Location = New Point(569, 307)
        lbl47b.Name = "lbl47b"
        lbl47b.Size = New Size(40, 14)
        lbl47b.TabIndex = 198
        lbl47b.Text = "22,989"
        lbl47b.TextAlign = ContentAlignment.BottomRight
        Label114.AutoSize = True
        Label114.BackColor = Color.PaleTurquoise
        Label114.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label114.Location = New Point(569, 278)
        Label114.Name = "Label114"
        Label114.Size = New Size(19, 14)
        Label114.TabIndex = 197
        Label114.Text = "47"
        bt47.BackColor = Color.PaleTurquoise
        bt47.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt47.Location = New Point(565, 275)
        bt47.Name = "bt47"
        bt47.Size = New Size(50, 50)
        bt47.TabIndex = 46
        bt47.Text = "Ag"
        bt47.TextAlign = ContentAlignment.MiddleRight
        ToolTip.SetToolTip(bt47, "Silber")
        bt47.UseVisualStyleBackColor = False
        lbl30b.AutoSize = True
        lbl30b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl30b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl30b.Location = New Point(619, 257)
        lbl30b.Name = "lbl30b"
        lbl30b.Size = New Size(34, 14)
        lbl30b.TabIndex = 195
        lbl30b.Text = "65,37"
        lbl30b.TextAlign = ContentAlignment.BottomRight
        Label116.AutoSize = True
        Label116.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label116.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label116.Location = New Point(619, 229)
        Label116.Name = "Label116"
        Label116.Size = New Size(19, 14)
        Label116.TabIndex = 194
        Label116.Text = "30"
        bt30.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt30.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt30.Location = New Point(615, 225)
        bt30.Name = "bt30"
        bt30.Size = New Size(50, 50)
        bt30.TabIndex = 29
        bt30.Text = "Zn"
        bt30.TextAlign = ContentAlignment.MiddleRight
        bt30.UseVisualStyleBackColor = False
        lbl29b.AutoSize = True
        lbl29b.BackColor = Color.PaleTurquoise
        lbl29b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl29b.Location = New Point(569, 257)
        lbl29b.Name = "lbl29b"
        lbl29b.Size = New Size(34, 14)
        lbl29b.TabIndex = 192
        lbl29b.Text = "63,54"
        lbl29b.TextAlign = ContentAlignment.BottomRight
        Label118.AutoSize = True
        Label118.BackColor = Color.PaleTurquoise
        Label118.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label118.Location = New Point(569, 229)
        Label118.Name = "Label118"
        Label118.Size = New Size(19, 14)
        Label118.TabIndex = 191
        Label118.Text = "29"
        bt29.BackColor = Color.PaleTurquoise
        bt29.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt29.Location = New Point(565, 225)
        bt29.Name = "bt29"
        bt29.Size = New Size(50, 50)
        bt29.TabIndex = 28
        bt29.Text = "Cu"
        bt29.TextAlign = ContentAlignment.MiddleRight
        bt29.UseVisualStyleBackColor = False
        lbl46b.AutoSize = True
        lbl46b.BackColor = Color.PaleTurquoise
        lbl46b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl46b.Location = New Point(518, 307)
        lbl46b.Name = "lbl46b"
        lbl46b.Size = New Size(40, 14)
        lbl46b.TabIndex = 189
        lbl46b.Text = "22,989"
        lbl46b.TextAlign = ContentAlignment.BottomRight
        Label52.AutoSize = True
        Label52.BackColor = Color.PaleTurquoise
        Label52.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label52.Location = New Point(518, 278)
        Label52.Name = "Label52"
        Label52.Size = New Size(19, 14)
        Label52.TabIndex = 188
        Label52.Text = "46"
        bt46.BackColor = Color.PaleTurquoise
        bt46.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt46.Location = New Point(515, 275)
        bt46.Name = "bt46"
        bt46.Size = New Size(50, 50)
        bt46.TabIndex = 45
        bt46.Text = "Pd"
        bt46.TextAlign = ContentAlignment.MiddleRight
        ToolTip.SetToolTip(bt46, "Palladium")
        bt46.UseVisualStyleBackColor = False
        lbl45b.AutoSize = True
        lbl45b.BackColor = Color.PaleTurquoise
        lbl45b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl45b.Location = New Point(468, 307)
        lbl45b.Name = "lbl45b"
        lbl45b.Size = New Size(40, 14)
        lbl45b.TabIndex = 186
        lbl45b.Text = "22,989"
        lbl45b.TextAlign = ContentAlignment.BottomRight
        Label56.AutoSize = True
        Label56.BackColor = Color.PaleTurquoise
        Label56.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label56.Location = New Point(468, 278)
        Label56.Name = "Label56"
        Label56.Size = New Size(19, 14)
        Label56.TabIndex = 185
        Label56.Text = "45"
        bt45.BackColor = Color.PaleTurquoise
        bt45.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt45.Location = New Point(465, 275)
        bt45.Name = "bt45"
        bt45.Size = New Size(50, 50)
        bt45.TabIndex = 44
        bt45.Text = "Rh"
        bt45.TextAlign = ContentAlignment.MiddleRight
        ToolTip.SetToolTip(bt45, "Rhodium")
        bt45.UseVisualStyleBackColor = False
        lbl28b.AutoSize = True
        lbl28b.BackColor = Color.PaleTurquoise
        lbl28b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl28b.Location = New Point(518, 257)
        lbl28b.Name = "lbl28b"
        lbl28b.Size = New Size(34, 14)
        lbl28b.TabIndex = 183
        lbl28b.Text = "58,71"
        lbl28b.TextAlign = ContentAlignment.BottomRight
        Label58.AutoSize = True
        Label58.BackColor = Color.PaleTurquoise
        Label58.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label58.Location = New Point(518, 229)
        Label58.Name = "Label58"
        Label58.Size = New Size(19, 14)
        Label58.TabIndex = 182
        Label58.Text = "28"
        bt28.BackColor = Color.PaleTurquoise
        bt28.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt28.Location = New Point(515, 225)
        bt28.Name = "bt28"
        bt28.Size = New Size(50, 50)
        bt28.TabIndex = 27
        bt28.Text = "Ni"
        bt28.TextAlign = ContentAlignment.MiddleRight
        bt28.UseVisualStyleBackColor = False
        lbl27b.AutoSize = True
        lbl27b.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl27b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl27b.Location = New Point(468, 257)
        lbl27b.Name = "lbl27b"
        lbl27b.Size = New Size(34, 14)
        lbl27b.TabIndex = 180
        lbl27b.Text = "58,93"
        lbl27b.TextAlign = ContentAlignment.BottomRight
        Label60.AutoSize = True
        Label60.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label60.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label60.Location = New Point(468, 229)
        Label60.Name = "Label60"
        Label60.Size = New Size(19, 14)
        Label60.TabIndex = 179
        Label60.Text = "27"
        bt27.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        bt27.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt27.Location = New Point(465, 225)
        bt27.Name = "bt27"
        bt27.Size = New Size(50, 50)
        bt27.TabIndex = 26
        bt27.Text = "Co"
        bt27.TextAlign = ContentAlignment.MiddleRight
        bt27.UseVisualStyleBackColor = False
        lbl82b.AutoSize = True
        lbl82b.BackColor = Color.Yellow
        lbl82b.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lbl82b.Location = New Point(720, 357)
        lbl82b.Name = "lbl82b"
        lbl82b.Size = New Size(34, 14)
        lbl82b.TabIndex = 266
        lbl82b.Text = "1,008"
        lbl82b.TextAlign = ContentAlignment.BottomRight
        Label120.AutoSize = True
        Label120.BackColor = Color.Yellow
        Label120.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label120.Location = New Point(720, 328)
        Label120.Name = "Label120"
        Label120.Size = New Size(19, 14)
        Label120.TabIndex = 265
        Label120.Text = "82"
        bt82.BackColor = Color.Yellow
        bt82.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        bt82.Location = New Point(715, 325)
        bt82.Name = "bt82"
        bt82.Size = New Size(50, 50)
        bt82.TabIndex = 81
        bt82.Text = "Pb"
        bt82.TextAlign = ContentAlignment.MiddleRight
    End Sub

End Class
