Imports System.Drawing.Printing

''' <summary>
''' Prints through the document that ClsStampa builds and hands to its preview dialog: the dialog
''' is closed as soon as it is open, and its Document is printed into a PreviewPrintController twice,
''' as the preview and then its print button do. The pages of the second print are returned.
''' </summary>
Friend Module Anteprima

    ''' <summary>
    ''' The timer's Tick runs on the UI thread while Avvia is blocked in the modal preview, which
    ''' keeps pumping messages. The handler keeps the dialog's Document and closes the dialog, so
    ''' Avvia returns. If no such dialog opens, Documento stays Nothing and the first Print throws.
    ''' </summary>
    Friend Function PagineStampate(Avvia As Action) As PreviewPageInfo()
        Dim Documento As PrintDocument = Nothing
        Dim Orologio As New Timer With {.Interval = 100}
        AddHandler Orologio.Tick, Sub()
                                      ' ToList takes a copy first, because Close removes the form
                                      ' from OpenForms while the loop walks it.
                                      For Each Finestra In Application.OpenForms.OfType(Of ClsPrintPreviewDialogSelectPrinter)().ToList
                                          Documento = Finestra.Document
                                          Finestra.Close()
                                      Next
                                  End Sub
        Orologio.Start()
        Avvia()
        ' Stopped as soon as Avvia returns, so no dialog opened later is closed by this handler.
        Orologio.Stop()
        Dim Controllore As PreviewPrintController = Nothing
        For Volta As Integer = 1 To 2
            ' A fresh controller each pass keeps the two prints' pages apart. After the loop,
            ' Controllore holds only the second pass.
            Controllore = New PreviewPrintController
            Documento.PrintController = Controllore
            Documento.Print()
        Next
        Return Controllore.GetPreviewPageInfo()
    End Function

    ''' <summary>
    ''' True only when no pixel has brightness below 0.5; a single dark pixel anywhere marks the
    ''' page as printed on.
    ''' </summary>
    Friend Function Bianca(Pagina As PreviewPageInfo) As Boolean
        Dim Immagine As Bitmap = Pagina.Image
        For y As Integer = 0 To Immagine.Height - 1
            For x As Integer = 0 To Immagine.Width - 1
                If Immagine.GetPixel(x, y).GetBrightness < 0.5 Then Return False
            Next
        Next
        Return True
    End Function

    ''' <summary>
    ''' Unbound grid whose row r holds "CI" and r, so a printed Biot cell reads as its own row
    ''' index. Turning off AllowUserToAddRows keeps the empty new-row line out of Rows.
    ''' </summary>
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

        ' The full Delta_n table of the chosen structure needs more than one page, and its first
        ' page carries ink.
        Assert.True(Pagine.Length > 1)
        Assert.False(Bianca(Pagine(0)))
    End Sub

End Class

Public Class StampaPaginazioneTest

    <Fact>
    Public Sub TabellaCheStaInUnaPaginaDaUnaPaginaSola()
        CaricaArchivi()
        FunzioniStampa.ImpostaDocumentoCampione()
        ' Five grid rows fit well within one page.
        Dim Stampa As New ClsStampa With {.TabellaDati = VbAvvio.DsCalcoli.Delta_n, .GrigliaDati = Griglia(5)}

        ' Setting Nometabella is what opens the preview here.
        Dim Pagine = PagineStampate(Sub() Stampa.Nometabella = "StampaTabellaDeltan")

        Assert.Single(Pagine)
    End Sub

    <Fact>
    Public Sub TabellaPiuLungaDellaPaginaProsegueDallaPrimaRigaNonStampata()
        FunzioniStampa.ImpostaDocumentoCampione()
        Dim Righe = Griglia(200)
        Dim Reporter As New ClsStampaCorpoReporter
        ' Each page slot array has 202 rows. Judging by the assertions, the first body row sits at
        ' index 2 and Riga counts the grid rows already laid out. If 40 rows fit, page one fills
        ' indices 2 to 41 and leaves Riga at 40.
        Dim Pagina1(201, 2), Pagina2(201, 2) As FunzioniStampa.TipoDatiStampa
        Dim Riga As Integer = 0

        Reporter.StampaCorpoTabellaDeltan(Pagina1, Righe, Riga, Nothing)
        ' After the first call, the last row laid out sits at Riga + 1, two past the last grid
        ' index used.
        Dim Ultima = Pagina1(Riga + 1, 1)
        Dim Seguito As Integer = Riga
        Reporter.StampaCorpoTabellaDeltan(Pagina2, Righe, Riga, Nothing)

        ' The last row laid out ends above the page foot, and one more would cross it.
        Assert.InRange(Ultima.PosiY + Ultima.AltezzaRiga, 0, FoglioStampa.PosiYFin)
        Assert.True(Ultima.PosiY + 2 * Ultima.AltezzaRiga > FoglioStampa.PosiYFin)
        ' The slot right after the last laid-out row stays empty.
        Assert.Null(Pagina1(Seguito + 2, 1).Testo)
        ' The next page starts with that row, at the top.
        Assert.Equal(Seguito.ToString, Pagina2(2, 1).Testo)
        Assert.Equal(Pagina1(2, 1).PosiY, Pagina2(2, 1).PosiY)
        ' Both pages hold the same number of rows, so Riga ends at twice the first page's count,
        ' e.g. 80 when 40 fit.
        Assert.Equal(2 * Seguito, Riga)
    End Sub

End Class

Public Class ElementiStampaTest

    ''' <summary>
    ''' Draws on a white 400 by 200 bitmap. The event args carry empty bounds and no page settings,
    ''' so only the coordinates the printing code uses decide where ink lands.
    ''' </summary>
    Private Shared Function Disegna(Stampa As Action(Of PrintPageEventArgs)) As Bitmap
        Dim Immagine As New Bitmap(400, 200)
        Using Grafica = Graphics.FromImage(Immagine)
            Grafica.Clear(Color.White)
            Stampa(New PrintPageEventArgs(Grafica, Rectangle.Empty, Rectangle.Empty, Nothing))
        End Using
        Return Immagine
    End Function

    Private Shared Function Scura(Immagine As Bitmap, x As Integer, y As Integer) As Boolean
        Return Immagine.GetPixel(x, y).GetBrightness < 0.5
    End Function

    ''' <summary>
    ''' The smallest rectangle holding every dark pixel.
    ''' </summary>
    Private Shared Function Inchiostro(Immagine As Bitmap) As Rectangle
        ' Rectangle.Empty marks "no dark pixel yet". Each dark pixel is folded in as a 1 by 1
        ' rectangle, and a picture with no ink returns Empty.
        Dim Risultato As Rectangle = Rectangle.Empty
        For y As Integer = 0 To Immagine.Height - 1
            For x As Integer = 0 To Immagine.Width - 1
                If Scura(Immagine, x, y) Then Risultato = If(Risultato.IsEmpty, New Rectangle(x, y, 1, 1), Rectangle.Union(Risultato, New Rectangle(x, y, 1, 1)))
            Next
        Next
        Return Risultato
    End Function

    Private Shared Function Cella() As ClsTipoDatiStampa
        ' An 80 by 40 cell at (200, 100) with black text. Font is set afterwards because Font9 is
        ' read from the new instance itself.
        Dim Risultato As New ClsTipoDatiStampa With {.TipoDati = "T", .Testo = "12.5", .Coloretesto = Brushes.Black, .PosiX = 200, .PosiY = 100, .Larghezza = 80, .Altezza = 40}
        Risultato.Font = Risultato.Font9
        Return Risultato
    End Function

    <Fact>
    Public Sub IntestazionePiuAltaDellAreaFiniscePrimaDelFondoPagina()
        FunzioniStampa.ImpostaDocumentoCampione()
        ' A header of 5000 is far taller than the page, so the body's origin must be held at the
        ' page foot's origin, leaving the body zero high.
        Dim Pagina As New ClsPaginaStampa With {.DcS = FunzioniStampa.DocumentoCampione, .AltezzaFondoPagina = 100}
        Pagina.AltezzaIntestazione = 5000

        Assert.Equal(Pagina.OrigineFondopagina.Y, Pagina.OrigineCorpo.Y)
        Assert.Equal(0, Pagina.RettangoloCorpo.Height)
    End Sub

    <Fact>
    Public Sub CellaConCorniceESfondoMostraLaCornice()
        ' The frame spans x 100 to 180 and y 50 to 80. The assertions probe the middle of each
        ' edge, at x 140 and y 65.
        Dim Struttura As New FunzioniStampa.TipoDatiStampa With {.PosiX = 100, .PosiY = 50, .Larghezza = 80, .Altezza = 30, .LarghezzaF = 80, .AltezzaF = 30,
            .DisegnaRettangolo = True, .ColoraRettangolo = True, .PennaRettangolo = Pens.Black, .ColoreRettangolo = Brushes.Bisque}
        Dim Classe As New ClsTipoDatiStampa With {.PosiX = 100, .PosiY = 50, .Larghezza = 80, .Altezza = 30, .AltezzaF = 30,
            .DisegnaRettangolo = True, .ColoraRettangolo = True, .PennaRettangolo = Pens.Black, .ColoreRettangolo = Brushes.Bisque}

        For Each Immagine In {Disegna(Sub(e) FunzioniStampa.StampaTestoCor(Struttura, e)), Disegna(Sub(e) FunzioniStampa.C_StampaTestoCor(Classe, e))}
            ' Left, top, right and bottom edges of the frame.
            Assert.True(Scura(Immagine, 100, 65) And Scura(Immagine, 140, 50) And Scura(Immagine, 180, 65) And Scura(Immagine, 140, 80))
        Next
    End Sub

    <Fact>
    Public Sub TestoDellaCellaNelSuoRiquadroComunqueAllineatoInVerticale()
        Dim Basso = Cella()
        Basso.AllineamentoVerticale = "Basso"

        ' The ink of the default-aligned cell must lie wholly inside the cell's 80 by 40
        ' rectangle.
        Dim InchiostroCella = Inchiostro(Disegna(Sub(e) Cella().BakStampaTestoCor(e)))
        Assert.True(New Rectangle(200, 100, 80, 40).Contains(InchiostroCella))
        ' The vertical alignment leaves the text where it is across the cell.
        Dim InchiostroBasso = Inchiostro(Disegna(Sub(e) Basso.BakStampaTestoCor(e)))
        Assert.Equal(InchiostroCella.Left, InchiostroBasso.Left)
        Assert.Equal(InchiostroCella.Right, InchiostroBasso.Right)
    End Sub

    <Fact>
    Public Sub CopiaProfondaAllineataAParteLasciaComeEraLOriginale()
        Dim Originale = Cella()
        Originale.AllineamentoVerticale = "Alto"
        Dim Prima = Disegna(Sub(e) Originale.BakStampaTestoCor(e))

        ' Only the copy is realigned and then dropped. Comparing every pixel of the original's
        ' drawing before and after shows the original's alignment did not change with it.
        Originale.DeepCopy().AllineamentoVerticale = "Centro"
        Dim Dopo = Disegna(Sub(e) Originale.BakStampaTestoCor(e))

        For y As Integer = 0 To Prima.Height - 1
            For x As Integer = 0 To Prima.Width - 1
                Assert.Equal(Prima.GetPixel(x, y), Dopo.GetPixel(x, y))
            Next
        Next
    End Sub

End Class
