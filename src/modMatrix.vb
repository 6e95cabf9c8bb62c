''' <summary>
''' Gemeinsame Teile der Rechenblätter Transponieren, Addition, k mal Matrix und Matrix mal Matrix:
''' ein Gitter von 6x6 Zellen anlegen, eine Matrix daraus lesen und ein Ergebnis hineinschreiben.
''' Die Zellen heißen Name & Zeile & Spalte, beide ab 1 gezählt (A11 .. A66).
''' </summary>
Module modMatrix

    '|--------------------------------------------------------------------|
    '| Legt ein Gitter von 6x6 Zellen an. Eingabezellen erhalten den      |
    '| Tastenfilter, Ergebniszellen sind schreibgeschützt.                |
    '|--------------------------------------------------------------------|
    Public Function ZellenAnlegen(frm As Form, sName As String, x As Integer, y As Integer, iBreite As Integer, bEingabe As Boolean) As TextBox(,)
        Dim Zellen(6, 6) As TextBox
        For i As Integer = 1 To 6
            For j As Integer = 1 To 6
                Dim Zelle As New TextBox
                Zelle.Name = sName & i & j
                Zelle.Font = New Font("Arial Narrow", 9.75!, FontStyle.Bold)
                Zelle.Location = New Point(x + (j - 1) * (iBreite + 1), y + (i - 1) * 23)
                Zelle.Size = New Size(iBreite, 22)
                Zelle.TabIndex = i * 10 + j
                If bEingabe Then AddHandler Zelle.KeyPress, AddressOf Zelle_KeyPress Else Zelle.ReadOnly = True
                frm.Controls.Add(Zelle)
                Zellen(i, j) = Zelle
            Next
        Next
        Return Zellen
    End Function

    '|--------------------------------------------------------------------|
    '| Liest die Matrix aus dem Gitter. Ihre Ordnung ist der gefüllte     |
    '| Block links oben: Spalten = gefüllte Zellen der ersten Zeile,      |
    '| Zeilen = gefüllte Zellen der ersten Spalte. Leere Zellen darin     |
    '| erhalten den Wert 0.                                               |
    '|--------------------------------------------------------------------|
    Public Function MatrixLesen(Zellen As TextBox(,), ByRef Zei As Integer, ByRef Sp As Integer) As Double(,)
        For Sp = 0 To 5
            If Zellen(1, Sp + 1).Text = "" Then Exit For
        Next
        For Zei = 0 To 5
            If Zellen(Zei + 1, 1).Text = "" Then Exit For
        Next
        Dim M(Zei, Sp) As Double
        For i As Integer = 1 To Zei
            For j As Integer = 1 To Sp
                If Zellen(i, j).Text <> "" Then M(i, j) = CDbl(Zellen(i, j).Text)
            Next
        Next
        Return M
    End Function

    '|--------------------------------------------------------------------|
    '| Schreibt die Matrix M in das Gitter, die übrigen Zellen bleiben    |
    '| leer.                                                              |
    '|--------------------------------------------------------------------|
    Public Sub MatrixSchreiben(Zellen As TextBox(,), M As Double(,))
        For i As Integer = 1 To 6
            For j As Integer = 1 To 6
                If i <= M.GetUpperBound(0) And j <= M.GetUpperBound(1) Then Zellen(i, j).Text = M(i, j) Else Zellen(i, j).Text = ""
            Next
        Next
    End Sub

    Public Sub ZellenLoeschen(Zellen As TextBox(,))
        For i As Integer = 1 To 6
            For j As Integer = 1 To 6
                Zellen(i, j).Text = ""
            Next
        Next
    End Sub

    '|--------------------------------------------------------------------|
    '| Tastenfilter der Eingabezellen (wie im Rechenblatt Kehrmatrix):    |
    '| Ziffern, ein Vorzeichen, ein Komma (Punkt gilt als Komma).         |
    '|--------------------------------------------------------------------|
    Public Sub Zelle_KeyPress(sender As Object, e As KeyPressEventArgs)
        Dim Zelle As TextBox = sender
        Dim sKey As Integer = GueltigeZeichen(Asc(e.KeyChar), Zelle.Text)

        Select Case sKey
            Case 1043, 1045
                Zelle.Text = Chr(sKey - 1000) & Zelle.Text    'Vorzeichen voranstellen
                Zelle.Select(Len(Zelle.Text), 0)             'Setzt den Cursor an das Ende des Textes
                sKey = 0
            Case 1044
                Zelle.Text = "0"                              'Komma in leerer Zelle ergibt "0,"
                Zelle.Select(Len(Zelle.Text), 0)
                sKey = Asc(",")
            Case 1000
                Zelle.Select(Len(Zelle.Text), 0)             'Backspace löscht das letzte Zeichen
                sKey = 8
        End Select

        e.Handled = (sKey = 0)
        e.KeyChar = Chr(sKey)
    End Sub

End Module
