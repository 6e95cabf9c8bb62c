<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPeriodensystemKurz
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Wrapping the cleanup in Try/Finally means the base Form's Dispose still runs and
        ' releases the window handle and child controls even if disposing the component container
        ' throws.
        Try
            ' Only a call with disposing True, the explicit Dispose path, touches the managed
            ' container; on the finalizer path disposing is False and other managed objects may
            ' already be gone. The Nothing check covers a form whose designer code never created
            ' the container.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container releases every component registered in it, so such
                ' components need no separate disposal here.
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag on lets the base class choose its own managed or
            ' unmanaged cleanup path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class attach to the button's events with
    ''' a Handles clause. Friend access lets other code in the same assembly reach the control
    ''' directly.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' The numbering runs from Button1 to Button97 but skips Button2, so code that builds control
    ''' names from a counter would find no control for that number.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    ''' <summary>
    ''' Because it is declared WithEvents, its Changed, Created, Deleted and Renamed events can be
    ''' bound with Handles. Unless its SynchronizingObject is set to this form, those events arrive
    ''' on a thread-pool thread, and handlers must marshal back before touching any control.
    ''' </summary>
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    ''' <summary>
    ''' The LabelN numbers are sparse (Label3 through Label290 with many gaps). In
    ''' InitializeComponentPart4, LabelN names carry no fixed link to the value they show; for
    ''' example, Label204 displays "54" and Label237 displays "70".
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    ''' <summary>
    ''' The field shares its name with the ToolTip type, so an unqualified ToolTip inside this class
    ''' refers to this instance. Code that needs the type must write System.Windows.Forms.ToolTip in
    ''' full, as the declaration does.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' In InitializeComponentPart4, each btN button is a 55 by 40 cell with a 12-point bold Arial
    ''' symbol aligned TopRight, and UseVisualStyleBackColor set False so its BackColor actually
    ''' shows. For example, bt70 sits at (945, 534) with text "Yb". The three-digit buttons there,
    ''' bt117 and bt118, instead use 9-point text, a height of 45 and MiddleRight alignment.
    ''' </summary>
    Friend WithEvents bt96 As System.Windows.Forms.Button
    Friend WithEvents bt97 As System.Windows.Forms.Button
    Friend WithEvents bt98 As System.Windows.Forms.Button
    Friend WithEvents bt99 As System.Windows.Forms.Button
    Friend WithEvents bt100 As System.Windows.Forms.Button
    Friend WithEvents bt101 As System.Windows.Forms.Button
    Friend WithEvents bt102 As System.Windows.Forms.Button
    Friend WithEvents bt103 As System.Windows.Forms.Button
    ''' <summary>
    ''' In InitializeComponentPart4, each lblNb label sits about 22 px below its button's top edge
    ''' and shows its value as a literal string with a comma decimal, such as "12,01" for lbl6b. The
    ''' text is never parsed, so the current culture does not affect it. The number label sits 4 px
    ''' below the button top. For example, bt70 is at y 534, Label237 ("70") is at 538 and lbl70b
    ''' ("1,008") is at 556.
    ''' </summary>
    Friend WithEvents lbl92b As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblNb labels set AutoSize True, so the sizes written in InitializeComponentPart4 (34 or
    ''' 40 wide, 14 high) are recomputed from the text and font at layout time. A longer value
    ''' string widens the label leftward only if its anchor and alignment allow it, so a changed
    ''' value may overlap its neighbour.
    ''' </summary>
    Friend WithEvents lbl96b As System.Windows.Forms.Label
    Friend WithEvents lbl97b As System.Windows.Forms.Label
    Friend WithEvents lbl98b As System.Windows.Forms.Label
    Friend WithEvents lbl99b As System.Windows.Forms.Label
    Friend WithEvents lbl100b As System.Windows.Forms.Label
    Friend WithEvents lbl101b As System.Windows.Forms.Label
    Friend WithEvents lbl102b As System.Windows.Forms.Label
    Friend WithEvents lbl103b As System.Windows.Forms.Label
    ''' <summary>
    ''' The buttons and labels in InitializeComponentPart4 share each cell's BackColor:
    ''' PaleTurquoise, Silver, Red or Yellow. Changing one control's colour without its partners
    ''' breaks the uniform look of that cell.
    ''' </summary>
    Friend WithEvents lbl112b As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents so a Click handler elsewhere in this partial class can bind to it with a
    ''' Handles clause.
    ''' </summary>
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.bt71.Size = New System.Drawing.Size(55, 40)
        Me.bt71.TabIndex = 70
        Me.bt71.Text = "Lu"
        Me.bt71.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt71.UseVisualStyleBackColor = False
        '
        'lbl70b
        '
        Me.lbl70b.AutoSize = True
        Me.lbl70b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl70b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl70b.Location = New System.Drawing.Point(950, 556)
        Me.lbl70b.Name = "lbl70b"
        Me.lbl70b.Size = New System.Drawing.Size(34, 14)
        Me.lbl70b.TabIndex = 1318
        Me.lbl70b.Text = "1,008"
        Me.lbl70b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label237.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(949, 538)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(19, 14)
        Me.Label237.TabIndex = 1317
        Me.Label237.Text = "70"
        '
        'bt70
        '
        Me.bt70.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt70.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt70.Location = New System.Drawing.Point(945, 534)
        Me.bt70.Name = "bt70"
        Me.bt70.Size = New System.Drawing.Size(55, 40)
        Me.bt70.TabIndex = 69
        Me.bt70.Text = "Yb"
        Me.bt70.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt70.UseVisualStyleBackColor = False
        '
        'lbl66b
        '
        Me.lbl66b.AutoSize = True
        Me.lbl66b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl66b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl66b.Location = New System.Drawing.Point(729, 556)
        Me.lbl66b.Name = "lbl66b"
        Me.lbl66b.Size = New System.Drawing.Size(40, 14)
        Me.lbl66b.TabIndex = 1315
        Me.lbl66b.Text = "22,989"
        Me.lbl66b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label239.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(729, 538)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(19, 14)
        Me.Label239.TabIndex = 1314
        Me.Label239.Text = "66"
        '
        'bt66
        '
        Me.bt66.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt66.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt66.Location = New System.Drawing.Point(725, 534)
        Me.bt66.Name = "bt66"
        Me.bt66.Size = New System.Drawing.Size(55, 40)
        Me.bt66.TabIndex = 65
        Me.bt66.Text = "Dy"
        Me.bt66.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt66.UseVisualStyleBackColor = False
        '
        'lbl68b
        '
        Me.lbl68b.AutoSize = True
        Me.lbl68b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl68b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl68b.Location = New System.Drawing.Point(839, 556)
        Me.lbl68b.Name = "lbl68b"
        Me.lbl68b.Size = New System.Drawing.Size(40, 14)
        Me.lbl68b.TabIndex = 1312
        Me.lbl68b.Text = "22,989"
        Me.lbl68b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label241.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(839, 538)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(19, 14)
        Me.Label241.TabIndex = 1311
        Me.Label241.Text = "68"
        '
        'bt68
        '
        Me.bt68.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt68.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt68.Location = New System.Drawing.Point(835, 534)
        Me.bt68.Name = "bt68"
        Me.bt68.Size = New System.Drawing.Size(55, 40)
        Me.bt68.TabIndex = 67
        Me.bt68.Text = "Er"
        Me.bt68.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt68.UseVisualStyleBackColor = False
        '
        'lbl69b
        '
        Me.lbl69b.AutoSize = True
        Me.lbl69b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl69b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl69b.Location = New System.Drawing.Point(895, 556)
        Me.lbl69b.Name = "lbl69b"
        Me.lbl69b.Size = New System.Drawing.Size(34, 14)
        Me.lbl69b.TabIndex = 1309
        Me.lbl69b.Text = "1,008"
        Me.lbl69b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label243.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(894, 538)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(19, 14)
        Me.Label243.TabIndex = 1308
        Me.Label243.Text = "69"
        '
        'bt69
        '
        Me.bt69.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt69.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt69.Location = New System.Drawing.Point(890, 534)
        Me.bt69.Name = "bt69"
        Me.bt69.Size = New System.Drawing.Size(55, 40)
        Me.bt69.TabIndex = 68
        Me.bt69.Text = "Tm"
        Me.bt69.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt69.UseVisualStyleBackColor = False
        '
        'lbl67b
        '
        Me.lbl67b.AutoSize = True
        Me.lbl67b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl67b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl67b.Location = New System.Drawing.Point(784, 556)
        Me.lbl67b.Name = "lbl67b"
        Me.lbl67b.Size = New System.Drawing.Size(40, 14)
        Me.lbl67b.TabIndex = 1306
        Me.lbl67b.Text = "22,989"
        Me.lbl67b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label245.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(784, 538)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(19, 14)
        Me.Label245.TabIndex = 1305
        Me.Label245.Text = "67"
        '
        'bt67
        '
        Me.bt67.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt67.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt67.Location = New System.Drawing.Point(780, 534)
        Me.bt67.Name = "bt67"
        Me.bt67.Size = New System.Drawing.Size(55, 40)
        Me.bt67.TabIndex = 66
        Me.bt67.Text = "Ho"
        Me.bt67.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt67.UseVisualStyleBackColor = False
        '
        'lbl14b
        '
        Me.lbl14b.AutoSize = True
        Me.lbl14b.BackColor = System.Drawing.Color.Red
        Me.lbl14b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14b.Location = New System.Drawing.Point(399, 169)
        Me.lbl14b.Name = "lbl14b"
        Me.lbl14b.Size = New System.Drawing.Size(34, 14)
        Me.lbl14b.TabIndex = 1303
        Me.lbl14b.Text = "28,09"
        Me.lbl14b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl14a
        '
        Me.lbl14a.AutoSize = True
        Me.lbl14a.BackColor = System.Drawing.Color.Red
        Me.lbl14a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14a.Location = New System.Drawing.Point(399, 151)
        Me.lbl14a.Name = "lbl14a"
        Me.lbl14a.Size = New System.Drawing.Size(19, 14)
        Me.lbl14a.TabIndex = 1302
        Me.lbl14a.Text = "14"
        '
        'lbl13b
        '
        Me.lbl13b.AutoSize = True
        Me.lbl13b.BackColor = System.Drawing.Color.Yellow
        Me.lbl13b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13b.Location = New System.Drawing.Point(289, 169)
        Me.lbl13b.Name = "lbl13b"
        Me.lbl13b.Size = New System.Drawing.Size(34, 14)
        Me.lbl13b.TabIndex = 1300
        Me.lbl13b.Text = "26,98"
        Me.lbl13b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl13a
        '
        Me.lbl13a.AutoSize = True
        Me.lbl13a.BackColor = System.Drawing.Color.Yellow
        Me.lbl13a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13a.Location = New System.Drawing.Point(289, 151)
        Me.lbl13a.Name = "lbl13a"
        Me.lbl13a.Size = New System.Drawing.Size(19, 14)
        Me.lbl13a.TabIndex = 1
        Me.lbl13a.Text = "13"
        '
        'lbl6b
        '
        Me.lbl6b.AutoSize = True
        Me.lbl6b.BackColor = System.Drawing.Color.Red
        Me.lbl6b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6b.Location = New System.Drawing.Point(399, 129)
        Me.lbl6b.Name = "lbl6b"
        Me.lbl6b.Size = New System.Drawing.Size(34, 14)
        Me.lbl6b.TabIndex = 1297
        Me.lbl6b.Text = "12,01"
        Me.lbl6b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.BackColor = System.Drawing.Color.Red
        Me.lbl6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(399, 111)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(13, 14)
        Me.lbl6.TabIndex = 1296
        Me.lbl6.Text = "6"
        '
        'lbl5b
        '
        Me.lbl5b.AutoSize = True
        Me.lbl5b.BackColor = System.Drawing.Color.Red
        Me.lbl5b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5b.Location = New System.Drawing.Point(289, 129)
        Me.lbl5b.Name = "lbl5b"
        Me.lbl5b.Size = New System.Drawing.Size(34, 14)
        Me.lbl5b.TabIndex = 4
        Me.lbl5b.Text = "10,81"
        Me.lbl5b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl5a
        '
        Me.lbl5a.AutoSize = True
        Me.lbl5a.BackColor = System.Drawing.Color.Red
        Me.lbl5a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5a.Location = New System.Drawing.Point(289, 111)
        Me.lbl5a.Name = "lbl5a"
        Me.lbl5a.Size = New System.Drawing.Size(13, 14)
        Me.lbl5a.TabIndex = 1293
        Me.lbl5a.Text = "5"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.BackColor = System.Drawing.Color.Yellow
        Me.Label225.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(510, 392)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(19, 14)
        Me.Label225.TabIndex = 1291
        Me.Label225.Text = "83"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl15a
        '
        Me.lbl15a.AutoSize = True
        Me.lbl15a.BackColor = System.Drawing.Color.Red
        Me.lbl15a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15a.Location = New System.Drawing.Point(509, 151)
        Me.lbl15a.Name = "lbl15a"
        Me.lbl15a.Size = New System.Drawing.Size(19, 14)
        Me.lbl15a.TabIndex = 1290
        Me.lbl15a.Text = "15"
        '
        'lbl8b
        '
        Me.lbl8b.AutoSize = True
        Me.lbl8b.BackColor = System.Drawing.Color.Red
        Me.lbl8b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8b.Location = New System.Drawing.Point(619, 129)
        Me.lbl8b.Name = "lbl8b"
        Me.lbl8b.Size = New System.Drawing.Size(40, 14)
        Me.lbl8b.TabIndex = 1289
        Me.lbl8b.Text = "15,999"
        Me.lbl8b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl8a
        '
        Me.lbl8a.AutoSize = True
        Me.lbl8a.BackColor = System.Drawing.Color.Red
        Me.lbl8a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8a.Location = New System.Drawing.Point(619, 111)
        Me.lbl8a.Name = "lbl8a"
        Me.lbl8a.Size = New System.Drawing.Size(13, 14)
        Me.lbl8a.TabIndex = 1288
        Me.lbl8a.Text = "8"
        '
        'lbl10b
        '
        Me.lbl10b.AutoSize = True
        Me.lbl10b.BackColor = System.Drawing.Color.Silver
        Me.lbl10b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10b.Location = New System.Drawing.Point(839, 129)
        Me.lbl10b.Name = "lbl10b"
        Me.lbl10b.Size = New System.Drawing.Size(34, 14)
        Me.lbl10b.TabIndex = 1283
        Me.lbl10b.Text = "20,18"
        Me.lbl10b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl10a
        '
        Me.lbl10a.AutoSize = True
        Me.lbl10a.BackColor = System.Drawing.Color.Silver
        Me.lbl10a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10a.Location = New System.Drawing.Point(840, 111)
        Me.lbl10a.Name = "lbl10a"
        Me.lbl10a.Size = New System.Drawing.Size(19, 14)
        Me.lbl10a.TabIndex = 1282
        Me.lbl10a.Text = "10"
        '
        'lbl7b
        '
        Me.lbl7b.AutoSize = True
        Me.lbl7b.BackColor = System.Drawing.Color.Red
        Me.lbl7b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7b.Location = New System.Drawing.Point(509, 129)
        Me.lbl7b.Name = "lbl7b"
        Me.lbl7b.Size = New System.Drawing.Size(40, 14)
        Me.lbl7b.TabIndex = 6
        Me.lbl7b.Text = "14,007"
        Me.lbl7b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl7a
        '
        Me.lbl7a.AutoSize = True
        Me.lbl7a.BackColor = System.Drawing.Color.Red
        Me.lbl7a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7a.Location = New System.Drawing.Point(509, 111)
        Me.lbl7a.Name = "lbl7a"
        Me.lbl7a.Size = New System.Drawing.Size(13, 14)
        Me.lbl7a.TabIndex = 1279
        Me.lbl7a.Text = "7"
        '
        'lbl65b
        '
        Me.lbl65b.AutoSize = True
        Me.lbl65b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl65b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl65b.Location = New System.Drawing.Point(674, 556)
        Me.lbl65b.Name = "lbl65b"
        Me.lbl65b.Size = New System.Drawing.Size(40, 14)
        Me.lbl65b.TabIndex = 1277
        Me.lbl65b.Text = "22,989"
        Me.lbl65b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label198.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(673, 538)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(19, 14)
        Me.Label198.TabIndex = 1276
        Me.Label198.Text = "65"
        '
        'bt65
        '
        Me.bt65.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt65.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt65.Location = New System.Drawing.Point(670, 534)
        Me.bt65.Name = "bt65"
        Me.bt65.Size = New System.Drawing.Size(55, 40)
        Me.bt65.TabIndex = 64
        Me.bt65.Text = "Tb"
        Me.bt65.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt65.UseVisualStyleBackColor = False
        '
        'lbl9b
        '
        Me.lbl9b.AutoSize = True
        Me.lbl9b.BackColor = System.Drawing.Color.Red
        Me.lbl9b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9b.Location = New System.Drawing.Point(729, 129)
        Me.lbl9b.Name = "lbl9b"
        Me.lbl9b.Size = New System.Drawing.Size(40, 14)
        Me.lbl9b.TabIndex = 1274
        Me.lbl9b.Text = "18,998"
        Me.lbl9b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl9a
        '
        Me.lbl9a.AutoSize = True
        Me.lbl9a.BackColor = System.Drawing.Color.Red
        Me.lbl9a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9a.Location = New System.Drawing.Point(729, 111)
        Me.lbl9a.Name = "lbl9a"
        Me.lbl9a.Size = New System.Drawing.Size(13, 14)
        Me.lbl9a.TabIndex = 1273
        Me.lbl9a.Text = "9"
        '
        'lbl18b
        '
        Me.lbl18b.AutoSize = True
        Me.lbl18b.BackColor = System.Drawing.Color.Silver
        Me.lbl18b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18b.Location = New System.Drawing.Point(839, 169)
        Me.lbl18b.Name = "lbl18b"
        Me.lbl18b.Size = New System.Drawing.Size(34, 14)
        Me.lbl18b.TabIndex = 1271
        Me.lbl18b.Text = "1,008"
        Me.lbl18b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl18a
        '
        Me.lbl18a.AutoSize = True
        Me.lbl18a.BackColor = System.Drawing.Color.Silver
        Me.lbl18a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18a.Location = New System.Drawing.Point(840, 151)
        Me.lbl18a.Name = "lbl18a"
        Me.lbl18a.Size = New System.Drawing.Size(19, 14)
        Me.lbl18a.TabIndex = 1270
        Me.lbl18a.Text = "18"
        '
        'lbl54b
        '
        Me.lbl54b.AutoSize = True
        Me.lbl54b.BackColor = System.Drawing.Color.Silver
        Me.lbl54b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl54b.Location = New System.Drawing.Point(840, 329)
        Me.lbl54b.Name = "lbl54b"
        Me.lbl54b.Size = New System.Drawing.Size(40, 14)
        Me.lbl54b.TabIndex = 1268
        Me.lbl54b.Text = "22,989"
        Me.lbl54b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Silver
        Me.Label204.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(839, 312)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(19, 14)
        Me.Label204.TabIndex = 1267
        Me.Label204.Text = "54"
        '
        'bt54
        '
        Me.bt54.BackColor = System.Drawing.Color.Silver
        Me.bt54.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt54.Location = New System.Drawing.Point(835, 307)
        Me.bt54.Name = "bt54"
        Me.bt54.Size = New System.Drawing.Size(55, 40)
        Me.bt54.TabIndex = 53
        Me.bt54.Text = "Xe"
        Me.bt54.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt54.UseVisualStyleBackColor = False
        '
        'lbl36b
        '
        Me.lbl36b.AutoSize = True
        Me.lbl36b.BackColor = System.Drawing.Color.Silver
        Me.lbl36b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl36b.Location = New System.Drawing.Point(839, 249)
        Me.lbl36b.Name = "lbl36b"
        Me.lbl36b.Size = New System.Drawing.Size(34, 14)
        Me.lbl36b.TabIndex = 1265
        Me.lbl36b.Text = "83,80"
        Me.lbl36b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.Color.Silver
        Me.Label206.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(840, 231)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(19, 14)
        Me.Label206.TabIndex = 1264
        Me.Label206.Text = "36"
        '
        'bt36
        '
        Me.bt36.BackColor = System.Drawing.Color.Silver
        Me.bt36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt36.Location = New System.Drawing.Point(835, 227)
        Me.bt36.Name = "bt36"
        Me.bt36.Size = New System.Drawing.Size(55, 40)
        Me.bt36.TabIndex = 35
        Me.bt36.Text = "Kr"
        Me.bt36.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt36.UseVisualStyleBackColor = False
        '
        'lbl17b
        '
        Me.lbl17b.AutoSize = True
        Me.lbl17b.BackColor = System.Drawing.Color.Red
        Me.lbl17b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17b.Location = New System.Drawing.Point(729, 169)
        Me.lbl17b.Name = "lbl17b"
        Me.lbl17b.Size = New System.Drawing.Size(34, 14)
        Me.lbl17b.TabIndex = 1262
        Me.lbl17b.Text = "35,45"
        Me.lbl17b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl17a
        '
        Me.lbl17a.AutoSize = True
        Me.lbl17a.BackColor = System.Drawing.Color.Red
        Me.lbl17a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17a.Location = New System.Drawing.Point(729, 151)
        Me.lbl17a.Name = "lbl17a"
        Me.lbl17a.Size = New System.Drawing.Size(19, 14)
        Me.lbl17a.TabIndex = 1261
        Me.lbl17a.Text = "17"
        '
        'lbl53b
        '
        Me.lbl53b.AutoSize = True
        Me.lbl53b.BackColor = System.Drawing.Color.Red
        Me.lbl53b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl53b.Location = New System.Drawing.Point(729, 329)
        Me.lbl53b.Name = "lbl53b"
        Me.lbl53b.Size = New System.Drawing.Size(40, 14)
        Me.lbl53b.TabIndex = 1259
        Me.lbl53b.Text = "22,989"
        Me.lbl53b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.BackColor = System.Drawing.Color.Red
        Me.Label210.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(729, 311)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(19, 14)
        Me.Label210.TabIndex = 1258
        Me.Label210.Text = "53"
        '
        'bt53
        '
        Me.bt53.BackColor = System.Drawing.Color.Red
        Me.bt53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt53.Location = New System.Drawing.Point(725, 307)
        Me.bt53.Name = "bt53"
        Me.bt53.Size = New System.Drawing.Size(55, 40)
        Me.bt53.TabIndex = 52
        Me.bt53.Text = "J"
        Me.bt53.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt53.UseVisualStyleBackColor = False
        '
        'lbl35b
        '
        Me.lbl35b.AutoSize = True
        Me.lbl35b.BackColor = System.Drawing.Color.Red
        Me.lbl35b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl35b.Location = New System.Drawing.Point(729, 249)
        Me.lbl35b.Name = "lbl35b"
        Me.lbl35b.Size = New System.Drawing.Size(34, 14)
        Me.lbl35b.TabIndex = 1256
        Me.lbl35b.Text = "79,91"
        Me.lbl35b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Red
        Me.Label212.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(729, 231)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(19, 14)
        Me.Label212.TabIndex = 1255
        Me.Label212.Text = "35"
        '
        'bt35
        '
        Me.bt35.BackColor = System.Drawing.Color.Red
        Me.bt35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt35.Location = New System.Drawing.Point(725, 227)
        Me.bt35.Name = "bt35"
        Me.bt35.Size = New System.Drawing.Size(55, 40)
        Me.bt35.TabIndex = 34
        Me.bt35.Text = "Br"
        Me.bt35.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt35.UseVisualStyleBackColor = False
        '
        'lbl16b
        '
        Me.lbl16b.AutoSize = True
        Me.lbl16b.BackColor = System.Drawing.Color.Red
        Me.lbl16b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16b.Location = New System.Drawing.Point(619, 169)
        Me.lbl16b.Name = "lbl16b"
        Me.lbl16b.Size = New System.Drawing.Size(34, 14)
        Me.lbl16b.TabIndex = 1253
        Me.lbl16b.Text = "32,06"
        Me.lbl16b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl16a
        '
        Me.lbl16a.AutoSize = True
        Me.lbl16a.BackColor = System.Drawing.Color.Red
        Me.lbl16a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16a.Location = New System.Drawing.Point(619, 151)
        Me.lbl16a.Name = "lbl16a"
        Me.lbl16a.Size = New System.Drawing.Size(19, 14)
        Me.lbl16a.TabIndex = 1252
        Me.lbl16a.Text = "16"
        '
        'lbl52b
        '
        Me.lbl52b.AutoSize = True
        Me.lbl52b.BackColor = System.Drawing.Color.Yellow
        Me.lbl52b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl52b.Location = New System.Drawing.Point(619, 329)
        Me.lbl52b.Name = "lbl52b"
        Me.lbl52b.Size = New System.Drawing.Size(40, 14)
        Me.lbl52b.TabIndex = 1250
        Me.lbl52b.Text = "22,989"
        Me.lbl52b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.BackColor = System.Drawing.Color.Yellow
        Me.Label216.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(619, 312)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(19, 14)
        Me.Label216.TabIndex = 1249
        Me.Label216.Text = "52"
        '
        'bt52
        '
        Me.bt52.BackColor = System.Drawing.Color.Yellow
        Me.bt52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt52.Location = New System.Drawing.Point(615, 307)
        Me.bt52.Name = "bt52"
        Me.bt52.Size = New System.Drawing.Size(55, 40)
        Me.bt52.TabIndex = 51
        Me.bt52.Text = "Te"
        Me.bt52.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt52.UseVisualStyleBackColor = False
        '
        'lbl34b
        '
        Me.lbl34b.AutoSize = True
        Me.lbl34b.BackColor = System.Drawing.Color.Red
        Me.lbl34b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl34b.Location = New System.Drawing.Point(619, 249)
        Me.lbl34b.Name = "lbl34b"
        Me.lbl34b.Size = New System.Drawing.Size(34, 14)
        Me.lbl34b.TabIndex = 1247
        Me.lbl34b.Text = "78,96"
        Me.lbl34b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.Color.Red
        Me.Label218.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(619, 231)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(19, 14)
        Me.Label218.TabIndex = 1246
        Me.Label218.Text = "34"
        '
        'bt34
        '
        Me.bt34.BackColor = System.Drawing.Color.Red
        Me.bt34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt34.Location = New System.Drawing.Point(615, 227)
        Me.bt34.Name = "bt34"
        Me.bt34.Size = New System.Drawing.Size(55, 40)
        Me.bt34.TabIndex = 33
        Me.bt34.Text = "Se"
        Me.bt34.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt34.UseVisualStyleBackColor = False
        '
        'lbl15b
        '
        Me.lbl15b.AutoSize = True
        Me.lbl15b.BackColor = System.Drawing.Color.Red
        Me.lbl15b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15b.Location = New System.Drawing.Point(509, 169)
        Me.lbl15b.Name = "lbl15b"
        Me.lbl15b.Size = New System.Drawing.Size(34, 14)
        Me.lbl15b.TabIndex = 1244
        Me.lbl15b.Text = "30,97"
        Me.lbl15b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl51b
        '
        Me.lbl51b.AutoSize = True
        Me.lbl51b.BackColor = System.Drawing.Color.Yellow
        Me.lbl51b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl51b.Location = New System.Drawing.Point(510, 329)
        Me.lbl51b.Name = "lbl51b"
        Me.lbl51b.Size = New System.Drawing.Size(40, 14)
        Me.lbl51b.TabIndex = 1242
        Me.lbl51b.Text = "22,989"
        Me.lbl51b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.BackColor = System.Drawing.Color.Yellow
        Me.Label221.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(509, 312)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(19, 14)
        Me.Label221.TabIndex = 1241
        Me.Label221.Text = "51"
        '
        'bt51
        '
        Me.bt51.BackColor = System.Drawing.Color.Yellow
        Me.bt51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt51.Location = New System.Drawing.Point(505, 307)
        Me.bt51.Name = "bt51"
        Me.bt51.Size = New System.Drawing.Size(55, 40)
        Me.bt51.TabIndex = 50
        Me.bt51.Text = "Sb"
        Me.bt51.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt51.UseVisualStyleBackColor = False
        '
        'lbl33b
        '
        Me.lbl33b.AutoSize = True
        Me.lbl33b.BackColor = System.Drawing.Color.Yellow
        Me.lbl33b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl33b.Location = New System.Drawing.Point(509, 249)
        Me.lbl33b.Name = "lbl33b"
        Me.lbl33b.Size = New System.Drawing.Size(34, 14)
        Me.lbl33b.TabIndex = 1239
        Me.lbl33b.Text = "74,92"
        Me.lbl33b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.BackColor = System.Drawing.Color.Yellow
        Me.Label223.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(509, 231)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(19, 14)
        Me.Label223.TabIndex = 1238
        Me.Label223.Text = "33"
        '
        'bt33
        '
        Me.bt33.BackColor = System.Drawing.Color.Yellow
        Me.bt33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt33.Location = New System.Drawing.Point(505, 227)
        Me.bt33.Name = "bt33"
        Me.bt33.Size = New System.Drawing.Size(55, 40)
        Me.bt33.TabIndex = 32
        Me.bt33.Text = "As"
        Me.bt33.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt33.UseVisualStyleBackColor = False
        '
        'lbl64b
        '
        Me.lbl64b.AutoSize = True
        Me.lbl64b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl64b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl64b.Location = New System.Drawing.Point(619, 556)
        Me.lbl64b.Name = "lbl64b"
        Me.lbl64b.Size = New System.Drawing.Size(34, 14)
        Me.lbl64b.TabIndex = 1236
        Me.lbl64b.Text = "1,008"
        Me.lbl64b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label155.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(619, 538)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(19, 14)
        Me.Label155.TabIndex = 1235
        Me.Label155.Text = "64"
        '
        'bt64
        '
        Me.bt64.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt64.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt64.Location = New System.Drawing.Point(615, 534)
        Me.bt64.Name = "bt64"
        Me.bt64.Size = New System.Drawing.Size(55, 40)
        Me.bt64.TabIndex = 63
        Me.bt64.Text = "Gd"
        Me.bt64.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt64.UseVisualStyleBackColor = False
        '
        'lbl60b
        '
        Me.lbl60b.AutoSize = True
        Me.lbl60b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl60b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl60b.Location = New System.Drawing.Point(400, 556)
        Me.lbl60b.Name = "lbl60b"
        Me.lbl60b.Size = New System.Drawing.Size(40, 14)
        Me.lbl60b.TabIndex = 1233
        Me.lbl60b.Text = "22,989"
        Me.lbl60b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label157.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(399, 538)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(19, 14)
        Me.Label157.TabIndex = 1232
        Me.Label157.Text = "60"
        '
        'bt60
        '
        Me.bt60.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt60.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt60.Location = New System.Drawing.Point(395, 534)
        Me.bt60.Name = "bt60"
        Me.bt60.Size = New System.Drawing.Size(55, 40)
        Me.bt60.TabIndex = 59
        Me.bt60.Text = "Nd"
        Me.bt60.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt60.UseVisualStyleBackColor = False
        '
        'lbl62b
        '
        Me.lbl62b.AutoSize = True
        Me.lbl62b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl62b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl62b.Location = New System.Drawing.Point(509, 556)
        Me.lbl62b.Name = "lbl62b"
        Me.lbl62b.Size = New System.Drawing.Size(40, 14)
        Me.lbl62b.TabIndex = 1230
        Me.lbl62b.Text = "22,989"
        Me.lbl62b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label159.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(509, 538)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(19, 14)
        Me.Label159.TabIndex = 1229
        Me.Label159.Text = "62"
        '
        'bt62
        '
        Me.bt62.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt62.Location = New System.Drawing.Point(505, 534)
        Me.bt62.Name = "bt62"
        Me.bt62.Size = New System.Drawing.Size(55, 40)
        Me.bt62.TabIndex = 61
        Me.bt62.Text = "Sm"
        Me.bt62.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt62.UseVisualStyleBackColor = False
        '
        'lbl63b
        '
        Me.lbl63b.AutoSize = True
        Me.lbl63b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl63b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl63b.Location = New System.Drawing.Point(564, 556)
        Me.lbl63b.Name = "lbl63b"
        Me.lbl63b.Size = New System.Drawing.Size(34, 14)
        Me.lbl63b.TabIndex = 1227
        Me.lbl63b.Text = "1,008"
        Me.lbl63b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label161.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(564, 538)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(19, 14)
        Me.Label161.TabIndex = 1226
        Me.Label161.Text = "63"
        '
        'lbl59b
        '
        Me.lbl59b.AutoSize = True
        Me.lbl59b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl59b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl59b.Location = New System.Drawing.Point(344, 556)
        Me.lbl59b.Name = "lbl59b"
        Me.lbl59b.Size = New System.Drawing.Size(40, 14)
        Me.lbl59b.TabIndex = 1224
        Me.lbl59b.Text = "22,989"
        Me.lbl59b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label163.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(344, 538)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(19, 14)
        Me.Label163.TabIndex = 1223
        Me.Label163.Text = "59"
        '
        'bt59
        '
        Me.bt59.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt59.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt59.Location = New System.Drawing.Point(340, 534)
        Me.bt59.Name = "bt59"
        Me.bt59.Size = New System.Drawing.Size(55, 40)
        Me.bt59.TabIndex = 58
        Me.bt59.Text = "Pr"
        Me.bt59.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt59.UseVisualStyleBackColor = False
        '
        'lbl61b
        '
        Me.lbl61b.AutoSize = True
        Me.lbl61b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl61b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl61b.Location = New System.Drawing.Point(454, 556)
        Me.lbl61b.Name = "lbl61b"
        Me.lbl61b.Size = New System.Drawing.Size(40, 14)
        Me.lbl61b.TabIndex = 1221
        Me.lbl61b.Text = "22,989"
        Me.lbl61b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'bt63
        '
        Me.bt63.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt63.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt63.Location = New System.Drawing.Point(560, 534)
        Me.bt63.Name = "bt63"
        Me.bt63.Size = New System.Drawing.Size(55, 40)
        Me.bt63.TabIndex = 62
        Me.bt63.Text = "Eu"
        Me.bt63.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt63.UseVisualStyleBackColor = False
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label165.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(454, 537)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(19, 14)
        Me.Label165.TabIndex = 1220
        Me.Label165.Text = "61"
        '
        'bt61
        '
        Me.bt61.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt61.Location = New System.Drawing.Point(450, 534)
        Me.bt61.Name = "bt61"
        Me.bt61.Size = New System.Drawing.Size(55, 40)
        Me.bt61.TabIndex = 60
        Me.bt61.Text = "Pm"
        Me.bt61.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt61.UseVisualStyleBackColor = False
        '
        'lbl86b
        '
        Me.lbl86b.AutoSize = True
        Me.lbl86b.BackColor = System.Drawing.Color.Silver
        Me.lbl86b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl86b.Location = New System.Drawing.Point(841, 408)
        Me.lbl86b.Name = "lbl86b"
        Me.lbl86b.Size = New System.Drawing.Size(34, 14)
        Me.lbl86b.TabIndex = 1218
        Me.lbl86b.Text = "1,008"
        Me.lbl86b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Silver
        Me.Label167.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(839, 392)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(19, 14)
        Me.Label167.TabIndex = 1217
        Me.Label167.Text = "86"
        '
        'bt86
        '
        Me.bt86.BackColor = System.Drawing.Color.Silver
        Me.bt86.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt86.Location = New System.Drawing.Point(835, 387)
        Me.bt86.Name = "bt86"
        Me.bt86.Size = New System.Drawing.Size(55, 40)
        Me.bt86.TabIndex = 85
        Me.bt86.Text = "Rn"
        Me.bt86.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt86.UseVisualStyleBackColor = False
        '
        'lbl118b
        '
        Me.lbl118b.AutoSize = True
        Me.lbl118b.BackColor = System.Drawing.Color.Silver
        Me.lbl118b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl118b.Location = New System.Drawing.Point(838, 494)
        Me.lbl118b.Name = "lbl118b"
        Me.lbl118b.Size = New System.Drawing.Size(40, 14)
        Me.lbl118b.TabIndex = 1215
        Me.lbl118b.Text = "22,989"
        Me.lbl118b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Silver
        Me.Label171.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(839, 471)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(24, 14)
        Me.Label171.TabIndex = 1214
        Me.Label171.Text = "118"
        '
        'bt118
        '
        Me.bt118.BackColor = System.Drawing.Color.Silver
        Me.bt118.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt118.Location = New System.Drawing.Point(835, 467)
        Me.bt118.Name = "bt118"
        Me.bt118.Size = New System.Drawing.Size(55, 45)
        Me.bt118.TabIndex = 117
        Me.bt118.Text = "Uuo"
        Me.bt118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt118.UseVisualStyleBackColor = False
        '
        'lbl85b
        '
        Me.lbl85b.AutoSize = True
        Me.lbl85b.BackColor = System.Drawing.Color.Red
        Me.lbl85b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl85b.Location = New System.Drawing.Point(730, 408)
        Me.lbl85b.Name = "lbl85b"
        Me.lbl85b.Size = New System.Drawing.Size(34, 14)
        Me.lbl85b.TabIndex = 1212
        Me.lbl85b.Text = "1,008"
        Me.lbl85b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Red
        Me.Label173.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(729, 392)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(19, 14)
        Me.Label173.TabIndex = 1211
        Me.Label173.Text = "85"
        '
        'bt85
        '
        Me.bt85.BackColor = System.Drawing.Color.Red
        Me.bt85.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt85.Location = New System.Drawing.Point(725, 387)
        Me.bt85.Name = "bt85"
        Me.bt85.Size = New System.Drawing.Size(55, 40)
        Me.bt85.TabIndex = 84
        Me.bt85.Text = "At"
        Me.bt85.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt85.UseVisualStyleBackColor = False
        '
        'lbl117b
        '
        Me.lbl117b.AutoSize = True
        Me.lbl117b.BackColor = System.Drawing.Color.Red
        Me.lbl117b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl117b.Location = New System.Drawing.Point(730, 494)
        Me.lbl117b.Name = "lbl117b"
        Me.lbl117b.Size = New System.Drawing.Size(40, 14)
        Me.lbl117b.TabIndex = 1209
        Me.lbl117b.Text = "22,989"
        Me.lbl117b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Red
        Me.Label177.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(729, 471)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(24, 14)
        Me.Label177.TabIndex = 1208
        Me.Label177.Text = "117"
        '
        'bt117
        '
        Me.bt117.BackColor = System.Drawing.Color.Red
        Me.bt117.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt117.Location = New System.Drawing.Point(725, 467)
        Me.bt117.Name = "bt117"
        Me.bt117.Size = New System.Drawing.Size(55, 45)
        Me.bt117.TabIndex = 116
        Me.bt117.Text = "Uus"
        Me.bt117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt117.UseVisualStyleBackColor = False
        '
        'lbl84b
        '
        Me.lbl84b.AutoSize = True
        Me.lbl84b.BackColor = System.Drawing.Color.Yellow
        Me.lbl84b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl84b.Location = New System.Drawing.Point(621, 408)
        Me.lbl84b.Name = "lbl84b"
        Me.lbl84b.Size = New System.Drawing.Size(34, 14)
        Me.lbl84b.TabIndex = 1206
        Me.lbl84b.Text = "1,008"
        Me.lbl84b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Yellow
        Me.Label179.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(619, 392)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(19, 14)
        Me.Label179.TabIndex = 1205
        Me.Label179.Text = "84"
        '
        'bt84
        '
        Me.bt84.BackColor = System.Drawing.Color.Yellow
        Me.bt84.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt84.Location = New System.Drawing.Point(615, 387)
        Me.bt84.Name = "bt84"
    End Sub

End Class
