' Lays out and draws grid-style printouts with System.Drawing. ImpostaDocumentoCampione configures
' the shared DocumentoCampione, and TipoFoglioStampa reads all its margin and page-area figures
' from it. DatiColonneGriglia fills one TipoDatiStampa per grid column with its header text, width
' and alignment. StampaTestoCor (or C_StampaTestoCor for ClsTipoDatiStampa) then draws each cell
' inside a PrintPage handler. DocumentoStampa_SettaPaginaStampa gives DocumentoStampa the same
' settings, so pages match the geometry computed from DocumentoCampione.
Imports System
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.Drawing.Printing



Module FunzioniStampa

    Friend FoglioStampa As TipoFoglioStampa
    ''' <summary>
    ''' Reference document for layout: every TipoFoglioStampa measurement reads its
    ''' DefaultPageSettings, so ImpostaDocumentoCampione must run before those values are used.
    ''' </summary>
    Public DocumentoCampione As New System.Drawing.Printing.PrintDocument()
    Public DocumentoStampa As New System.Drawing.Printing.PrintDocument()
    ''' <summary>
    ''' One printable cell: position, size, pens, brushes, alignment and text. Sizes and positions
    ''' are in the page units used by PrintPageEventArgs.Graphics.
    ''' </summary>
    Friend Structure TipoDatiStampa
        Public IndiceColonna As Integer
        Public NumeroPagina As Integer
        Public Nome As String
        Public Testo As String
        Public Font As Font
        Public PennaTesto As Pen
        Public PennaRettangolo As Pen
        Public ColoreRettangolo As Brush
        Public Coloretesto As Brush
        Public PosiX As Integer
        Public PosiY As Integer
        Public PosiXRet As Integer
        Public PosiYRet As Integer
        Public Larghezza As Integer
        Public Altezza As Integer
        Public LarghezzaF As Integer
        Public AltezzaF As Integer
        Public ColoraRettangolo As Boolean
        Public DisegnaRettangolo As Boolean
        Public AllineamentoCor As StringAlignment
        Public AllineamentoF As StringAlignment
        ''' <summary>
        ''' Multiplies Font.Height to give the row height. The values -1 and -2 are markers that
        ''' StampaTestoCor treats as "line only" and "frame only".
        ''' </summary>
        Public RapportoAltezzaRiga As Single
        Public FormatoStampa As String
        ' segnale indica se la colonna è visibile nella griglia
        Public Visibile As Boolean
        ''' <summary>
        ''' Clamps the -1 and -2 markers, or any other non-positive ratio, to 0, so marker cells get
        ''' a computed row height of 0.
        ''' </summary>
        Private Function PriRapportoAltezzaRiga() As Single
            If RapportoAltezzaRiga > 0 Then
                PriRapportoAltezzaRiga = RapportoAltezzaRiga
            Else
                PriRapportoAltezzaRiga = 0
            End If
        End Function
        Friend Function Colore() As System.Drawing.Color
            Return Color.Black
        End Function
        ''' <summary>
        ''' Top-left corner used for the text and the rectangle in StampaTestoCor.
        ''' </summary>
        Friend Function PuntoIN() As Point
            PuntoIN.X = PosiX
            PuntoIN.Y = PosiY
        End Function
        ''' <summary>
        ''' Alternate corner built from PosiXRet and PosiYRet, kept separate from the text origin.
        ''' </summary>
        Friend Function PuntoINRett() As Point
            PuntoINRett.X = PosiXRet
            PuntoINRett.Y = PosiYRet
        End Function

        ''' <summary>
        ''' Size used for fill and frame. When AltezzaF is 0 the height comes from the font,
        ''' otherwise from Altezza. Both branches test AltezzaF, not Altezza.
        ''' </summary>
        Friend Function Dimensioni() As Size
            Dim dim1 As Size
            If AltezzaF = 0 Then
                dim1.Height = AltezzaRiga()
            Else
                dim1.Height = Altezza
            End If
            dim1.Width = Larghezza
            Return dim1
        End Function
        ''' <summary>
        ''' Size of the text layout box. It uses the same AltezzaF test as Dimensioni, so with
        ''' AltezzaF 0 the text and frame heights match.
        ''' </summary>
        Friend Function DimensioniF() As Size
            Dim dim1 As Size
            If AltezzaF = 0 Then
                dim1.Height = AltezzaRiga()
            Else
                dim1.Height = AltezzaF
            End If
            dim1.Width = LarghezzaF
            Return dim1
        End Function
        ''' <summary>
        ''' Example: Font.Height 15 and ratio 1.5 give 22.5, which the Integer conversion rounds to
        ''' even, giving 22.
        ''' </summary>
        Friend Function AltezzaRiga() As Integer
            If PriRapportoAltezzaRiga() > 0 Then
                AltezzaRiga = Font.Height * PriRapportoAltezzaRiga()
            Else
                AltezzaRiga = 0
            End If
        End Function
        ''' <summary>
        ''' Font.Size (a Single in points) is rounded into an Integer, so 10.5 becomes 10.
        ''' </summary>
        Friend Function LarghezzaFont() As Integer
            LarghezzaFont = Font.Size
        End Function
        ''' <summary>
        ''' Rough width estimate: six characters at size 10 give 60. A null Testo throws here.
        ''' </summary>
        Friend Function LarghezzaTesto() As Integer
            LarghezzaTesto = Testo.Length * LarghezzaFont()
        End Function
    End Structure

    ''' <summary>
    ''' Has no page state of its own apart from AltezzaIntestazione. Each call recomputes from
    ''' DocumentoCampione, so setting changes show up immediately.
    ''' </summary>
    Public Structure TipoFoglioStampa
        Friend AltezzaIntestazione As Integer
        Friend Function MargineSuperiore() As Integer
            ' Subtracting the hard margin turns the margin into an offset from the printable
            ' origin. Example: Top 39 with HardMarginY 17 gives 22.
            MargineSuperiore = DocumentoCampione.DefaultPageSettings.Margins.Top - DocumentoCampione.DefaultPageSettings.HardMarginY
        End Function
        Friend Function MargineSinistro() As Integer
            MargineSinistro = DocumentoCampione.DefaultPageSettings.Margins.Left - DocumentoCampione.DefaultPageSettings.HardMarginX
        End Function
        Friend Function MargineDestro() As Integer
            Return DocumentoCampione.DefaultPageSettings.Margins.Right
        End Function
        Friend Function MargineInferiore() As Integer
            Return DocumentoCampione.DefaultPageSettings.Margins.Bottom
        End Function
        Friend Function LarghezzaPagina() As Integer
            Return DocumentoCampione.DefaultPageSettings.Bounds.Width
        End Function
        Friend Function AltezzaPagina() As Integer
            Return DocumentoCampione.DefaultPageSettings.Bounds.Height
        End Function
        Friend Function AltezzaAreaStampa() As Integer
            ' After ImpostaDocumentoCampione, in portrait: 1169 - (39 + 39) = 1091.
            Return AltezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Top + DocumentoCampione.DefaultPageSettings.Margins.Bottom)
        End Function
        Friend Function AltezzaAreaIntestazione() As Integer
            Return AltezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Top + DocumentoCampione.DefaultPageSettings.Margins.Bottom)
        End Function
        Friend Function BaseAreaStampa() As Integer
            ' In portrait A4 with 39 margins: 827 - 78 = 749.
            Return LarghezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Left + DocumentoCampione.DefaultPageSettings.Margins.Right)
        End Function
        Friend Function LimiteStampaSuperiore() As Integer
            Return MargineSuperiore()
        End Function
        Friend Function LimiteStampaInferiore() As Integer
            ' Measured from the page edge without the hard-margin adjustment: 1169 - 39 = 1130.
            Return AltezzaPagina() - MargineInferiore()
        End Function
        Friend Function PosiXIn() As Integer
            Return MargineSinistro()
        End Function
        Friend Function PosiXFIn() As Integer
            Return MargineSinistro() + BaseAreaStampa()
        End Function
        Friend Function PosiYIn() As Integer
            Return MargineSuperiore()
        End Function
        Friend Function PosiYFin() As Integer
            ' Bottom of the drawable area: MargineSuperiore plus 1091 with the default settings.
            Return MargineSuperiore() + AltezzaAreaStampa()
        End Function
    End Structure
    ''' <summary>
    ''' Converts between two integer units with the factor 2.539.
    ''' </summary>
    Friend Structure TipoTabulatore
        Dim mill, poll As Integer
        Friend Function mm() As Integer
            ' Example: poll 100 gives 39.38, which becomes 39 after Integer conversion.
            mm = poll / 2.539
        End Function
        Friend Function pp() As Integer
            ' Example: mill 10 gives 25.39, which becomes 25.
            pp = mill * 2.539
        End Function
    End Structure
    ''' <summary>
    ''' Draws one cell on the page of e.Graphics and returns True. On any drawing exception it
    ''' reports through MostraErrore and returns False, so a caller can stop the page loop.
    ''' </summary>
    Friend Function StampaTestoCor(TeSt As TipoDatiStampa, ByRef e As PrintPageEventArgs) As Boolean
        Dim dime1 As New Size(TeSt.Dimensioni())
        Dim dime1F As New Size(TeSt.DimensioniF())
        Dim Font As Font
        Dim Puntain As New Point(TeSt.PosiX, TeSt.PosiY)
        Dim pennaTesto As Pen
        Dim PuntainF1 As RectangleF
        Dim PuntainG1 As Rectangle
        Dim FormCor As StringFormat
        Dim Form As StringFormat
        ' The text box uses DimensioniF, while fill and frame use Dimensioni, so text can be sized
        ' independently of its border.
        PuntainF1 = New System.Drawing.RectangleF(Puntain, dime1F)
        PuntainG1 = New Rectangle(Puntain, dime1)
        Font = TeSt.Font
        pennaTesto = TeSt.PennaTesto
        Form = New StringFormat
        FormCor = New StringFormat(TeSt.AllineamentoCor)
        Form.Alignment = TeSt.AllineamentoF
        Try
            ' Marker -1 draws only a horizontal line along the top edge, Larghezza wide, and skips
            ' fill and text. If DisegnaRettangolo is False the marker falls through to normal
            ' drawing.
            If TeSt.RapportoAltezzaRiga = -1 And TeSt.DisegnaRettangolo = True Then
                Dim pt1 As New Point(TeSt.PosiX, TeSt.PosiY)
                Dim pt2 As New Point(TeSt.PosiX + TeSt.Larghezza, TeSt.PosiY)
                e.Graphics.DrawLine(TeSt.PennaRettangolo, pt1, pt2)
                Return True
            End If
            ' Marker -2 draws only the frame. Its height comes from Dimensioni, which is 0 when
            ' AltezzaF is 0, because the marker ratio clamps to 0.
            If TeSt.RapportoAltezzaRiga = -2 And TeSt.DisegnaRettangolo = True Then
                e.Graphics.DrawRectangle(TeSt.PennaRettangolo, PuntainG1)
                Return True
            End If
            ' The order is fill, then frame, then text, so the frame and the text stay on top of
            ' the fill.
            If TeSt.ColoraRettangolo = True Then
                e.Graphics.FillRectangle(TeSt.ColoreRettangolo, PuntainG1)
            End If
            If TeSt.DisegnaRettangolo = True Then
                e.Graphics.DrawRectangle(TeSt.PennaRettangolo, PuntainG1)
            End If
            ' Empty text skips DrawString, so a cell can be just a filled or framed box.
            If TeSt.Testo <> "" Then
                e.Graphics.DrawString(TeSt.Testo, TeSt.Font, TeSt.Coloretesto, PuntainF1, Form)
            End If
            Return True
        Catch ex As Exception
            MostraErrore(ex, "Stampa")
            Return False
        Finally
            ' Both StringFormat objects are disposed on every exit path, including the early
            ' marker returns.
            Form.Dispose()
            FormCor.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Follows the same steps and markers as StampaTestoCor, reading the same members from a
    ''' ClsTipoDatiStampa instance.
    ''' </summary>
    Friend Function C_StampaTestoCor(TeSt As ClsTipoDatiStampa, ByRef e As PrintPageEventArgs) As Boolean
        Dim dime1 As New Size(TeSt.Dimensioni())
        Dim dime1F As New Size(TeSt.DimensioniF())
        Dim Font As Font
        Dim Puntain As New Point(TeSt.PosiX, TeSt.PosiY)
        Dim pennaTesto As Pen
        Dim PuntainF1 As RectangleF
        Dim PuntainG1 As Rectangle
        Dim FormCor As StringFormat
        Dim Form As StringFormat
        PuntainF1 = New System.Drawing.RectangleF(Puntain, dime1F)
        PuntainG1 = New Rectangle(Puntain, dime1)
        Font = TeSt.Font
        pennaTesto = TeSt.PennaTesto
        Form = New StringFormat
        FormCor = New StringFormat(TeSt.AllineamentoCor)
        Form.Alignment = TeSt.AllineamentoF
        Try
            If TeSt.RapportoAltezzaRiga = -1 And TeSt.DisegnaRettangolo = True Then
                Dim pt1 As New Point(TeSt.PosiX, TeSt.PosiY)
                Dim pt2 As New Point(TeSt.PosiX + TeSt.Larghezza, TeSt.PosiY)
                e.Graphics.DrawLine(TeSt.PennaRettangolo, pt1, pt2)
                Return True
            End If
            If TeSt.RapportoAltezzaRiga = -2 And TeSt.DisegnaRettangolo = True Then
                e.Graphics.DrawRectangle(TeSt.PennaRettangolo, PuntainG1)
                Return True
            End If
            If TeSt.ColoraRettangolo = True Then
                e.Graphics.FillRectangle(TeSt.ColoreRettangolo, PuntainG1)
            End If
            If TeSt.DisegnaRettangolo = True Then
                e.Graphics.DrawRectangle(TeSt.PennaRettangolo, PuntainG1)
            End If
            If TeSt.Testo <> "" Then
                e.Graphics.DrawString(TeSt.Testo, TeSt.Font, TeSt.Coloretesto, PuntainF1, Form)
            End If
            Return True
        Catch ex As Exception
            MostraErrore(ex, "Stampa")
            Return False
        Finally
            Form.Dispose()
            FormCor.Dispose()
        End Try
    End Function

    '################################################################################################
    '
    '          STAMPANTE PREDEFINITA
    '
    '################################################################################################
    Public Function ImpostaDocumentoCampione() As Boolean
        Dim Stampante As String
        'imposta lo stampante predefinita
        Stampante = StampantePredefinita()
        'imposta il documento campione
        Dim SETTAGGI As PrinterSettings = New PrinterSettings()
        'Setta il documento campione
        DocumentoCampione.PrinterSettings = SETTAGGI
        'imposta le configurazioni della pagina campione
        With DocumentoCampione.DefaultPageSettings
            ' PaperSize dimensions are in hundredths of an inch: 827 × 1169 is A4.
            .PaperSize = New Printing.PaperSize("A4", 827, 1169)
            .Landscape = False
            ' 0.039 * 1000 = 39 hundredths of an inch on every side.
            .Margins.Top = 0.039 * 1000
            .Margins.Bottom = 0.039 * 1000
            .Margins.Left = 0.039 * 1000
            .Margins.Right = 0.039 * 1000
        End With
        Return True
    End Function
    Public Function StampaInizioPagina() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Returns the default printer's name, or an empty string if reading it throws.
    ''' </summary>
    Public Function StampantePredefinita() As String
        Dim STAMPANTE As PrinterSettings = New PrinterSettings()
        Try
            StampantePredefinita = STAMPANTE.PrinterName
            Return StampantePredefinita
        Catch ex As Exception
            Return ""
        Finally
            STAMPANTE = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Fills DatiColonne slots by grid column Index, so the array must have at least as many
    ''' elements as the grid has columns. Returns True.
    ''' </summary>
    Friend Function DatiColonneGriglia(ByRef DatiColonne() As TipoDatiStampa, DatiGriglia As DataGridView, Optional ByRef ColonneVisibili As Integer = 0, Optional TestoConIndice As Boolean = False) As Boolean
        Dim Conta As Integer
        ' Clears every slot's IndiceColonna. Hidden columns keep their earlier text and width, and
        ' share IndiceColonna 0 with grid column 0.
        For Conta = 0 To DatiColonne.Count - 1
            DatiColonne(Conta).IndiceColonna = 0
        Next
        For Each dcol As DataGridViewColumn In DatiGriglia.Columns
            With dcol
                If .Visible Then
                    ' Counting adds to the caller's value. Pass 0 to get the number of visible
                    ' columns.
                    ColonneVisibili = ColonneVisibili + 1
                    Conta = dcol.Index
                    With DatiColonne(Conta)
                        .IndiceColonna = Conta
                        .Nome = dcol.DataPropertyName
                        If TestoConIndice = False Then
                            .Testo = dcol.HeaderText
                        Else
                            ' Example: header "Qty" on column 3 becomes "Qty 3".
                            .Testo = dcol.HeaderText & " " & dcol.Index.ToString
                        End If
                        .Larghezza = dcol.Width
                        .LarghezzaF = dcol.Width
                        'imposta l'allineamento in base all'allineamento della colonna della griglia
                        Select Case dcol.DefaultCellStyle.Alignment
                            Case DataGridViewContentAlignment.BottomCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.TopCenter
                                .AllineamentoF = StringAlignment.Center
                            Case DataGridViewContentAlignment.BottomLeft, DataGridViewContentAlignment.MiddleLeft, DataGridViewContentAlignment.TopLeft
                                .AllineamentoF = StringAlignment.Near
                            Case DataGridViewContentAlignment.BottomRight, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.TopRight
                                .AllineamentoF = StringAlignment.Far
                            Case Else
                                .AllineamentoF = StringAlignment.Far
                        End Select
                        .Visibile = dcol.Visible
                    End With
                End If
            End With
        Next
        Return True
    End Function

    '################################################################################################
    '
    '          DOCUMENTO STAMPA
    '
    '################################################################################################

    Friend Sub DocumentoStampa_StampaPagina(sender As Object, e As PrintPageEventArgs)
        Exit Sub
    End Sub
    Friend Sub DocumentoStampa_IniziaStampa()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Makes DocumentoStampa use the sample document's printer and page settings, so coordinates
    ''' from TipoFoglioStampa fit the printed page.
    ''' </summary>
    Friend Sub DocumentoStampa_SettaPaginaStampa()
        DocumentoStampa.PrinterSettings = DocumentoCampione.PrinterSettings
        DocumentoStampa.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
    End Sub
    Friend Sub DocumentoStampa_FineStampa()
        ' After this call the module-level DocumentoStampa still refers to the disposed document.
        DocumentoStampa.Dispose()
    End Sub
End Module
