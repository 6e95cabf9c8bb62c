' Color-codes the unit pickers of a unit-conversion form and re-runs an input handler whenever a
' unit changes. Each combo box for area, volume and power routes its TextChanged event into its
' Click handler, so typing a unit and picking one from the list take the same path. The Click
' handler compares the box text against a fixed list of unit labels. It paints the box Aqua for a
' listed label and SandyBrown for anything else, then calls the change handler of that quantity's
' first input text box. Both boxes of a pair call the same input handler, so changing either the
' source or the target unit re-runs it.
Partial Public Class frmUmrechnungen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Forwarding here means a typed or pasted unit is checked and colored on every keystroke, not
    ''' only when the list is clicked.
    ''' </summary>
    Private Sub cbFE1_TextChanged(sender As Object, e As EventArgs) Handles cbFE1.TextChanged
        cbFE1_Click(sender, e)
    End Sub

    Private Sub cbFE1_Click(sender As Object, e As EventArgs) Handles cbFE1.Click
        ' A label counts as known only if it equals one of the listed strings in full, including
        ' the parenthesized name. A partly typed entry such as "km²" falls to Case Else, so the
        ' box stays SandyBrown until the whole label is present.
        Select Case cbFE1.Text
            Case "km² (Quadratkilometer)"
                cbFE1.BackColor = Color.Aqua
            Case "m² (Quadratmeter)"
                cbFE1.BackColor = Color.Aqua
            Case "dm² (Quadratdezimeter)"
                cbFE1.BackColor = Color.Aqua
            Case "cm² (Quadratzentimeter)"
                cbFE1.BackColor = Color.Aqua
            Case "mm² (Quadratmillimeter)"
                cbFE1.BackColor = Color.Aqua
            Case "a (Ar)"
                cbFE1.BackColor = Color.Aqua
            Case "ha (Hektar)"
                cbFE1.BackColor = Color.Aqua
            Case "b (Barn)"
                cbFE1.BackColor = Color.Aqua
            Case Else
                cbFE1.BackColor = Color.SandyBrown
        End Select

        ' This runs after the color is set, whatever the outcome. The combo box is passed on as
        ' sender, so the called handler receives the combo box rather than its own text box.
        txtF1_TextChanged(sender, e)

    End Sub

    Private Sub cbFE2_TextChanged(sender As Object, e As EventArgs) Handles cbFE2.TextChanged
        cbFE2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Mirrors cbFE1_Click for the second area box, with the same eight labels. It still calls
    ''' txtF1_TextChanged, so changing the target unit re-runs the handler for the first area input.
    ''' </summary>
    Private Sub cbFE2_Click(sender As Object, e As EventArgs) Handles cbFE2.Click
        Select Case cbFE2.Text
            Case "km² (Quadratkilometer)"
                cbFE2.BackColor = Color.Aqua
            Case "m² (Quadratmeter)"
                cbFE2.BackColor = Color.Aqua
            Case "dm² (Quadratdezimeter)"
                cbFE2.BackColor = Color.Aqua
            Case "cm² (Quadratzentimeter)"
                cbFE2.BackColor = Color.Aqua
            Case "mm² (Quadratmillimeter)"
                cbFE2.BackColor = Color.Aqua
            Case "a (Ar)"
                cbFE2.BackColor = Color.Aqua
            Case "ha (Hektar)"
                cbFE2.BackColor = Color.Aqua
            Case "b (Barn)"
                cbFE2.BackColor = Color.Aqua
            Case Else
                cbFE2.BackColor = Color.SandyBrown
        End Select

        txtF1_TextChanged(sender, e)

    End Sub

    Private Sub cbVE1_TextChanged(sender As Object, e As EventArgs) Handles cbVE1.TextChanged
        cbVE1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' This is the volume counterpart, with eight labels ranging from km³ to ml. Each must match
    ''' exactly to get Aqua.
    ''' </summary>
    Private Sub cbVE1_Click(sender As Object, e As EventArgs) Handles cbVE1.Click
        Select Case cbVE1.Text
            Case "km³ (Kubikkilometer)"
                cbVE1.BackColor = Color.Aqua
            Case "m³ (Kubikmeter)"
                cbVE1.BackColor = Color.Aqua
            Case "dm³ (Kubikdezimeter)"
                cbVE1.BackColor = Color.Aqua
            Case "cm³ (Kubikzentimeter)"
                cbVE1.BackColor = Color.Aqua
            Case "l (Liter)"
                cbVE1.BackColor = Color.Aqua
            Case "hl (Hektoliter)"
                cbVE1.BackColor = Color.Aqua
            Case "cl (Zentiliter)"
                cbVE1.BackColor = Color.Aqua
            Case "ml (Milliliter)"
                cbVE1.BackColor = Color.Aqua
            Case Else
                cbVE1.BackColor = Color.SandyBrown
        End Select

        ' Volume changes re-run the first volume input's handler, just as area changes re-run the
        ' first area input's handler.
        txtV1_TextChanged(sender, e)

    End Sub

    Private Sub cbVE2_TextChanged(sender As Object, e As EventArgs) Handles cbVE2.TextChanged
        cbVE2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same check as cbVE1_Click for the second volume box. Its call also goes to
    ''' txtV1_TextChanged, not to a handler of its own.
    ''' </summary>
    Private Sub cbVE2_Click(sender As Object, e As EventArgs) Handles cbVE2.Click
        Select Case cbVE2.Text
            Case "km³ (Kubikkilometer)"
                cbVE2.BackColor = Color.Aqua
            Case "m³ (Kubikmeter)"
                cbVE2.BackColor = Color.Aqua
            Case "dm³ (Kubikdezimeter)"
                cbVE2.BackColor = Color.Aqua
            Case "cm³ (Kubikzentimeter)"
                cbVE2.BackColor = Color.Aqua
            Case "l (Liter)"
                cbVE2.BackColor = Color.Aqua
            Case "hl (Hektoliter)"
                cbVE2.BackColor = Color.Aqua
            Case "cl (Zentiliter)"
                cbVE2.BackColor = Color.Aqua
            Case "ml (Milliliter)"
                cbVE2.BackColor = Color.Aqua
            Case Else
                cbVE2.BackColor = Color.SandyBrown
        End Select

        txtV1_TextChanged(sender, e)

    End Sub

    Private Sub cbLE1_TextChanged(sender As Object, e As EventArgs) Handles cbLE1.TextChanged
        cbLE1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The power box has seven labels. "VA (Voltampere)" and "va (va = Blindleistung)" are separate
    ''' entries, each needing its own exact text.
    ''' </summary>
    Private Sub cbLE1_Click(sender As Object, e As EventArgs) Handles cbLE1.Click
        Select Case cbLE1.Text
            Case "W (Watt)"
                cbLE1.BackColor = Color.Aqua
            Case "kW (Kilowatt)"
                cbLE1.BackColor = Color.Aqua
            Case "VA (Voltampere)"
                cbLE1.BackColor = Color.Aqua
            Case "va (va = Blindleistung)"
                cbLE1.BackColor = Color.Aqua
            Case "Nm/s (Newtonmeter pro s)"
                cbLE1.BackColor = Color.Aqua
            Case "J/s (Joule pro s)"
                cbLE1.BackColor = Color.Aqua
            Case "m²kg/s³"
                cbLE1.BackColor = Color.Aqua
            Case Else
                cbLE1.BackColor = Color.SandyBrown
        End Select

        txtL1_TextChanged(sender, e)

    End Sub

    Private Sub cbLE2_TextChanged(sender As Object, e As EventArgs) Handles cbLE2.TextChanged
        cbLE2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The second power box repeats the seven power labels. Like the first, it then calls
    ''' txtL1_TextChanged.
    ''' </summary>
    Private Sub cbLE2_Click(sender As Object, e As EventArgs) Handles cbLE2.Click
        Select Case cbLE2.Text
            Case "W (Watt)"
                cbLE2.BackColor = Color.Aqua
            Case "kW (Kilowatt)"
                cbLE2.BackColor = Color.Aqua
            Case "VA (Voltampere)"
                cbLE2.BackColor = Color.Aqua
            Case "va (va = Blindleistung)"
                cbLE2.BackColor = Color.Aqua
            Case "Nm/s (Newtonmeter pro s)"
                cbLE2.BackColor = Color.Aqua
            Case "J/s (Joule pro s)"
                cbLE2.BackColor = Color.Aqua
            Case "m²kg/s³"
                cbLE2.BackColor = Color.Aqua
            Case Else
                cbLE2.BackColor = Color.SandyBrown
        End Select

        txtL1_TextChanged(sender, e)

    End Sub

    ''' <summary>
    ''' Follows the same forwarding pattern as the other boxes, sending every text change on to
    ''' cbZE1_Click.
    ''' </summary>
    Private Sub cbZE1_TextChanged(sender As Object, e As EventArgs) Handles cbZE1.TextChanged
        cbZE1_Click(sender, e)
    End Sub

End Class
