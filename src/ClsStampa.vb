' Prints a table as a report through a print preview, drawing the table body page by page and
' building layout entries for a header block and a footer note. Setting Nometabella runs StampaTab
' at once. StampaTab copies printer and page settings from FunzioniStampa.DocumentoCampione,
' attaches the PrintPage handler that matches the table name, and opens the preview modally; the
' result goes into StampaEffettuata. Each PrintPage call starts from _RigaIniziale, has the
' inherited StampaCorpoTabellaDeltan fill a grid of FunzioniStampa.TipoDatiStampa entries from
' GrigliaDati, and sends every entry to FunzioniStampa.StampaTestoCor. _RigaIniziale is the only
' value carried from page to page. StampaInizioReport, StampaInizioReport_No_Pensione and
' StampaNotaBene fill arrays the caller supplies with texts, positions, fonts and frames.
Option Explicit On
Imports System.Drawing.Printing
Imports System.Windows.Forms
Public Class ClsStampa
    Inherits ClsStampaCorpoReporter

    Private _DatoErrore As String = "Stampa: "
    ''' <summary>
    ''' Holds the result of the last StampaTab run. It is True once a known table name has opened
    ''' the preview, and False for an unknown name or a caught exception. It does not say whether
    ''' anything reached a printer.
    ''' </summary>
    Friend StampaEffettuata As Boolean = False
    Friend ValoreErrato As Integer = -1000
    ''' <summary>
    ''' Index of the first GrigliaDati row for the next page. It starts at 0, is rewritten at the
    ''' end of every page and goes back to 0 after the last page.
    ''' </summary>
    Private _RigaIniziale As Integer
    Private _RigaFinale As Integer
    Private _RighePerPagina As Integer
    Friend NomiColonne As DataTable
    Friend DatiStampa As FunzioniStampa.TipoDatiStampa
    ''' <summary>
    ''' StampaTab sets this text when the table name is not recognized. Nothing in this class clears
    ''' it, so it keeps its last text after a later successful run.
    ''' </summary>
    Friend DatoErrore As String = ""
    ''' <summary>
    ''' Created empty, so until the caller replaces it the page handler sees zero columns and the
    ''' page grid has only column 0.
    ''' </summary>
    Friend TabellaDati As New DataTable
    Friend TabellaDati_2 As New DataTable
    ''' <summary>
    ''' This class never creates it, so it must be assigned before Nometabella is set. The page
    ''' handler reads its row count on every page.
    ''' </summary>
    Friend GrigliaDati As DataGridView
    Friend Rigadati As DataRow
    Private _Nometabella As String
    ''' <summary>
    ''' A single PrintDocument is reused by every StampaTab run, so handlers attached to it stay
    ''' attached between runs.
    ''' </summary>
    Private _StampaTabella As New PrintDocument
    ''' <summary>
    ''' The preview form is created once per ClsStampa and shown again on each StampaTab run.
    ''' </summary>
    Private frmAnteprima As New ClsPrintPreviewDialogSelectPrinter
    Private frmAnteprimaRic As New PrintPreviewDialog

    ''' <summary>
    ''' Setting the name starts printing. The setter runs StampaTab right away and returns only
    ''' after the preview closes. Assigning the same name again opens the preview again.
    ''' </summary>
    Friend WriteOnly Property Nometabella As String
        Set(value As String)
            _Nometabella = value
            StampaEffettuata = StampaTab()
        End Set
    End Property


    ''' <summary>
    ''' Prepares the shared PrintDocument for the chosen table and shows it in the preview. It
    ''' returns False without opening the dialog for an unknown name, False when an exception is
    ''' caught, and True after the dialog closes.
    ''' </summary>
    Private Function StampaTab() As Boolean

        Try
            With _StampaTabella
                ' The settings are assigned first and the Landscape change below comes after them.
                ' Assigning DefaultPageSettings afterwards would replace the object that holds
                ' that change.
                .PrinterSettings = FunzioniStampa.DocumentoCampione.PrinterSettings
                .DefaultPageSettings = FunzioniStampa.DocumentoCampione.DefaultPageSettings
                ' Only the exact name "StampaTabellaDeltan" selects a layout. Any other value
                ' falls through to Case Else.
                Select Case _Nometabella
                    Case "StampaTabellaDeltan"
                        .DocumentName = "Stampa Delta_n"
                        .DefaultPageSettings.Landscape = True
                        ' Removing the handler before adding it keeps exactly one subscription.
                        ' Without the removal, each new run would attach another copy, and every
                        ' page would be rendered once more for each earlier run. RemoveHandler
                        ' does nothing when the handler is not attached.
                        RemoveHandler _StampaTabella.PrintPage, AddressOf StampaTabellaDeltan_StampaPagina
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaTabellaDeltan_StampaPagina
                    Case Else
                        ' Returns before the dialog is shown, so StampaEffettuata becomes False
                        ' and DatoErrore keeps this text.
                        DatoErrore = "Nome Tabella errata"
                        Return False
                End Select
            End With
            frmAnteprima.Document = _StampaTabella
            ' ShowDialog is modal and its result is not checked. Closing the preview without
            ' printing still leads to a True return.
            frmAnteprima.ShowDialog()

        Catch ex As SyntaxErrorException
            ' SyntaxErrorException is caught ahead of the general handler, and its stack trace is
            ' passed to MostraErrore instead of a fixed label.
            VbFunzioniGenerali.MostraErrore(ex, ex.StackTrace)
            Return False
        Catch ex As Exception
            VbFunzioniGenerali.MostraErrore(ex, "Stampa")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Page handler: fills the table body from the first row not yet printed down to the page foot,
    ''' then prints every cell of the array.
    ''' </summary>
    Private Sub StampaTabellaDeltan_StampaPagina(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)

        Dim DatiStampaInizioReport(35) As FunzioniStampa.TipoDatiStampa
        Dim TotColonneGriglia As Integer
        Dim TotRigheGriglia As Integer

        TotColonneGriglia = TabellaDati.Columns.Count
        TotRigheGriglia = GrigliaDati.Rows.Count + 1

        ' Both bounds are inclusive upper indices, so the array has one row and one column more
        ' than the counts. With a grid of 10 rows and a table of 5 columns it is 12 by 6. Rows
        ' come from GrigliaDati, columns from TabellaDati.
        Dim DatiStampaDeltan(TotRigheGriglia, TotColonneGriglia) As FunzioniStampa.TipoDatiStampa
        Dim DatiStampaNotaBene(7) As FunzioniStampa.TipoDatiStampa
        Dim RigaPartenza As Integer

        ' The start row is copied into a local. The field is written back only at the end of the
        ' handler, after the page's cells have been sent to StampaTestoCor.
        RigaPartenza = _RigaIniziale

        ' StampaCorpoTabellaDeltan comes from ClsStampaCorpoReporter. It fills DatiStampaDeltan
        ' from GrigliaDati beginning at RigaPartenza. The HasMorePages test below reads
        ' RigaPartenza after this call as the row where the next page begins. The grid array is
        ' new on each page, so cells from an earlier page never carry over.
        StampaCorpoTabellaDeltan(DatiStampaDeltan, GrigliaDati, RigaPartenza, e)
        Dim DatoStampaDatiInizio As FunzioniStampa.TipoDatiStampa

        For idato As Integer = 1 To 35
            DatoStampaDatiInizio = DatiStampaInizioReport(idato)
            If DatoStampaDatiInizio.Nome > "" Then
            End If
        Next

        Dim DatoStampa As FunzioniStampa.TipoDatiStampa
        ' Row 0 is skipped, and every column from 0 up to the column count is sent to
        ' StampaTestoCor. Rows left for later pages are empty here and draw nothing.
        For ri As Integer = 1 To TotRigheGriglia
            For c As Integer = 0 To TotColonneGriglia
                DatoStampa = DatiStampaDeltan(ri, c)
                FunzioniStampa.StampaTestoCor(DatoStampa, e)
            Next
        Next
        ' Another page follows from the first row not printed. After the last page the start goes
        ' back to row 0, so printing from the preview starts again from the top.
        e.HasMorePages = RigaPartenza < GrigliaDati.Rows.Count
        _RigaIniziale = If(e.HasMorePages, RigaPartenza, 0)

        Dim DatoStampaNotaBene As FunzioniStampa.TipoDatiStampa

        For idato As Integer = 1 To 7
            Try
                DatoStampaNotaBene = DatiStampaNotaBene(idato)
                If DatoStampaNotaBene.Nome > "" Then
                End If
            Catch ex As Exception
                VbFunzioniGenerali.MostraErrore(ex, "Nota bene")
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Fills the header layout. A framed title (Testo01) and an explanation (Testo02) share one Y.
    ''' Label and value pairs follow on four grid rows: request date; name, sex and birth date;
    ''' qualification with the two Imm values; pension type with the two pension dates. It writes
    ''' entries 1 to 22 and leaves entry 0 alone, so the array needs an upper bound of at least 22.
    ''' There is no Try block, so an index past the end throws to the caller.
    ''' </summary>
    Private Function StampaInizioReport(DatiStampaInizioReport() As FunzioniStampa.TipoDatiStampa, Testo01 As String, _
                                        Testo02 As String, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        Dim FontRG As Font = Font9
        ' Row pitch for the whole header is the Font9 line height, so a larger Font9 spreads the
        ' rows further apart.
        Dim AltezzaRiga As Integer = FontRG.Height
        Dim F_AlliniCentrato As System.Drawing.StringAlignment = StringAlignment.Center
        Dim F_AlliniSinistra As System.Drawing.StringAlignment = StringAlignment.Near

        Dim LimiteRiga As Integer
        Dim BaseAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim AltezzaAreaStampa As Integer = FoglioStampa.AltezzaAreaStampa
        Dim AltezzaRigheStampa As Single
        Dim RapportoStampa As Single
        Dim LimiteStampaOrizz As Integer
        Dim PosIn As Integer = FoglioStampa.PosiXIn
        Dim PosFin As Integer = FoglioStampa.PosiXFIn
        Dim Riga1 As Integer
        Dim Riga2 As Integer
        Dim Riga3 As Integer
        Dim Riga5 As Integer
        Dim Riga7 As Integer
        Dim Riga9 As Integer
        Dim Serie1 As Integer
        Dim Serie2 As Integer
        Dim Serie4 As Integer

        Dim LimiteStampaSup As Integer = FoglioStampa.MargineSuperiore
        Dim LimiteStampaInf As Integer = FoglioStampa.LimiteStampaInferiore
        Dim posizionedati As New System.Drawing.Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim PosRigaServizio As Point
        Dim RectServizio As Rectangle

        Dim RigaSizeS As Size
        Dim AltezzaRigaS As Integer
        Dim Partenza As Integer = 6
        Dim Arrivo As Integer = 18
        Dim Ab As Integer = Arrivo - Partenza
        Dim RigaAsc(Ab) As Integer

        ' RigaAsc holds the Y of grid rows 1 to 12; index 0 is not used. Row i sits at (Partenza +
        ' i - 1) line heights plus half a line. With AltezzaRiga = 14, rows 1, 3, 5 and 7 come out
        ' at 91, 119, 147 and 175. These values are not offset by PosiYIn.
        For i As Integer = 1 To Ab
            ' The half-line term is a Double, and storing it in an Integer rounds halves to even.
            ' With a height of 15, row 1 is 97.5 and is stored as 98.
            RigaAsc(i) = (Partenza + i - 1) * AltezzaRiga + AltezzaRiga * 0.5
        Next

        'definizione delle variazioni del rapporto di stampa in centesimo in mm e millimetri
        LimiteStampaOrizz = BaseAreaStampa \ 10
        RapportoStampa = BaseAreaStampa / LimiteStampaOrizz
        AltezzaRigheStampa = AltezzaAreaStampa / LimiteStampaOrizz
        Dim IlTabulatore(LimiteStampaOrizz) As FunzioniStampa.TipoTabulatore
        AltezzaRigaS = 10
        For i As Integer = 0 To LimiteStampaOrizz - 1
            IlTabulatore(i).mill = i * AltezzaRigaS
        Next

        Dim rigaC As Integer         'riga dell'struStampaC.

        ' Column origins are all measured from PosIn through TrasformainCentPollici. Riga2 is the
        ' label column, Riga3 the main value column, and Serie1 and Serie4 hold the value boxes on
        ' the right.
        Riga1 = PosIn
        Riga2 = PosIn + TrasformainCentPollici(2)
        Riga3 = PosIn + TrasformainCentPollici(20)
        Riga5 = PosIn + TrasformainCentPollici(70)
        Riga7 = PosIn + TrasformainCentPollici(100)
        Riga9 = PosIn + TrasformainCentPollici(110)
        Serie1 = PosIn + TrasformainCentPollici(120)
        Serie2 = PosIn + TrasformainCentPollici(150)
        Serie4 = PosIn + TrasformainCentPollici(170)

        ' The header frame starts four lines below PosiYIn, is eight lines tall and spans the full
        ' print width. With AltezzaRiga = 14 it is 112 high and starts 56 below PosiYIn.
        PosRigaServizio = New System.Drawing.Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn + AltezzaRiga * 4)
        AltezzaRigaS = AltezzaRiga * 8
        RigaSizeS = New Size(BaseAreaStampa, AltezzaRigaS)
        RectServizio = New Rectangle(PosRigaServizio, RigaSizeS)

        ' This frame is drawn on the page graphics immediately, unlike the entries below, which
        ' only store layout.
        e.Graphics.DrawRectangle(PennaCor, RectServizio)
        ' Defaults go into every entry from 1 to the upper bound first, so each block below only
        ' sets what differs. An entry that no block reaches keeps these defaults and gets no Nome.
        For idato As Integer = 1 To UBound(DatiStampaInizioReport)
            With DatiStampaInizioReport(idato)
                .Font = FontRG
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1.0
                .Larghezza = TrasformainCentPollici(20)
                .LarghezzaF = TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
                .AllineamentoCor = StringAlignment.Near
            End With
        Next

        ' Title and explanation both sit two lines below PosiYIn. The title is right aligned (Far)
        ' with a height ratio of 2.0, and the explanation is centered in Font9I.
        LimiteRiga = posizionedati.Y + AltezzaRiga * 2
        rigaC = 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "Comunicazione"
            .Testo = Testo01 'Comunicazione calcolo pensione
            .Font = Font14BI
            .PosiX = Riga1
            .PosiY = LimiteRiga
            .Altezza = Font14BI.Height * 1.1  'Dimensione testo
            .AltezzaF = Font14BI.Height * 1.1  'Dimensione testo
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2.0
        End With
        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02
            .PosiX = Riga1
            .PosiY = LimiteRiga
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .Font = Font9I
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With
        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "EtiDataRichiesta"
            .Testo = "Data Richiesta"
            .PosiX = Riga2
            .PosiY = RigaAsc(1)
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
        End With
        rigaC += 1
        ' Today's date is read when this method runs and is formatted with the current culture's
        ' short date pattern. Its box starts five units right of Riga3.
        With DatiStampaInizioReport(rigaC)
            .Nome = "DataRichiesta"
            .Testo = Date.Now.ToShortDateString
            .PosiX = Riga3 + TrasformainCentPollici(5)
            .PosiY = RigaAsc(1)
            .DisegnaRettangolo = True
            .AllineamentoF = StringAlignment.Center
        End With
        rigaC += 1
        ' Grid row 3 holds name, sex and birth date. Rows 2, 4 and 6 stay empty, which leaves a
        ' blank line between the header lines.
        With DatiStampaInizioReport(rigaC)
            .Nome = "EtiCognomeNome"
            .Testo = "Nome"
            .PosiX = Riga2
            .PosiY = RigaAsc(3)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With
        rigaC += 1
        ' EtiSesso starts 12 units before Serie1, is 11 wide and is right aligned, so in
        ' TrasformainCentPollici arguments it ends one unit before the Sesso box. EtiNatoil
        ' follows the same pattern: it starts 21 before Serie4 and keeps the default width of 20.
        With DatiStampaInizioReport(rigaC)
            .Nome = "EtiSesso"
            .Testo = "Sesso"
            .PosiX = Serie1 - TrasformainCentPollici(12)
            .PosiY = RigaAsc(3)
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Far
        End With
        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "EtiNatoil"
            .Testo = "Nato il"
            .PosiX = Serie4 - TrasformainCentPollici(21)
            .PosiY = RigaAsc(3)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Far
        End With
        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            ' Value entries such as this one get no Testo in this method; only position, width and
            ' frame are set here.
            .Nome = "CognomeNome"
            .PosiX = Riga3
            .PosiY = RigaAsc(3)
            .DisegnaRettangolo = True
            .LarghezzaF = TrasformainCentPollici(86)
            .Larghezza = TrasformainCentPollici(86)
        End With
        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "Sesso"
            .PosiX = Serie1
            .PosiY = RigaAsc(3)
            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Center
        End With
        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "NatoIl"
            .PosiX = Serie4
            .PosiY = RigaAsc(3)
            .AllineamentoF = StringAlignment.Center
        End With

        rigaC += 1
        ' Grid row 5 holds the qualification label and value, with the two Imm values on the
        ' right.
        With DatiStampaInizioReport(rigaC)
            .Nome = "EtiQualifica"
            .Testo = "Qualifica"
            .PosiX = Riga2
            .PosiY = RigaAsc(5)
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False
        End With
        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "Qualifica"
            .PosiX = Riga3
            .PosiY = RigaAsc(5)
            .LarghezzaF = TrasformainCentPollici(73)
            .Larghezza = TrasformainCentPollici(73)
            .DisegnaRettangolo = True
        End With

        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            ' It starts 28 units before Serie1 and is 27 wide, so the right-aligned label ends one
            ' unit before the ImmGiuridica box. The other right-side labels use the same offsets.
            .Nome = "EtiImmGiuridica"
            .Testo = "Imm Giuridica"
            .PosiX = Serie1 - TrasformainCentPollici(28)
            .PosiY = RigaAsc(5)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With

        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "ImmGiuridica"
            .PosiX = Serie1
            .PosiY = RigaAsc(5)
            .AllineamentoF = StringAlignment.Center
        End With
        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "EtiImmEconomica"
            .Testo = "Imm. Economica"
            .PosiX = Serie4 - TrasformainCentPollici(28)
            .PosiY = RigaAsc(5)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "ImmEconomica"
            .PosiX = Serie4
            .PosiY = RigaAsc(5)
            .AllineamentoF = StringAlignment.Center
        End With

        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            ' Grid row 7 holds the pension type. Its value box keeps the default frame because
            ' DisegnaRettangolo is not reset.
            .Nome = "EtiTipoPensione"
            .Testo = "Pensione"
            .PosiX = Riga2
            .PosiY = RigaAsc(7)
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False
        End With
        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "TipoPensione"
            .PosiX = Riga3
            .PosiY = RigaAsc(7)
            .LarghezzaF = TrasformainCentPollici(73)
            .Larghezza = TrasformainCentPollici(73)
        End With

        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "EtiDataPensione"
            .Testo = "Pens. Vecchiaia "
            .PosiX = Serie1 - TrasformainCentPollici(28)
            .PosiY = RigaAsc(7)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With

        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "DataPensione"
            .PosiX = Serie1
            .PosiY = RigaAsc(7)
            .AllineamentoF = StringAlignment.Center
        End With
        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "EtiDataPensioneAnz"
            .Testo = "Pens. Anzianità"
            .PosiX = Serie4 - TrasformainCentPollici(28)
            .PosiY = RigaAsc(7)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With

        rigaC += 1
        With DatiStampaInizioReport(rigaC)
            .Nome = "DataPensioneAnz"
            .PosiX = Serie4
            .PosiY = RigaAsc(7)
            .AllineamentoF = StringAlignment.Center
        End With
        Return True


    End Function
    ''' <summary>
    ''' Variant of StampaInizioReport without the pension rows. Grid row 7 holds Ruolo together with
    ''' the two Imm values, and the header frame is stored as entry 0 rather than drawn. It writes
    ''' entries 0 to 18, so the array needs an upper bound of at least 18. Riga1C counts entries and
    ''' Riga2C counts grid rows.
    ''' </summary>
    Private Function StampaInizioReport_No_Pensione(DatiStampaInizioReport() As FunzioniStampa.TipoDatiStampa, Testo01 As String, _
                                           Testo02 As String, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        Dim F_AlliniCentrato As System.Drawing.StringAlignment = StringAlignment.Center
        Dim F_AlliniSinistra As System.Drawing.StringAlignment = StringAlignment.Near

        Dim LimiteRiga As Integer
        Dim BaseAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim AltezzaAreaStampa As Integer = FoglioStampa.AltezzaAreaStampa
        Dim AltezzaRigheStampa As Single
        Dim RapportoStampa As Single
        Dim LimiteStampaOrizz As Integer
        Dim PosIn As Integer = FoglioStampa.PosiXIn
        Dim PosFin As Integer = FoglioStampa.PosiXFIn
        Dim Riga1 As Integer
        Dim Riga2 As Integer
        Dim Riga3 As Integer
        Dim Riga5 As Integer
        Dim Riga7 As Integer
        Dim Riga9 As Integer
        Dim Serie1 As Integer
        Dim Serie2 As Integer
        Dim Serie4 As Integer

        Dim LimiteStampaSup As Integer = FoglioStampa.MargineSuperiore
        Dim LimiteStampaInf As Integer = FoglioStampa.LimiteStampaInferiore
        Dim posizionedati As New System.Drawing.Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim PosRigaServizio As Point
        Dim RectServizio As Rectangle

        Dim Riga1C As Integer
        Dim Riga2C As Integer

        Dim RigaSizeS As Size
        Dim AltezzaRigaS As Integer
        Dim Partenza As Integer = 6
        Dim Arrivo As Integer = 18
        Dim Ab As Integer = Arrivo - Partenza
        Dim RigaAsc(Ab) As Integer

        ' Same row grid as in StampaInizioReport, spaced by Altezza9, the height of the Font9 used
        ' there.
        For i As Integer = 1 To Ab
            RigaAsc(i) = (Partenza + i - 1) * Altezza9 + Altezza9 * 0.5
        Next

        LimiteStampaOrizz = BaseAreaStampa \ 10
        RapportoStampa = BaseAreaStampa / LimiteStampaOrizz
        AltezzaRigheStampa = AltezzaAreaStampa / LimiteStampaOrizz
        Dim IlTabulatore(LimiteStampaOrizz) As FunzioniStampa.TipoTabulatore
        AltezzaRigaS = 10
        For i As Integer = 0 To LimiteStampaOrizz - 1
            IlTabulatore(i).mill = i * AltezzaRigaS
        Next

        Riga2C = 1
        Riga1 = PosIn
        Riga2 = PosIn + TrasformainCentPollici(2)
        Riga3 = PosIn + TrasformainCentPollici(20)
        Riga5 = PosIn + TrasformainCentPollici(70)
        Riga7 = PosIn + TrasformainCentPollici(100)
        Riga9 = PosIn + TrasformainCentPollici(110)
        Serie1 = PosIn + TrasformainCentPollici(120)
        Serie2 = PosIn + TrasformainCentPollici(150)
        Serie4 = PosIn + TrasformainCentPollici(170)

        PosRigaServizio = New System.Drawing.Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn + Altezza9 * 4)
        AltezzaRigaS = Altezza9 * 8
        RigaSizeS = New Size(BaseAreaStampa, AltezzaRigaS)
        RectServizio = New Rectangle(PosRigaServizio, RigaSizeS)

        ' Entry 0 is filled before the defaults loop, and that loop starts at index 1, so these
        ' frame settings survive. Its Y is measured from MargineSuperiore rather than PosiYIn. It
        ' is eight lines high, full width and filled with Bisque.
        With DatiStampaInizioReport(0)
            .Nome = "Rettangolo"
            .Testo = "Rettangolo"
            .PennaRettangolo = PennaCor
            .Font = Font14BI
            .PosiX = PosIn
            .PosiY = LimiteStampaSup + Altezza9 * 4
            .Altezza = AltezzaRigaS
            .AltezzaF = AltezzaRigaS
            .LarghezzaF = BaseAreaStampa
            .Larghezza = BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = -2.0
        End With

        For idato As Integer = 1 To UBound(DatiStampaInizioReport)
            With DatiStampaInizioReport(idato)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1.0
                .Larghezza = TrasformainCentPollici(20)
                .LarghezzaF = TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
                .AllineamentoCor = StringAlignment.Near
            End With
        Next

        LimiteRiga = posizionedati.Y + Altezza9 * 2
        Riga1C = 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "Comunicazione"
            .Testo = Testo01 'Comunicazione calcolo pensione
            .Font = Font14BI
            .PosiX = Riga1
            .PosiY = LimiteRiga
            .Altezza = Font14BI.Height * 1.1  'Dimensione testo
            .AltezzaF = Font14BI.Height * 1.1  'Dimensione testo
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2.0
        End With
        Riga1C += 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02
            .PosiX = Riga1
            .PosiY = LimiteRiga
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .Font = Font9I
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With
        Riga1C += 1
        Riga2C = 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "EtiDataRichiesta"
            .Testo = "Data Richiesta"
            .PosiX = Riga2
            .PosiY = RigaAsc(Riga2C)
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
        End With
        Riga1C += 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "DataRichiesta"
            .Testo = Date.Now.ToShortDateString
            .PosiX = Riga3 + TrasformainCentPollici(5)
            .PosiY = RigaAsc(Riga2C)
            .DisegnaRettangolo = True
            .AllineamentoF = StringAlignment.Center
        End With
        Riga1C += 1


        ' Riga2C advances by two, taking the values 1, 3, 5 and 7. These match the fixed RigaAsc
        ' indices used in StampaInizioReport.
        Riga2C += 2
        With DatiStampaInizioReport(Riga1C)
            .Nome = "EtiCognomeNome"
            .Testo = "Nome"
            .PosiX = Riga2
            .PosiY = RigaAsc(Riga2C)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With
        Riga1C += 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "EtiSesso"
            .Testo = "Sesso"
            .PosiX = Serie1 - TrasformainCentPollici(12)
            .PosiY = RigaAsc(Riga2C)
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga1C += 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "EtiNatoil"
            .Testo = "Nato il"
            .PosiX = Serie4 - TrasformainCentPollici(21)
            .PosiY = RigaAsc(Riga2C)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Far
        End With
        Riga1C += 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "CognomeNome"
            .PosiX = Riga3
            .PosiY = RigaAsc(Riga2C)
            .DisegnaRettangolo = True
            .LarghezzaF = TrasformainCentPollici(86)
            .Larghezza = TrasformainCentPollici(86)
        End With
        Riga1C += 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "Sesso"
            .PosiX = Serie1
            .PosiY = RigaAsc(Riga2C)
            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Center
        End With
        Riga1C += 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "NatoIl"
            .PosiX = Serie4
            .PosiY = RigaAsc(Riga2C)
            .AllineamentoF = StringAlignment.Center
        End With
        Riga1C += 1
        Riga2C += 2
        With DatiStampaInizioReport(Riga1C)
            .Nome = "EtiQualifica"
            .Testo = "Qualifica"
            .PosiX = Riga2
            .PosiY = RigaAsc(Riga2C)
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False
        End With
        Riga1C += 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "Qualifica"
            .PosiX = Riga3
            .PosiY = RigaAsc(Riga2C)
            .LarghezzaF = TrasformainCentPollici(73)
            .Larghezza = TrasformainCentPollici(73)
            .DisegnaRettangolo = True
        End With
        Riga1C += 1
        ' Ruolo takes grid row 7, the row used by the pension type in StampaInizioReport.
        Riga2C += 2
        With DatiStampaInizioReport(Riga1C)
            .Nome = "EtiRuolo"
            .Testo = "Ruolo "
            .PosiX = Riga2
            .PosiY = RigaAsc(Riga2C)
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False
        End With
        Riga1C += 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "Ruolo"
            .PosiX = Riga3
            .PosiY = RigaAsc(Riga2C)
            .LarghezzaF = TrasformainCentPollici(73)
            .Larghezza = TrasformainCentPollici(73)
            .DisegnaRettangolo = True
        End With
        Riga1C += 1

        ' Riga2C is not advanced here, so the Imm labels and values share grid row 7 with Ruolo
        ' instead of row 5 as in StampaInizioReport.
        With DatiStampaInizioReport(Riga1C)
            .Nome = "EtiImmGiuridica"
            .Testo = "Imm Giuridica"
            .PosiX = Serie1 - TrasformainCentPollici(28)
            .PosiY = RigaAsc(Riga2C)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        Riga1C += 1

        With DatiStampaInizioReport(Riga1C)
            .Nome = "ImmGiuridica"
            .PosiX = Serie1
            .PosiY = RigaAsc(Riga2C)
            .AllineamentoF = StringAlignment.Center
        End With
        Riga1C += 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "EtiImmEconomica"
            .Testo = "Imm. Economica"
            .PosiX = Serie4 - TrasformainCentPollici(28)
            .PosiY = RigaAsc(Riga2C)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        Riga1C += 1
        With DatiStampaInizioReport(Riga1C)
            .Nome = "ImmEconomica"
            .PosiX = Serie4
            .PosiY = RigaAsc(Riga2C)
            .AllineamentoF = StringAlignment.Center
        End With
        Return True


    End Function

    ''' <summary>
    ''' Fills entries 1 to 7 of the footer array. A full-width rule comes first, then a disclaimer
    ''' line that also carries the Data label and today's date, then three more text lines. Index 0
    ''' is not used, so an array declared with bound 7, as in the page handler, fits exactly. A
    ''' shorter array throws inside the Try, which reports the error and returns False.
    ''' </summary>
    Private Function StampaNotaBene(DatiStampaNotaBene() As FunzioniStampa.TipoDatiStampa) As Boolean

        Dim AltezzaRiga9 As Integer
        Dim LimiteStampaInf As Integer
        Dim Riga1Piede As Integer
        Dim Serie1Piede As Integer
        Dim Prox_Riga As Integer

        Try

            ' The footer is aligned to MargineSinistro, while the header columns start at PosiXIn.
            Serie1Piede = FoglioStampa.MargineSinistro
            LimiteStampaInf = FoglioStampa.PosiYFin
            AltezzaRiga9 = Font9.Height
            ' Trace with Font9.Height = 14 and PosiYFin = 1000. The rule sits at 972. The
            ' disclaimer, the Data label and the date sit at 979. The following lines sit at 993,
            ' 1007 and 1021.
            Prox_Riga = LimiteStampaInf - 2 * AltezzaRiga9
            Riga1Piede = 1
            With DatiStampaNotaBene(Riga1Piede)
                .Nome = "Linea"
                .Testo = ""
                .PosiX = Serie1Piede
                .PosiY = Prox_Riga
                .PennaRettangolo = PennaCor
                .ColoreRettangolo = Brushes.Black
                .LarghezzaF = FoglioStampa.BaseAreaStampa
                .Larghezza = FoglioStampa.BaseAreaStampa
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = -1.0
                .AllineamentoF = StringAlignment.Center
            End With
            ' Moves half a line below the rule. Prox_Riga is an Integer, so an odd height such as
            ' 15 gives 972 + 7.5 = 979.5, stored as 980.
            Prox_Riga = Prox_Riga + AltezzaRiga9 * 0.5
            Riga1Piede += 1
            With DatiStampaNotaBene(Riga1Piede)
                .Nome = "Testo01"
                .Testo = "Gli importi sono solo indicativi"
                .Font = Font9I
                .PennaRettangolo = PennaCor
                .PosiX = Serie1Piede
                .PosiY = Prox_Riga
                .LarghezzaF = TrasformainCentPollici(130)
                .Larghezza = TrasformainCentPollici(130)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1.0
            End With
            Riga1Piede += 1
            With DatiStampaNotaBene(Riga1Piede)
                ' Entries 3 and 4 both have the Nome "Data". In this file the name is only
                ' compared against an empty string and is never used as a lookup key.
                .Nome = "Data"
                .Testo = "Data"
                .Font = Font9
                ' The label starts 150 units from the margin and is 15 wide and centered. The date
                ' entry starts at 165, so in TrasformainCentPollici arguments the date begins
                ' where the label box ends.
                .PosiX = Serie1Piede + TrasformainCentPollici(150)
                .PosiY = Prox_Riga
                .PennaRettangolo = PennaCor
                .LarghezzaF = TrasformainCentPollici(15)
                .Larghezza = TrasformainCentPollici(15)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Center
                .RapportoAltezzaRiga = 1.0
                .PennaRettangolo = PennaCor
            End With
            Riga1Piede += 1
            With DatiStampaNotaBene(Riga1Piede)
                .Nome = "Data"
                .Testo = Date.Now.ToShortDateString
                .Font = Font9I
                .PosiX = Serie1Piede + TrasformainCentPollici(165)
                .PosiY = Prox_Riga
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .PennaRettangolo = PennaCor
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1.0
            End With
            ' Each of the remaining text lines moves down one full Font9 line.
            Prox_Riga = Prox_Riga + AltezzaRiga9
            Riga1Piede += 1
            With DatiStampaNotaBene(Riga1Piede)
                .Nome = "Testo02"
                .Testo = "I calcoli sono stati effettuati con la normativa in vigore a fine 2018"
                .Font = Font9I
                .PosiX = Serie1Piede
                .PosiY = Prox_Riga
                .LarghezzaF = TrasformainCentPollici(230)
                .Larghezza = TrasformainCentPollici(230)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1.0
            End With
            Prox_Riga = Prox_Riga + AltezzaRiga9
            Riga1Piede += 1
            With DatiStampaNotaBene(Riga1Piede)
                .Nome = "Testo03"
                .Testo = "Eventuali variazioni della stessa possono rendere i dati del tutto errati"
                .Font = Font9I
                .PosiX = Serie1Piede
                .PosiY = Prox_Riga
                .LarghezzaF = TrasformainCentPollici(130)
                .Larghezza = TrasformainCentPollici(130)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1.0
            End With
            Prox_Riga = Prox_Riga + AltezzaRiga9
            Riga1Piede += 1
            With DatiStampaNotaBene(Riga1Piede)
                .Nome = "Testo04"
                .Testo = "Elaborazione: Programma Pensioni2019"
                .Font = Font9I
                ' This line is right aligned in a box 65 wide starting 120 from the margin, so the
                ' text ends 185 units from the margin.
                .PosiX = Serie1Piede + TrasformainCentPollici(120)
                .PosiY = Prox_Riga
                .PennaRettangolo = PennaCor
                .LarghezzaF = TrasformainCentPollici(65)
                .Larghezza = TrasformainCentPollici(65)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Far
                .RapportoAltezzaRiga = 1.0
            End With
        Catch ex As Exception
            MostraErrore(ex, "Stampa Nota Bene")
            Return False
        End Try
        Return True

    End Function

End Class
