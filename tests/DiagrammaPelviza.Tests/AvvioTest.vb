''' <summary>
''' Checks the archives as loaded: the three structure codes, one material's name, each tabulated J1
''' against Bessel(1, x) within 0.0002, and the cylinder's first roots rising strictly with Biot.
''' </summary>
Public Class AvvioTest

    <Fact>
    Public Sub AvvioCaricaStruttureEMateriali()
        CaricaArchivi()

        ' Sorting by CodiceTipo in Select fixes the order the expected array relies on.
        Dim Codici = VbAvvio.DsArchivi.TipoStruttura.Select("", "CodiceTipo").Select(Function(r) r("CodiceTipo").ToString).ToArray
        Assert.Equal(New String() {"CI", "LP", "SF"}, Codici)
        Dim Abete = VbAvvio.DsArchivi.DatiMateriali.Select("CodiceMateriale = 'LE0001'")(0)
        Assert.Equal("Abete", Abete("C_NomeMateriale"))
    End Sub

    <Fact>
    Public Sub TabelleDiBesselEDeiCoefficientiDelCilindro()
        CaricaArchivi()
        For Each Riga As DataRow In VbAvvio.DsArchivi.FunzionediBesseL.Rows
            Assert.Equal(Bessel(1, Riga("Coef_X")), CSng(Riga("J1")), 0.0002)
        Next
        ' The first root rises with Biot towards 2.4048, the first zero of J0.
        Dim Lambda = VbAvvio.DsArchivi.Coefficienti.Select("", "Biot").Select(Function(r) CSng(r("Lambda"))).ToArray
        For i = 1 To Lambda.Length - 1
            Assert.True(Lambda(i) > Lambda(i - 1), "Lambda " & i)
        Next
    End Sub

End Class
