<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program keeps its archives and tables in module fields and fills them once at start, so the
''' tests fill them once too, through the calls Main makes, in Main's order.
''' </summary>
Friend Module Avvio

    Private Caricato As Boolean = False
    Private Calcolato As Boolean = False

    Friend Sub CaricaArchivi()
        If Caricato Then Exit Sub
        VbArchivi.Legge_Tutti_Carica_dati()
        Caricato = True
    End Sub

    ''' <summary>
    ''' Main's start-up computation without the XML cache.
    ''' </summary>
    Friend Sub CalcolaTabelle()
        If Calcolato Then Exit Sub
        CaricaArchivi()
        NumeriBiot_PerCurve_Trasporto = New Single() {0.001F, 0.002F, 0.005F, 0.01F, 0.02F, 0.05F, 0.1F, 0.5F, 1, 5, 10, 20, 50, 100}
        NumeriFo_PerCurve_Trasporto = New Single() {0.02F, 0.05F, 0.1F, 0.5F, 1, 2, 5, 10, 20, 50}
        DsCalcoli.Delta_n.Clear()
        C_Sfera.TrovaDelta(0.001, 100, 20)
        C_Cilindro.TrovaDelta(0.001, 100, 20)
        C_Lastra.TrovaDelta(0.001, 100, 20)
        C_Sfera.CalcolaValoriTotali()
        C_Lastra.CalcolaValoriTotali()
        C_Cilindro.CalcolaValorimatrici()
        C_Cilindro.CalcolaValoriTotali()
        C_Sfera.TrovaPuntiTrasportoTermico("Fo")
        C_Sfera.TrovaPuntiTrasportoTermico("Bi")
        C_Lastra.TrovaPuntiTrasportoTermico("Bi")
        C_Lastra.TrovaPuntiTrasportoTermico("Fo")
        C_Cilindro.TrovaPuntiTrasportoTermico("Bi")
        C_Cilindro.TrovaPuntiTrasportoTermico("Fo")
        C_Lastra.TrovaPuntiCorrezione()
        C_Cilindro.TrovaPuntiCorrezione()
        C_Sfera.TrovaPuntiCorrezione()
        Calcolato = True
    End Sub

End Module
