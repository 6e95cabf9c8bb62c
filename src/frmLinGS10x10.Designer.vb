<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLinGS10x10
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblX01 = New System.Windows.Forms.Label()
        Me.lblX02 = New System.Windows.Forms.Label()
        Me.lblX03 = New System.Windows.Forms.Label()
        Me.lblX04 = New System.Windows.Forms.Label()
        Me.lblX05 = New System.Windows.Forms.Label()
        Me.lblX06 = New System.Windows.Forms.Label()
        Me.lblX07 = New System.Windows.Forms.Label()
        Me.lblX08 = New System.Windows.Forms.Label()
        Me.lblX09 = New System.Windows.Forms.Label()
        Me.lblX10 = New System.Windows.Forms.Label()
        Me.lblB = New System.Windows.Forms.Label()
        Me.txtA01_01 = New System.Windows.Forms.TextBox()
        Me.txtA01_02 = New System.Windows.Forms.TextBox()
        Me.txtA01_03 = New System.Windows.Forms.TextBox()
        Me.txtA01_04 = New System.Windows.Forms.TextBox()
        Me.txtA01_05 = New System.Windows.Forms.TextBox()
        Me.txtA01_06 = New System.Windows.Forms.TextBox()
        Me.txtA01_07 = New System.Windows.Forms.TextBox()
        Me.txtA01_08 = New System.Windows.Forms.TextBox()
        Me.txtA01_09 = New System.Windows.Forms.TextBox()
        Me.txtA01_10 = New System.Windows.Forms.TextBox()
        Me.txtB01 = New System.Windows.Forms.TextBox()
        Me.txtA02_01 = New System.Windows.Forms.TextBox()
        Me.txtA02_02 = New System.Windows.Forms.TextBox()
        Me.txtA02_03 = New System.Windows.Forms.TextBox()
        Me.txtA02_04 = New System.Windows.Forms.TextBox()
        Me.txtA02_05 = New System.Windows.Forms.TextBox()
        Me.txtA02_06 = New System.Windows.Forms.TextBox()
        Me.txtA02_07 = New System.Windows.Forms.TextBox()
        Me.txtA02_08 = New System.Windows.Forms.TextBox()
        Me.txtA02_09 = New System.Windows.Forms.TextBox()
        Me.txtA02_10 = New System.Windows.Forms.TextBox()
        Me.txtB02 = New System.Windows.Forms.TextBox()
        Me.txtA03_01 = New System.Windows.Forms.TextBox()
        Me.txtA03_02 = New System.Windows.Forms.TextBox()
        Me.txtA03_03 = New System.Windows.Forms.TextBox()
        Me.txtA03_04 = New System.Windows.Forms.TextBox()
        Me.txtA03_05 = New System.Windows.Forms.TextBox()
        Me.txtA03_06 = New System.Windows.Forms.TextBox()
        Me.txtA03_07 = New System.Windows.Forms.TextBox()
        Me.txtA03_08 = New System.Windows.Forms.TextBox()
        Me.txtA03_09 = New System.Windows.Forms.TextBox()
        Me.txtA03_10 = New System.Windows.Forms.TextBox()
        Me.txtB03 = New System.Windows.Forms.TextBox()
        Me.txtA04_01 = New System.Windows.Forms.TextBox()
        Me.txtA04_02 = New System.Windows.Forms.TextBox()
        Me.txtA04_03 = New System.Windows.Forms.TextBox()
        Me.txtA04_04 = New System.Windows.Forms.TextBox()
        Me.txtA04_05 = New System.Windows.Forms.TextBox()
        Me.txtA04_06 = New System.Windows.Forms.TextBox()
        Me.txtA04_07 = New System.Windows.Forms.TextBox()
        Me.txtA04_08 = New System.Windows.Forms.TextBox()
        Me.txtA04_09 = New System.Windows.Forms.TextBox()
        Me.txtA04_10 = New System.Windows.Forms.TextBox()
        Me.txtB04 = New System.Windows.Forms.TextBox()
        Me.txtA05_01 = New System.Windows.Forms.TextBox()
        Me.txtA05_02 = New System.Windows.Forms.TextBox()
        Me.txtA05_03 = New System.Windows.Forms.TextBox()
        Me.txtA05_04 = New System.Windows.Forms.TextBox()
        Me.txtA05_05 = New System.Windows.Forms.TextBox()
        Me.txtA05_06 = New System.Windows.Forms.TextBox()
        Me.txtA05_07 = New System.Windows.Forms.TextBox()
        Me.txtA05_08 = New System.Windows.Forms.TextBox()
        Me.txtA05_09 = New System.Windows.Forms.TextBox()
        Me.txtA05_10 = New System.Windows.Forms.TextBox()
        Me.txtB05 = New System.Windows.Forms.TextBox()
        Me.txtA06_01 = New System.Windows.Forms.TextBox()
        Me.txtA06_02 = New System.Windows.Forms.TextBox()
        Me.txtA06_03 = New System.Windows.Forms.TextBox()
        Me.txtA06_04 = New System.Windows.Forms.TextBox()
        Me.txtA06_05 = New System.Windows.Forms.TextBox()
        Me.txtA06_06 = New System.Windows.Forms.TextBox()
        Me.txtA06_07 = New System.Windows.Forms.TextBox()
        Me.txtA06_08 = New System.Windows.Forms.TextBox()
        Me.txtA06_09 = New System.Windows.Forms.TextBox()
        Me.txtA06_10 = New System.Windows.Forms.TextBox()
        Me.txtB06 = New System.Windows.Forms.TextBox()
        Me.txtA07_01 = New System.Windows.Forms.TextBox()
        Me.txtA07_02 = New System.Windows.Forms.TextBox()
        Me.txtA07_03 = New System.Windows.Forms.TextBox()
        Me.txtA07_04 = New System.Windows.Forms.TextBox()
        Me.txtA07_05 = New System.Windows.Forms.TextBox()
        Me.txtA07_06 = New System.Windows.Forms.TextBox()
        Me.txtA07_07 = New System.Windows.Forms.TextBox()
        Me.txtA07_08 = New System.Windows.Forms.TextBox()
        Me.txtA07_09 = New System.Windows.Forms.TextBox()
        Me.txtA07_10 = New System.Windows.Forms.TextBox()
        Me.txtB07 = New System.Windows.Forms.TextBox()
        Me.txtA08_01 = New System.Windows.Forms.TextBox()
        Me.txtA08_02 = New System.Windows.Forms.TextBox()
        Me.txtA08_03 = New System.Windows.Forms.TextBox()
        Me.txtA08_04 = New System.Windows.Forms.TextBox()
        Me.txtA08_05 = New System.Windows.Forms.TextBox()
        Me.txtA08_06 = New System.Windows.Forms.TextBox()
        Me.txtA08_07 = New System.Windows.Forms.TextBox()
        Me.txtA08_08 = New System.Windows.Forms.TextBox()
        Me.txtA08_09 = New System.Windows.Forms.TextBox()
        Me.txtA08_10 = New System.Windows.Forms.TextBox()
        Me.txtB08 = New System.Windows.Forms.TextBox()
        Me.txtA09_01 = New System.Windows.Forms.TextBox()
        Me.txtA09_02 = New System.Windows.Forms.TextBox()
        Me.txtA09_03 = New System.Windows.Forms.TextBox()
        Me.txtA09_04 = New System.Windows.Forms.TextBox()
        Me.txtA09_05 = New System.Windows.Forms.TextBox()
        Me.txtA09_06 = New System.Windows.Forms.TextBox()
        Me.txtA09_07 = New System.Windows.Forms.TextBox()
        Me.txtA09_08 = New System.Windows.Forms.TextBox()
        Me.txtA09_09 = New System.Windows.Forms.TextBox()
        Me.txtA09_10 = New System.Windows.Forms.TextBox()
        Me.txtB09 = New System.Windows.Forms.TextBox()
        Me.txtA10_01 = New System.Windows.Forms.TextBox()
        Me.txtA10_02 = New System.Windows.Forms.TextBox()
        Me.txtA10_03 = New System.Windows.Forms.TextBox()
        Me.txtA10_04 = New System.Windows.Forms.TextBox()
        Me.txtA10_05 = New System.Windows.Forms.TextBox()
        Me.txtA10_06 = New System.Windows.Forms.TextBox()
        Me.txtA10_07 = New System.Windows.Forms.TextBox()
        Me.txtA10_08 = New System.Windows.Forms.TextBox()
        Me.txtA10_09 = New System.Windows.Forms.TextBox()
        Me.txtA10_10 = New System.Windows.Forms.TextBox()
        Me.txtB10 = New System.Windows.Forms.TextBox()
        Me.lblLoesung = New System.Windows.Forms.Label()
        Me.txtX01 = New System.Windows.Forms.TextBox()
        Me.txtX02 = New System.Windows.Forms.TextBox()
        Me.txtX03 = New System.Windows.Forms.TextBox()
        Me.txtX04 = New System.Windows.Forms.TextBox()
        Me.txtX05 = New System.Windows.Forms.TextBox()
        Me.txtX06 = New System.Windows.Forms.TextBox()
        Me.txtX07 = New System.Windows.Forms.TextBox()
        Me.txtX08 = New System.Windows.Forms.TextBox()
        Me.txtX09 = New System.Windows.Forms.TextBox()
        Me.txtX10 = New System.Windows.Forms.TextBox()
        Me.btStart = New System.Windows.Forms.Button()
        Me.btClear = New System.Windows.Forms.Button()
        Me.lblMSGBox = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.Label1.Text = "Bitte geben Sie die Koeffizienten a und die rechten Seiten b mit Vorzeichen ein. Nicht benutzte Zeilen und Spalten bleiben leer oder 0." & vbCrLf & "Dezimaltrenner ist das Komma!"
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(700, 30)
        Me.Label1.TabIndex = 0
        Me.lblX01.Text = "x1"
        Me.lblX01.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblX01.Location = New System.Drawing.Point(12, 44)
        Me.lblX01.Name = "lblX01"
        Me.lblX01.Size = New System.Drawing.Size(60, 16)
        Me.lblX01.TabIndex = 1
        Me.lblX02.Text = "x2"
        Me.lblX02.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblX02.Location = New System.Drawing.Point(76, 44)
        Me.lblX02.Name = "lblX02"
        Me.lblX02.Size = New System.Drawing.Size(60, 16)
        Me.lblX02.TabIndex = 2
        Me.lblX03.Text = "x3"
        Me.lblX03.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblX03.Location = New System.Drawing.Point(140, 44)
        Me.lblX03.Name = "lblX03"
        Me.lblX03.Size = New System.Drawing.Size(60, 16)
        Me.lblX03.TabIndex = 3
        Me.lblX04.Text = "x4"
        Me.lblX04.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblX04.Location = New System.Drawing.Point(204, 44)
        Me.lblX04.Name = "lblX04"
        Me.lblX04.Size = New System.Drawing.Size(60, 16)
        Me.lblX04.TabIndex = 4
        Me.lblX05.Text = "x5"
        Me.lblX05.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblX05.Location = New System.Drawing.Point(268, 44)
        Me.lblX05.Name = "lblX05"
        Me.lblX05.Size = New System.Drawing.Size(60, 16)
        Me.lblX05.TabIndex = 5
        Me.lblX06.Text = "x6"
        Me.lblX06.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblX06.Location = New System.Drawing.Point(332, 44)
        Me.lblX06.Name = "lblX06"
        Me.lblX06.Size = New System.Drawing.Size(60, 16)
        Me.lblX06.TabIndex = 6
        Me.lblX07.Text = "x7"
        Me.lblX07.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblX07.Location = New System.Drawing.Point(396, 44)
        Me.lblX07.Name = "lblX07"
        Me.lblX07.Size = New System.Drawing.Size(60, 16)
        Me.lblX07.TabIndex = 7
        Me.lblX08.Text = "x8"
        Me.lblX08.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblX08.Location = New System.Drawing.Point(460, 44)
        Me.lblX08.Name = "lblX08"
        Me.lblX08.Size = New System.Drawing.Size(60, 16)
        Me.lblX08.TabIndex = 8
        Me.lblX09.Text = "x9"
        Me.lblX09.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblX09.Location = New System.Drawing.Point(524, 44)
        Me.lblX09.Name = "lblX09"
        Me.lblX09.Size = New System.Drawing.Size(60, 16)
        Me.lblX09.TabIndex = 9
        Me.lblX10.Text = "x10"
        Me.lblX10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblX10.Location = New System.Drawing.Point(588, 44)
        Me.lblX10.Name = "lblX10"
        Me.lblX10.Size = New System.Drawing.Size(60, 16)
        Me.lblX10.TabIndex = 10
        Me.lblB.Text = "b"
        Me.lblB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblB.Location = New System.Drawing.Point(664, 44)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(60, 16)
        Me.lblB.TabIndex = 11
        Me.txtA01_01.Location = New System.Drawing.Point(12, 62)
        Me.txtA01_01.Name = "txtA01_01"
        Me.txtA01_01.Size = New System.Drawing.Size(60, 20)
        Me.txtA01_01.TabIndex = 12
        Me.txtA01_02.Location = New System.Drawing.Point(76, 62)
        Me.txtA01_02.Name = "txtA01_02"
        Me.txtA01_02.Size = New System.Drawing.Size(60, 20)
        Me.txtA01_02.TabIndex = 13
        Me.txtA01_03.Location = New System.Drawing.Point(140, 62)
        Me.txtA01_03.Name = "txtA01_03"
        Me.txtA01_03.Size = New System.Drawing.Size(60, 20)
        Me.txtA01_03.TabIndex = 14
        Me.txtA01_04.Location = New System.Drawing.Point(204, 62)
        Me.txtA01_04.Name = "txtA01_04"
        Me.txtA01_04.Size = New System.Drawing.Size(60, 20)
        Me.txtA01_04.TabIndex = 15
        Me.txtA01_05.Location = New System.Drawing.Point(268, 62)
        Me.txtA01_05.Name = "txtA01_05"
        Me.txtA01_05.Size = New System.Drawing.Size(60, 20)
        Me.txtA01_05.TabIndex = 16
        Me.txtA01_06.Location = New System.Drawing.Point(332, 62)
        Me.txtA01_06.Name = "txtA01_06"
        Me.txtA01_06.Size = New System.Drawing.Size(60, 20)
        Me.txtA01_06.TabIndex = 17
        Me.txtA01_07.Location = New System.Drawing.Point(396, 62)
        Me.txtA01_07.Name = "txtA01_07"
        Me.txtA01_07.Size = New System.Drawing.Size(60, 20)
        Me.txtA01_07.TabIndex = 18
        Me.txtA01_08.Location = New System.Drawing.Point(460, 62)
        Me.txtA01_08.Name = "txtA01_08"
        Me.txtA01_08.Size = New System.Drawing.Size(60, 20)
        Me.txtA01_08.TabIndex = 19
        Me.txtA01_09.Location = New System.Drawing.Point(524, 62)
        Me.txtA01_09.Name = "txtA01_09"
        Me.txtA01_09.Size = New System.Drawing.Size(60, 20)
        Me.txtA01_09.TabIndex = 20
        Me.txtA01_10.Location = New System.Drawing.Point(588, 62)
        Me.txtA01_10.Name = "txtA01_10"
        Me.txtA01_10.Size = New System.Drawing.Size(60, 20)
        Me.txtA01_10.TabIndex = 21
        Me.txtB01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB01.Location = New System.Drawing.Point(664, 62)
        Me.txtB01.Name = "txtB01"
        Me.txtB01.Size = New System.Drawing.Size(60, 20)
        Me.txtB01.TabIndex = 22
        Me.txtA02_01.Location = New System.Drawing.Point(12, 86)
        Me.txtA02_01.Name = "txtA02_01"
        Me.txtA02_01.Size = New System.Drawing.Size(60, 20)
        Me.txtA02_01.TabIndex = 23
        Me.txtA02_02.Location = New System.Drawing.Point(76, 86)
        Me.txtA02_02.Name = "txtA02_02"
        Me.txtA02_02.Size = New System.Drawing.Size(60, 20)
        Me.txtA02_02.TabIndex = 24
        Me.txtA02_03.Location = New System.Drawing.Point(140, 86)
        Me.txtA02_03.Name = "txtA02_03"
        Me.txtA02_03.Size = New System.Drawing.Size(60, 20)
        Me.txtA02_03.TabIndex = 25
        Me.txtA02_04.Location = New System.Drawing.Point(204, 86)
        Me.txtA02_04.Name = "txtA02_04"
        Me.txtA02_04.Size = New System.Drawing.Size(60, 20)
        Me.txtA02_04.TabIndex = 26
        Me.txtA02_05.Location = New System.Drawing.Point(268, 86)
        Me.txtA02_05.Name = "txtA02_05"
        Me.txtA02_05.Size = New System.Drawing.Size(60, 20)
        Me.txtA02_05.TabIndex = 27
        Me.txtA02_06.Location = New System.Drawing.Point(332, 86)
        Me.txtA02_06.Name = "txtA02_06"
        Me.txtA02_06.Size = New System.Drawing.Size(60, 20)
        Me.txtA02_06.TabIndex = 28
        Me.txtA02_07.Location = New System.Drawing.Point(396, 86)
        Me.txtA02_07.Name = "txtA02_07"
        Me.txtA02_07.Size = New System.Drawing.Size(60, 20)
        Me.txtA02_07.TabIndex = 29
        Me.txtA02_08.Location = New System.Drawing.Point(460, 86)
        Me.txtA02_08.Name = "txtA02_08"
        Me.txtA02_08.Size = New System.Drawing.Size(60, 20)
        Me.txtA02_08.TabIndex = 30
        Me.txtA02_09.Location = New System.Drawing.Point(524, 86)
        Me.txtA02_09.Name = "txtA02_09"
        Me.txtA02_09.Size = New System.Drawing.Size(60, 20)
        Me.txtA02_09.TabIndex = 31
        Me.txtA02_10.Location = New System.Drawing.Point(588, 86)
        Me.txtA02_10.Name = "txtA02_10"
        Me.txtA02_10.Size = New System.Drawing.Size(60, 20)
        Me.txtA02_10.TabIndex = 32
        Me.txtB02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB02.Location = New System.Drawing.Point(664, 86)
        Me.txtB02.Name = "txtB02"
        Me.txtB02.Size = New System.Drawing.Size(60, 20)
        Me.txtB02.TabIndex = 33
        Me.txtA03_01.Location = New System.Drawing.Point(12, 110)
        Me.txtA03_01.Name = "txtA03_01"
        Me.txtA03_01.Size = New System.Drawing.Size(60, 20)
        Me.txtA03_01.TabIndex = 34
        Me.txtA03_02.Location = New System.Drawing.Point(76, 110)
        Me.txtA03_02.Name = "txtA03_02"
        Me.txtA03_02.Size = New System.Drawing.Size(60, 20)
        Me.txtA03_02.TabIndex = 35
        Me.txtA03_03.Location = New System.Drawing.Point(140, 110)
        Me.txtA03_03.Name = "txtA03_03"
        Me.txtA03_03.Size = New System.Drawing.Size(60, 20)
        Me.txtA03_03.TabIndex = 36
        Me.txtA03_04.Location = New System.Drawing.Point(204, 110)
        Me.txtA03_04.Name = "txtA03_04"
        Me.txtA03_04.Size = New System.Drawing.Size(60, 20)
        Me.txtA03_04.TabIndex = 37
        Me.txtA03_05.Location = New System.Drawing.Point(268, 110)
        Me.txtA03_05.Name = "txtA03_05"
        Me.txtA03_05.Size = New System.Drawing.Size(60, 20)
        Me.txtA03_05.TabIndex = 38
        Me.txtA03_06.Location = New System.Drawing.Point(332, 110)
        Me.txtA03_06.Name = "txtA03_06"
        Me.txtA03_06.Size = New System.Drawing.Size(60, 20)
        Me.txtA03_06.TabIndex = 39
        Me.txtA03_07.Location = New System.Drawing.Point(396, 110)
        Me.txtA03_07.Name = "txtA03_07"
        Me.txtA03_07.Size = New System.Drawing.Size(60, 20)
        Me.txtA03_07.TabIndex = 40
        Me.txtA03_08.Location = New System.Drawing.Point(460, 110)
        Me.txtA03_08.Name = "txtA03_08"
        Me.txtA03_08.Size = New System.Drawing.Size(60, 20)
        Me.txtA03_08.TabIndex = 41
        Me.txtA03_09.Location = New System.Drawing.Point(524, 110)
        Me.txtA03_09.Name = "txtA03_09"
        Me.txtA03_09.Size = New System.Drawing.Size(60, 20)
        Me.txtA03_09.TabIndex = 42
        Me.txtA03_10.Location = New System.Drawing.Point(588, 110)
        Me.txtA03_10.Name = "txtA03_10"
        Me.txtA03_10.Size = New System.Drawing.Size(60, 20)
        Me.txtA03_10.TabIndex = 43
        Me.txtB03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB03.Location = New System.Drawing.Point(664, 110)
        Me.txtB03.Name = "txtB03"
        Me.txtB03.Size = New System.Drawing.Size(60, 20)
        Me.txtB03.TabIndex = 44
        Me.txtA04_01.Location = New System.Drawing.Point(12, 134)
        Me.txtA04_01.Name = "txtA04_01"
        Me.txtA04_01.Size = New System.Drawing.Size(60, 20)
        Me.txtA04_01.TabIndex = 45
        Me.txtA04_02.Location = New System.Drawing.Point(76, 134)
        Me.txtA04_02.Name = "txtA04_02"
        Me.txtA04_02.Size = New System.Drawing.Size(60, 20)
        Me.txtA04_02.TabIndex = 46
        Me.txtA04_03.Location = New System.Drawing.Point(140, 134)
        Me.txtA04_03.Name = "txtA04_03"
        Me.txtA04_03.Size = New System.Drawing.Size(60, 20)
        Me.txtA04_03.TabIndex = 47
        Me.txtA04_04.Location = New System.Drawing.Point(204, 134)
        Me.txtA04_04.Name = "txtA04_04"
        Me.txtA04_04.Size = New System.Drawing.Size(60, 20)
        Me.txtA04_04.TabIndex = 48
        Me.txtA04_05.Location = New System.Drawing.Point(268, 134)
        Me.txtA04_05.Name = "txtA04_05"
        Me.txtA04_05.Size = New System.Drawing.Size(60, 20)
        Me.txtA04_05.TabIndex = 49
        Me.txtA04_06.Location = New System.Drawing.Point(332, 134)
        Me.txtA04_06.Name = "txtA04_06"
        Me.txtA04_06.Size = New System.Drawing.Size(60, 20)
        Me.txtA04_06.TabIndex = 50
        Me.txtA04_07.Location = New System.Drawing.Point(396, 134)
        Me.txtA04_07.Name = "txtA04_07"
        Me.txtA04_07.Size = New System.Drawing.Size(60, 20)
        Me.txtA04_07.TabIndex = 51
        Me.txtA04_08.Location = New System.Drawing.Point(460, 134)
        Me.txtA04_08.Name = "txtA04_08"
        Me.txtA04_08.Size = New System.Drawing.Size(60, 20)
        Me.txtA04_08.TabIndex = 52
        Me.txtA04_09.Location = New System.Drawing.Point(524, 134)
        Me.txtA04_09.Name = "txtA04_09"
        Me.txtA04_09.Size = New System.Drawing.Size(60, 20)
        Me.txtA04_09.TabIndex = 53
        Me.txtA04_10.Location = New System.Drawing.Point(588, 134)
        Me.txtA04_10.Name = "txtA04_10"
        Me.txtA04_10.Size = New System.Drawing.Size(60, 20)
        Me.txtA04_10.TabIndex = 54
        Me.txtB04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB04.Location = New System.Drawing.Point(664, 134)
        Me.txtB04.Name = "txtB04"
        Me.txtB04.Size = New System.Drawing.Size(60, 20)
        Me.txtB04.TabIndex = 55
        Me.txtA05_01.Location = New System.Drawing.Point(12, 158)
        Me.txtA05_01.Name = "txtA05_01"
        Me.txtA05_01.Size = New System.Drawing.Size(60, 20)
        Me.txtA05_01.TabIndex = 56
        Me.txtA05_02.Location = New System.Drawing.Point(76, 158)
        Me.txtA05_02.Name = "txtA05_02"
        Me.txtA05_02.Size = New System.Drawing.Size(60, 20)
        Me.txtA05_02.TabIndex = 57
        Me.txtA05_03.Location = New System.Drawing.Point(140, 158)
        Me.txtA05_03.Name = "txtA05_03"
        Me.txtA05_03.Size = New System.Drawing.Size(60, 20)
        Me.txtA05_03.TabIndex = 58
        Me.txtA05_04.Location = New System.Drawing.Point(204, 158)
        Me.txtA05_04.Name = "txtA05_04"
        Me.txtA05_04.Size = New System.Drawing.Size(60, 20)
        Me.txtA05_04.TabIndex = 59
        Me.txtA05_05.Location = New System.Drawing.Point(268, 158)
        Me.txtA05_05.Name = "txtA05_05"
        Me.txtA05_05.Size = New System.Drawing.Size(60, 20)
        Me.txtA05_05.TabIndex = 60
        Me.txtA05_06.Location = New System.Drawing.Point(332, 158)
        Me.txtA05_06.Name = "txtA05_06"
        Me.txtA05_06.Size = New System.Drawing.Size(60, 20)
        Me.txtA05_06.TabIndex = 61
        Me.txtA05_07.Location = New System.Drawing.Point(396, 158)
        Me.txtA05_07.Name = "txtA05_07"
        Me.txtA05_07.Size = New System.Drawing.Size(60, 20)
        Me.txtA05_07.TabIndex = 62
        Me.txtA05_08.Location = New System.Drawing.Point(460, 158)
        Me.txtA05_08.Name = "txtA05_08"
        Me.txtA05_08.Size = New System.Drawing.Size(60, 20)
        Me.txtA05_08.TabIndex = 63
        Me.txtA05_09.Location = New System.Drawing.Point(524, 158)
        Me.txtA05_09.Name = "txtA05_09"
        Me.txtA05_09.Size = New System.Drawing.Size(60, 20)
        Me.txtA05_09.TabIndex = 64
        Me.txtA05_10.Location = New System.Drawing.Point(588, 158)
        Me.txtA05_10.Name = "txtA05_10"
        Me.txtA05_10.Size = New System.Drawing.Size(60, 20)
        Me.txtA05_10.TabIndex = 65
        Me.txtB05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB05.Location = New System.Drawing.Point(664, 158)
        Me.txtB05.Name = "txtB05"
        Me.txtB05.Size = New System.Drawing.Size(60, 20)
        Me.txtB05.TabIndex = 66
        Me.txtA06_01.Location = New System.Drawing.Point(12, 182)
        Me.txtA06_01.Name = "txtA06_01"
        Me.txtA06_01.Size = New System.Drawing.Size(60, 20)
        Me.txtA06_01.TabIndex = 67
        Me.txtA06_02.Location = New System.Drawing.Point(76, 182)
        Me.txtA06_02.Name = "txtA06_02"
        Me.txtA06_02.Size = New System.Drawing.Size(60, 20)
        Me.txtA06_02.TabIndex = 68
        Me.txtA06_03.Location = New System.Drawing.Point(140, 182)
        Me.txtA06_03.Name = "txtA06_03"
        Me.txtA06_03.Size = New System.Drawing.Size(60, 20)
        Me.txtA06_03.TabIndex = 69
        Me.txtA06_04.Location = New System.Drawing.Point(204, 182)
        Me.txtA06_04.Name = "txtA06_04"
        Me.txtA06_04.Size = New System.Drawing.Size(60, 20)
        Me.txtA06_04.TabIndex = 70
        Me.txtA06_05.Location = New System.Drawing.Point(268, 182)
        Me.txtA06_05.Name = "txtA06_05"
        Me.txtA06_05.Size = New System.Drawing.Size(60, 20)
        Me.txtA06_05.TabIndex = 71
        Me.txtA06_06.Location = New System.Drawing.Point(332, 182)
        Me.txtA06_06.Name = "txtA06_06"
        Me.txtA06_06.Size = New System.Drawing.Size(60, 20)
        Me.txtA06_06.TabIndex = 72
        Me.txtA06_07.Location = New System.Drawing.Point(396, 182)
        Me.txtA06_07.Name = "txtA06_07"
        Me.txtA06_07.Size = New System.Drawing.Size(60, 20)
        Me.txtA06_07.TabIndex = 73
        Me.txtA06_08.Location = New System.Drawing.Point(460, 182)
        Me.txtA06_08.Name = "txtA06_08"
        Me.txtA06_08.Size = New System.Drawing.Size(60, 20)
        Me.txtA06_08.TabIndex = 74
        Me.txtA06_09.Location = New System.Drawing.Point(524, 182)
        Me.txtA06_09.Name = "txtA06_09"
        Me.txtA06_09.Size = New System.Drawing.Size(60, 20)
        Me.txtA06_09.TabIndex = 75
        Me.txtA06_10.Location = New System.Drawing.Point(588, 182)
        Me.txtA06_10.Name = "txtA06_10"
        Me.txtA06_10.Size = New System.Drawing.Size(60, 20)
        Me.txtA06_10.TabIndex = 76
        Me.txtB06.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB06.Location = New System.Drawing.Point(664, 182)
        Me.txtB06.Name = "txtB06"
        Me.txtB06.Size = New System.Drawing.Size(60, 20)
        Me.txtB06.TabIndex = 77
        Me.txtA07_01.Location = New System.Drawing.Point(12, 206)
        Me.txtA07_01.Name = "txtA07_01"
        Me.txtA07_01.Size = New System.Drawing.Size(60, 20)
        Me.txtA07_01.TabIndex = 78
        Me.txtA07_02.Location = New System.Drawing.Point(76, 206)
        Me.txtA07_02.Name = "txtA07_02"
        Me.txtA07_02.Size = New System.Drawing.Size(60, 20)
        Me.txtA07_02.TabIndex = 79
        Me.txtA07_03.Location = New System.Drawing.Point(140, 206)
        Me.txtA07_03.Name = "txtA07_03"
        Me.txtA07_03.Size = New System.Drawing.Size(60, 20)
        Me.txtA07_03.TabIndex = 80
        Me.txtA07_04.Location = New System.Drawing.Point(204, 206)
        Me.txtA07_04.Name = "txtA07_04"
        Me.txtA07_04.Size = New System.Drawing.Size(60, 20)
        Me.txtA07_04.TabIndex = 81
        Me.txtA07_05.Location = New System.Drawing.Point(268, 206)
        Me.txtA07_05.Name = "txtA07_05"
        Me.txtA07_05.Size = New System.Drawing.Size(60, 20)
        Me.txtA07_05.TabIndex = 82
        Me.txtA07_06.Location = New System.Drawing.Point(332, 206)
        Me.txtA07_06.Name = "txtA07_06"
        Me.txtA07_06.Size = New System.Drawing.Size(60, 20)
        Me.txtA07_06.TabIndex = 83
        Me.txtA07_07.Location = New System.Drawing.Point(396, 206)
        Me.txtA07_07.Name = "txtA07_07"
        Me.txtA07_07.Size = New System.Drawing.Size(60, 20)
        Me.txtA07_07.TabIndex = 84
        Me.txtA07_08.Location = New System.Drawing.Point(460, 206)
        Me.txtA07_08.Name = "txtA07_08"
        Me.txtA07_08.Size = New System.Drawing.Size(60, 20)
        Me.txtA07_08.TabIndex = 85
        Me.txtA07_09.Location = New System.Drawing.Point(524, 206)
        Me.txtA07_09.Name = "txtA07_09"
        Me.txtA07_09.Size = New System.Drawing.Size(60, 20)
        Me.txtA07_09.TabIndex = 86
        Me.txtA07_10.Location = New System.Drawing.Point(588, 206)
        Me.txtA07_10.Name = "txtA07_10"
        Me.txtA07_10.Size = New System.Drawing.Size(60, 20)
        Me.txtA07_10.TabIndex = 87
        Me.txtB07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB07.Location = New System.Drawing.Point(664, 206)
        Me.txtB07.Name = "txtB07"
        Me.txtB07.Size = New System.Drawing.Size(60, 20)
        Me.txtB07.TabIndex = 88
        Me.txtA08_01.Location = New System.Drawing.Point(12, 230)
        Me.txtA08_01.Name = "txtA08_01"
        Me.txtA08_01.Size = New System.Drawing.Size(60, 20)
        Me.txtA08_01.TabIndex = 89
        Me.txtA08_02.Location = New System.Drawing.Point(76, 230)
        Me.txtA08_02.Name = "txtA08_02"
        Me.txtA08_02.Size = New System.Drawing.Size(60, 20)
        Me.txtA08_02.TabIndex = 90
        Me.txtA08_03.Location = New System.Drawing.Point(140, 230)
        Me.txtA08_03.Name = "txtA08_03"
        Me.txtA08_03.Size = New System.Drawing.Size(60, 20)
        Me.txtA08_03.TabIndex = 91
        Me.txtA08_04.Location = New System.Drawing.Point(204, 230)
        Me.txtA08_04.Name = "txtA08_04"
        Me.txtA08_04.Size = New System.Drawing.Size(60, 20)
        Me.txtA08_04.TabIndex = 92
        Me.txtA08_05.Location = New System.Drawing.Point(268, 230)
        Me.txtA08_05.Name = "txtA08_05"
        Me.txtA08_05.Size = New System.Drawing.Size(60, 20)
        Me.txtA08_05.TabIndex = 93
        Me.txtA08_06.Location = New System.Drawing.Point(332, 230)
        Me.txtA08_06.Name = "txtA08_06"
        Me.txtA08_06.Size = New System.Drawing.Size(60, 20)
        Me.txtA08_06.TabIndex = 94
        Me.txtA08_07.Location = New System.Drawing.Point(396, 230)
        Me.txtA08_07.Name = "txtA08_07"
        Me.txtA08_07.Size = New System.Drawing.Size(60, 20)
        Me.txtA08_07.TabIndex = 95
        Me.txtA08_08.Location = New System.Drawing.Point(460, 230)
        Me.txtA08_08.Name = "txtA08_08"
        Me.txtA08_08.Size = New System.Drawing.Size(60, 20)
        Me.txtA08_08.TabIndex = 96
        Me.txtA08_09.Location = New System.Drawing.Point(524, 230)
        Me.txtA08_09.Name = "txtA08_09"
        Me.txtA08_09.Size = New System.Drawing.Size(60, 20)
        Me.txtA08_09.TabIndex = 97
        Me.txtA08_10.Location = New System.Drawing.Point(588, 230)
        Me.txtA08_10.Name = "txtA08_10"
        Me.txtA08_10.Size = New System.Drawing.Size(60, 20)
        Me.txtA08_10.TabIndex = 98
        Me.txtB08.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB08.Location = New System.Drawing.Point(664, 230)
        Me.txtB08.Name = "txtB08"
        Me.txtB08.Size = New System.Drawing.Size(60, 20)
        Me.txtB08.TabIndex = 99
        Me.txtA09_01.Location = New System.Drawing.Point(12, 254)
        Me.txtA09_01.Name = "txtA09_01"
        Me.txtA09_01.Size = New System.Drawing.Size(60, 20)
        Me.txtA09_01.TabIndex = 100
        Me.txtA09_02.Location = New System.Drawing.Point(76, 254)
        Me.txtA09_02.Name = "txtA09_02"
        Me.txtA09_02.Size = New System.Drawing.Size(60, 20)
        Me.txtA09_02.TabIndex = 101
        Me.txtA09_03.Location = New System.Drawing.Point(140, 254)
        Me.txtA09_03.Name = "txtA09_03"
        Me.txtA09_03.Size = New System.Drawing.Size(60, 20)
        Me.txtA09_03.TabIndex = 102
        Me.txtA09_04.Location = New System.Drawing.Point(204, 254)
        Me.txtA09_04.Name = "txtA09_04"
        Me.txtA09_04.Size = New System.Drawing.Size(60, 20)
        Me.txtA09_04.TabIndex = 103
        Me.txtA09_05.Location = New System.Drawing.Point(268, 254)
        Me.txtA09_05.Name = "txtA09_05"
        Me.txtA09_05.Size = New System.Drawing.Size(60, 20)
        Me.txtA09_05.TabIndex = 104
        Me.txtA09_06.Location = New System.Drawing.Point(332, 254)
        Me.txtA09_06.Name = "txtA09_06"
        Me.txtA09_06.Size = New System.Drawing.Size(60, 20)
        Me.txtA09_06.TabIndex = 105
        Me.txtA09_07.Location = New System.Drawing.Point(396, 254)
        Me.txtA09_07.Name = "txtA09_07"
        Me.txtA09_07.Size = New System.Drawing.Size(60, 20)
        Me.txtA09_07.TabIndex = 106
        Me.txtA09_08.Location = New System.Drawing.Point(460, 254)
        Me.txtA09_08.Name = "txtA09_08"
        Me.txtA09_08.Size = New System.Drawing.Size(60, 20)
        Me.txtA09_08.TabIndex = 107
        Me.txtA09_09.Location = New System.Drawing.Point(524, 254)
        Me.txtA09_09.Name = "txtA09_09"
        Me.txtA09_09.Size = New System.Drawing.Size(60, 20)
        Me.txtA09_09.TabIndex = 108
        Me.txtA09_10.Location = New System.Drawing.Point(588, 254)
        Me.txtA09_10.Name = "txtA09_10"
        Me.txtA09_10.Size = New System.Drawing.Size(60, 20)
        Me.txtA09_10.TabIndex = 109
        Me.txtB09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB09.Location = New System.Drawing.Point(664, 254)
        Me.txtB09.Name = "txtB09"
        Me.txtB09.Size = New System.Drawing.Size(60, 20)
        Me.txtB09.TabIndex = 110
        Me.txtA10_01.Location = New System.Drawing.Point(12, 278)
        Me.txtA10_01.Name = "txtA10_01"
        Me.txtA10_01.Size = New System.Drawing.Size(60, 20)
        Me.txtA10_01.TabIndex = 111
        Me.txtA10_02.Location = New System.Drawing.Point(76, 278)
        Me.txtA10_02.Name = "txtA10_02"
        Me.txtA10_02.Size = New System.Drawing.Size(60, 20)
        Me.txtA10_02.TabIndex = 112
        Me.txtA10_03.Location = New System.Drawing.Point(140, 278)
        Me.txtA10_03.Name = "txtA10_03"
        Me.txtA10_03.Size = New System.Drawing.Size(60, 20)
        Me.txtA10_03.TabIndex = 113
        Me.txtA10_04.Location = New System.Drawing.Point(204, 278)
        Me.txtA10_04.Name = "txtA10_04"
        Me.txtA10_04.Size = New System.Drawing.Size(60, 20)
        Me.txtA10_04.TabIndex = 114
        Me.txtA10_05.Location = New System.Drawing.Point(268, 278)
        Me.txtA10_05.Name = "txtA10_05"
        Me.txtA10_05.Size = New System.Drawing.Size(60, 20)
        Me.txtA10_05.TabIndex = 115
        Me.txtA10_06.Location = New System.Drawing.Point(332, 278)
        Me.txtA10_06.Name = "txtA10_06"
        Me.txtA10_06.Size = New System.Drawing.Size(60, 20)
        Me.txtA10_06.TabIndex = 116
        Me.txtA10_07.Location = New System.Drawing.Point(396, 278)
        Me.txtA10_07.Name = "txtA10_07"
        Me.txtA10_07.Size = New System.Drawing.Size(60, 20)
        Me.txtA10_07.TabIndex = 117
        Me.txtA10_08.Location = New System.Drawing.Point(460, 278)
        Me.txtA10_08.Name = "txtA10_08"
        Me.txtA10_08.Size = New System.Drawing.Size(60, 20)
        Me.txtA10_08.TabIndex = 118
        Me.txtA10_09.Location = New System.Drawing.Point(524, 278)
        Me.txtA10_09.Name = "txtA10_09"
        Me.txtA10_09.Size = New System.Drawing.Size(60, 20)
        Me.txtA10_09.TabIndex = 119
        Me.txtA10_10.Location = New System.Drawing.Point(588, 278)
        Me.txtA10_10.Name = "txtA10_10"
        Me.txtA10_10.Size = New System.Drawing.Size(60, 20)
        Me.txtA10_10.TabIndex = 120
        Me.txtB10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB10.Location = New System.Drawing.Point(664, 278)
        Me.txtB10.Name = "txtB10"
        Me.txtB10.Size = New System.Drawing.Size(60, 20)
        Me.txtB10.TabIndex = 121
        Me.lblLoesung.Text = "Lösung x1 ... x10:"
        Me.lblLoesung.Location = New System.Drawing.Point(12, 308)
        Me.lblLoesung.Name = "lblLoesung"
        Me.lblLoesung.Size = New System.Drawing.Size(200, 16)
        Me.lblLoesung.TabIndex = 122
        Me.txtX01.ReadOnly = True
        Me.txtX01.Location = New System.Drawing.Point(12, 326)
        Me.txtX01.Name = "txtX01"
        Me.txtX01.Size = New System.Drawing.Size(60, 20)
        Me.txtX01.TabIndex = 123
        Me.txtX02.ReadOnly = True
        Me.txtX02.Location = New System.Drawing.Point(76, 326)
        Me.txtX02.Name = "txtX02"
        Me.txtX02.Size = New System.Drawing.Size(60, 20)
        Me.txtX02.TabIndex = 124
        Me.txtX03.ReadOnly = True
        Me.txtX03.Location = New System.Drawing.Point(140, 326)
        Me.txtX03.Name = "txtX03"
        Me.txtX03.Size = New System.Drawing.Size(60, 20)
        Me.txtX03.TabIndex = 125
        Me.txtX04.ReadOnly = True
        Me.txtX04.Location = New System.Drawing.Point(204, 326)
        Me.txtX04.Name = "txtX04"
        Me.txtX04.Size = New System.Drawing.Size(60, 20)
        Me.txtX04.TabIndex = 126
        Me.txtX05.ReadOnly = True
        Me.txtX05.Location = New System.Drawing.Point(268, 326)
        Me.txtX05.Name = "txtX05"
        Me.txtX05.Size = New System.Drawing.Size(60, 20)
        Me.txtX05.TabIndex = 127
        Me.txtX06.ReadOnly = True
        Me.txtX06.Location = New System.Drawing.Point(332, 326)
        Me.txtX06.Name = "txtX06"
        Me.txtX06.Size = New System.Drawing.Size(60, 20)
        Me.txtX06.TabIndex = 128
        Me.txtX07.ReadOnly = True
        Me.txtX07.Location = New System.Drawing.Point(396, 326)
        Me.txtX07.Name = "txtX07"
        Me.txtX07.Size = New System.Drawing.Size(60, 20)
        Me.txtX07.TabIndex = 129
        Me.txtX08.ReadOnly = True
        Me.txtX08.Location = New System.Drawing.Point(460, 326)
        Me.txtX08.Name = "txtX08"
        Me.txtX08.Size = New System.Drawing.Size(60, 20)
        Me.txtX08.TabIndex = 130
        Me.txtX09.ReadOnly = True
        Me.txtX09.Location = New System.Drawing.Point(524, 326)
        Me.txtX09.Name = "txtX09"
        Me.txtX09.Size = New System.Drawing.Size(60, 20)
        Me.txtX09.TabIndex = 131
        Me.txtX10.ReadOnly = True
        Me.txtX10.Location = New System.Drawing.Point(588, 326)
        Me.txtX10.Name = "txtX10"
        Me.txtX10.Size = New System.Drawing.Size(60, 20)
        Me.txtX10.TabIndex = 132
        Me.btStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btStart.Text = "Start"
        Me.btStart.UseVisualStyleBackColor = False
        Me.btStart.Location = New System.Drawing.Point(750, 62)
        Me.btStart.Name = "btStart"
        Me.btStart.Size = New System.Drawing.Size(96, 32)
        Me.btStart.TabIndex = 133
        Me.btClear.BackColor = System.Drawing.Color.Red
        Me.btClear.Text = "C"
        Me.btClear.UseVisualStyleBackColor = False
        Me.btClear.Location = New System.Drawing.Point(750, 110)
        Me.btClear.Name = "btClear"
        Me.btClear.Size = New System.Drawing.Size(96, 32)
        Me.btClear.TabIndex = 134
        Me.lblMSGBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMSGBox.Location = New System.Drawing.Point(12, 356)
        Me.lblMSGBox.Name = "lblMSGBox"
        Me.lblMSGBox.Size = New System.Drawing.Size(834, 48)
        Me.lblMSGBox.TabIndex = 135
        '
        'frmLinGS10x10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 412)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblX01)
        Me.Controls.Add(Me.lblX02)
        Me.Controls.Add(Me.lblX03)
        Me.Controls.Add(Me.lblX04)
        Me.Controls.Add(Me.lblX05)
        Me.Controls.Add(Me.lblX06)
        Me.Controls.Add(Me.lblX07)
        Me.Controls.Add(Me.lblX08)
        Me.Controls.Add(Me.lblX09)
        Me.Controls.Add(Me.lblX10)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.txtA01_01)
        Me.Controls.Add(Me.txtA01_02)
        Me.Controls.Add(Me.txtA01_03)
        Me.Controls.Add(Me.txtA01_04)
        Me.Controls.Add(Me.txtA01_05)
        Me.Controls.Add(Me.txtA01_06)
        Me.Controls.Add(Me.txtA01_07)
        Me.Controls.Add(Me.txtA01_08)
        Me.Controls.Add(Me.txtA01_09)
        Me.Controls.Add(Me.txtA01_10)
        Me.Controls.Add(Me.txtB01)
        Me.Controls.Add(Me.txtA02_01)
        Me.Controls.Add(Me.txtA02_02)
        Me.Controls.Add(Me.txtA02_03)
        Me.Controls.Add(Me.txtA02_04)
        Me.Controls.Add(Me.txtA02_05)
        Me.Controls.Add(Me.txtA02_06)
        Me.Controls.Add(Me.txtA02_07)
        Me.Controls.Add(Me.txtA02_08)
        Me.Controls.Add(Me.txtA02_09)
        Me.Controls.Add(Me.txtA02_10)
        Me.Controls.Add(Me.txtB02)
        Me.Controls.Add(Me.txtA03_01)
        Me.Controls.Add(Me.txtA03_02)
        Me.Controls.Add(Me.txtA03_03)
        Me.Controls.Add(Me.txtA03_04)
        Me.Controls.Add(Me.txtA03_05)
        Me.Controls.Add(Me.txtA03_06)
        Me.Controls.Add(Me.txtA03_07)
        Me.Controls.Add(Me.txtA03_08)
        Me.Controls.Add(Me.txtA03_09)
        Me.Controls.Add(Me.txtA03_10)
        Me.Controls.Add(Me.txtB03)
        Me.Controls.Add(Me.txtA04_01)
        Me.Controls.Add(Me.txtA04_02)
        Me.Controls.Add(Me.txtA04_03)
        Me.Controls.Add(Me.txtA04_04)
        Me.Controls.Add(Me.txtA04_05)
        Me.Controls.Add(Me.txtA04_06)
        Me.Controls.Add(Me.txtA04_07)
        Me.Controls.Add(Me.txtA04_08)
        Me.Controls.Add(Me.txtA04_09)
        Me.Controls.Add(Me.txtA04_10)
        Me.Controls.Add(Me.txtB04)
        Me.Controls.Add(Me.txtA05_01)
        Me.Controls.Add(Me.txtA05_02)
        Me.Controls.Add(Me.txtA05_03)
        Me.Controls.Add(Me.txtA05_04)
        Me.Controls.Add(Me.txtA05_05)
        Me.Controls.Add(Me.txtA05_06)
        Me.Controls.Add(Me.txtA05_07)
        Me.Controls.Add(Me.txtA05_08)
        Me.Controls.Add(Me.txtA05_09)
        Me.Controls.Add(Me.txtA05_10)
        Me.Controls.Add(Me.txtB05)
        Me.Controls.Add(Me.txtA06_01)
        Me.Controls.Add(Me.txtA06_02)
        Me.Controls.Add(Me.txtA06_03)
        Me.Controls.Add(Me.txtA06_04)
        Me.Controls.Add(Me.txtA06_05)
        Me.Controls.Add(Me.txtA06_06)
        Me.Controls.Add(Me.txtA06_07)
        Me.Controls.Add(Me.txtA06_08)
        Me.Controls.Add(Me.txtA06_09)
        Me.Controls.Add(Me.txtA06_10)
        Me.Controls.Add(Me.txtB06)
        Me.Controls.Add(Me.txtA07_01)
        Me.Controls.Add(Me.txtA07_02)
        Me.Controls.Add(Me.txtA07_03)
        Me.Controls.Add(Me.txtA07_04)
        Me.Controls.Add(Me.txtA07_05)
        Me.Controls.Add(Me.txtA07_06)
        Me.Controls.Add(Me.txtA07_07)
        Me.Controls.Add(Me.txtA07_08)
        Me.Controls.Add(Me.txtA07_09)
        Me.Controls.Add(Me.txtA07_10)
        Me.Controls.Add(Me.txtB07)
        Me.Controls.Add(Me.txtA08_01)
        Me.Controls.Add(Me.txtA08_02)
        Me.Controls.Add(Me.txtA08_03)
        Me.Controls.Add(Me.txtA08_04)
        Me.Controls.Add(Me.txtA08_05)
        Me.Controls.Add(Me.txtA08_06)
        Me.Controls.Add(Me.txtA08_07)
        Me.Controls.Add(Me.txtA08_08)
        Me.Controls.Add(Me.txtA08_09)
        Me.Controls.Add(Me.txtA08_10)
        Me.Controls.Add(Me.txtB08)
        Me.Controls.Add(Me.txtA09_01)
        Me.Controls.Add(Me.txtA09_02)
        Me.Controls.Add(Me.txtA09_03)
        Me.Controls.Add(Me.txtA09_04)
        Me.Controls.Add(Me.txtA09_05)
        Me.Controls.Add(Me.txtA09_06)
        Me.Controls.Add(Me.txtA09_07)
        Me.Controls.Add(Me.txtA09_08)
        Me.Controls.Add(Me.txtA09_09)
        Me.Controls.Add(Me.txtA09_10)
        Me.Controls.Add(Me.txtB09)
        Me.Controls.Add(Me.txtA10_01)
        Me.Controls.Add(Me.txtA10_02)
        Me.Controls.Add(Me.txtA10_03)
        Me.Controls.Add(Me.txtA10_04)
        Me.Controls.Add(Me.txtA10_05)
        Me.Controls.Add(Me.txtA10_06)
        Me.Controls.Add(Me.txtA10_07)
        Me.Controls.Add(Me.txtA10_08)
        Me.Controls.Add(Me.txtA10_09)
        Me.Controls.Add(Me.txtA10_10)
        Me.Controls.Add(Me.txtB10)
        Me.Controls.Add(Me.lblLoesung)
        Me.Controls.Add(Me.txtX01)
        Me.Controls.Add(Me.txtX02)
        Me.Controls.Add(Me.txtX03)
        Me.Controls.Add(Me.txtX04)
        Me.Controls.Add(Me.txtX05)
        Me.Controls.Add(Me.txtX06)
        Me.Controls.Add(Me.txtX07)
        Me.Controls.Add(Me.txtX08)
        Me.Controls.Add(Me.txtX09)
        Me.Controls.Add(Me.txtX10)
        Me.Controls.Add(Me.btStart)
        Me.Controls.Add(Me.btClear)
        Me.Controls.Add(Me.lblMSGBox)
        Me.MaximizeBox = False
        Me.Name = "frmLinGS10x10"
        Me.Text = "Lösung eines linearen Gleichungssystems mit bis zu 10 Gleichungen und 10 Unbekannten"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblX01 As System.Windows.Forms.Label
    Friend WithEvents lblX02 As System.Windows.Forms.Label
    Friend WithEvents lblX03 As System.Windows.Forms.Label
    Friend WithEvents lblX04 As System.Windows.Forms.Label
    Friend WithEvents lblX05 As System.Windows.Forms.Label
    Friend WithEvents lblX06 As System.Windows.Forms.Label
    Friend WithEvents lblX07 As System.Windows.Forms.Label
    Friend WithEvents lblX08 As System.Windows.Forms.Label
    Friend WithEvents lblX09 As System.Windows.Forms.Label
    Friend WithEvents lblX10 As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents txtA01_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtA01_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtA01_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtA01_04 As System.Windows.Forms.TextBox
    Friend WithEvents txtA01_05 As System.Windows.Forms.TextBox
    Friend WithEvents txtA01_06 As System.Windows.Forms.TextBox
    Friend WithEvents txtA01_07 As System.Windows.Forms.TextBox
    Friend WithEvents txtA01_08 As System.Windows.Forms.TextBox
    Friend WithEvents txtA01_09 As System.Windows.Forms.TextBox
    Friend WithEvents txtA01_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtB01 As System.Windows.Forms.TextBox
    Friend WithEvents txtA02_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtA02_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtA02_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtA02_04 As System.Windows.Forms.TextBox
    Friend WithEvents txtA02_05 As System.Windows.Forms.TextBox
    Friend WithEvents txtA02_06 As System.Windows.Forms.TextBox
    Friend WithEvents txtA02_07 As System.Windows.Forms.TextBox
    Friend WithEvents txtA02_08 As System.Windows.Forms.TextBox
    Friend WithEvents txtA02_09 As System.Windows.Forms.TextBox
    Friend WithEvents txtA02_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtB02 As System.Windows.Forms.TextBox
    Friend WithEvents txtA03_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtA03_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtA03_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtA03_04 As System.Windows.Forms.TextBox
    Friend WithEvents txtA03_05 As System.Windows.Forms.TextBox
    Friend WithEvents txtA03_06 As System.Windows.Forms.TextBox
    Friend WithEvents txtA03_07 As System.Windows.Forms.TextBox
    Friend WithEvents txtA03_08 As System.Windows.Forms.TextBox
    Friend WithEvents txtA03_09 As System.Windows.Forms.TextBox
    Friend WithEvents txtA03_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtB03 As System.Windows.Forms.TextBox
    Friend WithEvents txtA04_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtA04_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtA04_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtA04_04 As System.Windows.Forms.TextBox
    Friend WithEvents txtA04_05 As System.Windows.Forms.TextBox
    Friend WithEvents txtA04_06 As System.Windows.Forms.TextBox
    Friend WithEvents txtA04_07 As System.Windows.Forms.TextBox
    Friend WithEvents txtA04_08 As System.Windows.Forms.TextBox
    Friend WithEvents txtA04_09 As System.Windows.Forms.TextBox
    Friend WithEvents txtA04_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtB04 As System.Windows.Forms.TextBox
    Friend WithEvents txtA05_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtA05_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtA05_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtA05_04 As System.Windows.Forms.TextBox
    Friend WithEvents txtA05_05 As System.Windows.Forms.TextBox
    Friend WithEvents txtA05_06 As System.Windows.Forms.TextBox
    Friend WithEvents txtA05_07 As System.Windows.Forms.TextBox
    Friend WithEvents txtA05_08 As System.Windows.Forms.TextBox
    Friend WithEvents txtA05_09 As System.Windows.Forms.TextBox
    Friend WithEvents txtA05_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtB05 As System.Windows.Forms.TextBox
    Friend WithEvents txtA06_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtA06_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtA06_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtA06_04 As System.Windows.Forms.TextBox
    Friend WithEvents txtA06_05 As System.Windows.Forms.TextBox
    Friend WithEvents txtA06_06 As System.Windows.Forms.TextBox
    Friend WithEvents txtA06_07 As System.Windows.Forms.TextBox
    Friend WithEvents txtA06_08 As System.Windows.Forms.TextBox
    Friend WithEvents txtA06_09 As System.Windows.Forms.TextBox
    Friend WithEvents txtA06_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtB06 As System.Windows.Forms.TextBox
    Friend WithEvents txtA07_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtA07_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtA07_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtA07_04 As System.Windows.Forms.TextBox
    Friend WithEvents txtA07_05 As System.Windows.Forms.TextBox
    Friend WithEvents txtA07_06 As System.Windows.Forms.TextBox
    Friend WithEvents txtA07_07 As System.Windows.Forms.TextBox
    Friend WithEvents txtA07_08 As System.Windows.Forms.TextBox
    Friend WithEvents txtA07_09 As System.Windows.Forms.TextBox
    Friend WithEvents txtA07_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtB07 As System.Windows.Forms.TextBox
    Friend WithEvents txtA08_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtA08_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtA08_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtA08_04 As System.Windows.Forms.TextBox
    Friend WithEvents txtA08_05 As System.Windows.Forms.TextBox
    Friend WithEvents txtA08_06 As System.Windows.Forms.TextBox
    Friend WithEvents txtA08_07 As System.Windows.Forms.TextBox
    Friend WithEvents txtA08_08 As System.Windows.Forms.TextBox
    Friend WithEvents txtA08_09 As System.Windows.Forms.TextBox
    Friend WithEvents txtA08_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtB08 As System.Windows.Forms.TextBox
    Friend WithEvents txtA09_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtA09_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtA09_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtA09_04 As System.Windows.Forms.TextBox
    Friend WithEvents txtA09_05 As System.Windows.Forms.TextBox
    Friend WithEvents txtA09_06 As System.Windows.Forms.TextBox
    Friend WithEvents txtA09_07 As System.Windows.Forms.TextBox
    Friend WithEvents txtA09_08 As System.Windows.Forms.TextBox
    Friend WithEvents txtA09_09 As System.Windows.Forms.TextBox
    Friend WithEvents txtA09_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtB09 As System.Windows.Forms.TextBox
    Friend WithEvents txtA10_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtA10_02 As System.Windows.Forms.TextBox
    Friend WithEvents txtA10_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtA10_04 As System.Windows.Forms.TextBox
    Friend WithEvents txtA10_05 As System.Windows.Forms.TextBox
    Friend WithEvents txtA10_06 As System.Windows.Forms.TextBox
    Friend WithEvents txtA10_07 As System.Windows.Forms.TextBox
    Friend WithEvents txtA10_08 As System.Windows.Forms.TextBox
    Friend WithEvents txtA10_09 As System.Windows.Forms.TextBox
    Friend WithEvents txtA10_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtB10 As System.Windows.Forms.TextBox
    Friend WithEvents lblLoesung As System.Windows.Forms.Label
    Friend WithEvents txtX01 As System.Windows.Forms.TextBox
    Friend WithEvents txtX02 As System.Windows.Forms.TextBox
    Friend WithEvents txtX03 As System.Windows.Forms.TextBox
    Friend WithEvents txtX04 As System.Windows.Forms.TextBox
    Friend WithEvents txtX05 As System.Windows.Forms.TextBox
    Friend WithEvents txtX06 As System.Windows.Forms.TextBox
    Friend WithEvents txtX07 As System.Windows.Forms.TextBox
    Friend WithEvents txtX08 As System.Windows.Forms.TextBox
    Friend WithEvents txtX09 As System.Windows.Forms.TextBox
    Friend WithEvents txtX10 As System.Windows.Forms.TextBox
    Friend WithEvents btStart As System.Windows.Forms.Button
    Friend WithEvents btClear As System.Windows.Forms.Button
    Friend WithEvents lblMSGBox As System.Windows.Forms.Label
End Class
