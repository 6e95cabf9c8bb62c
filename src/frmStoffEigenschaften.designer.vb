<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStoffEigenschaften
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStoffEigenschaften))
        Me.btCDichte = New System.Windows.Forms.Button()
        Me.btSpeichernDichte = New System.Windows.Forms.Button()
        Me.btNeuDichte = New System.Windows.Forms.Button()
        Me.Stoff = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btEigenNeu = New System.Windows.Forms.Button()
        Me.btEigenSpeichern = New System.Windows.Forms.Button()
        Me.btCEigen = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btHWNeu = New System.Windows.Forms.Button()
        Me.btHWSpeichern = New System.Windows.Forms.Button()
        Me.btCHW = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btSEWNeu = New System.Windows.Forms.Button()
        Me.btSEWSpeichern = New System.Windows.Forms.Button()
        Me.btCSEW = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btNeuSchall = New System.Windows.Forms.Button()
        Me.btSpeichernSchall = New System.Windows.Forms.Button()
        Me.btCSchall = New System.Windows.Forms.Button()
        Me.txtDichte = New System.Windows.Forms.TextBox()
        Me.txtLAK = New System.Windows.Forms.TextBox()
        Me.txtSWK = New System.Windows.Forms.TextBox()
        Me.txtHWMJkg = New System.Windows.Forms.TextBox()
        Me.txtSW = New System.Windows.Forms.TextBox()
        Me.txtSchall = New System.Windows.Forms.TextBox()
        Me.txtST = New System.Windows.Forms.TextBox()
        Me.txtSVW = New System.Windows.Forms.TextBox()
        Me.txtHWkJl = New System.Windows.Forms.TextBox()
        Me.txtKAK = New System.Windows.Forms.TextBox()
        Me.txtSSW = New System.Windows.Forms.TextBox()
        Me.txtHWMJl = New System.Windows.Forms.TextBox()
        Me.txtSIT = New System.Windows.Forms.TextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.cbDichte = New System.Windows.Forms.ComboBox()
        Me.cbEFST = New System.Windows.Forms.ComboBox()
        Me.cbBrennstoff = New System.Windows.Forms.ComboBox()
        Me.cbSEW = New System.Windows.Forms.ComboBox()
        Me.cbSchallstoff = New System.Windows.Forms.ComboBox()
        Me.lblIndexDichte = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblIndexStoff = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblIndexHW = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblIndexSEW = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblIndexSchall = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btCDichte
        '
        Me.btCDichte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCDichte.Location = New System.Drawing.Point(417, 43)
        Me.btCDichte.Name = "btCDichte"
        Me.btCDichte.Size = New System.Drawing.Size(72, 21)
        Me.btCDichte.TabIndex = 5
        Me.btCDichte.Text = "DS löschen"
        Me.ToolTip.SetToolTip(Me.btCDichte, "Aktuellen Datensatz löschen")
        Me.btCDichte.UseVisualStyleBackColor = False
        '
        'btSpeichernDichte
        '
        Me.btSpeichernDichte.BackColor = System.Drawing.Color.Lime
        Me.btSpeichernDichte.Location = New System.Drawing.Point(555, 43)
        Me.btSpeichernDichte.Name = "btSpeichernDichte"
        Me.btSpeichernDichte.Size = New System.Drawing.Size(105, 21)
        Me.btSpeichernDichte.TabIndex = 3
        Me.btSpeichernDichte.Text = "DS speichern"
        Me.ToolTip.SetToolTip(Me.btSpeichernDichte, "Aktuellen Datensatz speichern")
        Me.btSpeichernDichte.UseVisualStyleBackColor = False
        '
        'btNeuDichte
        '
        Me.btNeuDichte.BackColor = System.Drawing.Color.Aqua
        Me.btNeuDichte.Location = New System.Drawing.Point(496, 43)
        Me.btNeuDichte.Name = "btNeuDichte"
        Me.btNeuDichte.Size = New System.Drawing.Size(53, 21)
        Me.btNeuDichte.TabIndex = 4
        Me.btNeuDichte.Text = "DS neu"
        Me.ToolTip.SetToolTip(Me.btNeuDichte, "Neuen Datensatz anlegen")
        Me.btNeuDichte.UseVisualStyleBackColor = False
        '
        'Stoff
        '
        Me.Stoff.AutoSize = True
        Me.Stoff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stoff.Location = New System.Drawing.Point(6, 26)
        Me.Stoff.Name = "Stoff"
        Me.Stoff.Size = New System.Drawing.Size(34, 15)
        Me.Stoff.TabIndex = 3
        Me.Stoff.Text = "Stoff"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(205, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 32)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Dichte                         in g/cm³ bei  20°C"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(208, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 30)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "lin. Ausdehnungs- koeffizient in 1/K"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(195, 15)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Weitere Eigenschaften der Stoffe"
        '
        'btEigenNeu
        '
        Me.btEigenNeu.BackColor = System.Drawing.Color.Aqua
        Me.btEigenNeu.Location = New System.Drawing.Point(496, 185)
        Me.btEigenNeu.Name = "btEigenNeu"
        Me.btEigenNeu.Size = New System.Drawing.Size(53, 21)
        Me.btEigenNeu.TabIndex = 15
        Me.btEigenNeu.Text = "DS neu"
        Me.ToolTip.SetToolTip(Me.btEigenNeu, "Neuen Datensatz anlegen")
        Me.btEigenNeu.UseVisualStyleBackColor = False
        '
        'btEigenSpeichern
        '
        Me.btEigenSpeichern.BackColor = System.Drawing.Color.Lime
        Me.btEigenSpeichern.Location = New System.Drawing.Point(555, 185)
        Me.btEigenSpeichern.Name = "btEigenSpeichern"
        Me.btEigenSpeichern.Size = New System.Drawing.Size(105, 21)
        Me.btEigenSpeichern.TabIndex = 14
        Me.btEigenSpeichern.Text = "DS speichern"
        Me.ToolTip.SetToolTip(Me.btEigenSpeichern, "Aktuellen Datensatz speichern")
        Me.btEigenSpeichern.UseVisualStyleBackColor = False
        '
        'btCEigen
        '
        Me.btCEigen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCEigen.Location = New System.Drawing.Point(417, 185)
        Me.btCEigen.Name = "btCEigen"
        Me.btCEigen.Size = New System.Drawing.Size(72, 21)
        Me.btCEigen.TabIndex = 16
        Me.btCEigen.Text = "DS löschen"
        Me.ToolTip.SetToolTip(Me.btCEigen, "Aktuellen Datensatz löschen")
        Me.btCEigen.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 15)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Stoff"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 15)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Dichte einiger Stoffe"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(64, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(131, 30)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Siedetemperatur       in °C   bei 1013 hPa"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(208, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 30)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "spez. Wärmekapazität in kJ/(kg*K)"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(355, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 30)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "spez. Schmelzwärme     in kJ/kg"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(494, 127)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(166, 30)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "spez.Verdampfungswärme in kJ/kg bei 1013 hPa"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(356, 71)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 30)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "kub. Ausdehnungs- koeffizient in 1/K"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(494, 71)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(144, 30)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Schmelztemperatur       in °C   bei 1013 hPa"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(493, 211)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 30)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Heizwert in kJ/l"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(355, 211)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 30)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Heizwert    in MJ/l"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 227)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 15)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Stoff"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(211, 211)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(75, 30)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Heizwert     in MJ/kg"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(9, 209)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(74, 15)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Brennstoffe"
        '
        'btHWNeu
        '
        Me.btHWNeu.BackColor = System.Drawing.Color.Aqua
        Me.btHWNeu.Location = New System.Drawing.Point(496, 268)
        Me.btHWNeu.Name = "btHWNeu"
        Me.btHWNeu.Size = New System.Drawing.Size(53, 21)
        Me.btHWNeu.TabIndex = 22
        Me.btHWNeu.Text = "DS neu"
        Me.ToolTip.SetToolTip(Me.btHWNeu, "Neuen Datensatz anlegen")
        Me.btHWNeu.UseVisualStyleBackColor = False
        '
        'btHWSpeichern
        '
        Me.btHWSpeichern.BackColor = System.Drawing.Color.Lime
        Me.btHWSpeichern.Location = New System.Drawing.Point(555, 268)
        Me.btHWSpeichern.Name = "btHWSpeichern"
        Me.btHWSpeichern.Size = New System.Drawing.Size(105, 21)
        Me.btHWSpeichern.TabIndex = 21
        Me.btHWSpeichern.Text = "DS speichern"
        Me.ToolTip.SetToolTip(Me.btHWSpeichern, "Aktuellen Datensatz speichern")
        Me.btHWSpeichern.UseVisualStyleBackColor = False
        '
        'btCHW
        '
        Me.btCHW.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCHW.Location = New System.Drawing.Point(417, 268)
        Me.btCHW.Name = "btCHW"
        Me.btCHW.Size = New System.Drawing.Size(72, 21)
        Me.btCHW.TabIndex = 23
        Me.btCHW.Text = "DS löschen"
        Me.ToolTip.SetToolTip(Me.btCHW, "Aktuellen Datensatz löschen")
        Me.btCHW.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(9, 287)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(178, 15)
        Me.Label17.TabIndex = 47
        Me.Label17.Text = "spez. elektrischer Widerstand"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(211, 287)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(144, 32)
        Me.Label18.TabIndex = 44
        Me.Label18.Text = "spez. el. Widerstand       bei 20°C in Ohm*mm²/m"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(7, 304)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 15)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "Stoff"
        '
        'btSEWNeu
        '
        Me.btSEWNeu.BackColor = System.Drawing.Color.Aqua
        Me.btSEWNeu.Location = New System.Drawing.Point(496, 321)
        Me.btSEWNeu.Name = "btSEWNeu"
        Me.btSEWNeu.Size = New System.Drawing.Size(53, 21)
        Me.btSEWNeu.TabIndex = 27
        Me.btSEWNeu.Text = "DS neu"
        Me.ToolTip.SetToolTip(Me.btSEWNeu, "Neuen Datensatz anlegen")
        Me.btSEWNeu.UseVisualStyleBackColor = False
        '
        'btSEWSpeichern
        '
        Me.btSEWSpeichern.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btSEWSpeichern.Location = New System.Drawing.Point(555, 321)
        Me.btSEWSpeichern.Name = "btSEWSpeichern"
        Me.btSEWSpeichern.Size = New System.Drawing.Size(105, 21)
        Me.btSEWSpeichern.TabIndex = 26
        Me.btSEWSpeichern.Text = "DS speichern"
        Me.ToolTip.SetToolTip(Me.btSEWSpeichern, "Aktuellen Datensatz speichern")
        Me.btSEWSpeichern.UseVisualStyleBackColor = False
        '
        'btCSEW
        '
        Me.btCSEW.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCSEW.Location = New System.Drawing.Point(417, 321)
        Me.btCSEW.Name = "btCSEW"
        Me.btCSEW.Size = New System.Drawing.Size(72, 21)
        Me.btCSEW.TabIndex = 28
        Me.btCSEW.Text = "DS löschen"
        Me.ToolTip.SetToolTip(Me.btCSEW, "Aktuellen Datensatz löschen")
        Me.btCSEW.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(9, 352)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(135, 15)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "Schallgeschwindigkeit"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(210, 352)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(188, 32)
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "Schallgeschwindigkeit bei  20°C (und 1013 hPa bei Gasen) in m/s"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(7, 369)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 15)
        Me.Label22.TabIndex = 51
        Me.Label22.Text = "Stoff"
        '
        'btNeuSchall
        '
        Me.btNeuSchall.BackColor = System.Drawing.Color.Aqua
        Me.btNeuSchall.Location = New System.Drawing.Point(496, 386)
        Me.btNeuSchall.Name = "btNeuSchall"
        Me.btNeuSchall.Size = New System.Drawing.Size(53, 21)
        Me.btNeuSchall.TabIndex = 32
        Me.btNeuSchall.Text = "DS neu"
        Me.ToolTip.SetToolTip(Me.btNeuSchall, "Neuen Datensatz anlegen")
        Me.btNeuSchall.UseVisualStyleBackColor = False
        '
        'btSpeichernSchall
        '
        Me.btSpeichernSchall.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btSpeichernSchall.Location = New System.Drawing.Point(555, 386)
        Me.btSpeichernSchall.Name = "btSpeichernSchall"
        Me.btSpeichernSchall.Size = New System.Drawing.Size(105, 21)
        Me.btSpeichernSchall.TabIndex = 31
        Me.btSpeichernSchall.Text = "DS speichern"
        Me.ToolTip.SetToolTip(Me.btSpeichernSchall, "Aktuellen Datensatz speichern")
        Me.btSpeichernSchall.UseVisualStyleBackColor = False
        '
        'btCSchall
        '
        Me.btCSchall.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCSchall.Location = New System.Drawing.Point(417, 386)
        Me.btCSchall.Name = "btCSchall"
        Me.btCSchall.Size = New System.Drawing.Size(72, 21)
        Me.btCSchall.TabIndex = 33
        Me.btCSchall.Text = "DS löschen"
        Me.ToolTip.SetToolTip(Me.btCSchall, "Aktuellen Datensatz löschen")
        Me.btCSchall.UseVisualStyleBackColor = False
        '
        'txtDichte
        '
        Me.txtDichte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDichte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDichte.Location = New System.Drawing.Point(210, 43)
        Me.txtDichte.Name = "txtDichte"
        Me.txtDichte.Size = New System.Drawing.Size(139, 21)
        Me.txtDichte.TabIndex = 2
        '
        'txtLAK
        '
        Me.txtLAK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLAK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLAK.Location = New System.Drawing.Point(210, 103)
        Me.txtLAK.Name = "txtLAK"
        Me.txtLAK.Size = New System.Drawing.Size(139, 21)
        Me.txtLAK.TabIndex = 7
        '
        'txtSWK
        '
        Me.txtSWK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSWK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSWK.Location = New System.Drawing.Point(210, 159)
        Me.txtSWK.Name = "txtSWK"
        Me.txtSWK.Size = New System.Drawing.Size(139, 21)
        Me.txtSWK.TabIndex = 11
        '
        'txtHWMJkg
        '
        Me.txtHWMJkg.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHWMJkg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHWMJkg.Location = New System.Drawing.Point(211, 243)
        Me.txtHWMJkg.Name = "txtHWMJkg"
        Me.txtHWMJkg.Size = New System.Drawing.Size(139, 21)
        Me.txtHWMJkg.TabIndex = 18
        '
        'txtSW
        '
        Me.txtSW.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSW.Location = New System.Drawing.Point(211, 321)
        Me.txtSW.Name = "txtSW"
        Me.txtSW.Size = New System.Drawing.Size(139, 21)
        Me.txtSW.TabIndex = 25
        '
        'txtSchall
        '
        Me.txtSchall.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSchall.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchall.Location = New System.Drawing.Point(210, 386)
        Me.txtSchall.Name = "txtSchall"
        Me.txtSchall.Size = New System.Drawing.Size(139, 21)
        Me.txtSchall.TabIndex = 30
        '
        'txtST
        '
        Me.txtST.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtST.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtST.Location = New System.Drawing.Point(497, 103)
        Me.txtST.Name = "txtST"
        Me.txtST.Size = New System.Drawing.Size(163, 21)
        Me.txtST.TabIndex = 9
        '
        'txtSVW
        '
        Me.txtSVW.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSVW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSVW.Location = New System.Drawing.Point(496, 159)
        Me.txtSVW.Name = "txtSVW"
        Me.txtSVW.Size = New System.Drawing.Size(164, 21)
        Me.txtSVW.TabIndex = 13
        '
        'txtHWkJl
        '
        Me.txtHWkJl.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHWkJl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHWkJl.Location = New System.Drawing.Point(496, 243)
        Me.txtHWkJl.Name = "txtHWkJl"
        Me.txtHWkJl.Size = New System.Drawing.Size(164, 21)
        Me.txtHWkJl.TabIndex = 20
        '
        'txtKAK
        '
        Me.txtKAK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtKAK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKAK.Location = New System.Drawing.Point(356, 103)
        Me.txtKAK.Name = "txtKAK"
        Me.txtKAK.Size = New System.Drawing.Size(133, 21)
        Me.txtKAK.TabIndex = 8
        '
        'txtSSW
        '
        Me.txtSSW.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSSW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSSW.Location = New System.Drawing.Point(356, 159)
        Me.txtSSW.Name = "txtSSW"
        Me.txtSSW.Size = New System.Drawing.Size(133, 21)
        Me.txtSSW.TabIndex = 12
        '
        'txtHWMJl
        '
        Me.txtHWMJl.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHWMJl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHWMJl.Location = New System.Drawing.Point(356, 243)
        Me.txtHWMJl.Name = "txtHWMJl"
        Me.txtHWMJl.Size = New System.Drawing.Size(133, 21)
        Me.txtHWMJl.TabIndex = 19
        '
        'txtSIT
        '
        Me.txtSIT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSIT.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSIT.Location = New System.Drawing.Point(63, 159)
        Me.txtSIT.Name = "txtSIT"
        Me.txtSIT.Size = New System.Drawing.Size(139, 21)
        Me.txtSIT.TabIndex = 10
        '
        'cbDichte
        '
        Me.cbDichte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbDichte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDichte.FormattingEnabled = True
        Me.cbDichte.Location = New System.Drawing.Point(9, 43)
        Me.cbDichte.Name = "cbDichte"
        Me.cbDichte.Size = New System.Drawing.Size(193, 23)
        Me.cbDichte.Sorted = True
        Me.cbDichte.TabIndex = 84
        Me.ToolTip.SetToolTip(Me.cbDichte, "Stoff auswählen")
        '
        'cbEFST
        '
        Me.cbEFST.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbEFST.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEFST.FormattingEnabled = True
        Me.cbEFST.Location = New System.Drawing.Point(9, 103)
        Me.cbEFST.Name = "cbEFST"
        Me.cbEFST.Size = New System.Drawing.Size(193, 23)
        Me.cbEFST.Sorted = True
        Me.cbEFST.TabIndex = 85
        Me.ToolTip.SetToolTip(Me.cbEFST, "Stoff auswählen")
        '
        'cbBrennstoff
        '
        Me.cbBrennstoff.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbBrennstoff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBrennstoff.FormattingEnabled = True
        Me.cbBrennstoff.Location = New System.Drawing.Point(9, 243)
        Me.cbBrennstoff.Name = "cbBrennstoff"
        Me.cbBrennstoff.Size = New System.Drawing.Size(193, 23)
        Me.cbBrennstoff.Sorted = True
        Me.cbBrennstoff.TabIndex = 86
        Me.ToolTip.SetToolTip(Me.cbBrennstoff, "Stoff auswählen")
        '
        'cbSEW
        '
        Me.cbSEW.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbSEW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSEW.FormattingEnabled = True
        Me.cbSEW.Location = New System.Drawing.Point(9, 321)
        Me.cbSEW.Name = "cbSEW"
        Me.cbSEW.Size = New System.Drawing.Size(193, 23)
        Me.cbSEW.Sorted = True
        Me.cbSEW.TabIndex = 87
        Me.ToolTip.SetToolTip(Me.cbSEW, "Stoff auswählen")
        '
        'cbSchallstoff
        '
        Me.cbSchallstoff.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbSchallstoff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSchallstoff.FormattingEnabled = True
        Me.cbSchallstoff.Location = New System.Drawing.Point(9, 386)
        Me.cbSchallstoff.Name = "cbSchallstoff"
        Me.cbSchallstoff.Size = New System.Drawing.Size(193, 23)
        Me.cbSchallstoff.Sorted = True
        Me.cbSchallstoff.TabIndex = 88
        Me.ToolTip.SetToolTip(Me.cbSchallstoff, "Stoff auswählen")
        '
        'lblIndexDichte
        '
        Me.lblIndexDichte.Location = New System.Drawing.Point(155, 27)
        Me.lblIndexDichte.Name = "lblIndexDichte"
        Me.lblIndexDichte.Size = New System.Drawing.Size(46, 13)
        Me.lblIndexDichte.TabIndex = 74
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(110, 27)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 13)
        Me.Label23.TabIndex = 75
        Me.Label23.Text = "DS-Nr:"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(110, 86)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 13)
        Me.Label24.TabIndex = 77
        Me.Label24.Text = "DS-Nr:"
        '
        'lblIndexStoff
        '
        Me.lblIndexStoff.Location = New System.Drawing.Point(155, 86)
        Me.lblIndexStoff.Name = "lblIndexStoff"
        Me.lblIndexStoff.Size = New System.Drawing.Size(46, 13)
        Me.lblIndexStoff.TabIndex = 76
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(111, 227)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 13)
        Me.Label26.TabIndex = 79
        Me.Label26.Text = "DS-Nr:"
        '
        'lblIndexHW
        '
        Me.lblIndexHW.Location = New System.Drawing.Point(156, 227)
        Me.lblIndexHW.Name = "lblIndexHW"
        Me.lblIndexHW.Size = New System.Drawing.Size(46, 13)
        Me.lblIndexHW.TabIndex = 78
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(112, 306)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 13)
        Me.Label28.TabIndex = 81
        Me.Label28.Text = "DS-Nr:"
        '
        'lblIndexSEW
        '
        Me.lblIndexSEW.Location = New System.Drawing.Point(157, 306)
        Me.lblIndexSEW.Name = "lblIndexSEW"
        Me.lblIndexSEW.Size = New System.Drawing.Size(46, 13)
        Me.lblIndexSEW.TabIndex = 80
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(111, 371)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 13)
        Me.Label30.TabIndex = 83
        Me.Label30.Text = "DS-Nr:"
        '
        'lblIndexSchall
        '
        Me.lblIndexSchall.Location = New System.Drawing.Point(156, 371)
        Me.lblIndexSchall.Name = "lblIndexSchall"
        Me.lblIndexSchall.Size = New System.Drawing.Size(46, 13)
        Me.lblIndexSchall.TabIndex = 82
        '
        'frmStoffEigenschaften
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(666, 411)
        Me.Controls.Add(Me.cbSchallstoff)
        Me.Controls.Add(Me.cbSEW)
        Me.Controls.Add(Me.cbBrennstoff)
        Me.Controls.Add(Me.cbEFST)
        Me.Controls.Add(Me.cbDichte)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.lblIndexSchall)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.lblIndexSEW)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.lblIndexHW)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lblIndexStoff)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lblIndexDichte)
        Me.Controls.Add(Me.txtSIT)
        Me.Controls.Add(Me.txtHWMJl)
        Me.Controls.Add(Me.txtSSW)
        Me.Controls.Add(Me.txtKAK)
        Me.Controls.Add(Me.txtHWkJl)
        Me.Controls.Add(Me.txtSVW)
        Me.Controls.Add(Me.txtST)
        Me.Controls.Add(Me.txtSchall)
        Me.Controls.Add(Me.txtSW)
        Me.Controls.Add(Me.txtHWMJkg)
        Me.Controls.Add(Me.txtSWK)
        Me.Controls.Add(Me.txtLAK)
        Me.Controls.Add(Me.txtDichte)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.btNeuSchall)
        Me.Controls.Add(Me.btSpeichernSchall)
        Me.Controls.Add(Me.btCSchall)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.btSEWNeu)
        Me.Controls.Add(Me.btSEWSpeichern)
        Me.Controls.Add(Me.btCSEW)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.btHWNeu)
        Me.Controls.Add(Me.btHWSpeichern)
        Me.Controls.Add(Me.btCHW)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btEigenNeu)
        Me.Controls.Add(Me.btEigenSpeichern)
        Me.Controls.Add(Me.btCEigen)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Stoff)
        Me.Controls.Add(Me.btNeuDichte)
        Me.Controls.Add(Me.btSpeichernDichte)
        Me.Controls.Add(Me.btCDichte)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmStoffEigenschaften"
        Me.Text = "Ausgewählte Eigenschaften einiger Stoffe"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btCDichte As System.Windows.Forms.Button
    Friend WithEvents btSpeichernDichte As System.Windows.Forms.Button
    Friend WithEvents btNeuDichte As System.Windows.Forms.Button
    Friend WithEvents Stoff As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btEigenNeu As System.Windows.Forms.Button
    Friend WithEvents btEigenSpeichern As System.Windows.Forms.Button
    Friend WithEvents btCEigen As System.Windows.Forms.Button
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
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btHWNeu As System.Windows.Forms.Button
    Friend WithEvents btHWSpeichern As System.Windows.Forms.Button
    Friend WithEvents btCHW As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btSEWNeu As System.Windows.Forms.Button
    Friend WithEvents btSEWSpeichern As System.Windows.Forms.Button
    Friend WithEvents btCSEW As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents btNeuSchall As System.Windows.Forms.Button
    Friend WithEvents btSpeichernSchall As System.Windows.Forms.Button
    Friend WithEvents btCSchall As System.Windows.Forms.Button
    Friend WithEvents txtDichte As System.Windows.Forms.TextBox
    Friend WithEvents txtLAK As System.Windows.Forms.TextBox
    Friend WithEvents txtSWK As System.Windows.Forms.TextBox
    Friend WithEvents txtHWMJkg As System.Windows.Forms.TextBox
    Friend WithEvents txtSW As System.Windows.Forms.TextBox
    Friend WithEvents txtSchall As System.Windows.Forms.TextBox
    Friend WithEvents txtST As System.Windows.Forms.TextBox
    Friend WithEvents txtSVW As System.Windows.Forms.TextBox
    Friend WithEvents txtHWkJl As System.Windows.Forms.TextBox
    Friend WithEvents txtKAK As System.Windows.Forms.TextBox
    Friend WithEvents txtSSW As System.Windows.Forms.TextBox
    Friend WithEvents txtHWMJl As System.Windows.Forms.TextBox
    Friend WithEvents txtSIT As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents lblIndexDichte As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblIndexStoff As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblIndexSEW As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblIndexSchall As System.Windows.Forms.Label
    Friend WithEvents lblIndexHW As System.Windows.Forms.Label
    Friend WithEvents cbDichte As System.Windows.Forms.ComboBox
    Friend WithEvents cbEFST As System.Windows.Forms.ComboBox
    Friend WithEvents cbSEW As System.Windows.Forms.ComboBox
    Friend WithEvents cbSchallstoff As System.Windows.Forms.ComboBox
    Friend WithEvents cbBrennstoff As System.Windows.Forms.ComboBox
End Class
