<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program keeps its archives in module fields and loads them once at start, so the tests
''' load them once too, through the same call Main makes.
''' </summary>
Friend Module Avvio

    Private Caricato As Boolean = False

    Friend Sub CaricaArchivi()
        If Caricato Then Exit Sub
        VbArchivi.Legge_Tutti_Carica_dati()
        Caricato = True
    End Sub

End Module
