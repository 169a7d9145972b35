Imports System.Drawing.Printing

''' <summary>
''' Prints through the document that ClsStampa builds and hands to its preview dialog: the dialog
''' is closed as soon as it is open, and its Document is printed into a PreviewPrintController twice,
''' as the preview and then its print button do. The pages of the second print are returned.
''' </summary>
Friend Module Anteprima

    Friend Function PagineStampate(Avvia As Action) As PreviewPageInfo()
        Dim Documento As PrintDocument = Nothing
        Dim Orologio As New Timer With {.Interval = 100}
        AddHandler Orologio.Tick, Sub()
                                      For Each Finestra In Application.OpenForms.OfType(Of ClsPrintPreviewDialogSelectPrinter)().ToList
                                          Documento = Finestra.Document
                                          Finestra.Close()
                                      Next
                                  End Sub
        Orologio.Start()
        Avvia()
        Orologio.Stop()
        Dim Controllore As PreviewPrintController = Nothing
        For Volta As Integer = 1 To 2
            Controllore = New PreviewPrintController
            Documento.PrintController = Controllore
            Documento.Print()
        Next
        Return Controllore.GetPreviewPageInfo()
    End Function

    Friend Function Bianca(Pagina As PreviewPageInfo) As Boolean
        Dim Immagine As Bitmap = Pagina.Image
        For y As Integer = 0 To Immagine.Height - 1
            For x As Integer = 0 To Immagine.Width - 1
                If Immagine.GetPixel(x, y).GetBrightness < 0.5 Then Return False
            Next
        Next
        Return True
    End Function

    Friend Function Griglia(Righe As Integer) As DataGridView
        Dim Risultato As New DataGridView With {.AllowUserToAddRows = False}
        Risultato.Columns.Add("Tipo", "Tipo")
        Risultato.Columns.Add("Biot", "Biot")
        For r As Integer = 0 To Righe - 1
            Risultato.Rows.Add("CI", r)
        Next
        Return Risultato
    End Function

End Module

Public Class StampaTest

    <Fact>
    Public Sub StampaDeltanDellaStrutturaSceltaSuPiuPagine()
        CalcolaTabelle()
        FunzioniStampa.ImpostaDocumentoCampione()
        Dim Tabelle As New FrmTabelle
        Tabelle.Show()

        Dim Pagine = PagineStampate(Sub() Tabelle.CmdStampaTabellaDeltan.PerformClick())
        Tabelle.Close()

        Assert.True(Pagine.Length > 1)
        Assert.False(Bianca(Pagine(0)))
    End Sub

End Class

Public Class StampaPaginazioneTest

    <Fact>
    Public Sub TabellaCheStaInUnaPaginaDaUnaPaginaSola()
        CaricaArchivi()
        FunzioniStampa.ImpostaDocumentoCampione()
        Dim Stampa As New ClsStampa With {.TabellaDati = VbAvvio.DsCalcoli.Delta_n, .GrigliaDati = Griglia(5)}

        Dim Pagine = PagineStampate(Sub() Stampa.Nometabella = "StampaTabellaDeltan")

        Assert.Single(Pagine)
    End Sub

    <Fact>
    Public Sub TabellaPiuLungaDellaPaginaProsegueDallaPrimaRigaNonStampata()
        FunzioniStampa.ImpostaDocumentoCampione()
        Dim Righe = Griglia(200)
        Dim Reporter As New ClsStampaCorpoReporter
        Dim Pagina1(201, 2), Pagina2(201, 2) As FunzioniStampa.TipoDatiStampa
        Dim Riga As Integer = 0

        Reporter.StampaCorpoTabellaDeltan(Pagina1, Righe, Riga, Nothing)
        Dim Ultima = Pagina1(Riga + 1, 1)
        Dim Seguito As Integer = Riga
        Reporter.StampaCorpoTabellaDeltan(Pagina2, Righe, Riga, Nothing)

        ' The last row laid out ends above the page foot, and one more would cross it.
        Assert.InRange(Ultima.PosiY + Ultima.AltezzaRiga, 0, FoglioStampa.PosiYFin)
        Assert.True(Ultima.PosiY + 2 * Ultima.AltezzaRiga > FoglioStampa.PosiYFin)
        Assert.Null(Pagina1(Seguito + 2, 1).Testo)
        ' The next page starts with that row, at the top.
        Assert.Equal(Seguito.ToString, Pagina2(2, 1).Testo)
        Assert.Equal(Pagina1(2, 1).PosiY, Pagina2(2, 1).PosiY)
        Assert.Equal(2 * Seguito, Riga)
    End Sub

End Class
