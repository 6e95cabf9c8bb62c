Partial Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblAs63
        '
        Me.lblAs63.Size = New System.Drawing.Size(48, 16)
        Me.lblAs63.TabIndex = 895
        Me.lblAs63.Text = "as63"
        Me.ToolTip1.SetToolTip(Me.lblAs63, "as53 = a53 + ac53")
        '
        'lblAs62
        '
        Me.lblAs62.BackColor = System.Drawing.Color.Transparent
        Me.lblAs62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs62.Location = New System.Drawing.Point(118, 531)
        Me.lblAs62.Name = "lblAs62"
        Me.lblAs62.Size = New System.Drawing.Size(48, 16)
        Me.lblAs62.TabIndex = 894
        Me.lblAs62.Text = "as62"
        Me.ToolTip1.SetToolTip(Me.lblAs62, "as52 = a52 + ac52")
        '
        'lblAs61
        '
        Me.lblAs61.BackColor = System.Drawing.Color.Transparent
        Me.lblAs61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs61.Location = New System.Drawing.Point(66, 531)
        Me.lblAs61.Name = "lblAs61"
        Me.lblAs61.Size = New System.Drawing.Size(48, 16)
        Me.lblAs61.TabIndex = 893
        Me.lblAs61.Text = "as61"
        Me.ToolTip1.SetToolTip(Me.lblAs61, "as51 = a51 + ac51 = 0")
        '
        'lblAC66
        '
        Me.lblAC66.BackColor = System.Drawing.Color.Transparent
        Me.lblAC66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC66.Location = New System.Drawing.Point(334, 399)
        Me.lblAC66.Name = "lblAC66"
        Me.lblAC66.Size = New System.Drawing.Size(52, 16)
        Me.lblAC66.TabIndex = 892
        Me.lblAC66.Text = "ac66"
        Me.ToolTip1.SetToolTip(Me.lblAC66, "ac66 = c61 * a16")
        '
        'lblA66
        '
        Me.lblA66.BackColor = System.Drawing.Color.Transparent
        Me.lblA66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA66.Location = New System.Drawing.Point(334, 383)
        Me.lblA66.Name = "lblA66"
        Me.lblA66.Size = New System.Drawing.Size(52, 16)
        Me.lblA66.TabIndex = 891
        Me.lblA66.Text = "a66"
        Me.ToolTip1.SetToolTip(Me.lblA66, "a66")
        '
        'lblBC6
        '
        Me.lblBC6.BackColor = System.Drawing.Color.Transparent
        Me.lblBC6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBC6.Location = New System.Drawing.Point(398, 399)
        Me.lblBC6.Name = "lblBC6"
        Me.lblBC6.Size = New System.Drawing.Size(48, 16)
        Me.lblBC6.TabIndex = 890
        Me.lblBC6.Text = "bc6"
        Me.ToolTip1.SetToolTip(Me.lblBC6, "bc6 = c61 * b1")
        '
        'lblC61
        '
        Me.lblC61.BackColor = System.Drawing.Color.Transparent
        Me.lblC61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC61.Location = New System.Drawing.Point(10, 399)
        Me.lblC61.Name = "lblC61"
        Me.lblC61.Size = New System.Drawing.Size(48, 16)
        Me.lblC61.TabIndex = 889
        Me.lblC61.Text = "c61"
        Me.ToolTip1.SetToolTip(Me.lblC61, "c51 = - a51 / a11")
        '
        'lblAC65
        '
        Me.lblAC65.BackColor = System.Drawing.Color.Transparent
        Me.lblAC65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC65.Location = New System.Drawing.Point(278, 399)
        Me.lblAC65.Name = "lblAC65"
        Me.lblAC65.Size = New System.Drawing.Size(52, 16)
        Me.lblAC65.TabIndex = 888
        Me.lblAC65.Text = "ac65"
        Me.ToolTip1.SetToolTip(Me.lblAC65, "ac65 = c61 * a15")
        '
        'lblAC64
        '
        Me.lblAC64.BackColor = System.Drawing.Color.Transparent
        Me.lblAC64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC64.Location = New System.Drawing.Point(222, 399)
        Me.lblAC64.Name = "lblAC64"
        Me.lblAC64.Size = New System.Drawing.Size(52, 16)
        Me.lblAC64.TabIndex = 887
        Me.lblAC64.Text = "ac64"
        Me.ToolTip1.SetToolTip(Me.lblAC64, "ac64 = c61 * a14")
        '
        'lblAC63
        '
        Me.lblAC63.BackColor = System.Drawing.Color.Transparent
        Me.lblAC63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC63.Location = New System.Drawing.Point(170, 399)
        Me.lblAC63.Name = "lblAC63"
        Me.lblAC63.Size = New System.Drawing.Size(48, 16)
        Me.lblAC63.TabIndex = 886
        Me.lblAC63.Text = "ac63"
        Me.ToolTip1.SetToolTip(Me.lblAC63, "ac63 = c61 * a13")
        '
        'lblAC62
        '
        Me.lblAC62.BackColor = System.Drawing.Color.Transparent
        Me.lblAC62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC62.Location = New System.Drawing.Point(118, 399)
        Me.lblAC62.Name = "lblAC62"
        Me.lblAC62.Size = New System.Drawing.Size(48, 16)
        Me.lblAC62.TabIndex = 885
        Me.lblAC62.Text = "ac62"
        Me.ToolTip1.SetToolTip(Me.lblAC62, "ac62 = c61 * a12")
        '
        'lblAC61
        '
        Me.lblAC61.BackColor = System.Drawing.Color.Transparent
        Me.lblAC61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC61.Location = New System.Drawing.Point(66, 399)
        Me.lblAC61.Name = "lblAC61"
        Me.lblAC61.Size = New System.Drawing.Size(48, 16)
        Me.lblAC61.TabIndex = 884
        Me.lblAC61.Text = "ac61"
        Me.ToolTip1.SetToolTip(Me.lblAC61, "ac61 = c61 * a11")
        '
        'lblB6
        '
        Me.lblB6.BackColor = System.Drawing.Color.Transparent
        Me.lblB6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB6.Location = New System.Drawing.Point(398, 383)
        Me.lblB6.Name = "lblB6"
        Me.lblB6.Size = New System.Drawing.Size(48, 16)
        Me.lblB6.TabIndex = 883
        Me.lblB6.Text = "b6"
        Me.ToolTip1.SetToolTip(Me.lblB6, "b6")
        '
        'lblA65
        '
        Me.lblA65.BackColor = System.Drawing.Color.Transparent
        Me.lblA65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA65.Location = New System.Drawing.Point(278, 383)
        Me.lblA65.Name = "lblA65"
        Me.lblA65.Size = New System.Drawing.Size(52, 16)
        Me.lblA65.TabIndex = 882
        Me.lblA65.Text = "a65"
        Me.ToolTip1.SetToolTip(Me.lblA65, "a55")
        '
        'lblA64
        '
        Me.lblA64.BackColor = System.Drawing.Color.Transparent
        Me.lblA64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA64.Location = New System.Drawing.Point(222, 383)
        Me.lblA64.Name = "lblA64"
        Me.lblA64.Size = New System.Drawing.Size(52, 16)
        Me.lblA64.TabIndex = 881
        Me.lblA64.Text = "a64"
        Me.ToolTip1.SetToolTip(Me.lblA64, "a54")
        '
        'lblA63
        '
        Me.lblA63.BackColor = System.Drawing.Color.Transparent
        Me.lblA63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA63.Location = New System.Drawing.Point(170, 383)
        Me.lblA63.Name = "lblA63"
        Me.lblA63.Size = New System.Drawing.Size(48, 16)
        Me.lblA63.TabIndex = 880
        Me.lblA63.Text = "a63"
        Me.ToolTip1.SetToolTip(Me.lblA63, "a53")
        '
        'lblA62
        '
        Me.lblA62.BackColor = System.Drawing.Color.Transparent
        Me.lblA62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA62.Location = New System.Drawing.Point(118, 383)
        Me.lblA62.Name = "lblA62"
        Me.lblA62.Size = New System.Drawing.Size(48, 16)
        Me.lblA62.TabIndex = 879
        Me.lblA62.Text = "a62"
        Me.ToolTip1.SetToolTip(Me.lblA62, "a52")
        '
        'lblA61
        '
        Me.lblA61.BackColor = System.Drawing.Color.Transparent
        Me.lblA61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA61.Location = New System.Drawing.Point(66, 383)
        Me.lblA61.Name = "lblA61"
        Me.lblA61.Size = New System.Drawing.Size(48, 16)
        Me.lblA61.TabIndex = 878
        Me.lblA61.Text = "a61"
        Me.ToolTip1.SetToolTip(Me.lblA61, "a51")
        '
        'txtA64
        '
        Me.txtA64.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA64.Location = New System.Drawing.Point(366, 159)
        Me.txtA64.Name = "txtA64"
        Me.txtA64.Size = New System.Drawing.Size(88, 20)
        Me.txtA64.TabIndex = 877
        Me.txtA64.Text = "a64"
        Me.ToolTip1.SetToolTip(Me.txtA64, "a64")
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(334, 163)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(30, 13)
        Me.Label81.TabIndex = 876
        Me.Label81.Text = "z   + "
        '
        'txtA63
        '
        Me.txtA63.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA63.Location = New System.Drawing.Point(246, 159)
        Me.txtA63.Name = "txtA63"
        Me.txtA63.Size = New System.Drawing.Size(88, 20)
        Me.txtA63.TabIndex = 875
        Me.txtA63.Text = "a63"
        Me.ToolTip1.SetToolTip(Me.txtA63, "a63")
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(214, 163)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(30, 13)
        Me.Label82.TabIndex = 874
        Me.Label82.Text = "y   + "
        '
        'txtA62
        '
        Me.txtA62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA62.Location = New System.Drawing.Point(126, 159)
        Me.txtA62.Name = "txtA62"
        Me.txtA62.Size = New System.Drawing.Size(88, 20)
        Me.txtA62.TabIndex = 873
        Me.txtA62.Text = "a62"
        Me.ToolTip1.SetToolTip(Me.txtA62, "a62")
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(94, 163)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(30, 13)
        Me.Label83.TabIndex = 872
        Me.Label83.Text = "x   + "
        '
        'txtA61
        '
        Me.txtA61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA61.Location = New System.Drawing.Point(6, 159)
        Me.txtA61.Name = "txtA61"
        Me.txtA61.Size = New System.Drawing.Size(88, 20)
        Me.txtA61.TabIndex = 871
        Me.txtA61.Text = "a61"
        Me.ToolTip1.SetToolTip(Me.txtA61, "a61")
        '
        'lblAssC56
        '
        Me.lblAssC56.BackColor = System.Drawing.Color.Transparent
        Me.lblAssC56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssC56.Location = New System.Drawing.Point(334, 631)
        Me.lblAssC56.Name = "lblAssC56"
        Me.lblAssC56.Size = New System.Drawing.Size(52, 16)
        Me.lblAssC56.TabIndex = 870
        Me.lblAssC56.Text = "assc56"
        Me.ToolTip1.SetToolTip(Me.lblAssC56, "assc56 = cs53 * ass36")
        '
        'lblAss56
        '
        Me.lblAss56.BackColor = System.Drawing.Color.Transparent
        Me.lblAss56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss56.Location = New System.Drawing.Point(334, 615)
        Me.lblAss56.Name = "lblAss56"
        Me.lblAss56.Size = New System.Drawing.Size(52, 16)
        Me.lblAss56.TabIndex = 869
        Me.lblAss56.Text = "ass56"
        Me.ToolTip1.SetToolTip(Me.lblAss56, "ass56 = as56 + asc56")
        '
        'lblAssC46
        '
        Me.lblAssC46.BackColor = System.Drawing.Color.Transparent
        Me.lblAssC46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssC46.Location = New System.Drawing.Point(334, 599)
        Me.lblAssC46.Name = "lblAssC46"
        Me.lblAssC46.Size = New System.Drawing.Size(52, 16)
        Me.lblAssC46.TabIndex = 868
        Me.lblAssC46.Text = "assc46"
        Me.ToolTip1.SetToolTip(Me.lblAssC46, "assc46 = cs43 * ass36")
        '
        'lblAss46
        '
        Me.lblAss46.BackColor = System.Drawing.Color.Transparent
        Me.lblAss46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss46.Location = New System.Drawing.Point(334, 583)
        Me.lblAss46.Name = "lblAss46"
        Me.lblAss46.Size = New System.Drawing.Size(52, 16)
        Me.lblAss46.TabIndex = 867
        Me.lblAss46.Text = "ass46"
        Me.ToolTip1.SetToolTip(Me.lblAss46, "ass46 = as46 + asc46")
        '
        'lblAss36
        '
        Me.lblAss36.BackColor = System.Drawing.Color.Transparent
        Me.lblAss36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss36.Location = New System.Drawing.Point(334, 567)
        Me.lblAss36.Name = "lblAss36"
        Me.lblAss36.Size = New System.Drawing.Size(52, 16)
        Me.lblAss36.TabIndex = 866
        Me.lblAss36.Text = "ass36"
        Me.ToolTip1.SetToolTip(Me.lblAss36, "ass36 = as36 + asc36")
        '
        'lblAsC56
        '
        Me.lblAsC56.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC56.Location = New System.Drawing.Point(334, 515)
        Me.lblAsC56.Name = "lblAsC56"
        Me.lblAsC56.Size = New System.Drawing.Size(52, 16)
        Me.lblAsC56.TabIndex = 865
        Me.lblAsC56.Text = "asc56"
        Me.ToolTip1.SetToolTip(Me.lblAsC56, "asc56 = cs52 * as26")
        '
        'lblAs56
        '
        Me.lblAs56.BackColor = System.Drawing.Color.Transparent
        Me.lblAs56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs56.Location = New System.Drawing.Point(334, 499)
        Me.lblAs56.Name = "lblAs56"
        Me.lblAs56.Size = New System.Drawing.Size(52, 16)
        Me.lblAs56.TabIndex = 864
        Me.lblAs56.Text = "as56"
        Me.ToolTip1.SetToolTip(Me.lblAs56, "as56 = a56 + ac56")
        '
        'lblAsC46
        '
        Me.lblAsC46.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC46.Location = New System.Drawing.Point(334, 483)
        Me.lblAsC46.Name = "lblAsC46"
        Me.lblAsC46.Size = New System.Drawing.Size(52, 16)
        Me.lblAsC46.TabIndex = 863
        Me.lblAsC46.Text = "asc46"
        Me.ToolTip1.SetToolTip(Me.lblAsC46, "asc46 = cs42 * as26")
        '
        'lblAs46
        '
        Me.lblAs46.BackColor = System.Drawing.Color.Transparent
        Me.lblAs46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs46.Location = New System.Drawing.Point(334, 467)
        Me.lblAs46.Name = "lblAs46"
        Me.lblAs46.Size = New System.Drawing.Size(52, 16)
        Me.lblAs46.TabIndex = 862
        Me.lblAs46.Text = "as46"
        Me.ToolTip1.SetToolTip(Me.lblAs46, "as46 = a46 + ac46")
        '
        'lblAsC36
        '
        Me.lblAsC36.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC36.Location = New System.Drawing.Point(334, 451)
        Me.lblAsC36.Name = "lblAsC36"
        Me.lblAsC36.Size = New System.Drawing.Size(52, 16)
        Me.lblAsC36.TabIndex = 861
        Me.lblAsC36.Text = "asc36"
        Me.ToolTip1.SetToolTip(Me.lblAsC36, "asc36 = cs32 * as26")
        '
        'lblAs36
        '
        Me.lblAs36.BackColor = System.Drawing.Color.Transparent
        Me.lblAs36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs36.Location = New System.Drawing.Point(334, 435)
        Me.lblAs36.Name = "lblAs36"
        Me.lblAs36.Size = New System.Drawing.Size(52, 16)
        Me.lblAs36.TabIndex = 860
        Me.lblAs36.Text = "as36"
        Me.ToolTip1.SetToolTip(Me.lblAs36, "as36 = a36 + ac36")
        '
        'lblAs26
        '
        Me.lblAs26.BackColor = System.Drawing.Color.Transparent
        Me.lblAs26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs26.Location = New System.Drawing.Point(334, 419)
        Me.lblAs26.Name = "lblAs26"
        Me.lblAs26.Size = New System.Drawing.Size(52, 16)
        Me.lblAs26.TabIndex = 859
        Me.lblAs26.Text = "as26"
        Me.ToolTip1.SetToolTip(Me.lblAs26, "as26 = a26 + ac26")
        '
        'lblAC56
        '
        Me.lblAC56.BackColor = System.Drawing.Color.Transparent
        Me.lblAC56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC56.Location = New System.Drawing.Point(334, 367)
        Me.lblAC56.Name = "lblAC56"
        Me.lblAC56.Size = New System.Drawing.Size(52, 16)
        Me.lblAC56.TabIndex = 858
        Me.lblAC56.Text = "ac56"
        Me.ToolTip1.SetToolTip(Me.lblAC56, "ac56 = c51 * a16")
        '
        'lblA56
        '
        Me.lblA56.BackColor = System.Drawing.Color.Transparent
        Me.lblA56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA56.Location = New System.Drawing.Point(334, 351)
        Me.lblA56.Name = "lblA56"
        Me.lblA56.Size = New System.Drawing.Size(52, 16)
        Me.lblA56.TabIndex = 857
        Me.lblA56.Text = "a56"
        Me.ToolTip1.SetToolTip(Me.lblA56, "a56")
        '
        'lblAC46
        '
        Me.lblAC46.BackColor = System.Drawing.Color.Transparent
        Me.lblAC46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC46.Location = New System.Drawing.Point(334, 335)
        Me.lblAC46.Name = "lblAC46"
        Me.lblAC46.Size = New System.Drawing.Size(52, 16)
        Me.lblAC46.TabIndex = 856
        Me.lblAC46.Text = "ac46"
        Me.ToolTip1.SetToolTip(Me.lblAC46, "ac46 = c41 * a16")
        '
        'lblA46
        '
        Me.lblA46.BackColor = System.Drawing.Color.Transparent
        Me.lblA46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA46.Location = New System.Drawing.Point(334, 319)
        Me.lblA46.Name = "lblA46"
        Me.lblA46.Size = New System.Drawing.Size(52, 16)
        Me.lblA46.TabIndex = 855
        Me.lblA46.Text = "a46"
        Me.ToolTip1.SetToolTip(Me.lblA46, "a46")
        '
        'lblAC36
        '
        Me.lblAC36.BackColor = System.Drawing.Color.Transparent
        Me.lblAC36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC36.Location = New System.Drawing.Point(334, 303)
        Me.lblAC36.Name = "lblAC36"
        Me.lblAC36.Size = New System.Drawing.Size(52, 16)
        Me.lblAC36.TabIndex = 854
        Me.lblAC36.Text = "ac36"
        Me.ToolTip1.SetToolTip(Me.lblAC36, "ac36 = c31 * a16")
        '
        'lblA36
        '
        Me.lblA36.BackColor = System.Drawing.Color.Transparent
        Me.lblA36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA36.Location = New System.Drawing.Point(334, 287)
        Me.lblA36.Name = "lblA36"
        Me.lblA36.Size = New System.Drawing.Size(52, 16)
        Me.lblA36.TabIndex = 853
        Me.lblA36.Text = "a36"
        Me.ToolTip1.SetToolTip(Me.lblA36, "a36")
        '
        'lblAC26
        '
        Me.lblAC26.BackColor = System.Drawing.Color.Transparent
        Me.lblAC26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC26.Location = New System.Drawing.Point(334, 271)
        Me.lblAC26.Name = "lblAC26"
        Me.lblAC26.Size = New System.Drawing.Size(52, 16)
        Me.lblAC26.TabIndex = 852
        Me.lblAC26.Text = "ac26"
        Me.ToolTip1.SetToolTip(Me.lblAC26, "ac26 = c21 * a16")
        '
        'lblA26
        '
        Me.lblA26.BackColor = System.Drawing.Color.Transparent
        Me.lblA26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA26.Location = New System.Drawing.Point(334, 255)
        Me.lblA26.Name = "lblA26"
        Me.lblA26.Size = New System.Drawing.Size(52, 16)
        Me.lblA26.TabIndex = 851
        Me.lblA26.Text = "a26"
        Me.ToolTip1.SetToolTip(Me.lblA26, "= a26")
        '
        'lblA16
        '
        Me.lblA16.BackColor = System.Drawing.Color.Transparent
        Me.lblA16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA16.Location = New System.Drawing.Point(334, 239)
        Me.lblA16.Name = "lblA16"
        Me.lblA16.Size = New System.Drawing.Size(52, 16)
        Me.lblA16.TabIndex = 850
        Me.lblA16.Text = "a16"
        Me.ToolTip1.SetToolTip(Me.lblA16, "= a16")
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(334, 219)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(52, 16)
        Me.Label78.TabIndex = 849
        Me.Label78.Text = "ai6"
        '
        'lblPm6
        '
        Me.lblPm6.AutoSize = True
        Me.lblPm6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPm6.Location = New System.Drawing.Point(922, 631)
        Me.lblPm6.Name = "lblPm6"
        Me.lblPm6.Size = New System.Drawing.Size(13, 14)
        Me.lblPm6.TabIndex = 848
        Me.lblPm6.Text = "="
        '
        'lblP6RS
        '
        Me.lblP6RS.BackColor = System.Drawing.Color.Transparent
        Me.lblP6RS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP6RS.Location = New System.Drawing.Point(942, 631)
        Me.lblP6RS.Name = "lblP6RS"
        Me.lblP6RS.Size = New System.Drawing.Size(108, 16)
        Me.lblP6RS.TabIndex = 847
        Me.lblP6RS.Text = "P6RS"
        Me.ToolTip1.SetToolTip(Me.lblP6RS, "P6RS = b6")
        '
        'lblP6LS
        '
        Me.lblP6LS.BackColor = System.Drawing.Color.Transparent
        Me.lblP6LS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP6LS.Location = New System.Drawing.Point(810, 631)
        Me.lblP6LS.Name = "lblP6LS"
        Me.lblP6LS.Size = New System.Drawing.Size(108, 16)
        Me.lblP6LS.TabIndex = 846
        Me.lblP6LS.Text = "P6LS"
        Me.ToolTip1.SetToolTip(Me.lblP6LS, "P6LS = a61 * x + a62 * y + a63 * z + a64 * u + a65 * v + a66 * w")
        '
        'lblCR
        '
        Me.lblCR.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCR.AutoSize = True
        Me.lblCR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblCR.Location = New System.Drawing.Point(954, 7)
        Me.lblCR.Name = "lblCR"
        Me.lblCR.Size = New System.Drawing.Size(110, 16)
        Me.lblCR.TabIndex = 783
        Me.lblCR.Text = "© SELVIRIO 2017"
        Me.lblCR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA66
        '
        Me.txtA66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA66.Location = New System.Drawing.Point(606, 159)
        Me.txtA66.Name = "txtA66"
        Me.txtA66.Size = New System.Drawing.Size(88, 20)
        Me.txtA66.TabIndex = 845
        Me.txtA66.Text = "a66"
        Me.ToolTip1.SetToolTip(Me.txtA66, "a65")
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(574, 163)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(28, 13)
        Me.Label44.TabIndex = 844
        Me.Label44.Text = "v  + "
        '
        'txtW
        '
        Me.txtW.BackColor = System.Drawing.Color.White
        Me.txtW.Location = New System.Drawing.Point(926, 159)
        Me.txtW.Name = "txtW"
        Me.txtW.Size = New System.Drawing.Size(132, 20)
        Me.txtW.TabIndex = 843
        Me.ToolTip1.SetToolTip(Me.txtW, "b5")
        '
        'lblWL
        '
        Me.lblWL.AutoSize = True
        Me.lblWL.Location = New System.Drawing.Point(886, 163)
        Me.lblWL.Name = "lblWL"
        Me.lblWL.Size = New System.Drawing.Size(30, 13)
        Me.lblWL.TabIndex = 842
        Me.lblWL.Text = "W = "
        '
        'txtB6
        '
        Me.txtB6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB6.Location = New System.Drawing.Point(734, 159)
        Me.txtB6.Name = "txtB6"
        Me.txtB6.Size = New System.Drawing.Size(88, 20)
        Me.txtB6.TabIndex = 841
        Me.txtB6.Text = "b6"
        Me.ToolTip1.SetToolTip(Me.txtB6, "b6")
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(694, 163)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(36, 13)
        Me.Label49.TabIndex = 840
        Me.Label49.Text = "w    = "
        '
        'txtA65
        '
        Me.txtA65.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA65.Location = New System.Drawing.Point(486, 159)
        Me.txtA65.Name = "txtA65"
        Me.txtA65.Size = New System.Drawing.Size(88, 20)
        Me.txtA65.TabIndex = 839
        Me.txtA65.Text = "a65"
        Me.ToolTip1.SetToolTip(Me.txtA65, "a65")
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(454, 163)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(31, 13)
        Me.Label51.TabIndex = 838
        Me.Label51.Text = "u   + "
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(462, 459)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(26, 14)
        Me.Label43.TabIndex = 837
        Me.Label43.Text = "w ="
        '
        'lblW
        '
        Me.lblW.BackColor = System.Drawing.Color.Transparent
        Me.lblW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblW.Location = New System.Drawing.Point(486, 459)
        Me.lblW.Name = "lblW"
        Me.lblW.Size = New System.Drawing.Size(96, 16)
        Me.lblW.TabIndex = 836
        Me.lblW.Text = "w"
        Me.ToolTip1.SetToolTip(Me.lblW, " = w")
        '
        'lblAsssss66G
        '
        Me.lblAsssss66G.BackColor = System.Drawing.Color.Transparent
        Me.lblAsssss66G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsssss66G.Location = New System.Drawing.Point(910, 495)
        Me.lblAsssss66G.Name = "lblAsssss66G"
        Me.lblAsssss66G.Size = New System.Drawing.Size(56, 16)
        Me.lblAsssss66G.TabIndex = 835
        Me.lblAsssss66G.Text = "asssss66"
        Me.ToolTip1.SetToolTip(Me.lblAsssss66G, "= asssss66")
        '
        'lblBsssss6G
        '
        Me.lblBsssss6G.BackColor = System.Drawing.Color.Transparent
        Me.lblBsssss6G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBsssss6G.Location = New System.Drawing.Point(998, 495)
        Me.lblBsssss6G.Name = "lblBsssss6G"
        Me.lblBsssss6G.Size = New System.Drawing.Size(52, 16)
        Me.lblBsssss6G.TabIndex = 834
        Me.lblBsssss6G.Text = "bsssss6"
        Me.ToolTip1.SetToolTip(Me.lblBsssss6G, "= bsssss6")
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(966, 495)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(33, 14)
        Me.Label58.TabIndex = 833
        Me.Label58.Text = ")w = "
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(878, 475)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(33, 14)
        Me.Label54.TabIndex = 832
        Me.Label54.Text = ")v + ("
        '
        'lblAssss56G
        '
        Me.lblAssss56G.BackColor = System.Drawing.Color.Transparent
        Me.lblAssss56G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssss56G.Location = New System.Drawing.Point(914, 475)
        Me.lblAssss56G.Name = "lblAssss56G"
        Me.lblAssss56G.Size = New System.Drawing.Size(52, 16)
        Me.lblAssss56G.TabIndex = 831
        Me.lblAssss56G.Text = "assss56"
        Me.ToolTip1.SetToolTip(Me.lblAssss56G, "= assss56")
        '
        'lblAsss46G
        '
        Me.lblAsss46G.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss46G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss46G.Location = New System.Drawing.Point(914, 455)
        Me.lblAsss46G.Name = "lblAsss46G"
        Me.lblAsss46G.Size = New System.Drawing.Size(48, 16)
        Me.lblAsss46G.TabIndex = 830
        Me.lblAsss46G.Text = "asss46"
        Me.ToolTip1.SetToolTip(Me.lblAsss46G, "= asss46")
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(878, 455)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(33, 14)
        Me.Label46.TabIndex = 829
        Me.Label46.Text = ")v + ("
        '
        'lblAss36G
        '
        Me.lblAss36G.BackColor = System.Drawing.Color.Transparent
        Me.lblAss36G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss36G.Location = New System.Drawing.Point(914, 435)
        Me.lblAss36G.Name = "lblAss36G"
        Me.lblAss36G.Size = New System.Drawing.Size(48, 16)
        Me.lblAss36G.TabIndex = 828
        Me.lblAss36G.Text = "ass36"
        Me.ToolTip1.SetToolTip(Me.lblAss36G, "= ass36")
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(878, 435)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 14)
        Me.Label48.TabIndex = 827
        Me.Label48.Text = ")v + ("
        '
        'lblAs26G
        '
        Me.lblAs26G.BackColor = System.Drawing.Color.Transparent
        Me.lblAs26G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs26G.Location = New System.Drawing.Point(914, 415)
        Me.lblAs26G.Name = "lblAs26G"
        Me.lblAs26G.Size = New System.Drawing.Size(48, 16)
        Me.lblAs26G.TabIndex = 826
        Me.lblAs26G.Text = "as26"
        Me.ToolTip1.SetToolTip(Me.lblAs26G, "= as26")
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(878, 415)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(33, 14)
        Me.Label50.TabIndex = 825
        Me.Label50.Text = ")v + ("
        '
        'lblA16G
        '
        Me.lblA16G.BackColor = System.Drawing.Color.Transparent
        Me.lblA16G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA16G.Location = New System.Drawing.Point(914, 395)
        Me.lblA16G.Name = "lblA16G"
        Me.lblA16G.Size = New System.Drawing.Size(48, 16)
        Me.lblA16G.TabIndex = 824
        Me.lblA16G.Text = "a16"
        Me.ToolTip1.SetToolTip(Me.lblA16G, "= a15")
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(878, 395)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 14)
        Me.Label52.TabIndex = 823
        Me.Label52.Text = ")v + ("
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(902, 495)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(11, 14)
        Me.Label53.TabIndex = 822
        Me.Label53.Text = "("
        '
        'txtA56
        '
        Me.txtA56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA56.Location = New System.Drawing.Point(606, 135)
        Me.txtA56.Name = "txtA56"
        Me.txtA56.Size = New System.Drawing.Size(88, 20)
        Me.txtA56.TabIndex = 821
        Me.txtA56.Text = "a56"
        Me.ToolTip1.SetToolTip(Me.txtA56, "a56")
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(574, 139)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 13)
        Me.Label36.TabIndex = 820
        Me.Label36.Text = "v  + "
        '
        'txtA46
        '
        Me.txtA46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA46.Location = New System.Drawing.Point(606, 111)
        Me.txtA46.Name = "txtA46"
        Me.txtA46.Size = New System.Drawing.Size(88, 20)
        Me.txtA46.TabIndex = 819
        Me.txtA46.Text = "a46"
        Me.ToolTip1.SetToolTip(Me.txtA46, "a46")
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(574, 115)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(28, 13)
        Me.Label37.TabIndex = 818
        Me.Label37.Text = "v  + "
        '
        'txtA36
        '
        Me.txtA36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA36.Location = New System.Drawing.Point(606, 87)
        Me.txtA36.Name = "txtA36"
        Me.txtA36.Size = New System.Drawing.Size(88, 20)
        Me.txtA36.TabIndex = 817
        Me.txtA36.Text = "a36"
        Me.ToolTip1.SetToolTip(Me.txtA36, "a36")
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(574, 91)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(28, 13)
        Me.Label38.TabIndex = 816
        Me.Label38.Text = "v  + "
        '
        'txtA26
        '
        Me.txtA26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA26.Location = New System.Drawing.Point(606, 63)
        Me.txtA26.Name = "txtA26"
        Me.txtA26.Size = New System.Drawing.Size(88, 20)
        Me.txtA26.TabIndex = 815
        Me.txtA26.Text = "a26"
        Me.ToolTip1.SetToolTip(Me.txtA26, "a26")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(574, 67)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(28, 13)
        Me.Label39.TabIndex = 814
        Me.Label39.Text = "v  + "
        '
        'txtA16
        '
        Me.txtA16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA16.Location = New System.Drawing.Point(606, 39)
        Me.txtA16.Name = "txtA16"
        Me.txtA16.Size = New System.Drawing.Size(88, 20)
        Me.txtA16.TabIndex = 813
        Me.txtA16.Text = "a16"
        Me.ToolTip1.SetToolTip(Me.txtA16, "a16")
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(574, 43)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(28, 13)
        Me.Label40.TabIndex = 812
        Me.Label40.Text = "v  + "
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(462, 651)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(436, 26)
        Me.Label45.TabIndex = 811
        Me.Label45.Text = "Die Koeffizienten der Hauptdiagonalen (a11; a22; ..., a66) dürfen nicht 0 sein. Es" & _
    " sei denn, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alle Koeffizienten einer Zeile sind 0. Gegebenfalls sind Gleichungen" & _
    " zu vertauschen."
        '
        'lblPm5
        '
        Me.lblPm5.AutoSize = True
        Me.lblPm5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPm5.Location = New System.Drawing.Point(922, 615)
        Me.lblPm5.Name = "lblPm5"
        Me.lblPm5.Size = New System.Drawing.Size(13, 14)
        Me.lblPm5.TabIndex = 810
        Me.lblPm5.Text = "="
        '
        'lblP5RS
        '
        Me.lblP5RS.BackColor = System.Drawing.Color.Transparent
        Me.lblP5RS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP5RS.Location = New System.Drawing.Point(942, 615)
        Me.lblP5RS.Name = "lblP5RS"
        Me.lblP5RS.Size = New System.Drawing.Size(108, 16)
        Me.lblP5RS.TabIndex = 809
        Me.lblP5RS.Text = "P5RS"
        Me.ToolTip1.SetToolTip(Me.lblP5RS, "P5RS = b5")
        '
        'lblP5LS
        '
        Me.lblP5LS.BackColor = System.Drawing.Color.Transparent
        Me.lblP5LS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP5LS.Location = New System.Drawing.Point(810, 615)
        Me.lblP5LS.Name = "lblP5LS"
        Me.lblP5LS.Size = New System.Drawing.Size(108, 16)
        Me.lblP5LS.TabIndex = 808
        Me.lblP5LS.Text = "P5LS"
        Me.ToolTip1.SetToolTip(Me.lblP5LS, "P5LS = a51 * x + a52 * y + a53 * z + a54 * u + a55 * v + a56 * w")
        '
        'lblPm4
        '
        Me.lblPm4.AutoSize = True
        Me.lblPm4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPm4.Location = New System.Drawing.Point(922, 599)
        Me.lblPm4.Name = "lblPm4"
        Me.lblPm4.Size = New System.Drawing.Size(13, 14)
        Me.lblPm4.TabIndex = 807
        Me.lblPm4.Text = "="
        '
        'lblP4RS
        '
        Me.lblP4RS.BackColor = System.Drawing.Color.Transparent
        Me.lblP4RS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP4RS.Location = New System.Drawing.Point(942, 599)
        Me.lblP4RS.Name = "lblP4RS"
        Me.lblP4RS.Size = New System.Drawing.Size(108, 16)
        Me.lblP4RS.TabIndex = 806
        Me.lblP4RS.Text = "P4RS"
        Me.ToolTip1.SetToolTip(Me.lblP4RS, "P4RS = b4")
        '
        'lblP4LS
        '
        Me.lblP4LS.BackColor = System.Drawing.Color.Transparent
        Me.lblP4LS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP4LS.Location = New System.Drawing.Point(810, 599)
        Me.lblP4LS.Name = "lblP4LS"
        Me.lblP4LS.Size = New System.Drawing.Size(108, 16)
        Me.lblP4LS.TabIndex = 805
        Me.lblP4LS.Text = "P4LS"
        Me.ToolTip1.SetToolTip(Me.lblP4LS, "P4LS = a41 * x + a42 * y + a43 * z + a44 * u + a45 * v + a46 * w")
        '
        'lblPm3
        '
        Me.lblPm3.AutoSize = True
        Me.lblPm3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPm3.Location = New System.Drawing.Point(630, 631)
        Me.lblPm3.Name = "lblPm3"
        Me.lblPm3.Size = New System.Drawing.Size(13, 14)
        Me.lblPm3.TabIndex = 804
        Me.lblPm3.Text = "="
        '
        'lblP3RS
        '
        Me.lblP3RS.BackColor = System.Drawing.Color.Transparent
        Me.lblP3RS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP3RS.Location = New System.Drawing.Point(650, 631)
        Me.lblP3RS.Name = "lblP3RS"
        Me.lblP3RS.Size = New System.Drawing.Size(108, 16)
        Me.lblP3RS.TabIndex = 803
        Me.lblP3RS.Text = "P3RS"
        Me.ToolTip1.SetToolTip(Me.lblP3RS, "P3RS = b3")
        '
        'lblP3LS
        '
        Me.lblP3LS.BackColor = System.Drawing.Color.Transparent
        Me.lblP3LS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP3LS.Location = New System.Drawing.Point(518, 631)
        Me.lblP3LS.Name = "lblP3LS"
        Me.lblP3LS.Size = New System.Drawing.Size(108, 16)
        Me.lblP3LS.TabIndex = 802
        Me.lblP3LS.Text = "P3LS"
        Me.ToolTip1.SetToolTip(Me.lblP3LS, "P3LS = a31 * x + a32 * y + a33 * z + a34 * u + a35 * v + a36 * w")
        '
        'lblPm2
        '
        Me.lblPm2.AutoSize = True
        Me.lblPm2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPm2.Location = New System.Drawing.Point(630, 615)
        Me.lblPm2.Name = "lblPm2"
        Me.lblPm2.Size = New System.Drawing.Size(13, 14)
        Me.lblPm2.TabIndex = 801
        Me.lblPm2.Text = "="
        '
        'lblP2RS
        '
        Me.lblP2RS.BackColor = System.Drawing.Color.Transparent
        Me.lblP2RS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP2RS.Location = New System.Drawing.Point(650, 615)
        Me.lblP2RS.Name = "lblP2RS"
        Me.lblP2RS.Size = New System.Drawing.Size(108, 16)
        Me.lblP2RS.TabIndex = 800
        Me.lblP2RS.Text = "P2RS"
        Me.ToolTip1.SetToolTip(Me.lblP2RS, "P2RS = b2")
        '
        'lblP2LS
        '
        Me.lblP2LS.BackColor = System.Drawing.Color.Transparent
        Me.lblP2LS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP2LS.Location = New System.Drawing.Point(518, 615)
        Me.lblP2LS.Name = "lblP2LS"
        Me.lblP2LS.Size = New System.Drawing.Size(108, 16)
        Me.lblP2LS.TabIndex = 799
        Me.lblP2LS.Text = "P2LS"
        Me.ToolTip1.SetToolTip(Me.lblP2LS, "P2LS = a21 * x + a22 * y + a23 * z + a24 * u + a25 * v + a26 * w")
        '
        'lblPm1
        '
        Me.lblPm1.AutoSize = True
        Me.lblPm1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPm1.Location = New System.Drawing.Point(630, 599)
        Me.lblPm1.Name = "lblPm1"
        Me.lblPm1.Size = New System.Drawing.Size(13, 14)
        Me.lblPm1.TabIndex = 798
        Me.lblPm1.Text = "="
        '
        'lblP1RS
        '
        Me.lblP1RS.BackColor = System.Drawing.Color.Transparent
        Me.lblP1RS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP1RS.Location = New System.Drawing.Point(650, 599)
        Me.lblP1RS.Name = "lblP1RS"
        Me.lblP1RS.Size = New System.Drawing.Size(108, 16)
        Me.lblP1RS.TabIndex = 797
        Me.lblP1RS.Text = "P1RS"
        Me.ToolTip1.SetToolTip(Me.lblP1RS, "P1RS = b1")
        '
        'lblP1LS
        '
        Me.lblP1LS.BackColor = System.Drawing.Color.Transparent
        Me.lblP1LS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP1LS.Location = New System.Drawing.Point(518, 599)
        Me.lblP1LS.Name = "lblP1LS"
        Me.lblP1LS.Size = New System.Drawing.Size(108, 16)
        Me.lblP1LS.TabIndex = 796
        Me.lblP1LS.Text = "P1LS"
        Me.ToolTip1.SetToolTip(Me.lblP1LS, "P1LS = a11 * x + a12 * y + a13 * z + a14 * u + a15 * v + a16 * w")
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(462, 595)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(38, 13)
        Me.Label42.TabIndex = 795
        Me.Label42.Text = "Probe:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(826, 43)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 13)
        Me.Label41.TabIndex = 794
        Me.Label41.Text = "Lösung:"
        '
        'txtV
        '
        Me.txtV.BackColor = System.Drawing.Color.White
        Me.txtV.Location = New System.Drawing.Point(926, 135)
        Me.txtV.Name = "txtV"
        Me.txtV.Size = New System.Drawing.Size(132, 20)
        Me.txtV.TabIndex = 793
        Me.ToolTip1.SetToolTip(Me.txtV, "b5")
        '
        'lblVL
        '
        Me.lblVL.AutoSize = True
        Me.lblVL.Location = New System.Drawing.Point(886, 139)
        Me.lblVL.Name = "lblVL"
        Me.lblVL.Size = New System.Drawing.Size(26, 13)
        Me.lblVL.TabIndex = 792
        Me.lblVL.Text = "V = "
        '
        'txtU
        '
        Me.txtU.BackColor = System.Drawing.Color.White
        Me.txtU.Location = New System.Drawing.Point(926, 111)
        Me.txtU.Name = "txtU"
        Me.txtU.Size = New System.Drawing.Size(132, 20)
        Me.txtU.TabIndex = 791
        Me.ToolTip1.SetToolTip(Me.txtU, "b4")
        '
        'lblUL
        '
        Me.lblUL.AutoSize = True
        Me.lblUL.Location = New System.Drawing.Point(886, 115)
        Me.lblUL.Name = "lblUL"
        Me.lblUL.Size = New System.Drawing.Size(27, 13)
        Me.lblUL.TabIndex = 790
        Me.lblUL.Text = "U = "
        '
        'txtZ
        '
        Me.txtZ.BackColor = System.Drawing.Color.White
        Me.txtZ.Location = New System.Drawing.Point(926, 87)
        Me.txtZ.Name = "txtZ"
        Me.txtZ.Size = New System.Drawing.Size(132, 20)
        Me.txtZ.TabIndex = 789
        Me.ToolTip1.SetToolTip(Me.txtZ, "b3")
        '
        'lblZL
        '
        Me.lblZL.AutoSize = True
        Me.lblZL.Location = New System.Drawing.Point(886, 91)
        Me.lblZL.Name = "lblZL"
    End Sub

End Class
