' Lays out one page of a DataGridView as a printed table by filling a two-dimensional array of
' print descriptors, without drawing anything itself. The constructor prepares Arial fonts, a thin
' pen and cached font heights in the class fields. StampaCorpoTabellaDeltan writes the column
' headings into row 1 of DatiStampa, then one descriptor row per grid row starting at the caller's
' IndiceCor. It hands IndiceCor back updated, so a later call can continue from the first row that
' did not fit.
Imports System.Drawing.Printing
Imports System.Windows.Forms


Public Class ClsStampaCorpoReporter

    'Definisce i font da utilizzare per tutte le funzioni di stampa
    'dovrebbero essere passati da impostazioni 
    Friend Font8, Font9, Font9B, Font9I, Font10, Font10I, Font10IB As Font
    Friend Font14, Font14I, Font14BI As Font
    Friend PennaCor As Pen
    ''' <summary>
    ''' Font heights are read once here into the Altezza fields; Altezza10 comes from the italic
    ''' 10-point font, not the regular one.
    ''' </summary>
    Public Sub New()
        Font8 = New Font("Arial", 8, FontStyle.Regular)
        Font9 = New Font("Arial", 9, FontStyle.Regular)
        Font9B = New Font("Arial", 9, FontStyle.Bold)
        Font9I = New Font("Arial", 9, FontStyle.Italic)
        Font10 = New Font("Arial", 10, FontStyle.Regular)
        Font10I = New Font("Arial", 10, FontStyle.Italic)
        Font10IB = New Font("Arial", 10, FontStyle.Italic Or FontStyle.Bold)
        Font14 = New Font("Arial", 14, FontStyle.Regular)
        Font14I = New Font("Arial", 14, FontStyle.Italic)
        Font14BI = New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)
        PennaCor = New Pen(Color.Black, 0.05)
        Altezza8 = Font8.Height
        Altezza9 = Font9.Height
        Altezza10 = Font10I.Height


    End Sub

    Friend Altezza8, Altezza9, Altezza10 As Integer


    ''' <summary>
    ''' Returns False only when an error escapes the inner per-cell handler. Errors while writing a
    ''' cell, including an index past the bounds of DatiStampa, are reported and the loop moves on
    ''' to the next column.
    ''' </summary>
    Friend Function StampaCorpoTabellaDeltan(ByRef DatiStampa(,) As FunzioniStampa.TipoDatiStampa, ByVal DatiGriglia As DataGridView, ByRef IndiceCor As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean


        ' These locals hide the fields of the same name, so this method lays out with its own font
        ' and pen objects.
        Dim Font9 As New Font("Arial", 9, FontStyle.Regular)
        Dim Font9I As New Font("Arial", 9, FontStyle.Italic)
        Dim AltezzaRiga As Integer = Font9.Height

        Dim PennaSottile As New Pen(Color.Black, 0.05) ' color per le variabili passate qua
        Dim i As Integer = FunzioniStampa.FoglioStampa.BaseAreaStampa()


        Dim PointInizio As Point = New Point(FunzioniStampa.FoglioStampa.PosiXIn(), FunzioniStampa.FoglioStampa.PosiYIn())
        Dim PosiY As Integer
        Dim PosiXFIn As Integer = FunzioniStampa.FoglioStampa.PosiXFIn()
        Dim posiYFin As Integer = FunzioniStampa.FoglioStampa.PosiYFin()
        Dim posiXin As Integer = PointInizio.X
        Dim posiX As Integer
        Dim NC As Integer 'numero colonne
        Dim IndiceRiga As Integer

        Dim Dati() As FunzioniStampa.TipoDatiStampa
        NC = DatiGriglia.Columns.Count
        ' ReDim takes the upper bound, so Dati gets NC + 1 slots; only 0 to NC - 1 are read below,
        ' each supplying Nome, Testo, Larghezza and Visibile for one grid column.
        ReDim Dati(NC)
        FunzioniStampa.DatiColonneGriglia(Dati, DatiGriglia, 0, False)

        Dim LarghezzaColonna(NC) As Integer
        Dim AltezzaColonna(NC) As Integer
        Dim DatiColonne(NC) As FunzioniStampa.TipoDatiStampa

        Dim Riga, Colonna As Integer

        posiX = posiXin
        ' LarghezzaColonna holds each column's left X as a running sum: with start offset B and
        ' widths 100 and 80, columns 0, 1 and 2 begin at B, B + 100 and B + 180.
        LarghezzaColonna(0) = VbFunzioniGenerali.TrasformainCentPollici(15)
        For Colonna = 1 To NC
            LarghezzaColonna(Colonna) = LarghezzaColonna(Colonna - 1) + Dati(Colonna - 1).Larghezza
        Next
        IndiceRiga = 1
        PosiY = PointInizio.Y + VbFunzioniGenerali.TrasformainCentPollici(10)
        ' Row 1 of DatiStampa gets a heading for every column, hidden ones included, with Visibile
        ' copied from Dati; row 0 is not written here.
        For Colonna = 0 To NC - 1 'prima riga (Titoli della tabella)

            With DatiStampa(IndiceRiga, Colonna)

                .Nome = Dati(Colonna).Nome
                .Testo = Dati(Colonna).Testo
                .Font = Font9I
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaSottile
                .PennaTesto = PennaSottile
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 2
                .Larghezza = Dati(Colonna).Larghezza
                .LarghezzaF = Dati(Colonna).Larghezza

                .AllineamentoF = StringAlignment.Center
                .PosiX = LarghezzaColonna(Colonna)
                .PosiY = PosiY
                .Visibile = Dati(Colonna).Visibile
            End With
        Next
        ' The heading cell is two row heights tall, but the first data row starts 2.5 heights
        ' lower. The Double result is rounded into the Integer PosiY: 100 + 14 * 2.5 gives 135.
        PosiY = PosiY + AltezzaRiga * 2.5
        IndiceRiga += 1

        Try

            ' When the grid allows adding rows, Rows also holds the new-row line. Its Nothing
            ' values become empty text.
            ' Starts at grid row IndiceCor and stops before the row that would cross the page foot,
            ' leaving in IndiceCor the first row not laid out, where the next page starts.
            For IndiceCor = IndiceCor To DatiGriglia.Rows.Count - 1 'corpo(ogni riga  contiene un certificato)
                ' The test reserves a full 1.2-height row: with AltezzaRiga 14, PosiY 480 and foot
                ' 495, 480 + 16.8 = 496.8 exceeds 495, so that row is left for the next page. If
                ' every remaining row fits, the loop ends with IndiceCor equal to Rows.Count.
                If PosiY + AltezzaRiga * 1.2 > posiYFin Then Exit For
                Dim DriRig As DataGridViewRow = DatiGriglia.Rows(IndiceCor)
                For Colonna = 0 To NC - 1

                    Dim CellaGriglia As DataGridViewCell = DriRig.Cells(Colonna) 'prende la cella corrispondente al nome del ritardo

                    ' Hidden columns get no data cell, so their DatiStampa entries in this row
                    ' keep whatever they held before this call.
                    If Dati(Colonna).Visibile = True Then 'stampa solo le colonne visibili
                        Try
                            With DatiStampa(IndiceRiga, Colonna)
                                'stampa i dati
                                .Testo = If(CellaGriglia.Value Is Nothing, "", CellaGriglia.Value.ToString)
                                ' Data cells are named by their column index as text, while
                                ' heading cells carry the column's Nome.
                                .Nome = CellaGriglia.ColumnIndex.ToString
                                .Font = Font9
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = PennaSottile
                                .PennaTesto = PennaSottile
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                .RapportoAltezzaRiga = 1.2
                                .Larghezza = Dati(Colonna).Larghezza
                                .LarghezzaF = Dati(Colonna).Larghezza
                                'set allineamento colonne
                                Select Case (Colonna)
                                    ' Alignment follows column position: 1 and 3 centered, 2 and 5
                                    ' Near, and 0, 4 and any column from 6 on Far.
                                    Case 1, 3
                                        .AllineamentoF = StringAlignment.Center
                                    Case 2, 5
                                        .AllineamentoF = StringAlignment.Near
                                    Case Else
                                        .AllineamentoF = StringAlignment.Far
                                End Select
                                .PosiX = LarghezzaColonna(Colonna)
                                .PosiY = PosiY
                            End With
                        Catch ex As Exception
                            MostraErrore(ex, "Errore Nella colonna " & Colonna.ToString)
                        End Try
                    End If

                Next
                IndiceRiga += 1
                ' Rows advance by the same 1.2 heights tested above, rounded each step: with
                ' height 14, positions go 135, 152 (from 151.8), 169 (from 168.8).
                PosiY = PosiY + AltezzaRiga * 1.2
            Next


        Catch ex As Exception
            ' IndiceRiga counts DatiStampa rows from the heading at 1, not grid rows.
            MostraErrore(ex, "Errore Nella riga " & IndiceRiga.ToString)
            Return False
        End Try
        Return True

    End Function

End Class
