''' <summary>
''' Fills the archive dataset VbAvvio.dsArchivi with fixed data: material categories, wood species
''' names, wood property rows for heat flow across and along the grain, structure shapes, a
''' Biot-indexed coefficient table for the long solid cylinder, and sampled values of the Bessel
''' functions J0 and J1. Legge_Tutti_Carica_dati is the entry point: it sets the wait cursor, runs
''' the loader, then asks VbAvvio to refresh the limits for "01" once the tables are filled. Each
''' table is loaded in its own Try block, so an exception in one block goes to ShowError or
''' MostraErrore and the later blocks still run. Rows are appended without clearing the tables, so a
''' second call adds them again or, where a table has a unique key, fails inside that block's
''' handler.
''' </summary>
Module VbArchivi

    Friend Sub Legge_Tutti_Carica_dati()
        Cursor.Current = Cursors.WaitCursor
        'Carica tutti gli archivi utili al progamma
        Carica_DsArchiviMatInt()
        'Aggiorna i limiti dell'analisi numerica
        VbAvvio.AggiornaDatiLimiti("01")
        Cursor.Current = Cursors.Default
    End Sub


    Public Sub Carica_DsArchiviMatInt()

        Try
            Dim NomeTipoMateriale() As String
            Dim CodiceTipo() As String
            Dim i As Integer
            Dim drTipoMat As DataRow

            'Carica Tabella Tipo Materiale
            NomeTipoMateriale = New String() { _
                    "Intonaci e malte", _
                    "Calcestruzzi di sabbia e ghiaia", _
                    "Pareti in blocchi cavi di calcestruzzo di sabbia e ghiaia (2000 kg/dm3)", _
                    "Calcestruzzi di argilla Espansa", _
                    "Pareti in bloccchi cavi di calcestruzzo di argilla espansa (1200 kg/dm3)", _
                    "Legno - Flusso termico PERPENDICOLARE alle fibre", _
                    "Legno - Flusso termico PARALLELO alle fibre"}
            ' Codes pair with names by index, so the two arrays must keep the same order and
            ' length. The loop bound comes from the names, so a shorter code array raises
            ' IndexOutOfRangeException, which the Catch below handles, and this table stops
            ' loading.
            CodiceTipo = New String() {"TMINMA", "TMCASG", "TMPCSG", "TMCAAE", "TMPCAE", "TMLEPE", "TMLEPA"}
            ' Count on an array is the LINQ extension. The upper bound is inclusive, so 7 names
            ' give i = 0 to 6.
            For i = 0 To NomeTipoMateriale.Count - 1
                ' NewRow only builds a row with the table's columns. The row joins the table at
                ' Rows.Add, so a row whose assignments throw is never added.
                drTipoMat = VbAvvio.dsArchivi.TipoMateriale.NewRow
                With drTipoMat
                    .Item("CodiceTipo") = CodiceTipo(i)
                    .Item("NomeTipo") = NomeTipoMateriale(i)
                End With
                VbAvvio.dsArchivi.TipoMateriale.Rows.Add(drTipoMat)
            Next
        Catch Er As Exception
            ' Rows added before the failing one stay in TipoMateriale, and loading goes on with
            ' the species names.
            ShowError()
        End Try

        'Carica Nomi Materiali
        Try
            Dim CodiceNome() As String
            Dim Nome() As String
            Dim i As Integer
            Dim dr As DataRow

            'Nomi
            Nome = New String() {"Abete", "Pino", "Acero", "Quercia"}
            'Codice nome
            CodiceNome = New String() {"NLE001", "NLE002", "NLE003", "NLE004"}
            ' The CodiceNome values are the keys that the DatiMateriali rows below repeat, e.g.
            ' NLE001 is Abete.
            For i = 0 To Nome.Count - 1
                dr = VbAvvio.dsArchivi.NomiMateriali.NewRow
                With dr
                    .Item("CodiceNome") = CodiceNome(i)
                    .Item("NomeMateriale") = Nome(i)
                End With
                VbAvvio.dsArchivi.NomiMateriali.Rows.Add(dr)
            Next
        Catch Er As Exception
            ShowError()
        End Try

        'Carica Dati Legno - flusso perpendicolare alle fibre
        Try
            Dim CodMateriale() As String
            Dim CodTipoMat() As String
            Dim CodiceNome() As String
            Dim Lambda() As Single
            Dim MassaVolumica() As Single
            Dim Permeabilita() As Single
            Dim dr As DataRow
            Dim i As Integer
            Dim MU(), m() As Single
            Dim CalSpecReale() As Single

            'variabili Tipo
            CodMateriale = New String() {"LE0001", "LE0002", "LE0003", "LE0004"}
            ' Each row links a material code to a TipoMateriale category and a NomiMateriali
            ' species. All nine arrays share one index per wood, e.g. i = 0 gives LE0001, NLE001
            ' (Abete), density 450, conductivity 0.12, real specific heat 2.7.
            CodTipoMat = New String() {"TMLEPE", "TMLEPE", "TMLEPE", "TMLEPE"}
            CodiceNome = New String() {"NLE001", "NLE002", "NLE003", "NLE004"}
            MassaVolumica = New Single() {450, 550, 715, 850}
            Lambda = New Single() {0.12, 0.15, 0.18, 0.22}
            Permeabilita = New Single() {3.13, 3.13, 3.13, 3.13}
            CalSpecReale = New Single() {2.7, 2.7, 2.4, 2.4}
            ' m and MU are the same for every species here (20 and 60). The parallel block uses 80
            ' and 20.
            m = New Single() {20, 20, 20, 20}
            MU = New Single() {60, 60, 60, 60}

            For i = 0 To CodMateriale.Count - 1
                dr = VbAvvio.dsArchivi.DatiMateriali.NewRow
                With dr
                    .Item("CodiceMateriale") = CodMateriale(i)
                    .Item("CodiceTipo") = CodTipoMat(i)
                    .Item("CodiceNome") = CodiceNome(i)
                    .Item("ConduttivitaUtile") = Lambda(i)
                    .Item("CaloreSpecificoReale") = CalSpecReale(i)
                    .Item("Permeabilita") = Permeabilita(i)
                    .Item("Massavolumica_20gC") = MassaVolumica(i)
                    .Item("m") = m(i)
                    .Item("mu") = MU(i)
                End With
                VbAvvio.dsArchivi.DatiMateriali.Rows.Add(dr)
            Next

        Catch Er As Exception
            ShowError()
        End Try

        'Carica Dati Legno - flusso parallelo alle fibre
        Try
            Dim CodMateriale() As String
            Dim CodTipoMat() As String
            Dim CodiceNome() As String
            Dim Lambda() As Single
            Dim MassaVolumica() As Single
            Dim Permeabilita() As Single
            Dim dr As DataRow
            Dim i As Integer
            Dim MU() As Single
            Dim m() As Single
            Dim CalSpecReale() As Single

            'variabili Tipo
            CodMateriale = New String() {"LE0005", "LE0006", "LE0007", "LE0008"}
            ' LE0005 to LE0008 continue the numbering of LE0001 to LE0004, so both wood blocks add
            ' distinct CodiceMateriale values to the same DatiMateriali table.
            CodTipoMat = New String() {"TMLEPA", "TMLEPA", "TMLEPA", "TMLEPA"}
            ' Same species, density and real specific heat per index as the perpendicular block;
            ' only conductivity, Permeabilita, m and mu differ, e.g. Abete 0.12 perpendicular vs 0.18
            ' parallel.
            CodiceNome = New String() {"NLE001", "NLE002", "NLE003", "NLE004"}
            MassaVolumica = New Single() {450, 550, 715, 850}
            Lambda = New Single() {0.18, 0.22, 0.27, 0.32}
            Permeabilita = New Single() {9.38, 9.38, 9.38, 9.38}
            CalSpecReale = New Single() {2.7, 2.7, 2.4, 2.4}
            m = New Single() {80, 80, 80, 80}
            MU = New Single() {20, 20, 20, 20}

            For i = 0 To CodMateriale.Count - 1
                dr = VbAvvio.dsArchivi.DatiMateriali.NewRow
                With dr
                    .Item("CodiceMateriale") = CodMateriale(i)
                    .Item("CodiceTipo") = CodTipoMat(i)
                    .Item("CodiceNome") = CodiceNome(i)
                    .Item("ConduttivitaUtile") = Lambda(i)
                    .Item("CaloreSpecificoReale") = CalSpecReale(i)
                    .Item("Permeabilita") = Permeabilita(i)
                    .Item("Massavolumica_20gC") = MassaVolumica(i)
                    .Item("m") = m(i)
                    .Item("mu") = MU(i)
                End With
                VbAvvio.dsArchivi.DatiMateriali.Rows.Add(dr)
            Next

        Catch Er As Exception
            ShowError()
        End Try

        'Carica Tipo Struttura
        Try
            Dim Tipo() As String
            Dim NomeTipo() As String
            Dim i As Integer
            Dim dr As DataRow

            ' Names pair with codes by index: CI is the very long solid cylinder, LP the finite
            ' slab, SF the sphere. The loop bound comes from Tipo.
            NomeTipo = New String() {"Cilindro pieno molto lungo", "Lastra spessore finito", "Sfera"}
            Tipo = New String() {"CI", "LP", "SF"}
            For i = 0 To Tipo.Count - 1
                dr = VbAvvio.dsArchivi.TipoStruttura.NewRow
                With dr
                    .Item("CodiceTipo") = Tipo(i)
                    .Item("NomeTipo") = NomeTipo(i)
                End With
                VbAvvio.dsArchivi.TipoStruttura.Rows.Add(dr)
            Next
        Catch Er As Exception
            ' Unlike the other blocks, this one passes the exception and the table name to
            ' MostraErrore.
            MostraErrore(Er, "Tipo Struttura")
        End Try

        'Carica Coefficienti
        Try
            Dim Biot() As Single
            Dim Lambda() As Single
            Dim Coef_A1() As Single
            Dim Tipo As String
            Dim i As Integer
            Dim dr As DataRow

            ' Every row in this block gets CodiceTipo "CI", so this loader adds no Coefficienti
            ' rows for LP or SF.
            Tipo = "CI"           'Cilindro pieno molto lungo
            ' The 30 Biot values rise from 0.01 to 1000 and pair by index with the 30 Lambda and
            ' 30 Coef_A1 values. For example, Biot 1 at index 14 gives Lambda 1.2558 and Coef_A1
            ' 1.2071.
            Biot = New Single() _
                                {0.01, 0.02, 0.04, 0.06, 0.08, 0.1, 0.2, 0.3, 0.4, _
                                 0.5, 0.6, 0.7, 0.8, 0.9, 1, 2, 3, 4, 5, 6, 7, _
                                 8, 9, 10, 20, 30, 40, 50, 100, 1000}
            Lambda = New Single() _
                        {0.1412, 0.1995, 0.2812, 0.3438, 0.396, 0.4417, 0.617, 0.7465, 0.8516, _
                        0.9408, 1.0184, 1.0873, 1.149, 1.2048, 1.2558, 1.5995, 1.7887, 1.9081, 1.9898, _
                        2.049, 2.0937, 2.1286, 2.1566, 2.1796, 2.288, 2.3261, 2.3455, 2.3572, 2.3809, _
                        2.4048}
            Coef_A1 = New Single() _
                        {1.0025, 1.005, 1.0099, 1.0148, 1.0197, 1.0246, 1.0483, 1.0712, 1.0931, 1.1143, _
                         1.1345, 1.1539, 1.1724, 1.1902, 1.2071, 1.3384, 1.4191, 1.4698, 1.5029, 1.5253, _
                         1.5411, 1.5526, 1.5611, 1.5677, 1.5919, 1.5973, 1.5993, 1.6002, 1.6015, 1.6021}
            ' The bound comes from Biot, so Lambda and Coef_A1 must be at least as long, or the
            ' Catch ends this table partway through.
            For i = 0 To Biot.Count - 1
                dr = VbAvvio.dsArchivi.Coefficienti.NewRow
                With dr
                    .Item("Biot") = Biot(i)
                    .Item("CodiceTipo") = Tipo
                    .Item("Lambda") = Lambda(i)
                    .Item("Coef_A1") = Coef_A1(i)
                End With
                VbAvvio.dsArchivi.Coefficienti.Rows.Add(dr)
            Next
        Catch Er As Exception
            ShowError()
        End Try

        'Carica Coefficienti J0 e J1 di Bessel
        Try
            Dim Coef_X() As Single
            Dim J0() As Single
            Dim J1() As Single
            Dim i As Integer
            Dim dr As DataRow

            ' The 29 X values step by 0.1 from 0 to 2.4, then by 0.2 up to 3.2. Past index 24 a
            ' row's position is therefore not X / 0.1, and the stored Coef_X is the only reliable
            ' key.
            Coef_X = New Single() _
                                {0, 0.1, 0.2, 0.3, 0.4, 0.5, 0.6, 0.7, 0.8, 0.9, 1, 1.1, 1.2, 1.3, 1.4, _
                                 1.5, 1.6, 1.7, 1.8, 1.9, 2, 2.1, 2.2, 2.3, 2.4, 2.6, 2.8, 3, 3.2}
            ' J0 and J1 hold 29 values each, paired by index with Coef_X. For example, X = 1 at
            ' index 10 gives J0 0.7652 and J1 0.44, and X = 0 gives 1 and 0.
            J0 = New Single() _
                        {1, 0.9975, 0.99, 0.9776, 0.9604, 0.9385, 0.912, 0.8812, 0.8463, 0.8075, 0.7652, _
                        0.7196, 0.6711, 0.6201, 0.5669, 0.5118, 0.4554, 0.398, 0.34, 0.2818, 0.2239, _
                        0.1666, 0.1104, 0.0555, 0.0025, -0.0968, -0.185, -0.2607, -0.3202}
            J1 = New Single() _
                        {0, 0.0499, 0.0995, 0.1483, 0.196, 0.2423, 0.2867, 0.329, 0.3688, 0.4059, _
                         0.44, 0.4709, 0.4983, 0.522, 0.5419, 0.5579, 0.5699, 0.5778, 0.5815, 0.5812, _
                         0.5767, 0.5683, 0.556, 0.5399, 0.5202, 0.4708, 0.4097, 0.3391, 0.2613}
            ' The loop bound comes from Coef_X, so J0 and J1 must keep the same length. A shorter
            ' array stops the loop in the Catch and leaves the rows added so far.
            For i = 0 To Coef_X.Count - 1
                dr = VbAvvio.dsArchivi.FunzionediBesseL.NewRow
                With dr
                    .Item("Coef_X") = Coef_X(i)
                    .Item("J0") = J0(i)
                    .Item("J1") = J1(i)
                End With
                VbAvvio.dsArchivi.FunzionediBesseL.Rows.Add(dr)
            Next
        Catch Er As Exception
            ShowError()
        End Try

    End Sub

End Module
