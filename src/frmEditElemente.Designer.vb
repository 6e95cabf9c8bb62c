<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditElemente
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditElemente))
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.txt9 = New System.Windows.Forms.TextBox()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.txt11 = New System.Windows.Forms.TextBox()
        Me.txt12 = New System.Windows.Forms.TextBox()
        Me.txt13 = New System.Windows.Forms.TextBox()
        Me.txt14 = New System.Windows.Forms.TextBox()
        Me.txt15 = New System.Windows.Forms.TextBox()
        Me.txt18 = New System.Windows.Forms.TextBox()
        Me.txt16 = New System.Windows.Forms.TextBox()
        Me.txt17 = New System.Windows.Forms.TextBox()
        Me.txt20 = New System.Windows.Forms.TextBox()
        Me.txt19 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt21 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt23 = New System.Windows.Forms.TextBox()
        Me.txt22 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cb0 = New System.Windows.Forms.ComboBox()
        Me.btED = New System.Windows.Forms.Button()
        Me.btVD = New System.Windows.Forms.Button()
        Me.btND = New System.Windows.Forms.Button()
        Me.btLD = New System.Windows.Forms.Button()
        Me.btDSSpeichern = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.txt26 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt25 = New System.Windows.Forms.TextBox()
        Me.txt24 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(380, 152)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(184, 45)
        Me.Label41.TabIndex = 80
        Me.Label41.Text = "                  Löslichkeit                   in g/100 g Wasser bei " & _
            "20°C"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(255, 152)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(125, 45)
        Me.Label39.TabIndex = 78
        Me.Label39.Text = "              Dichte               in g/cm³ bei 20°C"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(131, 152)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(124, 45)
        Me.Label37.TabIndex = 76
        Me.Label37.Text = "    Siedetemperatur     in °C bei 760Torr"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(5, 134)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(88, 15)
        Me.Label33.TabIndex = 75
        Me.Label33.Text = "Eigenschaften"
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(2, 152)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(129, 45)
        Me.Label35.TabIndex = 73
        Me.Label35.Text = "  Schmelztemperatur   in °C bei 760Torr"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(5, 59)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 15)
        Me.Label32.TabIndex = 72
        Me.Label32.Text = "Atomaufbau"
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(446, 92)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(75, 18)
        Me.Label31.TabIndex = 70
        Me.Label31.Text = "P"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(86, 75)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(478, 17)
        Me.Label29.TabIndex = 69
        Me.Label29.Text = "Elektronenzahl in der Schale"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(86, 92)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 18)
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "K"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(521, 92)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 18)
        Me.Label23.TabIndex = 60
        Me.Label23.Text = "Q"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(361, 92)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 18)
        Me.Label24.TabIndex = 59
        Me.Label24.Text = "O"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(284, 92)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 18)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "N"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(176, 92)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(108, 18)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = "M"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(131, 92)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 18)
        Me.Label27.TabIndex = 56
        Me.Label27.Text = "L"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(2, 75)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 35)
        Me.Label28.TabIndex = 55
        Me.Label28.Text = "Protonen- zahl"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(56, 1)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 32)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "Ordnungs- zahl"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(485, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 32)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "   Ladung    des Ions"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(400, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 32)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "  Ionenradius   in nm"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(314, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 32)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Atomradius in nm"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(209, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 32)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "wichtigste stöch. Wertigkeiten"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(131, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 32)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "  relative Atommasse"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 32)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "         Symbol"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt2
        '
        Me.txt2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(131, 33)
        Me.txt2.Multiline = True
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(78, 24)
        Me.txt2.TabIndex = 83
        Me.txt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3
        '
        Me.txt3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(209, 33)
        Me.txt3.Multiline = True
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(105, 24)
        Me.txt3.TabIndex = 84
        Me.txt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4
        '
        Me.txt4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(314, 33)
        Me.txt4.Multiline = True
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(86, 24)
        Me.txt4.TabIndex = 85
        Me.txt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt5
        '
        Me.txt5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Location = New System.Drawing.Point(400, 33)
        Me.txt5.Multiline = True
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(85, 24)
        Me.txt5.TabIndex = 86
        Me.txt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt6
        '
        Me.txt6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.Location = New System.Drawing.Point(485, 33)
        Me.txt6.Multiline = True
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(79, 24)
        Me.txt6.TabIndex = 87
        Me.txt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1
        '
        Me.txt1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(2, 33)
        Me.txt1.Multiline = True
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(54, 24)
        Me.txt1.TabIndex = 88
        Me.txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt7
        '
        Me.txt7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.Location = New System.Drawing.Point(2, 110)
        Me.txt7.Multiline = True
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(84, 24)
        Me.txt7.TabIndex = 89
        Me.txt7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt8
        '
        Me.txt8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8.Location = New System.Drawing.Point(86, 110)
        Me.txt8.Multiline = True
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(45, 24)
        Me.txt8.TabIndex = 90
        Me.txt8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt9
        '
        Me.txt9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9.Location = New System.Drawing.Point(131, 110)
        Me.txt9.Multiline = True
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(45, 24)
        Me.txt9.TabIndex = 91
        Me.txt9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt10
        '
        Me.txt10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10.Location = New System.Drawing.Point(176, 110)
        Me.txt10.Multiline = True
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(108, 24)
        Me.txt10.TabIndex = 92
        Me.txt10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt11
        '
        Me.txt11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11.Location = New System.Drawing.Point(284, 110)
        Me.txt11.Multiline = True
        Me.txt11.Name = "txt11"
        Me.txt11.Size = New System.Drawing.Size(77, 24)
        Me.txt11.TabIndex = 93
        Me.txt11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt12
        '
        Me.txt12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt12.Location = New System.Drawing.Point(361, 110)
        Me.txt12.Multiline = True
        Me.txt12.Name = "txt12"
        Me.txt12.Size = New System.Drawing.Size(85, 24)
        Me.txt12.TabIndex = 94
        Me.txt12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt13
        '
        Me.txt13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt13.Location = New System.Drawing.Point(446, 110)
        Me.txt13.Multiline = True
        Me.txt13.Name = "txt13"
        Me.txt13.Size = New System.Drawing.Size(75, 24)
        Me.txt13.TabIndex = 95
        Me.txt13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt14
        '
        Me.txt14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt14.Location = New System.Drawing.Point(521, 110)
        Me.txt14.Multiline = True
        Me.txt14.Name = "txt14"
        Me.txt14.Size = New System.Drawing.Size(43, 24)
        Me.txt14.TabIndex = 96
        Me.txt14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt15
        '
        Me.txt15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt15.Location = New System.Drawing.Point(2, 197)
        Me.txt15.Multiline = True
        Me.txt15.Name = "txt15"
        Me.txt15.Size = New System.Drawing.Size(129, 24)
        Me.txt15.TabIndex = 97
        Me.txt15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt18
        '
        Me.txt18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt18.Location = New System.Drawing.Point(380, 197)
        Me.txt18.Multiline = True
        Me.txt18.Name = "txt18"
        Me.txt18.Size = New System.Drawing.Size(184, 24)
        Me.txt18.TabIndex = 98
        Me.txt18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt16
        '
        Me.txt16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt16.Location = New System.Drawing.Point(131, 197)
        Me.txt16.Multiline = True
        Me.txt16.Name = "txt16"
        Me.txt16.Size = New System.Drawing.Size(124, 24)
        Me.txt16.TabIndex = 99
        Me.txt16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt17
        '
        Me.txt17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt17.Location = New System.Drawing.Point(255, 197)
        Me.txt17.Multiline = True
        Me.txt17.Name = "txt17"
        Me.txt17.Size = New System.Drawing.Size(125, 24)
        Me.txt17.TabIndex = 100
        Me.txt17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt20
        '
        Me.txt20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt20.Location = New System.Drawing.Point(202, 312)
        Me.txt20.Multiline = True
        Me.txt20.Name = "txt20"
        Me.txt20.Size = New System.Drawing.Size(200, 24)
        Me.txt20.TabIndex = 105
        Me.txt20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt19
        '
        Me.txt19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt19.Location = New System.Drawing.Point(2, 312)
        Me.txt19.Multiline = True
        Me.txt19.Name = "txt19"
        Me.txt19.Size = New System.Drawing.Size(200, 24)
        Me.txt19.TabIndex = 104
        Me.txt19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(202, 285)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 27)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = "Name"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 282)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 15)
        Me.Label8.TabIndex = 102
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(2, 285)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 27)
        Me.Label9.TabIndex = 101
        Me.Label9.Text = "Trivialname"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt21
        '
        Me.txt21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt21.Location = New System.Drawing.Point(402, 312)
        Me.txt21.Multiline = True
        Me.txt21.Name = "txt21"
        Me.txt21.Size = New System.Drawing.Size(162, 24)
        Me.txt21.TabIndex = 107
        Me.txt21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(402, 285)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(162, 27)
        Me.Label10.TabIndex = 106
        Me.Label10.Text = "Jahr der Entdeckung"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt23
        '
        Me.txt23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt23.Location = New System.Drawing.Point(302, 361)
        Me.txt23.Multiline = True
        Me.txt23.Name = "txt23"
        Me.txt23.Size = New System.Drawing.Size(262, 24)
        Me.txt23.TabIndex = 111
        Me.txt23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt22
        '
        Me.txt22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt22.Location = New System.Drawing.Point(2, 361)
        Me.txt22.Multiline = True
        Me.txt22.Name = "txt22"
        Me.txt22.Size = New System.Drawing.Size(300, 24)
        Me.txt22.TabIndex = 110
        Me.txt22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(302, 336)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(262, 25)
        Me.Label11.TabIndex = 109
        Me.Label11.Text = "Land der Entdeckung"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(2, 336)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(300, 25)
        Me.Label12.TabIndex = 108
        Me.Label12.Text = "Entdecker"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cb0
        '
        Me.cb0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb0.FormattingEnabled = True
        Me.cb0.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118"})
        Me.cb0.Location = New System.Drawing.Point(56, 33)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(75, 24)
        Me.cb0.TabIndex = 112
        '
        'btED
        '
        Me.btED.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btED.Font = New System.Drawing.Font("Webdings", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btED.Location = New System.Drawing.Point(325, 390)
        Me.btED.Name = "btED"
        Me.btED.Size = New System.Drawing.Size(42, 42)
        Me.btED.TabIndex = 113
        Me.btED.Text = "9"
        Me.ToolTip.SetToolTip(Me.btED, "zum 1.. Datensatz")
        Me.btED.UseVisualStyleBackColor = False
        '
        'btVD
        '
        Me.btVD.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVD.Font = New System.Drawing.Font("Webdings", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btVD.Location = New System.Drawing.Point(370, 390)
        Me.btVD.Name = "btVD"
        Me.btVD.Size = New System.Drawing.Size(42, 42)
        Me.btVD.TabIndex = 114
        Me.btVD.Text = "3"
        Me.ToolTip.SetToolTip(Me.btVD, "zum vorherigen Datensatz")
        Me.btVD.UseVisualStyleBackColor = False
        '
        'btND
        '
        Me.btND.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btND.Font = New System.Drawing.Font("Webdings", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btND.Location = New System.Drawing.Point(415, 390)
        Me.btND.Name = "btND"
        Me.btND.Size = New System.Drawing.Size(42, 42)
        Me.btND.TabIndex = 115
        Me.btND.Text = "4"
        Me.ToolTip.SetToolTip(Me.btND, "zum nächsten Datensatz")
        Me.btND.UseVisualStyleBackColor = False
        '
        'btLD
        '
        Me.btLD.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btLD.Font = New System.Drawing.Font("Webdings", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btLD.Location = New System.Drawing.Point(460, 390)
        Me.btLD.Name = "btLD"
        Me.btLD.Size = New System.Drawing.Size(42, 42)
        Me.btLD.TabIndex = 116
        Me.btLD.Text = ":"
        Me.ToolTip.SetToolTip(Me.btLD, "zum letzten Datensatz")
        Me.btLD.UseVisualStyleBackColor = False
        '
        'btDSSpeichern
        '
        Me.btDSSpeichern.BackColor = System.Drawing.Color.Lime
        Me.btDSSpeichern.Font = New System.Drawing.Font("Wingdings", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btDSSpeichern.Location = New System.Drawing.Point(523, 390)
        Me.btDSSpeichern.Name = "btDSSpeichern"
        Me.btDSSpeichern.Size = New System.Drawing.Size(42, 42)
        Me.btDSSpeichern.TabIndex = 117
        Me.btDSSpeichern.Text = "<"
        Me.ToolTip.SetToolTip(Me.btDSSpeichern, "aktuellen Datensatz speichern")
        Me.btDSSpeichern.UseVisualStyleBackColor = False
        Me.btDSSpeichern.Visible = False
        '
        'txt26
        '
        Me.txt26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt26.Location = New System.Drawing.Point(470, 259)
        Me.txt26.Multiline = True
        Me.txt26.Name = "txt26"
        Me.txt26.Size = New System.Drawing.Size(94, 24)
        Me.txt26.TabIndex = 125
        Me.txt26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(470, 223)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(94, 36)
        Me.Label17.TabIndex = 124
        Me.Label17.Text = "Masseanteil  an der Erdhülle"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt25
        '
        Me.txt25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt25.Location = New System.Drawing.Point(131, 259)
        Me.txt25.Multiline = True
        Me.txt25.Name = "txt25"
        Me.txt25.Size = New System.Drawing.Size(339, 24)
        Me.txt25.TabIndex = 123
        Me.txt25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt24
        '
        Me.txt24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt24.Location = New System.Drawing.Point(2, 259)
        Me.txt24.Multiline = True
        Me.txt24.Name = "txt24"
        Me.txt24.Size = New System.Drawing.Size(129, 24)
        Me.txt24.TabIndex = 122
        Me.txt24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(131, 223)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(339, 36)
        Me.Label18.TabIndex = 121
        Me.Label18.Text = "Aussehen"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(2, 223)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(129, 36)
        Me.Label19.TabIndex = 120
        Me.Label19.Text = "Aggregatzustand"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmEditElemente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(567, 436)
        Me.Controls.Add(Me.txt8)
        Me.Controls.Add(Me.txt26)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txt25)
        Me.Controls.Add(Me.txt24)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.btDSSpeichern)
        Me.Controls.Add(Me.btLD)
        Me.Controls.Add(Me.btND)
        Me.Controls.Add(Me.btVD)
        Me.Controls.Add(Me.btED)
        Me.Controls.Add(Me.cb0)
        Me.Controls.Add(Me.txt23)
        Me.Controls.Add(Me.txt22)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txt21)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txt20)
        Me.Controls.Add(Me.txt19)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt17)
        Me.Controls.Add(Me.txt16)
        Me.Controls.Add(Me.txt18)
        Me.Controls.Add(Me.txt15)
        Me.Controls.Add(Me.txt14)
        Me.Controls.Add(Me.txt13)
        Me.Controls.Add(Me.txt12)
        Me.Controls.Add(Me.txt11)
        Me.Controls.Add(Me.txt10)
        Me.Controls.Add(Me.txt9)
        Me.Controls.Add(Me.txt7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.txt6)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEditElemente"
        Me.Text = "Alle Daten der Elemente editieren"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents txt9 As System.Windows.Forms.TextBox
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents txt11 As System.Windows.Forms.TextBox
    Friend WithEvents txt12 As System.Windows.Forms.TextBox
    Friend WithEvents txt13 As System.Windows.Forms.TextBox
    Friend WithEvents txt14 As System.Windows.Forms.TextBox
    Friend WithEvents txt15 As System.Windows.Forms.TextBox
    Friend WithEvents txt18 As System.Windows.Forms.TextBox
    Friend WithEvents txt16 As System.Windows.Forms.TextBox
    Friend WithEvents txt17 As System.Windows.Forms.TextBox
    Friend WithEvents txt20 As System.Windows.Forms.TextBox
    Friend WithEvents txt19 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt21 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt23 As System.Windows.Forms.TextBox
    Friend WithEvents txt22 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cb0 As System.Windows.Forms.ComboBox
    Friend WithEvents btED As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents btVD As System.Windows.Forms.Button
    Friend WithEvents btND As System.Windows.Forms.Button
    Friend WithEvents btLD As System.Windows.Forms.Button
    Friend WithEvents btDSSpeichern As System.Windows.Forms.Button
    Friend WithEvents txt26 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txt25 As System.Windows.Forms.TextBox
    Friend WithEvents txt24 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
End Class
