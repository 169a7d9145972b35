''' <summary>
''' Holds the thermal properties of a material (conductivity k, volumic mass mv, specific heat cp
''' and diffusivity dif, linked by dif = k / (mv·cp)) and derives whichever one is missing from the
''' other three. Each setter stores the raw value in a private field. Because EffettuaRicalcolo
''' defaults to True here, every assignment immediately runs CalcolaValori, which fills the Friend
''' fields and sets CalcoloEffettuato. Exactly three of the four inputs must exceed the ValoreErrato
''' sentinel, so until the third is set each assignment logs an "insufficient" error through
''' VbFunzioniGenerali.AggiungiDatoErrore. AzzeraValori puts everything back to the sentinel.
''' </summary>
Public Class ClsDiffusivita

    Friend DatoErrore As String = ""
    Friend CalcoloEffettuato As Boolean = False
    Friend ValoreErrato As Integer = ValoreErratoP

    Private _DatoErrore As String = "Dati Ambiente: "
    Private _DatoErrore_Routine As String = "DAAM"
    Private _k As Single = ValoreErrato
    Private _mv As Single = ValoreErrato
    Private _cp As Single = ValoreErrato
    Private _dif As Single = ValoreErrato
    Friend mv As Single = ValoreErrato
    Friend k As Single = ValoreErrato
    Friend cp As Single = ValoreErrato
    Friend dif As Single = ValoreErrato

    Public Property Conducibilita(Optional EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _k
        End Get
        Set(value As Single)
            _k = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property
    Public Property Massavolumica(Optional EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _mv
        End Get
        Set(value As Single)
            _mv = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property
    Public Property CaloreSpecifico(Optional EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _cp
        End Get
        Set(value As Single)
            _cp = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property
    Public Property Diffusivita(Optional EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _dif
        End Get
        Set(value As Single)
            _dif = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property

    Friend Function CalcolaValori() As Boolean

        DatoErrore = ""
        _DatoErrore_Routine = "Calcola Valori Ambiente"

        cp = ValoreErrato
        k = ValoreErrato
        mv = ValoreErrato
        dif = ValoreErrato

        ' The computed fields start as rounded copies of the inputs; the one unknown is
        ' overwritten below, and the others keep their given values.
        cp = Math.Round(_cp, 5)
        k = Math.Round(_k, 5)
        mv = Math.Round(_mv, 5)
        dif = Math.Round(_dif, 5)

        ' With all four given there is nothing to derive, so the data is rejected; fewer than
        ' three leave the relation underdetermined.
        If NumeroDatiForniti() > 3 Then
            DatoErrore = "Errore: Non si posson assegnare  più di due valori"
            VbFunzioniGenerali.AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If
        If NumeroDatiForniti() < 3 Then
            DatoErrore = "Errore: Valori assegnati in numero insufficiente"
            VbFunzioniGenerali.AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If

        Dim cp1 As Single = ValoreErrato

        ' cp1 mirrors _cp only when cp was given; otherwise it stays at the sentinel.
        If _cp > ValoreErrato Then cp1 = _cp

        If cp1 > ValoreErrato And _mv > ValoreErrato And _k > ValoreErrato Then
            ' Example: k = 1.6, mv = 2400 and cp = 1000 give dif = 1.6 / 2,400,000 ≈ 6.667e-7.
            dif = Math.Round(_k / (_mv * cp1), 15)
        ElseIf _dif > ValoreErrato Then
            ' With dif given, the two other known inputs decide which quantity the same relation
            ' is solved for.
            If _mv > ValoreErrato And _k > ValoreErrato Then
                cp = _k / (_dif * _mv)
            ElseIf _mv > ValoreErrato And cp1 > ValoreErrato Then
                k = _dif * _mv * cp1
            ElseIf _k > ValoreErrato And cp1 > ValoreErrato Then
                mv = _k / (_dif * cp1)
            Else
                DatoErrore = "Errore nei dati inseriti  "
                VbFunzioniGenerali.AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                Return False
            End If
        Else
            DatoErrore = "Errore nei dati inseriti   "
            VbFunzioniGenerali.AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If

        Return True

    End Function

    Friend Sub AzzeraValori()
        ' Unlike the setters, this does not call CalcolaValori, so clearing the data logs no
        ' error.
        _mv = ValoreErrato
        _cp = ValoreErrato
        _k = ValoreErrato
        _dif = ValoreErrato
        mv = ValoreErrato
        k = ValoreErrato
        cp = ValoreErrato
        dif = ValoreErrato
        CalcoloEffettuato = False
    End Sub

    ''' <summary>
    ''' Counts the inputs strictly above the sentinel; CalcolaValori calls it twice, once for each
    ''' bound.
    ''' </summary>
    Friend Function NumeroDatiForniti()

        Dim NumDati As Integer = 0

        If _mv > ValoreErrato Then NumDati += 1
        If _cp > ValoreErrato Then NumDati += 1
        If _k > ValoreErrato Then NumDati += 1
        If _dif > ValoreErrato Then NumDati += 1
        Return NumDati

    End Function

End Class
