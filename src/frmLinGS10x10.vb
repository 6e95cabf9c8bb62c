''' <summary>
''' Solves a linear system of up to ten equations typed into a grid of text boxes, with the
''' right-hand side in the txtB boxes and the solution shown in the txtX boxes. btStart_Click reads
''' every field into one augmented array, takes the system size from the nonzero entries, eliminates
''' with column pivoting and back-substitutes. The Load handler routes typing in every coefficient
''' and right-hand-side box through one shared KeyPress filter.
''' </summary>
Public Class frmLinGS10x10

    ''' <summary>
    ''' Die Größe n des Systems ist die höchste benutzte Zeile bzw. Spalte; leere Felder zählen als 0.
    ''' Gelöst wird mit dem Gaußschen Eliminationsverfahren mit Spaltenpivotsuche.
    ''' </summary>
    Private Sub btStart_Click(sender As System.Object, e As System.EventArgs) Handles btStart.Click
        ' Indices start at 1, so row 0 and column 0 stay unused, and column 11 holds b.
        Dim A(10, 11) As Double
        Dim X(10) As Double
        Dim n, i, j, k, p As Integer
        Dim Feld, Wert As String
        Dim h As Double

        lblMSGBox.Text = ""
        lblMSGBox.ForeColor = Color.Red
        For i = 1 To 10
            ' Old solutions are cleared first, so an aborted run leaves no stale values.
            Controls("txtX" & Format(i, "00")).Text = ""
        Next i

        'Einlesen der Koeffizienten (Spalte 11 = rechte Seite b)
        For i = 1 To 10
            For j = 1 To 11
                If j = 11 Then Feld = "txtB" & Format(i, "00") Else Feld = "txtA" & Format(i, "00") & "_" & Format(j, "00")
                Wert = Trim(Controls(Feld).Text)
                If Wert = "" Then Wert = "0"
                If Not IsNumeric(Wert) Then
                    lblMSGBox.Text = "Feld " & Mid(Feld, 4) & " enthält keine gültige Zahl."
                    Controls(Feld).Focus()
                    Beep()
                    Exit Sub
                End If
                A(i, j) = CDbl(Wert)
                If A(i, j) <> 0 Then
                    If i > n Then n = i
                    ' A lone nonzero A(2,5) gives n = 5, so rows 3 to 5 stay all zero and the
                    ' pivot check then reports the system as singular.
                    If j < 11 And j > n Then n = j
                End If
            Next j
        Next i
        If n = 0 Then
            lblMSGBox.Text = "Bitte geben Sie zuerst ein Gleichungssystem ein."
            Beep()
            Exit Sub
        End If

        'Elimination mit Spaltenpivotsuche
        For k = 1 To n
            p = k
            For i = k + 1 To n
                If Math.Abs(A(i, k)) > Math.Abs(A(p, k)) Then p = i
            Next i
            ' Any pivot below 1e-10 in magnitude counts as zero.
            If Math.Abs(A(p, k)) < 0.0000000001 Then
                lblMSGBox.Text = "Das Gleichungssystem ist singulär (linear abhängig)." & vbCrLf &
                    "Es hat keine eindeutige Lösung."
                Beep()
                Exit Sub
            End If
            For j = 1 To 11
                ' The whole row is swapped, including column 11, so b stays with its equation.
                h = A(k, j) : A(k, j) = A(p, j) : A(p, j) = h
            Next j
            For i = k + 1 To n
                ' A(k,k) is the pivot after the swap, and the check above keeps it nonzero.
                h = A(i, k) / A(k, k)
                For j = k To 11
                    A(i, j) = A(i, j) - h * A(k, j)
                Next j
            Next i
        Next k

        'Rückwärtseinsetzen
        For i = n To 1 Step -1
            h = A(i, 11)
            For j = i + 1 To n
                h = h - A(i, j) * X(j)
            Next j
            X(i) = h / A(i, i)
            Controls("txtX" & Format(i, "00")).Text = CStr(Math.Round(X(i), 10))
        Next i
        lblMSGBox.ForeColor = Color.Green
        lblMSGBox.Text = "Lösung des Gleichungssystems mit " & n & " Gleichungen und " & n & " Unbekannten."
    End Sub

    Private Sub btClear_Click(sender As System.Object, e As System.EventArgs) Handles btClear.Click
        For Each c As Control In Controls
            If TypeOf c Is TextBox Then c.Text = ""
        Next
        lblMSGBox.Text = ""
        txtA01_01.Focus()
    End Sub

    Private Sub frmLinGS10x10_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        For Each c As Control In Controls
            ' Only boxes whose names start with txtA or txtB get the filter.
            If c.Name.StartsWith("txtA") Or c.Name.StartsWith("txtB") Then AddHandler c.KeyPress, AddressOf txtEingabe_KeyPress
        Next
    End Sub

    Private Sub txtEingabe_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        Dim lngKey As Integer = Asc(e.KeyChar)

        If lngKey = 8 Then
            ' rücktaste ist erlaubt
        Else
            ' The code returned by InputZahlenUndKomma replaces the typed character.
            e.KeyChar = Chr(InputZahlenUndKomma(lngKey, sender.Text))
        End If
    End Sub

End Class
