''' <summary>
''' The form has two independent parts. A 3×3 input A gives its inverse in B, and a 2×2 input C
''' gives its inverse in D. Messages and zoom labels call the C/D pair B and B'. Cell names give the
''' row counted from 1, then the column counted from 0; for example, A21 is the second row, second
''' column.
''' </summary>
Public Class frmMatrixRBKehrmatrix

    Dim dA10, dA11, dA12, dA20, dA21, dA22, dA30, dA31, dA32 As Double
    Dim dC10, dC11, dC12, dC20, dC21, dC22, dC30, dC31, dC32 As Double
    Dim SpA, ZeiA, SpB, ZeiB As Integer
    Dim iA As MsgBoxResult


    '========================================================================================
    ' Bilden der Kehrmatrix von A bzw. B
    ' (Eine Kehrmatrix wird auch kommutative Matrix zu A bzw. B genannt)
    '========================================================================================


    '|--------------------------------------------------------------------|
    '| Start der Kehrmatrixbildung                                        |
    '| von Matrix A                                                       |
    '|--------------------------------------------------------------------|
    Private Sub btStartA_Click(sender As Object, e As EventArgs) Handles btStartA.Click

        ' Any runtime error from here on jumps to Err. The usual source is CDbl on a cell whose
        ' text is not a number, such as a lone "-".
        On Error GoTo Err

        ' This call only sets SpA and ZeiA and shows a message on a mismatch; the next line
        ' decides whether to stop. An empty A gives 0 = 0 and passes, every cell then reads as 0,
        ' and the zero-determinant message appears. A 2×2 typed into the top-left corner also
        ' passes with 2 = 2. Its third row and column read as 0, so its determinant is 0 as well.
        MatrixBedingung_pruefenA() 'Bedingung prüfen :  Spaltenzahl = Zeilenzahl

        'Falls Matrix A nicht eingegeben wurde(Sp1=0, Sp2=1, Sp3=2) mit Exit Sub verlassen
        If ZeiA = SpA Then Else Exit Sub
        'Leere Zellen prüfen.Leere Zellen erhalten den Wert "0".
        If A10.Text = "" Then dA10 = 0.0 Else dA10 = CDbl(A10.Text)
        ' CDbl follows the current culture, so the decimal separator typed must match it. If a
        ' conversion fails, control goes to Err before any B cell is written.
        If A11.Text = "" Then dA11 = 0.0 Else dA11 = CDbl(A11.Text)
        If A12.Text = "" Then dA12 = 0.0 Else dA12 = CDbl(A12.Text)
        If A20.Text = "" Then dA20 = 0.0 Else dA20 = CDbl(A20.Text)
        If A21.Text = "" Then dA21 = 0.0 Else dA21 = CDbl(A21.Text)
        If A22.Text = "" Then dA22 = 0.0 Else dA22 = CDbl(A22.Text)
        If A30.Text = "" Then dA30 = 0.0 Else dA30 = CDbl(A30.Text)
        If A31.Text = "" Then dA31 = 0.0 Else dA31 = CDbl(A31.Text)
        If A32.Text = "" Then dA32 = 0.0 Else dA32 = CDbl(A32.Text)

        'Falls notwendig Zellen ausblenden
        Call AusblendenAB()

        'Determinante von A berechnen.Sie wird als Ergebnis auch in lblDetA.Text abgelegt.
        Dim dDetA As Double = dA10 * (dA21 * dA32 - dA22 * dA31) - (dA20 * (dA11 * dA32 - dA12 * dA31)) _
        + dA30 * (dA11 * dA22 - dA12 * dA21)

        ' The formula above expands along the first column A10, A20, A30. Each entry is multiplied
        ' by the 2×2 minor left after removing its row and column, and the middle term gets the
        ' minus sign. Example: diag(2, 3, 4) gives 2*(3*4 - 0) - 0 + 0 = 24. The value is shown
        ' before the zero check, so a singular A still displays its determinant 0.
        lblDetA.Text = dDetA    'Determinante von A wird auch in lblDetA abgelegt

        'Wenn Determinante von A=0, dann existiert keine Kehrmatrix
        If dDetA = 0 Then
            iA = MsgBox("Die Determinante von A ist gleich 0." & vbNewLine & _
                        "Die Kehrmtrix von A existiert nicht!", MsgBoxStyle.Information, "Kehrmatrix")
            ' B is left untouched. Any edit to A since the last result has already cleared B
            ' through the TextChanged handlers.
            Exit Sub
        End If

        'Kehrmatrix von A berechnen
        dC10 = (dA21 * dA32 - dA22 * dA31) / dDetA
        ' dC10 above and the eight lines of this block each hold the cofactor of the A cell with
        ' the same digits, divided by dDetA. The minus sign sits on the cells whose row and column
        ' indices add up to an odd number. Example: A = diag(2, 3, 4) has det 24, so dC10 = 12/24
        ' = 0.5, dC21 = 8/24 = 0.333..., dC32 = 6/24 = 0.25, and all other dC are 0.
        dC11 = -(dA20 * dA32 - dA22 * dA30) / dDetA
        dC12 = (dA20 * dA31 - dA21 * dA30) / dDetA

        dC20 = -(dA11 * dA32 - dA12 * dA31) / dDetA
        dC21 = (dA10 * dA32 - dA12 * dA30) / dDetA
        dC22 = -(dA10 * dA31 - dA11 * dA30) / dDetA

        dC30 = (dA11 * dA22 - dA12 * dA21) / dDetA
        dC31 = -(dA10 * dA22 - dA12 * dA20) / dDetA
        dC32 = (dA10 * dA21 - dA11 * dA20) / dDetA

        'Kehrmatrix in der Matrix B ablegen
        B10.Text = dC10
        ' B is filled transposed: the cofactors of row r of A (dC r0..r2) go into column r-1 of B.
        ' This turns the cofactor matrix into the adjugate, so B is adj(A) / det(A). If these
        ' targets were swapped to a row-by-row copy, B would show the transpose of the inverse,
        ' which equals the inverse only for a symmetric A.
        B20.Text = dC11
        B30.Text = dC12

        B11.Text = dC20
        B21.Text = dC21
        B31.Text = dC22

        B12.Text = dC30
        B22.Text = dC31
        B32.Text = dC32


        Exit Sub
Err:
        ' This message is also shown for errors other than a lone sign, since every error after On
        ' Error ends here.
        iA = MsgBox("Es ist ein Fehler aufgetreten." & vbNewLine & _
                    "Vermutlich ist ein verwaistes Vorzeichen" & vbNewLine & _
                    "in A die Ursache des Fehlers.", MsgBoxStyle.Critical, "### Fehler ###")
    End Sub

    '|--------------------------------------------------------------------|
    '| Start der Inversbildung von Matrix B                               |
    '|--------------------------------------------------------------------|
    Private Sub btStartB_Click(sender As Object, e As EventArgs) Handles btStartB.Click

        On Error GoTo Err

        ' This call sets SpB and ZeiB from the C grid by the same rules as for A. An empty C
        ' passes with 0 = 0 and then shows the zero-determinant message.
        MatrixBedingung_pruefenC()
        'Falls Matrix C nicht eingegeben wurde (Sp1=0, Sp2=1, Sp3=2) Procedur verlassen
        If ZeiB = SpB Then Else Exit Sub
        'Leere Zellen prüfen. Leere Zellen erhalten den Wert "0".
        If C10.Text = "" Then dC10 = 0.0 Else dC10 = CDbl(C10.Text)
        ' Empty cells read as 0, so a C with only C10 filled passes the size check as 1×1. Its
        ' determinant is then C10 * 0 - 0 = 0.
        If C11.Text = "" Then dC11 = 0.0 Else dC11 = CDbl(C11.Text)
        If C20.Text = "" Then dC20 = 0.0 Else dC20 = CDbl(C20.Text)
        If C21.Text = "" Then dC21 = 0.0 Else dC21 = CDbl(C21.Text)

        'Falls notwendig Zellen ausblenden
        Call AusblendenCD()

        'Determinante von B berechnen.Als Ergebnis auch in lblDetC.Text abgelegt.
        Dim detMatB As Double = dC10 * dC21 - dC11 * dC20
        ' Example: [[4, 7], [2, 6]] gives 4*6 - 7*2 = 10. The value is displayed before the zero
        ' check.
        lblDetC.Text = detMatB 'Determinante von B wird auch in lblDetC abgelegt

        'Wenn Determinante von B = 0, dann existiert keine Kehrmatrix
        If detMatB = 0 Then
            iA = MsgBox("Die Determinante von B ist gleich 0." & vbNewLine & _
                        "Die Kehrmtrix von B existiert nicht!", MsgBoxStyle.Information, "Kehrmatrix")
            Exit Sub
        End If

        'Kehrmatrix von B berechnen
        Dim dInvD10 As Double = dC21 / detMatB
        ' With C = [[a, b], [c, d]], the inverse is [[d, -b], [-c, a]] / det. dInvD10 above is
        ' d/det. Example: [[4, 7], [2, 6]] has det 10 and gives D = [[0.6, -0.7], [-0.2, 0.4]].
        Dim dInvD20 As Double = -dC20 / detMatB
        Dim dInvD11 As Double = -dC11 / detMatB
        Dim dInvD21 As Double = dC10 / detMatB

        'Kehrmartrix Platz in der Matrix D geben
        D10.Text = dInvD10
        ' The first digit of a cell name is the row and the second is the column, so D20 (second
        ' row, first column) receives -c/det and D11 receives -b/det.
        D20.Text = dInvD20
        D11.Text = dInvD11
        D21.Text = dInvD21

        Exit Sub
Err:
        ' The VB error number is added to the message title to tell the causes apart.
        Dim Fehlernummer As Integer = Err.Number
        iA = MsgBox("Es ist ein Fehler aufgetreten." & vbNewLine & _
                    "Vermutlich ist ein verwaistes Vorzeichen" & vbNewLine & _
                    "oder eine leere Zelle in der Matrix B" & vbNewLine & _
                    "die Ursache des Fehlers.", MsgBoxStyle.Critical, "### Fehler ### " & Fehlernummer)
    End Sub


    '-----------------------------------------------------------------------
    'Die Matrix A ist der 3x3 Gleichungssatz.A muss eine quadratische Matrix sein.
    'so daß für die Spaltenzahl und die Zeilenanzahl gilt : Spaltenzahl = Zeilenanzahl.
    'Die Spaltenzahl muß gleich der Zeilenanzahl sein.
    Private Sub A10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A10.KeyPress

        ' The value from GueltigeZeichen is handled in two ways. 1000, 1043, 1044 and 1045 trigger
        ' the edits below, and any other value is used as the character code that reaches the box.
        Dim sText As String = A10.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                A10.Text = "+" & A10.Text           'Zahl positiv
                ' Assigning Text moves the caret to the start. This puts it back at the end so
                ' that further digits follow the number.
                A10.Select(Len(A10.Text), 1)        'Setzt den Cursor an das Ende des Textes
                ' 0 replaces the pressed key, so only the prefixed sign appears and the key itself
                ' is not inserted as well.
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                A10.Text = "-" + A10.Text           'Zahl negativ
                A10.Select(Len(A10.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                ' The old content is dropped and replaced by "0", and the comma key is let through
                ' at the caret at the end. The cell then reads "0,", ready for the decimals.
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                A10.Text = "0"                      'Zahl löschen
                A10.Select(Len(A10.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                ' The caret is moved to the end first, so the passed backspace removes the last
                ' character wherever the user had clicked.
                sKey = Asc(Chr(8))                  'Backspace
                A10.Select(Len(A10.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        ' Whatever sKey holds now becomes the typed character. After the sign cases this is
        ' Chr(0).
        e.KeyChar = Chr(sKey)

    End Sub
    '-----------------------------------------------------------------------
    'Die Matrix A ist der 3x3 Gleichungssatz.A muss eine quadratische Matrix sein.
    'so daß für die Spaltenzahl und die Zeilenanzahl gilt :Spaltenzahl = Zeilenanzahl.
    'Die Spaltenzahl muß gleich der Zeilenanzahl sein.
    Private Sub A11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A11.KeyPress

        ' Same key handling as A10_KeyPress, applied to A11.
        Dim sText As String = A11.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                A11.Text = "+" & A11.Text           'Zahl positiv
                A11.Select(Len(A11.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                A11.Text = "-" + A11.Text           'Zahl negativ
                A11.Select(Len(A11.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                A11.Text = "0"                      'Zahl löschen
                A11.Select(Len(A11.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                sKey = Asc(Chr(8))                  'Backspace
                A11.Select(Len(A11.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        e.KeyChar = Chr(sKey)

    End Sub
    '-----------------------------------------------------------------------
    'Die Matrix A ist der 3x3 Gleichungssatz.A muss eine quadratische Matrix sein.
    'so daß für die Spaltenzahl und die Zeilenanzahl gilt :Spaltenzahl = Zeilenanzahl.
    'Die Spaltenzahl muß gleich der Zeilenanzahl sein.
    Private Sub A12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A12.KeyPress

        ' Same key handling as A10_KeyPress, applied to A12.
        Dim sText As String = A12.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                A12.Text = "+" & A12.Text           'Zahl positiv
                A12.Select(Len(A12.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                A12.Text = "-" + A12.Text           'Zahl negativ
                A12.Select(Len(A12.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                A12.Text = "0"                      'Zahl löschen
                A12.Select(Len(A12.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                sKey = Asc(Chr(8))                  'Backspace
                A12.Select(Len(A12.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        e.KeyChar = Chr(sKey)

    End Sub
    '-----------------------------------------------------------------------
    'Die Matrix A ist der 3x3 Gleichungssatz.A muss eine quadratische Matrix sein.
    'so daß für die Spaltenzahl und die Zeilenanzahl gilt :Spaltenzahl = Zeilenanzahl.
    'Die Spaltenzahl muß gleich der Zeilenanzahl sein.
    Private Sub A20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A20.KeyPress

        ' Same key handling as A10_KeyPress, applied to A20.
        Dim sText As String = A20.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                A20.Text = "+" & A20.Text           'Zahl positiv
                A20.Select(Len(A20.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                A20.Text = "-" + A20.Text           'Zahl negativ
                A20.Select(Len(A20.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                A20.Text = "0"                      'Zahl löschen
                A20.Select(Len(A20.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                sKey = Asc(Chr(8))                  'Backspace
                A20.Select(Len(A20.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        e.KeyChar = Chr(sKey)

    End Sub
    '-----------------------------------------------------------------------
    'Die Matrix A ist der 3x3 Gleichungssatz.A muss eine quadratische Matrix sein.
    'so daß für die Spaltenzahl und die Zeilenanzahl gilt :Spaltenzahl = Zeilenanzahl.
    'Die Spaltenzahl muß gleich der Zeilenanzahl sein.
    Private Sub A21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A21.KeyPress

        ' Same key handling as A10_KeyPress, applied to A21.
        Dim sText As String = A21.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                A21.Text = "+" & A21.Text           'Zahl positiv
                A21.Select(Len(A21.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                A21.Text = "-" + A21.Text           'Zahl negativ
                A21.Select(Len(A21.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                A21.Text = "0"                      'Zahl löschen
                A21.Select(Len(A21.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                sKey = Asc(Chr(8))                  'Backspace
                A21.Select(Len(A21.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        e.KeyChar = Chr(sKey)

    End Sub
    '-----------------------------------------------------------------------
    'Die Matrix A ist der 3x3 Gleichungssatz.A muss eine quadratische Matrix sein.
    'so daß für die Spaltenzahl und die Zeilenanzahl gilt :Spaltenzahl = Zeilenanzahl.
    'Die Spaltenzahl muß gleich der Zeilenanzahl sein.
    Private Sub A22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A22.KeyPress

        ' Same key handling as A10_KeyPress, applied to A22.
        Dim sText As String = A22.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                A22.Text = "+" & A22.Text           'Zahl positiv
                A22.Select(Len(A22.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                A22.Text = "-" + A22.Text           'Zahl negativ
                A22.Select(Len(A22.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                A22.Text = "0"                      'Zahl löschen
                A22.Select(Len(A22.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                sKey = Asc(Chr(8))                  'Backspace
                A22.Select(Len(A22.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        e.KeyChar = Chr(sKey)

    End Sub
    '-----------------------------------------------------------------------
    'Die Matrix A ist der 3x3 Gleichungssatz.A muss eine quadratische Matrix sein.
    'so daß für die Spaltenzahl und die Zeilenanzahl gilt :Spaltenzahl = Zeilenanzahl.
    'Die Spaltenzahl muß gleich der Zeilenanzahl sein.
    Private Sub A30_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A30.KeyPress

        ' Same key handling as A10_KeyPress, applied to A30.
        Dim sText As String = A30.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                A30.Text = "+" & A30.Text           'Zahl positiv
                A30.Select(Len(A30.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                A30.Text = "-" + A30.Text           'Zahl negativ
                A30.Select(Len(A30.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                A30.Text = "0"                      'Zahl löschen
                A30.Select(Len(A30.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                sKey = Asc(Chr(8))                  'Backspace
                A30.Select(Len(A30.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        e.KeyChar = Chr(sKey)

    End Sub
    '-----------------------------------------------------------------------
    'Die Matrix A ist der 3x3 Gleichungssatz.A muss eine quadratische Matrix sein.
    'so daß für die Spaltenzahl und die Zeilenanzahl gilt :Spaltenzahl = Zeilenanzahl.
    'Die Spaltenzahl muß gleich der Zeilenanzahl sein.
    Private Sub A31_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A31.KeyPress

        ' Same key handling as A10_KeyPress, applied to A31.
        Dim sText As String = A31.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                A31.Text = "+" & A31.Text           'Zahl positiv
                A31.Select(Len(A31.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                A31.Text = "-" + A31.Text           'Zahl negativ
                A31.Select(Len(A31.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                A31.Text = "0"                      'Zahl löschen
                A31.Select(Len(A31.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                sKey = Asc(Chr(8))                  'Backspace
                A31.Select(Len(A31.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        e.KeyChar = Chr(sKey)

    End Sub
    '-----------------------------------------------------------------------
    'Die Matrix A ist der 3x3 Gleichungssatz.A muss eine quadratische Matrix sein.
    'so daß für die Spaltenzahl und die Zeilenanzahl gilt :Spaltenzahl = Zeilenanzahl.
    'Die Spaltenzahl muß gleich der Zeilenanzahl sein.
    Private Sub A32_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A32.KeyPress

        ' Same key handling as A10_KeyPress, applied to A32.
        Dim sText As String = A32.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                A32.Text = "+" & A32.Text           'Zahl positiv
                A32.Select(Len(A32.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                A32.Text = "-" + A32.Text           'Zahl negativ
                A32.Select(Len(A32.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                A32.Text = "0"                      'Zahl löschen
                A32.Select(Len(A32.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                sKey = Asc(Chr(8))                  'Backspace
                A32.Select(Len(A32.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        e.KeyChar = Chr(sKey)

    End Sub

    '---------------------------------------------------------------------------------
    '2x2 Matrix C
    Private Sub C10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C10.KeyPress

        ' Same key handling as A10_KeyPress, applied to C10.
        Dim sText As String = C10.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                C10.Text = "+" & C10.Text           'Zahl positiv
                C10.Select(Len(C10.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                C10.Text = "-" + C10.Text           'Zahl negativ
                C10.Select(Len(C10.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                C10.Text = "0"                      'Zahl löschen
                C10.Select(Len(C10.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                sKey = Asc(Chr(8))                  'Backspace
                C10.Select(Len(C10.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        e.KeyChar = Chr(sKey)

    End Sub
    '-----------------------------------------------------------------------
    '2x2 Matrix C
    Private Sub C11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C11.KeyPress

        ' Same key handling as A10_KeyPress, applied to C11.
        Dim sText As String = C11.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                C11.Text = "+" & C11.Text           'Zahl positiv
                C11.Select(Len(C11.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                C11.Text = "-" + C11.Text           'Zahl negativ
                C11.Select(Len(C11.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                C11.Text = "0"                      'Zahl löschen
                C11.Select(Len(C11.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                sKey = Asc(Chr(8))                  'Backspace
                C11.Select(Len(C11.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        e.KeyChar = Chr(sKey)

    End Sub
    '-----------------------------------------------------------------------
    '2x2 Matrix C
    Private Sub C20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C20.KeyPress

        ' Same key handling as A10_KeyPress, applied to C20.
        Dim sText As String = C20.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                C20.Text = "+" & C20.Text           'Zahl positiv
                C20.Select(Len(C20.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                C20.Text = "-" + C20.Text           'Zahl negativ
                C20.Select(Len(C20.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                C20.Text = "0"                      'Zahl löschen
                C20.Select(Len(C20.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                sKey = Asc(Chr(8))                  'Backspace
                C20.Select(Len(C20.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        e.KeyChar = Chr(sKey)

    End Sub
    '-----------------------------------------------------------------------
    '2x2 Matrix C
    Private Sub C21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C21.KeyPress

        ' Same key handling as A10_KeyPress, applied to C21.
        Dim sText As String = C21.Text
        Dim iASC As Integer = Asc(e.KeyChar)
        Dim sKey As String = GueltigeZeichen(iASC, sText)

        Select Case sKey
            Case 1043
                C21.Text = "+" & C21.Text           'Zahl positiv
                C21.Select(Len(C21.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44, damit der Code 43 keinen Komma erzeugen kann.
            Case 1045
                C21.Text = "-" + C21.Text           'Zahl negativ
                C21.Select(Len(C21.Text), 1)        'Setzt den Cursor an das Ende des Textes
                sKey = 0                            'löscht den AscII Code 44,damit -1 z.B. keinen Punkt erzeugen kann
            Case 1044
                sKey = Asc(",")                     'sKey = 44 ->Input ist Komma
                C21.Text = "0"                      'Zahl löschen
                C21.Select(Len(C21.Text), 1)        'Setzt den Cursor an das Ende des Textes
            Case 1000
                sKey = Asc(Chr(8))                  'Backspace
                C21.Select(Len(C21.Text), 1)        'Setzt den Cursor an das Ende des Textes
        End Select

        e.KeyChar = Chr(sKey)

    End Sub
    '---------------------------------------------------------------------------------

    '-----------------------------------------------------------------------
    Private Sub B10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles B10.KeyPress
        ' Ctrl+C (code 3) passes, so a result can be copied. Every other typed character is
        ' replaced, so text is not typed into the results.
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub
    '-----------------------------------------------------------------------
    Private Sub B11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles B11.KeyPress
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub
    '-----------------------------------------------------------------------
    Private Sub B12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles B12.KeyPress
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub
    '-----------------------------------------------------------------------
    Private Sub B20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles B20.KeyPress
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub
    '-----------------------------------------------------------------------
    Private Sub B21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles B21.KeyPress
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub
    '-----------------------------------------------------------------------
    Private Sub B22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles B22.KeyPress
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub
    '-----------------------------------------------------------------------
    Private Sub B30_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles B30.KeyPress
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub
    '-----------------------------------------------------------------------
    Private Sub B31_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles B31.KeyPress
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub
    '-----------------------------------------------------------------------
    Private Sub B32_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles B32.KeyPress
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub
    '-----------------------------------------------------------------------

    '-----------------------------------------------------------------------
    '2x2 Kehrmatrix
    Private Sub D10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles D10.KeyPress
        ' Same as the B cells: only Ctrl+C passes into the 2×2 result.
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub
    '-----------------------------------------------------------------------
    '2x2 Kehrmatrix
    Private Sub D11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles D11.KeyPress
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub
    '-----------------------------------------------------------------------
    '2x2 Kehrmatrix
    Private Sub D20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles D20.KeyPress
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub
    '-----------------------------------------------------------------------
    '2x2 Kehrmatrix
    Private Sub D21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles D21.KeyPress
        If (Asc(e.KeyChar)) = 3 Then Exit Sub
        e.KeyChar = ""
    End Sub

    '/////////////////////////////////////////////////////////////////////////////////////////

    '****************************************************************************************
    'Löschen
    Private Sub ALoeschen()
        ' Each Text = "" that actually changes a cell raises that cell's TextChanged, which runs
        ' BLoeschen and ASichtbar again.
        A10.Text = ""
        A11.Text = ""
        A12.Text = ""

        A20.Text = ""
        A21.Text = ""
        A22.Text = ""

        A30.Text = ""
        A31.Text = ""
        A32.Text = ""

        A10.Visible = True
        A11.Visible = True
        A12.Visible = True

        A20.Visible = True
        A21.Visible = True
        A22.Visible = True

        A30.Visible = True
        A31.Visible = True
        A32.Visible = True

    End Sub
    '****************************************************************************************
    Private Sub BLoeschen()
        ' B is reset together with lblDetA and the zoom labels, so no determinant or enlarged
        ' value outlives the result it belongs to.
        B10.Text = ""
        B11.Text = ""
        B12.Text = ""

        B20.Text = ""
        B21.Text = ""
        B22.Text = ""

        B30.Text = ""
        B31.Text = ""
        B32.Text = ""

        lblDetA.Text = ""       'Determinante
        lblLupeA.Text = ""
        lblFA.Text = ""

        B10.Visible = True
        B11.Visible = True
        B12.Visible = True

        B20.Visible = True
        B21.Visible = True
        B22.Visible = True

        B30.Visible = True
        B31.Visible = True
        B32.Visible = True

    End Sub
    '****************************************************************************************
    Private Sub CLoeschen()
        ' Clearing a non-empty C cell raises its TextChanged, which clears D again.
        C10.Text = ""
        C11.Text = ""

        C20.Text = ""
        C21.Text = ""

        C10.Visible = True
        C11.Visible = True

        C20.Visible = True
        C21.Visible = True

    End Sub
    '****************************************************************************************
    Private Sub DLoeschen()
        ' D is reset together with lblDetC and the zoom labels of the 2×2 part.
        D10.Text = ""
        D11.Text = ""

        D20.Text = ""
        D21.Text = ""

        lblDetC.Text = ""       'Determinante
        lblLupeB.Text = ""
        lblFB.Text = ""

        D10.Visible = True
        D11.Visible = True

        D20.Visible = True
        D21.Visible = True

    End Sub
    '****************************************************************************************
    '|--------------------------------------------------------------------|
    '| Die Zellen der 3x3 Matrix A werden sichtbar geschaltet             |
    '|--------------------------------------------------------------------|
    Private Sub ASichtbar()
        ' This runs on every A edit, so a row or column hidden by AusblendenAB reappears as soon
        ' as any A cell changes.
        A10.Visible = True
        A11.Visible = True
        A12.Visible = True

        A20.Visible = True
        A21.Visible = True
        A22.Visible = True

        A30.Visible = True
        A31.Visible = True
        A32.Visible = True
    End Sub
    '****************************************************************************************
    '|--------------------------------------------------------------------|
    '| Die Zellen der 3x3 Matrix B werden sichtbar geschaltet             |
    '|--------------------------------------------------------------------|
    Private Sub BSichtbar()
        B10.Visible = True
        B11.Visible = True
        B12.Visible = True

        B20.Visible = True
        B21.Visible = True
        B22.Visible = True

        B30.Visible = True
        B31.Visible = True
        B32.Visible = True
    End Sub
    '****************************************************************************************
    '|--------------------------------------------------------------------|
    '| Die Zellen der 2x2 Matrix C werden sichtbar geschaltet             |
    '|--------------------------------------------------------------------|
    Private Sub CSichtbar()

        C10.Visible = True
        C11.Visible = True

        C20.Visible = True
        C21.Visible = True

    End Sub
    '****************************************************************************************
    '|--------------------------------------------------------------------|
    '| Die Zellen der 2x2 Matrix D werden sichtbar geschaltet             |
    '|--------------------------------------------------------------------|
    Private Sub DSichtbar()

        D10.Visible = True
        D11.Visible = True

        D20.Visible = True
        D21.Visible = True

    End Sub
    '****************************************************************************************
    '|--------------------------------------------------------------------|
    '| Löscht die Textboxen  von Matrix A                                 |
    '|--------------------------------------------------------------------|
    Private Sub btCA_Click(sender As Object, e As EventArgs) Handles btCA.Click
        ALoeschen() 'Alle Textboxen von ehemals Matrix A leeren
        ' This call is still needed when A is already empty. Setting an empty Text to "" raises no
        ' TextChanged, so the A handlers would not clear B.
        BLoeschen() 'Alle Textboxen von ehemals Matrix B leeren
        lblDetA.Text = ""   'Text von Determinante of A löschen
        lblLupeA.Text = ""  'Text von Lupe A löschen
        lblFA.Text = ""     'Text von F A löschen
    End Sub
    '****************************************************************************************
    '|--------------------------------------------------------------------|
    '| Löscht die Textboxen  von Matrix C                                 |
    '|--------------------------------------------------------------------|
    Private Sub btCB_Click(sender As Object, e As EventArgs) Handles btCB.Click

        ' As in btCA_Click, D is cleared explicitly because an already empty C raises no
        ' TextChanged to do it.
        DLoeschen() 'Alle Textboxen von ehemals Matrix D leeren
        CLoeschen() 'Alle Textboxen von ehemals Matrix C leeren
        lblDetC.Text = "" 'Text von Determinante of C löschen
        lblLupeB.Text = ""      'Marke der Lupe B löschen
        lblFB.Text = ""         'Marke F B löschen

    End Sub
    '****************************************************************************************
    '****************************************************************************************
    '|--------------------------------------------------------------------|
    '| Nach dem Löschen des Textes mit der [ENTF] - Taste alle Matrizen  |
    '| löschen und die Eingabefelder A10 bis C21 wieder sichtbar machen |
    '|--------------------------------------------------------------------|
    Private Sub A10_TextChanged(sender As Object, e As EventArgs) Handles A10.TextChanged
        ' Any change to an A cell, including the sign and comma rewrites in the KeyPress handlers,
        ' discards the inverse, the determinant and the zoom labels. It also unhides all A cells,
        ' so an old result never stands next to changed input.
        Call BLoeschen()
        Call ASichtbar()
    End Sub
    '****************************************************************************************
    Private Sub A11_TextChanged(sender As Object, e As EventArgs) Handles A11.TextChanged
        Call BLoeschen()
        Call ASichtbar()
    End Sub
    '****************************************************************************************
    Private Sub A12_TextChanged(sender As Object, e As EventArgs) Handles A12.TextChanged
        Call BLoeschen()
        Call ASichtbar()
    End Sub
    '****************************************************************************************
    Private Sub A20_TextChanged(sender As Object, e As EventArgs) Handles A20.TextChanged
        Call BLoeschen()
        Call ASichtbar()
    End Sub
    '****************************************************************************************
    Private Sub A21_TextChanged(sender As Object, e As EventArgs) Handles A21.TextChanged
        Call BLoeschen()
        Call ASichtbar()
    End Sub
    '****************************************************************************************
    Private Sub A22_TextChanged(sender As Object, e As EventArgs) Handles A22.TextChanged
        Call BLoeschen()
        Call ASichtbar()
    End Sub
    '****************************************************************************************
    Private Sub A30_TextChanged(sender As Object, e As EventArgs) Handles A30.TextChanged
        Call BLoeschen()
        Call ASichtbar()
    End Sub
    '****************************************************************************************
    Private Sub A31_TextChanged(sender As Object, e As EventArgs) Handles A31.TextChanged
        Call BLoeschen()
        Call ASichtbar()
    End Sub
    '****************************************************************************************
    Private Sub A32_TextChanged(sender As Object, e As EventArgs) Handles A32.TextChanged
        Call BLoeschen()
        Call ASichtbar()
    End Sub
    '****************************************************************************************
    Private Sub C10_TextChanged(sender As Object, e As EventArgs) Handles C10.TextChanged
        ' Same rule for the 2×2 pair: any change to a C cell clears D and its labels and unhides
        ' C.
        Call DLoeschen()
        Call CSichtbar()
    End Sub
    '****************************************************************************************
    Private Sub C11_TextChanged(sender As Object, e As EventArgs) Handles C11.TextChanged
        Call DLoeschen()
        Call CSichtbar()
    End Sub
    '****************************************************************************************
    Private Sub C20_TextChanged(sender As Object, e As EventArgs) Handles C20.TextChanged
        Call DLoeschen()
        Call CSichtbar()
    End Sub
    '****************************************************************************************
    Private Sub C21_TextChanged(sender As Object, e As EventArgs) Handles C21.TextChanged
        Call DLoeschen()
        Call CSichtbar()
    End Sub
    '****************************************************************************************
    '****************************************************************************************
#Region "Überprüfen der Eingabematrizen  "
    '****************************************************************************************

    '|--------------------------------------------------------------------|
    '| Schränkt die eingegebene Matrix A (2x2, 2x3, 2x4 usw) auf die      |
    '| Zelle ein, die sie tatsächlich benötigt. Die überflüssigen Zellen  |
    '| werden  ausgeblendet = Unsichtbar gemacht                          |
    '|--------------------------------------------------------------------|
    Private Sub AusblendenAB()
            ' A row or column of A that is entirely empty is hidden together with the matching row
            ' or column of B. This runs only after the values have been read, so hiding does not
            ' change the input. ASichtbar on the next A edit and BLoeschen bring the cells back.
            If (A10.Text = "") And (A11.Text = "") And (A12.Text = "") Then
                A10.Visible = False
                A11.Visible = False
                A12.Visible = False
                B10.Visible = False
                B11.Visible = False
                B12.Visible = False
            End If
            '--------------------------------
            If (A20.Text = "") And (A21.Text = "") And (A22.Text = "") Then
                A20.Visible = False
                A21.Visible = False
                A22.Visible = False
                B20.Visible = False
                B21.Visible = False
                B22.Visible = False
            End If
            '--------------------------------
            If (A30.Text = "") And (A31.Text = "") And (A32.Text = "") Then
                A30.Visible = False
                A31.Visible = False
                A32.Visible = False
                B30.Visible = False
                B31.Visible = False
                B32.Visible = False
            End If
            '--------------------------------
            If (A10.Text = "") And (A20.Text = "") And (A30.Text = "") Then
                A10.Visible = False
                A20.Visible = False
                A30.Visible = False
                B10.Visible = False
                B20.Visible = False
                B30.Visible = False
            End If
            '--------------------------------
            If (A11.Text = "") And (A21.Text = "") And (A31.Text = "") Then
                A11.Visible = False
                A21.Visible = False
                A31.Visible = False
                B11.Visible = False
                B21.Visible = False
                B31.Visible = False
            End If
            '--------------------------------
            If (A12.Text = "") And (A22.Text = "") And (A32.Text = "") Then
                A12.Visible = False
                A22.Visible = False
                A32.Visible = False
                B12.Visible = False
                B22.Visible = False
                B32.Visible = False
            End If
            '--------------------------------

    End Sub
    '****************************************************************************************
    '|==============================================================|
    '|  Schränkt die eingegebene Matrix C (2x2, 2x3, 2x4 usw) auf  |
    '| die Zelle ein, die sie tatsächlich benötigt.                |
    '|==============================================================|
    Private Sub AusblendenCD()
        Dim i As Integer
        ' Same rule as AusblendenAB for the 2×2 pair: an empty row or column of C hides itself and
        ' the matching cells of D.
        If (C10.Text = "") And (C11.Text = "") Then
            C10.Visible = False
            C10.Visible = False
            D10.Visible = False
            D10.Visible = False

            C11.Visible = False
            C11.Visible = False
            D11.Visible = False
            D11.Visible = False
        End If

        If (C20.Text = "") And (C21.Text = "") Then
            For i = 0 To 1
                C20.Visible = False
                C21.Visible = False
                D20.Visible = False
                D21.Visible = False
            Next
        End If

        If (C10.Text = "") And (C20.Text = "") Then
            C10.Visible = False
            C20.Visible = False
            D10.Visible = False
            D20.Visible = False
        End If

        If (C11.Text = "") And (C21.Text = "") Then
            C11.Visible = False
            C21.Visible = False
            D11.Visible = False
            D21.Visible = False
        End If

    End Sub
    '****************************************************************************************
    '|==============================================================|
    '|Prüft, ob die Bedingung Zeilenanzahl = Spaltenanzahl für     |
    '|jede Matrix gilt.                                            |
    '|==============================================================|
    Private Sub MatrixBedingung_pruefenA()

        'Wielange geht die Matrix A waagerecht
        If (A10.Text <> "") And (A11.Text <> "") And (A12.Text <> "") Then SpA = 3
        ' SpA counts the filled cells of the first row from the left, e.g. "1", "2", "" gives 2. A
        ' row with a gap such as "1", "", "3" matches none of the four lines, so SpA keeps its
        ' value from the previous run. Only the first row is looked at; empty inner cells later
        ' read as 0.
        If (A10.Text <> "") And (A11.Text <> "") And (A12.Text = "") Then SpA = 2
        If (A10.Text <> "") And (A11.Text = "") And (A12.Text = "") Then SpA = 1
        If (A10.Text = "") And (A11.Text = "") And (A12.Text = "") Then SpA = 0

        'Wielange geht die Matrix A senkrecht
        If (A10.Text <> "") And (A20.Text <> "") And (A30.Text <> "") Then ZeiA = 3
        ' ZeiA counts the first column (A10, A20, A30) from the top by the same rule. A column
        ' with a gap also leaves ZeiA at its previous value.
        If (A10.Text <> "") And (A20.Text <> "") And (A30.Text = "") Then ZeiA = 2
        If (A10.Text <> "") And (A20.Text = "") And (A30.Text = "") Then ZeiA = 1
        If (A10.Text = "") And (A20.Text = "") And (A30.Text = "") Then ZeiA = 0

        ' Only the message is shown here. Stopping is left to the caller, which compares SpA and
        ' ZeiA itself.
        If SpA <> ZeiA Then
            iA = MsgBox("Die Spaltenanzahl der Matrix A stimmt nicht mit" & vbNewLine &
                        "ihrer Zeilenanzahl überein." & vbNewLine &
                        "Eine Kehrmatrix kann so nicht gebildet werden!", MsgBoxStyle.Critical, "### Fehler ###")
        Else
        End If

    End Sub
    '****************************************************************************************
    Private Sub MatrixBedingung_pruefenC()

        'Wielange geht die Matrix C waagerecht
        If (C10.Text <> "") And (C11.Text <> "") Then SpB = 2
        ' SpB counts C10, C11 from the left and ZeiB counts C10, C20 from the top. A filled C11 or
        ' C20 with an empty C10 matches no line and keeps the earlier value.
        If (C10.Text <> "") And (C11.Text = "") Then SpB = 1
        If (C10.Text = "") And (C11.Text = "") Then SpB = 0

        'Wielange geht die Matrix C senkrecht
        If (C10.Text <> "") And (C20.Text <> "") Then ZeiB = 2
        If (C10.Text <> "") And (C20.Text = "") Then ZeiB = 1
        If (C10.Text = "") And (C20.Text = "") Then ZeiB = 0

        ' As for A, only the message is shown here; btStartB stops by comparing SpB and ZeiB.
        If SpB <> ZeiB Then
            iA = MsgBox("Die Spaltenanzahl der Matrix B stimmt nicht mit" & vbNewLine & _
                        "ihrer Zeilenanzahl überein." & vbNewLine & _
                        "Eine Kehrmatrix kann so nicht gebildet werden!", MsgBoxStyle.Critical, "### Fehler ###")
        Else
        End If

    End Sub

#End Region
    '****************************************************************************************
    '****************************************************************************************
#Region "Zoom Modus für die Matrizen A, B, C, D "
    ''' <summary>
    ''' A double-click copies the displayed text of a result cell into the large label, so values
    ''' too long for the narrow cell can be read. lblFA names the cell as A' with the same digits.
    ''' </summary>
    Private Sub B10_DoubleClick(sender As Object, e As EventArgs) Handles B10.DoubleClick

        lblFA.Text = "A'10 = "
        lblLupeA.Text = B10.Text

    End Sub
    '****************************************************************************************
    Private Sub B11_DoubleClick(sender As Object, e As EventArgs) Handles B11.DoubleClick

        lblFA.Text = "A'11 = "
        lblLupeA.Text = B11.Text

    End Sub
    '****************************************************************************************
    Private Sub B12_DoubleClick(sender As Object, e As EventArgs) Handles B12.DoubleClick

        lblFA.Text = "A'12 = "
        lblLupeA.Text = B12.Text

    End Sub
    '****************************************************************************************
    Private Sub B20_DoubleClick(sender As Object, e As EventArgs) Handles B20.DoubleClick

        lblFA.Text = "A'20 = "
        lblLupeA.Text = B20.Text

    End Sub
    '****************************************************************************************
    Private Sub B21_DoubleClick(sender As Object, e As EventArgs) Handles B21.DoubleClick

        lblFA.Text = "A'21 = "
        lblLupeA.Text = B21.Text

    End Sub
    '****************************************************************************************
    Private Sub B22_DoubleClick(sender As Object, e As EventArgs) Handles B22.DoubleClick

        lblFA.Text = "A'22 = "
        lblLupeA.Text = B22.Text

    End Sub
    '****************************************************************************************
    Private Sub B30_DoubleClick(sender As Object, e As EventArgs) Handles B30.DoubleClick

        lblFA.Text = "A'30 = "
        lblLupeA.Text = B30.Text

    End Sub
    '****************************************************************************************
    Private Sub B31_DoubleClick(sender As Object, e As EventArgs) Handles B31.DoubleClick

        lblFA.Text = "A'31 = "
        lblLupeA.Text = B31.Text

    End Sub
    '****************************************************************************************
    Private Sub B32_DoubleClick(sender As Object, e As EventArgs) Handles B32.DoubleClick

        lblFA.Text = "A'32 = "
        lblLupeA.Text = B32.Text

    End Sub
    '****************************************************************************************
    Private Sub D10_DoubleClick(sender As Object, e As EventArgs) Handles D10.DoubleClick

        ' Same for the 2×2 result; lblFB names the cell as B'.
        lblFB.Text = "B'10 = "
        lblLupeB.Text = D10.Text

    End Sub
    '****************************************************************************************
    Private Sub D11_DoubleClick(sender As Object, e As EventArgs) Handles D11.DoubleClick

        lblFB.Text = "B'11 = "
        lblLupeB.Text = D11.Text

    End Sub
    '****************************************************************************************
    Private Sub D20_DoubleClick(sender As Object, e As EventArgs) Handles D20.DoubleClick

        lblFB.Text = "B'20 = "
        lblLupeB.Text = D20.Text

    End Sub
    '****************************************************************************************
    Private Sub D21_DoubleClick(sender As Object, e As EventArgs) Handles D21.DoubleClick

        lblFB.Text = "B'21 = "
        lblLupeB.Text = D21.Text

    End Sub
    '****************************************************************************************
#End Region
    '****************************************************************************************
    '****************************************************************************************
#Region "Überprüfung"
    Private Sub btProbeA_Click(sender As Object, e As EventArgs) Handles btProbeA.Click
        ' This uses the VB default instance of the multiplication form, so repeated clicks fill
        ' the same window while it stays open.
        frmMatrixRBMatrixMalMatrix.Show()

        '================ Matrix A ================================
        frmMatrixRBMatrixMalMatrix.A11.Text = A10.Text
        ' In the target form both indices start at 1, so each column index shifts by one: A10 goes
        ' to A11, and A32 goes to A33.
        frmMatrixRBMatrixMalMatrix.A12.Text = A11.Text
        frmMatrixRBMatrixMalMatrix.A13.Text = A12.Text
        ' Cells of the target's A grid outside the 3×3 block are set empty, so only the typed
        ' matrix takes part in the product.
        frmMatrixRBMatrixMalMatrix.A14.Text = ""
        frmMatrixRBMatrixMalMatrix.A15.Text = ""
        frmMatrixRBMatrixMalMatrix.A16.Text = ""

        frmMatrixRBMatrixMalMatrix.A21.Text = A20.Text
        frmMatrixRBMatrixMalMatrix.A22.Text = A21.Text
        frmMatrixRBMatrixMalMatrix.A23.Text = A22.Text
        frmMatrixRBMatrixMalMatrix.A24.Text = ""
        frmMatrixRBMatrixMalMatrix.A25.Text = ""
        frmMatrixRBMatrixMalMatrix.A26.Text = ""

        frmMatrixRBMatrixMalMatrix.A31.Text = A30.Text
        frmMatrixRBMatrixMalMatrix.A32.Text = A31.Text
        frmMatrixRBMatrixMalMatrix.A33.Text = A32.Text
        frmMatrixRBMatrixMalMatrix.A34.Text = ""
        frmMatrixRBMatrixMalMatrix.A35.Text = ""
        frmMatrixRBMatrixMalMatrix.A36.Text = ""

        frmMatrixRBMatrixMalMatrix.A41.Text = ""
        frmMatrixRBMatrixMalMatrix.A42.Text = ""
        frmMatrixRBMatrixMalMatrix.A43.Text = ""
        frmMatrixRBMatrixMalMatrix.A44.Text = ""
        frmMatrixRBMatrixMalMatrix.A45.Text = ""
        frmMatrixRBMatrixMalMatrix.A46.Text = ""

        frmMatrixRBMatrixMalMatrix.A51.Text = ""
        frmMatrixRBMatrixMalMatrix.A52.Text = ""
        frmMatrixRBMatrixMalMatrix.A53.Text = ""
        frmMatrixRBMatrixMalMatrix.A54.Text = ""
        frmMatrixRBMatrixMalMatrix.A55.Text = ""
        frmMatrixRBMatrixMalMatrix.A56.Text = ""

        frmMatrixRBMatrixMalMatrix.A61.Text = ""
        frmMatrixRBMatrixMalMatrix.A62.Text = ""
        frmMatrixRBMatrixMalMatrix.A63.Text = ""
        frmMatrixRBMatrixMalMatrix.A64.Text = ""
        frmMatrixRBMatrixMalMatrix.A65.Text = ""
        frmMatrixRBMatrixMalMatrix.A66.Text = ""

        '================ Matrix B ================================

        frmMatrixRBMatrixMalMatrix.Show()

        ' The inverse is passed as the displayed text of the B cells, not as the Double values
        ' dC10..dC32.
        frmMatrixRBMatrixMalMatrix.B11.Text = B10.Text
        frmMatrixRBMatrixMalMatrix.B12.Text = B11.Text
        frmMatrixRBMatrixMalMatrix.B13.Text = B12.Text
        frmMatrixRBMatrixMalMatrix.B14.Text = ""
        frmMatrixRBMatrixMalMatrix.B15.Text = ""
        frmMatrixRBMatrixMalMatrix.B16.Text = ""

        frmMatrixRBMatrixMalMatrix.B21.Text = B20.Text
        frmMatrixRBMatrixMalMatrix.B22.Text = B21.Text
        frmMatrixRBMatrixMalMatrix.B23.Text = B22.Text
        frmMatrixRBMatrixMalMatrix.B24.Text = ""
        frmMatrixRBMatrixMalMatrix.B25.Text = ""
        frmMatrixRBMatrixMalMatrix.B26.Text = ""

        frmMatrixRBMatrixMalMatrix.B31.Text = B30.Text
        frmMatrixRBMatrixMalMatrix.B32.Text = B31.Text
        frmMatrixRBMatrixMalMatrix.B33.Text = B32.Text
        frmMatrixRBMatrixMalMatrix.B34.Text = ""
        frmMatrixRBMatrixMalMatrix.B35.Text = ""
        frmMatrixRBMatrixMalMatrix.B36.Text = ""

        frmMatrixRBMatrixMalMatrix.B41.Text = ""
        frmMatrixRBMatrixMalMatrix.B42.Text = ""
        frmMatrixRBMatrixMalMatrix.B43.Text = ""
        frmMatrixRBMatrixMalMatrix.B44.Text = ""
        frmMatrixRBMatrixMalMatrix.B45.Text = ""
        frmMatrixRBMatrixMalMatrix.B46.Text = ""

        frmMatrixRBMatrixMalMatrix.B51.Text = ""
        frmMatrixRBMatrixMalMatrix.B52.Text = ""
        frmMatrixRBMatrixMalMatrix.B53.Text = ""
        frmMatrixRBMatrixMalMatrix.B54.Text = ""
        frmMatrixRBMatrixMalMatrix.B55.Text = ""
        frmMatrixRBMatrixMalMatrix.B56.Text = ""

        frmMatrixRBMatrixMalMatrix.B61.Text = ""
        frmMatrixRBMatrixMalMatrix.B62.Text = ""
        frmMatrixRBMatrixMalMatrix.B63.Text = ""
        frmMatrixRBMatrixMalMatrix.B64.Text = ""
        frmMatrixRBMatrixMalMatrix.B65.Text = ""
        frmMatrixRBMatrixMalMatrix.B66.Text = ""

    End Sub
    '****************************************************************************************
    Private Sub btProbeB_Click(sender As Object, e As EventArgs) Handles btProbeB.Click
        ' The 2×2 pair goes into the top-left corner of the same form, with C as its left factor
        ' and D as its right factor.
        frmMatrixRBMatrixMalMatrix.Show()
        '================ Matrix C ================================
        frmMatrixRBMatrixMalMatrix.A11.Text = C10.Text
        frmMatrixRBMatrixMalMatrix.A12.Text = C11.Text
        ' The rest of the target's A grid is set empty, so an earlier 3×3 check leaves no entries
        ' behind.
        frmMatrixRBMatrixMalMatrix.A13.Text = ""
        frmMatrixRBMatrixMalMatrix.A14.Text = ""
        frmMatrixRBMatrixMalMatrix.A15.Text = ""
        frmMatrixRBMatrixMalMatrix.A16.Text = ""

        frmMatrixRBMatrixMalMatrix.A21.Text = C20.Text
        frmMatrixRBMatrixMalMatrix.A22.Text = C21.Text
        frmMatrixRBMatrixMalMatrix.A23.Text = ""
        frmMatrixRBMatrixMalMatrix.A24.Text = ""
        frmMatrixRBMatrixMalMatrix.A25.Text = ""
        frmMatrixRBMatrixMalMatrix.A26.Text = ""

        frmMatrixRBMatrixMalMatrix.A31.Text = ""
        frmMatrixRBMatrixMalMatrix.A32.Text = ""
        frmMatrixRBMatrixMalMatrix.A33.Text = ""
        frmMatrixRBMatrixMalMatrix.A34.Text = ""
        frmMatrixRBMatrixMalMatrix.A35.Text = ""
        frmMatrixRBMatrixMalMatrix.A36.Text = ""

        frmMatrixRBMatrixMalMatrix.A41.Text = ""
        frmMatrixRBMatrixMalMatrix.A42.Text = ""
        frmMatrixRBMatrixMalMatrix.A43.Text = ""
        frmMatrixRBMatrixMalMatrix.A44.Text = ""
        frmMatrixRBMatrixMalMatrix.A45.Text = ""
        frmMatrixRBMatrixMalMatrix.A46.Text = ""

        frmMatrixRBMatrixMalMatrix.A51.Text = ""
        frmMatrixRBMatrixMalMatrix.A52.Text = ""
        frmMatrixRBMatrixMalMatrix.A53.Text = ""
        frmMatrixRBMatrixMalMatrix.A54.Text = ""
        frmMatrixRBMatrixMalMatrix.A55.Text = ""
        frmMatrixRBMatrixMalMatrix.A56.Text = ""

        frmMatrixRBMatrixMalMatrix.A61.Text = ""
        frmMatrixRBMatrixMalMatrix.A62.Text = ""
        frmMatrixRBMatrixMalMatrix.A63.Text = ""
        frmMatrixRBMatrixMalMatrix.A64.Text = ""
        frmMatrixRBMatrixMalMatrix.A65.Text = ""
        frmMatrixRBMatrixMalMatrix.A66.Text = ""

        '================ Matrix D ================================

        frmMatrixRBMatrixMalMatrix.Show()

        ' D is passed as displayed text, like B in btProbeA_Click.
        frmMatrixRBMatrixMalMatrix.B11.Text = D10.Text
        frmMatrixRBMatrixMalMatrix.B12.Text = D11.Text
        frmMatrixRBMatrixMalMatrix.B13.Text = ""
        frmMatrixRBMatrixMalMatrix.B14.Text = ""
        frmMatrixRBMatrixMalMatrix.B15.Text = ""
        frmMatrixRBMatrixMalMatrix.B16.Text = ""

        frmMatrixRBMatrixMalMatrix.B21.Text = D20.Text
        frmMatrixRBMatrixMalMatrix.B22.Text = D21.Text
        frmMatrixRBMatrixMalMatrix.B23.Text = ""
        frmMatrixRBMatrixMalMatrix.B24.Text = ""
        frmMatrixRBMatrixMalMatrix.B25.Text = ""
        frmMatrixRBMatrixMalMatrix.B26.Text = ""

        frmMatrixRBMatrixMalMatrix.B31.Text = ""
        frmMatrixRBMatrixMalMatrix.B32.Text = ""
        frmMatrixRBMatrixMalMatrix.B33.Text = ""
        frmMatrixRBMatrixMalMatrix.B34.Text = ""
        frmMatrixRBMatrixMalMatrix.B35.Text = ""
        frmMatrixRBMatrixMalMatrix.B36.Text = ""

        frmMatrixRBMatrixMalMatrix.B41.Text = ""
        frmMatrixRBMatrixMalMatrix.B42.Text = ""
        frmMatrixRBMatrixMalMatrix.B43.Text = ""
        frmMatrixRBMatrixMalMatrix.B44.Text = ""
        frmMatrixRBMatrixMalMatrix.B45.Text = ""
        frmMatrixRBMatrixMalMatrix.B46.Text = ""

        frmMatrixRBMatrixMalMatrix.B51.Text = ""
        frmMatrixRBMatrixMalMatrix.B52.Text = ""
        frmMatrixRBMatrixMalMatrix.B53.Text = ""
        frmMatrixRBMatrixMalMatrix.B54.Text = ""
        frmMatrixRBMatrixMalMatrix.B55.Text = ""
        frmMatrixRBMatrixMalMatrix.B56.Text = ""

        frmMatrixRBMatrixMalMatrix.B61.Text = ""
        frmMatrixRBMatrixMalMatrix.B62.Text = ""
        frmMatrixRBMatrixMalMatrix.B63.Text = ""
        frmMatrixRBMatrixMalMatrix.B64.Text = ""
        frmMatrixRBMatrixMalMatrix.B65.Text = ""
        frmMatrixRBMatrixMalMatrix.B66.Text = ""

    End Sub
#End Region
    '****************************************************************************************

End Class
