''' <summary>
''' Derives the missing one of h, k, L and Biot, then the roots of J0(x)/J1(x) = x/Biot (Deltan),
''' their coefficients (A) and the first zeros of J1. ValoreErrato marks a value as not given.
''' </summary>
Public Class ClsNumeroBiot

    Friend DatoErrore As String = ""
    Friend CalcoloEffettuato As Boolean = False
    ''' <summary>
    ''' Sentinel for "not given": a value counts as supplied only when it is strictly greater than
    ''' this, so inputs at or below -20000 are treated as missing.
    ''' </summary>
    Friend ValoreErrato As Integer = ValoreErratoP

#Region "Variabili che devono avere GETTER e SETTER"

    Private _DatoErrore As String = "Dati Ambiente: "
    Private _DatoErrore_Routine As String = "DAAM"


    Private _h As Single = ValoreErrato ' Coefficiente di scambio termico per convezione 
    Private _k As Single = ValoreErrato ' Conducibilità termica 
    Private _L As Single = ValoreErrato ' Lunghezza caratteristica  
    Private _Biot As Single = ValoreErrato ' Numero di Biot
    Private _N As Single = 2


#End Region
#Region "Variabili che NON devono avere GETTER e SETTER"


    Friend h As Single = ValoreErrato ' Coefficiente di scambio termico per convezione 
    Friend k As Single = ValoreErrato ' Conducibilità termica 
    Friend L As Single = ValoreErrato ' Lunghezza caratteristica  
    Friend Biot As Single = ValoreErrato ' Numero di Biot
    Friend Lambda As Single = ValoreErrato '  costante di Biot
    Friend Coef_A1 As Single = ValoreErrato '  COefficiente del Fourier

    ''' <summary>
    ''' The bound is _N, so each array holds _N + 1 entries (3 with the default _N = 2).
    ''' </summary>
    Friend Deltan(_N) As Single
    Friend A(_N) As Single
    ''' <summary>
    ''' Nine slots: index 0 holds 0 and indices 1 to 8 hold the zeros found by TrovaZeri_J1.
    ''' </summary>
    Friend Zeri_J1(8) As Single

#End Region


#Region "Proprietà, getter/setter"


    Public Property NumeroMaxDelta(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _N
        End Get
        Set(value As Integer)

            _N = value
            ' ReDim drops the old contents; Deltan and A are resized together because
            ' TrovaMatriceAn writes A at every index of Deltan.
            ReDim Deltan(_N), A(_N)

            '' Richiama la procedura di ricalcolo
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()

        End Set
    End Property

    ''' <summary>
    ''' Passing False lets a caller set several inputs and recalculate only once at the end.
    ''' </summary>
    Public Property Adduttanza(Optional EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _h
        End Get
        Set(value As Single)
            _h = value

            '' Richiama la procedura di ricalcolo
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property
    Public Property Conducibilita(Optional EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _k
        End Get
        Set(value As Single)
            _k = value

            '' Richiama la procedura di ricalcolo
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property

    Public Property Lunghezza(Optional EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _L
        End Get
        Set(value As Single)
            _L = value

            '' Richiama la procedura di ricalcolo
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property

    Public Property NumeroBiot(Optional EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _Biot
        End Get
        Set(value As Single)
            _Biot = value

            '' Richiama la procedura di ricalcolo
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaValori()
        End Set
    End Property

    ''' <summary>
    ''' Reads the working Biot, not _Biot, and returns ValoreErrato while Biot is unset.
    ''' </summary>
    Public ReadOnly Property Inverso_Biot As Single
        Get
            If Biot > ValoreErrato Then
                Return 1 / Biot
            Else
                Return ValoreErrato
            End If

        End Get

    End Property
#End Region

#Region "Calcola Valori"

    ''' <summary>
    ''' Needs exactly three of _L, _h, _k and _Biot. Returns False on bad input, leaving the result
    ''' fields at ValoreErrato or at the rounded inputs.
    ''' </summary>
    Friend Function CalcolaValori() As Boolean

        DatoErrore = ""
        _DatoErrore_Routine = "Calcola Valori Ambiente"

        ' Riporta tutti i valori reali a -20000
        h = ValoreErrato ' Coefficiente di scambio termico per convezione 
        ' Results are reset before validation, so an early return never leaves the previous run's
        ' values behind.
        k = ValoreErrato ' Conducibilità termica 
        L = ValoreErrato ' Lunghezza caratteristica  
        Biot = ValoreErrato ' Numero di Biot

        Lambda = ValoreErrato '  costante di Biot
        Coef_A1 = ValoreErrato ' Coefficiente del Fourier

        '' Arrotonda i valori
        L = Math.Round(_L, 5)
        ' Supplied inputs are kept rounded to 5 decimals; the missing one is later computed from
        ' the unrounded fields.
        h = Math.Round(_h, 5)
        k = Math.Round(_k, 5)
        Biot = Math.Round(_Biot, 5)

#Region "Verifica quanti dati sono stati forniti"
        ' Four inputs would overdetermine the relation and fewer would leave two unknowns, so only
        ' exactly three pass.
        If NumeroDatiForniti() > 3 Then
            DatoErrore = "Errore: Non si posson assegnare  più di due valori"
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        ElseIf NumeroDatiForniti() < 3 Then
            DatoErrore = "Errore: Valori assegnati in numero insufficiente"
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If
#End Region

#Region "Calcola Biot, h, L, k"

#Region "Trova Biot"
        ''' Calcola  Biot , be gli altri sono presenti
        If _L > ValoreErrato And _h > ValoreErrato And _k > ValoreErrato Then
            ' Example: h = 10, L = 0.05, k = 0.5 gives Biot = 10 * 0.05 / 0.5 = 1.
            Biot = Math.Round(_h * _L / _k, 5)

        Else
            '' Altrimenti calcola uno degli altri due valori
            If _Biot > ValoreErrato Then

                ' Trova L
                If _h > ValoreErrato And _k > ValoreErrato Then
                    ' The same relation solved for L: Biot = 1, k = 0.5, h = 10 gives 0.05.
                    L = (_Biot * _k) / _h

                    ' TRova k
                ElseIf _h > ValoreErrato And _L > ValoreErrato Then
                    k = (_h * _L) / _Biot

                    ' Trova h
                ElseIf _k > ValoreErrato And _L > ValoreErrato Then
                    h = (_Biot * _k) / _L

                Else

                    DatoErrore = "Errore nei dati inseriti  "
                    AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                    Return False
                End If
            Else
                DatoErrore = "Errore nei dati inseriti   "
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                Return False
            End If

        End If
#End Region

#End Region

        ' With Biot 0 or below, x/Biot never falls below J0/J1 and no root can be found.
        If Biot <= 0 Then
            DatoErrore = "Errore: il numero di Biot deve essere maggiore di zero"
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If

#Region "Esegui Integrazione matrici Deltan e An"

        ' The zeros are recomputed on every recalculation, whatever the inputs.
        TrovaZeri_J1()

        ' Trova i valori Matrice Deltan
        MsgBar("Trova Deltan", 0)
        TrovaMatriceDeltan(Biot)

        ' Crea Matrice An
        MsgBar("Trova A", 0)
        TrovaMatriceAn()

        MsgBar("", 0)
#End Region

        Return True

    End Function

    ''' <summary>
    ''' Fills every Deltan slot in ascending order. The loop ends only once all slots are filled.
    ''' </summary>
    Private Sub TrovaMatriceDeltan(Biot As Single)
        ''' Trova valori matrice delta con precisione
#Region "Verifica condizione limite"

        Dim Val As Single
        ' x is the point being scanned: it starts just past the zero of J1 at 0, as it
        ' restarts past the next zero after each root, and moves 0.5 per pass.
        Dim x As Single = 0.0001
        Dim Passofisso As Single = 0.5
        Dim Passo = 0

        Do
            Try
                Dim C1, C2 As Single
                C1 = ValoreErrato
                C2 = ValoreErrato

                ' Raggiunge il prossimo valore
                If TrovaRapportoJ(Biot, x, C1, C2) Then

                    ' Guarda se siamo sotto la condizione limite
                    If C2 < C1 Then

                        ' TRova vlaore con precisione
                        Val = TrovaValoreDeltan(Biot, x)
                        ' Arrotonda il valore
                        Deltan(Passo) = Val

                        ' The next root lies just past the next zero of J1, where J0/J1 starts
                        ' again from +infinity, and its branch can be narrower than the 0.5 step:
                        ' the scan restarts there (the step is added below). Example: for Biot 1,
                        ' 1.2558, then 3.8318 and the root 4.0795.
                        x = Zeri_J1(Passo + 1) + 0.0001 - Passofisso

                        Passo += 1
                    End If
                End If
            Catch ex As Exception
                ' On an exception the remaining Deltan slots keep whatever they held before.
                ShowError()
                Return
            End Try

            ' Aumenta di 0.5 x
            x += Passofisso
            '' Cicla valori presenti in Deltan
        Loop While Passo < Deltan.Count

#End Region

    End Sub

    ''' <summary>
    ''' Walks forward 0.2 at a time while x/Biot is below J0/J1. When it crosses, it steps back and
    ''' halves the step (0.2, 0.1, 0.05...).
    ''' </summary>
    Private Function TrovaValoreDeltan(Biot As Single, xin As Single) As Single
        ' Trova i valori successivi con verifica della preceisone richiesta
        Dim x As Single = xin
        Dim DoPasso As Single = 0.2

        ' Raggiunge il prossimo valore
        Dim cont As Integer = 0
        Do
            Dim C1, C2 As Single
            C1 = ValoreErrato
            C2 = ValoreErrato
            Try
                If Not TrovaRapportoJ(Biot, x, C1, C2) Then Return ValoreErrato
            Catch ex As Exception
                Return ValoreErrato
            End Try

            ' Guarda se i valori sono simili. Near some roots (the third at Biot 1) the Single
            ' Bessel values are too coarse for 0.0001, so a step below 0.000001 ends the walk too.
            If Math.Abs(C1 - C2) < 0.0001 Or DoPasso < 0.000001 Then
                ' Salva il risultato e esce
                Exit Do
            Else
                ' Altrimenti  Aumentra o diminuisce di valore
                If C2 < C1 Then
                    ' Il risultato è sotto la condizione limite
                    x += DoPasso
                Else
                    ' Abbiamo raggiunto il limite
                    ' Diminuisci del passo
                    x -= DoPasso
                    ' Riduce il passo
                    DoPasso /= 2
                End If
            End If

            cont += 1
            ' Gives up after 200 steps and returns ValoreErrato, which is then stored in Deltan as
            ' it is.
            If cont = 200 Then
                Return ValoreErrato
            End If
        Loop

        Return x

    End Function
    ''' <summary>
    ''' L1 and L2 are the two sides of J0(x)/J1(x) = x/Biot; they are equal at a root. Returns False
    ''' when Bessel yields ValoreErrato.
    ''' </summary>
    Private Function TrovaRapportoJ(Biot As Single, x As Single, ByRef L1 As Single, ByRef L2 As Single, Optional Precisione As Single = 0.00001) As Boolean
        ' TROVA I RAPPORTI J con precisione
        Dim J1 As Single = ValoreErrato
        Dim J0 As Single = ValoreErrato

        Try

            J0 = Bessel(0, x, Precisione, 0)

            J1 = Bessel(1, x, Precisione, 0)

            ' Verifica i valori trovati
            If J0 = ValoreErrato Or J1 = ValoreErrato Then Return False

            '' Calcola i rapporti
            L1 = (J0 / J1)
            L2 = (x / Biot)

        Catch ex As Exception
            MostraErrore(ex, "Calcolo rapporto J")
            Return False
        End Try


        Return True

    End Function

    ''' <summary>
    ''' Samples J1 every 0.5 from 0.5 and looks for a sign change between consecutive samples. It
    ''' then backs up and halves the step until |J1| &lt; 1e-5 or the step drops below 1e-6.
    ''' </summary>
    Private Sub TrovaZeri_J1()
        ' Trova i primi 8 zeri di J1

        Dim x, Step1 As Single
        Dim conta As Integer
        Dim Pre As Single
        Dim J1, J1Prec As Single
        x = 0
        Step1 = 0.5
        conta = 0
        ' J1(0) = 0, so index 0 holds the trivial zero.
        Zeri_J1(0) = 0
        'Trova valore iniziale
        x += Step1
        J1Prec = Bessel(1, x, 0.000000000001, 0)
        Pre = 0.00001
        Do
            x += Step1
            J1 = Bessel(1, x, 0.001, 0)
            If J1 <= ValoreErrato Then
                ' Loosens the tolerance tenfold until Bessel returns a usable value.
                Do While J1 <= ValoreErrato
                    Pre *= 10
                    J1 = Bessel(1, x, Pre, 0)
                Loop
            End If
            If (Step1 < 0.000001 Or Math.Abs(J1) < 0.00001) Then
                conta += 1
                Zeri_J1(conta) = x
                If conta = Zeri_J1.Count - 1 Then
                    ' Esci
                    Exit Do
                Else
                    Step1 = 0.5
                    ' Moves past the found zero before scanning again. Example: 3.8317 gives 3.8 +
                    ' 0.5 = 4.3.
                    x = Math.Round(x, 1) + Step1
                    J1 = Bessel(1, x, 0.0001, 0)
                End If
            ElseIf (J1 * J1Prec) < 0 Then
                x -= Step1
                Step1 /= 2
                J1 = Bessel(1, x, 0.0001, 0)
            End If
            ' J1Prec keeps the previous sample so the sign comparison spans one step.
            J1Prec = J1
        Loop

    End Sub
#End Region

#Region "Matrice An - coefficiente fourier"
    Private Sub TrovaMatriceAn()
        ''' crea la matrice dei coefficienti del Fourier nel tempo
        Dim J1, J0, x, A As Single
        Dim loopi As Integer

        For loopi = 0 To Deltan.Count - 1
            A = 0
            x = Deltan(loopi)
            J0 = Bessel(0, x, 0.000000000001, 0)
            J1 = Bessel(1, x, 0.000000000001, 0)
            ' A = 2/x * J1/(J1^2 + J0^2). Example: Biot = 1 gives x about 1.256 and A about 1.21.
            ' The local A hides the field, so the field is written through Me.A.
            A = (2 / x * J1 / (J1 ^ 2 + J0 ^ 2))
            ''' arrotonda il valore
            Me.A(loopi) = Math.Round(A, 5)
        Next
    End Sub


#End Region


    ''' <summary>
    ''' Clears inputs and results but leaves the Deltan, A and Zeri_J1 arrays untouched.
    ''' </summary>
    Friend Sub AzzeraValori()
        ' Riporta tutti i valori reali a -20000
        _L = ValoreErrato
        _h = ValoreErrato ' Coefficiente di scambio termico per convezione 
        _k = ValoreErrato ' Conducibilità termica 
        _Biot = ValoreErrato ' Numero di Biot

        h = ValoreErrato ' Coefficiente di scambio termico per convezione 
        k = ValoreErrato ' Conducibilità termica 
        L = ValoreErrato ' Lunghezza caratteristica  
        Biot = ValoreErrato ' Numero di Biot

        Lambda = ValoreErrato '  costante di Biot
        Coef_A1 = ValoreErrato ' Coefficiente del Fourier

        CalcoloEffettuato = False
    End Sub

    Friend Function NumeroDatiForniti()
        ''' Restituisce il numero di dati forniti in ingresso
        ''' ( Esclude quelli del Fourier)
        Dim num As Integer = 0
        If _L > ValoreErrato Then num += 1
        If _h > ValoreErrato Then num += 1
        If _k > ValoreErrato Then num += 1
        If _Biot > ValoreErrato Then num += 1

        '' Restituisce il numero
        Return num
    End Function

End Class
