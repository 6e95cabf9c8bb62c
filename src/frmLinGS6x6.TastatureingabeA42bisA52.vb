Option Explicit On

Partial Public Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keystroke filter for txtA42. Taste ends up as the character to insert, or 0 to drop the
    ''' keystroke. The handlers below repeat this logic field by field, so a rule change has to be
    ''' made in every one of them.
    ''' </summary>
    Private Sub txtA42_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA42.KeyPress
        Dim Taste As Integer = Asc(e.KeyChar)
        ' Ctrl+C (3) and Ctrl+V (22) pass unchanged, so pasted text is inserted without any of the
        ' checks below.
        If Taste = 3 Or Taste = 22 Then 'Copy und Paste zulassen
            e.KeyChar = Chr(Taste)
        Else
            ' This conversion must come before the comma check, so that a typed point also counts
            ' as a second comma.
            If Taste = 46 Then Taste = 44 'Punkt zu Komma konvertieren
            'Mehrere Kommas/Dezimalpunkte unterbinden
            If InStr(1, txtA42.Text, ",") > 0 And Taste = 44 Then Taste = 0
            'Nullkomma als erstes Zeichen zulassen:
            If txtA42.Text = "" And Taste = 44 Then
                ' The field is rewritten directly and the keystroke dropped, so "," on an empty
                ' field gives "0,". The caret moves to the end so the next digit gives e.g. "0,5".
                txtA42.Text = "0,"
                txtA42.SelectionStart = Len(txtA42.Text)
                Taste = 0
            End If
            ' Backspace keeps its code 8 and skips the Select Case, which would drop it. Moving
            ' the caret to the end makes it always delete the last character, e.g. "12,5" becomes
            ' "12,". On an empty field it takes the Else branch and is dropped there.
            If Taste = 8 And txtA42.Text <> "" Then 'Cursor-Links, nur wenn Zeichen vorhanden
                txtA42.SelectionStart = Len(txtA42.Text) 'Immmer ans Ende springen
            Else
                ' The checks look at the whole text, not at the selection: with "-3" fully
                ' selected, typing "-" is still rejected. Only the presence of a sign is checked,
                ' not its position, and either sign blocks the other.
                If (InStr(1, txtA42.Text, "-") > 0 Or InStr(1, txtA42.Text, "+") > 0) And Taste = 45 Then Taste = 0 'Minus nur einmal zulassen
                If (InStr(1, txtA42.Text, "+") > 0 Or InStr(1, txtA42.Text, "-") > 0) And Taste = 43 Then Taste = 0 'Plus nur einmal zulassen
                ' Anything not listed, such as Ctrl+X, Ctrl+A, Ctrl+Z or Enter, ends up as 0. A
                ' Taste already set to 0 by the rules above also lands in Case Else.
                Select Case Chr(Taste)
                    Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", _
                         ",", "-", "+" 'Es müssen "Case xx" Or "Case xx" Or "Case xx" Or "Case xx" sein
                    Case Else
                        Taste = 0 'ungültige Zeichen 0 setzen
                End Select
                ' Chr(0) keeps the text box from inserting anything. Otherwise the possibly
                ' converted character, e.g. a comma for a typed point, is inserted.
                e.KeyChar = Chr(Taste) 'Eingabekorrekturen anzeigen
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txtA42_KeyPress1, applied to txtA43.
    ''' </summary>
    Private Sub txtA43_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA43.KeyPress
        Dim Taste As Integer = Asc(e.KeyChar)
        If Taste = 3 Or Taste = 22 Then 'Copy und Paste zulassen
            e.KeyChar = Chr(Taste)
        Else
            If Taste = 46 Then Taste = 44 'Punkt zu Komma konvertieren
            'Mehrere Kommas/Dezimalpunkte unterbinden
            If InStr(1, txtA43.Text, ",") > 0 And Taste = 44 Then Taste = 0
            'Nullkomma als erstes Zeichen zulassen:
            If txtA43.Text = "" And Taste = 44 Then
                txtA43.Text = "0,"
                txtA43.SelectionStart = Len(txtA43.Text)
                Taste = 0
            End If
            If Taste = 8 And txtA43.Text <> "" Then 'Cursor-Links, nur wenn Zeichen vorhanden
                txtA43.SelectionStart = Len(txtA43.Text) 'Immmer ans Ende springen
            Else
                If (InStr(1, txtA43.Text, "-") > 0 Or InStr(1, txtA43.Text, "+") > 0) And Taste = 45 Then Taste = 0 'Minus nur einmal zulassen
                If (InStr(1, txtA43.Text, "+") > 0 Or InStr(1, txtA43.Text, "-") > 0) And Taste = 43 Then Taste = 0 'Plus nur einmal zulassen
                Select Case Chr(Taste)
                    Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                    Case Else
                        Taste = 0
                End Select
                e.KeyChar = Chr(Taste) 'Eingabekorrekturen anzeigen
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txtA42_KeyPress1, applied to txtA44.
    ''' </summary>
    Private Sub txtA44_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA44.KeyPress
        Dim Taste As Integer = Asc(e.KeyChar)
        If Taste = 3 Or Taste = 22 Then 'Copy und Paste zulassen
            e.KeyChar = Chr(Taste)
        Else
            If Taste = 46 Then Taste = 44 'Punkt zu Komma konvertieren
            'Mehrere Kommas/Dezimalpunkte unterbinden
            If InStr(1, txtA44.Text, ",") > 0 And Taste = 44 Then Taste = 0
            'Nullkomma als erstes Zeichen zulassen:
            If txtA44.Text = "" And Taste = 44 Then
                txtA44.Text = "0,"
                txtA44.SelectionStart = Len(txtA44.Text)
                Taste = 0
            End If
            If Taste = 8 And txtA44.Text <> "" Then 'Cursor-Links, nur wenn Zeichen vorhanden
                txtA44.SelectionStart = Len(txtA44.Text) 'Immmer ans Ende springen
            Else
                If (InStr(1, txtA44.Text, "-") > 0 Or InStr(1, txtA44.Text, "+") > 0) And Taste = 45 Then Taste = 0 'Minus nur einmal zulassen
                If (InStr(1, txtA44.Text, "+") > 0 Or InStr(1, txtA44.Text, "-") > 0) And Taste = 43 Then Taste = 0 'Plus nur einmal zulassen
                Select Case Chr(Taste)
                    Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                    Case Else
                        Taste = 0
                End Select
                e.KeyChar = Chr(Taste) 'Eingabekorrekturen anzeigen
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txtA42_KeyPress1, applied to txtA45.
    ''' </summary>
    Private Sub txtA45_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA45.KeyPress
        Dim Taste As Integer = Asc(e.KeyChar)
        If Taste = 3 Or Taste = 22 Then 'Copy und Paste zulassen
            e.KeyChar = Chr(Taste)
        Else
            If Taste = 46 Then Taste = 44 'Punkt zu Komma konvertieren
            'Mehrere Kommas/Dezimalpunkte unterbinden
            If InStr(1, txtA45.Text, ",") > 0 And Taste = 44 Then Taste = 0
            'Nullkomma als erstes Zeichen zulassen:
            If txtA45.Text = "" And Taste = 44 Then
                txtA45.Text = "0,"
                txtA45.SelectionStart = Len(txtA45.Text)
                Taste = 0
            End If
            If Taste = 8 And txtA45.Text <> "" Then 'Cursor-Links, nur wenn Zeichen vorhanden
                txtA45.SelectionStart = Len(txtA45.Text) 'Immmer ans Ende springen
            Else
                If (InStr(1, txtA45.Text, "-") > 0 Or InStr(1, txtA45.Text, "+") > 0) And Taste = 45 Then Taste = 0 'Minus nur einmal zulassen
                If (InStr(1, txtA45.Text, "+") > 0 Or InStr(1, txtA45.Text, "-") > 0) And Taste = 43 Then Taste = 0 'Plus nur einmal zulassen
                Select Case Chr(Taste)
                    Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                    Case Else
                        Taste = 0
                End Select
                e.KeyChar = Chr(Taste) 'Eingabekorrekturen anzeigen
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txtA42_KeyPress1, applied to txtA46.
    ''' </summary>
    Private Sub txtA46_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA46.KeyPress
        Dim Taste As Integer = Asc(e.KeyChar)
        If Taste = 3 Or Taste = 22 Then 'Copy und Paste zulassen
            e.KeyChar = Chr(Taste)
        Else
            If Taste = 46 Then Taste = 44 'Punkt zu Komma konvertieren
            'Mehrere Kommas/Dezimalpunkte unterbinden
            If InStr(1, txtA46.Text, ",") > 0 And Taste = 44 Then Taste = 0
            'Nullkomma als erstes Zeichen zulassen:
            If txtA46.Text = "" And Taste = 44 Then
                txtA46.Text = "0,"
                txtA46.SelectionStart = Len(txtA46.Text)
                Taste = 0
            End If
            If Taste = 8 And txtA46.Text <> "" Then 'Cursor-Links, nur wenn Zeichen vorhanden
                txtA46.SelectionStart = Len(txtA46.Text) 'Immmer ans Ende springen
            Else
                If (InStr(1, txtA46.Text, "-") > 0 Or InStr(1, txtA46.Text, "+") > 0) And Taste = 45 Then Taste = 0 'Minus nur einmal zulassen
                If (InStr(1, txtA46.Text, "+") > 0 Or InStr(1, txtA46.Text, "-") > 0) And Taste = 43 Then Taste = 0 'Plus nur einmal zulassen
                Select Case Chr(Taste)
                    Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                    Case Else
                        Taste = 0
                End Select
                e.KeyChar = Chr(Taste) 'Eingabekorrekturen anzeigen
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txtA42_KeyPress1, applied to txtA51.
    ''' </summary>
    Private Sub txtA51_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA51.KeyPress
        Dim Taste As Integer = Asc(e.KeyChar)
        If Taste = 3 Or Taste = 22 Then 'Copy und Paste zulassen
            e.KeyChar = Chr(Taste)
        Else
            If Taste = 46 Then Taste = 44 'Punkt zu Komma konvertieren
            'Mehrere Kommas/Dezimalpunkte unterbinden
            If InStr(1, txtA51.Text, ",") > 0 And Taste = 44 Then Taste = 0
            'Nullkomma als erstes Zeichen zulassen:
            If txtA51.Text = "" And Taste = 44 Then
                txtA51.Text = "0,"
                txtA51.SelectionStart = Len(txtA51.Text)
                Taste = 0
            End If
            If Taste = 8 And txtA51.Text <> "" Then 'Cursor-Links, nur wenn Zeichen vorhanden
                txtA51.SelectionStart = Len(txtA51.Text) 'Immmer ans Ende springen
            Else
                If (InStr(1, txtA51.Text, "-") > 0 Or InStr(1, txtA51.Text, "+") > 0) And Taste = 45 Then Taste = 0 'Minus nur einmal zulassen
                If (InStr(1, txtA51.Text, "+") > 0 Or InStr(1, txtA51.Text, "-") > 0) And Taste = 43 Then Taste = 0 'Plus nur einmal zulassen
                Select Case Chr(Taste)
                    Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                    Case Else
                        Taste = 0
                End Select
                e.KeyChar = Chr(Taste) 'Eingabekorrekturen anzeigen
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txtA42_KeyPress1, applied to txtA52.
    ''' </summary>
    Private Sub txtA52_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA52.KeyPress
        Dim Taste As Integer = Asc(e.KeyChar)
        If Taste = 3 Or Taste = 22 Then 'Copy und Paste zulassen
            e.KeyChar = Chr(Taste)
        Else
            If Taste = 46 Then Taste = 44 'Punkt zu Komma konvertieren
            'Mehrere Kommas/Dezimalpunkte unterbinden
            If InStr(1, txtA52.Text, ",") > 0 And Taste = 44 Then Taste = 0
            'Nullkomma als erstes Zeichen zulassen:
            If txtA52.Text = "" And Taste = 44 Then
                txtA52.Text = "0,"
                txtA52.SelectionStart = Len(txtA52.Text)
                Taste = 0
            End If
            If Taste = 8 And txtA52.Text <> "" Then 'Cursor-Links, nur wenn Zeichen vorhanden
                txtA52.SelectionStart = Len(txtA52.Text) 'Immmer ans Ende springen
            Else
                If (InStr(1, txtA52.Text, "-") > 0 Or InStr(1, txtA52.Text, "+") > 0) And Taste = 45 Then Taste = 0 'Minus nur einmal zulassen
                If (InStr(1, txtA52.Text, "+") > 0 Or InStr(1, txtA52.Text, "-") > 0) And Taste = 43 Then Taste = 0 'Plus nur einmal zulassen
                Select Case Chr(Taste)
                    Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                    Case Else
                        Taste = 0
                End Select
                e.KeyChar = Chr(Taste) 'Eingabekorrekturen anzeigen
            End If
        End If
    End Sub

End Class
