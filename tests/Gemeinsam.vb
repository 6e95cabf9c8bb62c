' Die Tests teilen die Standardinstanzen der Fenster (My.Forms) wie das Programm selbst:
' sie laufen deshalb nacheinander.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Gemeinsam
    ''' <summary>Das Hauptfenster, wie das Programm es als Standardinstanz erzeugt.</summary>
    Function Hauptfenster() As frmMain
        Return My.MyProject.Forms.frmMain
    End Function
End Module
