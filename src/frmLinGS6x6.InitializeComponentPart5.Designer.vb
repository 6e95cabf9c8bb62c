Partial Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLinGS6x6))
        Me.lblA15.Location = New System.Drawing.Point(278, 239)
        Me.lblA15.Name = "lblA15"
        Me.lblA15.Size = New System.Drawing.Size(52, 16)
        Me.lblA15.TabIndex = 590
        Me.lblA15.Text = "a15"
        Me.ToolTip1.SetToolTip(Me.lblA15, "= a15")
        Me.lblA14.BackColor = System.Drawing.Color.Transparent
        Me.lblA14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA14.Location = New System.Drawing.Point(222, 239)
        Me.lblA14.Name = "lblA14"
        Me.lblA14.Size = New System.Drawing.Size(52, 16)
        Me.lblA14.TabIndex = 589
        Me.lblA14.Text = "a14"
        Me.ToolTip1.SetToolTip(Me.lblA14, "= a14")
        Me.lblA13.BackColor = System.Drawing.Color.Transparent
        Me.lblA13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA13.Location = New System.Drawing.Point(170, 239)
        Me.lblA13.Name = "lblA13"
        Me.lblA13.Size = New System.Drawing.Size(48, 16)
        Me.lblA13.TabIndex = 588
        Me.lblA13.Text = "a13"
        Me.ToolTip1.SetToolTip(Me.lblA13, "= a13")
        Me.lblA12.BackColor = System.Drawing.Color.Transparent
        Me.lblA12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA12.Location = New System.Drawing.Point(118, 239)
        Me.lblA12.Name = "lblA12"
        Me.lblA12.Size = New System.Drawing.Size(48, 16)
        Me.lblA12.TabIndex = 587
        Me.lblA12.Text = "a12"
        Me.ToolTip1.SetToolTip(Me.lblA12, "= a12")
        Me.lblA11.BackColor = System.Drawing.Color.Transparent
        Me.lblA11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA11.Location = New System.Drawing.Point(66, 239)
        Me.lblA11.Name = "lblA11"
        Me.lblA11.Size = New System.Drawing.Size(48, 16)
        Me.lblA11.TabIndex = 586
        Me.lblA11.Text = "a11"
        Me.ToolTip1.SetToolTip(Me.lblA11, "= a11")
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(10, 419)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 16)
        Me.Label35.TabIndex = 585
        Me.Label35.Text = "E"
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(10, 567)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 16)
        Me.Label34.TabIndex = 584
        Me.Label34.Text = "E"
        Me.txtB5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB5.Location = New System.Drawing.Point(734, 135)
        Me.txtB5.Name = "txtB5"
        Me.txtB5.Size = New System.Drawing.Size(88, 20)
        Me.txtB5.TabIndex = 577
        Me.txtB5.Text = "b5"
        Me.ToolTip1.SetToolTip(Me.txtB5, "b5")
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(694, 139)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(36, 13)
        Me.Label23.TabIndex = 576
        Me.Label23.Text = "w    = "
        Me.txtA55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA55.Location = New System.Drawing.Point(486, 135)
        Me.txtA55.Name = "txtA55"
        Me.txtA55.Size = New System.Drawing.Size(88, 20)
        Me.txtA55.TabIndex = 575
        Me.txtA55.Text = "a55"
        Me.ToolTip1.SetToolTip(Me.txtA55, "a55")
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(454, 139)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(31, 13)
        Me.Label24.TabIndex = 574
        Me.Label24.Text = "u   + "
        Me.txtA54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA54.Location = New System.Drawing.Point(366, 135)
        Me.txtA54.Name = "txtA54"
        Me.txtA54.Size = New System.Drawing.Size(88, 20)
        Me.txtA54.TabIndex = 573
        Me.txtA54.Text = "a54"
        Me.ToolTip1.SetToolTip(Me.txtA54, "a54")
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(334, 139)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 13)
        Me.Label25.TabIndex = 572
        Me.Label25.Text = "z   + "
        Me.txtA53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA53.Location = New System.Drawing.Point(246, 135)
        Me.txtA53.Name = "txtA53"
        Me.txtA53.Size = New System.Drawing.Size(88, 20)
        Me.txtA53.TabIndex = 571
        Me.txtA53.Text = "a53"
        Me.ToolTip1.SetToolTip(Me.txtA53, "a53")
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(214, 139)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 13)
        Me.Label26.TabIndex = 570
        Me.Label26.Text = "y   + "
        Me.txtA52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA52.Location = New System.Drawing.Point(126, 135)
        Me.txtA52.Name = "txtA52"
        Me.txtA52.Size = New System.Drawing.Size(88, 20)
        Me.txtA52.TabIndex = 569
        Me.txtA52.Text = "a52"
        Me.ToolTip1.SetToolTip(Me.txtA52, "a52")
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(94, 139)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 13)
        Me.Label27.TabIndex = 568
        Me.Label27.Text = "x   + "
        Me.txtA51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA51.Location = New System.Drawing.Point(6, 135)
        Me.txtA51.Name = "txtA51"
        Me.txtA51.Size = New System.Drawing.Size(88, 20)
        Me.txtA51.TabIndex = 567
        Me.txtA51.Text = "a51"
        Me.ToolTip1.SetToolTip(Me.txtA51, "a51")
        Me.txtB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB4.Location = New System.Drawing.Point(734, 111)
        Me.txtB4.Name = "txtB4"
        Me.txtB4.Size = New System.Drawing.Size(88, 20)
        Me.txtB4.TabIndex = 566
        Me.txtB4.Text = "b4"
        Me.ToolTip1.SetToolTip(Me.txtB4, "b4")
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(694, 115)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 565
        Me.Label18.Text = "w    = "
        Me.txtA45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA45.Location = New System.Drawing.Point(486, 111)
        Me.txtA45.Name = "txtA45"
        Me.txtA45.Size = New System.Drawing.Size(88, 20)
        Me.txtA45.TabIndex = 564
        Me.txtA45.Text = "a45"
        Me.ToolTip1.SetToolTip(Me.txtA45, "a45")
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(454, 115)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(31, 13)
        Me.Label19.TabIndex = 563
        Me.Label19.Text = "u   + "
        Me.txtA44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA44.Location = New System.Drawing.Point(366, 111)
        Me.txtA44.Name = "txtA44"
        Me.txtA44.Size = New System.Drawing.Size(88, 20)
        Me.txtA44.TabIndex = 562
        Me.txtA44.Text = "a44"
        Me.ToolTip1.SetToolTip(Me.txtA44, "a44")
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(334, 115)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 13)
        Me.Label20.TabIndex = 561
        Me.Label20.Text = "z   + "
        Me.txtA43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA43.Location = New System.Drawing.Point(246, 111)
        Me.txtA43.Name = "txtA43"
        Me.txtA43.Size = New System.Drawing.Size(88, 20)
        Me.txtA43.TabIndex = 560
        Me.txtA43.Text = "a43"
        Me.ToolTip1.SetToolTip(Me.txtA43, "a43")
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(214, 115)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 13)
        Me.Label21.TabIndex = 559
        Me.Label21.Text = "y   + "
        Me.txtA42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA42.Location = New System.Drawing.Point(126, 111)
        Me.txtA42.Name = "txtA42"
        Me.txtA42.Size = New System.Drawing.Size(88, 20)
        Me.txtA42.TabIndex = 558
        Me.txtA42.Text = "a42"
        Me.ToolTip1.SetToolTip(Me.txtA42, "a42")
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(94, 115)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 13)
        Me.Label22.TabIndex = 557
        Me.Label22.Text = "x   + "
        Me.txtA41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA41.Location = New System.Drawing.Point(6, 111)
        Me.txtA41.Name = "txtA41"
        Me.txtA41.Size = New System.Drawing.Size(88, 20)
        Me.txtA41.TabIndex = 556
        Me.txtA41.Text = "a41"
        Me.ToolTip1.SetToolTip(Me.txtA41, "a41")
        Me.txtB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB3.Location = New System.Drawing.Point(734, 87)
        Me.txtB3.Name = "txtB3"
        Me.txtB3.Size = New System.Drawing.Size(88, 20)
        Me.txtB3.TabIndex = 555
        Me.txtB3.Text = "b3"
        Me.ToolTip1.SetToolTip(Me.txtB3, "b3")
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(694, 91)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 13)
        Me.Label13.TabIndex = 554
        Me.Label13.Text = "w    = "
        Me.txtA35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA35.Location = New System.Drawing.Point(486, 87)
        Me.txtA35.Name = "txtA35"
        Me.txtA35.Size = New System.Drawing.Size(88, 20)
        Me.txtA35.TabIndex = 553
        Me.txtA35.Text = "a35"
        Me.ToolTip1.SetToolTip(Me.txtA35, "a35")
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(454, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 13)
        Me.Label14.TabIndex = 552
        Me.Label14.Text = "u   + "
        Me.txtA34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA34.Location = New System.Drawing.Point(366, 87)
        Me.txtA34.Name = "txtA34"
        Me.txtA34.Size = New System.Drawing.Size(88, 20)
        Me.txtA34.TabIndex = 551
        Me.txtA34.Text = "a34"
        Me.ToolTip1.SetToolTip(Me.txtA34, "a34")
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(334, 91)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 13)
        Me.Label15.TabIndex = 550
        Me.Label15.Text = "z   + "
        Me.txtA33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA33.Location = New System.Drawing.Point(246, 87)
        Me.txtA33.Name = "txtA33"
        Me.txtA33.Size = New System.Drawing.Size(88, 20)
        Me.txtA33.TabIndex = 549
        Me.txtA33.Text = "a33"
        Me.ToolTip1.SetToolTip(Me.txtA33, "a33")
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(214, 91)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 548
        Me.Label16.Text = "y   + "
        Me.txtA32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA32.Location = New System.Drawing.Point(126, 87)
        Me.txtA32.Name = "txtA32"
        Me.txtA32.Size = New System.Drawing.Size(88, 20)
        Me.txtA32.TabIndex = 547
        Me.txtA32.Text = "a32"
        Me.ToolTip1.SetToolTip(Me.txtA32, "a32")
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(94, 91)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 13)
        Me.Label17.TabIndex = 546
        Me.Label17.Text = "x   + "
        Me.txtA31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA31.Location = New System.Drawing.Point(6, 87)
        Me.txtA31.Name = "txtA31"
        Me.txtA31.Size = New System.Drawing.Size(88, 20)
        Me.txtA31.TabIndex = 545
        Me.txtA31.Text = "a31"
        Me.ToolTip1.SetToolTip(Me.txtA31, "a31")
        Me.txtB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB2.Location = New System.Drawing.Point(734, 63)
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(88, 20)
        Me.txtB2.TabIndex = 544
        Me.txtB2.Text = "b2"
        Me.ToolTip1.SetToolTip(Me.txtB2, "b2")
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(694, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 543
        Me.Label8.Text = "w    = "
        Me.txtA25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA25.Location = New System.Drawing.Point(486, 63)
        Me.txtA25.Name = "txtA25"
        Me.txtA25.Size = New System.Drawing.Size(88, 20)
        Me.txtA25.TabIndex = 542
        Me.txtA25.Text = "a25"
        Me.ToolTip1.SetToolTip(Me.txtA25, "a25")
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(454, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 541
        Me.Label9.Text = "u   + "
        Me.txtA24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA24.Location = New System.Drawing.Point(366, 63)
        Me.txtA24.Name = "txtA24"
        Me.txtA24.Size = New System.Drawing.Size(88, 20)
        Me.txtA24.TabIndex = 540
        Me.txtA24.Text = "a24"
        Me.ToolTip1.SetToolTip(Me.txtA24, "a24")
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(334, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 13)
        Me.Label10.TabIndex = 539
        Me.Label10.Text = "z   + "
        Me.txtA23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA23.Location = New System.Drawing.Point(246, 63)
        Me.txtA23.Name = "txtA23"
        Me.txtA23.Size = New System.Drawing.Size(88, 20)
        Me.txtA23.TabIndex = 538
        Me.txtA23.Text = "a23"
        Me.ToolTip1.SetToolTip(Me.txtA23, "a23")
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(214, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 13)
        Me.Label11.TabIndex = 537
        Me.Label11.Text = "y   + "
        Me.txtA22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA22.Location = New System.Drawing.Point(126, 63)
        Me.txtA22.Name = "txtA22"
        Me.txtA22.Size = New System.Drawing.Size(88, 20)
        Me.txtA22.TabIndex = 536
        Me.txtA22.Text = "a22"
        Me.ToolTip1.SetToolTip(Me.txtA22, "a22")
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(94, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 13)
        Me.Label12.TabIndex = 535
        Me.Label12.Text = "x   + "
        Me.txtA21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA21.Location = New System.Drawing.Point(6, 63)
        Me.txtA21.Name = "txtA21"
        Me.txtA21.Size = New System.Drawing.Size(88, 20)
        Me.txtA21.TabIndex = 534
        Me.txtA21.Text = "a21"
        Me.ToolTip1.SetToolTip(Me.txtA21, "a21")
        Me.txtB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtB1.Location = New System.Drawing.Point(734, 39)
        Me.txtB1.Name = "txtB1"
        Me.txtB1.Size = New System.Drawing.Size(88, 20)
        Me.txtB1.TabIndex = 533
        Me.txtB1.Text = "b1"
        Me.ToolTip1.SetToolTip(Me.txtB1, "b1")
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(694, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 532
        Me.Label7.Text = "w   = "
        Me.txtA15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA15.Location = New System.Drawing.Point(486, 39)
        Me.txtA15.Name = "txtA15"
        Me.txtA15.Size = New System.Drawing.Size(88, 20)
        Me.txtA15.TabIndex = 531
        Me.txtA15.Text = "a15"
        Me.ToolTip1.SetToolTip(Me.txtA15, "a15")
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(454, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 530
        Me.Label6.Text = "u   + "
        Me.txtA14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA14.Location = New System.Drawing.Point(366, 39)
        Me.txtA14.Name = "txtA14"
        Me.txtA14.Size = New System.Drawing.Size(88, 20)
        Me.txtA14.TabIndex = 529
        Me.txtA14.Text = "a14"
        Me.ToolTip1.SetToolTip(Me.txtA14, "a14")
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(334, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 528
        Me.Label5.Text = "z   + "
        Me.txtA13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA13.Location = New System.Drawing.Point(246, 39)
        Me.txtA13.Name = "txtA13"
        Me.txtA13.Size = New System.Drawing.Size(88, 20)
        Me.txtA13.TabIndex = 527
        Me.txtA13.Text = "a13"
        Me.ToolTip1.SetToolTip(Me.txtA13, "a13")
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(214, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 526
        Me.Label4.Text = "y   + "
        Me.txtA12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA12.Location = New System.Drawing.Point(126, 39)
        Me.txtA12.Name = "txtA12"
        Me.txtA12.Size = New System.Drawing.Size(88, 20)
        Me.txtA12.TabIndex = 525
        Me.txtA12.Text = "a12"
        Me.ToolTip1.SetToolTip(Me.txtA12, "a12")
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 191)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(236, 13)
        Me.Label3.TabIndex = 524
        Me.Label3.Text = "Lösungsweg über den Gauss'schen Algorithmus:"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(94, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 523
        Me.Label2.Text = "x   + "
        Me.txtA11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtA11.Location = New System.Drawing.Point(6, 39)
        Me.txtA11.Name = "txtA11"
        Me.txtA11.Size = New System.Drawing.Size(88, 20)
        Me.txtA11.TabIndex = 521
        Me.txtA11.Text = "a11"
        Me.ToolTip1.SetToolTip(Me.txtA11, "a11")
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(603, 26)
        Me.Label1.TabIndex = 522
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(398, 219)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 16)
        Me.Label33.TabIndex = 583
        Me.Label33.Text = "bi"
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(278, 219)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(52, 16)
        Me.Label32.TabIndex = 582
        Me.Label32.Text = "ai5"
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(222, 219)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(52, 16)
        Me.Label31.TabIndex = 581
        Me.Label31.Text = "ai4"
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(170, 219)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 16)
        Me.Label30.TabIndex = 580
        Me.Label30.Text = "ai3"
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(118, 219)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 16)
        Me.Label29.TabIndex = 579
        Me.Label29.Text = "ai2"
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(66, 219)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 16)
        Me.Label28.TabIndex = 578
        Me.Label28.Text = "ai1"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1068, 682)
        '
        'frmLinGS6x6
        '
        Me.Controls.Add(Me.btHilfe)
        Me.Controls.Add(Me.lblAsssss66)
        Me.Controls.Add(Me.lblBsssss6)
        Me.Controls.Add(Me.Label167)
        Me.Controls.Add(Me.lblAsssss65)
        Me.Controls.Add(Me.lblAssssC66)
        Me.Controls.Add(Me.lblAssss66)
        Me.Controls.Add(Me.lblBssssC6)
        Me.Controls.Add(Me.lblCs65)
        Me.Controls.Add(Me.lblAssssC65)
        Me.Controls.Add(Me.lblBssss6)
        Me.Controls.Add(Me.lblAssss65)
        Me.Controls.Add(Me.lblAssss64)
        Me.Controls.Add(Me.lblAsssC66)
        Me.Controls.Add(Me.lblAsss66)
        Me.Controls.Add(Me.lblBsssC6)
        Me.Controls.Add(Me.lblCs64)
        Me.Controls.Add(Me.lblAsssC65)
        Me.Controls.Add(Me.lblAsssC64)
        Me.Controls.Add(Me.lblBsss6)
        Me.Controls.Add(Me.lblAsss65)
        Me.Controls.Add(Me.lblAsss64)
        Me.Controls.Add(Me.lblAsss63)
        Me.Controls.Add(Me.lblAssss56)
        Me.Controls.Add(Me.lblAsssC56)
        Me.Controls.Add(Me.lblAsss56)
        Me.Controls.Add(Me.lblAsss46)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.lblAssC66)
        Me.Controls.Add(Me.lblAss66)
        Me.Controls.Add(Me.lblBssC6)
        Me.Controls.Add(Me.lblCs63)
        Me.Controls.Add(Me.lblAssC65)
        Me.Controls.Add(Me.lblAssC64)
        Me.Controls.Add(Me.lblAssC63)
        Me.Controls.Add(Me.lblBss6)
        Me.Controls.Add(Me.lblAss65)
        Me.Controls.Add(Me.lblAss64)
        Me.Controls.Add(Me.lblAss63)
        Me.Controls.Add(Me.lblAss62)
        Me.Controls.Add(Me.lblAsC66)
        Me.Controls.Add(Me.lblAs66)
        Me.Controls.Add(Me.lblBsC6)
        Me.Controls.Add(Me.lblCs62)
        Me.Controls.Add(Me.lblAsC65)
        Me.Controls.Add(Me.lblAsC64)
        Me.Controls.Add(Me.lblAsC63)
        Me.Controls.Add(Me.lblAsC62)
        Me.Controls.Add(Me.lblBs6)
        Me.Controls.Add(Me.lblAs65)
        Me.Controls.Add(Me.lblAs64)
        Me.Controls.Add(Me.lblAs63)
        Me.Controls.Add(Me.lblAs62)
        Me.Controls.Add(Me.lblAs61)
        Me.Controls.Add(Me.lblAC66)
        Me.Controls.Add(Me.lblA66)
        Me.Controls.Add(Me.lblBC6)
        Me.Controls.Add(Me.lblC61)
        Me.Controls.Add(Me.lblAC65)
        Me.Controls.Add(Me.lblAC64)
        Me.Controls.Add(Me.lblAC63)
        Me.Controls.Add(Me.lblAC62)
        Me.Controls.Add(Me.lblAC61)
        Me.Controls.Add(Me.lblB6)
        Me.Controls.Add(Me.lblA65)
        Me.Controls.Add(Me.lblA64)
        Me.Controls.Add(Me.lblA63)
        Me.Controls.Add(Me.lblA62)
        Me.Controls.Add(Me.lblA61)
        Me.Controls.Add(Me.txtA64)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.txtA63)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.txtA62)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.txtA61)
        Me.Controls.Add(Me.lblAssC56)
        Me.Controls.Add(Me.lblAss56)
        Me.Controls.Add(Me.lblAssC46)
        Me.Controls.Add(Me.lblAss46)
        Me.Controls.Add(Me.lblAss36)
        Me.Controls.Add(Me.lblAsC56)
        Me.Controls.Add(Me.lblAs56)
        Me.Controls.Add(Me.lblAsC46)
        Me.Controls.Add(Me.lblAs46)
        Me.Controls.Add(Me.lblAsC36)
        Me.Controls.Add(Me.lblAs36)
        Me.Controls.Add(Me.lblAs26)
        Me.Controls.Add(Me.lblAC56)
        Me.Controls.Add(Me.lblA56)
        Me.Controls.Add(Me.lblAC46)
        Me.Controls.Add(Me.lblA46)
        Me.Controls.Add(Me.lblAC36)
        Me.Controls.Add(Me.lblA36)
        Me.Controls.Add(Me.lblAC26)
        Me.Controls.Add(Me.lblA26)
        Me.Controls.Add(Me.lblA16)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.lblPm6)
        Me.Controls.Add(Me.lblP6RS)
        Me.Controls.Add(Me.lblP6LS)
        Me.Controls.Add(Me.lblCR)
        Me.Controls.Add(Me.txtA66)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.txtW)
        Me.Controls.Add(Me.lblWL)
        Me.Controls.Add(Me.txtB6)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.txtA65)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.lblW)
        Me.Controls.Add(Me.lblAsssss66G)
        Me.Controls.Add(Me.lblBsssss6G)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.lblAssss56G)
        Me.Controls.Add(Me.lblAsss46G)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.lblAss36G)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.lblAs26G)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.lblA16G)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.txtA56)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.txtA46)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.txtA36)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.txtA26)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.txtA16)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.lblPm5)
        Me.Controls.Add(Me.lblP5RS)
        Me.Controls.Add(Me.lblP5LS)
        Me.Controls.Add(Me.lblPm4)
        Me.Controls.Add(Me.lblP4RS)
        Me.Controls.Add(Me.lblP4LS)
        Me.Controls.Add(Me.lblPm3)
        Me.Controls.Add(Me.lblP3RS)
        Me.Controls.Add(Me.lblP3LS)
        Me.Controls.Add(Me.lblPm2)
        Me.Controls.Add(Me.lblP2RS)
        Me.Controls.Add(Me.lblP2LS)
        Me.Controls.Add(Me.lblPm1)
        Me.Controls.Add(Me.lblP1RS)
        Me.Controls.Add(Me.lblP1LS)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.txtV)
        Me.Controls.Add(Me.lblVL)
        Me.Controls.Add(Me.txtU)
        Me.Controls.Add(Me.lblUL)
        Me.Controls.Add(Me.txtZ)
        Me.Controls.Add(Me.lblZL)
        Me.Controls.Add(Me.txtY)
        Me.Controls.Add(Me.lblYL)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.lblXL)
        Me.Controls.Add(Me.lblMSGBox)
        Me.Controls.Add(Me.btStart)
        Me.Controls.Add(Me.btClear)
        Me.Controls.Add(Me.Label260)
        Me.Controls.Add(Me.lblX)
        Me.Controls.Add(Me.Label297)
        Me.Controls.Add(Me.lblY)
        Me.Controls.Add(Me.Label295)
        Me.Controls.Add(Me.lblZ)
        Me.Controls.Add(Me.Label293)
        Me.Controls.Add(Me.lblU)
        Me.Controls.Add(Me.Label292)
        Me.Controls.Add(Me.lblBssss5G)
        Me.Controls.Add(Me.lblAssss55G)
        Me.Controls.Add(Me.Label273)
        Me.Controls.Add(Me.lblBsss4G)
        Me.Controls.Add(Me.lblAsss45G)
        Me.Controls.Add(Me.Label283)
        Me.Controls.Add(Me.Label285)
        Me.Controls.Add(Me.lblAsss44G)
        Me.Controls.Add(Me.lblBss3G)
        Me.Controls.Add(Me.lblAss35G)
        Me.Controls.Add(Me.Label258)
        Me.Controls.Add(Me.Label259)
        Me.Controls.Add(Me.Label261)
        Me.Controls.Add(Me.Label263)
        Me.Controls.Add(Me.lblAss33G)
        Me.Controls.Add(Me.lblAss34G)
        Me.Controls.Add(Me.lblBs2G)
        Me.Controls.Add(Me.lblAs25G)
        Me.Controls.Add(Me.Label246)
        Me.Controls.Add(Me.Label247)
        Me.Controls.Add(Me.Label248)
        Me.Controls.Add(Me.Label249)
        Me.Controls.Add(Me.Label250)
        Me.Controls.Add(Me.Label251)
        Me.Controls.Add(Me.lblAs23G)
    End Sub
End Class
