Partial Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'lblZL
        '
        Me.lblZL.Size = New System.Drawing.Size(26, 13)
        Me.lblZL.TabIndex = 788
        Me.lblZL.Text = "Z = "
        '
        'txtY
        '
        Me.txtY.BackColor = System.Drawing.Color.White
        Me.txtY.Location = New System.Drawing.Point(926, 63)
        Me.txtY.Name = "txtY"
        Me.txtY.Size = New System.Drawing.Size(132, 20)
        Me.txtY.TabIndex = 787
        Me.ToolTip1.SetToolTip(Me.txtY, "b2")
        '
        'lblYL
        '
        Me.lblYL.AutoSize = True
        Me.lblYL.Location = New System.Drawing.Point(886, 67)
        Me.lblYL.Name = "lblYL"
        Me.lblYL.Size = New System.Drawing.Size(26, 13)
        Me.lblYL.TabIndex = 786
        Me.lblYL.Text = "Y = "
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.White
        Me.txtX.Location = New System.Drawing.Point(926, 39)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(132, 20)
        Me.txtX.TabIndex = 785
        Me.ToolTip1.SetToolTip(Me.txtX, "b1")
        '
        'lblXL
        '
        Me.lblXL.AutoSize = True
        Me.lblXL.Location = New System.Drawing.Point(886, 43)
        Me.lblXL.Name = "lblXL"
        Me.lblXL.Size = New System.Drawing.Size(26, 13)
        Me.lblXL.TabIndex = 784
        Me.lblXL.Text = "X = "
        '
        'lblMSGBox
        '
        Me.lblMSGBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMSGBox.Location = New System.Drawing.Point(462, 523)
        Me.lblMSGBox.Name = "lblMSGBox"
        Me.lblMSGBox.Size = New System.Drawing.Size(588, 72)
        Me.lblMSGBox.TabIndex = 782
        '
        'btStart
        '
        Me.btStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btStart.Location = New System.Drawing.Point(966, 283)
        Me.btStart.Name = "btStart"
        Me.btStart.Size = New System.Drawing.Size(96, 32)
        Me.btStart.TabIndex = 781
        Me.btStart.Text = "Start"
        Me.ToolTip1.SetToolTip(Me.btStart, "Startet die Berechnung")
        Me.btStart.UseVisualStyleBackColor = False
        '
        'btClear
        '
        Me.btClear.BackColor = System.Drawing.Color.Red
        Me.btClear.Location = New System.Drawing.Point(966, 215)
        Me.btClear.Name = "btClear"
        Me.btClear.Size = New System.Drawing.Size(96, 32)
        Me.btClear.TabIndex = 780
        Me.btClear.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btClear, "Löscht alle Eingabefelder, alle Resultate und setzt alle Felder zurück.")
        Me.btClear.UseVisualStyleBackColor = False
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(718, 499)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(22, 14)
        Me.Label260.TabIndex = 779
        Me.Label260.Text = "x ="
        '
        'lblX
        '
        Me.lblX.BackColor = System.Drawing.Color.Transparent
        Me.lblX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.Location = New System.Drawing.Point(742, 499)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(96, 16)
        Me.lblX.TabIndex = 778
        Me.lblX.Text = "x"
        Me.ToolTip1.SetToolTip(Me.lblX, "= x")
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(590, 499)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(22, 14)
        Me.Label297.TabIndex = 777
        Me.Label297.Text = "y ="
        '
        'lblY
        '
        Me.lblY.BackColor = System.Drawing.Color.Transparent
        Me.lblY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY.Location = New System.Drawing.Point(614, 499)
        Me.lblY.Name = "lblY"
        Me.lblY.Size = New System.Drawing.Size(96, 16)
        Me.lblY.TabIndex = 776
        Me.lblY.Text = "y"
        Me.ToolTip1.SetToolTip(Me.lblY, "= y")
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(462, 499)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(22, 14)
        Me.Label295.TabIndex = 775
        Me.Label295.Text = "z ="
        '
        'lblZ
        '
        Me.lblZ.BackColor = System.Drawing.Color.Transparent
        Me.lblZ.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZ.Location = New System.Drawing.Point(486, 499)
        Me.lblZ.Name = "lblZ"
        Me.lblZ.Size = New System.Drawing.Size(96, 16)
        Me.lblZ.TabIndex = 774
        Me.lblZ.Text = "z"
        Me.ToolTip1.SetToolTip(Me.lblZ, "= z")
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(590, 479)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(22, 14)
        Me.Label293.TabIndex = 773
        Me.Label293.Text = "u ="
        '
        'lblU
        '
        Me.lblU.BackColor = System.Drawing.Color.Transparent
        Me.lblU.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU.Location = New System.Drawing.Point(614, 479)
        Me.lblU.Name = "lblU"
        Me.lblU.Size = New System.Drawing.Size(96, 16)
        Me.lblU.TabIndex = 772
        Me.lblU.Text = "u"
        Me.ToolTip1.SetToolTip(Me.lblU, "= u")
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(462, 439)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(101, 13)
        Me.Label292.TabIndex = 771
        Me.Label292.Text = "ergibt nacheinander"
        '
        'lblBssss5G
        '
        Me.lblBssss5G.BackColor = System.Drawing.Color.Transparent
        Me.lblBssss5G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBssss5G.Location = New System.Drawing.Point(998, 475)
        Me.lblBssss5G.Name = "lblBssss5G"
        Me.lblBssss5G.Size = New System.Drawing.Size(48, 16)
        Me.lblBssss5G.TabIndex = 770
        Me.lblBssss5G.Text = "bssss5"
        Me.ToolTip1.SetToolTip(Me.lblBssss5G, "= bssss5")
        '
        'lblAssss55G
        '
        Me.lblAssss55G.BackColor = System.Drawing.Color.Transparent
        Me.lblAssss55G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssss55G.Location = New System.Drawing.Point(826, 475)
        Me.lblAssss55G.Name = "lblAssss55G"
        Me.lblAssss55G.Size = New System.Drawing.Size(52, 16)
        Me.lblAssss55G.TabIndex = 769
        Me.lblAssss55G.Text = "assss55"
        Me.ToolTip1.SetToolTip(Me.lblAssss55G, "= assss55")
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(966, 475)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(33, 14)
        Me.Label273.TabIndex = 768
        Me.Label273.Text = ")w = "
        '
        'lblBsss4G
        '
        Me.lblBsss4G.BackColor = System.Drawing.Color.Transparent
        Me.lblBsss4G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBsss4G.Location = New System.Drawing.Point(998, 455)
        Me.lblBsss4G.Name = "lblBsss4G"
        Me.lblBsss4G.Size = New System.Drawing.Size(48, 16)
        Me.lblBsss4G.TabIndex = 767
        Me.lblBsss4G.Text = "bsss4"
        Me.ToolTip1.SetToolTip(Me.lblBsss4G, "= bsss4")
        '
        'lblAsss45G
        '
        Me.lblAsss45G.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss45G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss45G.Location = New System.Drawing.Point(826, 455)
        Me.lblAsss45G.Name = "lblAsss45G"
        Me.lblAsss45G.Size = New System.Drawing.Size(48, 16)
        Me.lblAsss45G.TabIndex = 766
        Me.lblAsss45G.Text = "asss45"
        Me.ToolTip1.SetToolTip(Me.lblAsss45G, "= asss45")
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(790, 455)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(33, 14)
        Me.Label283.TabIndex = 765
        Me.Label283.Text = ")u + ("
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(966, 455)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(33, 14)
        Me.Label285.TabIndex = 764
        Me.Label285.Text = ")w = "
        '
        'lblAsss44G
        '
        Me.lblAsss44G.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss44G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss44G.Location = New System.Drawing.Point(738, 455)
        Me.lblAsss44G.Name = "lblAsss44G"
        Me.lblAsss44G.Size = New System.Drawing.Size(48, 16)
        Me.lblAsss44G.TabIndex = 763
        Me.lblAsss44G.Text = "asss44"
        Me.ToolTip1.SetToolTip(Me.lblAsss44G, "= asss44")
        '
        'lblBss3G
        '
        Me.lblBss3G.BackColor = System.Drawing.Color.Transparent
        Me.lblBss3G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBss3G.Location = New System.Drawing.Point(998, 435)
        Me.lblBss3G.Name = "lblBss3G"
        Me.lblBss3G.Size = New System.Drawing.Size(48, 16)
        Me.lblBss3G.TabIndex = 762
        Me.lblBss3G.Text = "bss3"
        Me.ToolTip1.SetToolTip(Me.lblBss3G, "<= bss3")
        '
        'lblAss35G
        '
        Me.lblAss35G.BackColor = System.Drawing.Color.Transparent
        Me.lblAss35G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss35G.Location = New System.Drawing.Point(826, 435)
        Me.lblAss35G.Name = "lblAss35G"
        Me.lblAss35G.Size = New System.Drawing.Size(48, 16)
        Me.lblAss35G.TabIndex = 761
        Me.lblAss35G.Text = "ass35"
        Me.ToolTip1.SetToolTip(Me.lblAss35G, "= ass35")
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(702, 435)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(33, 14)
        Me.Label258.TabIndex = 760
        Me.Label258.Text = ")z + ("
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(790, 435)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(33, 14)
        Me.Label259.TabIndex = 759
        Me.Label259.Text = ")u + ("
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(966, 435)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(33, 14)
        Me.Label261.TabIndex = 758
        Me.Label261.Text = ")w = "
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(726, 455)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(11, 14)
        Me.Label263.TabIndex = 757
        Me.Label263.Text = "("
        '
        'lblAss33G
        '
        Me.lblAss33G.BackColor = System.Drawing.Color.Transparent
        Me.lblAss33G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss33G.Location = New System.Drawing.Point(650, 435)
        Me.lblAss33G.Name = "lblAss33G"
        Me.lblAss33G.Size = New System.Drawing.Size(48, 16)
        Me.lblAss33G.TabIndex = 756
        Me.lblAss33G.Text = "ass33"
        Me.ToolTip1.SetToolTip(Me.lblAss33G, "= ass33")
        '
        'lblAss34G
        '
        Me.lblAss34G.BackColor = System.Drawing.Color.Transparent
        Me.lblAss34G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss34G.Location = New System.Drawing.Point(738, 435)
        Me.lblAss34G.Name = "lblAss34G"
        Me.lblAss34G.Size = New System.Drawing.Size(48, 16)
        Me.lblAss34G.TabIndex = 755
        Me.lblAss34G.Text = "ass34"
        Me.ToolTip1.SetToolTip(Me.lblAss34G, "= ass34")
        '
        'lblBs2G
        '
        Me.lblBs2G.BackColor = System.Drawing.Color.Transparent
        Me.lblBs2G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBs2G.Location = New System.Drawing.Point(998, 415)
        Me.lblBs2G.Name = "lblBs2G"
        Me.lblBs2G.Size = New System.Drawing.Size(48, 16)
        Me.lblBs2G.TabIndex = 754
        Me.lblBs2G.Text = "bs2"
        Me.ToolTip1.SetToolTip(Me.lblBs2G, "= bs2")
        '
        'lblAs25G
        '
        Me.lblAs25G.BackColor = System.Drawing.Color.Transparent
        Me.lblAs25G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs25G.Location = New System.Drawing.Point(826, 415)
        Me.lblAs25G.Name = "lblAs25G"
        Me.lblAs25G.Size = New System.Drawing.Size(48, 16)
        Me.lblAs25G.TabIndex = 753
        Me.lblAs25G.Text = "as25"
        Me.ToolTip1.SetToolTip(Me.lblAs25G, "= as25")
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(702, 415)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(33, 14)
        Me.Label246.TabIndex = 752
        Me.Label246.Text = ")z + ("
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(790, 415)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(33, 14)
        Me.Label247.TabIndex = 751
        Me.Label247.Text = ")u + ("
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(462, 479)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(22, 14)
        Me.Label248.TabIndex = 750
        Me.Label248.Text = "v ="
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(966, 415)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(33, 14)
        Me.Label249.TabIndex = 749
        Me.Label249.Text = ")w = "
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(614, 415)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(33, 14)
        Me.Label250.TabIndex = 748
        Me.Label250.Text = ")y + ("
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(638, 435)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(11, 14)
        Me.Label251.TabIndex = 747
        Me.Label251.Text = "("
        '
        'lblAs23G
        '
        Me.lblAs23G.BackColor = System.Drawing.Color.Transparent
        Me.lblAs23G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs23G.Location = New System.Drawing.Point(650, 415)
        Me.lblAs23G.Name = "lblAs23G"
        Me.lblAs23G.Size = New System.Drawing.Size(48, 16)
        Me.lblAs23G.TabIndex = 746
        Me.lblAs23G.Text = "as23"
        Me.ToolTip1.SetToolTip(Me.lblAs23G, "= as23")
        '
        'lblAs24G
        '
        Me.lblAs24G.BackColor = System.Drawing.Color.Transparent
        Me.lblAs24G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs24G.Location = New System.Drawing.Point(738, 415)
        Me.lblAs24G.Name = "lblAs24G"
        Me.lblAs24G.Size = New System.Drawing.Size(48, 16)
        Me.lblAs24G.TabIndex = 745
        Me.lblAs24G.Text = "as24"
        Me.ToolTip1.SetToolTip(Me.lblAs24G, "= as24")
        '
        'lblAs22G
        '
        Me.lblAs22G.BackColor = System.Drawing.Color.Transparent
        Me.lblAs22G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs22G.Location = New System.Drawing.Point(562, 415)
        Me.lblAs22G.Name = "lblAs22G"
        Me.lblAs22G.Size = New System.Drawing.Size(48, 16)
        Me.lblAs22G.TabIndex = 744
        Me.lblAs22G.Text = "as22"
        Me.ToolTip1.SetToolTip(Me.lblAs22G, "= as22")
        '
        'lblV
        '
        Me.lblV.BackColor = System.Drawing.Color.Transparent
        Me.lblV.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV.Location = New System.Drawing.Point(486, 479)
        Me.lblV.Name = "lblV"
        Me.lblV.Size = New System.Drawing.Size(96, 16)
        Me.lblV.TabIndex = 743
        Me.lblV.Text = "v"
        Me.ToolTip1.SetToolTip(Me.lblV, " = v")
        '
        'lblB1G
        '
        Me.lblB1G.BackColor = System.Drawing.Color.Transparent
        Me.lblB1G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB1G.Location = New System.Drawing.Point(998, 395)
        Me.lblB1G.Name = "lblB1G"
        Me.lblB1G.Size = New System.Drawing.Size(48, 16)
        Me.lblB1G.TabIndex = 742
        Me.lblB1G.Text = "b1"
        Me.ToolTip1.SetToolTip(Me.lblB1G, "= b1")
        '
        'lblA15G
        '
        Me.lblA15G.BackColor = System.Drawing.Color.Transparent
        Me.lblA15G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA15G.Location = New System.Drawing.Point(826, 395)
        Me.lblA15G.Name = "lblA15G"
        Me.lblA15G.Size = New System.Drawing.Size(48, 16)
        Me.lblA15G.TabIndex = 741
        Me.lblA15G.Text = "a15"
        Me.ToolTip1.SetToolTip(Me.lblA15G, "= a15")
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(702, 395)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(33, 14)
        Me.Label242.TabIndex = 740
        Me.Label242.Text = ")z + ("
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(790, 395)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(33, 14)
        Me.Label241.TabIndex = 739
        Me.Label241.Text = ")u + ("
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(526, 395)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(33, 14)
        Me.Label229.TabIndex = 738
        Me.Label229.Text = ")x + ("
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(966, 395)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(33, 14)
        Me.Label230.TabIndex = 737
        Me.Label230.Text = ")w = "
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(614, 395)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(33, 14)
        Me.Label231.TabIndex = 736
        Me.Label231.Text = ")y + ("
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(814, 475)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(11, 14)
        Me.Label217.TabIndex = 735
        Me.Label217.Text = "("
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(462, 395)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(11, 14)
        Me.Label216.TabIndex = 734
        Me.Label216.Text = "("
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(462, 375)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(115, 13)
        Me.Label215.TabIndex = 733
        Me.Label215.Text = "Das gestaffelte System"
        '
        'lblBssss5
        '
        Me.lblBssss5.BackColor = System.Drawing.Color.Transparent
        Me.lblBssss5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBssss5.Location = New System.Drawing.Point(850, 303)
        Me.lblBssss5.Name = "lblBssss5"
        Me.lblBssss5.Size = New System.Drawing.Size(52, 16)
        Me.lblBssss5.TabIndex = 732
        Me.lblBssss5.Text = "bssss5"
        Me.ToolTip1.SetToolTip(Me.lblBssss5, "bssss5 = bsss5 + bsssc5")
        '
        'lblAssss55
        '
        Me.lblAssss55.BackColor = System.Drawing.Color.Transparent
        Me.lblAssss55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssss55.Location = New System.Drawing.Point(730, 303)
        Me.lblAssss55.Name = "lblAssss55"
        Me.lblAssss55.Size = New System.Drawing.Size(56, 16)
        Me.lblAssss55.TabIndex = 731
        Me.lblAssss55.Text = "assss55"
        Me.ToolTip1.SetToolTip(Me.lblAssss55, "assss55 = asss55 + asssc55")
        '
        'lblAssss54
        '
        Me.lblAssss54.BackColor = System.Drawing.Color.Transparent
        Me.lblAssss54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssss54.Location = New System.Drawing.Point(674, 303)
        Me.lblAssss54.Name = "lblAssss54"
        Me.lblAssss54.Size = New System.Drawing.Size(52, 16)
        Me.lblAssss54.TabIndex = 730
        Me.lblAssss54.Text = "assss54"
        Me.ToolTip1.SetToolTip(Me.lblAssss54, "assss54 = asss54 + asssc54 = 0")
        '
        'lblBsssC5
        '
        Me.lblBsssC5.BackColor = System.Drawing.Color.Transparent
        Me.lblBsssC5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBsssC5.Location = New System.Drawing.Point(850, 251)
        Me.lblBsssC5.Name = "lblBsssC5"
        Me.lblBsssC5.Size = New System.Drawing.Size(52, 16)
        Me.lblBsssC5.TabIndex = 729
        Me.lblBsssC5.Text = "bsssc5"
        Me.ToolTip1.SetToolTip(Me.lblBsssC5, "bsssc5 = cs54 * bsss4")
        '
        'lblCs54
        '
        Me.lblCs54.BackColor = System.Drawing.Color.Transparent
        Me.lblCs54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs54.Location = New System.Drawing.Point(462, 251)
        Me.lblCs54.Name = "lblCs54"
        Me.lblCs54.Size = New System.Drawing.Size(48, 16)
        Me.lblCs54.TabIndex = 728
        Me.lblCs54.Text = "cs54"
        Me.ToolTip1.SetToolTip(Me.lblCs54, "lblCs54 = asss54 / asss44")
        '
        'lblAsssC55
        '
        Me.lblAsssC55.BackColor = System.Drawing.Color.Transparent
        Me.lblAsssC55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsssC55.Location = New System.Drawing.Point(730, 251)
        Me.lblAsssC55.Name = "lblAsssC55"
        Me.lblAsssC55.Size = New System.Drawing.Size(56, 16)
        Me.lblAsssC55.TabIndex = 727
        Me.lblAsssC55.Text = "asssc55"
        Me.ToolTip1.SetToolTip(Me.lblAsssC55, "asssc55 = cs54 * asss45")
        '
        'lblAsssC54
        '
        Me.lblAsssC54.BackColor = System.Drawing.Color.Transparent
        Me.lblAsssC54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsssC54.Location = New System.Drawing.Point(674, 251)
        Me.lblAsssC54.Name = "lblAsssC54"
        Me.lblAsssC54.Size = New System.Drawing.Size(52, 16)
        Me.lblAsssC54.TabIndex = 726
        Me.lblAsssC54.Text = "asssc54"
        Me.ToolTip1.SetToolTip(Me.lblAsssC54, "asssc54 = cs54 * asss44")
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(462, 303)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(48, 16)
        Me.Label199.TabIndex = 725
        Me.Label199.Text = "E"
        '
        'lblBsss5
        '
        Me.lblBsss5.BackColor = System.Drawing.Color.Transparent
        Me.lblBsss5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBsss5.Location = New System.Drawing.Point(850, 235)
        Me.lblBsss5.Name = "lblBsss5"
        Me.lblBsss5.Size = New System.Drawing.Size(52, 16)
        Me.lblBsss5.TabIndex = 724
        Me.lblBsss5.Text = "bsss5"
        Me.ToolTip1.SetToolTip(Me.lblBsss5, "bsss5 = bss5 + bssc5")
        '
        'lblAsss55
        '
        Me.lblAsss55.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss55.Location = New System.Drawing.Point(730, 235)
        Me.lblAsss55.Name = "lblAsss55"
        Me.lblAsss55.Size = New System.Drawing.Size(56, 16)
        Me.lblAsss55.TabIndex = 723
        Me.lblAsss55.Text = "asss55"
        Me.ToolTip1.SetToolTip(Me.lblAsss55, "asss55 = ass55 + assc55")
        '
        'lblAsss54
        '
        Me.lblAsss54.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss54.Location = New System.Drawing.Point(674, 235)
        Me.lblAsss54.Name = "lblAsss54"
        Me.lblAsss54.Size = New System.Drawing.Size(52, 16)
        Me.lblAsss54.TabIndex = 722
        Me.lblAsss54.Text = "asss54"
        Me.ToolTip1.SetToolTip(Me.lblAsss54, "asss54 = ass54 + assc54")
        '
        'lblAsss53
        '
        Me.lblAsss53.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss53.Location = New System.Drawing.Point(622, 235)
        Me.lblAsss53.Name = "lblAsss53"
        Me.lblAsss53.Size = New System.Drawing.Size(48, 16)
        Me.lblAsss53.TabIndex = 721
        Me.lblAsss53.Text = "asss53"
        Me.ToolTip1.SetToolTip(Me.lblAsss53, "asss53 = ass53 + assc53 = 0")
        '
        'lblA13G
        '
        Me.lblA13G.BackColor = System.Drawing.Color.Transparent
        Me.lblA13G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA13G.Location = New System.Drawing.Point(650, 395)
        Me.lblA13G.Name = "lblA13G"
        Me.lblA13G.Size = New System.Drawing.Size(48, 16)
        Me.lblA13G.TabIndex = 720
        Me.lblA13G.Text = "a13"
        Me.ToolTip1.SetToolTip(Me.lblA13G, "= a13")
        '
        'lblBsss4
        '
        Me.lblBsss4.BackColor = System.Drawing.Color.Transparent
        Me.lblBsss4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBsss4.Location = New System.Drawing.Point(850, 219)
        Me.lblBsss4.Name = "lblBsss4"
        Me.lblBsss4.Size = New System.Drawing.Size(52, 16)
        Me.lblBsss4.TabIndex = 719
        Me.lblBsss4.Text = "bsss4"
        Me.ToolTip1.SetToolTip(Me.lblBsss4, "bsss4 = bss4 + bssc4")
        '
        'lblAsss45
        '
        Me.lblAsss45.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss45.Location = New System.Drawing.Point(730, 219)
        Me.lblAsss45.Name = "lblAsss45"
        Me.lblAsss45.Size = New System.Drawing.Size(56, 16)
        Me.lblAsss45.TabIndex = 718
        Me.lblAsss45.Text = "asss45"
        Me.ToolTip1.SetToolTip(Me.lblAsss45, "asss45 = ass45 + assc45")
        '
        'lblAsss44
        '
        Me.lblAsss44.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss44.Location = New System.Drawing.Point(674, 219)
        Me.lblAsss44.Name = "lblAsss44"
        Me.lblAsss44.Size = New System.Drawing.Size(52, 16)
        Me.lblAsss44.TabIndex = 717
        Me.lblAsss44.Text = "asss44"
        Me.ToolTip1.SetToolTip(Me.lblAsss44, "asss44 = ass44 + assc44")
        '
        'lblAsss43
        '
        Me.lblAsss43.BackColor = System.Drawing.Color.Transparent
        Me.lblAsss43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsss43.Location = New System.Drawing.Point(622, 219)
        Me.lblAsss43.Name = "lblAsss43"
        Me.lblAsss43.Size = New System.Drawing.Size(48, 16)
        Me.lblAsss43.TabIndex = 716
        Me.lblAsss43.Text = "asss43"
        Me.ToolTip1.SetToolTip(Me.lblAsss43, "asss43 = ass43 + assc43 = 0")
        '
        'lblBssC5
        '
        Me.lblBssC5.BackColor = System.Drawing.Color.Transparent
        Me.lblBssC5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBssC5.Location = New System.Drawing.Point(398, 631)
        Me.lblBssC5.Name = "lblBssC5"
        Me.lblBssC5.Size = New System.Drawing.Size(48, 16)
        Me.lblBssC5.TabIndex = 715
        Me.lblBssC5.Text = "bssc5"
        Me.ToolTip1.SetToolTip(Me.lblBssC5, "bssc5 = cs53 * bss3")
        '
        'lblCs53
        '
        Me.lblCs53.BackColor = System.Drawing.Color.Transparent
        Me.lblCs53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs53.Location = New System.Drawing.Point(10, 631)
        Me.lblCs53.Name = "lblCs53"
        Me.lblCs53.Size = New System.Drawing.Size(48, 16)
        Me.lblCs53.TabIndex = 714
        Me.lblCs53.Text = "cs53"
        Me.ToolTip1.SetToolTip(Me.lblCs53, "lblCs53 = - ass53 / ass33")
        '
        'lblAssC55
        '
        Me.lblAssC55.BackColor = System.Drawing.Color.Transparent
        Me.lblAssC55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssC55.Location = New System.Drawing.Point(278, 631)
        Me.lblAssC55.Name = "lblAssC55"
        Me.lblAssC55.Size = New System.Drawing.Size(52, 16)
        Me.lblAssC55.TabIndex = 713
        Me.lblAssC55.Text = "assc55"
        Me.ToolTip1.SetToolTip(Me.lblAssC55, "assc55 = cs53 * ass35")
        '
        'lblAssC54
        '
        Me.lblAssC54.BackColor = System.Drawing.Color.Transparent
        Me.lblAssC54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssC54.Location = New System.Drawing.Point(222, 631)
        Me.lblAssC54.Name = "lblAssC54"
        Me.lblAssC54.Size = New System.Drawing.Size(52, 16)
        Me.lblAssC54.TabIndex = 712
        Me.lblAssC54.Text = "assc54"
        Me.ToolTip1.SetToolTip(Me.lblAssC54, "assc54 = cs53 * ass34")
        '
        'lblAssC53
        '
        Me.lblAssC53.BackColor = System.Drawing.Color.Transparent
        Me.lblAssC53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssC53.Location = New System.Drawing.Point(170, 631)
        Me.lblAssC53.Name = "lblAssC53"
        Me.lblAssC53.Size = New System.Drawing.Size(48, 16)
        Me.lblAssC53.TabIndex = 711
        Me.lblAssC53.Text = "assc53"
        Me.ToolTip1.SetToolTip(Me.lblAssC53, "assc53 = cs53 * ass33")
        '
        'lblA14G
        '
        Me.lblA14G.BackColor = System.Drawing.Color.Transparent
        Me.lblA14G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA14G.Location = New System.Drawing.Point(738, 395)
        Me.lblA14G.Name = "lblA14G"
        Me.lblA14G.Size = New System.Drawing.Size(48, 16)
        Me.lblA14G.TabIndex = 710
        Me.lblA14G.Text = "a14"
        Me.ToolTip1.SetToolTip(Me.lblA14G, "= a14")
        '
        'lblBss5
        '
        Me.lblBss5.BackColor = System.Drawing.Color.Transparent
        Me.lblBss5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBss5.Location = New System.Drawing.Point(398, 615)
        Me.lblBss5.Name = "lblBss5"
        Me.lblBss5.Size = New System.Drawing.Size(48, 16)
        Me.lblBss5.TabIndex = 709
        Me.lblBss5.Text = "bss5"
        Me.ToolTip1.SetToolTip(Me.lblBss5, "bss5 = bs5 + bsc5")
        '
        'lblAss55
        '
        Me.lblAss55.BackColor = System.Drawing.Color.Transparent
        Me.lblAss55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss55.Location = New System.Drawing.Point(278, 615)
        Me.lblAss55.Name = "lblAss55"
        Me.lblAss55.Size = New System.Drawing.Size(52, 16)
        Me.lblAss55.TabIndex = 708
        Me.lblAss55.Text = "ass55"
        Me.ToolTip1.SetToolTip(Me.lblAss55, "ass55 = as55 + asc55")
        '
        'lblAss54
        '
        Me.lblAss54.BackColor = System.Drawing.Color.Transparent
        Me.lblAss54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss54.Location = New System.Drawing.Point(222, 615)
        Me.lblAss54.Name = "lblAss54"
        Me.lblAss54.Size = New System.Drawing.Size(52, 16)
        Me.lblAss54.TabIndex = 707
        Me.lblAss54.Text = "ass54"
        Me.ToolTip1.SetToolTip(Me.lblAss54, "ass54 = as54 + asc54")
        '
        'lblAss53
        '
        Me.lblAss53.BackColor = System.Drawing.Color.Transparent
        Me.lblAss53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss53.Location = New System.Drawing.Point(170, 615)
        Me.lblAss53.Name = "lblAss53"
        Me.lblAss53.Size = New System.Drawing.Size(48, 16)
        Me.lblAss53.TabIndex = 706
        Me.lblAss53.Text = "ass53"
        Me.ToolTip1.SetToolTip(Me.lblAss53, "ass53 = as53 + asc53")
        '
        'lblAss52
        '
        Me.lblAss52.BackColor = System.Drawing.Color.Transparent
        Me.lblAss52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss52.Location = New System.Drawing.Point(118, 615)
        Me.lblAss52.Name = "lblAss52"
        Me.lblAss52.Size = New System.Drawing.Size(48, 16)
        Me.lblAss52.TabIndex = 705
        Me.lblAss52.Text = "ass52"
        Me.ToolTip1.SetToolTip(Me.lblAss52, "ass52 = as52 + asc52 = 0")
        '
        'lblA12G
        '
        Me.lblA12G.BackColor = System.Drawing.Color.Transparent
        Me.lblA12G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA12G.Location = New System.Drawing.Point(562, 395)
        Me.lblA12G.Name = "lblA12G"
        Me.lblA12G.Size = New System.Drawing.Size(48, 16)
        Me.lblA12G.TabIndex = 704
        Me.lblA12G.Text = "a12"
        Me.ToolTip1.SetToolTip(Me.lblA12G, "= a12")
        '
        'lblBssC4
        '
        Me.lblBssC4.BackColor = System.Drawing.Color.Transparent
        Me.lblBssC4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBssC4.Location = New System.Drawing.Point(398, 599)
        Me.lblBssC4.Name = "lblBssC4"
        Me.lblBssC4.Size = New System.Drawing.Size(48, 16)
        Me.lblBssC4.TabIndex = 703
        Me.lblBssC4.Text = "bssc4"
        Me.ToolTip1.SetToolTip(Me.lblBssC4, "bssc4 = cs43 * bss3")
        '
        'lblCs43
        '
        Me.lblCs43.BackColor = System.Drawing.Color.Transparent
        Me.lblCs43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs43.Location = New System.Drawing.Point(10, 599)
        Me.lblCs43.Name = "lblCs43"
        Me.lblCs43.Size = New System.Drawing.Size(48, 16)
        Me.lblCs43.TabIndex = 702
        Me.lblCs43.Text = "cs43"
        Me.ToolTip1.SetToolTip(Me.lblCs43, "lblCs43 = - ass43 / ass33")
        '
        'lblAssC45
        '
        Me.lblAssC45.BackColor = System.Drawing.Color.Transparent
        Me.lblAssC45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssC45.Location = New System.Drawing.Point(278, 599)
        Me.lblAssC45.Name = "lblAssC45"
        Me.lblAssC45.Size = New System.Drawing.Size(52, 16)
        Me.lblAssC45.TabIndex = 701
        Me.lblAssC45.Text = "assc45"
        Me.ToolTip1.SetToolTip(Me.lblAssC45, "assc45 = cs43 * ass35")
        '
        'lblAssC44
        '
        Me.lblAssC44.BackColor = System.Drawing.Color.Transparent
        Me.lblAssC44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssC44.Location = New System.Drawing.Point(222, 599)
        Me.lblAssC44.Name = "lblAssC44"
        Me.lblAssC44.Size = New System.Drawing.Size(52, 16)
        Me.lblAssC44.TabIndex = 700
        Me.lblAssC44.Text = "assc44"
        Me.ToolTip1.SetToolTip(Me.lblAssC44, "assc44 = cs43 * ass34")
        '
        'lblAssC43
        '
        Me.lblAssC43.BackColor = System.Drawing.Color.Transparent
        Me.lblAssC43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssC43.Location = New System.Drawing.Point(170, 599)
        Me.lblAssC43.Name = "lblAssC43"
        Me.lblAssC43.Size = New System.Drawing.Size(48, 16)
        Me.lblAssC43.TabIndex = 699
        Me.lblAssC43.Text = "assc43"
        Me.ToolTip1.SetToolTip(Me.lblAssC43, "assc43 = cs43 * ass33")
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(462, 219)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(48, 16)
        Me.Label180.TabIndex = 698
        Me.Label180.Text = "E"
        '
        'lblBss4
        '
        Me.lblBss4.BackColor = System.Drawing.Color.Transparent
        Me.lblBss4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBss4.Location = New System.Drawing.Point(398, 583)
        Me.lblBss4.Name = "lblBss4"
        Me.lblBss4.Size = New System.Drawing.Size(48, 16)
        Me.lblBss4.TabIndex = 697
        Me.lblBss4.Text = "bss4"
        Me.ToolTip1.SetToolTip(Me.lblBss4, "bss4 = bs4 + bsc4")
        '
        'lblAss45
        '
        Me.lblAss45.BackColor = System.Drawing.Color.Transparent
        Me.lblAss45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss45.Location = New System.Drawing.Point(278, 583)
        Me.lblAss45.Name = "lblAss45"
        Me.lblAss45.Size = New System.Drawing.Size(52, 16)
        Me.lblAss45.TabIndex = 696
        Me.lblAss45.Text = "ass45"
        Me.ToolTip1.SetToolTip(Me.lblAss45, "ass45 = as45 + asc45")
        '
        'lblAss44
        '
        Me.lblAss44.BackColor = System.Drawing.Color.Transparent
        Me.lblAss44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss44.Location = New System.Drawing.Point(222, 583)
        Me.lblAss44.Name = "lblAss44"
        Me.lblAss44.Size = New System.Drawing.Size(52, 16)
        Me.lblAss44.TabIndex = 695
        Me.lblAss44.Text = "ass44"
        Me.ToolTip1.SetToolTip(Me.lblAss44, "ass44 = as44 + asc44")
        '
        'lblAss43
        '
        Me.lblAss43.BackColor = System.Drawing.Color.Transparent
        Me.lblAss43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss43.Location = New System.Drawing.Point(170, 583)
        Me.lblAss43.Name = "lblAss43"
        Me.lblAss43.Size = New System.Drawing.Size(48, 16)
        Me.lblAss43.TabIndex = 694
        Me.lblAss43.Text = "ass43"
        Me.ToolTip1.SetToolTip(Me.lblAss43, "ass43 = as43 + asc43")
        '
        'lblAss42
        '
        Me.lblAss42.BackColor = System.Drawing.Color.Transparent
        Me.lblAss42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss42.Location = New System.Drawing.Point(118, 583)
        Me.lblAss42.Name = "lblAss42"
        Me.lblAss42.Size = New System.Drawing.Size(48, 16)
        Me.lblAss42.TabIndex = 693
        Me.lblAss42.Text = "ass42"
        Me.ToolTip1.SetToolTip(Me.lblAss42, "ass42 = as42 + asc42 = 0")
        '
        'lblA11G
        '
        Me.lblA11G.BackColor = System.Drawing.Color.Transparent
        Me.lblA11G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA11G.Location = New System.Drawing.Point(474, 395)
        Me.lblA11G.Name = "lblA11G"
        Me.lblA11G.Size = New System.Drawing.Size(48, 16)
        Me.lblA11G.TabIndex = 692
        Me.lblA11G.Text = "a11"
        Me.ToolTip1.SetToolTip(Me.lblA11G, "= a11")
        '
        'lblBss3
        '
        Me.lblBss3.BackColor = System.Drawing.Color.Transparent
        Me.lblBss3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBss3.Location = New System.Drawing.Point(398, 567)
        Me.lblBss3.Name = "lblBss3"
        Me.lblBss3.Size = New System.Drawing.Size(48, 16)
        Me.lblBss3.TabIndex = 691
        Me.lblBss3.Text = "bss3"
        Me.ToolTip1.SetToolTip(Me.lblBss3, "bss3 = bs3 + bsc3")
        '
        'lblAss35
        '
        Me.lblAss35.BackColor = System.Drawing.Color.Transparent
        Me.lblAss35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss35.Location = New System.Drawing.Point(278, 567)
        Me.lblAss35.Name = "lblAss35"
        Me.lblAss35.Size = New System.Drawing.Size(52, 16)
        Me.lblAss35.TabIndex = 690
        Me.lblAss35.Text = "ass35"
        Me.ToolTip1.SetToolTip(Me.lblAss35, "ass35 = as35 + asc35")
        '
        'lblAss34
        '
        Me.lblAss34.BackColor = System.Drawing.Color.Transparent
        Me.lblAss34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss34.Location = New System.Drawing.Point(222, 567)
        Me.lblAss34.Name = "lblAss34"
        Me.lblAss34.Size = New System.Drawing.Size(52, 16)
        Me.lblAss34.TabIndex = 689
        Me.lblAss34.Text = "ass34"
        Me.ToolTip1.SetToolTip(Me.lblAss34, "ass34 = as34 + asc34")
        '
        'lblAss33
        '
        Me.lblAss33.BackColor = System.Drawing.Color.Transparent
        Me.lblAss33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss33.Location = New System.Drawing.Point(170, 567)
        Me.lblAss33.Name = "lblAss33"
        Me.lblAss33.Size = New System.Drawing.Size(48, 16)
        Me.lblAss33.TabIndex = 688
        Me.lblAss33.Text = "ass33"
        Me.ToolTip1.SetToolTip(Me.lblAss33, "ass33 = as33 + asc33")
        '
        'lblAss32
        '
        Me.lblAss32.BackColor = System.Drawing.Color.Transparent
        Me.lblAss32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAss32.Location = New System.Drawing.Point(118, 567)
        Me.lblAss32.Name = "lblAss32"
        Me.lblAss32.Size = New System.Drawing.Size(48, 16)
        Me.lblAss32.TabIndex = 687
        Me.lblAss32.Text = "ass32"
        Me.ToolTip1.SetToolTip(Me.lblAss32, "ass32 = as32 + asc32 = 0")
        '
        'lblBsC5
        '
        Me.lblBsC5.BackColor = System.Drawing.Color.Transparent
        Me.lblBsC5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBsC5.Location = New System.Drawing.Point(398, 515)
        Me.lblBsC5.Name = "lblBsC5"
    End Sub

End Class
