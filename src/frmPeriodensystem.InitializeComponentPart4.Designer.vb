Partial Class frmPeriodensystem
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        'bt54
        '
        Me.bt54.Size = New System.Drawing.Size(50, 50)
        Me.bt54.TabIndex = 53
        Me.bt54.Text = "Xe"
        Me.bt54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt54.UseVisualStyleBackColor = False
        '
        'lbl36b
        '
        Me.lbl36b.AutoSize = True
        Me.lbl36b.BackColor = System.Drawing.Color.Silver
        Me.lbl36b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl36b.Location = New System.Drawing.Point(920, 257)
        Me.lbl36b.Name = "lbl36b"
        Me.lbl36b.Size = New System.Drawing.Size(34, 14)
        Me.lbl36b.TabIndex = 348
        Me.lbl36b.Text = "83,80"
        Me.lbl36b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.Color.Silver
        Me.Label206.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(920, 229)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(19, 14)
        Me.Label206.TabIndex = 347
        Me.Label206.Text = "36"
        '
        'bt36
        '
        Me.bt36.BackColor = System.Drawing.Color.Silver
        Me.bt36.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt36.Location = New System.Drawing.Point(915, 225)
        Me.bt36.Name = "bt36"
        Me.bt36.Size = New System.Drawing.Size(50, 50)
        Me.bt36.TabIndex = 35
        Me.bt36.Text = "Kr"
        Me.bt36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt36.UseVisualStyleBackColor = False
        '
        'lbl17b
        '
        Me.lbl17b.AutoSize = True
        Me.lbl17b.BackColor = System.Drawing.Color.Red
        Me.lbl17b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17b.Location = New System.Drawing.Point(870, 207)
        Me.lbl17b.Name = "lbl17b"
        Me.lbl17b.Size = New System.Drawing.Size(34, 14)
        Me.lbl17b.TabIndex = 345
        Me.lbl17b.Text = "35,45"
        Me.lbl17b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl17a
        '
        Me.lbl17a.AutoSize = True
        Me.lbl17a.BackColor = System.Drawing.Color.Red
        Me.lbl17a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17a.Location = New System.Drawing.Point(870, 180)
        Me.lbl17a.Name = "lbl17a"
        Me.lbl17a.Size = New System.Drawing.Size(19, 14)
        Me.lbl17a.TabIndex = 344
        Me.lbl17a.Text = "17"
        '
        'bt17
        '
        Me.bt17.BackColor = System.Drawing.Color.Red
        Me.bt17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt17.Location = New System.Drawing.Point(865, 175)
        Me.bt17.Name = "bt17"
        Me.bt17.Size = New System.Drawing.Size(50, 50)
        Me.bt17.TabIndex = 16
        Me.bt17.Text = "Cl"
        Me.bt17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt17, "Chlor")
        Me.bt17.UseVisualStyleBackColor = False
        '
        'lbl53b
        '
        Me.lbl53b.AutoSize = True
        Me.lbl53b.BackColor = System.Drawing.Color.Red
        Me.lbl53b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl53b.Location = New System.Drawing.Point(870, 307)
        Me.lbl53b.Name = "lbl53b"
        Me.lbl53b.Size = New System.Drawing.Size(40, 14)
        Me.lbl53b.TabIndex = 342
        Me.lbl53b.Text = "22,989"
        Me.lbl53b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.BackColor = System.Drawing.Color.Red
        Me.Label210.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(870, 279)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(19, 14)
        Me.Label210.TabIndex = 341
        Me.Label210.Text = "53"
        '
        'bt53
        '
        Me.bt53.BackColor = System.Drawing.Color.Red
        Me.bt53.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt53.Location = New System.Drawing.Point(865, 275)
        Me.bt53.Name = "bt53"
        Me.bt53.Size = New System.Drawing.Size(50, 50)
        Me.bt53.TabIndex = 52
        Me.bt53.Text = "J"
        Me.bt53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt53.UseVisualStyleBackColor = False
        '
        'lbl35b
        '
        Me.lbl35b.AutoSize = True
        Me.lbl35b.BackColor = System.Drawing.Color.Red
        Me.lbl35b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl35b.Location = New System.Drawing.Point(870, 257)
        Me.lbl35b.Name = "lbl35b"
        Me.lbl35b.Size = New System.Drawing.Size(34, 14)
        Me.lbl35b.TabIndex = 339
        Me.lbl35b.Text = "79,91"
        Me.lbl35b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Red
        Me.Label212.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(870, 229)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(19, 14)
        Me.Label212.TabIndex = 338
        Me.Label212.Text = "35"
        '
        'bt35
        '
        Me.bt35.BackColor = System.Drawing.Color.Red
        Me.bt35.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt35.Location = New System.Drawing.Point(865, 225)
        Me.bt35.Name = "bt35"
        Me.bt35.Size = New System.Drawing.Size(50, 50)
        Me.bt35.TabIndex = 34
        Me.bt35.Text = "Br"
        Me.bt35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt35.UseVisualStyleBackColor = False
        '
        'lbl16b
        '
        Me.lbl16b.AutoSize = True
        Me.lbl16b.BackColor = System.Drawing.Color.Red
        Me.lbl16b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16b.Location = New System.Drawing.Point(820, 207)
        Me.lbl16b.Name = "lbl16b"
        Me.lbl16b.Size = New System.Drawing.Size(34, 14)
        Me.lbl16b.TabIndex = 336
        Me.lbl16b.Text = "32,06"
        Me.lbl16b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl16a
        '
        Me.lbl16a.AutoSize = True
        Me.lbl16a.BackColor = System.Drawing.Color.Red
        Me.lbl16a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16a.Location = New System.Drawing.Point(820, 180)
        Me.lbl16a.Name = "lbl16a"
        Me.lbl16a.Size = New System.Drawing.Size(19, 14)
        Me.lbl16a.TabIndex = 335
        Me.lbl16a.Text = "16"
        '
        'bt16
        '
        Me.bt16.BackColor = System.Drawing.Color.Red
        Me.bt16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt16.Location = New System.Drawing.Point(815, 175)
        Me.bt16.Name = "bt16"
        Me.bt16.Size = New System.Drawing.Size(50, 50)
        Me.bt16.TabIndex = 15
        Me.bt16.Text = "S"
        Me.bt16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt16, "Schwefel")
        Me.bt16.UseVisualStyleBackColor = False
        '
        'lbl52b
        '
        Me.lbl52b.AutoSize = True
        Me.lbl52b.BackColor = System.Drawing.Color.Yellow
        Me.lbl52b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl52b.Location = New System.Drawing.Point(820, 307)
        Me.lbl52b.Name = "lbl52b"
        Me.lbl52b.Size = New System.Drawing.Size(40, 14)
        Me.lbl52b.TabIndex = 333
        Me.lbl52b.Text = "22,989"
        Me.lbl52b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.BackColor = System.Drawing.Color.Yellow
        Me.Label216.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(820, 278)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(19, 14)
        Me.Label216.TabIndex = 332
        Me.Label216.Text = "52"
        '
        'bt52
        '
        Me.bt52.BackColor = System.Drawing.Color.Yellow
        Me.bt52.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt52.Location = New System.Drawing.Point(815, 275)
        Me.bt52.Name = "bt52"
        Me.bt52.Size = New System.Drawing.Size(50, 50)
        Me.bt52.TabIndex = 51
        Me.bt52.Text = "Te"
        Me.bt52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt52.UseVisualStyleBackColor = False
        '
        'lbl34b
        '
        Me.lbl34b.AutoSize = True
        Me.lbl34b.BackColor = System.Drawing.Color.Red
        Me.lbl34b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl34b.Location = New System.Drawing.Point(820, 257)
        Me.lbl34b.Name = "lbl34b"
        Me.lbl34b.Size = New System.Drawing.Size(34, 14)
        Me.lbl34b.TabIndex = 330
        Me.lbl34b.Text = "78,96"
        Me.lbl34b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.Color.Red
        Me.Label218.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(820, 229)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(19, 14)
        Me.Label218.TabIndex = 329
        Me.Label218.Text = "34"
        '
        'bt34
        '
        Me.bt34.BackColor = System.Drawing.Color.Red
        Me.bt34.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt34.Location = New System.Drawing.Point(815, 225)
        Me.bt34.Name = "bt34"
        Me.bt34.Size = New System.Drawing.Size(50, 50)
        Me.bt34.TabIndex = 33
        Me.bt34.Text = "Se"
        Me.bt34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt34.UseVisualStyleBackColor = False
        '
        'lbl15b
        '
        Me.lbl15b.AutoSize = True
        Me.lbl15b.BackColor = System.Drawing.Color.Red
        Me.lbl15b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15b.Location = New System.Drawing.Point(770, 207)
        Me.lbl15b.Name = "lbl15b"
        Me.lbl15b.Size = New System.Drawing.Size(34, 14)
        Me.lbl15b.TabIndex = 327
        Me.lbl15b.Text = "30,97"
        Me.lbl15b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'bt15
        '
        Me.bt15.BackColor = System.Drawing.Color.Red
        Me.bt15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt15.Location = New System.Drawing.Point(765, 175)
        Me.bt15.Name = "bt15"
        Me.bt15.Size = New System.Drawing.Size(50, 50)
        Me.bt15.TabIndex = 14
        Me.bt15.Text = "P"
        Me.bt15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt15, "Phosphor")
        Me.bt15.UseVisualStyleBackColor = False
        '
        'lbl51b
        '
        Me.lbl51b.AutoSize = True
        Me.lbl51b.BackColor = System.Drawing.Color.Yellow
        Me.lbl51b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl51b.Location = New System.Drawing.Point(770, 307)
        Me.lbl51b.Name = "lbl51b"
        Me.lbl51b.Size = New System.Drawing.Size(40, 14)
        Me.lbl51b.TabIndex = 325
        Me.lbl51b.Text = "22,989"
        Me.lbl51b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.BackColor = System.Drawing.Color.Yellow
        Me.Label221.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(770, 278)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(19, 14)
        Me.Label221.TabIndex = 324
        Me.Label221.Text = "51"
        '
        'bt51
        '
        Me.bt51.BackColor = System.Drawing.Color.Yellow
        Me.bt51.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt51.Location = New System.Drawing.Point(765, 275)
        Me.bt51.Name = "bt51"
        Me.bt51.Size = New System.Drawing.Size(50, 50)
        Me.bt51.TabIndex = 50
        Me.bt51.Text = "Sb"
        Me.bt51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt51.UseVisualStyleBackColor = False
        '
        'lbl33b
        '
        Me.lbl33b.AutoSize = True
        Me.lbl33b.BackColor = System.Drawing.Color.Yellow
        Me.lbl33b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl33b.Location = New System.Drawing.Point(770, 257)
        Me.lbl33b.Name = "lbl33b"
        Me.lbl33b.Size = New System.Drawing.Size(34, 14)
        Me.lbl33b.TabIndex = 322
        Me.lbl33b.Text = "74,92"
        Me.lbl33b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.BackColor = System.Drawing.Color.Yellow
        Me.Label223.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(770, 229)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(19, 14)
        Me.Label223.TabIndex = 321
        Me.Label223.Text = "33"
        '
        'bt33
        '
        Me.bt33.BackColor = System.Drawing.Color.Yellow
        Me.bt33.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt33.Location = New System.Drawing.Point(765, 225)
        Me.bt33.Name = "bt33"
        Me.bt33.Size = New System.Drawing.Size(50, 50)
        Me.bt33.TabIndex = 32
        Me.bt33.Text = "As"
        Me.bt33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt33.UseVisualStyleBackColor = False
        '
        'lbl15a
        '
        Me.lbl15a.AutoSize = True
        Me.lbl15a.BackColor = System.Drawing.Color.Red
        Me.lbl15a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15a.Location = New System.Drawing.Point(770, 181)
        Me.lbl15a.Name = "lbl15a"
        Me.lbl15a.Size = New System.Drawing.Size(19, 14)
        Me.lbl15a.TabIndex = 373
        Me.lbl15a.Text = "15"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.BackColor = System.Drawing.Color.Yellow
        Me.Label225.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(770, 329)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(19, 14)
        Me.Label225.TabIndex = 374
        Me.Label225.Text = "83"
        '
        'lbl14b
        '
        Me.lbl14b.AutoSize = True
        Me.lbl14b.BackColor = System.Drawing.Color.Red
        Me.lbl14b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14b.Location = New System.Drawing.Point(720, 207)
        Me.lbl14b.Name = "lbl14b"
        Me.lbl14b.Size = New System.Drawing.Size(34, 14)
        Me.lbl14b.TabIndex = 386
        Me.lbl14b.Text = "28,09"
        Me.lbl14b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl14a
        '
        Me.lbl14a.AutoSize = True
        Me.lbl14a.BackColor = System.Drawing.Color.Red
        Me.lbl14a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14a.Location = New System.Drawing.Point(720, 180)
        Me.lbl14a.Name = "lbl14a"
        Me.lbl14a.Size = New System.Drawing.Size(19, 14)
        Me.lbl14a.TabIndex = 385
        Me.lbl14a.Text = "14"
        '
        'bt14
        '
        Me.bt14.BackColor = System.Drawing.Color.Red
        Me.bt14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt14.Location = New System.Drawing.Point(715, 175)
        Me.bt14.Name = "bt14"
        Me.bt14.Size = New System.Drawing.Size(50, 50)
        Me.bt14.TabIndex = 13
        Me.bt14.Text = "Si"
        Me.bt14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt14, "Silizium")
        Me.bt14.UseVisualStyleBackColor = False
        '
        'lbl13b
        '
        Me.lbl13b.AutoSize = True
        Me.lbl13b.BackColor = System.Drawing.Color.Yellow
        Me.lbl13b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13b.Location = New System.Drawing.Point(670, 207)
        Me.lbl13b.Name = "lbl13b"
        Me.lbl13b.Size = New System.Drawing.Size(34, 14)
        Me.lbl13b.TabIndex = 383
        Me.lbl13b.Text = "26,98"
        Me.lbl13b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl13a
        '
        Me.lbl13a.AutoSize = True
        Me.lbl13a.BackColor = System.Drawing.Color.Yellow
        Me.lbl13a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13a.Location = New System.Drawing.Point(670, 180)
        Me.lbl13a.Name = "lbl13a"
        Me.lbl13a.Size = New System.Drawing.Size(19, 14)
        Me.lbl13a.TabIndex = 382
        Me.lbl13a.Text = "13"
        '
        'bt13
        '
        Me.bt13.BackColor = System.Drawing.Color.Yellow
        Me.bt13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt13.Location = New System.Drawing.Point(665, 175)
        Me.bt13.Name = "bt13"
        Me.bt13.Size = New System.Drawing.Size(50, 50)
        Me.bt13.TabIndex = 12
        Me.bt13.Text = "Al"
        Me.bt13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt13, "Aluminium")
        Me.bt13.UseVisualStyleBackColor = False
        '
        'lbl6b
        '
        Me.lbl6b.AutoSize = True
        Me.lbl6b.BackColor = System.Drawing.Color.Red
        Me.lbl6b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6b.Location = New System.Drawing.Point(720, 157)
        Me.lbl6b.Name = "lbl6b"
        Me.lbl6b.Size = New System.Drawing.Size(34, 14)
        Me.lbl6b.TabIndex = 380
        Me.lbl6b.Text = "12,01"
        Me.lbl6b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.BackColor = System.Drawing.Color.Red
        Me.lbl6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(720, 129)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(13, 14)
        Me.lbl6.TabIndex = 379
        Me.lbl6.Text = "6"
        '
        'bt6
        '
        Me.bt6.BackColor = System.Drawing.Color.Red
        Me.bt6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt6.Location = New System.Drawing.Point(715, 125)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(50, 50)
        Me.bt6.TabIndex = 5
        Me.bt6.Text = "C"
        Me.bt6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt6, "Kohlenstoff")
        Me.bt6.UseVisualStyleBackColor = False
        '
        'lbl5b
        '
        Me.lbl5b.AutoSize = True
        Me.lbl5b.BackColor = System.Drawing.Color.Red
        Me.lbl5b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5b.Location = New System.Drawing.Point(670, 157)
        Me.lbl5b.Name = "lbl5b"
        Me.lbl5b.Size = New System.Drawing.Size(34, 14)
        Me.lbl5b.TabIndex = 377
        Me.lbl5b.Text = "10,81"
        Me.lbl5b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl5a
        '
        Me.lbl5a.AutoSize = True
        Me.lbl5a.BackColor = System.Drawing.Color.Red
        Me.lbl5a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5a.Location = New System.Drawing.Point(670, 129)
        Me.lbl5a.Name = "lbl5a"
        Me.lbl5a.Size = New System.Drawing.Size(13, 14)
        Me.lbl5a.TabIndex = 376
        Me.lbl5a.Text = "5"
        '
        'bt5
        '
        Me.bt5.BackColor = System.Drawing.Color.Red
        Me.bt5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt5.Location = New System.Drawing.Point(665, 125)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(50, 50)
        Me.bt5.TabIndex = 4
        Me.bt5.Text = "B"
        Me.bt5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt5, "Bor")
        Me.bt5.UseVisualStyleBackColor = False
        '
        'lbl71b
        '
        Me.lbl71b.AutoSize = True
        Me.lbl71b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl71b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl71b.Location = New System.Drawing.Point(920, 481)
        Me.lbl71b.Name = "lbl71b"
        Me.lbl71b.Size = New System.Drawing.Size(40, 14)
        Me.lbl71b.TabIndex = 404
        Me.lbl71b.Text = "22,989"
        Me.lbl71b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label235.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(920, 451)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(19, 14)
        Me.Label235.TabIndex = 403
        Me.Label235.Text = "71"
        '
        'bt71
        '
        Me.bt71.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt71.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt71.Location = New System.Drawing.Point(915, 447)
        Me.bt71.Name = "bt71"
        Me.bt71.Size = New System.Drawing.Size(50, 50)
        Me.bt71.TabIndex = 70
        Me.bt71.Text = "Lu"
        Me.bt71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt71.UseVisualStyleBackColor = False
        '
        'lbl70b
        '
        Me.lbl70b.AutoSize = True
        Me.lbl70b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl70b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl70b.Location = New System.Drawing.Point(867, 481)
        Me.lbl70b.Name = "lbl70b"
        Me.lbl70b.Size = New System.Drawing.Size(34, 14)
        Me.lbl70b.TabIndex = 401
        Me.lbl70b.Text = "1,008"
        Me.lbl70b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label237.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(870, 451)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(19, 14)
        Me.Label237.TabIndex = 400
        Me.Label237.Text = "70"
        '
        'bt70
        '
        Me.bt70.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt70.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt70.Location = New System.Drawing.Point(865, 447)
        Me.bt70.Name = "bt70"
        Me.bt70.Size = New System.Drawing.Size(50, 50)
        Me.bt70.TabIndex = 69
        Me.bt70.Text = "Yb"
        Me.bt70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt70.UseVisualStyleBackColor = False
        '
        'lbl66b
        '
        Me.lbl66b.AutoSize = True
        Me.lbl66b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl66b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl66b.Location = New System.Drawing.Point(670, 481)
        Me.lbl66b.Name = "lbl66b"
        Me.lbl66b.Size = New System.Drawing.Size(40, 14)
        Me.lbl66b.TabIndex = 398
        Me.lbl66b.Text = "22,989"
        Me.lbl66b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label239.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(670, 451)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(19, 14)
        Me.Label239.TabIndex = 397
        Me.Label239.Text = "66"
        '
        'bt66
        '
        Me.bt66.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt66.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt66.Location = New System.Drawing.Point(665, 447)
        Me.bt66.Name = "bt66"
        Me.bt66.Size = New System.Drawing.Size(50, 50)
        Me.bt66.TabIndex = 65
        Me.bt66.Text = "Dy"
        Me.bt66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt66.UseVisualStyleBackColor = False
        '
        'lbl68b
        '
        Me.lbl68b.AutoSize = True
        Me.lbl68b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl68b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl68b.Location = New System.Drawing.Point(770, 481)
        Me.lbl68b.Name = "lbl68b"
        Me.lbl68b.Size = New System.Drawing.Size(40, 14)
        Me.lbl68b.TabIndex = 395
        Me.lbl68b.Text = "22,989"
        Me.lbl68b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label241.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(770, 451)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(19, 14)
        Me.Label241.TabIndex = 394
        Me.Label241.Text = "68"
        '
        'bt68
        '
        Me.bt68.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt68.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt68.Location = New System.Drawing.Point(765, 447)
        Me.bt68.Name = "bt68"
        Me.bt68.Size = New System.Drawing.Size(50, 50)
        Me.bt68.TabIndex = 67
        Me.bt68.Text = "Er"
        Me.bt68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt68.UseVisualStyleBackColor = False
        '
        'lbl69b
        '
        Me.lbl69b.AutoSize = True
        Me.lbl69b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl69b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl69b.Location = New System.Drawing.Point(820, 481)
        Me.lbl69b.Name = "lbl69b"
        Me.lbl69b.Size = New System.Drawing.Size(34, 14)
        Me.lbl69b.TabIndex = 392
        Me.lbl69b.Text = "1,008"
        Me.lbl69b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label243.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(820, 451)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(19, 14)
        Me.Label243.TabIndex = 391
        Me.Label243.Text = "69"
        '
        'bt69
        '
        Me.bt69.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt69.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt69.Location = New System.Drawing.Point(815, 447)
        Me.bt69.Name = "bt69"
        Me.bt69.Size = New System.Drawing.Size(50, 50)
        Me.bt69.TabIndex = 68
        Me.bt69.Text = "Tm"
        Me.bt69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt69.UseVisualStyleBackColor = False
        '
        'lbl67b
        '
        Me.lbl67b.AutoSize = True
        Me.lbl67b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl67b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl67b.Location = New System.Drawing.Point(720, 481)
        Me.lbl67b.Name = "lbl67b"
        Me.lbl67b.Size = New System.Drawing.Size(40, 14)
        Me.lbl67b.TabIndex = 389
        Me.lbl67b.Text = "22,989"
        Me.lbl67b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label245.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(720, 451)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(19, 14)
        Me.Label245.TabIndex = 388
        Me.Label245.Text = "67"
        '
        'bt67
        '
        Me.bt67.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt67.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt67.Location = New System.Drawing.Point(715, 447)
        Me.bt67.Name = "bt67"
        Me.bt67.Size = New System.Drawing.Size(50, 50)
        Me.bt67.TabIndex = 66
        Me.bt67.Text = "Ho"
        Me.bt67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt67.UseVisualStyleBackColor = False
        '
        'lbl103b
        '
        Me.lbl103b.AutoSize = True
        Me.lbl103b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl103b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl103b.Location = New System.Drawing.Point(920, 549)
        Me.lbl103b.Name = "lbl103b"
        Me.lbl103b.Size = New System.Drawing.Size(40, 14)
        Me.lbl103b.TabIndex = 446
        Me.lbl103b.Text = "22,989"
        Me.lbl103b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label247.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(920, 521)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(25, 14)
        Me.Label247.TabIndex = 445
        Me.Label247.Text = "103"
        '
        'bt103
        '
        Me.bt103.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt103.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt103.Location = New System.Drawing.Point(915, 517)
        Me.bt103.Name = "bt103"
        Me.bt103.Size = New System.Drawing.Size(50, 50)
        Me.bt103.TabIndex = 102
        Me.bt103.Text = "Lr"
        Me.bt103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt103.UseVisualStyleBackColor = False
        '
        'lbl102b
        '
        Me.lbl102b.AutoSize = True
        Me.lbl102b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl102b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl102b.Location = New System.Drawing.Point(870, 549)
        Me.lbl102b.Name = "lbl102b"
        Me.lbl102b.Size = New System.Drawing.Size(34, 14)
        Me.lbl102b.TabIndex = 443
        Me.lbl102b.Text = "1,008"
        Me.lbl102b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label249.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(870, 521)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(25, 14)
        Me.Label249.TabIndex = 442
        Me.Label249.Text = "102"
        '
        'bt102
        '
        Me.bt102.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt102.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt102.Location = New System.Drawing.Point(865, 517)
        Me.bt102.Name = "bt102"
        Me.bt102.Size = New System.Drawing.Size(50, 50)
        Me.bt102.TabIndex = 101
        Me.bt102.Text = "No"
        Me.bt102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt102.UseVisualStyleBackColor = False
        '
        'lbl98b
        '
        Me.lbl98b.AutoSize = True
        Me.lbl98b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl98b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl98b.Location = New System.Drawing.Point(670, 549)
        Me.lbl98b.Name = "lbl98b"
        Me.lbl98b.Size = New System.Drawing.Size(40, 14)
        Me.lbl98b.TabIndex = 440
        Me.lbl98b.Text = "22,989"
        Me.lbl98b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label251.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(670, 521)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(19, 14)
        Me.Label251.TabIndex = 439
        Me.Label251.Text = "98"
        '
        'bt98
        '
        Me.bt98.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt98.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt98.Location = New System.Drawing.Point(665, 517)
        Me.bt98.Name = "bt98"
        Me.bt98.Size = New System.Drawing.Size(50, 50)
        Me.bt98.TabIndex = 97
        Me.bt98.Text = "Cf"
        Me.bt98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt98.UseVisualStyleBackColor = False
        '
        'lbl100b
        '
        Me.lbl100b.AutoSize = True
        Me.lbl100b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl100b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl100b.Location = New System.Drawing.Point(770, 549)
        Me.lbl100b.Name = "lbl100b"
        Me.lbl100b.Size = New System.Drawing.Size(40, 14)
        Me.lbl100b.TabIndex = 437
        Me.lbl100b.Text = "22,989"
        Me.lbl100b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label253.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(770, 521)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(25, 14)
        Me.Label253.TabIndex = 436
        Me.Label253.Text = "100"
        '
        'bt100
        '
        Me.bt100.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt100.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt100.Location = New System.Drawing.Point(765, 517)
        Me.bt100.Name = "bt100"
        Me.bt100.Size = New System.Drawing.Size(50, 50)
        Me.bt100.TabIndex = 99
        Me.bt100.Text = "Fm"
        Me.bt100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt100.UseVisualStyleBackColor = False
        '
        'lbl101b
        '
        Me.lbl101b.AutoSize = True
        Me.lbl101b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl101b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl101b.Location = New System.Drawing.Point(820, 549)
        Me.lbl101b.Name = "lbl101b"
        Me.lbl101b.Size = New System.Drawing.Size(34, 14)
        Me.lbl101b.TabIndex = 434
        Me.lbl101b.Text = "1,008"
        Me.lbl101b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label255.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(820, 521)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(25, 14)
        Me.Label255.TabIndex = 433
        Me.Label255.Text = "101"
        '
        'bt101
        '
        Me.bt101.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt101.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt101.Location = New System.Drawing.Point(815, 517)
        Me.bt101.Name = "bt101"
        Me.bt101.Size = New System.Drawing.Size(50, 50)
        Me.bt101.TabIndex = 100
        Me.bt101.Text = "Md"
        Me.bt101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt101.UseVisualStyleBackColor = False
        '
        'lbl99b
        '
        Me.lbl99b.AutoSize = True
        Me.lbl99b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl99b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl99b.Location = New System.Drawing.Point(720, 549)
        Me.lbl99b.Name = "lbl99b"
        Me.lbl99b.Size = New System.Drawing.Size(40, 14)
        Me.lbl99b.TabIndex = 431
        Me.lbl99b.Text = "22,989"
        Me.lbl99b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label257.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(720, 521)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(19, 14)
        Me.Label257.TabIndex = 430
        Me.Label257.Text = "99"
        '
        'bt99
        '
        Me.bt99.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt99.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt99.Location = New System.Drawing.Point(715, 517)
        Me.bt99.Name = "bt99"
        Me.bt99.Size = New System.Drawing.Size(50, 50)
        Me.bt99.TabIndex = 98
        Me.bt99.Text = "Es"
        Me.bt99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt99.UseVisualStyleBackColor = False
        '
        'lbl97b
        '
        Me.lbl97b.AutoSize = True
        Me.lbl97b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl97b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl97b.Location = New System.Drawing.Point(619, 549)
        Me.lbl97b.Name = "lbl97b"
        Me.lbl97b.Size = New System.Drawing.Size(40, 14)
        Me.lbl97b.TabIndex = 96
        Me.lbl97b.Text = "22,989"
        Me.lbl97b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label259.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(619, 521)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(19, 14)
        Me.Label259.TabIndex = 427
        Me.Label259.Text = "97"
        '
        'bt97
        '
        Me.bt97.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt97.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt97.Location = New System.Drawing.Point(615, 517)
        Me.bt97.Name = "bt97"
        Me.bt97.Size = New System.Drawing.Size(50, 50)
        Me.bt97.TabIndex = 56
        Me.bt97.Text = "Bk"
        Me.bt97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt97.UseVisualStyleBackColor = False
        '
        'lbl96b
        '
        Me.lbl96b.AutoSize = True
        Me.lbl96b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl96b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl96b.Location = New System.Drawing.Point(569, 549)
        Me.lbl96b.Name = "lbl96b"
        Me.lbl96b.Size = New System.Drawing.Size(34, 14)
        Me.lbl96b.TabIndex = 425
        Me.lbl96b.Text = "1,008"
        Me.lbl96b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label261.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(569, 521)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(19, 14)
        Me.Label261.TabIndex = 424
        Me.Label261.Text = "96"
        '
        'bt96
        '
        Me.bt96.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt96.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt96.Location = New System.Drawing.Point(565, 517)
        Me.bt96.Name = "bt96"
        Me.bt96.Size = New System.Drawing.Size(50, 50)
        Me.bt96.TabIndex = 95
        Me.bt96.Text = "Cm"
        Me.bt96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt96.UseVisualStyleBackColor = False
        '
        'lbl92b
        '
        Me.lbl92b.AutoSize = True
        Me.lbl92b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl92b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl92b.Location = New System.Drawing.Point(367, 549)
        Me.lbl92b.Name = "lbl92b"
        Me.lbl92b.Size = New System.Drawing.Size(40, 14)
        Me.lbl92b.TabIndex = 422
        Me.lbl92b.Text = "22,989"
        Me.lbl92b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label263.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(367, 521)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(19, 14)
        Me.Label263.TabIndex = 421
        Me.Label263.Text = "92"
        '
        'bt92
        '
        Me.bt92.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt92.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt92.Location = New System.Drawing.Point(365, 517)
        Me.bt92.Name = "bt92"
        Me.bt92.Size = New System.Drawing.Size(50, 50)
        Me.bt92.TabIndex = 91
        Me.bt92.Text = "U"
        Me.bt92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt92.UseVisualStyleBackColor = False
        '
        'lbl94b
        '
        Me.lbl94b.AutoSize = True
        Me.lbl94b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl94b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl94b.Location = New System.Drawing.Point(468, 549)
        Me.lbl94b.Name = "lbl94b"
        Me.lbl94b.Size = New System.Drawing.Size(40, 14)
        Me.lbl94b.TabIndex = 419
        Me.lbl94b.Text = "22,989"
        Me.lbl94b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label265.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(468, 521)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(19, 14)
        Me.Label265.TabIndex = 418
        Me.Label265.Text = "94"
        '
        'bt94
        '
        Me.bt94.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt94.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt94.Location = New System.Drawing.Point(465, 517)
        Me.bt94.Name = "bt94"
        Me.bt94.Size = New System.Drawing.Size(50, 50)
        Me.bt94.TabIndex = 93
        Me.bt94.Text = "Pu"
        Me.bt94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt94.UseVisualStyleBackColor = False
        '
        'lbl95b
        '
        Me.lbl95b.AutoSize = True
        Me.lbl95b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl95b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl95b.Location = New System.Drawing.Point(518, 549)
        Me.lbl95b.Name = "lbl95b"
        Me.lbl95b.Size = New System.Drawing.Size(34, 14)
        Me.lbl95b.TabIndex = 416
        Me.lbl95b.Text = "1,008"
        Me.lbl95b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label267.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(518, 521)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(19, 14)
        Me.Label267.TabIndex = 415
        Me.Label267.Text = "95"
        '
        'bt95
        '
        Me.bt95.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt95.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt95.Location = New System.Drawing.Point(515, 517)
        Me.bt95.Name = "bt95"
        Me.bt95.Size = New System.Drawing.Size(50, 50)
        Me.bt95.TabIndex = 94
        Me.bt95.Text = "Am"
        Me.bt95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt95.UseVisualStyleBackColor = False
        '
        'lbl91b
        '
        Me.lbl91b.AutoSize = True
        Me.lbl91b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl91b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl91b.Location = New System.Drawing.Point(317, 549)
        Me.lbl91b.Name = "lbl91b"
        Me.lbl91b.Size = New System.Drawing.Size(40, 14)
        Me.lbl91b.TabIndex = 413
        Me.lbl91b.Text = "22,989"
        Me.lbl91b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label269.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(317, 521)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(19, 14)
        Me.Label269.TabIndex = 412
        Me.Label269.Text = "91"
        '
        'bt91
        '
        Me.bt91.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt91.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt91.Location = New System.Drawing.Point(315, 517)
        Me.bt91.Name = "bt91"
    End Sub

End Class
