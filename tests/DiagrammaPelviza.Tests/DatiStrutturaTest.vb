''' <summary>
''' Checks the structure data form and four calculation classes. Each class gets its inputs through
''' indexed setters, the last one given with True, and the tests then read the result,
''' CalcoloEffettuato and DatoErrore. N goes where a value is to be derived, so the tests cover one
''' unknown, none and two.
''' </summary>
Public Class DatiStrutturaTest

    ''' <summary>
    ''' N is passed for the value to be derived; two of them leave too few values, and a failed
    ''' calculation can leave N in its result, as Inverso_Biot shows.
    ''' </summary>
    Private Const N As Single = -20000

    <Fact>
    Public Sub MaterialeEDiametroRiempionoLeEtichette()
        CaricaArchivi()
        Dim Mdi As New MdiInizio
        Mdi.Show()
        Mdi.MnuDatiStruttura.PerformClick()
        ' Single fails unless the menu opened exactly one such child.
        Dim Frm As FrmDatiStuttura = Mdi.MdiChildren.OfType(Of FrmDatiStuttura).Single
        Try
            Frm.CmbTipoMateriale.Focus()
            Frm.CmbTipoMateriale.SelectedValue = "TMLEPE"
            Assert.Equal(4, Frm.CmbMateriale.Items.Count)
            Frm.CmbMateriale.Focus()
            Frm.CmbMateriale.SelectedValue = "LE0001"
            Assert.Equal(0.12, CDbl(Frm.EtiCoduttivitaTermica.Text), 0.0001)
            Assert.Equal(2.7, CDbl(Frm.EtiCaloreSpecifico.Text), 0.0001)
            Assert.Equal(450, CDbl(Frm.EtiMassaVolumica.Text), 0.0001)
            ' 0.0988 is 0.12 / (450 · 2700) = 9.877e-8 multiplied by 10⁶.
            Assert.Equal(0.0988, CDbl(Frm.EtiDiffusivitaTermica.Text), 0.00001)
            Frm.TextBox1.Focus()
            Frm.TextBox1.Text = "20"
            ' 0.03142 is π · 0.1², a circle whose diameter 20 is taken as 0.2.
            Assert.Equal(0.03142, CDbl(Frm.EtiArea.Text), 0.000001)
        Finally
            Mdi.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TempoAlCentroSoloConLaTemperaturaAlCentro()
        Dim Calcolo As New ClsCalcoloStruttura
        With Calcolo
            .TemperaturaIniziale = 20
            .TemperaturaFinale = 500
            .ConducibilitaP(False) = 0.12
            .MassaVolumicaP(False) = 450
            .CaloreSpecificoP(False) = 2.7
            .AdduttanzaP(False) = 10
            .BaseP(False) = 20
            .AltezzaP(True) = 50
        End With
        ' With no centre temperature given, the calculation still counts as done, but the hours
        ' hold ValoreErrato.
        Assert.True(Calcolo.CalcoloEffettuato)
        Assert.Equal(Calcolo.ValoreErrato, Calcolo.OreCentroTrave)

        ' θ 0.5, 1/Biot 0.12, L 0.1 m: 0.12·ln 2·0.01 / 9.877e-8 = 8422 s.
        Calcolo.TemperaturaCentroTrave(True) = 260
        ' 8422 s is 2 h 20 min 22 s, so the hours read 2 and the whole minutes 20.
        Assert.Equal(2, Calcolo.OreCentroTrave)
        Assert.Equal(20, Calcolo.MinutiCentroTrave)
    End Sub

    Private Function Diffusivita(k As Single, mv As Single, cp As Single, dif As Single) As ClsDiffusivita
        Diffusivita = New ClsDiffusivita
        Diffusivita.Conducibilita(False) = k
        Diffusivita.Massavolumica(False) = mv
        Diffusivita.CaloreSpecifico(False) = cp
        Diffusivita.Diffusivita(True) = dif
    End Function

    <Fact>
    Public Sub DiffusivitaRicavaSoloDaTreValori()
        Dim Dif As Single = 0.12 / (450 * 2700)
        Assert.Equal(Dif, Diffusivita(0.12, 450, 2700, N).dif, 0.000000000001)
        Assert.Equal(0.12, Diffusivita(N, 450, 2700, Dif).k, 0.0001)
        Assert.Equal(450, Diffusivita(0.12, N, 2700, Dif).mv, 0.01)
        Assert.Equal(2700, Diffusivita(0.12, 450, N, Dif).cp, 0.1)

        ' With all four values given there are too many; the error texts are compared character
        ' for character.
        Dim Troppi = Diffusivita(0.12, 450, 2700, Dif)
        Assert.False(Troppi.CalcoloEffettuato)
        Assert.Equal("Errore: Non si posson assegnare  più di due valori", Troppi.DatoErrore)
        Dim Pochi = Diffusivita(0.12, 450, N, N)
        Assert.False(Pochi.CalcoloEffettuato)
        Assert.Equal("Errore: Valori assegnati in numero insufficiente", Pochi.DatoErrore)
    End Sub

    Private Function Biot(h As Single, L As Single, k As Single, Bi As Single) As ClsNumeroBiot
        Biot = New ClsNumeroBiot
        Biot.Adduttanza(False) = h
        Biot.Lunghezza(False) = L
        Biot.Conducibilita(False) = k
        Biot.NumeroBiot(True) = Bi
    End Function

    <Fact>
    Public Sub NumeroBiotRicavaSoloDaTreValori()
        Dim Calcolo = Biot(10, 0.05, 0.5, N)
        ' Biot = 10 · 0.05 / 0.5 = 1, so its inverse is 1 too.
        Assert.Equal(1, Calcolo.Biot, 0.00001)
        Assert.Equal(1, Calcolo.Inverso_Biot, 0.00001)
        ' The cylinder's first three roots, as the start-up tables have them.
        Dim Radici = {1.2558, 4.0795, 7.1558}
        For i = 0 To 2
            Assert.Equal(Radici(i), Calcolo.Deltan(i), 0.001)
        Next
        Assert.Equal(10, Biot(N, 0.05, 0.5, 1).h, 0.0001)
        Assert.Equal(0.05, Biot(10, N, 0.5, 1).L, 0.00001)
        Assert.Equal(0.5, Biot(10, 0.05, N, 1).k, 0.00001)

        Dim Troppi = Biot(10, 0.05, 0.5, 1)
        Assert.False(Troppi.CalcoloEffettuato)
        Assert.Equal("Errore: Non si posson assegnare  più di due valori", Troppi.DatoErrore)
        Dim Pochi = Biot(10, 0.05, N, N)
        Assert.False(Pochi.CalcoloEffettuato)
        Assert.Equal(N, Pochi.Inverso_Biot)
        Assert.Equal("Errore: Valori assegnati in numero insufficiente", Pochi.DatoErrore)
        ' A zero Adduttanza gives Biot 0, which has an error of its own.
        Dim Nullo = Biot(0, 0.05, 0.5, N)
        Assert.False(Nullo.CalcoloEffettuato)
        Assert.Equal("Errore: il numero di Biot deve essere maggiore di zero", Nullo.DatoErrore)
    End Sub

    <Fact>
    Public Sub SezioneDaDiametroOppureBaseEAltezza()
        Dim Sezione As New ClsDatiStruttura
        Sezione.Base(False) = 0.3
        Sezione.Altezza(True) = 0.5
        Assert.Equal(0.15, Sezione.Area, 0.00001)
        Assert.Equal(15, Sezione.Lrif_cm, 0.001)

        ' A diameter on top of base and height is too much data; after AzzeraValori, a base alone
        ' is too little.
        Sezione.Diametro(True) = 0.2
        Assert.False(Sezione.CalcoloEffettuato)
        Assert.Equal("Errore: Sono stati assegnati troppi dati", Sezione.DatoErrore)
        Sezione.AzzeraValori()
        Sezione.Base(True) = 0.3
        Assert.False(Sezione.CalcoloEffettuato)
        Assert.Equal("Errore: Valori assegnati in numero insufficiente", Sezione.DatoErrore)
    End Sub

End Class
