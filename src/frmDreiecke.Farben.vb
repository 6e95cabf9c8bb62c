' Handles the color settings of the triangle form. A reset button restores fixed default colors on
' labels, text boxes and combo boxes, then reruns the clear and start handlers. Double-clicking a
' colored field, or pressing a color button, opens frmColor to change one color. Each opener
' follows the same order: it copies the target's current color into lblNewColor, stores a numeric
' code in the shared field bolColor, shows frmColor, and then copies that color into
' frmColor.lblNew. Since bolColor is a single shared field, a second opener overwrites the code
' left by the first.
Option Strict Off
Option Explicit On

Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    Private Sub btColorReset_Click(sender As System.Object, e As System.EventArgs) Handles btColorReset.Click

        ' Reset der Farben
        ' Hauptfarben
        lblBG.BackColor = Color.FromArgb(CType(-16777216, Integer))
        ' The three corner labels get the same background value as lblBG, and all three share one
        ' foreground value.
        lblA.BackColor = Color.FromArgb(CType(-16777216, Integer))
        lblB.BackColor = Color.FromArgb(CType(-16777216, Integer))
        lblC.BackColor = Color.FromArgb(CType(-16777216, Integer))
        lblA.ForeColor = Color.FromArgb(CType(-9868951, Integer))
        lblB.ForeColor = Color.FromArgb(CType(-9868951, Integer))
        lblC.ForeColor = Color.FromArgb(CType(-9868951, Integer))

        'Hilgirungsfarben Hintergund und Schrift
        txtSA.BackColor = Color.FromArgb(CType(-65536, Integer))
        txtSB.BackColor = Color.FromArgb(CType(-16711936, Integer))
        txtSC.BackColor = Color.FromArgb(CType(-12004916, Integer))
        txtHA.BackColor = Color.FromArgb(CType(-16711681, Integer))
        txtHB.BackColor = Color.FromArgb(CType(-16711681, Integer))
        txtHC.BackColor = Color.FromArgb(CType(-16711681, Integer))
        txtRU.BackColor = Color.FromArgb(CType(-256, Integer))
        txtRI.BackColor = Color.FromArgb(CType(-65281, Integer))
        txtWHA.BackColor = Color.FromArgb(CType(-18751, Integer))
        txtWHB.BackColor = Color.FromArgb(CType(-18751, Integer))
        txtWHC.BackColor = Color.FromArgb(CType(-18751, Integer))
        txtSHA.BackColor = Color.FromArgb(CType(-1120086, Integer))
        txtSHB.BackColor = Color.FromArgb(CType(-1120086, Integer))
        txtSHC.BackColor = Color.FromArgb(CType(-1120086, Integer))
        cbMSA.BackColor = Color.FromArgb(CType(-1120086, Integer))
        cbMSB.BackColor = Color.FromArgb(CType(-1120086, Integer))
        cbMSC.BackColor = Color.FromArgb(CType(-1120086, Integer))
        ' The clear and start handlers run with the same sender and event args only after every
        ' color is assigned, so they run with the restored colors already in place.
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    Private Sub txtSA_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtSA.DoubleClick

        ' lblNewColor holds the color being edited on this form and is filled before the dialog
        ' opens.
        lblNewColor.BackColor = txtSA.BackColor
        ' Code 1 marks txtSA as the target. Each handler in this file writes a different code from
        ' 1 to 17, so a new target needs an unused number.
        bolColor = 1
        frmColor.Show()
        ' Referencing frmColor by its type name uses the Visual Basic default form instance, so
        ' Show and this assignment act on the same form, and its preview starts with the clicked
        ' field's color.
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub txtSB_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtSB.DoubleClick

        lblNewColor.BackColor = txtSB.BackColor
        bolColor = 2
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub txtSC_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtSC.DoubleClick

        lblNewColor.BackColor = txtSC.BackColor
        bolColor = 3
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub txtHA_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtHA.DoubleClick

        lblNewColor.BackColor = txtHA.BackColor
        bolColor = 4
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub txtHB_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtHB.DoubleClick

        lblNewColor.BackColor = txtHB.BackColor
        bolColor = 5
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub txtHC_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtHC.DoubleClick

        lblNewColor.BackColor = txtHC.BackColor
        bolColor = 6
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub
    ''' <summary>
    ''' Codes 7 and 8 distinguish txtRU and txtRI, which have their own reset values.
    ''' </summary>
    Private Sub txtRU_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtRU.DoubleClick

        lblNewColor.BackColor = txtRU.BackColor
        bolColor = 7
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub txtRI_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtRI.DoubleClick

        lblNewColor.BackColor = txtRI.BackColor
        bolColor = 8
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub
    ''' <summary>
    ''' Codes 9 to 11 cover txtWHA to txtWHC, which reset to one shared value but still each get
    ''' their own code.
    ''' </summary>
    Private Sub txtWHA_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtWHA.DoubleClick

        lblNewColor.BackColor = txtWHA.BackColor
        bolColor = 9
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub txtWHB_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtWHB.DoubleClick

        lblNewColor.BackColor = txtWHB.BackColor
        bolColor = 10
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub txtWHC_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtWHC.DoubleClick

        lblNewColor.BackColor = txtWHC.BackColor
        bolColor = 11
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub txtSHA_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtSHA.DoubleClick

        lblNewColor.BackColor = txtSHA.BackColor
        bolColor = 12
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub txtSHB_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtSHB.DoubleClick

        lblNewColor.BackColor = txtSHB.BackColor
        bolColor = 13
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub txtSHC_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtSHC.DoubleClick

        lblNewColor.BackColor = txtSHC.BackColor
        bolColor = 14
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub lblColMS_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblColMS.DoubleClick

        ' A single double-click on lblColMS stands for the three combo boxes and reads only
        ' cbMSA's color as the start value. After a reset, all three combo boxes share one value.
        lblNewColor.BackColor = cbMSA.BackColor
        bolColor = 15
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub

    Private Sub btBackground_Click(sender As System.Object, e As System.EventArgs) Handles btBackground.Click

        ' Code 16 targets the background. Its start color comes from lblBG, whose reset value the
        ' corner labels also receive.
        lblNewColor.BackColor = lblBG.BackColor
        bolColor = 16
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub

    Private Sub btSchriftfarbe_Click(sender As System.Object, e As System.EventArgs) Handles btSchriftfarbe.Click

        ' The font color starts from lblA.ForeColor alone under code 17. After a reset, lblB and
        ' lblC carry the same value.
        lblNewColor.BackColor = lblA.ForeColor
        bolColor = 17
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor

    End Sub
End Class
