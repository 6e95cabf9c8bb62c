Partial Class frmPeriodensystemKurz
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.EditElementeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.bt14 = New System.Windows.Forms.Button()
        Me.bt13 = New System.Windows.Forms.Button()
        Me.bt6 = New System.Windows.Forms.Button()
        Me.bt5 = New System.Windows.Forms.Button()
        Me.bt8 = New System.Windows.Forms.Button()
        Me.lbl2b = New System.Windows.Forms.Label()
        Me.lbl2a = New System.Windows.Forms.Label()
        Me.bt2 = New System.Windows.Forms.Button()
        Me.bt10 = New System.Windows.Forms.Button()
        Me.bt7 = New System.Windows.Forms.Button()
        Me.bt9 = New System.Windows.Forms.Button()
        Me.bt18 = New System.Windows.Forms.Button()
        Me.bt17 = New System.Windows.Forms.Button()
        Me.bt16 = New System.Windows.Forms.Button()
        Me.bt15 = New System.Windows.Forms.Button()
        Me.bt47 = New System.Windows.Forms.Button()
        Me.bt46 = New System.Windows.Forms.Button()
        Me.bt45 = New System.Windows.Forms.Button()
        Me.bt44 = New System.Windows.Forms.Button()
        Me.lbl21b = New System.Windows.Forms.Label()
        Me.lblSc = New System.Windows.Forms.Label()
        Me.bt21 = New System.Windows.Forms.Button()
        Me.lbl87b = New System.Windows.Forms.Label()
        Me.lblFr = New System.Windows.Forms.Label()
        Me.bt87 = New System.Windows.Forms.Button()
        Me.lbl20b = New System.Windows.Forms.Label()
        Me.lbl20a = New System.Windows.Forms.Label()
        Me.bt20 = New System.Windows.Forms.Button()
        Me.lbl56b = New System.Windows.Forms.Label()
        Me.bt56 = New System.Windows.Forms.Button()
        Me.lbl38b = New System.Windows.Forms.Label()
        Me.lblSr = New System.Windows.Forms.Label()
        Me.bt38 = New System.Windows.Forms.Button()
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
        Me.lbl1b = New System.Windows.Forms.Label()
        Me.lbl1a = New System.Windows.Forms.Label()
        Me.bt1 = New System.Windows.Forms.Button()
        Me.lbl11b = New System.Windows.Forms.Label()
        Me.lbl11a = New System.Windows.Forms.Label()
        Me.bt11 = New System.Windows.Forms.Button()
        Me.lbl4b = New System.Windows.Forms.Label()
        Me.lbl4a = New System.Windows.Forms.Label()
        Me.bt4 = New System.Windows.Forms.Button()
        Me.lbl3b = New System.Windows.Forms.Label()
        Me.lbl3a = New System.Windows.Forms.Label()
        Me.bt3 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.EntdeckerDerElementeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl112b = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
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
        Me.lbl14b = New System.Windows.Forms.Label()
        Me.lbl14a = New System.Windows.Forms.Label()
        Me.lbl13b = New System.Windows.Forms.Label()
        Me.lbl13a = New System.Windows.Forms.Label()
        Me.lbl6b = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lbl5b = New System.Windows.Forms.Label()
        Me.lbl5a = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.lbl15a = New System.Windows.Forms.Label()
        Me.lbl8b = New System.Windows.Forms.Label()
        Me.lbl8a = New System.Windows.Forms.Label()
        Me.lbl10b = New System.Windows.Forms.Label()
        Me.lbl10a = New System.Windows.Forms.Label()
        Me.lbl7b = New System.Windows.Forms.Label()
        Me.lbl7a = New System.Windows.Forms.Label()
        Me.lbl65b = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.bt65 = New System.Windows.Forms.Button()
        Me.lbl9b = New System.Windows.Forms.Label()
        Me.lbl9a = New System.Windows.Forms.Label()
        Me.lbl18b = New System.Windows.Forms.Label()
        Me.lbl18a = New System.Windows.Forms.Label()
        Me.lbl54b = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.bt54 = New System.Windows.Forms.Button()
        Me.lbl36b = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.bt36 = New System.Windows.Forms.Button()
        Me.lbl17b = New System.Windows.Forms.Label()
        Me.lbl17a = New System.Windows.Forms.Label()
        Me.lbl53b = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.bt53 = New System.Windows.Forms.Button()
        Me.lbl35b = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.bt35 = New System.Windows.Forms.Button()
        Me.lbl16b = New System.Windows.Forms.Label()
        Me.lbl16a = New System.Windows.Forms.Label()
        Me.lbl52b = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.bt52 = New System.Windows.Forms.Button()
        Me.lbl34b = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.bt34 = New System.Windows.Forms.Button()
        Me.lbl15b = New System.Windows.Forms.Label()
        Me.lbl51b = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.bt51 = New System.Windows.Forms.Button()
        Me.lbl33b = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.bt33 = New System.Windows.Forms.Button()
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
        Me.lbl59b = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.bt59 = New System.Windows.Forms.Button()
        Me.lbl61b = New System.Windows.Forms.Label()
        Me.bt63 = New System.Windows.Forms.Button()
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
        Me.lbl30b = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.bt30 = New System.Windows.Forms.Button()
        Me.lbl29b = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.bt29 = New System.Windows.Forms.Button()
        Me.lbl46b = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lbl45b = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.lbl28b = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.bt28 = New System.Windows.Forms.Button()
        Me.lbl27b = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.bt27 = New System.Windows.Forms.Button()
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
        Me.lbl57b = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.bt57 = New System.Windows.Forms.Button()
        Me.lbl39b = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.bt39 = New System.Windows.Forms.Button()
        Me.lbl58b = New System.Windows.Forms.Label()
        Me.lbl58a = New System.Windows.Forms.Label()
        Me.bt58 = New System.Windows.Forms.Button()
        Me.lblBa = New System.Windows.Forms.Label()
        Me.lbl88b = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.bt88 = New System.Windows.Forms.Button()
        Me.lbl19b = New System.Windows.Forms.Label()
        Me.lbl19a = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'EditElementeToolStripMenuItem
        '
        Me.EditElementeToolStripMenuItem.Name = "EditElementeToolStripMenuItem"
        Me.EditElementeToolStripMenuItem.Size = New System.Drawing.Size(214, 20)
        Me.EditElementeToolStripMenuItem.Text = "Eigenschaften der Elemente editieren"
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(724, 71)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(109, 20)
        Me.Label21.TabIndex = 1421
        Me.Label21.Text = "VII"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label21, "7. Hauptgruppe")
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(616, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(109, 20)
        Me.Label19.TabIndex = 1419
        Me.Label19.Text = "VI"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label19, "6. Hauptgruppe")
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(503, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(109, 20)
        Me.Label9.TabIndex = 1417
        Me.Label9.Text = "V"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label9, "5. Hauptgruppe")
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(394, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 20)
        Me.Label5.TabIndex = 1415
        Me.Label5.Text = "IV"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label5, "4. Hauptgruppe")
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(285, 74)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 20)
        Me.Label14.TabIndex = 1407
        Me.Label14.Text = "III"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label14, "3. Hauptgruppe")
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label68.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(223, 559)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(57, 19)
        Me.Label68.TabIndex = 1394
        Me.Label68.Text = "Symbol"
        Me.ToolTip.SetToolTip(Me.Label68, "Periode 1")
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(41, 618)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(69, 19)
        Me.Label61.TabIndex = 1388
        Me.Label61.Text = "Edelgase"
        Me.ToolTip.SetToolTip(Me.Label61, "Periode 1")
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(41, 604)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(44, 19)
        Me.Label38.TabIndex = 1387
        Me.Label38.Text = "sauer"
        Me.ToolTip.SetToolTip(Me.Label38, "Periode 1")
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(42, 583)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 19)
        Me.Label37.TabIndex = 1386
        Me.Label37.Text = "amphoter"
        Me.ToolTip.SetToolTip(Me.Label37, "Periode 1")
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(41, 555)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(58, 19)
        Me.Label34.TabIndex = 1385
        Me.Label34.Text = "basisch"
        Me.ToolTip.SetToolTip(Me.Label34, "Periode 1")
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(286, 577)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 13)
        Me.Label8.TabIndex = 1377
        Me.Label8.Text = "**Aktinide"
        Me.ToolTip.SetToolTip(Me.Label8, "Periode 1")
        '
        'Label290
        '
        Me.Label290.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label290.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(37, 457)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(25, 19)
        Me.Label290.TabIndex = 1375
        Me.Label290.Text = "7"
        Me.ToolTip.SetToolTip(Me.Label290, "Periode 7")
        '
        'Label289
        '
        Me.Label289.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label289.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.Location = New System.Drawing.Point(37, 377)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(25, 19)
        Me.Label289.TabIndex = 1374
        Me.Label289.Text = "6"
        Me.ToolTip.SetToolTip(Me.Label289, "Periode 6")
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label288.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(37, 297)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(25, 19)
        Me.Label288.TabIndex = 1373
        Me.Label288.Text = "5"
        Me.ToolTip.SetToolTip(Me.Label288, "Periode 5")
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label287.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(37, 217)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(25, 19)
        Me.Label287.TabIndex = 1372
        Me.Label287.Text = "4"
        Me.ToolTip.SetToolTip(Me.Label287, "Periode 4")
        '
        'Label286
        '
        Me.Label286.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label286.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(39, 158)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(25, 19)
        Me.Label286.TabIndex = 1371
        Me.Label286.Text = "3"
        Me.ToolTip.SetToolTip(Me.Label286, "Periode 3")
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label285.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(39, 118)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(25, 19)
        Me.Label285.TabIndex = 1370
        Me.Label285.Text = "2"
        Me.ToolTip.SetToolTip(Me.Label285, "Periode 2")
        '
        'Label284
        '
        Me.Label284.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label284.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(39, 78)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(25, 19)
        Me.Label284.TabIndex = 1369
        Me.Label284.Text = "1"
        Me.ToolTip.SetToolTip(Me.Label284, "Periode 1")
        '
        'Label281
        '
        Me.Label281.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(835, 35)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(38, 21)
        Me.Label281.TabIndex = 1366
        Me.Label281.Text = "VIII"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label281, "8. Hauptgruppe")
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label275.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(176, 68)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(109, 20)
        Me.Label275.TabIndex = 1365
        Me.Label275.Text = "II"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label275, "2. Hauptgruppe")
        '
        'Label274
        '
        Me.Label274.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(73, 35)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(25, 21)
        Me.Label274.TabIndex = 1364
        Me.Label274.Text = " I"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label274, "1. Hauptgruppe")
        '
        'bt14
        '
        Me.bt14.BackColor = System.Drawing.Color.Red
        Me.bt14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt14.Location = New System.Drawing.Point(395, 147)
        Me.bt14.Name = "bt14"
        Me.bt14.Size = New System.Drawing.Size(55, 40)
        Me.bt14.TabIndex = 13
        Me.bt14.Text = "Si"
        Me.bt14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt14, "Silizium")
        Me.bt14.UseVisualStyleBackColor = False
        '
        'bt13
        '
        Me.bt13.BackColor = System.Drawing.Color.Yellow
        Me.bt13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt13.Location = New System.Drawing.Point(285, 147)
        Me.bt13.Name = "bt13"
        Me.bt13.Size = New System.Drawing.Size(55, 40)
        Me.bt13.TabIndex = 12
        Me.bt13.Text = "Al"
        Me.bt13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt13, "Aluminium")
        Me.bt13.UseVisualStyleBackColor = False
        '
        'bt6
        '
        Me.bt6.BackColor = System.Drawing.Color.Red
        Me.bt6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt6.Location = New System.Drawing.Point(395, 107)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(55, 40)
        Me.bt6.TabIndex = 5
        Me.bt6.Text = "C"
        Me.bt6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt6, "Kohlenstoff")
        Me.bt6.UseVisualStyleBackColor = False
        '
        'bt5
        '
        Me.bt5.BackColor = System.Drawing.Color.Red
        Me.bt5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt5.Location = New System.Drawing.Point(285, 107)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(55, 40)
        Me.bt5.TabIndex = 4
        Me.bt5.Text = "B"
        Me.bt5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt5, "Bor")
        Me.bt5.UseVisualStyleBackColor = False
        '
        'bt8
        '
        Me.bt8.BackColor = System.Drawing.Color.Red
        Me.bt8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt8.Location = New System.Drawing.Point(615, 107)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(55, 40)
        Me.bt8.TabIndex = 7
        Me.bt8.Text = "O"
        Me.bt8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt8, "Sauerstoff")
        Me.bt8.UseVisualStyleBackColor = False
        '
        'lbl2b
        '
        Me.lbl2b.AutoSize = True
        Me.lbl2b.BackColor = System.Drawing.Color.Silver
        Me.lbl2b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2b.Location = New System.Drawing.Point(839, 89)
        Me.lbl2b.Name = "lbl2b"
        Me.lbl2b.Size = New System.Drawing.Size(34, 14)
        Me.lbl2b.TabIndex = 1
        Me.lbl2b.Text = "4,003"
        Me.lbl2b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl2b, "Helium")
        '
        'lbl2a
        '
        Me.lbl2a.AutoSize = True
        Me.lbl2a.BackColor = System.Drawing.Color.Silver
        Me.lbl2a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2a.Location = New System.Drawing.Point(839, 72)
        Me.lbl2a.Name = "lbl2a"
        Me.lbl2a.Size = New System.Drawing.Size(13, 14)
        Me.lbl2a.TabIndex = 1285
        Me.lbl2a.Text = "2"
        Me.ToolTip.SetToolTip(Me.lbl2a, "Helium")
        '
        'bt2
        '
        Me.bt2.BackColor = System.Drawing.Color.Silver
        Me.bt2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2.Location = New System.Drawing.Point(835, 67)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(55, 40)
        Me.bt2.TabIndex = 1
        Me.bt2.Text = "He"
        Me.bt2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt2, "Helium")
        Me.bt2.UseVisualStyleBackColor = False
        '
        'bt10
        '
        Me.bt10.BackColor = System.Drawing.Color.Silver
        Me.bt10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt10.Location = New System.Drawing.Point(835, 107)
        Me.bt10.Name = "bt10"
        Me.bt10.Size = New System.Drawing.Size(55, 40)
        Me.bt10.TabIndex = 9
        Me.bt10.Text = "Ne"
        Me.bt10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt10, "Neon")
        Me.bt10.UseVisualStyleBackColor = False
        '
        'bt7
        '
        Me.bt7.BackColor = System.Drawing.Color.Red
        Me.bt7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt7.Location = New System.Drawing.Point(505, 107)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(55, 40)
        Me.bt7.TabIndex = 6
        Me.bt7.Text = "N"
        Me.bt7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt7, "Stickstoff")
        Me.bt7.UseVisualStyleBackColor = False
        '
        'bt9
        '
        Me.bt9.BackColor = System.Drawing.Color.Red
        Me.bt9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt9.Location = New System.Drawing.Point(725, 107)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(55, 40)
        Me.bt9.TabIndex = 8
        Me.bt9.Text = "F"
        Me.bt9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt9, "Fluor")
        Me.bt9.UseVisualStyleBackColor = False
        '
        'bt18
        '
        Me.bt18.BackColor = System.Drawing.Color.Silver
        Me.bt18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt18.Location = New System.Drawing.Point(835, 147)
        Me.bt18.Name = "bt18"
        Me.bt18.Size = New System.Drawing.Size(55, 40)
        Me.bt18.TabIndex = 17
        Me.bt18.Text = "Ar"
        Me.bt18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt18, "Argon")
        Me.bt18.UseVisualStyleBackColor = False
        '
        'bt17
        '
        Me.bt17.BackColor = System.Drawing.Color.Red
        Me.bt17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt17.Location = New System.Drawing.Point(725, 147)
        Me.bt17.Name = "bt17"
        Me.bt17.Size = New System.Drawing.Size(55, 40)
        Me.bt17.TabIndex = 16
        Me.bt17.Text = "Cl"
        Me.bt17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt17, "Chlor")
        Me.bt17.UseVisualStyleBackColor = False
        '
        'bt16
        '
        Me.bt16.BackColor = System.Drawing.Color.Red
        Me.bt16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt16.Location = New System.Drawing.Point(615, 147)
        Me.bt16.Name = "bt16"
        Me.bt16.Size = New System.Drawing.Size(55, 40)
        Me.bt16.TabIndex = 15
        Me.bt16.Text = "S"
        Me.bt16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt16, "Schwefel")
        Me.bt16.UseVisualStyleBackColor = False
        '
        'bt15
        '
        Me.bt15.BackColor = System.Drawing.Color.Red
        Me.bt15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt15.Location = New System.Drawing.Point(505, 147)
        Me.bt15.Name = "bt15"
        Me.bt15.Size = New System.Drawing.Size(55, 40)
        Me.bt15.TabIndex = 14
        Me.bt15.Text = "P"
        Me.bt15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt15, "Phosphor")
        Me.bt15.UseVisualStyleBackColor = False
        '
        'bt47
        '
        Me.bt47.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt47.Location = New System.Drawing.Point(120, 307)
        Me.bt47.Name = "bt47"
        Me.bt47.Size = New System.Drawing.Size(55, 40)
        Me.bt47.TabIndex = 46
        Me.bt47.Text = "Ag"
        Me.bt47.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt47, "Silber")
        Me.bt47.UseVisualStyleBackColor = False
        '
        'bt46
        '
        Me.bt46.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt46.Location = New System.Drawing.Point(1000, 267)
        Me.bt46.Name = "bt46"
        Me.bt46.Size = New System.Drawing.Size(55, 40)
        Me.bt46.TabIndex = 45
        Me.bt46.Text = "Pd"
        Me.bt46.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt46, "Palladium")
        Me.bt46.UseVisualStyleBackColor = False
        '
        'bt45
        '
        Me.bt45.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt45.Location = New System.Drawing.Point(945, 267)
        Me.bt45.Name = "bt45"
        Me.bt45.Size = New System.Drawing.Size(55, 40)
        Me.bt45.TabIndex = 44
        Me.bt45.Text = "Rh"
        Me.bt45.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt45, "Rhodium")
        Me.bt45.UseVisualStyleBackColor = False
        '
        'bt44
        '
        Me.bt44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt44.Location = New System.Drawing.Point(890, 267)
        Me.bt44.Name = "bt44"
        Me.bt44.Size = New System.Drawing.Size(55, 40)
        Me.bt44.TabIndex = 43
        Me.bt44.Tag = "Ru"
        Me.bt44.Text = "Ru"
        Me.bt44.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt44, "Ruthenium")
        Me.bt44.UseVisualStyleBackColor = False
        '
        'lbl21b
        '
        Me.lbl21b.AutoSize = True
        Me.lbl21b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl21b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21b.Location = New System.Drawing.Point(343, 208)
        Me.lbl21b.Name = "lbl21b"
        Me.lbl21b.Size = New System.Drawing.Size(34, 14)
        Me.lbl21b.TabIndex = 1061
        Me.lbl21b.Text = "44,96"
        Me.lbl21b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl21b, "Skandium")
        '
        'lblSc
        '
        Me.lblSc.AutoSize = True
        Me.lblSc.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lblSc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSc.Location = New System.Drawing.Point(342, 191)
        Me.lblSc.Name = "lblSc"
        Me.lblSc.Size = New System.Drawing.Size(19, 14)
        Me.lblSc.TabIndex = 1060
        Me.lblSc.Text = "21"
        Me.ToolTip.SetToolTip(Me.lblSc, "Skandium")
        '
        'bt21
        '
        Me.bt21.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt21.Location = New System.Drawing.Point(340, 187)
        Me.bt21.Name = "bt21"
        Me.bt21.Size = New System.Drawing.Size(55, 40)
        Me.bt21.TabIndex = 20
        Me.bt21.Text = "Sc"
        Me.bt21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt21, "Skandium")
        Me.bt21.UseVisualStyleBackColor = False
        '
        'lbl87b
        '
        Me.lbl87b.AutoSize = True
        Me.lbl87b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl87b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl87b.Location = New System.Drawing.Point(69, 449)
        Me.lbl87b.Name = "lbl87b"
        Me.lbl87b.Size = New System.Drawing.Size(33, 14)
        Me.lbl87b.TabIndex = 1052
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
        Me.lblFr.Location = New System.Drawing.Point(70, 433)
        Me.lblFr.Name = "lblFr"
        Me.lblFr.Size = New System.Drawing.Size(19, 14)
        Me.lblFr.TabIndex = 1051
        Me.lblFr.Text = "87"
        Me.ToolTip.SetToolTip(Me.lblFr, "Franzium")
        '
        'bt87
        '
        Me.bt87.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt87.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt87.Location = New System.Drawing.Point(65, 427)
        Me.bt87.Name = "bt87"
        Me.bt87.Size = New System.Drawing.Size(55, 40)
        Me.bt87.TabIndex = 86
        Me.bt87.Text = "Fr"
        Me.bt87.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt87, "Franzium")
        Me.bt87.UseVisualStyleBackColor = False
        '
        'lbl20b
        '
        Me.lbl20b.AutoSize = True
        Me.lbl20b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl20b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20b.Location = New System.Drawing.Point(179, 208)
        Me.lbl20b.Name = "lbl20b"
        Me.lbl20b.Size = New System.Drawing.Size(34, 14)
        Me.lbl20b.TabIndex = 1046
        Me.lbl20b.Text = "40,08"
        Me.lbl20b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl20b, "Kalzium")
        '
        'lbl20a
        '
        Me.lbl20a.AutoSize = True
        Me.lbl20a.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl20a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20a.Location = New System.Drawing.Point(179, 191)
        Me.lbl20a.Name = "lbl20a"
        Me.lbl20a.Size = New System.Drawing.Size(19, 14)
        Me.lbl20a.TabIndex = 1045
        Me.lbl20a.Text = "20"
        Me.ToolTip.SetToolTip(Me.lbl20a, "Kalzium")
        '
        'bt20
        '
        Me.bt20.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt20.Location = New System.Drawing.Point(175, 187)
        Me.bt20.Name = "bt20"
        Me.bt20.Size = New System.Drawing.Size(55, 40)
        Me.bt20.TabIndex = 19
        Me.bt20.Text = "Ca"
        Me.bt20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt20, "Kalzium")
        Me.bt20.UseVisualStyleBackColor = False
        '
        'lbl56b
        '
        Me.lbl56b.AutoSize = True
        Me.lbl56b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl56b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl56b.Location = New System.Drawing.Point(181, 369)
        Me.lbl56b.Name = "lbl56b"
        Me.lbl56b.Size = New System.Drawing.Size(40, 14)
        Me.lbl56b.TabIndex = 1043
        Me.lbl56b.Text = "137,34"
        Me.lbl56b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl56b, "Barium")
        '
        'bt56
        '
        Me.bt56.BackColor = System.Drawing.Color.RoyalBlue
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
