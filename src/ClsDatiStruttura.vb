''' <summary>
''' Holds the cross-section of a beam, either rectangular (base and height) or circular (diameter),
''' together with its length, and derives the section area and a reference length. Each property
''' setter stores the raw value in a private field and runs CalcolaValori only when called with
''' EffettuaRicalcolo True, which defaults to False here. CalcolaValori rebuilds the rounded Friend
''' fields and sets CalcoloEffettuato, so callers must set every input first and then ask for the
''' recalculation on the last one, or call CalcolaValori directly. A value counts as given only when
''' it exceeds ValoreErrato, the sentinel every field starts from, and AzzeraValori returns
''' everything to that state.
''' </summary>
Public Class ClsDatiStruttura

    Friend DatoErrore As String = ""
    Friend CalcoloEffettuato As Boolean = False
    ''' <summary>
    ''' Sentinel for "not assigned": every check in the class treats a value as given only when it
    ''' is strictly greater than this.
    ''' </summary>
    Friend ValoreErrato As Integer = ValoreErratoP

    Private _DatoErrore As String = "Dati Trave: "
    Private _DatoErrore_Routine As String = "DAAM"

    ''' <summary>
    ''' Raw inputs as set through the properties; CalcolaValori reads these, never the Friend copies
    ''' below.
    ''' </summary>
    Private _h As Single = ValoreErrato
    Private _b As Single = ValoreErrato
    Private _d As Single = ValoreErrato
    Private _Area As Single = ValoreErrato
    Private _Lt As Single = ValoreErrato
    Private _L_rif As Single = ValoreErrato
    Private _Tipo As String = ""


    ''' <summary>
    ''' Computed outputs, rewritten by each CalcolaValori run and rounded to 5 decimals.
    ''' </summary>
    Friend h As Single = ValoreErrato
    Friend b As Single = ValoreErrato
    Friend d As Single = ValoreErrato
    Friend Area As Single = ValoreErrato
    Friend Lt As Single = ValoreErrato
    Friend L_Rif As Single = ValoreErrato

    Public Property Tipo(Optional EffettuaRicalcolo As Boolean = False) As String
        Get
            Return _Tipo
        End Get
        Set(value As String)
            _Tipo = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property


    Public Property Altezza(Optional EffettuaRicalcolo As Boolean = False) As Single
        Get
            Return _h
        End Get
        Set(value As Single)
            _h = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property
    Public Property Diametro(Optional EffettuaRicalcolo As Boolean = False) As Single
        Get
            Return _d
        End Get
        Set(value As Single)
            _d = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property

    Public Property Base(Optional EffettuaRicalcolo As Boolean = False) As Single
        Get
            Return _b
        End Get
        Set(value As Single)
            _b = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property

    Public Property LunghezzaRiferimento(Optional EffettuaRicalcolo As Boolean = False) As Single
        Get
            Return _L_rif
        End Get
        Set(value As Single)
            _L_rif = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property

    Public Property LunghezzaTrave(Optional EffettuaRicalcolo As Boolean = False) As Single
        Get
            Return _Lt
        End Get
        Set(value As Single)
            _Lt = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property

    ''' <summary>
    ''' Scales the computed L_Rif, not the raw input, by 100, so it reflects the last CalcolaValori
    ''' run (e.g. L_Rif 0.1 gives 10).
    ''' </summary>
    ReadOnly Property Lrif_cm() As Single
        Get
            Return L_Rif * 100
        End Get
    End Property

    Friend Function CalcolaValori() As Boolean

        DatoErrore = ""
        _DatoErrore_Routine = "Calcola Valori Trave"
        L_Rif = ValoreErrato
        b = ValoreErrato
        h = ValoreErrato
        d = ValoreErrato
        Area = ValoreErrato
        Lt = ValoreErrato

        ' The outputs become rounded copies of the inputs before any check runs, so these copies
        ' stay in place even when the checks below reject the data and return False.
        L_Rif = Math.Round(_L_rif, 5)
        h = Math.Round(_h, 5)
        b = Math.Round(_b, 5)
        d = Math.Round(_d, 5)
        Area = Math.Round(_Area, 5)
        Lt = Math.Round(_Lt, 5)

        ' Verifica che il n dati assegnato sia adeguato
        Dim NumDati As Integer = 0
        If _b > ValoreErrato Then NumDati += 1
        If _h > ValoreErrato Then NumDati += 1

        ' A diameter excludes base and height, so d given with even one of them is rejected. A
        ' circle needs only d; a rectangle needs both b and h.
        If _d > ValoreErrato And NumDati > 0 Then
            DatoErrore = "Errore: Sono stati assegnati troppi dati"
            VbFunzioniGenerali.AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If
        If _d = ValoreErrato And NumDati < 2 Then
            DatoErrore = "Errore: Valori assegnati in numero insufficiente"
            VbFunzioniGenerali.AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If

        ' Circle: e.g. d = 0.2 gives Area = π·0.04/4 ≈ 0.03142 and L_Rif = 0.1, provided a beam
        ' length was also given.
        If _d > ValoreErrato Then
            L_Rif = LunghezzaRiferimento_Cerchio()
            Area = Math.Round(Math.PI * (_d ^ 2) / 4, 5)
        Else
            ' Rectangle: e.g. b = 0.2 and h = 0.5 give Area 0.1 and L_Rif 0.1.
            L_Rif = LunghezzaRiferimento_Rettantolo()
            Dim b1 As Integer = _b
            Dim h1 As Integer = _h
            Area = Math.Round(_b * _h, 5)
        End If

        Return True

    End Function

    Friend Sub AzzeraValori()

        ' Clears both the raw inputs and the computed outputs, plus the type, so a new set of data
        ' starts from scratch without stale values counting as given.
        CalcoloEffettuato = False
        _L_rif = ValoreErrato
        _h = ValoreErrato
        _b = ValoreErrato
        _d = ValoreErrato
        _Area = ValoreErrato
        _Lt = ValoreErrato
        _Tipo = ""

        h = ValoreErrato
        b = ValoreErrato
        L_Rif = ValoreErrato
        d = ValoreErrato
        Area = ValoreErrato
        Lt = ValoreErrato

    End Sub

    Private Function LunghezzaRiferimento_Cerchio() As Single
        ' Without a beam length the reference length stays at the sentinel even though d is known;
        ' otherwise it is the radius.
        If _Lt = ValoreErrato Then Return ValoreErrato
        Return _d / 2

    End Function


    ''' <summary>
    ''' Half the smaller side, the distance from the centre to the nearest face, as the radius is
    ''' for the circle. E.g. b = 0.2 and h = 0.5 give 0.1.
    ''' </summary>
    Private Function LunghezzaRiferimento_Rettantolo() As Single

        Return Math.Min(_b, _h) / 2

    End Function

End Class
