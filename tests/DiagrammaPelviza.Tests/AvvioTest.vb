Public Class AvvioTest

    <Fact>
    Public Sub AvvioCaricaStruttureEMateriali()
        CaricaArchivi()

        Dim Codici = VbAvvio.DsArchivi.TipoStruttura.Select("", "CodiceTipo").Select(Function(r) r("CodiceTipo").ToString).ToArray
        Assert.Equal(New String() {"CI", "LP", "SF"}, Codici)
        Dim Abete = VbAvvio.DsArchivi.DatiMateriali.Select("CodiceMateriale = 'LE0001'")(0)
        Assert.Equal("Abete", Abete("C_NomeMateriale"))
    End Sub

End Class
