Public Class DiagrammaPelvizaTest

    ''' <summary>
    ''' The diagram window as the user opens it: MdiInizio's Diagrammi menu, after the start-up
    ''' computation.
    ''' </summary>
    Private Function ApriDiagramma() As FrmDiagramma_Pelviza
        CalcolaTabelle()
        With Global.Diagramma_Pelviza.My.MyProject.Forms
            .MdiInizio.Show()
            .MdiInizio.MnuDiagrammi.PerformClick()
            Application.DoEvents()
            Return .FrmDiagramma_Pelviza
        End With
    End Function

    ''' <summary>
    ''' A pixel of the colour within two pixels of the point of the diagram image.
    ''' </summary>
    Private Sub AssertLinea(ByVal Finestra As FrmDiagramma_Pelviza, ByVal X As Single, ByVal Y As Single, ByVal Colore As Integer)
        Dim Immagine As Bitmap = Finestra.PicDiagramma.Image
        Dim Trovato As Boolean = False
        For Dx As Integer = -2 To 2
            For Dy As Integer = -2 To 2
                If Immagine.GetPixel(CInt(X) + Dx, CInt(Y) + Dy).ToArgb = Colore Then Trovato = True
            Next
        Next
        Assert.True(Trovato, "no line at " & X & ", " & Y)
    End Sub

    <Fact>
    Public Sub DiagrammiDisegnanoIPuntiDelleTabelleDoveLiPongonoLeScale()
        Dim Finestra = ApriDiagramma()
        Finestra.CmbTipoStruttura.SelectedValue = "LP"

        ' Pelviza: Fo 30 ends the second of the four sections of PuntiBaseX; θ0 is on a log axis
        ' from 0.001 to 1.
        Finestra.CmbDiagramma.SelectedIndex = 0
        Dim Punto = DsCalcoli.PuntiDiagramma.Select("CodiceTipo = 'LP' and InvBiot = 10")(0)
        AssertLinea(Finestra, XGMin + 2 * (XGMax - XGMin) / 4, YGMax - (Math.Log10(Punto("F2")) + 3) / 3 * (YGMax - YGMin), ColorePredefLineaMem)

        ' Correzione: 1/Biot on a log axis from 0.01 to 100, θ/θ0 from 0 to 1.
        Finestra.CmbDiagramma.SelectedIndex = 1
        Dim Righe = DsCalcoli.PuntiCorrezione.Select("CodiceTipo = 'LP' and Posizione = 1", "InvBiot")
        Punto = Righe(Righe.Count \ 2)
        AssertLinea(Finestra, XGMin + (Math.Log10(Punto("InvBiot")) + 2) / 4 * (XGMax - XGMin), YGMax - Punto("Teta") * (YGMax - YGMin), ColorePredefLineaMem)

        ' Trasporto termico: Bi²·Fo on a log axis from 0.00001 to 10000, Q/Q0 from 0 to 1.
        Finestra.CmbDiagramma.SelectedIndex = 2
        Punto = DsCalcoli.PuntiTrasportoTermico.Select("CodiceTipo = 'LP' and Biot = 1 and Bi2_Fo > 0.99 and Bi2_Fo < 1.01")(0)
        AssertLinea(Finestra, XGMin + (Math.Log10(Punto("Bi2_Fo")) + 5) / 9 * (XGMax - XGMin), YGMax - Punto("Q") * (YGMax - YGMin), ColorePredefLineaMem)
    End Sub

    <Theory>
    <InlineData("LP", 0.5339)>
    <InlineData("CI", 0.2494)>
    <InlineData("SF", 0.108)>
    Public Sub CalcolaMostraTeta0ABiot1Fo1(ByVal CodiceTipo As String, ByVal Teta0 As Single)
        Dim Finestra = ApriDiagramma()
        Finestra.CmbTipoStruttura.SelectedValue = CodiceTipo
        Finestra.CmbDiagramma.SelectedIndex = 0
        Finestra.NudBiot.Value = 1
        Finestra.NudFo.Value = 1
        Finestra.CmdCalcola.PerformClick()
        Assert.Equal(Teta0.ToString("N4"), Finestra.LblTeta.Text)
    End Sub

    <Fact>
    Public Sub CurveCorrentiVannoSoloInPuntiTrasportoTermico_CorrentePerOgniStruttura()
        Dim Finestra = ApriDiagramma()
        Finestra.CmbDiagramma.SelectedIndex = 2
        Finestra.NudBiot.Value = 2
        Finestra.NudFo.Value = 0.5D
        Dim RigheTabella As Integer = DsCalcoli.PuntiTrasportoTermico.Rows.Count
        For Each CodiceTipo As String In {"LP", "CI", "SF"}
            Finestra.CmbTipoStruttura.SelectedValue = CodiceTipo
            Finestra.CmdCalcola.PerformClick()
            Dim Filtro As String = "CodiceTipo = '" & CodiceTipo & "' and "
            Assert.NotEmpty(DsCalcoli.PuntiTrasportoTermico_Corrente.Select(Filtro & "Biot = 2 and Bi2_Fo > 0"))
            Assert.NotEmpty(DsCalcoli.PuntiTrasportoTermico_Corrente.Select(Filtro & "Fo = 0.5 and Bi2_Fo < -100"))
        Next
        Assert.Equal(RigheTabella, DsCalcoli.PuntiTrasportoTermico.Rows.Count)

        ' The sphere finds its current curves for the same Biot and Fo and adds none again.
        Dim RigheCorrenti As Integer = DsCalcoli.PuntiTrasportoTermico_Corrente.Rows.Count
        Finestra.CmdCalcola.PerformClick()
        Assert.Equal(RigheCorrenti, DsCalcoli.PuntiTrasportoTermico_Corrente.Rows.Count)
        Dim Punto = DsCalcoli.PuntiTrasportoTermico_Corrente.Select("CodiceTipo = 'SF' and Biot = 2 and Bi2_Fo > 0.99 and Bi2_Fo < 1.01")(0)
        AssertLinea(Finestra, XGMin + (Math.Log10(Punto("Bi2_Fo")) + 5) / 9 * (XGMax - XGMin), YGMax - Punto("Q") * (YGMax - YGMin), ColorePredefLineaLav)
    End Sub

End Class
