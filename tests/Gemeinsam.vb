' Die Tests teilen die Standardinstanzen der Fenster (My.Forms) wie das Programm selbst:
' sie laufen deshalb nacheinander.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Gemeinsam
    ''' <summary>Die Standardinstanzen des Programms (frmMain, frmFunktionen, ...).</summary>
    ReadOnly Property Fenster As Global.Taschenrechner.My.MyProject.MyForms
        Get
            Return Global.Taschenrechner.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Zeigt ein Fenster an (PerformClick wirkt nur auf sichtbare Knöpfe) und gibt es zurück.</summary>
    Function Zeige(Of T As Form)(f As T) As T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Das Hauptfenster, wie das Programm es als Standardinstanz erzeugt, angezeigt.</summary>
    Function Hauptfenster() As frmMain
        Return Zeige(Fenster.frmMain)
    End Function
End Module

''' <summary>
''' Schließt jede Meldung (MsgBox) mit ihrer ersten Taste, sobald sie erscheint, und merkt sich ihren Text,
''' so dass ein Test eine Meldung des Programms lesen kann, ohne dass sie ihn anhält.
''' </summary>
Class Meldungen
    Implements IDisposable
    Public ReadOnly Texte As New List(Of String)
    Private WithEvents Uhr As New Timer With {.Interval = 50, .Enabled = True}

    Private Sub Uhr_Tick(sender As Object, e As EventArgs) Handles Uhr.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" Then Continue For
            Dim feld = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Texte.Add(CStr(feld.GetValue(f)))
            f.DialogResult = DialogResult.OK
            f.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Uhr.Dispose()
    End Sub
End Class

''' <summary>Füllt die InputBox mit diesem Titel aus, sobald sie erscheint, und bestätigt sie mit OK.</summary>
Class Eingabe
    Implements IDisposable
    Private ReadOnly Titel, Antwort As String
    Private WithEvents Uhr As New Timer With {.Interval = 50, .Enabled = True}

    Sub New(Titel As String, Antwort As String)
        Me.Titel = Titel : Me.Antwort = Antwort
    End Sub

    Private Sub Uhr_Tick(sender As Object, e As EventArgs) Handles Uhr.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Text <> Titel Then Continue For
            f.Controls.OfType(Of TextBox)().Single().Text = Antwort
            f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Uhr.Dispose()
    End Sub
End Class
