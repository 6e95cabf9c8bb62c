''' <summary>
''' Gemeinsame Variablen und Hilfsroutinen aller Fenster.
''' </summary>
Module modMain

    '---------------------------------------------------------------------------
    'Hauptfenster: Eingabezustand
    '---------------------------------------------------------------------------
    Public flgKomma As Integer      '1 = Zahl in der Anzeige hat schon ein Komma
    Public flgErgebnis As Integer   '1 = Anzeige zeigt ein Ergebnis, die nächste Ziffer beginnt neu

    '---------------------------------------------------------------------------
    'Statistik X, Y und XY (erster Index = Feld, zweiter = Eintrag, Zeile 0 = Überschrift)
    '---------------------------------------------------------------------------
    Public arrX(7, 200) As Object
    Public arrY(7, 200) As Object
    Public arrXY(19, 200) As Object
    Public DatenanzahlX, DatenanzahlY, DatenanzahlXY As Integer
    Public DatensummeX, DatensummeY, QuadratsummeX, QuadratsummeY As Double
    Public MittelwertX, MittelwertY, VarianzX, VarianzY As Double
    Public StandardabweichungX, StandardabweichungY As Double
    Public SInnProduktXY, KoRelKoXY, AX, AY, BX, BY As Double
    Public RGX, RGY As String                                   'Regressionsgeraden als Text
    Public DateinameX, DateinameY, DateinameXY As String
    Public bXYXY As String                                      'Datenwolke: "X", "Y" oder "XY"
    Public bolReloadXY As Boolean

    '---------------------------------------------------------------------------
    'Funktionsplotter
    '---------------------------------------------------------------------------
    Public Const PI As Double = Math.PI
    Public X0, Y0 As Long                   'Pixellage der y- und der x-Achse
    Public arrFKT(300, 1) As String         'Functions.txt: Bezeichnung, Funktion
    Public arrFKTP(600, 1) As String        'FunctionsParam.txt: Bezeichnung, Funktion

    ' Erlaubte Einzelzeichen (Like-Muster) einer Formel, nachdem Formeltest die Funktionen
    ' SIN( ... FIX( und die Namen (X), (T), (A)..(G), (PI), (E) herausgenommen hat.
    Public Muster As String = "[0-9.+*/^()-]"

    '---------------------------------------------------------------------------
    'Periodensystem und Dreiecke
    '---------------------------------------------------------------------------
    Public arrEl(118, 26) As String         'Zeile 0 = Überschrift, 1..118 = Elemente
    Public bolEigenschaften1, bolEigenschaften2, bolEigenschaften3, bolEigenschaften4 As Integer 'Ordnungszahl im Fenster, 0 = frei
    Public bolColor As Integer              'welches Element von frmDreiecke frmColor einfärbt (1..17)

    '---------------------------------------------------------------------------
    'Tastenfilter
    '---------------------------------------------------------------------------

    ''' <summary>
    ''' Lässt nur Ziffern, Minus und ein Komma zu; der Punkt wird zum Komma.
    ''' Rückgabe: der einzufügende Zeichencode oder 0. Backspace prüft der Aufrufer vorher.
    ''' </summary>
    Public Function InputZahlenUndKomma(ByVal KeyAscii As Integer, ByVal Text As String) As Integer
        Select Case KeyAscii
            Case 48 To 57, 45                   'Ziffern und Minus
                Return KeyAscii
            Case 44, 46                         'Komma oder Punkt, nur einmal
                If InStr(Text, ",") > 0 Or InStr(Text, ".") > 0 Then Return 0
                Return 44
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Filter für die Formelfelder: Ziffern, Rechenzeichen, Klammern, Komma/Punkt und die
    ''' Buchstaben der Funktionen und Namen. Kleinbuchstaben werden groß. 0 = Taste verwerfen.
    ''' </summary>
    Public Function InputVBScript(ByVal KeyAscii As Integer) As Integer
        If KeyAscii = 8 Then Return 8           'Backspace
        If KeyAscii < 32 Or KeyAscii > 126 Then Return 0
        Dim c As String = UCase(Chr(KeyAscii))
        If c Like "[0-9ABCDEFGILNOPQRSTX+*/^(),.-]" Then Return Asc(c)
        Return 0
    End Function

    ''' <summary>
    ''' Tastenfilter der Matrixzellen. 1043/1045: Vorzeichen vor die Zahl setzen, 1044: Komma in
    ''' leere Zelle ("0,"), 1000: Backspace, 0: verwerfen, sonst der Zeichencode.
    ''' </summary>
    Public Function GueltigeZeichen(ByVal iASC As Integer, ByVal sText As String) As Integer
        Select Case iASC
            Case 8
                Return 1000
            Case 48 To 57
                Return iASC
            Case 43, 45                         'nur ein Vorzeichen
                If Left(sText, 1) = "+" Or Left(sText, 1) = "-" Then Return 0
                Return 1000 + iASC
            Case 44, 46                         'Punkt gilt als Komma, nur ein Komma
                If sText = "" Then Return 1044
                If InStr(sText, ",") > 0 Then Return 0
                Return 44
        End Select
        Return 0
    End Function

    '---------------------------------------------------------------------------
    'Formeln
    '---------------------------------------------------------------------------

    ''' <summary>
    ''' Setzt fehlende Malzeichen ein: "2(X)" -> "2*(X)", ")(" -> ")*(", "(A)SIN(" -> "(A)*SIN(",
    ''' "2SIN(" -> "2*SIN(". Die Exponentschreibweise 1E-05 bleibt, (PI) und (E) ersetzt der Aufrufer.
    ''' </summary>
    Public Function MultiplikationszeichenEinfuegen(ByVal Formel As String) As String
        Dim s As String = "", v As String = "", c As String, i As Integer
        For i = 1 To Len(Formel)
            c = Mid(Formel, i, 1)
            Dim bZahl As Boolean = v Like "[0-9.,]"
            If (bZahl Or v = ")") And c = "(" Then
                s = s & "*"
            ElseIf v = ")" And c Like "[0-9.,A-Za-z]" Then
                s = s & "*"
            ElseIf bZahl And c Like "[A-Za-z]" And Not (UCase(c) = "E" And Mid(Formel, i + 1, 1) Like "[0-9+-]") Then
                s = s & "*"
            End If
            s = s & c
            v = c
        Next
        Return s
    End Function

    ''' <summary>
    ''' Prüft eine Formel (Punkt als Dezimaltrenner) vor der Auswertung.
    ''' Rückgabe "OK" oder eine kurze Meldung, die der Aufrufer anzeigt.
    ''' </summary>
    Public Function Formeltest(ByVal Formel As String, ByVal Muster As String) As String
        Dim f As String = UCase(Formel), c As String, n As String, i, k As Integer
        Const Op As String = "+-*/^"
        If f = "" Then Return "OK"              'leeres Feld meldet der Aufrufer selbst

        'Klammern zählen
        For i = 1 To Len(f)
            c = Mid(f, i, 1)
            If c = "(" Then k = k + 1
            If c = ")" Then k = k - 1
            If k < 0 Then Exit For
        Next
        If k <> 0 Then Return "Klammern nicht paarig!"

        'Namen werden zu (1), Funktionen zu "(", die Exponentschreibweise 1.5E-05 zu 1.5-05
        For Each s As String In New String() {"(PI)", "(E)", "(X)", "(T)", "(A)", "(B)", "(C)", "(D)", "(F)", "(G)"}
            f = Replace(f, s, "(1)")
        Next
        For Each s As String In New String() {"SIN(", "COS(", "TAN(", "ATN(", "EXP(", "LOG(", "SQR(", "ABS(", "SGN(", "INT(", "FIX("}
            f = Replace(f, s, "(")
        Next
        f = System.Text.RegularExpressions.Regex.Replace(f, "(?<=[0-9.])E(?=[+-]?[0-9])", "")

        'Was übrig bleibt, muss zum Muster passen
        For i = 1 To Len(f)
            c = Mid(f, i, 1)
            If Not c Like Muster Then Return "Unzulässiges Zeichen: " & c
        Next

        If InStr("*/^", Left(f, 1)) > 0 Then Return "Rechenzeichen am Anfang!"
        If InStr(Op, Right(f, 1)) > 0 Then Return "Rechenzeichen am Ende!"
        k = 0
        For i = 1 To Len(f)
            c = Mid(f, i, 1)
            n = Mid(f, i + 1, 1)
            If c = "." Then                     'Dezimalpunkte je Zahl zählen
                k = k + 1
                If k > 1 Then Return "Zahl mit zwei Kommas!"
            ElseIf Not c Like "[0-9]" Then
                k = 0
            End If
            If n = "" Then Exit For
            If c = "(" And n = ")" Then Return "Leere Klammer!"
            If c = "(" And InStr("*/^", n) > 0 Then Return "Rechenzeichen nach '('!"
            If InStr(Op, c) > 0 And n = ")" Then Return "Rechenzeichen vor ')'!"
            '2*-3 und 2^-1 sind erlaubt
            If InStr(Op, c) > 0 And InStr(Op, n) > 0 And Not (InStr("*/^", c) > 0 And n = "-") Then
                Return "Zwei Rechenzeichen in Folge!"
            End If
        Next
        Return "OK"
    End Function

    '---------------------------------------------------------------------------
    'Nebentastatur der Parameter
    '---------------------------------------------------------------------------

    ''' <summary>
    ''' frmFunktionen: hängt den Text an das Feld an, dessen Optionsfeld gewählt ist.
    ''' </summary>
    Public Sub NebentastaturSchreiben(ByVal Wert As String)
        With frmFunktionen
            If .rbA.Checked Then .txtPA.Text = .txtPA.Text & Wert
            If .rbB.Checked Then .txtPB.Text = .txtPB.Text & Wert
            If .rbC.Checked Then .txtPC.Text = .txtPC.Text & Wert
            If .rbD.Checked Then .txtPD.Text = .txtPD.Text & Wert
            If .rbF.Checked Then .txtPF.Text = .txtPF.Text & Wert
            If .rbG.Checked Then .txtPG.Text = .txtPG.Text & Wert
            If .rbX.Checked Then .txtX.Text = .txtX.Text & Wert
        End With
    End Sub

    ''' <summary>
    ''' frmParameter: hängt das Zeichen an das Parameterfeld an, dessen Optionsfeld gewählt ist.
    ''' </summary>
    Public Sub NebentastaturSchreibenP(ByVal Zeichen As String)
        With frmParameter
            If .rbA.Checked Then .txtPAp.Text = .txtPAp.Text & Zeichen
            If .rbB.Checked Then .txtPBp.Text = .txtPBp.Text & Zeichen
            If .rbC.Checked Then .txtPCp.Text = .txtPCp.Text & Zeichen
            If .rbD.Checked Then .txtPDp.Text = .txtPDp.Text & Zeichen
            If .rbF.Checked Then .txtPFp.Text = .txtPFp.Text & Zeichen
            If .rbG.Checked Then .txtPGp.Text = .txtPGp.Text & Zeichen
        End With
    End Sub

    '---------------------------------------------------------------------------
    'Zahlensysteme: Ziffern der Anzeige von einer Basis in eine andere
    '(dezimal: ganzzahliger Teil; negative Zahlen im Zweierkomplement, 64 Bit)
    '---------------------------------------------------------------------------
    Private Function Umwandeln(ByVal s As String, ByVal von As Integer, ByVal nach As Integer) As String
        Dim z As Long
        If von = 10 Then z = CLng(Fix(CDbl(s))) Else z = Convert.ToInt64(Trim(s), von)
        If nach = 10 Then Return CStr(z)
        Return UCase(Convert.ToString(z, nach))
    End Function

    Public Function DezHex(ByVal s As String) As String
        Return Umwandeln(s, 10, 16)
    End Function
    Public Function DezOct(ByVal s As String) As String
        Return Umwandeln(s, 10, 8)
    End Function
    Public Function DezBin(ByVal s As String) As String
        Return Umwandeln(s, 10, 2)
    End Function
    Public Function HexDez(ByVal s As String) As String
        Return Umwandeln(s, 16, 10)
    End Function
    Public Function HexOct(ByVal s As String) As String
        Return Umwandeln(s, 16, 8)
    End Function
    Public Function HexBin(ByVal s As String) As String
        Return Umwandeln(s, 16, 2)
    End Function
    Public Function OctDez(ByVal s As String) As String
        Return Umwandeln(s, 8, 10)
    End Function
    Public Function OctHex(ByVal s As String) As String
        Return Umwandeln(s, 8, 16)
    End Function
    Public Function OctBin(ByVal s As String) As String
        Return Umwandeln(s, 8, 2)
    End Function
    Public Function BinDez(ByVal s As String) As String
        Return Umwandeln(s, 2, 10)
    End Function
    Public Function BinHex(ByVal s As String) As String
        Return Umwandeln(s, 2, 16)
    End Function
    Public Function BinOct(ByVal s As String) As String
        Return Umwandeln(s, 2, 8)
    End Function

End Module
