Public Class ClsLastraPiana

    ''' <summary>
    ''' This code tags every row the class writes, and readers filter on it so rows with other codes
    ''' in the same tables are kept out.
    ''' </summary>
    Dim _CodiceTipo As String = "LP"

    '--------------------------
    'COSTANTI PER IL CALCOLO
    '--------------------------
    Friend PuntiBaseX() As Integer = {0, 4, 30, 150, 700}
    'Fo iniziale per trovare i punti di intersezione con delta possibile
    Friend PuntiAsseX() As Single = {0, 0.1, 1, 2, 3, 4, 6, 8, 10, 14, 18, 22, 26, 30, 50, 70, 100, 120, _
        140, 150, 300, 400, 500, 600, 700} 'numeri per angoli di delta sull asse X , ANGOLI DI DELTA

    'Valori di 1/Biot per i calcoli
    Friend PuntiAsseY() As Single = {0.001, 0.002, 0.003, 0.004, 0.005, 0.007, 0.01, 0.02, 0.03, 0.04, 0.05, _
                      0.07, 0.1, 0.2, 0.3, 0.4, 0.5, 0.7, 1} 'numeri per Biot sull asse Y, INVERSO DI BIOT
    'Numeri BIOT per costruire la tabella iniziale
    'Costanti per la ricerca dei punti
    Friend InversoBiot() As Single = {0, 0.1, 0.2, 0.3, 0.4, 0.6, 0.8, 1, 1.2, 1.4, 1.6, _
                                    1.8, 2, 2.5, 3, 3.5, 4, 5, 6, 7, 8, 9, 10, 12, 14, 16, 18, _
                                    20, 25, 30, 35, 40, 45, 50, 60, 70, 80, 90, 100} '39 numeri

    Friend ZeroDelta(20) As Double



#Region "PUNTI DIAGRAMMA RANDOM"

    ''' <summary>
    ''' Trova_A reads the Delta_n rows, so TrovaDelta must already have filled them for this code
    ''' type. The diagram points compute their own roots and do not use Coef_A.
    ''' </summary>
    Friend Sub CalcolaValoriTotali()
        Me.Trova_A()
        Me.TrovaPuntiDiagramma()
    End Sub

    Friend Sub TrovaDelta(ByVal Biot_min As Single, ByVal Biot_max As Single, ByVal NumeroDelta As Integer)
        Dim Biot As Single = Biot_min
        Dim DeltaIn As Single
        Dim Max As Single
        Dim i As Integer
        Dim VlDeltaRead As Single
        Dim VlDeltaSave As Single
        Dim intDecimali As Integer
        Dim RighData As DataRow
        Do
            DeltaIn = 0
            Max = NumeroDelta
            i = 0      'pongo il contatore dell array a 0

            ' Column 0 is the code type and column 1 the Biot key (2 decimals below 1, else 1);
            ' the roots start at column 2. NumeroDelta must not exceed the root columns, or the
            ' write throws and the row ends early.
            RighData = DsCalcoli.Delta_n.NewDelta_nRow
            intDecimali = 1
            If Biot < 1 Then intDecimali = 2
            RighData(0) = _CodiceTipo
            RighData(1) = Math.Round(Biot, intDecimali)
            Do
                Try
                    VlDeltaRead = TrovaValoreDeltan(Biot, DeltaIn)
                    If VlDeltaRead <= ValoreErratoP Then Exit Do
                    VlDeltaSave = Math.Round(VlDeltaRead, 6)
                    RighData(i + 2) = VlDeltaSave
                    ' Root n+1 lies in [nπ, nπ + π/2].
                    DeltaIn += Math.PI
                Catch myerror As Exception
                    ShowError()
                    Exit Do
                End Try

                i += 1 'aumento il contatore di 1
                If i >= Max Then 'se  contatore è maggiore o uguale al numero di delta da trovare allora esco
                    Exit Do
                End If
            Loop
            DsCalcoli.Delta_n.Rows.Add(RighData)
            If Biot = Biot_max Then Exit Do
            ' The first Case that matches wins, so boundary values take the smaller step. Biot
            ' rises by 0.01 to 0.1, by 0.1 to 1 and by 1 to 10, then runs 20, 30, 40, 50, 70 …
            ' 190, 210. A step past Biot_max is clamped to it, so the equality test ends the loop.
            ' Above 199 the loop also ends.
            Select Case Biot
                Case 0 To 0.09
                    Biot = Math.Round(Biot + 0.01, 2)
                Case 0.09 To 0.9
                    Biot = Math.Round(Biot + 0.1, 1)
                Case 0.9 To 9
                    Biot = Math.Round(Biot + 1)
                Case 9 To 49
                    Biot = Math.Round(Biot + 10)
                Case 49 To 199
                    Biot = Math.Round(Biot + 20)
                Case Is > 199
                    Exit Do
            End Select
            If Biot > Biot_max Then Biot = Biot_max
        Loop
    End Sub

    Private Sub Trova_A()
        Dim Biot As Single
        Dim i As Integer
        Dim DeltaIn As Single
        Dim A As Single
        Dim RighTotale As DataRow
        Dim intDecimali As Integer
        ' LIKE without wildcards matches the code exactly.
        Dim RigheInput() As DataRow = DsCalcoli.Delta_n.Select("CodiceTipo like '" & _CodiceTipo & "'")
        For Each RigaTotale In RigheInput
            Biot = RigaTotale.Item("Biot")
            intDecimali = 1
            If Biot < 1 Then intDecimali = 2

            RighTotale = DsCalcoli.Coef_A.NewCoef_ARow
            RighTotale(0) = _CodiceTipo
            RighTotale(1) = Math.Round(Biot, intDecimali)

            ' Columns 2 to 16 hold up to 15 roots in order, and TrovaDelta fills them without
            ' gaps, so the first null ends the row.
            For i = 2 To 16
                If IsDBNull(RigaTotale.Item(i)) Then Exit For
                A = 0
                DeltaIn = CSng(RigaTotale.Item(i))
                If DeltaIn <= ValoreErratoP Then GoTo FINECALCOLO
                ' A_n = 4 sin δ / (2δ + sin 2δ). Example: δ 0.8603 (Biot 1) gives 3.0316 / 2.7093
                ' ≈ 1.119.
                A = 4 * Math.Sin(DeltaIn) / (2 * DeltaIn + Math.Sin(2 * DeltaIn))
                RighTotale.Item(i) = A
            Next
            DsCalcoli.Coef_A.Rows.Add(RighTotale)
        Next
FINECALCOLO:
    End Sub

    Private Sub TrovaPuntiDiagramma() '! trovo i punti per il diagramma (1/Biot - Fo - Biot)
        Dim InversoDiBiot As Single
        Dim Biot As Single
        Dim RighTotale As DataRow
        Dim PuntoDiagramma As Single
        Dim Fo As Single
        ' All rows must be in the table before TrovaPuntiIniziali and TrovaPuntiIntersezioneAsseX
        ' run, since both read them back.
        For Each InversoDiBiot In InversoBiot
            RighTotale = DsCalcoli.PuntiDiagramma.NewRow
            ' 1/Bi = 0 is evaluated with Biot 10000.
            Biot = 10000
            If InversoDiBiot > 0 Then Biot = 1 / InversoDiBiot
            RighTotale.Item("CodiceTipo") = _CodiceTipo
            RighTotale.Item("InvBiot") = InversoDiBiot
            RighTotale.Item("Biot") = Biot
            RighTotale.Item("Foin") = 0
            RighTotale.Item("TetaIn") = 1

            For Each Fo In PuntiBaseX
                PuntoDiagramma = TrovaTeta_0(Biot, Fo)
                ' Values at or below 0.001 leave F1 to F3 empty. TrovaPuntiIntersezioneAsseX reads
                ' the first empty column to bracket the crossing. Only Fo 4, 30 and 150 are
                ' stored; the results for 0 and 700 are not kept.
                If PuntoDiagramma <= 0.001 Then Continue For
                'ATTENZIONE MODIFICA 07/04/2011
                'Prima era "> 0" poi ho messo 0.001 spero non abbia altri effetti
                'Non dovrebbe influire sulle fubzioni appena non vuote

                Select Case Fo
                    Case 4 : RighTotale.Item("F1") = PuntoDiagramma
                    Case 30 : RighTotale.Item("F2") = PuntoDiagramma
                    Case 150 : RighTotale.Item("F3") = PuntoDiagramma
                End Select
            Next
            DsCalcoli.PuntiDiagramma.Rows.Add(RighTotale)
            MsgBarra(InversoDiBiot.ToString, 1, FrmDiagramma_Pelviza)
        Next
        TrovaPuntiIniziali()
        TrovaPuntiIntersezioneAsseX()
    End Sub

#Region "PUNTI DIAGRAMMA DA TABELLA"

    ''' <summary>
    ''' Centre ratio θ0 = Σ A_n·cos(δ_n·0)·e^(-δ_n²Fo), from up to 12 roots. The arrays hold 13
    ''' entries, and TrovaDeltaPerBiot stops one short, so the last entry stays -20000 as an end
    ''' marker. Fo = 0 returns 1 directly, the sum is capped at 1, and an exception yields 0.
    ''' Example: Biot 1, Fo 1 gives 1.1191·e^(-0.7401) ≈ 0.534.
    ''' </summary>
    Friend Function TrovaTeta_0(ByVal Biot As Single, ByVal Fo As Single) As Single
        If Fo = 0 Then Return 1
        Dim VlMaxN As Single = 12 'fissare il nume max di termini della serie

        Const VlTetaAbaco As Single = 0
        Dim MemoriD(VlMaxN) As Single
        Dim MemoriA(VlMaxN) As Single
        Dim i As Integer
        Dim VlSinTitI, VlAI As Single
        Try
            For i = 0 To MemoriD.Count - 1
                ' -20000 marks an empty slot, and the sum stops at the first one.
                MemoriD(i) = ValoreErratoP
                MemoriA(i) = ValoreErratoP
            Next
            TrovaDeltaPerBiot(Biot, MemoriD, VlMaxN)
            Trova_A_PerBiot(MemoriD, MemoriA)
            VlSinTitI = 1            'pongo Sin = 1 per lastra piana
            If Biot = ValoreErratoP Then Return ValoreErratoP
            Dim MemoTeta1 As Single = 0
            For i = 0 To (MemoriD.Count - 1)
                If MemoriD(i) <= ValoreErratoP Or MemoriA(i) <= ValoreErratoP Then Exit For
                Dim Beta = Math.Cos(MemoriD(i) * VlTetaAbaco / VlSinTitI)
                VlAI = MemoriA(i)
                MemoTeta1 += VlAI * Beta * Math.E ^ (-MemoriD(i) ^ 2 * Fo)
            Next

            If MemoTeta1 > 1 Then MemoTeta1 = 1
            Return MemoTeta1
        Catch myerror As Exception
            MostraErrore(myerror, "Calcolo albero")
            Return 0
        End Try
    End Function

    Friend Sub MemorizzaTabelle(ByRef Biot As Single, ByVal m_Delta() As Single, ByRef M_A As Single())
        Dim VlInt As Integer
        Dim RigaTabella As DataRow
        Try
            RigaTabella = DsCalcoli.Delta_n.NewDelta_nRow
            Dim INtDecimali As Integer = 1
            If Biot < 1 Then INtDecimali = 2
            RigaTabella(0) = _CodiceTipo
            RigaTabella(1) = Math.Round(Biot, INtDecimali)
            ' Marker entries (-20000) are left null, so readers stop at the first empty root
            ' column.
            For VlInt = 0 To m_Delta.Count - 1
                If m_Delta(VlInt) > ValoreErratoP Then
                    RigaTabella(VlInt + 2) = Math.Round(m_Delta(VlInt), 5)
                End If
            Next
            DsCalcoli.Delta_n.Rows.Add(RigaTabella)
        Catch ex As Exception
        End Try
        Try

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same series as TrovaTeta_0 but with 6 entries, so at most 5 roots are summed. Truncation
    ''' shifts the result most at small Fo.
    ''' </summary>
    Friend Function TrovaTeta(ByVal Biot As Single, ByVal Fo As Single) As Single
        If Fo = 0 Then Return 1

        Const VlTetaAbaco As Single = 0
        Dim i As Integer
        Dim VlSinTitI, VlAI As Single
        Try
            Dim VlMaxN As Single = 5 'fissare il nume max di termini della serie
            Dim MemoriD(VlMaxN) As Single
            Dim MemoriA(VlMaxN) As Single
            For i = 0 To MemoriD.Count - 1
                MemoriD(i) = ValoreErratoP
                MemoriA(i) = ValoreErratoP
            Next

            TrovaDeltaPerBiot(Biot, MemoriD, VlMaxN)

            Trova_A_PerBiot(MemoriD, MemoriA)

            VlSinTitI = 1            'pongo Sin = 1 per lastra piana
            If Biot = ValoreErratoP Then Return ValoreErratoP
            Dim MemoTeta1 As Single = 0
            For i = 0 To (MemoriD.Count - 1)
                If MemoriD(i) <= ValoreErratoP Or MemoriA(i) <= ValoreErratoP Then Exit For
                Dim VlDeltaI2 = MemoriD(i)
                Dim Beta = Math.Cos(VlDeltaI2 * VlTetaAbaco / VlSinTitI)

                VlAI = MemoriA(i)
                MemoTeta1 += VlAI * Beta * Math.E ^ (-VlDeltaI2 ^ 2 * Fo)
            Next

            If MemoTeta1 > 1 Then MemoTeta1 = 1
            Return MemoTeta1
        Catch myerror As Exception
            MostraErrore(myerror, "Calcolo albero")
            Return 0
        End Try
    End Function

    Private Sub TrovaDeltaPerBiot(ByVal Biot As Single, ByRef Mdelta() As Single, ByVal NumeroDelta As Integer)
        Dim DeltaIn As Single = 0
        Dim i As Integer = 0      'pongo il contatore dell array a 0
        Dim VlDeltaRead As Single
        Dim VlDeltaSave As Single
        Do
            Try
                VlDeltaRead = TrovaValoreDeltan(Biot, DeltaIn)
                If VlDeltaRead <= ValoreErratoP Then Exit Do
                VlDeltaSave = Math.Round(VlDeltaRead, 6)
                Mdelta(i) = VlDeltaSave
                DeltaIn += Math.PI
            Catch myerror As Exception
                ShowError()
                Exit Do
            End Try

            i += 1 'aumento il contatore di 1
            ' Stopping at Count - 1 leaves the last slot unwritten, keeping the caller's -20000
            ' marker.
            If i >= Mdelta.Count - 1 Then 'se  contatore è maggiore o uguale al numero di delta da trovare allora esco
                Exit Do
            End If
        Loop
    End Sub

    Private Sub Trova_A_PerBiot(ByVal Delta() As Single, ByRef M_A() As Single)
        For VlContIn = 0 To Delta.Count - 1
            Dim A As Single = 0
            Dim DeltaIn = Delta(VlContIn)
            If DeltaIn <= ValoreErratoP Then Exit For
            A = 4 * Math.Sin(DeltaIn) / (2 * DeltaIn + Math.Sin(2 * DeltaIn))
            M_A(VlContIn) = A
        Next
    End Sub

    ''' <summary>
    ''' Solves the plane-wall eigenvalue equation cot(x) = x/Biot by bisection on [xIn, xIn + π/2].
    ''' On each such bracket starting at nπ, cot falls from +∞ to 0 while x/Biot rises, so for Biot
    ''' &gt; 0 it holds exactly one root. -20000 is the "no root" marker that callers test with
    ''' &lt;= -20000. Example: Biot 1 gives about 0.8603 from xIn 0 and about 3.4256 from xIn π.
    ''' </summary>
    Friend Function TrovaValoreDeltan(ByVal Biot As Single, ByVal xIn As Single) As Single
        'Perchè diverge ? supponiamo Sin(x) abbia valore max 1  e il valore corretto di x sia 3
        'il valore di  tg(3)=-1.4  e siccome 3 è x allora 3= arctg(3) =-1.4  allora alla prossima
        'iterazione  il nuovo x sarà 1.4 e tg(1.4)= -5.7 quindi ancora maggiore
        'Es. Bi=0.956 x parte da 3.18 .. il valore corretto è 3.1491

        Dim aleft As Double
        Dim aright As Double
        Dim Media As Double
        Dim xi0, xi1, yi0, yi1, m0, m1, q0, q1, mx As Double
        aleft = xIn
        aright = aleft + Math.PI / 2

        Media = (aleft + aright) / 2
        Dim i2 As Integer = 0
        Do
            If aright - aleft <= 0.000005 Then Exit Do

            Dim CotMedia As Double = ValoreErratoP
            Dim MediaSuBiot As Double = ValoreErratoP

            Try
                CotMedia = Math.Cos(Media) / Math.Sin(Media)
                MediaSuBiot = Media / Biot
            Catch myerror As Exception
                Return ValoreErratoP
            End Try
            If Math.Abs(CotMedia - MediaSuBiot) < 0.00001 Then Return Media

            ' If x/Biot is still below cot(x), the root lies to the right of Media, so the left
            ' end moves up.
            If MediaSuBiot < CotMedia Then
                aleft = Media
                Media = (aleft + aright) / 2
            Else
                aright = Media
                Media = (aleft + aright) / 2
            End If
            i2 += 1
            If i2 = 2000 Then Return ValoreErratoP
        Loop

        ' If the bracket gets narrow before a midpoint meets the 0.00001 tolerance, both curves
        ' are replaced by straight lines through the bracket ends and their crossing is returned.
        ' The xi names hold cot values and the yi names hold x/Biot. m0 is negative and m1
        ' positive, so m0 - m1 is not zero here.
        xi0 = Math.Cos(aleft) / Math.Sin(aleft)
        yi0 = aleft / Biot
        xi1 = Math.Cos(aright) / Math.Sin(aright)
        yi1 = aright / Biot
        m0 = (xi1 - xi0) / (aright - aleft)
        q0 = xi1 - m0 * aright
        m1 = (yi1 - yi0) / (aright - aleft)
        q1 = yi1 - m1 * aright
        mx = (q1 - q0) / (m0 - m1)

        Return mx


    End Function

    Friend Sub TrovaPuntiIntersezioneAsseX() 'Trova punti sull asse X  (FO per delta dato...)
        ' The target is PuntiAsseY.Min, which is 0.001.
        Dim VlZeroDeltaY As Single = PuntiAsseY.Min 'cerco il minimo dei punti sull'asse Y
        Dim RigaPuntoDiagramma As DataRow
        Dim VlInvBiotDel As Single
        Dim VlBiotDel As Single
        Dim VlFoPartenza As Single
        Dim VlSecondoValore As Single
        Dim VlSecondoValXLimite As Single
        Dim CiSono As Single
        Dim RigheInput() As DataRow = DsCalcoli.PuntiDiagramma.Select("CodiceTipo ='" & _CodiceTipo & "'")
        For Each RigaPuntoDiagramma In RigheInput

            VlInvBiotDel = RigaPuntoDiagramma.Item("InvBiot")
            VlBiotDel = RigaPuntoDiagramma.Item("Biot")
            VlSecondoValore = ValoreErratoP
            VlFoPartenza = ValoreErratoP
            VlSecondoValXLimite = 0
            ' An empty F column means θ0 was already ≤ 0.001 at that probe Fo (4, 30 or 150). The
            ' crossing therefore lies between the previous probe and this one, and the search
            ' starts at the previous one.
            If RigaPuntoDiagramma.IsNull("F1") Then
                'se F1 non c'è allora valore iniziale è 0.4
                VlFoPartenza = 0.4
                VlSecondoValore = 0.4
                VlSecondoValXLimite = 4
            ElseIf RigaPuntoDiagramma.IsNull("F2") Then
                VlFoPartenza = 4
                VlSecondoValore = 4
                VlSecondoValXLimite = 30
            ElseIf RigaPuntoDiagramma.IsNull("F3") Then
                VlFoPartenza = 30
                VlSecondoValore = 30
                VlSecondoValXLimite = 150
            Else
                VlFoPartenza = 150
                VlSecondoValore = 100
                VlSecondoValXLimite = 700
            End If

            ' Example: an empty F1 gives a limit of 4 + 0.4 = 4.4, so a crossing just under Fo 4
            ' is still reached.
            VlSecondoValXLimite += VlSecondoValore
            'altrimenti il punto Fo inizia dove finisce l asse delle X 
            'e quindi non trova più punti

            ' Looks for the Fo at which θ0, rounded to 4 decimals, equals the target. Fo moves
            ' forward by the step; when θ0 drops below the target, it steps back and halves the
            ' step. Rows that miss the target within 31 tries, or before the limit, keep FoFin and
            ' TetaFin empty.
            For NumTentativi = 0 To 30

                CiSono = Math.Round(TrovaTeta(VlBiotDel, VlFoPartenza), 4)
                If CiSono < 0 Then GoTo FINECALCOLO
                If Math.Abs(CiSono - VlZeroDeltaY) < 0.0000001 Then
                    'NON FUNZIONA quando Biot > 10
                    'modifico perchè lo prima non trovava punti per biot > 10
                    RigaPuntoDiagramma.Item("FoFin") = VlFoPartenza
                    RigaPuntoDiagramma.Item("TetaFin") = CiSono
                    GoTo FINECALCOLO 'se faccio exit for esco per NonLine
                ElseIf CiSono < VlZeroDeltaY Then

                    VlFoPartenza = VlFoPartenza - VlSecondoValore
                    VlSecondoValore = VlSecondoValore / 2

                End If

                VlFoPartenza = VlFoPartenza + VlSecondoValore
                If VlFoPartenza > VlSecondoValXLimite Then GoTo FINECALCOLO

            Next
FINECALCOLO:
            'trovato il primo punto esco dal ciclo
            MsgBarra(VlBiotDel.ToString, 1, FrmDiagramma_Pelviza)
        Next
    End Sub


    ''' <summary>
    ''' Each curve starts at Fo 0.1 with θ0 from the 5-root series, or at Fo 0 with θ0 1 when 1/Bi
    ''' is 0.
    ''' </summary>
    Private Sub TrovaPuntiIniziali()
        Dim IdTeta As Single = Rnd(2)
        Dim ValoreFoInizio As Single 'per la ricerca dei punti iniziali (sicuri)
        Dim VlBiot As Single
        Dim InversoBiot As Single
        Dim Fo As Single
        Dim VlteTa As Single

        For Each PuntoDiagramma In DsCalcoli.PuntiDiagramma.Select("CodiceTipo ='" & _CodiceTipo & "'")
            InversoBiot = CSng(PuntoDiagramma.Item("InvBiot"))
            VlBiot = CSng(PuntoDiagramma.Item("Biot"))
            ValoreFoInizio = 0.1
            If InversoBiot = 0 Then ValoreFoInizio = 0
            Fo = ValoreFoInizio
            If Fo > 0.4 Then Fo -= 0.4 '(Tolgo 0.4 ad Fo per trovare punto di incontro)
            VlteTa = Math.Round(TrovaTeta(VlBiot, Fo), 4)
            PuntoDiagramma.Item("FoIn") = Fo
            PuntoDiagramma.Item("TetaIn") = VlteTa
            MsgBarra(VlBiot.ToString, 1, FrmDiagramma_Pelviza)
        Next
    End Sub
#End Region 'PUNTI DIAGRAMMA DA TABELLA

#End Region 'PUNTI DIAGRAMMA RANDOM


#Region "CORREZIONE TEMP SUPERF"

    ''' <summary>
    ''' Returns both sides of cot x = x/Biot in L1 and L2, or False if computing them throws.
    ''' </summary>
    Private Function TrovaRapportoJ(ByVal Biot As Single, ByVal x As Single, ByRef L1 As Single, ByRef L2 As Single,
    Optional ByVal Precisione As Single = 0.00001) As Boolean

        Try
            L1 = 1 / Math.Tan(x)

            L2 = x / Biot


        Catch myerror As Exception
            MostraErrore(myerror, "Calcolo rapporto J")
            Return False
        End Try
        Return True
    End Function

    Friend Sub TrovaPuntiCorrezione() 'X_L
        Dim ArCorXL() As Single = {0, 0.2, 0.4, 0.6, 0.8, 0.9, 1}
        Dim VlInvBiot As Double = 0.02
        Dim DeltaN As Single
        Dim Biot As Double
        Dim TetaXL As Single
        Dim RigaCoefXL As DataRow
        Dim CorI As Single
        ' The loop value is used as 1/Biot. The root and the ratio are solved for Biot =
        ' 1/VlInvBiot (0.02 gives Biot 50), while column 2 stores VlInvBiot itself. The first Case
        ' that matches wins, so a value on a boundary takes the smaller step. At 100 the step of 5
        ' ends the loop.
        Do While VlInvBiot <= 100 ' Limite x avere tutti i punti possibili
            'Leggo il delta dal grafico
            Biot = 1 / VlInvBiot
            DeltaN = TrovaValoreDeltan(Biot, 0)
            'Leggo per ogni Xl
            For Each CorI In ArCorXL
                TetaXL = TrovaTeta_XL(Biot, CorI)
                RigaCoefXL = DsCalcoli.PuntiCorrezione.NewRow
                RigaCoefXL.Item(0) = _CodiceTipo
                RigaCoefXL.Item(1) = CorI
                RigaCoefXL.Item(2) = VlInvBiot
                RigaCoefXL.Item(3) = DeltaN
                RigaCoefXL.Item(4) = Math.Round(TetaXL, 4)
                DsCalcoli.PuntiCorrezione.Rows.Add(RigaCoefXL)
            Next
            'AGGIORNAMENTO per le Xl
            'Continuo con biot diversi
            Select Case VlInvBiot
                Case Is < 0.1
                    VlInvBiot = VlInvBiot + 0.005
                Case 0.1 To 1
                    VlInvBiot = VlInvBiot + 0.05
                Case 1 To 10
                    VlInvBiot = VlInvBiot + 0.5
                Case 10 To 100
                    VlInvBiot = VlInvBiot + 5
            End Select
        Loop

    End Sub

    ''' <summary>
    ''' One-term position factor θ/θ0 = cos(δ1·x/L), with δ1 the first root for this Biot. Example:
    ''' Biot 1, x/L 1 gives cos(0.8603) ≈ 0.652.
    ''' </summary>
    Friend Function TrovaTeta_XL(ByVal Biot As Single, ByRef X_L As Single) As Single
        'Procedimento per ricavare Tetha al tempo infinito (--> asintoti)
        'Posso calcolare il teta per infinito ricavandomi il primo delta (delta antipodale)
        'nella soluzione in serie. Poichè Fo --> infinito, il secondo membro della serie è
        'praticamente nullo, perciò resta solo il primo termine.
        'Se vuoi utilizzare un valore di Fo non grande, allora usa la funzione per calcolare
        'la serie (TrovaDeltaPerBiot)
        'IL VALORE DEL PRIMO DELTA PUO ESSERE RECUPERATO NEL DIAGRAMMA DELTA DATO BIOT INFINITO
        'qui lo facciamo calcolare 
        Dim Dn As Single = TrovaValoreDeltan(Biot, 0)

        Return Math.Cos(Dn * X_L)

    End Function

    ''' <summary>
    ''' Same sweep as TrovaPuntiCorrezione, but for a single x/L into the given table. An x_l of
    ''' -20000 writes nothing.
    ''' </summary>
    Friend Sub PuntiCorrezione_X_L(ByRef x_l As Single, ByVal TabellaPunti As DataTable)
        Dim RigaCoefXL As DataRow
        Dim VlInvBiot As Double
        Dim Dn As Single
        Dim TetaXL As Single
        If x_l <= ValoreErratoP Then Exit Sub
        VlInvBiot = 0.02
        Do While VlInvBiot <= 100 ' Limite x avere tutti i punti possibili
            'Leggo il delta dal grafico
            Dim Biot = 1 / VlInvBiot
            Dn = TrovaValoreDeltan(Biot, 0)
            'Leggo per ogni Xl
            TetaXL = TrovaTeta_XL(Biot, x_l)
            RigaCoefXL = TabellaPunti.NewRow
            RigaCoefXL.Item(0) = _CodiceTipo
            RigaCoefXL.Item(1) = x_l
            RigaCoefXL.Item(2) = VlInvBiot
            RigaCoefXL.Item(3) = Dn
            RigaCoefXL.Item(4) = Math.Round(TetaXL, 4)
            TabellaPunti.Rows.Add(RigaCoefXL)
            'AGGIORNAMENTO per le Xl
            'Continuo con biot diversi
            Select Case VlInvBiot
                Case Is < 0.1
                    VlInvBiot = VlInvBiot + 0.005
                Case 0.1 To 1
                    VlInvBiot = VlInvBiot + 0.05
                Case 1 To 10
                    VlInvBiot = VlInvBiot + 0.5
                Case 10 To 100
                    VlInvBiot = VlInvBiot + 5
            End Select
        Loop
    End Sub

#End Region 'CORREZIONE TEMP SUPERF

#Region "TRASPORTO TERMICO"
    Friend Sub TrovaPuntiTrasportoTermico(ByVal TipoCalcolo)
        If TipoCalcolo = "Bi" Then
            For Each _Biot As Single In NumeriBiot_PerCurve_Trasporto
                TrovaPuntiTrasportoTermico_Biot(_Biot)
            Next
        Else
            For Each _Fo As Single In NumeriFo_PerCurve_Trasporto
                TrovaPuntiTrasportoTermico_Fo(_Fo)
            Next
        End If
    End Sub

    Friend Sub TrovaPuntiTrasportoTermico_Biot(ByRef _Biot As Single, Optional ByVal Corrente As Boolean = False)


        Dim PrecisioneCorrente As Single = 0.00001
        Dim Preci As Single
        Dim VlFoPunto As Single
        Dim VlOld As Double
        Preci = 0.00001
        ' These curves use Bi²·Fo as the x value, so Fo = point / Bi². Example: Biot 2 and point
        ' 0.001 give Fo 0.00025. The first row is always at Bi²·Fo = 0.00001.
        Dim VlPuntoCorrente As Single = Preci / _Biot / _Biot
        Dim _Qi As Double = TrovaQ_Bi(_Biot, VlPuntoCorrente, 18)
        AggiungiRigaTrasporto(_CodiceTipo, VlPuntoCorrente, _Biot, _Qi, Preci, Corrente)

        VlPuntoCorrente = Preci

        ' The stepped points start at 0.01 for Biot ≥ 5, at 0.001 for Biot ≥ 1, else at 0.00002,
        ' the step after the first row.
        If _Biot >= 5 Then
            VlPuntoCorrente = VlPuntoCorrente * 1000
        ElseIf _Biot >= 1 Then
            VlPuntoCorrente = VlPuntoCorrente * 100
        Else
            VlPuntoCorrente += PrecisioneCorrente
        End If
        Do  'Prendo i primo punti
            VlFoPunto = VlPuntoCorrente / _Biot / _Biot
            VlOld = TrovaQ_Bi(_Biot, VlFoPunto, 18)
            ' This coarse pass ends once Q/Q0 exceeds 0.85 or the point reaches 10000, and the
            ' pass below writes that point.
            If VlOld > 0.85 Then Exit Do
            If VlPuntoCorrente >= 10000 Then Exit Do
            AggiungiRigaTrasporto(_CodiceTipo, VlFoPunto, _Biot, VlOld, VlPuntoCorrente, Corrente)
            If Math.Abs(1 - VlOld) < 0.001 And VlPuntoCorrente < 10000 Then
                VlPuntoCorrente = 10000
            Else
                ' The step grows with the decade of the current point (500 above 1000), and a
                ' value on a boundary takes the smaller step. Rounding to 5 decimals keeps the
                ' sums from drifting.
                Select Case VlPuntoCorrente
                    Case Is < 0.0001
                        PrecisioneCorrente = 0.00001
                    Case 0.0001 To 0.001
                        PrecisioneCorrente = 0.0001
                    Case 0.001 To 0.01
                        PrecisioneCorrente = 0.001
                    Case 0.01 To 0.1
                        PrecisioneCorrente = 0.01
                    Case 0.1 To 1
                        PrecisioneCorrente = 0.1
                    Case 1 To 10
                        PrecisioneCorrente = 1
                    Case 10 To 100
                        PrecisioneCorrente = 10
                    Case 100 To 1000
                        PrecisioneCorrente = 100
                    Case 1000 To 10000
                        PrecisioneCorrente = 500
                End Select

                VlPuntoCorrente = Math.Round(VlPuntoCorrente + PrecisioneCorrente, 5)
            End If
        Loop


        ' Smaller steps continue from where the coarse pass stopped, until Bi²·Fo reaches 10000.
        Do 'Prendo i rimanenti
            VlFoPunto = VlPuntoCorrente / _Biot / _Biot
            VlOld = TrovaQ_Bi(_Biot, VlFoPunto, 18)
            AggiungiRigaTrasporto(_CodiceTipo, VlFoPunto, _Biot, VlOld, VlPuntoCorrente, Corrente)
            If VlPuntoCorrente >= 10000 Then Return
            ' Once Q/Q0 is within 0.001 of 1, the point jumps to 10000; the next pass writes that
            ' row and returns.
            If Math.Abs(1 - VlOld) < 0.001 And VlPuntoCorrente < 10000 Then
                VlPuntoCorrente = 10000
            Else
                Select Case VlPuntoCorrente
                    Case Is < 0.01
                        PrecisioneCorrente = 0.0005
                    Case 0.01 To 0.1
                        PrecisioneCorrente = 0.001
                    Case 0.1 To 1
                        PrecisioneCorrente = 0.01
                    Case 1 To 10
                        PrecisioneCorrente = 0.1
                    Case 10 To 100
                        PrecisioneCorrente = 1
                    Case 100 To 1000
                        PrecisioneCorrente = 10
                    Case 1000 To 10000
                        PrecisioneCorrente = 100
                End Select

                VlPuntoCorrente = Math.Round(VlPuntoCorrente + PrecisioneCorrente, 5)
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Covers Biot 0.001 to 100 for one Fo, stepping 0.001 below 0.01, 0.005 to 0.1, 0.01 to 1, 0.5
    ''' to 10 and 5 to 100.
    ''' </summary>
    Friend Sub TrovaPuntiTrasportoTermico_Fo(ByRef _Fo As Single, Optional ByVal Corrente As Boolean = False)

        Dim Biot As Single = 0.001
        Do While Biot <= 100
            Dim Qi As Double = TrovaQ_Bi(Biot, _Fo, 18)
            AggiungiRigaTrasporto(_CodiceTipo, _Fo, Biot, Qi, -1000, Corrente)


            Select Case Biot
                Case Is < 0.01
                    Biot = Biot + 0.001
                Case 0.01 To 0.1
                    Biot = Biot + 0.005
                Case 0.1 To 1
                    Biot = Biot + 0.01
                Case 1 To 10
                    Biot = Biot + 0.5
                Case 10 To 100
                    Biot += 5
            End Select

        Loop

    End Sub

    ''' <summary>
    ''' Energy fraction Q/Q0 = 1 - Σ 2Bi²/(δ²(δ²+Bi²+Bi))·e^(-δ²Fo), summed over NumeroDelta + 1
    ''' roots (19 for the 18 every caller passes). The function name is the running sum and starts
    ''' at 0. Example: Biot 1, Fo 1: the first term is 0.9862·0.4771 ≈ 0.4705 and the rest are below
    ''' 0.00001, so Q/Q0 ≈ 0.53.
    ''' </summary>
    Private Function TrovaQ_Bi(ByRef Biot As Single, ByRef Fo As Single, ByRef NumeroDelta As Integer) As Single
        Dim DeltaIn As Single = 0
        Dim t1 As Double
        Dim d As Double


        For i = 0 To NumeroDelta
            d = TrovaValoreDeltan(Biot, DeltaIn)
            t1 = 2 * Math.Pow(Biot, 2) / (Math.Pow(d, 2) * (Math.Pow(d, 2) + Math.Pow(Biot, 2) + Biot))
            TrovaQ_Bi += t1 * Math.E ^ (-Math.Pow(d, 2) * Fo)

            ' Root n+1 lies in [nπ, nπ + π/2], so the next search starts π further on.
            DeltaIn += Math.PI
        Next

        Return 1 - TrovaQ_Bi
    End Function

#End Region 'TRASPORTO TERMICO

End Class
