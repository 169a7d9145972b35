' Describes one printable element, which is a text cell, a horizontal line or an outline
' rectangle, and draws it on a print page. Its properties are set through setters that keep cached
' values in step: the rectangle and text origins, the font height and size, the estimated text
' width and the StringFormat line alignment. AltezzaRiga, Dimensioni and DimensioniF report the
' space an element takes, and BakStampaTestoCor paints it according to TipoDati. Because only
' setters fill the caches, the order of assignments decides the cached text size.
Imports System.Drawing.Printing
Imports System.Windows.Forms


Public Class ClsTipoDatiStampa

    Friend Font9 As New Font("Arial", 9, FontStyle.Regular)
    Friend LarghezzaF As Integer
    Friend AllineamentoF As StringAlignment
    Friend AllineamentoCor As StringAlignment 'Giusto con i paramentri in centPoliici
    Friend TipoDati As String = ""
    Friend PennaTesto As Pen
    Friend PennaRettangolo As Pen
    Friend ColoreRettangolo As Brush
    Friend Coloretesto As Brush
    Friend NumeroPagina As Integer = 0
    Friend Nome As String = ""
    Friend ColoraRettangolo As Boolean = False
    Friend DisegnaRettangolo As Boolean = False
    ''' <summary>
    ''' Scales the font height in AltezzaRiga; zero or a negative value makes the row height 0.
    ''' </summary>
    Friend RapportoAltezzaRiga As Single = 1
    Friend AltezzaF As Integer
    Private Visibile As Boolean

    ''' <summary>
    ''' Every reference field is shared with the original, both StringFormat objects included, so an
    ''' alignment change on either copy reaches the other.
    ''' </summary>
    Public Function ShallowCopy() As ClsTipoDatiStampa
        Return CType(Me.MemberwiseClone, ClsTipoDatiStampa)
    End Function
    ''' <summary>
    ''' A memberwise clone with its own text and rectangle StringFormat objects, so setting the
    ''' copy's alignment leaves the original's as it is. Font, pens and brushes are shared.
    ''' </summary>
    Public Function DeepCopy() As ClsTipoDatiStampa
        Dim other As ClsTipoDatiStampa = CType(Me.MemberwiseClone, ClsTipoDatiStampa)
        other._AllineamentoTesto = New StringFormat(Me._AllineamentoTesto)
        other._AllineamentoRett = New StringFormat(Me._AllineamentoRett)
        Return other
    End Function
    Private _Testo As String = ""
    Private _AllineamentoVerticale As String = "Alto"
    Private _AllineamentoOrizzontale As String = "Lontano"
    Private _PosiX, _PosiY As Integer
    Private _PosiXTesto, _PosiYTesto As Integer
    Private _Larghezza As Integer
    Private _Altezza As Integer
    Private _LarghezzaRett As Integer
    Private _LarghezzaTesto As Integer
    Private _AltezzaTesto As Integer
    Private _AltezzaRett As Integer
    Private _LarghezzaFont As Integer = 0
    Private _AltezzaFont As Integer = 0
    Private _Allineamento As StringAlignment = StringAlignment.Center
    ''' <summary>
    ''' Both formats start right-to-left, and BakStampaTestoCor draws text with a copy of
    ''' _AllineamentoTesto, so printed text carries this flag unless it is changed.
    ''' </summary>
    Private _AllineamentoTesto As New StringFormat(StringFormatFlags.DirectionRightToLeft)
    Private _AllineamentoRett As New StringFormat(StringFormatFlags.DirectionRightToLeft)
    Private _FormatoStampa As StringFormat
    ''' <summary>
    ''' This is assigned directly rather than through the Font setter, so _AltezzaFont and
    ''' _LarghezzaFont stay 0 until Font is set. A Testo assigned before that gets width 0.
    ''' </summary>
    Private _Font As Font = Me.Font9

    Private _PuntoINTesto As Point
    Private _PuntoINRett As Point

    ''' <summary>
    ''' The setter caches the font height and the font Size rounded to Integer. Text width is
    ''' estimated as Size times the character count, so "12.5" in a 9 point font gives 36.
    ''' </summary>
    Friend Property Font() As Font
        Get
            Return Me._Font
        End Get
        Set(ByVal Valore As Font)
            Me._Font = Valore
            Me._AltezzaFont = Me.Font.Height
            Me._LarghezzaFont = Me.Font.Size
            ' This recomputes the width and height for the current Testo, so assigning Font after
            ' Testo is what gives the text a height; the Testo setter never updates it.
            AggiornaDimensioniTesto()
        End Set
    End Property
    ''' <summary>
    ''' PosiX and PosiY move both the rectangle origin and the text origin.
    ''' </summary>
    Friend Property PosiX() As Integer
        Get
            Return Me._PosiX
        End Get
        Set(ByVal value As Integer)
            Me._PosiX = value
            Me._PuntoINRett.X = Me._PosiX
            Me._PuntoINTesto.X = Me._PosiX
        End Set
    End Property
    Friend Property PosiY() As Integer
        Get
            Return Me._PosiY
        End Get
        Set(ByVal value As Integer)
            Me._PosiY = value
            Me._PuntoINRett.Y = Me._PosiY
            Me._PuntoINTesto.Y = Me._PosiY
        End Set
    End Property
    Friend Property Testo() As String
        Get
            Return _Testo
        End Get
        Set(ByVal Valore As String)
            Me._Testo = Valore
            ' Only the width follows the new text. The height keeps the value from the last Font
            ' assignment, so clearing Testo afterwards leaves that height in place until Font is
            ' set again.
            Me._LarghezzaTesto = Me._LarghezzaFont * Me._Testo.Length
        End Set
    End Property
    Friend Property Larghezza() As Integer
        Get
            Return Me._Larghezza
        End Get
        Set(ByVal value As Integer)
            Me._Larghezza = value
            ' The rectangle width mirrors Larghezza and is used as the drawn rectangle's width.
            Me._LarghezzaRett = Me._Larghezza

        End Set
    End Property
    Friend Property Altezza() As Integer
        Get
            Return Me._Altezza
        End Get
        Set(ByVal value As Integer)
            Me._Altezza = value
            ' Altezza starts at 0, so a rectangle drawn without setting it has no height.
            Me._AltezzaRett = Me._Altezza
        End Set
    End Property
    Friend Property AllineamentoOrizzontale() As String
        Get
            Return Me._AllineamentoOrizzontale
        End Get
        Set(ByVal Valore As String)
            Me._AllineamentoOrizzontale = Valore
        End Set
    End Property
    Friend Property AllineamentoVerticale() As String
        Get
            Return Me._AllineamentoVerticale
        End Get
        Set(ByVal Valore As String)
            'Allineamento Testo Verticale
            'Normal Near Far
            Me._AllineamentoVerticale = Valore
            ' The alignment is recalculated on every assignment; a value other than the listed
            ' words leaves the previous line alignment in place.
            AggiornaAllineamentoVerticaleTesto()
        End Set
    End Property
    Friend Property FormatoStampa() As StringFormat
        Get
            Return Me._FormatoStampa
        End Get
        Set(ByVal value As StringFormat)
            Me._FormatoStampa = value
        End Set
    End Property
    Private Sub AggiornaDimensioniTesto()

        If Me._Testo <> "" Then
            Me._AltezzaTesto = Me._AltezzaFont
            Me._LarghezzaTesto = Me._LarghezzaFont * Me._Testo.Length
        Else
            Me._AltezzaTesto = 0
            Me._LarghezzaTesto = 0
        End If
    End Sub

    Private Function AggiornaAllineamentoVerticaleTesto() As Boolean
        ' Text and rectangle formats always receive the same vertical alignment, and either the
        ' full word or its initial letter is accepted.
        Select Case Me._AllineamentoVerticale
            Case "Alto", "A"
                Me._AllineamentoTesto.LineAlignment = StringAlignment.Near
                Me._AllineamentoRett.LineAlignment = StringAlignment.Near
            Case "Basso", "B"
                Me._AllineamentoTesto.LineAlignment = StringAlignment.Far
                Me._AllineamentoRett.LineAlignment = StringAlignment.Far
            Case "Centro", "C"
                Me._AllineamentoTesto.LineAlignment = StringAlignment.Center
                Me._AllineamentoRett.LineAlignment = StringAlignment.Center
        End Select
        ' Keeps the text origin no higher than the rectangle origin. PosiX and PosiY set both to
        ' the same value, so this only acts when they differ.
        If Me._PuntoINTesto.Y < Me._PuntoINRett.Y Then
            _PuntoINTesto.Y = Me._PuntoINRett.Y
        End If
        Return True
    End Function
    Friend Function AltezzaRiga() As Integer
        If _RapportoAltezzaRiga() > 0 Then
            ' The Single product is converted to Integer, so height 14 with ratio 1.2 gives 16.8,
            ' returned as 17. The live Font height is used here, not the cached _AltezzaFont.
            Return Me.Font.Height * _RapportoAltezzaRiga()
        End If
        Return 0
    End Function
    Friend Function Dimensioni() As Size
        Dim dim1 As Size

        ' Height comes from Altezza only when AltezzaF is nonzero; otherwise the font-based row
        ' height is used, while the width is always Larghezza.
        If AltezzaF = 0 Then
            dim1.Height = AltezzaRiga()
        Else
            dim1.Height = Altezza
        End If
        dim1.Width = Larghezza
        Return dim1
    End Function

    Friend Function DimensioniF() As Size
        Dim dim1 As Size

        ' Same rule with the F fields: AltezzaF 0 falls back to AltezzaRiga, and the width is
        ' LarghezzaF.
        If AltezzaF = 0 Then
            dim1.Height = AltezzaRiga()
        Else
            dim1.Height = AltezzaF
        End If
        dim1.Width = LarghezzaF
        Return dim1
    End Function

    Private Function _RapportoAltezzaRiga() As Single
        If Me.RapportoAltezzaRiga > 0 Then
            Return Me.RapportoAltezzaRiga
        Else
            Return 0
        End If

    End Function

    Friend Function BakStampaTestoCor(ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        ' stampa il testo dalla proprià posizione PosiX,PosiY.
        ' Se DisegnaRettangolo il testo è stampato dentro un rettangolo
        ' con dimensioni Larghezza,Altezza con font,allineamento,coloretesto,PennaRettangolo

        Dim DimRettangolo As New Size(_LarghezzaRett, _AltezzaRett)
        ' The text box uses the estimated width and cached height rather than the cell rectangle,
        ' so alignment places the text within that box starting at the cell origin.
        Dim DimTesto As New Size(_LarghezzaTesto, _AltezzaTesto)
        Dim PuntoIn As New Point(_PosiX, _PosiY)
        ' rettangolo area stampa testo con percentuale altezzariga


        Dim RetATesto As New RectangleF(_PuntoINTesto, DimTesto)
        Dim RetARett As New Rectangle(_PuntoINRett, DimRettangolo)


        Dim _FontTemp As Font = Me._Font
        Dim PennaTemp As Pen = Me.PennaTesto
        Dim AllineamentoTemp As New StringFormat(Me._AllineamentoTesto)
        Dim AllineamentoTemp1 As New StringFormat(Me._Allineamento)

        Try
            ' An element with no TipoDati is not drawn and reports False; the Finally block still
            ' disposes the temporary formats.
            If Me.TipoDati = "" Then
                Return False
            End If

            ' Lines and bare rectangles need DisegnaRettangolo; with it False, an L or R element
            ' falls through to the fill, border and text steps below. The line is horizontal,
            ' Larghezza long, at PosiY.
            If Me.TipoDati = "L" And Me.DisegnaRettangolo = True Then
                'disegna Linea
                Dim pnt1 As Point = New Point(Me.PosiX, Me.PosiY)
                Dim pnt2 As Point = New Point(Me.PosiX + Me.Larghezza, Me.PosiY)
                e.Graphics.DrawLine(Me.PennaRettangolo, pnt1, pnt2)
                Return True
            End If
            If Me.TipoDati = "R" And Me.DisegnaRettangolo = True Then
                'disegna Rettangolo senza testo
                e.Graphics.DrawRectangle(Me.PennaRettangolo, RetARett)
                Return True
            End If
            ' The fill is painted before the border, so the border stays on top of it.
            If Me.ColoraRettangolo = True Then
                e.Graphics.FillRectangle(Me.ColoreRettangolo, RetARett)
            End If
            If Me.DisegnaRettangolo = True Then
                e.Graphics.DrawRectangle(Me.PennaRettangolo, RetARett)
            End If
            ' Text is drawn with a copy of _AllineamentoTesto, so drawing leaves the element's own
            ' format untouched.
            If Me.Testo <> "" Then
                e.Graphics.DrawString(Me.Testo, Me.Font, Me.Coloretesto, RetATesto, AllineamentoTemp)
            End If

        Catch ex As Exception
            ' Any drawing error is reported and turned into False, and the format copies are
            ' disposed in Finally either way.
            MostraErrore(ex, "Stampa Testo")
            Return False
        Finally
            AllineamentoTemp.Dispose()
            AllineamentoTemp1.Dispose()
        End Try

        Return True
    End Function

End Class
