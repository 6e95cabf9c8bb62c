Partial Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btHilfe = New System.Windows.Forms.Button()
        Me.lblAsssss66 = New System.Windows.Forms.Label()
        Me.lblBsssss6 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.lblAsssss65 = New System.Windows.Forms.Label()
        Me.lblAssssC66 = New System.Windows.Forms.Label()
        Me.lblAssss66 = New System.Windows.Forms.Label()
        Me.lblBssssC6 = New System.Windows.Forms.Label()
        Me.lblCs65 = New System.Windows.Forms.Label()
        Me.lblAssssC65 = New System.Windows.Forms.Label()
        Me.lblBssss6 = New System.Windows.Forms.Label()
        Me.lblAssss65 = New System.Windows.Forms.Label()
        Me.lblAssss64 = New System.Windows.Forms.Label()
        Me.lblAsssC66 = New System.Windows.Forms.Label()
        Me.lblAsss66 = New System.Windows.Forms.Label()
        Me.lblBsssC6 = New System.Windows.Forms.Label()
        Me.lblCs64 = New System.Windows.Forms.Label()
        Me.lblAsssC65 = New System.Windows.Forms.Label()
        Me.lblAsssC64 = New System.Windows.Forms.Label()
        Me.lblBsss6 = New System.Windows.Forms.Label()
        Me.lblAsss65 = New System.Windows.Forms.Label()
        Me.lblAsss64 = New System.Windows.Forms.Label()
        Me.lblAsss63 = New System.Windows.Forms.Label()
        Me.lblAssss56 = New System.Windows.Forms.Label()
        Me.lblAsssC56 = New System.Windows.Forms.Label()
        Me.lblAsss56 = New System.Windows.Forms.Label()
        Me.lblAsss46 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.lblAssC66 = New System.Windows.Forms.Label()
        Me.lblAss66 = New System.Windows.Forms.Label()
        Me.lblBssC6 = New System.Windows.Forms.Label()
        Me.lblCs63 = New System.Windows.Forms.Label()
        Me.lblAssC65 = New System.Windows.Forms.Label()
        Me.lblAssC64 = New System.Windows.Forms.Label()
        Me.lblAssC63 = New System.Windows.Forms.Label()
        Me.lblBss6 = New System.Windows.Forms.Label()
        Me.lblAss65 = New System.Windows.Forms.Label()
        Me.lblAss64 = New System.Windows.Forms.Label()
        Me.lblAss63 = New System.Windows.Forms.Label()
        Me.lblAss62 = New System.Windows.Forms.Label()
        Me.lblAsC66 = New System.Windows.Forms.Label()
        Me.lblAs66 = New System.Windows.Forms.Label()
        Me.lblBsC6 = New System.Windows.Forms.Label()
        Me.lblCs62 = New System.Windows.Forms.Label()
        Me.lblAsC65 = New System.Windows.Forms.Label()
        Me.lblAsC64 = New System.Windows.Forms.Label()
        Me.lblAsC63 = New System.Windows.Forms.Label()
        Me.lblAsC62 = New System.Windows.Forms.Label()
        Me.lblBs6 = New System.Windows.Forms.Label()
        Me.lblAs65 = New System.Windows.Forms.Label()
        Me.lblAs64 = New System.Windows.Forms.Label()
        Me.lblAs63 = New System.Windows.Forms.Label()
        Me.lblAs62 = New System.Windows.Forms.Label()
        Me.lblAs61 = New System.Windows.Forms.Label()
        Me.lblAC66 = New System.Windows.Forms.Label()
        Me.lblA66 = New System.Windows.Forms.Label()
        Me.lblBC6 = New System.Windows.Forms.Label()
        Me.lblC61 = New System.Windows.Forms.Label()
        Me.lblAC65 = New System.Windows.Forms.Label()
        Me.lblAC64 = New System.Windows.Forms.Label()
        Me.lblAC63 = New System.Windows.Forms.Label()
        Me.lblAC62 = New System.Windows.Forms.Label()
        Me.lblAC61 = New System.Windows.Forms.Label()
        Me.lblB6 = New System.Windows.Forms.Label()
        Me.lblA65 = New System.Windows.Forms.Label()
        Me.lblA64 = New System.Windows.Forms.Label()
        Me.lblA63 = New System.Windows.Forms.Label()
        Me.lblA62 = New System.Windows.Forms.Label()
        Me.lblA61 = New System.Windows.Forms.Label()
        Me.txtA64 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.txtA63 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txtA62 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtA61 = New System.Windows.Forms.TextBox()
        Me.lblAssC56 = New System.Windows.Forms.Label()
        Me.lblAss56 = New System.Windows.Forms.Label()
        Me.lblAssC46 = New System.Windows.Forms.Label()
        Me.lblAss46 = New System.Windows.Forms.Label()
        Me.lblAss36 = New System.Windows.Forms.Label()
        Me.lblAsC56 = New System.Windows.Forms.Label()
        Me.lblAs56 = New System.Windows.Forms.Label()
        Me.lblAsC46 = New System.Windows.Forms.Label()
        Me.lblAs46 = New System.Windows.Forms.Label()
        Me.lblAsC36 = New System.Windows.Forms.Label()
        Me.lblAs36 = New System.Windows.Forms.Label()
        Me.lblAs26 = New System.Windows.Forms.Label()
        Me.lblAC56 = New System.Windows.Forms.Label()
        Me.lblA56 = New System.Windows.Forms.Label()
        Me.lblAC46 = New System.Windows.Forms.Label()
        Me.lblA46 = New System.Windows.Forms.Label()
        Me.lblAC36 = New System.Windows.Forms.Label()
        Me.lblA36 = New System.Windows.Forms.Label()
        Me.lblAC26 = New System.Windows.Forms.Label()
        Me.lblA26 = New System.Windows.Forms.Label()
        Me.lblA16 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.lblPm6 = New System.Windows.Forms.Label()
        Me.lblP6RS = New System.Windows.Forms.Label()
        Me.lblP6LS = New System.Windows.Forms.Label()
        Me.lblCR = New System.Windows.Forms.Label()
        Me.txtA66 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtW = New System.Windows.Forms.TextBox()
        Me.lblWL = New System.Windows.Forms.Label()
        Me.txtB6 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtA65 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblW = New System.Windows.Forms.Label()
        Me.lblAsssss66G = New System.Windows.Forms.Label()
        Me.lblBsssss6G = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.lblAssss56G = New System.Windows.Forms.Label()
        Me.lblAsss46G = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblAss36G = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblAs26G = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblA16G = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtA56 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtA46 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtA36 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtA26 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtA16 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lblPm5 = New System.Windows.Forms.Label()
        Me.lblP5RS = New System.Windows.Forms.Label()
        Me.lblP5LS = New System.Windows.Forms.Label()
        Me.lblPm4 = New System.Windows.Forms.Label()
        Me.lblP4RS = New System.Windows.Forms.Label()
        Me.lblP4LS = New System.Windows.Forms.Label()
        Me.lblPm3 = New System.Windows.Forms.Label()
        Me.lblP3RS = New System.Windows.Forms.Label()
        Me.lblP3LS = New System.Windows.Forms.Label()
        Me.lblPm2 = New System.Windows.Forms.Label()
        Me.lblP2RS = New System.Windows.Forms.Label()
        Me.lblP2LS = New System.Windows.Forms.Label()
        Me.lblPm1 = New System.Windows.Forms.Label()
        Me.lblP1RS = New System.Windows.Forms.Label()
        Me.lblP1LS = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtV = New System.Windows.Forms.TextBox()
        Me.lblVL = New System.Windows.Forms.Label()
        Me.txtU = New System.Windows.Forms.TextBox()
        Me.lblUL = New System.Windows.Forms.Label()
        Me.txtZ = New System.Windows.Forms.TextBox()
        Me.lblZL = New System.Windows.Forms.Label()
        Me.txtY = New System.Windows.Forms.TextBox()
        Me.lblYL = New System.Windows.Forms.Label()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.lblXL = New System.Windows.Forms.Label()
        Me.lblMSGBox = New System.Windows.Forms.Label()
        Me.btStart = New System.Windows.Forms.Button()
        Me.btClear = New System.Windows.Forms.Button()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.lblX = New System.Windows.Forms.Label()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.lblY = New System.Windows.Forms.Label()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.lblZ = New System.Windows.Forms.Label()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.lblU = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.lblBssss5G = New System.Windows.Forms.Label()
        Me.lblAssss55G = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.lblBsss4G = New System.Windows.Forms.Label()
        Me.lblAsss45G = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.lblAsss44G = New System.Windows.Forms.Label()
        Me.lblBss3G = New System.Windows.Forms.Label()
        Me.lblAss35G = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.lblAss33G = New System.Windows.Forms.Label()
        Me.lblAss34G = New System.Windows.Forms.Label()
        Me.lblBs2G = New System.Windows.Forms.Label()
        Me.lblAs25G = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.lblAs23G = New System.Windows.Forms.Label()
        Me.lblAs24G = New System.Windows.Forms.Label()
        Me.lblAs22G = New System.Windows.Forms.Label()
        Me.lblV = New System.Windows.Forms.Label()
        Me.lblB1G = New System.Windows.Forms.Label()
        Me.lblA15G = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.lblBssss5 = New System.Windows.Forms.Label()
        Me.lblAssss55 = New System.Windows.Forms.Label()
        Me.lblAssss54 = New System.Windows.Forms.Label()
        Me.lblBsssC5 = New System.Windows.Forms.Label()
        Me.lblCs54 = New System.Windows.Forms.Label()
        Me.lblAsssC55 = New System.Windows.Forms.Label()
        Me.lblAsssC54 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.lblBsss5 = New System.Windows.Forms.Label()
        Me.lblAsss55 = New System.Windows.Forms.Label()
        Me.lblAsss54 = New System.Windows.Forms.Label()
        Me.lblAsss53 = New System.Windows.Forms.Label()
        Me.lblA13G = New System.Windows.Forms.Label()
        Me.lblBsss4 = New System.Windows.Forms.Label()
        Me.lblAsss45 = New System.Windows.Forms.Label()
        Me.lblAsss44 = New System.Windows.Forms.Label()
        Me.lblAsss43 = New System.Windows.Forms.Label()
        Me.lblBssC5 = New System.Windows.Forms.Label()
        Me.lblCs53 = New System.Windows.Forms.Label()
        Me.lblAssC55 = New System.Windows.Forms.Label()
        Me.lblAssC54 = New System.Windows.Forms.Label()
        Me.lblAssC53 = New System.Windows.Forms.Label()
        Me.lblA14G = New System.Windows.Forms.Label()
        Me.lblBss5 = New System.Windows.Forms.Label()
        Me.lblAss55 = New System.Windows.Forms.Label()
        Me.lblAss54 = New System.Windows.Forms.Label()
        Me.lblAss53 = New System.Windows.Forms.Label()
        Me.lblAss52 = New System.Windows.Forms.Label()
        Me.lblA12G = New System.Windows.Forms.Label()
        Me.lblBssC4 = New System.Windows.Forms.Label()
        Me.lblCs43 = New System.Windows.Forms.Label()
        Me.lblAssC45 = New System.Windows.Forms.Label()
        Me.lblAssC44 = New System.Windows.Forms.Label()
        Me.lblAssC43 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.lblBss4 = New System.Windows.Forms.Label()
        Me.lblAss45 = New System.Windows.Forms.Label()
        Me.lblAss44 = New System.Windows.Forms.Label()
        Me.lblAss43 = New System.Windows.Forms.Label()
        Me.lblAss42 = New System.Windows.Forms.Label()
        Me.lblA11G = New System.Windows.Forms.Label()
        Me.lblBss3 = New System.Windows.Forms.Label()
        Me.lblAss35 = New System.Windows.Forms.Label()
        Me.lblAss34 = New System.Windows.Forms.Label()
        Me.lblAss33 = New System.Windows.Forms.Label()
        Me.lblAss32 = New System.Windows.Forms.Label()
        Me.lblBsC5 = New System.Windows.Forms.Label()
        Me.lblCs52 = New System.Windows.Forms.Label()
        Me.lblAsC55 = New System.Windows.Forms.Label()
        Me.lblAsC54 = New System.Windows.Forms.Label()
        Me.lblAsC53 = New System.Windows.Forms.Label()
        Me.lblAsC52 = New System.Windows.Forms.Label()
        Me.lblBs5 = New System.Windows.Forms.Label()
        Me.lblAs55 = New System.Windows.Forms.Label()
        Me.lblAs54 = New System.Windows.Forms.Label()
        Me.lblAs53 = New System.Windows.Forms.Label()
        Me.lblAs52 = New System.Windows.Forms.Label()
        Me.lblAs51 = New System.Windows.Forms.Label()
        Me.lblBsC4 = New System.Windows.Forms.Label()
        Me.lblCs42 = New System.Windows.Forms.Label()
        Me.lblAsC45 = New System.Windows.Forms.Label()
        Me.lblAsC44 = New System.Windows.Forms.Label()
        Me.lblAsC43 = New System.Windows.Forms.Label()
        Me.lblAsC42 = New System.Windows.Forms.Label()
        Me.lblBs4 = New System.Windows.Forms.Label()
        Me.lblAs45 = New System.Windows.Forms.Label()
        Me.lblAs44 = New System.Windows.Forms.Label()
        Me.lblAs43 = New System.Windows.Forms.Label()
        Me.lblAs42 = New System.Windows.Forms.Label()
        Me.lblAs41 = New System.Windows.Forms.Label()
        Me.lblBsC3 = New System.Windows.Forms.Label()
        Me.lblCs32 = New System.Windows.Forms.Label()
        Me.lblAsC35 = New System.Windows.Forms.Label()
        Me.lblAsC34 = New System.Windows.Forms.Label()
        Me.lblAsC33 = New System.Windows.Forms.Label()
        Me.lblAsC32 = New System.Windows.Forms.Label()
        Me.lblBs3 = New System.Windows.Forms.Label()
        Me.lblAs35 = New System.Windows.Forms.Label()
        Me.lblAs34 = New System.Windows.Forms.Label()
        Me.lblAs33 = New System.Windows.Forms.Label()
        Me.lblAs32 = New System.Windows.Forms.Label()
        Me.lblAs31 = New System.Windows.Forms.Label()
        Me.lblBs2 = New System.Windows.Forms.Label()
        Me.lblAs25 = New System.Windows.Forms.Label()
        Me.lblAs24 = New System.Windows.Forms.Label()
        Me.lblAs23 = New System.Windows.Forms.Label()
        Me.lblAs22 = New System.Windows.Forms.Label()
        Me.lblAs21 = New System.Windows.Forms.Label()
        Me.lblBC5 = New System.Windows.Forms.Label()
        Me.lblC51 = New System.Windows.Forms.Label()
        Me.lblAC55 = New System.Windows.Forms.Label()
        Me.lblAC54 = New System.Windows.Forms.Label()
        Me.lblAC53 = New System.Windows.Forms.Label()
        Me.lblAC52 = New System.Windows.Forms.Label()
        Me.lblAC51 = New System.Windows.Forms.Label()
        Me.lblB5 = New System.Windows.Forms.Label()
        Me.lblA55 = New System.Windows.Forms.Label()
        Me.lblA54 = New System.Windows.Forms.Label()
        Me.lblA53 = New System.Windows.Forms.Label()
        Me.lblA52 = New System.Windows.Forms.Label()
        Me.lblA51 = New System.Windows.Forms.Label()
        Me.lblBC4 = New System.Windows.Forms.Label()
        Me.lblC41 = New System.Windows.Forms.Label()
        Me.lblAC45 = New System.Windows.Forms.Label()
        Me.lblAC44 = New System.Windows.Forms.Label()
        Me.lblAC43 = New System.Windows.Forms.Label()
        Me.lblAC42 = New System.Windows.Forms.Label()
        Me.lblAC41 = New System.Windows.Forms.Label()
        Me.lblB4 = New System.Windows.Forms.Label()
        Me.lblA45 = New System.Windows.Forms.Label()
        Me.lblA44 = New System.Windows.Forms.Label()
        Me.lblA43 = New System.Windows.Forms.Label()
        Me.lblA42 = New System.Windows.Forms.Label()
        Me.lblA41 = New System.Windows.Forms.Label()
        Me.lblBC3 = New System.Windows.Forms.Label()
        Me.lblC31 = New System.Windows.Forms.Label()
        Me.lblAC35 = New System.Windows.Forms.Label()
        Me.lblAC34 = New System.Windows.Forms.Label()
        Me.lblAC33 = New System.Windows.Forms.Label()
        Me.lblAc32 = New System.Windows.Forms.Label()
        Me.lblAC31 = New System.Windows.Forms.Label()
        Me.lblB3 = New System.Windows.Forms.Label()
        Me.lblA35 = New System.Windows.Forms.Label()
        Me.lbla34 = New System.Windows.Forms.Label()
        Me.lblA33 = New System.Windows.Forms.Label()
        Me.lblA32 = New System.Windows.Forms.Label()
        Me.lblA31 = New System.Windows.Forms.Label()
        Me.lblBC2 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lblC21 = New System.Windows.Forms.Label()
        Me.lblAC25 = New System.Windows.Forms.Label()
        Me.lblAC24 = New System.Windows.Forms.Label()
        Me.lblAC23 = New System.Windows.Forms.Label()
        Me.lblAC22 = New System.Windows.Forms.Label()
        Me.lblAC21 = New System.Windows.Forms.Label()
        Me.lblB2 = New System.Windows.Forms.Label()
        Me.lblA25 = New System.Windows.Forms.Label()
        Me.lblA24 = New System.Windows.Forms.Label()
        Me.lblA23 = New System.Windows.Forms.Label()
        Me.lblA22 = New System.Windows.Forms.Label()
        Me.lblA21 = New System.Windows.Forms.Label()
        Me.lblB1 = New System.Windows.Forms.Label()
        Me.lblA15 = New System.Windows.Forms.Label()
        Me.lblA14 = New System.Windows.Forms.Label()
        Me.lblA13 = New System.Windows.Forms.Label()
        Me.lblA12 = New System.Windows.Forms.Label()
        Me.lblA11 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtB5 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtA55 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtA54 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtA53 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtA52 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtA51 = New System.Windows.Forms.TextBox()
        Me.txtB4 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtA45 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtA44 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtA43 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtA42 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtA41 = New System.Windows.Forms.TextBox()
        Me.txtB3 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtA35 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtA34 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtA33 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtA32 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtA31 = New System.Windows.Forms.TextBox()
        Me.txtB2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtA25 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtA24 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtA23 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtA22 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtA21 = New System.Windows.Forms.TextBox()
        Me.txtB1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtA15 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtA14 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtA13 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtA12 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtA11 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btHilfe
        '
        Me.btHilfe.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btHilfe.Location = New System.Drawing.Point(966, 339)
        Me.btHilfe.Name = "btHilfe"
        Me.btHilfe.Size = New System.Drawing.Size(96, 32)
        Me.btHilfe.TabIndex = 952
        Me.btHilfe.Text = "Hilfe"
        Me.ToolTip1.SetToolTip(Me.btHilfe, "Ruft die Hilfeseite auf")
        Me.btHilfe.UseVisualStyleBackColor = False
        '
        'lblAsssss66
        '
        Me.lblAsssss66.BackColor = System.Drawing.Color.Transparent
        Me.lblAsssss66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsssss66.Location = New System.Drawing.Point(790, 355)
        Me.lblAsssss66.Name = "lblAsssss66"
        Me.lblAsssss66.Size = New System.Drawing.Size(56, 16)
        Me.lblAsssss66.TabIndex = 951
        Me.lblAsssss66.Text = "asssss66"
        Me.ToolTip1.SetToolTip(Me.lblAsssss66, "asssss66 = assss66 + assssc66")
        '
        'lblBsssss6
        '
        Me.lblBsssss6.BackColor = System.Drawing.Color.Transparent
        Me.lblBsssss6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBsssss6.Location = New System.Drawing.Point(850, 355)
        Me.lblBsssss6.Name = "lblBsssss6"
        Me.lblBsssss6.Size = New System.Drawing.Size(52, 16)
        Me.lblBsssss6.TabIndex = 950
        Me.lblBsssss6.Text = "bsssss6"
        Me.ToolTip1.SetToolTip(Me.lblBsssss6, "bsssss6 = bssss6 + bssssc6")
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(462, 355)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(48, 16)
        Me.Label167.TabIndex = 949
        Me.Label167.Text = "E"
        Me.ToolTip1.SetToolTip(Me.Label167, "lblCs54 = asss54 / asss44")
        '
        'lblAsssss65
        '
        Me.lblAsssss65.BackColor = System.Drawing.Color.Transparent
        Me.lblAsssss65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsssss65.Location = New System.Drawing.Point(730, 355)
        Me.lblAsssss65.Name = "lblAsssss65"
        Me.lblAsssss65.Size = New System.Drawing.Size(56, 16)
        Me.lblAsssss65.TabIndex = 948
        Me.lblAsssss65.Text = "asssss65"
        Me.ToolTip1.SetToolTip(Me.lblAsssss65, "asssss65 = assss65 + assssc65 = 0")
        '
        'lblAssssC66
        '
        Me.lblAssssC66.BackColor = System.Drawing.Color.Transparent
        Me.lblAssssC66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssssC66.Location = New System.Drawing.Point(790, 335)
        Me.lblAssssC66.Name = "lblAssssC66"
        Me.lblAssssC66.Size = New System.Drawing.Size(56, 16)
        Me.lblAssssC66.TabIndex = 947
        Me.lblAssssC66.Text = "assssc66"
        Me.ToolTip1.SetToolTip(Me.lblAssssC66, "assssc66 = cs65 * assss56")
        '
        'lblAssss66
        '
        Me.lblAssss66.BackColor = System.Drawing.Color.Transparent
        Me.lblAssss66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssss66.Location = New System.Drawing.Point(790, 319)
        Me.lblAssss66.Name = "lblAssss66"
        Me.lblAssss66.Size = New System.Drawing.Size(56, 16)
        Me.lblAssss66.TabIndex = 946
        Me.lblAssss66.Text = "assss66"
        Me.ToolTip1.SetToolTip(Me.lblAssss66, "assss66 = asss66 + asssc66")
        '
        'lblBssssC6
        '
        Me.lblBssssC6.BackColor = System.Drawing.Color.Transparent
        Me.lblBssssC6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBssssC6.Location = New System.Drawing.Point(850, 335)
        Me.lblBssssC6.Name = "lblBssssC6"
        Me.lblBssssC6.Size = New System.Drawing.Size(52, 16)
        Me.lblBssssC6.TabIndex = 945
        Me.lblBssssC6.Text = "bssssc6"
        Me.ToolTip1.SetToolTip(Me.lblBssssC6, "bssssc6 = cs65 * bssss5")
        '
        'lblCs65
        '
        Me.lblCs65.BackColor = System.Drawing.Color.Transparent
        Me.lblCs65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs65.Location = New System.Drawing.Point(462, 335)
        Me.lblCs65.Name = "lblCs65"
        Me.lblCs65.Size = New System.Drawing.Size(48, 16)
        Me.lblCs65.TabIndex = 944
        Me.lblCs65.Text = "cs65"
        Me.ToolTip1.SetToolTip(Me.lblCs65, "lblCs54 = asss54 / asss44")
        '
        'lblAssssC65
        '
        Me.lblAssssC65.BackColor = System.Drawing.Color.Transparent
        Me.lblAssssC65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssssC65.Location = New System.Drawing.Point(730, 335)
        Me.lblAssssC65.Name = "lblAssssC65"
        Me.lblAssssC65.Size = New System.Drawing.Size(56, 16)
        Me.lblAssssC65.TabIndex = 943
        Me.lblAssssC65.Text = "assssc65"
        Me.ToolTip1.SetToolTip(Me.lblAssssC65, "assssc65 = cs65 * asss55")
        '
        'lblBssss6
        '
        Me.lblBssss6.BackColor = System.Drawing.Color.Transparent
        Me.lblBssss6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBssss6.Location = New System.Drawing.Point(850, 319)
        Me.lblBssss6.Name = "lblBssss6"
        Me.lblBssss6.Size = New System.Drawing.Size(52, 16)
        Me.lblBssss6.TabIndex = 942
        Me.lblBssss6.Text = "bssss6"
        Me.ToolTip1.SetToolTip(Me.lblBssss6, "bssss6 = bsss6 + bsssc6")
        '
        'lblAssss65
        '
        Me.lblAssss65.BackColor = System.Drawing.Color.Transparent
        Me.lblAssss65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssss65.Location = New System.Drawing.Point(730, 319)
        Me.lblAssss65.Name = "lblAssss65"
        Me.lblAssss65.Size = New System.Drawing.Size(56, 16)
        Me.lblAssss65.TabIndex = 941
        Me.lblAssss65.Text = "assss65"
        Me.ToolTip1.SetToolTip(Me.lblAssss65, "assss65 = asss65 + asssc65")
        '
        'lblAssss64
        '
        Me.lblAssss64.BackColor = System.Drawing.Color.Transparent
        Me.lblAssss64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssss64.Location = New System.Drawing.Point(674, 319)
        Me.lblAssss64.Name = "lblAssss64"
        Me.lblAssss64.Size = New System.Drawing.Size(52, 16)
        Me.lblAssss64.TabIndex = 940
        Me.lblAssss64.Text = "assss64"
        Me.ToolTip1.SetToolTip(Me.lblAssss64, "assss64 = asss64 + asssc64 = 0")
        '
        'lblAsssC66
        '
        Me.lblAsssC66.BackColor = System.Drawing.Color.Transparent
        Me.lblAsssC66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsssC66.Location = New System.Drawing.Point(790, 283)
        Me.lblAsssC66.Name = "lblAsssC66"
        Me.lblAsssC66.Size = New System.Drawing.Size(56, 16)
        Me.lblAsssC66.TabIndex = 939
        Me.lblAsssC66.Text = "asssc66"
        Me.ToolTip1.SetToolTip(Me.lblAsssC66, "asssc66 = cs64 * asss46")
        '
        'lblAsss66
        '
        Me.lblAsss66.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss66.Location = New System.Drawing.Point(790, 267)
        Me.lblAsss66.Name = "lblAsss66"
        Me.lblAsss66.Size = New System.Drawing.Size(56, 16)
        Me.lblAsss66.TabIndex = 938
        Me.lblAsss66.Text = "asss66"
        Me.ToolTip1.SetToolTip(Me.lblAsss66, "asss66 = ass66 + assc66")
        '
        'lblBsssC6
        '
        Me.lblBsssC6.BackColor = System.Drawing.Color.Transparent
        Me.lblBsssC6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBsssC6.Location = New System.Drawing.Point(850, 283)
        Me.lblBsssC6.Name = "lblBsssC6"
        Me.lblBsssC6.Size = New System.Drawing.Size(52, 16)
        Me.lblBsssC6.TabIndex = 937
        Me.lblBsssC6.Text = "bsssc6"
        Me.ToolTip1.SetToolTip(Me.lblBsssC6, "bsssc6 = cs64 * bsss4")
        '
        'lblCs64
        '
        Me.lblCs64.BackColor = System.Drawing.Color.Transparent
        Me.lblCs64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs64.Location = New System.Drawing.Point(462, 283)
        Me.lblCs64.Name = "lblCs64"
        Me.lblCs64.Size = New System.Drawing.Size(48, 16)
        Me.lblCs64.TabIndex = 936
        Me.lblCs64.Text = "cs64"
        Me.ToolTip1.SetToolTip(Me.lblCs64, "lblCs54 = asss54 / asss44")
        '
        'lblAsssC65
        '
        Me.lblAsssC65.BackColor = System.Drawing.Color.Transparent
        Me.lblAsssC65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsssC65.Location = New System.Drawing.Point(730, 283)
        Me.lblAsssC65.Name = "lblAsssC65"
        Me.lblAsssC65.Size = New System.Drawing.Size(56, 16)
        Me.lblAsssC65.TabIndex = 935
        Me.lblAsssC65.Text = "asssc65"
        Me.ToolTip1.SetToolTip(Me.lblAsssC65, "asssc65 = cs64 * asss45")
        '
        'lblAsssC64
        '
        Me.lblAsssC64.BackColor = System.Drawing.Color.Transparent
        Me.lblAsssC64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsssC64.Location = New System.Drawing.Point(674, 283)
        Me.lblAsssC64.Name = "lblAsssC64"
        Me.lblAsssC64.Size = New System.Drawing.Size(52, 16)
        Me.lblAsssC64.TabIndex = 934
        Me.lblAsssC64.Text = "asssc64"
        Me.ToolTip1.SetToolTip(Me.lblAsssC64, "asssc64 = cs64 * asss44")
        '
        'lblBsss6
        '
        Me.lblBsss6.BackColor = System.Drawing.Color.Transparent
        Me.lblBsss6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBsss6.Location = New System.Drawing.Point(850, 267)
        Me.lblBsss6.Name = "lblBsss6"
        Me.lblBsss6.Size = New System.Drawing.Size(52, 16)
        Me.lblBsss6.TabIndex = 933
        Me.lblBsss6.Text = "bsss6"
        Me.ToolTip1.SetToolTip(Me.lblBsss6, "bsss5 = bss5 + bssc5")
        '
        'lblAsss65
        '
        Me.lblAsss65.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss65.Location = New System.Drawing.Point(730, 267)
        Me.lblAsss65.Name = "lblAsss65"
        Me.lblAsss65.Size = New System.Drawing.Size(56, 16)
        Me.lblAsss65.TabIndex = 932
        Me.lblAsss65.Text = "asss65"
        Me.ToolTip1.SetToolTip(Me.lblAsss65, "asss65 = ass65 + assc65")
        '
        'lblAsss64
        '
        Me.lblAsss64.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss64.Location = New System.Drawing.Point(674, 267)
        Me.lblAsss64.Name = "lblAsss64"
        Me.lblAsss64.Size = New System.Drawing.Size(52, 16)
        Me.lblAsss64.TabIndex = 931
        Me.lblAsss64.Text = "asss64"
        Me.ToolTip1.SetToolTip(Me.lblAsss64, "asss64 = ass64 + assc64")
        '
        'lblAsss63
        '
        Me.lblAsss63.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss63.Location = New System.Drawing.Point(622, 267)
        Me.lblAsss63.Name = "lblAsss63"
        Me.lblAsss63.Size = New System.Drawing.Size(48, 16)
        Me.lblAsss63.TabIndex = 930
        Me.lblAsss63.Text = "asss63"
        Me.ToolTip1.SetToolTip(Me.lblAsss63, "asss63 = ass63 + assc63 = 0")
        '
        'lblAssss56
        '
        Me.lblAssss56.BackColor = System.Drawing.Color.Transparent
        Me.lblAssss56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssss56.Location = New System.Drawing.Point(790, 303)
        Me.lblAssss56.Name = "lblAssss56"
        Me.lblAssss56.Size = New System.Drawing.Size(56, 16)
        Me.lblAssss56.TabIndex = 929
        Me.lblAssss56.Text = "assss56"
        Me.ToolTip1.SetToolTip(Me.lblAssss56, "assss56 = asss56 + asssc56")
        '
        'lblAsssC56
        '
        Me.lblAsssC56.BackColor = System.Drawing.Color.Transparent
        Me.lblAsssC56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsssC56.Location = New System.Drawing.Point(790, 251)
        Me.lblAsssC56.Name = "lblAsssC56"
        Me.lblAsssC56.Size = New System.Drawing.Size(56, 16)
        Me.lblAsssC56.TabIndex = 928
        Me.lblAsssC56.Text = "asssc56"
        Me.ToolTip1.SetToolTip(Me.lblAsssC56, "asssc56 = cs54 * asss46")
        '
        'lblAsss56
        '
        Me.lblAsss56.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss56.Location = New System.Drawing.Point(790, 235)
        Me.lblAsss56.Name = "lblAsss56"
        Me.lblAsss56.Size = New System.Drawing.Size(56, 16)
        Me.lblAsss56.TabIndex = 927
        Me.lblAsss56.Text = "asss56"
        Me.ToolTip1.SetToolTip(Me.lblAsss56, "asss56 = ass56 + assc56")
        '
        'lblAsss46
        '
        Me.lblAsss46.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss46.Location = New System.Drawing.Point(790, 219)
        Me.lblAsss46.Name = "lblAsss46"
        Me.lblAsss46.Size = New System.Drawing.Size(56, 16)
        Me.lblAsss46.TabIndex = 926
        Me.lblAsss46.Text = "asss46"
        Me.ToolTip1.SetToolTip(Me.lblAsss46, "asss46 = ass46 + assc46")
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(790, 199)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(52, 16)
        Me.Label131.TabIndex = 925
        Me.Label131.Text = "ai6"
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(854, 199)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(48, 16)
        Me.Label132.TabIndex = 924
        Me.Label132.Text = "bi"
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(730, 199)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(56, 16)
        Me.Label133.TabIndex = 923
        Me.Label133.Text = "ai5"
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(674, 199)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(52, 16)
        Me.Label134.TabIndex = 922
        Me.Label134.Text = "ai4"
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(622, 199)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(48, 16)
        Me.Label135.TabIndex = 921
        Me.Label135.Text = "ai3"
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(570, 199)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(48, 16)
        Me.Label136.TabIndex = 920
        Me.Label136.Text = "ai2"
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(518, 199)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(48, 16)
        Me.Label137.TabIndex = 919
        Me.Label137.Text = "ai1"
        '
        'lblAssC66
        '
        Me.lblAssC66.BackColor = System.Drawing.Color.Transparent
        Me.lblAssC66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssC66.Location = New System.Drawing.Point(334, 663)
        Me.lblAssC66.Name = "lblAssC66"
        Me.lblAssC66.Size = New System.Drawing.Size(52, 16)
        Me.lblAssC66.TabIndex = 918
        Me.lblAssC66.Text = "assc66"
        Me.ToolTip1.SetToolTip(Me.lblAssC66, "assc66 = cs63 * ass36")
        '
        'lblAss66
        '
        Me.lblAss66.BackColor = System.Drawing.Color.Transparent
        Me.lblAss66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss66.Location = New System.Drawing.Point(334, 647)
        Me.lblAss66.Name = "lblAss66"
        Me.lblAss66.Size = New System.Drawing.Size(52, 16)
        Me.lblAss66.TabIndex = 917
        Me.lblAss66.Text = "ass66"
        Me.ToolTip1.SetToolTip(Me.lblAss66, "ass66 = as66 + asc66")
        '
        'lblBssC6
        '
        Me.lblBssC6.BackColor = System.Drawing.Color.Transparent
        Me.lblBssC6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBssC6.Location = New System.Drawing.Point(398, 663)
        Me.lblBssC6.Name = "lblBssC6"
        Me.lblBssC6.Size = New System.Drawing.Size(48, 16)
        Me.lblBssC6.TabIndex = 916
        Me.lblBssC6.Text = "bssc6"
        Me.ToolTip1.SetToolTip(Me.lblBssC6, "bssc6 = cs53 * bss3")
        '
        'lblCs63
        '
        Me.lblCs63.BackColor = System.Drawing.Color.Transparent
        Me.lblCs63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs63.Location = New System.Drawing.Point(10, 663)
        Me.lblCs63.Name = "lblCs63"
        Me.lblCs63.Size = New System.Drawing.Size(48, 16)
        Me.lblCs63.TabIndex = 915
        Me.lblCs63.Text = "cs63"
        Me.ToolTip1.SetToolTip(Me.lblCs63, "lblCs53 = - ass53 / ass33")
        '
        'lblAssC65
        '
        Me.lblAssC65.BackColor = System.Drawing.Color.Transparent
        Me.lblAssC65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssC65.Location = New System.Drawing.Point(278, 663)
        Me.lblAssC65.Name = "lblAssC65"
        Me.lblAssC65.Size = New System.Drawing.Size(52, 16)
        Me.lblAssC65.TabIndex = 914
        Me.lblAssC65.Text = "assc65"
        Me.ToolTip1.SetToolTip(Me.lblAssC65, "assc65 = cs63 * ass35")
        '
        'lblAssC64
        '
        Me.lblAssC64.BackColor = System.Drawing.Color.Transparent
        Me.lblAssC64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssC64.Location = New System.Drawing.Point(222, 663)
        Me.lblAssC64.Name = "lblAssC64"
        Me.lblAssC64.Size = New System.Drawing.Size(52, 16)
        Me.lblAssC64.TabIndex = 913
        Me.lblAssC64.Text = "assc64"
        Me.ToolTip1.SetToolTip(Me.lblAssC64, "assc64 = cs63 * ass34")
        '
        'lblAssC63
        '
        Me.lblAssC63.BackColor = System.Drawing.Color.Transparent
        Me.lblAssC63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssC63.Location = New System.Drawing.Point(170, 663)
        Me.lblAssC63.Name = "lblAssC63"
        Me.lblAssC63.Size = New System.Drawing.Size(48, 16)
        Me.lblAssC63.TabIndex = 912
        Me.lblAssC63.Text = "assc63"
        Me.ToolTip1.SetToolTip(Me.lblAssC63, "assc63 = cs63 * ass33")
        '
        'lblBss6
        '
        Me.lblBss6.BackColor = System.Drawing.Color.Transparent
        Me.lblBss6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBss6.Location = New System.Drawing.Point(398, 647)
        Me.lblBss6.Name = "lblBss6"
        Me.lblBss6.Size = New System.Drawing.Size(48, 16)
        Me.lblBss6.TabIndex = 911
        Me.lblBss6.Text = "bss6"
        Me.ToolTip1.SetToolTip(Me.lblBss6, "bss6 = bs6 + bsc6")
        '
        'lblAss65
        '
        Me.lblAss65.BackColor = System.Drawing.Color.Transparent
        Me.lblAss65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss65.Location = New System.Drawing.Point(278, 647)
        Me.lblAss65.Name = "lblAss65"
        Me.lblAss65.Size = New System.Drawing.Size(52, 16)
        Me.lblAss65.TabIndex = 910
        Me.lblAss65.Text = "ass65"
        Me.ToolTip1.SetToolTip(Me.lblAss65, "ass65 = as65 + asc65")
        '
        'lblAss64
        '
        Me.lblAss64.BackColor = System.Drawing.Color.Transparent
        Me.lblAss64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss64.Location = New System.Drawing.Point(222, 647)
        Me.lblAss64.Name = "lblAss64"
        Me.lblAss64.Size = New System.Drawing.Size(52, 16)
        Me.lblAss64.TabIndex = 909
        Me.lblAss64.Text = "ass64"
        Me.ToolTip1.SetToolTip(Me.lblAss64, "ass64 = as64 + asc64")
        '
        'lblAss63
        '
        Me.lblAss63.BackColor = System.Drawing.Color.Transparent
        Me.lblAss63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss63.Location = New System.Drawing.Point(170, 647)
        Me.lblAss63.Name = "lblAss63"
        Me.lblAss63.Size = New System.Drawing.Size(48, 16)
        Me.lblAss63.TabIndex = 908
        Me.lblAss63.Text = "ass63"
        Me.ToolTip1.SetToolTip(Me.lblAss63, "ass63 = as63 + asc63")
        '
        'lblAss62
        '
        Me.lblAss62.BackColor = System.Drawing.Color.Transparent
        Me.lblAss62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss62.Location = New System.Drawing.Point(118, 647)
        Me.lblAss62.Name = "lblAss62"
        Me.lblAss62.Size = New System.Drawing.Size(48, 16)
        Me.lblAss62.TabIndex = 907
        Me.lblAss62.Text = "ass62"
        Me.ToolTip1.SetToolTip(Me.lblAss62, "ass62 = as62 + asc62 = 0")
        '
        'lblAsC66
        '
        Me.lblAsC66.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC66.Location = New System.Drawing.Point(334, 547)
        Me.lblAsC66.Name = "lblAsC66"
        Me.lblAsC66.Size = New System.Drawing.Size(52, 16)
        Me.lblAsC66.TabIndex = 906
        Me.lblAsC66.Text = "asc66"
        Me.ToolTip1.SetToolTip(Me.lblAsC66, "asc66 = cs62 * as26")
        '
        'lblAs66
        '
        Me.lblAs66.BackColor = System.Drawing.Color.Transparent
        Me.lblAs66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs66.Location = New System.Drawing.Point(334, 531)
        Me.lblAs66.Name = "lblAs66"
        Me.lblAs66.Size = New System.Drawing.Size(52, 16)
        Me.lblAs66.TabIndex = 905
        Me.lblAs66.Text = "as66"
        Me.ToolTip1.SetToolTip(Me.lblAs66, "as66 = a66 + ac66")
        '
        'lblBsC6
        '
        Me.lblBsC6.BackColor = System.Drawing.Color.Transparent
        Me.lblBsC6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBsC6.Location = New System.Drawing.Point(398, 547)
        Me.lblBsC6.Name = "lblBsC6"
        Me.lblBsC6.Size = New System.Drawing.Size(48, 16)
        Me.lblBsC6.TabIndex = 904
        Me.lblBsC6.Text = "bsc6"
        Me.ToolTip1.SetToolTip(Me.lblBsC6, "bsc6 = c62 * bs2")
        '
        'lblCs62
        '
        Me.lblCs62.BackColor = System.Drawing.Color.Transparent
        Me.lblCs62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs62.Location = New System.Drawing.Point(10, 547)
        Me.lblCs62.Name = "lblCs62"
        Me.lblCs62.Size = New System.Drawing.Size(48, 16)
        Me.lblCs62.TabIndex = 903
        Me.lblCs62.Text = "cs62"
        Me.ToolTip1.SetToolTip(Me.lblCs62, "cs52 = - as52 / as22")
        '
        'lblAsC65
        '
        Me.lblAsC65.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC65.Location = New System.Drawing.Point(278, 547)
        Me.lblAsC65.Name = "lblAsC65"
        Me.lblAsC65.Size = New System.Drawing.Size(52, 16)
        Me.lblAsC65.TabIndex = 902
        Me.lblAsC65.Text = "asc65"
        Me.ToolTip1.SetToolTip(Me.lblAsC65, "asc525 = cs55 * as25")
        '
        'lblAsC64
        '
        Me.lblAsC64.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC64.Location = New System.Drawing.Point(222, 547)
        Me.lblAsC64.Name = "lblAsC64"
        Me.lblAsC64.Size = New System.Drawing.Size(52, 16)
        Me.lblAsC64.TabIndex = 901
        Me.lblAsC64.Text = "asc64"
        Me.ToolTip1.SetToolTip(Me.lblAsC64, "asc54 = cs54 * as24")
        '
        'lblAsC63
        '
        Me.lblAsC63.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC63.Location = New System.Drawing.Point(170, 547)
        Me.lblAsC63.Name = "lblAsC63"
        Me.lblAsC63.Size = New System.Drawing.Size(48, 16)
        Me.lblAsC63.TabIndex = 900
        Me.lblAsC63.Text = "asc63"
        Me.ToolTip1.SetToolTip(Me.lblAsC63, "asc53 = cs53 * as23")
        '
        'lblAsC62
        '
        Me.lblAsC62.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC62.Location = New System.Drawing.Point(118, 547)
        Me.lblAsC62.Name = "lblAsC62"
        Me.lblAsC62.Size = New System.Drawing.Size(48, 16)
        Me.lblAsC62.TabIndex = 899
        Me.lblAsC62.Text = "asc62"
        Me.ToolTip1.SetToolTip(Me.lblAsC62, "asc52 = cs52 * as22")
        '
        'lblBs6
        '
        Me.lblBs6.BackColor = System.Drawing.Color.Transparent
        Me.lblBs6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBs6.Location = New System.Drawing.Point(398, 531)
        Me.lblBs6.Name = "lblBs6"
        Me.lblBs6.Size = New System.Drawing.Size(48, 16)
        Me.lblBs6.TabIndex = 898
        Me.lblBs6.Text = "bs6"
        Me.ToolTip1.SetToolTip(Me.lblBs6, "bs6 = b6 + bc6")
        '
        'lblAs65
        '
        Me.lblAs65.BackColor = System.Drawing.Color.Transparent
        Me.lblAs65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs65.Location = New System.Drawing.Point(278, 531)
        Me.lblAs65.Name = "lblAs65"
        Me.lblAs65.Size = New System.Drawing.Size(52, 16)
        Me.lblAs65.TabIndex = 897
        Me.lblAs65.Text = "as65"
        Me.ToolTip1.SetToolTip(Me.lblAs65, "as55 = a55 + ac55")
        '
        'lblAs64
        '
        Me.lblAs64.BackColor = System.Drawing.Color.Transparent
        Me.lblAs64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs64.Location = New System.Drawing.Point(222, 531)
        Me.lblAs64.Name = "lblAs64"
        Me.lblAs64.Size = New System.Drawing.Size(52, 16)
        Me.lblAs64.TabIndex = 896
        Me.lblAs64.Text = "as64"
        Me.ToolTip1.SetToolTip(Me.lblAs64, "as54 = a54 + ac54")
        '
        'lblAs63
        '
        Me.lblAs63.BackColor = System.Drawing.Color.Transparent
        Me.lblAs63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs63.Location = New System.Drawing.Point(170, 531)
        Me.lblAs63.Name = "lblAs63"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

    End Sub

End Class
