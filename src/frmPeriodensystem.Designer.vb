Partial Class frmPeriodensystem
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.bt3 = New System.Windows.Forms.Button()
        Me.lbl3a = New System.Windows.Forms.Label()
        Me.lbl3b = New System.Windows.Forms.Label()
        Me.lbl4b = New System.Windows.Forms.Label()
        Me.lbl4a = New System.Windows.Forms.Label()
        Me.bt4 = New System.Windows.Forms.Button()
        Me.lbl11b = New System.Windows.Forms.Label()
        Me.lbl11a = New System.Windows.Forms.Label()
        Me.bt11 = New System.Windows.Forms.Button()
        Me.lbl1b = New System.Windows.Forms.Label()
        Me.lbl1a = New System.Windows.Forms.Label()
        Me.bt1 = New System.Windows.Forms.Button()
        Me.lbl19b = New System.Windows.Forms.Label()
        Me.lbl19a = New System.Windows.Forms.Label()
        Me.bt19 = New System.Windows.Forms.Button()
        Me.lbl55b = New System.Windows.Forms.Label()
        Me.lblCs = New System.Windows.Forms.Label()
        Me.bt55 = New System.Windows.Forms.Button()
        Me.lbl12b = New System.Windows.Forms.Label()
        Me.lbl12a = New System.Windows.Forms.Label()
        Me.bt12 = New System.Windows.Forms.Button()
        Me.lbl37b = New System.Windows.Forms.Label()
        Me.lblRb = New System.Windows.Forms.Label()
        Me.bt37 = New System.Windows.Forms.Button()
        Me.lbl20b = New System.Windows.Forms.Label()
        Me.lbl20a = New System.Windows.Forms.Label()
        Me.bt20 = New System.Windows.Forms.Button()
        Me.lbl56b = New System.Windows.Forms.Label()
        Me.lblBa = New System.Windows.Forms.Label()
        Me.bt56 = New System.Windows.Forms.Button()
        Me.lbl88b = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.bt88 = New System.Windows.Forms.Button()
        Me.lbl38b = New System.Windows.Forms.Label()
        Me.lblSr = New System.Windows.Forms.Label()
        Me.bt38 = New System.Windows.Forms.Button()
        Me.lbl87b = New System.Windows.Forms.Label()
        Me.lblFr = New System.Windows.Forms.Label()
        Me.bt87 = New System.Windows.Forms.Button()
        Me.lbl58b = New System.Windows.Forms.Label()
        Me.lbl58a = New System.Windows.Forms.Label()
        Me.bt58 = New System.Windows.Forms.Button()
        Me.lbl89b = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.bt89 = New System.Windows.Forms.Button()
        Me.lbl22b = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.bt22 = New System.Windows.Forms.Button()
        Me.lbl72b = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.bt72 = New System.Windows.Forms.Button()
        Me.lbl104b = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.bt104 = New System.Windows.Forms.Button()
        Me.lbl40b = New System.Windows.Forms.Label()
        Me.lbl40a = New System.Windows.Forms.Label()
        Me.bt40 = New System.Windows.Forms.Button()
        Me.lbl21b = New System.Windows.Forms.Label()
        Me.lblSc = New System.Windows.Forms.Label()
        Me.bt21 = New System.Windows.Forms.Button()
        Me.lbl57b = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.bt57 = New System.Windows.Forms.Button()
        Me.lbl39b = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.bt39 = New System.Windows.Forms.Button()
        Me.lbl107b = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.bt107 = New System.Windows.Forms.Button()
        Me.lbl26b = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.bt26 = New System.Windows.Forms.Button()
        Me.lbl76b = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.bt76 = New System.Windows.Forms.Button()
        Me.lbl108b = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.bt108 = New System.Windows.Forms.Button()
        Me.lbl44b = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.bt44 = New System.Windows.Forms.Button()
        Me.lbl25b = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.bt25 = New System.Windows.Forms.Button()
        Me.lbl75b = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.bt75 = New System.Windows.Forms.Button()
        Me.lbl43b = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.bt43 = New System.Windows.Forms.Button()
        Me.lbl105b = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.bt105 = New System.Windows.Forms.Button()
        Me.lbl24b = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.bt24 = New System.Windows.Forms.Button()
        Me.lbl74b = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.bt74 = New System.Windows.Forms.Button()
        Me.lbl106b = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.bt106 = New System.Windows.Forms.Button()
        Me.lbl42b = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.bt42 = New System.Windows.Forms.Button()
        Me.lbl23b = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.bt23 = New System.Windows.Forms.Button()
        Me.lbl73b = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.bt73 = New System.Windows.Forms.Button()
        Me.lbl41b = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.bt41 = New System.Windows.Forms.Button()
        Me.lbl50b = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.bt50 = New System.Windows.Forms.Button()
        Me.lbl49b = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.bt49 = New System.Windows.Forms.Button()
        Me.lbl32b = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.bt32 = New System.Windows.Forms.Button()
        Me.lbl31b = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.bt31 = New System.Windows.Forms.Button()
        Me.lbl48b = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.bt48 = New System.Windows.Forms.Button()
        Me.lbl47b = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.bt47 = New System.Windows.Forms.Button()
        Me.lbl30b = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.bt30 = New System.Windows.Forms.Button()
        Me.lbl29b = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.bt29 = New System.Windows.Forms.Button()
        Me.lbl46b = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.bt46 = New System.Windows.Forms.Button()
        Me.lbl45b = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.bt45 = New System.Windows.Forms.Button()
        Me.lbl28b = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.bt28 = New System.Windows.Forms.Button()
        Me.lbl27b = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.bt27 = New System.Windows.Forms.Button()
        Me.lbl82b = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.bt82 = New System.Windows.Forms.Button()
        Me.lbl114b = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.bt114 = New System.Windows.Forms.Button()
        Me.lbl81b = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.bt81 = New System.Windows.Forms.Button()
        Me.lbl113b = New System.Windows.Forms.Label()
        Me.lbl113a = New System.Windows.Forms.Label()
        Me.bt113 = New System.Windows.Forms.Button()
        Me.lbl80b = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.bt80 = New System.Windows.Forms.Button()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.bt112 = New System.Windows.Forms.Button()
        Me.lbl79b = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.bt79 = New System.Windows.Forms.Button()
        Me.lbl111b = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.bt111 = New System.Windows.Forms.Button()
        Me.lbl78b = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.bt78 = New System.Windows.Forms.Button()
        Me.lbl110b = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.bt110 = New System.Windows.Forms.Button()
        Me.lbl77b = New System.Windows.Forms.Label()
        Me.bt77 = New System.Windows.Forms.Button()
        Me.lbl109b = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.bt109 = New System.Windows.Forms.Button()
        Me.lbl64b = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.bt64 = New System.Windows.Forms.Button()
        Me.lbl60b = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.bt60 = New System.Windows.Forms.Button()
        Me.lbl62b = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.bt62 = New System.Windows.Forms.Button()
        Me.lbl63b = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.bt63 = New System.Windows.Forms.Button()
        Me.lbl59b = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.bt59 = New System.Windows.Forms.Button()
        Me.lbl61b = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.bt61 = New System.Windows.Forms.Button()
        Me.lbl86b = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.bt86 = New System.Windows.Forms.Button()
        Me.lbl118b = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.bt118 = New System.Windows.Forms.Button()
        Me.lbl85b = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.bt85 = New System.Windows.Forms.Button()
        Me.lbl117b = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.bt117 = New System.Windows.Forms.Button()
        Me.lbl84b = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.bt84 = New System.Windows.Forms.Button()
        Me.lbl116b = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.bt116 = New System.Windows.Forms.Button()
        Me.lbl83b = New System.Windows.Forms.Label()
        Me.bt83 = New System.Windows.Forms.Button()
        Me.lbl115b = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.bt115 = New System.Windows.Forms.Button()
        Me.lbl8b = New System.Windows.Forms.Label()
        Me.lbl8a = New System.Windows.Forms.Label()
        Me.bt8 = New System.Windows.Forms.Button()
        Me.lbl2b = New System.Windows.Forms.Label()
        Me.lbl2a = New System.Windows.Forms.Label()
        Me.bt2 = New System.Windows.Forms.Button()
        Me.lbl10b = New System.Windows.Forms.Label()
        Me.lbl10a = New System.Windows.Forms.Label()
        Me.bt10 = New System.Windows.Forms.Button()
        Me.lbl7b = New System.Windows.Forms.Label()
        Me.lbl7a = New System.Windows.Forms.Label()
        Me.bt7 = New System.Windows.Forms.Button()
        Me.lbl65b = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.bt65 = New System.Windows.Forms.Button()
        Me.lbl9b = New System.Windows.Forms.Label()
        Me.lbl9a = New System.Windows.Forms.Label()
        Me.bt9 = New System.Windows.Forms.Button()
        Me.lbl18b = New System.Windows.Forms.Label()
        Me.lbl18a = New System.Windows.Forms.Label()
        Me.bt18 = New System.Windows.Forms.Button()
        Me.lbl54b = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.bt54 = New System.Windows.Forms.Button()
        Me.lbl36b = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.bt36 = New System.Windows.Forms.Button()
        Me.lbl17b = New System.Windows.Forms.Label()
        Me.lbl17a = New System.Windows.Forms.Label()
        Me.bt17 = New System.Windows.Forms.Button()
        Me.lbl53b = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.bt53 = New System.Windows.Forms.Button()
        Me.lbl35b = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.bt35 = New System.Windows.Forms.Button()
        Me.lbl16b = New System.Windows.Forms.Label()
        Me.lbl16a = New System.Windows.Forms.Label()
        Me.bt16 = New System.Windows.Forms.Button()
        Me.lbl52b = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.bt52 = New System.Windows.Forms.Button()
        Me.lbl34b = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.bt34 = New System.Windows.Forms.Button()
        Me.lbl15b = New System.Windows.Forms.Label()
        Me.bt15 = New System.Windows.Forms.Button()
        Me.lbl51b = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.bt51 = New System.Windows.Forms.Button()
        Me.lbl33b = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.bt33 = New System.Windows.Forms.Button()
        Me.lbl15a = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.lbl14b = New System.Windows.Forms.Label()
        Me.lbl14a = New System.Windows.Forms.Label()
        Me.bt14 = New System.Windows.Forms.Button()
        Me.lbl13b = New System.Windows.Forms.Label()
        Me.lbl13a = New System.Windows.Forms.Label()
        Me.bt13 = New System.Windows.Forms.Button()
        Me.lbl6b = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.bt6 = New System.Windows.Forms.Button()
        Me.lbl5b = New System.Windows.Forms.Label()
        Me.lbl5a = New System.Windows.Forms.Label()
        Me.bt5 = New System.Windows.Forms.Button()
        Me.lbl71b = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.bt71 = New System.Windows.Forms.Button()
        Me.lbl70b = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.bt70 = New System.Windows.Forms.Button()
        Me.lbl66b = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.bt66 = New System.Windows.Forms.Button()
        Me.lbl68b = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.bt68 = New System.Windows.Forms.Button()
        Me.lbl69b = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.bt69 = New System.Windows.Forms.Button()
        Me.lbl67b = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.bt67 = New System.Windows.Forms.Button()
        Me.lbl103b = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.bt103 = New System.Windows.Forms.Button()
        Me.lbl102b = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.bt102 = New System.Windows.Forms.Button()
        Me.lbl98b = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.bt98 = New System.Windows.Forms.Button()
        Me.lbl100b = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.bt100 = New System.Windows.Forms.Button()
        Me.lbl101b = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.bt101 = New System.Windows.Forms.Button()
        Me.lbl99b = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.bt99 = New System.Windows.Forms.Button()
        Me.lbl97b = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.bt97 = New System.Windows.Forms.Button()
        Me.lbl96b = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.bt96 = New System.Windows.Forms.Button()
        Me.lbl92b = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.bt92 = New System.Windows.Forms.Button()
        Me.lbl94b = New System.Windows.Forms.Label()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.bt94 = New System.Windows.Forms.Button()
        Me.lbl95b = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.bt95 = New System.Windows.Forms.Button()
        Me.lbl91b = New System.Windows.Forms.Label()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.bt91 = New System.Windows.Forms.Button()
        Me.lbl93b = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.bt93 = New System.Windows.Forms.Button()
        Me.lbl90b = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.bt90 = New System.Windows.Forms.Button()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.EditElementeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntdeckerDerElementeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl112b = New System.Windows.Forms.Label()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(216, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(410, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Periodensystem der Elemente"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(334, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(162, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Langperiodensytem"
        '
        'bt3
        '
        Me.bt3.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3.Location = New System.Drawing.Point(65, 125)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(50, 50)
        Me.bt3.TabIndex = 2
        Me.bt3.Text = "Li"
        Me.bt3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt3, "Lithium")
        Me.bt3.UseVisualStyleBackColor = False
        '
        'lbl3a
        '
        Me.lbl3a.AutoSize = True
        Me.lbl3a.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl3a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3a.Location = New System.Drawing.Point(70, 129)
        Me.lbl3a.Name = "lbl3a"
        Me.lbl3a.Size = New System.Drawing.Size(13, 14)
        Me.lbl3a.TabIndex = 5
        Me.lbl3a.Text = "3"
        Me.ToolTip.SetToolTip(Me.lbl3a, "Lithium")
        '
        'lbl3b
        '
        Me.lbl3b.AutoSize = True
        Me.lbl3b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl3b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3b.Location = New System.Drawing.Point(70, 156)
        Me.lbl3b.Name = "lbl3b"
        Me.lbl3b.Size = New System.Drawing.Size(28, 14)
        Me.lbl3b.TabIndex = 6
        Me.lbl3b.Text = "6,94"
        Me.lbl3b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl3b, "Lithium")
        '
        'lbl4b
        '
        Me.lbl4b.AutoSize = True
        Me.lbl4b.BackColor = System.Drawing.Color.Yellow
        Me.lbl4b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4b.Location = New System.Drawing.Point(121, 157)
        Me.lbl4b.Name = "lbl4b"
        Me.lbl4b.Size = New System.Drawing.Size(28, 14)
        Me.lbl4b.TabIndex = 9
        Me.lbl4b.Text = "9,01"
        Me.lbl4b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl4b, "Beryllium")
        '
        'lbl4a
        '
        Me.lbl4a.AutoSize = True
        Me.lbl4a.BackColor = System.Drawing.Color.Yellow
        Me.lbl4a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4a.Location = New System.Drawing.Point(121, 129)
        Me.lbl4a.Name = "lbl4a"
        Me.lbl4a.Size = New System.Drawing.Size(13, 14)
        Me.lbl4a.TabIndex = 8
        Me.lbl4a.Text = "4"
        Me.ToolTip.SetToolTip(Me.lbl4a, "Beryllium")
        '
        'bt4
        '
        Me.bt4.BackColor = System.Drawing.Color.Yellow
        Me.bt4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4.Location = New System.Drawing.Point(115, 125)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(50, 50)
        Me.bt4.TabIndex = 3
        Me.bt4.Text = "Be"
        Me.bt4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt4, "Beryllium")
        Me.bt4.UseVisualStyleBackColor = False
        '
        'lbl11b
        '
        Me.lbl11b.AutoSize = True
        Me.lbl11b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl11b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11b.Location = New System.Drawing.Point(69, 207)
        Me.lbl11b.Name = "lbl11b"
        Me.lbl11b.Size = New System.Drawing.Size(40, 14)
        Me.lbl11b.TabIndex = 12
        Me.lbl11b.Text = "22,989"
        Me.lbl11b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl11b, "Natrium")
        '
        'lbl11a
        '
        Me.lbl11a.AutoSize = True
        Me.lbl11a.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl11a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11a.Location = New System.Drawing.Point(70, 179)
        Me.lbl11a.Name = "lbl11a"
        Me.lbl11a.Size = New System.Drawing.Size(18, 14)
        Me.lbl11a.TabIndex = 11
        Me.lbl11a.Text = "11"
        Me.ToolTip.SetToolTip(Me.lbl11a, "Natrium")
        '
        'bt11
        '
        Me.bt11.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt11.Location = New System.Drawing.Point(65, 175)
        Me.bt11.Name = "bt11"
        Me.bt11.Size = New System.Drawing.Size(50, 50)
        Me.bt11.TabIndex = 10
        Me.bt11.Text = "Na"
        Me.bt11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt11, "Natrium")
        Me.bt11.UseVisualStyleBackColor = False
        '
        'lbl1b
        '
        Me.lbl1b.AutoSize = True
        Me.lbl1b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl1b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1b.Location = New System.Drawing.Point(71, 107)
        Me.lbl1b.Name = "lbl1b"
        Me.lbl1b.Size = New System.Drawing.Size(34, 14)
        Me.lbl1b.TabIndex = 15
        Me.lbl1b.Text = "1,008"
        Me.lbl1b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl1b, "Wasserstoff")
        '
        'lbl1a
        '
        Me.lbl1a.AutoSize = True
        Me.lbl1a.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl1a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1a.Location = New System.Drawing.Point(70, 79)
        Me.lbl1a.Name = "lbl1a"
        Me.lbl1a.Size = New System.Drawing.Size(13, 14)
        Me.lbl1a.TabIndex = 14
        Me.lbl1a.Text = "1"
        Me.ToolTip.SetToolTip(Me.lbl1a, "Wasserstoff")
        '
        'bt1
        '
        Me.bt1.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1.Location = New System.Drawing.Point(65, 75)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(50, 50)
        Me.bt1.TabIndex = 0
        Me.bt1.Text = "H"
        Me.bt1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt1, "Wasserstoff")
        Me.bt1.UseVisualStyleBackColor = False
        '
        'lbl19b
        '
        Me.lbl19b.AutoSize = True
        Me.lbl19b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl19b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19b.Location = New System.Drawing.Point(69, 257)
        Me.lbl19b.Name = "lbl19b"
        Me.lbl19b.Size = New System.Drawing.Size(34, 14)
        Me.lbl19b.TabIndex = 27
        Me.lbl19b.Text = "39,10"
        Me.lbl19b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl19a
        '
        Me.lbl19a.AutoSize = True
        Me.lbl19a.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl19a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19a.Location = New System.Drawing.Point(70, 229)
        Me.lbl19a.Name = "lbl19a"
        Me.lbl19a.Size = New System.Drawing.Size(19, 14)
        Me.lbl19a.TabIndex = 26
        Me.lbl19a.Text = "19"
        '
        'bt19
        '
        Me.bt19.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt19.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt19.Location = New System.Drawing.Point(65, 225)
        Me.bt19.Name = "bt19"
        Me.bt19.Size = New System.Drawing.Size(50, 50)
        Me.bt19.TabIndex = 18
        Me.bt19.Text = "K"
        Me.bt19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt19, "Kalium")
        Me.bt19.UseVisualStyleBackColor = False
        '
        'lbl55b
        '
        Me.lbl55b.AutoSize = True
        Me.lbl55b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl55b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl55b.Location = New System.Drawing.Point(69, 357)
        Me.lbl55b.Name = "lbl55b"
        Me.lbl55b.Size = New System.Drawing.Size(40, 14)
        Me.lbl55b.TabIndex = 24
        Me.lbl55b.Text = "132,91"
        Me.lbl55b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl55b, "Zäsium")
        '
        'lblCs
        '
        Me.lblCs.AutoSize = True
        Me.lblCs.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblCs.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs.Location = New System.Drawing.Point(70, 329)
        Me.lblCs.Name = "lblCs"
        Me.lblCs.Size = New System.Drawing.Size(19, 14)
        Me.lblCs.TabIndex = 23
        Me.lblCs.Text = "55"
        Me.ToolTip.SetToolTip(Me.lblCs, "Zäsium")
        '
        'bt55
        '
        Me.bt55.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt55.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt55.Location = New System.Drawing.Point(65, 325)
        Me.bt55.Name = "bt55"
        Me.bt55.Size = New System.Drawing.Size(50, 50)
        Me.bt55.TabIndex = 54
        Me.bt55.Text = "Cs"
        Me.bt55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt55, "Zäsium")
        Me.bt55.UseVisualStyleBackColor = False
        '
        'lbl12b
        '
        Me.lbl12b.AutoSize = True
        Me.lbl12b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl12b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12b.Location = New System.Drawing.Point(121, 207)
        Me.lbl12b.Name = "lbl12b"
        Me.lbl12b.Size = New System.Drawing.Size(34, 14)
        Me.lbl12b.TabIndex = 21
        Me.lbl12b.Text = "24,31"
        Me.lbl12b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl12b, "Magnesium")
        '
        'lbl12a
        '
        Me.lbl12a.AutoSize = True
        Me.lbl12a.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl12a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12a.Location = New System.Drawing.Point(121, 179)
        Me.lbl12a.Name = "lbl12a"
        Me.lbl12a.Size = New System.Drawing.Size(19, 14)
        Me.lbl12a.TabIndex = 20
        Me.lbl12a.Text = "12"
        Me.ToolTip.SetToolTip(Me.lbl12a, "Magnesium")
        '
        'bt12
        '
        Me.bt12.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt12.Location = New System.Drawing.Point(115, 175)
        Me.bt12.Name = "bt12"
        Me.bt12.Size = New System.Drawing.Size(50, 50)
        Me.bt12.TabIndex = 11
        Me.bt12.Text = "Mg"
        Me.bt12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt12, "Magnesium")
        Me.bt12.UseVisualStyleBackColor = False
        '
        'lbl37b
        '
        Me.lbl37b.AutoSize = True
        Me.lbl37b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl37b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl37b.Location = New System.Drawing.Point(69, 307)
        Me.lbl37b.Name = "lbl37b"
        Me.lbl37b.Size = New System.Drawing.Size(34, 14)
        Me.lbl37b.TabIndex = 18
        Me.lbl37b.Text = "85,47"
        Me.lbl37b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl37b, "Rubidium")
        '
        'lblRb
        '
        Me.lblRb.AutoSize = True
        Me.lblRb.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblRb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRb.Location = New System.Drawing.Point(70, 279)
        Me.lblRb.Name = "lblRb"
        Me.lblRb.Size = New System.Drawing.Size(19, 14)
        Me.lblRb.TabIndex = 17
        Me.lblRb.Text = "37"
        Me.ToolTip.SetToolTip(Me.lblRb, "Rubidium")
        '
        'bt37
        '
        Me.bt37.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt37.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt37.Location = New System.Drawing.Point(65, 275)
        Me.bt37.Name = "bt37"
        Me.bt37.Size = New System.Drawing.Size(50, 50)
        Me.bt37.TabIndex = 36
        Me.bt37.Text = "Rb"
        Me.bt37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt37, "Rubidium")
        Me.bt37.UseVisualStyleBackColor = False
        '
        'lbl20b
        '
        Me.lbl20b.AutoSize = True
        Me.lbl20b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl20b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20b.Location = New System.Drawing.Point(121, 257)
        Me.lbl20b.Name = "lbl20b"
        Me.lbl20b.Size = New System.Drawing.Size(34, 14)
        Me.lbl20b.TabIndex = 39
        Me.lbl20b.Text = "40,08"
        Me.lbl20b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl20b, "Kalzium")
        '
        'lbl20a
        '
        Me.lbl20a.AutoSize = True
        Me.lbl20a.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl20a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20a.Location = New System.Drawing.Point(121, 229)
        Me.lbl20a.Name = "lbl20a"
        Me.lbl20a.Size = New System.Drawing.Size(19, 14)
        Me.lbl20a.TabIndex = 38
        Me.lbl20a.Text = "20"
        Me.ToolTip.SetToolTip(Me.lbl20a, "Kalzium")
        '
        'bt20
        '
        Me.bt20.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt20.Location = New System.Drawing.Point(115, 225)
        Me.bt20.Name = "bt20"
        Me.bt20.Size = New System.Drawing.Size(50, 50)
        Me.bt20.TabIndex = 19
        Me.bt20.Text = "Ca"
        Me.bt20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt20, "Kalzium")
        Me.bt20.UseVisualStyleBackColor = False
        '
        'lbl56b
        '
        Me.lbl56b.AutoSize = True
        Me.lbl56b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl56b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl56b.Location = New System.Drawing.Point(121, 357)
        Me.lbl56b.Name = "lbl56b"
        Me.lbl56b.Size = New System.Drawing.Size(40, 14)
        Me.lbl56b.TabIndex = 36
        Me.lbl56b.Text = "137,34"
        Me.lbl56b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl56b, "Barium")
        '
        'lblBa
        '
        Me.lblBa.AutoSize = True
        Me.lblBa.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblBa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBa.Location = New System.Drawing.Point(121, 329)
        Me.lblBa.Name = "lblBa"
        Me.lblBa.Size = New System.Drawing.Size(19, 14)
        Me.lblBa.TabIndex = 35
        Me.lblBa.Text = "56"
        '
        'bt56
        '
        Me.bt56.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt56.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt56.Location = New System.Drawing.Point(115, 325)
        Me.bt56.Name = "bt56"
        Me.bt56.Size = New System.Drawing.Size(50, 50)
        Me.bt56.TabIndex = 55
        Me.bt56.Text = "Ba"
        Me.bt56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt56, "Barium")
        Me.bt56.UseVisualStyleBackColor = False
        '
        'lbl88b
        '
        Me.lbl88b.AutoSize = True
        Me.lbl88b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl88b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl88b.Location = New System.Drawing.Point(121, 407)
        Me.lbl88b.Name = "lbl88b"
        Me.lbl88b.Size = New System.Drawing.Size(33, 14)
        Me.lbl88b.TabIndex = 33
        Me.lbl88b.Text = "[226]"
        Me.lbl88b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(119, 379)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 14)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "88"
        '
        'bt88
        '
        Me.bt88.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt88.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt88.Location = New System.Drawing.Point(115, 375)
        Me.bt88.Name = "bt88"
        Me.bt88.Size = New System.Drawing.Size(50, 50)
        Me.bt88.TabIndex = 87
        Me.bt88.Text = "Ra"
        Me.bt88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt88.UseVisualStyleBackColor = False
        '
        'lbl38b
        '
        Me.lbl38b.AutoSize = True
        Me.lbl38b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl38b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl38b.Location = New System.Drawing.Point(121, 307)
        Me.lbl38b.Name = "lbl38b"
        Me.lbl38b.Size = New System.Drawing.Size(34, 14)
        Me.lbl38b.TabIndex = 30
        Me.lbl38b.Text = "87,62"
        Me.lbl38b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl38b, "Strontium")
        '
        'lblSr
        '
        Me.lblSr.AutoSize = True
        Me.lblSr.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblSr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSr.Location = New System.Drawing.Point(121, 279)
        Me.lblSr.Name = "lblSr"
        Me.lblSr.Size = New System.Drawing.Size(19, 14)
        Me.lblSr.TabIndex = 29
        Me.lblSr.Text = "38"
        Me.ToolTip.SetToolTip(Me.lblSr, "Strontium")
        '
        'bt38
        '
        Me.bt38.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt38.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt38.Location = New System.Drawing.Point(115, 275)
        Me.bt38.Name = "bt38"
        Me.bt38.Size = New System.Drawing.Size(50, 50)
        Me.bt38.TabIndex = 37
        Me.bt38.Text = "Sr"
        Me.bt38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt38, "Strontium")
        Me.bt38.UseVisualStyleBackColor = False
        '
        'lbl87b
        '
        Me.lbl87b.AutoSize = True
        Me.lbl87b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl87b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl87b.Location = New System.Drawing.Point(69, 407)
        Me.lbl87b.Name = "lbl87b"
        Me.lbl87b.Size = New System.Drawing.Size(33, 14)
        Me.lbl87b.TabIndex = 51
        Me.lbl87b.Tag = "[223]"
        Me.lbl87b.Text = "[223]"
        Me.lbl87b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl87b, "Franzium")
        '
        'lblFr
        '
        Me.lblFr.AutoSize = True
        Me.lblFr.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblFr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFr.Location = New System.Drawing.Point(69, 379)
        Me.lblFr.Name = "lblFr"
        Me.lblFr.Size = New System.Drawing.Size(19, 14)
        Me.lblFr.TabIndex = 50
        Me.lblFr.Text = "87"
        Me.ToolTip.SetToolTip(Me.lblFr, "Franzium")
        '
        'bt87
        '
        Me.bt87.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt87.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt87.Location = New System.Drawing.Point(65, 375)
        Me.bt87.Name = "bt87"
        Me.bt87.Size = New System.Drawing.Size(50, 50)
        Me.bt87.TabIndex = 86
        Me.bt87.Text = "Fr"
        Me.bt87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt87, "Franzium")
        Me.bt87.UseVisualStyleBackColor = False
        '
        'lbl58b
        '
        Me.lbl58b.AutoSize = True
        Me.lbl58b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl58b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl58b.Location = New System.Drawing.Point(267, 481)
        Me.lbl58b.Name = "lbl58b"
        Me.lbl58b.Size = New System.Drawing.Size(40, 14)
        Me.lbl58b.TabIndex = 48
        Me.lbl58b.Text = "140,12"
        Me.lbl58b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl58a
        '
        Me.lbl58a.AutoSize = True
        Me.lbl58a.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl58a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl58a.Location = New System.Drawing.Point(267, 451)
        Me.lbl58a.Name = "lbl58a"
        Me.lbl58a.Size = New System.Drawing.Size(19, 14)
        Me.lbl58a.TabIndex = 47
        Me.lbl58a.Text = "58"
        '
        'bt58
        '
        Me.bt58.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt58.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt58.Location = New System.Drawing.Point(265, 447)
        Me.bt58.Name = "bt58"
        Me.bt58.Size = New System.Drawing.Size(50, 50)
        Me.bt58.TabIndex = 57
        Me.bt58.Text = "Ce"
        Me.bt58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt58.UseVisualStyleBackColor = False
        '
        'lbl89b
        '
        Me.lbl89b.AutoSize = True
        Me.lbl89b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl89b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl89b.Location = New System.Drawing.Point(168, 407)
        Me.lbl89b.Name = "lbl89b"
        Me.lbl89b.Size = New System.Drawing.Size(34, 14)
        Me.lbl89b.TabIndex = 91
        Me.lbl89b.Text = "1,008"
        Me.lbl89b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(168, 378)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(27, 14)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "89**"
        '
        'bt89
        '
        Me.bt89.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt89.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt89.Location = New System.Drawing.Point(165, 375)
        Me.bt89.Name = "bt89"
        Me.bt89.Size = New System.Drawing.Size(50, 50)
        Me.bt89.TabIndex = 88
        Me.bt89.Text = "Ac"
        Me.bt89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt89.UseVisualStyleBackColor = False
        '
        'lbl22b
        '
        Me.lbl22b.AutoSize = True
        Me.lbl22b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl22b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22b.Location = New System.Drawing.Point(217, 257)
        Me.lbl22b.Name = "lbl22b"
        Me.lbl22b.Size = New System.Drawing.Size(34, 14)
        Me.lbl22b.TabIndex = 84
        Me.lbl22b.Text = "47,90"
        Me.lbl22b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(217, 229)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(19, 14)
        Me.Label40.TabIndex = 83
        Me.Label40.Text = "22"
        '
        'bt22
        '
        Me.bt22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt22.Location = New System.Drawing.Point(215, 225)
        Me.bt22.Name = "bt22"
        Me.bt22.Size = New System.Drawing.Size(50, 50)
        Me.bt22.TabIndex = 21
        Me.bt22.Text = "Ti"
        Me.bt22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt22.UseVisualStyleBackColor = False
        '
        'lbl72b
        '
        Me.lbl72b.AutoSize = True
        Me.lbl72b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl72b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl72b.Location = New System.Drawing.Point(217, 357)
        Me.lbl72b.Name = "lbl72b"
        Me.lbl72b.Size = New System.Drawing.Size(40, 14)
        Me.lbl72b.TabIndex = 81
        Me.lbl72b.Text = "178,49"
        Me.lbl72b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(217, 328)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 14)
        Me.Label42.TabIndex = 80
        Me.Label42.Text = "72"
        '
        'bt72
        '
        Me.bt72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt72.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt72.Location = New System.Drawing.Point(215, 325)
        Me.bt72.Name = "bt72"
        Me.bt72.Size = New System.Drawing.Size(50, 50)
        Me.bt72.TabIndex = 71
        Me.bt72.Text = "Hf"
        Me.bt72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt72.UseVisualStyleBackColor = False
        '
        'lbl104b
        '
        Me.lbl104b.AutoSize = True
        Me.lbl104b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl104b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl104b.Location = New System.Drawing.Point(217, 407)
        Me.lbl104b.Name = "lbl104b"
        Me.lbl104b.Size = New System.Drawing.Size(33, 14)
        Me.lbl104b.TabIndex = 78
        Me.lbl104b.Text = "[260]"
        Me.lbl104b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(217, 378)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(25, 14)
        Me.Label44.TabIndex = 77
        Me.Label44.Text = "104"
        '
        'bt104
        '
        Me.bt104.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt104.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt104.Location = New System.Drawing.Point(215, 375)
        Me.bt104.Name = "bt104"
        Me.bt104.Size = New System.Drawing.Size(50, 50)
        Me.bt104.TabIndex = 103
        Me.bt104.Text = "Rf"
        Me.bt104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt104.UseVisualStyleBackColor = False
        '
        'lbl40b
        '
        Me.lbl40b.AutoSize = True
        Me.lbl40b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl40b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl40b.Location = New System.Drawing.Point(217, 307)
        Me.lbl40b.Name = "lbl40b"
        Me.lbl40b.Size = New System.Drawing.Size(34, 14)
        Me.lbl40b.TabIndex = 75
        Me.lbl40b.Text = "91,22"
        Me.lbl40b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl40a
        '
        Me.lbl40a.AutoSize = True
        Me.lbl40a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl40a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl40a.Location = New System.Drawing.Point(217, 278)
        Me.lbl40a.Name = "lbl40a"
        Me.lbl40a.Size = New System.Drawing.Size(19, 14)
        Me.lbl40a.TabIndex = 74
        Me.lbl40a.Text = "40"
        '
        'bt40
        '
        Me.bt40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt40.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt40.Location = New System.Drawing.Point(215, 275)
        Me.bt40.Name = "bt40"
        Me.bt40.Size = New System.Drawing.Size(50, 50)
        Me.bt40.TabIndex = 39
        Me.bt40.Text = "Zr"
        Me.bt40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt40.UseVisualStyleBackColor = False
        '
        'lbl21b
        '
        Me.lbl21b.AutoSize = True
        Me.lbl21b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl21b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
