''' <summary>
''' Computes the layout of a printed page from the default page settings of a PrintDocument: its
''' printable area and the origins and sizes of a header, body and footer band stacked top to
''' bottom. Assigning DcS or either band height re-runs AggiornaDatiFoglio, which recomputes every
''' derived field together. The band heights are clamped against the printable area, which comes
''' from the document, so DcS should be set before the heights.
''' </summary>
Public Class ClsPaginaStampa

    Private _DcS As Printing.PrintDocument

    Private _AltezzaPagina As Integer
    Private _BasePagina As Integer
    Private _MargineDestro As Integer
    Private _MargineSinistro As Integer
    Private _MargineSuperiore As Integer
    Private _MargineInferiore As Integer
    Private _AltezzaAreaStampa As Integer
    Private _BaseAreaStampa As Integer
    Private _AltezzaCorpo As Integer
    Private _LarghezzaCorpo As Integer

    Private _AltezzaIntestazione As Integer
    Private _AltezzaFondoPagina As Integer

    Friend OriginePagina As Point
    Friend FinePagina As Point
    Friend OrigineIntestazione As Point
    Friend OrigineCorpo As Point
    Friend OrigineFondopagina As Point

    ''' <summary>
    ''' The rectangles receive only Height and Width; their positions are kept in the matching
    ''' Origine points.
    ''' </summary>
    Friend RettangoloPagina As Rectangle
    Friend RettangoloIntestazione As Rectangle
    Friend RettangoloCorpo As Rectangle
    Friend RettangoloFondoPagina As Rectangle

    Public Property DcS As Printing.PrintDocument
        Set(value As Printing.PrintDocument)
            _DcS = value
            ' Every derived field depends on the paper, so the layout is rebuilt at once.
            AggiornaDatiFoglio()
        End Set
        Get
            Return _DcS
        End Get
    End Property


    Public Property AltezzaIntestazione As Integer
        Set(value As Integer)

            ' Controlla l'altezza delle Intestazione
            Select Case value
                ' Zero or negative values are stored as given, without clamping.
                Case Is <= 0
                    _AltezzaIntestazione = value

                ' Header and footer together may not exceed the printable height; e.g. area 1000
                ' and footer 100, setting 950 stores 900.
                Case Is >= _AltezzaAreaStampa - _AltezzaFondoPagina
                    _AltezzaIntestazione = _AltezzaAreaStampa - _AltezzaFondoPagina
                Case Else
                    _AltezzaIntestazione = value

            End Select


            AggiornaDatiFoglio()
        End Set
        Get
            Return _AltezzaIntestazione
        End Get
    End Property

    Public Property AltezzaFondoPagina As Integer
        Set(value As Integer)

            Select Case value
                Case Is <= 0
                    _AltezzaFondoPagina = value

                ' Mirrors the header clamp, using the current header height as the reserved part.
                Case Is >= _AltezzaAreaStampa - _AltezzaIntestazione
                    _AltezzaFondoPagina = _AltezzaAreaStampa - _AltezzaIntestazione
                Case Else
                    _AltezzaFondoPagina = value

            End Select

            AggiornaDatiFoglio()
        End Set
        Get
            Return _AltezzaFondoPagina
        End Get
    End Property


    Private Sub AggiornaDatiFoglio()

        ''' Acquisce le caratteristiche del foglio da stampare

        ' Determina l'altezza e la base del foglio in base all'orientamento
        Try
            ' In landscape the paper's Width becomes the page height and Height its base, so the
            ' layout always works in page orientation.
            If DcS.DefaultPageSettings.Landscape Then
                '' orientamento orizzontale
                _AltezzaPagina = DcS.DefaultPageSettings.PaperSize.Width
                _BasePagina = DcS.DefaultPageSettings.PaperSize.Height
                ' Margins are rotated with the page: top comes from Right, bottom from Left, left
                ' from Top and right from Bottom.
                _MargineSuperiore = DcS.DefaultPageSettings.Margins.Right
                _MargineInferiore = DcS.DefaultPageSettings.Margins.Left
                _MargineSinistro = DcS.DefaultPageSettings.Margins.Top
                _MargineDestro = DcS.DefaultPageSettings.Margins.Bottom
            Else
                _MargineDestro = DcS.DefaultPageSettings.Margins.Right
                _MargineSinistro = DcS.DefaultPageSettings.Margins.Left
                _MargineSuperiore = DcS.DefaultPageSettings.Margins.Top
                _MargineInferiore = DcS.DefaultPageSettings.Margins.Bottom

                _AltezzaPagina = DcS.DefaultPageSettings.PaperSize.Height
                _BasePagina = DcS.DefaultPageSettings.PaperSize.Width
            End If
        Catch ex As Exception
            ' On failure the dimensions keep their previous values, and the computations below
            ' still run on them.
            MostraErrore(ex, "ClsStampa")

        End Try


        ' Altezza area di stampa
        _AltezzaAreaStampa = _AltezzaPagina - (_MargineSuperiore + _MargineInferiore)
        ' Example: page height 1169, top and bottom margins 100 give an area of 969; header 150
        ' and footer 50 leave a body of 769.
        _BaseAreaStampa = _BasePagina - (_MargineDestro + _MargineSinistro)

        ' determina l'altezza e la base in base alla sezione
        _AltezzaCorpo = _AltezzaAreaStampa - (_AltezzaIntestazione + _AltezzaFondoPagina)


        ' Punti di origine delle sezioni della pagina
        OriginePagina.X = _MargineSinistro
        OriginePagina.Y = _MargineSuperiore

        ' fine pagina
        FinePagina.X = _BasePagina - _MargineDestro
        FinePagina.Y = _AltezzaPagina - _MargineInferiore

        ' Assegna i punti di origine delle sezioni
        OrigineIntestazione.X = OriginePagina.X
        OrigineIntestazione.Y = OriginePagina.Y

        OrigineCorpo.X = OriginePagina.X
        ' The body starts below the header; with top margin 100 and header 150 its Y is 250.
        OrigineCorpo.Y = OriginePagina.Y + _AltezzaIntestazione


        OrigineFondopagina.X = OriginePagina.X
        ' The footer is anchored to the bottom of the printable area, e.g. 1069 - 50 = 1019.
        OrigineFondopagina.Y = FinePagina.Y - _AltezzaFondoPagina


        RettangoloCorpo.Height = _AltezzaCorpo
        RettangoloCorpo.Width = _BaseAreaStampa

        RettangoloIntestazione.Height = _AltezzaIntestazione
        RettangoloIntestazione.Width = _BaseAreaStampa


        RettangoloFondoPagina.Height = _AltezzaFondoPagina
        RettangoloFondoPagina.Width = _BaseAreaStampa

    End Sub

End Class
