Imports System.Reflection

''' <summary>
''' Checks the computed tables and the root finders against reference values for plate, cylinder and
''' sphere; the tests that read DsCalcoli call CalcolaTabelle first, which computes the tables only
''' once.
''' </summary>
Public Class CalcoliAvvioTest

    ''' <summary>
    ''' Index i of every expected array below follows this order: 0 plate, 1 cylinder, 2 sphere.
    ''' </summary>
    Private Shared ReadOnly Codici As String() = {"LP", "CI", "SF"}

    ''' <summary>
    ''' First row of that structure matching the filter; with no match, index 0 throws and the test
    ''' fails there.
    ''' </summary>
    Private Shared Function Riga(Tabella As DataTable, Codice As String, Filtro As String) As DataRow
        Return Tabella.Select("CodiceTipo = '" & Codice & "' AND " & Filtro)(0)
    End Function

    <Fact>
    Public Sub CalcoloInizialeDaiValoriDelTesto()
        CalcolaTabelle()
        Dim Radici = {New Double() {0.8603, 3.4256, 6.4373}, New Double() {1.2558, 4.0795, 7.1558}, New Double() {1.5708, 4.7124, 7.854}}
        Dim A1Biot1 = {1.1191, 1.2071, 1.2732}
        Dim Delta1Biot10 = {1.4289, 2.1795, 2.8363}
        Dim A1Biot10 = {1.262, 1.5677, 1.9249}
        Dim QBiot1Fo1 = {0.5296, 0.7967, 0.9164}
        Dim Correzione = {0.6522, 0.6429, 0.6366}
        Dim FoIniziale = {0.1, 0.1, 0.06}
        Dim TetaIniziale = {0.9931, 0.9768, 0.9922}
        For i = 0 To 2
            Dim Delta = Riga(DsCalcoli.Delta_n, Codici(i), "Biot = 1")
            For n = 0 To 2
                ' Delta_n holds the Biot in column 1 and the roots from column 2 on, so n + 2
                ' reads root n + 1.
                Assert.Equal(Radici(i)(n), CDbl(Delta(n + 2)), tolerance:=0.001)
            Next
            Assert.Equal(Delta1Biot10(i), CDbl(Riga(DsCalcoli.Delta_n, Codici(i), "Biot = 10")("n01")), tolerance:=0.001)
            Assert.Equal(A1Biot1(i), CDbl(Riga(DsCalcoli.Coef_A, Codici(i), "Biot = 1")("n01")), tolerance:=0.001)
            Assert.Equal(A1Biot10(i), CDbl(Riga(DsCalcoli.Coef_A, Codici(i), "Biot = 10")("n01")), tolerance:=0.001)
            ' Biot is matched within a range, so a stored value a little off 1 still selects the
            ' row.
            Assert.Equal(QBiot1Fo1(i), CDbl(Riga(DsCalcoli.PuntiTrasportoTermico, Codici(i), "Fo = 1 AND Biot > 0.999 AND Biot < 1.001")("Q")), tolerance:=0.001)
            Dim Punto = Riga(DsCalcoli.PuntiDiagramma, Codici(i), "InvBiot = 1")
            Assert.Equal(FoIniziale(i), CDbl(Punto("FoIn")), tolerance:=0.0001)
            Assert.Equal(TetaIniziale(i), CDbl(Punto("TetaIn")), tolerance:=0.001)
            Assert.Equal(Correzione(i), CDbl(Riga(DsCalcoli.PuntiCorrezione, Codici(i), "InvBiot > 0.999 AND InvBiot < 1.001 AND Posizione = 1")("Teta")), tolerance:=0.001)
        Next
    End Sub

    <Fact>
    Public Sub RadiciETetaABiotPiccoloEGrande()
        ' The plate's search starts from the bracket n·π, the cylinder's and the sphere's from the index n.
        Dim Radici = {{0.3111, 3.1731, 1.4289, 4.3058}, {0.4417, 3.8577, 2.1795, 5.0332}, {0.5423, 4.5157, 2.8363, 5.7172}}
        Dim Teta = {{0.9992, 0.9684}, {0.9974, 0.9001}, {0.9941, 0.7958}}
        ' b picks Biot 0.1 or 10, and Radici columns 2·b and 2·b + 1 hold the first and second
        ' root: at Biot 10 the plate's are 1.4289 and 4.3058, the first equal to Delta1Biot10 in
        ' the test above.
        For b = 0 To 1
            Dim Biot As Single = If(b = 0, 0.1F, 10.0F)
            Assert.Equal(Radici(0, 2 * b), CDbl(C_Lastra.TrovaValoreDeltan(Biot, 0)), tolerance:=0.001)
            Assert.Equal(Radici(0, 2 * b + 1), CDbl(C_Lastra.TrovaValoreDeltan(Biot, Math.PI)), tolerance:=0.001)
            Assert.Equal(Radici(1, 2 * b), CDbl(C_Cilindro.TrovaValoreDeltan(Biot, 0)), tolerance:=0.001)
            Assert.Equal(Radici(1, 2 * b + 1), CDbl(C_Cilindro.TrovaValoreDeltan(Biot, 1)), tolerance:=0.001)
            Assert.Equal(Radici(2, 2 * b), CDbl(C_Sfera.TrovaValoreDeltan(Biot, 0)), tolerance:=0.001)
            Assert.Equal(Radici(2, 2 * b + 1), CDbl(C_Sfera.TrovaValoreDeltan(Biot, 1)), tolerance:=0.001)
            Assert.Equal(Teta(0, b), CDbl(C_Lastra.TrovaTeta(Biot, 0.1)), tolerance:=0.001)
            Assert.Equal(Teta(1, b), CDbl(C_Cilindro.TrovaTeta(Biot, 0.1)), tolerance:=0.001)
            Assert.Equal(Teta(2, b), CDbl(C_Sfera.TrovaTeta(Biot, 0.1)), tolerance:=0.001)
        Next
    End Sub

    <Fact>
    Public Sub MatriceDeltanDelCilindroConIlBiotInColonna1EIDeltaDalla2()
        CalcolaTabelle()
        ' The row count before the call is the index of the row it appends; removing that row
        ' afterwards leaves Delta_n as CalcolaTabelle built it for the tests that follow.
        Dim Righe As Integer = DsCalcoli.Delta_n.Rows.Count
        C_Cilindro.TrovaMatriceDeltan(1, 1, 3)
        Dim Nuova = DsCalcoli.Delta_n.Rows(Righe).ItemArray
        DsCalcoli.Delta_n.Rows.RemoveAt(Righe)
        Assert.Equal(1, CDbl(Nuova(1)))
        For n = 0 To 2
            ' These are the same cylinder roots as at Biot = 1 in the start-up table.
            Assert.Equal({1.2558, 4.0795, 7.1558}(n), CDbl(Nuova(n + 2)), tolerance:=0.001)
        Next
    End Sub

    <Fact>
    Public Sub CacheScrittaERiletta()
        CalcolaTabelle()
        ' The README's start runs from the exe's folder, where Main looks for the cache.
        Dim Cartella = Application.StartupPath
        Dim Nomi = {"PuntiDiagramma.xml", "Delta_n.xml", "Coef_A.XML", "PuntiTrasportoTermico.XML"}
        Dim Tabelle As DataTable() = {DsCalcoli.PuntiDiagramma, DsCalcoli.Delta_n, DsCalcoli.Coef_A, DsCalcoli.PuntiTrasportoTermico}
        Dim Righe = Tabelle.Select(Function(t) t.Rows.Count).ToArray
        Dim Delta2Sfera = Riga(DsCalcoli.Delta_n, "SF", "Biot = 2")("n02")
        Dim CartellaCorrente = Environment.CurrentDirectory
        Environment.CurrentDirectory = Cartella
        Try
            ' The files are deleted before saving, so the read can only find what
            ' SalvaDati_DsMat_XML writes, and again in Finally, so no cache is left for later
            ' runs.
            For Each Nome In Nomi
                IO.File.Delete(IO.Path.Combine(Cartella, Nome))
            Next
            ' Both methods are private members of the VbAvvio module, hence the reflection with
            ' NonPublic and Static.
            GetType(VbAvvio).GetMethod("SalvaDati_DsMat_XML", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)
            For Each Tabella In Tabelle
                ' Emptying the tables means equal row counts after the read prove the reload; the
                ' sphere's second root at Biot 2 also checks a value.
                Tabella.Clear()
            Next
            GetType(VbAvvio).GetMethod("Legge_DsMat_XML", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)
            Assert.Equal(Righe, Tabelle.Select(Function(t) t.Rows.Count).ToArray)
            Assert.Equal(Delta2Sfera, Riga(DsCalcoli.Delta_n, "SF", "Biot = 2")("n02"))
        Finally
            For Each Nome In Nomi
                IO.File.Delete(IO.Path.Combine(Cartella, Nome))
            Next
            ' The previous current directory comes back whatever the asserts did.
            Environment.CurrentDirectory = CartellaCorrente
        End Try
    End Sub

End Class
