Partial Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblBsC5
        '
        Me.lblBsC5.Size = New System.Drawing.Size(48, 16)
        Me.lblBsC5.TabIndex = 686
        Me.lblBsC5.Text = "bsc5"
        Me.ToolTip1.SetToolTip(Me.lblBsC5, "bsc5 = bs5 * bs2")
        '
        'lblCs52
        '
        Me.lblCs52.BackColor = System.Drawing.Color.Transparent
        Me.lblCs52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs52.Location = New System.Drawing.Point(10, 515)
        Me.lblCs52.Name = "lblCs52"
        Me.lblCs52.Size = New System.Drawing.Size(48, 16)
        Me.lblCs52.TabIndex = 685
        Me.lblCs52.Text = "cs52"
        Me.ToolTip1.SetToolTip(Me.lblCs52, "cs52 = - as52 / as22")
        '
        'lblAsC55
        '
        Me.lblAsC55.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC55.Location = New System.Drawing.Point(278, 515)
        Me.lblAsC55.Name = "lblAsC55"
        Me.lblAsC55.Size = New System.Drawing.Size(52, 16)
        Me.lblAsC55.TabIndex = 684
        Me.lblAsC55.Text = "asc55"
        Me.ToolTip1.SetToolTip(Me.lblAsC55, "asc525 = cs55 * as25")
        '
        'lblAsC54
        '
        Me.lblAsC54.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC54.Location = New System.Drawing.Point(222, 515)
        Me.lblAsC54.Name = "lblAsC54"
        Me.lblAsC54.Size = New System.Drawing.Size(52, 16)
        Me.lblAsC54.TabIndex = 683
        Me.lblAsC54.Text = "asc54"
        Me.ToolTip1.SetToolTip(Me.lblAsC54, "asc54 = cs54 * as24")
        '
        'lblAsC53
        '
        Me.lblAsC53.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC53.Location = New System.Drawing.Point(170, 515)
        Me.lblAsC53.Name = "lblAsC53"
        Me.lblAsC53.Size = New System.Drawing.Size(48, 16)
        Me.lblAsC53.TabIndex = 682
        Me.lblAsC53.Text = "asc53"
        Me.ToolTip1.SetToolTip(Me.lblAsC53, "asc53 = cs53 * as23")
        '
        'lblAsC52
        '
        Me.lblAsC52.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC52.Location = New System.Drawing.Point(118, 515)
        Me.lblAsC52.Name = "lblAsC52"
        Me.lblAsC52.Size = New System.Drawing.Size(48, 16)
        Me.lblAsC52.TabIndex = 681
        Me.lblAsC52.Text = "asc52"
        Me.ToolTip1.SetToolTip(Me.lblAsC52, "asc52 = cs52 * as22")
        '
        'lblBs5
        '
        Me.lblBs5.BackColor = System.Drawing.Color.Transparent
        Me.lblBs5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBs5.Location = New System.Drawing.Point(398, 499)
        Me.lblBs5.Name = "lblBs5"
        Me.lblBs5.Size = New System.Drawing.Size(48, 16)
        Me.lblBs5.TabIndex = 680
        Me.lblBs5.Text = "bs5"
        Me.ToolTip1.SetToolTip(Me.lblBs5, "bs5 = b5 + bc5")
        '
        'lblAs55
        '
        Me.lblAs55.BackColor = System.Drawing.Color.Transparent
        Me.lblAs55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs55.Location = New System.Drawing.Point(278, 499)
        Me.lblAs55.Name = "lblAs55"
        Me.lblAs55.Size = New System.Drawing.Size(52, 16)
        Me.lblAs55.TabIndex = 679
        Me.lblAs55.Text = "as55"
        Me.ToolTip1.SetToolTip(Me.lblAs55, "as55 = a55 + ac55")
        '
        'lblAs54
        '
        Me.lblAs54.BackColor = System.Drawing.Color.Transparent
        Me.lblAs54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs54.Location = New System.Drawing.Point(222, 499)
        Me.lblAs54.Name = "lblAs54"
        Me.lblAs54.Size = New System.Drawing.Size(52, 16)
        Me.lblAs54.TabIndex = 678
        Me.lblAs54.Text = "as54"
        Me.ToolTip1.SetToolTip(Me.lblAs54, "as54 = a54 + ac54")
        '
        'lblAs53
        '
        Me.lblAs53.BackColor = System.Drawing.Color.Transparent
        Me.lblAs53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs53.Location = New System.Drawing.Point(170, 499)
        Me.lblAs53.Name = "lblAs53"
        Me.lblAs53.Size = New System.Drawing.Size(48, 16)
        Me.lblAs53.TabIndex = 677
        Me.lblAs53.Text = "as53"
        Me.ToolTip1.SetToolTip(Me.lblAs53, "as53 = a53 + ac53")
        '
        'lblAs52
        '
        Me.lblAs52.BackColor = System.Drawing.Color.Transparent
        Me.lblAs52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs52.Location = New System.Drawing.Point(118, 499)
        Me.lblAs52.Name = "lblAs52"
        Me.lblAs52.Size = New System.Drawing.Size(48, 16)
        Me.lblAs52.TabIndex = 676
        Me.lblAs52.Text = "as52"
        Me.ToolTip1.SetToolTip(Me.lblAs52, "as52 = a52 + ac52")
        '
        'lblAs51
        '
        Me.lblAs51.BackColor = System.Drawing.Color.Transparent
        Me.lblAs51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs51.Location = New System.Drawing.Point(66, 499)
        Me.lblAs51.Name = "lblAs51"
        Me.lblAs51.Size = New System.Drawing.Size(48, 16)
        Me.lblAs51.TabIndex = 675
        Me.lblAs51.Text = "as51"
        Me.ToolTip1.SetToolTip(Me.lblAs51, "as51 = a51 + ac51 = 0")
        '
        'lblBsC4
        '
        Me.lblBsC4.BackColor = System.Drawing.Color.Transparent
        Me.lblBsC4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBsC4.Location = New System.Drawing.Point(398, 483)
        Me.lblBsC4.Name = "lblBsC4"
        Me.lblBsC4.Size = New System.Drawing.Size(48, 16)
        Me.lblBsC4.TabIndex = 674
        Me.lblBsC4.Text = "bsc4"
        Me.ToolTip1.SetToolTip(Me.lblBsC4, "bsc4 = bs4 * bs2")
        '
        'lblCs42
        '
        Me.lblCs42.BackColor = System.Drawing.Color.Transparent
        Me.lblCs42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs42.Location = New System.Drawing.Point(10, 483)
        Me.lblCs42.Name = "lblCs42"
        Me.lblCs42.Size = New System.Drawing.Size(48, 16)
        Me.lblCs42.TabIndex = 673
        Me.lblCs42.Text = "cs42"
        Me.ToolTip1.SetToolTip(Me.lblCs42, "cs42 = - as42 / as22")
        '
        'lblAsC45
        '
        Me.lblAsC45.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC45.Location = New System.Drawing.Point(278, 483)
        Me.lblAsC45.Name = "lblAsC45"
        Me.lblAsC45.Size = New System.Drawing.Size(52, 16)
        Me.lblAsC45.TabIndex = 672
        Me.lblAsC45.Text = "asc45"
        Me.ToolTip1.SetToolTip(Me.lblAsC45, "asc45 = cs45 * as25")
        '
        'lblAsC44
        '
        Me.lblAsC44.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC44.Location = New System.Drawing.Point(222, 483)
        Me.lblAsC44.Name = "lblAsC44"
        Me.lblAsC44.Size = New System.Drawing.Size(52, 16)
        Me.lblAsC44.TabIndex = 671
        Me.lblAsC44.Text = "asc44"
        Me.ToolTip1.SetToolTip(Me.lblAsC44, "asc44 = cs44 * as24")
        '
        'lblAsC43
        '
        Me.lblAsC43.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC43.Location = New System.Drawing.Point(170, 483)
        Me.lblAsC43.Name = "lblAsC43"
        Me.lblAsC43.Size = New System.Drawing.Size(48, 16)
        Me.lblAsC43.TabIndex = 670
        Me.lblAsC43.Text = "asc43"
        Me.ToolTip1.SetToolTip(Me.lblAsC43, "asc43 = cs43 * as23")
        '
        'lblAsC42
        '
        Me.lblAsC42.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC42.Location = New System.Drawing.Point(118, 483)
        Me.lblAsC42.Name = "lblAsC42"
        Me.lblAsC42.Size = New System.Drawing.Size(48, 16)
        Me.lblAsC42.TabIndex = 669
        Me.lblAsC42.Text = "asc42"
        Me.ToolTip1.SetToolTip(Me.lblAsC42, "asc42 = cs42 * as22")
        '
        'lblBs4
        '
        Me.lblBs4.BackColor = System.Drawing.Color.Transparent
        Me.lblBs4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBs4.Location = New System.Drawing.Point(398, 467)
        Me.lblBs4.Name = "lblBs4"
        Me.lblBs4.Size = New System.Drawing.Size(48, 16)
        Me.lblBs4.TabIndex = 668
        Me.lblBs4.Text = "bs4"
        Me.ToolTip1.SetToolTip(Me.lblBs4, "bs4 = b4 + bc4")
        '
        'lblAs45
        '
        Me.lblAs45.BackColor = System.Drawing.Color.Transparent
        Me.lblAs45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs45.Location = New System.Drawing.Point(278, 467)
        Me.lblAs45.Name = "lblAs45"
        Me.lblAs45.Size = New System.Drawing.Size(52, 16)
        Me.lblAs45.TabIndex = 667
        Me.lblAs45.Text = "as45"
        '
        'lblAs44
        '
        Me.lblAs44.BackColor = System.Drawing.Color.Transparent
        Me.lblAs44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs44.Location = New System.Drawing.Point(222, 467)
        Me.lblAs44.Name = "lblAs44"
        Me.lblAs44.Size = New System.Drawing.Size(52, 16)
        Me.lblAs44.TabIndex = 666
        Me.lblAs44.Text = "as44"
        Me.ToolTip1.SetToolTip(Me.lblAs44, "as44 = a44 + ac44")
        '
        'lblAs43
        '
        Me.lblAs43.BackColor = System.Drawing.Color.Transparent
        Me.lblAs43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs43.Location = New System.Drawing.Point(170, 467)
        Me.lblAs43.Name = "lblAs43"
        Me.lblAs43.Size = New System.Drawing.Size(48, 16)
        Me.lblAs43.TabIndex = 665
        Me.lblAs43.Text = "as43"
        Me.ToolTip1.SetToolTip(Me.lblAs43, "as43 = a43 + ac43")
        '
        'lblAs42
        '
        Me.lblAs42.BackColor = System.Drawing.Color.Transparent
        Me.lblAs42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs42.Location = New System.Drawing.Point(118, 467)
        Me.lblAs42.Name = "lblAs42"
        Me.lblAs42.Size = New System.Drawing.Size(48, 16)
        Me.lblAs42.TabIndex = 664
        Me.lblAs42.Text = "as42"
        Me.ToolTip1.SetToolTip(Me.lblAs42, "as42 = a42 + ac42")
        '
        'lblAs41
        '
        Me.lblAs41.BackColor = System.Drawing.Color.Transparent
        Me.lblAs41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs41.Location = New System.Drawing.Point(66, 467)
        Me.lblAs41.Name = "lblAs41"
        Me.lblAs41.Size = New System.Drawing.Size(48, 16)
        Me.lblAs41.TabIndex = 663
        Me.lblAs41.Text = "as41"
        Me.ToolTip1.SetToolTip(Me.lblAs41, "as41 = a41 + ac41 =0")
        '
        'lblBsC3
        '
        Me.lblBsC3.BackColor = System.Drawing.Color.Transparent
        Me.lblBsC3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBsC3.Location = New System.Drawing.Point(398, 451)
        Me.lblBsC3.Name = "lblBsC3"
        Me.lblBsC3.Size = New System.Drawing.Size(48, 16)
        Me.lblBsC3.TabIndex = 662
        Me.lblBsC3.Text = "bsc3"
        Me.ToolTip1.SetToolTip(Me.lblBsC3, "bsc3 = cs32 * bs2")
        '
        'lblCs32
        '
        Me.lblCs32.BackColor = System.Drawing.Color.Transparent
        Me.lblCs32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs32.Location = New System.Drawing.Point(10, 451)
        Me.lblCs32.Name = "lblCs32"
        Me.lblCs32.Size = New System.Drawing.Size(48, 16)
        Me.lblCs32.TabIndex = 661
        Me.lblCs32.Text = "cs32"
        Me.ToolTip1.SetToolTip(Me.lblCs32, "cs32 = - as32 /as22")
        '
        'lblAsC35
        '
        Me.lblAsC35.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC35.Location = New System.Drawing.Point(278, 451)
        Me.lblAsC35.Name = "lblAsC35"
        Me.lblAsC35.Size = New System.Drawing.Size(52, 16)
        Me.lblAsC35.TabIndex = 660
        Me.lblAsC35.Text = "asc35"
        Me.ToolTip1.SetToolTip(Me.lblAsC35, "asc35 = cs32 * as25")
        '
        'lblAsC34
        '
        Me.lblAsC34.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC34.Location = New System.Drawing.Point(222, 451)
        Me.lblAsC34.Name = "lblAsC34"
        Me.lblAsC34.Size = New System.Drawing.Size(52, 16)
        Me.lblAsC34.TabIndex = 659
        Me.lblAsC34.Text = "asc34"
        Me.ToolTip1.SetToolTip(Me.lblAsC34, "asc34 = cs32 * as24")
        '
        'lblAsC33
        '
        Me.lblAsC33.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC33.Location = New System.Drawing.Point(170, 451)
        Me.lblAsC33.Name = "lblAsC33"
        Me.lblAsC33.Size = New System.Drawing.Size(48, 16)
        Me.lblAsC33.TabIndex = 658
        Me.lblAsC33.Text = "asc33"
        Me.ToolTip1.SetToolTip(Me.lblAsC33, "asc33 = cs32 * as23")
        '
        'lblAsC32
        '
        Me.lblAsC32.BackColor = System.Drawing.Color.Transparent
        Me.lblAsC32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsC32.Location = New System.Drawing.Point(118, 451)
        Me.lblAsC32.Name = "lblAsC32"
        Me.lblAsC32.Size = New System.Drawing.Size(48, 16)
        Me.lblAsC32.TabIndex = 657
        Me.lblAsC32.Text = "asc32"
        Me.ToolTip1.SetToolTip(Me.lblAsC32, "asc32 = cs32 * as22")
        '
        'lblBs3
        '
        Me.lblBs3.BackColor = System.Drawing.Color.Transparent
        Me.lblBs3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBs3.Location = New System.Drawing.Point(398, 435)
        Me.lblBs3.Name = "lblBs3"
        Me.lblBs3.Size = New System.Drawing.Size(48, 16)
        Me.lblBs3.TabIndex = 656
        Me.lblBs3.Text = "bs3"
        Me.ToolTip1.SetToolTip(Me.lblBs3, "bs3 = b3 + bc3")
        '
        'lblAs35
        '
        Me.lblAs35.BackColor = System.Drawing.Color.Transparent
        Me.lblAs35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs35.Location = New System.Drawing.Point(278, 435)
        Me.lblAs35.Name = "lblAs35"
        Me.lblAs35.Size = New System.Drawing.Size(52, 16)
        Me.lblAs35.TabIndex = 655
        Me.lblAs35.Text = "as35"
        Me.ToolTip1.SetToolTip(Me.lblAs35, "as35 = a35 + ac35")
        '
        'lblAs34
        '
        Me.lblAs34.BackColor = System.Drawing.Color.Transparent
        Me.lblAs34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs34.Location = New System.Drawing.Point(222, 435)
        Me.lblAs34.Name = "lblAs34"
        Me.lblAs34.Size = New System.Drawing.Size(52, 16)
        Me.lblAs34.TabIndex = 654
        Me.lblAs34.Text = "as34"
        Me.ToolTip1.SetToolTip(Me.lblAs34, "as34 = a34 + ac34")
        '
        'lblAs33
        '
        Me.lblAs33.BackColor = System.Drawing.Color.Transparent
        Me.lblAs33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs33.Location = New System.Drawing.Point(170, 435)
        Me.lblAs33.Name = "lblAs33"
        Me.lblAs33.Size = New System.Drawing.Size(48, 16)
        Me.lblAs33.TabIndex = 653
        Me.lblAs33.Text = "as33"
        Me.ToolTip1.SetToolTip(Me.lblAs33, "as33 = a33 + ac33")
        '
        'lblAs32
        '
        Me.lblAs32.BackColor = System.Drawing.Color.Transparent
        Me.lblAs32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs32.Location = New System.Drawing.Point(118, 435)
        Me.lblAs32.Name = "lblAs32"
        Me.lblAs32.Size = New System.Drawing.Size(48, 16)
        Me.lblAs32.TabIndex = 652
        Me.lblAs32.Text = "as32"
        Me.ToolTip1.SetToolTip(Me.lblAs32, "as32 = a32 + ac32")
        '
        'lblAs31
        '
        Me.lblAs31.BackColor = System.Drawing.Color.Transparent
        Me.lblAs31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs31.Location = New System.Drawing.Point(66, 435)
        Me.lblAs31.Name = "lblAs31"
        Me.lblAs31.Size = New System.Drawing.Size(48, 16)
        Me.lblAs31.TabIndex = 651
        Me.lblAs31.Text = "as31"
        Me.ToolTip1.SetToolTip(Me.lblAs31, "as31 = a31 + ac31 = 0")
        '
        'lblBs2
        '
        Me.lblBs2.BackColor = System.Drawing.Color.Transparent
        Me.lblBs2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBs2.Location = New System.Drawing.Point(398, 419)
        Me.lblBs2.Name = "lblBs2"
        Me.lblBs2.Size = New System.Drawing.Size(48, 16)
        Me.lblBs2.TabIndex = 650
        Me.lblBs2.Text = "bs2"
        Me.ToolTip1.SetToolTip(Me.lblBs2, "bs2 = b2 + bc2")
        '
        'lblAs25
        '
        Me.lblAs25.BackColor = System.Drawing.Color.Transparent
        Me.lblAs25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs25.Location = New System.Drawing.Point(278, 419)
        Me.lblAs25.Name = "lblAs25"
        Me.lblAs25.Size = New System.Drawing.Size(52, 16)
        Me.lblAs25.TabIndex = 649
        Me.lblAs25.Text = "as25"
        Me.ToolTip1.SetToolTip(Me.lblAs25, "as25 = a25 + ac25")
        '
        'lblAs24
        '
        Me.lblAs24.BackColor = System.Drawing.Color.Transparent
        Me.lblAs24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs24.Location = New System.Drawing.Point(222, 419)
        Me.lblAs24.Name = "lblAs24"
        Me.lblAs24.Size = New System.Drawing.Size(52, 16)
        Me.lblAs24.TabIndex = 648
        Me.lblAs24.Text = "as24"
        Me.ToolTip1.SetToolTip(Me.lblAs24, "as24 = a24 + ac24")
        '
        'lblAs23
        '
        Me.lblAs23.BackColor = System.Drawing.Color.Transparent
        Me.lblAs23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs23.Location = New System.Drawing.Point(170, 419)
        Me.lblAs23.Name = "lblAs23"
        Me.lblAs23.Size = New System.Drawing.Size(48, 16)
        Me.lblAs23.TabIndex = 647
        Me.lblAs23.Text = "as23"
        Me.ToolTip1.SetToolTip(Me.lblAs23, "as23 = a23 + ac23")
        '
        'lblAs22
        '
        Me.lblAs22.BackColor = System.Drawing.Color.Transparent
        Me.lblAs22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs22.Location = New System.Drawing.Point(118, 419)
        Me.lblAs22.Name = "lblAs22"
        Me.lblAs22.Size = New System.Drawing.Size(48, 16)
        Me.lblAs22.TabIndex = 646
        Me.lblAs22.Text = "as22"
        Me.ToolTip1.SetToolTip(Me.lblAs22, "as22 = a22 + ac22")
        '
        'lblAs21
        '
        Me.lblAs21.BackColor = System.Drawing.Color.Transparent
        Me.lblAs21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAs21.Location = New System.Drawing.Point(66, 419)
        Me.lblAs21.Name = "lblAs21"
        Me.lblAs21.Size = New System.Drawing.Size(48, 16)
        Me.lblAs21.TabIndex = 645
        Me.lblAs21.Text = "as21"
        Me.ToolTip1.SetToolTip(Me.lblAs21, "as21 = a21 + ac21 = 0")
        '
        'lblBC5
        '
        Me.lblBC5.BackColor = System.Drawing.Color.Transparent
        Me.lblBC5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBC5.Location = New System.Drawing.Point(398, 367)
        Me.lblBC5.Name = "lblBC5"
        Me.lblBC5.Size = New System.Drawing.Size(48, 16)
        Me.lblBC5.TabIndex = 644
        Me.lblBC5.Text = "bc5"
        Me.ToolTip1.SetToolTip(Me.lblBC5, "bc5 = c51 * b1")
        '
        'lblC51
        '
        Me.lblC51.BackColor = System.Drawing.Color.Transparent
        Me.lblC51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC51.Location = New System.Drawing.Point(10, 367)
        Me.lblC51.Name = "lblC51"
        Me.lblC51.Size = New System.Drawing.Size(48, 16)
        Me.lblC51.TabIndex = 643
        Me.lblC51.Text = "c51"
        Me.ToolTip1.SetToolTip(Me.lblC51, "c51 = - a51 / a11")
        '
        'lblAC55
        '
        Me.lblAC55.BackColor = System.Drawing.Color.Transparent
        Me.lblAC55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC55.Location = New System.Drawing.Point(278, 367)
        Me.lblAC55.Name = "lblAC55"
        Me.lblAC55.Size = New System.Drawing.Size(52, 16)
        Me.lblAC55.TabIndex = 642
        Me.lblAC55.Text = "ac55"
        Me.ToolTip1.SetToolTip(Me.lblAC55, "ac55 = c51 * a15")
        '
        'lblAC54
        '
        Me.lblAC54.BackColor = System.Drawing.Color.Transparent
        Me.lblAC54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC54.Location = New System.Drawing.Point(222, 367)
        Me.lblAC54.Name = "lblAC54"
        Me.lblAC54.Size = New System.Drawing.Size(52, 16)
        Me.lblAC54.TabIndex = 641
        Me.lblAC54.Text = "ac54"
        Me.ToolTip1.SetToolTip(Me.lblAC54, "ac54 = c51 * a14")
        '
        'lblAC53
        '
        Me.lblAC53.BackColor = System.Drawing.Color.Transparent
        Me.lblAC53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC53.Location = New System.Drawing.Point(170, 367)
        Me.lblAC53.Name = "lblAC53"
        Me.lblAC53.Size = New System.Drawing.Size(48, 16)
        Me.lblAC53.TabIndex = 640
        Me.lblAC53.Text = "ac53"
        Me.ToolTip1.SetToolTip(Me.lblAC53, "ac53 = c51 * a13")
        '
        'lblAC52
        '
        Me.lblAC52.BackColor = System.Drawing.Color.Transparent
        Me.lblAC52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC52.Location = New System.Drawing.Point(118, 367)
        Me.lblAC52.Name = "lblAC52"
        Me.lblAC52.Size = New System.Drawing.Size(48, 16)
        Me.lblAC52.TabIndex = 639
        Me.lblAC52.Text = "ac52"
        Me.ToolTip1.SetToolTip(Me.lblAC52, "ac52 = c51 * a12")
        '
        'lblAC51
        '
        Me.lblAC51.BackColor = System.Drawing.Color.Transparent
        Me.lblAC51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC51.Location = New System.Drawing.Point(66, 367)
        Me.lblAC51.Name = "lblAC51"
        Me.lblAC51.Size = New System.Drawing.Size(48, 16)
        Me.lblAC51.TabIndex = 638
        Me.lblAC51.Text = "ac51"
        Me.ToolTip1.SetToolTip(Me.lblAC51, "ac51 = c51 * a11")
        '
        'lblB5
        '
        Me.lblB5.BackColor = System.Drawing.Color.Transparent
        Me.lblB5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB5.Location = New System.Drawing.Point(398, 351)
        Me.lblB5.Name = "lblB5"
        Me.lblB5.Size = New System.Drawing.Size(48, 16)
        Me.lblB5.TabIndex = 637
        Me.lblB5.Text = "b5"
        Me.ToolTip1.SetToolTip(Me.lblB5, "b5")
        '
        'lblA55
        '
        Me.lblA55.BackColor = System.Drawing.Color.Transparent
        Me.lblA55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA55.Location = New System.Drawing.Point(278, 351)
        Me.lblA55.Name = "lblA55"
        Me.lblA55.Size = New System.Drawing.Size(52, 16)
        Me.lblA55.TabIndex = 636
        Me.lblA55.Text = "a55"
        Me.ToolTip1.SetToolTip(Me.lblA55, "a55")
        '
        'lblA54
        '
        Me.lblA54.BackColor = System.Drawing.Color.Transparent
        Me.lblA54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA54.Location = New System.Drawing.Point(222, 351)
        Me.lblA54.Name = "lblA54"
        Me.lblA54.Size = New System.Drawing.Size(52, 16)
        Me.lblA54.TabIndex = 635
        Me.lblA54.Text = "a54"
        Me.ToolTip1.SetToolTip(Me.lblA54, "a54")
        '
        'lblA53
        '
        Me.lblA53.BackColor = System.Drawing.Color.Transparent
        Me.lblA53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA53.Location = New System.Drawing.Point(170, 351)
        Me.lblA53.Name = "lblA53"
        Me.lblA53.Size = New System.Drawing.Size(48, 16)
        Me.lblA53.TabIndex = 634
        Me.lblA53.Text = "a53"
        Me.ToolTip1.SetToolTip(Me.lblA53, "a53")
        '
        'lblA52
        '
        Me.lblA52.BackColor = System.Drawing.Color.Transparent
        Me.lblA52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA52.Location = New System.Drawing.Point(118, 351)
        Me.lblA52.Name = "lblA52"
        Me.lblA52.Size = New System.Drawing.Size(48, 16)
        Me.lblA52.TabIndex = 633
        Me.lblA52.Text = "a52"
        Me.ToolTip1.SetToolTip(Me.lblA52, "a52")
        '
        'lblA51
        '
        Me.lblA51.BackColor = System.Drawing.Color.Transparent
        Me.lblA51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA51.Location = New System.Drawing.Point(66, 351)
        Me.lblA51.Name = "lblA51"
        Me.lblA51.Size = New System.Drawing.Size(48, 16)
        Me.lblA51.TabIndex = 632
        Me.lblA51.Text = "a51"
        Me.ToolTip1.SetToolTip(Me.lblA51, "a51")
        '
        'lblBC4
        '
        Me.lblBC4.BackColor = System.Drawing.Color.Transparent
        Me.lblBC4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBC4.Location = New System.Drawing.Point(398, 335)
        Me.lblBC4.Name = "lblBC4"
        Me.lblBC4.Size = New System.Drawing.Size(48, 16)
        Me.lblBC4.TabIndex = 631
        Me.lblBC4.Text = "bc4"
        Me.ToolTip1.SetToolTip(Me.lblBC4, "bc4 = c41 * b1")
        '
        'lblC41
        '
        Me.lblC41.BackColor = System.Drawing.Color.Transparent
        Me.lblC41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC41.Location = New System.Drawing.Point(10, 335)
        Me.lblC41.Name = "lblC41"
        Me.lblC41.Size = New System.Drawing.Size(48, 16)
        Me.lblC41.TabIndex = 630
        Me.lblC41.Text = "c41"
        Me.ToolTip1.SetToolTip(Me.lblC41, "c41 = - a41 / a11")
        '
        'lblAC45
        '
        Me.lblAC45.BackColor = System.Drawing.Color.Transparent
        Me.lblAC45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC45.Location = New System.Drawing.Point(278, 335)
        Me.lblAC45.Name = "lblAC45"
        Me.lblAC45.Size = New System.Drawing.Size(52, 16)
        Me.lblAC45.TabIndex = 629
        Me.lblAC45.Text = "ac45"
        Me.ToolTip1.SetToolTip(Me.lblAC45, "ac45 = c41 * a15")
        '
        'lblAC44
        '
        Me.lblAC44.BackColor = System.Drawing.Color.Transparent
        Me.lblAC44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC44.Location = New System.Drawing.Point(222, 335)
        Me.lblAC44.Name = "lblAC44"
        Me.lblAC44.Size = New System.Drawing.Size(52, 16)
        Me.lblAC44.TabIndex = 628
        Me.lblAC44.Text = "ac44"
        Me.ToolTip1.SetToolTip(Me.lblAC44, "ac44 = c41 * a14")
        '
        'lblAC43
        '
        Me.lblAC43.BackColor = System.Drawing.Color.Transparent
        Me.lblAC43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC43.Location = New System.Drawing.Point(170, 335)
        Me.lblAC43.Name = "lblAC43"
        Me.lblAC43.Size = New System.Drawing.Size(48, 16)
        Me.lblAC43.TabIndex = 627
        Me.lblAC43.Text = "ac43"
        Me.ToolTip1.SetToolTip(Me.lblAC43, "ac43 = c41 * a13")
        '
        'lblAC42
        '
        Me.lblAC42.BackColor = System.Drawing.Color.Transparent
        Me.lblAC42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC42.Location = New System.Drawing.Point(118, 335)
        Me.lblAC42.Name = "lblAC42"
        Me.lblAC42.Size = New System.Drawing.Size(48, 16)
        Me.lblAC42.TabIndex = 626
        Me.lblAC42.Text = "ac42"
        Me.ToolTip1.SetToolTip(Me.lblAC42, "ac42 = c41 * a12")
        '
        'lblAC41
        '
        Me.lblAC41.BackColor = System.Drawing.Color.Transparent
        Me.lblAC41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC41.Location = New System.Drawing.Point(66, 335)
        Me.lblAC41.Name = "lblAC41"
        Me.lblAC41.Size = New System.Drawing.Size(48, 16)
        Me.lblAC41.TabIndex = 625
        Me.lblAC41.Text = "ac41"
        Me.ToolTip1.SetToolTip(Me.lblAC41, "ac41 = c41 * a11")
        '
        'lblB4
        '
        Me.lblB4.BackColor = System.Drawing.Color.Transparent
        Me.lblB4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB4.Location = New System.Drawing.Point(398, 319)
        Me.lblB4.Name = "lblB4"
        Me.lblB4.Size = New System.Drawing.Size(48, 16)
        Me.lblB4.TabIndex = 624
        Me.lblB4.Text = "b4"
        Me.ToolTip1.SetToolTip(Me.lblB4, "b4")
        '
        'lblA45
        '
        Me.lblA45.BackColor = System.Drawing.Color.Transparent
        Me.lblA45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA45.Location = New System.Drawing.Point(278, 319)
        Me.lblA45.Name = "lblA45"
        Me.lblA45.Size = New System.Drawing.Size(52, 16)
        Me.lblA45.TabIndex = 623
        Me.lblA45.Text = "a45"
        Me.ToolTip1.SetToolTip(Me.lblA45, "a45")
        '
        'lblA44
        '
        Me.lblA44.BackColor = System.Drawing.Color.Transparent
        Me.lblA44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA44.Location = New System.Drawing.Point(222, 319)
        Me.lblA44.Name = "lblA44"
        Me.lblA44.Size = New System.Drawing.Size(52, 16)
        Me.lblA44.TabIndex = 622
        Me.lblA44.Text = "a44"
        Me.ToolTip1.SetToolTip(Me.lblA44, "a44")
        '
        'lblA43
        '
        Me.lblA43.BackColor = System.Drawing.Color.Transparent
        Me.lblA43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA43.Location = New System.Drawing.Point(170, 319)
        Me.lblA43.Name = "lblA43"
        Me.lblA43.Size = New System.Drawing.Size(48, 16)
        Me.lblA43.TabIndex = 621
        Me.lblA43.Text = "a43"
        Me.ToolTip1.SetToolTip(Me.lblA43, "a43")
        '
        'lblA42
        '
        Me.lblA42.BackColor = System.Drawing.Color.Transparent
        Me.lblA42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA42.Location = New System.Drawing.Point(118, 319)
        Me.lblA42.Name = "lblA42"
        Me.lblA42.Size = New System.Drawing.Size(48, 16)
        Me.lblA42.TabIndex = 620
        Me.lblA42.Text = "a42"
        Me.ToolTip1.SetToolTip(Me.lblA42, "a42")
        '
        'lblA41
        '
        Me.lblA41.BackColor = System.Drawing.Color.Transparent
        Me.lblA41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA41.Location = New System.Drawing.Point(66, 319)
        Me.lblA41.Name = "lblA41"
        Me.lblA41.Size = New System.Drawing.Size(48, 16)
        Me.lblA41.TabIndex = 619
        Me.lblA41.Text = "a41"
        Me.ToolTip1.SetToolTip(Me.lblA41, "a41")
        '
        'lblBC3
        '
        Me.lblBC3.BackColor = System.Drawing.Color.Transparent
        Me.lblBC3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBC3.Location = New System.Drawing.Point(398, 303)
        Me.lblBC3.Name = "lblBC3"
        Me.lblBC3.Size = New System.Drawing.Size(48, 16)
        Me.lblBC3.TabIndex = 618
        Me.lblBC3.Text = "bc3"
        Me.ToolTip1.SetToolTip(Me.lblBC3, "bc3 = c31 * b1")
        '
        'lblC31
        '
        Me.lblC31.BackColor = System.Drawing.Color.Transparent
        Me.lblC31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC31.Location = New System.Drawing.Point(10, 303)
        Me.lblC31.Name = "lblC31"
        Me.lblC31.Size = New System.Drawing.Size(48, 16)
        Me.lblC31.TabIndex = 617
        Me.lblC31.Text = "c31"
        Me.ToolTip1.SetToolTip(Me.lblC31, "c31 = - a31 / a11")
        '
        'lblAC35
        '
        Me.lblAC35.BackColor = System.Drawing.Color.Transparent
        Me.lblAC35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC35.Location = New System.Drawing.Point(278, 303)
        Me.lblAC35.Name = "lblAC35"
        Me.lblAC35.Size = New System.Drawing.Size(52, 16)
        Me.lblAC35.TabIndex = 616
        Me.lblAC35.Text = "ac35"
        Me.ToolTip1.SetToolTip(Me.lblAC35, "ac35 = c31 * a15")
        '
        'lblAC34
        '
        Me.lblAC34.BackColor = System.Drawing.Color.Transparent
        Me.lblAC34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC34.Location = New System.Drawing.Point(222, 303)
        Me.lblAC34.Name = "lblAC34"
        Me.lblAC34.Size = New System.Drawing.Size(52, 16)
        Me.lblAC34.TabIndex = 615
        Me.lblAC34.Text = "ac34"
        Me.ToolTip1.SetToolTip(Me.lblAC34, "ac34 = c31 * a14")
        '
        'lblAC33
        '
        Me.lblAC33.BackColor = System.Drawing.Color.Transparent
        Me.lblAC33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC33.Location = New System.Drawing.Point(170, 303)
        Me.lblAC33.Name = "lblAC33"
        Me.lblAC33.Size = New System.Drawing.Size(48, 16)
        Me.lblAC33.TabIndex = 614
        Me.lblAC33.Text = "ac33"
        Me.ToolTip1.SetToolTip(Me.lblAC33, "ac33 = c31 * a13")
        '
        'lblAc32
        '
        Me.lblAc32.BackColor = System.Drawing.Color.Transparent
        Me.lblAc32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAc32.Location = New System.Drawing.Point(118, 303)
        Me.lblAc32.Name = "lblAc32"
        Me.lblAc32.Size = New System.Drawing.Size(48, 16)
        Me.lblAc32.TabIndex = 613
        Me.lblAc32.Text = "ac32"
        Me.ToolTip1.SetToolTip(Me.lblAc32, "ac32 = c31 * a12")
        '
        'lblAC31
        '
        Me.lblAC31.BackColor = System.Drawing.Color.Transparent
        Me.lblAC31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC31.Location = New System.Drawing.Point(66, 303)
        Me.lblAC31.Name = "lblAC31"
        Me.lblAC31.Size = New System.Drawing.Size(48, 16)
        Me.lblAC31.TabIndex = 612
        Me.lblAC31.Text = "ac31"
        Me.ToolTip1.SetToolTip(Me.lblAC31, "ac31 = c31 * a11")
        '
        'lblB3
        '
        Me.lblB3.BackColor = System.Drawing.Color.Transparent
        Me.lblB3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB3.Location = New System.Drawing.Point(398, 287)
        Me.lblB3.Name = "lblB3"
        Me.lblB3.Size = New System.Drawing.Size(48, 16)
        Me.lblB3.TabIndex = 611
        Me.lblB3.Text = "b3"
        Me.ToolTip1.SetToolTip(Me.lblB3, "b3")
        '
        'lblA35
        '
        Me.lblA35.BackColor = System.Drawing.Color.Transparent
        Me.lblA35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA35.Location = New System.Drawing.Point(278, 287)
        Me.lblA35.Name = "lblA35"
        Me.lblA35.Size = New System.Drawing.Size(52, 16)
        Me.lblA35.TabIndex = 610
        Me.lblA35.Text = "a35"
        Me.ToolTip1.SetToolTip(Me.lblA35, "a35")
        '
        'lbla34
        '
        Me.lbla34.BackColor = System.Drawing.Color.Transparent
        Me.lbla34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbla34.Location = New System.Drawing.Point(222, 287)
        Me.lbla34.Name = "lbla34"
        Me.lbla34.Size = New System.Drawing.Size(52, 16)
        Me.lbla34.TabIndex = 609
        Me.lbla34.Text = "a34"
        Me.ToolTip1.SetToolTip(Me.lbla34, "a34")
        '
        'lblA33
        '
        Me.lblA33.BackColor = System.Drawing.Color.Transparent
        Me.lblA33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA33.Location = New System.Drawing.Point(170, 287)
        Me.lblA33.Name = "lblA33"
        Me.lblA33.Size = New System.Drawing.Size(48, 16)
        Me.lblA33.TabIndex = 608
        Me.lblA33.Text = "a33"
        Me.ToolTip1.SetToolTip(Me.lblA33, "a33")
        '
        'lblA32
        '
        Me.lblA32.BackColor = System.Drawing.Color.Transparent
        Me.lblA32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA32.Location = New System.Drawing.Point(118, 287)
        Me.lblA32.Name = "lblA32"
        Me.lblA32.Size = New System.Drawing.Size(48, 16)
        Me.lblA32.TabIndex = 607
        Me.lblA32.Text = "a32"
        Me.ToolTip1.SetToolTip(Me.lblA32, "a32")
        '
        'lblA31
        '
        Me.lblA31.BackColor = System.Drawing.Color.Transparent
        Me.lblA31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA31.Location = New System.Drawing.Point(66, 287)
        Me.lblA31.Name = "lblA31"
        Me.lblA31.Size = New System.Drawing.Size(48, 16)
        Me.lblA31.TabIndex = 606
        Me.lblA31.Text = "a31"
        Me.ToolTip1.SetToolTip(Me.lblA31, "a31")
        '
        'lblBC2
        '
        Me.lblBC2.BackColor = System.Drawing.Color.Transparent
        Me.lblBC2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBC2.Location = New System.Drawing.Point(398, 271)
        Me.lblBC2.Name = "lblBC2"
        Me.lblBC2.Size = New System.Drawing.Size(48, 16)
        Me.lblBC2.TabIndex = 605
        Me.lblBC2.Text = "bc2"
        Me.ToolTip1.SetToolTip(Me.lblBC2, "bc2 = c21 * b1")
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(10, 239)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(48, 16)
        Me.Label57.TabIndex = 604
        Me.Label57.Text = "E"
        '
        'lblC21
        '
        Me.lblC21.BackColor = System.Drawing.Color.Transparent
        Me.lblC21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC21.Location = New System.Drawing.Point(10, 271)
        Me.lblC21.Name = "lblC21"
        Me.lblC21.Size = New System.Drawing.Size(48, 16)
        Me.lblC21.TabIndex = 603
        Me.lblC21.Text = "c21"
        Me.ToolTip1.SetToolTip(Me.lblC21, "c21 = - a21 / a11")
        '
        'lblAC25
        '
        Me.lblAC25.BackColor = System.Drawing.Color.Transparent
        Me.lblAC25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC25.Location = New System.Drawing.Point(278, 271)
        Me.lblAC25.Name = "lblAC25"
        Me.lblAC25.Size = New System.Drawing.Size(52, 16)
        Me.lblAC25.TabIndex = 602
        Me.lblAC25.Text = "ac25"
        Me.ToolTip1.SetToolTip(Me.lblAC25, "ac25 = c21 * a15")
        '
        'lblAC24
        '
        Me.lblAC24.BackColor = System.Drawing.Color.Transparent
        Me.lblAC24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC24.Location = New System.Drawing.Point(222, 271)
        Me.lblAC24.Name = "lblAC24"
        Me.lblAC24.Size = New System.Drawing.Size(52, 16)
        Me.lblAC24.TabIndex = 601
        Me.lblAC24.Text = "ac24"
        Me.ToolTip1.SetToolTip(Me.lblAC24, "ac24 = c21 * a14")
        '
        'lblAC23
        '
        Me.lblAC23.BackColor = System.Drawing.Color.Transparent
        Me.lblAC23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC23.Location = New System.Drawing.Point(170, 271)
        Me.lblAC23.Name = "lblAC23"
        Me.lblAC23.Size = New System.Drawing.Size(48, 16)
        Me.lblAC23.TabIndex = 600
        Me.lblAC23.Text = "ac23"
        Me.ToolTip1.SetToolTip(Me.lblAC23, "ac23 =c21 * a13")
        '
        'lblAC22
        '
        Me.lblAC22.BackColor = System.Drawing.Color.Transparent
        Me.lblAC22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC22.Location = New System.Drawing.Point(118, 271)
        Me.lblAC22.Name = "lblAC22"
        Me.lblAC22.Size = New System.Drawing.Size(48, 16)
        Me.lblAC22.TabIndex = 599
        Me.lblAC22.Text = "ac22"
        Me.ToolTip1.SetToolTip(Me.lblAC22, "ac22 = c21 * a12")
        '
        'lblAC21
        '
        Me.lblAC21.BackColor = System.Drawing.Color.Transparent
        Me.lblAC21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC21.Location = New System.Drawing.Point(66, 271)
        Me.lblAC21.Name = "lblAC21"
        Me.lblAC21.Size = New System.Drawing.Size(48, 16)
        Me.lblAC21.TabIndex = 598
        Me.lblAC21.Text = "ac21"
        Me.ToolTip1.SetToolTip(Me.lblAC21, "ac21 = c21 * a11")
        '
        'lblB2
        '
        Me.lblB2.BackColor = System.Drawing.Color.Transparent
        Me.lblB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB2.Location = New System.Drawing.Point(398, 255)
        Me.lblB2.Name = "lblB2"
        Me.lblB2.Size = New System.Drawing.Size(48, 16)
        Me.lblB2.TabIndex = 597
        Me.lblB2.Text = "b2"
        Me.ToolTip1.SetToolTip(Me.lblB2, "= b2")
        '
        'lblA25
        '
        Me.lblA25.BackColor = System.Drawing.Color.Transparent
        Me.lblA25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA25.Location = New System.Drawing.Point(278, 255)
        Me.lblA25.Name = "lblA25"
        Me.lblA25.Size = New System.Drawing.Size(52, 16)
        Me.lblA25.TabIndex = 596
        Me.lblA25.Text = "a25"
        Me.ToolTip1.SetToolTip(Me.lblA25, "= a25")
        '
        'lblA24
        '
        Me.lblA24.BackColor = System.Drawing.Color.Transparent
        Me.lblA24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA24.Location = New System.Drawing.Point(222, 255)
        Me.lblA24.Name = "lblA24"
        Me.lblA24.Size = New System.Drawing.Size(52, 16)
        Me.lblA24.TabIndex = 595
        Me.lblA24.Text = "a24"
        Me.ToolTip1.SetToolTip(Me.lblA24, "= a24")
        '
        'lblA23
        '
        Me.lblA23.BackColor = System.Drawing.Color.Transparent
        Me.lblA23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA23.Location = New System.Drawing.Point(170, 255)
        Me.lblA23.Name = "lblA23"
        Me.lblA23.Size = New System.Drawing.Size(48, 16)
        Me.lblA23.TabIndex = 594
        Me.lblA23.Text = "a23"
        Me.ToolTip1.SetToolTip(Me.lblA23, "= a23")
        '
        'lblA22
        '
        Me.lblA22.BackColor = System.Drawing.Color.Transparent
        Me.lblA22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA22.Location = New System.Drawing.Point(118, 255)
        Me.lblA22.Name = "lblA22"
        Me.lblA22.Size = New System.Drawing.Size(48, 16)
        Me.lblA22.TabIndex = 593
        Me.lblA22.Text = "a22"
        Me.ToolTip1.SetToolTip(Me.lblA22, "= a22")
        '
        'lblA21
        '
        Me.lblA21.BackColor = System.Drawing.Color.Transparent
        Me.lblA21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA21.Location = New System.Drawing.Point(66, 255)
        Me.lblA21.Name = "lblA21"
        Me.lblA21.Size = New System.Drawing.Size(48, 16)
        Me.lblA21.TabIndex = 592
        Me.lblA21.Text = "a21"
        Me.ToolTip1.SetToolTip(Me.lblA21, "= a21")
        '
        'lblB1
        '
        Me.lblB1.BackColor = System.Drawing.Color.Transparent
        Me.lblB1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB1.Location = New System.Drawing.Point(398, 239)
        Me.lblB1.Name = "lblB1"
        Me.lblB1.Size = New System.Drawing.Size(48, 16)
        Me.lblB1.TabIndex = 591
        Me.lblB1.Text = "b1"
        Me.ToolTip1.SetToolTip(Me.lblB1, "= b1")
        '
        'lblA15
        '
        Me.lblA15.BackColor = System.Drawing.Color.Transparent
        Me.lblA15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub
End Class
