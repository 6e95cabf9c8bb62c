Partial Class frmUmrechnungen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUmrechnungen))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtK1 = New System.Windows.Forms.TextBox()
        Me.txtK2 = New System.Windows.Forms.TextBox()
        Me.cbKE1 = New System.Windows.Forms.ComboBox()
        Me.cbKE2 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbDE2 = New System.Windows.Forms.ComboBox()
        Me.cbDE1 = New System.Windows.Forms.ComboBox()
        Me.txtD2 = New System.Windows.Forms.TextBox()
        Me.txtD1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbAE2 = New System.Windows.Forms.ComboBox()
        Me.cbAE1 = New System.Windows.Forms.ComboBox()
        Me.txtA2 = New System.Windows.Forms.TextBox()
        Me.txtA1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbLE2 = New System.Windows.Forms.ComboBox()
        Me.cbLE1 = New System.Windows.Forms.ComboBox()
        Me.txtL2 = New System.Windows.Forms.TextBox()
        Me.txtL1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cbZE2 = New System.Windows.Forms.ComboBox()
        Me.cbZE1 = New System.Windows.Forms.ComboBox()
        Me.txtZ2 = New System.Windows.Forms.TextBox()
        Me.txtZ1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cbSE2 = New System.Windows.Forms.ComboBox()
        Me.cbSE1 = New System.Windows.Forms.ComboBox()
        Me.txtS2 = New System.Windows.Forms.TextBox()
        Me.txtS1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbME2 = New System.Windows.Forms.ComboBox()
        Me.cbME1 = New System.Windows.Forms.ComboBox()
        Me.txtM2 = New System.Windows.Forms.TextBox()
        Me.txtM1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cbTE2 = New System.Windows.Forms.ComboBox()
        Me.cbTE1 = New System.Windows.Forms.ComboBox()
        Me.txtT2 = New System.Windows.Forms.TextBox()
        Me.txtT1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cbFE2 = New System.Windows.Forms.ComboBox()
        Me.cbFE1 = New System.Windows.Forms.ComboBox()
        Me.txtF2 = New System.Windows.Forms.TextBox()
        Me.txtF1 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cbVE2 = New System.Windows.Forms.ComboBox()
        Me.cbVE1 = New System.Windows.Forms.ComboBox()
        Me.txtV2 = New System.Windows.Forms.TextBox()
        Me.txtV1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cbWE2 = New System.Windows.Forms.ComboBox()
        Me.cbWE1 = New System.Windows.Forms.ComboBox()
        Me.txtW2 = New System.Windows.Forms.TextBox()
        Me.txtW1 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kraft"
        '
        'txtK1
        '
        Me.txtK1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtK1.Location = New System.Drawing.Point(102, 6)
        Me.txtK1.Name = "txtK1"
        Me.txtK1.Size = New System.Drawing.Size(124, 20)
        Me.txtK1.TabIndex = 1
        '
        'txtK2
        '
        Me.txtK2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtK2.Location = New System.Drawing.Point(419, 5)
        Me.txtK2.Name = "txtK2"
        Me.txtK2.Size = New System.Drawing.Size(124, 20)
        Me.txtK2.TabIndex = 2
        '
        'cbKE1
        '
        Me.cbKE1.BackColor = System.Drawing.Color.Aqua
        Me.cbKE1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbKE1.FormattingEnabled = True
        Me.cbKE1.Items.AddRange(New Object() {"N (Newton)", "kg*m/s²", "dyn (dyn)", "p (Pond)", "kp (Kilopond)"})
        Me.cbKE1.Location = New System.Drawing.Point(227, 6)
        Me.cbKE1.Name = "cbKE1"
        Me.cbKE1.Size = New System.Drawing.Size(166, 22)
        Me.cbKE1.TabIndex = 3
        Me.cbKE1.Text = "N (Newton)"
        '
        'cbKE2
        '
        Me.cbKE2.BackColor = System.Drawing.Color.Aqua
        Me.cbKE2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbKE2.FormattingEnabled = True
        Me.cbKE2.Items.AddRange(New Object() {"N (Newton)", "kg*m/s²", "dyn (dyn)", "p (Pond)", "kp (Kilopond)"})
        Me.cbKE2.Location = New System.Drawing.Point(544, 5)
        Me.cbKE2.Name = "cbKE2"
        Me.cbKE2.Size = New System.Drawing.Size(166, 22)
        Me.cbKE2.TabIndex = 4
        Me.cbKE2.Text = "N (Newton)"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label2.Location = New System.Drawing.Point(396, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "è"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3.Location = New System.Drawing.Point(396, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 17)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "è"
        '
        'cbDE2
        '
        Me.cbDE2.BackColor = System.Drawing.Color.Aqua
        Me.cbDE2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDE2.FormattingEnabled = True
        Me.cbDE2.Items.AddRange(New Object() {"Pa (Pascal)", "N/m² (Newton/m²)", "hPa (Hektopascal)", "MPa (Mgapascal)", "N/mm² (Newton/mm²)", "bar (Bar)", "mbar (Millibar)", "mmHg (mm Quecksilber)", "atm (phys.Atmosp.)", "at (techn.Atmosp.)", "Torr", "mWS (Meter Wassers.)", "psi (lbf/in²)"})
        Me.cbDE2.Location = New System.Drawing.Point(544, 29)
        Me.cbDE2.Name = "cbDE2"
        Me.cbDE2.Size = New System.Drawing.Size(166, 22)
        Me.cbDE2.TabIndex = 10
        Me.cbDE2.Text = "Pa (Pascal)"
        '
        'cbDE1
        '
        Me.cbDE1.BackColor = System.Drawing.Color.Aqua
        Me.cbDE1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDE1.FormattingEnabled = True
        Me.cbDE1.Items.AddRange(New Object() {"Pa (Pascal)", "N/m² (Newton/m²)", "hPa (Hektopascal)", "MPa (Mgapascal)", "N/mm² (Newton/mm²)", "bar (Bar)", "mbar (Millibar)", "mmHg (mm Quecksilber)", "atm (phys.Atmosp.)", "at (techn.Atmosp.)", "Torr", "mWS (Meter Wassers.)", "psi (lbf/in²)"})
        Me.cbDE1.Location = New System.Drawing.Point(227, 30)
        Me.cbDE1.Name = "cbDE1"
        Me.cbDE1.Size = New System.Drawing.Size(166, 22)
        Me.cbDE1.TabIndex = 9
        Me.cbDE1.Text = "Pa (Pascal)"
        '
        'txtD2
        '
        Me.txtD2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD2.Location = New System.Drawing.Point(419, 29)
        Me.txtD2.Name = "txtD2"
        Me.txtD2.Size = New System.Drawing.Size(124, 20)
        Me.txtD2.TabIndex = 8
        '
        'txtD1
        '
        Me.txtD1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD1.Location = New System.Drawing.Point(102, 30)
        Me.txtD1.Name = "txtD1"
        Me.txtD1.Size = New System.Drawing.Size(124, 20)
        Me.txtD1.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Druck"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label5.Location = New System.Drawing.Point(396, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 17)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "è"
        '
        'cbAE2
        '
        Me.cbAE2.BackColor = System.Drawing.Color.Aqua
        Me.cbAE2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAE2.FormattingEnabled = True
        Me.cbAE2.Items.AddRange(New Object() {"J (Joule)", "Nm (Newtonmeter)", "Ws (Wattsekunde)", "kg*m²/s²", "MJ (Megajoule)", "kWh (Kilowattstunde)", "eV (Elektronvolt)", "kpm (Kilopondmeter)", "Erg (Erg)", "cal (Kalorie)", "kcal (Kilokalorie)", "therm (Therm)"})
        Me.cbAE2.Location = New System.Drawing.Point(544, 53)
        Me.cbAE2.Name = "cbAE2"
        Me.cbAE2.Size = New System.Drawing.Size(166, 22)
        Me.cbAE2.TabIndex = 16
        Me.cbAE2.Text = "J (Joule)"
        '
        'cbAE1
        '
        Me.cbAE1.BackColor = System.Drawing.Color.Aqua
        Me.cbAE1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAE1.FormattingEnabled = True
        Me.cbAE1.Items.AddRange(New Object() {"J (Joule)", "Nm (Newtonmeter)", "Ws (Wattsekunde)", "kg*m²/s²", "MJ (Megajoule)", "kWh (Kilowattstunde)", "eV (Elektronvolt)", "kpm (Kilopondmeter)", "Erg (Erg)", "cal (Kalorie)", "kcal (Kilokalorie)", "therm (Therm)"})
        Me.cbAE1.Location = New System.Drawing.Point(227, 54)
        Me.cbAE1.Name = "cbAE1"
        Me.cbAE1.Size = New System.Drawing.Size(166, 22)
        Me.cbAE1.TabIndex = 15
        Me.cbAE1.Text = "J (Joule)"
        '
        'txtA2
        '
        Me.txtA2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA2.Location = New System.Drawing.Point(419, 53)
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(124, 20)
        Me.txtA2.TabIndex = 14
        '
        'txtA1
        '
        Me.txtA1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA1.Location = New System.Drawing.Point(102, 54)
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(124, 20)
        Me.txtA1.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Arbeit/Energie"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label7.Location = New System.Drawing.Point(396, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 17)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "è"
        '
        'cbLE2
        '
        Me.cbLE2.BackColor = System.Drawing.Color.Aqua
        Me.cbLE2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLE2.FormattingEnabled = True
        Me.cbLE2.Items.AddRange(New Object() {"W (Watt)", "kW (Kilowatt)", "VA (Voltampere)", "va (va = Blindleistung)", "Nm/s (Newtonmeter pro s)", "J/s (Joule pro s)", "m²kg/s³", "PS (Pferdestärke)", "kpm/s", "kcal/h (Kilocalorie pro h)"})
        Me.cbLE2.Location = New System.Drawing.Point(544, 77)
        Me.cbLE2.Name = "cbLE2"
        Me.cbLE2.Size = New System.Drawing.Size(166, 22)
        Me.cbLE2.TabIndex = 22
        Me.cbLE2.Text = "W (Watt)"
        '
        'cbLE1
        '
        Me.cbLE1.BackColor = System.Drawing.Color.Aqua
        Me.cbLE1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLE1.FormattingEnabled = True
        Me.cbLE1.Items.AddRange(New Object() {"W (Watt)", "kW (Kilowatt)", "VA (Voltampere)", "va (va = Blindleistung)", "Nm/s (Newtonmeter pro s)", "J/s (Joule pro s)", "m²kg/s³", "PS (Pferdestärke)", "kpm/s", "kcal/h (Kilocalorie pro h)"})
        Me.cbLE1.Location = New System.Drawing.Point(227, 78)
        Me.cbLE1.Name = "cbLE1"
        Me.cbLE1.Size = New System.Drawing.Size(166, 22)
        Me.cbLE1.TabIndex = 21
        Me.cbLE1.Text = "W (Watt)"
        '
        'txtL2
        '
        Me.txtL2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL2.Location = New System.Drawing.Point(419, 77)
        Me.txtL2.Name = "txtL2"
        Me.txtL2.Size = New System.Drawing.Size(124, 20)
        Me.txtL2.TabIndex = 20
        '
        'txtL1
        '
        Me.txtL1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL1.Location = New System.Drawing.Point(102, 78)
        Me.txtL1.Name = "txtL1"
        Me.txtL1.Size = New System.Drawing.Size(124, 20)
        Me.txtL1.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 16)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Leistung"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label9.Location = New System.Drawing.Point(396, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 17)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "è"
        '
        'cbZE2
        '
        Me.cbZE2.BackColor = System.Drawing.Color.Lime
        Me.cbZE2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbZE2.FormattingEnabled = True
        Me.cbZE2.Items.AddRange(New Object() {"s (Sekunde)", "min (Minute)", "h (Stunde)", "d (Tag)", "wo (Woche)", "mo (Monat=30d)", "j (Jahr=360d)"})
        Me.cbZE2.Location = New System.Drawing.Point(544, 173)
        Me.cbZE2.Name = "cbZE2"
        Me.cbZE2.Size = New System.Drawing.Size(166, 22)
        Me.cbZE2.TabIndex = 46
        Me.cbZE2.Text = "s (Sekunde)"
        '
        'cbZE1
        '
        Me.cbZE1.BackColor = System.Drawing.Color.Lime
        Me.cbZE1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbZE1.FormattingEnabled = True
        Me.cbZE1.Items.AddRange(New Object() {"s (Sekunde)", "min (Minute)", "h (Stunde)", "d (Tag)", "wo (Woche)", "mo (Monat=30d)", "j (Jahr=360d)"})
        Me.cbZE1.Location = New System.Drawing.Point(227, 174)
        Me.cbZE1.Name = "cbZE1"
        Me.cbZE1.Size = New System.Drawing.Size(166, 22)
        Me.cbZE1.TabIndex = 45
        Me.cbZE1.Text = "s (Sekunde)"
        '
        'txtZ2
        '
        Me.txtZ2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZ2.Location = New System.Drawing.Point(419, 173)
        Me.txtZ2.Name = "txtZ2"
        Me.txtZ2.Size = New System.Drawing.Size(124, 20)
        Me.txtZ2.TabIndex = 44
        '
        'txtZ1
        '
        Me.txtZ1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZ1.Location = New System.Drawing.Point(102, 174)
        Me.txtZ1.Name = "txtZ1"
        Me.txtZ1.Size = New System.Drawing.Size(124, 20)
        Me.txtZ1.TabIndex = 43
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 177)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 16)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Zeit"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label11.Location = New System.Drawing.Point(396, 152)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 17)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "è"
        '
        'cbSE2
        '
        Me.cbSE2.BackColor = System.Drawing.Color.Lime
        Me.cbSE2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSE2.FormattingEnabled = True
        Me.cbSE2.Items.AddRange(New Object() {"m (Meter)", "mm (Millimeter)", "km (Kilometer)", "(preußische Elle)", "(russisch Werst)", "pc (Parsec)", "Lj (Lichtjahr)", "AE (astron.Einheit)", "Å (Ångström)", "p (typog.Punkt)", "in (inch)", "ft (foot)", "yd (yard)", "mile (mile)", "sm (int Seemile)", "fm (Fathom)"})
        Me.cbSE2.Location = New System.Drawing.Point(544, 149)
        Me.cbSE2.Name = "cbSE2"
        Me.cbSE2.Size = New System.Drawing.Size(166, 22)
        Me.cbSE2.TabIndex = 40
        Me.cbSE2.Text = "m (Meter)"
        '
        'cbSE1
        '
        Me.cbSE1.BackColor = System.Drawing.Color.Lime
        Me.cbSE1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSE1.FormattingEnabled = True
        Me.cbSE1.Items.AddRange(New Object() {"m (Meter)", "mm (Millimeter)", "km (Kilometer)", "(preußische Elle)", "(russisch Werst)", "pc (Parsec)", "Lj (Lichtjahr)", "AE (astron.Einheit)", "Å (Ångström)", "p (typog.Punkt)", "in (inch)", "ft (foot)", "yd (yard)", "mile (mile)", "sm (int Seemile)", "fm (Fathom)"})
        Me.cbSE1.Location = New System.Drawing.Point(227, 150)
        Me.cbSE1.Name = "cbSE1"
        Me.cbSE1.Size = New System.Drawing.Size(166, 22)
        Me.cbSE1.TabIndex = 39
        Me.cbSE1.Text = "m (Meter)"
        '
        'txtS2
        '
        Me.txtS2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS2.Location = New System.Drawing.Point(419, 149)
        Me.txtS2.Name = "txtS2"
        Me.txtS2.Size = New System.Drawing.Size(124, 20)
        Me.txtS2.TabIndex = 38
        '
        'txtS1
        '
        Me.txtS1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS1.Location = New System.Drawing.Point(102, 150)
        Me.txtS1.Name = "txtS1"
        Me.txtS1.Size = New System.Drawing.Size(124, 20)
        Me.txtS1.TabIndex = 37
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(4, 153)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 16)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Länge"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label13.Location = New System.Drawing.Point(396, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 17)
        Me.Label13.TabIndex = 35
        Me.Label13.Text = "è"
        '
        'cbME2
        '
        Me.cbME2.BackColor = System.Drawing.Color.Lime
        Me.cbME2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbME2.FormattingEnabled = True
        Me.cbME2.Items.AddRange(New Object() {"kg (Kilogramm)", "g (Gramm)", "t (Tonne)", "Karat", "u (atom.Masseeinheit)", "Pfund", "Ztr (Zentner)", "dz (Doppelzentner)", "dt (Dezitonne)", "oz (Unze)", "oz tr (Unze für Gold)", "lb (Pfund)", "ton dw (tons/deadweight)", "t dw (tons/deadweight)"})
        Me.cbME2.Location = New System.Drawing.Point(544, 125)
        Me.cbME2.Name = "cbME2"
        Me.cbME2.Size = New System.Drawing.Size(166, 22)
        Me.cbME2.TabIndex = 34
        Me.cbME2.Text = "kg (Kilogramm)"
        '
        'cbME1
        '
        Me.cbME1.BackColor = System.Drawing.Color.Lime
        Me.cbME1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbME1.FormattingEnabled = True
        Me.cbME1.Items.AddRange(New Object() {"kg (Kilogramm)", "g (Gramm)", "t (Tonne)", "Karat", "u (atom.Masseeinheit)", "Pfund", "Ztr (Zentner)", "dz (Doppelzentner)", "dt (Dezitonne)", "oz (Unze)", "oz tr (Unze für Gold)", "lb (Pfund)", "ton dw (tons/deadweight)", "t dw (tons/deadweight)"})
        Me.cbME1.Location = New System.Drawing.Point(227, 126)
        Me.cbME1.Name = "cbME1"
        Me.cbME1.Size = New System.Drawing.Size(166, 22)
        Me.cbME1.TabIndex = 33
        Me.cbME1.Text = "kg (Kilogramm)"
        '
        'txtM2
        '
        Me.txtM2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM2.Location = New System.Drawing.Point(419, 125)
        Me.txtM2.Name = "txtM2"
        Me.txtM2.Size = New System.Drawing.Size(124, 20)
        Me.txtM2.TabIndex = 32
        '
        'txtM1
        '
        Me.txtM1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM1.Location = New System.Drawing.Point(102, 126)
        Me.txtM1.Name = "txtM1"
        Me.txtM1.Size = New System.Drawing.Size(124, 20)
        Me.txtM1.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 129)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 16)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Masse"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label15.Location = New System.Drawing.Point(396, 104)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 17)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "è"
        '
        'cbTE2
        '
        Me.cbTE2.BackColor = System.Drawing.Color.Aqua
        Me.cbTE2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTE2.FormattingEnabled = True
        Me.cbTE2.Items.AddRange(New Object() {"°C (Celsius)", "°F (Fahrenheit)", "K (Kelvin)", "°R (Réaumur)", "°Ra (Rankine)", "°Rø (Rømer)", "°De (Delisle)", "°N (Newton)"})
        Me.cbTE2.Location = New System.Drawing.Point(544, 101)
        Me.cbTE2.Name = "cbTE2"
        Me.cbTE2.Size = New System.Drawing.Size(166, 22)
        Me.cbTE2.TabIndex = 28
        Me.cbTE2.Text = "°C (Celsius)"
        '
        'cbTE1
        '
        Me.cbTE1.BackColor = System.Drawing.Color.Aqua
        Me.cbTE1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTE1.FormattingEnabled = True
        Me.cbTE1.Items.AddRange(New Object() {"°C (Celsius)", "°F (Fahrenheit)", "K (Kelvin)", "°R (Réaumur)", "°Ra (Rankine)", "°Rø (Rømer)", "°De (Delisle)", "°N (Newton)"})
        Me.cbTE1.Location = New System.Drawing.Point(227, 102)
        Me.cbTE1.Name = "cbTE1"
        Me.cbTE1.Size = New System.Drawing.Size(166, 22)
        Me.cbTE1.TabIndex = 27
        Me.cbTE1.Text = "°C (Celsius)"
        '
        'txtT2
        '
        Me.txtT2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT2.Location = New System.Drawing.Point(419, 101)
        Me.txtT2.Name = "txtT2"
        Me.txtT2.Size = New System.Drawing.Size(124, 20)
        Me.txtT2.TabIndex = 26
        '
        'txtT1
        '
        Me.txtT1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT1.Location = New System.Drawing.Point(102, 102)
        Me.txtT1.Name = "txtT1"
        Me.txtT1.Size = New System.Drawing.Size(124, 20)
        Me.txtT1.TabIndex = 25
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 105)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 16)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Temperatur"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label21.Location = New System.Drawing.Point(396, 224)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 17)
        Me.Label21.TabIndex = 59
        Me.Label21.Text = "è"
        '
        'cbFE2
        '
        Me.cbFE2.BackColor = System.Drawing.Color.Aqua
        Me.cbFE2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFE2.FormattingEnabled = True
        Me.cbFE2.Items.AddRange(New Object() {"m² (Quadratmeter)", "km² (Quadratkilometer)", "dm² (Quadratdezimeter)", "cm² (Quadratzentimeter)", "mm² (Quadratmillimeter)", "a (Ar)", "ha (Hektar)", "b (Barn)", "Morgen", "ac (acre)", "sq yd (square yard)", "sq ft (square foot)", "sq in (square inch)"})
        Me.cbFE2.Location = New System.Drawing.Point(544, 221)
        Me.cbFE2.Name = "cbFE2"
        Me.cbFE2.Size = New System.Drawing.Size(166, 22)
        Me.cbFE2.TabIndex = 58
        Me.cbFE2.Text = "m² (Quadratmeter)"
        '
        'cbFE1
        '
        Me.cbFE1.BackColor = System.Drawing.Color.Aqua
        Me.cbFE1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFE1.FormattingEnabled = True
        Me.cbFE1.Items.AddRange(New Object() {"m² (Quadratmeter)", "km² (Quadratkilometer)", "dm² (Quadratdezimeter)", "cm² (Quadratzentimeter)", "mm² (Quadratmillimeter)", "a (Ar)", "ha (Hektar)", "b (Barn)", "Morgen", "ac (acre)", "sq yd (square yard)", "sq ft (square foot)", "sq in (square inch)"})
        Me.cbFE1.Location = New System.Drawing.Point(227, 222)
        Me.cbFE1.Name = "cbFE1"
        Me.cbFE1.Size = New System.Drawing.Size(166, 22)
        Me.cbFE1.TabIndex = 57
        Me.cbFE1.Text = "m² (Quadratmeter)"
        '
        'txtF2
        '
        Me.txtF2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF2.Location = New System.Drawing.Point(419, 221)
        Me.txtF2.Name = "txtF2"
        Me.txtF2.Size = New System.Drawing.Size(124, 20)
        Me.txtF2.TabIndex = 56
        '
        'txtF1
        '
        Me.txtF1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF1.Location = New System.Drawing.Point(102, 222)
        Me.txtF1.Name = "txtF1"
        Me.txtF1.Size = New System.Drawing.Size(124, 20)
        Me.txtF1.TabIndex = 55
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 225)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 16)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "Fläche"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label23.Location = New System.Drawing.Point(396, 200)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 17)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "è"
        '
        'cbVE2
        '
        Me.cbVE2.BackColor = System.Drawing.Color.Aqua
        Me.cbVE2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVE2.FormattingEnabled = True
        Me.cbVE2.Items.AddRange(New Object() {"km³ (Kubikkilometer)", "m³ (Kubikmeter)", "dm³ (Kubikdezimeter)", "cm³ (Kubikzentimeter)", "l (Liter)", "hl (Hektoliter)", "cl (Zentiliter)", "ml (Milliliter)", "Fm (Festmeter)", "Rm (Raummeter)", "bbl (barrel)", "gill (Gill)", "fl oz (fluid ounce br)", "fl oz (fluid ounce am)", "pt (pint br)", "pt (pint am)", "qt (quart br)", "qt (quart am)", "gal (gallon br)", "gal (gallon am)"})
        Me.cbVE2.Location = New System.Drawing.Point(544, 197)
        Me.cbVE2.Name = "cbVE2"
        Me.cbVE2.Size = New System.Drawing.Size(166, 22)
        Me.cbVE2.TabIndex = 52
        Me.cbVE2.Text = "m³ (Kubikmeter)"
        '
        'cbVE1
        '
        Me.cbVE1.BackColor = System.Drawing.Color.Aqua
        Me.cbVE1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVE1.FormattingEnabled = True
        Me.cbVE1.Items.AddRange(New Object() {"km³ (Kubikkilometer)", "m³ (Kubikmeter)", "dm³ (Kubikdezimeter)", "cm³ (Kubikzentimeter)", "l (Liter)", "hl (Hektoliter)", "cl (Zentiliter)", "ml (Milliliter)", "Fm (Festmeter)", "Rm (Raummeter)", "bbl (barrel)", "gill (Gill)", "fl oz (fluid ounce br)", "fl oz (fluid ounce am)", "pt (pint br)", "pt (pint am)", "qt (quart br)", "qt (quart am)", "gal (gallon br)", "gal (gallon am)"})
        Me.cbVE1.Location = New System.Drawing.Point(227, 198)
        Me.cbVE1.Name = "cbVE1"
        Me.cbVE1.Size = New System.Drawing.Size(166, 22)
        Me.cbVE1.TabIndex = 51
        Me.cbVE1.Text = "m³ (Kubikmeter)"
        '
        'txtV2
        '
        Me.txtV2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtV2.Location = New System.Drawing.Point(419, 197)
        Me.txtV2.Name = "txtV2"
        Me.txtV2.Size = New System.Drawing.Size(124, 20)
        Me.txtV2.TabIndex = 50
        '
        'txtV1
        '
        Me.txtV1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtV1.Location = New System.Drawing.Point(102, 198)
        Me.txtV1.Name = "txtV1"
        Me.txtV1.Size = New System.Drawing.Size(124, 20)
        Me.txtV1.TabIndex = 49
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 201)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 16)
        Me.Label24.TabIndex = 48
        Me.Label24.Text = "Volumen"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Lime
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 273)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(183, 20)
        Me.Label17.TabIndex = 60
        Me.Label17.Text = "SI-Basiseinheit"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Aqua
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(265, 273)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(183, 20)
        Me.Label18.TabIndex = 61
        Me.Label18.Text = "gesetzliche Einheiten"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.SandyBrown
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(526, 273)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(183, 20)
        Me.Label19.TabIndex = 62
        Me.Label19.Text = "nicht gesetzliche Einheiten"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label20.Location = New System.Drawing.Point(396, 248)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 17)
        Me.Label20.TabIndex = 68
        Me.Label20.Text = "è"
        '
        'cbWE2
        '
        Me.cbWE2.BackColor = System.Drawing.Color.Aqua
        Me.cbWE2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbWE2.FormattingEnabled = True
        Me.cbWE2.Items.AddRange(New Object() {"° (Grad=Altgrad=degree)", "rad (Radiant)", "g (Gon=Neugrad=grad)"})
        Me.cbWE2.Location = New System.Drawing.Point(544, 245)
        Me.cbWE2.Name = "cbWE2"
        Me.cbWE2.Size = New System.Drawing.Size(166, 22)
        Me.cbWE2.TabIndex = 67
        Me.cbWE2.Text = "° (Grad=Altgrad=degree)"
        '
        'cbWE1
        '
        Me.cbWE1.BackColor = System.Drawing.Color.Aqua
        Me.cbWE1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbWE1.FormattingEnabled = True
        Me.cbWE1.Items.AddRange(New Object() {"° (Grad=Altgrad=degree)", "rad (Radiant)", "g (Gon=Neugrad=grad)"})
        Me.cbWE1.Location = New System.Drawing.Point(227, 246)
        Me.cbWE1.Name = "cbWE1"
        Me.cbWE1.Size = New System.Drawing.Size(166, 22)
        Me.cbWE1.TabIndex = 66
        Me.cbWE1.Text = "° (Grad=Altgrad=degree)"
        '
        'txtW2
        '
        Me.txtW2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW2.Location = New System.Drawing.Point(419, 245)
        Me.txtW2.Name = "txtW2"
        Me.txtW2.Size = New System.Drawing.Size(124, 20)
        Me.txtW2.TabIndex = 65
        '
        'txtW1
        '
        Me.txtW1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW1.Location = New System.Drawing.Point(102, 246)
        Me.txtW1.Name = "txtW1"
        Me.txtW1.Size = New System.Drawing.Size(124, 20)
        Me.txtW1.TabIndex = 64
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(4, 249)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(93, 16)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "ebener Winkel"
        '
        'frmUmrechnungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(713, 299)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.cbWE2)
        Me.Controls.Add(Me.cbWE1)
        Me.Controls.Add(Me.txtW2)
        Me.Controls.Add(Me.txtW1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cbFE2)
        Me.Controls.Add(Me.cbFE1)
        Me.Controls.Add(Me.txtF2)
        Me.Controls.Add(Me.txtF1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cbVE2)
        Me.Controls.Add(Me.cbVE1)
        Me.Controls.Add(Me.txtV2)
        Me.Controls.Add(Me.txtV1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cbZE2)
        Me.Controls.Add(Me.cbZE1)
        Me.Controls.Add(Me.txtZ2)
        Me.Controls.Add(Me.txtZ1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cbSE2)
        Me.Controls.Add(Me.cbSE1)
        Me.Controls.Add(Me.txtS2)
        Me.Controls.Add(Me.txtS1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cbME2)
        Me.Controls.Add(Me.cbME1)
        Me.Controls.Add(Me.txtM2)
        Me.Controls.Add(Me.txtM1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cbTE2)
        Me.Controls.Add(Me.cbTE1)
        Me.Controls.Add(Me.txtT2)
        Me.Controls.Add(Me.txtT1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cbLE2)
        Me.Controls.Add(Me.cbLE1)
        Me.Controls.Add(Me.txtL2)
        Me.Controls.Add(Me.txtL1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbAE2)
        Me.Controls.Add(Me.cbAE1)
        Me.Controls.Add(Me.txtA2)
        Me.Controls.Add(Me.txtA1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbDE2)
        Me.Controls.Add(Me.cbDE1)
        Me.Controls.Add(Me.txtD2)
        Me.Controls.Add(Me.txtD1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbKE2)
        Me.Controls.Add(Me.cbKE1)
        Me.Controls.Add(Me.txtK2)
        Me.Controls.Add(Me.txtK1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmUmrechnungen"
        Me.Text = "Umrechnung von Einheiten"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
